' Saves edits made on the student form back to the database, and manages custom behaviors, goals
' and objectives. Leave handlers on intervention and behavior fields push the bound row's edits
' into the DataSet through its binding source, write them with a table adapter, run a reload or
' query, and put the binding position back. The add buttons compute the next free custom number
' with a Max query over rows flagged C, then update a matching custom row or insert a new one.
' Edit buttons and grid double-clicks fill the shared edit boxes that the add buttons read, and
' entering a cell or page clears them.
Imports System.Data
Imports System.Data.OleDb
Imports System.Object

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class StudentDemographic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the current intervention row when the decision box loses focus. EndEdit pushes the
    ''' pending control value into the DataTable so Update sees a change; without it the edit stays
    ''' in the binding source and nothing is written. The table is then reloaded and the saved index
    ''' restored. That index points to the same position in the list, not necessarily the same
    ''' record if the reload orders rows differently.
    ''' </summary>
    Private Sub txtInterventionDecision_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInterventionDecision.Leave
        Try
            Dim pos As Integer = StudentBehaviorStudentInterventionBindingSource.Position

            StudentBehaviorStudentInterventionBindingSource.EndEdit()
            StudentInterventionTableAdapter.Update(Me.BIM_DataDataSet.StudentIntervention)
            StudentInterventionTableAdapter.FillByInterventionDetails(Me.BIM_DataDataSet.StudentIntervention)
            StudentBehaviorStudentInterventionBindingSource.Position = pos

        Catch ex As Exception
            ' A failure in the update or reload is only shown. The remaining steps are skipped, so
            ' the position is not restored.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs the same commit, write, reload and reposition steps as the decision box, triggered when
    ''' the date picker loses focus.
    ''' </summary>
    Private Sub dtInterventionDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtInterventionDate.Leave
        Try
            Dim pos As Integer = StudentBehaviorStudentInterventionBindingSource.Position

            StudentBehaviorStudentInterventionBindingSource.EndEdit()
            StudentInterventionTableAdapter.Update(Me.BIM_DataDataSet.StudentIntervention)
            StudentInterventionTableAdapter.FillByInterventionDetails(Me.BIM_DataDataSet.StudentIntervention)
            StudentBehaviorStudentInterventionBindingSource.Position = pos

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The outcome buttons save on Leave, not on CheckedChanged, so a choice is written only once
    ''' focus moves off the button.
    ''' </summary>
    Private Sub rbInterventionOutcomeNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbInterventionOutcomeNo.Leave
        Try
            Dim pos As Integer = StudentBehaviorStudentInterventionBindingSource.Position
            StudentBehaviorStudentInterventionBindingSource.EndEdit()
            StudentInterventionTableAdapter.Update(Me.BIM_DataDataSet.StudentIntervention)
            StudentInterventionTableAdapter.FillByInterventionDetails(Me.BIM_DataDataSet.StudentIntervention)
            StudentBehaviorStudentInterventionBindingSource.Position = pos
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Mirrors the No button; leaving either button saves the whole current row.
    ''' </summary>
    Private Sub rbInterventionOutcomeYes_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbInterventionOutcomeYes.Leave
        Try
            Dim pos As Integer = StudentBehaviorStudentInterventionBindingSource.Position
            StudentBehaviorStudentInterventionBindingSource.EndEdit()
            StudentInterventionTableAdapter.Update(Me.BIM_DataDataSet.StudentIntervention)
            StudentInterventionTableAdapter.FillByInterventionDetails(Me.BIM_DataDataSet.StudentIntervention)
            StudentBehaviorStudentInterventionBindingSource.Position = pos
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the current behavior row when the time-of-day box loses focus. EndEdit and Update
    ''' write the change, and DoEvents lets queued window messages run before the query by student
    ''' ID. The position saved first is then put back on the binding source.
    ''' </summary>
    Private Sub TimeOfDayComboBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeOfDayComboBox.Leave
        Try
            Dim pos As Integer = StudentBehaviorBindingSource.Position
            StudentBehaviorBindingSource.EndEdit()
            StudentBehaviorTableAdapter.Update(Me.BIM_DataDataSet.StudentBehavior)
            My.Application.DoEvents()
            StudentBehaviorTableAdapter.GetByStudentID(StudentIDTextBox.Text)
            StudentBehaviorBindingSource.Position = pos
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same save steps as the time-of-day box, for the duration field.
    ''' </summary>
    Private Sub DurationComboBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DurationComboBox.Leave

        Try

            Dim pos As Integer = StudentBehaviorBindingSource.Position
            StudentBehaviorBindingSource.EndEdit()
            StudentBehaviorTableAdapter.Update(Me.BIM_DataDataSet.StudentBehavior)
            My.Application.DoEvents()
            StudentBehaviorTableAdapter.GetByStudentID(StudentIDTextBox.Text)
            StudentBehaviorBindingSource.Position = pos
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same save steps for the intensity field.
    ''' </summary>
    Private Sub IntensityComboBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles IntensityComboBox.Leave

        Try

            Dim pos As Integer = StudentBehaviorBindingSource.Position
            StudentBehaviorBindingSource.EndEdit()
            StudentBehaviorTableAdapter.Update(Me.BIM_DataDataSet.StudentBehavior)
            My.Application.DoEvents()
            StudentBehaviorTableAdapter.GetByStudentID(StudentIDTextBox.Text)
            StudentBehaviorBindingSource.Position = pos

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs the same save steps for the frequency field.
    ''' </summary>
    Private Sub FrequencyComboBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrequencyComboBox.Leave
        Try


            Dim pos As Integer = StudentBehaviorBindingSource.Position
            StudentBehaviorBindingSource.EndEdit()
            StudentBehaviorTableAdapter.Update(Me.BIM_DataDataSet.StudentBehavior)
            My.Application.DoEvents()
            StudentBehaviorTableAdapter.GetByStudentID(StudentIDTextBox.Text)
            StudentBehaviorBindingSource.Position = pos

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same save steps when the educational impact text loses focus.
    ''' </summary>
    Private Sub txtEducationalImpact_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEducationalImpact.Leave
        Try
            Dim pos As Integer = StudentBehaviorBindingSource.Position
            StudentBehaviorBindingSource.EndEdit()
            StudentBehaviorTableAdapter.Update(Me.BIM_DataDataSet.StudentBehavior)
            My.Application.DoEvents()
            StudentBehaviorTableAdapter.GetByStudentID(StudentIDTextBox.Text)
            StudentBehaviorBindingSource.Position = pos
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs the same save steps when the evaluation results text loses focus.
    ''' </summary>
    Private Sub txtEvaluationResults_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEvaluationResults.Leave
        Try
            Dim pos As Integer = StudentBehaviorBindingSource.Position
            StudentBehaviorBindingSource.EndEdit()
            StudentBehaviorTableAdapter.Update(Me.BIM_DataDataSet.StudentBehavior)
            My.Application.DoEvents()
            StudentBehaviorTableAdapter.GetByStudentID(StudentIDTextBox.Text)
            StudentBehaviorBindingSource.Position = pos
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Leaving the FBA properties tab as a whole also saves the behavior row, which catches edits
    ''' made in controls on that tab that have no Leave handler of their own.
    ''' </summary>
    Private Sub tabFBAproperties_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabFBAproperties.Leave
        Try
            Dim pos As Integer = StudentBehaviorBindingSource.Position
            StudentBehaviorBindingSource.EndEdit()
            StudentBehaviorTableAdapter.Update(Me.BIM_DataDataSet.StudentBehavior)
            My.Application.DoEvents()
            StudentBehaviorTableAdapter.GetByStudentID(StudentIDTextBox.Text)
            StudentBehaviorBindingSource.Position = pos
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a custom behavior, or updates one whose number and C flag are already in the boxes.
    ''' Errors jump to the label at the end. Error number 5 shows its description; any other error
    ''' shows its number and description.
    ''' </summary>
    Private Sub btnAddCustomBehavior_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddCustomBehavior.Click
        On Error GoTo ADD_CUSTOMBEHAVIOR_ERR
        Dim pos As Integer
        Dim newbehavior As Integer
        ' The connection stays Nothing until it is created below, which is why the error label
        ' tests it before closing.
        Dim objOleDbConnection As OleDbConnection
        Dim objOleDbCommand As OleDbCommand

        'find new 'C' behaviorNumber
        Dim sSQL = " Select Max(BehaviorNumber) As MaxBehavior From Behavior where custom=""" & "C" & """"

        objOleDbConnection = New OleDbConnection()
        objOleDbConnection.ConnectionString = My.MySettings.Default.BIM_DataConnectionString
        objOleDbConnection.Open()
        objOleDbCommand = New OleDbCommand(sSQL, objOleDbConnection)
        ' Max over custom rows returns NULL when none exist, giving 1. Otherwise the result is one
        ' more than the highest: with custom numbers 1, 2 and 5 the next is 6, so gaps such as 3
        ' and 4 are not refilled. In that case the scalar query runs a second time to read the
        ' value.
        If IsDBNull(objOleDbCommand.ExecuteScalar) Then
            newbehavior = 1
        Else
            newbehavior = CInt(objOleDbCommand.ExecuteScalar) + 1
        End If
        objOleDbConnection.Close()

        pos = BehaviorBindingSource.Position
        ' The update path is taken only when the number box is filled and the indicator reads C in
        ' either case, as an edit or double-click on a custom row leaves them. Otherwise the
        ' description is stored as a new custom behavior under the computed number.
        If (txtCustomBehaviorNumber.Text <> "") And UCase(txtCustomBehaviorIndicator.Text) = "C" Then
            'is the entered BehaviorNumber already used by another custom behavior
            sSQL = "Select BehaviorNumber As MaxBehavior From Behavior where (custom=""" & "C" & """) And (BehaviorNumber=?)"
            ' The connection closed above is reopened. The same command object is reused, with
            ' only its text, parameters and connection changed.
            objOleDbConnection.ConnectionString = My.MySettings.Default.BIM_DataConnectionString
            objOleDbConnection.Open()
            objOleDbCommand.CommandText = sSQL
            ' OleDb binds ? markers by position, not by name, so this value fills the only marker.
            ' CShort fails on text that is not a whole number in Short range, which sends control
            ' to the error label before anything is written.
            objOleDbCommand.Parameters.AddWithValue("BehaviorNumber", CShort(txtCustomBehaviorNumber.Text))
            objOleDbCommand.Connection = objOleDbConnection

            ' If any custom row already has the typed number, only its description is changed.
            ' Otherwise the behavior is inserted under the typed number, which need not follow the
            ' Max-based sequence.
            If objOleDbCommand.ExecuteReader.HasRows Then
                BehaviorTableAdapter.UpdateCustomBehavior(txtCustomBehaviorDescription.Text, CShort(txtCustomBehaviorNumber.Text))
            Else
                BehaviorTableAdapter.Insert(CShort(txtCustomBehaviorNumber.Text), "C", txtCustomBehaviorDescription.Text)
            End If

            ' Reloading the Behavior table makes the grid show the new or changed row.
            BehaviorTableAdapter.Fill(Me.BIM_DataDataSet.Behavior)
            objOleDbConnection.Close()
        Else

            BehaviorTableAdapter.Insert(CShort(newbehavior), "C", txtCustomBehaviorDescription.Text)
            BehaviorTableAdapter.Fill(Me.BIM_DataDataSet.Behavior)
            ' Writing the assigned number back shows the user what the new behavior received. If
            ' the indicator box also reads C, a second click then takes the update path instead of
            ' inserting again.
            txtCustomBehaviorNumber.Text = newbehavior.ToString
        End If
        BehaviorBindingSource.Position = pos
        CustomBehaviorDataGridView.Refresh()
        ' Selects the first cell of the last visible row, where a newly added behavior would
        ' normally appear. With no visible rows GetLastRow gives -1, and the row lookup raises an
        ' error that ends at the label.
        CustomBehaviorDataGridView.CurrentCell = CustomBehaviorDataGridView.Rows(CustomBehaviorDataGridView.Rows.GetLastRow(DataGridViewElementStates.Visible)).Cells(0)
        CustomBehaviorDataGridView.Focus()

        tabCustom.Update()
        Exit Sub
ADD_CUSTOMBEHAVIOR_ERR:
        ' Closes the connection only if it was created; an error raised before its creation leaves
        ' it Nothing.
        If objOleDbConnection IsNot Nothing Then objOleDbConnection.Close()
        If Err.Number = 5 Then
            MsgBox(Err.Description)
        Else
            MsgBox(Err.Number & " " & Err.Description)
        End If

    End Sub

    ''' <summary>
    ''' Loads the current behavior into the edit boxes, reading columns by index: 1 is the number, 2
    ''' the custom flag and 3 the description. A custom row fills all three, so Add then updates it.
    ''' A built-in row leaves number and indicator empty and copies only the description, so Add
    ''' saves that text as a new custom behavior with the next free number.
    ''' </summary>
    Private Sub CustomBehaviorDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomBehaviorDataGridView.DoubleClick
        ' With no current row the cast yields Nothing, and the first Item access inside the Try
        ' fails and shows its message.
        Dim oRow As DataRowView = DirectCast(BehaviorBindingSource.Current, DataRowView)
        Try
            If oRow.Item(2).ToString = "C" Then
                txtCustomBehaviorNumber.Text = oRow.Item(1).ToString
                txtCustomBehaviorIndicator.Text = oRow.Item(2).ToString

            Else
                txtCustomBehaviorNumber.Text = ""
                txtCustomBehaviorIndicator.Text = ""
            End If
            txtCustomBehaviorDescription.Text = oRow.Item(3).ToString
            tabCustom.Update()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the double-click, this refuses built-in rows with a message and leaves the boxes as
    ''' they were.
    ''' </summary>
    Private Sub btnEditCustomBehavior_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEditCustomBehavior.Click
        Dim oRow As DataRowView = DirectCast(BehaviorBindingSource.Current, DataRowView)
        On Error GoTo EDIT_CUSTOMBEHAVIOR_ERR
        If oRow.Item(2).ToString <> "C" Then
            MsgBox("Only custom behaviors can be modified.")
            Exit Sub
        End If
        txtCustomBehaviorNumber.Text = oRow.Item(1).ToString
        txtCustomBehaviorIndicator.Text = oRow.Item(2).ToString

        txtCustomBehaviorDescription.Text = oRow.Item(3).ToString
        tabCustom.Update()
        Exit Sub
EDIT_CUSTOMBEHAVIOR_ERR:
        If Err.Number = 5 Then
            MsgBox("Custom Behavior " & CShort(txtCustomBehaviorNumber.Text) & " already exists.  You may edit the existing behavior if necessaary.")

        Else
            MsgBox(Err.Number & " " & Err.Description)
        End If
    End Sub

    ''' <summary>
    ''' Goals are numbered per behavior. The Max query counts only custom goals whose BehaviorID
    ''' equals column 0 of the current behavior row, so with goals 1 and 3 on that behavior the next
    ''' is 4, whatever goals other behaviors hold.
    ''' </summary>
    Private Sub btnAddCustomGoal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddCustomGoal.Click
        Dim oRow As DataRowView = DirectCast(BehaviorBindingSource.Current, DataRowView)
        On Error GoTo ADD_CUSTOMGOAL_ERR
        Dim pos As Integer
        Dim newgoal As Integer
        Dim objOleDbConnection As OleDbConnection
        Dim objOleDbCommand As OleDbCommand

        'find new 'C' goalNumber

        Dim sSQL = " Select Max(GoalNumber) As MaxGoal From Goal where (custom='" + "C" + "') and BehaviorID=" + oRow(0).ToString


        objOleDbConnection = New OleDbConnection()
        objOleDbConnection.ConnectionString = My.MySettings.Default.BIM_DataConnectionString
        objOleDbConnection.Open()
        objOleDbCommand = New OleDbCommand(sSQL, objOleDbConnection)
        If IsDBNull(objOleDbCommand.ExecuteScalar) Then
            newgoal = 1
        Else
            newgoal = CInt(objOleDbCommand.ExecuteScalar) + 1
        End If
        objOleDbConnection.Close()

        ' The position saved and restored is the goal list's, while the owning behavior comes from
        ' BehaviorBindingSource.
        pos = BehaviorGoalBindingSource.Position
        ' Makes the same update-or-insert choice as for behaviors, keyed on goal number together
        ' with the owning behavior.
        If (txtCustomGoalNumber.Text <> "") And UCase(txtCustomGoalIndicator.Text) = "C" Then
            ' is the edited GoalNumber already used by an existing custom goal of this behavior
            ' if so update the existing goal with GoalNumber
            sSQL = "Select GoalNumber From Goal where (custom='" + "C" + "') And (GoalNumber=?) And (BehaviorID=?)"
            objOleDbConnection.ConnectionString = My.MySettings.Default.BIM_DataConnectionString
            objOleDbConnection.Open()
            objOleDbCommand.CommandText = sSQL
            ' Parameters must be added in the order of the ? markers: goal number first, then
            ' BehaviorID.
            objOleDbCommand.Parameters.AddWithValue("GoalNumber", CShort(txtCustomGoalNumber.Text))
            objOleDbCommand.Parameters.AddWithValue("BehaviorID", oRow(0))
            objOleDbCommand.Connection = objOleDbConnection

            ' If this behavior has a custom goal with this number, it is changed through UpdateCustomGoal.
            ' Otherwise the goal is inserted under the typed number.
            If objOleDbCommand.ExecuteReader.HasRows Then
                ' DirectCast to Integer succeeds only if column 0 holds a boxed Integer; any other
                ' numeric type raises an error that goes to the label.
                CustomGoalTableAdapter.UpdateCustomGoal(txtCustomGoalDescription.Text, DirectCast(oRow(0), Integer), CShort(txtCustomGoalNumber.Text))
            Else

                'add new customgoal
                CustomGoalTableAdapter.Insert(DirectCast(oRow(0), Integer), CShort(txtCustomGoalNumber.Text), "C", txtCustomGoalDescription.Text)
            End If
            CustomGoalTableAdapter.Fill(Me.BIM_DataDataSet.Goal)
            objOleDbConnection.Close()
        Else
            ' With no usable number in the boxes, the description becomes a new custom goal of the
            ' current behavior under the computed number.
            CustomGoalTableAdapter.Insert(DirectCast(oRow(0), Integer), CShort(newgoal), "C", txtCustomGoalDescription.Text)
            CustomGoalTableAdapter.Fill(Me.BIM_DataDataSet.Goal)
            txtCustomGoalNumber.Text = newgoal.ToString
        End If

        BehaviorGoalBindingSource.Position = pos
        GoalDataGridView.Refresh()

        ' Assigning CurrentCell raises the grid's CellEnter when the cell changes, and that
        ' handler blanks the goal boxes, including the number just written.
        GoalDataGridView.CurrentCell = GoalDataGridView.Rows(GoalDataGridView.Rows.GetLastRow(DataGridViewElementStates.Visible)).Cells(0)
        GoalDataGridView.Focus()

        tabCustom.Update()
        Exit Sub
