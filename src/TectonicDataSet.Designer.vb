Option Strict Off
Option Explicit On

<Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")>  _
Partial Public Class TectonicDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableactions As actionsDataTable
    
    Private tableglobal_lookup As global_lookupDataTable
    
    Private tableglobals As globalsDataTable
    
    Private tablegroups As groupsDataTable
    
    Private tablehistory As historyDataTable
    
    Private tablesettings As settingsDataTable
    
    Private tablesqlite_sequence As sqlite_sequenceDataTable
    
    Private tabletask_variables As task_variablesDataTable
    
    Private tabletasks As tasksDataTable
    
    Private tabletasks_states As tasks_statesDataTable
    
    Private tabletriggers As triggersDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property actions() As actionsDataTable
        Get
            Return Me.tableactions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property global_lookup() As global_lookupDataTable
        Get
            Return Me.tableglobal_lookup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property globals() As globalsDataTable
        Get
            Return Me.tableglobals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property groups() As groupsDataTable
        Get
            Return Me.tablegroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property history() As historyDataTable
        Get
            Return Me.tablehistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property settings() As settingsDataTable
        Get
            Return Me.tablesettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sqlite_sequence() As sqlite_sequenceDataTable
        Get
            Return Me.tablesqlite_sequence
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property task_variables() As task_variablesDataTable
        Get
            Return Me.tabletask_variables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tasks() As tasksDataTable
        Get
            Return Me.tabletasks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tasks_states() As tasks_statesDataTable
        Get
            Return Me.tabletasks_states
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property triggers() As triggersDataTable
        Get
            Return Me.tabletriggers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "TectonicDataSet"
        Me.Namespace = "http://tempuri.org/TectonicDataSet.xsd"
        Me.tableactions = New actionsDataTable()
        MyBase.Tables.Add(Me.tableactions)
        Me.tableglobal_lookup = New global_lookupDataTable()
        MyBase.Tables.Add(Me.tableglobal_lookup)
        Me.tableglobals = New globalsDataTable()
        MyBase.Tables.Add(Me.tableglobals)
        Me.tablegroups = New groupsDataTable()
        MyBase.Tables.Add(Me.tablegroups)
        Me.tablehistory = New historyDataTable()
        MyBase.Tables.Add(Me.tablehistory)
        Me.tablesettings = New settingsDataTable()
        MyBase.Tables.Add(Me.tablesettings)
        Me.tablesqlite_sequence = New sqlite_sequenceDataTable()
        MyBase.Tables.Add(Me.tablesqlite_sequence)
        Me.tabletask_variables = New task_variablesDataTable()
        MyBase.Tables.Add(Me.tabletask_variables)
        Me.tabletasks = New tasksDataTable()
        MyBase.Tables.Add(Me.tabletasks)
        Me.tabletasks_states = New tasks_statesDataTable()
        MyBase.Tables.Add(Me.tabletasks_states)
        Me.tabletriggers = New triggersDataTable()
        MyBase.Tables.Add(Me.tabletriggers)
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_actions.task_id_tasks", New Global.System.Data.DataColumn() {Me.tabletasks.idColumn}, New Global.System.Data.DataColumn() {Me.tableactions.task_idColumn}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("global_lookup_globals", New Global.System.Data.DataColumn() {Me.tableglobal_lookup.noColumn}, New Global.System.Data.DataColumn() {Me.tableglobals.typeColumn}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_groups_tasks", New Global.System.Data.DataColumn() {Me.tabletasks.idColumn}, New Global.System.Data.DataColumn() {Me.tablegroups.idColumn}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_tasks_groups_0", New Global.System.Data.DataColumn() {Me.tablegroups.idColumn}, New Global.System.Data.DataColumn() {Me.tabletasks.group_idColumn}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_history_tasks", New Global.System.Data.DataColumn() {Me.tabletasks.idColumn}, New Global.System.Data.DataColumn() {Me.tablehistory.task_idColumn}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_task_variables_tasks", New Global.System.Data.DataColumn() {Me.tabletasks.idColumn}, New Global.System.Data.DataColumn() {Me.tabletask_variables.task_idColumn}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_tasks_states_tasks", New Global.System.Data.DataColumn() {Me.tabletasks.idColumn}, New Global.System.Data.DataColumn() {Me.tabletasks_states.task_idColumn}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_triggers_tasks", New Global.System.Data.DataColumn() {Me.tabletasks.idColumn}, New Global.System.Data.DataColumn() {Me.tabletriggers.task_idColumn}, false))
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As TectonicDataSet = New TectonicDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class actionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of actionsRow)
        
        Private _taskIdColumnField As Global.System.Data.DataColumn
        
        Private _actionIdColumnField As Global.System.Data.DataColumn
        
        Private _actionTypeColumnField As Global.System.Data.DataColumn
        
        Private _isInactiveColumnField As Global.System.Data.DataColumn
        
        Private _resultColumnField As Global.System.Data.DataColumn
        
        Private _inputColumnField As Global.System.Data.DataColumn
        
        Private _outputColumnField As Global.System.Data.DataColumn
        
        Private _shapeColumnField As Global.System.Data.DataColumn
        
        Private _descriptionColumnField As Global.System.Data.DataColumn
        
        Private _exceptionsManagerColumnField As Global.System.Data.DataColumn
        
        Private _executionPrecedenceColumnField As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "actions"
            Me.BeginInit
            Me.CreateColumns
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property task_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me._taskIdColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property action_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me._actionIdColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property action_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._actionTypeColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property is_inactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me._isInactiveColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property resultColumn() As Global.System.Data.DataColumn
            Get
                Return Me._resultColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property inputColumn() As Global.System.Data.DataColumn
            Get
                Return Me._inputColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property outputColumn() As Global.System.Data.DataColumn
            Get
                Return Me._outputColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property shapeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._shapeColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._descriptionColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExceptionsManagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me._exceptionsManagerColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property execution_precedenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me._executionPrecedenceColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As actionsRow
            Get
                Return CType(Me.Rows(index),actionsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event actionsRowChanging As actionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event actionsRowChanged As actionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event actionsRowDeleting As actionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event actionsRowDeleted As actionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddactionsRow(ByVal row As actionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddactionsRow(ByVal parenttasksRowByFK_actions_tasks_0 As tasksRow, ByVal action_id As String, ByVal action_type As Long, ByVal is_inactive As Long, ByVal result As Long, ByVal input() As Byte, ByVal output() As Byte, ByVal shape() As Byte, ByVal description As String, ByVal ExceptionsManager() As Byte, ByVal execution_precedence As Long) As actionsRow
            Dim rowactionsRow As actionsRow = CType(Me.NewRow,actionsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, action_id, action_type, is_inactive, result, input, output, shape, description, ExceptionsManager, execution_precedence}
            If (Not (parenttasksRowByFK_actions_tasks_0) Is Nothing) Then
                columnValuesArray(0) = parenttasksRowByFK_actions_tasks_0(0)
            End If
            rowactionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowactionsRow)
            Return rowactionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByaction_id(ByVal action_id As String) As actionsRow
            Return CType(Me.Rows.Find(New Object() {action_id}),actionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As actionsDataTable = CType(MyBase.Clone,actionsDataTable)
            cln.BindColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New actionsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub BindColumns()
            Me._taskIdColumnField = MyBase.Columns(StringResolver.DecodeString(1409516847))
            Me._actionIdColumnField = MyBase.Columns(StringResolver.DecodeString(1409516829))
            Me._actionTypeColumnField = MyBase.Columns(StringResolver.DecodeString(1409516813))
            Me._isInactiveColumnField = MyBase.Columns(StringResolver.DecodeString(1409516927))
            Me._resultColumnField = MyBase.Columns(StringResolver.DecodeString(1409516905))
            Me._inputColumnField = MyBase.Columns(StringResolver.DecodeString(1409516892))
            Me._outputColumnField = MyBase.Columns(StringResolver.DecodeString(1409516864))
            Me._shapeColumnField = MyBase.Columns(StringResolver.DecodeString(1409517239))
            Me._descriptionColumnField = MyBase.Columns(StringResolver.DecodeString(1409517243))
            Me._exceptionsManagerColumnField = MyBase.Columns(StringResolver.DecodeString(1409517205))
            Me._executionPrecedenceColumnField = MyBase.Columns(StringResolver.DecodeString(1409517197))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub CreateColumns()
            Me._taskIdColumnField = New Global.System.Data.DataColumn(StringResolver.DecodeString(1409516847), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._taskIdColumnField)
            Me._actionIdColumnField = New Global.System.Data.DataColumn(StringResolver.DecodeString(1409516829), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._actionIdColumnField)
            Me._actionTypeColumnField = New Global.System.Data.DataColumn(StringResolver.DecodeString(1409516813), GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._actionTypeColumnField)
            Me._isInactiveColumnField = New Global.System.Data.DataColumn(StringResolver.DecodeString(1409516927), GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._isInactiveColumnField)
            Me._resultColumnField = New Global.System.Data.DataColumn(StringResolver.DecodeString(1409516905), GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._resultColumnField)
            Me._inputColumnField = New Global.System.Data.DataColumn(StringResolver.DecodeString(1409516892), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._inputColumnField)
            Me._outputColumnField = New Global.System.Data.DataColumn(StringResolver.DecodeString(1409516864), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._outputColumnField)
            Me._shapeColumnField = New Global.System.Data.DataColumn(StringResolver.DecodeString(1409517239), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._shapeColumnField)
            Me._descriptionColumnField = New Global.System.Data.DataColumn(StringResolver.DecodeString(1409517243), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descriptionColumnField)
            Me._exceptionsManagerColumnField = New Global.System.Data.DataColumn(StringResolver.DecodeString(1409517205), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._exceptionsManagerColumnField)
            Me._executionPrecedenceColumnField = New Global.System.Data.DataColumn(StringResolver.DecodeString(1409517197), GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._executionPrecedenceColumnField)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringResolver.DecodeString(1409517286), New Global.System.Data.DataColumn() {Me._actionIdColumnField}, true))
            Me._taskIdColumnField.AllowDBNull = false
            Me._actionIdColumnField.AllowDBNull = false
            Me._actionIdColumnField.Unique = true
            Me._actionTypeColumnField.AllowDBNull = false
            Me._isInactiveColumnField.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewactionsRow() As actionsRow
            Return CType(Me.NewRow,actionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New actionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(actionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent actionsRowChanged(Me, New actionsRowChangeEvent(CType(e.Row,actionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent actionsRowChanging(Me, New actionsRowChangeEvent(CType(e.Row,actionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent actionsRowDeleted(Me, New actionsRowChangeEvent(CType(e.Row,actionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent actionsRowDeleting(Me, New actionsRowChangeEvent(CType(e.Row,actionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveactionsRow(ByVal row As actionsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TectonicDataSet = New TectonicDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = StringResolver.DecodeString(1409517264)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = StringResolver.DecodeString(1409517113)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = StringResolver.DecodeString(1409517065)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = StringResolver.DecodeString(1409517177)
            attribute2.FixedValue = StringResolver.DecodeString(1409517141)
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class actionsRow
        Inherits Global.System.Data.DataRow
        
        Private _actionsTable As actionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._actionsTable = CType(Me.Table,actionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property task_id() As String
            Get
                Return CType(Me(Me._actionsTable.task_idColumn),String)
            End Get
            Set
                Me(Me._actionsTable.task_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property action_id() As String
            Get
                Return CType(Me(Me._actionsTable.action_idColumn),String)
            End Get
            Set
                Me(Me._actionsTable.action_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property action_type() As Long
            Get
                Return CType(Me(Me._actionsTable.action_typeColumn),Long)
            End Get
            Set
                Me(Me._actionsTable.action_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property is_inactive() As Long
            Get
                Return CType(Me(Me._actionsTable.is_inactiveColumn),Long)
            End Get
            Set
                Me(Me._actionsTable.is_inactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property result() As Long
            Get
                Try 
                    Return CType(Me(Me._actionsTable.resultColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.DecodeString(1409517122), e)
                End Try
            End Get
            Set
                Me(Me._actionsTable.resultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property input() As Byte()
            Get
                If Me.IsinputNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me._actionsTable.inputColumn),Byte())
                End If
            End Get
            Set
                Me(Me._actionsTable.inputColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
