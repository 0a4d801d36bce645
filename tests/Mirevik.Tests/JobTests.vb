Imports System.IO
Imports System.Text
Imports Mirevik
Imports Mirevik.Constant

Public Class FileJobTests
    ''' <summary>
    ''' Each call makes its own GUID-named folder. Two calls with the same Name never clash, and a
    ''' test can delete the folder without touching other files.
    ''' </summary>
    Private Shared Function TempFile(ByVal Name As String, ByVal Text As String) As String
        Dim Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mirevik-" & Guid.NewGuid().ToString("N"))).FullName
        File.WriteAllText(Path.Combine(Folder, Name), Text)
        Return Path.Combine(Folder, Name)
    End Function

    <Fact>
    Public Sub SaveAllWritesEveryModifiedTabAndCloseAllButThisKeepsOne()
        Dim First As String = TempFile("one.txt", "1"), Second As String = TempFile("two.txt", "2")
        Run(Sub()
                ' Starting from no tabs, so the count asserted later covers just the two files
                ' opened here.
                CloseAll()
                Main.FileOpen(First)
                ' SCI_SETTEXT through sci replaces the active tab's text, which leaves that tab
                ' modified for Save All to write.
                FormMain.SendMessageString(sci, SCI_SETTEXT, 0, "one")
                Main.FileOpen(Second)
                FormMain.SendMessageString(sci, SCI_SETTEXT, 0, "two")
                Main.SaveAllToolStripMenuItem.PerformClick()
                ' No is set just around this click, so any save question it raises is declined. It
                ' is set back to Yes right after so later steps get Yes.
                Answer = DialogResult.No
                Main.CloseAllButActiveDocumentToolStripMenuItem.PerformClick()
                Answer = DialogResult.Yes
                Assert.Equal(1, Main.TabControl1.TabCount)
                ' Only the active tab, Second (opened last), must remain. ToolTipText holds each
                ' tab's full path.
                Assert.Equal(Second, Main.TabControl1.SelectedTab.ToolTipText)
            End Sub)
        ' Both files hold the new text, written by Save All before Close All But This was answered
        ' No.
        Assert.Equal("one", File.ReadAllText(First))
        Assert.Equal("two", File.ReadAllText(Second))
    End Sub

    <Fact>
    Public Sub CloseAsksAndNoLeavesTheFileAsItWas()
        Dim FilePath As String = TempFile("keep.txt", "kept")
        Run(Sub()
                Main.FileOpen(FilePath)
                ' The edit makes closing ask whether to save; the No answer must leave the disk
                ' text as it was.
                FormMain.SendMessageString(sci, SCI_SETTEXT, 0, "changed")
                Dim Before As Integer = Main.TabControl1.TabCount
                Answer = DialogResult.No
                Main.CloseToolStripMenuItem1.PerformClick()
                Answer = DialogResult.Yes
                ' The question names the file by its name only, not its path.
                Assert.True(Said("Save File ""keep.txt""?"))
                Assert.DoesNotContain(FilePath, Main.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.ToolTipText))
                ' Reopening the closed tab loads from disk, so seeing "kept" shows that No saved
                ' nothing.
                Main.ReloadClosedTabToolStripMenuItem.PerformClick()
                Assert.Equal("kept", EditorText())
            End Sub)
        Assert.Equal("kept", File.ReadAllText(FilePath))
    End Sub

    <Fact>
    Public Sub ASaveThatFailsKeepsTheTabModifiedAndOpen()
        Dim FilePath As String = TempFile("lost.txt", "was")
        Run(Sub()
                Main.FileOpen(FilePath)
                FormMain.SendMessageString(sci, SCI_SETTEXT, 0, "saved")
                Main.ToolStripButtonSave.PerformClick()
                ' After one good save, the file's folder is deleted, so every later save to the
                ' same path fails.
                Directory.Delete(Path.GetDirectoryName(FilePath), True)
                FormMain.SendMessageString(sci, SCI_SETTEXT, 0, "unsaved")
                Main.SaveAllToolStripMenuItem.PerformClick()
                ' ImageIndex 1 is what these tests read as "modified"; the failed Save All must
                ' leave it set.
                Assert.Equal(1, Main.TabControl1.SelectedTab.ImageIndex)
                ' Close asks to save, and the save fails again. The expected message must appear,
                ' and the tab must stay open with its path and mark unchanged.
                Main.CloseToolStripMenuItem1.PerformClick()
                Assert.True(Said("opened in another program"))
                Assert.Equal(FilePath, Main.TabControl1.SelectedTab.ToolTipText)
                Assert.Equal(1, Main.TabControl1.SelectedTab.ImageIndex)
                CloseAll()
            End Sub)
    End Sub

    <Fact>
    Public Sub ReloadDiscardsTheEdits()
        Dim FilePath As String = TempFile("reload.txt", "disk")
        Run(Sub()
                Main.FileOpen(FilePath)
                FormMain.SendMessageString(sci, SCI_SETTEXT, 0, "edited")
                ' Reload reads the file again: the edit is lost and ImageIndex returns to 0.
                Main.ReloadToolStripMenuItem1.PerformClick()
                Assert.Equal("disk", EditorText())
                Assert.Equal(0, Main.TabControl1.SelectedTab.ImageIndex)
            End Sub)
    End Sub

    <Fact>
    Public Sub EncodingsAreWrittenAsStamped()
        ' File.WriteAllText writes UTF-8 without a byte order mark, so the file starts in that
        ' form.
        Dim FilePath As String = TempFile("enc.txt", "é")
        Run(Sub()
                Main.FileOpen(FilePath)
                Main.UCSLittleToolStripMenuItem.PerformClick()
                Main.ToolStripButtonSave.PerformClick()
            End Sub)
        ' After the UCSLittle item and a save, the file must hold exactly these four bytes.
        Assert.Equal(New Byte() {&HFF, &HFE, &HE9, 0}, File.ReadAllBytes(FilePath))
        ' This second Run works on the tab still open from the first one, so only the chosen
        ' encoding changes.
        Run(Sub()
                Main.UTF8WithoutDOMToolStripMenuItem.PerformClick()
                Main.ToolStripButtonSave.PerformClick()
            End Sub)
        ' After the UTF8WithoutDOM item and a save, the same character must be stored as just
        ' these two bytes.
        Assert.Equal(New Byte() {&HC3, &HA9}, File.ReadAllBytes(FilePath))
    End Sub

    <Fact>
    Public Sub DroppedFilesOpenInTabs()
        Dim FilePath As String = TempFile("dropped.html", "<p>dropped</p>")
        ' OnDragDrop is protected on Control, so reflection invokes it on Main. The DragEventArgs
        ' carries the paths as FileDrop data, with no keys held, point 10,10, and Copy as allowed
        ' and chosen effect.
        Dim Drop = Sub(Files As String()) GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main, New Object() {New DragEventArgs(New DataObject(DataFormats.FileDrop, Files), 0, 10, 10, DragDropEffects.Copy, DragDropEffects.Copy)})
        Run(Sub()
                Drop({FilePath})
                Assert.Equal(FilePath, Main.TabControl1.SelectedTab.ToolTipText)
                Assert.Equal("<p>dropped</p>", EditorText())
                ' A file that is open already doesn't stop the ones dropped with it.
                Dim Second As String = TempFile("second.html", "<p>second</p>")
                ' FilePath is already open; the drop must still open Second and leave it as the
                ' active tab.
                Drop({FilePath, Second})
                Assert.Equal(Second, Main.TabControl1.SelectedTab.ToolTipText)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteFromDiskDeletesTheFileOnYesAndClosesItsTab()
        Dim Kept As String = TempFile("kept.txt", "k"), Deleted As String = TempFile("deleted.txt", "d")
        Run(Sub()
                Main.FileOpen(Kept)
                ' No on the first delete question must keep kept.txt on disk, which is checked
                ' after Run.
                Answer = DialogResult.No
                Main.DeleteFromDiskToolStripMenuItem.PerformClick()
                Answer = DialogResult.Yes
                Main.FileOpen(Deleted)
                Main.DeleteFromDiskToolStripMenuItem.PerformClick()
                ' With Yes, the confirmation is shown, the file is removed and its tab closed.
                Assert.True(Said("will be deleted from your disk"))
                Assert.DoesNotContain(Deleted, Main.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.ToolTipText))
                ' After a file-stamp tick, no message may say the file is missing, so the closed
                ' tab is not checked any more.
                TickFileStamp()
                Assert.False(Said("doesn't exist anymore"))
            End Sub)
        Assert.True(File.Exists(Kept))
        Assert.False(File.Exists(Deleted))
    End Sub

    <Fact>
    Public Sub OpenFilesComeBackAtTheNextStart()
        Dim FilePath As String = TempFile("history.html", "<p>again</p>")
        Run(Sub()
                ' The tabs are emptied before and after opening the file. RestoreFileHistory must
                ' then bring it back as tab 0 with its text.
                CloseAll()
                Main.FileOpen(FilePath)
                CloseAll()
                Main.RestoreFileHistory()
                Assert.Equal(FilePath, Main.TabControl1.TabPages(0).ToolTipText)
                Assert.Equal("<p>again</p>", EditorText())
            End Sub)
    End Sub
