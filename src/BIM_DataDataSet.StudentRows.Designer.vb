Option Strict Off
Option Explicit On

Partial Public Class BIM_DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StudentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNumberNull()
            Me(Me.tableStudent.StudentNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableStudent.GenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenderNull()
            Me(Me.tableStudent.GenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolNull() As Boolean
            Return Me.IsNull(Me.tableStudent.SchoolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolNull()
            Me(Me.tableStudent.SchoolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ClassNull() As Boolean
            Return Me.IsNull(Me.tableStudent.ClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ClassNull()
            Me(Me.tableStudent.ClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGradeNull() As Boolean
            Return Me.IsNull(Me.tableStudent.GradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGradeNull()
            Me(Me.tableStudent.GradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableStudent.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            Me(Me.tableStudent.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableStudent.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tableStudent.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParentsNull() As Boolean
            Return Me.IsNull(Me.tableStudent.ParentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParentsNull()
            Me(Me.tableStudent.ParentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeamMembersNull() As Boolean
            Return Me.IsNull(Me.tableStudent.TeamMembersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeamMembersNull()
            Me(Me.tableStudent.TeamMembersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableStudent.DateOfBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateOfBirthNull()
            Me(Me.tableStudent.DateOfBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservationDateNull() As Boolean
            Return Me.IsNull(Me.tableStudent.ObservationDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservationDateNull()
            Me(Me.tableStudent.ObservationDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgeAtObservationYearsNull() As Boolean
            Return Me.IsNull(Me.tableStudent.AgeAtObservationYearsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgeAtObservationYearsNull()
            Me(Me.tableStudent.AgeAtObservationYearsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgeAtObservationMonthsNull() As Boolean
            Return Me.IsNull(Me.tableStudent.AgeAtObservationMonthsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgeAtObservationMonthsNull()
            Me(Me.tableStudent.AgeAtObservationMonthsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgeAtObservationDaysNull() As Boolean
            Return Me.IsNull(Me.tableStudent.AgeAtObservationDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgeAtObservationDaysNull()
            Me(Me.tableStudent.AgeAtObservationDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableStudent.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableStudent.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHistoryConcernNull() As Boolean
            Return Me.IsNull(Me.tableStudent.HistoryConcernColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHistoryConcernNull()
            Me(Me.tableStudent.HistoryConcernColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRepeatedGradeNull() As Boolean
            Return Me.IsNull(Me.tableStudent.RepeatedGradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRepeatedGradeNull()
            Me(Me.tableStudent.RepeatedGradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWhenRepeatedNull() As Boolean
            Return Me.IsNull(Me.tableStudent.WhenRepeatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWhenRepeatedNull()
            Me(Me.tableStudent.WhenRepeatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPreviousTestingNull() As Boolean
            Return Me.IsNull(Me.tableStudent.PreviousTestingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPreviousTestingNull()
            Me(Me.tableStudent.PreviousTestingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHearingScreeningNull() As Boolean
            Return Me.IsNull(Me.tableStudent.HearingScreeningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHearingScreeningNull()
            Me(Me.tableStudent.HearingScreeningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisionScreeningNull() As Boolean
            Return Me.IsNull(Me.tableStudent.VisionScreeningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisionScreeningNull()
            Me(Me.tableStudent.VisionScreeningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssessorNull() As Boolean
            Return Me.IsNull(Me.tableStudent.AssessorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssessorNull()
            Me(Me.tableStudent.AssessorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInformationSourceNull() As Boolean
            Return Me.IsNull(Me.tableStudent.InformationSourceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInformationSourceNull()
            Me(Me.tableStudent.InformationSourceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetStudentBehaviorRows() As StudentBehaviorRow()
            If (Me.Table.ChildRelations("StudentStudentBehavior") Is Nothing) Then
                Return New StudentBehaviorRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("StudentStudentBehavior")),StudentBehaviorRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StudentGoalRow
        Inherits Global.System.Data.DataRow
        
        Private tableStudentGoal As StudentGoalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStudentGoal = CType(Me.Table,StudentGoalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentID() As Integer
            Get
                Return CType(Me(Me.tableStudentGoal.StudentIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStudentGoal.StudentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BehaviorID() As Integer
            Get
                Return CType(Me(Me.tableStudentGoal.BehaviorIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStudentGoal.BehaviorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoalID() As Integer
            Get
                Return CType(Me(Me.tableStudentGoal.GoalIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStudentGoal.GoalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoalRow() As GoalRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("GoalStudentGoal")),GoalRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("GoalStudentGoal"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentBehaviorRowParent() As StudentBehaviorRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("StudentBehaviorStudentGoal")),StudentBehaviorRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("StudentBehaviorStudentGoal"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StudentInterventionRow
        Inherits Global.System.Data.DataRow
        
        Private tableStudentIntervention As StudentInterventionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStudentIntervention = CType(Me.Table,StudentInterventionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentID() As Integer
            Get
                Return CType(Me(Me.tableStudentIntervention.StudentIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStudentIntervention.StudentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BehaviorID() As Integer
            Get
                Return CType(Me(Me.tableStudentIntervention.BehaviorIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStudentIntervention.BehaviorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InterventionID() As Integer
            Get
                Return CType(Me(Me.tableStudentIntervention.InterventionIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStudentIntervention.InterventionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InterventionDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableStudentIntervention.InterventionDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InterventionDate' in table 'StudentIntervention' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentIntervention.InterventionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InterventionOutcome() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableStudentIntervention.InterventionOutcomeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InterventionOutcome' in table 'StudentIntervention' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentIntervention.InterventionOutcomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InterventionDecision() As String
            Get
                Try 
                    Return CType(Me(Me.tableStudentIntervention.InterventionDecisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InterventionDecision' in table 'StudentIntervention' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentIntervention.InterventionDecisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InterventionRow() As InterventionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("InterventionStudentIntervention")),InterventionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("InterventionStudentIntervention"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentBehaviorRowParent() As StudentBehaviorRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("StudentBehaviorStudentIntervention")),StudentBehaviorRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("StudentBehaviorStudentIntervention"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInterventionDateNull() As Boolean
            Return Me.IsNull(Me.tableStudentIntervention.InterventionDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInterventionDateNull()
            Me(Me.tableStudentIntervention.InterventionDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInterventionOutcomeNull() As Boolean
            Return Me.IsNull(Me.tableStudentIntervention.InterventionOutcomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInterventionOutcomeNull()
            Me(Me.tableStudentIntervention.InterventionOutcomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInterventionDecisionNull() As Boolean
            Return Me.IsNull(Me.tableStudentIntervention.InterventionDecisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInterventionDecisionNull()
            Me(Me.tableStudentIntervention.InterventionDecisionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StudentObjectiveRow
        Inherits Global.System.Data.DataRow
        
        Private tableStudentObjective As StudentObjectiveDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStudentObjective = CType(Me.Table,StudentObjectiveDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentID() As Integer
            Get
                Return CType(Me(Me.tableStudentObjective.StudentIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStudentObjective.StudentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BehaviorID() As Integer
            Get
                Return CType(Me(Me.tableStudentObjective.BehaviorIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStudentObjective.BehaviorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObjectiveID() As Integer
            Get
                Return CType(Me(Me.tableStudentObjective.ObjectiveIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStudentObjective.ObjectiveIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObjectiveRow() As ObjectiveRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ObjectiveStudentObjective")),ObjectiveRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ObjectiveStudentObjective"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentBehaviorRowParent() As StudentBehaviorRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("StudentBehaviorStudentObjective")),StudentBehaviorRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("StudentBehaviorStudentObjective"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VersionRow
        Inherits Global.System.Data.DataRow
        
        Private tableVersion As VersionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVersion = CType(Me.Table,VersionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Version() As Single
            Get
                Return CType(Me(Me.tableVersion.VersionColumn),Single)
            End Get
            Set
                Me(Me.tableVersion.VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Initial() As String
            Get
                Try 
                    Return CType(Me(Me.tableVersion.InitialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Initial' in table 'Version' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVersion.InitialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VersionDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVersion.VersionDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VersionDate' in table 'Version' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVersion.VersionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableVersion.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Version' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVersion.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInitialNull() As Boolean
            Return Me.IsNull(Me.tableVersion.InitialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInitialNull()
            Me(Me.tableVersion.InitialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVersionDateNull() As Boolean
            Return Me.IsNull(Me.tableVersion.VersionDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVersionDateNull()
            Me(Me.tableVersion.VersionDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableVersion.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableVersion.NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class StudentBehaviorRow
        Inherits Global.System.Data.DataRow
        
        Private tableStudentBehavior As StudentBehaviorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStudentBehavior = CType(Me.Table,StudentBehaviorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentID() As Integer
            Get
                Return CType(Me(Me.tableStudentBehavior.StudentIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStudentBehavior.StudentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BehaviorID() As Integer
            Get
                Return CType(Me(Me.tableStudentBehavior.BehaviorIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStudentBehavior.BehaviorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeOfDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableStudentBehavior.TimeOfDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeOfDay' in table 'StudentBehavior' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentBehavior.TimeOfDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Setting() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStudentBehavior.SettingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Setting' in table 'StudentBehavior' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentBehavior.SettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Antecedent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStudentBehavior.AntecedentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Antecedent' in table 'StudentBehavior' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentBehavior.AntecedentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As String
            Get
                Try 
                    Return CType(Me(Me.tableStudentBehavior.DurationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duration' in table 'StudentBehavior' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentBehavior.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Intensity() As String
            Get
                Try 
                    Return CType(Me(Me.tableStudentBehavior.IntensityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Intensity' in table 'StudentBehavior' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentBehavior.IntensityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Frequency() As String
            Get
                Try 
                    Return CType(Me(Me.tableStudentBehavior.FrequencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Frequency' in table 'StudentBehavior' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentBehavior.FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Outcome() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStudentBehavior.OutcomeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Outcome' in table 'StudentBehavior' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentBehavior.OutcomeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
