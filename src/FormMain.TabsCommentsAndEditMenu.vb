' Runs the main form's tab strip, its edit and file menu commands, line and block commenting,
' automatic indentation, a custom autocompletion word list and the mouse resizing of the side
' panel. Most commands send a Scintilla message to the editor handle sci. Clicking a tab switches
' sci to the document whose pointer is kept in that tab's Name, and the Deselected handler saves
' the caret position before the switch. Several handlers share form fields: WM_NOTIFY is reset to
' 78 in their Finally blocks, LastLine holds the line AutoIndent last handled, and isInResizing
' with startPoint carries a panel drag from mouse down to mouse up. Option Compare Text makes =
' and <> on strings case-insensitive here.
Option Compare Text

Imports System.IO
Imports System.Runtime.InteropServices
Imports ExpTreeLib
Imports System.Text.RegularExpressions

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds AutoCompleteCustomList as a "|"-separated, sorted list of the distinct $-words in the
    ''' current text. Example: the text "$b = $a; $a++" gives "$a|$b".
    ''' </summary>
    Public Sub AutocompletionCustom()

        Try
            AutoCompleteCustomList = ""
            ' Holds at most 1000 matches. Slots left unfilled stay Nothing, become "" under Trim
            ' and are skipped below.
            Dim dstSort(1000) As String

            Dim bundary(20) As Integer
            ' Matches "$" followed by letters, digits, underscores, square brackets and single or
            ' double quotes, so "$row['id']" is taken as one word.
            Dim myRegexTemp As New Regex("\$[a-zA-Z0-9_\[\]\'\" + ControlChars.Quote + "]+")
            Dim mcTemp As MatchCollection = myRegexTemp.Matches(GetText())
            For i As Integer = 0 To mcTemp.Count - 1
                ' Stops at 1000 matches so writes stay inside dstSort, and any further matches are
                ' ignored.
                If i = 1000 Then Exit For
                dstSort(i) = Trim(mcTemp(i).Value)
            Next

            ' Sorting before the merge keeps the built list in case-insensitive alphabetical
            ' order.
            Array.Sort(Of String)(dstSort, StringComparer.OrdinalIgnoreCase)

            For s As Integer = 0 To dstSort.Count - 1
                ' Skips a word already present, either between two separators or as the last
                ' entry. These checks are case-sensitive, so "$A" and "$a" are both kept.
                If AutoCompleteCustomList.Contains("|" + Trim(dstSort(s)) + "|") = False And AutoCompleteCustomList.EndsWith("|" + Trim(dstSort(s))) = False Then
                    If Trim(dstSort(s)) <> "" Then
                        AutoCompleteCustomList = AutoCompleteCustomList + "|" + Trim(dstSort(s))
                    End If
                End If
            Next
            ' Each entry was added after a "|"; the one before the first entry is dropped.
            AutoCompleteCustomList = Mid(AutoCompleteCustomList, 2)

        Catch myError As Exception
            ' Every handler in this file shows the error text with its own bracketed number, which
            ' tells the handlers apart.
            MsgBox(myError.Message.ToString + " [56]")
        Finally

            ' Runs whether or not an error occurred, so WM_NOTIFY always ends at 78 after this
            ' method.
            WM_NOTIFY = 78


        End Try
    End Sub

    Private Sub CloseToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem1.Click
        FileClose()
    End Sub

    Private Sub EXITToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles EXITToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub TabControl1_Selected(sender As Object, e As TabControlEventArgs)

    End Sub

    Private Sub Panel1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDoubleClick
        FileNew()
    End Sub

    Private Sub CloseToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem2.Click
        FileClose()
    End Sub

    Private Sub TabControl1_Deselected(sender As Object, e As TabControlEventArgs) Handles TabControl1.Deselected
        ' Records which tab is being left, and SavePos stores its position before another document
        ' replaces it in sci.
        TabSwitch = TabControl1.SelectedIndex

        SavePos()
    End Sub
    Private Sub TabControl1_MouseClick(ByVal sender As Object, e As MouseEventArgs) Handles TabControl1.MouseClick

        Try

            ' A right click selects the tab under the pointer, switches the editor to that tab's
            ' document and opens the tab menu at the click point.
            If (e.Button() = Windows.Forms.MouseButtons.Right) Then
                Dim i As Integer
                For i = 0 To TabControl1.TabCount - 1
                    If (TabControl1.GetTabRect(i).Contains(e.Location)) Then
                        TabControl1.SelectedIndex = i
                        ' Setting SelectedIndex in code does not raise MouseDown, so the handler
                        ' is called directly to load that tab's document.
                        TabControl1_MouseDown(sender, e)
                        ContextMenuStripTab.Show(TabControl1.PointToScreen(e.Location))
                        Exit For
                    End If
                Next i
            End If


            SetFocus(sci)

        Catch myError As Exception
            MsgBox(myError.Message.ToString + " [60]")
        Finally

            WM_NOTIFY = 78

        End Try
    End Sub

    ''' <summary>
    ''' Colors each tab by the extension in its caption, then gives the selected tab its own color.
    ''' ".php" and ".htm" match anywhere in the caption, so "page.html" gets the ".htm" colors. The
    ''' other listed extensions must end the caption.
    ''' </summary>
    Public Sub ColorTabs()


        For Each Page As TabPage In TabControl1.TabPages
            If Page.Text.ToLower.Contains(".php") Then
                Page.BackColor = ColorTranslator.FromWin32(BackArray(265))
                Page.ForeColor = ColorTranslator.FromWin32(ForeArray(265))
            ElseIf Page.Text.ToLower.Contains(".htm") Then
                Page.BackColor = ColorTranslator.FromWin32(BackArray(264))
                Page.ForeColor = ColorTranslator.FromWin32(ForeArray(264))
            ElseIf Page.Text.ToLower.EndsWith(".js") Then
                Page.BackColor = Color.FromArgb(255, 255, 255)
                Page.ForeColor = Color.Black
            ElseIf Page.Text.ToLower.EndsWith(".css") Then
                Page.BackColor = Color.FromArgb(255, 255, 255)
                Page.ForeColor = Color.Black
            ElseIf Page.Text.ToLower.EndsWith(".htaccess") Then
                Page.BackColor = Color.FromArgb(255, 255, 255)
                Page.ForeColor = Color.Black
            Else
                Page.BackColor = ColorTranslator.FromWin32(BackArray(263))
                Page.ForeColor = ColorTranslator.FromWin32(ForeArray(263))
            End If
        Next


        ' This runs after the loop so the selected tab's colors always override its extension
        ' colors.
        TabControl1.SelectedTab.BackColor = ColorTranslator.FromWin32(BackArray(262))
        TabControl1.SelectedTab.ForeColor = ColorTranslator.FromWin32(ForeArray(262))
    End Sub
    ''' <summary>
    ''' Puts "// " at the caret position reached on each line from the selection's first line to its
    ''' last. Lines that are blank or only whitespace are left unchanged. The paired SendEditor
    ''' calls enclose the whole loop.
    ''' </summary>
    Public Sub Comment()
        SendEditor(2078, 0, 0)
        Dim Start As Integer = SendMessage(sci, SCI_GETSELECTIONSTART, 0, 0)
        Dim FirstLine As Integer = SendMessage(sci, SCI_LINEFROMPOSITION, Start, 0)
        Start = SendMessage(sci, SCI_GETSELECTIONEND, 0, 0)
        Dim LastLine As Integer = SendMessage(sci, SCI_LINEFROMPOSITION, Start, 0)
        For i As Integer = FirstLine To LastLine
            SendMessage(sci, SCI_GOTOLINE, i, 0)
            SendMessage(sci, 2331, 0, 0)
            Start = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0)
            If Trim(GetCurrentLine()) <> "" Then SendMessageString(sci, SCI_INSERTTEXT, Start, "// ")
        Next
        SendEditor(2079, 0, 0)


    End Sub
    ''' <summary>
    ''' For each selected line, checks the three characters at the caret position reached on that
    ''' line. The number of repeated messages matches the marker length: three of each for "// " and
    ''' two of each for "//". Lines without the marker are left as they are.
    ''' </summary>
    Public Sub Uncomment()
        Dim Start As Integer = SendMessage(sci, SCI_GETSELECTIONSTART, 0, 0)
        Dim FirstLine As Integer = SendMessage(sci, SCI_LINEFROMPOSITION, Start, 0)
        Start = SendMessage(sci, SCI_GETSELECTIONEND, 0, 0)
        Dim LastLine As Integer = SendMessage(sci, SCI_LINEFROMPOSITION, Start, 0)
        For i As Integer = FirstLine To LastLine
            SendMessage(sci, SCI_GOTOLINE, i, 0)
            SendMessageString(sci, 2331, 0, 0)
            Start = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0)
            If SendMessage(sci, 2007, Start, 0) = Asc("/") And SendMessage(sci, 2007, Start + 1, 0) = Asc("/") And SendMessage(sci, 2007, Start + 2, 0) = Asc(" ") Then
                SendMessageString(sci, 2306, 0, 0)
                SendMessageString(sci, 2306, 0, 0)
                SendMessageString(sci, 2306, 0, 0)
                SendMessageString(sci, 2326, 0, 0)
                SendMessageString(sci, 2326, 0, 0)
                SendMessageString(sci, 2326, 0, 0)
            ElseIf SendMessage(sci, 2007, Start, 0) = Asc("/") And SendMessage(sci, 2007, Start + 1, 0) = Asc("/") Then
                SendMessageString(sci, 2306, 0, 0)
                SendMessageString(sci, 2306, 0, 0)
                SendMessageString(sci, 2326, 0, 0)
                SendMessageString(sci, 2326, 0, 0)
            End If
        Next
    End Sub
    Public Sub StreamComment()

        SendEditor(2078, 0, 0)


        Dim Start As Integer = SendMessage(sci, SCI_GETSELECTIONSTART, 0, 0)
        Dim LastLine As Integer = SendMessage(sci, SCI_LINEFROMPOSITION, Start, 0)
        Start = SendMessage(sci, SCI_GETSELECTIONEND, 0, 0)
        Dim FirstLine As Integer = SendMessage(sci, SCI_LINEFROMPOSITION, Start, 0)
        SendMessage(sci, SCI_GOTOLINE, LastLine, 0)
        SendMessage(sci, 2331, 0, 0)
        SendMessage(sci, 2329, 0, 0)
        SendMessage(sci, 2302, 0, 0)
        SendMessage(sci, 2331, 0, 0)
        Start = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0)
        ' The opening marker goes at the position the caret reaches after the moves on the
        ' selection's starting line.
        SendMessageString(sci, SCI_INSERTTEXT, Start, "/* ")
        ' The closing marker is placed from the line after the selection's end line, at the
        ' position reached after the following moves.
        SendMessage(sci, SCI_GOTOLINE, FirstLine + 1, 0)
        SendMessage(sci, 2314, 0, 0)
        SendMessage(sci, 2329, 0, 0)
        SendMessage(sci, 2331, 0, 0)
        Start = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0)
        SendMessageString(sci, SCI_INSERTTEXT, Start, " */")


        SendEditor(2079, 0, 0)
    End Sub


    Private Sub TabControl1_MouseDown(sender As Object, e As MouseEventArgs) Handles TabControl1.MouseDown
        Try

            ' Each tab's Name holds its document pointer, so a mismatch means sci still shows
            ' another tab's document.
            Pointer = SendMessage(sci, SCI_GETDOCPOINTER, 0, 0)
            If Pointer <> TabControl1.SelectedTab.Name Then
                ' After the switch, the highlighting, saved position, variable and class lists are
                ' rebuilt for the new document, and debugging runs only if the preference box is
                ' checked.
                SendMessage(sci, SCI_SETDOCPOINTER, 1, TabControl1.SelectedTab.Name)
                Highlight("", "")
                RestorePos()
                Can()

                UpdateVariables()
                UpdateClasses()

                If My.Forms.Preferences.EnableAutoRunDebug.Checked = True Then Debug()
            End If
            ' Guesses a language for files still marked as plain text. PHP is tested first, so a
            ' PHP file that also holds HTML tags is treated as PHP.
            If ToolStripStatusFileType.Text = "Normal Text File" Then

                Dim detect As String = GetText()


                ' An empty document is replaced by a word that matches none of the tests, so its
                ' type stays unchanged.
                If detect = "" Then detect = "ANYTHING"
                If detect.ToLower.Contains("<?php") Then
                    ToolStripStatusFileType.Text = "PHP Hypertext Preprocessor File"
                    Highlight("PHP", "")
                ElseIf detect.ToLower.Contains("<html>") Or detect.ToLower.Contains("</body>") Then
                    ToolStripStatusFileType.Text = "Hyper Text Markup Language File"
                    Highlight("HTML", "")
                ElseIf detect.ToLower.Contains("#include") Then
                    ToolStripStatusFileType.Text = "C++ Source File"
                    Highlight("C++", "")
                End If
            End If
        Catch myError As Exception
            MsgBox(myError.Message.ToString + " [59]")
        Finally

            WM_NOTIFY = 78

        End Try
    End Sub

    Private Sub TabControl1_MouseHover(sender As Object, e As EventArgs) Handles TabControl1.MouseHover
        ' Removes the form's context menu while the pointer is over the tab strip, so only the tab
        ' menu appears there. MouseLeave puts it back.
        Me.ContextMenuStrip = Nothing
    End Sub

    Private Sub TabControl1_MouseLeave(sender As Object, e As EventArgs) Handles TabControl1.MouseLeave
        Me.ContextMenuStrip = ContextMenuStripMain
    End Sub

    Private Sub TabControl1_MouseUp(sender As Object, e As MouseEventArgs) Handles TabControl1.MouseUp
        MarginWidth()

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            ColorTabs()
            SetFormTitle()
            TabControl1.TabPages(TabControl1.SelectedIndex).Focus()
            TabControl1.TabPages(TabControl1.SelectedIndex).CausesValidation = True
            ' Tabs whose image index is 1 enable the three save commands, and tabs with any other
            ' index disable them.
            If TabControl1.SelectedTab.ImageIndex = 1 Then
                ToolStripButtonSave.Enabled = True
                MenuFileSave.Enabled = True
                MenuControlSave.Enabled = True

            Else
                ToolStripButtonSave.Enabled = False
                MenuFileSave.Enabled = False
                MenuControlSave.Enabled = False
            End If

        Catch myError As Exception
            MsgBox(myError.Message.ToString + " [61]")
        Finally

            WM_NOTIFY = 78

        End Try
    End Sub

    ''' <summary>
    ''' When the caret is at column 0 of a line different from the last one handled, that line gets
    ''' the previous line's indentation, and the caret is set to the position returned for that
    ''' line.
    ''' </summary>
    Public Sub AutoIndent()


        Try

            Dim Start As Integer

            Start = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0)
            Dim FirstLine As Integer
            ' FirstLine is the 1-based caret column, so 1 means the caret is at the start of the
            ' line.
            FirstLine = SendMessage(sci, SCI_GETCOLUMN, Start, 0) + 1

            Dim CurrentLine As Integer = SendMessage(sci, SCI_LINEFROMPOSITION, Start, 0) + 1
            If LastLine <> CurrentLine Then
                If FirstLine = 1 Then
                    Start = SendMessage(sci, SCI_GETLINEINDENTATION, CurrentLine - 2, 0)
                    SendMessage(sci, SCI_SETLINEINDENTATION, CurrentLine - 1, Start)

                    Start = SendMessage(sci, 2128, CurrentLine - 1, 0)

                    SendMessage(sci, SCI_SETSEL, Start, Start)


                End If
                ' Updated even when the column test fails, so the same line is not handled again
                ' until the caret leaves it.
                LastLine = CurrentLine
            End If


        Catch myError As Exception
            MsgBox(myError.Message.ToString + " [3]")
        Finally

            WM_NOTIFY = 78

        End Try
    End Sub

    Private Sub FormMain_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        ' A drag starts only if MouseMove has already set a non-default cursor, meaning the
        ' pointer was at the panel's edge.
        If e.Button = Windows.Forms.MouseButtons.Left And Cursor <> System.Windows.Forms.Cursors.Default Then
            startPoint = e.Location
            isInResizing = True
        End If

    End Sub
    Private Sub Form1_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        TabControl1.Refresh()
        If isInResizing = False Then
            ' Shows the resize cursor when X is 1 to 3 pixels right of PanelMacro's right edge and
            ' Y is within the panel's height widened by resizeborderThickness on each side.
            If (e.X = PanelMacro.Left + PanelMacro.Width + 1 Or e.X = PanelMacro.Left + PanelMacro.Width + 2 Or e.X = PanelMacro.Left + PanelMacro.Width + 3) And e.Y > PanelMacro.Top - resizeborderThickness And e.Y < PanelMacro.Top + PanelMacro.Height + resizeborderThickness Then
                Cursor = Cursors.SizeWE

            Else
                Cursor = Cursors.Default
            End If
        End If
    End Sub
    Private Sub Form1_MouseUp(sender As Object, e As MouseEventArgs) Handles MyBase.MouseUp
        If isInResizing = False Then
            If e.X = PanelMacro.Left + PanelMacro.Width + resizeborderThickness And e.Y > PanelMacro.Top - resizeborderThickness And e.Y < PanelMacro.Top + PanelMacro.Height + resizeborderThickness Then
                Cursor = Cursors.SizeWE

            Else
                Cursor = Cursors.Default
            End If

        Else
            If Cursor = Cursors.SizeWE Then
                ' Widens the panel by the horizontal drag distance. Example: press at X 203 and
                ' release at X 253 adds 50; a release to the left of the press makes the panel
                ' narrower.
                PanelMacro.Width += (e.X - startPoint.X)
                startPoint = e.Location
            End If

        End If
        isInResizing = False
        ' Passes the new width to each child control and keeps the close button 18 pixels from the
        ' right edge. This runs after every mouse up, whether or not a drag took place.
        Macro.Width = PanelMacro.Width
        SplitContainer1.Width = PanelMacro.Width
        ListVariables.Width = PanelMacro.Width
        ListClasses.Width = PanelMacro.Width
        ListClipboard.Width = PanelMacro.Width
        AxWebBrowser1.Width = PanelMacro.Width
        WebBrowser1.Width = PanelMacro.Width
        PictureBox2.Width = PanelMacro.Width
        Label1.Width = PanelMacro.Width
        MacroClose.Left = PanelMacro.Width - 18
        Me.Border(0)
    End Sub
    Private Sub Form1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint


        ' Skips border drawing while a drag is in progress.
        If isInResizing = False Then
            Me.Border(0)
        End If

    End Sub

    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Me.Border(1)
    End Sub

    Private Sub CutToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CutToolStripMenuItem1.Click, CutToolStripMenuItem2.Click, ToolStripButtonCut.Click
        ' Cut and copy both call UpdateClipboard after the editor has changed the clipboard, and
        ' each handler is shared by two menu items and a toolbar button.
        SendMessage(sci, 2177, 0, 0)
        UpdateClipboard()
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem1.Click, CopyToolStripMenuItem2.Click, ToolStripButtonCopy.Click
        SendMessage(sci, SCI_COPY, 0, 0)
        UpdateClipboard()
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem1.Click, PasteToolStripMenuItem2.Click, ToolStripButtonPaste.Click
        ' WM_NOTIFY is kept at 0 while the paste runs, then set back to 78, the value the other
        ' handlers leave in their Finally blocks.
        WM_NOTIFY = 0


        SendMessage(sci, SCI_PASTE, 0, 0)
        WM_NOTIFY = 78
    End Sub

    Private Sub DeleteToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles DeleteToolStripMenuItem2.Click, DeleteToolStripMenuItem3.Click
        SendMessage(sci, 2180, 0, 0)

    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SelectAllToolStripMenuItem1.Click, SelectAllToolStripMenuItem2.Click
        SendMessage(sci, 2013, 0, 0)
    End Sub

    Private Sub UndoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UndoToolStripMenuItem.Click, ToolStripButtonUndo.Click
        SendMessage(sci, 2176, 0, 0)
    End Sub

    Private Sub RedoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RedoToolStripMenuItem.Click, ToolStripButtonRedo.Click
        SendMessage(sci, 2011, 0, 0)
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        FileSaveAs(Nothing)
    End Sub


    Private Sub SaveACopyAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveACopyAsToolStripMenuItem.Click
        FileSaveCopyAs()
    End Sub

    Private Sub CurrentFullFilePathToClipboardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentFullFilePathToClipboardToolStripMenuItem.Click, CurrentFullFilePathToClipboardToolStripMenuItem1.Click
        FullFilePathToClipboard()
    End Sub
    Public Sub FullFilePathToClipboard()
        ' The tab's tooltip holds the file's full path, and an empty tooltip leaves the clipboard
        ' unchanged.
        If TabControl1.SelectedTab.ToolTipText <> "" Then
            Clipboard.SetText(TabControl1.SelectedTab.ToolTipText)
        End If
    End Sub

    Private Sub CurrentDirectoryPathToClipboardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentDirectoryPathToClipboardToolStripMenuItem.Click, CurrentDirectoryPathToClipboardToolStripMenuItem1.Click
        DirectoryPathToClipboard()
    End Sub
    Public Sub DirectoryPathToClipboard()
        If TabControl1.SelectedTab.ToolTipText <> "" Then
            ' FileInfo is used only to split off the folder part of the stored path.
            Dim x As New FileInfo(TabControl1.SelectedTab.ToolTipText)
            Clipboard.SetText(x.DirectoryName)
        End If
    End Sub
    Private Sub IncreaseLineIndentToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles IncreaseLineIndentToolStripMenuItem1.Click
        SendMessage(sci, 2327, 0, 0)
    End Sub
    Private Sub DecreaseLineIndentToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DecreaseLineIndentToolStripMenuItem1.Click
        SendMessage(sci, 2328, 0, 0)
    End Sub
    Private Sub UPPERCASEToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles UPPERCASEToolStripMenuItem1.Click
        SendMessage(sci, SCI_UPPERCASE, 0, 0)
    End Sub
    Private Sub LowercaseToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles LowercaseToolStripMenuItem1.Click
        SendMessage(sci, SCI_LOWERCASE, 0, 0)
    End Sub
    Private Sub DuplicateCurrentLineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DuplicateCurrentLineToolStripMenuItem.Click
        SendMessage(sci, 2404, 0, 0)
    End Sub

    Private Sub LineSplitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LineSplitToolStripMenuItem.Click
        ' The next message acts on the target, so the target is first set to the current
        ' selection.
        SendMessage(sci, SCI_TARGETFROMSELECTION, 0, 0)
        SendMessage(sci, 2289, 0, 0)
    End Sub

    Private Sub LinesJoinToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LinesJoinToolStripMenuItem.Click
        SendMessage(sci, SCI_TARGETFROMSELECTION, 0, 0)
        SendMessage(sci, 2288, 0, 0)
    End Sub

End Class
