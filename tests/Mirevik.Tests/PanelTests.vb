Imports System.IO
Imports System.IO.Compression
Imports Mirevik
Imports Mirevik.Constant

Public Class PanelTests
    <Fact>
    Public Sub OpenFolderListsTheFilesAndDownloadFileFetchesIntoIt()
        Dim Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mirevik-explorer-" & Guid.NewGuid().ToString("N"))).FullName
        File.WriteAllText(Path.Combine(Folder, "index.html"), "<p>x</p>")
        ' The served subfolder is the download source; the downloaded file is expected to land in
        ' Folder itself.
        Dim Served As String = Directory.CreateDirectory(Path.Combine(Folder, "served")).FullName
        File.WriteAllText(Path.Combine(Served, "logo.txt"), "served")
        ' A file: address; an HTTP server here now and then left Mono's download waiting with the file open.
        Run(Sub()
                Main.FileOpen(Path.Combine(Folder, "index.html"))
                ' Open Folder is expected to show the explorer at the current file's folder, so
                ' index.html is its first item.
                Main.OpenFolderToolStripMenuItem.PerformClick()
                Assert.True(Main.SplitContainer1.Visible)
                Assert.Equal(Path.Combine(Folder, "index.html"), Main.ListViewFiles.Items(0).ToolTipText)
                Main.DownloadFileToolStripMenuItem1.PerformClick()
                Dim Form As DownloadFile = Mirevik.My.MyProject.Forms.DownloadFile
                ' The download form's selected target tab names the folder the explorer shows.
                Assert.Equal(Folder, Form.FlatTabTarget.SelectedTab.Text)
                ' A Uri built from a local path gives a file: address, not an HTTP one.
                Form.ComboBoxFileURL.Text = New Uri(Path.Combine(Served, "logo.txt")).ToString()
                Form.ButtonDownload.PerformClick()
                ' The download runs on its own thread; the file can be read once it has closed it.
                Assert.True(WaitFor(Function()
                                        Try
                                            Return File.ReadAllText(Path.Combine(Folder, "logo.txt")) = "served"
                                        Catch ex As IOException
                                            Return False
                                        End Try
                                    End Function))
            End Sub)
    End Sub

    <Fact>
    Public Sub DebugListsTheFaultsAndSelectingOneFixesIt()
        Run(Sub()
                ' Two faults: an unclosed script tag and a closing tag spelt from. Selecting node
                ' 1 must correct only the second line.
                NewDocument("<script>" & vbCrLf & "<form></from>")
                Main.DebugToolStripMenuItem1.PerformClick()
                Assert.Equal(2, Main.TreeViewDebug.Nodes.Count)
                Main.TreeViewDebug.SelectedNode = Main.TreeViewDebug.Nodes(1)
                Assert.Equal("<script>" & vbCrLf & "<form></form>", EditorText())
            End Sub)
    End Sub

    <Fact>
    Public Sub APluginIsUnpackedIntoTheProgramFolders()
        Dim Plugin As String = Path.Combine(Path.GetTempPath(), "mirevik-" & Guid.NewGuid().ToString("N") & ".em")
        ' The .em plugin is a zip archive whose entry paths are taken as relative to the program
        ' folder.
        Using Archive As ZipArchive = ZipFile.Open(Plugin, ZipArchiveMode.Create)
            Using Writer As New StreamWriter(Archive.CreateEntry("snippet/plugin-test.s").Open())
                Writer.Write("<hr>")
            End Using
        End Using
        ' Install runs on the UI thread; the file is checked only after Run returns.
        Run(Sub() Main.InstallPlugin(Plugin))
        Dim Installed As String = Path.Combine(FormMain.AppPath, "snippet", "plugin-test.s")
        Assert.Equal("<hr>", File.ReadAllText(Installed))
        ' Removed afterwards so the program folder keeps no test snippet.
        File.Delete(Installed)
    End Sub
End Class