End Class

Public Class EditJobTests
    <Fact>
    Public Sub LineCaseAndCommentCommands()
        Run(Sub()
                ' Caret at 0, so each line command acts on the "ab" line.
                NewDocument("ab" & vbCrLf & "cd" & vbCrLf, 0, 0)
                Main.DuplicateCurrentLineToolStripMenuItem.PerformClick()
                Assert.Equal("ab" & vbCrLf & "ab" & vbCrLf & "cd" & vbCrLf, EditorText())
                Main.DeleteCurrentLineToolStripMenuItem.PerformClick()
                Assert.Equal("ab" & vbCrLf & "cd" & vbCrLf, EditorText())
                ' Moving "ab" down swaps it with "cd", and moving it up swaps it back. The
                ' trailing line break stays at the end both times.
                Main.MoveDownCurrentLineToolStripMenuItem.PerformClick()
                Assert.Equal("cd" & vbCrLf & "ab" & vbCrLf, EditorText())
                Main.MoveUpCurrentLineToolStripMenuItem.PerformClick()
                Assert.Equal("ab" & vbCrLf & "cd" & vbCrLf, EditorText())
                ' Selection 0 to 2 covers just "ab", so only those two characters are upper-cased.
                FormMain.SendMessage(sci, SCI_SETSEL, 0, 2)
                Main.UPPERCASEToolStripMenuItem1.PerformClick()
                Assert.Equal("AB" & vbCrLf & "cd" & vbCrLf, EditorText())
                FormMain.SendMessage(sci, SCI_GOTOLINE, 1, 0)
                Main.BlockCommentToolStripMenuItem.PerformClick()
                Assert.Equal("AB" & vbCrLf & "// cd" & vbCrLf, EditorText())
                FormMain.SendMessage(sci, SCI_GOTOLINE, 1, 0)
                Main.BlockUncommentToolStripMenuItem.PerformClick()
                Assert.Equal("AB" & vbCrLf & "cd" & vbCrLf, EditorText())
            End Sub)
    End Sub

    <Fact>
    Public Sub CommentCommandsActOnASelectionMadeDownwards()
        ' Line two is indented and line three is empty. The expected text puts "// " after the
        ' indentation and leaves the empty line alone.
        Dim Code As String = "int a;" & vbCrLf & "  int b;" & vbCrLf & vbCrLf & "int c;"
        Dim Commented As String = "// int a;" & vbCrLf & "  // int b;" & vbCrLf & vbCrLf & "// int c;"
        Run(Sub()
                ' Anchor at 0 and caret at the end make a selection made downwards over all four
                ' lines.
                NewDocument(Code, 0, Code.Length)
                Main.BlockCommentToolStripMenuItem.PerformClick()
                Assert.Equal(Commented, EditorText())
                ' A single Undo must restore the whole text, so block comment is one undo step.
                Main.UndoToolStripMenuItem.PerformClick()
                Assert.Equal(Code, EditorText())
                NewDocument(Commented, 0, Commented.Length)
                Main.BlockUncommentToolStripMenuItem.PerformClick()
                Assert.Equal(Code, EditorText())
                NewDocument(Code, 0, Code.Length)
                Main.StreamCommentToolStripMenuItem.PerformClick()
                Assert.StartsWith("/* " & vbCrLf & "int a;", EditorText())
                Assert.EndsWith("int c;" & vbCrLf & " */", EditorText())
            End Sub)
    End Sub

    <Fact>
    Public Sub LineSplitAndLinesJoinActOnTheSelection()
        Dim Words As String = String.Join(" ", Enumerable.Repeat("word", 100))
        Run(Sub()
                ' "keep" plus CRLF is 6 characters, so 6 to 13 spans "a", CRLF, "b", CRLF, "c" (7
                ' characters). Join must leave "keep" on its own line.
                NewDocument("keep" & vbCrLf & "a" & vbCrLf & "b" & vbCrLf & "c", 6, 13)
                Main.LinesJoinToolStripMenuItem.PerformClick()
                Assert.Equal("keep" & vbCrLf & "a b c", EditorText())
                ' 100 words joined by spaces make 499 characters on one line. Split must give more
                ' than one line, and Join must restore the original exactly.
                NewDocument(Words, 0, Words.Length)
                Main.LineSplitToolStripMenuItem.PerformClick()
                Assert.True(FormMain.SendMessage(sci, SCI_GETLINECOUNT, 0, 0) > 1)
                ' A caret of -1 in SCI_SETSEL means the end of the document, so everything is
                ' selected.
                FormMain.SendMessage(sci, SCI_SETSEL, 0, -1)
                Main.LinesJoinToolStripMenuItem.PerformClick()
                Assert.Equal(Words, EditorText())
            End Sub)
    End Sub

    <Fact>
    Public Sub MoveLineUpAndDownMoveEverySelectedLine()
        Run(Sub()
                ' 0 to 4 spans "a", CRLF and "b", so both lines move past "c" together and then
                ' back.
                NewDocument("a" & vbCrLf & "b" & vbCrLf & "c", 0, 4)
                Main.MoveDownCurrentLineToolStripMenuItem.PerformClick()
                Assert.Equal("c" & vbCrLf & "a" & vbCrLf & "b", EditorText())
                Main.MoveUpCurrentLineToolStripMenuItem.PerformClick()
                Assert.Equal("a" & vbCrLf & "b" & vbCrLf & "c", EditorText())
            End Sub)
    End Sub

    <Fact>
    Public Sub PHPHelpersRewriteTheCode()
        Run(Sub()
                NewDocument("$r = mysql_query($q);")
                Main.MySQLToMySQLiToolStripMenuItem.PerformClick()
                Assert.Contains("$mysqli->query($q)", EditorText())
                ' With a connect call present, the rewrite must leave no mysql_select_db call.
                NewDocument("$link = mysql_connect($h,$u,$p);" & vbCrLf & "mysql_select_db($db);")
                Main.MySQLToMySQLiToolStripMenuItem.PerformClick()
                Assert.DoesNotContain("mysql_select_db", EditorText())
                ' The input's name attribute "user" must yield a $_REQUEST line at the start of
                ' the text, ended by CR.
                NewDocument("<input name=""user"" >", 0, 0)
                Main.AutomaticallyCreateREQUESTToolStripMenuItem.PerformClick()
                Assert.StartsWith("$user=$_REQUEST[user];" & vbCr, EditorText())
                NewDocument("Hi", 0, 2)
                Main.AddEchoToolStripMenuItem.PerformClick()
                Assert.Equal("echo ""Hi"";", EditorText())
            End Sub)
    End Sub

    <Fact>
    Public Sub InsertItemsPlaceTheirSnippetAtTheCaret()
        Run(Sub()
                NewDocument("")
                Main.DivToolStripMenuItem.PerformClick()
                Assert.StartsWith("<div", EditorText())
                NewDocument("")
                Main.CHelloWorldTutorialToolStripMenuItem.PerformClick()
                Assert.Contains("#include", EditorText())
                NewDocument("")
                Main.BlockQuotationToolStripMenuItem.PerformClick()
                ' After the Block Quotation snippet goes into an empty document, the caret must be
                ' at offset 12.
                Assert.Equal(12, FormMain.SendMessage(sci, SCI_GETCURRENTPOS, 0, 0))
            End Sub)
    End Sub

    <Fact>
    Public Sub FindPreviousAndMatchingBrace()
        Run(Sub()
                ' Caret at 5, the end. Find Previous for "a" must select the last "a", at 4.
                NewDocument("a(b)a", 5, 5)
                Dim Find As Find = OpenFind("a")
                Find.Hide()
                Main.FindPreviousToolStripMenuItem.PerformClick()
                Assert.Equal(4, FormMain.SendMessage(sci, SCI_GETSELECTIONSTART, 0, 0))
                FormMain.SendMessage(sci, SCI_SETSEL, 1, 1)
                ' DoEvents lets queued window messages run after the caret moves to 1, just after
                ' "(", before the brace command is used.
                Application.DoEvents()
                Main.GotoMatchingBraceToolStripMenuItem.PerformClick()
                ' The match for "(" at 0 is ")" at 3, where the caret must land.
                Assert.Equal(3, FormMain.SendMessage(sci, SCI_GETCURRENTPOS, 0, 0))
                ' Caret at 4, after "}". The menu item must be enabled after DoEvents, and the
                ' jump goes to "{" at 0.
                NewDocument("{ab}", 4, 4)
                Application.DoEvents()
                Assert.True(Main.GotoMatchingBraceToolStripMenuItem.Enabled)
                Main.GotoMatchingBraceToolStripMenuItem.PerformClick()
                Assert.Equal(0, FormMain.SendMessage(sci, SCI_GETCURRENTPOS, 0, 0))
            End Sub)
    End Sub
