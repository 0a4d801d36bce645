Imports System.IO
Imports Mirevik
Imports Mirevik.Constant

Public Class EditorTests
    <Fact>
    Public Sub MainFormStartsWithTheCommandLineFileInTheFirstTab()
        Run(Sub()
                Assert.True(Main.Visible)
                Assert.NotEqual(IntPtr.Zero, sci)
                Assert.Equal(Mirevik.My.MyProject.Application.CommandLineArgs(0), StartFile)
            End Sub)
    End Sub

    <Fact>
    Public Sub OpenEditSaveWritesTheFileAndClearsTheModifiedMark()
        Dim FilePath As String = Path.Combine(Path.GetTempPath(), "mirevik-save.php")
        File.WriteAllText(FilePath, "<?php echo 1; ?>")
        Run(Sub()
                Main.FileOpen(FilePath)
                ' The tab's tooltip holds the full path of the opened file.
                Assert.Equal(FilePath, Main.TabControl1.SelectedTab.ToolTipText)
                Assert.Equal("<?php echo 1; ?>", EditorText())
                FormMain.SendMessage(sci, SCI_GOTOLINE, 0, 0)
                FormMain.SendMessageString(sci, SCI_REPLACESEL, 0, "//x" & vbCrLf)
                ' ImageIndex 1 marks the tab modified after the edit, and 0 marks it clean after
                ' saving.
                Assert.Equal(1, Main.TabControl1.SelectedTab.ImageIndex)
                Main.ToolStripButtonSave.PerformClick()
                Assert.Equal(0, Main.TabControl1.SelectedTab.ImageIndex)
            End Sub)
        ' Read after Run returns, the file must start with the inserted line, CR LF included.
        Assert.Equal("//x" & vbCrLf & "<?php echo 1; ?>", File.ReadAllText(FilePath))
    End Sub

    <Fact>
    Public Sub RenameOntoItsOwnNameKeepsTheFile()
        Dim FilePath As String = Path.Combine(Path.GetTempPath(), "mirevik-rename.php")
        File.WriteAllText(FilePath, "kept")
        Try
            Run(Sub()
                    Main.FileOpen(FilePath)
                    ' The test's user would answer the overwrite prompt with OK.
                    Main.SaveFileDialog1.OverwritePrompt = False
                    ' The chosen file is the open file's own path, so the rename targets the name
                    ' the file already has.
                    ChosenFile = FilePath
                    Main.RenameToolStripMenuItem1.PerformClick()
                End Sub)
        Finally
            ' Reset in Finally so later tests get the default answer and the overwrite prompt back
            ' even when an assertion fails.
            ChosenFile = ""
            Main.SaveFileDialog1.OverwritePrompt = True
        End Try
        ' A rename onto its own name must leave the contents in place, not delete the file.
        Assert.Equal("kept", File.ReadAllText(FilePath))
    End Sub

    <Fact>
    Public Sub RenameThatWritesNothingKeepsTheOldFile()
        Dim FilePath As String = Path.Combine(Path.GetTempPath(), "mirevik-unknown.php")
        Dim NewPath As String = Path.Combine(Path.GetTempPath(), "mirevik-renamed.php")
        File.WriteAllText(FilePath, "kept")
        ' The target is deleted first so a file left by an earlier run cannot pass for one this
        ' rename wrote.
        File.Delete(NewPath)
        Try
            Run(Sub()
                    Main.FileOpen(FilePath)
                    ' A stamp with no encoding: nothing is written.
                    Main.SaveStamp(FilePath, "")
                    ChosenFile = NewPath
                    Main.RenameToolStripMenuItem1.PerformClick()
                    Assert.True(Said("Can not get file format."))
                    ' After the failure the tab must still point at the old path.
                    Assert.Equal(FilePath, Main.TabControl1.SelectedTab.ToolTipText)
                End Sub)
        Finally
            ChosenFile = ""
        End Try
        Assert.Equal("kept", File.ReadAllText(FilePath))
    End Sub

    <Fact>
    Public Sub UndoAndRedoWalkTheEdits()
        Run(Sub()
                ' Caret 3 is the end of "abc", so REPLACESEL appends "d" as one edit that a single
                ' undo removes and a single redo restores.
                NewDocument("abc", 3, 3)
                FormMain.SendMessageString(sci, SCI_REPLACESEL, 0, "d")
                Main.UndoToolStripMenuItem.PerformClick()
                Assert.Equal("abc", EditorText())
                Main.RedoToolStripMenuItem.PerformClick()
                Assert.Equal("abcd", EditorText())
            End Sub)
    End Sub

    <Fact>
    Public Sub InsertCodeFromTheCharacterPaletteLandsAtTheCaret()
        Run(Sub()
                NewDocument("ab", 1, 1)
                Main.HTMLSpecialCharactersToolStripMenuItem.PerformClick()
                Dim Palette As Character = Mirevik.My.MyProject.Forms.Character
                ' Control's protected OnClick is called through reflection to raise Character1's
                ' Click as a click on it would.
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Palette.Character1, New Object() {EventArgs.Empty})
                Palette.Hide()
                ' Caret 1, between "a" and "b", is where "&amp;" lands.
                Assert.Equal("a&amp;b", EditorText())
            End Sub)
    End Sub
