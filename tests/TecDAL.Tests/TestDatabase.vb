' Makes a fresh temporary database from the schema that ships with TecDAL, and points adapters at it
' the way a caller does: through TableAdapterManager.Connection.
Friend Module TestDatabase

    Function Create() As String
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".db")
        Dim connectionString As String = "Data Source=" & file
        Using connection As New Devart.Data.SQLite.SQLiteConnection()
            connection.ConnectionString = connectionString
            connection.Open()
            Dim command As Common.DbCommand = connection.CreateCommand()
            command.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppContext.BaseDirectory, "Tectonic.sql"))
            command.ExecuteNonQuery()
        End Using
        Return connectionString
    End Function

    Function Connect(Of T)(connectionString As String, adapter As T, assign As Action(Of TableAdapterManager, T)) As T
        Dim manager As New TableAdapterManager()
        assign(manager, adapter)
        manager.Connection.ConnectionString = connectionString
        Return adapter
    End Function

End Module
