''' <summary>
''' A fixed-size About dialog whose four labels are filled from the assembly's product name,
''' version, company and description when the form loads. The constructor builds and places every
''' control in code. The OK button is both the accept and the cancel button, so Enter and Escape
''' each close the dialog with DialogResult.OK.
''' </summary>
Public NotInheritable Class AboutBox
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelProductName As New Label
    Friend WithEvents LabelVersion As New Label
    Friend WithEvents LabelCompanyName As New Label
    Friend WithEvents LabelDescription As New Label
    Friend WithEvents OKButton As New Button

    Public Sub New()
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(520, 170)
        Dim top As Integer = 12
        ' Stacks the labels 26 pixels apart from y = 12, so they sit at 12, 38, 64 and 90, all
        ' above the button at y = 135.
        For Each line As Label In New Label() {LabelProductName, LabelVersion, LabelCompanyName, LabelDescription}
            line.AutoSize = True
            line.Location = New Point(12, top)
            Me.Controls.Add(line)
            top += 26
        Next
        Me.OKButton.Text = "OK"
        Me.OKButton.DialogResult = DialogResult.OK
        Me.OKButton.Location = New Point(433, 135)
        Me.Controls.Add(Me.OKButton)
        Me.AcceptButton = Me.OKButton
        Me.CancelButton = Me.OKButton
    End Sub

    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.ProductName
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = "Version " & My.Application.Info.Version.ToString
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.LabelDescription.Text = My.Application.Info.Description
    End Sub
End Class
