' Loads and saves the triggers table of an SQLite database into the typed triggers table of
' TectonicDataSet. The adapter, the connection and the single SELECT command are each built lazily
' on first access, and each command binds to whatever GetConnection returns at that moment. Fill
' and GetData read through the SELECT command. The table, row and data set Update overloads let
' the adapter run its INSERT, UPDATE and DELETE commands for each row's state. Insert, Delete and
' the scalar Update overloads fill those same commands' parameters by index and run them directly.
' SetConnection and SetTransaction push a new connection or transaction into the SELECT command
' and the three change commands.
Option Strict Off
Option Explicit On

Namespace TectonicDataSetTableAdapters
    
    ''' <summary>
    ''' The DataObject and DataObjectMethod attributes let designers and data sources bind to this
    ''' component and pick Fill, GetData, Insert, Delete and the scalar Update overloads as the
    ''' operations they call.
    ''' </summary>
    <System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")>  _
    Public Class triggersTableAdapter
        Inherits System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on the first read of Adapter. It holds the table mapping and the INSERT, UPDATE
        ''' and DELETE commands, and receives its SelectCommand from CommandCollection(0) each time
        ''' Fill or GetData runs.
        ''' </summary>
        Private WithEvents _adapter As Devart.Data.SQLite.SQLiteDataAdapter
        
        ''' <summary>
        ''' Every command this class builds uses this connection. InitConnection creates it on the
        ''' first GetConnection call unless SetConnection has assigned one first.
        ''' </summary>
        Private _connection As Devart.Data.SQLite.SQLiteConnection
        
        ''' <summary>
        ''' Only stored here and copied onto the commands by SetTransaction; nothing in this class
        ''' begins, commits or rolls it back.
        ''' </summary>
        Private _transaction As Global.System.Data.Common.DbTransaction
        
        ''' <summary>
        ''' InitCommandCollection builds this with exactly one SELECT command, at index 0.
        ''' </summary>
        Private _commandCollection() As Devart.Data.SQLite.SQLiteCommand
        
        ''' <summary>
        ''' Its only reader in this class is Fill, through the ClearBeforeFill property; GetData
        ''' ignores it.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Devart.Data.SQLite.SQLiteDataAdapter
            Get
                ' Reading Adapter for the first time runs InitAdapter, which may in turn create
                ' the connection through GetConnection.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Creates the shared connection on first use. InitAdapter and InitCommandCollection call
        ''' this, so their commands start on whichever connection is current when they first run.
        ''' </summary>
        Friend Function GetConnection() As Devart.Data.SQLite.SQLiteConnection
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Function
        
        Friend Sub SetConnection(ByVal value As Devart.Data.SQLite.SQLiteConnection)
            ' The field must be assigned before Adapter is read. If the adapter does not exist
            ' yet, reading Adapter runs InitAdapter, whose GetConnection calls then return this
            ' new connection instead of creating a separate one.
            Me._connection = value
            ' Commands built earlier still point at the old connection, so each existing change
            ' command is reassigned here.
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
            ' Reading CommandCollection also builds the SELECT command if needed, so that command
            ' ends up on the new connection as well.
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i),Devart.Data.SQLite.SQLiteCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Sub
        
        Friend Function GetTransaction() As Global.System.Data.Common.DbTransaction
            ' Returns only what SetTransaction last stored; it does not read the transaction back
            ' from any command.
            Return Me._transaction
        End Function
        
        Friend Sub SetTransaction(ByVal value As Global.System.Data.Common.DbTransaction)
            ' Reading CommandCollection and Adapter forces both to be built, so the transaction
            ' reaches the SELECT command and all three change commands even if none existed before
            ' this call. Passing Nothing clears the transaction from each of them. This method
            ' does not compare the transaction's connection with the commands' connection.
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                ' The cast to DbCommand lets a general DbTransaction be assigned through the base
                ' Transaction property without first converting it to the provider's own
                ' transaction type.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Devart.Data.SQLite.SQLiteCommand()
            Get
                ' Built once on first access. The array's length sets how many commands the
                ' SetConnection and SetTransaction loops visit.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' Builds the table mapping and the DELETE, INSERT and UPDATE commands. The order in
            ' which parameters are added here is a contract: Delete, Insert and the scalar Update
            ' set parameters by index, so adding or reordering a parameter shifts every index
            ' those methods use.
            Me._adapter = New Devart.Data.SQLite.SQLiteDataAdapter
            Dim param As Devart.Data.SQLite.SQLiteParameter
            ' The source table name triggers is the name Update(dataSet) passes. Each of the eight
            ' columns maps to the same name in the data set table.
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "triggers"
            tableMapping.DataSetTable = "triggers"
            tableMapping.ColumnMappings.Add("trigger_id", "trigger_id")
            tableMapping.ColumnMappings.Add("task_id", "task_id")
            tableMapping.ColumnMappings.Add("type", "type")
            tableMapping.ColumnMappings.Add("task", "task")
            tableMapping.ColumnMappings.Add("inner_trigger", "inner_trigger")
            tableMapping.ColumnMappings.Add("calendar", "calendar")
            tableMapping.ColumnMappings.Add("description", "description")
            tableMapping.ColumnMappings.Add("misfireCommand", "misfireCommand")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Optimistic concurrency: a row is deleted only if trigger_id, task_id, type,
            ' description and misfireCommand still hold their original values. The blob columns
            ' inner_trigger, task and calendar are not compared, so a change to them alone does
            ' not stop the delete.
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand
            Me._adapter.DeleteCommand.Connection = Me.GetConnection()
            ' Each nullable column has a paired test. With IsNull_description = 1 and a NULL
            ' original, the IS NULL branch matches. With 0, the equality branch applies, and
            ' because "= NULL" is never true in SQL, it cannot match a NULL. trigger_id, task_id
            ' and type use plain equality, so a stored NULL in them never matches.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `triggers` WHERE ((`trigger_id` = :Original_trigger_id) AND (`task_i"& _ 
                "d` = :Original_task_id) AND (`type` = :Original_type) AND ((:IsNull_description "& _ 
                "= 1 AND `description` IS NULL) OR (`description` = :Original_description)) AND (("& _ 
                ":IsNull_misfireCommand = 1 AND `misfireCommand` IS NULL) OR (`misfireCommand` = "& _ 
                ":Original_misfireCommand)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "Original_trigger_id"
            ' trigger_id and task_id are bound as text and type as a 64-bit integer; the scalar
            ' methods cast their arguments to String and Long to match.
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "trigger_id"
            ' SourceVersion Original makes the adapter read the value the row had when it was
            ' loaded, not its edited value, so the WHERE clause finds the row as it is stored.
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "Original_task_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "task_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "Original_type"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "type"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "IsNull_description"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "description"
            param.SourceVersion = System.Data.DataRowVersion.Original
            ' With SourceColumnNullMapping, the adapter sends 1 when the row's original
            ' description is null and 0 otherwise, instead of the column value. That flag drives
            ' the IS NULL branch of the WHERE clause.
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "Original_description"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "description"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "IsNull_misfireCommand"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "misfireCommand"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "Original_misfireCommand"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "misfireCommand"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            ' Inserts all eight columns, including the three blobs. Parameter positions 0 to 7
            ' follow the column list order, and Insert sets them by those positions.
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand
            Me._adapter.InsertCommand.Connection = Me.GetConnection()
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `triggers` (`trigger_id`, `task_id`, `type`, `inner_trigger`, `task`,"& _ 
                " `calendar`, `description`, `misfireCommand`) VALUES (:trigger_id, :task_id, :ty"& _ 
                "pe, :inner_trigger, :task, :calendar, :description, :misfireCommand)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            ' No SourceVersion is set on the INSERT parameters, so the adapter takes each row's
            ' current values.
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "trigger_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "trigger_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "task_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "task_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "type"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "type"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "inner_trigger"
            ' Blob columns are bound as binary. Insert and the scalar Update turn a Nothing byte
            ' array into DBNull.
            param.DbType = System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "inner_trigger"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "task"
            param.DbType = System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "task"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "calendar"
            param.DbType = System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "calendar"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "description"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "description"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "misfireCommand"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "misfireCommand"
            Me._adapter.InsertCommand.Parameters.Add(param)
            ' Positions 0 to 7 carry the new values for all eight columns, and positions 8 to 14
            ' carry the originals for the same WHERE clause DELETE uses. Because SET writes
            ' :trigger_id while WHERE tests :Original_trigger_id, trigger_id itself can be
            ' changed.
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand
            Me._adapter.UpdateCommand.Connection = Me.GetConnection()
            Me._adapter.UpdateCommand.CommandText = "UPDATE `triggers` SET `trigger_id` = :trigger_id, `task_id` = :task_id, `type` = "& _ 
                ":type, `inner_trigger` = :inner_trigger, `task` = :task, `calendar` = :calendar,"& _ 
                " `description` = :description, `misfireCommand` = :misfireCommand WHERE ((`trigg"& _ 
                "er_id` = :Original_trigger_id) AND (`task_id` = :Original_task_id) AND (`type` ="& _ 
                " :Original_type) AND ((:IsNull_description = 1 AND `description` IS NULL) OR (`d"& _ 
                "escription` = :Original_description)) AND ((:IsNull_misfireCommand = 1 AND `misf"& _ 
                "ireCommand` IS NULL) OR (`misfireCommand` = :Original_misfireCommand)))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "trigger_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "trigger_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "task_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "task_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "type"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "type"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "inner_trigger"
            param.DbType = System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "inner_trigger"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "task"
            param.DbType = System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "task"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "calendar"
            param.DbType = System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "calendar"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "description"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "description"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "misfireCommand"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "misfireCommand"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            ' From here on, the parameters repeat DELETE's seven in the same order, at positions 8
            ' to 14; the scalar Update writes them by those indexes.
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "Original_trigger_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "trigger_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "Original_task_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "task_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "Original_type"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "type"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "IsNull_description"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "description"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "Original_description"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "description"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "IsNull_misfireCommand"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "misfireCommand"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter
            param.ParameterName = "Original_misfireCommand"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "misfireCommand"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' Creates a connection with no connection string. Nothing in this class assigns one,
            ' so the connection details come from SetConnection or from configuring the object
            ' GetConnection returns.
            Me._connection = New Devart.Data.SQLite.SQLiteConnection
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' A one-element array (upper bound 0). Its command selects all eight columns with no
            ' WHERE clause, so Fill and GetData read the whole table.
            Me._commandCollection = New Devart.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Devart.Data.SQLite.SQLiteCommand
            Me._commandCollection(0).Connection = Me.GetConnection()
            Me._commandCollection(0).CommandText = "SELECT trigger_id, task_id, type, inner_trigger, task, calendar, description, misf"& _ 
                "ireCommand FROM triggers"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TectonicDataSet.triggersDataTable) As Integer
            ' The adapter is built without a SelectCommand, so each read assigns it here. Fill
            ' returns the number of rows the adapter reports as loaded.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' When ClearBeforeFill is False, the rows read are added to the table's existing rows.
            ' A table with a primary key merges matching rows instead of duplicating them.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As TectonicDataSet.triggersDataTable
            ' Fills a new table on every call, so earlier contents and ClearBeforeFill play no
            ' part. The row count from the adapter is discarded.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As TectonicDataSet.triggersDataTable = New TectonicDataSet.triggersDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As TectonicDataSet.triggersDataTable) As Integer
            ' The adapter handles each row by its RowState: Added rows use InsertCommand, Modified
            ' rows UpdateCommand and Deleted rows DeleteCommand, and unchanged rows are skipped.
            ' It returns the total rows affected. If an UPDATE or DELETE affects no row because
            ' the originals no longer match, the adapter raises DBConcurrencyException.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As TectonicDataSet) As Integer
            ' Passes the source table name triggers, which the mapping from InitAdapter resolves
            ' to the data set's triggers table.
            Return Me.Adapter.Update(dataSet, "triggers")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so the adapter's row-array overload
            ' handles it by its RowState.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_trigger_id As String, ByVal Original_task_id As String, ByVal Original_type As Long, ByVal Original_description As String, ByVal Original_misfireCommand As Global.System.Nullable(Of Long)) As Integer
            ' Runs the DELETE directly with the original values the caller supplies, using
            ' parameter indexes 0 to 6 in the order InitAdapter built them. trigger_id and task_id
            ' are rejected when Nothing. description and misfireCommand accept Nothing and set
            ' their paired IsNull flag.
            If (Original_trigger_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_trigger_id")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_trigger_id,String)
            End If
            If (Original_task_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_task_id")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_task_id,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_type,Long)
            ' Example: a Nothing description sets the flag to 1 and the value to DBNull, so the
            ' clause reduces to description IS NULL. "abc" sets the flag to 0 and the value to
            ' "abc", so only description = 'abc' can match.
            If (Original_description Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_description,String)
            End If
            ' The nullable Long follows the same scheme, with the test written the other way
            ' round. HasValue sets the flag to 0 and passes the number; no value sets the flag to
            ' 1 and passes DBNull.
            If (Original_misfireCommand.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_misfireCommand.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            ' The state is captured before opening so the Finally block can restore it. A
            ' connection the caller already opened, for example to run several commands in one
            ' transaction, is left open afterwards.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flags value, so masking with Open treats combined states such
            ' as Open plus Executing as already open. Only a state without the Open bit leads to
            ' Open being called.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows deleted. It is 0 when no row still holds all the
                ' given originals, and this method raises no exception for that case.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closes the connection only if it was Closed before the call, and does so even
                ' when ExecuteNonQuery threw.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal trigger_id As String, ByVal task_id As String, ByVal type As Long, ByVal inner_trigger() As Byte, ByVal task() As Byte, ByVal calendar() As Byte, ByVal description As String, ByVal misfireCommand As Global.System.Nullable(Of Long)) As Integer
            ' Fills the INSERT's eight parameters by position and runs it without any DataTable.
            ' trigger_id and task_id are rejected when Nothing. Each other reference argument
            ' becomes DBNull when Nothing, and type, a plain Long, is always sent as a number.
            If (trigger_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("trigger_id")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(trigger_id,String)
            End If
            If (task_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("task_id")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(task_id,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(type,Long)
            If (inner_trigger Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(inner_trigger,Byte())
            End If
            If (task Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(task,Byte())
            End If
            If (calendar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(calendar,Byte())
            End If
            If (description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(description,String)
            End If
            ' A misfireCommand without a value is stored as NULL, which the DELETE and UPDATE
            ' WHERE clauses later match through the IsNull_misfireCommand branch.
            If (misfireCommand.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(misfireCommand.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            ' Uses the same capture, open and restore pattern as Delete, so a connection the
            ' caller opened stays open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' Returns the count ExecuteNonQuery reports for the INSERT. A provider error
                ' propagates, and the Finally block still closes a connection this call opened.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal trigger_id As String, ByVal task_id As String, ByVal type As Long, ByVal inner_trigger() As Byte, ByVal task() As Byte, ByVal calendar() As Byte, ByVal description As String, ByVal misfireCommand As Global.System.Nullable(Of Long), ByVal Original_trigger_id As String, ByVal Original_task_id As String, ByVal Original_type As Long, ByVal Original_description As String, ByVal Original_misfireCommand As Global.System.Nullable(Of Long)) As Integer
            ' Sets the new values at indexes 0 to 7 and the originals at 8 to 14, then runs the
            ' UPDATE directly. Example: trigger_id "b" with Original_trigger_id "a" rewrites the
            ' row whose id is "a" (and whose other compared originals match) so that its id
            ' becomes "b".
            If (trigger_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("trigger_id")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(trigger_id,String)
            End If
            If (task_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("task_id")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(task_id,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(type,Long)
            If (inner_trigger Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(inner_trigger,Byte())
            End If
            If (task Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(task,Byte())
            End If
            If (calendar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(calendar,Byte())
            End If
            If (description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(description,String)
            End If
            If (misfireCommand.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(misfireCommand.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            ' The original trigger_id and task_id are rejected when Nothing, because the WHERE
            ' clause compares them by plain equality only.
            If (Original_trigger_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_trigger_id")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_trigger_id,String)
            End If
            If (Original_task_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_task_id")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_task_id,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_type,Long)
            ' The original description and misfireCommand use the flag and value pairs at 11-12
            ' and 13-14, in the same way Delete uses 3-4 and 5-6.
            If (Original_description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_description,String)
            End If
            If (Original_misfireCommand.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_misfireCommand.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            ' Uses the same capture, open and restore pattern as Delete and Insert.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows updated. It is 0 when no row still held every
                ' compared original value, and nothing is thrown for that case.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal task_id As String, ByVal type As Long, ByVal inner_trigger() As Byte, ByVal task() As Byte, ByVal calendar() As Byte, ByVal description As String, ByVal misfireCommand As Global.System.Nullable(Of Long), ByVal Original_trigger_id As String, ByVal Original_task_id As String, ByVal Original_type As Long, ByVal Original_description As String, ByVal Original_misfireCommand As Global.System.Nullable(Of Long)) As Integer
            ' This overload has no new trigger_id. It passes Original_trigger_id as both the new
            ' and the original id, so the id keeps its value while the other seven columns are
            ' rewritten.
            Return Me.Update(Original_trigger_id, task_id, type, inner_trigger, task, calendar, description, misfireCommand, Original_trigger_id, Original_task_id, Original_type, Original_description, Original_misfireCommand)
        End Function
    End Class
    
End Namespace