End Class

Public Class IndentJobTests
    <Fact>
    Public Sub IndentOutdentStreamCommentAndReindent()
        Run(Sub()
                NewDocument("a" & vbCrLf & "b" & vbCrLf, 0, 0)
                Main.IncreaseLineIndentToolStripMenuItem1.PerformClick()
                Assert.Equal(4, FormMain.SendMessage(sci, 2127, 0, 0))
                Main.DecreaseLineIndentToolStripMenuItem1.PerformClick()
                Assert.Equal(0, FormMain.SendMessage(sci, 2127, 0, 0))
                FormMain.SendMessage(sci, SCI_SETSEL, 0, 1)
                Main.StreamCommentToolStripMenuItem.PerformClick()
                Assert.Contains("/*", EditorText())
                Assert.Contains("*/", EditorText())
                NewDocument("<?php" & vbCrLf & "if ($a)" & vbCrLf & "{" & vbCrLf & "echo 1;" & vbCrLf & "}" & vbCrLf & "?>")
                Main.ReindentCodeToolStripMenuItem.PerformClick()
                Assert.Equal(4, FormMain.SendMessage(sci, 2127, 3, 0))
                Assert.Equal(0, FormMain.SendMessage(sci, 2127, 4, 0))
            End Sub)
    End Sub
