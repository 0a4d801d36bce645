' Clicking Character100 inserts a non-breaking space entity into the main editor; hovering
' highlights it, and loading or closing hands focus back to the editor.
Partial Public Class Character
    Inherits System.Windows.Forms.Form

    Private Sub Character100_Click(sender As Object, e As EventArgs) Handles Character100.Click
        FormMain.InsertCode("&nbsp;")
    End Sub

    Private Sub Character100_MouseEnter(sender As Object, e As EventArgs) Handles Character100.MouseEnter
        Character100.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character100_MouseLeave(sender As Object, e As EventArgs) Handles Character100.MouseLeave
        Character100.BackColor = Color.White
    End Sub

    Private Sub LabelClose_Click(sender As Object, e As EventArgs) Handles LabelClose.Click
        Me.Hide()
        ' Focus goes to the main form before its editor so that the editor receives the next
        ' keystrokes.
        FormMain.Focus()
        FormMain.EditorFocus()
    End Sub


    Private Sub Character_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FormMain.Focus()
        FormMain.EditorFocus()
    End Sub

End Class