ADD_CUSTOMGOAL_ERR:
        ' The connection is closed only if it was created. The Nothing test matters because an
        ' error before its creation would otherwise fail again here.
        If objOleDbConnection IsNot Nothing Then objOleDbConnection.Close()
        If Err.Number = 5 Then
            MsgBox(Err.Description)
        Else
            MsgBox(Err.Number & " " & Err.Description)
        End If
    End Sub

    ''' <summary>
    ''' Goal rows use their own column layout: 2 is the number, 3 the custom flag and 4 the
    ''' description.
    ''' </summary>
    Private Sub btnEditCustomGoal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEditCustomGoal.Click
        Dim oRow As DataRowView = DirectCast(BehaviorGoalBindingSource.Current, DataRowView)
        On Error GoTo EDIT_CUSTOMGOAL_ERR
        If oRow.Item(3).ToString <> "C" Then
            MsgBox("Only custom goals can be modified.")
            Exit Sub
        End If
        txtCustomGoalNumber.Text = oRow.Item(2).ToString
        txtCustomGoalIndicator.Text = oRow.Item(3).ToString
        txtCustomGoalDescription.Text = oRow.Item(4).ToString

        Exit Sub
EDIT_CUSTOMGOAL_ERR:
        If Err.Number = 5 Then
            MsgBox("Custom Goal " & txtCustomGoalNumber.Text & " already exists.  You may edit the existing goal if necessaary.")

        Else
            MsgBox(Err.Number & " " & Err.Description)
        End If
    End Sub
    ''' <summary>
    ''' Applies the double-click rule from behaviors to goals. A custom goal fills all boxes for
    ''' updating, and a built-in goal supplies only its description as a template for a new custom
    ''' goal.
    ''' </summary>
    Private Sub GoalDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GoalDataGridView.DoubleClick
        Dim oRow As DataRowView = DirectCast(BehaviorGoalBindingSource.Current, DataRowView)
        On Error GoTo UPDATE_GOAL_ERR
        If oRow.Item(3).ToString <> "C" Then
            txtCustomGoalNumber.Text = ""
            txtCustomGoalIndicator.Text = ""
            txtCustomGoalDescription.Text = oRow.Item(4).ToString
            Exit Sub
        End If
        txtCustomGoalNumber.Text = oRow.Item(2).ToString
        txtCustomGoalIndicator.Text = oRow.Item(3).ToString
        txtCustomGoalDescription.Text = oRow.Item(4).ToString
        Exit Sub
UPDATE_GOAL_ERR:
        MsgBox(Err.Number & " " & Err.Description)
    End Sub
    ''' <summary>
    ''' Entering any goal cell blanks the edit boxes, so a number left from another row is not
    ''' applied to a different goal. A click raises this before DoubleClick, so a double-click still
    ''' ends with the boxes filled.
    ''' </summary>
    Private Sub GoalDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GoalDataGridView.CellEnter
        Try
            txtCustomGoalNumber.Text = ""
            txtCustomGoalIndicator.Text = ""
            txtCustomGoalDescription.Text = ""
            pgeCustomGoals.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Focus arriving on the goals page also clears the boxes. Me.Refresh repaints the whole form,
    ''' not only the page.
    ''' </summary>
    Private Sub pgeCustomGoals_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pgeCustomGoals.Enter
        Try
            txtCustomGoalNumber.Text = ""
            txtCustomGoalIndicator.Text = ""
            txtCustomGoalDescription.Text = ""
            Me.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Objectives follow the goal scheme. Numbers come from the highest custom objective of the
    ''' current behavior (column 0 of BehaviorBindingSource), plus one, or 1 when that behavior has
    ''' none.
    ''' </summary>
    Private Sub btnAddCustomObjective_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddCustomObjective.Click
        Dim oRow As DataRowView = DirectCast(BehaviorBindingSource.Current, DataRowView)
        On Error GoTo ADD_CUSTOMOBJECTIVE_ERR

        Dim pos As Integer
        Dim newobj As Integer
        Dim objOleDbConnection As OleDbConnection
        Dim objOleDbCommand As OleDbCommand

        'find new 'C' ObjectiveNumber

        Dim sSQL = " Select Max(ObjectiveNumber) As MaxObjective From Objective where (custom='" + "C" + "') and BehaviorID=" + oRow(0).ToString

        objOleDbConnection = New OleDbConnection()
        objOleDbConnection.ConnectionString = My.MySettings.Default.BIM_DataConnectionString
        objOleDbConnection.Open()
        objOleDbCommand = New OleDbCommand(sSQL, objOleDbConnection)
        If IsDBNull(objOleDbCommand.ExecuteScalar) Then
            newobj = 1
        Else
            newobj = CInt(objOleDbCommand.ExecuteScalar) + 1
        End If
        objOleDbConnection.Close()

        pos = BehaviorObjectiveBindingSource.Position
        ' Updates the matching custom objective of this behavior when the boxes name one;
        ' otherwise inserts under the typed number.
        If (txtCustomObjectiveNumber.Text <> "") And UCase(txtCustomObjectiveIndicator.Text) = "C" Then
            ' is the edited ObjectiveNumber already used by an existing custom Objective of this behavior
            '  If so update the existing objective
            sSQL = "Select ObjectiveNumber From Objective where (custom='" + "C" + "') And (ObjectiveNumber=?) And (BehaviorID=?)"
            objOleDbConnection.ConnectionString = My.MySettings.Default.BIM_DataConnectionString
            objOleDbConnection.Open()
            objOleDbCommand.CommandText = sSQL
            ' Objective number must come before BehaviorID to match the positional ? markers.
            objOleDbCommand.Parameters.AddWithValue("ObjectiveNumber", CShort(txtCustomObjectiveNumber.Text))
            objOleDbCommand.Parameters.AddWithValue("BehaviorID", oRow(0))
            objOleDbCommand.Connection = objOleDbConnection

            ' If this behavior has a custom objective with this number, it is changed through
            ' UpdateCustomObjective. Otherwise the objective is inserted under the typed number.
            If objOleDbCommand.ExecuteReader.HasRows Then
                CustomObjectiveTableAdapter.UpdateCustomObjective(txtCustomObjectiveDescription.Text, DirectCast(oRow(0), Integer), CShort(txtCustomObjectiveNumber.Text))
            Else
                CustomObjectiveTableAdapter.Insert(DirectCast(oRow(0), Integer), CShort(txtCustomObjectiveNumber.Text), "C", txtCustomObjectiveDescription.Text)
            End If
            CustomObjectiveTableAdapter.Fill(Me.BIM_DataDataSet.Objective)
            objOleDbConnection.Close()
        Else

            ' Without a typed custom number, the objective is inserted under the computed number,
            ' which is then shown in the box.
            CustomObjectiveTableAdapter.Insert(DirectCast(oRow(0), Integer), CShort(newobj), "C", txtCustomObjectiveDescription.Text)
            CustomObjectiveTableAdapter.Fill(Me.BIM_DataDataSet.Objective)
            txtCustomObjectiveNumber.Text = newobj.ToString
        End If

        BehaviorObjectiveBindingSource.Position = pos
        ObjectiveDataGridView.Refresh()

        ' Moving to the last visible row raises ObjectiveDataGridView's CellEnter when the cell
        ' changes, which clears the objective boxes.
        ObjectiveDataGridView.CurrentCell = ObjectiveDataGridView.Rows(ObjectiveDataGridView.Rows.GetLastRow(DataGridViewElementStates.Visible)).Cells(0)
        ObjectiveDataGridView.Focus()
        tabCustom.Update()
        Exit Sub
ADD_CUSTOMOBJECTIVE_ERR:
        ' Error 5 shows its description alone; other errors show the number first.
        If objOleDbConnection IsNot Nothing Then objOleDbConnection.Close()
        If Err.Number = 5 Then
            MsgBox(Err.Description)
        Else
            MsgBox(Err.Number & " " & Err.Description)
        End If
    End Sub

    ''' <summary>
    ''' Objective rows read their columns like goals: 2 is the number, 3 the flag and 4 the
    ''' description. Built-in rows are refused.
    ''' </summary>
    Private Sub btnEditCustomObjective_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEditCustomObjective.Click
        Dim oRow As DataRowView = DirectCast(BehaviorObjectiveBindingSource.Current, DataRowView)
        On Error GoTo EDIT_CUSTOMOBJECTIVE_ERR
        If oRow.Item(3).ToString <> "C" Then
            MsgBox("Only custom Objectives can be modified.")
            Exit Sub
        End If
        txtCustomObjectiveNumber.Text = oRow.Item(2).ToString
        txtCustomObjectiveIndicator.Text = oRow.Item(3).ToString
        txtCustomObjectiveDescription.Text = oRow.Item(4).ToString
        Exit Sub
EDIT_CUSTOMOBJECTIVE_ERR:
        If Err.Number = 5 Then
            MsgBox("Custom Objective " & txtCustomObjectiveNumber.Text & " already exists.  You may edit the existing Objective if necessaary.")

        Else
            MsgBox(Err.Number & " " & Err.Description)
        End If
    End Sub
    ''' <summary>
    ''' A built-in objective supplies only its description as a template, and a custom one fills all
    ''' boxes for an update.
    ''' </summary>
    Private Sub ObjectiveDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ObjectiveDataGridView.DoubleClick
        Dim oRow As DataRowView = DirectCast(BehaviorObjectiveBindingSource.Current, DataRowView)
        On Error GoTo UPDATE_OBJECTIVE_ERR
        If oRow.Item(3).ToString <> "C" Then
            txtCustomObjectiveNumber.Text = ""
            txtCustomObjectiveIndicator.Text = ""
            txtCustomObjectiveDescription.Text = oRow.Item(4).ToString
            Exit Sub
        End If
        txtCustomObjectiveNumber.Text = oRow.Item(2).ToString
        txtCustomObjectiveIndicator.Text = oRow.Item(3).ToString
        txtCustomObjectiveDescription.Text = oRow.Item(4).ToString
        Exit Sub
UPDATE_OBJECTIVE_ERR:
        MsgBox(Err.Number & " " & Err.Description)

    End Sub
    ''' <summary>
    ''' Blanks the objective boxes whenever a cell is entered, and refreshes only the objectives
    ''' page.
    ''' </summary>
    Private Sub ObjectiveDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ObjectiveDataGridView.CellEnter
        Try
            txtCustomObjectiveNumber.Text = ""
            txtCustomObjectiveIndicator.Text = ""
            txtCustomObjectiveDescription.Text = ""
            pgeCustomObjectives.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


End Class
