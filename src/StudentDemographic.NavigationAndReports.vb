' Partial class for the StudentDemographic form that handles four jobs: moving between the pages
' of tabBIM, computing a student's age at the observation date, saving pending edits before
' opening report previews, and converting between checked ListView items and single numeric codes.
' The navigation buttons only change the selected tab, and the page Enter handlers below do the
' saving and loading. pgeReports_Enter records the current student position in currentStudentPos,
' and cmbReport_SelectedValueChanged restores it before it reads the current row. SetListView and
' SetListValue are inverse operations: one turns a stored sum of item Tags into check marks, and
' the other turns check marks back into that sum plus bulleted text.
Partial Public Class StudentDemographic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Splits the time between dtBirthdate and dtObservationDate into years, months and days, and
    ''' writes them to the three age text boxes. Example: birth on day 20 and observation on day 5,
    ''' fourteen calendar months later. Month is first 14, but adding 14 months lands on day 20,
    ''' after the observation, so Day is -15. Month then drops to 13, Day counts from day 20 of the
    ''' previous month, and the result is 1 year, 1 month.
    ''' </summary>
    Private Sub dtObservationDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtObservationDate.ValueChanged
        Try
            Dim Year As Long
            Dim Month As Long
            Dim Day As Long

            'Using VB DateDiff Anniversary method shortcut.
            Month = DateDiff(DateInterval.Month, dtBirthdate.Value, dtObservationDate.Value)
            ' DateDiff with DateInterval.Month counts month boundaries crossed rather than whole
            ' months, so adding that count back can overshoot the observation date and make Day
            ' negative.
            Day = DateDiff(DateInterval.Day, DateAdd(DateInterval.Month, Month, dtBirthdate.Value), dtObservationDate.Value)

            ' Going back one month is always enough, because the shifted start date then falls in
            ' the month before the observation month and can be at most one month behind it.
            If Day < 0 Then
                Month = Month - 1
                Day = DateDiff(DateInterval.Day, DateAdd(DateInterval.Month, Month, dtBirthdate.Value), dtObservationDate.Value)
            End If

            ' Integer division and Mod split the total months, for example 13 months into 1 year
            ' and 1 month.
            Year = Month \ 12
            Month = Month Mod 12

            txtAgeYears.Text = Year.ToString
            txtAgeMonths.Text = Month.ToString
            txtAgeDays.Text = Day.ToString
        Catch ex As Exception
            ' Any error is shown to the user and then absorbed, so a bad date pair leaves the age
            ' boxes with their previous values.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each navigation button only sets tabBIM.SelectedTab. Any checks and data loading for a page
    ''' happen in that page's Enter handler.
    ''' </summary>
    Private Sub btnGoToStudentBehaviors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoToStudentBehaviors.Click
        Try
            tabBIM.SelectedTab = pgeStudentBehaviors
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnGoToStudentGoals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoToStudentGoals.Click
        Try
            tabBIM.SelectedTab = pgeStudentGoal
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnGoToStudentObjectives_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoToStudentObjectives.Click
        Try
            tabBIM.SelectedTab = pgeStudentObjective
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnGoToStudentInterventions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoToStudentInterventions.Click
        Try
            tabBIM.SelectedTab = pgeStudentIntervention
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnGoToReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoToReports.Click
        Try
            tabBIM.SelectedTab = pgeReports
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Several buttons lead to the same page, so that the Behaviors page can be reached from the
    ''' Objectives and Goals pages as well.
    ''' </summary>
    Private Sub btnGoToStudentBehaviorsFromObjectives_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoToStudentBehaviorsFromObjectives.Click
        Try
            tabBIM.SelectedTab = pgeStudentBehaviors
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnGoToStudentBehaviorsFromGoals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoToStudentBehaviorsFromGoals.Click
        Try
            tabBIM.SelectedTab = pgeStudentBehaviors
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnGoToStudents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoToStudents.Click
        Try
            tabBIM.SelectedTab = pgeStudents
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the behaviors for the current student when the Behaviors page is entered. If no
    ''' student is current, dvStudent is Nothing and the first member access throws
    ''' NullReferenceException, which the catch turns into a message and a return to the Students
    ''' page.
    ''' </summary>
    Private Sub pgeStudentBehaviors_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pgeStudentBehaviors.Enter
        Dim dvStudent As DataRowView = StudentBindingSource.Current
        Dim StudentID As Integer
        Try
            ' When the student has no behavior rows, column 1 is assigned to itself inside
            ' BeginEdit/EndEdit. The value does not change, but the row goes through a full edit
            ' cycle, which commits any proposed values still pending on it.
            If StudentBehaviorBindingSource.Count = 0 Then
                dvStudent.BeginEdit()
                dvStudent.Item(1) = dvStudent.Item(1)
                dvStudent.EndEdit()
            End If
            ' Column 0 of the student row is used as the student ID here and in the GetByStudentID
            ' query below.
            BehaviorTableAdapter.FillByAvailableForStudent(BIM_DataDataSet.Behavior, CType(dvStudent.Item(0), Integer?))
            StudentID = CInt(dvStudent.Item(0))
            StudentBehaviorTableAdapter.ClearBeforeFill = True
            StudentBehaviorTableAdapter.GetByStudentID(StudentID)
        Catch exSyntax As System.Data.RowNotInTableException
            '  Syntax error.  Filter returns no records. Add record.
        Catch exStudent As System.NullReferenceException
            ' The redirect to pgeStudents happens inside the Enter handler, so the user never
            ' stays on the Behaviors page without a student.
            MsgBox("No Student has been added/selected.  You must select a Student before working with Behaviors.")
            tabBIM.SelectedTab = pgeStudents
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the four lookup tables through the Custom adapters into the same BIM_DataDataSet
    ''' tables that other pages fill. It then blanks the custom behavior and goal entry boxes so
    ''' that no values are left over from an earlier visit.
    ''' </summary>
    Private Sub pgeCustom_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pgeCustom.Enter
        Try
            CustomBehaviorTableAdapter.Fill(BIM_DataDataSet.Behavior)
            CustomGoalTableAdapter.Fill(BIM_DataDataSet.Goal)
            CustomObjectiveTableAdapter.Fill(BIM_DataDataSet.Objective)
            CustomInterventionTableAdapter.Fill(BIM_DataDataSet.Intervention)

            txtCustomBehaviorNumber.Text = ""
            txtCustomBehaviorIndicator.Text = ""
            txtCustomBehaviorDescription.Text = ""
            txtCustomGoalNumber.Text = ""
            txtCustomGoalIndicator.Text = ""
            txtCustomGoalDescription.Text = ""

            Me.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Any cell entered in the custom behavior grid clears the three custom behavior entry boxes,
    ''' whatever row or column is entered.
    ''' </summary>
    Private Sub CustomBehaviorDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomBehaviorDataGridView.CellEnter
        On Error GoTo ErrHandler

        txtCustomBehaviorNumber.Text = ""
        txtCustomBehaviorIndicator.Text = ""
        txtCustomBehaviorDescription.Text = ""

        pgeCustom.Refresh()
        tabCustom.Update()

        Exit Sub

