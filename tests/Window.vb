Imports System.Reflection
Imports System.Windows.Forms
Imports DEMO

''' <summary>
''' Opens the main window as the program does, on a fresh database, and answers its modal
''' messages: a WinForms timer records the text of each open message box or dialog and closes it
''' with the wanted answer (Yes or No for a question, OK otherwise).
''' </summary>
Public Class Window
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.Yes
    Public Form As StudentDemographic
    Private ReadOnly handled As New HashSet(Of Form)
    Private WithEvents answering As New Timer With {.Interval = 40}

    Public Sub New()
        DataFolder.Fresh()
        answering.Start()
    End Sub

    Public Function Open() As StudentDemographic
        Form = New StudentDemographic()
        Form.Show()
        Application.DoEvents()
        Return Form
    End Function

    ''' <summary>What the report window that the program opened shows.</summary>
    Public Function Report() As String
        Dim preview As ReportPreview = Application.OpenForms.OfType(Of ReportPreview)().Last()
        Return preview.CrystalReportViewer1.Text
    End Function

    Public Function Find(Of T As Control)(ByVal name As String) As T
        Return CType(Form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Shows a page as a click on its tab does, with the focus inside it.</summary>
    Public Sub Show(ByVal page As TabPage)
        Form.tabBIM.SelectedTab = page
        If Form.tabBIM.SelectedTab Is page AndAlso Not page.ContainsFocus Then page.SelectNextControl(page, True, True, True, True)
        Application.DoEvents()
    End Sub

    ''' <summary>Moves the focus, and lets the window raise its Leave and Enter events.</summary>
    Public Sub Focus(ByVal control As Control)
        control.Focus()
        For wait As Integer = 1 To 5
            Threading.Thread.Sleep(20)
            Application.DoEvents()
        Next
    End Sub

    Public Sub Type(ByVal box As Control, ByVal text As String)
        Focus(box)
        box.Text = text
    End Sub

    ''' <summary>
    ''' Clicks the middle of a control, or of an area of it, and types, as a user does: real input
    ''' through the X server (xdotool).
    ''' </summary>
    Public Sub ClickAndType(ByVal control As Control, ByVal text As String, Optional ByVal area As Drawing.Rectangle = Nothing)
        If area.IsEmpty Then area = control.ClientRectangle
        Dim middle = control.PointToScreen(New Drawing.Point(area.X + area.Width \ 2, area.Y + area.Height \ 2))
        Dim command = String.Format("mousemove --sync {0} {1} click 1 sleep 0.3 type --delay 30 ""{2}""", middle.X, middle.Y, text)
        Using run = Process.Start(New ProcessStartInfo("xdotool", command) With {.UseShellExecute = False})
            ' As the program's message loop does: the waiting messages, then Idle.
            Do
                Application.DoEvents()
                Application.RaiseIdle(EventArgs.Empty)
                Threading.Thread.Sleep(10)
            Loop Until run.HasExited
        End Using
        Application.DoEvents()
        Application.RaiseIdle(EventArgs.Empty)
    End Sub

    Public Sub Pick(ByVal grid As DataGridView, ByVal ParamArray rows() As Integer)
        grid.ClearSelection()
        grid.CurrentCell = grid.Rows(rows(0)).Cells(0)
        For Each row As Integer In rows
            grid.Rows(row).Selected = True
        Next
        Application.DoEvents()
    End Sub

    Private Sub Answer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles answering.Tick
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If open Is Form OrElse Not open.Modal OrElse handled.Contains(open) Then Continue For
            handled.Add(open)
            Dim text As FieldInfo = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text Is Nothing Then
                Messages.Add(open.Text)
                open.DialogResult = DialogResult.OK
            Else
                Messages.Add(CStr(text.GetValue(open)))
                Dim buttons As FieldInfo = open.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance)
                open.DialogResult = If(CType(buttons.GetValue(open), MessageBoxButtons) = MessageBoxButtons.YesNo, Answer, DialogResult.OK)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
            open.Close()
        Next
        answering.Dispose()
    End Sub
End Class
