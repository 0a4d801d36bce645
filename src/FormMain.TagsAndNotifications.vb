' Extends the main editor form with caret-relative text scans, full-screen sizing, the handler for
' the editor control's notification messages, and routines for tabs, recent files, favorite
' folders, reindenting and restoring a session. Everything reaches the editor through SendMessage
' on the sci handle. A shared WM_NOTIFY field acts as a gate: routines set it to 0 while they
' change the editor so that WndProc's notification branch does not match, and set it back to 78
' when they finish. Each tab's Name holds the editor document pointer created in FileNew, which
' SetPointer and ChangeWindow use to switch documents. Each tab's ToolTipText holds its file path,
' which SaveFileHistory, RestoreFileHistory and RestorePos use. Option Compare Text makes the =
' and <> string comparisons here, including the menu caption checks, case-insensitive.
Option Compare Text
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports ExpTreeLib
Imports System.IO

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form


#Region "CallTips"

    '___________________________________________________________________________________________________ GetClosedTag
    Function GetClosedTag()
        ' function finds last unclosed tag
        ' if find gt character should stop and return

        Dim i = 0
        ' Scans backward one character at a time, starting just before the caret, to find the name
        ' of the tag the caret is in. A space clears the collected word, so once the scan reaches
        ' '<' only the first word after it remains. For '<div class' with the caret at the end,
        ' 'class' is collected and then cleared at the space, and 'div' is collected and returned.
        Dim position As Integer = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0) - 1
        Dim word = ""
        Dim charcodeword As Integer
        Dim currentchar As String
        Do While position >= 0

            i += 1
            ' Caps the scan at 250 characters; a longer stretch without a stop character yields
            ' Nothing.
            If i > 250 Then Return Nothing

            charcodeword = SendMessage(sci, 2007, position, 0)
            ' Negative values are replaced by code 1 and kept in the word rather than ending the
            ' scan.
            If charcodeword < 0 Then charcodeword = 1
            currentchar = Chr(charcodeword)

            ' stop when tag end found
            If charcodeword = 9 Or charcodeword = 10 Or charcodeword = 13 Then Exit Do
            ' Tab, line feed and carriage return (checked just above) and the angle brackets end
            ' the scan. If '>' is met first, as in '<b>text', the result is 'text'.
            If currentchar = "<" Or currentchar = ">" Then Exit Do

            ' reset word to empty when closing tag is over and tip start found
            If currentchar = " " Then word = ""

            ' get word backwards
            If currentchar <> ">" Then word = Trim(currentchar & word)
            ' Reaching the first character of the document without a stop character returns
            ' Nothing, while a caret at position 0 skips the loop and returns the empty word.
            If position = 0 Then Return Nothing
            position -= 1
        Loop
        Return word
    End Function

    '___________________________________________________________________________________________________ GetCurrentTips
    Function GetCurrentTips()

        ' Collects the function name in front of an opening parenthesis, scanning backward from
        ' the caret. The counter i marks the step: a '(' on step 1 or 2 and a space on step 2 only
        ' clear the word, so a '(' right before the caret and one space between the name and '('
        ' are tolerated. For 'echo foo (' the '(' comes at step 1, the space at step 2, then
        ' 'foo', and the space at step 6 returns 'foo'.
        Dim i = 0
        Dim position As Integer = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0) - 1
        Dim word = ""
        Dim charcodeword As Integer
        Dim currentchar As String
        Do While position >= 0

            i += 1
            ' More than 250 steps without a stop character yields Nothing.
            If i > 250 Then Return Nothing

            charcodeword = SendMessage(sci, 2007, position, 0)
            ' A negative value ends the scan, and the word collected so far is returned.
            If charcodeword < 0 Then Exit Do
            currentchar = Chr(charcodeword)

            ' stop when tag end found
            ' if ";" or "{" founded then not tips available
            If charcodeword = 9 Or charcodeword = 10 Or charcodeword = 13 Then Exit Do
            ' ';', '{' and '=' end the name and return what was collected. Every return strips
            ' '(', because the parenthesis read on step 1 is kept in the word.
            If currentchar = ";" Or currentchar = "{" Or currentchar = "=" Then Return word.Replace("(", "")

            ' reset word to empty when closing tag is over and tip start found
            If currentchar = "(" And i <> 1 And i <> 2 Then Return word.Replace("(", "")

            ' Any other space returns at once, including one directly before the caret on step 1,
            ' so 'foo( ' yields an empty string.
            If currentchar = " " And i <> 2 Then Return word.Replace("(", "")

            If currentchar = "(" Then word = ""
            If currentchar = " " And i = 2 Then word = ""

            ' get word backwards
            word = Trim(currentchar & word)

            ' Reaching position 0 without a stop character returns Nothing.
            If position = 0 Then Return Nothing
            position -= 1
        Loop
        Return word.Replace("(", "")

    End Function

    '___________________________________________________________________________________________________ GetCurrentAttribute
    Function GetCurrentAttribute()

        ' Collects the attribute name to the left of the caret. The scan runs backward until a
        ' double quote, tab, line break or one of < > { } space ; ' is met, and every '=' is then
        ' removed. For '<a href=' with the caret after '=', 'href=' is collected, the space stops
        ' the scan, and 'href' is returned. Unlike the two scans above, this one has no step cap.
        Dim position As Integer = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0) - 1
        Dim word = ""
        Dim charcodeword As Integer
        Dim currentchar As String
        Do While position >= 0

            charcodeword = SendMessage(sci, 2007, position, 0)
            ' Values of 0 or below are skipped: nothing is added and the scan moves to the
            ' previous position.
            If charcodeword > 0 Then
                currentchar = Chr(charcodeword)

                ' stop when tag end found
                If charcodeword = 34 Or charcodeword = 9 Or  _
                    charcodeword = 10 Or charcodeword = 13 Then Exit Do

                If currentchar = "<" Or currentchar = ">" Or _
                    currentchar = "{" Or currentchar = "}" Or _
                    currentchar = " " Or currentchar = ";" Or _
                    currentchar = "'" Then
                    Exit Do
                End If

                ' reset word to empty when closing tag is over and tip start found
                word = Trim(currentchar & word)

                ' Nothing is returned only when an accepted character sits at position 0; a
                ' skipped value there ends the loop normally and the word is returned.
                If position = 0 Then Return Nothing

            End If
            position -= 1
        Loop
        word = word.Replace("=", "")
        Return word

    End Function
#End Region

#Region "Fullscreen"

    '___________________________________________________________________________________________________ ISubclass_MsgResponse
    Private WriteOnly Property ISubclass_MsgResponse() As String
        Set(ByVal value As String)

        End Set
    End Property

    '___________________________________________________________________________________________________ ScreenX
    Public ReadOnly Property ScreenX() As Integer
        Get
            ' Queried on each access, with index 0 here and 1 in ScreenY; FullScreen uses the pair
            ' as the window's width and height.
            Return GetSystemMetrics(0)
        End Get
    End Property

    '___________________________________________________________________________________________________ ScreenY
    Public ReadOnly Property ScreenY() As Integer
        Get
            Return GetSystemMetrics(1)
        End Get
    End Property

    '___________________________________________________________________________________________________ FullScreen 
    Private Sub FullScreen()
        '****************************************************************
        ' Purpose: Causes the form to become full screen regardless
        '      of the resolution (which is nice as we don't ever need
        '      to hardcode the screen resolution.
        ' Inputs: None.
        ' Returns: Nothing.
        '****************************************************************
        Me.WindowState = FormWindowState.Maximized
        ' Without a border no frame is drawn, and TopMost keeps windows that are not topmost
        ' behind this one.
        Me.FormBorderStyle = FormBorderStyle.None
        Me.TopMost = True
        ' Places the window at the screen origin, sized ScreenX by ScreenY.
        SetWindowPos(Me.Handle, HWND_TOP, 0, 0, ScreenX(), ScreenY(), SWP_SHOWWINDOW)
    End Sub

    '___________________________________________________________________________________________________ ToggleFullScreen
    Private Sub ToggleFullScreen()

        Me.WindowState = FormWindowState.Maximized

        Me.FormBorderStyle = FormBorderStyle.None
        Me.TopMost = True

        ' Starts the window 50 pixels above the top edge and makes it 50 pixels taller, so its top
        ' 50 pixels lie off-screen while the bottom still meets the screen's bottom. With a
        ' ScreenY of 1080, y is -50 and the height is 1130.
        SetWindowPos(Me.Handle, HWND_TOP, 0, -50, ScreenX, ScreenY + 50, SWP_SHOWWINDOW)

    End Sub
#End Region


    '___________________________________________________________________________________________________	 VarPtr	
    Function VarPtr(ByVal e As Object) As Integer

        ' Pins the object only long enough to read its address, frees the handle, and returns that
        ' address as a 32-bit integer.
        Dim GC_Handle As GCHandle = GCHandle.Alloc(e, GCHandleType.Pinned)
        Dim GC_Ptr As Integer = CInt(GC_Handle.AddrOfPinnedObject.ToInt32)
        GC_Handle.Free()
        Return GC_Ptr

    End Function

    '___________________________________________________________________________________________________	WndProc	
    Protected Overrides Sub WndProc(ByRef m As Message)
        Try
            ' The base form handles every message first; only then is a notification's LParam read
            ' into an SCNotification and dispatched on its code.
            MyBase.WndProc(m)

            Dim code As Long
            If m.Msg = WM_NOTIFY Then
                Dim nm As SCNotification = _
                  CType(Marshal.PtrToStructure(m.LParam, _
                  GetType(SCNotification)), SCNotification)
                code = nm.nmhdr.code
                Select Case code

                    Case 2001

                        ' Each case closes the gate so the notification branch does not match
                        ' while the handler changes the editor. It is reopened with 78 after the
                        ' Select and again in Finally.
                        WM_NOTIFY = 0
                        ' Documents of 500000 characters or more skip this work. Auto-completion
                        ' runs only when it is enabled, the current word is at least as long as
                        ' the preference threshold, and BreakAutocompletion is False. Call tips
                        ' run when GetOneCharacter returns '('.
                        If SendMessage(sci, SCI_GETTEXTLENGTH, 0, 0) < 500000 Then
                            AutoIndent()
                            If Preferences.EnableAutoCompletion.Checked And GetCurrentWord.length >= Convert.ToInt32(Preferences.AutoCompletionFromChar.Text) And BreakAutocompletion = False Then Autocompletion()
                            If GetOneCharacter() = "(" Then CallTips()
                            ' Image 1 on the tab together with the enabled save commands marks the
                            ' document as changed; the 2002 case below reverses this with image 0.
                            TabControl1.SelectedTab.ImageIndex = 1
                            ToolStripButtonSave.Enabled = True
                            MenuFileSave.Enabled = True
                            MenuControlSave.Enabled = True
                            SaveAllStatus()
                        End If

                    Case 2010

                        WM_NOTIFY = 0
                        ' The clicked line is derived from the notification's position and is used
                        ' by both margin branches.
                        Dim lineClick As Integer = SendMessage(sci, SCI_LINEFROMPOSITION, nm.position, 0)
                        ' In margin 1, marker 3 is first removed from all lines, then marker 2 is
                        ' toggled on the clicked line: it is added when the line carries no
                        ' markers and removed otherwise.
                        If nm.margin = 1 Then
                            SendMessage(sci, SCI_MARKERDELETEALL, 3, 0)
                            Dim PointMarkers As Integer = SendMessage(sci, SCI_MARKERGET, lineClick, 0)
                            If PointMarkers = 0 Then
                                SendMessage(sci, SCI_MARKERADD, lineClick, 2)
                            Else
                                SendMessage(sci, SCI_MARKERDELETE, lineClick, 2)
                            End If
                        End If
                        If nm.margin = 2 Then
                            Dim foldlevel = SendMessage(sci, SCI_GETFOLDLEVEL, lineClick, 0)
                            ' In margin 2 the fold is toggled only when the line's fold level
                            ' exceeds 9200.
                            If foldlevel > 9200 Then
                                SendMessage(sci, SCI_TOGGLEFOLD, lineClick, 0)
                            End If
                        End If

                    Case 2006
                        WM_NOTIFY = 0
                        If SendMessage(sci, SCI_GETTEXTLENGTH, 0, 0) < 500000 Then
                            ' The SCI_GETSELTEXT call with no buffer serves as a size check. The
                            ' selection is cached in SelText only when the result is under 500,
                            ' and a non-empty one becomes SelSmart, which the 2080 case searches
                            ' for.
                            If SendMessage(sci, SCI_GETSELTEXT, 0, 0) < 500 Then
                                SelText = GetSelText()
                                If SelText <> "" Then SelSmart = SelText

                            End If
                        End If
                    Case 2008
                        WM_NOTIFY = 0
                        If SendMessage(sci, SCI_GETTEXTLENGTH, 0, 0) < 500000 Then
                            ' For smaller documents this refreshes brace matching, the character
                            ' and line counts, the margin width and Can; large documents only get
                            ' the margin width update.
                            Brace()
                            Chars()
                            Lines()
                            MarginWidth()
                            Can()
                        Else
                            MarginWidth()
                        End If
                    Case 2080
                        ' Highlights every occurrence of SelSmart through SearchFindAll. Here the
                        ' gate is closed only inside the size check.
                        If SendMessage(sci, SCI_GETTEXTLENGTH, 0, 0) < 500000 Then
                            WM_NOTIFY = 0
                            If SelSmart <> "" Then SearchFindAll(SelSmart, False)
                        End If
                    Case 2003
                        WM_NOTIFY = 0
                        TabControl1.SelectedTab.ImageIndex = 1
                        ToolStripButtonSave.Enabled = True
                        MenuFileSave.Enabled = True
                        MenuControlSave.Enabled = True
                        SaveAllStatus()
                        Can()
                    Case 2002
                        WM_NOTIFY = 0
                        ' Mirror of the 2003 case: image 0 and disabled save commands mark the
                        ' document as unchanged.
                        TabControl1.SelectedTab.ImageIndex = 0
                        ToolStripButtonSave.Enabled = False
                        MenuFileSave.Enabled = False
                        MenuControlSave.Enabled = False
                        SaveAllStatus()
                        Can()
                    Case 2007
                        If SendMessage(sci, SCI_GETTEXTLENGTH, 0, 0) < 500000 Then
                            WM_NOTIFY = 0
                            Brace()
                            Chars()
                            Lines()

                            ' When caret and anchor lie on the same line, a non-blank selection
                            ' becomes SelSmart and all its occurrences are highlighted. A
                            ' multi-line selection leaves SelSmart as it was.
                            Dim ANDS As Integer = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0)
                            Dim ANst As Integer = SendMessage(sci, SCI_GETANCHOR, 0, 0)

                            If SendMessage(sci, SCI_LINEFROMPOSITION, ANDS, 0) = SendMessage(sci, SCI_LINEFROMPOSITION, ANst, 0) Then
                                SelText = GetSelText()
                                If Trim(SelText) <> "" Then
                                    SelSmart = SelText
                                    If SelSmart <> "" Then SearchFindAll(SelSmart, False)
                                End If
                            End If
                            ' A result of 1 or less is taken as no selection: SelSmart is cleared
                            ' and the current indicator is removed from position 0 over the length
                            ' given by CharsNoLabel's text.
                            If SendMessage(sci, SCI_GETSELTEXT, 0, 0) <= 1 Then
                                SelSmart = ""
                                SendMessage(sci, SCI_INDICATORCLEARRANGE, 0, CharsNoLabel.Text)
                            End If
                        End If
                End Select
                ' Reopening here and again in Finally means that an exception in a handler still
                ' restores notification handling after the error box appears.
                WM_NOTIFY = 78
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [8]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    '___________________________________________________________________________________________________ SetPointer
    Sub SetPointer(ByVal Pointer As Integer)
        ' Selects the tab whose Name equals the given document pointer. It then calls
        ' TabControl1_MouseDown directly, with no sender or arguments, so that handler's logic
        ' runs for the new selection.
        For Each tab As TabPage In TabControl1.TabPages
            Dim i As Integer = TabControl1.TabPages.IndexOf(tab)
            If Pointer = tab.Name Then
                TabControl1.SelectedIndex = i
                TabControl1_MouseDown(Nothing, Nothing)
            End If
        Next
    End Sub
    '___________________________________________________________________________________________________ EditorFocus
    Public Sub EditorFocus()
        SetFocus(sci)
    End Sub

    '___________________________________________________________________________________________________ RestorePos
    Sub RestorePos()
        WM_NOTIFY = 0
        ' The registry value name is the tab's file path, or its caption when the tab has no path.
        Dim tabname = TabControl1.SelectedTab.ToolTipText

        If tabname = "" Then
            tabname = TabControl1.SelectedTab.Text
        End If

        Dim pos As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp\SavePos", tabname, Nothing)
        Dim break() As String

        If pos <> "" Then
            ' This message is sent for any stored value, before the field count is checked.
            SendMessage(sci, 2025, 0, 0)
            break = Split(pos, "|", -1, CompareMethod.Text)

            ' Only a value with exactly eight '|'-separated fields is applied, and each numeric
            ' field must convert with CInt. Field 2 becomes the anchor and field 3 the caret, so a
            ' saved selection comes back. Fields 0, 3, 4, 5 and 6 also feed the other editor
            ' messages, and a non-blank field 7 goes to AddMarkers.
            If break.Length = 8 Then

                SendMessage(sci, 2380, CInt(break(3)), 0)
                SendMessage(sci, 2422, CInt(break(5)), 0)
                SendMessage(sci, SCI_SETANCHOR, CInt(break(2)), 0)
                SendMessage(sci, SCI_SETCURRENTPOS, CInt(break(3)), 0)
                SendMessage(sci, 2325, 0, 0)
                SendMessage(sci, 2397, CInt(break(4)), 0)
                SendMessage(sci, 2274, CInt(break(6)), 0)

                SendMessage(sci, 2168, 0, CInt(break(0)))

                If Trim(break(7)) <> "" Then
                    AddMarkers(break(7))
                End If
            End If
        End If
        ' Focus returns to the editor and the gate reopens whether or not a value was found.
        SetFocus(sci)
        WM_NOTIFY = 78
    End Sub


#Region "RecentFiles"
    Sub RecentFiles(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim split() As String
        Dim result As Integer

        ' Any caption other than the two commands is taken to be 'prefix: path'. For '2:
        ' C:\site\index.php' the path is the text after ': '.
        If sender.ToString = "Open All Recent Files" Then
            OpenAllRecentFilesList()
        ElseIf sender.ToString = "Empty Recent Files List" Then
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "RecentFiles", "")
            RecentFilesToolStripMenuItem.DropDownItems.Clear()
        Else
            split = Strings.Split(sender.ToString, ": ", -1, CompareMethod.Text)
            If File.Exists(split(1)) Then
                FileOpen(split(1))
            Else
                ' A missing file can be recreated: it is written through FileSaveEncoding as UTF-8
                ' without BOM and then opened like an existing file.
                result = MessageBox.Show(split(1) & " doesn't exist. Create it?", "Create new file", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = DialogResult.Yes Then
                    FileSaveEncoding(split(1), Nothing, "UTF-8 without BOM")
                    FileOpen(split(1))
                End If
            End If


        End If
    End Sub
#End Region

#Region "ChangeWindow"
    Sub ChangeWindow(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The caption text before ': ' is looked up in WindowListArray. The result minus one
        ' indexes Find.CheckedDocumentsPointer, whose item is the document pointer handed to
        ' SetPointer.
        Dim list = Split(sender.ToString, ": ", -1, CompareMethod.Text)
        Dim Pointer As Double = WindowListArray(list(0)) - 1


        SetPointer(Find.CheckedDocumentsPointer.Items(Pointer))
    End Sub
#End Region

#Region "Favorite Dirs"
    Sub FavoritesDirs(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If sender.ToString = "Add to Favorites" Then

            FolderBrowserDialog1.ShowDialog()
            ' The chosen folder is saved only if it exists.
            If Directory.Exists(FolderBrowserDialog1.SelectedPath) Then SaveFavoritesDirs(FolderBrowserDialog1.SelectedPath)

        ElseIf sender.ToString = "Empty Favorites List" Then
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "FavoritesDirs", "")

            ' Clearing the three favorites menus also removes their 'Add to Favorites' item, so
            ' one is added back to each menu and wired to this same handler.
            FavoritesToolStripMenuItem.DropDownItems.Clear()
            FavoritesTab.DropDownItems.Clear()
            ToolStripFavorites.DropDownItems.Clear()
            Dim MenuFavoriteDir = FavoritesToolStripMenuItem.DropDownItems.Add("Add to Favorites", Nothing, AddressOf FavoritesDirs)
            MenuFavoriteDir = FavoritesTab.DropDownItems.Add("Add to Favorites", Nothing, AddressOf FavoritesDirs)
            MenuFavoriteDir = ToolStripFavorites.DropDownItems.Add("Add to Favorites", Nothing, AddressOf FavoritesDirs)

        Else

            ' Any other caption is a folder path. If it still exists, the explorer view is shown,
            ' rooted at My Computer, and the tree expands to it.
            Dim treedir As String = sender.ToString
            If Directory.Exists(treedir) Then

                ExplorerToolStripMenuItem_Click(Nothing, Nothing)
                ExpTree1.StartUpDirectory = ExpTreeLib.ExpTree.StartDir.MyComputer
                ExpTree1.ExpandANode(treedir)

            End If
        End If
    End Sub
#End Region

#Region "Reindent"
    Sub ReindentCode()
        Dim pointstart As Integer
        Dim i As Integer
        Dim line As Integer
        Dim indent As Integer
        Dim currentchar As String
        Try
            WM_NOTIFY = 0
            pointstart = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0)
            line = SendMessage(sci, SCI_GETLINECOUNT, 0, 0)

            ' Rebuilds indentation from scratch by counting braces. A line whose read character is
            ' '{' keeps the current level and raises it by 4 for the lines after it. A '}' lowers
            ' the level by 4 before its own line is set, and any other line takes the current
            ' level. For the lines '{', 'a', '}' the indents are 0, 4 and 0.
            For i = 0 To line - 1
                ' The line's indentation is zeroed first. Then the position returned for the line
                ' by message 2128 is selected one character wide so GetOneCharacter can read it.
                SendMessage(sci, SCI_SETLINEINDENTATION, i, 0)
                pointstart = SendMessage(sci, 2128, i, 0)
                SendMessage(sci, SCI_SETSEL, pointstart, pointstart + 1)
                currentchar = GetOneCharacter()
                If currentchar = "{" Then
                    SendMessage(sci, SCI_SETLINEINDENTATION, i, indent)
                    indent += 4
                Else
                    If currentchar = "}" Then indent -= 4
                    SendMessage(sci, SCI_SETLINEINDENTATION, i, indent)
                End If

            Next
            FileString = GetText()
            ' Three passes of replacing three CRLFs with two shrink runs of blank lines. Six
            ' consecutive line breaks become 4, then 3, then 2, while seven end at 3, so longer
            ' runs are only shortened. Runs of bare LF are untouched.
            FileString = FileString.Replace(vbCrLf + vbCrLf + vbCrLf, vbCrLf + vbCrLf)
            FileString = FileString.Replace(vbCrLf + vbCrLf + vbCrLf, vbCrLf + vbCrLf)
            FileString = FileString.Replace(vbCrLf + vbCrLf + vbCrLf, vbCrLf + vbCrLf)

            ' The whole text is replaced in one call. Because this ran with the gate closed, the
            ' tab is then marked modified and the save commands are enabled here.
            SendMessageString(sci, SCI_SETTEXT, 0, FileString)
            TabControl1.SelectedTab.ImageIndex = 1
            ToolStripButtonSave.Enabled = True
            MenuFileSave.Enabled = True
            MenuControlSave.Enabled = True
            SaveAllStatus()
            WM_NOTIFY = 78

        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [29]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub
#End Region

    '_____________________________________________________________________________________________________ FileNew
    Sub FileNew()
        Try

            ' The new tab is appended, so TabCount is its index. The counter is incremented before
            ' use, so a counter at 2 yields the caption 'New 3'.
            TabControl1.TabPages.Add("New")
            Dim TabCount As Integer = TabControl1.TabPages.Count - 1
            TabControl1No += 1

            For Each tab As TabPage In TabControl1.TabPages
                ' A tab captioned 'New', compared case-insensitively, triggers the setup, which
                ' renames and selects the tab at TabCount.
                If tab.Text = "New" Then

                    TabControl1.TabPages(TabCount).Text = "New " & TabControl1No.ToString
                    TabControl1.SelectTab(TabCount)

                    tab.ImageIndex = 0

                    tab.Width = Me.Width
                    tab.Height = Me.Height

                    ' A reference is added to the current document before switching, because the
                    ' editor releases its own reference to the old document when another is set.
                    ' This keeps the previous tab's text alive.
                    Pointer = SendMessage(sci, SCI_GETDOCPOINTER, 0, 0)
                    SendMessage(sci, SCI_ADDREFDOCUMENT, 0, Pointer)

                    Pointer = SendMessage(sci, SCI_CREATEDOCUMENT, 0, 0)

                    ' The new document's pointer is stored as the tab's Name; SetPointer later
                    ' matches it to switch back to this document.
                    tab.Name = Pointer
                    TabControl1.TabPages(TabCount).Name = Pointer

                    SendMessage(sci, SCI_SETDOCPOINTER, 0, Pointer)

                    ' The new document is stamped with no path and UTF-8 without BOM.
                    SaveStamp(Nothing, "UTF-8 without BOM", -1)
                    SetFormTitle()

                End If
            Next


            Can()

            ' The shared views are then refreshed for the new empty document, and focus moves to
            ' the editor.
            Highlight("", "")

            UpdateCheckedDocuments()

            UpdateVariables()
            UpdateClasses()
            SetFocus(sci)
            SendMessage(sci, 2397, 0, 0)
            SendMessage(sci, 2274, 1000, 0)


        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [30]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    '___________________________________________________________________________________________________ SaveFileHistory 	
    Public Sub SaveFileHistory()
        Try
            WM_NOTIFY = 0
            Dim pl As String
            Dim maxcount As Integer
            For Each tab As TabPage In TabControl1.TabPages
                ' Only tabs with a file path in their tooltip are saved, so unsaved "New" tabs are
                ' left out.
                If tab.ToolTipText <> "" Then
                    ' Paths are joined with '|', so tabs for a.php and b.php produce
                    ' 'a.php|b.php'.
                    maxcount += 1
                    If maxcount = 1 Then
                        pl = tab.ToolTipText
                    Else
                        pl = pl & "|" & tab.ToolTipText
                    End If
                End If
            Next

            ' With no paths, the value '0' is written, which RestoreFileHistory treats as an empty
            ' history.
            If pl <> "" Then
                My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp")
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "FileHistory", pl)
            Else
                My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp")
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "FileHistory", "0")
            End If

        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [31]")

        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    '___________________________________________________________________________________________________ RestoreFileHistory 	
    Public Sub RestoreFileHistory()
        WM_NOTIFY = 0
        Dim pl As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FileHistory", Nothing)

        ' '0' means no history. A missing value gets past this check but yields no path that
        ' passes File.Exists.
        If pl <> "0" Then
            Dim st() As String
            Dim i As Integer
            st = Split(pl, "|", -1, CompareMethod.Text)
            For Each fl As String In st

                If File.Exists(fl) Then

                    ' i counts only files that exist, so the first existing file goes into tab 0
                    ' even when earlier entries are gone, and the rest open through FileOpen.
                    i += 1
                    If i = 1 Then
                        ' The first file reuses the initial tab: its 'New 1' stamp is removed, and
                        ' the tab gets the file's name as caption and its path as tooltip.
                        RemoveStamp("New 1")
                        Dim fi As System.IO.FileInfo
                        fi = New FileInfo(fl)

                        TabControl1.TabPages(0).Text = fi.Name
                        TabControl1.TabPages(0).ToolTipText = fl

                        Dim fe As String = DetectFileEncoding(fl)

                        FileString = FileOpenEncoding(fl, fe)
                        SendMessageString(sci, SCI_SETTEXT, 0, FileString)

                        ' Setting a save point and emptying the undo buffer make the loaded text
                        ' count as unchanged and prevent undo from returning to the empty
                        ' document.
                        SendMessage(sci, SCI_SETSAVEPOINT, 0, 0)
                        SendMessage(sci, SCI_EMPTYUNDOBUFFER, 0, 0)

                        SaveStamp(fl, fe, -1)
                        SetFormTitle()
                        Highlight("", "")
                        ' RestorePos ends by setting the gate to 78, so notifications are active
                        ' again while the remaining files open.
                        RestorePos()
                        CheckRecovery()

                    Else
                        FileOpen(fl)
                    End If
                End If
            Next
        End If

        ' Reopens the gate even when no history was restored.
        WM_NOTIFY = 78
    End Sub

    '___________________________________________________________________________________________________ 	
End Class