End Class

Public Class FoldTests
    ''' <summary>
    ''' Seven lines of nested HTML, one tag per line, with the paragraph text inline.
    ''' </summary>
    Private Shared ReadOnly Page As String = String.Join(vbCrLf, {"<html>", "<body>", "<div>", "<p>hi</p>", "</div>", "</body>", "</html>"})

    <Fact>
    Public Sub ReindentCodeIndentsEachNestedElementOneStepMore()
        Run(Sub()
                NewDocument(Page)
                Main.ReindentCodeToolStripMenuItem.PerformClick()
                ' Reindent must split "<p>hi</p>" into three lines, giving nine. The split accepts
                ' any line ending and trims each line, so only line order is compared here.
                Assert.Equal({"<html>", "<body>", "<div>", "<p>", "hi", "</p>", "</div>", "</body>", "</html>"}, EditorText().TrimEnd().Split(New String() {vbCrLf, vbCr, vbLf}, StringSplitOptions.None).Select(Function(l) l.Trim()))
                Assert.Equal({0, 4, 8, 12, 16, 12, 8, 4, 0}, Enumerable.Range(0, 9).Select(Function(l) FormMain.SendMessage(sci, 2127, l, 0)))
            End Sub)
    End Sub

    <Fact>
    Public Sub GotoMatchingLineAndFoldAllFollowTheElements()
        Run(Sub()
                NewDocument(Page)
                ' The HTML item is clicked first; the matching-line and fold checks below depend
                ' on it.
                Main.HTMLToolStripMenuItem.PerformClick()
                FormMain.SendMessage(sci, SCI_GOTOLINE, 2, 0)
                Main.GotoMatchingLineToolStripMenuItem.PerformClick()
                Assert.Equal(4, FormMain.SendMessage(sci, SCI_LINEFROMPOSITION, FormMain.SendMessage(sci, SCI_GETCURRENTPOS, 0, 0), 0))
                Main.FoldAllToolStripMenuItem.PerformClick()
                Assert.Equal(0, FormMain.SendMessage(sci, 2230, 2, 0))
                Main.UnfoldAllToolStripMenuItem.PerformClick()
                Assert.Equal(1, FormMain.SendMessage(sci, 2230, 2, 0))
            End Sub)
    End Sub
End Class

Public Class ExitTests
    <Fact>
    Public Sub ExitAsksForEachModifiedFileAndCancelKeepsTheWindowOpen()
        Run(Sub()
                CloseAll()
                NewDocument("unsaved")
                ' Cancel on the save question must stop the exit: the window must stay visible,
                ' and no message containing "[48]" may appear.
                Answer = DialogResult.Cancel
                Main.EXITToolStripMenuItem1.PerformClick()
                Answer = DialogResult.Yes
                Assert.True(Said("Save File """ & Main.TabControl1.SelectedTab.Text & """?"))
                Assert.False(Said("[48]"))
                Assert.True(Main.Visible)
            End Sub)
    End Sub
End Class

Public Class ProgramEndTests
    <Fact>
    Public Sub ExitEndsTheProgramWithNoErrorBox()
        Run(Sub()
                ' Form keeps the clicked instance, so the disposal check reads that object and not
                ' whatever Main gives afterwards.
                Dim Form As FormMain = Main
                NewDocument("unsaved")
                ' No on the save question lets the exit go on. The form must end up disposed with
                ' no "[48]" message.
                Answer = DialogResult.No
                Form.EXITToolStripMenuItem1.PerformClick()
                Assert.True(Said("Save File"))
                Assert.False(Said("[48]"))
                Assert.True(Form.IsDisposed)
            End Sub)
    End Sub
End Class