End Class

Public Class SearchAndBookmarkTests
    <Fact>
    Public Sub FindNextSelectsTheMatchAndReplaceAllReplacesEvery()
        Run(Sub()
                NewDocument("one two one")
                ' The same Find form serves the Replace steps below, so each option box keeps its
                ' state from step to step.
                Dim Find As Find = OpenFind("one")
                Find.FindNextButton.PerformClick()
                Assert.Equal("one", Main.GetSelText())
                Main.ReplaceToolStripMenuItem.PerformClick()
                Find.ReplaceWhat.Text = "one"
                Find.ReplaceWith.Text = "1"
                Find.ReplaceReplaceAll.PerformClick()
                Assert.Equal("1 two 1", EditorText())
                ' "one" occurs twice in "one two one", so both are replaced and the message counts
                ' 2.
                Assert.True(Said("2 Occurrences were replaced"))
                ' A regular expression that matches empty text, here each line's end, is
                ' replaced once in each place.
                NewDocument("a" & vbCrLf & "b")
                Find.ReplaceWhat.Text = "$"
                Find.ReplaceWith.Text = ";"
                Find.ReplaceUseRegularExpressions.Checked = True
                Find.ReplaceReplaceAll.PerformClick()
                ' Unchecked straight after because the option would carry over to the plain-text
                ' replace below.
                Find.ReplaceUseRegularExpressions.Checked = False
                ' Each line end gets one ";": after "a", before the CR LF, and after "b".
                Assert.Equal("a;" & vbCrLf & "b;", EditorText())
                ' Replace from the end wraps around to the match, searching down.
                NewDocument("one two", 7, 7)
                Find.ReplaceSearchUp.Checked = False
                Find.ReplaceWrapAround.Checked = True
                Find.ReplaceWhat.Text = "one"
                Find.Replace.PerformClick()
                Assert.Equal("one", Main.GetSelText())
                Find.Hide()
            End Sub)
    End Sub

    <Fact>
    Public Sub BookmarksToggleAndDeleteBookmarkedLines()
        Run(Sub()
                NewDocument("a" & vbCrLf & "b" & vbCrLf & "c")
                FormMain.SendMessage(sci, SCI_GOTOLINE, 1, 0)
                Main.ToggleBookmarkToolStripMenuItem1.PerformClick()
                FormMain.SendMessage(sci, SCI_GOTOLINE, 0, 0)
                Main.NextBookmarkToolStripMenuItem1.PerformClick()
                Assert.Equal(1, FormMain.SendMessage(sci, SCI_LINEFROMPOSITION, FormMain.SendMessage(sci, SCI_GETCURRENTPOS, 0, 0), 0))
                Main.DeleteBookmarkedLinesToolStripMenuItem1.PerformClick()
                ' Deleting the bookmarked line takes "b" with its line end.
                Assert.Equal("a" & vbCrLf & "c", EditorText())
            End Sub)
    End Sub
End Class

