''' <summary>
''' A TabPage whose Enter is raised only when the focus comes in from outside it. Mono raises Enter
''' on the nearest common parent of the control losing and the control taking the focus as well, so
''' a page's Enter would run again on every move between its own controls. Mono also raises a
''' page's Enter while its TabControl changes pages, before it shows the page; a handler that sends
''' the user to another page then leaves the first page shown under the other's tab. This one's
''' Enter waits until the page shows, as on .NET.
''' </summary>
Public Class EnterFromOutsideTabPage
    Inherits TabPage

    Private _entered As Boolean
    Private _waitingEnter As EventArgs

    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        If Not EnterFromOutside.FirstEnter(_entered) Then Return
        If Visible Then MyBase.OnEnter(e) Else _waitingEnter = e
    End Sub

    Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
        MyBase.OnVisibleChanged(e)
        Dim waiting As EventArgs = _waitingEnter
        If Visible AndAlso waiting IsNot Nothing Then
            _waitingEnter = Nothing
            MyBase.OnEnter(waiting)
        End If
    End Sub

    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        _entered = False
        _waitingEnter = Nothing
        MyBase.OnLeave(e)
    End Sub
End Class

''' <summary>A Panel whose Enter is raised only when the focus comes in from outside it, as above.</summary>
Public Class EnterFromOutsidePanel
    Inherits Panel

    Private _entered As Boolean

    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        If EnterFromOutside.FirstEnter(_entered) Then MyBase.OnEnter(e)
    End Sub

    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        _entered = False
        MyBase.OnLeave(e)
    End Sub
End Class

Friend Module EnterFromOutside
    ''' <summary>True for the first Enter since the last Leave; marks the control as entered.</summary>
    Friend Function FirstEnter(ByRef entered As Boolean) As Boolean
        FirstEnter = Not entered
        entered = True
    End Function
End Module
