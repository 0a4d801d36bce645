Option Compare Text

Public Class Open
    Private Sub ButtonList_Click(sender As Object, e As EventArgs) Handles ButtonList.Click
        ' Emptied before FormMain.ListOnline is called with the typed folder name and password, so
        ' names from an earlier listing do not linger.
        ListFiles.Items.Clear()
        FormMain.ListOnline(FolderName.Text, FolderPassword.Text)
    End Sub

    Private Sub ButtonOpen_Click(sender As Object, e As EventArgs) Handles ButtonOpen.Click
        ' Each value is percent-escaped, so spaces, ampersands or equals signs in the folder name,
        ' password or selected file cannot split the query string.
        Dim Url As String = "http://files.example/admin/editor.php?Action=Open" & "&FolderName=" & Uri.EscapeDataString(FolderName.Text) & "&FolderPassword=" & Uri.EscapeDataString(FolderPassword.Text) & "&FileName=" & Uri.EscapeDataString(ListFiles.Text)
        FormMain.FileOpenWebPage(Url, ListFiles.Text)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Using wc As New System.Net.WebClient()
        wc.Headers.Add("Content-Type", "application/x-www-form-urlencoded")
        ' The same three fields as the open request are sent, but as a url-encoded POST body
        ' instead of a query string.
        Dim Files As Byte() = System.Text.Encoding.UTF8.GetBytes("Action=Delete" & "&FolderName=" & Uri.EscapeDataString(FolderName.Text) & "&FolderPassword=" & Uri.EscapeDataString(FolderPassword.Text) & "&FileName=" & Uri.EscapeDataString(ListFiles.Text))
        Dim D = wc.UploadData("http://files.example/admin/editor.php", "POST", Files)
        ' A failed upload throws before reaching this line, so the entry is only removed after
        ' UploadData returns.
        ListFiles.Items.Remove(ListFiles.SelectedItem)
        End Using
    End Sub
End Class