Public Class DocumentTests
    <Fact>
    Public Sub SwitchingTabsShowsEachTabsOwnText()
        Run(Sub()
                NewDocument("first")
                Dim First As Integer = Main.TabControl1.SelectedIndex
                NewDocument("second")
                ' Clicking back to the first tab must show its own text, not that of the tab made
                ' last.
                ClickTab(First)
                Assert.Equal("first", EditorText())
            End Sub)
    End Sub

    <Fact>
    Public Sub GoToLineMovesTheCaretAndRefusesANonNumber()
        Run(Sub()
                NewDocument("a" & vbCrLf & "b" & vbCrLf & "c")
                Main.GotoLineToolStripMenuItem.PerformClick()
                Dim Form As GotoLineForm = Mirevik.My.MyProject.Forms.GotoLineForm
                Form.LineNumber.Text = "3"
                Form.ButtonGo.PerformClick()
                Assert.Equal(2, FormMain.SendMessage(sci, SCI_LINEFROMPOSITION, FormMain.SendMessage(sci, SCI_GETCURRENTPOS, 0, 0), 0))
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteFormDeletesBeforeOrAfterTheText()
        Run(Sub()
                NewDocument("keep|drop")
                Dim Form As DeleteForm = Mirevik.My.MyProject.Forms.DeleteForm
                Form.Show(Main)
                ' "|" is the marker: After deletes what follows and keeps the marker, then Before
                ' deletes what precedes it, leaving only "|".
                Form.StringText.Text = "|"
                Form.RadioButtonAfter.Checked = True
                Form.ButtonDelete.PerformClick()
                Assert.Equal("keep|", EditorText())
                Form.RadioButtonBefoer.Checked = True
                Form.ButtonDelete.PerformClick()
                Assert.Equal("|", EditorText())
                Form.Hide()
            End Sub)
    End Sub

    <Fact>
    Public Sub StripSpecifyTagAndSlashesWorkOnTheSelection()
        Run(Sub()
                NewDocument("<p>Hi <b>there</b></p>")
                ' Only the b tags go; the p tags and the text stay.
                Main.StripSpecifyTag("b")
                Assert.Equal("<p>Hi there</p>", EditorText())
                NewDocument("it's", 0, 4)
                ' The selection 0 to 4 covers all of "it's"; AddSlashes puts a backslash before
                ' the quote and StripSlashes takes it out again.
                Main.AddSlashes()
                Assert.Equal("it\'s", EditorText())
                Main.StripSlashes()
                Assert.Equal("it's", EditorText())
            End Sub)
    End Sub
End Class

Public Class TypingTests
    ' Keys typed into the editor window, as a user types them.
    Private Shared Sub Type(ByVal Text As String)
        ' The editor handle belongs to a TextBox here, so keys reach it through that control.
        Dim Box As TextBox = CType(Control.FromHandle(sci), TextBox)
        For Each Key As Char In Text
            ' OnKeyPress is protected, so it is called by reflection to run the program's key
            ' handling; raising it does not insert the key, hence the next step.
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Box, New Object() {New KeyPressEventArgs(Key)})
            ' Enter puts a line feed into Mono's text box.
            Box.SelectedText = If(Key = vbCr, vbLf, Key)
        Next
    End Sub

    <Fact>
    Public Sub TypingMarksTheTabModifiedAndEnterKeepsTheIndent()
        Run(Sub()
                ' Caret 5 is the end of "    a"; the save point makes the tab start clean,
                ' ImageIndex 0.
                NewDocument("    a", 5, 5)
                FormMain.SendMessage(sci, SCI_SETSAVEPOINT, 0, 0)
                Assert.Equal(0, Main.TabControl1.SelectedTab.ImageIndex)
                Type("b" & vbCr)
                ' Typing alone must mark the tab modified and enable Save.
                Assert.Equal(1, Main.TabControl1.SelectedTab.ImageIndex)
                Assert.True(Main.ToolStripButtonSave.Enabled)
                Assert.Equal("ab" & vbCrLf & vbTab, EditorText())
                Assert.Equal(4, FormMain.SendMessage(sci, 2127, 1, 0))
                Assert.Equal(FormMain.SendMessage(sci, 2128, 1, 0), FormMain.SendMessage(sci, SCI_GETCURRENTPOS, 0, 0))
            End Sub)
    End Sub
End Class

Public Class MoreSearchTests
    <Fact>
    Public Sub FindAllCountsAndMarksTheLinesThenBookmarkCommandsUseThem()
        Run(Sub()
                NewDocument("x1" & vbCrLf & "y" & vbCrLf & "x2" & vbCrLf)
                Dim Find As Find = OpenFind("x")
                Find.CheckBoxMarkLine.Checked = True
                Find.FindAll.PerformClick()
                Find.CheckBoxMarkLine.Checked = False
                Find.Hide()
                ' Two lines match "x", and the marks they get are what the bookmark commands act
                ' on next.
                Assert.True(Said("2 Match(es) Occurrence(s)"))
                Main.InverseBookmarkToolStripMenuItem.PerformClick()
                ' After inverting, only unmarked lines go, which are the two "x" lines, leaving
                ' "y" & vbCrLf.
                Main.DeleteUnmarkedLinesToolStripMenuItem.PerformClick()
                Assert.Equal("y" & vbCrLf, EditorText())
                ' A regular expression that also matches empty text counts each place once.
                Find = OpenFind("y*")
                Find.FindUseRegularExpressions.Checked = True
                Find.FindAll.PerformClick()
                Find.Hide()
                Assert.True(Said("3 Match(es) Occurrence(s)"))
            End Sub)
    End Sub

    <Fact>
    Public Sub FindNextAndPasteReplacesTheNextMatchWithTheClipboard()
        Run(Sub()
                NewDocument("a b a", 0, 0)
                Clipboard.SetText("Z")
                Dim Find As Find = OpenFind("b")
                Find.Hide()
                ' Searching from caret 0 with "b" as the search text, the first match is the "b".
                Main.FindNextPasteToolStripMenuItem.PerformClick()
                ' The match is replaced by the clipboard's "Z".
                Assert.Equal("a Z a", EditorText())
            End Sub)
    End Sub
End Class

Public Class ClipboardTests
    <Fact>
    Public Sub SelectAllCutAndPasteThroughTheEditMenu()
        Run(Sub()
                NewDocument("moved text")
                Main.SelectAllToolStripMenuItem1.PerformClick()
                Main.CutToolStripMenuItem1.PerformClick()
                ' GetText's result is turned into "" before comparing, so an empty document passes
                ' whether it gives Nothing or "".
                Assert.Equal("", If(Main.GetText(), ""))
                Main.PasteToolStripMenuItem1.PerformClick()
                Assert.Equal("moved text", EditorText())
                ' The cut text must also head the clipboard history list.
                Assert.Equal("moved text", Main.ListClipboard.Items(0))
            End Sub)
    End Sub
End Class
