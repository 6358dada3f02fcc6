Option Strict Off
Option Explicit On

Namespace TectonicDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class actionsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Devart.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Devart.Data.SQLite.SQLiteConnection
        
        Private _transaction As Global.System.Data.Common.DbTransaction
        
        Private _commandCollection() As Devart.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Devart.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend Function GetConnection() As Devart.Data.SQLite.SQLiteConnection
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Function
        
        Friend Sub SetConnection(ByVal value As Devart.Data.SQLite.SQLiteConnection)
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    Me.CommandCollection(i).Connection = value
                End If
                i = (i + 1)
            Loop
        End Sub
        
        Friend Function GetTransaction() As Global.System.Data.Common.DbTransaction
            Return Me._transaction
        End Function
        
        Friend Sub SetTransaction(ByVal value As Global.System.Data.Common.DbTransaction)
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                CType(Me.CommandCollection(i),Global.System.Data.Common.DbCommand).Transaction = Me._transaction
                i = (i + 1)
            Loop
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                CType(Me.Adapter.DeleteCommand,Global.System.Data.Common.DbCommand).Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                CType(Me.Adapter.InsertCommand,Global.System.Data.Common.DbCommand).Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                CType(Me.Adapter.UpdateCommand,Global.System.Data.Common.DbCommand).Transaction = Me._transaction
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Devart.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Devart.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "actions"
            tableMapping.DataSetTable = "actions"
            tableMapping.ColumnMappings.Add("task_id", "task_id")
            tableMapping.ColumnMappings.Add("action_id", "action_id")
            tableMapping.ColumnMappings.Add("action_type", "action_type")
            tableMapping.ColumnMappings.Add("is_inactive", "is_inactive")
            tableMapping.ColumnMappings.Add("result", "result")
            tableMapping.ColumnMappings.Add("input", "input")
            tableMapping.ColumnMappings.Add("output", "output")
            tableMapping.ColumnMappings.Add("shape", "shape")
            tableMapping.ColumnMappings.Add("description", "description")
            tableMapping.ColumnMappings.Add("ExceptionsManager", "ExceptionsManager")
            tableMapping.ColumnMappings.Add("execution_precedence", "execution_precedence")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.GetConnection()
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `actions` WHERE (((((((`task_id` = ?) AND (`action_id` = ?)) AND (`ac"& _ 
                "tion_type` = ?)) AND (`is_inactive` = ?)) AND ((? = 1 AND `result` IS NULL) OR ("& _ 
                "`result` = ?))) AND ((? = 1 AND `description` IS NULL) OR (`description` = ?))) "& _ 
                "AND ((? = 1 AND `execution_precedence` IS NULL) OR (`execution_precedence` = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_task_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "task_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Dim param1 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param1.ParameterName = "Original_action_id"
            param1.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param1.IsNullable = true
            param1.SourceColumn = "action_id"
            param1.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param1)
            Dim param2 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param2.ParameterName = "Original_action_type"
            param2.DbType = Global.System.Data.DbType.Int64
            param2.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param2.IsNullable = true
            param2.SourceColumn = "action_type"
            param2.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param2)
            Dim param3 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param3.ParameterName = "Original_is_inactive"
            param3.DbType = Global.System.Data.DbType.Int64
            param3.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param3.IsNullable = true
            param3.SourceColumn = "is_inactive"
            param3.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param3)
            Dim param4 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param4.ParameterName = "IsNull_result"
            param4.DbType = Global.System.Data.DbType.Int32
            param4.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param4.IsNullable = true
            param4.SourceColumn = "result"
            param4.SourceVersion = Global.System.Data.DataRowVersion.Original
            param4.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param4)
            Dim param5 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param5.ParameterName = "Original_result"
            param5.DbType = Global.System.Data.DbType.Int64
            param5.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param5.IsNullable = true
            param5.SourceColumn = "result"
            param5.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param5)
            Dim param6 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param6.ParameterName = "IsNull_description"
            param6.DbType = Global.System.Data.DbType.Int32
            param6.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param6.IsNullable = true
            param6.SourceColumn = "description"
            param6.SourceVersion = Global.System.Data.DataRowVersion.Original
            param6.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param6)
            Dim param7 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param7.ParameterName = "Original_description"
            param7.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param7.IsNullable = true
            param7.SourceColumn = "description"
            param7.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param7)
            Dim param8 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param8.ParameterName = "IsNull_execution_precedence"
            param8.DbType = Global.System.Data.DbType.Int32
            param8.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param8.IsNullable = true
            param8.SourceColumn = "execution_precedence"
            param8.SourceVersion = Global.System.Data.DataRowVersion.Original
            param8.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param8)
            Dim param9 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param9.ParameterName = "Original_execution_precedence"
            param9.DbType = Global.System.Data.DbType.Int64
            param9.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param9.IsNullable = true
            param9.SourceColumn = "execution_precedence"
            param9.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param9)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.GetConnection()
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `actions` (`task_id`, `action_id`, `action_type`, `is_inactive`, `res"& _ 
                "ult`, `input`, `output`, `shape`, `description`, `ExceptionsManager`, `execution_"& _ 
                "precedence`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param10 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param10.ParameterName = "task_id"
            param10.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param10.IsNullable = true
            param10.SourceColumn = "task_id"
            Me._adapter.InsertCommand.Parameters.Add(param10)
            Dim param11 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param11.ParameterName = "action_id"
            param11.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param11.IsNullable = true
            param11.SourceColumn = "action_id"
            Me._adapter.InsertCommand.Parameters.Add(param11)
            Dim param12 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param12.ParameterName = "action_type"
            param12.DbType = Global.System.Data.DbType.Int64
            param12.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param12.IsNullable = true
            param12.SourceColumn = "action_type"
            Me._adapter.InsertCommand.Parameters.Add(param12)
            Dim param13 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param13.ParameterName = "is_inactive"
            param13.DbType = Global.System.Data.DbType.Int64
            param13.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param13.IsNullable = true
            param13.SourceColumn = "is_inactive"
            Me._adapter.InsertCommand.Parameters.Add(param13)
            Dim param14 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param14.ParameterName = "result"
            param14.DbType = Global.System.Data.DbType.Int64
            param14.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param14.IsNullable = true
            param14.SourceColumn = "result"
            Me._adapter.InsertCommand.Parameters.Add(param14)
            Dim param15 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param15.ParameterName = "input"
            param15.DbType = Global.System.Data.DbType.Binary
            param15.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param15.IsNullable = true
            param15.SourceColumn = "input"
            Me._adapter.InsertCommand.Parameters.Add(param15)
            Dim param16 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param16.ParameterName = "output"
            param16.DbType = Global.System.Data.DbType.Binary
            param16.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param16.IsNullable = true
            param16.SourceColumn = "output"
            Me._adapter.InsertCommand.Parameters.Add(param16)
            Dim param17 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param17.ParameterName = "shape"
            param17.DbType = Global.System.Data.DbType.Binary
            param17.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param17.IsNullable = true
            param17.SourceColumn = "shape"
            Me._adapter.InsertCommand.Parameters.Add(param17)
            Dim param18 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param18.ParameterName = "description"
            param18.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param18.IsNullable = true
            param18.SourceColumn = "description"
            Me._adapter.InsertCommand.Parameters.Add(param18)
            Dim param19 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param19.ParameterName = "ExceptionsManager"
            param19.DbType = Global.System.Data.DbType.Binary
            param19.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param19.IsNullable = true
            param19.SourceColumn = "ExceptionsManager"
            Me._adapter.InsertCommand.Parameters.Add(param19)
            Dim param20 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param20.ParameterName = "execution_precedence"
            param20.DbType = Global.System.Data.DbType.Int64
            param20.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param20.IsNullable = true
            param20.SourceColumn = "execution_precedence"
            Me._adapter.InsertCommand.Parameters.Add(param20)
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.GetConnection()
            Me._adapter.UpdateCommand.CommandText = "UPDATE `actions` SET `task_id` = ?, `action_id` = ?, `action_type` = ?, `is_inact"& _ 
                "ive` = ?, `result` = ?, `input` = ?, `output` = ?, `shape` = ?, `description` = "& _ 
                "?, `ExceptionsManager` = ?, `execution_precedence` = ? WHERE (((((((`task_id` = "& _ 
                "?) AND (`action_id` = ?)) AND (`action_type` = ?)) AND (`is_inactive` = ?)) AND "& _ 
                "((? = 1 AND `result` IS NULL) OR (`result` = ?))) AND ((? = 1 AND `description` "& _ 
                "IS NULL) OR (`description` = ?))) AND ((? = 1 AND `execution_precedence` IS NULL"& _ 
                ") OR (`execution_precedence` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param21 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param21.ParameterName = "task_id"
            param21.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param21.IsNullable = true
            param21.SourceColumn = "task_id"
            Me._adapter.UpdateCommand.Parameters.Add(param21)
            Dim param22 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param22.ParameterName = "action_id"
            param22.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param22.IsNullable = true
            param22.SourceColumn = "action_id"
            Me._adapter.UpdateCommand.Parameters.Add(param22)
            Dim param23 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param23.ParameterName = "action_type"
            param23.DbType = Global.System.Data.DbType.Int64
            param23.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param23.IsNullable = true
            param23.SourceColumn = "action_type"
            Me._adapter.UpdateCommand.Parameters.Add(param23)
            Dim param24 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param24.ParameterName = "is_inactive"
            param24.DbType = Global.System.Data.DbType.Int64
            param24.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param24.IsNullable = true
            param24.SourceColumn = "is_inactive"
            Me._adapter.UpdateCommand.Parameters.Add(param24)
            Dim param25 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param25.ParameterName = "result"
            param25.DbType = Global.System.Data.DbType.Int64
            param25.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param25.IsNullable = true
            param25.SourceColumn = "result"
            Me._adapter.UpdateCommand.Parameters.Add(param25)
            Dim param26 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param26.ParameterName = "input"
            param26.DbType = Global.System.Data.DbType.Binary
            param26.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param26.IsNullable = true
            param26.SourceColumn = "input"
            Me._adapter.UpdateCommand.Parameters.Add(param26)
            Dim param27 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param27.ParameterName = "output"
            param27.DbType = Global.System.Data.DbType.Binary
            param27.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param27.IsNullable = true
            param27.SourceColumn = "output"
            Me._adapter.UpdateCommand.Parameters.Add(param27)
            Dim param28 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param28.ParameterName = "shape"
            param28.DbType = Global.System.Data.DbType.Binary
            param28.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param28.IsNullable = true
            param28.SourceColumn = "shape"
            Me._adapter.UpdateCommand.Parameters.Add(param28)
            Dim param29 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param29.ParameterName = "description"
            param29.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param29.IsNullable = true
            param29.SourceColumn = "description"
            Me._adapter.UpdateCommand.Parameters.Add(param29)
            Dim param30 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param30.ParameterName = "ExceptionsManager"
            param30.DbType = Global.System.Data.DbType.Binary
            param30.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param30.IsNullable = true
            param30.SourceColumn = "ExceptionsManager"
            Me._adapter.UpdateCommand.Parameters.Add(param30)
            Dim param31 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param31.ParameterName = "execution_precedence"
            param31.DbType = Global.System.Data.DbType.Int64
            param31.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param31.IsNullable = true
            param31.SourceColumn = "execution_precedence"
            Me._adapter.UpdateCommand.Parameters.Add(param31)
            Dim param32 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param32.ParameterName = "Original_task_id"
            param32.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param32.IsNullable = true
            param32.SourceColumn = "task_id"
            param32.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param32)
            Dim param33 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param33.ParameterName = "Original_action_id"
            param33.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param33.IsNullable = true
            param33.SourceColumn = "action_id"
            param33.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param33)
            Dim param34 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param34.ParameterName = "Original_action_type"
            param34.DbType = Global.System.Data.DbType.Int64
            param34.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param34.IsNullable = true
            param34.SourceColumn = "action_type"
            param34.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param34)
            Dim param35 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param35.ParameterName = "Original_is_inactive"
            param35.DbType = Global.System.Data.DbType.Int64
            param35.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param35.IsNullable = true
            param35.SourceColumn = "is_inactive"
            param35.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param35)
            Dim param36 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param36.ParameterName = "IsNull_result"
            param36.DbType = Global.System.Data.DbType.Int32
            param36.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param36.IsNullable = true
            param36.SourceColumn = "result"
            param36.SourceVersion = Global.System.Data.DataRowVersion.Original
            param36.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param36)
            Dim param37 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param37.ParameterName = "Original_result"
            param37.DbType = Global.System.Data.DbType.Int64
            param37.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param37.IsNullable = true
            param37.SourceColumn = "result"
            param37.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param37)
            Dim param38 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param38.ParameterName = "IsNull_description"
            param38.DbType = Global.System.Data.DbType.Int32
            param38.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param38.IsNullable = true
            param38.SourceColumn = "description"
            param38.SourceVersion = Global.System.Data.DataRowVersion.Original
            param38.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param38)
            Dim param39 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param39.ParameterName = "Original_description"
            param39.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param39.IsNullable = true
            param39.SourceColumn = "description"
            param39.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param39)
            Dim param40 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param40.ParameterName = "IsNull_execution_precedence"
            param40.DbType = Global.System.Data.DbType.Int32
            param40.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param40.IsNullable = true
            param40.SourceColumn = "execution_precedence"
            param40.SourceVersion = Global.System.Data.DataRowVersion.Original
            param40.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param40)
            Dim param41 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param41.ParameterName = "Original_execution_precedence"
            param41.DbType = Global.System.Data.DbType.Int64
            param41.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param41.IsNullable = true
            param41.SourceColumn = "execution_precedence"
            param41.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param41)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Devart.Data.SQLite.SQLiteConnection()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Devart.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.GetConnection()
            Me._commandCollection(0).CommandText = "SELECT task_id, action_id, action_type, input, output, shape, description, Except"& _ 
                "ionsManager, is_inactive, result, execution_precedence FROM actions"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TectonicDataSet.actionsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As TectonicDataSet.actionsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As TectonicDataSet.actionsDataTable = New TectonicDataSet.actionsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As TectonicDataSet.actionsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As TectonicDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "actions")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_task_id As String, ByVal Original_action_id As String, ByVal Original_action_type As Long, ByVal Original_is_inactive As Long, ByVal Original_result As Global.System.Nullable(Of Long), ByVal Original_description As String, ByVal Original_execution_precedence As Global.System.Nullable(Of Long)) As Integer
            If (Original_task_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_task_id")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_task_id,String)
            End If
            If (Original_action_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_action_id")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_action_id,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_action_type,Long)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_is_inactive,Long)
            If (Original_result.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_result.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Original_description Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_description,String)
            End If
            If (Original_execution_precedence.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_execution_precedence.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal task_id As String, ByVal action_id As String, ByVal action_type As Long, ByVal is_inactive As Long, ByVal result As Global.System.Nullable(Of Long), ByVal input() As Byte, ByVal output() As Byte, ByVal shape() As Byte, ByVal description As String, ByVal ExceptionsManager() As Byte, ByVal execution_precedence As Global.System.Nullable(Of Long)) As Integer
            If (task_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("task_id")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(task_id,String)
            End If
            If (action_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("action_id")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(action_id,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(action_type,Long)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(is_inactive,Long)
            If (result.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(result.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (input Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(input,Byte())
            End If
            If (output Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(output,Byte())
            End If
            If (shape Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(shape,Byte())
            End If
            If (description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(description,String)
            End If
            If (ExceptionsManager Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ExceptionsManager,Byte())
            End If
            If (execution_precedence.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(execution_precedence.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal task_id As String, ByVal action_id As String, ByVal action_type As Long, ByVal is_inactive As Long, ByVal result As Global.System.Nullable(Of Long), ByVal input() As Byte, ByVal output() As Byte, ByVal shape() As Byte, ByVal description As String, ByVal ExceptionsManager() As Byte, ByVal execution_precedence As Global.System.Nullable(Of Long), ByVal Original_task_id As String, ByVal Original_action_id As String, ByVal Original_action_type As Long, ByVal Original_is_inactive As Long, ByVal Original_result As Global.System.Nullable(Of Long), ByVal Original_description As String, ByVal Original_execution_precedence As Global.System.Nullable(Of Long)) As Integer
            If (task_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("task_id")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(task_id,String)
            End If
            If (action_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("action_id")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(action_id,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(action_type,Long)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(is_inactive,Long)
            If (result.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(result.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (input Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(input,Byte())
            End If
            If (output Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(output,Byte())
            End If
            If (shape Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(shape,Byte())
            End If
            If (description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(description,String)
            End If
            If (ExceptionsManager Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ExceptionsManager,Byte())
            End If
            If (execution_precedence.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(execution_precedence.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_task_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_task_id")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_task_id,String)
            End If
            If (Original_action_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_action_id")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_action_id,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_action_type,Long)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_is_inactive,Long)
            If (Original_result.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_result.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_description,String)
            End If
            If (Original_execution_precedence.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_execution_precedence.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal task_id As String, ByVal action_type As Long, ByVal is_inactive As Long, ByVal result As Global.System.Nullable(Of Long), ByVal input() As Byte, ByVal output() As Byte, ByVal shape() As Byte, ByVal description As String, ByVal ExceptionsManager() As Byte, ByVal execution_precedence As Global.System.Nullable(Of Long), ByVal Original_task_id As String, ByVal Original_action_id As String, ByVal Original_action_type As Long, ByVal Original_is_inactive As Long, ByVal Original_result As Global.System.Nullable(Of Long), ByVal Original_description As String, ByVal Original_execution_precedence As Global.System.Nullable(Of Long)) As Integer
            Return Me.Update(task_id, Original_action_id, action_type, is_inactive, result, input, output, shape, description, ExceptionsManager, execution_precedence, Original_task_id, Original_action_id, Original_action_type, Original_is_inactive, Original_result, Original_description, Original_execution_precedence)
        End Function
    End Class
    
End Namespace
