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
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_action_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "action_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_action_type"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "action_type"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_is_inactive"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "is_inactive"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_result"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "result"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_result"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "result"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_description"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "description"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_description"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "description"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_execution_precedence"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "execution_precedence"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_execution_precedence"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "execution_precedence"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.GetConnection()
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `actions` (`task_id`, `action_id`, `action_type`, `is_inactive`, `res"& _ 
                "ult`, `input`, `output`, `shape`, `description`, `ExceptionsManager`, `execution_"& _ 
                "precedence`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "task_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "task_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "action_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "action_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "action_type"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "action_type"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "is_inactive"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "is_inactive"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "result"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "result"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "input"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "input"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "output"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "output"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "shape"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "shape"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "description"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "description"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ExceptionsManager"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "ExceptionsManager"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "execution_precedence"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "execution_precedence"
            Me._adapter.InsertCommand.Parameters.Add(param)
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
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "task_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "task_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "action_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "action_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "action_type"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "action_type"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "is_inactive"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "is_inactive"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "result"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "result"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "input"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "input"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "output"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "output"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "shape"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "shape"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "description"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "description"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ExceptionsManager"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "ExceptionsManager"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "execution_precedence"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "execution_precedence"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_task_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "task_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_action_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "action_id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_action_type"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "action_type"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_is_inactive"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "is_inactive"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_result"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "result"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_result"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "result"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_description"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "description"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_description"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "description"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_execution_precedence"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "execution_precedence"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_execution_precedence"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "execution_precedence"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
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
