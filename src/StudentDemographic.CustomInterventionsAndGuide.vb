' Handlers on the student demographic form that maintain custom interventions: entering a tab page
' or grid cell clears the entry boxes, selecting a row copies it into them, and Add saves it
' against the current behavior. Add looks up the highest custom number for that behavior over its
' own OleDb connection, then updates, inserts under the typed number, or inserts under the next
' free number, and finally refills the Intervention table. Leave and selection handlers store
' binding positions in the shared fields currentBehaviorPos and currentInterventionPos. A guide
' button opens the help PDF in a searched-for Acrobat Reader.
Imports System.IO
Imports System.Data.OleDb


Partial Public Class StudentDemographic
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Entering the custom objectives page empties its three entry boxes so nothing from an earlier
    ''' selection carries over.
    ''' </summary>
    Private Sub pgeCustomObjectives_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pgeCustomObjectives.Enter
        Try

            txtCustomObjectiveNumber.Text = ""
            txtCustomObjectiveIndicator.Text = ""
            txtCustomObjectiveDescription.Text = ""

            Me.Refresh()


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnAddCustomIntervention_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustomIntervention.Click
        Dim currentBehaviorRow As DataRowView
        ' Item(0) of the current behavior row is used as the BehaviorID in every query and insert
        ' below.
        currentBehaviorRow = BehaviorBindingSource.Current


        On Error GoTo ErrorHandler
        Dim i, nextCustomIntervention As Integer
        Dim QueryCheckString As String
        Dim NewConnection As OleDbConnection
        Dim selectMaxIntervention As OleDbCommand

        ' OleDb parameters bind by position, so the values must be added in the order of the
        ' question marks.
        QueryCheckString = " Select Max(InterventionNumber) As MaxIntervention From Intervention where (custom='C') and BehaviorID=?"

        NewConnection = New OleDbConnection
        NewConnection.ConnectionString = My.Settings.BIM_DataConnectionString
        NewConnection.Open()
        selectMaxIntervention = New OleDbCommand(QueryCheckString, NewConnection)
        selectMaxIntervention.Parameters.AddWithValue("@BehaviorID", currentBehaviorRow.Item(0))

        ' Max over no matching rows gives DBNull, so a behavior with no custom interventions
        ' starts at 1; an existing maximum of 3 gives 4.
        If IsDBNull(selectMaxIntervention.ExecuteScalar) Then
            nextCustomIntervention = 1
        Else

            nextCustomIntervention = CInt(selectMaxIntervention.ExecuteScalar) + 1

        End If
        NewConnection.Close()


        ' Refilling the table can move the binding, so the position is saved here and restored
        ' after the save.
        i = BehaviorInterventionBindingSource.Position

        ' Both tests are evaluated; only a typed number together with indicator C (any case) takes
        ' the update-or-insert path, otherwise a new row is inserted under nextCustomIntervention.
        If txtCustomInterventionNumber.Text <> "" And UCase(txtCustomInterventionIndicator.Text) = "C" Then

            QueryCheckString = "Select InterventionNumber From Intervention where (custom='C') And (InterventionNumber=?) And (BehaviorID=?)"

            ' The closed connection object is reopened for the existence check.
            NewConnection.ConnectionString = My.Settings.BIM_DataConnectionString
            NewConnection.Open()

            selectMaxIntervention.CommandText = QueryCheckString
            selectMaxIntervention.Connection = NewConnection
            ' The command is reused, so the old BehaviorID parameter is cleared before the two new
            ' ones are added in question-mark order.
            selectMaxIntervention.Parameters.Clear()
            ' Text that will not convert to Short raises an error and jumps to ErrorHandler.
            selectMaxIntervention.Parameters.AddWithValue("@InterventionNumber", CShort(txtCustomInterventionNumber.Text))
            selectMaxIntervention.Parameters.AddWithValue("@BehaviorID", currentBehaviorRow.Item(0))

            Dim CustomResults As OleDbDataReader

            CustomResults = selectMaxIntervention.ExecuteReader()

            ' A number this behavior already has is updated in place, and an unknown one is inserted
            ' under the number typed.
            If CustomResults.HasRows Then
                CustomInterventionTableAdapter.UpdateCustomIntervention(txtCustomInterventionDescription.Text, currentBehaviorRow.Item(0), txtCustomInterventionNumber.Text)
            Else
                CustomInterventionTableAdapter.Insert(currentBehaviorRow.Item(0), txtCustomInterventionNumber.Text, "C", txtCustomInterventionDescription.Text)
            End If

            ' Refilling the dataset makes the grid show the updated or inserted row.
            Me.CustomInterventionTableAdapter.Fill(Me.BIM_DataDataSet.Intervention)

            NewConnection.Close()

        Else
            CustomInterventionTableAdapter.Insert(currentBehaviorRow.Item(0), nextCustomIntervention, "C", txtCustomInterventionDescription.Text)
            Me.CustomInterventionTableAdapter.Fill(Me.BIM_DataDataSet.Intervention)
            ' The number just assigned is written back, so a second Add with indicator C updates
            ' this row instead of inserting again.
            txtCustomInterventionNumber.Text = nextCustomIntervention.ToString
        End If
        BehaviorInterventionBindingSource.Position = i

        InterventionDataGridView.Refresh()

        ' Moves the current cell to the first cell of the last visible grid row, then gives the
        ' grid focus.
        InterventionDataGridView.CurrentCell = InterventionDataGridView.Rows(InterventionDataGridView.Rows.GetLastRow(DataGridViewElementStates.Visible)).Cells(0)

        InterventionDataGridView.Focus()
        tabCustom.Update()

        Exit Sub