' Reports the error number and description, then returns without raising the error again.
ErrHandler:
        MsgBox(Err.Number & " " & Err.Description)
    End Sub

    ''' <summary>
    ''' Acts on the report choice by index. Index 0 matches no Case, so setting the index to 0 in
    ''' pgeReports_Enter only resets the combo box and shows nothing. Index 1 opens the intervention
    ''' program report. Index 2 shows the history panel. Index 3 shows the behavior assessment
    ''' panel, with the lists decoded from the current behavior row.
    ''' </summary>
    Private Sub cmbReport_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbReport.SelectedValueChanged
        Dim dvStudent As DataRowView
        Dim frmReportPreview As ReportPreview
        Dim dvStudentBehavior As DataRowView

        Try
            Me.Cursor = Cursors.WaitCursor

            ' currentStudentPos is set in pgeReports_Enter. Restoring it here makes the report use
            ' the student that was current when the Reports page was entered.
            StudentBindingSource.Position = currentStudentPos
            dvStudent = StudentBindingSource.Current

            Select Case cmbReport.SelectedIndex
                Case 1
                    pnlStudentHistory.Visible = False
                    pnlBehaviorAssessment.Visible = False
                    frmReportPreview = New ReportPreview(appPath & "\InterventionProgram.rpt", CType(dvStudent.Item(0), Integer))
                    frmReportPreview.Show()
                Case 2
                    StudentBehaviorBindingSource.Position = currentBehaviorPos
                    pnlStudentHistory.Visible = True
                    ' Each No radio button is set to the opposite of its Yes partner, so each pair
                    ' shows exactly one choice even when neither was checked before.
                    rbHistoryConcernNo.Checked = Not rbHistoryConcernYes.Checked
                    rbRepeatGradeNo.Checked = Not rbRepeatGradeYes.Checked
                    rbInterventionOutcomeNo.Checked = Not rbInterventionOutcomeYes.Checked
                    pnlStudentHistory.BringToFront()

                    pnlBehaviorAssessment.Visible = False
                Case 3
                    pnlStudentHistory.Visible = False

                    StudentBehaviorBindingSource.Position = currentBehaviorPos
                    dvStudentBehavior = StudentBehaviorBindingSource.Current

                    ' Columns 4, 3, 9 and 8 hold the coded sums for antecedent, setting, function
                    ' and outcome. A DBNull value fails its conversion to Long here at the call,
                    ' before SetListView runs.
                    SetListView(dvStudentBehavior.Item(4), lstAntecedent)
                    SetListView(dvStudentBehavior.Item(3), lstSetting)
                    SetListView(dvStudentBehavior.Item(9), lstFunction)
                    SetListView(dvStudentBehavior.Item(8), lstOutcome)

                    tabFBAproperties.Refresh()

                    pnlBehaviorAssessment.Visible = True
                    pnlBehaviorAssessment.BringToFront()

            End Select

            ' There is no Finally block, so each catch below resets the cursor itself.
            Me.Cursor = Cursors.Default

        Catch exStudent As System.NullReferenceException
            MsgBox("Student or Behavior not selected.  Please verify.")
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnAddCustomBehaviorFromStudentBehavior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustomBehaviorFromStudentBehavior.Click
        Try
            tabBIM.SelectedTab = pgeCustom
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnAddCustomGoalFromStudentGoals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustomGoalFromStudentGoals.Click
        Try
            tabBIM.SelectedTab = pgeCustom
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnAddCustomObjectivesFromStudentObjectives_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustomObjectivesFromStudentObjectives.Click
        Try
            tabBIM.SelectedTab = pgeCustom
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnAddCustomInterventionsFromStudentInterventions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustomInterventionsFromStudentInterventions.Click
        Try
            tabBIM.SelectedTab = pgeCustom
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' On closing, commits pending binding-source edits and writes them to the database: Student
    ''' first, then StudentBehavior, then its intervention, objective and goal child rows. An error
    ''' is shown, but closing is not cancelled, so the remaining updates after a failure are
    ''' skipped.
    ''' </summary>
    Private Sub StudentDemographic_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            StudentBindingSource.EndEdit()
            StudentTableAdapter.Update(BIM_DataDataSet.Student)

            StudentBehaviorBindingSource.EndEdit()
            StudentBehaviorTableAdapter.Update(BIM_DataDataSet.StudentBehavior)
            StudentBehaviorStudentInterventionBindingSource.EndEdit()
            StudentInterventionTableAdapter.Update(BIM_DataDataSet.StudentIntervention)
            StudentBehaviorStudentObjectiveBindingSource.EndEdit()
            StudentObjectiveTableAdapter.Update(BIM_DataDataSet.StudentObjective)
            StudentBehaviorStudentGoalBindingSource.EndEdit()
            StudentGoalTableAdapter.Update(BIM_DataDataSet.StudentGoal)


            ' Clears the sort on every binding source once the data has been saved.
            StudentBehaviorStudentGoalBindingSource.Sort = Nothing
            StudentBehaviorStudentInterventionBindingSource.Sort = Nothing
            StudentBehaviorStudentObjectiveBindingSource.Sort = Nothing
            StudentBehaviorBindingSource.Sort = Nothing
            StudentBindingSource.Sort = Nothing
            GoalBindingSource.Sort = Nothing
            InterventionBindingSource.Sort = Nothing
            ObjectiveBindingSource.Sort = Nothing
            BehaviorBindingSource.Sort = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Saves the student, behavior and intervention edits, reloads them with the saved grid
    ''' positions restored, and then opens the intervention strategies report for the current
    ''' student ID. The positions are read first because refilling the tables can move the binding
    ''' sources.
    ''' </summary>
    Private Sub btnViewInterventionStrategiesRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewInterventionStrategiesRpt.Click
        Dim dvStudent As DataRowView
        Dim frmReportPreview As ReportPreview
        Dim intStudentID As Integer
        Dim intStudentPosition As Integer
        Dim intInterventionPosition As Integer
        Dim intBehaviorPosition As Integer

        Try

            Me.Cursor = Cursors.WaitCursor

            intStudentPosition = StudentBindingSource.Position
            intInterventionPosition = StudentBehaviorStudentInterventionBindingSource.Position
            intBehaviorPosition = StudentBehaviorBindingSource.Position


            dvStudent = StudentBindingSource.Current
            intStudentID = CInt(dvStudent.Item(0))


            '************************************ From Student History Module
            '*************************************************************************
            StudentBindingSource.EndEdit()
            StudentTableAdapter.Update(BIM_DataDataSet.Student)
            StudentBehaviorBindingSource.EndEdit()
            StudentBehaviorTableAdapter.Update(BIM_DataDataSet.StudentBehavior)
            ' DoEvents lets queued window messages, such as repaints, run between the database
            ' steps.
            My.Application.DoEvents()
            StudentBehaviorStudentInterventionBindingSource.EndEdit()
            StudentInterventionTableAdapter.Update(BIM_DataDataSet.StudentIntervention)

            ' AcceptChanges on the whole dataset marks every row in every table as unchanged,
            ' including StudentObjective and StudentGoal rows not updated above, so later Update
            ' calls send nothing for them.
            BIM_DataDataSet.AcceptChanges()
            My.Application.DoEvents()

            StudentBindingSource.Position = intStudentPosition
            StudentBehaviorTableAdapter.GetByStudentID(intStudentID)
            StudentBehaviorBindingSource.Position = intBehaviorPosition
            Me.dgvStudentBehaviorOnStudentHistory.Update()
            My.Application.DoEvents()
            StudentInterventionTableAdapter.FillByInterventionDetails(BIM_DataDataSet.StudentIntervention)
            StudentBehaviorStudentInterventionBindingSource.Position = intInterventionPosition
            dgvStudentInterventionOnStudentHistory.Update()
            My.Application.DoEvents()


            '*****************************************************************************************
            '**************************************************
            frmReportPreview = New ReportPreview(appPath & "\InterventionStrategies.rpt", intStudentID)
            frmReportPreview.Refresh()
            My.Application.DoEvents()
            frmReportPreview.Show()

            Me.Cursor = Cursors.Default

        Catch exData As System.Data.DataException
            MsgBox("Please check student infomation, a data error has occurred.")
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Works like the intervention strategies report, but saves and accepts only the Student and
    ''' StudentBehavior tables. It then reloads the behaviors and opens the functional behavior
    ''' report at a width of 1200.
    ''' </summary>
    Private Sub btnViewFunctionalBehaviorRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewFunctionalBehaviorRpt.Click
        Dim dvStudent As DataRowView
        Dim frmReportPreview As ReportPreview
        Dim intStudentID As Integer
        Dim intStudentPosition As Integer
        Dim intBehaviorPosition As Integer
        Try
            Me.Cursor = Cursors.WaitCursor

            intStudentPosition = StudentBindingSource.Position
            intBehaviorPosition = StudentBehaviorBindingSource.Position

            dvStudent = StudentBindingSource.Current
            intStudentID = CInt(dvStudent.Item(0))

            'MODULE FROM BEHAVIOR ASSESSMENT
            '******************************************************************
            StudentBindingSource.EndEdit()
            StudentTableAdapter.Update(BIM_DataDataSet.Student)
            StudentBehaviorBindingSource.EndEdit()
            StudentBehaviorTableAdapter.Update(BIM_DataDataSet.StudentBehavior)
            My.Application.DoEvents()
            BIM_DataDataSet.Student.AcceptChanges()
            BIM_DataDataSet.StudentBehavior.AcceptChanges()

            My.Application.DoEvents()
            StudentBindingSource.Position = intStudentPosition
            StudentBehaviorTableAdapter.GetByStudentID(intStudentID)
            StudentBehaviorBindingSource.Position = intBehaviorPosition
            Me.dgvStudentBehaviorOnAssessment.Update()
            '*****************************************************************************
            frmReportPreview = New ReportPreview(appPath & "\FunctionalBehavior.rpt", intStudentID)
            frmReportPreview.Width = 1200
            frmReportPreview.Refresh()
            My.Application.DoEvents()
            frmReportPreview.Show()

            Me.Cursor = Cursors.Default

        Catch exData As System.Data.DataException
            MsgBox("Please check student infomation, a data error has occurred.")
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Saves every pending edit before reports run, records the current student position for
    ''' cmbReport_SelectedValueChanged, and loads the interventions available for the current
    ''' student and behavior. If there are no students, dvStudent is Nothing and the fill below
    ''' throws NullReferenceException, which sends the user back to the Students page.
    ''' </summary>
    Private Sub pgeReports_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pgeReports.Enter
        Dim dvStudent As DataRowView = StudentBindingSource.Current
        Dim dvStudentBehavior As DataRowView = StudentBehaviorBindingSource.Current
        Try
            StudentBindingSource.EndEdit()
            StudentTableAdapter.Update(BIM_DataDataSet.Student)
            StudentBehaviorBindingSource.EndEdit()
            StudentBehaviorTableAdapter.Update(BIM_DataDataSet.StudentBehavior)
            StudentBehaviorStudentInterventionBindingSource.EndEdit()
            StudentInterventionTableAdapter.Update(BIM_DataDataSet.StudentIntervention)
            StudentBehaviorStudentObjectiveBindingSource.EndEdit()
            StudentObjectiveTableAdapter.Update(BIM_DataDataSet.StudentObjective)
            StudentBehaviorStudentGoalBindingSource.EndEdit()
            StudentGoalTableAdapter.Update(BIM_DataDataSet.StudentGoal)
            If StudentBindingSource.Count > 0 Then
                dvStudent.BeginEdit()
                ' This self-assignment is the same edit-cycle commit used when entering the
                ' Behaviors page.
                dvStudent.Item(1) = dvStudent.Item(1)
                dvStudent.EndEdit()
                currentStudentPos = StudentBindingSource.Position
            Else
                StudentBindingSource.Position = currentStudentPos
            End If
            ' Uses the student ID from column 0 and column 1 of the current student behavior row
            ' as the two filters.
            InterventionTableAdapter.FillByAvailableStudentInterventions(BIM_DataDataSet.Intervention, CType(dvStudent.Item(0), Integer), dvStudentBehavior.Item(1))
            pnlStudentHistory.Visible = False
            pnlBehaviorAssessment.Visible = False
            ' Resets the combo box to index 0, which matches no report Case, so entering the page
            ' opens no report.
            cmbReport.SelectedIndex = 0
            cmbReport.Refresh()
        Catch exStudent As System.NullReferenceException
            MsgBox("No Student or Student Behavior has been added/selected.  You must select a Student and a Behavior before working with Reports.")
            tabBIM.SelectedTab = pgeStudents
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Decodes a sum of Tags into check marks, walking from the last item to the first and checking
    ''' each item whose Tag still fits in the remainder. Example with Tags 1, 2, 4 and 8 and a value
    ''' of 11: 8 is checked (3 left), 4 is unchecked, then 2 and 1 are checked. The result is exact
    ''' only when Tags rise by index and each exceeds the sum of all earlier Tags, as powers of two
    ''' do. A value of 0 unchecks every item with a positive Tag.
    ''' </summary>
    Private Sub SetListView(ByVal ListValue As Long, ByRef ListControl As ListView)
        Try
            For index As Integer = ListControl.Items.Count - 1 To 0 Step -1
                If CType(ListControl.Items.Item(index).Tag, Long) <= ListValue Then
                    ListControl.Items.Item(index).Checked = True
                    ListValue = ListValue - CType(ListControl.Items.Item(index).Tag, Long)
                Else
                    ListControl.Items.Item(index).Checked = False
                End If
            Next
            ListControl.Refresh()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Inverse of SetListView. Returns the sum of the checked items' Tags and fills rchText with a
    ''' bulleted line for each checked item, listed from the last item to the first. Example: with
    ''' checked Tags 2 and 8, the result is 10 and the item tagged 8 is listed first.
    ''' </summary>
    Private Function SetListValue(ByVal ListControl As ListView, ByRef rchText As Control) As Long
        Try
            rchText.Text = ""
            Dim varValue As Long = 0
            For index As Integer = ListControl.Items.Count - 1 To 0 Step -1
                If ListControl.Items.Item(index).Checked Then
                    varValue = varValue + CType(ListControl.Items.Item(index).Tag, Long)
                    rchText.Text = rchText.Text & Chr(149) & ListControl.Items.Item(index).Text & vbLf
                End If
            Next
            ' Trim removes the line feed left after the last bullet line.
            rchText.Text = rchText.Text.Trim()

            Return varValue
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Performs the same four decodes as the index 3 report choice, so the lists match the current
    ''' behavior row each time the panel is entered.
    ''' </summary>
    Private Sub pnlBehaviorAssessment_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlBehaviorAssessment.Enter
        Dim dvStudentBehavior As DataRowView = StudentBehaviorBindingSource.Current
        Try
            SetListView(dvStudentBehavior.Item(4), lstAntecedent)
            SetListView(dvStudentBehavior.Item(3), lstSetting)
            SetListView(dvStudentBehavior.Item(9), lstFunction)
            SetListView(dvStudentBehavior.Item(8), lstOutcome)

            tabFBAproperties.Refresh()
            My.Application.DoEvents()

            Me.Refresh()

        Catch exData As System.Data.DataException
            MsgBox("Please check student infomation, a data error has occurred.")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' When focus leaves the list, stores the coded sum in txtSetting and the bulleted item names
    ''' in txtSettingText. The other three lists do the same with their own boxes.
    ''' </summary>
    Private Sub lstSetting_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.Leave
        Try
            txtSetting.Text = SetListValue(lstSetting, txtSettingText).ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub lstAntecedent_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstAntecedent.Leave
        Try
            txtAntecedent.Text = SetListValue(lstAntecedent, txtAntecedentText).ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub lstFunction_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstFunction.Leave
        Try
            txtFunction.Text = SetListValue(lstFunction, txtFunctionText).ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' SetListValue catches and shows its own errors, so this handler has no Try block of its own.
    ''' </summary>
    Private Sub lstOutcome_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstOutcome.Leave
        txtOutcome.Text = SetListValue(lstOutcome, txtOutcomeText).ToString
    End Sub

End Class
