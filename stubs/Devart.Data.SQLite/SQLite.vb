' Stand-in for the Devart dotConnect for SQLite provider (assembly Devart.Data.SQLite), which no
' registry here serves. It holds only the members that TecDAL calls and does the real work on
' Microsoft.Data.Sqlite: "?" placeholders bind the Parameters collection by position, ":name"
' placeholders by name (a name the collection lacks is NULL, as SQLite leaves an unbound parameter),
' and text quoted with "...", `...`, [...] or '...' passes through untouched.
Namespace Devart.Data.SQLite

    Public Enum SQLiteType
        Blob
        Int
        Int32
        Int64
        [Integer]
        Text
    End Enum

    Public Class SQLiteConnection
        Inherits DbConnection

        Friend ReadOnly Inner As New Global.Microsoft.Data.Sqlite.SqliteConnection()

        Public Overrides Property ConnectionString As String
            Get
                Return Inner.ConnectionString
            End Get
            Set(value As String)
                Inner.ConnectionString = value
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Inner.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        ' Like the SQLite that the provider ships, a double-quoted word that names no column is taken
        ' as a string (SQLITE_DBCONFIG_DQS_DML); the build under Microsoft.Data.Sqlite turns that off.
        Public Overrides Sub Open()
            Inner.Open()
            Dim result As Integer
            Global.SQLitePCL.raw.sqlite3_db_config(Inner.Handle, 1013, 1, result)
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New SQLiteTransaction(Me, Inner.BeginTransaction(isolationLevel))
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SQLiteCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>
    ''' Friend here, so code outside this assembly sees the transaction only as DbTransaction,
    ''' unlike the provider, whose SQLiteTransaction is a public class.
    ''' </summary>
    Friend Class SQLiteTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As SQLiteConnection
        Friend ReadOnly Inner As Global.Microsoft.Data.Sqlite.SqliteTransaction

        Friend Sub New(connection As SQLiteConnection, inner As Global.Microsoft.Data.Sqlite.SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    Public Class SQLiteParameter
        Inherits DbParameter

        Public Property SQLiteType As SQLiteType
        Public Overrides Property DbType As Global.System.Data.DbType = Global.System.Data.DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = Global.System.Data.DbType.String
        End Sub
    End Class

    ''' <summary>
    ''' Friend here, and SQLiteCommand exposes it only through the DbParameterCollection of
    ''' DbCommand.Parameters, unlike the provider, whose public SQLiteParameterCollection is what
    ''' its command's Parameters returns.
    ''' </summary>
    Friend Class SQLiteParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of DbParameter)

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return CType(_items, ICollection).SyncRoot
            End Get
        End Property

        Public Overrides Function Add(value As Object) As Integer
            _items.Add(CType(value, DbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _items.Contains(TryCast(value, DbParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, DbParameter))
        End Function

        ' A name matches with or without its leading colon.
        Public Overrides Function IndexOf(parameterName As String) As Integer
            Dim name As String = parameterName.TrimStart(":"c)
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName.TrimStart(":"c), name, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, CType(value, DbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _items.Remove(TryCast(value, DbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = value
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _items(IndexOf(parameterName)) = value
        End Sub
    End Class

    Public Class SQLiteCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New SQLiteParameterCollection()
        Private _connection As SQLiteConnection

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Protected Overrides Property DbTransaction As DbTransaction

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, SQLiteConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ' Each run prepares its statement afresh, so there is nothing to prepare or cancel ahead.
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SQLiteParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As Global.Microsoft.Data.Sqlite.SqliteCommand = CreateInnerCommand()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As Global.Microsoft.Data.Sqlite.SqliteCommand = CreateInnerCommand()
                Return command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return CreateInnerCommand().ExecuteReader(behavior)
        End Function

        ' Rewrites each "?" as a numbered name and binds both kinds of placeholder; quoted text and
        ' comments are copied as they are.
        Private Function CreateInnerCommand() As Global.Microsoft.Data.Sqlite.SqliteCommand
            Dim command As Global.Microsoft.Data.Sqlite.SqliteCommand = _connection.Inner.CreateCommand()
            Dim transaction As SQLiteTransaction = TryCast(DbTransaction, SQLiteTransaction)
            If transaction IsNot Nothing Then command.Transaction = transaction.Inner
            command.CommandTimeout = CommandTimeout
            Dim text As String = CommandText
            Dim sql As New Global.System.Text.StringBuilder()
            Dim position As Integer = 0
            Dim i As Integer = 0
            Do While i < text.Length
                Dim c As Char = text(i)
                Dim [end] As Integer = i
                If c = "'"c OrElse c = """"c OrElse c = "`"c OrElse c = "["c Then
                    [end] = text.IndexOf(If(c = "["c, "]"c, c), i + 1)
                ElseIf c = "-"c AndAlso i + 1 < text.Length AndAlso text(i + 1) = "-"c Then
                    [end] = text.IndexOf(ControlChars.Lf, i)
                ElseIf c = "/"c AndAlso i + 1 < text.Length AndAlso text(i + 1) = "*"c Then
                    [end] = text.IndexOf("*/", i + 2, StringComparison.Ordinal)
                    If [end] >= 0 Then [end] += 1
                ElseIf c = "?"c Then
                    Dim name As String = "@p" & position
                    Bind(command, name, If(position < _parameters.Count, _parameters(position), Nothing))
                    position += 1
                    sql.Append(name)
                    i += 1
                    Continue Do
                ElseIf c = ":"c AndAlso i + 1 < text.Length AndAlso (Char.IsLetter(text(i + 1)) OrElse text(i + 1) = "_"c) Then
                    [end] = i + 1
                    Do While [end] < text.Length AndAlso (Char.IsLetterOrDigit(text([end])) OrElse text([end]) = "_"c)
                        [end] += 1
                    Loop
                    Dim name As String = text.Substring(i, [end] - i)
                    Dim index As Integer = _parameters.IndexOf(name)
                    If Not command.Parameters.Contains(name) Then Bind(command, name, If(index >= 0, _parameters(index), Nothing))
                    [end] -= 1
                End If
                If [end] < 0 Then [end] = text.Length - 1
                sql.Append(text, i, [end] - i + 1)
                i = [end] + 1
            Loop
            command.CommandText = sql.ToString()
            Return command
        End Function

        ' A parameter typed as text binds its value as text, as the adapters' "1" flags need.
        Private Shared Sub Bind(command As Global.Microsoft.Data.Sqlite.SqliteCommand, name As String, parameter As DbParameter)
            Dim value As Object = If(parameter Is Nothing, Nothing, parameter.Value)
            If TypeOf parameter Is SQLiteParameter AndAlso CType(parameter, SQLiteParameter).SQLiteType = SQLiteType.Text AndAlso TypeOf value Is IConvertible AndAlso Not IsDBNull(value) Then value = Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)
            command.Parameters.AddWithValue(name, If(value, DBNull.Value))
        End Sub
    End Class

    ''' <summary>
    ''' Empty here: only the parameterless constructor and the DbCommand-typed command properties of
    ''' DbDataAdapter are available, unlike the provider's adapter, which adds constructors taking
    ''' command text and a connection.
    ''' </summary>
    Public Class SQLiteDataAdapter
        Inherits DbDataAdapter
    End Class

End Namespace
