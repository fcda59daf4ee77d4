Option Strict Off
Option Explicit On

Partial Public Class BIM_DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StudentBehaviorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StudentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BehaviorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBehaviorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeOfDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeOfDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SettingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AntecedentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntecedent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IntensityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntensity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrequency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutcomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutcome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FunctionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EducationalImpactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEducationalImpact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EvaluationResultsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvaluationResults
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SettingTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettingText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AntecedentTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntecedentText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutcomeTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutcomeText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FunctionTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunctionText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As StudentBehaviorRow
            Get
                Return CType(Me.Rows(index),StudentBehaviorRow)
            End Get
        End Property
        
        Public Event StudentBehaviorRowChanging As StudentBehaviorRowChangeEventHandler
        
        Public Event StudentBehaviorRowChanged As StudentBehaviorRowChangeEventHandler
        
        Public Event StudentBehaviorRowDeleting As StudentBehaviorRowChangeEventHandler
        
        Public Event StudentBehaviorRowDeleted As StudentBehaviorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddStudentBehaviorRow(ByVal row As StudentBehaviorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddStudentBehaviorRow( _
                    ByVal parentStudentRowByStudentStudentBehavior As StudentRow,  _
                    ByVal parentBehaviorRowByBehaviorStudentBehavior As BehaviorRow,  _
                    ByVal TimeOfDay As String,  _
                    ByVal Setting As Integer,  _
                    ByVal Antecedent As Integer,  _
                    ByVal Duration As String,  _
                    ByVal Intensity As String,  _
                    ByVal Frequency As String,  _
                    ByVal Outcome As Integer,  _
                    ByVal _Function As Integer,  _
                    ByVal EducationalImpact As String,  _
                    ByVal EvaluationResults As String,  _
                    ByVal SettingText As String,  _
                    ByVal AntecedentText As String,  _
                    ByVal OutcomeText As String,  _
                    ByVal FunctionText As String) As StudentBehaviorRow
            Dim rowStudentBehaviorRow As StudentBehaviorRow = CType(Me.NewRow,StudentBehaviorRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, TimeOfDay, Setting, Antecedent, Duration, Intensity, Frequency, Outcome, _Function, EducationalImpact, EvaluationResults, SettingText, AntecedentText, OutcomeText, FunctionText}
            If (Not (parentStudentRowByStudentStudentBehavior) Is Nothing) Then
                columnValuesArray(0) = parentStudentRowByStudentStudentBehavior(0)
            End If
            If (Not (parentBehaviorRowByBehaviorStudentBehavior) Is Nothing) Then
                columnValuesArray(1) = parentBehaviorRowByBehaviorStudentBehavior(0)
            End If
            rowStudentBehaviorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStudentBehaviorRow)
            Return rowStudentBehaviorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByStudentIDBehaviorID(ByVal StudentID As Integer, ByVal BehaviorID As Integer) As StudentBehaviorRow
            Return CType(Me.Rows.Find(New Object() {StudentID, BehaviorID}),StudentBehaviorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StudentBehaviorDataTable = CType(MyBase.Clone,StudentBehaviorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StudentBehaviorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnStudentID = MyBase.Columns("StudentID")
            Me.columnBehaviorID = MyBase.Columns("BehaviorID")
            Me.columnTimeOfDay = MyBase.Columns("TimeOfDay")
            Me.columnSetting = MyBase.Columns("Setting")
            Me.columnAntecedent = MyBase.Columns("Antecedent")
            Me.columnDuration = MyBase.Columns("Duration")
            Me.columnIntensity = MyBase.Columns("Intensity")
            Me.columnFrequency = MyBase.Columns("Frequency")
            Me.columnOutcome = MyBase.Columns("Outcome")
            Me.columnFunction = MyBase.Columns("Function")
            Me.columnEducationalImpact = MyBase.Columns("EducationalImpact")
            Me.columnEvaluationResults = MyBase.Columns("EvaluationResults")
            Me.columnSettingText = MyBase.Columns("SettingText")
            Me.columnAntecedentText = MyBase.Columns("AntecedentText")
            Me.columnOutcomeText = MyBase.Columns("OutcomeText")
            Me.columnFunctionText = MyBase.Columns("FunctionText")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnStudentID = New Global.System.Data.DataColumn("StudentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentID)
            Me.columnBehaviorID = New Global.System.Data.DataColumn("BehaviorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBehaviorID)
            Me.columnTimeOfDay = New Global.System.Data.DataColumn("TimeOfDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeOfDay)
            Me.columnSetting = New Global.System.Data.DataColumn("Setting", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetting)
            Me.columnAntecedent = New Global.System.Data.DataColumn("Antecedent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntecedent)
            Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuration)
            Me.columnIntensity = New Global.System.Data.DataColumn("Intensity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntensity)
            Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnOutcome = New Global.System.Data.DataColumn("Outcome", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutcome)
            Me.columnFunction = New Global.System.Data.DataColumn("Function", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnFunction.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "FunctionColumn")
            Me.columnFunction.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnFunction")
            Me.columnFunction.ExtendedProperties.Add("Generator_UserColumnName", "Function")
            MyBase.Columns.Add(Me.columnFunction)
            Me.columnEducationalImpact = New Global.System.Data.DataColumn("EducationalImpact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEducationalImpact)
            Me.columnEvaluationResults = New Global.System.Data.DataColumn("EvaluationResults", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvaluationResults)
            Me.columnSettingText = New Global.System.Data.DataColumn("SettingText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettingText)
            Me.columnAntecedentText = New Global.System.Data.DataColumn("AntecedentText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntecedentText)
            Me.columnOutcomeText = New Global.System.Data.DataColumn("OutcomeText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutcomeText)
            Me.columnFunctionText = New Global.System.Data.DataColumn("FunctionText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunctionText)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnStudentID, Me.columnBehaviorID}, true))
            Me.columnStudentID.AllowDBNull = false
            Me.columnBehaviorID.AllowDBNull = false
            Me.columnTimeOfDay.MaxLength = 20
            Me.columnDuration.MaxLength = 20
            Me.columnIntensity.MaxLength = 50
            Me.columnFrequency.MaxLength = 50
            Me.columnEducationalImpact.MaxLength = 536870910
            Me.columnEvaluationResults.MaxLength = 536870910
            Me.columnSettingText.MaxLength = 536870910
            Me.columnAntecedentText.MaxLength = 536870910
            Me.columnOutcomeText.MaxLength = 536870910
            Me.columnFunctionText.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewStudentBehaviorRow() As StudentBehaviorRow
            Return CType(Me.NewRow,StudentBehaviorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StudentBehaviorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StudentBehaviorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.StudentBehaviorRowChangedEvent) Is Nothing) Then
                RaiseEvent StudentBehaviorRowChanged(Me, New StudentBehaviorRowChangeEvent(CType(e.Row,StudentBehaviorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.StudentBehaviorRowChangingEvent) Is Nothing) Then
                RaiseEvent StudentBehaviorRowChanging(Me, New StudentBehaviorRowChangeEvent(CType(e.Row,StudentBehaviorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.StudentBehaviorRowDeletedEvent) Is Nothing) Then
                RaiseEvent StudentBehaviorRowDeleted(Me, New StudentBehaviorRowChangeEvent(CType(e.Row,StudentBehaviorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.StudentBehaviorRowDeletingEvent) Is Nothing) Then
                RaiseEvent StudentBehaviorRowDeleting(Me, New StudentBehaviorRowChangeEvent(CType(e.Row,StudentBehaviorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveStudentBehaviorRow(ByVal row As StudentBehaviorRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BIM_DataDataSet = New BIM_DataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "StudentBehaviorDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BehaviorRow
        Inherits Global.System.Data.DataRow
        
        Private tableBehavior As BehaviorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBehavior = CType(Me.Table,BehaviorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BehaviorID() As Integer
            Get
                Return CType(Me(Me.tableBehavior.BehaviorIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBehavior.BehaviorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BehaviorNumber() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBehavior.BehaviorNumberColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BehaviorNumber' in table 'Behavior' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBehavior.BehaviorNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom() As String
            Get
                Try 
                    Return CType(Me(Me.tableBehavior.CustomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom' in table 'Behavior' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBehavior.CustomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableBehavior.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Behavior' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBehavior.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBehaviorNumberNull() As Boolean
            Return Me.IsNull(Me.tableBehavior.BehaviorNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBehaviorNumberNull()
            Me(Me.tableBehavior.BehaviorNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomNull() As Boolean
            Return Me.IsNull(Me.tableBehavior.CustomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomNull()
            Me(Me.tableBehavior.CustomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableBehavior.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableBehavior.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetGoalRows() As GoalRow()
            If (Me.Table.ChildRelations("BehaviorGoal") Is Nothing) Then
                Return New GoalRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BehaviorGoal")),GoalRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetInterventionRows() As InterventionRow()
            If (Me.Table.ChildRelations("BehaviorIntervention") Is Nothing) Then
                Return New InterventionRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BehaviorIntervention")),InterventionRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetObjectiveRows() As ObjectiveRow()
            If (Me.Table.ChildRelations("BehaviorObjective") Is Nothing) Then
                Return New ObjectiveRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BehaviorObjective")),ObjectiveRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetStudentBehaviorRows() As StudentBehaviorRow()
            If (Me.Table.ChildRelations("BehaviorStudentBehavior") Is Nothing) Then
                Return New StudentBehaviorRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BehaviorStudentBehavior")),StudentBehaviorRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GoalRow
        Inherits Global.System.Data.DataRow
        
        Private tableGoal As GoalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGoal = CType(Me.Table,GoalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoalID() As Integer
            Get
                Return CType(Me(Me.tableGoal.GoalIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGoal.GoalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BehaviorID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGoal.BehaviorIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BehaviorID' in table 'Goal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGoal.BehaviorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoalNumber() As Short
            Get
                Try 
                    Return CType(Me(Me.tableGoal.GoalNumberColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoalNumber' in table 'Goal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGoal.GoalNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custom() As String
            Get
                Try 
                    Return CType(Me(Me.tableGoal.CustomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custom' in table 'Goal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGoal.CustomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGoal.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Goal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGoal.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BehaviorRow() As BehaviorRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BehaviorGoal")),BehaviorRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BehaviorGoal"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBehaviorIDNull() As Boolean
            Return Me.IsNull(Me.tableGoal.BehaviorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBehaviorIDNull()
            Me(Me.tableGoal.BehaviorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoalNumberNull() As Boolean
            Return Me.IsNull(Me.tableGoal.GoalNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoalNumberNull()
            Me(Me.tableGoal.GoalNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomNull() As Boolean
            Return Me.IsNull(Me.tableGoal.CustomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomNull()
            Me(Me.tableGoal.CustomColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
