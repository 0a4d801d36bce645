''' <summary>
''' Builds a go-to-line dialog in code: a text box and a Go button, which Enter triggers as the
''' AcceptButton. Go accepts only a whole number of 1 or more, passes it to FormMain.GotoLine, hides
''' the form so the instance can be shown again, then calls FormMain.EditorFocus.
''' </summary>
Public Class GotoLineForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents LineNumber As New TextBox With {.Location = New Point(12, 12), .Width = 150}
    Friend WithEvents ButtonGo As New Button With {.Text = "Go", .Location = New Point(170, 10)}

    Public Sub New()
        Text = "Go To Line"
        ClientSize = New Size(260, 45)
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        StartPosition = FormStartPosition.CenterParent
        Controls.AddRange(New Control() {LineNumber, ButtonGo})
        AcceptButton = ButtonGo
    End Sub

    Private Sub ButtonGo_Click(sender As Object, e As EventArgs) Handles ButtonGo.Click
        Dim Line As Integer
        If Not Integer.TryParse(Trim(LineNumber.Text), Line) OrElse Line < 1 Then
            MsgBox("Please enter a line number.")
            Return
        End If
        FormMain.GotoLine(Line)
        Me.Hide()
        FormMain.EditorFocus()
    End Sub
End Class