ErrorHandler:
        ' Closes the connection if the error came after it was opened.
        If NewConnection IsNot Nothing Then NewConnection.Close()
        If Err.Number = 5 Then
            MsgBox(Err.Number & " " & Err.Description)
        Else
            MsgBox(Err.Number & " " & Err.Description)
        End If
    End Sub

    Private Sub btnEditCustomIntervention_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditCustomIntervention.Click
        Dim currentInterventionRowView As DataRowView
        currentInterventionRowView = BehaviorInterventionBindingSource.Current

        On Error GoTo ErrorHandler

        ' Columns 2, 3 and 4 hold the number, the custom indicator and the description; only rows
        ' marked C are loaded for editing.
        If currentInterventionRowView.Item(3).ToString() <> "C" Then
            MsgBox("Only custom Interventions can be modified.")
        Else
            txtCustomInterventionNumber.Text = currentInterventionRowView.Item(2).ToString()
            txtCustomInterventionIndicator.Text = currentInterventionRowView.Item(3).ToString()
            txtCustomInterventionDescription.Text = currentInterventionRowView.Item(4).ToString()
        End If

        Exit Sub

ErrorHandler:
        If Err.Number = 5 Then
            ' Runtime error 5 gets its own message; any other error shows its number and
            ' description.
            MsgBox("Custom Intervention " & txtCustomInterventionNumber.Text & " already exists.  You may edit the existing Intervention if necessaary.")
        Else
            MsgBox(Err.Number & " " & Err.Description)
        End If

    End Sub

    Private Sub InterventionDataGridView_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InterventionDataGridView.DoubleClick
        Dim currentInterventionRowView As DataRowView
        currentInterventionRowView = BehaviorInterventionBindingSource.Current

        On Error GoTo ErrorHandler

        ' For a non-custom row only the description is copied and the number is blanked, so Add
        ' then inserts it as a new custom intervention under the next number.
        If currentInterventionRowView.Item(3).ToString() <> "C" Then
            txtCustomInterventionNumber.Text = ""
            txtCustomInterventionIndicator.Text = ""
            txtCustomInterventionDescription.Text = currentInterventionRowView.Item(4).ToString()
        Else
            txtCustomInterventionNumber.Text = currentInterventionRowView.Item(2).ToString()
            txtCustomInterventionIndicator.Text = currentInterventionRowView.Item(3).ToString()
            txtCustomInterventionDescription.Text = currentInterventionRowView.Item(4).ToString()
        End If



        Exit Sub

