''' <summary>
''' Checks the typed TectonicDataSet in memory, with no database: each test calls Filled for its own
''' copy, which builds task t1 with rows hung on it in groups, actions, history, triggers,
''' task_variables and tasks_states, plus a global tied to a global_lookup row. The tests find rows
''' by their keys, hit the unique-key and null-column rules, walk each relation from both ends and
''' round-trip the set through XmlSerializer.
''' </summary>
Public Class DataSetTests

    Private Shared Function Filled() As TectonicDataSet
        Dim ds As New TectonicDataSet()
        Dim task As TectonicDataSet.tasksRow = ds.tasks.AddtasksRow("t1", Nothing, 0, Nothing, Nothing, Nothing, "Backup", "daily", 1, 0)
        Dim group As TectonicDataSet.groupsRow = ds.groups.AddgroupsRow(task, "Nightly")
        ' The group was added as a child of the task and is then set as the task's parent, so the
        ' two tables are linked both ways, as RelationsJoinParentAndChildRows checks.
        task.groupsRow = group
        ds.actions.AddactionsRow(task, "a1", 1, 0, 0, Nothing, Nothing, Nothing, "copy", Nothing, 1)
        ds.actions.AddactionsRow(task, "a2", 2, 0, 0, New Byte() {1, 2}, Nothing, Nothing, "zip", Nothing, 2)
        ds.history.AddhistoryRow(1, task, 3, "started", "2026-12-15", "ok")
        ds.triggers.AddtriggersRow("tr1", task, 5, Nothing, Nothing, Nothing, "at noon", 0)
        ds.task_variables.Addtask_variablesRow(task, "target", "/backup")
        ds.tasks_states.Addtasks_statesRow(task, "a1", "tr1", 2, Nothing, Nothing)
        Dim kind As TectonicDataSet.global_lookupRow = ds.global_lookup.Addglobal_lookupRow(7, "path")
        ds.globals.AddglobalsRow("root", "/srv", kind)
        Return ds
    End Function

    <Fact>
    Public Sub RowsAddedByValuesOrNewRowAreFoundByTheirKeys()
        Dim ds As TectonicDataSet = Filled()
        Dim row As TectonicDataSet.groupsRow = ds.groups.NewgroupsRow()
        row.id = "g2"
        row.name = "Weekly"
        ds.groups.AddgroupsRow(row)

        Assert.Equal("Weekly", ds.groups.FindByid("g2").name)
        Assert.Equal("t1", ds.actions.FindByaction_id("a2").task_id)
        Assert.Equal(New Byte() {1, 2}, ds.actions.FindByaction_id("a2").input)
        Assert.Equal("started", ds.history.FindByno(1).message)
        Assert.Equal(7L, ds.globals.FindByname("root").type)
        Assert.Equal("at noon", ds.triggers.FindBytrigger_id("tr1").description)
        Assert.Equal("Backup", ds.tasks.FindByid("t1").name)
        Assert.Equal("path", ds.global_lookup.FindByno(7).name)
        ' action_id is the key behind FindByaction_id, so adding a1 a second time raises
        ' ConstraintException.
        Assert.Throws(Of ConstraintException)(Sub() ds.actions.AddactionsRow(ds.tasks(0), "a1", 1, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, 1))
        ' New task variables keep numbers below zero, so a number the database assigns fits beside them.
        ds.task_variables.Addtask_variablesRow(ds.tasks(0), "source", "/srv")
        ds.task_variables.Addtask_variablesRow(ds.tasks(0), "keep", "7")
        ' This test has no assertion for it: it passes only if neither add nor this assignment
        ' throws.
        ds.task_variables(0)(ds.task_variables.noColumn) = 1L
    End Sub

    <Fact>
    Public Sub NullTypedColumnThrowsStrongTypingException()
        Dim ds As TectonicDataSet = Filled()
        Dim trigger As TectonicDataSet.triggersRow = ds.triggers(0)
        trigger.SetmisfireCommandNull()

        Assert.True(trigger.IsmisfireCommandNull())
        ' A typed getter on a NULL column throws instead of returning a value; date_last_time_run
        ' was given Nothing when the task was added.
        Assert.Throws(Of StrongTypingException)(Function() trigger.misfireCommand)
        Assert.Throws(Of StrongTypingException)(Function() ds.tasks(0).date_last_time_run)
        ' The byte-array column input returns Nothing instead of throwing.
        Assert.Null(ds.actions(0).input)
    End Sub

    <Fact>
    Public Sub RelationsJoinParentAndChildRows()
        Dim ds As TectonicDataSet = Filled()
        Dim task As TectonicDataSet.tasksRow = ds.tasks.FindByid("t1")

        Assert.Equal(2, task.GetactionsRows().Length)
        Assert.Same(task, ds.actions(1).tasksRow)
        Assert.Same(task, ds.groups(0).tasksRow)
        Assert.Same(ds.groups(0), task.GetgroupsRows().Single())
        Assert.Same(ds.groups(0), task.groupsRow)
        Assert.Same(task, ds.groups(0).GettasksRows().Single())
        Assert.Same(task, ds.history(0).tasksRow)
        Assert.Same(ds.history(0), task.GethistoryRows().Single())
        Assert.Same(task, ds.triggers(0).tasksRow)
        Assert.Same(ds.triggers(0), task.GettriggersRows().Single())
        Assert.Same(ds.task_variables(0), task.Gettask_variablesRows().Single())
        Assert.Same(ds.tasks_states(0), task.Gettasks_statesRows().Single())
        Assert.Same(ds.global_lookup(0), ds.globals(0).global_lookupRow)
        Assert.Same(ds.globals(0), ds.global_lookup(0).GetglobalsRows().Single())
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripsAFilledDataSet()
        Dim ds As TectonicDataSet = Filled()
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(TectonicDataSet))
        Dim text As New IO.StringWriter()
        serializer.Serialize(text, ds)

        Dim copy As TectonicDataSet = CType(serializer.Deserialize(New IO.StringReader(text.ToString())), TectonicDataSet)

        Assert.Equal("TectonicDataSet", copy.DataSetName)
        Assert.Equal(2, copy.actions.Count)
        Assert.Equal(New Byte() {1, 2}, copy.actions.FindByaction_id("a2").input)
        Assert.Equal("/srv", copy.globals.FindByname("root").value)
        Assert.Same(copy.tasks(0), copy.triggers(0).tasksRow)
        Assert.Equal("/backup", copy.task_variables(0).variable_value)
        ' The rows were never accepted, and the serialized form keeps that Added state through the
        ' round trip.
        Assert.Equal(DataRowState.Added, copy.groups(0).RowState)
        Dim schemas As New Xml.Schema.XmlSchemaSet()
        ' GetTypedDataSetSchema adds the dataset's schema to the set under the dataset's own
        ' target namespace.
        TectonicDataSet.GetTypedDataSetSchema(schemas)
        Assert.True(schemas.Contains("http://tempuri.org/TectonicDataSet.xsd"))
    End Sub

End Class
