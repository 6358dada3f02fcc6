' A caller's part, and no more: makes a database from TecDAL's schema, writes a task and its action,
' saves a group, a global, a history entry and a trigger with one UpdateAll, and prints what it reads.
Module Program

    Function Main(args As String()) As Integer
        ' Exactly one argument is taken, the path of the database file to create; any other count
        ' prints the usage line and gives exit code 1.
        If args.Length <> 1 Then
            Console.WriteLine("Usage: dotnet run --project examples/TecDALExample -- <database file>")
            Return 1
        End If
        ' An existing file is refused, so the schema script and the fixed keys below (t1, a1, g1,
        ' tr1) meet an empty database.
        If IO.File.Exists(args(0)) Then
            Console.WriteLine(args(0) & " already exists; give the name of a new database file.")
            Return 1
        End If
        Dim connectionString As String = "Data Source=" & args(0)
        ' The Using block closes this connection before the adapters below open their own on the
        ' same file.
        Using connection As New SQLiteConnection()
            connection.ConnectionString = connectionString
            connection.Open()
            Dim command As New SQLiteCommand()
            command.Connection = connection
            ' The schema file is read from the build output folder rather than the working
            ' directory, and the whole script is run as one command text.
            command.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppContext.BaseDirectory, "Tectonic.sql"))
            command.ExecuteNonQuery()
        End Using
        Console.WriteLine("Created " & args(0) & " from Tectonic.sql")

        ' An adapter runs on its own connection, which TableAdapterManager.Connection hands out.
        Dim connect = Function(manager As TableAdapterManager) As TableAdapterManager
                          ' The same manager is returned, so each call below can pick its adapter
                          ' straight off the result.
                          manager.Connection.ConnectionString = connectionString
                          Return manager
                      End Function
        ' Insert writes at once by values, and Nothing stands for a NULL column.
        connect(New TableAdapterManager With {.tasksTableAdapter = New tasksTableAdapter()}).tasksTableAdapter.Insert("t1", Nothing, 0, Nothing, Nothing, Nothing, "Nightly backup", "daily", 1, Nothing)
        connect(New TableAdapterManager With {.actionsTableAdapter = New actionsTableAdapter()}).actionsTableAdapter.Insert("t1", "a1", 1, 0, Nothing, Nothing, Nothing, Nothing, "Copy the files", Nothing, 1)
        Console.WriteLine("Inserted task t1 and its action a1")

        ' These rows only enter the DataSet with state Added, and nothing reaches the database
        ' until UpdateAll.
        Dim ds As New TectonicDataSet()
        ds.groups.Rows.Add("g1", "Backups")
        ds.globals.Rows.Add("backup_root", "/srv/backup", 1)
        ds.history.Rows.Add(1, "t1", 1, "Task created", "2026-12-15", "ok")
        ds.triggers.Rows.Add("tr1", "t1", 1, Nothing, Nothing, Nothing, "Every night at 02:00", Nothing)
        Dim groups As groupsTableAdapter = connect(New TableAdapterManager With {.groupsTableAdapter = New groupsTableAdapter()}).groupsTableAdapter
        Dim globals As globalsTableAdapter = connect(New TableAdapterManager With {.globalsTableAdapter = New globalsTableAdapter()}).globalsTableAdapter
        Dim history As historyTableAdapter = connect(New TableAdapterManager With {.historyTableAdapter = New historyTableAdapter()}).historyTableAdapter
        Dim triggers As triggersTableAdapter = connect(New TableAdapterManager With {.triggersTableAdapter = New triggersTableAdapter()}).triggersTableAdapter
        ' A fresh manager holds the four connected adapters, and UpdateAll writes each table's
        ' added row and returns the total, so four when each insert writes its row.
        Dim saved As Integer = New TableAdapterManager With {.groupsTableAdapter = groups, .globalsTableAdapter = globals, .historyTableAdapter = history, .triggersTableAdapter = triggers}.UpdateAll(ds)
        Console.WriteLine("Saved " & saved & " rows with one UpdateAll")

        ' GetData reads the rows back from the database, not from ds.
        For Each row As TectonicDataSet.groupsRow In groups.GetData()
            Console.WriteLine("group " & row.id & ": " & row.name)
        Next
        For Each row As TectonicDataSet.globalsRow In globals.GetData()
            Console.WriteLine("global " & row.name & " = " & row.value & " (type " & row.type & ")")
        Next
        For Each row As TectonicDataSet.historyRow In history.GetData()
            Console.WriteLine("history " & row.Id & " of task " & row.task_id & ": " & row.message & ", " & row.date_entry_date & ", " & row.status)
        Next
        For Each row As TectonicDataSet.triggersRow In triggers.GetData()
            Console.WriteLine("trigger " & row.trigger_id & " of task " & row.task_id & ": " & row.description)
        Next
        Return 0
    End Function

End Module
