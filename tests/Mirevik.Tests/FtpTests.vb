Imports System.IO
Imports System.Threading
Imports Mirevik
Imports Mirevik.Constant

''' <summary>The FTP jobs against an FTP server on this machine (Debian's python3-pyftpdlib).</summary>
Public Class FtpTests
    Implements IDisposable

    ''' <summary>
    ''' Started in each test's constructor and killed in Dispose, so each test gets its own server.
    ''' </summary>
    Private ReadOnly Server As Process
    ''' <summary>
    ''' Remote is the FTP server's root and Local the site's local path; the Guid in each name keeps
    ''' tests from sharing files.
    ''' </summary>
    Private ReadOnly Remote As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mirevik-ftp-" & Guid.NewGuid().ToString("N"))).FullName
    Private ReadOnly Local As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mirevik-site-" & Guid.NewGuid().ToString("N"))).FullName

    Public Sub New()
        Server = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m pyftpdlib -i 127.0.0.1 -p 2121 -w -u tester -P secret -d " & Remote) With {.UseShellExecute = False, .RedirectStandardError = True})
        ' The error lines are thrown away; reading them keeps the redirected pipe from filling and
        ' stalling the server.
        AddHandler Server.ErrorDataReceived, Sub(s, e)
                                             End Sub
        Server.BeginErrorReadLine()
        ' Nothing checks that the server is listening; this wait is all the start-up time it gets.
        Thread.Sleep(1500)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Server.HasExited Then Server.Kill()
    End Sub

    ' An HTTP server on this machine serving Folder.
    Public Shared Function StartWeb(ByVal Folder As String, ByVal Port As Integer) As Process
        Dim Web As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m http.server " & Port & " --bind 127.0.0.1 --directory " & Folder) With {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True})
        Web.BeginErrorReadLine()
        Web.BeginOutputReadLine()
        Thread.Sleep(1500)
        Return Web
    End Function

    ' Saves a site through the site manager, as a user does.
    Private Sub SaveSite(ByVal Name As String, ByVal Host As String, Optional ByVal Url As String = "", Optional ByVal RemotePath As String = "")
        ' My.Forms.Ftp is filled as a user would fill it, and Add saves the site under its name
        ' for the upload menus.
        Main.SiteManagerToolStripMenuItem.PerformClick()
        Dim Site As Ftp = Mirevik.My.MyProject.Forms.Ftp
        Site.SiteName.Text = Name
        Site.HostName.Text = Host
        Site.UserName.Text = "tester"
        Site.Password.Text = "secret"
        Site.LocalPath.Text = Local
        Site.RemotePath.Text = RemotePath
        Site.SiteUrl.Text = Url
        Site.ButtonAdd.PerformClick()
        Site.Hide()
    End Sub

    ' The tree page's mode checks a web host before each upload; the other tests upload.
    Private Sub EndTreeMode()
        ' Setting the private field Waya to False by reflection is what ends that mode, so later
        ' uploads need no web host.
        GetType(FormMain).GetField("Waya", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Main, False)
    End Sub

    Private Sub ClickSite(ByVal Menu As ToolStripDropDownItem, ByVal Name As String)
        ' First throws when no item carries the name, so a missing site fails the test at the
        ' click.
        Menu.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = Name).PerformClick()
    End Sub

    <Fact>
    Public Sub ASavedSiteGetsTheUploadMenusAndUploadsTheCurrentFile()
        Dim FilePath As String = Path.Combine(Local, "page.php")
        File.WriteAllText(FilePath, "<?php echo 2; ?>")
        Run(Sub()
                SaveSite("local", "127.0.0.1:2121")
                ' The saved sites are kept in the FTP value under HKEY_CURRENT_USER\Software\epp,
                ' which must now name the site.
                Assert.Contains("local", CStr(Mirevik.My.MyProject.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FTP", "")))
                Main.FileOpen(FilePath)
                ClickSite(Main.UploadToolStripMenuItem, "local")
                ' The upload finishes in the background, so the test waits for the file to appear
                ' on the server.
                Assert.True(WaitFor(Function() File.Exists(Path.Combine(Remote, "page.php"))))
            End Sub)
        Assert.Equal("<?php echo 2; ?>", File.ReadAllText(Path.Combine(Remote, "page.php")))
    End Sub

    <Fact>
    Public Sub UploadSelectedFileUploadsTheFileTheSelectionNames()
        Directory.CreateDirectory(Path.Combine(Remote, "css"))
        File.WriteAllText(Path.Combine(Directory.CreateDirectory(Path.Combine(Local, "css")).FullName, "s.css"), "p {}")
        File.WriteAllText(Path.Combine(Local, "index.html"), "css/s.css")
        Run(Sub()
                SaveSite("selected", "127.0.0.1:2121")
                Main.FileOpen(Path.Combine(Local, "index.html"))
                ' Positions 0 to 9 select all nine characters of "css/s.css", the relative path
                ' taken against Local.
                FormMain.SendMessage(sci, SCI_SETSEL, 0, 9)
                ClickSite(Main.UploadSelectedFileToolStripMenuItem, "selected")
                Assert.False(Said("Out of Path"))
                ' The wait also needs the status bar gone, taken here as the end of the transfer.
                Assert.True(WaitFor(Function() File.Exists(Path.Combine(Remote, "css", "s.css")) And Not Main.ToolStripStatusBar.Available))
            End Sub)
    End Sub

    <Fact>
    Public Sub UploadAllOpenFilesAndUploadToAllSites()
        ' Remote/b is siteb's remote folder, saved below with RemotePath "/b".
        Directory.CreateDirectory(Path.Combine(Remote, "b"))
        For Each Name As String In {"x.php", "y.php"}
            File.WriteAllText(Path.Combine(Local, Name), Name)
        Next
        Run(Sub()
                SaveSite("siteb", "127.0.0.1:2121", "", "/b")
                SaveSite("sitea", "127.0.0.1:2121")
                Main.FileOpen(Path.Combine(Local, "x.php"))
                Main.FileOpen(Path.Combine(Local, "y.php"))
                ClickSite(Main.UploadAllToolStripMenuItem, "sitea")
                Assert.True(WaitFor(Function() File.Exists(Path.Combine(Remote, "x.php")) And File.Exists(Path.Combine(Remote, "y.php"))))
                ' y.php is removed so the All Sites upload below can be seen to put it back.
                File.Delete(Path.Combine(Remote, "y.php"))
                ' The first site in the list fails; the others still get the file, and the
                ' connection dialog offers the failed one.
                SaveSite("stopped", "127.0.0.1:2199")
                ' Nothing listens on port 2199; All Sites must still send y.php to sitea's root
                ' and to siteb's /b.
                ClickSite(Main.UploadToolStripMenuItem, "All Sites")
                Assert.True(WaitFor(Function() File.Exists(Path.Combine(Remote, "y.php")) And File.Exists(Path.Combine(Remote, "b", "y.php"))))
                Dim Dialog As Connection = Mirevik.My.MyProject.Forms.Connection
                Assert.True(WaitFor(Function() Dialog.Visible))
                Assert.Equal("stopped", Dialog.Text)
                Dialog.Hide()
            End Sub)
    End Sub

    <Fact>
    Public Sub TheServerFormUploadsTheFileForEachAccount()
        Dim FilePath As String = Path.Combine(Local, "server.php")
        File.WriteAllText(FilePath, "server")
        Run(Sub()
                Main.FileOpen(FilePath)
                ' The Server form is filled by hand; an empty RemotePath puts the file at the FTP
                ' root.
                Main.ToolStripButtonServer.PerformClick()
                Dim Form As Server = Mirevik.My.MyProject.Forms.Server
                Form.HostName.Text = "127.0.0.1:2121"
                Form.UserName.Text = "tester"
                Form.Password.Text = "secret"
                Form.LocalPath.Text = Local
                Form.RemotePath.Text = ""
                Form.ButtonUpload.PerformClick()
                Assert.True(WaitFor(Function() File.Exists(Path.Combine(Remote, "server.php"))))
                ' No account failed, so the stored list of failed accounts is emptied.
                Assert.True(WaitFor(Function() CStr(Mirevik.My.MyProject.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "ServerUserNames", Nothing)) = ""))
            End Sub)
    End Sub

    <Fact>
    Public Sub FTPClientOpensARemoteFileAndSaveChangesPutsItBack()
        File.WriteAllText(Path.Combine(Remote, "remote.html"), "<p>old</p>")
        Run(Sub()
                ' With no saved site, as at the first start, the client opens with no tab.
                Mirevik.My.MyProject.Computer.Registry.CurrentUser.CreateSubKey("Software\epp").DeleteValue("FTP", False)
                Main.FTPClientToolStripMenuItem.PerformClick()
                Assert.Equal(0, Mirevik.My.MyProject.Forms.FTPClient.TabControlFolder.TabCount)
                ' Closing the client lets the next click open it afresh once the site is saved.
                Mirevik.My.MyProject.Forms.FTPClient.Close()
                SaveSite("client", "127.0.0.1:2121")
                Main.FTPClientToolStripMenuItem.PerformClick()
                Dim Client As FTPClient = Mirevik.My.MyProject.Forms.FTPClient
                ' The client has a tab per saved site, and the one titled "client" is chosen by
                ' its index.
                Client.TabControlFolder.SelectedIndex = Client.TabControlFolder.TabPages.Cast(Of TabPage)().ToList().FindIndex(Function(p) p.Text = "client")
                Assert.True(WaitFor(Function() Client.ListFiles.Items.Cast(Of ListViewItem)().Any(Function(i) i.Text = "remote.html")))
                Client.ListFiles.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "remote.html").Selected = True
                Client.Button2.PerformClick()
                Assert.Equal("<p>old</p>", EditorText())
                FormMain.SendMessageString(sci, SCI_SETTEXT, 0, "<p>new</p>")
                Main.ButtonSaveChanges.PerformClick()
                ' Save Changes sends the edited text back to the server, so the test waits for the
                ' remote file to change.
                Assert.True(WaitFor(Function() File.ReadAllText(Path.Combine(Remote, "remote.html")) = "<p>new</p>"))
                Client.Hide()
            End Sub)
    End Sub

    <Fact>
    Public Sub TheSitesFileTreeListsItsLinksAndAChosenOneIsDownloadedAndOpened()
        Dim Pages As String = Directory.CreateDirectory(Path.Combine(Remote, "include", "tree")).FullName
        ' The tree page sits at include/tree/index.php under the site address, and its link names
        ' tree.php after "#".
        File.WriteAllText(Path.Combine(Pages, "index.php"), "<a href=""#tree.php"">tree.php</a>")
        File.WriteAllText(Path.Combine(Remote, "tree.php"), "<?php tree(); ?>")
        ' Serving Remote on 8765, the address saved below, makes the web site and the FTP root the
        ' same files.
        Dim Web As Process = StartWeb(Remote, 8765)
        Try
            Run(Sub()
                    SaveSite("tree", "127.0.0.1:2121", "http://127.0.0.1:8765")
                    ClickSite(Main.ToolStripButtonDownload, "tree")
                    Dim Links As ListBox = CType(Main.AxWebBrowser1.Controls(0), ListBox)
                    ' The first link is the tree page's address with the machine name as Nickname,
                    ' followed by the link's fragment.
                    Assert.Equal("http://127.0.0.1:8765/include/tree/index.php?Nickname=" & Environment.MachineName & "#tree.php", Links.Items(0))
                    Links.SelectedIndex = 0
                    DoubleClick(Links)
                    Assert.True(WaitFor(Function() EditorText() = "<?php tree(); ?>"))
                    EndTreeMode()
                End Sub)
        Finally
            Web.Kill()
        End Try
        ' After Run, the downloaded copy must be in Local.
        Assert.True(File.Exists(Path.Combine(Local, "tree.php")))
    End Sub

    <Fact>
    Public Sub AfterTheTreesDownloadAFileTheTreeListsAsOpenIsNotUploaded()
        Dim Data As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mirevik-web-" & Guid.NewGuid().ToString("N"))).FullName
        Dim Pages As String = Directory.CreateDirectory(Path.Combine(Data, "tree.example", "include", "tree")).FullName
        File.WriteAllText(Path.Combine(Pages, "index.php"), "<a href=""#page.php"">page.php</a><a href=""#new/fresh.html"">fresh</a>")
        ' upload.php lists page.php and new/fresh.html between bars, and the test expects uploads
        ' of both to be refused.
        File.WriteAllText(Path.Combine(Pages, "upload.php"), "|page.php|new/fresh.html|")
        File.WriteAllText(Path.Combine(Local, "page.php"), "open")
        File.WriteAllText(Path.Combine(Directory.CreateDirectory(Path.Combine(Remote, "new")).FullName, "fresh.html"), "theirs")
        ' The local site has the folder; Mono's My.Computer.Network.DownloadFile makes none.
        Directory.CreateDirectory(Path.Combine(Local, "new"))
        Dim Web As Process = HostTests.StartWebHost(Data)
        Try
            Run(Sub()
                    SaveSite("locked", "127.0.0.1:2121", "http://tree.example")
                    ClickSite(Main.ToolStripButtonDownload, "locked")
                    Main.FileOpen(Path.Combine(Local, "page.php"))
                    ClickSite(Main.UploadToolStripMenuItem, "locked")
                    ' page.php was opened from Local, not through the tree, yet its upload is
                    ' refused with this message.
                    Assert.True(Said("File Open By Another One"))
                    ' A file the Download panel opened, under LocalPath & "\new\fresh.html".
                    Dim Links As ListBox = CType(Main.AxWebBrowser1.Controls(0), ListBox)
                    Links.SelectedIndex = 1
                    DoubleClick(Links)
                    Assert.True(WaitFor(Function() EditorText() = "theirs"))
                    FormMain.SendMessageString(sci, SCI_SETTEXT, 0, "mine")
                    ' Clearing Messages means the next Said can only match what the second upload
                    ' said.
                    Messages.Clear()
                    ClickSite(Main.UploadToolStripMenuItem, "locked")
                    Assert.True(Said("File Open By Another One"))
                    EndTreeMode()
                End Sub)
        Finally
            Web.Kill()
        End Try
        ' Neither upload reached the server: page.php is absent and fresh.html keeps the server's
        ' text.
        Assert.False(File.Exists(Path.Combine(Remote, "page.php")))
        Assert.Equal("theirs", File.ReadAllText(Path.Combine(Remote, "new", "fresh.html")))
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
                Dialog.RetryButton.PerformClick()
                ' Retry hides the dialog at once; the retried transfer fails again and brings it
                ' back.
                Assert.False(Dialog.Visible)
                Assert.True(WaitFor(Function() Dialog.Visible))
                Dialog.Hide()
            End Sub)
    End Sub
End Class
