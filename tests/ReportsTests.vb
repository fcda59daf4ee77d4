Imports System.IO
Imports System.Windows.Forms
Imports DEMO
Imports DEMO.BIM_DataDataSetTableAdapters

''' <summary>The reports page, its two panels and the report window.</summary>
Public Class ReportsTests
    Implements IDisposable

    ''' <summary>
    ''' Declared before the seeded IDs because fields initialize in declaration order, so the
    ''' window's constructor gives a fresh database before the field initializers below insert into
    ''' it.
    ''' </summary>
    Private ReadOnly window As New Window()
    Private ReadOnly studentID As Integer = Seed.Student("Adams")
    Private ReadOnly behaviorID As Integer = Seed.Behavior(1)

    ''' <summary>
    ''' Gives every test one student linked to one behavior that has a goal, objective and
    ''' intervention, plus a StudentIntervention row for that intervention, so the report panels
    ''' have a record to load.
    ''' </summary>
    Public Sub New()
        Seed.Plan(behaviorID, 1)
        Seed.Link(studentID, behaviorID)
        ' Plan inserted exactly one intervention, so index 0 is the one for this behavior.
        Dim interventions = Seed.Stored(Of BIM_DataDataSet.InterventionDataTable)(AddressOf New InterventionTableAdapter().Fill)
        Call New StudentInterventionTableAdapter().Insert(studentID, behaviorID, interventions(0).InterventionID, #1/5/2025#, "", False)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        window.Dispose()
    End Sub

    ''' <summary>
    ''' Each test below starts from this state: the reports page shown and the focus on its report
    ''' list.
    ''' </summary>
    Private Function OpenReports() As StudentDemographic
        Dim form = window.Open()
        window.Show(form.pgeReports)
        window.Focus(form.cmbReport)
        Return form
    End Function

    <Fact>
    Public Sub EnteringTheReportsPageSavesAndTheListOpensTheReportOrAPanel()
        ' The report file has to be in the data folder for index 1 to open a report window; the
        ' next test deletes it to get the load failure.
        File.WriteAllText(DataFolder.Folder & "/InterventionProgram.rpt", "Student" & vbLf)
        Dim form = window.Open()
        window.Type(form.StudentFirstNameTextBox, "Zoe")
        window.Show(form.pgeReports)
        window.Focus(form.cmbReport)
        ' Entering the reports page is what saved the typed first name, and Only also checks that
        ' no second student row was made.
        Assert.Equal("Zoe", Seed.Only(Of BIM_DataDataSet.StudentRow)(Seed.Stored(Of BIM_DataDataSet.StudentDataTable)(AddressOf New StudentTableAdapter().Fill)).StudentFirstName)

        ' Index 2 shows the history panel, index 3 swaps it for the assessment panel, and index 1
        ' opens the intervention program report.
        form.cmbReport.SelectedIndex = 2
        Assert.True(form.pnlStudentHistory.Visible)
        form.cmbReport.SelectedIndex = 3
        Assert.True(form.pnlBehaviorAssessment.Visible)
        Assert.False(form.pnlStudentHistory.Visible)
        form.cmbReport.SelectedIndex = 1

        ' Report reads the text of the most recently opened report window, and the parameter
        ' carries the seeded student's ID.
        Dim shown = window.Report()
        Assert.Contains("InterventionProgram.rpt", shown)
        Assert.Contains("Parameter varStudentID = " & studentID, shown)
        Assert.Contains("Table Student: location Student, server /USR/SHARE\DEMO\DEMO\DEMO_Data.mdb", shown)
        Assert.Empty(window.Messages)
    End Sub

    <Fact>
    Public Sub AMissingReportFileShowsItsMessage()
        File.Delete(DataFolder.Folder & "/InterventionProgram.rpt")
        Dim form = OpenReports()

        form.cmbReport.SelectedIndex = 1

        Assert.StartsWith("Load report failed", window.Messages.Single())
    End Sub

    <Fact>
    Public Sub TheHistoryPanelSavesItsAnswersAndOpensTheStrategies()
        Dim form = OpenReports()
        form.cmbReport.SelectedIndex = 2
        form.rbHistoryConcernYes.Checked = True
        window.Type(form.WhenRepeatedTextBox, "Grade 2")
        form.rbInterventionOutcomeYes.Checked = True
        window.Type(form.txtInterventionDecision, "Continue")
        ' Moving the focus out of the panel's fields stores the outcome and decision on the
        ' StudentIntervention row checked next.
        window.Focus(form.txtVisionScreening)

        Dim stored = Seed.Only(Of BIM_DataDataSet.StudentInterventionRow)(Seed.Stored(Of BIM_DataDataSet.StudentInterventionDataTable)(AddressOf New StudentInterventionTableAdapter().FillByInterventionDetails))
        Assert.Equal("Continue", stored.InterventionDecision)
        Assert.True(stored.InterventionOutcome)

        ' The button stores the history answers on the student row and opens the strategies
        ' report.
        form.btnViewInterventionStrategiesRpt.PerformClick()

        Dim student = Seed.Only(Of BIM_DataDataSet.StudentRow)(Seed.Stored(Of BIM_DataDataSet.StudentDataTable)(AddressOf New StudentTableAdapter().Fill))
        Assert.True(student.HistoryConcern)
        Assert.Equal("Grade 2", student.WhenRepeated)
        Assert.Contains("InterventionStrategies.rpt", window.Report())
        Assert.Empty(window.Messages)
    End Sub

    <Fact>
    Public Sub ClicksIntoTheAssessmentPanelsFieldsMoveTheFocusAtOnce()
        ' Real clicks through ClickAndType, so each text is expected only in the field that was
        ' clicked just before it was typed.
        Dim form = OpenReports()
        form.cmbReport.SelectedIndex = 3
        window.ClickAndType(form.txtAssessor, "Mr Roe")
        window.ClickAndType(form.txtEducationalImpact, "Misses lessons")
        window.ClickAndType(form.txtEvaluationResults, "Pending")

        Assert.Equal({"Mr Roe", "Misses lessons", "Pending"}, {form.txtAssessor.Text, form.txtEducationalImpact.Text, form.txtEvaluationResults.Text})
    End Sub

    <Fact>
    Public Sub TheAssessmentPanelTurnsTheStoredSumIntoChecksAndBack()
        ' Setting is written as 10 straight into the stored link, which gives the panel a sum to
        ' turn into checks when it loads.
        Dim links As New StudentBehaviorTableAdapter()
        Dim data As New BIM_DataDataSet()
        links.Fill(data.StudentBehavior)
        data.StudentBehavior(0).Setting = 10
        links.Update(data.StudentBehavior)
        Dim form = OpenReports()

        form.cmbReport.SelectedIndex = 3
        ' A stored sum of 10 comes back as Hallway and Playground checked.
        Assert.Equal({"Hallway", "Playground"}, From item As ListViewItem In form.lstSetting.CheckedItems Select item.Text)

        ' The list is entered before an item is checked and left afterwards, which is when the
        ' panel recomputes the sum.
        window.Focus(form.tabFBAproperties)
        window.Focus(form.lstSetting)
        form.lstSetting.Items(0).Checked = True
        window.Focus(form.txtEducationalImpact)
        ' Checking item 0 raises the sum from 10 to 11, so Classroom counts for 1; the text lists
        ' each checked item on its own bulleted line.
        Assert.Equal("11", form.txtSetting.Text)
        Assert.Equal(Chr(149) & "Playground" & vbLf & Chr(149) & "Hallway" & vbLf & Chr(149) & "Classroom", form.txtSettingText.Text)
        form.btnViewFunctionalBehaviorRpt.PerformClick()

        ' The report button stores both the new sum and its text before it opens the functional
        ' behavior report.
        Dim stored = Seed.Only(Of BIM_DataDataSet.StudentBehaviorRow)(Seed.Stored(Of BIM_DataDataSet.StudentBehaviorDataTable)(AddressOf links.Fill))
        Assert.Equal(11, stored.Setting)
        Assert.Contains("Classroom", stored.SettingText)
        Assert.Contains("FunctionalBehavior.rpt", window.Report())
        Assert.Empty(window.Messages)
    End Sub
End Class
