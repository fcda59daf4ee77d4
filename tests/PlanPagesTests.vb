Imports System.Reflection
Imports System.Windows.Forms
Imports DEMO
Imports DEMO.BIM_DataDataSetTableAdapters

''' <summary>A student's behaviors, goals, objectives and interventions.</summary>
Public Class PlanPagesTests
    Implements IDisposable

    ''' <summary>
    ''' The field initializers seed Adams and behaviors 1 and 2 before any form opens; otherID holds
    ''' behavior 2's ID.
    ''' </summary>
    Private ReadOnly window As New Window()
    Private ReadOnly studentID As Integer = Seed.Student("Adams")
    Private ReadOnly behaviorID As Integer = Seed.Behavior(1)
    Private ReadOnly otherID As Integer = Seed.Behavior(2)

    Public Sub Dispose() Implements IDisposable.Dispose
        window.Dispose()
    End Sub

    Private Shared Sub DoubleClick(ByVal grid As DataGridView)
        ' OnDoubleClick is protected on Control, so reflection raises it on the grid as a user's
        ' double click would.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
    End Sub

    Private Function Links() As BIM_DataDataSet.StudentBehaviorDataTable
        ' Links reads the StudentBehavior links back from the database rather than from the form.
        Return Seed.Stored(Of BIM_DataDataSet.StudentBehaviorDataTable)(AddressOf New StudentBehaviorTableAdapter().Fill)
    End Function

    ''' <summary>The student has behavior 1, whose plan has items 1 and 2; behavior 2 has item 1.</summary>
    Private Function OpenWithPlan() As StudentDemographic
        ' Seeding happens before Open, so the form's first load already sees the plan and the
        ' link.
        Seed.Plan(behaviorID, 1)
        Seed.Plan(behaviorID, 2)
        Seed.Plan(otherID, 1)
        Seed.Link(studentID, behaviorID)
        Return window.Open()
    End Function

    <Fact>
    Public Sub TheBehaviorsPageGivesAndTakesAStudentsBehaviors()
        Seed.Behavior(3)
        Seed.Student("Baker")
        Dim form = window.Open()
        window.Show(form.pgeStudentBehaviors)
        ' Seeding behavior 3 makes three behaviors, and all are offered because Adams has none
        ' yet.
        Assert.Equal(3, form.stdBehaviorDataGridView.Rows.Count)

        ' Picking row 1 and pressing Add links behavior 2. The new link is selected on the
        ' student's grid and the offered list drops to two.
        window.Pick(form.stdBehaviorDataGridView, 1)
        form.btnAddStudentBehavior.PerformClick()

        Assert.Equal({otherID}, From row In Links() Select row.BehaviorID)
        Assert.Equal("Behavior 2", form.StudentBehaviorDataGridView1.Rows(0).Cells(1).Value)
        Assert.True(form.StudentBehaviorDataGridView1.Rows(0).Selected)
        Assert.Equal(2, form.stdBehaviorDataGridView.Rows.Count)

        ' An answer on the history panel waits in the dataset through two adds and a remove, to be saved at the close.
        window.Show(form.pgeReports)
        form.cmbReport.SelectedIndex = 2
        window.Type(form.WhenRepeatedTextBox, "Grade 2")
        window.Show(form.pgeStudentBehaviors)
        ' The double click adds one of the two offered behaviors, and the pick adds the other, so
        ' three are linked and nothing is left to offer.
        DoubleClick(form.stdBehaviorDataGridView)
        window.Pick(form.stdBehaviorDataGridView, 0)
        form.btnAddStudentBehavior.PerformClick()
        Assert.Equal(3, Links().Count)
        Assert.Equal(0, form.stdBehaviorDataGridView.Rows.Count)

        ' The first and the last row are selected, and the last one is current.
        Dim kept = form.StudentBehaviorDataGridView1.Rows(1).Cells(1).Value
        window.Pick(form.StudentBehaviorDataGridView1, 2, 0)
        ' Remove shows one warning and deletes every selected link, not just the current one, both
        ' in storage and on the grid.
        form.btnRemoveStudentBehavior.PerformClick()

        Assert.StartsWith("Deleting a behavior will also delete", window.Messages.Single())
        Assert.Equal({kept}, From row In Seed.Stored(Of BIM_DataDataSet.StudentBehaviorDataTable)(AddressOf New StudentBehaviorTableAdapter().FillByBehaviorDetails) Select row("Description"))
        Assert.Equal({kept}, From row As DataGridViewRow In form.StudentBehaviorDataGridView1.Rows Select row.Cells(1).Value)
        ' The grid stays visible with its one row, and the two removed behaviors are offered
        ' again.
        Assert.True(form.StudentBehaviorDataGridView1.Visible)
        Assert.Equal(2, form.stdBehaviorDataGridView.Rows.Count)
        ' Moving the position ends the edit on the current student row. The close then saves the
        ' history answer, which a fresh adapter reads back.
        form.StudentBindingSource.MoveNext()
        form.Close()
        Assert.Equal("Grade 2", Seed.Stored(Of BIM_DataDataSet.StudentDataTable)(AddressOf New StudentTableAdapter().Fill).FindByStudentID(studentID).WhenRepeated)
    End Sub

    <Fact>
    Public Sub AStudentSavedAfterADroppedAddShowsItsStoredIDAndTakesABehavior()
        Seed.Link(studentID, behaviorID)
        Dim form = window.Open()
        ' The first new row is left by moving to the first student, and a second new row then
        ' takes the typed names and is saved.
        form.BindingNavigatorAddNewItem.PerformClick()
        form.BindingNavigatorMoveFirstItem.PerformClick()
        form.BindingNavigatorAddNewItem.PerformClick()
        window.Type(form.StudentFirstNameTextBox, "Eve")
        window.Type(form.StudentLastNameTextBox, "Fox")

        form.StudentBindingNavigatorSaveItem.PerformClick()

        ' The new student's ID is the last one stored, and the ID box has to show that stored
        ' value after the save.
        Dim eveID As Integer = (From row In Seed.Stored(Of BIM_DataDataSet.StudentDataTable)(AddressOf New StudentTableAdapter().Fill) Select row.StudentID).Last()
        Assert.Equal(eveID.ToString(), form.txtStudentID.Text)
        window.Show(form.pgeStudentBehaviors)
        window.Pick(form.stdBehaviorDataGridView, 0)
        form.btnAddStudentBehavior.PerformClick()

        Assert.Empty(window.Messages)
        ' The new link carries Eve's stored ID, and the add right after the save shows no message.
        Assert.Equal({studentID, eveID}, From row In Links() Select row.StudentID)
        Assert.True(form.StudentBehaviorDataGridView1.Rows(0).Selected)
    End Sub

    <Fact>
    Public Sub WithNoStudentLeftTheFieldsAreEmptyAndTheBehaviorsButtonSendsBackToStudents()
        Dim form = window.Open()
        ' Deleting the only student leaves no current row, so the ID and last name boxes show
        ' empty text.
        form.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal({"", ""}, {form.txtStudentID.Text, form.StudentLastNameTextBox.Text})

        form.btnGoToStudentBehaviors.PerformClick()

        Assert.Equal("No Student has been added/selected.  You must select a Student before working with Behaviors.", window.Messages.Last())
        Assert.Same(form.pgeStudents, form.tabBIM.SelectedTab)
        Assert.True(form.pgeStudents.Visible)
        Assert.False(form.pgeStudentBehaviors.Visible)
    End Sub

    <Fact>
    Public Sub TheGoalsPageGivesAndTakesTheGoalsOfTheStudentsBehavior()
        Dim form = OpenWithPlan()
        window.Show(form.pgeStudentGoal)
        ' Both of behavior 1's goals are offered, and behavior 2's goal is not. Cell 2 of the
        ' offered grid and cell 1 of the chosen grid hold the description.
        Assert.Equal({"Goal 1", "Goal 2"}, From row As DataGridViewRow In form.stdGoalDataGridView.Rows Select row.Cells(2).Value)

        window.Pick(form.stdGoalDataGridView, 1)
        form.btnAddGoal.PerformClick()

        Assert.Equal({"Goal 2"}, From row As DataGridViewRow In form.StudentGoalDataGridView.Rows Select row.Cells(1).Value)
        Assert.Equal({"Goal 1"}, From row As DataGridViewRow In form.stdGoalDataGridView.Rows Select row.Cells(2).Value)
        ' The double click adds the remaining offered goal, so the student then has two.
        DoubleClick(form.stdGoalDataGridView)
        Assert.Equal(2, form.StudentGoalDataGridView.Rows.Count)

        window.Pick(form.StudentGoalDataGridView, 0)
        window.Find(Of Button)("btnRemoveGoal").PerformClick()

        ' Removing one goal leaves one on screen and one in storage, and unlike removing a
        ' behavior it shows no warning.
        Assert.Equal(1, form.StudentGoalDataGridView.Rows.Count)
        Assert.Equal(1, Seed.Stored(Of BIM_DataDataSet.StudentGoalDataTable)(AddressOf New StudentGoalTableAdapter().FillByGoalDetails).Count)
        Assert.Empty(window.Messages)
    End Sub

    <Fact>
    Public Sub WithNoBehaviorTheGoalsButtonSendsBackToBehaviors()
        Dim form = window.Open()
        window.Show(form.pgeStudentBehaviors)

        form.btnGoToStudentGoals.PerformClick()

        Assert.Equal({"No Student Behavior has been selected.  You must select a Behavior before working with Goals."}, window.Messages)
        Assert.Same(form.pgeStudentBehaviors, form.tabBIM.SelectedTab)
        Assert.True(form.pgeStudentBehaviors.Visible)
        Assert.False(form.pgeStudentGoal.Visible)
    End Sub

    <Fact>
    Public Sub TheObjectivesPageGivesAndTakesTheObjectivesOfTheStudentsBehavior()
        Dim form = OpenWithPlan()
        window.Show(form.pgeStudentObjective)
        Assert.Equal(2, form.stdObjectiveDataGridView.Rows.Count)

        ' Picking row 0 adds Objective 1, and the double click then adds the other.
        window.Pick(form.stdObjectiveDataGridView, 0)
        form.btnAddObjectives.PerformClick()
        Assert.Equal({"Objective 1"}, From row As DataGridViewRow In form.StudentObjectiveDataGridView.Rows Select row.Cells(1).Value)
        DoubleClick(form.stdObjectiveDataGridView)
        Assert.Equal(2, form.StudentObjectiveDataGridView.Rows.Count)

        ' Both chosen rows are picked, so both objectives are removed and both return to the
        ' offered list.
        window.Pick(form.StudentObjectiveDataGridView, 0, 1)
        window.Find(Of Button)("btnRemoveObjectives").PerformClick()

        Assert.Equal(0, form.StudentObjectiveDataGridView.Rows.Count)
        Assert.Equal(2, form.stdObjectiveDataGridView.Rows.Count)
        Assert.Empty(window.Messages)
    End Sub

    <Fact>
    Public Sub TheInterventionsPageGivesInterventionsWithTheChosenDate()
        Dim form = OpenWithPlan()
        window.Show(form.pgeStudentIntervention)
        Assert.Equal(2, form.stdInterventionDataGridView.Rows.Count)
        ' The picker's value becomes the date stored with the next added intervention. Only the
        ' date part is compared, and the outcome starts False.
        form.dtInterventionDate.Value = #2/1/2025#

        window.Pick(form.stdInterventionDataGridView, 0)
        form.btnAddIntervention.PerformClick()

        Dim stored = Seed.Only(Of BIM_DataDataSet.StudentInterventionRow)(Seed.Stored(Of BIM_DataDataSet.StudentInterventionDataTable)(AddressOf New StudentInterventionTableAdapter().FillByInterventionDetails))
        Assert.Equal(#2/1/2025#, stored.InterventionDate.Date)
        Assert.False(stored.InterventionOutcome)
        Assert.Equal({"Intervention 1"}, From row As DataGridViewRow In form.StudentInterventionDataGridView1.Rows Select row.Cells(1).Value)
        DoubleClick(form.stdInterventionDataGridView)
        Assert.Equal(2, form.StudentInterventionDataGridView1.Rows.Count)

        ' Row 1 is the intervention added by the double click, so removing it keeps Intervention
        ' 1.
        window.Pick(form.StudentInterventionDataGridView1, 1)
        window.Find(Of Button)("btnRemoveIntervention").PerformClick()

        Assert.Equal({"Intervention 1"}, From row As DataGridViewRow In form.StudentInterventionDataGridView1.Rows Select row.Cells(1).Value)
        Assert.Empty(window.Messages)
    End Sub

    <Fact>
    Public Sub ThePageButtonsChangePages()
        Dim form = OpenWithPlan()
        ' Each button maps to the page it must select. The custom-add buttons all lead to the
        ' custom page, and the return buttons lead to behaviors.
        Dim steps = New Dictionary(Of String, TabPage) From {
            {"btnGoToStudentBehaviors", form.pgeStudentBehaviors}, {"btnGoToStudentGoals", form.pgeStudentGoal},
            {"btnGoToStudentObjectives", form.pgeStudentObjective}, {"btnGoToStudentInterventions", form.pgeStudentIntervention},
            {"btnGoToReports", form.pgeReports}, {"btnGoToStudents", form.pgeStudents}, {"btnAddCustomBehaviorFromStudentBehavior", form.pgeCustom},
            {"btnAddCustomGoalFromStudentGoals", form.pgeCustom}, {"btnAddCustomObjectivesFromStudentObjectives", form.pgeCustom},
            {"btnAddCustomInterventionsFromStudentInterventions", form.pgeCustom}, {"btnGoToStudentBehaviorsFromGoals", form.pgeStudentBehaviors},
            {"btnGoToStudentBehaviorsFromObjectives", form.pgeStudentBehaviors}, {"btnReturnToStudentBehaviorFromInterventions", form.pgeStudentBehaviors}}

        For Each [step] In steps
            Dim button = window.Find(Of Button)([step].Key)
            ' The button's own page is shown first, so each click starts where the button lives.
            ' OpenWithPlan's link lets the goal, objective and intervention buttons go ahead
            ' without a warning.
            window.Show(CType(button.Parent, TabPage))
            button.PerformClick()
            Assert.Same([step].Value, form.tabBIM.SelectedTab)
        Next
        Assert.Empty(window.Messages)
    End Sub
End Class
