' Sets up the student form: at load it points the data directory at the shared application-data
' folder, fills the typed dataset's lookup and per-student tables, and lists the appendix PDFs.
' The add and remove handlers read the current student from StudentBindingSource and the current
' behavior from StudentBehaviorBindingSource. They write through a table adapter, then refill both
' the student's detail table and the matching "available" table, so items just assigned drop out
' of the pick list and removed ones return. The tab Enter handlers load those available lists and
' send the user back to the behaviors tab when no behavior is current. The appendix handlers
' depend on appPath, which only the Load handler sets.
Imports System.IO

Partial Public Class StudentDemographic
    Inherits System.Windows.Forms.Form

    Private Sub StudentDemographic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Any connection string that uses the |DataDirectory| token now resolves to
            ' CommonApplicationData\Company\Product, so this has to run before the first table
            ' adapter fill below.
            System.AppDomain.CurrentDomain.SetData("DataDirectory", Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\" & Application.CompanyName & "\" & Application.ProductName)

            ' Right-aligns the number entry boxes and the first grid columns so typed numbers line
            ' up with the listed ones.
            Me.txtCustomBehaviorNumber.SelectionAlignment = HorizontalAlignment.Right
            Me.CustomBehaviorDataGridView.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Me.txtCustomGoalNumber.SelectionAlignment = HorizontalAlignment.Right
            Me.GoalDataGridView.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' Fills the Goal and Behavior tables. The Behavior table is filled again at 50 and 52,
            ' so whichever fill runs last decides what it holds.
            Me.GoalTableAdapter.Fill(Me.BIM_DataDataSet.Goal)
            Me.CustomBehaviorTableAdapter.Fill(Me.BIM_DataDataSet.Behavior)
            'Begin the process of retrieving the appendix
            appPath = UCase(System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\" & _
        Application.CompanyName & "\" & _
        Application.ProductName)

            ' The base path length is used to strip the folder from each file path, so GetFiles
            ' must return paths that start with appPath at exactly this length; only lengths are
            ' compared, so the upper-casing does not matter.
            Dim appStartLength = Me.appPath.Length
            Dim appLength As Integer
            Dim appItem As String

            For Each appItem In My.Computer.FileSystem.GetFiles(appPath & "\PDF")

                ' The extra 5 characters are "\PDF\". With a base of length 4 and a file path
                ' "C:\X\PDF\a.pdf" of length 14, appLength is 10 and Substring(9, 5) yields
                ' "a.pdf".
                appLength = appItem.Length - appStartLength

                ' Populate the list box.
                Me.lstAppendix.Items.Add(appItem.Substring(appStartLength + 5, appLength - 5))    ' Return file name only.

            Next appItem
            'End appendix retrieval

            Me.StudentBehaviorTableAdapter.FillByBehaviorDetails(Me.BIM_DataDataSet.StudentBehavior)
            ' Loads every student's behavior, goal, objective and intervention detail rows; the
            ' grids bound to these tables show the current student's rows.
            Me.StudentGoalTableAdapter.FillByGoalDetails(Me.BIM_DataDataSet.StudentGoal)
            Me.StudentObjectiveTableAdapter.FillByObjectiveDetails(Me.BIM_DataDataSet.StudentObjective)
            Me.StudentInterventionTableAdapter.FillByInterventionDetails(Me.BIM_DataDataSet.StudentIntervention)
            ' The students are loaded last, after the detail tables they relate to.
            Me.StudentTableAdapter.Fill(Me.BIM_DataDataSet.Student)

            ' currentStudentPos is -1 for an empty student table and 0 (the first row) otherwise.
            If Me.BIM_DataDataSet.Student.Rows.Count = 0 Then
                Me.currentStudentPos = -1
                MsgBox("There are currently no students in your system.  Please begin by entering your first student's information.")
            Else
                Me.currentStudentPos = 0
            End If

            ' With no students, Current is Nothing, so curStud(0) throws; the catch below stays
            ' silent in that case, and the search combo setup at 54 to 56 is skipped.
            Dim curStud As DataRowView = Me.StudentBindingSource.Current
            ' Column 0 of the student row is passed as the student ID to list only behaviors
            ' available to that student.
            Me.BehaviorTableAdapter.FillByAvailableForStudent(BIM_DataDataSet.Behavior, CInt(curStud(0)))

            Me.CustomBehaviorTableAdapter.Fill(Me.BIM_DataDataSet.Behavior)
            'Set up search properties of toolstrip
            Me.ToolStripStudentSearch.ComboBox.DataSource = Me.BIM_DataDataSet.Student
            ' The search combo shows last names but yields StudentID as its value.
            Me.ToolStripStudentSearch.ComboBox.DisplayMember = "StudentLastName"
            Me.ToolStripStudentSearch.ComboBox.ValueMember = "StudentID"
        Catch ex As Exception
            If Me.BIM_DataDataSet.Student.Rows.Count = 0 Then
            Else
                MessageBox.Show(ex.Message & vbLf & ex.StackTrace)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one StudentBehavior row per behavior selected in stdBehaviorDataGridView, with
    ''' column 0 of each selection as the behavior and empty or zero defaults for the other fields.
    ''' It then reloads the lists and selects the newly added behavior in
    ''' StudentBehaviorDataGridView1.
    ''' </summary>
    Private Sub btnAddStudentBehavior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddStudentBehavior.Click
        Try
            Dim curStudent As DataRowView = Me.StudentBindingSource.Current
            Dim row As DataGridViewRow
            Dim selectedRowView As DataRowView
            Dim selectedRow As DataRow = Nothing
            Dim selectedBehaviorID As Integer
            For Each row In stdBehaviorDataGridView.SelectedRows
                selectedRowView = row.DataBoundItem()
                selectedRow = selectedRowView.Row
                Me.StudentBehaviorTableAdapter.Insert(curStudent(0), selectedRow(0), "", 0, 0, "", "", "", 0, 0, "", "", "", "", "", "")
            Next
            ' selectedRow stays Nothing when no rows were selected; in that case nothing was
            ' inserted and no refresh happens.
            If selectedRow Is Nothing Then
            Else
                ' Only the last behavior handled by the loop is reselected afterwards.
                selectedBehaviorID = selectedRow(0)
                Me.BIM_DataDataSet.StudentBehavior.AcceptChanges()
                Me.BehaviorTableAdapter.FillByAvailableForStudent(BIM_DataDataSet.Behavior, CInt(curStudent(0)))
                Dim currentBehavior As DataRowView
                ' With ClearBeforeFill off, the existing StudentBehavior rows are kept while the
                ' new ones load. The flag is set back at 85 because the other fills on this
                ' adapter expect a cleared table.
                Me.StudentBehaviorTableAdapter.ClearBeforeFill = False
                Me.StudentBehaviorTableAdapter.FillByBehaviorDetails(Me.BIM_DataDataSet.StudentBehavior)
                Me.StudentBehaviorTableAdapter.ClearBeforeFill = True
                Dim currentBehaviorRow As DataRow
                Dim indexToSelect As Integer
                ' Finds the grid row whose column 1 matches the added behavior ID; if none
                ' matches, indexToSelect stays 0 and the first row is selected.
                For Each row In StudentBehaviorDataGridView1.Rows
                    currentBehavior = CType(row.DataBoundItem, DataRowView)
                    currentBehaviorRow = currentBehavior.Row
                    If CInt(currentBehaviorRow(1)) = selectedBehaviorID Then
                        indexToSelect = row.Index
                    End If
                Next
                StudentBehaviorDataGridView1.Focus()
                StudentBehaviorDataGridView1.Select()
                ' Clears the selection of the current row first so that only the target row ends
                ' up selected; a grid with no current row throws here and the catch reports it.
                StudentBehaviorDataGridView1.Rows.Item(StudentBehaviorDataGridView1.CurrentRow.Index).Selected = False
                StudentBehaviorDataGridView1.Rows.Item(indexToSelect).Selected = True
                ' Moving CurrentCell onto the selected row makes it the grid's current row, so the
                ' goal, objective and intervention pages work with the added behavior.
                StudentBehaviorDataGridView1.CurrentCell = StudentBehaviorDataGridView1.SelectedCells.Item(0)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected student behaviors only after the user confirms. The refreshes after the
    ''' If run whether the answer is Yes or No.
    ''' </summary>
    Private Sub btnRemoveStudentBehavior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveStudentBehavior.Click
        Dim curstudent As DataRowView = Me.StudentBindingSource.Current
        Try
            If MsgBox("Deleting a behavior will also delete all associated goals, objectives, and interventions.  Would you like to continue with the delete operation?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim row As DataGridViewRow
                Dim selectedRowView As DataRowView
                Dim selectedRow As DataRow
                Dim stdID As Integer
                Dim behaviorID As Integer
                ' The grid is hidden while its bound rows are removed, and it is shown again both
                ' after the loop and in the catch.
                StudentBehaviorDataGridView1.Visible = False
                For Each row In StudentBehaviorDataGridView1.SelectedRows
                    selectedRowView = row.DataBoundItem()
                    selectedRow = selectedRowView.Row
                    ' Column 0 holds the student ID and column 1 the behavior ID; both are read
                    ' before the row is removed from the binding source.
                    stdID = selectedRow.Item(0)
                    behaviorID = selectedRow.Item(1)
                    ' The row leaves the bound view first, and DeleteQuery then removes it from
                    ' the database by student and behavior ID.
                    Me.StudentBehaviorBindingSource.Remove(selectedRowView)
                    Me.StudentBehaviorTableAdapter.DeleteQuery(stdID, behaviorID)
                Next
                StudentBehaviorDataGridView1.Visible = True
            Else
            End If
            ' Accepting changes drops the pending deletions from the dataset, so the rows already
            ' deleted by DeleteQuery are not deleted a second time.
            Me.BIM_DataDataSet.StudentBehavior.AcceptChanges()
            Me.BehaviorTableAdapter.FillByAvailableForStudent(BIM_DataDataSet.Behavior, CInt(curstudent(0)))
            Me.StudentBehaviorTableAdapter.ClearBeforeFill = False
            Me.StudentBehaviorTableAdapter.FillByBehaviorDetails(Me.BIM_DataDataSet.StudentBehavior)
            Me.StudentBehaviorTableAdapter.ClearBeforeFill = True
            ' Goal, objective and intervention details are reloaded because, as the prompt warns,
            ' the delete also removes rows tied to the behavior.
            Me.StudentGoalTableAdapter.FillByGoalDetails(Me.BIM_DataDataSet.StudentGoal)
            Me.StudentObjectiveTableAdapter.FillByObjectiveDetails(Me.BIM_DataDataSet.StudentObjective)
            Me.StudentInterventionTableAdapter.FillByInterventionDetails(Me.BIM_DataDataSet.StudentIntervention)
        Catch ex As Exception
            StudentBehaviorDataGridView1.Visible = True
            MessageBox.Show(ex.Message & vbLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the goals available for the current student and behavior each time the goal page is
    ''' entered.
    ''' </summary>
    Private Sub pgeStudentGoal_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pgeStudentGoal.Enter
        Dim curstudent As DataRowView = Me.StudentBindingSource.Current
        Dim curBehavior As DataRowView = Me.StudentBehaviorBindingSource.Current
        Try
            ' If either binding source has no current row, indexing it throws
            ' NullReferenceException. The first catch turns that into the message and switches
            ' back to the behaviors page.
            Me.GoalTableAdapter.FillByAvailableStudentGoals(Me.BIM_DataDataSet.Goal, curstudent(0), curBehavior(1))
        Catch exp As System.NullReferenceException
            MsgBox("No Student Behavior has been selected.  You must select a Behavior before working with Goals.")
            Me.tabBIM.SelectedTab = Me.pgeStudentBehaviors
        Catch ex As Exception
            MessageBox.Show(String.Concat(ex.Message, vbLf, ex.StackTrace))
        End Try
    End Sub

    ''' <summary>
    ''' Handles Enter for two page controls with the same logic as the goal page, but for
    ''' objectives.
    ''' </summary>
    Private Sub pgeStudentObjectives_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pgeStudentObjective.Enter, pgeStudentObjectives.Enter
        Dim curstudent As DataRowView = Me.StudentBindingSource.Current
        Dim curBehavior As DataRowView = Me.StudentBehaviorBindingSource.Current
        Try
            Me.ObjectiveTableAdapter.FillByAvailableStudentObjectives(Me.BIM_DataDataSet.Objective, curstudent(0), curBehavior(1))
        Catch exp As System.NullReferenceException
            MsgBox("No Student Behavior has been selected.  You must select a Behavior before working with Objectives.")
            Me.tabBIM.SelectedTab = Me.pgeStudentBehaviors
        Catch ex As Exception
            MessageBox.Show(String.Concat(ex.Message, vbLf, ex.StackTrace))
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for interventions; column 1 of the current student behavior row is the behavior
    ''' ID.
    ''' </summary>
    Private Sub pgeStudentIntervention_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pgeStudentIntervention.Enter
        Dim curstudent As DataRowView = Me.StudentBindingSource.Current
        Dim curBehavior As DataRowView = Me.StudentBehaviorBindingSource.Current
        Try
            Me.InterventionTableAdapter.FillByAvailableStudentInterventions(Me.BIM_DataDataSet.Intervention, curstudent(0), curBehavior(1))
        Catch exp As System.NullReferenceException
            MsgBox("No Student Behavior has been selected.  You must select a Behavior before working with Interventions.")
            Me.tabBIM.SelectedTab = Me.pgeStudentBehaviors
        Catch ex As Exception
            MessageBox.Show(String.Concat(ex.Message, vbLf, ex.StackTrace))
        End Try
    End Sub

    ''' <summary>
    ''' Reloads available goals for the current student and behavior; it has no Handles clause here,
    ''' so it runs only if wired up elsewhere.
    ''' </summary>
    Private Sub dgvBehaviorsOnStudentGoal_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Dim curstudent As DataRowView = Me.StudentBindingSource.Current
        Dim curBehavior As DataRowView = Me.StudentBehaviorBindingSource.Current
        Try
            Me.GoalTableAdapter.FillByAvailableStudentGoals(Me.BIM_DataDataSet.Goal, curstudent(0), curBehavior(1))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts each selected available goal, passing columns 1 and 0 of the selection after the
    ''' student ID. It then refills the details and the available list so the added goals leave the
    ''' pick list.
    ''' </summary>
    Private Sub btnAddGoal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddGoal.Click
        Dim curstudent As DataRowView = Me.StudentBindingSource.Current
        Dim curbehavior As DataRowView = Me.StudentBehaviorBindingSource.Current
        Try
            Dim row As DataGridViewRow
            Dim selectedRowView As DataRowView
            Dim selectedRow As DataRow
            For Each row In stdGoalDataGridView.SelectedRows
                selectedRowView = row.DataBoundItem()
                selectedRow = selectedRowView.Row
                ' The inserts run before curbehavior is indexed at 203, so a missing current
                ' behavior fails only after the rows have been written.
                Me.StudentGoalTableAdapter.Insert(curstudent(0), selectedRow(1), selectedRow(0))
            Next
            Me.StudentGoalTableAdapter.FillByGoalDetails(Me.BIM_DataDataSet.StudentGoal)
            Me.GoalTableAdapter.FillByAvailableStudentGoals(Me.BIM_DataDataSet.Goal, curstudent(0), curbehavior(1))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes by student ID plus columns 1 and 2 of each selected StudentGoal row, then refills
    ''' both lists so the removed goals reappear as available.
    ''' </summary>
    Private Sub btnRemoveGoal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveGoal.Click
        Dim curstudent As DataRowView = Me.StudentBindingSource.Current
        Dim curbehavior As DataRowView = Me.StudentBehaviorBindingSource.Current
        Try
            Dim row As DataGridViewRow
            Dim selectedRowView As DataRowView
            Dim selectedRow As DataRow
            For Each row In StudentGoalDataGridView.SelectedRows
                selectedRowView = row.DataBoundItem()
                selectedRow = selectedRowView.Row
                Me.StudentGoalTableAdapter.Delete(curstudent(0), selectedRow(1), selectedRow(2))
            Next
            Me.StudentGoalTableAdapter.FillByGoalDetails(Me.BIM_DataDataSet.StudentGoal)
            Me.GoalTableAdapter.FillByAvailableStudentGoals(Me.BIM_DataDataSet.Goal, curstudent(0), curbehavior(1))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each selected intervention is inserted with the date from dtInterventionDate, an empty
    ''' string and False.
    ''' </summary>
    Private Sub btnAddIntervention_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddIntervention.Click
        Dim curstudent As DataRowView = Me.StudentBindingSource.Current
        Dim curBehavior As DataRowView = Me.StudentBehaviorBindingSource.Current
        Try
            Dim row As DataGridViewRow
            Dim selectedRowView As DataRowView
            Dim selectedRow As DataRow
            For Each row In stdInterventionDataGridView.SelectedRows
                selectedRowView = row.DataBoundItem()
                selectedRow = selectedRowView.Row
                Me.StudentInterventionTableAdapter.Insert(curstudent(0), selectedRow(1), selectedRow(0), dtInterventionDate.Value, "", False)
            Next
            Me.StudentInterventionTableAdapter.FillByInterventionDetails(Me.BIM_DataDataSet.StudentIntervention)
            Me.InterventionTableAdapter.FillByAvailableStudentInterventions(Me.BIM_DataDataSet.Intervention, curstudent(0), curBehavior(1))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected interventions through DeleteQuery, keyed like the goal delete, and then
    ''' refreshes both intervention lists.
    ''' </summary>
    Private Sub btnRemoveIntervention_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveIntervention.Click
        Dim curstudent As DataRowView = Me.StudentBindingSource.Current
        Dim curbehavior As DataRowView = Me.StudentBehaviorBindingSource.Current
        Try
            Dim row As DataGridViewRow
            Dim selectedRowView As DataRowView
            Dim selectedRow As DataRow
            For Each row In StudentInterventionDataGridView1.SelectedRows
                selectedRowView = row.DataBoundItem()
                selectedRow = selectedRowView.Row
                Me.StudentInterventionTableAdapter.DeleteQuery(curstudent(0), selectedRow(1), selectedRow(2))
            Next
            Me.StudentInterventionTableAdapter.FillByInterventionDetails(Me.BIM_DataDataSet.StudentIntervention)
            Me.InterventionTableAdapter.FillByAvailableStudentInterventions(Me.BIM_DataDataSet.Intervention, curstudent(0), curbehavior(1))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the selected appendix PDF in the first AcroRd32.exe found under the Adobe program
    ''' folder. The file path is quoted so spaces survive the Shell command line.
    ''' </summary>
    Private Sub btnPrintAppendix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintAppendix.Click
        Try
            Dim appName As String
            ' With nothing selected, SelectedItem is Nothing; the ToString call throws
            ' NullReferenceException, which becomes the "Please select a form." message.
            appName = appPath & "\PDF\" & lstAppendix.SelectedItem.ToString
            Dim appLoc As String
            ' The folder is searched recursively twice, once to count and once to take the first
            ' match. A missing Adobe folder raises DirectoryNotFoundException, caught below.
            If My.Computer.FileSystem.GetFiles("c:\program files\adobe\", FileIO.SearchOption.SearchAllSubDirectories, "AcroRd32.exe").Count > 0 Then
                appLoc = My.Computer.FileSystem.GetFiles("c:\program files\adobe\", FileIO.SearchOption.SearchAllSubDirectories, "AcroRd32.exe")(0).ToString
                Shell(appLoc & " " & """" & appName & """")
            Else
                MsgBox("Acrobat Reader not found, please install.")
            End If
        Catch sof As System.IO.DirectoryNotFoundException
            MsgBox("Acrobat Reader not found, please install.")
        Catch nonrd As System.NullReferenceException
            MsgBox("Please select a form.")
        Catch EX As Exception
            MessageBox.Show(EX.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Previews the PNG that has the same base name as the selected PDF; the last 4 characters are
    ''' cut off, so "a.pdf" becomes PNG\a.png.
    ''' </summary>
    Private Sub lstAppendix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstAppendix.Click
        Try
            Me.pdfPictureBox.ImageLocation = appPath & "\PNG\" & Me.lstAppendix.SelectedItem.ToString.Substring(0, lstAppendix.SelectedItem.ToString.Length - 4) & ".png"
        Catch EX As Exception
            MessageBox.Show(EX.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the goal add, writing to StudentObjective and refreshing the objective
    ''' lists.
    ''' </summary>
    Private Sub btnAddObjectives_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddObjectives.Click
        Dim curstudent As DataRowView = Me.StudentBindingSource.Current
        Dim curbehavior As DataRowView = Me.StudentBehaviorBindingSource.Current
        Try
            Dim row As DataGridViewRow
            Dim selectedRowView As DataRowView
            Dim selectedRow As DataRow
            For Each row In stdObjectiveDataGridView.SelectedRows
                selectedRowView = row.DataBoundItem()
                selectedRow = selectedRowView.Row
                Me.StudentObjectiveTableAdapter.Insert(curstudent(0), selectedRow(1), selectedRow(0))
            Next
            Me.StudentObjectiveTableAdapter.FillByObjectiveDetails(Me.BIM_DataDataSet.StudentObjective)
            Me.ObjectiveTableAdapter.FillByAvailableStudentObjectives(Me.BIM_DataDataSet.Objective, curstudent(0), curbehavior(1))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes by student ID plus columns 1 and 2 of each selected StudentObjective row, then
    ''' refreshes both objective lists.
    ''' </summary>
    Private Sub btnRemoveObjectives_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveObjectives.Click
        Dim curstudent As DataRowView = Me.StudentBindingSource.Current
        Dim curbehavior As DataRowView = Me.StudentBehaviorBindingSource.Current
        Try
            Dim row As DataGridViewRow
            Dim selectedRowView As DataRowView
            Dim selectedRow As DataRow
            For Each row In StudentObjectiveDataGridView.SelectedRows
                selectedRowView = row.DataBoundItem()
                selectedRow = selectedRowView.Row
                Me.StudentObjectiveTableAdapter.Delete(curstudent(0), selectedRow(1), selectedRow(2))
            Next
            Me.StudentObjectiveTableAdapter.FillByObjectiveDetails(Me.BIM_DataDataSet.StudentObjective)
            Me.ObjectiveTableAdapter.FillByAvailableStudentObjectives(Me.BIM_DataDataSet.Objective, curstudent(0), curbehavior(1))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the age in years, months and days at the observation date, but only when the
    ''' birth date changes.
    ''' </summary>
    Private Sub dtBirthDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtBirthdate.ValueChanged
        Try
            Dim ageMonths As Long
            ' DateDiff counts month boundaries crossed, so it can overshoot by one when the
            ' observation day falls earlier in its month than the birth day.
            ageMonths = DateDiff(DateInterval.Month, Me.dtBirthdate.Value, Me.dtObservationDate.Value)
            Dim ageDays As Long
            ageDays = DateDiff(DateInterval.Day, DateAdd(DateInterval.Month, ageMonths, Me.dtBirthdate.Value), Me.dtObservationDate.Value)
            ' Example: born on day 20 of a month and observed on day 10, fourteen months later.
            ' Adding 14 months lands after the observation date, so ageDays is negative. Months
            ' drop to 13 and days count from the 20th to the 10th.
            If ageDays < 0 Then
                ageMonths = ageMonths - 1
                ageDays = DateDiff(DateInterval.Day, DateAdd(DateInterval.Month, ageMonths, Me.dtBirthdate.Value), Me.dtObservationDate.Value)
            End If
            Dim ageYears As Long
            ' Integer division and Mod split the months, so 13 months gives 1 year and 1 month. A
            ' birth date after the observation date gives negative parts, such as -14 months
            ' becoming -1 year and -2 months.
            ageYears = ageMonths \ 12
            ageMonths = ageMonths Mod 12
            Me.txtAgeYears.Text = ageYears.ToString
            Me.txtAgeMonths.Text = ageMonths.ToString
            Me.txtAgeDays.Text = ageDays.ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
