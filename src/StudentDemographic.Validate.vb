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
End Class
