' Supports the editor form's Scintilla control: menu handlers, refreshing the title and status bar
' for the selected tab, call tips, caret counters, context-driven autocompletion, loading the API
' word tables, and symbol lists for the side panels. BackgroundAutocompletionApi fills the shared
' ApiListBox and AutoCompleteApiList, and CallTips and Autocompletion then scan them. An
' ApiListBox entry is a "key|value" line: a value holding "^" is a list offered after a tag name,
' one holding "+" is an attribute value list, and any other is a call tip. Most routines run under
' Try, report errors in a message box tagged with a bracketed number, and set the shared WM_NOTIFY
' field back to 78 in Finally. Option Compare Text makes every = and <> string test here ignore
' case, while Contains and EndsWith stay case-sensitive.
Option Compare Text

Imports System.Text
Imports System.Text.RegularExpressions
Imports System.IO

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The menu item's Checked state is flipped by hand, so the item mirrors the guide setting just
    ''' sent to Scintilla (0 hides the guides, 1 shows them).
    ''' </summary>
    Private Sub ShowIndentGuideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowIndentGuideToolStripMenuItem.Click
        Try
            If ShowIndentGuideToolStripMenuItem.Checked = True Then
                SendMessage(sci, SCI_SETINDENTATIONGUIDES, 0, 0)
                ShowIndentGuideToolStripMenuItem.Checked = False
            Else
                SendMessage(sci, SCI_SETINDENTATIONGUIDES, 1, 0)
                ShowIndentGuideToolStripMenuItem.Checked = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [53]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    Private Sub DuplicateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DuplicateToolStripMenuItem.Click
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        FileNew()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem1.Click
        FileOpen("")
    End Sub

    Private Sub ReloadToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReloadToolStripMenuItem1.Click
        FileReload()
    End Sub

    ''' <summary>
    ''' Builds the NUL-terminated form Scintilla expects. Null or empty input gives a lone NUL,
    ''' "fold" becomes "fold" plus NUL, and a string already ending in NUL is returned unchanged.
    ''' </summary>
    Private Shared Function ZeroTerminated(ByVal param As String) As String
        If String.IsNullOrEmpty(param) Then Return ChrW(0)
        If Not param.EndsWith(ChrW(0)) Then Return param & ChrW(0)
        Return param
    End Function

    Public Sub SetFormTitle()
        ' A non-empty ToolTipText holds the file's path, so it is used for the title and for
        ' CurrentFilePath. Otherwise only the title changes to the tab caption, and
        ' CurrentFilePath keeps its previous value.
        If TabControl1.SelectedTab.ToolTipText <> "" Then
            Text = TabControl1.SelectedTab.ToolTipText
            CurrentFilePath = TabControl1.SelectedTab.ToolTipText
        Else
            Text = TabControl1.SelectedTab.Text
        End If

        Dim EncodingName As String

        If TabControl1.SelectedTab.ToolTipText = "" Then
            EncodingName = GetFileEncoding(TabControl1.SelectedTab.Text)
        Else
            EncodingName = GetFileEncoding(TabControl1.SelectedTab.ToolTipText)
        End If

        ' All five encoding items are reset to text-only first, so at most the one matching the
        ' detected encoding shows its image. If nothing matches, EncodingLabel keeps whatever text
        ' it had before.
        ANSIToolStripMenuItem.DisplayStyle = ToolStripItemDisplayStyle.Text
        UTF8ToolStripMenuItem.DisplayStyle = ToolStripItemDisplayStyle.Text
        UTF8WithoutDOMToolStripMenuItem.DisplayStyle = ToolStripItemDisplayStyle.Text
        UCSBIGToolStripMenuItem.DisplayStyle = ToolStripItemDisplayStyle.Text
        UCSLittleToolStripMenuItem.DisplayStyle = ToolStripItemDisplayStyle.Text

        If EncodingName = "ANSI" Then
            ANSIToolStripMenuItem.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            EncodingLabel.Text = "ANSI"
        End If

        If EncodingName = "UTF-8" Then
            UTF8ToolStripMenuItem.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            EncodingLabel.Text = "UTF-8"
        End If

        If EncodingName = "UTF-8 without BOM" Then
            UTF8WithoutDOMToolStripMenuItem.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            EncodingLabel.Text = "UTF-8 without BOM"
        End If

        If EncodingName = "UCS-2 Big Endian" Then
            UCSBIGToolStripMenuItem.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            EncodingLabel.Text = "UCS-2 Big Endian"
        End If

        If EncodingName = "UCS-2 Little Endian" Then
            UCSLittleToolStripMenuItem.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            EncodingLabel.Text = "UCS-2 Little Endian"
        End If
        ' ToLower makes the extension test case-free, so "Index.HTML" is reported as HTML. The
        ' .c/.cpp test runs first, and the css test matches any name ending in those three
        ' letters.
        If TabControl1.SelectedTab.Text.ToLower.EndsWith(".c") Or TabControl1.SelectedTab.Text.ToLower.EndsWith(".cpp") Then
            ToolStripStatusFileType.Text = "C++ Source File"
        ElseIf TabControl1.SelectedTab.Text.ToLower.EndsWith("css") Then
            ToolStripStatusFileType.Text = "Cascade Style Sheets File"
        ElseIf TabControl1.SelectedTab.Text.ToLower.EndsWith(".php") Then
            ToolStripStatusFileType.Text = "PHP Hypertext Preprocessor File"
        ElseIf TabControl1.SelectedTab.Text.ToLower.EndsWith(".htm") Or TabControl1.SelectedTab.Text.ToLower.EndsWith(".html") Then
            ToolStripStatusFileType.Text = "Hyper Text Markup Language File"
        Else
            ToolStripStatusFileType.Text = "Normal text file"
        End If

        ' The footer is hidden while the FTP edit panel is up if the selected tab is not a file
        ' under AppPath\temp\, or if its caption differs from the FTP temp file name.
        If PanelFTPEditFile.Visible = True And TabControl1.SelectedTab.ToolTipText.Contains(AppPath & "\temp\") = False Then
            PanelFooter.Visible = False
            PanelFooter.Height = 0
        End If

        If PanelFTPEditFile.Visible = True And TabControl1.SelectedTab.Text <> TextBoxFTPTempFileName.Text Then
            PanelFooter.Visible = False
            PanelFooter.Height = 0
        End If

        ' The footer is reopened at height 100 in FTP edit mode only when both conditions hold:
        ' the path lies under AppPath\temp\ (a case-sensitive Contains) and the caption equals the
        ' temp file name.
        If TabControl1.SelectedTab.ToolTipText.Contains(AppPath & "\temp\") = True And TabControl1.SelectedTab.Text = TextBoxFTPTempFileName.Text Then
            PanelFooter.Height = 100
            LabelFind.Text = "Edit FTP File"
            TreeViewFind.Visible = False
            Log.Visible = False
            TreeViewDebug.Visible = False
            PanelFTPEditFile.Visible = True
            Border(0)
        End If

    End Sub

    Private Function SetProperty(ByVal wParam As String, ByVal lParam As String) As Integer
        Try
            ' Both key and value are sent as NUL-terminated copies that stay put for the call.
            ' If this throws, the message box is shown and the function returns 0.
            Return SendMessageAllString(sci, SCI_SETPROPERTY, ZeroTerminated(wParam), ZeroTerminated(lParam))
        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [53]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Function

    Public Sub CallTips()
        Try
            Dim CurrentTips As String
            CurrentTips = GetCurrentTips()
            Dim TipsList As String
            ' Walks the entries in sorted order and shows the first "key|tip" whose key equals the
            ' current tip word, ignoring case. Values holding "+" or "^" are skipped because
            ' Autocompletion uses them as lists. For example, "strlen|strlen(string $s)" shows its
            ' tip at the caret whether the word was typed "strlen" or "STRLEN".
            For i As Integer = 0 To ApiListBox.Length - 1
                TipsList = ApiListBox(i)
                If TipsList.Contains("|") Then
                    Dim StringSplit As String() = Split(TipsList, "|")
                    If StringSplit(0) = CurrentTips Then
                        If StringSplit(1).Contains("+") = False And StringSplit(1).Contains("^") = False Then
                            Dim currentPos As Integer = CInt(SendMessage(sci, SCI_GETCURRENTPOS, 0, 0))
                            SendMessageString(sci, SCI_CALLTIPSHOW, CInt(currentPos), StringSplit(1))
                            SendMessage(sci, SCI_CALLTIPSETBACK, CInt(RGB(255, 255, 225)), 0)
                            SendMessage(sci, SCI_CALLTIPSETFORE, CInt(RGB(128, 164, 0)), 0)
                            Exit For
                        End If
                    End If
                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [22]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    Public Sub Chars()
        Try
            Dim CharCount As Integer = CInt(SendMessage(sci, SCI_GETTEXTLENGTH, 0, 0))
            CharsNoLabel.Text = CInt(CharCount)
            Dim Current As Integer = CInt(SendMessage(sci, SCI_GETCURRENTPOS, 0, 0))
            ' Scintilla's column is zero-based, so 1 is added for display. A caret at the start of
            ' a line shows column 1.
            Dim ColCount As Integer = CInt(SendMessage(sci, SCI_GETCOLUMN, CInt(Current), 0)) + 1
            ColLabel.Text = CInt(ColCount)
            SelLabel.Text = GetSelText.Length
        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [23]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    Public Sub Lines()
        Try
            Dim CurrentPos As Integer = CInt(SendMessage(sci, SCI_GETCURRENTPOS, 0, 0))
            Dim CurrentLine As Integer = CInt(SendMessage(sci, SCI_LINEFROMPOSITION, CInt(CurrentPos), 0)) + 1
            ' MatchLine runs only when the caret has moved to a different line, not on every call;
            ' the label holds the one-based line number.
            If CurrentLine <> LineLabel.Text Then
                LineLabel.Text = CurrentLine
                MatchLine()
            End If

        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [1]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    Public Sub Autocompletion()
        Try
            ' WM_NOTIFY is 0 and BreakAutocompletion is True for the whole run. Each branch that
            ' shows a list resets both and exits, and Finally resets them again on every other
            ' path. Sources are tried in a fixed order: tag lists, then attribute values, then the
            ' API words, then the custom list.
            WM_NOTIFY = 0
            BreakAutocompletion = True
            Dim CurrentCharacter As String = GetOneCharacter()
            SendMessage(sci, 2106, 94, 0)

            Dim CurrentWord As String = GetCurrentTag()
            Dim StringSplit As String
            For i As Integer = 0 To ApiListBox.Length - 1
                StringSplit = ApiListBox(i)

                If StringSplit.Contains("|") Then
                    Dim SpSplit As String() = Split(StringSplit, "|")
                    If SpSplit(0) = CurrentWord And SpSplit(1).Contains("^") Then
                        If CurrentCharacter = " " Then
                            Dim SpSplit2 As String() = Split(SpSplit(1), "^")
                            Array.Sort(SpSplit2, StringComparer.OrdinalIgnoreCase) 'sort ascending
                            Dim HtmlAutoc As String
                            ' Sorted child names that already appear in the current HTML code are
                            ' dropped. If GetCurrentHTMLCode already contains "head", the entry
                            ' "html|head^body" offers only "body".
                            For Each result As String In SpSplit2
                                'this is a subloop.  It loop is required for fitering the code from html[head|body|css..]
                                If HtmlAutoc = "" Then
                                    If Not GetCurrentHTMLCode.Contains(result) Then
                                        HtmlAutoc = result
                                    End If
                                Else
                                    If Not GetCurrentHTMLCode.Contains(result) Then
                                        HtmlAutoc = HtmlAutoc & "^" & result
                                    End If
                                End If
                            Next
                            If HtmlAutoc <> "" Then
                                SendMessageString(sci, SCI_AUTOCSHOW, Nothing, HtmlAutoc)
                                WM_NOTIFY = 78
                                BreakAutocompletion = False
                                Exit Sub
                            End If
                            ' Only the first matching tag entry is used. If all its children were
                            ' filtered out, control falls through to the attribute check.
                            Exit For
                        End If
                    End If
                End If
            Next

            'autocompletion from attributes
            If CurrentCharacter = "=" Or CurrentCharacter = ":" Then
                SendMessage(sci, 2106, 43, 0)
                Dim CurrentAtribute As String = GetCurrentAttribute()
                If CurrentAtribute <> "" Then

                    For i As Integer = 0 To ApiListBox.Length - 1
                        StringSplit = ApiListBox(i)

                        If StringSplit.Contains("|") Then
                            Dim SpSplit As String() = Split(StringSplit, "|")
                            ' The = test ignores case while Contains is case-sensitive. Because
                            ' both strings have the same length, the key must match the attribute
                            ' exactly, case included.
                            If SpSplit(0) = CurrentAtribute And SpSplit(1).Contains("+") And SpSplit(0).Contains(CurrentAtribute) Then
                                SendMessageString(sci, SCI_AUTOCSHOW, Nothing, SpSplit(1))
                                WM_NOTIFY = 78
                                BreakAutocompletion = False
                                Exit Sub
                            End If
                        End If
                    Next

                End If
            End If

            'autocompletion from api file
            If SendMessage(sci, SCI_AUTOCACTIVE, 0, 0) = 0 Then
                SendMessage(sci, 2106, 124, 0)
                Dim CurrentWordLength As Integer = GetCurrentWord().length
                If CurrentWordLength >= 1 Then
                    If CurrentCharacter <> " " And AutoCompleteApiList.Contains(GetCurrentWord) Then
                        SendMessageString(sci, SCI_AUTOCSHOW, CurrentWordLength, AutoCompleteApiList)
                        WM_NOTIFY = 78
                        BreakAutocompletion = False
                        Exit Sub
                    End If
                End If
            End If

            'autocompletion from custom list
            If AutoCompleteCustomList <> "" Then
                If SendMessage(sci, SCI_AUTOCACTIVE, 0, 0) = 0 Then

                    SendMessage(sci, 2106, 124, 0)
                    ' Because 1 is added, a two-character word already reaches the threshold of 3.
                    ' That same enlarged length is passed to SCI_AUTOCSHOW.
                    Dim CurrentWordLength As Integer = GetCurrentWord().length + 1

                    If CurrentWordLength >= 3 Then
                        If CurrentCharacter <> " " And AutoCompleteCustomList.Contains(GetCurrentWord) Then
                            SendMessageString(sci, SCI_AUTOCSHOW, CurrentWordLength, AutoCompleteCustomList)
                            WM_NOTIFY = 78
                            BreakAutocompletion = False
                            Exit Sub
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [24]")
        Finally
            WM_NOTIFY = 78
            BreakAutocompletion = False
        End Try
    End Sub

    Public Sub BackgroundAutocompletionApi()
        Try
            WM_NOTIFY = 0
            SendMessage(sci, 2210, 10, 0)

            Dim phpopen As String = ""
            ' Every *.api file in AppPath\api is read. Each non-empty CRLF-separated line goes
            ' into ApiListBox at index k, so the array must already be large enough for all lines
            ' and history names.
            Dim DirInfo As New DirectoryInfo(AppPath & "\api")
            Dim Files As FileInfo()
            Files = DirInfo.GetFiles("*.api")

            Dim k As Integer = 0
            For Each File As FileInfo In Files
                ListBox1.Items.Add(File.FullName)


                ' The loop variable File hides System.IO.File inside the loop, which is why the
                ' read is fully qualified here. At the File.Exists call further down, the loop has
                ' ended and File again means System.IO.File.
                Dim s As String = System.IO.File.ReadAllText(File.FullName)
                Dim search As String() = Split(s, vbCrLf)

                For Each tok As String In search
                    If tok <> "" Then
                        ApiListBox(k) = tok
                        k = k + 1
                        ' For the php and cliprz API files, each key is appended to the
                        ' space-separated PHPCommands. Keys containing "-" or ">" are not added.
                        If File.FullName.EndsWith("php.api") Or File.FullName.EndsWith("cliprz.api") Then
                            Dim Element As String() = Split(tok, "|")
                            'find php commands
                            If PHPCommands.Contains(" " & Element(0) & " ") = False And Element(0).Contains("-") = False And Element(0).Contains(">") = False Then
                                PHPCommands = PHPCommands & " " & Element(0)
                            End If
                        End If
                    End If
                Next
            Next


            phpopen = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FileHistory", Nothing)
            ' FileHistory is a "|"-separated list of paths. Only paths that still exist add their
            ' bare file name, and a stored value of "0" skips the history entirely.
            If phpopen <> "0" Then

                Dim StringSplit As String() = Split(phpopen, "|")

                For Each phpfile In StringSplit
                    If File.Exists(phpfile) Then
                        Dim InfoCart As FileInfo = New FileInfo(phpfile)
                        ApiListBox(k) = InfoCart.Name
                        k = k + 1
                    End If
                Next

            End If

            ' Trims the array to the k entries actually filled; with k = 0 it becomes empty. It is
            ' then sorted ignoring case, which fixes the order CallTips and Autocompletion see.
            ReDim Preserve ApiListBox(k - 1)
            Array.Sort(ApiListBox, StringComparer.OrdinalIgnoreCase) 'sort ascending

            For i As Integer = 0 To ApiListBox.Length - 1
                Dim Element As String = ApiListBox(i)
                Dim SpSplit As String() = Split(Element, "|")
                If AutoCompleteApiList = "" Then
                    AutoCompleteApiList = Trim(SpSplit(0))
                Else
                    'add only if not already in the list
                    If ("|" & AutoCompleteApiList & "|").Contains("|" & Trim(SpSplit(0)) & "|") = False Then
                        AutoCompleteApiList = AutoCompleteApiList & "|" & Trim(SpSplit(0))
                    End If
                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [2]")
        Finally
            WM_NOTIFY = 78
        End Try

    End Sub

    Public Sub UpdateClasses()
        Try
            ListClasses.Items.Clear()
            Dim FileCon As String = GetText()
            If FileCon = "" Then
                Exit Sub
            End If
            Dim i As Integer
            Dim SearchRegex As Regex
            Dim matches As MatchCollection
            Dim str As String
            ' Each match keeps its keyword, as in "function foo" or "class Bar". Duplicates are
            ' listed, and the loop stops at index 1000, so at most 1000 items are added.
            SearchRegex = New Regex("(function |class )[a-zA-Z0-9_]+")
            matches = SearchRegex.Matches(FileCon)
            For i = 0 To matches.Count - 1
                If i = 1000 Then
                    Exit For
                End If
                str = Trim(matches(i).Value)
                ListClasses.Items.Add(str)
            Next i

        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [157]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    Public Sub UpdateVariables()
        Try
            ListVariables.Items.Clear()
            Dim FileCon As String = GetText()
            If FileCon = "" Then
                Exit Sub
            End If
            Dim i As Integer
            Dim SearchRegex As Regex
            Dim matches As MatchCollection
            Dim str As String
            ' Brackets, quotes and "$" are part of the match, so "$row['id']" is kept whole. In
            ' "$x";" the match is $x" with the trailing quote, and it is skipped. FindStringExact
            ' drops repeats, and the 1000 cap counts matches examined rather than items added.
            SearchRegex = New Regex("\$[a-zA-Z0-9_\[\]\'\$\""]+")
            matches = SearchRegex.Matches(FileCon)
            For i = 0 To matches.Count - 1
                If i = 1000 Then
                    Exit For
                End If
                str = Trim(matches(i).Value)
                If ListVariables.FindStringExact(str) = -1 Then
                    If str.EndsWith("'") = False Then
                        If str.EndsWith("""") = False Then
                            ListVariables.Items.Add(str)
                        End If
                    End If
                End If
            Next i

        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [156]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

End Class
