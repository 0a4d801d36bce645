Imports System.IO
Imports System.Xml
Imports Mirevik
Imports Mirevik.Constant

Public Class SettingsTests
    <Fact>
    Public Sub PreferencesAreStoredWhereTheStartReadsThem()
        Run(Sub()
                Main.PreferencesToolStripMenuItem.PerformClick()
                Dim Form As Preferences = Mirevik.My.MyProject.Forms.Preferences
                ' Toggling first guarantees a change even if the box was already checked; setting
                ' True then leaves it checked.
                Form.EnableAutoCompletion.Checked = Not Form.EnableAutoCompletion.Checked
                Form.EnableAutoCompletion.Checked = True
                Form.AutoCompletionFromChar.SelectedIndex = 2
                ' Hidden, not closed, so the default instance and its values remain for later
                ' tests.
                Form.Hide()
            End Sub)
        ' Read back from the current user's epp key after Run; a checked box is stored as the
        ' string 1.
        Assert.Equal("1", Mirevik.My.MyProject.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "AutoCompletion", Nothing))
        ' Only presence is checked for the index setting, not its stored form.
        Assert.NotNull(Mirevik.My.MyProject.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "AutoCompletionFromChar", Nothing))
    End Sub

    <Fact>
    Public Sub TheStyleConfiguratorSavesToTheThemeFile()
        ' The shared default theme is read whole first and written back in Finally, so pass or
        ' fail leaves it as before.
        Dim Theme As String = Path.Combine(FormMain.AppPath, "theme", "default.xml")
        Dim Original As String = File.ReadAllText(Theme)
        Try
            Run(Sub()
                    Main.StyleToolStripMenuItem.PerformClick()
                    Dim Form As Style = Mirevik.My.MyProject.Forms.Style
                    Dim Box As CheckBox = Form.BOLD263
                    ' CheckBox has no PerformClick, so invoking the protected OnClick runs the
                    ' same click handling a mouse click would.
                    GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Box, New Object() {EventArgs.Empty})
                    ' A size typed anew: the box is empty for a moment.
                    Form.FONTSIZE0.Text = ""
                    ' Only the final value, 13, is expected in the file; the empty moment must not
                    ' break the save.
                    Form.FONTSIZE0.Text = "13"
                    Form.Hide()
                End Sub)
            Dim Doc As New XmlDocument()
            Doc.Load(Theme)
            ' STYLE nodes hold fields split by the bar character. Field 4 of STYLE263 must match
            ' BoldArray(263) as the click left it, and field 3 of STYLE0 must match the typed
            ' size.
            Assert.Equal(CStr(BoldArray(263)), Doc.SelectSingleNode("//Theme/STYLE263").InnerText.Split("|"c)(4))
            Assert.Equal("13", Doc.SelectSingleNode("//Theme/STYLE0").InnerText.Split("|"c)(3))
        Finally
            File.WriteAllText(Theme, Original)
        End Try
    End Sub

    <Fact>
    Public Sub ViewItemsChangeTheWindow()
        Run(Sub()
                ' Each view item toggles, so a second click must undo the first.
                Main.AlwaysOnTopToolStripMenuItem.PerformClick()
                Assert.True(Main.TopMost)
                Main.AlwaysOnTopToolStripMenuItem.PerformClick()
                Assert.False(Main.TopMost)
                Main.FullScreenToolStripMenuItem.PerformClick()
                Assert.Equal(FormBorderStyle.None, Main.FormBorderStyle)
                ' Full screen drops the border and stretches the form to the primary screen's
                ' width.
                Assert.Equal(Screen.PrimaryScreen.Bounds.Width, Main.Width)
                Main.FullScreenToolStripMenuItem.PerformClick()
                Assert.Equal(FormBorderStyle.Sizable, Main.FormBorderStyle)
                Main.ToolStripDropDownTheme.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = "default").PerformClick()
                ' Picking the default theme stores its file name, with the .xml extension, in the
                ' registry.
                Assert.Equal("default.xml", Mirevik.My.MyProject.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "Theme", ""))
                NewDocument("text")
                ' Neither word wrap nor a switch to HTML may change the document's text.
                Main.WordWrapToolStripMenuItem.PerformClick()
                Main.HTMLToolStripMenuItem.PerformClick()
                Assert.Equal("text", EditorText())
            End Sub)
    End Sub

    <Fact>
    Public Sub ZoomAndWordWrapChangeTheEditorsText()
        Run(Sub()
                ' The handle in sci maps to a TextBox here, so its Font and WordWrap can be read
                ' back directly.
                Dim Box As TextBox = CType(Control.FromHandle(sci), TextBox)
                ' Restores first so the baseline is the default size, whatever zoom earlier tests
                ' left.
                Main.RestoreDefaultZoomToolStripMenuItem.PerformClick()
                Dim Size As Single = Box.Font.Size
                Main.ZoomInToolStripMenuItem.PerformClick()
                Main.ZoomInToolStripMenuItem.PerformClick()
                Main.ZoomOutToolStripMenuItem.PerformClick()
                ' Two steps in and one out leave one step net, so message 2374 must answer 1 and
                ' the font must be exactly one unit larger, for example 10 becoming 11.
                Assert.Equal(1, FormMain.SendMessage(sci, 2374, 0, 0))
                Assert.Equal(Size + 1, Box.Font.Size)
                Main.RestoreDefaultZoomToolStripMenuItem.PerformClick()
                Assert.Equal(Size, Box.Font.Size)
                ' Two clicks give both wrap states in turn; each state must agree in message 2269
                ' and in the TextBox's WordWrap.
                For Each Turn As Integer In {1, 2}
                    Main.WordWrapToolStripMenuItem.PerformClick()
                    Assert.Equal(If(Main.WordWrapToolStripMenuItem.Checked, 1, 0), FormMain.SendMessage(sci, 2269, 0, 0))
                    Assert.Equal(Main.WordWrapToolStripMenuItem.Checked, Box.WordWrap)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub ChangeWebRootPathFillsTheApacheTemplates()
        ' Creates server/apache/conf/extra under AppPath and keeps its parent, conf, where both
        ' config files are read.
        Dim Conf As String = Directory.CreateDirectory(Path.Combine(FormMain.AppPath, "server", "apache", "conf", "extra")).Parent.FullName
        Dim Root As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mirevik-www")).FullName
        Run(Sub()
                Main.ToolStripSplitStart.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = "Change Web Root Path").PerformClick()
                Dim Form As PHPServerPath = Mirevik.My.MyProject.Forms.PHPServerPath
                Assert.True(Form.Visible)
                ' Calls ChangeWWWPath directly instead of going through a folder dialog.
                Form.ChangeWWWPath(Root)
                Form.Hide()
            End Sub)
        ' Both httpd.conf and extra/httpd-vhosts.conf must hold DocumentRoot followed by the root
        ' in double quotes.
        Assert.Contains("DocumentRoot """ & Root & """", File.ReadAllText(Path.Combine(Conf, "httpd.conf")))
        Assert.Contains("DocumentRoot """ & Root & """", File.ReadAllText(Path.Combine(Conf, "extra", "httpd-vhosts.conf")))
    End Sub

    <Fact>
    Public Sub OpenWebPageShowsThePageSourceInANewTab()
        Dim Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mirevik-web")).FullName
        File.WriteAllText(Path.Combine(Folder, "page.html"), "<h1>served</h1>")
        ' StartWeb serves Folder on port 8768 from a separate process; the URL below uses the same
        ' port, and Finally kills the process whatever the outcome.
        Dim Web As Process = FtpTests.StartWeb(Folder, 8768)
        Try
            Run(Sub()
                    Main.OpenWebPageToolStripMenuItem.PerformClick()
                    Dim Form As OpenWebPage = Mirevik.My.MyProject.Forms.OpenWebPage
                    Form.ComboBoxUrl.Text = "http://127.0.0.1:8768/page.html"
                    Form.OpenUrl.PerformClick()
                    Form.Hide()
                    ' The fetched page source must become the editor text as served.
                    Assert.Equal("<h1>served</h1>", EditorText())
                End Sub)
        Finally
            Web.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub EveryFormOpensFromItsPlaceInTheProgram()
        Run(Sub()
                Dim Forms = Mirevik.My.MyProject.Forms
                ' The values are functions, so each default form instance is read after its click
                ' rather than when the table is built.
                Dim Places As New Dictionary(Of ToolStripItem, Func(Of Form)) From {
                    {Main.HTMLSpecialCharactersToolStripMenuItem, Function() Forms.Character}, {Main.FindToolStripMenuItem, Function() Forms.Find},
                    {Main.SiteManagerToolStripMenuItem, Function() Forms.Ftp}, {Main.AboutMirevikToolStripMenuItem, Function() Forms.About},
                    {Main.ToolStripButtonServer, Function() Forms.Server}, {Main.DeleteAllTextToolStripMenuItem, Function() Forms.DeleteForm},
                    {Main.StripSpecifyTagToolStripMenuItem, Function() Forms.DialogTag}, {Main.SaveOnlineToolStripMenuItem, Function() Forms.Save},
                    {Main.OpenFileOnlineToolStripMenuItem, Function() Forms.Open}, {Main.ConnectToCylanonetToolStripMenuItem, Function() Forms.cylano},
                    {Main.StyleToolStripMenuItem, Function() Forms.Style}, {Main.PreferencesToolStripMenuItem, Function() Forms.Preferences}}
                For Each Place In Places
                    Place.Key.PerformClick()
                    ' Place.Key.Name labels the item whose form failed to show.
                    Assert.True(Place.Value.Invoke().Visible, Place.Key.Name)
                    ' Each form is hidden before the next click, so only one of them is checked at
                    ' a time.
                    Place.Value.Invoke().Hide()
                Next
            End Sub)
    End Sub
End Class
