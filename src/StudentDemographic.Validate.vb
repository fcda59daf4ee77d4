Partial Public Class StudentDemographic

    ''' <summary>
    ''' Validates the focused control, as ContainerControl.Validate does on .NET, so that what was
    ''' typed into it reaches its row before a save. Mono's ContainerControl.Validate does nothing.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        If Me.ActiveControl IsNot Nothing Then
            For Each binding As Binding In Me.ActiveControl.DataBindings
                binding.WriteValue()
            Next
        End If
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
End Class
