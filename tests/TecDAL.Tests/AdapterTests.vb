''' <summary>
''' Exercises the generated table adapters against a database file from TestDatabase.Create; xUnit
''' builds a new instance of the class for each test, so the field initializer runs once per test.
''' Each helper passes that file, a new adapter and a lambda that puts the adapter on a
''' TableAdapterManager to Connect, and the tests use what Connect returns. The by-value tests check
''' that Insert, Update and Delete return the number of rows they touched, and that Update and
''' Delete touch a row only when every original value given equals the stored one. The other tests
''' send DataSet, DataTable, DataRow and DataRow-array changes through Update, and cover null
''' columns, stale rows and Nothing for required arguments.
''' </summary>
Public Class AdapterTests

    Private ReadOnly _database As String = TestDatabase.Create()

    Private Function GroupsAdapter() As groupsTableAdapter
        Return Connect(_database, New groupsTableAdapter(), Sub(m, a) m.groupsTableAdapter = a)
    End Function

    Private Function GlobalsAdapter() As globalsTableAdapter
        Return Connect(_database, New globalsTableAdapter(), Sub(m, a) m.globalsTableAdapter = a)
    End Function

    Private Function HistoryAdapter() As historyTableAdapter
        Return Connect(_database, New historyTableAdapter(), Sub(m, a) m.historyTableAdapter = a)
    End Function

    Private Function TriggersAdapter() As triggersTableAdapter
        Return Connect(_database, New triggersTableAdapter(), Sub(m, a) m.triggersTableAdapter = a)
    End Function

    <Fact>
    Public Sub GroupsInsertUpdateAndDeleteByValues()
        Dim adapter As groupsTableAdapter = GroupsAdapter()
        Assert.Equal(1, adapter.Insert("g1", "Nightly"))
        ' The arguments are the new name, then the key and the original name; the stored name is
        ' still "Nightly", so one row matches.
        Assert.Equal(1, adapter.Update("Weekly", "g1", "Nightly"))
        ' The stored name is now "Weekly", so the original "Nightly" matches nothing: a by-value
        ' call reports 0 instead of throwing.
        Assert.Equal(0, adapter.Update("Daily", "g1", "Nightly"))
        Assert.Equal("Weekly", adapter.GetData().FindByid("g1").name)
        ' The stale name again matches no row, so nothing is deleted until the current name is
        ' given.
        Assert.Equal(0, adapter.Delete("g1", "Nightly"))
        Assert.Equal(1, adapter.Delete("g1", "Weekly"))
        Assert.Equal(0, adapter.GetData().Count)
    End Sub

    <Fact>
    Public Sub GroupsUpdateSendsAddedChangedAndDeletedRows()
        Dim adapter As groupsTableAdapter = GroupsAdapter()
        Dim ds As New TectonicDataSet()
        ds.groups.Rows.Add("g1", "one")
        ds.groups.Rows.Add("g2", "two")
        ' Both Added rows are inserted; a successful Update accepts their changes, so the
        ' Update(ds) below sends only the modified g1.
        Assert.Equal(2, adapter.Update(ds.groups))
        ds.groups.FindByid("g1").name = "first"
        Assert.Equal(1, adapter.Update(ds))
        Dim removed As TectonicDataSet.groupsRow = ds.groups.FindByid("g2")
        removed.Delete()
        ' The single-row overload sends just this deletion.
        Assert.Equal(1, adapter.Update(removed))
        ds.groups.Rows.Add("g3", "three")
        ds.groups.FindByid("g1").name = "once"
        ' An empty filter and sort with Added or ModifiedCurrent pick g3 and the renamed g1, so 2;
        ' g2's deletion was already sent.
        Assert.Equal(2, adapter.Update(ds.groups.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)))
        ' With constraints off the table keeps a row whose name is DBNull; the next three Updates
        ' insert it, change its key while the original name is null, and delete it, each touching
        ' one row, so a null original still matches a stored null.
        ds.EnforceConstraints = False
        Dim unnamed As DataRow = ds.groups.Rows.Add("g4", DBNull.Value)
        Assert.Equal(1, adapter.Update(unnamed))
        unnamed("id") = "g5"
        Assert.Equal(1, adapter.Update(unnamed))
        unnamed.Delete()
        Assert.Equal(1, adapter.Update(unnamed))

        Dim read As New TectonicDataSet.groupsDataTable()
        ' Only g1 and g3 are left, since g2, g4 and g5 were all deleted.
        Assert.Equal(2, adapter.Fill(read))
        Assert.Equal("once", read.FindByid("g1").name)
        Assert.Equal("three", read.FindByid("g3").name)
    End Sub

    <Fact>
    Public Sub GlobalsInsertUpdateAndDeleteByValues()
        Dim adapter As globalsTableAdapter = GlobalsAdapter()
        Assert.Equal(1, adapter.Insert("root", "/srv", 7))
        ' The five-argument Update keeps the key root and sets value and type; the three-argument
        ' overload below also renames the key.
        Assert.Equal(1, adapter.Update("/data", 8, "root", "/srv", 7))
        Assert.Equal(0, adapter.Update("/tmp", 8, "root", "/srv", 7))
        ' root becomes home, with value /home and type 9, because the originals /data and 8 match
        ' the row as it now stands.
        Assert.Equal(1, adapter.Update("home", "/home", 9, "root", "/data", 8))
        Assert.Equal(9L, adapter.GetData().FindByname("home").type)
        ' The original type 8 differs from the stored 9, so no row is deleted.
        Assert.Equal(0, adapter.Delete("home", "/home", 8))
        Assert.Equal(1, adapter.Delete("home", "/home", 9))
        Assert.Equal(0, adapter.GetData().Count)
    End Sub

    <Fact>
    Public Sub GlobalsUpdateSendsAddedChangedAndDeletedRows()
        Dim adapter As globalsTableAdapter = GlobalsAdapter()
        Dim ds As New TectonicDataSet()
        ds.globals.Rows.Add("root", "/srv", 7)
        ds.globals.Rows.Add("temp", "/tmp", 7)
        Assert.Equal(2, adapter.Update(ds))
        ds.globals.FindByname("root").value = "/data"
        ds.globals.FindByname("temp").Delete()
        ' One modified and one deleted row go out in a single call, so 2.
        Assert.Equal(2, adapter.Update(ds.globals))
        ds.globals.FindByname("root").type = 8
        Assert.Equal(1, adapter.Update(ds.globals.FindByname("root")))
        ds.EnforceConstraints = False
        ' As for groups, a row with DBNull value and type is inserted, re-keyed and deleted, each
        ' step touching one row.
        Dim unset As DataRow = ds.globals.Rows.Add("empty", DBNull.Value, DBNull.Value)
        Assert.Equal(1, adapter.Update(unset))
        unset("name") = "blank"
        Assert.Equal(1, adapter.Update(unset))
        unset.Delete()
        Assert.Equal(1, adapter.Update(unset))

        Dim read As TectonicDataSet.globalsDataTable = adapter.GetData()
        Assert.Equal(1, read.Count)
        Assert.Equal("/data", read(0).value)
        ' The type column reads back as Long, hence 8L.
        Assert.Equal(8L, read(0).type)
    End Sub

    <Fact>
    Public Sub HistoryInsertUpdateAndDeleteByValues()
        Dim adapter As historyTableAdapter = HistoryAdapter()
        Assert.Equal(1, adapter.Insert(1, "t1", 3, "started", "2026-12-15", "ok"))
        ' New values cover every column but the key no, then come the originals including no = 1;
        ' the next call reuses those originals after they went stale, so 0.
        Assert.Equal(1, adapter.Update("t1", 4, "done", "2026-12-16", "ok", 1, "t1", 3, "started", "2026-12-15", "ok"))
        Assert.Equal(0, adapter.Update("t1", 5, "again", "2026-12-17", "ok", 1, "t1", 3, "started", "2026-12-15", "ok"))
        Assert.Equal("done", adapter.GetData().FindByno(1).message)
        Assert.Equal(0, adapter.Delete(1, "t1", 3, "started", "2026-12-15", "ok"))
        Assert.Equal(1, adapter.Delete(1, "t1", 4, "done", "2026-12-16", "ok"))
        Assert.Equal(0, adapter.GetData().Count)
    End Sub

    <Fact>
    Public Sub HistoryUpdateSendsAddedChangedAndDeletedRows()
        Dim adapter As historyTableAdapter = HistoryAdapter()
        Dim ds As New TectonicDataSet()
        ds.history.Rows.Add(1, "t1", 3, "started", "2026-12-15", "ok")
        ds.history.Rows.Add(2, "t1", 3, "failed", "2026-12-15", "error")
        ' Select with no arguments returns every row as an array, so both inserts go out.
        Assert.Equal(2, adapter.Update(ds.history.Select()))
        ds.history.FindByno(1).status = "done"
        ds.history.FindByno(2).Delete()
        Assert.Equal(2, adapter.Update(ds))

        Dim read As New TectonicDataSet.historyDataTable()
        Assert.Equal(1, adapter.Fill(read))
        Assert.Equal("done", read.FindByno(1).status)
    End Sub

    <Fact>
    Public Sub TriggersInsertUpdateAndDeleteByValues()
        Dim adapter As triggersTableAdapter = TriggersAdapter()
        Assert.Equal(1, adapter.Insert("tr1", "t1", 5, New Byte() {1}, New Byte() {2}, New Byte() {3}, "at noon", 2))
        ' The three Nothing arguments are the byte columns, and the originals list leaves them
        ' out, so blobs never take part in the match: tr1, t1, 5, at noon, 2 equal the inserted
        ' row.
        Assert.Equal(1, adapter.Update("t1", 6, Nothing, Nothing, Nothing, "at one", 3, "tr1", "t1", 5, "at noon", 2))
        Assert.Equal(0, adapter.Update("t1", 7, Nothing, Nothing, Nothing, "at two", 3, "tr1", "t1", 5, "at noon", 2))
        ' The thirteen-argument form also takes a new trigger_id, which renames tr1 to tr2 and
        ' moves the row to task t2.
        Assert.Equal(1, adapter.Update("tr2", "t2", 6, Nothing, Nothing, Nothing, "at one", 3, "tr1", "t1", 6, "at one", 3))
        Assert.Equal("t2", adapter.GetData().FindBytrigger_id("tr2").task_id)
        ' The last original is 4 while the stored value is 3, so nothing is deleted.
        Assert.Equal(0, adapter.Delete("tr2", "t2", 6, "at one", 4))
        Assert.Equal(1, adapter.Delete("tr2", "t2", 6, "at one", 3))
        Assert.Equal(0, adapter.GetData().Count)
    End Sub

    <Fact>
    Public Sub TriggersUpdateSendsAddedChangedAndDeletedRows()
        Dim adapter As triggersTableAdapter = TriggersAdapter()
        Dim ds As New TectonicDataSet()
        ds.triggers.Rows.Add("tr1", "t1", 5, New Byte() {9}, Nothing, Nothing, "at noon", 2)
        ds.triggers.Rows.Add("tr2", "t1", 5, Nothing, Nothing, Nothing, "at one", 2)
        Assert.Equal(2, adapter.Update(ds))
        ds.triggers.FindBytrigger_id("tr1").description = "at dawn"
        ds.triggers.FindBytrigger_id("tr2").Delete()
        Assert.Equal(2, adapter.Update(ds.triggers))

        Dim read As TectonicDataSet.triggersDataTable = adapter.GetData()
        Assert.Equal(1, read.Count)
        Assert.Equal("at dawn", read(0).description)
        ' The byte array from the added row comes back unchanged in task.
        Assert.Equal(New Byte() {9}, read(0).task)
    End Sub

    <Fact>
    Public Sub NullColumnsAreWrittenAndReadBackAsNull()
        Dim adapter As triggersTableAdapter = TriggersAdapter()
        ' Nothing in the last place stores NULL, which the Is...Null checks below confirm.
        Assert.Equal(1, adapter.Insert("tr1", "t1", 5, Nothing, Nothing, Nothing, "at noon", Nothing))
        Dim read As TectonicDataSet.triggersDataTable = adapter.GetData()
        Assert.True(read(0).IsmisfireCommandNull())
        Assert.True(read(0).IstaskNull())

        read(0).description = "at dawn"
        ' Updating a read row whose columns are NULL still matches its stored row.
        Assert.Equal(1, adapter.Update(read))
        ' An original 0 does not match a stored NULL, while Nothing does, so 0 then 1.
        Assert.Equal(0, adapter.Delete("tr1", "t1", 5, "at dawn", 0))
        Assert.Equal(1, adapter.Delete("tr1", "t1", 5, "at dawn", Nothing))
    End Sub

    <Fact>
    Public Sub StaleRowMakesUpdateRaiseDBConcurrencyException()
        GroupsAdapter().Insert("g1", "Nightly")
        GlobalsAdapter().Insert("root", "/srv", 7)
        HistoryAdapter().Insert(1, "t1", 3, "started", "2026-12-15", "ok")
        TriggersAdapter().Insert("tr1", "t1", 5, Nothing, Nothing, Nothing, "at noon", 2)
        Dim groups As TectonicDataSet.groupsDataTable = GroupsAdapter().GetData()
        Dim globals As TectonicDataSet.globalsDataTable = GlobalsAdapter().GetData()
        Dim history As TectonicDataSet.historyDataTable = HistoryAdapter().GetData()
        Dim triggers As TectonicDataSet.triggersDataTable = TriggersAdapter().GetData()
        ' Each row is changed in the database behind the copies read above: the group's name, the
        ' global's value (its type stays 7), the history message and the trigger description.
        GroupsAdapter().Update("Weekly", "g1", "Nightly")
        GlobalsAdapter().Update("/data", 7, "root", "/srv", 7)
        HistoryAdapter().Update("t1", 3, "done", "2026-12-15", "ok", 1, "t1", 3, "started", "2026-12-15", "ok")
        TriggersAdapter().Update("t1", 5, Nothing, Nothing, Nothing, "at one", 2, "tr1", "t1", 5, "at noon", 2)

        groups(0).name = "Daily"
        globals(0).Delete()
        history(0).status = "error"
        triggers(0).Delete()
        ' Each stale row's originals no longer match, so its command touches 0 rows, and
        ' DbDataAdapter.Update reports that as DBConcurrencyException for modified and deleted
        ' rows alike.
        Assert.Throws(Of DBConcurrencyException)(Function() GroupsAdapter().Update(groups))
        Assert.Throws(Of DBConcurrencyException)(Function() GlobalsAdapter().Update(globals))
        Assert.Throws(Of DBConcurrencyException)(Function() HistoryAdapter().Update(history))
        Assert.Throws(Of DBConcurrencyException)(Function() TriggersAdapter().Update(triggers))
    End Sub

    <Fact>
    Public Sub ActionsInsertUpdateAndDeleteByValues()
        Dim adapter As actionsTableAdapter = Connect(_database, New actionsTableAdapter(), Sub(m, a) m.actionsTableAdapter = a)
        Assert.Equal(1, adapter.Insert("t1", "a1", 1, 0, Nothing, New Byte() {1}, Nothing, Nothing, "copy", Nothing, 1))
        Assert.Equal(1, adapter.Insert("t1", "a2", 2, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        ' Seventeen arguments give new values without a new action_id, then the originals; the
        ' call after it reuses those originals once they are stale and gets 0.
        Assert.Equal(1, adapter.Update("t1", 1, 1, 0, Nothing, Nothing, Nothing, "move", Nothing, 1, "t1", "a1", 1, 0, Nothing, "copy", 1))
        Assert.Equal(0, adapter.Update("t1", 1, 1, 0, Nothing, Nothing, Nothing, "zip", Nothing, 1, "t1", "a1", 1, 0, Nothing, "copy", 1))
        ' The eighteen-argument form also renames a2 to a3 and moves it to t2; the originals
        ' include 0, 0 and Nothing, as inserted.
        Assert.Equal(1, adapter.Update("t2", "a3", 2, 1, 4, Nothing, Nothing, Nothing, "x", Nothing, 5, "t1", "a2", 2, 0, 0, Nothing, Nothing))
        ' These originals differ from the stored row only by "copy" where it now holds "move", so
        ' nothing is deleted.
        Assert.Equal(0, adapter.Delete("t1", "a1", 1, 1, 0, "copy", 1))
        Assert.Equal(1, adapter.Delete("t1", "a1", 1, 1, 0, "move", 1))
        Assert.Equal(1, adapter.Delete("t2", "a3", 2, 1, 4, "x", 5))
    End Sub

    <Fact>
    Public Sub TasksInsertUpdateAndDeleteByValues()
        Dim adapter As tasksTableAdapter = Connect(_database, New tasksTableAdapter(), Sub(m, a) m.tasksTableAdapter = a)
        Assert.Equal(1, adapter.Insert("t1", Nothing, 0, Nothing, Nothing, Nothing, "Backup", "daily", 1, Nothing))
        Assert.Equal(1, adapter.Update("g1", 1, "2026-12-15", "ok", Nothing, "Backup", "daily", 1, 0, "t1", Nothing, 0, Nothing, Nothing, Nothing, "Backup", "daily", 1, Nothing))
        ' The originals still describe the inserted row, which the call above has changed, so 0.
        Assert.Equal(0, adapter.Update("g2", 1, Nothing, Nothing, Nothing, "Backup", "daily", 1, 0, "t1", Nothing, 0, Nothing, Nothing, Nothing, "Backup", "daily", 1, Nothing))
        Assert.Equal(1, adapter.Update("t2", "g1", 1, "2026-12-15", "ok", Nothing, "Copy", "weekly", 0, 0, "t1", "g1", 1, "2026-12-15", "ok", Nothing, "Backup", "daily", 1, 0))
        ' The key is t2 since the rename above, so a delete by t1 finds nothing.
        Assert.Equal(0, adapter.Delete("t1", "g1", 1, "2026-12-15", "ok", Nothing, "Copy", "weekly", 0, 0))
        Assert.Equal(1, adapter.Delete("t2", "g1", 1, "2026-12-15", "ok", Nothing, "Copy", "weekly", 0, 0))
    End Sub

    <Fact>
    Public Sub TaskVariablesInsertUpdateAndDeleteByValues()
        Dim adapter As task_variablesTableAdapter = Connect(_database, New task_variablesTableAdapter(), Sub(m, a) m.task_variablesTableAdapter = a)
        Assert.Equal(1, adapter.Insert("t1", "target", "/backup", 1))
        Assert.Equal(1, adapter.Update("t1", "target", "/archive", "t1", "target", "/backup", 1))
        Assert.Equal(0, adapter.Update("t1", "target", "/tmp", "t1", "target", "/backup", 1))
        ' The eight-argument form sets the number to 2, so a delete that gives the old number 1
        ' matches nothing.
        Assert.Equal(1, adapter.Update("t2", "source", "/srv", 2, "t1", "target", "/archive", 1))
        Assert.Equal(0, adapter.Delete("t2", "source", "/srv", 1))
        Assert.Equal(1, adapter.Delete("t2", "source", "/srv", 2))
    End Sub

    <Fact>
    Public Sub NothingForARequiredArgumentThrowsArgumentNullException()
        ' The parameter name passed to Throws checks which argument was refused.
        Assert.Throws(Of ArgumentNullException)("id", Function() GroupsAdapter().Insert(Nothing, "Nightly"))
        Assert.Throws(Of ArgumentNullException)("value", Function() GlobalsAdapter().Insert("root", Nothing, 7))
        Assert.Throws(Of ArgumentNullException)("Original_message", Function() HistoryAdapter().Delete(1, "t1", 3, Nothing, "2026-12-15", "ok"))
        Assert.Throws(Of ArgumentNullException)("trigger_id", Function() TriggersAdapter().Update("t1", 5, Nothing, Nothing, Nothing, "x", 2, Nothing, "t1", 5, "x", 2))
        ' Neither refused insert left a row in groups or globals.
        Assert.Equal(0, GroupsAdapter().GetData().Count + GlobalsAdapter().GetData().Count)
    End Sub

End Class
