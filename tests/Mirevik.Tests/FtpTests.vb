Imports System.IO
Imports System.Threading
Imports Mirevik
Imports Mirevik.Constant

''' <summary>The FTP jobs against an FTP server on this machine (Debian's python3-pyftpdlib).</summary>
Public Class FtpTests
    Implements IDisposable

    Private ReadOnly Server As Process
    Private ReadOnly Remote As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mirevik-ftp-" & Guid.NewGuid().ToString("N"))).FullName
    Private ReadOnly Local As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mirevik-site-" & Guid.NewGuid().ToString("N"))).FullName

    Public Sub New()
        Server = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m pyftpdlib -i 127.0.0.1 -p 2121 -w -u tester -P secret -d " & Remote) With {.UseShellExecute = False, .RedirectStandardError = True})
        AddHandler Server.ErrorDataReceived, Sub(s, e)
                                             End Sub
        Server.BeginErrorReadLine()
        Thread.Sleep(1500)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Server.HasExited Then Server.Kill()
    End Sub

    ' Saves a site through the site manager, as a user does.
    Private Sub SaveSite(ByVal Name As String, ByVal Host As String)
        Main.SitmireVikrToolStripMenuItem.PerformClick()
        Dim Site As Ftp = Mirevik.My.MyProject.Forms.Ftp
        Site.SiteName.Text = Name
        Site.HostName.Text = Host
        Site.UserName.Text = "tester"
        Site.Password.Text = "secret"
        Site.LocalPath.Text = Local
        Site.RemotePath.Text = ""
        Site.ButtonAdd.PerformClick()
        Site.Hide()
    End Sub

    Private Function WaitFor(ByVal Done As Func(Of Boolean)) As Boolean
        Dim Until As Date = Now.AddSeconds(15)
        While Not Done() And Now < Until
            Application.DoEvents()
            Thread.Sleep(50)
        End While
        Return Done()
    End Function

    Private Sub ClickSite(ByVal Menu As ToolStripMenuItem, ByVal Name As String)
        Menu.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = Name).PerformClick()
    End Sub

    <Fact>
    Public Sub ASavedSiteGetsTheUploadMenusAndUploadsTheCurrentFile()
        Dim FilePath As String = Path.Combine(Local, "page.php")
        File.WriteAllText(FilePath, "<?php echo 2; ?>")
        Run(Sub()
                SaveSite("local", "127.0.0.1:2121")
                Assert.Contains("local", CStr(Mirevik.My.MyProject.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FTP", "")))
                Main.FileOpen(FilePath)
                ClickSite(Main.UploadToolStripMenuItem, "local")
                Assert.True(WaitFor(Function() File.Exists(Path.Combine(Remote, "page.php"))))
            End Sub)
        Assert.Equal("<?php echo 2; ?>", File.ReadAllText(Path.Combine(Remote, "page.php")))
    End Sub

    <Fact>
    Public Sub FTPClientOpensARemoteFileAndSaveChangesPutsItBack()
        File.WriteAllText(Path.Combine(Remote, "remote.html"), "<p>old</p>")
        Run(Sub()
                SaveSite("client", "127.0.0.1:2121")
                Main.FTPClientToolStripMenuItem.PerformClick()
                Dim Client As FTPClient = Mirevik.My.MyProject.Forms.FTPClient
                Client.TabControlFolder.SelectedIndex = Client.TabControlFolder.TabPages.Cast(Of TabPage)().ToList().FindIndex(Function(p) p.Text = "client")
                Assert.True(WaitFor(Function() Client.ListFiles.Items.Cast(Of ListViewItem)().Any(Function(i) i.Text = "remote.html")))
                Client.ListFiles.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "remote.html").Selected = True
                Client.Button2.PerformClick()
                Assert.Equal("<p>old</p>", EditorText())
                FormMain.SendMessageString(sci, SCI_SETTEXT, 0, "<p>new</p>")
                Main.ButtonSaveChanges.PerformClick()
                Assert.True(WaitFor(Function() File.ReadAllText(Path.Combine(Remote, "remote.html")) = "<p>new</p>"))
                Client.Hide()
            End Sub)
    End Sub

    <Fact>
    Public Sub ATransferToAStoppedServerShowsTheConnectionDialog()
        File.WriteAllText(Path.Combine(Local, "lost.php"), "x")
        Run(Sub()
                SaveSite("stopped", "127.0.0.1:2199")
                Main.FileOpen(Path.Combine(Local, "lost.php"))
                ClickSite(Main.UploadToolStripMenuItem, "stopped")
                Dim Dialog As Connection = Mirevik.My.MyProject.Forms.Connection
                Assert.True(WaitFor(Function() Dialog.Visible))
                Assert.Equal("stopped", Dialog.Text)
                Dialog.Hide()
            End Sub)
    End Sub
End Class
