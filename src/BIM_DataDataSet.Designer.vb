Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BIM_DataDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class BIM_DataDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableBehavior As BehaviorDataTable
    
    Private tableGoal As GoalDataTable
    
    Private tableIntervention As InterventionDataTable
    
    Private tableObjective As ObjectiveDataTable
    
    Private tableStudent As StudentDataTable
    
    Private tableStudentGoal As StudentGoalDataTable
    
    Private tableStudentIntervention As StudentInterventionDataTable
    
    Private tableStudentObjective As StudentObjectiveDataTable
    
    Private tableVersion As VersionDataTable
    
    Private tableStudentBehavior As StudentBehaviorDataTable
    
    Private relationBehaviorGoal As Global.System.Data.DataRelation
    
    Private relationBehaviorIntervention As Global.System.Data.DataRelation
    
    Private relationBehaviorObjective As Global.System.Data.DataRelation
    
    Private relationInterventionStudentIntervention As Global.System.Data.DataRelation
    
    Private relationObjectiveStudentObjective As Global.System.Data.DataRelation
    
    Private relationGoalStudentGoal As Global.System.Data.DataRelation
    
    Private relationStudentBehaviorStudentGoal As Global.System.Data.DataRelation
    
    Private relationStudentBehaviorStudentIntervention As Global.System.Data.DataRelation
    
    Private relationStudentBehaviorStudentObjective As Global.System.Data.DataRelation
    
    Private relationBehaviorStudentBehavior As Global.System.Data.DataRelation
    
    Private relationStudentStudentBehavior As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Behavior")) Is Nothing) Then
                MyBase.Tables.Add(New BehaviorDataTable(ds.Tables("Behavior")))
            End If
            If (Not (ds.Tables("Goal")) Is Nothing) Then
                MyBase.Tables.Add(New GoalDataTable(ds.Tables("Goal")))
            End If
            If (Not (ds.Tables("Intervention")) Is Nothing) Then
                MyBase.Tables.Add(New InterventionDataTable(ds.Tables("Intervention")))
            End If
            If (Not (ds.Tables("Objective")) Is Nothing) Then
                MyBase.Tables.Add(New ObjectiveDataTable(ds.Tables("Objective")))
            End If
            If (Not (ds.Tables("Student")) Is Nothing) Then
                MyBase.Tables.Add(New StudentDataTable(ds.Tables("Student")))
            End If
            If (Not (ds.Tables("StudentGoal")) Is Nothing) Then
                MyBase.Tables.Add(New StudentGoalDataTable(ds.Tables("StudentGoal")))
            End If
            If (Not (ds.Tables("StudentIntervention")) Is Nothing) Then
                MyBase.Tables.Add(New StudentInterventionDataTable(ds.Tables("StudentIntervention")))
            End If
            If (Not (ds.Tables("StudentObjective")) Is Nothing) Then
                MyBase.Tables.Add(New StudentObjectiveDataTable(ds.Tables("StudentObjective")))
            End If
            If (Not (ds.Tables("Version")) Is Nothing) Then
                MyBase.Tables.Add(New VersionDataTable(ds.Tables("Version")))
            End If
            If (Not (ds.Tables("StudentBehavior")) Is Nothing) Then
                MyBase.Tables.Add(New StudentBehaviorDataTable(ds.Tables("StudentBehavior")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Behavior() As BehaviorDataTable
        Get
            Return Me.tableBehavior
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Goal() As GoalDataTable
        Get
            Return Me.tableGoal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Intervention() As InterventionDataTable
        Get
            Return Me.tableIntervention
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Objective() As ObjectiveDataTable
        Get
            Return Me.tableObjective
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Student() As StudentDataTable
        Get
            Return Me.tableStudent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StudentGoal() As StudentGoalDataTable
        Get
            Return Me.tableStudentGoal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StudentIntervention() As StudentInterventionDataTable
        Get
            Return Me.tableStudentIntervention
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StudentObjective() As StudentObjectiveDataTable
        Get
            Return Me.tableStudentObjective
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Version() As VersionDataTable
        Get
            Return Me.tableVersion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StudentBehavior() As StudentBehaviorDataTable
        Get
            Return Me.tableStudentBehavior
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As BIM_DataDataSet = CType(MyBase.Clone,BIM_DataDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Behavior")) Is Nothing) Then
                MyBase.Tables.Add(New BehaviorDataTable(ds.Tables("Behavior")))
            End If
            If (Not (ds.Tables("Goal")) Is Nothing) Then
                MyBase.Tables.Add(New GoalDataTable(ds.Tables("Goal")))
            End If
            If (Not (ds.Tables("Intervention")) Is Nothing) Then
                MyBase.Tables.Add(New InterventionDataTable(ds.Tables("Intervention")))
            End If
            If (Not (ds.Tables("Objective")) Is Nothing) Then
                MyBase.Tables.Add(New ObjectiveDataTable(ds.Tables("Objective")))
            End If
            If (Not (ds.Tables("Student")) Is Nothing) Then
                MyBase.Tables.Add(New StudentDataTable(ds.Tables("Student")))
            End If
            If (Not (ds.Tables("StudentGoal")) Is Nothing) Then
                MyBase.Tables.Add(New StudentGoalDataTable(ds.Tables("StudentGoal")))
            End If
            If (Not (ds.Tables("StudentIntervention")) Is Nothing) Then
                MyBase.Tables.Add(New StudentInterventionDataTable(ds.Tables("StudentIntervention")))
            End If
            If (Not (ds.Tables("StudentObjective")) Is Nothing) Then
                MyBase.Tables.Add(New StudentObjectiveDataTable(ds.Tables("StudentObjective")))
            End If
            If (Not (ds.Tables("Version")) Is Nothing) Then
                MyBase.Tables.Add(New VersionDataTable(ds.Tables("Version")))
            End If
            If (Not (ds.Tables("StudentBehavior")) Is Nothing) Then
                MyBase.Tables.Add(New StudentBehaviorDataTable(ds.Tables("StudentBehavior")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBehavior = CType(MyBase.Tables("Behavior"),BehaviorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBehavior) Is Nothing) Then
                Me.tableBehavior.InitVars
            End If
        End If
        Me.tableGoal = CType(MyBase.Tables("Goal"),GoalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGoal) Is Nothing) Then
                Me.tableGoal.InitVars
            End If
        End If
        Me.tableIntervention = CType(MyBase.Tables("Intervention"),InterventionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIntervention) Is Nothing) Then
                Me.tableIntervention.InitVars
            End If
        End If
        Me.tableObjective = CType(MyBase.Tables("Objective"),ObjectiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableObjective) Is Nothing) Then
                Me.tableObjective.InitVars
            End If
        End If
        Me.tableStudent = CType(MyBase.Tables("Student"),StudentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStudent) Is Nothing) Then
                Me.tableStudent.InitVars
            End If
        End If
        Me.tableStudentGoal = CType(MyBase.Tables("StudentGoal"),StudentGoalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStudentGoal) Is Nothing) Then
                Me.tableStudentGoal.InitVars
            End If
        End If
        Me.tableStudentIntervention = CType(MyBase.Tables("StudentIntervention"),StudentInterventionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStudentIntervention) Is Nothing) Then
                Me.tableStudentIntervention.InitVars
            End If
        End If
        Me.tableStudentObjective = CType(MyBase.Tables("StudentObjective"),StudentObjectiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStudentObjective) Is Nothing) Then
                Me.tableStudentObjective.InitVars
            End If
        End If
        Me.tableVersion = CType(MyBase.Tables("Version"),VersionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVersion) Is Nothing) Then
                Me.tableVersion.InitVars
            End If
        End If
        Me.tableStudentBehavior = CType(MyBase.Tables("StudentBehavior"),StudentBehaviorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStudentBehavior) Is Nothing) Then
                Me.tableStudentBehavior.InitVars
            End If
        End If
        Me.relationBehaviorGoal = Me.Relations("BehaviorGoal")
        Me.relationBehaviorIntervention = Me.Relations("BehaviorIntervention")
        Me.relationBehaviorObjective = Me.Relations("BehaviorObjective")
        Me.relationInterventionStudentIntervention = Me.Relations("InterventionStudentIntervention")
        Me.relationObjectiveStudentObjective = Me.Relations("ObjectiveStudentObjective")
        Me.relationGoalStudentGoal = Me.Relations("GoalStudentGoal")
        Me.relationStudentBehaviorStudentGoal = Me.Relations("StudentBehaviorStudentGoal")
        Me.relationStudentBehaviorStudentIntervention = Me.Relations("StudentBehaviorStudentIntervention")
        Me.relationStudentBehaviorStudentObjective = Me.Relations("StudentBehaviorStudentObjective")
        Me.relationBehaviorStudentBehavior = Me.Relations("BehaviorStudentBehavior")
        Me.relationStudentStudentBehavior = Me.Relations("StudentStudentBehavior")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "BIM_DataDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BIM_DataDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBehavior = New BehaviorDataTable()
        MyBase.Tables.Add(Me.tableBehavior)
        Me.tableGoal = New GoalDataTable()
        MyBase.Tables.Add(Me.tableGoal)
        Me.tableIntervention = New InterventionDataTable()
        MyBase.Tables.Add(Me.tableIntervention)
        Me.tableObjective = New ObjectiveDataTable()
        MyBase.Tables.Add(Me.tableObjective)
        Me.tableStudent = New StudentDataTable()
        MyBase.Tables.Add(Me.tableStudent)
        Me.tableStudentGoal = New StudentGoalDataTable()
        MyBase.Tables.Add(Me.tableStudentGoal)
        Me.tableStudentIntervention = New StudentInterventionDataTable()
        MyBase.Tables.Add(Me.tableStudentIntervention)
        Me.tableStudentObjective = New StudentObjectiveDataTable()
        MyBase.Tables.Add(Me.tableStudentObjective)
        Me.tableVersion = New VersionDataTable()
        MyBase.Tables.Add(Me.tableVersion)
        Me.tableStudentBehavior = New StudentBehaviorDataTable()
        MyBase.Tables.Add(Me.tableStudentBehavior)
        Me.relationBehaviorGoal = New Global.System.Data.DataRelation("BehaviorGoal", New Global.System.Data.DataColumn() {Me.tableBehavior.BehaviorIDColumn}, New Global.System.Data.DataColumn() {Me.tableGoal.BehaviorIDColumn}, false)
        Me.Relations.Add(Me.relationBehaviorGoal)
        Me.relationBehaviorIntervention = New Global.System.Data.DataRelation("BehaviorIntervention", New Global.System.Data.DataColumn() {Me.tableBehavior.BehaviorIDColumn}, New Global.System.Data.DataColumn() {Me.tableIntervention.BehaviorIDColumn}, false)
        Me.Relations.Add(Me.relationBehaviorIntervention)
        Me.relationBehaviorObjective = New Global.System.Data.DataRelation("BehaviorObjective", New Global.System.Data.DataColumn() {Me.tableBehavior.BehaviorIDColumn}, New Global.System.Data.DataColumn() {Me.tableObjective.BehaviorIDColumn}, false)
        Me.Relations.Add(Me.relationBehaviorObjective)
        Me.relationInterventionStudentIntervention = New Global.System.Data.DataRelation("InterventionStudentIntervention", New Global.System.Data.DataColumn() {Me.tableIntervention.InterventionIDColumn}, New Global.System.Data.DataColumn() {Me.tableStudentIntervention.InterventionIDColumn}, false)
        Me.Relations.Add(Me.relationInterventionStudentIntervention)
        Me.relationObjectiveStudentObjective = New Global.System.Data.DataRelation("ObjectiveStudentObjective", New Global.System.Data.DataColumn() {Me.tableObjective.ObjectiveIDColumn}, New Global.System.Data.DataColumn() {Me.tableStudentObjective.ObjectiveIDColumn}, false)
        Me.Relations.Add(Me.relationObjectiveStudentObjective)
        Me.relationGoalStudentGoal = New Global.System.Data.DataRelation("GoalStudentGoal", New Global.System.Data.DataColumn() {Me.tableGoal.GoalIDColumn}, New Global.System.Data.DataColumn() {Me.tableStudentGoal.GoalIDColumn}, false)
        Me.Relations.Add(Me.relationGoalStudentGoal)
        Me.relationStudentBehaviorStudentGoal = New Global.System.Data.DataRelation("StudentBehaviorStudentGoal", New Global.System.Data.DataColumn() {Me.tableStudentBehavior.StudentIDColumn, Me.tableStudentBehavior.BehaviorIDColumn}, New Global.System.Data.DataColumn() {Me.tableStudentGoal.StudentIDColumn, Me.tableStudentGoal.BehaviorIDColumn}, false)
        Me.Relations.Add(Me.relationStudentBehaviorStudentGoal)
        Me.relationStudentBehaviorStudentIntervention = New Global.System.Data.DataRelation("StudentBehaviorStudentIntervention", New Global.System.Data.DataColumn() {Me.tableStudentBehavior.StudentIDColumn, Me.tableStudentBehavior.BehaviorIDColumn}, New Global.System.Data.DataColumn() {Me.tableStudentIntervention.StudentIDColumn, Me.tableStudentIntervention.BehaviorIDColumn}, false)
        Me.Relations.Add(Me.relationStudentBehaviorStudentIntervention)
        Me.relationStudentBehaviorStudentObjective = New Global.System.Data.DataRelation("StudentBehaviorStudentObjective", New Global.System.Data.DataColumn() {Me.tableStudentBehavior.StudentIDColumn, Me.tableStudentBehavior.BehaviorIDColumn}, New Global.System.Data.DataColumn() {Me.tableStudentObjective.StudentIDColumn, Me.tableStudentObjective.BehaviorIDColumn}, false)
        Me.Relations.Add(Me.relationStudentBehaviorStudentObjective)
        Me.relationBehaviorStudentBehavior = New Global.System.Data.DataRelation("BehaviorStudentBehavior", New Global.System.Data.DataColumn() {Me.tableBehavior.BehaviorIDColumn}, New Global.System.Data.DataColumn() {Me.tableStudentBehavior.BehaviorIDColumn}, false)
        Me.Relations.Add(Me.relationBehaviorStudentBehavior)
        Me.relationStudentStudentBehavior = New Global.System.Data.DataRelation("StudentStudentBehavior", New Global.System.Data.DataColumn() {Me.tableStudent.StudentIDColumn}, New Global.System.Data.DataColumn() {Me.tableStudentBehavior.StudentIDColumn}, false)
        Me.Relations.Add(Me.relationStudentStudentBehavior)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBehavior() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGoal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIntervention() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeObjective() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStudent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStudentGoal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStudentIntervention() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStudentObjective() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVersion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStudentBehavior() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As BIM_DataDataSet = New BIM_DataDataSet()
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BehaviorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBehaviorID As Global.System.Data.DataColumn
        
        Private columnBehaviorNumber As Global.System.Data.DataColumn
        
        Private columnCustom As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Behavior"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BehaviorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBehaviorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BehaviorNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBehaviorNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustom
            End Get
        End Property
        
        Public Event BehaviorRowChanging As BehaviorRowChangeEventHandler
        
        Public Event BehaviorRowChanged As BehaviorRowChangeEventHandler
        
        Public Event BehaviorRowDeleting As BehaviorRowChangeEventHandler
        
        Public Event BehaviorRowDeleted As BehaviorRowChangeEventHandler
        
    End Class
    
End Class
