Option Strict Off
Option Explicit On

Namespace TectonicDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microso"& _ 
        "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
        "a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Private _updateOrder As UpdateOrderOption
        
        Private _actionsTableAdapter As actionsTableAdapter
        
        Private _groupsTableAdapter As groupsTableAdapter
        
        Private _historyTableAdapter As historyTableAdapter
        
        Private _settingsTableAdapter As settingsTableAdapter
        
        Private _sqlite_sequenceTableAdapter As sqlite_sequenceTableAdapter
        
        Private _task_variablesTableAdapter As task_variablesTableAdapter
        
        Private _tasksTableAdapter As tasksTableAdapter
        
        Private _tasks_statesTableAdapter As tasks_statesTableAdapter
        
        Private _triggersTableAdapter As triggersTableAdapter
        
        Private _global_lookupTableAdapter As global_lookupTableAdapter
        
        Private _globalsTableAdapter As globalsTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property actionsTableAdapter() As actionsTableAdapter
            Get
                Return Me._actionsTableAdapter
            End Get
            Set
                Me._actionsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property groupsTableAdapter() As groupsTableAdapter
            Get
                Return Me._groupsTableAdapter
            End Get
            Set
                Me._groupsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property historyTableAdapter() As historyTableAdapter
            Get
                Return Me._historyTableAdapter
            End Get
            Set
                Me._historyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property settingsTableAdapter() As settingsTableAdapter
            Get
                Return Me._settingsTableAdapter
            End Get
            Set
                Me._settingsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property sqlite_sequenceTableAdapter() As sqlite_sequenceTableAdapter
            Get
                Return Me._sqlite_sequenceTableAdapter
            End Get
            Set
                Me._sqlite_sequenceTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property task_variablesTableAdapter() As task_variablesTableAdapter
            Get
                Return Me._task_variablesTableAdapter
            End Get
            Set
                Me._task_variablesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property tasksTableAdapter() As tasksTableAdapter
            Get
                Return Me._tasksTableAdapter
            End Get
            Set
                Me._tasksTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property tasks_statesTableAdapter() As tasks_statesTableAdapter
            Get
                Return Me._tasks_statesTableAdapter
            End Get
            Set
                Me._tasks_statesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property triggersTableAdapter() As triggersTableAdapter
            Get
                Return Me._triggersTableAdapter
            End Get
            Set
                Me._triggersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property global_lookupTableAdapter() As global_lookupTableAdapter
            Get
                Return Me._global_lookupTableAdapter
            End Get
            Set
                Me._global_lookupTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property globalsTableAdapter() As globalsTableAdapter
            Get
                Return Me._globalsTableAdapter
            End Get
            Set
                Me._globalsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._actionsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._actionsTableAdapter.GetConnection()) Is Nothing)) Then
                    Return Me._actionsTableAdapter.GetConnection()
                End If
                If ((Not (Me._groupsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._groupsTableAdapter.GetConnection()) Is Nothing)) Then
                    Return Me._groupsTableAdapter.GetConnection()
                End If
                If ((Not (Me._historyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._historyTableAdapter.GetConnection()) Is Nothing)) Then
                    Return Me._historyTableAdapter.GetConnection()
                End If
                If ((Not (Me._settingsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._settingsTableAdapter.GetConnection()) Is Nothing)) Then
                    Return Me._settingsTableAdapter.GetConnection()
                End If
                If ((Not (Me._sqlite_sequenceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sqlite_sequenceTableAdapter.GetConnection()) Is Nothing)) Then
                    Return Me._sqlite_sequenceTableAdapter.GetConnection()
                End If
                If ((Not (Me._task_variablesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._task_variablesTableAdapter.GetConnection()) Is Nothing)) Then
                    Return Me._task_variablesTableAdapter.GetConnection()
                End If
                If ((Not (Me._tasksTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tasksTableAdapter.GetConnection()) Is Nothing)) Then
                    Return Me._tasksTableAdapter.GetConnection()
                End If
                If ((Not (Me._tasks_statesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tasks_statesTableAdapter.GetConnection()) Is Nothing)) Then
                    Return Me._tasks_statesTableAdapter.GetConnection()
                End If
                If ((Not (Me._triggersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._triggersTableAdapter.GetConnection()) Is Nothing)) Then
                    Return Me._triggersTableAdapter.GetConnection()
                End If
                If ((Not (Me._global_lookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._global_lookupTableAdapter.GetConnection()) Is Nothing)) Then
                    Return Me._global_lookupTableAdapter.GetConnection()
                End If
                If ((Not (Me._globalsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._globalsTableAdapter.GetConnection()) Is Nothing)) Then
                    Return Me._globalsTableAdapter.GetConnection()
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._actionsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._groupsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._historyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._settingsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sqlite_sequenceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._task_variablesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tasksTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tasks_statesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._triggersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._global_lookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._globalsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As TectonicDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._groupsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.groups.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If (Not (updatedRows) Is Nothing) Then
                    If (0 < updatedRows.Length) Then
                        result = (result + Me._groupsTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Not (Me._tasksTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tasks.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If (Not (updatedRows) Is Nothing) Then
                    If (0 < updatedRows.Length) Then
                        result = (result + Me._tasksTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Not (Me._global_lookupTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.global_lookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If (Not (updatedRows) Is Nothing) Then
                    If (0 < updatedRows.Length) Then
                        result = (result + Me._global_lookupTableAdapter.Update(updatedRows))
                        allChangedRows.AddRange(updatedRows)
                    End If
                End If
            End If
            If (Not (Me._globalsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.globals.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._globalsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tasks_statesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tasks_states.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tasks_statesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._triggersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.triggers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._triggersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._historyTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.history.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._historyTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._actionsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.actions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._actionsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._settingsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.settings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._settingsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._task_variablesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.task_variables.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._task_variablesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._sqlite_sequenceTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.sqlite_sequence.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._sqlite_sequenceTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As TectonicDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._groupsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.groups.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If (Not (addedRows) Is Nothing) Then
                    If (0 < addedRows.Length) Then
                        result = (result + Me._groupsTableAdapter.Update(addedRows))
                        allAddedRows.AddRange(addedRows)
                    End If
                End If
            End If
            If (Not (Me._tasksTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tasks.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If (Not (addedRows) Is Nothing) Then
                    If (0 < addedRows.Length) Then
                        result = (result + Me._tasksTableAdapter.Update(addedRows))
                        allAddedRows.AddRange(addedRows)
                    End If
                End If
            End If
            If (Not (Me._global_lookupTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.global_lookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If (Not (addedRows) Is Nothing) Then
                    If (0 < addedRows.Length) Then
                        result = (result + Me._global_lookupTableAdapter.Update(addedRows))
                        allAddedRows.AddRange(addedRows)
                    End If
                End If
            End If
            If (Not (Me._globalsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.globals.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If (Not (addedRows) Is Nothing) Then
                    If (0 < addedRows.Length) Then
                        result = (result + Me._globalsTableAdapter.Update(addedRows))
                        allAddedRows.AddRange(addedRows)
                    End If
                End If
            End If
            If (Not (Me._tasks_statesTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tasks_states.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tasks_statesTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._triggersTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.triggers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._triggersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._historyTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.history.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._historyTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._actionsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.actions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._actionsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._settingsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.settings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._settingsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._task_variablesTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.task_variables.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._task_variablesTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._sqlite_sequenceTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.sqlite_sequence.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._sqlite_sequenceTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As TectonicDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._sqlite_sequenceTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.sqlite_sequence.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (Not (deletedRows) Is Nothing) Then
                    If (0 < deletedRows.Length) Then
                        result = (result + Me._sqlite_sequenceTableAdapter.Update(deletedRows))
                        allChangedRows.AddRange(deletedRows)
                    End If
                End If
            End If
            If (Not (Me._task_variablesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.task_variables.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (Not (deletedRows) Is Nothing) Then
                    If (0 < deletedRows.Length) Then
                        result = (result + Me._task_variablesTableAdapter.Update(deletedRows))
                        allChangedRows.AddRange(deletedRows)
                    End If
                End If
            End If
            If (Not (Me._settingsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.settings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (Not (deletedRows) Is Nothing) Then
                    If (0 < deletedRows.Length) Then
                        result = (result + Me._settingsTableAdapter.Update(deletedRows))
                        allChangedRows.AddRange(deletedRows)
                    End If
                End If
            End If
            If (Not (Me._actionsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.actions.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (Not (deletedRows) Is Nothing) Then
                    If (0 < deletedRows.Length) Then
                        result = (result + Me._actionsTableAdapter.Update(deletedRows))
                        allChangedRows.AddRange(deletedRows)
                    End If
                End If
            End If
            If (Not (Me._historyTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.history.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._historyTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._triggersTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.triggers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._triggersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tasks_statesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tasks_states.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tasks_statesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._globalsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.globals.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._globalsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._global_lookupTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.global_lookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._global_lookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tasksTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tasks.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tasksTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._groupsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.groups.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._groupsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As TectonicDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._actionsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._actionsTableAdapter.GetConnection()) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connecti"& _ 
                        "on s.")
            End If
            If ((Not (Me._groupsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._groupsTableAdapter.GetConnection()) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connecti"& _ 
                        "on s.")
            End If
            If ((Not (Me._historyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._historyTableAdapter.GetConnection()) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connecti"& _ 
                        "on s.")
            End If
            If ((Not (Me._settingsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._settingsTableAdapter.GetConnection()) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connecti"& _ 
                        "on s.")
            End If
            If ((Not (Me._sqlite_sequenceTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sqlite_sequenceTableAdapter.GetConnection()) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connecti"& _ 
                        "on s.")
            End If
            If ((Not (Me._task_variablesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._task_variablesTableAdapter.GetConnection()) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connecti"& _ 
                        "on s.")
            End If
            If ((Not (Me._tasksTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tasksTableAdapter.GetConnection()) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connecti"& _ 
                        "on s.")
            End If
            If ((Not (Me._tasks_statesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tasks_statesTableAdapter.GetConnection()) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connecti"& _ 
                        "on s.")
            End If
            If ((Not (Me._triggersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._triggersTableAdapter.GetConnection()) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connecti"& _ 
                        "on s.")
            End If
            If ((Not (Me._global_lookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._global_lookupTableAdapter.GetConnection()) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connecti"& _ 
                        "on s.")
            End If
            If ((Not (Me._globalsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._globalsTableAdapter.GetConnection()) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connecti"& _ 
                        "on s.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains all null TableAdapters or TableAdapters with n"& _ 
                        "ull IDbConnections")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin.  The current data connection does not support tr"& _ 
                        "ansactions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._actionsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._actionsTableAdapter, Me._actionsTableAdapter.GetConnection())
                    Me._actionsTableAdapter.SetConnection(CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._actionsTableAdapter.SetTransaction(CType(workTransaction,Global.System.Data.Common.DbTransaction))
                    If Me._actionsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._actionsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._actionsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._groupsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._groupsTableAdapter, Me._groupsTableAdapter.GetConnection())
                    Me._groupsTableAdapter.SetConnection(CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._groupsTableAdapter.SetTransaction(CType(workTransaction,Global.System.Data.Common.DbTransaction))
                    If Me._groupsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._groupsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._groupsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._historyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._historyTableAdapter, Me._historyTableAdapter.GetConnection())
                    Me._historyTableAdapter.SetConnection(CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._historyTableAdapter.SetTransaction(CType(workTransaction,Global.System.Data.Common.DbTransaction))
                    If Me._historyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._historyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._historyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._settingsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._settingsTableAdapter, Me._settingsTableAdapter.GetConnection())
                    Me._settingsTableAdapter.SetConnection(CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._settingsTableAdapter.SetTransaction(CType(workTransaction,Global.System.Data.Common.DbTransaction))
                    If Me._settingsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._settingsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._settingsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sqlite_sequenceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sqlite_sequenceTableAdapter, Me._sqlite_sequenceTableAdapter.GetConnection())
                    Me._sqlite_sequenceTableAdapter.SetConnection(CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._sqlite_sequenceTableAdapter.SetTransaction(CType(workTransaction,Global.System.Data.Common.DbTransaction))
                    If Me._sqlite_sequenceTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sqlite_sequenceTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sqlite_sequenceTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._task_variablesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._task_variablesTableAdapter, Me._task_variablesTableAdapter.GetConnection())
                    Me._task_variablesTableAdapter.SetConnection(CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._task_variablesTableAdapter.SetTransaction(CType(workTransaction,Global.System.Data.Common.DbTransaction))
                    If Me._task_variablesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._task_variablesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._task_variablesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tasksTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tasksTableAdapter, Me._tasksTableAdapter.GetConnection())
                    Me._tasksTableAdapter.SetConnection(CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._tasksTableAdapter.SetTransaction(CType(workTransaction,Global.System.Data.Common.DbTransaction))
                    If Me._tasksTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tasksTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tasksTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tasks_statesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tasks_statesTableAdapter, Me._tasks_statesTableAdapter.GetConnection())
                    Me._tasks_statesTableAdapter.SetConnection(CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._tasks_statesTableAdapter.SetTransaction(CType(workTransaction,Global.System.Data.Common.DbTransaction))
                    If Me._tasks_statesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tasks_statesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tasks_statesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._triggersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._triggersTableAdapter, Me._triggersTableAdapter.GetConnection())
                    Me._triggersTableAdapter.SetConnection(CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._triggersTableAdapter.SetTransaction(CType(workTransaction,Global.System.Data.Common.DbTransaction))
                    If Me._triggersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._triggersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._triggersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._global_lookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._global_lookupTableAdapter, Me._global_lookupTableAdapter.GetConnection())
                    Me._global_lookupTableAdapter.SetConnection(CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._global_lookupTableAdapter.SetTransaction(CType(workTransaction,Global.System.Data.Common.DbTransaction))
                    If Me._global_lookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._global_lookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._global_lookupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._globalsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._globalsTableAdapter, Me._globalsTableAdapter.GetConnection())
                    Me._globalsTableAdapter.SetConnection(CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._globalsTableAdapter.SetTransaction(CType(workTransaction,Global.System.Data.Common.DbTransaction))
                    If Me._globalsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._globalsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._globalsTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._actionsTableAdapter) Is Nothing) Then
                    Me._actionsTableAdapter.SetConnection(CType(revertConnections(Me._actionsTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._actionsTableAdapter.SetTransaction(Nothing)
                End If
                If (Not (Me._groupsTableAdapter) Is Nothing) Then
                    Me._groupsTableAdapter.SetConnection(CType(revertConnections(Me._groupsTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._groupsTableAdapter.SetTransaction(Nothing)
                End If
                If (Not (Me._historyTableAdapter) Is Nothing) Then
                    Me._historyTableAdapter.SetConnection(CType(revertConnections(Me._historyTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._historyTableAdapter.SetTransaction(Nothing)
                End If
                If (Not (Me._settingsTableAdapter) Is Nothing) Then
                    Me._settingsTableAdapter.SetConnection(CType(revertConnections(Me._settingsTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._settingsTableAdapter.SetTransaction(Nothing)
                End If
                If (Not (Me._sqlite_sequenceTableAdapter) Is Nothing) Then
                    Me._sqlite_sequenceTableAdapter.SetConnection(CType(revertConnections(Me._sqlite_sequenceTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._sqlite_sequenceTableAdapter.SetTransaction(Nothing)
                End If
                If (Not (Me._task_variablesTableAdapter) Is Nothing) Then
                    Me._task_variablesTableAdapter.SetConnection(CType(revertConnections(Me._task_variablesTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._task_variablesTableAdapter.SetTransaction(Nothing)
                End If
                If (Not (Me._tasksTableAdapter) Is Nothing) Then
                    Me._tasksTableAdapter.SetConnection(CType(revertConnections(Me._tasksTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._tasksTableAdapter.SetTransaction(Nothing)
                End If
                If (Not (Me._tasks_statesTableAdapter) Is Nothing) Then
                    Me._tasks_statesTableAdapter.SetConnection(CType(revertConnections(Me._tasks_statesTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._tasks_statesTableAdapter.SetTransaction(Nothing)
                End If
                If (Not (Me._triggersTableAdapter) Is Nothing) Then
                    Me._triggersTableAdapter.SetConnection(CType(revertConnections(Me._triggersTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._triggersTableAdapter.SetTransaction(Nothing)
                End If
                If (Not (Me._global_lookupTableAdapter) Is Nothing) Then
                    Me._global_lookupTableAdapter.SetConnection(CType(revertConnections(Me._global_lookupTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._global_lookupTableAdapter.SetTransaction(Nothing)
                End If
                If (Not (Me._globalsTableAdapter) Is Nothing) Then
                    Me._globalsTableAdapter.SetConnection(CType(revertConnections(Me._globalsTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection))
                    Me._globalsTableAdapter.SetTransaction(Nothing)
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overridable Sub SortSelfReferenceRows(ByVal rows() As Global.System.Data.DataRow, ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
            Global.System.Array.Sort(Of Global.System.Data.DataRow)(rows, New RelationDepthComparer(relation, childFirst))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
        
        '''<summary>
        '''Used to sort self-referenced table's rows
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private NotInheritable Class RelationDepthComparer
            Inherits Object
            Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)
            
            Private _relation As Global.System.Data.DataRelation
            
            Private _childFirst As Integer
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
                MyBase.New
                Me._relation = relation
                If childFirst Then
                    Me._childFirst = -1
                Else
                    Me._childFirst = 1
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Function GetRoot(ByVal row As Global.System.Data.DataRow, ByRef distance As Integer) As Global.System.Data.DataRow
                Dim root As Global.System.Data.DataRow = row
                distance = 0
                Dim traversedRows As Global.System.Collections.Generic.IDictionary(Of Global.System.Data.DataRow, Global.System.Data.DataRow) = New Global.System.Collections.Generic.Dictionary(Of Global.System.Data.DataRow, Global.System.Data.DataRow)()
                traversedRows(row) = row
                Dim parent As Global.System.Data.DataRow = row.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])
                Do While ((Not (parent) Is Nothing)  _
                            AndAlso (traversedRows.ContainsKey(parent) = false))
                    distance = (distance + 1)
                    root = parent
                    traversedRows(parent) = parent
                    parent = parent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])
                    
                Loop
                If (distance = 0) Then
                    traversedRows.Clear
                    traversedRows(row) = row
                    parent = row.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)
                    
                    Do While ((Not (parent) Is Nothing)  _
                                AndAlso (traversedRows.ContainsKey(parent) = false))
                        distance = (distance + 1)
                        root = parent
                        traversedRows(parent) = parent
                        parent = parent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)
                        
                    Loop
                End If
                Return root
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function Compare(ByVal row1 As Global.System.Data.DataRow, ByVal row2 As Global.System.Data.DataRow) As Integer Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow).Compare
                If Object.ReferenceEquals(row1, row2) Then
                    Return 0
                End If
                If (row1 Is Nothing) Then
                    Return -1
                End If
                If (row2 Is Nothing) Then
                    Return 1
                End If
                Dim distance1 As Integer = 0
                Dim root1 As Global.System.Data.DataRow = Me.GetRoot(row1, distance1)
                Dim distance2 As Integer = 0
                Dim root2 As Global.System.Data.DataRow = Me.GetRoot(row2, distance2)
                If Object.ReferenceEquals(root1, root2) Then
                    Return (Me._childFirst * distance1.CompareTo(distance2))
                Else
                    If (root1.Table.Rows.IndexOf(root1) < root2.Table.Rows.IndexOf(root2)) Then
                        Return -1
                    Else
                        Return 1
                    End If
                End If
            End Function
        End Class
    End Class
End Namespace
