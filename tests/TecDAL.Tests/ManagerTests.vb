''' <summary>
''' Tests that TableAdapterManager.UpdateAll writes a TectonicDataSet's groups, globals, history and
''' triggers tables to SQLite in a single call. Each test builds a manager with SavingManager, fills
''' a data set with Filled, calls UpdateAll and reads the stored rows back through Saved. The
''' database is created when the test class is constructed, so every instance of it gets its own
''' empty file.
''' </summary>
Public Class ManagerTests

    Private ReadOnly _database As String = TestDatabase.Create()

    ''' <summary>
    ''' Returns a new manager each call, with all four adapters using one connection to this test's
    ''' database.
    ''' </summary>
    Private Function SavingManager() As TableAdapterManager
        Dim connection As New Devart.Data.SQLite.SQLiteConnection()
        connection.ConnectionString = _database
        Return New TableAdapterManager With {
            .Connection = connection,
            .groupsTableAdapter = New groupsTableAdapter(),
            .globalsTableAdapter = New globalsTableAdapter(),
            .historyTableAdapter = New historyTableAdapter(),
            .triggersTableAdapter = New triggersTableAdapter()}
    End Function

    ''' <summary>
    ''' Reads each table through its own adapter and returns "groups|globals|history|triggers", each
    ''' part a space-separated list of key=value pairs; an empty table leaves its part blank, so
    ''' "|||" means nothing was saved.
    ''' </summary>
    Private Function Saved() As String
        Dim groups = Connect(_database, New groupsTableAdapter(), Sub(m, a) m.groupsTableAdapter = a).GetData()
        Dim globals = Connect(_database, New globalsTableAdapter(), Sub(m, a) m.globalsTableAdapter = a).GetData()
        Dim history = Connect(_database, New historyTableAdapter(), Sub(m, a) m.historyTableAdapter = a).GetData()
        Dim triggers = Connect(_database, New triggersTableAdapter(), Sub(m, a) m.triggersTableAdapter = a).GetData()
        Return String.Join(" ", groups.Select(Function(r) r.id & "=" & r.name)) & "|" &
            String.Join(" ", globals.Select(Function(r) r.name & "=" & r.value)) & "|" &
            String.Join(" ", history.Select(Function(r) r.Id & "=" & r.message)) & "|" &
            String.Join(" ", triggers.Select(Function(r) r.trigger_id & "=" & r.description))
    End Function

    ''' <summary>
    ''' All five rows start as Added: one group, one global, two history rows and one trigger.
    ''' </summary>
    Private Shared Function Filled() As TectonicDataSet
        Dim ds As New TectonicDataSet()
        ds.groups.Rows.Add("g1", "Nightly")
        ds.globals.Rows.Add("root", "/srv", 7)
        ds.history.Rows.Add(1, "t1", 3, "started", "2026-12-15", "ok")
        ds.history.Rows.Add(2, "t1", 3, "copied", "2026-12-15", "ok")
        ds.triggers.Rows.Add("tr1", "t1", 5, Nothing, Nothing, Nothing, "at noon", 2)
        Return ds
    End Function

    <Fact>
    Public Sub UpdateAllSavesAddedChangedAndDeletedRowsInOneCall()
        Dim ds As TectonicDataSet = Filled()
        ' 5 is 1 group plus 1 global plus 2 history rows plus 1 trigger.
        Assert.Equal(5, SavingManager().UpdateAll(ds))
        Assert.Equal("g1=Nightly|root=/srv|1=started 2=copied|tr1=at noon", Saved())
        Assert.False(ds.HasChanges())

        ds.groups(0).name = "Weekly"
        ds.history.FindByno(2).Delete()
        ds.triggers(0).description = "at dawn"
        ds.globals.Rows.Add("temp", "/tmp", 7)
        ' 4 is the renamed group, the deleted history row, the changed trigger and the new global.
        Assert.Equal(4, SavingManager().UpdateAll(ds))
        Assert.Equal("g1=Weekly|root=/srv temp=/tmp|1=started|tr1=at dawn", Saved())
    End Sub

    <Fact>
    Public Sub FailedSaveRollsBackAndBackupKeepsTheDataSet()
        ' Seeds a global named "root", the same name Filled adds, so the later insert of that row
        ' is expected to throw.
        Connect(_database, New globalsTableAdapter(), Sub(m, a) m.globalsTableAdapter = a).Insert("root", "/old", 1)
        Dim ds As TectonicDataSet = Filled()
        Dim before As String = ds.GetXml()
        Dim manager As TableAdapterManager = SavingManager()
        manager.BackupDataSetBeforeUpdate = True

        Assert.ThrowsAny(Of Common.DbException)(Function() manager.UpdateAll(ds))
        ' Only the seeded row remains, so rows written before the failure were rolled back.
        Assert.Equal("|root=/old||", Saved())
        ' The data set keeps its XML, has no row errors and still has Added rows, so the same save
        ' can be retried.
        Assert.Equal(before, ds.GetXml())
        Assert.False(ds.HasErrors)
        Assert.Equal(DataRowState.Added, ds.groups(0).RowState)
    End Sub

    <Fact>
    Public Sub UpdateInsertDeleteOrderStillSavesEverything()
        Dim ds As TectonicDataSet = Filled()
        Dim manager As TableAdapterManager = SavingManager()
        manager.UpdateOrder = TableAdapterManager.UpdateOrderOption.UpdateInsertDelete
        Assert.Equal(5, manager.UpdateAll(ds))
        ds.history.FindByno(1).message = "begun"
        ds.groups.Rows.Add("g2", "Weekly")
        ds.triggers(0).Delete()
        ' 3 is one changed history row, one new group and one deleted trigger.
        Assert.Equal(3, manager.UpdateAll(ds))
        Assert.Equal("g1=Nightly g2=Weekly|root=/srv|1=begun 2=copied|", Saved())
    End Sub

    <Fact>
    Public Sub UpdateAllChecksItsArgumentsAndConnections()
        Assert.Throws(Of ArgumentNullException)("dataSet", Function() SavingManager().UpdateAll(Nothing))
        ' An empty data set has no changes, so nothing is saved and the count is 0.
        Assert.Equal(0, SavingManager().UpdateAll(New TectonicDataSet()))

        Dim manager As New TableAdapterManager With {.groupsTableAdapter = New groupsTableAdapter()}
        manager.Connection.ConnectionString = _database
        ' Points the history adapter at a different database, so UpdateAll must reject the
        ' mismatch before writing, which "|||" confirms.
        manager.historyTableAdapter = Connect(TestDatabase.Create(), New historyTableAdapter(), Sub(m, a) m.historyTableAdapter = a)
        Assert.Throws(Of ArgumentException)(Function() manager.UpdateAll(Filled()))
        Assert.Equal("|||", Saved())
    End Sub

End Class
