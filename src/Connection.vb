''' <summary>
''' A dialog titled with a site name that offers retrying the transfer, editing the site or
''' cancelling; every exit hides it instead of disposing it, so the same instance is reused.
''' </summary>
Public Class Connection

    Public Sub New()
        InitializeComponent()
        ' The retry handler is wired here rather than with Handles, so adding Handles as well
        ' would run each retry twice.
        AddHandler RetryButton.Click, AddressOf RetryButton_Click
    End Sub

    Private Sub EditSiteButton_Click(sender As Object, e As EventArgs) Handles EditSiteButton.Click
        Me.Hide()
        Ftp.Visible = False
        Ftp.Show(Me)
        Ftp.SiteName.Text = Me.Text
    End Sub

    Private Sub Connection_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
        FormMain.EditorFocus()
        e.Cancel = True
    End Sub

    ' Tries the failed transfer of this site (the dialog's title) again.
    Private Sub RetryButton_Click(sender As Object, e As EventArgs)
        Me.Hide()
        ' Any other action value, even an empty one, falls through to an upload.
        If Constant.FTPAction = "Download" Then
            FormMain.Download(Me.Text)
        Else
            FormMain.Upload(Me.Text, FormMain.TabControl1.SelectedTab.ToolTipText)
        End If
    End Sub

    Private Sub Connection_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Me.Hide()
        FormMain.EditorFocus()
    End Sub
End Class
