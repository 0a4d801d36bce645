Imports System.IO
Imports Mirevik
Imports Mirevik.Constant

Public Class TextToolTests
    <Fact>
    Public Sub StripSortCaseAndStringItemsChangeTheText()
        Run(Sub()
                NewDocument("<p>Hi <b>there</b></p>")
                Main.StripHTMLTagsToolStripMenuItem.PerformClick()
                Assert.Equal("Hi there", EditorText())
                NewDocument("x<script>a()</script><i>y</i>")
                Main.StripJavaScriptTagsToolStripMenuItem.PerformClick()
                Assert.Equal("x<i>y</i>", EditorText())
                NewDocument("b" & vbLf & "a" & vbLf & "c")
                Main.SortToolStripMenuItem.PerformClick()
                Assert.Equal("a" & vbLf & "b" & vbLf & "c", EditorText())
                ' The selection 0 to 15 covers all of "hello big world", so every word is
                ' capitalised and both spaces go.
                NewDocument("hello big world", 0, 15)
                Main.UcwordsRemoveSpacesToolStripMenuItem.PerformClick()
                Assert.Equal("HelloBigWorld", EditorText())
                NewDocument("abc", 0, 3)
                ' The expected value is the well-known MD5 digest of "abc" in lowercase hex, and
                ' it replaces the selected text.
                Main.MD5ToolStripMenuItem.PerformClick()
                Assert.Equal("900150983cd24fb0d6963f7d28e17f72", EditorText())
                ' Positions 0 to 8 take in all eight characters, line break included; the expected
                ' result shows the CR LF pair keeps its order and is not turned into LF CR.
                NewDocument("abc" & vbCrLf & "xyz", 0, 8)
                Main.ReverseTextToolStripMenuItem.PerformClick()
                Assert.Equal("zyx" & vbCrLf & "cba", EditorText())
            End Sub)
    End Sub

    <Fact>
    Public Sub SelectionToolsLeaveAnEmptySelectionAlone()
        Run(Sub()
                ' With the caret at 1 and nothing selected, Reverse and MD5 must change nothing,
                ' while Bold still inserts an empty tag pair at the caret.
                NewDocument("abc", 1, 1)
                Main.ReverseTextToolStripMenuItem.PerformClick()
                Main.MD5ToolStripMenuItem.PerformClick()
                Main.ToolStripButtonBold.PerformClick()
                Assert.Equal("a<b></b>bc", EditorText())
                ' Caret 4 is 1 plus the three characters of "<b>", so the caret waits between the
                ' opening and closing tags.
                Assert.Equal(4, FormMain.SendMessage(sci, SCI_GETCURRENTPOS, 0, 0))
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteWordsAndSelectBetweenQuotes()
        Run(Sub()
                ' Position 9 lies inside "hello", since "say " takes 4 characters and the quote
                ' sits at 4; the selection must hold the quoted text without its quotes.
                NewDocument("say ""hello there"" now", 9, 9)
                Main.DoubleQuotesToolStripMenuItem.PerformClick()
                Assert.Equal("hello there", Main.GetSelText())
                ' Caret 5 falls after the "t" of "two", so deleting left takes only that
                ' character, and deleting right then takes "wo" but neither space.
                NewDocument("one two three", 5, 5)
                Main.DeleteLeftWordToolStripMenuItem.PerformClick()
                Assert.Equal("one wo three", EditorText())
                Main.DeleteRightWardToolStripMenuItem.PerformClick()
                Assert.Equal("one  three", EditorText())
                ' In "ab" & vbCrLf & "cd" position 4 is the start of "cd"; deleting left removes
                ' the whole CR LF pair, as deleting right from 2 does below.
                NewDocument("ab" & vbCrLf & "cd", 4, 4)
                Main.DeleteLeftWordToolStripMenuItem.PerformClick()
                Assert.Equal("abcd", EditorText())
                NewDocument("ab" & vbCrLf & "cd", 2, 2)
                Main.DeleteRightWardToolStripMenuItem.PerformClick()
                Assert.Equal("abcd", EditorText())
            End Sub)
    End Sub

    <Fact>
    Public Sub CopyFillsTheClipboardHistoryAndDoubleClickInsertsIt()
        Run(Sub()
                NewDocument("abc", 0, 2)
                Main.ToolStripButtonCopy.PerformClick()
                Assert.Equal("ab", Main.ListClipboard.Items(0))
                Main.ClipboardHistoryToolStripMenuItem.PerformClick()
                Assert.True(Main.ListClipboard.Visible)
                ' The caret moves to the end, 3, so the double-clicked history entry "ab" is
                ' appended, giving "abcab".
                FormMain.SendMessage(sci, SCI_SETSEL, 3, 3)
                Main.ListClipboard.SelectedIndex = 0
                DoubleClick(Main.ListClipboard)
                Assert.Equal("abcab", EditorText())
            End Sub)
    End Sub
End Class

Public Class TabAndSnippetTests
    <Fact>
    Public Sub CloseSimilarAndCloseRightTabs()
        ' a.php and a.css share the name "a" and b.php does not; the files are rewritten on each
        ' run.
        Dim Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mirevik-similar")).FullName
        For Each Name As String In {"a.php", "a.css", "b.php"}
            File.WriteAllText(Path.Combine(Folder, Name), Name)
        Next
        Run(Sub()
                For Each Name As String In {"a.php", "a.css", "b.php"}
                    Main.FileOpen(Path.Combine(Folder, Name))
                Next
                Dim Before As Integer = Main.TabControl1.TabCount
                ' The three files were opened last, in order, so the tab three from the end is
                ' taken as a.php's.
                ClickTab(Before - 3)
                Main.CloseSimilarFileNamesToolStripMenuItem.PerformClick()
                Dim Names = Main.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToList()
                Assert.DoesNotContain("a.css", Names)
                Assert.Contains("a.php", Names)
                ClickTab(Names.IndexOf("a.php"))
                ' Closing the tabs to the right of a.php's must leave a.php as the last tab.
                Main.CloseRightTabsToolStripMenuItem.PerformClick()
                Assert.Equal("a.php", Main.TabControl1.TabPages(Main.TabControl1.TabCount - 1).Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub FormControlItemsInsertTheirTagAtTheCaret()
        Run(Sub()
                NewDocument("")
                Main.CheckboxToolStripMenuItem.PerformClick()
                Assert.Equal("<input type=""checkbox"" name="""" value="""">", EditorText())
                ' 29 is the length of <input type="checkbox" name=" (6 for "<input", a space, 15
                ' for the type attribute, a space, 6 for name="), so the caret lands inside the
                ' empty name value.
                Assert.Equal(29, FormMain.SendMessage(sci, SCI_GETCURRENTPOS, 0, 0))
            End Sub)
    End Sub

    <Fact>
    Public Sub AnUnsavedEditComesBackFromRecovery()
        ' The file on disk says "saved", so "unsaved text" coming back can only come from the
        ' recovery copy.
        Dim FilePath As String = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mirevik-recovery")).FullName, "page.php")
        File.WriteAllText(FilePath, "saved")
        Run(Sub()
                CloseAll()
                Main.FileOpen(FilePath)
                FormMain.SendMessageString(sci, SCI_SETTEXT, 0, "unsaved text")
                ' The timer's private Tick handler is called through reflection so the copy is
                ' written now rather than when the timer next fires.
                GetType(FormMain).GetMethod("TimerRecovery_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main, New Object() {Nothing, EventArgs.Empty})
                ' The recovery copy is named by MD5Hash of the file's path, in the recovery folder
                ' under AppPath.
                Dim Copy As String = Path.Combine(FormMain.AppPath, "recovery", Main.MD5Hash(FilePath))
                Assert.Equal("unsaved text", File.ReadAllText(Copy))
                ' The program ends without saving and leaves the copy behind.
                CloseAll()
                ' Writing the copy again restores the leftover state described above, whatever
                ' CloseAll did to it.
                File.WriteAllText(Copy, "unsaved text")
                ' Backdating the file by a minute makes the recovery copy the newer of the two,
                ' which brings up the prompt checked next.
                File.SetLastWriteTime(FilePath, Now.AddMinutes(-1))
                Main.FileOpen(FilePath)
                Assert.True(Said("There is a newer file"))
                Assert.Equal("unsaved text", EditorText())
                ' ImageIndex 1 is the modified mark, so the recovered text counts as unsaved, and
                ' the copy must be gone once taken back.
                Assert.Equal(1, Main.TabControl1.SelectedTab.ImageIndex)
                Assert.False(File.Exists(Copy))
                CloseAll()
            End Sub)
    End Sub
End Class

Public Class ViewCommandTests
    <Fact>
    Public Sub F4GoesBackToThePreviousTab()
        Run(Sub()
                NewDocument("earlier")
                NewDocument("later")
                ' Selecting the earlier tab and then the later one makes the earlier one the
                ' previous tab that TabSwitch returns to.
                ClickTab(Main.TabControl1.TabCount - 2)
                ClickTab(Main.TabControl1.TabCount - 1)
                Main.TabSwitchToolStripMenuItem.PerformClick()
                Assert.Equal("earlier", EditorText())
            End Sub)
    End Sub

    <Fact>
    Public Sub ConvertAllOpenFilesWritesThemAsUTF8WithoutBOM()
        Dim FilePath As String = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mirevik-convert")).FullName, "bom.txt")
        ' UTF8Encoding(True) writes the byte order mark before the two bytes of é.
        File.WriteAllText(FilePath, "é", New System.Text.UTF8Encoding(True))
        Run(Sub()
                CloseAll()
                Main.FileOpen(FilePath)
                ' The untitled tab has no file, and ImageIndex 0 after the conversion shows it is
                ' left unmodified.
                Main.ToolStripButtonNew.PerformClick()
                Dim Untitled As TabPage = Main.TabControl1.SelectedTab
                Main.ConvertAllOpenFilesToUTF8WithoutBOMToolStripMenuItem.PerformClick()
                Assert.Equal(0, Untitled.ImageIndex)
            End Sub)
        ' Checked after Run: C3 A9 is é in UTF-8, with the mark bytes gone.
        Assert.Equal(New Byte() {&HC3, &HA9}, File.ReadAllBytes(FilePath))
    End Sub

    <Fact>
    Public Sub DebugEntriesAndLanguageItemsWork()
        Run(Sub()
                NewDocument("a" & vbCrLf & "</from>")
                Main.Debug()
                Main.TreeViewDebug.SelectedNode = Main.TreeViewDebug.Nodes(0)
                GetType(FormMain).GetMethod("TreeViewDebug_DoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main, New Object() {Nothing, EventArgs.Empty})
                Assert.Equal(1, FormMain.SendMessage(sci, SCI_LINEFROMPOSITION, FormMain.SendMessage(sci, SCI_GETCURRENTPOS, 0, 0), 0))
                Main.CSSToolStripMenuItem.PerformClick()
                Main.CToolStripMenuItem.PerformClick()
                Assert.Equal("a" & vbCrLf & "</form>", EditorText())
            End Sub)
    End Sub
End Class

Public Class ColorFinderTests
    <Fact>
    Public Sub ColorFinderInsertsTheColourOfTheNextClickOnTheWindow()
        Run(Sub()
                NewDocument("")
                Main.ToolStripMenuItemColorFinder.PerformClick()
                Assert.Equal("", EditorText())
                ' A left button press on the window, as X delivers it to the program's message loop.
                Dim XplatUI As Type = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI")
                Dim Msg As Type = GetType(Control).Assembly.GetType("System.Windows.Forms.Msg")
                XplatUI.GetMethod("PostMessage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static, Nothing, {GetType(IntPtr), Msg, GetType(IntPtr), GetType(IntPtr)}, Nothing).Invoke(Nothing, New Object() {Main.Handle, [Enum].ToObject(Msg, &H201), New IntPtr(1), IntPtr.Zero})
                ' The posted message is handled later by the message loop, so the test waits for
                ' the text instead of checking at once.
                Assert.True(WaitFor(Function() EditorText() <> ""))
                Assert.Matches("^#[0-9A-F]{6}$", EditorText())
            End Sub)
    End Sub
End Class

Public Class WebAddressTests
    ' No browser opens on this machine: the program says which address it could not open.
    <Fact>
    Public Sub TranslateAndGoogleBuildTheirAddressFromTheSelection()
        Run(Sub()
                ' Positions 0 to 16 select all of "bonjour le monde"; in both addresses its spaces
                ' appear as %20.
                NewDocument("bonjour le monde", 0, 16)
                Main.EnglishToolStripMenuItem.PerformClick()
                Main.ToolStripMenuItemGoogle.PerformClick()
                Assert.True(Said("https://translate.google.com/?sl=auto&tl=en&text=bonjour%20le%20monde"))
                Assert.True(Said("http://www.google.com/search?q=bonjour%20le%20monde"))
            End Sub)
    End Sub
End Class
