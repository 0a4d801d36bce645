Option Compare Text

Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Drawing.Imaging

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter

    '___________________________________________________________________________________________________ Text tools
    Private Sub DeleteLeftWordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteLeftWordToolStripMenuItem.Click
        DeleteWord(-1)
    End Sub

    Private Sub DeleteRightWardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteRightWardToolStripMenuItem.Click
        DeleteWord(1)
    End Sub

    ' Deletes from the caret to the start (-1) or the end (1) of the word, scanning with message 2007.
    Private Sub DeleteWord(ByVal Direction As Integer)
        ' Caret and length are read once before any scan. Word and Blank count any position
        ' outside 0 to Length-1 as neither, so every scan stops at either end of the text.
        Dim Caret As Integer = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0)
        Dim Length As Integer = SendMessage(sci, SCI_GETTEXTLENGTH, 0, 0)
        Dim Pos As Integer = Caret
        ' A position is a word character when its message 2007 value, raised to at least 1,
        ' matches \w or \x01. So values of 0 or below count as word characters, and ChrW never
        ' receives a negative code.
        Dim Word As Func(Of Integer, Boolean) = Function(p) p >= 0 And p < Length AndAlso Regex.IsMatch(ChrW(Math.Max(SendMessage(sci, 2007, p, 0), 1)), "[\w\x01]")
        Dim Blank As Func(Of Integer, Boolean) = Function(p) p >= 0 And p < Length AndAlso (SendMessage(sci, 2007, p, 0) = 32 Or SendMessage(sci, 2007, p, 0) = 9)
        ' Look makes a leftward scan test the character just before Pos and a rightward scan test
        ' the one at Pos, so Pos always sits on a boundary between characters.
        Dim Look As Integer = If(Direction < 0, -1, 0)
        ' Blanks touching the caret go first. Example: in "ab  cd" with the caret at 4, deleting
        ' left moves Pos over the two blanks to 2, then over "ab" to 0, and "ab  " is deleted.
        While Blank(Pos + Look)
            Pos += Direction
        End While
        ' The word run is taken whether or not blanks were skipped. Example: in "ab  cd" with the
        ' caret at 6, deleting left stops at the blank at 3, so Pos ends at 4 and only "cd" goes.
        If Word(Pos + Look) Then
            While Word(Pos + Look)
                Pos += Direction
            End While
        ElseIf Pos + Look >= 0 And Pos + Look < Length And Pos = Caret Then
            ' For a left delete, the CRLF test below reads positions Caret-2 and Caret-1. For a
            ' right delete it reads Caret and Caret+1, so both directions take the pair together.
            Pos += Direction
            ' A CRLF line end goes as one.
            If SendMessage(sci, 2007, Math.Min(Pos, Caret) + Look, 0) = 13 And SendMessage(sci, 2007, Math.Min(Pos, Caret) + Look + 1, 0) = 10 Then Pos += Direction
        End If
        ' SETSEL is given the lower end first, so one call serves both directions. When Pos still
        ' equals Caret, at either end of the text, the range is empty and nothing is removed.
        SendMessage(sci, SCI_SETSEL, Math.Min(Pos, Caret), Math.Max(Pos, Caret))
        ReplaceSel("")
    End Sub

    Private Sub MoveUpCurrentLineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MoveUpCurrentLineToolStripMenuItem.Click
        SendMessage(sci, 2620, 0, 0) 'SCI_MOVESELECTEDLINESUP
    End Sub

    Private Sub MoveDownCurrentLineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MoveDownCurrentLineToolStripMenuItem.Click
        SendMessage(sci, 2621, 0, 0) 'SCI_MOVESELECTEDLINESDOWN
    End Sub

    Private Sub DeleteAllTextToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteAllTextToolStripMenuItem.Click
        ' DeleteForm is hidden before Show(Me), the same pattern used for the other tool windows
        ' here, so it opens as a window owned by this form.
        DeleteForm.Visible = False
        DeleteForm.Show(Me)
    End Sub

    Private Sub ReverseTextToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReverseTextToolStripMenuItem.Click
        ' StrReverse turns each CRLF into LF then CR, so the Replace swaps them back. Example:
        ' "ab" CRLF "cd" reverses to "dc" LF CR "ba", and comes out as "dc" CRLF "ba".
        ReplaceSelection(StrReverse(GetSelText()).Replace(vbLf & vbCr, vbCrLf))
    End Sub

    Private Sub MD5ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MD5ToolStripMenuItem.Click
        ' With an empty selection nothing is hashed or replaced, so a click without a selection
        ' leaves the text untouched.
        If GetSelText() <> "" Then ReplaceSelection(MD5Hash(GetSelText()))
    End Sub

    ' Sorts the selected lines, or every line when nothing is selected.
    Private Sub SortToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SortToolStripMenuItem.Click, ToolStripMenuItemSort.Click
        ' SCI_GETSELTEXT with a zero buffer returns the selection length plus one for the
        ' terminating null. A result of 1 or less therefore means an empty selection, and the
        ' whole text is then selected for sorting.
        If SendMessage(sci, SCI_GETSELTEXT, 0, 0) <= 1 Then SendMessage(sci, 2013, 0, 0)
        Dim Text As String = GetSelText()
        ' The line ending is CRLF if the text holds one anywhere, otherwise LF, and the joined
        ' result uses that same ending throughout.
        Dim Ending As String = If(Text.Contains(vbCrLf), vbCrLf, vbLf)
        ' Trailing line breaks are cut off before splitting, so a final line end does not become
        ' an empty line that would sort to the top.
        Dim Lines As String() = Split(Text.TrimEnd(ControlChars.Cr, ControlChars.Lf), Ending)
        ' The explicit CurrentCulture comparer sets the order, so Option Compare Text has no
        ' effect on Array.Sort here.
        Array.Sort(Lines, StringComparer.CurrentCulture)
        ' The trimmed tail is put back unchanged. Example: "b" CRLF "a" CRLF splits into b and a,
        ' sorts to a and b, and becomes "a" CRLF "b" CRLF.
        ReplaceSelection(String.Join(Ending, Lines) & Text.Substring(Text.TrimEnd(ControlChars.Cr, ControlChars.Lf).Length))
    End Sub

    Private Sub UcwordsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UcwordsToolStripMenuItem.Click, ToolStripMenuItemUcwords.Click
        ReplaceSelection(Ucwords(GetSelText()))
    End Sub

    Private Sub UcwordsRemoveSpacesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UcwordsRemoveSpacesToolStripMenuItem.Click, ToolStripMenuItemUcwordsRemoveSpaces.Click
        ' Spaces are removed only after capitalising. Example: "foo bar" becomes "Foo Bar", then
        ' "FooBar". Tabs and line breaks stay.
        ReplaceSelection(Ucwords(GetSelText()).Replace(" ", ""))
    End Sub

    ' PHP ucwords: the first letter of every word upper-cased, the rest left as it is.
    Private Function Ucwords(ByVal Text As String) As String
        ' Without Multiline, ^ matches only the start of the text, but \s includes line breaks, so
        ' the first letter of each line is still reached. Example: "hello wORLD" becomes "Hello
        ' WORLD".
        Return Regex.Replace(Text, "(^|\s)(\S)", Function(m) m.Groups(1).Value & m.Groups(2).Value.ToUpper())
    End Function

    Private Sub AddSlashesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddSlashesToolStripMenuItem.Click
        AddSlashes()
    End Sub

    Private Sub StripSlashesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StripSlashesToolStripMenuItem.Click
        StripSlashes()
    End Sub

    Private Sub StripHTMLTagsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StripHTMLTagsToolStripMenuItem.Click
        ' Each opening or closing tag is removed on its own, and the text between tags is kept.
        StripTags("<[^>]+>")
    End Sub

    Private Sub StripJavaScriptTagsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StripJavaScriptTagsToolStripMenuItem.Click
        ' The lazy .*? ends the match at the first closing script tag, so two script blocks are
        ' removed separately and the text between them stays.
        StripTags("<script[^>]*>.*?</script>")
    End Sub

    Private Sub StripHTMLJavaScriptTagsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StripHTMLJavaScriptTagsToolStripMenuItem.Click
        ' The script alternative is listed first, so at a script tag the whole block, contents
        ' included, is removed before the plain-tag rule can take just the tags.
        StripTags("<script[^>]*>.*?</script>|<[^>]+>")
    End Sub

    Private Sub StripSpecifyTagToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StripSpecifyTagToolStripMenuItem.Click
        DialogTag.Visible = False
        DialogTag.Show(Me)
    End Sub

    Private Sub DoubleQuotesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DoubleQuotesToolStripMenuItem.Click
        ' The argument is the character code SelectBetween compares against; 34 goes with this
        ' double-quote handler and 39 with the single-quote one.
        SelectBetween(34)
    End Sub

    Private Sub SingleQuotesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SingleQuotesToolStripMenuItem.Click
        SelectBetween(39)
    End Sub

    ' Selects the text between the nearest quote before the caret and the next one after it, on
    ' the caret's line.
    Private Sub SelectBetween(ByVal Quote As Integer)
        Dim Caret As Integer = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0)
        Dim Length As Integer = SendMessage(sci, SCI_GETTEXTLENGTH, 0, 0)
        ' Open starts at the character before the caret and walks left until it finds the quote or
        ' an LF. Stopping at LF keeps the search on the caret's line.
        Dim Open As Integer = Caret - 1
        While Open >= 0 AndAlso SendMessage(sci, 2007, Open, 0) <> Quote And SendMessage(sci, 2007, Open, 0) <> 10
            Open -= 1
        End While
        Dim Close As Integer = Caret
        ' Close starts at the caret itself and walks right until it finds the quote, a CR or an
        ' LF. CR is included so a CRLF line end stops it too.
        While Close < Length AndAlso SendMessage(sci, 2007, Close, 0) <> Quote And SendMessage(sci, 2007, Close, 0) <> 13 And SendMessage(sci, 2007, Close, 0) <> 10
            Close += 1
        End While
        ' Both ends must be the quote mark, or the selection is left as it was. Example: in a "xy"
        ' b with the caret between x and y, Open is 2 and Close is 5, so positions 3 to 5 select
        ' xy without the quotes.
        If Open >= 0 AndAlso Close < Length AndAlso SendMessage(sci, 2007, Open, 0) = Quote And SendMessage(sci, 2007, Close, 0) = Quote Then
            SendMessage(sci, SCI_SETSEL, Open + 1, Close)
        End If
    End Sub

    Private Sub TabToSpaceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TabToSpaceToolStripMenuItem.Click
        TabToSpace()
    End Sub

    Private Sub SpaceToTabToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SpaceToTabToolStripMenuItem.Click
        SpaceToTab()
    End Sub

    ' Each selected line of HTML becomes a PHP echo statement.
    Private Sub HTMLToPHPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HTMLToPHPToolStripMenuItem.Click
        Dim Text As String = GetSelText()
        If Text = "" Then Return
        ' CRLF is turned into LF first, so one split handles both line endings. Every line is
        ' rejoined with CRLF, even when the input used LF only.
        Dim Lines As String() = Split(Text.Replace(vbCrLf, vbLf), vbLf)
        For i As Integer = 0 To Lines.Length - 1
            ' Backslash, double quote and dollar get a backslash in front, so PHP prints them
            ' literally inside the double-quoted string. Example: <a href="x"> becomes echo "<a
            ' href=\"x\">\n";. Blank lines are kept as they are.
            If Trim(Lines(i)) <> "" Then Lines(i) = "echo """ & Regex.Replace(Lines(i), "[\\""$]", "\$0") & "\n"";"
        Next
        ReplaceSelection(String.Join(vbCrLf, Lines))
    End Sub

    Private Sub ToolStripButtonBold_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBold.Click
        WrapSelection("b")
    End Sub

    Private Sub ToolStripButtonItalic_Click(sender As Object, e As EventArgs) Handles ToolStripButtonItalic.Click
        WrapSelection("i")
    End Sub

    Private Sub ToolStripButtonUnderline_Click(sender As Object, e As EventArgs) Handles ToolStripButtonUnderline.Click
        WrapSelection("u")
    End Sub

    ' Wraps the selection in the tag; with no selection the caret lands between the two tags.
    Private Sub WrapSelection(ByVal Tag As String)
        ' The selection start is taken before the replacement, because afterwards the caret has
        ' moved to the end of the inserted text.
        Dim Start As Integer = SendMessage(sci, SCI_GETSELECTIONSTART, 0, 0)
        ReplaceSel("<" & Tag & ">" & GetSelText() & "</" & Tag & ">")
        ' A one-letter tag around an empty selection adds 7 characters (<b></b>), so a caret at
        ' Start + 7 means nothing was selected. It is then moved to Start + 3, just after <b>.
        ' This test holds only for one-letter tags, and all three callers pass one.
        If SendMessage(sci, SCI_GETCURRENTPOS, 0, 0) = Start + 7 Then SendMessage(sci, SCI_SETSEL, Start + 3, Start + 3)
    End Sub

    '___________________________________________________________________________________________________ Clipboard history
    Private Sub ClipboardHistoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClipboardHistoryToolStripMenuItem.Click, ToolStripButton10.Click
        ' The side panel shows one list at a time, so every other view that shares PanelMacro is
        ' hidden before ListClipboard is shown.
        Label1.Text = "Clipboard History"
        Macro.Visible = False
        SplitContainer1.Visible = False
        ListVariables.Visible = False
        ListClasses.Visible = False
        AxWebBrowser1.Visible = False
        WebBrowser1.Visible = False
        ListClipboard.Visible = True
        PanelMacro.Visible = True
        Border(0)
    End Sub

    Private Sub ListClipboard_DoubleClick(sender As Object, e As EventArgs) Handles ListClipboard.DoubleClick
        ' A double-click on empty space leaves SelectedItem as Nothing, and nothing is inserted.
        If ListClipboard.SelectedItem Is Nothing Then Return
        ReplaceSel(ListClipboard.SelectedItem.ToString)
        EditorFocus()
    End Sub

    Private Sub ListClipboard_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListClipboard.SelectedIndexChanged
        ' Choosing an entry puts it back on the system clipboard, so a normal paste also uses it.
        ' A double-click both selects and inserts.
        If ListClipboard.SelectedItem IsNot Nothing Then Clipboard.SetText(ListClipboard.SelectedItem.ToString)
    End Sub

    ' The right-click menu's items that need a selection, or something to paste, follow the
    ' editor's state as Can() does for the Edit menu.
    Private Sub ContextMenuStripMain_Opened(sender As Object, e As EventArgs) Handles ContextMenuStripMain.Opened
        ' Same empty-selection test as the Sort handler: a SCI_GETSELTEXT result above 1 means at
        ' least one character is selected.
        Dim Selected As Boolean = SendMessage(sci, SCI_GETSELTEXT, 0, 0) > 1
        For Each Item As ToolStripItem In {CutToolStripMenuItem2, CopyToolStripMenuItem2, DeleteToolStripMenuItem3, ToolStripMenuItemGoogle, ToolStripMenuItemSort,
                                           ToolStripMenuItemUcwords, ToolStripMenuItemUcwordsRemoveSpaces, AddSlashesToolStripMenuItem, StripSlashesToolStripMenuItem, OpenLinkToolStripMenuItem}
            Item.Enabled = Selected
        Next
        ' Paste follows SCI_CANPASTE, which is non-zero when the editor can paste at the current
        ' position.
        PasteToolStripMenuItem2.Enabled = SendMessage(sci, SCI_CANPASTE, 0, 0) <> 0
    End Sub

    '___________________________________________________________________________________________________ Tabs and files
    Private Sub CloseLeftTabsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseLeftTabsToolStripMenuItem.Click
        FileCloseLeftTabs()
    End Sub

    Private Sub CloseRightTabsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseRightTabsToolStripMenuItem.Click
        FileCloseRightTabs()
    End Sub

    ' Closes every other tab whose file shares the current file's base name.
    Private Sub CloseSimilarFileNamesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseSimilarFileNamesToolStripMenuItem.Click
        Dim Current As TabPage = TabControl1.SelectedTab
        Dim BaseName As String = Path.GetFileNameWithoutExtension(Current.Text)
        ' The tab list is copied with ToList first, because FileClose removes pages from the
        ' collection while the loop runs.
        For Each Page As TabPage In TabControl1.TabPages.Cast(Of TabPage)().ToList()
            ' Under Option Compare Text, = compares case-insensitively. Example: with index.php
            ' current, Index.css and INDEX.js are closed too.
            If Page IsNot Current AndAlso Path.GetFileNameWithoutExtension(Page.Text) = BaseName Then
                ' FileClose takes no argument, so each matching page is made the selected tab
                ' before it is called.
                TabControl1.SelectTab(Page)
                TabControl1_MouseDown(Nothing, Nothing)
                FileClose()
            End If
        Next
        ' The starting tab is reselected only if it is still open once the matches are closed.
        If TabControl1.TabPages.Contains(Current) Then
            TabControl1.SelectTab(Current)
            TabControl1_MouseDown(Nothing, Nothing)
        End If
    End Sub

    ' Opens the files of the current file's folder that share its base name.
    Private Sub OpenSimilarFilenamesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenSimilarFilenamesToolStripMenuItem.Click
        Dim FilePath As String = TabControl1.SelectedTab.ToolTipText
        ' An untitled tab, or one whose file no longer exists, has no folder to search, so the
        ' handler stops.
        If Not File.Exists(FilePath) Then Return
        ' The pattern base name plus .* matches every extension in the folder, so the current file
        ' is matched too and is skipped below. The <> there also compares without regard to case.
        For Each Similar As String In Directory.GetFiles(Path.GetDirectoryName(FilePath), Path.GetFileNameWithoutExtension(FilePath) & ".*")
            If Similar <> FilePath Then FileOpen(Similar)
        Next
    End Sub

    ' FileClose records each closed file first in RecentFiles: the first one not open comes back.
    Private Sub ReloadClosedTabToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReloadClosedTabToolStripMenuItem.Click
        Dim Recent As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "RecentFiles", "")
        ' The value is split on |. When the value is empty, the only entry is empty, File.Exists
        ' fails for it, and nothing opens.
        For Each FilePath As String In Split(Recent, "|")
            ' Files already open in a tab, compared by their full path in ToolTipText, are passed
            ' over. The loop ends after the first file it opens.
            If File.Exists(FilePath) AndAlso Not TabControl1.TabPages.Cast(Of TabPage)().Any(Function(p) p.ToolTipText = FilePath) Then
                FileOpen(FilePath)
                Return
            End If
        Next
    End Sub

    Private Sub OpenFolderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenFolderToolStripMenuItem.Click
        Dim FilePath As String = TabControl1.SelectedTab.ToolTipText
        If Not File.Exists(FilePath) Then Return
        ' The explorer panel is shown first, then the tree is rooted at My Computer, so
        ' ExpandANode can walk down to the file's folder.
        ExplorerToolStripMenuItem_Click(Nothing, Nothing)
        ExpTree1.StartUpDirectory = ExpTreeLib.ExpTree.StartDir.MyComputer
        ExpTree1.ExpandANode(Path.GetDirectoryName(FilePath))
    End Sub

    Private Sub CurrentFilenameToClipboardToolStripMenu_Click(sender As Object, e As EventArgs) Handles CurrentFilenameToClipboardToolStripMenu.Click, CurrentFilenameToClipboardToolStripMenuItem.Click
        ' The tab's Text, not its full path, is copied. Clipboard.SetText throws on an empty
        ' string, which is why empty text is skipped.
        If TabControl1.SelectedTab.Text <> "" Then Clipboard.SetText(TabControl1.SelectedTab.Text)
    End Sub

    Private Sub DeleteToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles DeleteToolStripMenuItem4.Click
        ' Only the first selected item is deleted. Its ToolTipText holds the path passed to
        ' FileDelete.
        If ListViewFiles.SelectedItems.Count > 0 Then FileDelete(ListViewFiles.SelectedItems(0).ToolTipText)
    End Sub

    ' The selected file's path shows in the status bar.
    Private Sub ListViewFiles_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListViewFiles.SelectedIndexChanged
        If ListViewFiles.SelectedItems.Count > 0 Then ToolStripStatusBar.Text = ListViewFiles.SelectedItems(0).ToolTipText
    End Sub

    ' Every open file is stamped UTF-8 without BOM and saved; untitled tabs are left as they are.
    Private Sub ConvertAllOpenFilesToUTF8WithoutBOMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConvertAllOpenFilesToUTF8WithoutBOMToolStripMenuItem.Click
        For i As Integer = 0 To TabControl1.TabPages.Count - 1
            ' Untitled tabs have no path in ToolTipText and are skipped.
            If TabControl1.TabPages(i).ToolTipText = "" Then Continue For
            ' SaveStamp gets the tab index as well as the path, so each tab's encoding stamp is
            ' tied to that tab.
            SaveStamp(TabControl1.TabPages(i).ToolTipText, "UTF-8 without BOM", i)
            ' ImageIndex 1 is the value TimerRecovery treats as modified, so every stamped tab is
            ' marked modified before FileSaveAll runs.
            TabControl1.TabPages(i).ImageIndex = 1
        Next
        FileSaveAll()
        SetFormTitle()
    End Sub

    '___________________________________________________________________________________________________ View
    Private Sub CSSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CSSToolStripMenuItem.Click
        Highlight("CSS", "")
    End Sub

    Private Sub CToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CToolStripMenuItem.Click
        Highlight("C++", "")
    End Sub

    ' The bottom view tabs are coloured as Form1_Load colours them.
    Private Sub TabControlView_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControlView.SelectedIndexChanged, TabControlView.MouseDown
        For Each Page As TabPage In TabControlView.TabPages
            ' Each page takes colour slot 262 when it is the selected tab and 263 otherwise, from
            ' Constant's colour arrays.
            Dim Slot As Integer = If(Page Is TabControlView.SelectedTab, 262, 263)
            ' The arrays hold Win32 colour values, hence ColorTranslator.FromWin32 rather than a
            ' direct Color.
            Page.BackColor = ColorTranslator.FromWin32(Constant.BackArray(Slot))
            Page.ForeColor = ColorTranslator.FromWin32(Constant.ForeArray(Slot))
        Next
        ' The forced repaint makes the new colours show at once, since this handler also runs on
        ' MouseDown.
        TabControlView.Refresh()
    End Sub

    Private Sub TreeViewDebug_DoubleClick(sender As Object, e As EventArgs) Handles TreeViewDebug.DoubleClick
        ' Only nodes whose Tag holds a line number can be jumped to; nodes without a Tag are
        ' ignored.
        If TreeViewDebug.SelectedNode Is Nothing OrElse TreeViewDebug.SelectedNode.Tag Is Nothing Then Return
        GotoLine(CInt(TreeViewDebug.SelectedNode.Tag))
        EditorFocus()
    End Sub

    '___________________________________________________________________________________________________ Snippets
    ' Inserts the snippet at the caret, and puts the caret Offset characters into it.
    Private Sub InsertSnippet(ByVal Snippet As String, ByVal Offset As Integer)
        Dim pos As Integer = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
        ' The text goes in at the caret position read just before, so this handler needs no
        ' selection.
        SendMessageString(Constant.sci, Constant.SCI_INSERTTEXT, pos, Snippet)
        ' The caret is then placed explicitly, Offset characters from the insert point. An Offset
        ' of 0 leaves it at the snippet's start.
        SendMessage(Constant.sci, Constant.SCI_SETSEL, pos + Offset, pos + Offset)
    End Sub

    Private Sub FormControlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ButtonToolStripMenuItem.Click, CheckboxToolStripMenuItem.Click, RadioButtonToolStripMenuItem.Click,
            ResetButtonToolStripMenuItem.Click, SubmitButtonToolStripMenuItem.Click, PasswordBoxToolStripMenuItem.Click, HiddenFieldToolStripMenuItem.Click, ImageToolStripMenuItem1.Click
        ' Each menu item maps to an input type. A sender matching none of the first seven falls
        ' through to image.
        Dim Kind As String = If(sender Is ButtonToolStripMenuItem, "button", If(sender Is CheckboxToolStripMenuItem, "checkbox", If(sender Is RadioButtonToolStripMenuItem, "radio",
                             If(sender Is ResetButtonToolStripMenuItem, "reset", If(sender Is SubmitButtonToolStripMenuItem, "submit", If(sender Is PasswordBoxToolStripMenuItem, "password",
                             If(sender Is HiddenFieldToolStripMenuItem, "hidden", "image")))))))
        ' The snippet ends with the two quotes of name="", so Snippet.Length - 1 puts the caret
        ' between them. Example: for button the snippet is 28 characters long and the caret lands
        ' at 27.
        Dim Snippet As String = "<input type=""" & Kind & """ name="""""
        ' Image inputs get an empty src attribute; every other type gets an empty value attribute,
        ' then the tag is closed.
        InsertSnippet(Snippet & If(Kind = "image", " src=""""", " value=""""") & ">", Snippet.Length - 1)
    End Sub

    Private Sub TextAreaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TextAreaToolStripMenuItem.Click
        ' <textarea name=" is 16 characters, so offset 16 puts the caret inside the name quotes.
        InsertSnippet("<textarea name=""""></textarea>", 16)
    End Sub

    Private Sub FadingSlideShowToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FadingSlideShowToolStripMenuItem1.Click, FadingSlideShowWithArrowsToolStripMenuItem1.Click
        ' One handler serves both menu items; only the sender decides whether the arrow links are
        ' added.
        Dim Arrows As Boolean = sender Is FadingSlideShowWithArrowsToolStripMenuItem1
        ' Only the first image starts visible. slide(step) hides the current image and shows the
        ' next, wrapping around: with 3 images, going back from 0 gives (0 - 1 + 3) mod 3 = 2.
        ' setInterval advances one slide every 3000 ms.
        Dim Slides As String = "<div id=""slideshow"" style=""position:relative;width:600px;height:300px"">" + vbCrLf _
            + "<img src=""slide1.jpg"" style=""position:absolute;transition:opacity 1s"">" + vbCrLf _
            + "<img src=""slide2.jpg"" style=""position:absolute;transition:opacity 1s;opacity:0"">" + vbCrLf _
            + "<img src=""slide3.jpg"" style=""position:absolute;transition:opacity 1s;opacity:0"">" + vbCrLf _
            + If(Arrows, "<a href=""#"" onclick=""slide(-1);return false"">&#10094;</a> <a href=""#"" onclick=""slide(1);return false"">&#10095;</a>" + vbCrLf, "") _
            + "</div>" + vbCrLf _
            + "<script type='text/javascript'>" + vbCrLf _
            + "var current = 0, images = document.querySelectorAll('#slideshow img');" + vbCrLf _
            + "function slide(step) {" + vbCrLf _
            + vbTab + "images[current].style.opacity = 0;" + vbCrLf _
            + vbTab + "current = (current + step + images.length) % images.length;" + vbCrLf _
            + vbTab + "images[current].style.opacity = 1;" + vbCrLf _
            + "}" + vbCrLf _
            + "setInterval(function () { slide(1); }, 3000);" + vbCrLf _
            + "</script>"
        InsertSnippet(Slides, 0)
    End Sub

    Private Sub CompleteSinglePageTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CompleteSinglePageTemplateToolStripMenuItem.Click
        InsertSnippet("<!DOCTYPE html>" + vbCrLf + "<html>" + vbCrLf + "<head>" + vbCrLf _
            + "<meta name=""viewport"" content=""width=device-width, initial-scale=1"">" + vbCrLf _
            + "<link rel=""stylesheet"" href=""http://code.jquery.com/mobile/1.4.5/jquery.mobile-1.4.5.min.css"">" + vbCrLf _
            + "<script src=""http://code.jquery.com/jquery-1.11.1.min.js""></script>" + vbCrLf _
            + "<script src=""http://code.jquery.com/mobile/1.4.5/jquery.mobile-1.4.5.min.js""></script>" + vbCrLf _
            + "</head>" + vbCrLf + "<body>" + vbCrLf + "<div data-role=""page"" id=""page"">" + vbCrLf _
            + vbTab + "<div data-role=""header""><h1>Header</h1></div>" + vbCrLf _
            + vbTab + "<div data-role=""content""><p>Content</p></div>" + vbCrLf _
            + vbTab + "<div data-role=""footer""><h4>Footer</h4></div>" + vbCrLf _
            + "</div>" + vbCrLf + "</body>" + vbCrLf + "</html>", 0)
    End Sub

    '___________________________________________________________________________________________________ Plugins and tools
    Private Sub ScreenCaptureToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ScreenCaptureToolStripMenuItem.Click
        ' Only the primary screen is captured, at its full size.
        Dim Bounds As Rectangle = Screen.PrimaryScreen.Bounds
        Using Shot As New Bitmap(Bounds.Width, Bounds.Height)
            Using g As Graphics = Graphics.FromImage(Shot)
                g.CopyFromScreen(Bounds.Location, Point.Empty, Bounds.Size)
            End Using
            SaveFileDialog1.FileName = "screen.png"
            SaveFileDialog1.Filter = "PNG Image|*.png"
            ' If the dialog is cancelled, the bitmap is simply disposed and nothing is written.
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then Shot.Save(SaveFileDialog1.FileName, ImageFormat.Png)
        End Using
    End Sub

    ' After Color Finder is chosen, the next click on the window inserts, as #RRGGBB, the colour
    ' of the screen pixel under the mouse pointer.
    Private Sub ToolStripMenuItemColorFinder_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemColorFinder.Click
        ' Adding the form as a message filter routes every message of the application's message
        ' loop through PreFilterMessage until the filter is removed.
        Application.AddMessageFilter(Me)
    End Sub

    Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        ' Control.FromHandle returns Nothing for windows that are not WinForms controls, and such
        ' messages are passed on.
        Dim Clicked As Control = Control.FromHandle(m.HWnd)
        ' Only the click message on a control of this form is acted on. Every other message
        ' returns False and goes on to its target as usual.
        If m.Msg <> &H201 OrElse Clicked Is Nothing OrElse Clicked.FindForm() IsNot Me Then Return False
        ' The filter is removed before the colour is read, so only one click is caught.
        Application.RemoveMessageFilter(Me)
        Using Pixel As New Bitmap(1, 1)
            Using g As Graphics = Graphics.FromImage(Pixel)
                g.CopyFromScreen(Cursor.Position, Point.Empty, New Size(1, 1))
            End Using
            ' Setting the alpha byte to FF gives an opaque colour that ColorTranslator.ToHtml
            ' writes as hex. Example: pixel 3366CC becomes #3366CC.
            ReplaceSel(ColorTranslator.ToHtml(Color.FromArgb(Pixel.GetPixel(0, 0).ToArgb() Or &HFF000000)))
        End Using
        ' Returning True swallows the click, so the control under the pointer never receives it.
        Return True
    End Function

    Private Sub PaintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaintToolStripMenuItem.Click
        Try
            Process.Start("mspaint.exe")
        Catch ex As Exception
            ' A failed start, such as a missing program, only shows the exception's message and
            ' the tag.
            MsgBox(ex.Message.ToString & " [163]")
        End Try
    End Sub

    ' Every minute, each modified document is copied to the recovery folder; the editor comes
    ' back to the current document with its selection.
    Private Sub TimerRecovery_Tick(sender As Object, e As EventArgs) Handles TimerRecovery.Tick
        Dim Current As TabPage = TabControl1.SelectedTab
        ' Anchor and caret are saved before any document switch, since swapping documents changes
        ' both.
        Dim Anchor As Integer = SendMessage(sci, SCI_GETANCHOR, 0, 0), Caret As Integer = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0)
        For Each Page As TabPage In TabControl1.TabPages
            If Page.ImageIndex = 1 Then
                ' Page.Name holds the tab's Scintilla document pointer as a number. The editor is
                ' pointed at that document so GetText reads that tab's text.
                If SendMessage(sci, SCI_GETDOCPOINTER, 0, 0) <> CInt(Page.Name) Then SendMessage(sci, SCI_SETDOCPOINTER, 0, CInt(Page.Name))
                ' The recovery file is named by MD5Hash of the path, or of the tab text for an
                ' untitled tab. Null text is written as an empty file.
                File.WriteAllText(AppPath & "\recovery\" & MD5Hash(If(Page.ToolTipText <> "", Page.ToolTipText, Page.Text)), If(GetText(), ""))
            End If
        Next
        ' The current document and its selection are restored only if a switch took place.
        If SendMessage(sci, SCI_GETDOCPOINTER, 0, 0) <> CInt(Current.Name) Then
            SendMessage(sci, SCI_SETDOCPOINTER, 0, CInt(Current.Name))
            SendMessage(sci, SCI_SETSEL, Anchor, Caret)
        End If
    End Sub

    '___________________________________________________________________________________________________ Web, FTP and timers
    Private Sub TranslateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnglishToolStripMenuItem.Click, FrenchToolStripMenuItem.Click, GermanToolStripMenuItem.Click,
            ItalianToolStripMenuItem.Click, SpanishToolStripMenuItem.Click, RussianToolStripMenuItem.Click, ArabicToolStripMenuItem.Click
        ' The sender chooses the target language code; any other sender falls through to ar.
        Dim Language As String = If(sender Is EnglishToolStripMenuItem, "en", If(sender Is FrenchToolStripMenuItem, "fr", If(sender Is GermanToolStripMenuItem, "de",
                                 If(sender Is ItalianToolStripMenuItem, "it", If(sender Is SpanishToolStripMenuItem, "es", If(sender Is RussianToolStripMenuItem, "ru", "ar"))))))
        ' EscapeDataString encodes the selection, so spaces, & and line breaks survive inside the
        ' text parameter.
        OpenAddress("https://translate.google.com/?sl=auto&tl=" & Language & "&text=" & Uri.EscapeDataString(GetSelText()))
    End Sub

    Private Sub ToolStripMenuItemGoogle_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemGoogle.Click
        OpenAddress("http://www.google.com/search?q=" & Uri.EscapeDataString(GetSelText()))
    End Sub

    ' A web address opens in the browser; any other link is a file of the current file's folder.
    Private Sub OpenLinkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenLinkToolStripMenuItem.Click
        Dim Link As String = Trim(GetSelText())
        If Link = "" Then Return
        If Regex.IsMatch(Link, "^(https?://|www\.)") Then
            OpenAddress(If(Link.StartsWith("www."), "http://" & Link, Link))
        ElseIf File.Exists(TabControl1.SelectedTab.ToolTipText) Then
            ' Other links are taken as relative to the current file's folder, with / turned into
            ' \. An untitled current tab opens nothing.
            FileOpen(Path.Combine(Path.GetDirectoryName(TabControl1.SelectedTab.ToolTipText), Link.Replace("/", "\")))
        End If
    End Sub

    Private Sub FTPClientToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FTPClientToolStripMenuItem.Click
        ' Hidden first, then shown owned by this form, as with the other tool windows in this
        ' file.
        FTPClient.Visible = False
        FTPClient.Show(Me)
    End Sub

    Private Sub ConnectToCylanonetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConnectToCylanonetToolStripMenuItem.Click
        cylano.Visible = False
        cylano.Show(Me)
    End Sub

    Private Sub UploadToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles UploadToolStripMenuItem1.Click
        ' With no site chosen yet, the Ftp dialog opens; otherwise the current file is uploaded to
        ' CurrentSiteName straight away.
        If CurrentSiteName = "" Then
            Ftp.Visible = False
            Ftp.Show(Me)
        Else
            Upload(CurrentSiteName, TabControl1.SelectedTab.ToolTipText)
        End If
    End Sub

    Private Sub OpenFileOnlineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenFileOnlineToolStripMenuItem.Click
        Open.Visible = False
        Open.Show(Me)
    End Sub

    Private Sub SaveOnlineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveOnlineToolStripMenuItem.Click
        Save.Visible = False
        Save.Show(Me)
    End Sub

    Private Sub ToolStripButtonServer_Click(sender As Object, e As EventArgs) Handles ToolStripButtonServer.Click
        Server.Visible = False
        Server.Show(Me)
        ' The path is set after Show, once the Server form is loaded, so it lands in that form's
        ' FilePath box.
        Server.FilePath.Text = TabControl1.SelectedTab.ToolTipText
    End Sub

    ' Saves the file opened from FTPClient or cylano and puts it back where it came from.
    Private Sub ButtonSaveChanges_Click(sender As Object, e As EventArgs) Handles ButtonSaveChanges.Click
        ' The edits are saved first, so the copy in the temp folder is the one sent.
        FileSave()
        ' The upload settings are set before the thread starts, so the thread finds them filled
        ' in. RemotePath is empty, so the remote name is just the temp file name.
        UploadFilePath = AppPath & "\temp\" & TextBoxFTPTempFileName.Text
        HostName = TextBoxFTPHostNamePath.Text & "/"
        RemotePath = ""
        RemoteFilePath = TextBoxFTPTempFileName.Text
        UserName = TextBoxFTPUserName.Text
        Password = TextBoxFTPPassword.Text
        FTPSiteName = TextBoxFTPHostNamePath.Text
        ToolStripStatusBar.Visible = True
        ' The upload runs off the form's thread, so the editor stays responsive while the transfer
        ' runs.
        Dim ftpThread As New System.Threading.Thread(AddressOf BackgroundUpload)
        ftpThread.Start()
    End Sub

    ' A background transfer that failed asks here, on the form's thread, what to do.
    Private Sub TimerEvent_Tick(sender As Object, e As EventArgs) Handles TimerEvent.Tick
        ' ConnectionShow is the flag a failed transfer sets. The timer tick runs on the form's
        ' thread, where the Connection dialog can be shown.
        If Not ConnectionShow Then Return
        ' The flag is cleared first, so each failure opens the dialog once.
        ConnectionShow = False
        ToolStripStatusBar.Visible = False
        Connection.Text = FTPSiteName
        Connection.ToolStripStatus.Text = ConnectionError
        Connection.Visible = False
        Connection.Show(Me)
    End Sub

    Private Sub TimerUpdate_Tick(sender As Object, e As EventArgs) Handles TimerUpdate.Tick
        ' TotalFileSize must be above 0, because the / division by 0 gives Infinity and CInt would
        ' then throw.
        If File.Exists("C:\Mirevik\epp.exe") And TotalFileSize > 0 Then
            ' Progress is the file's current size over the total. Example: 2,500,000 of 5,000,000
            ' bytes shows 50%.
            UpdateForm.LabelProgressBar.Text = CInt(100 * New FileInfo("C:\Mirevik\epp.exe").Length / TotalFileSize) & "%"
        End If
        ' Once UpdateComplete is set, the timer stops, the update form hides and the main form
        ' closes.
        If UpdateComplete Then
            TimerUpdate.Enabled = False
            UpdateForm.Hide()
            Me.Close()
        End If
    End Sub

End Class
