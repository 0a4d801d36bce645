' Part of the main editor form. A timer polls every entry of SaveFileStamp, each held as
' "path|stamp", and compares the stamp with the file's current last-write time. When a file was
' changed elsewhere it can be reloaded into its tab, and when it was deleted its tab can be kept
' or closed. The rest are menu and toolbar handlers that pass work to the form's file, search,
' encoding, highlighting and macro routines. They share the Scintilla handle sci and keep each
' tab's full path in ToolTipText and its document pointer in Name. Many handlers end by setting
' WM_NOTIFY back to 78, which Playback sets to 0 while it replays keys.
Option Compare Text

Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Text
Imports System.Xml
Imports System.Security.Permissions
Imports System.Threading
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Media


Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Option Compare Text makes the = and &lt;&gt; tests below case-insensitive, so tab paths
    ''' match stamp paths whatever their letter case. A missing file handled in this tick ends the
    ''' tick early, while reloads let the loop go on to check the other files.
    ''' </summary>
    Private Sub TimerFileStamp_Tick(sender As Object, e As System.EventArgs) Handles TimerFileStamp.Tick
        Try

            Dim StampYes As Integer
            Dim DocPointer As Integer
            Dim CurrentByte As String
            Dim I As Integer
            Dim Found As String
            Dim Split() As String
            Dim Encoding As String
            Dim Filename As String

            ' The upper bound is read once at the start of the loop, so entries added or removed
            ' while the loop runs are not seen by it.
            For I = 0 To SaveFileStamp.Items.Count - 1
                Found = CStr(SaveFileStamp.Items(I))
                Split = Strings.Split(Found, "|")
                ' A deleted file yields an empty CurrentByte, which always differs from a
                ' non-empty stored stamp, so it falls into the "no longer exists" branch below.
                If File.Exists(Split(0)) Then CurrentByte = CStr((File.GetLastWriteTime(Split(0)).ToString)) Else CurrentByte = ""
                    ' Both stamps are strings from DateTime.ToString, so they only match if
                    ' SaveStamp formats them the same way. Entries with an empty stamp are
                    ' skipped, and so are files under the app's temp folder; this Contains check
                    ' is ordinal and case-sensitive.
                    If CurrentByte <> Split(1) And Split(1) <> "" And Not Found.Contains(AppPath & "\temp\") Then
                        If File.Exists(Split(0)) Then
                            ' The timer is stopped while the modal prompt is open, so further
                            ' ticks cannot stack more prompts for the same change.
                            TimerFileStamp.Enabled = False
                            ' CInt turns the DialogResult into its integer value (Yes is 6, No is
                            ' 7), so the If tests below can compare it with DialogResult.Yes and
                            ' DialogResult.No.
                            StampYes = CInt(MessageBox.Show(Split(0) & ControlChars.Cr & ControlChars.Cr & "This file has been modified by another program do you want to reload it?", "Reload", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, CType(&H40000, System.Windows.Forms.MessageBoxOptions), False))
                            Me.Focus()
                            SetFocus(sci)
                            If StampYes = DialogResult.Yes Then 'Reload file
                                ' The editor can show only one document at a time, so the document
                                ' it shows now is remembered and put back after the changed tab's
                                ' document has been rewritten.
                                DocPointer = SendMessage(sci, SCI_GETDOCPOINTER, 0, 0)
                                Filename = Split(0)

                                ' The file is read with its detected encoding, so the reloaded
                                ' text decodes the same way an ordinary open would decode it.
                                Encoding = DetectFileEncoding(Filename)
                                FileString = CStr(FileOpenEncoding(Filename, Encoding))

                                For Each Page As TabPage In TabControl1.TabPages
                                    If Page.ToolTipText = Filename Then
                                        ' Each tab's Name holds its Scintilla document pointer as
                                        ' a number, so switching to it lets SETTEXT rewrite that
                                        ' tab even when it is not the selected one.
                                        Dim NewCurrent As Integer = CInt(Page.Name)
                                        Dim PGIndex As Integer = TabControl1.TabPages.IndexOf(Page)
                                        SendMessage(sci, SCI_SETDOCPOINTER, 0, NewCurrent)
                                        SendMessageString(sci, SCI_SETTEXT, 0, FileString)
                                        ' The save point marks the new text as unmodified, and the
                                        ' undo buffer is emptied so undo cannot bring back text
                                        ' from before the reload.
                                        SendMessage(sci, SCI_SETSAVEPOINT, 0, 0)
                                        SendMessage(sci, SCI_EMPTYUNDOBUFFER, 0, 0)
                                    End If
                                Next

                                SendMessage(sci, SCI_SETDOCPOINTER, 0, DocPointer) 'current File
                                ' The stamp is stored again with the new last-write time, so the
                                ' next tick sees matching stamps and does not ask again.
                                Encoding = CStr(GetFileEncoding(Filename))
                                SaveStamp(Filename, Encoding, -1)
                                RestorePos()
                                TimerFileStamp.Enabled = True
                            End If

                            ' Declining the reload still refreshes the stamp, so the user is asked
                            ' again only after the file changes once more.
                            If StampYes = DialogResult.No Then
                                Encoding = CStr(GetFileEncoding(Split(0)))
                                SaveStamp(Split(0), Encoding, -1)
                                TimerFileStamp.Enabled = True
                            End If
                        Else 'File no longer exists
                            ' Branch for a stamped file that is gone from disk: Yes keeps the tab
                            ' as an unsaved buffer, and No closes it.
                            TimerFileStamp.Enabled = False
                            StampYes = CInt(MessageBox.Show("The file """ & Split(0) & """ doesn't exist anymore." & ControlChars.Cr & "Keep this file editor?", "Keep non existing file", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, CType(&H40000, System.Windows.Forms.MessageBoxOptions), False))
                            Me.Focus()
                            SetFocus(sci)
                            If StampYes = DialogResult.Yes Then
                                ' The tab keeps its text but loses its path, with an empty
                                ' ToolTipText. It is stamped again under its caption, as UTF-8
                                ' without BOM and with its tab index, so it acts like a new
                                ' unsaved document.
                                RemoveStamp(Split(0))
                                For Each Page As TabPage In TabControl1.TabPages
                                    If Page.ToolTipText = Split(0) Then
                                        Dim PGIndex As Integer = TabControl1.TabPages.IndexOf(Page)
                                        TabControl1.TabPages(PGIndex).ToolTipText = ""
                                        SaveStamp(TabControl1.TabPages(PGIndex).Text, "UTF-8 without BOM", PGIndex)
                                    End If
                                Next
                                TimerFileStamp.Enabled = True
                            Else
                                RemoveStamp(Split(0))
                                For Each Page As TabPage In TabControl1.TabPages
                                    If Page.ToolTipText = Split(0) Then
                                        Dim PGIndex As Integer = TabControl1.TabPages.IndexOf(Page)

                                        ' The last tab is never removed. The editor is reset
                                        ' instead, so at least one tab always stays open.
                                        If TabControl1.TabPages.Count = 1 Then
                                            ResetEditor()
                                        Else
                                            TabControl1.TabPages.Remove(TabControl1.TabPages(PGIndex))
                                            ' After a tab is removed, the tab mouse-down handler
                                            ' is run with Nothing for both arguments, so the form
                                            ' handles the new selection as if the user had clicked
                                            ' it.
                                            TabControl1_MouseDown(Nothing, Nothing)
                                        End If
                                    End If
                                Next
                                TimerFileStamp.Enabled = True
                            End If
                            ' The tick ends once the stamp list has changed. Any other files are
                            ' checked on a later tick, and the Finally block still runs.
                            Return
                        End If
                    End If
            Next

            ' The tabs are redrawn so changes to their captions, tooltips or icons show at once.
            TabControl1.Refresh()

        Catch Ex As Exception
            ' Each handler's message box carries a bracketed number, here 4, which tells which
            ' handler raised the error.
            MsgBox(Ex.Message.ToString & " [4]")
        Finally

            ' Runs on every exit path, including the early Return, and sets WM_NOTIFY back to 78,
            ' the Win32 WM_NOTIFY message value.
            WM_NOTIFY = 78
        End Try

    End Sub

    Private Sub FindToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FindToolStripMenuItem.Click
        Try
            ' Page 0 of the Find dialog holds plain find and page 1 holds replace, which
            ' ReplaceToolStripMenuItem_Click selects.
            Find.FlatTabControl1.SelectedIndex = 0

            Dim SelText As String = GetSelText()
            ' A non-empty selection fills both the find box and the replace box. With no
            ' selection, the previous search terms stay.
            If SelText <> "" Then
                Find.FindWhat.Text = SelText
                Find.ReplaceWhat.Text = SelText
            End If

            ' The dialog is hidden before Show(Me), because Show with an owner throws when the
            ' form is already visible. Calling it again this way just brings the dialog back to
            ' the front.
            Find.Visible = False
            Find.Show(Me)

            Find.FindWhat.Focus()
        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [5]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs)
        FindToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub GotoLineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GotoLineToolStripMenuItem.Click
        ' The Go To Line form is shown without a modal loop, with this form as its owner.
        GotoLineForm.Show(Me)
    End Sub

    ''' <summary>
    ''' Inserts the closing tag for the tag name that GetClosedTag returns, but only if that name is
    ''' in the fixed list. The caret stays at the insert point, so the cursor ends up between the
    ''' opening tag and the new closing tag.
    ''' </summary>
    Public Sub AutoCloseTag()
        Dim Ret As String = CStr(GetClosedTag())
        Dim List As String = "|html|head|body|" & _
        "b|i|u|div|span|iframe|title|style|" & _
        "p|h1|h2|h3|h4|h5|h6|strong|em|abbr|acronym|" & _
        "address|bdo|blockquote|cite|q|code|ins|del|" & _
        "dfn|kbd|pre|samp|var|a|area|map|object|param|" & _
        "ul|ol|li|dl|dt|dd|table|td|th|tbody|thead|tfoot|col|" & _
        "colgroup|caption|form|textarea|select|option|optgroup|" & _
        "label|fieldset|legend|script|noscript|"


        ' The name is wrapped in pipes so only whole names match. For example, "b" gives "|b|" and
        ' matches, while "br" gives "|br|" and does not, though the text "b|" appears in the list.
        ' An empty name gives "||", which the list does not contain. String.Contains is
        ' case-sensitive, so an upper-case name such as "DIV" gets no closing tag.
        If List.Contains("|" & Ret & "|") Then
            Dim Pos As Integer = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0)
            SendMessageString(sci, SCI_INSERTTEXT, Pos, "</" & Ret & ">")
        End If
    End Sub

    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs)
        SendMessage(sci, SCI_PASTE, 0, 0)
    End Sub

    Private Sub ReplaceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReplaceToolStripMenuItem.Click
        ' The checked document list is brought up to date first, because replace can work on more
        ' than the current document.
        UpdateCheckedDocuments()
        Find.FlatTabControl1.SelectedIndex = 1

        Dim SelText As String = GetSelText()
        If SelText <> "" Then
            Find.FindWhat.Text = SelText
            Find.ReplaceWhat.Text = SelText
        End If

        ' Unlike the Find handler, this shows the dialog without an owner and without hiding it
        ' first.
        Find.Show()
        Find.ReplaceWhat.Focus()
    End Sub

    Public Sub FindButton()
        ' A search term that is empty or only whitespace does nothing. Otherwise the search runs
        ' with the text as typed and the term is saved to the history.
        If Trim(Find.FindWhat.Text) <> "" Then
            Find.DisableButtons(1)
            ' Clearing ReplaceStore makes this a plain find and not part of a replace sequence.
            ReplaceStore = ""
            SearchFind(Find.FindWhat.Text)
            SaveFindWhat(Find.FindWhat.Text)
        End If
    End Sub

    Private Sub FindNextToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FindNextToolStripMenuItem.Click
        ' Find Next sets the direction to down and goes through FindButton, so it gets the
        ' blank-term check and the history update.
        Find.FindSearchUp.Checked = False
        FindButton()
    End Sub

    Private Sub FindPreviousToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FindPreviousToolStripMenuItem.Click
        ' Find Previous calls SearchFind directly, so it skips the blank-term check and the
        ' history update that Find Next gets through FindButton.
        Find.FindSearchUp.Checked = True
        SearchFind(Find.FindWhat.Text)
    End Sub

    Private Sub SaveAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAllToolStripMenuItem.Click
        FileSaveAll()
    End Sub

    Private Sub Form1_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd

    End Sub

    Private Sub ReindentCodeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReindentCodeToolStripMenuItem.Click

        ' The choice is made by the tab path's extension first. For example, "Index.HTM" is
        ' lowered to ".htm" and goes to the HTML reindenter. Files with .php, .cpp or .c go to the
        ' plain code reindenter. A tab with no matching extension, including an untitled one, is
        ' judged by its text.
        If TabControl1.SelectedTab.ToolTipText.ToLower.EndsWith(".htm") Or _
            TabControl1.SelectedTab.ToolTipText.ToLower.EndsWith(".html") Or _
            TabControl1.SelectedTab.ToolTipText.ToLower.EndsWith(".xml") Then
            Highlight("HTML", "")
            ReindentHtmlCode()
        Else
            If TabControl1.SelectedTab.ToolTipText.ToLower.EndsWith(".php") Or _
               TabControl1.SelectedTab.ToolTipText.ToLower.EndsWith(".cpp") Or _
               TabControl1.SelectedTab.ToolTipText.ToLower.EndsWith(".c") Then
                ReindentCode()
            Else
                ' Any one of these HTML or XML markers anywhere in the text, in any case, switches
                ' the highlighting to HTML before the markup reindent. Each GetText call fetches
                ' the full text again.
                If GetText.ToLower.Contains("<html>") Or _
                    GetText.ToLower.Contains("<head>") Or _
                    GetText.ToLower.Contains("</body>") Or _
                    GetText.ToLower.Contains("<?xml") Then
                    Highlight("HTML", "")
                    ReindentHtmlCode()
                Else
                    ReindentCode()
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Re-stamps the current tab with the chosen encoding name and refreshes the title. Setting
    ''' image index 1 and turning on every save control marks the tab as needing a save, so the next
    ''' save writes the file in the new encoding. The four handlers below repeat this with other
    ''' encoding names.
    ''' </summary>
    Private Sub ANSIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ANSIToolStripMenuItem.Click
        SaveStamp(TabControl1.SelectedTab.ToolTipText, "ANSI", -1)
        SetFormTitle()

        TabControl1.SelectedTab.ImageIndex = 1
        ToolStripButtonSave.Enabled = True
        MenuFileSave.Enabled = True
        MenuControlSave.Enabled = True
    End Sub

    Private Sub UTF8ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UTF8ToolStripMenuItem.Click
        SaveStamp(TabControl1.SelectedTab.ToolTipText, "UTF-8", -1)
        SetFormTitle()

        TabControl1.SelectedTab.ImageIndex = 1
        ToolStripButtonSave.Enabled = True
        MenuFileSave.Enabled = True
        MenuControlSave.Enabled = True
    End Sub

    Private Sub UTF8WithoutDOMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UTF8WithoutDOMToolStripMenuItem.Click
        SaveStamp(TabControl1.SelectedTab.ToolTipText, "UTF-8 without BOM", -1)
        SetFormTitle()

        TabControl1.SelectedTab.ImageIndex = 1
        ToolStripButtonSave.Enabled = True
        MenuFileSave.Enabled = True
        MenuControlSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as the ANSI handler, for big-endian UCS-2.
    ''' </summary>
    Private Sub UCSBIGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UCSBIGToolStripMenuItem.Click
        SaveStamp(TabControl1.SelectedTab.ToolTipText, "UCS-2 Big Endian", -1)
        SetFormTitle()

        TabControl1.SelectedTab.ImageIndex = 1
        ToolStripButtonSave.Enabled = True
        MenuFileSave.Enabled = True
        MenuControlSave.Enabled = True
    End Sub

    Private Sub UCSLittleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UCSLittleToolStripMenuItem.Click
        SaveStamp(TabControl1.SelectedTab.ToolTipText, "UCS-2 Little Endian", -1)
        SetFormTitle()

        TabControl1.SelectedTab.ImageIndex = 1
        ToolStripButtonSave.Enabled = True
        MenuFileSave.Enabled = True
        MenuControlSave.Enabled = True
    End Sub

    Private Sub RenameToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles RenameToolStripMenuItem1.Click
        ' Passes the current path, so the Save As dialog starts from the file's present name.
        FileSaveAs(TabControl1.SelectedTab.ToolTipText)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' Nothing is passed in place of a specific tab to FileCloseAll.
        FileCloseAll(Nothing)
    End Sub

    Private Sub CloseAllButActiveDocumentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseAllButActiveDocumentToolStripMenuItem.Click
        ' This menu item and the next one both run the same close-others routine.
        FileCloseAllButThis()
    End Sub

    Private Sub CloseAllBUTThisToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseAllBUTThisToolStripMenuItem.Click
        FileCloseAllButThis()
    End Sub

    Private Sub SaveAsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem1.Click
        ' Passes Nothing in place of a current path, unlike the rename handlers that pass the
        ' tab's path.
        FileSaveAs(Nothing)
    End Sub

    Private Sub RenameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RenameToolStripMenuItem.Click
        FileSaveAs(TabControl1.SelectedTab.ToolTipText)
    End Sub

    Private Sub DeleteToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DeleteToolStripMenuItem1.Click
        ' Both delete menu items pass an empty path to FileDelete.
        FileDelete("")
    End Sub

    Private Sub DeleteFromDiskToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteFromDiskToolStripMenuItem.Click
        FileDelete("")
    End Sub

    Private Sub MenuFileSave_Click(sender As Object, e As EventArgs) Handles MenuFileSave.Click
        FileSave()
    End Sub

    Private Sub MenuControlSave_Click(sender As Object, e As EventArgs) Handles MenuControlSave.Click
        FileSave()
    End Sub

    Private Sub PreferencesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PreferencesToolStripMenuItem.Click
        Preferences.Visible = False
        Preferences.Show(Me)
    End Sub

    Private Sub OpenWebPageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenWebPageToolStripMenuItem.Click
        OpenWebPage.Visible = False
        OpenWebPage.Show(Me)
    End Sub

    Private Sub FindNextPasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FindNextPasteToolStripMenuItem.Click
        Find.FindSearchUp.Checked = False
        Find.FindWrapAround.Checked = False
        If SearchFind(Find.FindWhat.Text) = True Then
            SendMessage(sci, SCI_PASTE, 0, 0)
        End If
    End Sub

    Private Sub FindPreviousAndPasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FindPreviousAndPasteToolStripMenuItem.Click
        Find.FindSearchUp.Checked = True
        Find.FindWrapAround.Checked = False
        If SearchFind(Find.FindWhat.Text) = True Then
            SendMessage(sci, SCI_PASTE, 0, 0)
        End If
    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The side file list is shown when the form first appears, if it is hidden.
        If ListBoxFiles.Visible = False Then
            Border(0) 'Show filelist
        End If

        ' Ten lines are added to the number of lines the editor shows, and LinesOnScreen keeps
        ' that enlarged value.
        LinesOnScreen = SendMessage(sci, SCI_LINESONSCREEN, 0, 0) + 10
        SetFocus(sci)
    End Sub

    Private Sub StyleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StyleToolStripMenuItem.Click
        Style.Visible = False
        Style.Show(Me)
    End Sub

    Private Sub PreviousToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ClearAllBookmarksToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ToggleBookmarkToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub WordWrapToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WordWrapToolStripMenuItem.Click

        ' The menu check mark records the wrap state, so each click switches between word wrap and
        ' no wrap and updates the mark to match.
        If WordWrapToolStripMenuItem.Checked = False Then
            SendMessage(sci, SCI_SETWRAPMODE, SC_WRAP_WORD, 0)
            WordWrapToolStripMenuItem.Checked = True
        Else
            If WordWrapToolStripMenuItem.Checked = True Then
                SendMessage(sci, SCI_SETWRAPMODE, SC_WRAP_NONE, 0)
                WordWrapToolStripMenuItem.Checked = False
            Else
            End If
        End If

    End Sub

    Private Sub GotoMatchingBraceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GotoMatchingBraceToolStripMenuItem.Click
        ' -1 means no matching brace is known. Giving SETSEL the same anchor and caret moves the
        ' caret there without selecting anything.
        If MatchingBracePos <> -1 Then
            SendMessage(sci, SCI_SETSEL, MatchingBracePos, MatchingBracePos)
        End If
    End Sub

    Private Sub DeleteBookmarkedLinesToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Shows the macro list in the side panel and hides the other panel views. It then clears any
    ''' earlier recording and sets MacroStart.
    ''' </summary>
    Private Sub StartRecordingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StartRecordingToolStripMenuItem.Click
        Try
            Label1.Text = "Macro"

            SplitContainer1.Visible = False
            ListClasses.Visible = False
            ListVariables.Visible = False
            ListClipboard.Visible = False

            AxWebBrowser1.Visible = False
            WebBrowser1.Visible = False

            Macro.Visible = True
            Macro.Items.Clear()
            ' While MacroStart is True the recording list gets new keystrokes. Only Stop is
            ' enabled, so a recording cannot be started twice, continued, or played back while it
            ' runs.
            MacroStart = True
            StopRecordingToolStripMenuItem.Enabled = True
            StartRecordingToolStripMenuItem.Enabled = False
            ContinueRecordingToolStripMenuItem.Enabled = False
            PlaybackToolStripMenuItem.Enabled = False

            ' Opens an undo group that StopRecordingToolStripMenuItem_Click closes, so all edits
            ' typed while recording undo as one step.
            SendEditor(SCI_BEGINUNDOACTION, 0, 0)
            PanelMacro.Visible = True
            Border(0)
        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [63]")
        Finally
            WM_NOTIFY = 78
        End Try

    End Sub

    Private Sub StopRecordingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StopRecordingToolStripMenuItem.Click
        MacroStart = False
        StartRecordingToolStripMenuItem.Enabled = True
        ContinueRecordingToolStripMenuItem.Enabled = True
        PlaybackToolStripMenuItem.Enabled = True
        StopRecordingToolStripMenuItem.Enabled = False
        PlaybackToolStripMenuItem.Enabled = True
        ' Closes the undo group opened by Start or Continue Recording.
        SendEditor(SCI_ENDUNDOACTION, 0, 0)
    End Sub

    ''' <summary>
    ''' Replays each recorded key name as SendKeys text into the editor. WM_NOTIFY is 0 during the
    ''' replay and is set back to 78 in Finally, and the whole replay is one undo group.
    ''' </summary>
    Private Sub PlaybackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlaybackToolStripMenuItem.Click

        WM_NOTIFY = 0
        SendEditor(SCI_BEGINUNDOACTION, 0, 0)
        Try
        SetFocus(sci)
        Dim Send As String
        Dim CurrentByte As String, SplitByte() As String

        For I As Integer = 0 To Macro.Items.Count - 1

            ' Recorded names are changed to SendKeys names. For example, "PAGE DOWN" becomes
            ' "PGDN" and later "{PGDN}", and "SPACE" becomes a literal blank.
            CurrentByte = Trim(Macro.Items(I).ToString)
            CurrentByte = Replace(CurrentByte, "PAGE DOWN", "PGDN")
            CurrentByte = Replace(CurrentByte, "PAGE UP", "PGUP")
            CurrentByte = Replace(CurrentByte, "CAPS LOCK", "CAPSLOCK")
            CurrentByte = Replace(CurrentByte, "SPACE", " ")
            CurrentByte = Replace(CurrentByte, "BACK", "BACKSPACE")

            SplitByte = Strings.Split(CurrentByte, "+")

            If CurrentByte.ToUpper = "CTRL+ " Then 'Not working correctly in SendKeys.Send
                Send = "^ "
            Else
                ' Keys whose names contain these words send an empty string, so they are skipped
                ' when the macro plays back.
                If CurrentByte.ToUpper.Contains("SCROLL") Or _
                    CurrentByte.ToUpper.Contains("CANCEL") Or _
                    CurrentByte.ToUpper.Contains("PAUSE") Or _
                    CurrentByte.ToUpper.Contains("LWIN") Or _
                    CurrentByte.ToUpper.Contains("APPS") Then
                    Send = ""
                Else

                    If CurrentByte.ToUpper.StartsWith("CTRL+") Or _
                        CurrentByte.ToUpper.StartsWith("SHIFT+") Or _
                        CurrentByte.ToUpper.StartsWith("ALT+") Then

                        ' A one-character key is sent bare with modifier symbols. For example,
                        ' "CTRL+S" gives "^S" and then "^s". The lowering matters because SendKeys
                        ' sends an upper-case letter with Shift added.
                        If SplitByte(1).Length = 1 Then
                            Send = CurrentByte.Replace("CTRL+", "^")
                            Send = Send.Replace("SHIFT+", "+")
                            Send = Send.Replace("ALT+", "%")
                            Send = Send.ToLower
                        Else
                            ' A named key is wrapped in braces. For example, "CTRL+HOME" gives
                            ' "^{HOME}". Any "{+}" left over is turned back into a plain "+"
                            ' symbol.
                            Send = CurrentByte.Replace("CTRL+", "^{")
                            Send = Send.Replace("SHIFT+", "+{")
                            Send = Send.Replace("ALT+", "%{")
                            Send = Send.Replace("ShiftKey", "+")
                            Send = Send & "}"
                            Send = Send.Replace("{+}", "+")
                        End If

                    Else
                        ' Keys with no modifier are sent as they are if they are one character
                        ' long, and otherwise wrapped, so "ENTER" becomes "{ENTER}".
                        If CurrentByte.Length = 1 Then
                            Send = CurrentByte
                        Else
                            Send = "{" & CurrentByte & "}"
                        End If
                    End If
                End If
            End If
            ' SendWait blocks until the keys are processed, so each recorded key takes effect
            ' before the next one is sent.
            SendKeys.SendWait(Send)

        Next

        Finally
            ' Closes the undo group even if a key fails to send, so the replay never leaves an
            ' undo group open.
            SendEditor(SCI_ENDUNDOACTION, 0, 0)
            WM_NOTIFY = 78
        End Try
    End Sub

    Private Sub ContinueRecordingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContinueRecordingToolStripMenuItem.Click
        ' Same as Start Recording except that the macro list is not cleared, so new keys are added
        ' after the ones already recorded.
        MacroStart = True
        StopRecordingToolStripMenuItem.Enabled = True
        StartRecordingToolStripMenuItem.Enabled = False
        ContinueRecordingToolStripMenuItem.Enabled = False
        PlaybackToolStripMenuItem.Enabled = False
        SendEditor(SCI_BEGINUNDOACTION, 0, 0)
        PanelMacro.Visible = True
        Border(0)
    End Sub

    Private Sub Macro_DrawItem(sender As Object, e As DrawItemEventArgs) Handles Macro.DrawItem

    End Sub

    Private Sub Macro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Macro.SelectedIndexChanged

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' Saves the current document, like the other save handlers in this file.
    ''' </summary>
    Private Sub ToolStripButtonSave_Click_1(sender As Object, e As EventArgs)
        FileSave()
    End Sub

    Private Sub ToolStripButton11_Click_1(sender As Object, e As EventArgs)
        ' The clipboard view is updated after the editor copies, so it lists the new entry.
        SendMessage(sci, SCI_COPY, 0, 0)
        UpdateClipboard()
    End Sub

    Private Sub ToolStripButton9_Click_1(sender As Object, e As EventArgs)
        FindToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub PHPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PHPToolStripMenuItem.Click
        ' These three menu items switch the editor's highlighting to PHP, HTML or plain text.
        Highlight("PHP", "")
    End Sub

    Private Sub HTMLToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HTMLToolStripMenuItem.Click
        Highlight("HTML", "")
    End Sub

    Private Sub NormalTextToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NormalTextToolStripMenuItem.Click
        Highlight("TXT", "")
    End Sub

    Private Sub MacroClose_Click(sender As Object, e As EventArgs) Handles MacroClose.Click
        ' Hides the side panel that holds the macro list and the explorer.
        PanelMacro.Visible = False
    End Sub

    Private Sub MacroClose_MouseEnter(sender As Object, e As EventArgs) Handles MacroClose.MouseEnter
        ' The close button is highlighted while the mouse is over it and goes back to transparent
        ' when the mouse leaves.
        MacroClose.BackColor = Color.Fuchsia
    End Sub

    Private Sub MacroClose_MouseLeave(sender As Object, e As EventArgs) Handles MacroClose.MouseLeave
        MacroClose.BackColor = Color.Transparent
    End Sub

    Private Sub ToolStripButtonSave_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSave.Click
        FileSave()
    End Sub

    Private Sub ToolStripSaveAll_Click(sender As Object, e As EventArgs) Handles ToolStripSaveAll.Click
        FileSaveAll()
    End Sub

    Private Sub ToolStripButtonNew_Click(sender As Object, e As EventArgs) Handles ToolStripButtonNew.Click
        FileNew()
    End Sub

    Private Sub NewToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem1.Click
        FileNew()
    End Sub

    Private Sub ToolStripButtonOpen_Click(sender As Object, e As EventArgs) Handles ToolStripButtonOpen.Click
        ' An empty path is passed, so FileOpen is given no file name.
        FileOpen("")
    End Sub

    Private Sub SiteManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SiteManagerToolStripMenuItem.Click
        ' Hidden first for the same reason as the Find dialog, so Show(Me) can be called again.
        Ftp.Visible = False
        Ftp.Show(Me)
    End Sub

    Private Sub ToolStripButton9_Click_2(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        ' The toolbar's find button runs the Find menu handler.
        FindToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub ColorPickerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ColorPickerToolStripMenuItem.Click
        Dim SelText As String = GetSelText()
        ' If the selection parses as an HTML color, the dialog opens on that color. If parsing
        ' throws, On Error jumps to the label and the dialog opens on its previous color.
        If SelText.Length >= 1 Then
            On Error GoTo line
            ColorDialog1.Color = ColorTranslator.FromHtml(SelText)
        End If
line:
        ColorDialog1.FullOpen = True
        Dim Ret As Integer = ColorDialog1.ShowDialog
        ' 1 is DialogResult.OK, so Cancel leaves the text unchanged.
        If Ret = 1 Then
            ' ToWin32 gives the BGR color value that Scintilla style messages take.
            Dim Clr As Integer = ColorTranslator.ToWin32(ColorDialog1.Color)
            SendMessage(sci, SCI_STYLESETBACK, 122, Clr) 'Color copied Text

            Dim SelectedColor As String = ColorTranslator.ToHtml(ColorDialog1.Color)
            SelText = GetSelText()

            ' A seven-character selection containing "#", such as "#A0B0C0", is taken as a color
            ' code and replaced without asking. Any other selection that differs from the picked
            ' color is replaced only after the user confirms. With no selection, the color string
            ' is inserted at the caret.
            If SelText.Length = 7 And SelText.Contains("#") Then 'Change color
                SendMessageString(sci, SCI_REPLACESEL, 0, SelectedColor)
            Else
                If SelText.Length >= 1 Then 'Replace SelText with color string
                    If SelText <> SelectedColor Then
                        Dim Result As Integer = CInt(MessageBox.Show("Replace Selected Text """ & SelText & """ with Color """ & SelectedColor & """?", "Replace", MessageBoxButtons.YesNo, MessageBoxIcon.Question))
                        If Result = DialogResult.Yes Then
                            SendMessageString(sci, SCI_REPLACESEL, 0, SelectedColor)
                        End If
                    End If
                Else
                    ' The selection is collapsed to the caret first, so REPLACESEL inserts the
                    ' color string there without replacing anything.
                    Dim CP As Integer = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0) 'Insert Color string to cursor
                    SendMessage(sci, SCI_SETSEL, CP, CP)
                    SendMessageString(sci, SCI_REPLACESEL, 0, SelectedColor)
                End If
            End If
        End If
        WM_NOTIFY = 78
    End Sub

    Private Sub ExplorerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExplorerToolStripMenuItem.Click
        ' Shows the file explorer in the side panel and hides the other panel views, in the way
        ' Start Recording shows the macro list.
        Label1.Text = "Explorer"
        Macro.Visible = False
        ListVariables.Visible = False
        ListClasses.Visible = False
        ListClipboard.Visible = False
        AxWebBrowser1.Visible = False
        WebBrowser1.Visible = False
        SplitContainer1.Visible = True
        PanelMacro.Visible = True
        Border(0)
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListViewFiles.DoubleClick, OpenToolStripMenuItem2.Click
        ' Used for both double-clicking the list and the Open menu item. It opens the full path
        ' stored in the first selected item's ToolTipText.
        FileOpen(ListViewFiles.SelectedItems(0).ToolTipText)
    End Sub

    Private Sub ToolStripButton13_Click(sender As Object, e As EventArgs) Handles ToolStripButton13.Click
        ' The toolbar's explorer button runs the Explorer menu handler.
        ExplorerToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub PanelMacro_Paint(sender As Object, e As PaintEventArgs) Handles PanelMacro.Paint

    End Sub

End Class
