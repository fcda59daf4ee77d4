''' <summary>
''' A TabPage whose Enter is raised only when the focus comes in from outside it. Mono raises Enter
''' on the nearest common parent of the control losing and the control taking the focus as well, so
''' a page's Enter would run again on every move between its own controls.
''' </summary>
Public Class EnterFromOutsideTabPage
    Inherits TabPage

    Private _entered As Boolean

    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        If EnterFromOutside.FirstEnter(_entered) Then MyBase.OnEnter(e)
    End Sub

    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        _entered = False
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
