Imports System.Data.Common
Imports DEMO
Imports DEMO.BIM_DataDataSetTableAdapters

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The data rules the pages rest on, through the adapters as the form calls them.</summary>
Public Class DataRulesTests
    ''' <summary>
    ''' The helpers below share one dataset. Each Fill reloads one of its tables, and IDs are read
    ''' from whatever rows the latest Fill left there.
    ''' </summary>
    Private ReadOnly data As New BIM_DataDataSet()
    Private ReadOnly students As New StudentTableAdapter()
    Private ReadOnly behaviors As New BehaviorTableAdapter()
    Private ReadOnly studentBehaviors As New StudentBehaviorTableAdapter()
    Private ReadOnly goals As New GoalTableAdapter()
    Private ReadOnly studentGoals As New StudentGoalTableAdapter()
    Private ReadOnly objectives As New ObjectiveTableAdapter()
    Private ReadOnly studentObjectives As New StudentObjectiveTableAdapter()
    Private ReadOnly interventions As New InterventionTableAdapter()
    Private ReadOnly studentInterventions As New StudentInterventionTableAdapter()

    ''' <summary>
    ''' Every test starts on a freshly prepared database. Test parallelization is turned off for the
    ''' assembly because all tests share one data folder.
    ''' </summary>
    Public Sub New()
        DataFolder.Fresh()
    End Sub

    ''' <summary>
    ''' AddStudent adds a blank student row with only the last name set, saves it, then refills to
    ''' read the database-assigned ID. The lookup takes the first row with that name, so last names
    ''' within a test should differ.
    ''' </summary>
    Private Function AddStudent(ByVal lastName As String) As Integer
        data.Student.AddStudentRow(CType(data.Student.NewRow(), BIM_DataDataSet.StudentRow))
        Dim row As DataRow = data.Student.Rows(data.Student.Rows.Count - 1)
        row("StudentLastName") = lastName
        students.Update(data.Student)
        students.Fill(data.Student)
        Return CInt(data.Student.Select("StudentLastName = '" & lastName & "'")(0)("StudentID"))
    End Function

    Private Function AddBehavior(ByVal number As Short) As Integer
        ' AddBehavior inserts a behavior marked C and described "Behavior " plus its number, such
        ' as "Behavior 2". After a refill, it returns the ID of the first row with that number.
        behaviors.Insert(number, "C", "Behavior " & number)
        behaviors.Fill(data.Behavior)
        Return CInt(data.Behavior.Select("BehaviorNumber = " & number)(0)("BehaviorID"))
    End Function

    ''' <summary>Runs a query through DEMO's own OleDb classes, as the form does.</summary>
    Private Function Count(ByVal sql As String) As Long
        ' The connection type is loaded from the assembly that holds StudentDemographic, so the
        ' query goes through the same OleDb classes the program uses. |DataDirectory| resolves to
        ' the folder that DataFolder.Fresh sets.
        Using connection As DbConnection = CType(Activator.CreateInstance(GetType(StudentDemographic).Assembly.GetType("System.Data.OleDb.OleDbConnection")), DbConnection)
            connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\DEMO_Data.mdb"
            connection.Open()
            Dim command As DbCommand = connection.CreateCommand()
            command.CommandText = sql
            ' ExecuteScalar returns the first column of the first row, so callers pass a single
            ' COUNT or MAX.
            Return CLng(command.ExecuteScalar())
        End Using
    End Function

    ''' <summary>A student with a behavior that has one goal, objective and intervention chosen.</summary>
    Private Function StudentWithPlan(ByVal lastName As String, ByVal behaviorID As Integer) As Integer
        Dim studentID As Integer = AddStudent(lastName)
        ' The link has the student and behavior IDs, and the fourteen blank or zero values fill
        ' its other columns.
        studentBehaviors.Insert(studentID, behaviorID, "", 0, 0, "", "", "", 0, 0, "", "", "", "", "", "")
        ' The catalogue tables are refilled so the behavior's first goal, objective and
        ' intervention can be looked up. GiveEachKind has to run first, or Select finds no row and
        ' indexing (0) throws.
        goals.Fill(data.Goal)
        objectives.Fill(data.Objective)
        interventions.Fill(data.Intervention)
        studentGoals.Insert(studentID, behaviorID, CInt(data.Goal.Select("BehaviorID = " & behaviorID)(0)("GoalID")))
        studentObjectives.Insert(studentID, behaviorID, CInt(data.Objective.Select("BehaviorID = " & behaviorID)(0)("ObjectiveID")))
        ' The chosen intervention is stored with today's date, an empty string and False.
        studentInterventions.Insert(studentID, behaviorID, CInt(data.Intervention.Select("BehaviorID = " & behaviorID)(0)("InterventionID")), Date.Today, "", False)
        Return studentID
    End Function

    Private Sub GiveEachKind(ByVal behaviorID As Integer, ByVal number As Short)
        ' GiveEachKind gives the behavior one goal, one objective and one intervention, all marked
        ' C and all under the same number.
        goals.Insert(behaviorID, number, "C", "Goal")
        objectives.Insert(behaviorID, number, "C", "Objective")
        interventions.Insert(behaviorID, number, "C", "Intervention")
    End Sub

    <Fact>
    Public Sub BehaviorsOfferedToAStudentLeaveOutThoseItHas()
        Dim first As Integer = AddBehavior(1)
        Dim second As Integer = AddBehavior(2)
        Dim studentID As Integer = AddStudent("Smith")
        studentBehaviors.Insert(studentID, first, "", 0, 0, "", "", "", 0, 0, "", "", "", "", "", "")

        ' Behavior 1 is linked, so only behavior 2 is left to offer.
        behaviors.FillByAvailableForStudent(data.Behavior, studentID)

        Assert.Equal({second}, From row In data.Behavior Select row.BehaviorID)
    End Sub

    <Fact>
    Public Sub ItemsOfferedForAStudentsBehaviorLeaveOutChosenOnesAndOtherBehaviors()
        Dim behaviorID As Integer = AddBehavior(1)
        Dim other As Integer = AddBehavior(2)
        ' Behavior 1 gets items 1 and 2, and behavior 2 gets item 1. StudentWithPlan chooses
        ' behavior 1's first item, so each query should offer only number 2.
        GiveEachKind(behaviorID, 1)
        GiveEachKind(behaviorID, 2)
        GiveEachKind(other, 1)
        Dim studentID As Integer = StudentWithPlan("Smith", behaviorID)

        goals.FillByAvailableStudentGoals(data.Goal, studentID, behaviorID)
        objectives.FillByAvailableStudentObjectives(data.Objective, studentID, behaviorID)
        interventions.FillByAvailableStudentInterventions(data.Intervention, studentID, behaviorID)

        Assert.Equal({CShort(2)}, From row In data.Goal Select row.GoalNumber)
        Assert.Equal({CShort(2)}, From row In data.Objective Select row.ObjectiveNumber)
        Assert.Equal({CShort(2)}, From row In data.Intervention Select row.InterventionNumber)
    End Sub

    <Fact>
    Public Sub DeletingAStudentDeletesItsBehaviorsGoalsObjectivesAndInterventions()
        Dim behaviorID As Integer = AddBehavior(1)
        GiveEachKind(behaviorID, 1)
        ' Two students share one plan. A total of 1 per table after the delete shows that only the
        ' doomed student's rows went.
        Dim doomed As Integer = StudentWithPlan("Gone", behaviorID)
        StudentWithPlan("Kept", behaviorID)

        students.Delete_Student(doomed)

        For Each table As String In {"StudentBehavior", "StudentGoal", "StudentObjective", "StudentIntervention"}
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM " & table & " WHERE StudentID = " & doomed))
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM " & table))
        Next
    End Sub

    <Fact>
    Public Sub RemovingAStudentsBehaviorRemovesItsGoalsObjectivesAndInterventions()
        Dim behaviorID As Integer = AddBehavior(1)
        Dim other As Integer = AddBehavior(2)
        GiveEachKind(behaviorID, 1)
        GiveEachKind(other, 1)
        Dim studentID As Integer = StudentWithPlan("Smith", behaviorID)
        ' A second link with a goal under the other behavior shows that removing one behavior
        ' keeps the other's rows.
        studentBehaviors.Insert(studentID, other, "", 0, 0, "", "", "", 0, 0, "", "", "", "", "", "")
        studentGoals.Insert(studentID, other, CInt(data.Goal.Select("BehaviorID = " & other)(0)("GoalID")))

        studentBehaviors.DeleteQuery(studentID, behaviorID)

        For Each table As String In {"StudentBehavior", "StudentGoal", "StudentObjective", "StudentIntervention"}
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM " & table & " WHERE BehaviorID = " & behaviorID))
        Next
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM StudentGoal WHERE BehaviorID = " & other))
    End Sub

    <Fact>
    Public Sub SetDatesFillsMissingDatesOnly()
        AddStudent("Undated")
        ' The positional arguments give the first name Dated and place two dates where the asserts
        ' read DateOfBirth and ObservationDate.
        Dim dated As BIM_DataDataSet.StudentRow = data.Student.AddStudentRow("Dated", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
            #3/15/2010#, #6/10/2024#, 0, 0, 0, Nothing, False, False, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        students.Update(data.Student)

        ' The query writes today's date into each missing birth or observation date and leaves the
        ' given ones alone, as the four asserts check.
        students.UpdateQuery_SetDates()
        students.Fill(data.Student)

        Dim undatedRow = CType(data.Student.Select("StudentLastName = 'Undated'")(0), BIM_DataDataSet.StudentRow)
        Dim datedRow = CType(data.Student.Select("StudentFirstName = 'Dated'")(0), BIM_DataDataSet.StudentRow)
        Assert.Equal(Date.Today, undatedRow.DateOfBirth)
        Assert.Equal(Date.Today, undatedRow.ObservationDate)
        Assert.Equal(#3/15/2010#, datedRow.DateOfBirth)
        Assert.Equal(#6/10/2024#, datedRow.ObservationDate)
    End Sub

    <Fact>
    Public Sub UpdateWritesAChangedStudentAndAnInterventionsDateOutcomeAndDecision()
        Dim behaviorID As Integer = AddBehavior(1)
        GiveEachKind(behaviorID, 1)
        Dim studentID As Integer = StudentWithPlan("Smith", behaviorID)
        ' FillByInterventionDetails loads the student intervention rows that Update writes back
        ' below.
        studentInterventions.FillByInterventionDetails(data.StudentIntervention)

        ' FindByStudentID works because AddStudent's refill left this student in the shared
        ' dataset.
        data.Student.FindByStudentID(studentID).StudentFirstName = "Anna"
        students.Update(data.Student)
        Dim intervention = data.StudentIntervention(0)
        intervention.InterventionDate = #2/1/2025#
        intervention.InterventionOutcome = True
        intervention.InterventionDecision = "Continue"
        studentInterventions.Update(data.StudentIntervention)

        ' A separate dataset reloads from the database, so the edited in-memory rows cannot
        ' satisfy the asserts.
        Dim reloaded As New BIM_DataDataSet()
        students.Fill(reloaded.Student)
        studentInterventions.FillByInterventionDetails(reloaded.StudentIntervention)
        Assert.Equal("Anna", reloaded.Student.FindByStudentID(studentID).StudentFirstName)
        Assert.Equal(#2/1/2025#, reloaded.StudentIntervention(0).InterventionDate)
        Assert.True(reloaded.StudentIntervention(0).InterventionOutcome)
        Assert.Equal("Continue", reloaded.StudentIntervention(0).InterventionDecision)
    End Sub

    <Fact>
    Public Sub TheFormsCustomNumberQueryGivesTheHighestCustomNumber()
        ' Standard 9 is higher than both custom numbers, so a result of 4 shows that the maximum
        ' counts only rows marked C.
        behaviors.Insert(4, "C", "Custom four")
        behaviors.Insert(9, Nothing, "Standard nine")
        behaviors.Insert(2, "C", "Custom two")

        Assert.Equal(4L, Count(" Select Max(BehaviorNumber) As MaxBehavior From Behavior where custom=""" & "C" & """"))
    End Sub
End Class
