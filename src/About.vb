''' <summary>
''' Shows a small fixed About dialog with the program name and the application's three-part version,
''' for example "E++ v1.4.2", plus an OK button. OK hides the form rather than closing it, so the
''' same form and its version label stay available to the update check.
''' </summary>
Public Class About
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelVersion As New Label With {.AutoSize = True, .Location = New Point(20, 20), .Font = New Font("Arial", 14)}
    Friend WithEvents ButtonOK As New Button With {.Text = "OK", .Location = New Point(120, 70), .DialogResult = DialogResult.OK}

    Public Sub New()
        Text = "About"
        ClientSize = New Size(300, 110)
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        StartPosition = FormStartPosition.CenterParent
        ' The update check compares this text, less "E++ v", with the latest version.
        LabelVersion.Text = "E++ v" & My.Application.Info.Version.ToString(3)
        Controls.AddRange(New Control() {LabelVersion, ButtonOK})
        AcceptButton = ButtonOK
    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        Me.Hide()
    End Sub
End Class
