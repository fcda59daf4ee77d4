Partial Public Class StudentDemographic

    ''' <summary>The control the user was in when the window was last idle.</summary>
    Private editedControl As Control

    ''' <summary>
    ''' Validates the focused control, and in a Leave handler the one just left, as
    ''' ContainerControl.Validate does on .NET, so that what was typed into it reaches its row
    ''' before a save. Mono's ContainerControl.Validate does nothing, and validates a control that
    ''' was left only after the Leave handlers.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        For Each control As Control In New Control() {Me.ActiveControl, editedControl}.Distinct()
            If control IsNot Nothing Then
                For Each binding As Binding In control.DataBindings
                    binding.WriteValue()
                Next
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Writes the age boxes into the student with a written date. The date handlers set them in
    ''' code, which .NET's EndEdit writes and Mono's does not.
    ''' </summary>
    Private Sub DateWritten(ByVal sender As Object, ByVal e As BindingCompleteEventArgs)
        If e.BindingCompleteContext = BindingCompleteContext.DataSourceUpdate Then
            For Each box As TextBox In {txtAgeYears, txtAgeMonths, txtAgeDays}
                box.DataBindings(0).WriteValue()
            Next
        End If
    End Sub

    ''' <summary>An empty age box is no age, as .NET parses it; Mono fails, and refuses to close the window.</summary>
    Private Sub EmptyAgeIsNull(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If CStr(e.Value) = "" Then e.Value = DBNull.Value
    End Sub

    ''' <summary>
    ''' Shows in the Student ID box the number that the database gives a saved student, and empties
    ''' the boxes when no student is left, as .NET does. Mono's CurrencyManager passes a change of an
    ''' item on to its bindings only while it edits it, and its bindings leave the last values.
    ''' </summary>
    Private Sub StudentChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles StudentBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemChanged AndAlso e.NewIndex = StudentBindingSource.Position Then txtStudentID.DataBindings(0).ReadValue()
        If StudentBindingSource.Count = 0 Then
            For Each binding As Binding In StudentBindingSource.CurrencyManager.Bindings
                If binding.PropertyName = "Text" Then binding.Control.Text = ""
            Next
        End If
    End Sub

    ''' <summary>
    ''' Gives the grids of the student's behaviors a current row when the first behavior is added, as
    ''' .NET does. Mono's CurrencyManager moves onto an item added to an empty list before its grids
    ''' hold the row, so they keep none.
    ''' </summary>
    Private Sub FirstBehaviorAdded(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles StudentBehaviorBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso StudentBehaviorBindingSource.Count = 1 Then StudentBehaviorBindingSource.ResetBindings(False)
    End Sub

    ''' <summary>
    ''' Mono moves the focus on a mouse press before the pressed control takes the mouse; where a
    ''' Leave or Enter handler calls DoEvents, the release is handled first, the control keeps the
    ''' mouse, and the next click elsewhere goes to it. Whenever the window is idle with no button
    ''' down, no control keeps the mouse; and the control the user is in is kept for Validate.
    ''' </summary>
    Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
        MyBase.OnHandleCreated(e)
        AddHandler Application.Idle, AddressOf ReleaseMouse
    End Sub

    Protected Overrides Sub OnHandleDestroyed(ByVal e As EventArgs)
        RemoveHandler Application.Idle, AddressOf ReleaseMouse
        MyBase.OnHandleDestroyed(e)
    End Sub

    Private Sub ReleaseMouse(ByVal sender As Object, ByVal e As EventArgs)
        editedControl = Me.ActiveControl
        If Control.MouseButtons = MouseButtons.None Then ReleaseMouse(Me)
    End Sub

    Private Sub ReleaseMouse(ByVal parent As Control)
        For Each child As Control In parent.Controls
            If child.Capture Then child.Capture = False
            ReleaseMouse(child)
        Next
    End Sub

    ''' <summary>
    ''' Ends the program's message loop once the main window is disposed. Mono's DoEvents, which a
    ''' grid's handler calls while the window is disposed, takes the message that ends the loop and
    ''' drops it, where .NET posts it again; the program then kept running with no window. The
    ''' message is posted again through the application's context, no longer naming the window.
    ''' </summary>
    Private Sub WindowDisposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        Dim context As ApplicationContext = My.Application.ApplicationContext
        If context.MainForm Is Me Then
            context.MainForm = Nothing
            context.ExitThread()
        End If
    End Sub
End Class
