Imports System.Net.Mail
Imports Renci.SshNet
Imports Renci.SshNet.Sftp

''' <summary>
''' Pairs with the designer partial that builds the fixed tool window's site fields, folder picker,
''' and Save and Delete buttons.
''' </summary>
Class Ftp

    ''' <summary>
    ''' Sites are kept in the registry value FTP as one string, split on "|" into sites and on "^"
    ''' into fields; the list shows only the first field, the name, and skips the empty pieces left
    ''' by a leading, trailing or doubled "|".
    ''' </summary>
    Private Sub Ftp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SiteName.Items.Clear()
        For Each Site As String In Split(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FTP", ""), "|")
            If Site <> "" Then SiteName.Items.Add(Split(Site, "^")(0))
        Next
    End Sub

    ' Fields of a site: name^host^user^password^localpath^remotepath^siteurl.
    Private Sub SiteName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SiteName.SelectedIndexChanged
        For Each Site As String In Split(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FTP", ""), "|")
            ' The six extra carets make sure Fields(6) exists even for a site stored with fewer
            ' fields; for example "a^h" becomes "a^h^^^^^^", eight fields, so the boxes it has no
            ' value for get empty text.
            Dim Fields As String() = Split(Site & "^^^^^^", "^")
            ' The loop does not stop at a match, so when two sites share a name the fields of the
            ' last one are shown.
            If Fields(0) = SiteName.Text Then
                HostName.Text = Fields(1)
                UserName.Text = Fields(2)
                Password.Text = Fields(3)
                LocalPath.Text = Fields(4)
                RemotePath.Text = Fields(5)
                SiteUrl.Text = Fields(6)
            End If
        Next
    End Sub

    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click
        If Trim(SiteName.Text) = "" Or Trim(HostName.Text) = "" Then
            MsgBox("Please enter the site name and host name.")
            Return
        End If
        Dim Name As String = Trim(SiteName.Text)
        ' SaveFtpSites refills this list and rebuilds the upload menus.
        SiteName.Items.Clear()
        ' The field order must match the indices read in SiteName_SelectedIndexChanged; only the
        ' name and host are trimmed before saving.
        FormMain.SaveFtpSites(String.Join("^", {Name, Trim(HostName.Text), UserName.Text, Password.Text, LocalPath.Text, RemotePath.Text, SiteUrl.Text}))
        SiteName.Text = Name
    End Sub

    Private Sub ButtonDelete_Click(sender As Object, e As EventArgs) Handles ButtonDelete.Click
        SiteName.Items.Clear()
        FormMain.SaveFtpSites(Nothing, SiteName.Text)
        SiteName.Text = ""
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then LocalPath.Text = FolderBrowserDialog1.SelectedPath
    End Sub

End Class
