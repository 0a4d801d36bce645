' Loads colour themes from XML files into per-style arrays and sends marker colours to the editor
' control through SendMessage. It builds the project, theme, snippet and recent-file dropdowns
' from folders and from pipe-separated values under HKEY_CURRENT_USER\Software\epp. Each dropdown
' routes every click to one handler that dispatches on the clicked item's caption. It also keeps
' the most-recent find and replace terms and runs find and find-all through the editor's
' target-search messages. Option Compare Text makes every `=` and `<>` string test here
' case-insensitive, including those on menu captions and on the last find term.
Option Compare Text

Imports FlatTabControl.TabControl
Imports System.IO
Imports System.Text.RegularExpressions
Imports Microsoft.Win32
Imports System.Runtime.InteropServices

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Reads the theme file name from the registry and falls back to default.xml when the name is
    ''' empty or no such file exists in the theme folder. It then fills the style arrays and applies
    ''' entry 258 to the editor markers.
    ''' </summary>
    Sub LoadTheme()
        Theme = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "Theme", Nothing)
        If Not System.IO.File.Exists(AppPath + "\theme\" + Theme) Then Theme = "default.xml"
        If Theme = "" Then Theme = "default.xml"
        ' k counts every node the reader returns. Elements are only parsed from the fourth node
        ' on, so the first three nodes are never taken as styles.
        Dim k As Integer = 0
        Dim reader As New System.Xml.XmlTextReader(AppPath + "\theme\" + Theme)
        reader.XmlResolver = Nothing
        Try
        While reader.Read()
            k += 1
            Dim type As System.Xml.XmlNodeType = reader.NodeType
            If k >= 4 Then
                If type = Xml.XmlNodeType.Element Then
                    Dim s As String = reader.Name.ToString().Trim()
                    Dim m As Integer
                    ' The style index comes from the element name with "STYLE" removed, so STYLE12
                    ' fills slot 12. A name that leaves no integer throws here, and Finally still
                    ' closes the reader before the exception leaves the method.
                    m = Convert.ToInt32(s.Replace("STYLE", ""))
                    ' This advances to the element's text node. The text is split on "|" into
                    ' seven fields in a fixed order: back, fore, font name, size, bold, italic and
                    ' underline. Fewer than seven fields throws when a missing field is read.
                    reader.Read()
                    Dim txt As String = reader.Value.ToString().Trim()
                    Dim s1() As String = Split(txt, "|")
                    BackArray(m) = s1(0)
                    ForeArray(m) = s1(1)
                    FontNameArray(m) = s1(2)
                    FontSizeArray(m) = s1(3)
                    BoldArray(m) = s1(4)
                    ItalicArray(m) = s1(5)
                    UnderlineArray(m) = s1(6)
                End If
            End If
        End While
        Finally
        reader.Close()
        End Try

        ' Markers 25 to 31 all take their foreground (message 2041) and background from style
        ' entry 258. If the theme file has no STYLE258, the markers get whatever that slot already
        ' held.
        SendMessage(sci, 2041, 30, ForeArray(258))
        SendMessage(sci, SCI_MARKERSETBACK, 30, BackArray(258))
        SendMessage(sci, 2041, 31, ForeArray(258))
        SendMessage(sci, SCI_MARKERSETBACK, 31, BackArray(258))

        SendMessage(sci, SCI_MARKERSETBACK, 27, BackArray(258))
        SendMessage(sci, SCI_MARKERSETBACK, 29, BackArray(258))
        SendMessage(sci, SCI_MARKERSETBACK, 28, BackArray(258))

        SendMessage(sci, 2041, 31, ForeArray(258))
        SendMessage(sci, 2041, 27, ForeArray(258))
        SendMessage(sci, 2041, 29, ForeArray(258))
        SendMessage(sci, 2041, 28, ForeArray(258))

        SendMessage(sci, SCI_MARKERSETBACK, 26, BackArray(258))
        SendMessage(sci, 2041, 26, ForeArray(258))
        SendMessage(sci, SCI_MARKERSETBACK, 25, BackArray(258))
        SendMessage(sci, 2041, 25, ForeArray(258))
    End Sub

    ''' <summary>
    ''' Adds one item for each subfolder of the web root, then the fixed separator and command
    ''' items. The items are appended to whatever the dropdown already holds, because nothing is
    ''' cleared first.
    ''' </summary>
    Sub ListProjects()
        Dim i As Integer
        Dim WWWPath As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "WWWPath", Nothing)
        ' A missing registry value compares equal to "" in VB, so the default root is used.
        If WWWPath = "" Then WWWPath = "C:\www"
        i = 0
        Dim rowItem As ToolStripItem
        ' The folder is listed only when the path ends with \www and exists. Otherwise only the
        ' fixed commands appear.
        If WWWPath.EndsWith("\www") And IO.Directory.Exists(WWWPath) Then
            Dim di As New IO.DirectoryInfo(WWWPath)
            Dim diar1 As IO.DirectoryInfo() = di.GetDirectories()
            Dim dra As IO.DirectoryInfo
            For Each dra In diar1
                i += 1
                rowItem = ToolStripSplitStart.DropDownItems.Add(dra.Name, Nothing, _
                          New EventHandler(AddressOf Projects))
            Next
        End If
        rowItem = ToolStripSplitStart.DropDownItems.Add("-", Nothing, _
                  New EventHandler(AddressOf Projects))
        rowItem = ToolStripSplitStart.DropDownItems.Add("Access Localhost", Nothing, _
                 New EventHandler(AddressOf Projects))
        rowItem = ToolStripSplitStart.DropDownItems.Add("phpMyAdmin", Nothing, _
                 New EventHandler(AddressOf Projects))
        rowItem = ToolStripSplitStart.DropDownItems.Add("-", Nothing, _
                 New EventHandler(AddressOf Projects))

        rowItem = ToolStripSplitStart.DropDownItems.Add("Edit php.ini", Nothing, _
                 New EventHandler(AddressOf Projects))

        rowItem = ToolStripSplitStart.DropDownItems.Add("Change Web Root Path", Nothing, _
                 New EventHandler(AddressOf Projects))
        rowItem = ToolStripSplitStart.DropDownItems.Add("Restart Apache", Nothing, _
                   New EventHandler(AddressOf Projects))

    End Sub
    Sub Projects(sender As Object, e As EventArgs)
        If sender.ToString = "phpMyAdmin" Then
            Process.Start("http://localhost/phpmyadmin")
            Return
        End If
        If sender.ToString = "Access Localhost" Then
            Process.Start("http://localhost")
            Return
        End If
        If sender.ToString = "Edit php.ini" Then
            FileOpen(AppPath + "\server\php\php.ini")
            Return
        End If
        If sender.ToString = "Change Web Root Path" Then
            ' The form is hidden first so that Show re-displays it owned by this window.
            PHPServerPath.Visible = False
            PHPServerPath.Show(Me)
            Return
        End If

        If sender.ToString = "Restart Apache" Then

            ' The restart helper runs hidden from a fixed path, only if that file exists. Nothing
            ' waits for it to finish, and the method returns whether or not it ran.
            If System.IO.File.Exists("C:\Mirevik\E++\server\xampp_restart.exe") Then

                Dim AdobeReaderProcess As System.Diagnostics.Process
                Dim AdobeReaderStartInfo As System.Diagnostics.ProcessStartInfo
                AdobeReaderStartInfo = New System.Diagnostics.ProcessStartInfo()
                AdobeReaderStartInfo.FileName = "C:\Mirevik\E++\server\xampp_restart.exe"
                AdobeReaderStartInfo.WindowStyle = System.Diagnostics.ProcessWindowStyle.Hidden
                AdobeReaderProcess = System.Diagnostics.Process.Start(AdobeReaderStartInfo)
            End If
            Return
        End If

        Process.Start("http://localhost/" & sender.ToString())
    End Sub
    ''' <summary>
    ''' Rebuilds the theme menu from the *.xml files in the theme folder. GetFiles throws if that
    ''' folder is missing.
    ''' </summary>
    Sub ListThemes()
        ToolStripDropDownTheme.DropDownItems.Clear()
        Dim k As Integer = 0
        Dim di As New IO.DirectoryInfo(AppPath + "\theme")
        Dim fi1() As System.IO.FileInfo = di.GetFiles("*.xml")
        Dim dra As IO.FileInfo
        For Each dra In fi1
            k += 1
            ' Replace removes every ".xml" in the name, not just the last one. Themes appends
            ' ".xml" back to form the file name.
            Dim t As String = dra.Name.Replace(".xml", "")
            Dim rowItem As ToolStripItem = ToolStripDropDownTheme.DropDownItems.Add(t, Nothing,
           New EventHandler(AddressOf Themes))
        Next

        ' The separator and the Style Configurator entry are added only when at least one theme
        ' file was listed.
        If k >= 1 Then
            Dim rowItem As ToolStripItem = ToolStripDropDownTheme.DropDownItems.Add("-", Nothing,
                               New EventHandler(AddressOf Themes))
            rowItem = ToolStripDropDownTheme.DropDownItems.Add("Style Configurator...", Nothing,
                              New EventHandler(AddressOf Themes))
        Else

        End If
    End Sub
    ''' <summary>
    ''' A theme caption is saved to the registry before LoadTheme runs, because LoadTheme reads the
    ''' name back from the registry. Highlight then re-applies styling with the new arrays.
    ''' </summary>
    Sub Themes(sender As Object, e As EventArgs)


        If sender.ToString = "Style Configurator..." Then
            Style.Visible = False
            Style.Show(Me)
            Return
        End If

        My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp\Theme")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "Theme", sender.ToString + ".xml")
        LoadTheme()
        Highlight("", "")
    End Sub
    ''' <summary>
    ''' With ListScripts False, this saves the current selection as a snippet and then refreshes the
    ''' menu. With ListScripts True, it only rebuilds the snippet menu.
    ''' </summary>
    Sub SaveSnippet(Optional ListScripts As Boolean = False)
        ' This local shadows the form's AppPath and holds the snippet name. The snippet folder is
        ' reached through FormMain.AppPath.
        Dim AppPath As String
        If ListScripts = False Then
            Dim FileString As String = GetSelText()
            If FileString = "" Then
                MsgBox("Please Select Snippet Code")
                Return
            End If

            AppPath = InputBox("Enter Snippet Name")
            ' The regex strips the listed symbol characters from the name, so "my<snip>!" becomes
            ' "mysnip". A cancelled InputBox or a name made only of these symbols leaves "", and
            ' then nothing is saved and the menu is not rebuilt.
            Dim matchSOL As New Regex("[\~\!\@\#\$\%\^\&\(\)\+\=\{\}\[\]\<\>]*", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            AppPath = matchSOL.Replace(AppPath, "")
            If Not AppPath = "" Then
                FileSaveEncoding(FormMain.AppPath + "\snippet\" + AppPath + ".s", FileString, "UTF-8 without BOM")
            End If
        End If
        If ListScripts = True Or Not AppPath = "" Then
            ToolStripDropDownSnippet.DropDownItems.Clear()
            Dim k As Integer = 0
            Dim di As New IO.DirectoryInfo(FormMain.AppPath + "\snippet")
            Dim fi1() As System.IO.FileInfo = di.GetFiles("*.s")
            Dim dra As IO.FileInfo
            For Each dra In fi1
                k += 1
                ' The trailing ".s" is removed, and Snippets appends one back. A name like
                ' "a.sql.s" lists as "a.sql".
                Dim t As String = Path.GetFileNameWithoutExtension(dra.Name)
                Dim rowItem As ToolStripItem = ToolStripDropDownSnippet.DropDownItems.Add(t, Nothing,
               New EventHandler(AddressOf Snippets))
            Next

            ' With snippets present, the menu ends with a separator, Save and Manage. With none,
            ' it shows only Save.
            If k >= 1 Then
                Dim rowItem As ToolStripItem = ToolStripDropDownSnippet.DropDownItems.Add("-", Nothing,
                                   New EventHandler(AddressOf Snippets))
                rowItem = ToolStripDropDownSnippet.DropDownItems.Add("Save Snippet...", Nothing,
                                  New EventHandler(AddressOf Snippets))
                rowItem = ToolStripDropDownSnippet.DropDownItems.Add("Manage Snippets", Nothing,
                                  New EventHandler(AddressOf Snippets))
            Else
                Dim rowItem As ToolStripItem = ToolStripDropDownSnippet.DropDownItems.Add("Save Snippet...", Nothing,
                                   New EventHandler(AddressOf Snippets))
            End If
        End If

    End Sub
    ''' <summary>
    ''' Dispatches on the caption: Save prompts for a new snippet, Manage opens the explorer panel
    ''' on the snippet folder, and any other caption is read as a snippet name.
    ''' </summary>
    Sub Snippets(sender As Object, e As EventArgs)

        If sender.ToString = "Save Snippet..." Then
            SaveSnippet()
            Return
        End If

        If sender.ToString = "Manage Snippets" Then
            Dim FolderPath As String = FormMain.AppPath + "\snippet"
            If Not System.IO.Directory.Exists(FolderPath) Then Return
            ExplorerToolStripMenuItem_Click(Nothing, Nothing)
            ExpTree1.StartUpDirectory = ExpTreeLib.ExpTree.StartDir.MyComputer
            ExpTree1.ExpandANode(FolderPath)
            Return
        End If

        ' The local FileString holds the path, while Me.FileString receives the decoded content.
        ' The content is inserted at the caret position read just before the insert.
        Dim FileString As String = FormMain.AppPath + "\snippet\" + sender.ToString + ".s"
        If Not System.IO.File.Exists(FileString) Then Return
        Dim FileCharset As String = DetectFileEncoding(FileString)
        Me.FileString = FileOpenEncoding(FileString, FileCharset)
        Dim pos As Integer = SendMessage(sci, Constant.SCI_GETCURRENTPOS, 0, 0)
        SendMessageString(sci, Constant.SCI_INSERTTEXT, pos, Me.FileString)

    End Sub
    ''' <summary>
    ''' Rebuilds the recent-file list with FileName first when it exists, then older entries that
    ''' still exist and aren't already listed. The list is saved to the registry and re-creates the
    ''' numbered menu.
    ''' </summary>
    Sub SaveRecentFiles(FileName As String)
        Dim i As Integer
        Dim RecentFilesList As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "RecentFiles", Nothing)
        ' The method does nothing only when the file name and the stored list are both empty.
        If (Not FileName = "" Or Not RecentFilesList = "") Then

            Dim s() As String = Split(RecentFilesList, "|")
            RecentFilesList = ""
            If System.IO.File.Exists(FileName) Then RecentFilesList = FileName
            For Each s1 As String In s
                If System.IO.File.Exists(s1) Then
                    ' An entry is skipped when it already appears as a whole path in the joined
                    ' list. This is a case-sensitive comparison.
                    If Array.IndexOf(Split(RecentFilesList, "|"), s1) < 0 Then
                        If RecentFilesList = "" Then
                            RecentFilesList = s1
                        Else
                            ' i counts entries appended after the first one, so the loop stops at
                            ' 15 entries in all. If FileName doesn't exist, the first surviving
                            ' old entry takes the first place without counting.
                            i += 1
                            RecentFilesList = RecentFilesList + "|" + s1
                            If i = 14 Then Exit For
                        End If
                    End If
                End If
            Next
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "RecentFiles", RecentFilesList)
            s = Split(RecentFilesList, "|")
            i = 0
            RecentFilesToolStripMenuItem.DropDownItems.Clear()
            For Each s1 As String In s
                i += 1
                ' Captions are numbered from 1 in list order, e.g. "1: C:\a.php".
                Dim rowItem As ToolStripItem = RecentFilesToolStripMenuItem.DropDownItems.Add(i.ToString + ": " + s1, Nothing,
                                    New EventHandler(AddressOf RecentFiles))
            Next
            Dim rowItem1 As ToolStripItem = RecentFilesToolStripMenuItem.DropDownItems.Add("-", Nothing,
                                   New EventHandler(AddressOf RecentFiles))
            rowItem1 = RecentFilesToolStripMenuItem.DropDownItems.Add("Open All Recent Files", Nothing,
                                            New EventHandler(AddressOf RecentFiles))
            rowItem1 = RecentFilesToolStripMenuItem.DropDownItems.Add("Empty Recent Files List", Nothing,
                                              New EventHandler(AddressOf RecentFiles))

        End If

    End Sub
    ''' <summary>
    ''' Moves the search term to the front of the stored history and refills both the Find and
    ''' Replace What combo boxes.
    ''' </summary>
    Sub SaveFindWhat(FindWhatString As String)
        ' Under Option Compare Text this test ignores case, so "Foo" right after "foo" leaves the
        ' history and the combos untouched.
        If LastFindWhatString = FindWhatString Then
            LastFindWhatString = FindWhatString
            Exit Sub
        End If
        LastFindWhatString = FindWhatString
        Dim i As Integer
        Dim RecentFiles As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "FindWhat", Nothing)
        Dim s() As String = Split(RecentFiles, "|")
        ' An empty term writes nothing, and the combos are refilled from the stored list as it
        ' stands.
        If Not FindWhatString = "" Then
            If RecentFiles = "" Then
                RecentFiles = FindWhatString
            Else
                RecentFiles = FindWhatString
                For Each s1 As String In s
                    ' This is a case-sensitive test against each whole term already in the list.
                    ' An old empty entry is always dropped.
                    If s1 <> "" AndAlso Array.IndexOf(Split(RecentFiles, "|"), s1) < 0 Then
                        i += 1
                        RecentFiles = RecentFiles + "|" + s1
                        ' i counts older terms kept after the new one, so the history holds at
                        ' most 20 terms.
                        If i = 19 Then Exit For
                    End If
                Next
            End If
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "FindWhat", RecentFiles)
        End If

        s = Split(RecentFiles, "|")
        i = 0
        Find.FindWhat.Items.Clear()
        Find.ReplaceWhat.Items.Clear()

        For Each s1 As String In s
            i += 1
            Find.FindWhat.Items.Add(s1)
            Find.ReplaceWhat.Items.Add(s1)
        Next
    End Sub

    ''' <summary>
    ''' Works like SaveFindWhat but keeps the ReplaceWith history and fills only the Replace With
    ''' combo.
    ''' </summary>
    Sub SaveReplaceWith(ReplaceWithString As String)
        Try
            ' WM_NOTIFY is zeroed while the combo is rebuilt. Finally restores &H4E on every exit,
            ' including the early Exit Sub and errors, which are shown tagged [14].
            WM_NOTIFY = 0
            If LastReplaceWithString = ReplaceWithString Then
                LastReplaceWithString = ReplaceWithString
                Exit Sub
            End If
            Dim i As Integer
            Dim RecentFiles As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "ReplaceWith", Nothing)
            Dim s() As String = Split(RecentFiles, "|")

            If Not ReplaceWithString = "" Then
                If RecentFiles = "" Then
                    RecentFiles = ReplaceWithString
                Else
                    RecentFiles = ReplaceWithString
                    For Each s1 As String In s
                        If s1 <> "" AndAlso Array.IndexOf(Split(RecentFiles, "|"), s1) < 0 Then
                            i += 1
                            RecentFiles = RecentFiles + "|" + s1
                            If i = 19 Then Exit For
                        End If
                    Next

                End If
                My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp")
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "ReplaceWith", RecentFiles)
            End If
            s = Split(RecentFiles, "|")
            i = 0
            Find.ReplaceWith.Items.Clear()

            For Each s1 As String In s
                i += 1
                Find.ReplaceWith.Items.Add(s1)
            Next
        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [14]")
        Finally
            WM_NOTIFY = &H4E
        End Try

    End Sub

    ''' <summary>
    ''' Searches from the selection toward the end of the text, or toward the start when Search Up
    ''' is checked. It selects the hit and then highlights the other visible occurrences. It returns
    ''' True on a hit by assigning to the function name.
    ''' </summary>
    Function SearchFind(FindWhat As String) As Boolean
        Dim FindDown As Boolean = False
        Dim Loc As Boolean = False
        If FindWhat = "" Then

            Return False
        End If

        ' Match case adds 4 and whole word adds 2. Regular expressions add both 2097152 and
        ' 4194304.
        Dim Flags As Long = 0
        If Find.FindMatchCase.Checked = True Then
            Flags = Flags Or 4
        End If
        If Loc Then
            Flags = Flags Or 1048576
        End If
        If Find.FindMatchWholeWord.Checked = True Then
            Flags = Flags Or 2
        End If
        Dim Start, lngStartPos, lngEndPos As Long
        If Find.FindUseRegularExpressions.Checked = True Then
            Flags = Flags Or 2097152
            Flags = Flags Or 4194304
        End If

        SendMessage(sci, SCI_SETSEARCHFLAGS, Flags, 0)
        If FindDown = True Then
            lngStartPos = SendMessage(sci, SCI_GETSELECTIONSTART, 0, 0)
            lngEndPos = SendMessage(sci, SCI_GETSELECTIONEND, 0, 0)
        Else
            ' A forward search targets from the selection end to the text length. With a
            ' 100-character text and the selection at 10–15, that is 15..100. Upward, the target
            ' runs from the selection start back to 0.
            If Find.FindSearchUp.Checked = False Then
                lngStartPos = SendMessage(sci, SCI_GETSELECTIONEND, 0, 0)
                lngEndPos = SendMessage(sci, Constant.SCI_GETTEXTLENGTH, 0, 0)
            Else
                lngStartPos = SendMessage(sci, SCI_GETSELECTIONSTART, 0, 0)
                lngEndPos = 0
            End If
        End If

        SendMessage(sci, Constant.SCI_SETTARGETSTART, lngStartPos, 0)
        SendMessage(sci, Constant.SCI_SETTARGETEND, lngEndPos, 0)

        Start = SendMessageString(sci, SCI_SEARCHINTARGET, FindWhat.Length, FindWhat)
        If Start > -1 Then
            lngStartPos = SendMessage(sci, Constant.SCI_GETTARGETSTART, 0, 0)
            lngEndPos = SendMessage(sci, Constant.SCI_GETTARGETEND, 0, 0)
            SendMessage(sci, Constant.SCI_SETSEL, lngStartPos, lngEndPos)
        Else
            ' Wrap-around repeats the search over the whole text in the same direction, for
            ' example 0..100 forward or 100..0 upward.
            If Find.FindWrapAround.Checked = True Then
                If Find.FindSearchUp.Checked = False Then
                    lngStartPos = 0
                    lngEndPos = SendMessage(sci, Constant.SCI_GETTEXTLENGTH, 0, 0)
                Else
                    lngStartPos = SendMessage(sci, Constant.SCI_GETTEXTLENGTH, 0, 0)
                    lngEndPos = 0
                End If
                SendMessage(sci, Constant.SCI_SETTARGETSTART, lngStartPos, 0)
                SendMessage(sci, Constant.SCI_SETTARGETEND, lngEndPos, 0)
                Start = SendMessageString(sci, SCI_SEARCHINTARGET, FindWhat.Length, FindWhat)
                If Start > -1 Then
                    lngStartPos = SendMessage(sci, Constant.SCI_GETTARGETSTART, 0, 0)
                    lngEndPos = SendMessage(sci, Constant.SCI_GETTARGETEND, 0, 0)
                    SendMessage(sci, Constant.SCI_SETSEL, lngStartPos, lngEndPos)
                End If
            End If
        End If

        ' On a hit, ReplaceStore takes the selected match text for a later replace. SearchFindAll
        ' with Count False then marks the same word wherever it appears in the visible lines.
        If Start > -1 Then
            SearchFind = True
            ReplaceStore = GetSelText()
            SearchFindAll(FindWhat, False)
        Else
            ' On a miss, ReplaceStore is emptied and focus goes back to the editor. DisableButtons
            ' runs in both cases.
            SearchFind = False
            MsgBox("The following specified text was not found:" & vbCr & FindWhat, MsgBoxStyle.Information, "Find")
            ReplaceStore = ""
            Me.Focus()
            SetFocus(sci)
        End If
        Find.DisableButtons(0)
    End Function

    ''' <summary>
    ''' With Count True, it counts every match in the document, highlights each one, optionally
    ''' marks its line, and reports the total. With Count False, it only highlights matches in the
    ''' visible lines, and only when FindWhat contains a word character.
    ''' </summary>
    Function SearchFindAll(FindWhat As String, Optional Count As Boolean = True) As Boolean


        Try
            WM_NOTIFY = 0
            If Not Count Then
                Dim r As Regex = New Regex("([a-zA-Z0-9_]+)")
                Dim m As Match = r.Match(FindWhat)
                If Not m.Success Then
                    ' A term with no letter, digit or underscore, such as "+=", clears the
                    ' indicator range and highlights nothing.
                    SendMessage(sci, SCI_INDICATORCLEARRANGE, 0, CharsNoLabel.Text)
                    WM_NOTIFY = &H4E
                    Return False
                End If
            End If

            Dim Start As Integer
            Start = 0

            If FindWhat = "" Then
                WM_NOTIFY = &H4E
                Exit Function
            End If


            Dim Flags As Long = 0

            ' Highlight mode always forces match case and whole word, whatever the checkboxes say.
            If Find.FindMatchCase.Checked = True Or Not Count Then
                Flags = Flags Or 4
            End If
            If Find.FindMatchWholeWord.Checked = True Or Not Count Then
                Flags = Flags Or 2
            End If
            If Find.FindUseRegularExpressions.Checked = True Then
                Flags = Flags Or 2097152
                Flags = Flags Or 4194304
            End If
            SendMessage(sci, SCI_SETSEARCHFLAGS, Flags, 0)

            ' The loop runs until a search fails. OccurrencesNo being zero means the first pass.
            For j = 1 To 999999999
                Dim pos As Integer
                Dim AtEnd As Boolean = False

                ' Each pass after the first highlights the match left in the target by the
                ' previous search. In Count mode with Mark Line checked, it also adds marker 2 on
                ' that match's line.
                If Not OccurrencesNo = 0 Then
                    Dim lngStartPos As Long = SendMessage(sci, Constant.SCI_GETTARGETSTART, 0, 0)
                    Dim lngEndPos As Long = SendMessage(sci, Constant.SCI_GETTARGETEND, 0, 0)
                    SendMessage(sci, SCI_INDICATORFILLRANGE, lngStartPos, (lngEndPos - lngStartPos))
                    pos = SendMessage(sci, SCI_LINEFROMPOSITION, lngStartPos, 0)
                    If Find.CheckBoxMarkLine.Checked = True And Count = True Then SendMessage(sci, SCI_MARKERADD, pos, 2)
                End If

                If OccurrencesNo = 0 Then
                    If Not Count Then
                        ' The highlight range starts at the position given by message 2167 for the
                        ' first visible line and ends at the one for LinesOnScreen+1 lines further
                        ' down. If that end falls before the start, the search runs to 999999999.
                        Start = SendMessage(sci, SCI_GETFIRSTVISIBLELINE, 0, 0)
                        SearchFromPos = SendMessage(sci, 2167, Start, 0)
                        SearchToPos = SendMessage(sci, 2167, Start + LinesOnScreen + 1, 0)
                        If SearchToPos < SearchFromPos Then SearchToPos = 999999999
                        SendMessage(sci, Constant.SCI_SETTARGETSTART, SearchFromPos, 0)
                        SendMessage(sci, Constant.SCI_SETTARGETEND, SearchToPos, 0)
                    Else
                        ' Count mode searches from 0 to 999999999, which covers the whole text.
                        SearchToPos = 999999999
                        SendMessage(sci, Constant.SCI_SETTARGETSTART, 0, 0)
                        SendMessage(sci, Constant.SCI_SETTARGETEND, SearchToPos, 0)
                    End If
                Else
                    ' Later passes resume at the previous match's end and keep the same end limit.
                    Dim Temp As Integer = SendMessage(sci, SCI_GETTARGETEND, 0, 0)
                    ' After an empty match the next search starts one character later. An empty
                    ' match at the end of the text is the last one.
                    If Temp = SendMessage(sci, Constant.SCI_GETTARGETSTART, 0, 0) Then
                        AtEnd = StepPastEmptyMatch(Temp)
                    End If
                    SendMessage(sci, Constant.SCI_SETTARGETSTART, Temp, 0)
                    SendMessage(sci, Constant.SCI_SETTARGETEND, SearchToPos, 0)
                End If

                Start = SendMessageString(sci, SCI_SEARCHINTARGET, FindWhat.Length, FindWhat)
                If AtEnd Then Start = -1

                If Not Start = -1 Then
                    OccurrencesNo = OccurrencesNo + 1
                Else
                    ' If nothing matched at all, the indicator is cleared over a length taken from
                    ' CharsNoLabel's text. Count mode reports the total here, e.g. "3 Match(es)
                    ' Occurrence(s)".
                    If OccurrencesNo = 0 Then SendMessage(sci, SCI_INDICATORCLEARRANGE, 0, CharsNoLabel.Text)
                    If Count = True Then
                        MessageBox.Show(OccurrencesNo.ToString + " Match(es) Occurrence(s)", "Match", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Me.Focus()
                        SetFocus(sci)
                    End If
                    Exit For
                End If
            Next
            ' The counter is reset here so that the next call starts with a fresh first pass.
            OccurrencesNo = 0
            Find.DisableButtons(0)
        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [15]")
        Finally
            WM_NOTIFY = &H4E
        End Try

    End Function

End Class
