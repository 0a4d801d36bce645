Imports System.IO
Imports System.Threading
Imports Mirevik

''' <summary>
''' The jobs that reach the hosts the code names, against their stand-ins: stubs/WebHost on the port
''' that tests/run.sh names in http_proxy, and stubs/Cylano for cylano.net.
''' </summary>
Public Class HostTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a new instance, so each test gets its own GUID-named folder to serve. The
    ''' folder is created here, before Web, because field initialisers run in declaration order and
    ''' StartWebHost needs the path.
    ''' </summary>
    Private ReadOnly Data As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mirevik-web-" & Guid.NewGuid().ToString("N"))).FullName
    ''' <summary>
    ''' One WebHost process per test instance; Dispose kills it, while the Data folder stays on
    ''' disk.
    ''' </summary>
    Private ReadOnly Web As Process = StartWebHost(Data)

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Kill returns without waiting for the process to exit.
        Web.Kill()
    End Sub

    ' stubs/WebHost serving Data, on the port of the proxy the program's web requests go to.
    Public Shared Function StartWebHost(ByVal Data As String) As Process
        ' Only the port is taken from http_proxy; its host part is ignored. If the variable is
        ' unset, New Uri throws, and the test fails while the class is being built.
        Dim Port As Integer = New Uri(Environment.GetEnvironmentVariable("http_proxy")).Port
        ' mono is given WebHost.exe, relative to the working directory, with the port and the
        ' served folder as arguments. UseShellExecute False starts it directly rather than through
        ' the shell.
        Dim Host As Process = Process.Start(New ProcessStartInfo("mono", "WebHost.exe " & Port & " " & Data) With {.UseShellExecute = False})
        ' Fixed wait for the stub to start listening. Nothing checks that it is up, so a slow
        ' start shows up later as failed requests.
        Thread.Sleep(1500)
        Return Host
    End Function

    ' File > Save Online, filled in as a user does.
    Private Sub SaveOnline(ByVal Text As String, ByVal FileName As String, ByVal Folder As String, ByVal Password As String)
        ' The new tab holding Text is the one the Save form uploads.
        NewDocument(Text)
        Main.SaveOnlineToolStripMenuItem.PerformClick()
        ' Read after the click from My.Forms, which gives the default instance the menu item
        ' opened.
        Dim Form As Save = Mirevik.My.MyProject.Forms.Save
        Form.FileName.Text = FileName
        Form.FolderName.Text = Folder
        Form.FolderPassword.Text = Password
        Form.ButtonAdd.PerformClick()
    End Sub

    ' File > Open File Online, listing Folder.
    Private Function ListOnline(ByVal Folder As String, ByVal Password As String) As Open
        Main.OpenFileOnlineToolStripMenuItem.PerformClick()
        Dim Form As Open = Mirevik.My.MyProject.Forms.Open
        Form.FolderName.Text = Folder
        Form.FolderPassword.Text = Password
        ' The form is returned still shown, so callers can read ListFiles and press its other
        ' buttons. Each caller hides it itself.
        Form.ButtonList.PerformClick()
        Return Form
    End Function

    <Fact>
    Public Sub AFileSavedOnlineIsListedOpenedAndDeleted()
        Run(Sub()
                ' The ampersand in the text checks that the content comes back unchanged from the
                ' host.
                SaveOnline("<p>a & b</p>", "page.html", "site", "pw")
                Dim Form As Open = ListOnline("site", "pw")
                Assert.Equal({"page.html"}, Form.ListFiles.Items.Cast(Of String)())
                Form.ListFiles.SelectedIndex = 0
                Form.ButtonOpen.PerformClick()
                Assert.Equal("page.html", Main.TabControl1.SelectedTab.Text)
                Assert.Equal("<p>a & b</p>", EditorText())
                ' With the first item selected, Button1 is expected to delete the file. The list
                ' must empty at once, and a fresh listing must stay empty.
                Form.ListFiles.SelectedIndex = 0
                Form.Button1.PerformClick()
                Assert.Empty(Form.ListFiles.Items)
                Form.ButtonList.PerformClick()
                Assert.Empty(Form.ListFiles.Items)
                Form.Hide()
            End Sub)
        ' Checked after Run returns. WebHost keeps saved files under
        ' Data/files.example/<folder>/<name>, so the deleted file must be gone from there.
        Assert.False(File.Exists(Path.Combine(Data, "files.example", "site", "page.html")))
    End Sub

    <Fact>
    Public Sub AWrongFolderPasswordIsRefused()
        Run(Sub()
                ' The first save to "locked" uses "right". The second save to the same folder uses
                ' "wrong" and must draw the 403 message ending in [161]; listing with "wrong" must
                ' draw the one ending in [160].
                SaveOnline("one", "one.txt", "locked", "right")
                SaveOnline("two", "two.txt", "locked", "wrong")
                Assert.True(Said("(403) Forbidden. [161]"))
                Dim Form As Open = ListOnline("locked", "wrong")
                Assert.True(Said("(403) Forbidden. [160]"))
                Assert.Empty(Form.ListFiles.Items)
                Form.Hide()
            End Sub)
        ' Only one.txt is in the folder, so the refused save wrote nothing.
        Assert.Equal({"one.txt"}, Directory.GetFiles(Path.Combine(Data, "files.example", "locked")).Select(AddressOf Path.GetFileName))
    End Sub

    <Fact>
    Public Sub UpdateSaysSoWhenTheLatestVersionIsThisOne()
        ' latest.txt holds the version from the About form without its "E++ v" prefix. The served
        ' latest version then equals the running one.
        File.WriteAllText(Path.Combine(Directory.CreateDirectory(Path.Combine(Data, "vendor.example", "editor")).FullName, "latest.txt"), Mirevik.My.MyProject.Forms.About.LabelVersion.Text.Replace("E++ v", ""))
        Run(Sub()
                Main.UpdateEToolStripMenuItem.PerformClick()
                Assert.True(Said("No update is available."))
            End Sub)
    End Sub

    <Fact>
    Public Sub CylanoListsTheFourFoldersAndUploadsIntoInc()
        ' One file per folder, named after it, so each list on the form can be matched to its
        ' folder.
        For Each Folder As String In {"inc", "images", "mp3", "videos"}
            File.WriteAllText(Path.Combine(Directory.CreateDirectory(Path.Combine(Data, Folder)).FullName, Folder & ".txt"), Folder)
        Next
        ' The GUID keeps the name from clashing with other runs, and lets it be found in ListInc
        ' afterwards.
        Dim Upload As String = Path.Combine(Path.GetTempPath(), "new" & Guid.NewGuid().ToString("N") & ".txt")
        File.WriteAllText(Upload, "uploaded")
        ' The script path is relative to the test's working directory; cylano.py gets the user,
        ' the password and the folder to serve. Stderr is redirected and read asynchronously so
        ' the output is drained rather than left to fill the pipe.
        Dim Server As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3", "../../../../../stubs/Cylano/cylano.py user secret " & Data) With {.UseShellExecute = False, .RedirectStandardError = True})
        Server.BeginErrorReadLine()
        ' Same fixed start-up wait as StartWebHost, with no readiness check.
        Thread.Sleep(1500)
        Try
            Run(Sub()
                    Main.ConnectToCylanonetToolStripMenuItem.PerformClick()
                    Dim Form As cylano = Mirevik.My.MyProject.Forms.cylano
                    Form.UserName.Text = "user"
                    Form.Password.Text = "secret"
                    Form.ButtonConnect.PerformClick()
                    ' ButtonConnect being enabled again is what the test waits on before reading
                    ' Messages and the four lists.
                    Assert.True(WaitFor(Function() Form.ButtonConnect.Enabled))
                    Assert.Empty(Messages)
                    ' The lists are compared in the order inc, images, mp3, videos. Each must hold
                    ' just its own folder's single file.
                    Assert.Equal({"inc.txt", "images.txt", "mp3.txt", "videos.txt"}, {Form.ListInc, Form.ListImages, Form.ListMP3, Form.ListVideos}.Select(Function(List) String.Join(",", List.Items.Cast(Of String)())))
                    ' Tab 0 picks inc as the upload target. ChosenFile is set before the click,
                    ' and the test expects the upload to take that file.
                    Form.TabControlFolder.SelectedIndex = 0
                    ChosenFile = Upload
                    Form.ToolStripButtonUpload.PerformClick()
                    ' And, not AndAlso, evaluates both sides on every poll. The upload counts as
                    ' done once the file is listed in inc and the upload button is enabled again.
                    Assert.True(WaitFor(Function() Form.ListInc.Items.Contains(Path.GetFileName(Upload)) And Form.ToolStripButtonUpload.Enabled))
                    Form.Hide()
                End Sub)
        Finally
            ' In Finally, so ChosenFile is cleared and the server killed even when an assertion
            ' inside Run fails.
            ChosenFile = ""
            Server.Kill()
        End Try
        ' The server must have written the uploaded text into Data/inc under the same file name.
        Assert.Equal("uploaded", File.ReadAllText(Path.Combine(Data, "inc", Path.GetFileName(Upload))))
    End Sub
End Class
