' Drives the student record editor. Navigator buttons, a search combo box and several tab pages
' keep a typed dataset in step with the database through table adapters: a Student table plus
' behavior, goal, objective and intervention tables. Student edits are committed with Validate and
' EndEdit, written with Update and reloaded with Fill, and the binding position is then restored
' by index or by last name. Double-clicking rows in an available-items grid inserts link rows
' straight into the database, then refills both the linked list and the available list. The shared
' currentStudentPos field carries a student position into the Shown handler, where -1 opens a new
' blank student.
Partial Public Class StudentDemographic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the current student when the student page loses focus, reloads the table from the
    ''' database, and returns to the same index. The index is restored rather than the key, so it
    ''' lands on the same student only if the reload keeps the row order.
    ''' </summary>
    Private Sub pgeStudents_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pgeStudents.Leave

        Try

            ' An empty ID box means no student is loaded. The stored position is then set to 0, a
            ' value distinct from the -1 that the Shown handler treats as a request for a new
            ' student.
            If txtStudentID.Text <> "" Then

                currentStudentPos = StudentBindingSource.Position


                ' Validate pushes the focused control's text into its bound column and EndEdit
                ' commits the row, so Update sees the latest typing.
                Me.Validate()
                Me.StudentBindingSource.EndEdit()

                Me.StudentTableAdapter.Update(Me.BIM_DataDataSet.Student)
                ' Only the Student table is accepted, so pending edits in other tables are still
                ' written by their later Update.
                Me.BIM_DataDataSet.Student.AcceptChanges()

                ' DoEvents lets pending window messages run between the write and the reload. Fill
                ' then replaces the rows, which can move the position that is set back below.
                My.Application.DoEvents()
                Me.StudentTableAdapter.Fill(Me.BIM_DataDataSet.Student)

                Me.StudentBindingSource.Position = currentStudentPos

            Else
                currentStudentPos = 0
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Adds each selected available behavior to the current student, refreshes both grids, and then
    ''' moves the student-behavior grid's selection onto the newly added behavior.
    ''' </summary>
    Private Sub stdBehaviorDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles stdBehaviorDataGridView.DoubleClick

        Dim rowSelected As Boolean
        Dim currentStudent As DataRowView = Me.StudentBindingSource.Current
        Dim behaviorId As Integer

        ' rowSelected stays False when no grid row is selected, and in that case nothing below is
        ' refreshed.
        rowSelected = False

        Try
            Dim dv As DataRowView
            Dim dr As DataRow = Nothing

            'merge selected items into the StudentBehavior table
            For Each selectedRow As DataGridViewRow In stdBehaviorDataGridView.SelectedRows
                ' Each selected grid row is bound to a DataRowView, and column 0 of its row is the
                ' behavior ID passed to Insert. The typed adapter's Insert writes straight to the
                ' database rather than to the dataset. Column 0 of the current student view is the
                ' student ID.
                dv = selectedRow.DataBoundItem
                dr = dv.Row
                rowSelected = True

                'Dec.06: insert student id and update adapter

                StudentBehaviorTableAdapter.Insert(currentStudent(0), dr(0), "", 0, 0, "", "", "", 0, 0, "", "", "", "", "", "")

            Next

            If rowSelected = True Then
                ' dr still holds the last selected row after the loop, so with several selections
                ' the grid later jumps to the behavior inserted last.
                behaviorId = dr(0)

                BIM_DataDataSet.StudentBehavior.AcceptChanges()

                'fill behavior and student behavior dataset filtered by student ID
                Me.BehaviorTableAdapter.FillByAvailableForStudent(Me.BIM_DataDataSet.Behavior, currentStudent(0))
                ' With ClearBeforeFill off, the fetched rows are loaded into the existing
                ' StudentBehavior rows instead of the table being emptied first. It is switched
                ' back on at once so that later fills through this adapter clear as usual.
                Me.StudentBehaviorTableAdapter.ClearBeforeFill = False
                Me.StudentBehaviorTableAdapter.FillByBehaviorDetails(Me.BIM_DataDataSet.StudentBehavior)
                Me.StudentBehaviorTableAdapter.ClearBeforeFill = True
                'Dec.06: end.

                'get row in student behavior for new behavior
                Dim drv As DataRowView
                Dim dr1 As DataRow
                Dim currentRow As Integer

                ' Column 1 of each student-behavior row holds the behavior ID. If no row matches,
                ' currentRow keeps its default of 0; if several match, the last one wins. For
                ' example, after adding behavior 7, a grid whose rows 0 to 3 hold behaviors 2, 5,
                ' 7 and 9 yields currentRow 2.
                For Each row As DataGridViewRow In StudentBehaviorDataGridView1.Rows
                    drv = row.DataBoundItem
                    dr1 = drv.Row

                    'if we found the one we want, set currentRow to its index
                    If dr1(1) = behaviorId Then
                        currentRow = row.Index
                    End If
                Next

                'disable selection on current row

                StudentBehaviorDataGridView1.Focus()
                ' Focus and Select give the grid input focus so the selection change below is
                ' shown on it.
                StudentBehaviorDataGridView1.Select()

                ' The grid's current row is deselected first so that only the new behavior's row
                ' stays selected. If the grid has no current row, this throws and the catch shows
                ' the message.
                StudentBehaviorDataGridView1.Rows(StudentBehaviorDataGridView1.CurrentRow.Index).Selected = False

                'set row indicator and selection to the new behavior's row
                StudentBehaviorDataGridView1.Rows(currentRow).Selected = True
                ' Setting CurrentCell to the first selected cell moves the row indicator onto the
                ' new behavior's row as well.
                StudentBehaviorDataGridView1.CurrentCell = StudentBehaviorDataGridView1.SelectedCells(0)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Links each selected available goal to the current student, then reloads the student's goals
    ''' and the goal list filtered by student and behavior. Column 1 of the current student-behavior
    ''' view is used as the behavior key. If there is no current student-behavior, that indexing
    ''' throws after the inserts have already been written, and the catch shows the message.
    ''' </summary>
    Private Sub stdGoalDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles stdGoalDataGridView.DoubleClick

        Dim currentStudent As DataRowView = Me.StudentBindingSource.Current
        Dim currentStudentBehavior As DataRowView = Me.StudentBehaviorBindingSource.Current

        Try
            Dim dv As DataRowView
            Dim dr As DataRow

            'merge selected items into the StudentGoal table
            For Each selectedRow As DataGridViewRow In stdGoalDataGridView.SelectedRows
                ' The insert takes the student ID, then columns 1 and 0 of the selected goal row,
                ' in that order.
                dv = selectedRow.DataBoundItem
                dr = dv.Row

                'Dec.06: code modified to fix error when inserting to studentGoal table

                StudentGoalTableAdapter.Insert(currentStudent(0), dr(1), dr(0))

            Next
            Me.StudentGoalTableAdapter.FillByGoalDetails(Me.BIM_DataDataSet.StudentGoal)
            Me.GoalTableAdapter.FillByAvailableStudentGoals(Me.BIM_DataDataSet.Goal, currentStudent(0), currentStudentBehavior(1))


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same flow as the goal handler, applied to objectives. The Objective list is refilled for the
    ''' current student and column 1 of the current student-behavior view.
    ''' </summary>
    Private Sub stdObjectiveDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles stdObjectiveDataGridView.DoubleClick

        Dim currentStudent As DataRowView = Me.StudentBindingSource.Current
        Dim currentStudentBehavior As DataRowView = Me.StudentBehaviorBindingSource.Current

        Try
            Dim dv As DataRowView
            Dim dr As DataRow

            'merge selected items into the StudentObjective table
            For Each selectedRow As DataGridViewRow In stdObjectiveDataGridView.SelectedRows
                dv = selectedRow.DataBoundItem
                dr = dv.Row

                'Dec.06: insert student id and update adapter

                StudentObjectiveTableAdapter.Insert(currentStudent(0), dr(1), dr(0))

            Next
            Me.StudentObjectiveTableAdapter.FillByObjectiveDetails(Me.BIM_DataDataSet.StudentObjective)
            Me.ObjectiveTableAdapter.FillByAvailableStudentObjectives(Me.BIM_DataDataSet.Objective, currentStudent(0), currentStudentBehavior(1))

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same flow for interventions. Every selected row is stored with the date picker's current
    ''' value, an empty string and False, so a multi-selection shares one date.
    ''' </summary>
    Private Sub stdInterventionDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles stdInterventionDataGridView.DoubleClick

        Try
            Dim currentStudent As DataRowView = Me.StudentBindingSource.Current
            Dim currentStudentBehavior As DataRowView = Me.StudentBehaviorBindingSource.Current

            Dim dv As DataRowView
            Dim dr As DataRow

            'merge selected items into the StudentIntervention table
            For Each selectedRow As DataGridViewRow In stdInterventionDataGridView.SelectedRows
                dv = selectedRow.DataBoundItem
                dr = dv.Row

                'dd:Dec.06 Date class field has to be assigned to the studentIntervntion table insert query
                'dd: end

                StudentInterventionTableAdapter.Insert(currentStudent(0), dr(1), dr(0), dtInterventionDate.Value, "", False)

            Next
            Me.StudentInterventionTableAdapter.FillByInterventionDetails(Me.BIM_DataDataSet.StudentIntervention)
            Me.InterventionTableAdapter.FillByAvailableStudentInterventions(Me.BIM_DataDataSet.Intervention, currentStudent(0), currentStudentBehavior(1))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reloads StudentBehavior through the detail query; with the adapter's default clearing, the
    ''' existing rows are replaced.
    ''' </summary>
    Private Sub FillByBehaviorDetailsToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            Me.StudentBehaviorTableAdapter.FillByBehaviorDetails(Me.BIM_DataDataSet.StudentBehavior)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Explicit save from the navigator. Commits the focused control and the current row, then
    ''' writes the Student table without reloading it, so the position stays where it is.
    ''' </summary>
    Private Sub StudentBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StudentBindingNavigatorSaveItem.Click

        Try
            Me.Validate()
            Me.StudentBindingSource.EndEdit()
            Me.StudentTableAdapter.Update(Me.BIM_DataDataSet.Student)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub StudentBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StudentBindingSource.CurrentChanged
        ' The search box shows the current student, except a new one that is not saved yet.
        If StudentBindingSource.Position < ToolStripStudentSearch.ComboBox.Items.Count Then ToolStripStudentSearch.ComboBox.SelectedIndex = StudentBindingSource.Position
    End Sub

    ''' <summary>
    ''' Only stores the value in a form field; neither accessor touches the search combo box itself.
    ''' </summary>
    Public Property DisplayMember() As String
        Get
            Return ToolStripStudentSearch_DisplayMember
        End Get

        Set(ByVal value As String)
            ToolStripStudentSearch_DisplayMember = value
        End Set
    End Property

    ''' <summary>
    ''' Mirrors the search combo box onto the binding source by index, which relies on the list
    ''' following the same row order. Together with the CurrentChanged handler the two stay in step,
    ''' and since setting an unchanged value raises no further change event, they do not loop.
    ''' </summary>
    Private Sub ToolStripStudentSearch_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripStudentSearch.SelectedIndexChanged
        StudentBindingSource.Position = ToolStripStudentSearch.ComboBox.SelectedIndex
    End Sub

    ''' <summary>
    ''' Before moving back, a current student whose first name, last name and student number boxes
    ''' are all empty is treated as an abandoned blank record. It is deleted from the database by ID
    ''' and the table is reloaded. Any remaining edits are then committed and saved.
    ''' </summary>
    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click

        Try
            ' And does not short-circuit, so every box is read. If the ID text is not a whole
            ' number, CType throws and the catch shows the message before anything is saved.
            If StudentBindingSource.Count > 0 And _
            StudentFirstNameTextBox.Text = "" And _
            StudentLastNameTextBox.Text = "" And _
            StudentNumberTextBox.Text = "" Then
                Me.StudentTableAdapter.Delete_Student(CType(txtStudentID.Text, Integer))

                Me.StudentTableAdapter.Update(Me.BIM_DataDataSet.Student)
                Me.StudentTableAdapter.Fill(Me.BIM_DataDataSet.Student)
            End If

            Me.Validate()
            Me.StudentBindingSource.EndEdit()
            Me.StudentTableAdapter.Update(Me.BIM_DataDataSet.Student)

            Me.pgeStudents.Refresh()
            StudentFirstNameTextBox.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same blank-record removal and save as the move-previous handler, run for the move-first
    ''' button.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click

        Try
            If StudentBindingSource.Count > 0 And _
            StudentFirstNameTextBox.Text = "" And _
            StudentLastNameTextBox.Text = "" And _
            StudentNumberTextBox.Text = "" Then
                Me.StudentTableAdapter.Delete_Student(CType(txtStudentID.Text, Integer))

                Me.StudentTableAdapter.Update(Me.BIM_DataDataSet.Student)
                Me.StudentTableAdapter.Fill(Me.BIM_DataDataSet.Student)

            End If

            Me.Validate()
            Me.StudentBindingSource.EndEdit()
            Me.StudentTableAdapter.Update(Me.BIM_DataDataSet.Student)

            Me.pgeStudents.Refresh()
            StudentFirstNameTextBox.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Same blank-record removal and save, run for the move-next button.
    ''' </summary>
    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click

        Try

            If StudentBindingSource.Count > 0 And _
                        StudentFirstNameTextBox.Text = "" And _
                        StudentLastNameTextBox.Text = "" And _
                        StudentNumberTextBox.Text = "" Then
                Me.StudentTableAdapter.Delete_Student(CType(txtStudentID.Text, Integer))

                Me.StudentTableAdapter.Update(Me.BIM_DataDataSet.Student)
                Me.StudentTableAdapter.Fill(Me.BIM_DataDataSet.Student)

            End If

            Me.Validate()
            Me.StudentBindingSource.EndEdit()
            Me.StudentTableAdapter.Update(Me.BIM_DataDataSet.Student)

            Me.pgeStudents.Refresh()
            StudentFirstNameTextBox.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same blank-record removal and save, run for the move-last button.
    ''' </summary>
    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click

        Try
            If StudentBindingSource.Count > 0 And _
            StudentFirstNameTextBox.Text = "" And _
            StudentLastNameTextBox.Text = "" And _
            StudentNumberTextBox.Text = "" Then
                Me.StudentTableAdapter.Delete_Student(CType(txtStudentID.Text, Integer))

                Me.StudentTableAdapter.Update(Me.BIM_DataDataSet.Student)
                Me.StudentTableAdapter.Fill(Me.BIM_DataDataSet.Student)

            End If

            Me.Validate()
            Me.StudentBindingSource.EndEdit()
            Me.StudentTableAdapter.Update(Me.BIM_DataDataSet.Student)

            Me.pgeStudents.Refresh()
            StudentFirstNameTextBox.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Asks for confirmation, then deletes the current student by ID through a database query and
    ''' reloads the table.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

        Try
            If MsgBox("Deleting a student will also delete all associated behaviors, goals, objectives, and interventions.  Would you like to continue with the delete operation?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If StudentBindingSource.Count > 0 Then

                    StudentBindingSource.EndEdit()
                    ' AcceptChanges on the whole dataset marks every pending change in every table
                    ' as unchanged. Later Update calls therefore send none of those changes, and
                    ' only the query deletion reaches the database.
                    BIM_DataDataSet.AcceptChanges()
                    My.Application.DoEvents()
                    Me.StudentTableAdapter.Delete_Student(CType(txtStudentID.Text, Integer))

                    Me.StudentBindingSource.EndEdit()
                    Me.StudentTableAdapter.Update(Me.BIM_DataDataSet.Student)
                    Me.StudentTableAdapter.Fill(Me.BIM_DataDataSet.Student)

                    StudentFirstNameTextBox.Focus()

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sets No to the opposite of Yes each time Yes changes state.
    ''' </summary>
    Private Sub rbHistoryConcernYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHistoryConcernYes.CheckedChanged

        Try
            rbHistoryConcernNo.Checked = Not rbHistoryConcernYes.Checked
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same pairing, applied to the repeat-grade answer.
    ''' </summary>
    Private Sub rbRepeatGradeYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRepeatGradeYes.CheckedChanged

        Try
            rbRepeatGradeNo.Checked = Not rbRepeatGradeYes.Checked
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same pairing, applied to the intervention-outcome answer.
    ''' </summary>
    Private Sub rbInterventionOutcomeYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbInterventionOutcomeYes.CheckedChanged

        Try
            rbInterventionOutcomeNo.Checked = Not rbInterventionOutcomeYes.Checked
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Commits pending edits from the student, student-behavior and student-intervention binding
    ''' sources into the dataset; nothing is written to the database here.
    ''' </summary>
    Private Sub pgeReports_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pgeReports.Leave

        Try
            StudentBindingSource.EndEdit()
            StudentBehaviorBindingSource.EndEdit()
            StudentBehaviorStudentInterventionBindingSource.EndEdit()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.StudentBehaviorTableAdapter.Fill(Me.BIM_DataDataSet.StudentBehavior)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The box is shown modally and disposed once it is closed. If ShowDialog throws, the catch
    ''' shows the message instead.
    ''' </summary>
    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        Dim dlgAbout As New AboutBox
        Try
            dlgAbout.ShowDialog(Me)
            dlgAbout.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Removes an abandoned blank student the same way the move handlers do, saves and reloads,
    ''' then appends a new row for editing.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

        Try
            Me.Focus()
            If StudentBindingSource.Count > 0 And _
                StudentFirstNameTextBox.Text = "" And _
                StudentLastNameTextBox.Text = "" And _
                StudentNumberTextBox.Text = "" Then


                Me.StudentTableAdapter.Delete_Student(CType(txtStudentID.Text, Integer))

                Me.StudentTableAdapter.Update(Me.BIM_DataDataSet.Student)
                Me.StudentTableAdapter.Fill(Me.BIM_DataDataSet.Student)

            End If

            Me.StudentBindingSource.EndEdit()
            Me.StudentTableAdapter.Update(Me.BIM_DataDataSet.Student)
            Me.StudentTableAdapter.Fill(Me.BIM_DataDataSet.Student)
            ' When exactly one student exists after the reload, the search combo box is bound to
            ' the Student table, showing last names and using StudentID as the value.
            If Me.BIM_DataDataSet.Student.Rows.Count = 1 Then
                Me.ToolStripStudentSearch.ComboBox.DataSource = Me.BIM_DataDataSet.Student
                Me.ToolStripStudentSearch.ComboBox.DisplayMember = "StudentLastName"
                Me.ToolStripStudentSearch.ComboBox.ValueMember = "StudentID"
            End If
            ' AddNew puts the new row last, at a position equal to the number of saved rows. For
            ' example, with five saved students the new row sits at position 5, which the
            ' CurrentChanged guard keeps out of the search box.
            Me.BindingContext(StudentBindingSource).AddNew()
            StudentFirstNameTextBox.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' After the student page validates, the student is saved, the date query runs against the
    ''' database, and the table is reloaded. The last name is captured beforehand because the reload
    ''' replaces the rows.
    ''' </summary>
    Private Sub pgeStudents_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pgeStudents.Validated

        Dim StudentLastName As String

        Try
            StudentLastName = Me.StudentLastNameTextBox.Text

            Me.StudentBindingSource.EndEdit()
            Me.StudentTableAdapter.Update(BIM_DataDataSet.Student)
            Me.StudentTableAdapter.UpdateQuery_SetDates()
            Me.StudentTableAdapter.Fill(BIM_DataDataSet.Student)

            'reposition on the edited student after the refill
            Dim currentPosition As Integer
            ' Find returns the index of the first row whose last name matches, so when two
            ' students share a last name the position may land on the other one. It returns -1
            ' when nothing matches.
            currentPosition = Me.StudentBindingSource.Find("StudentLastName", StudentLastName)
            Me.StudentBindingSource.Position = currentPosition
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' A stored position of -1 makes the form open a new blank student as soon as it is first
    ''' shown, by running the add-new handler.
    ''' </summary>
    Private Sub StudentDemographic_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        If currentStudentPos = -1 Then
            BindingNavigatorAddNewItem.PerformClick()
        End If
        StudentFirstNameTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Runs on every selection change in the assessment grid, so the four lists follow the
    ''' highlighted behavior.
    ''' </summary>
    Private Sub dgvStudentBehaviorOnAssessment_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvStudentBehaviorOnAssessment.SelectionChanged
        Dim currentStudentBehavior As DataRowView = StudentBehaviorBindingSource.Current

        Try
            'Fill the antecedent, setting, function and outcome lists for the current behavior record
            'If there is no current behavior record, the program continues peacefully
            SetListView(currentStudentBehavior.Item(4), Me.lstAntecedent)
            SetListView(currentStudentBehavior.Item(3), Me.lstSetting)
            SetListView(currentStudentBehavior.Item(9), Me.lstFunction)
            SetListView(currentStudentBehavior.Item(8), Me.lstOutcome)

            ' Repainting the tab and the form, with DoEvents in between, makes the refilled lists
            ' appear at once rather than after the handler returns.
            Me.tabFBAproperties.Refresh()
            My.Application.DoEvents()
            Me.Refresh()
        Catch nerr As System.NullReferenceException
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refills the available goals for the current student and highlighted behavior. When either
    ''' binding source has no current row, the indexing raises NullReferenceException, which the
    ''' empty catch ignores.
    ''' </summary>
    Private Sub dgvStudentBehaviorOnGoal_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvStudentBehaviorOnGoals.SelectionChanged

        Try
            Dim currentStudent As DataRowView = Me.StudentBindingSource.Current
            Dim currentStudentBehavior As DataRowView = Me.StudentBehaviorBindingSource.Current
            Me.GoalTableAdapter.FillByAvailableStudentGoals(Me.BIM_DataDataSet.Goal, currentStudent(0), currentStudentBehavior(1))

        Catch nerr As System.NullReferenceException
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Refills the available objectives the same way. A missing current row is ignored through the
    ''' empty catch.
    ''' </summary>
    Private Sub dgvStudentBehaviorOnObjective_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvStudentBehaviorOnObjectives.SelectionChanged

        Dim currentStudent As DataRowView = Me.StudentBindingSource.Current
        Dim currentStudentBehavior As DataRowView = Me.StudentBehaviorBindingSource.Current

        Try
            Me.ObjectiveTableAdapter.FillByAvailableStudentObjectives(Me.BIM_DataDataSet.Objective, currentStudent(0), currentStudentBehavior(1))
        Catch nerr As System.NullReferenceException
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Refills the available interventions the same way. A missing current row is ignored through
    ''' the empty catch.
    ''' </summary>
    Private Sub dgvStudentBehaviorOnIntervention_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvStudentBehaviorOnInterventions.SelectionChanged
        Dim currentStudent As DataRowView = Me.StudentBindingSource.Current
        Dim currentStudentBehavior As DataRowView = Me.StudentBehaviorBindingSource.Current

        Try
            Me.InterventionTableAdapter.FillByAvailableStudentInterventions(Me.BIM_DataDataSet.Intervention, currentStudent(0), currentStudentBehavior(1))

        Catch nerr As System.NullReferenceException
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the current student and returns to the same index after the reload. Column 0 is read
    ''' first, so with no current student the NullReferenceException reaches the catch before
    ''' anything is written.
    ''' </summary>
    Private Sub Save_Student()
        Dim currentStudent As DataRowView = Me.StudentBindingSource.Current
        Dim currentStudentID As Integer
        Dim currentPos As Integer

        Try
            currentStudentID = currentStudent(0)
            currentPos = StudentBindingSource.Position
            Me.StudentBindingSource.EndEdit()
            Me.StudentTableAdapter.Update(BIM_DataDataSet.Student)
            Me.StudentTableAdapter.Fill(BIM_DataDataSet.Student)

            StudentBindingSource.Position = currentPos
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves pending student-behavior edits and then sets the position back to its earlier index.
    ''' Update runs before the lookup by the StudentIDTextBox value.
    ''' </summary>
    Private Sub Save_Behavior()
        Dim currentPos As Integer

        Try
            currentPos = StudentBehaviorBindingSource.Position

            Me.StudentBehaviorBindingSource.EndEdit()
            Me.StudentBehaviorTableAdapter.Update(BIM_DataDataSet.StudentBehavior)
            My.Application.DoEvents()
            Me.StudentBehaviorTableAdapter.GetByStudentID(StudentIDTextBox.Text)
            Me.StudentBehaviorBindingSource.Position = currentPos

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves pending intervention edits, reloads the detail rows and restores the earlier index,
    ''' which points at the same record only if the reload keeps the row order.
    ''' </summary>
    Private Sub Save_Intervention()
        Dim currentInterventionPtr As Integer

        Try
            currentInterventionPtr = StudentBehaviorStudentInterventionBindingSource.Position
            Me.StudentBehaviorStudentInterventionBindingSource.EndEdit()
            Me.StudentInterventionTableAdapter.Update(Me.BIM_DataDataSet.StudentIntervention)
            Me.StudentInterventionTableAdapter.FillByInterventionDetails(Me.BIM_DataDataSet.StudentIntervention)
            Me.StudentBehaviorStudentInterventionBindingSource.Position = currentInterventionPtr
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
