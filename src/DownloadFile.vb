''' <summary>
''' Collects a file URL and a target folder, then starts the download on a separate thread and hides
''' itself. The URL and the destination path are stored in FormMain's DownloadFileURL and
''' DownloadFilePath before BackgroundDownloadFile is started, so these two fields carry the request
''' to the thread. Each URL entered is kept in the combo box list for reuse.
''' </summary>
Public Class DownloadFile
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBoxFileURL As New ComboBox With {.Location = New Point(12, 12), .Width = 360}
    Friend WithEvents FlatTabTarget As New FlatTabControl.FlatTabControl With {.Location = New Point(12, 44), .Size = New Size(360, 50)}
    Friend WithEvents ButtonDownload As New Button With {.Text = "Download", .Location = New Point(297, 100)}

    Public Sub New()
        Text = "Download File"
        ClientSize = New Size(385, 135)
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        ' The selected tab's text is the folder the file goes to.
        FlatTabTarget.TabPages.Add("")
        Controls.AddRange(New Control() {ComboBoxFileURL, FlatTabTarget, ButtonDownload})
    End Sub

    Private Sub ButtonDownload_Click(sender As Object, e As EventArgs) Handles ButtonDownload.Click
        Dim Url As Uri = Nothing
        ' A relative or malformed address fails TryCreate with UriKind.Absolute, and nothing is
        ' started.
        If Not Uri.TryCreate(Trim(ComboBoxFileURL.Text), UriKind.Absolute, Url) Then
            MsgBox("Please enter the file's URL.")
            Return
        End If
        If Not ComboBoxFileURL.Items.Contains(ComboBoxFileURL.Text) Then ComboBoxFileURL.Items.Add(ComboBoxFileURL.Text)
        FormMain.DownloadFileURL = Url.ToString()
        ' For example, a URL path of /a/b.zip with tab text C:\Downloads gives C:\Downloads\b.zip.
        ' A URL path ending in "/" yields an empty file name.
        FormMain.DownloadFilePath = IO.Path.Combine(FlatTabTarget.SelectedTab.Text, IO.Path.GetFileName(Url.LocalPath))
        FormMain.ToolStripStatusBar.Visible = True
        Dim DownloadThread As New System.Threading.Thread(AddressOf FormMain.BackgroundDownloadFile)
        DownloadThread.Start()
        Me.Hide()
    End Sub
End Class
