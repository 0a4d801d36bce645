Imports System.IO
Imports Mirevik
Imports Mirevik.Constant

''' <summary>
''' Each test hands its body to Run, so every test drives the same main form on the one UI thread.
''' Tabs, menus and panels left by earlier tests stay in place, which is why tests that need a known
''' start call CloseAll first.
''' </summary>
Public Class NavigationTests
    ''' <summary>
    ''' Each call makes a new, empty folder under the temp path; the GUID in N format (32 hex
    ''' digits, no dashes) keeps the folders of separate tests and runs apart.
    ''' </summary>
    Private Shared Function TempFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mirevik-" & Guid.NewGuid().ToString("N"))).FullName
    End Function

    <Fact>
    Public Sub NextPreviousAndWindowMenuSwitchTabs()
        Run(Sub()
                CloseAll()
                NewDocument("second")
                NewDocument("third")
                ' With third selected after the two new documents, this item must bring second
                ' forward, and the item below must move on to third again.
                Main.FileTabToolStripMenuItem.PerformClick()
                Assert.Equal("second", EditorText())
                Main.NextFileTabToolStripMenuItem.PerformClick()
                Assert.Equal("third", EditorText())
                ' Called before the lookup so the Window menu reflects the open tabs. The lookup
                ' takes the first item whose text contains the header of tab index 1, which the
                ' assertion after the click expects to be second.
                Main.UpdateCheckedDocuments()
                Main.WindowToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text.Contains(Main.TabControl1.TabPages(1).Text)).PerformClick()
                Assert.Equal("second", EditorText())
            End Sub)
    End Sub

    <Fact>
    Public Sub RecentFilesReopenAClosedFile()
        Dim FilePath As String = Path.Combine(TempFolder(), "recent.txt")
        File.WriteAllText(FilePath, "recent")
        Run(Sub()
                Main.FileOpen(FilePath)
                CloseAll()
                ' EndsWith lets the menu text carry something before the full path. First throws
                ' if the closed file never reached the list, and Run turns that into a failure.
                Main.RecentFilesToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text.EndsWith(FilePath)).PerformClick()
                Assert.Equal("recent", EditorText())
            End Sub)
    End Sub

    <Fact>
    Public Sub FindAllInOpenDocumentsListsEveryHitAndOpensOne()
        Run(Sub()
                CloseAll()
                NewDocument("alpha beta" & vbLf & "x")
                NewDocument("gamma alpha")
                Dim Find As Find = OpenFind("alpha")
                ' Button1 is expected to add a new root node to TreeViewFind holding the matches
                ' across every open tab.
                Find.Button1.PerformClick()
                Find.Hide()
                ' The hits sit two levels below the newest root, which is the last one, so
                ' SelectMany gathers the grandchildren across every middle node. Here that gives
                ' one hit from each document, 2 in all.
                Dim Hits = Main.TreeViewFind.Nodes.Cast(Of TreeNode)().Last().Nodes.Cast(Of TreeNode)().SelectMany(Function(n) n.Nodes.Cast(Of TreeNode)()).ToList()
                Assert.Equal(2, Hits.Count)
                ' Each hit shows its whole line: one that ends in LF and the last one, which has no end.
                Assert.Equal({"Line 1:alpha beta", "Line 1:gamma alpha"}, Hits.Select(Function(h) h.Text))
                ' Selecting the first hit and double-clicking the tree is expected to select the
                ' match in the editor, so the selection equals the search term.
                Main.TreeViewFind.SelectedNode = Hits(0)
                DoubleClick(Main.TreeViewFind)
                Assert.Equal("alpha", Main.GetSelText())
            End Sub)
    End Sub

    <Fact>
    Public Sub ReplaceInFilesRewritesTheFilteredFiles()
        Dim Folder As String = TempFolder()
        ' Only a.php passes the *.php filter; b.txt staying as it was shows that the filter limits
        ' the rewrite.
        File.WriteAllText(Path.Combine(Folder, "a.php"), "old old")
        File.WriteAllText(Path.Combine(Folder, "b.txt"), "old")
        Run(Sub()
                Main.FindToolStripMenuItem.PerformClick()
                Dim Find As Find = Mirevik.My.MyProject.Forms.Find
                ' Tab index 2 of the Find form holds the replace-in-files fields filled in below.
                Find.FlatTabControl1.SelectedIndex = 2
                Find.SearchFindWhat.Text = "old"
                Find.SearchReplaceWith.Text = "new"
                Find.SearchDirectory.Text = Folder
                Find.SearchFilters.Text = "*.php"
                Find.SearchReplaceInFiles.PerformClick()
                Find.Hide()
            End Sub)
        ' Read after Run has returned, so the rewrite must already be on disk; both occurrences in
        ' a.php are replaced.
        Assert.Equal("new new", File.ReadAllText(Path.Combine(Folder, "a.php")))
        Assert.Equal("old", File.ReadAllText(Path.Combine(Folder, "b.txt")))
    End Sub

    <Fact>
    Public Sub AFileChangedOnDiskIsReloadedWhenTheUserSaysYes()
        Dim FilePath As String = Path.Combine(TempFolder(), "watched.txt")
        File.WriteAllText(FilePath, "before")
        Run(Sub()
                Main.FileOpen(FilePath)
                File.WriteAllText(FilePath, "after")
                ' Pushing the stamp five minutes ahead makes it differ from the one seen at open,
                ' even when both writes fall within the file system's time resolution.
                File.SetLastWriteTime(FilePath, Now.AddMinutes(5))
                ' Runs the check at once instead of waiting for the timer. Answer is Yes by
                ' default, so the reload prompt is accepted and the editor shows after.
                TickFileStamp()
                Assert.True(Said("modified by another program"))
                Assert.Equal("after", EditorText())
                CloseAll()
            End Sub)
    End Sub

    <Fact>
    Public Sub AFileDeletedOnDiskIsKeptWithoutItsPathOnYesAndClosedOnNo()
        ' TempFolder is called once per file, so each of the three files lives in its own folder;
        ' each file holds its own name.
        Dim Kept As String = Path.Combine(TempFolder(), "kept.txt"), Closed As String = Path.Combine(TempFolder(), "closed.txt"), Other As String = Path.Combine(TempFolder(), "other.txt")
        For Each Name As String In {Kept, Closed, Other}
            File.WriteAllText(Name, Path.GetFileName(Name))
        Next
        Run(Sub()
                CloseAll()
                Main.FileOpen(Kept)
                ' Captured while it is still the selected tab, so it can be found after the next
                ' two files open.
                Dim KeptTab As TabPage = Main.TabControl1.SelectedTab
                Main.FileOpen(Closed)
                Main.FileOpen(Other)
                File.Delete(Kept)
                TickFileStamp()
                Assert.True(Said("kept.txt"" doesn't exist anymore"))
                Assert.Contains(KeptTab, Main.TabControl1.TabPages.Cast(Of TabPage)())
                ' Under the default Yes, the deleted file's tab stays but its tooltip, which holds
                ' the tab's path, is cleared.
                Assert.Equal("", KeptTab.ToolTipText)
                File.Delete(Closed)
                ' No applies to this one tick only; restoring Yes keeps later prompts, including
                ' those CloseAll raises, on the default.
                Answer = DialogResult.No
                TickFileStamp()
                Answer = DialogResult.Yes
                ' No tab carries Closed's path any longer, so answering No closed its tab.
                Assert.DoesNotContain(Closed, Main.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.ToolTipText))
                Assert.False(Said("[4]"))
                ' The timer watches the other file again.
                File.WriteAllText(Other, "changed")
                File.SetLastWriteTime(Other, Now.AddMinutes(5))
                ' No TickFileStamp call here: WaitFor pumps messages for up to 15 seconds, so the
                ' program's own timer must notice the change. This shows the two deletions did not
                ' stop it.
                Assert.True(WaitFor(Function() Said("modified by another program")))
                CloseAll()
            End Sub)
    End Sub

    <Fact>
    Public Sub VariablesAndClassesPanelsListTheDocumentsNames()
        Run(Sub()
                NewDocument("<?php $total = 1; function add() {} ?>")
                Main.VariablesToolStripMenuItem.PerformClick()
                ' The menu item must also show the panel, not only fill it. Items are compared
                ' through ToString.
                Assert.True(Main.ListVariables.Visible)
                Assert.Contains("$total", Main.ListVariables.Items.Cast(Of Object)().Select(Function(i) i.ToString()))
                Main.ClassesToolStripMenuItem.PerformClick()
                Assert.Contains("function add", Main.ListClasses.Items.Cast(Of Object)().Select(Function(i) i.ToString()))
            End Sub)
    End Sub

    <Fact>
    Public Sub FavouriteFoldersOpenTheExplorerThere()
        Dim Folder As String = TempFolder()
        File.WriteAllText(Path.Combine(Folder, "fav.html"), "")
        Run(Sub()
                ' Adds a Favorites menu item whose text is exactly the folder path, which the
                ' lookup below matches.
                Main.SaveFavoritesDirs(Folder)
                Main.FavoritesToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = Folder).PerformClick()
                ' The folder holds a single file, so the explorer's first item is that file, with
                ' its full path in the tooltip.
                Assert.Equal(Path.Combine(Folder, "fav.html"), Main.ListViewFiles.Items(0).ToolTipText)
                ' A new document has no folder to add.
                NewDocument("")
                ' Must simply not throw; Run turns any exception into a failure, so no assertion
                ' follows.
                Main.AddToFavoritesToolStripMenuItem2.PerformClick()
            End Sub)
    End Sub
End Class

Public Class SessionTests
    <Fact>
    Public Sub ASavedSessionReopensItsFiles()
        ' A fixed name with no GUID: CreateDirectory returns the folder if it already exists, and
        ' WriteAllText overwrites files from earlier runs.
        Dim Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mirevik-session")).FullName
        Dim Files As String() = {Path.Combine(Folder, "s1.php"), Path.Combine(Folder, "s2.php")}
        For Each FilePath As String In Files
            File.WriteAllText(FilePath, Path.GetFileName(FilePath))
        Next
        Run(Sub()
                CloseAll()
                Main.FileOpen(Files(0))
                Main.FileOpen(Files(1))
                ' Fills in the InputBox that saving a session raises, so the session list gains an
                ' item named work.
                InputText = "work"
                Main.SaveSessionToolStripMenuItem1.PerformClick()
                CloseAll()
                Main.ToolStripDropDownSession.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = "work").PerformClick()
                ' Tab tooltips hold file paths; both files must be among them, in any order and
                ' alongside any other tab.
                Dim Open = Main.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.ToolTipText).ToList()
                Assert.Contains(Files(0), Open)
                Assert.Contains(Files(1), Open)
            End Sub)
    End Sub
End Class

Public Class MacroTests
    ' Macro > Start Recording in a fresh document, the keys pressed, then Stop Recording.
    Private Sub Record(ByVal ParamArray Pressed() As Keys)
        NewDocument("", 0, 0)
        Main.StartRecordingToolStripMenuItem.PerformClick()
        ' ProcessCmdKey is not public, so reflection feeds each key through the form's own key
        ' handling, where recording picks it up.
        Dim Press = GetType(FormMain).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each Key As Keys In Pressed
            ' Key And Keys.KeyCode strips the modifiers for the message, while the second argument
            ' passes the whole Key. For example, Control Or S puts S in the message and Control+S
            ' in keyData.
            Press.Invoke(Main, New Object() {Message.Create(Main.Handle, &H100, New IntPtr(Key And Keys.KeyCode), IntPtr.Zero), Key})
        Next
        Main.StopRecordingToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub RecordingKeepsTheKeysPressed()
        Run(Sub()
                Record(Keys.A, Keys.Control Or Keys.S, Keys.Home)
                ' A plain letter is stored in lower case, a chord as CTRL+S and a named key in
                ' capitals.
                Assert.Equal({"a", "CTRL+S", "HOME"}, Main.Macro.Items.Cast(Of String)().ToArray())
                Assert.True(Main.PlaybackToolStripMenuItem.Enabled)
            End Sub)
    End Sub

    ' SendKeys types into the active window: tests/run.sh runs a window manager for it, and this
    ' class runs first (Program.vb), before tests answer message boxes in code, after which Mono
    ' no longer learns which window the window manager made active.
    <Fact>
    Public Sub PlaybackTypesTheRecordedKeysIntoTheEditor()
        Run(Sub()
                ' On playback, Return becomes CRLF and Shift+C a capital letter, giving ab, a line
                ' break, then Cd.
                Record(Keys.A, Keys.B, Keys.Return, Keys.Shift Or Keys.C, Keys.D)
                NewDocument("", 0, 0)
                ' SendKeys types into the active window, so playback starts only once the main
                ' form is active.
                Main.Activate()
                Assert.True(WaitFor(Function() Form.ActiveForm Is Main))
                Main.PlaybackToolStripMenuItem.PerformClick()
                ' Passing EditorText as the message shows what was actually typed if the wait runs
                ' out.
                Assert.True(WaitFor(Function() EditorText() = "ab" & vbCrLf & "Cd"), EditorText())
            End Sub)
    End Sub
End Class