ErrorHandler:
        MsgBox(Err.Number & " " & Err.Description)
    End Sub

    ''' <summary>
    ''' Moving to any cell clears the boxes, so values appear only after a double-click or Edit.
    ''' </summary>
    Private Sub InterventionDataGridView_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InterventionDataGridView.CellEnter
        Try

            txtCustomInterventionNumber.Text = ""
            txtCustomInterventionIndicator.Text = ""
            txtCustomInterventionDescription.Text = ""

            pgeCustomInterventions.Refresh()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub pgeCustomInterventions_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pgeCustomInterventions.Enter
        Try

            txtCustomInterventionNumber.Text = ""
            txtCustomInterventionIndicator.Text = ""
            txtCustomInterventionDescription.Text = ""

            Me.Refresh()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub pgeStudentBehaviors_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pgeStudentBehaviors.Leave
        ' Leaving any of the four student pages records the student behavior position in the
        ' shared field currentBehaviorPos.
        currentBehaviorPos = Me.StudentBehaviorBindingSource.Position

    End Sub

    Private Sub pgeStudentGoal_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pgeStudentGoal.Leave
        currentBehaviorPos = Me.StudentBehaviorBindingSource.Position
    End Sub

    Private Sub pgeStudentObjective_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pgeStudentObjective.Leave
        currentBehaviorPos = Me.StudentBehaviorBindingSource.Position
    End Sub

    Private Sub pgeStudentIntervention_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pgeStudentIntervention.Leave
        currentBehaviorPos = Me.StudentBehaviorBindingSource.Position
    End Sub

    Private Sub dgvStudentInterventionOnStudentHistory_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvStudentInterventionOnStudentHistory.SelectionChanged
        ' Keeps currentInterventionPos in step with the selected row of the history grid.
        currentInterventionPos = Me.StudentBehaviorStudentInterventionBindingSource.Position

    End Sub

    Private Sub btnUsersGuide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUsersGuide.Click
        Dim acrobat, path As String

        Try
            ' appPath is prefixed, so the help file is looked up under the application folder.
            path = appPath & "\Help\DEMO_Help.pdf"

            ' Every subfolder is searched and the first AcroRd32.exe found is used; a missing top
            ' folder throws DirectoryNotFoundException, caught below.
            If My.Computer.FileSystem.GetFiles("c:\program files\adobe\", FileIO.SearchOption.SearchAllSubDirectories, "AcroRd32.exe").Count > 0 Then
                acrobat = My.Computer.FileSystem.GetFiles("c:\program files\adobe\", FileIO.SearchOption.SearchAllSubDirectories, "AcroRd32.exe")(0).ToString

                ' The PDF path is wrapped in quotes so spaces survive the command line, and Wait
                ' False lets the form continue at once.
                Shell(acrobat & " " & """" & path & """", AppWinStyle.NormalFocus, False)

            Else
                MsgBox("Acrobat Reader not found, please install.")
            End If

        Catch ex As IO.DirectoryNotFoundException
            MsgBox("Acrobat Reader not found, please install.")
        Catch exn As System.NullReferenceException
            ' A NullReferenceException here is reported as no form selected.
            MsgBox("Please select a form.")
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    Private Sub btnReturnToStudentBehaviorFromInterventions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturnToStudentBehaviorFromInterventions.Click
        Try

            ' Switching SelectedTab raises this page's Leave handler, which records the behavior
            ' position.
            tabBIM.SelectedTab = pgeStudentBehaviors

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub InterventionDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InterventionDataGridView.CellContentClick
    End Sub
End Class
