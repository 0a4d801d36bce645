''' <summary>
''' Passes the typed file name, folder name and password to FormMain.SaveOnline, then hides this
''' form and returns focus to the editor.
''' </summary>
Public Class Save
    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click
        FormMain.SaveOnline(FileName.Text, FolderName.Text, FolderPassword.Text)
        Me.Hide()
        FormMain.Focus()
        FormMain.EditorFocus()
    End Sub
End Class
