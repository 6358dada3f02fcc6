' Reads and writes rows of the SQLite table tasks for the typed TectonicDataSet through one lazily
' built data adapter, one shared connection, an optional transaction and a one-entry array holding
' the SELECT command. Fill and GetData load rows through that SELECT. The table-level Update
' overloads hand changed rows to the adapter, which runs the DELETE, INSERT or UPDATE command
' built in InitAdapter. Insert, Delete and the field-wise Update overloads fill those same
' commands' parameters by index and execute them directly. DELETE and UPDATE match a row on every
' original column value, so a row whose stored values changed since it was read is left alone.
' SetConnection and SetTransaction push a connection or transaction onto every command, building
' any command that does not exist yet.
Namespace TectonicDataSetTableAdapters
	
	'''<summary>
	'''Represents the connection and commands used to retrieve and save data.
	'''</summary>
	<Global.System.ComponentModel.ToolboxItem(true),  _
	 Global.System.ComponentModel.DataObjectAttribute(true),  _
	 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, " & _
        "Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
	 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
	Public Class tasksTableAdapter
		Inherits Global.System.ComponentModel.Component
		
		''' <summary>
		''' Created on first read of Adapter. It holds the INSERT, UPDATE and DELETE commands and,
		''' once Fill or GetData has run, also the SELECT command taken from CommandCollection.
		''' </summary>
		Private WithEvents _adapter As Devart.Data.SQLite.SQLiteDataAdapter
		
		''' <summary>
		''' Shared by every command the class builds. It stays Nothing until GetConnection or
		''' SetConnection runs, and InitConnection then creates it with the parameterless
		''' constructor.
		''' </summary>
		Private _connection As Devart.Data.SQLite.SQLiteConnection
		
		''' <summary>
		''' Last value passed to SetTransaction. It is only stored and copied onto the commands, so
		''' the caller who began the transaction also commits or rolls it back.
		''' </summary>
		Private _transaction As Global.System.Data.Common.DbTransaction
		
		''' <summary>
		''' One-element array built by InitCommandCollection. Index 0 is the unfiltered SELECT of
		''' all ten columns, which Fill and GetData both use.
		''' </summary>
		Private _commandCollection() As Devart.Data.SQLite.SQLiteCommand
		
		''' <summary>
		''' Read by Fill only. GetData always fills a fresh table, so this flag has no effect there.
		''' </summary>
		Private _clearBeforeFill As Boolean
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Protected Friend ReadOnly Property Adapter() As Devart.Data.SQLite.SQLiteDataAdapter
			Get
				' The first read of Adapter builds the adapter and its three modifying commands.
				' If no connection was set, it also creates one through GetConnection, so every
				' caller of Adapter sees fully wired commands.
				If (Me._adapter Is Nothing) Then
					Me.InitAdapter
				End If
				Return Me._adapter
			End Get
		End Property
		
		''' <summary>
		''' Returns the shared connection and creates it on first request. InitAdapter and
		''' InitCommandCollection bind their commands to whatever this returns.
		''' </summary>
		Friend Function GetConnection() As Devart.Data.SQLite.SQLiteConnection
			' Lazy creation keeps one instance for all commands instead of one per command.
			If (Me._connection Is Nothing) Then
				Me.InitConnection
			End If
			Return Me._connection
		End Function
		
		''' <summary>
		''' Stores the connection before reading Adapter. If the adapter did not exist yet,
		''' InitAdapter builds its commands through GetConnection, which already returns value, so
		''' new and existing commands both end up on the new connection.
		''' </summary>
		Friend Sub SetConnection(ByVal value As Devart.Data.SQLite.SQLiteConnection)
			Me._connection = value
			' Each modifying command is rewired on its own; a command the adapter lacks is
			' skipped.
			If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
				Me.Adapter.InsertCommand.Connection = value
			End If
			If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
				Me.Adapter.DeleteCommand.Connection = value
			End If
			If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
				Me.Adapter.UpdateCommand.Connection = value
			End If
			' CommandCollection is read through its property, so the SELECT command is built here
			' if needed and rewired as well. The per-element null check skips empty array slots.
			Dim i As Integer = 0
			Do While (i < Me.CommandCollection.Length)
				If (Not (Me.CommandCollection(i)) Is Nothing) Then
					CType(Me.CommandCollection(i),Devart.Data.SQLite.SQLiteCommand).Connection = value
				End If
				i = (i + 1)
			Loop
		End Sub
		
		''' <summary>
		''' Returns Nothing until SetTransaction has been called, and whatever was passed last after
		''' that.
		''' </summary>
		Friend Function GetTransaction() As Global.System.Data.Common.DbTransaction
			Return Me._transaction
		End Function
		
		''' <summary>
		''' Enlists every command in value, or detaches them all when value is Nothing.
		''' </summary>
		Friend Sub SetTransaction(ByVal value As Global.System.Data.Common.DbTransaction)
			Me._transaction = value
			' Reading CommandCollection and Adapter builds them if needed, so no command can be
			' created later without the transaction. The SELECT used by Fill is
			' CommandCollection(0), so this loop is what covers it, not an adapter property.
			Dim i As Integer = 0
			Do While (i < Me.CommandCollection.Length)
				CType(Me.CommandCollection(i),Global.System.Data.Common.DbCommand).Transaction = Me._transaction
				i = (i + 1)
			Loop
			' DELETE, INSERT and UPDATE each get the same transaction, so a row-based Update
			' called inside it commits or rolls back together with the caller's other work.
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
				' Built on first read. SetConnection, SetTransaction, Fill and GetData all reach
				' the SELECT command through this property.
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
			' Builds the adapter that the row-based Update overloads drive, plus the commands that
			' Insert, Delete and the field-wise Update overloads fill by hand. Every ? placeholder
			' is positional, so the order of the Parameters.Add calls must follow the order of ?
			' in each CommandText. The indexes used later in Insert, Delete and Update depend on
			' that same order.
			Me._adapter = New Devart.Data.SQLite.SQLiteDataAdapter()
			' Maps source table tasks to DataSet table tasks, column for column under identical
			' names. Update(dataSet) finds its table through this mapping's name.
			Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
			tableMapping.SourceTable = "tasks"
			tableMapping.DataSetTable = "tasks"
			tableMapping.ColumnMappings.Add("id", "id")
			tableMapping.ColumnMappings.Add("group_id", "group_id")
			tableMapping.ColumnMappings.Add("is_wait_between_actions", "is_wait_between_actions")
			tableMapping.ColumnMappings.Add("date_last_time_run", "date_last_time_run")
			tableMapping.ColumnMappings.Add("last_time_run_result", "last_time_run_result")
			tableMapping.ColumnMappings.Add("date_nexttime_run", "date_nexttime_run")
			tableMapping.ColumnMappings.Add("name", "name")
			tableMapping.ColumnMappings.Add("triggers_when", "triggers_when")
			tableMapping.ColumnMappings.Add("is_enables", "is_enables")
			tableMapping.ColumnMappings.Add("break_on_fail", "break_on_fail")
			Me._adapter.TableMappings.Add(tableMapping)
			' Optimistic delete: the row is removed only if every column still holds the value
			' originally read into the DataRow.
			Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
			' Takes the connection through GetConnection, so a connection given to SetConnection
			' before first use is the one bound here.
			Me._adapter.DeleteCommand.Connection = Me.GetConnection
			' Each nullable column is tested as (? = 1 AND col IS NULL OR col = ?). AND binds
			' before OR, so flag 1 with value NULL leaves only col IS NULL, and flag 0 with value
			' 'g7' leaves only col = 'g7'. Columns without a flag, such as name, use plain
			' equality.
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""tasks"" WHERE (((((((((""id"" = ? AND (? = 1 AND ""group_id"" IS NULL OR "& _
                """group_id"" = ?)) AND ""is_wait_between_actions"" = ?) AND (? = 1 AND "& _
                """date_last_time_run"" IS NULL OR ""date_last_time_run"" = ?)) AND (? = 1 AND "& _
                """last_time_run_result"" IS NULL OR ""last_time_run_result"" = ?)) AND (? = 1 AND "& _
                """date_nexttime_run"" IS NULL OR ""date_nexttime_run"" = ?)) AND ""name"" = ?) AND "& _
                """triggers_when"" = ?) AND ""is_enables"" = ?) AND (? = 1 AND ""break_on_fail"" IS "& _
                "NULL OR ""break_on_fail"" = ?))"
			Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
			' Index 0, bound to the first ?. It takes the id from the Original row version, so an
			' edited id still finds the stored row.
			Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Original_id"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "id"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			' With SourceColumnNullMapping set, the adapter fills this flag from the original
			' group_id: 1 when it was DBNull and 0 otherwise. It feeds the ? = 1 test placed
			' before the value parameter.
			param.ParameterName = "@IsNull_group_id"
			' Typed Int32. Delete, Update and the adapter only ever place 0 or 1 here.
			param.DbType = Global.System.Data.DbType.Int32
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
			param.IsNullable = true
			param.SourceColumn = "group_id"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			' Value half of the group_id pair. When the flag is 1 it carries DBNull, and an
			' equality with NULL never holds, so only the IS NULL branch can match.
			param.ParameterName = "@Original_group_id"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "group_id"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			' No flag precedes this parameter, because the statement compares
			' is_wait_between_actions with = only.
			param.ParameterName = "@Original_is_wait_between_actions"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
			param.IsNullable = true
			param.SourceColumn = "is_wait_between_actions"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			' The same flag-then-value pair repeats for date_last_time_run, last_time_run_result,
			' date_nexttime_run and break_on_fail, filling indexes 4 and 5, 6 and 7, 8 and 9, and
			' 13 and 14.
			param.ParameterName = "@IsNull_date_last_time_run"
			param.DbType = Global.System.Data.DbType.Int32
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
			param.IsNullable = true
			param.SourceColumn = "date_last_time_run"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_date_last_time_run"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "date_last_time_run"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@IsNull_last_time_run_result"
			param.DbType = Global.System.Data.DbType.Int32
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
			param.IsNullable = true
			param.SourceColumn = "last_time_run_result"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_last_time_run_result"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "last_time_run_result"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@IsNull_date_nexttime_run"
			param.DbType = Global.System.Data.DbType.Int32
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
			param.IsNullable = true
			param.SourceColumn = "date_nexttime_run"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_date_nexttime_run"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "date_nexttime_run"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			' Indexes 10 to 12 hold name, triggers_when and is_enables, which the statement
			' compares with = only.
			param.ParameterName = "Original_name"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "name"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Original_triggers_when"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "triggers_when"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_is_enables"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
			param.IsNullable = true
			param.SourceColumn = "is_enables"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			' Flag for break_on_fail, index 13. Delete sets it from HasValue of a Nullable(Of
			' Long) rather than from a Nothing test.
			param.ParameterName = "@IsNull_break_on_fail"
			param.DbType = Global.System.Data.DbType.Int32
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
			param.IsNullable = true
			param.SourceColumn = "break_on_fail"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.DeleteCommand.Parameters.Add(param)
			' Last of the fifteen DELETE parameters, index 14, matching the final ? in the
			' statement.
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_break_on_fail"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
			param.IsNullable = true
			param.SourceColumn = "break_on_fail"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			' INSERT takes the ten column values in table order. These parameters leave
			' SourceVersion at its default, so the adapter reads each added row's Current values.
			Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
			Me._adapter.InsertCommand.Connection = Me.GetConnection
			Me._adapter.InsertCommand.CommandText = "INSERT INTO ""tasks"" (""id"", ""group_id"", ""is_wait_between_actions"", ""date_last_tim"& _
                "e_run"", ""last_time_run_result"", ""date_nexttime_run"", ""name"", ""triggers_when"","& _
                " ""is_enables"", ""break_on_fail"") VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
			Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
			' Indexes 0 to 9 here are the slots Insert fills by hand, in the same order as the
			' column list.
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "id"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "id"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "group_id"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "group_id"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "is_wait_between_actions"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
			param.IsNullable = true
			param.SourceColumn = "is_wait_between_actions"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "date_last_time_run"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "date_last_time_run"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "last_time_run_result"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "last_time_run_result"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "date_nexttime_run"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "date_nexttime_run"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "name"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "name"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "triggers_when"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "triggers_when"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "is_enables"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
			param.IsNullable = true
			param.SourceColumn = "is_enables"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "break_on_fail"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
			param.IsNullable = true
			param.SourceColumn = "break_on_fail"
			Me._adapter.InsertCommand.Parameters.Add(param)
			' UPDATE sets all ten columns, including id, and repeats the DELETE match in its WHERE
			' clause, for 25 placeholders in all.
			Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
			Me._adapter.UpdateCommand.Connection = Me.GetConnection
			Me._adapter.UpdateCommand.CommandText = "UPDATE ""tasks"" SET ""id"" = ?, ""group_id"" = ?, ""is_wait_between_actions"" = ?, "& _
                """date_last_time_run"" = ?, ""last_time_run_result"" = ?, ""date_nexttime_run"" = ?, "& _
                """name"" = ?, ""triggers_when"" = ?, ""is_enables"" = ?, ""break_on_fail"" = ? WHERE "& _
                "(((((((((""id"" = ? AND (? = 1 AND ""group_id"" IS NULL OR "& _
                """group_id"" = ?)) AND ""is_wait_between_actions"" = ?) AND (? = 1 AND "& _
                """date_last_time_run"" IS NULL OR ""date_last_time_run"" = ?)) AND (? = 1 AND "& _
                """last_time_run_result"" IS NULL OR ""last_time_run_result"" = ?)) AND (? = 1 AND "& _
                """date_nexttime_run"" IS NULL OR ""date_nexttime_run"" = ?)) AND ""name"" = ?) AND "& _
                """triggers_when"" = ?) AND ""is_enables"" = ?) AND (? = 1 AND ""break_on_fail"" IS "& _
                "NULL OR ""break_on_fail"" = ?))"
			Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
			' Indexes 0 to 9 carry the new values from the row's Current version, in SET order.
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "id"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "id"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "group_id"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "group_id"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "is_wait_between_actions"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
			param.IsNullable = true
			param.SourceColumn = "is_wait_between_actions"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "date_last_time_run"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "date_last_time_run"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "last_time_run_result"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "last_time_run_result"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "date_nexttime_run"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "date_nexttime_run"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "name"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "name"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "triggers_when"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "triggers_when"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "is_enables"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
			param.IsNullable = true
			param.SourceColumn = "is_enables"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "break_on_fail"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
			param.IsNullable = true
			param.SourceColumn = "break_on_fail"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			' From index 10 on, the WHERE parameters mirror the DELETE list one to one, shifted by
			' ten: Original_id is 10, the group_id flag and value are 11 and 12, and so on up to
			' the break_on_fail pair at 23 and 24.
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Original_id"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "id"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@IsNull_group_id"
			param.DbType = Global.System.Data.DbType.Int32
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
			param.IsNullable = true
			param.SourceColumn = "group_id"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_group_id"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "group_id"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_is_wait_between_actions"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
			param.IsNullable = true
			param.SourceColumn = "is_wait_between_actions"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@IsNull_date_last_time_run"
			param.DbType = Global.System.Data.DbType.Int32
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
			param.IsNullable = true
			param.SourceColumn = "date_last_time_run"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_date_last_time_run"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "date_last_time_run"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@IsNull_last_time_run_result"
			param.DbType = Global.System.Data.DbType.Int32
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
			param.IsNullable = true
			param.SourceColumn = "last_time_run_result"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_last_time_run_result"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "last_time_run_result"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@IsNull_date_nexttime_run"
			param.DbType = Global.System.Data.DbType.Int32
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
			param.IsNullable = true
			param.SourceColumn = "date_nexttime_run"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_date_nexttime_run"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "date_nexttime_run"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Original_name"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "name"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Original_triggers_when"
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
			param.IsNullable = true
			param.SourceColumn = "triggers_when"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_is_enables"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
			param.IsNullable = true
			param.SourceColumn = "is_enables"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@IsNull_break_on_fail"
			param.DbType = Global.System.Data.DbType.Int32
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
			param.IsNullable = true
			param.SourceColumn = "break_on_fail"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_break_on_fail"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
			param.IsNullable = true
			param.SourceColumn = "break_on_fail"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Sub InitConnection()
			' Runs only while _connection is Nothing, which GetConnection checks before calling
			' it.
			Me._connection = New Devart.Data.SQLite.SQLiteConnection()
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Sub InitCommandCollection()
			' Upper bound 0, so the array holds exactly one command, at index 0.
			Me._commandCollection = New Devart.Data.SQLite.SQLiteCommand(0) {}
			Me._commandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
			Me._commandCollection(0).Connection = Me.GetConnection
			' Reads every row with no filter. Fill and GetData both install this command as the
			' adapter's SelectCommand before loading.
			Me._commandCollection(0).CommandText = "SELECT id, group_id, is_wait_between_actions, date_last_time_run, last_time_run_re"& _
                "sult, date_nexttime_run, name, triggers_when, is_enables, break_on_fail FROM task"& _
                "s"
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overloads Overridable Function Fill(ByVal dataTable As TectonicDataSet.tasksDataTable) As Integer
			' Installed on every call, because the adapter is built without a SelectCommand of its
			' own.
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			' Clearing happens before the query runs, so a query that throws still leaves the
			' table empty.
			If (Me.ClearBeforeFill = true) Then
				dataTable.Clear
			End If
			' Adapter.Fill opens a closed connection and closes it again afterward. It returns the
			' number of rows loaded, which is zero when the table in the database is empty.
			Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
			Return returnValue
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
		Public Overloads Overridable Function GetData() As TectonicDataSet.tasksDataTable
			' Same SELECT as Fill, but loaded into a new tasksDataTable. The caller therefore
			' always gets only the rows now stored, and ClearBeforeFill plays no part.
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Dim dataTable As TectonicDataSet.tasksDataTable = New TectonicDataSet.tasksDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataTable As TectonicDataSet.tasksDataTable) As Integer
			' The adapter runs INSERT, UPDATE or DELETE for each Added, Modified or Deleted row
			' and returns how many rows were saved. An UPDATE or DELETE that matches no row,
			' because stored values changed since they were read, raises DBConcurrencyException.
			Return Me.Adapter.Update(dataTable)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataSet As TectonicDataSet) As Integer
			' Saves the changed rows of the table named tasks, found through the mapping set up in
			' InitAdapter.
			Return Me.Adapter.Update(dataSet, "tasks")
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
			' Wraps the single row in a one-element array so the array rules apply. An Unchanged
			' row yields 0.
			Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
			' Rows may be in any state. Only Added, Modified and Deleted rows cause a command to
			' run.
			Return Me.Adapter.Update(dataRows)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
		Public Overloads Overridable Function Delete(ByVal Original_id As String, ByVal Original_group_id As String, ByVal Original_is_wait_between_actions As Long, ByVal Original_date_last_time_run As String, ByVal Original_last_time_run_result As String, ByVal Original_date_nexttime_run As String, ByVal Original_name As String, ByVal Original_triggers_when As String, ByVal Original_is_enables As Long, ByVal Original_break_on_fail As Global.System.Nullable(Of Long)) As Integer
			' Fills the fifteen DELETE parameters by index and runs the command directly,
			' bypassing the row-based path. A null id, name or triggers_when throws
			' ArgumentNullException before anything runs, since those columns are matched by plain
			' equality.
			If (Original_id Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_id")
			Else
				Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id,String)
			End If
			' Nothing means the original group_id was NULL. Flag 1 with value DBNull selects the
			' IS NULL branch, while any string sets flag 0 so that only the equality branch can
			' match.
			If (Original_group_id Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_group_id,String)
			End If
			' Long arguments cannot be Nothing, so these columns never take a null path.
			Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_is_wait_between_actions,Long)
			If (Original_date_last_time_run Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_date_last_time_run,String)
			End If
			If (Original_last_time_run_result Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_last_time_run_result,String)
			End If
			If (Original_date_nexttime_run Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_date_nexttime_run,String)
			End If
			' name and triggers_when get no flag pair, so Nothing is rejected instead of being
			' sent as NULL.
			If (Original_name Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_name")
			Else
				Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_name,String)
			End If
			If (Original_triggers_when Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_triggers_when")
			Else
				Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_triggers_when,String)
			End If
			Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_is_enables,Long)
			' break_on_fail is a Nullable(Of Long), so HasValue decides the pair. A value such as
			' 0 gives flag 0 and the number 0, while no value gives flag 1 and DBNull.
			If (Original_break_on_fail.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_break_on_fail.Value,Long)
			Else
				Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
			End If
			' Remembers the connection state so the Finally block closes the connection only if
			' this call opened it. A connection the caller opened, for example to hold a
			' transaction, stays open.
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
			' State is a flags value, so the test masks out the Open bit. Any state without that
			' bit leads to Open.
			If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.DeleteCommand.Connection.Open
			End If
			Try 
				' Returns the number of rows deleted: 1 when the row matched, 0 when any stored
				' value differs from the originals passed in. Unlike the adapter path, this path
				' raises nothing for 0.
				Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
				Return returnValue
			Finally
				' Runs whether ExecuteNonQuery succeeded or threw.
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.DeleteCommand.Connection.Close
				End If
			End Try
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
		Public Overloads Overridable Function Insert(ByVal id As String, ByVal group_id As String, ByVal is_wait_between_actions As Long, ByVal date_last_time_run As String, ByVal last_time_run_result As String, ByVal date_nexttime_run As String, ByVal name As String, ByVal triggers_when As String, ByVal is_enables As Long, ByVal break_on_fail As Global.System.Nullable(Of Long)) As Integer
			' Follows the same positional scheme as the adapter's InsertCommand. id, name and
			' triggers_when must not be Nothing; the other strings become DBNull when Nothing.
			If (id Is Nothing) Then
				Throw New Global.System.ArgumentNullException("id")
			Else
				Me.Adapter.InsertCommand.Parameters(0).Value = CType(id,String)
			End If
			If (group_id Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(1).Value = CType(group_id,String)
			End If
			' Long values are stored as given. There is no way to insert NULL into
			' is_wait_between_actions or is_enables through this method.
			Me.Adapter.InsertCommand.Parameters(2).Value = CType(is_wait_between_actions,Long)
			If (date_last_time_run Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(3).Value = CType(date_last_time_run,String)
			End If
			If (last_time_run_result Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(4).Value = CType(last_time_run_result,String)
			End If
			If (date_nexttime_run Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(5).Value = CType(date_nexttime_run,String)
			End If
			If (name Is Nothing) Then
				Throw New Global.System.ArgumentNullException("name")
			Else
				Me.Adapter.InsertCommand.Parameters(6).Value = CType(name,String)
			End If
			If (triggers_when Is Nothing) Then
				Throw New Global.System.ArgumentNullException("triggers_when")
			Else
				Me.Adapter.InsertCommand.Parameters(7).Value = CType(triggers_when,String)
			End If
			Me.Adapter.InsertCommand.Parameters(8).Value = CType(is_enables,Long)
			' No value stores NULL. Any value, including 0, is stored as that number.
			If (break_on_fail.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(9).Value = CType(break_on_fail.Value,Long)
			Else
				Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
			End If
			' Same rule as Delete: open only if needed, and close only if this call did the
			' opening.
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
			If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.InsertCommand.Connection.Open
			End If
			Try 
				' Returns the number of rows inserted, normally 1. An error raised by the database
				' propagates from here after the Finally block has run.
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
		Public Overloads Overridable Function Update( _
					ByVal id As String,  _
					ByVal group_id As String,  _
					ByVal is_wait_between_actions As Long,  _
					ByVal date_last_time_run As String,  _
					ByVal last_time_run_result As String,  _
					ByVal date_nexttime_run As String,  _
					ByVal name As String,  _
					ByVal triggers_when As String,  _
					ByVal is_enables As Long,  _
					ByVal break_on_fail As Global.System.Nullable(Of Long),  _
					ByVal Original_id As String,  _
					ByVal Original_group_id As String,  _
					ByVal Original_is_wait_between_actions As Long,  _
					ByVal Original_date_last_time_run As String,  _
					ByVal Original_last_time_run_result As String,  _
					ByVal Original_date_nexttime_run As String,  _
					ByVal Original_name As String,  _
					ByVal Original_triggers_when As String,  _
					ByVal Original_is_enables As Long,  _
					ByVal Original_break_on_fail As Global.System.Nullable(Of Long)) As Integer
			' Fills all 25 UPDATE parameters. Indexes 0 to 9 take the new values under the same
			' null rules as Insert; indexes 10 to 24 take the originals as the same flag and value
			' pairs as Delete.
			If (id Is Nothing) Then
				Throw New Global.System.ArgumentNullException("id")
			Else
				Me.Adapter.UpdateCommand.Parameters(0).Value = CType(id,String)
			End If
			' A new group_id of Nothing writes NULL into the column; no flag is needed in the SET
			' part.
			If (group_id Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(1).Value = CType(group_id,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(2).Value = CType(is_wait_between_actions,Long)
			If (date_last_time_run Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(3).Value = CType(date_last_time_run,String)
			End If
			If (last_time_run_result Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(4).Value = CType(last_time_run_result,String)
			End If
			If (date_nexttime_run Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(5).Value = CType(date_nexttime_run,String)
			End If
			If (name Is Nothing) Then
				Throw New Global.System.ArgumentNullException("name")
			Else
				Me.Adapter.UpdateCommand.Parameters(6).Value = CType(name,String)
			End If
			If (triggers_when Is Nothing) Then
				Throw New Global.System.ArgumentNullException("triggers_when")
			Else
				Me.Adapter.UpdateCommand.Parameters(7).Value = CType(triggers_when,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(8).Value = CType(is_enables,Long)
			If (break_on_fail.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(9).Value = CType(break_on_fail.Value,Long)
			Else
				Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
			End If
			' From here on the originals drive the WHERE clause. If any of them differs from what
			' is stored, no row is updated and the call returns 0.
			If (Original_id Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_id")
			Else
				Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_id,String)
			End If
			' Same pattern as Delete at shifted indexes: Nothing gives flag 1 with DBNull, and a
			' string gives flag 0 with that string.
			If (Original_group_id Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_group_id,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_is_wait_between_actions,Long)
			If (Original_date_last_time_run Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_date_last_time_run,String)
			End If
			If (Original_last_time_run_result Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_last_time_run_result,String)
			End If
			If (Original_date_nexttime_run Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_date_nexttime_run,String)
			End If
			If (Original_name Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_name")
			Else
				Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_name,String)
			End If
			If (Original_triggers_when Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_triggers_when")
			Else
				Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_triggers_when,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_is_enables,Long)
			' The nullable break_on_fail original uses HasValue, giving flag 0 with the number or
			' flag 1 with DBNull at indexes 23 and 24.
			If (Original_break_on_fail.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_break_on_fail.Value,Long)
			Else
				Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
			End If
			' Leaves the connection open afterward when it was already open before the call.
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
			If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.UpdateCommand.Connection.Open
			End If
			Try 
				' Returns the number of rows changed. 0 means the stored values no longer match
				' the originals, and nothing is thrown for that case.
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
		Public Overloads Overridable Function Update( _
					ByVal group_id As String,  _
					ByVal is_wait_between_actions As Long,  _
					ByVal date_last_time_run As String,  _
					ByVal last_time_run_result As String,  _
					ByVal date_nexttime_run As String,  _
					ByVal name As String,  _
					ByVal triggers_when As String,  _
					ByVal is_enables As Long,  _
					ByVal break_on_fail As Global.System.Nullable(Of Long),  _
					ByVal Original_id As String,  _
					ByVal Original_group_id As String,  _
					ByVal Original_is_wait_between_actions As Long,  _
					ByVal Original_date_last_time_run As String,  _
					ByVal Original_last_time_run_result As String,  _
					ByVal Original_date_nexttime_run As String,  _
					ByVal Original_name As String,  _
					ByVal Original_triggers_when As String,  _
					ByVal Original_is_enables As Long,  _
					ByVal Original_break_on_fail As Global.System.Nullable(Of Long)) As Integer
			' Passes Original_id as the new id, so the key keeps its value and only the other nine
			' columns change. For example, Original_id '42' with name 'Backup' writes id '42' and
			' name 'Backup' to the row whose stored values match the originals, and returns 0 if
			' none do.
			Return Me.Update(Original_id, group_id, is_wait_between_actions, date_last_time_run, last_time_run_result, date_nexttime_run, name, triggers_when, is_enables, break_on_fail, Original_id, Original_group_id, Original_is_wait_between_actions, Original_date_last_time_run, Original_last_time_run_result, Original_date_nexttime_run, Original_name, Original_triggers_when, Original_is_enables, Original_break_on_fail)
		End Function
	End Class
	
End Namespace
