' Opens, closes, saves and deletes the editor's documents, one per tab, where a tab's Name holds
' its Scintilla document pointer and its ToolTipText holds the file path, empty for a buffer never
' saved. Every close path runs through FileClose, which asks about modified tabs (ImageIndex 1)
' and reports through the shared SaveDone and CancelDone flags that FileSave, FileSaveEncoding and
' the bulk-close loops read. Opening goes DetectFileEncoding, then FileOpenEncoding, then a fresh
' Scintilla document and SaveStamp; saving goes GetFileEncoding, then FileSaveEncoding. Most entry
' points set WM_NOTIFY to 0 and stop TimerFileStamp while working, then restore 78 and re-enable
' the timer. Option Compare Text makes every = string comparison here case-insensitive, so
' "C:\A.php" and "c:\a.php" count as the same path.
Option Compare Text

Imports System.IO
Imports System.Text.Encoding
Imports System.Text.RegularExpressions
Imports Mirevik.Constant

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes the selected tab, but the last remaining tab is never removed: that case jumps to
    ''' FileCloseDone, which blanks it through ResetEditor instead. On Yes with a save that wrote
    ''' nothing, or on Cancel, the tab stays and control falls through to the refresh calls.
    ''' </summary>
    Public Sub FileClose()
        WM_NOTIFY = 0 'Disable Folding Block Collapsed ChangeState
        TimerFileStamp.Enabled = False 'Disable
        SavePos()
        ' ImageIndex 1 marks a modified tab, as TabToSpace and FileOpenWebPage set it; anything
        ' else closes without a prompt.
        If TabControl1.SelectedTab.ImageIndex = 1 Then
            SaveRecentFiles(TabControl1.SelectedTab.ToolTipText)
            Dim reply = MessageBox.Show("Save File " & Chr(34) & TabControl1.SelectedTab.Text & Chr(34) & "?", "Save", _
                                        MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If reply = Windows.Forms.DialogResult.Yes Then
                FileSave()
                ' FileSave sets SaveDone to 0 and FileSaveEncoding sets it to 1 on a real write,
                ' so the tab is closed only after one.
                If SaveDone = 1 Then
                    If TabControl1.TabPages.Count = 1 Then GoTo FileCloseDone
                    TabControl1.Controls.Remove(TabControl1.SelectedTab)
                    ' Each place in this file that removes or selects a tab follows it with this
                    ' call, passing Nothing for both arguments.
                    TabControl1_MouseDown(Nothing, Nothing)
                End If
            End If
            ' Discarding changes also deletes the recovery file, named by the MD5Hash of the path,
            ' or of the tab caption for an unsaved buffer; only the caption form is trimmed.
            If reply = Windows.Forms.DialogResult.No Then
                If Not TabControl1.SelectedTab.ToolTipText = "" Then
                    RemoveStamp(TabControl1.SelectedTab.ToolTipText)
                    File.Delete(AppPath & "\recovery\" & MD5Hash(TabControl1.SelectedTab.ToolTipText))
                Else
                    RemoveStamp(TabControl1.SelectedTab.Text)
                    File.Delete(AppPath & "\recovery\" & Trim(MD5Hash(TabControl1.SelectedTab.Text)))
                End If
                If TabControl1.TabPages.Count = 1 Then GoTo FileCloseDone
                TabControl1.Controls.Remove(TabControl1.SelectedTab)
                TabControl1_MouseDown(Nothing, Nothing)
            End If
            ' CancelDone = 1 is what stops FileCloseAll, FileCloseRightTabs and FileCloseLeftTabs
            ' before their next close.
            If reply = Windows.Forms.DialogResult.Cancel Then
                TimerFileStamp.Enabled = True 'Enable
                CancelDone = 1
            End If
        Else 'not change
            If Not TabControl1.SelectedTab.ToolTipText = "" Then
                RemoveStamp(TabControl1.SelectedTab.ToolTipText)
            Else
                RemoveStamp(TabControl1.SelectedTab.Text)
            End If
            ' An unmodified last tab jumps here before SaveRecentFiles, but FileCloseDone records
            ' it anyway.
            If TabControl1.TabPages.Count = 1 Then GoTo FileCloseDone
            SaveRecentFiles(TabControl1.SelectedTab.ToolTipText)
            TabControl1.Controls.Remove(TabControl1.SelectedTab)
            TabControl1_MouseDown(Nothing, Nothing)
        End If
        UpdateCheckedDocuments()
        UpdateVariables()
        UpdateClasses()
        SaveAllStatus()
        TimerFileStamp.Enabled = True 'Enable
        WM_NOTIFY = 78 'Enable Folding Block Collapsed ChangeState
        Exit Sub
' Reached only when one tab remains; the tab is kept and emptied instead of removed, and
' ResetEditor re-enables the timer.
FileCloseDone:
        SaveRecentFiles(TabControl1.SelectedTab.ToolTipText)
        If TabControl1.TabPages.Count = 1 Then
            ResetEditor()
        End If
        WM_NOTIFY = 78 'Enable Folding Block Collapsed ChangeState
    End Sub
    ''' <summary>
    ''' Turns tab 0 into an empty, unmodified "New 1" and restarts the TabControl1No counter at 1.
    ''' The save point and the emptied undo buffer keep the cleared text from showing as modified
    ''' and keep undo from bringing the old content back.
    ''' </summary>
    Public Sub ResetEditor()
        WM_NOTIFY = 0 'Disable Folding Block Collapsed ChangeState
        TabControl1No = 1
        TabControl1.TabPages(0).Text = "New 1"
        TabControl1.TabPages(0).ToolTipText = ""
        SaveStamp(Nothing, "UTF-8 without BOM", -1)
        SetFormTitle()
        SendMessageString(sci, SCI_SETTEXT, 0, "")
        SendMessage(sci, SCI_SETSAVEPOINT, 0, 0)
        SendMessage(sci, SCI_EMPTYUNDOBUFFER, 0, 0)
        UpdateCheckedDocuments()
        UpdateVariables()
        UpdateClasses()
        TimerFileStamp.Enabled = True 'Enable
        WM_NOTIFY = 78 'Enable Folding Block Collapsed ChangeState
    End Sub
    ''' <summary>
    ''' Closes every tab except the one whose path or caption equals ButFileName; with an empty or
    ''' Nothing ButFileName every tab is closed (the last one is blanked).
    ''' </summary>
    Public Sub FileCloseAll(ByVal ButFileName As String)
        WM_NOTIFY = 0 'Disable Folding Block Collapsed ChangeState
        CancelDone = 0
        SaveFileHistory()
        ' ToList takes a snapshot, because FileClose removes pages from the collection while the
        ' loop runs.
        For Each Item As TabPage In TabControl1.TabPages.Cast(Of TabPage)().ToList()
            ' And binds tighter than Or, so this reads (no path match And no caption match) Or
            ' ButFileName empty. For example, with ButFileName "C:\a.php", a tab whose ToolTipText
            ' is "C:\a.php" is skipped and all others are closed.
            If Not ButFileName = Item.ToolTipText And Not ButFileName = Item.Text Or ButFileName = Nothing Then
                ' Checked before each close, so a Cancel answered in the previous FileClose stops
                ' the loop with the remaining tabs untouched.
                If CancelDone = 1 Then Exit Sub
                Dim Index = TabControl1.TabPages.IndexOf(Item)
                TabControl1.SelectTab(Index)
                TabControl1_MouseDown(Nothing, Nothing)
                FileClose()
            End If
        Next
        WM_NOTIFY = 78 'Enable Folding Block Collapsed ChangeState
    End Sub
    Public Sub FileCloseRightTabs()
        WM_NOTIFY = 0 'Disable Folding Block Collapsed ChangeState
        Dim DoClose = 0
        ' The tab Name holds the document pointer as text; assigning it to an Integer converts it,
        ' and the comparison below converts Item.Name back.
        Dim oldTabFile As Integer = TabControl1.SelectedTab.Name
        CancelDone = 0
        SaveFileHistory()
        For Each Item As TabPage In TabControl1.TabPages.Cast(Of TabPage)().ToList()
            If DoClose = 1 Then
                If CancelDone = 1 Then Exit Sub
                Dim Index As Integer = TabControl1.TabPages.IndexOf(Item)
                TabControl1.SelectTab(Index)
                TabControl1_MouseDown(Nothing, Nothing)
                FileClose()
            End If
            ' The flag is set after the check, so the selected tab itself stays open and only the
            ' tabs to its right are closed.
            If oldTabFile = Item.Name Then DoClose = 1
        Next
        SetPointer(oldTabFile)
        WM_NOTIFY = 78 'Enable Folding Block Collapsed ChangeState
    End Sub
    Public Sub FileCloseLeftTabs()
        WM_NOTIFY = 0 'Disable Folding Block Collapsed ChangeState
        Dim DoClose = 0
        Dim oldTabFile As Integer = TabControl1.SelectedTab.Name
        CancelDone = 0
        SaveFileHistory()
        For Each Item As TabPage In TabControl1.TabPages.Cast(Of TabPage)().ToList()
            ' Stops at the selected tab, so only the tabs to its left are closed.
            If oldTabFile = Item.Name Then Exit For
            If CancelDone = 1 Then Exit Sub
            Dim Index As Integer = TabControl1.TabPages.IndexOf(Item)
            TabControl1.SelectTab(Index)
            TabControl1_MouseDown(Nothing, Nothing)
            FileClose()
        Next
        SetPointer(oldTabFile)
        WM_NOTIFY = 78 'Enable Folding Block Collapsed ChangeState
    End Sub
    ''' <summary>
    ''' Replaces each tab character with four spaces by resetting the whole text, so "\tif" becomes
    ''' "    if". Setting the text does not update the modified mark, so the method sets ImageIndex
    ''' 1 and enables the save controls itself.
    ''' </summary>
    Public Sub TabToSpace()
        FileString = GetText()
        Dim TabPattern = New Regex("\t", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        FileString = TabPattern.Replace(FileString, "    ")
        SendMessageString(sci, SCI_SETTEXT, 0, FileString)
        TabControl1.SelectedTab.ImageIndex = 1
        ToolStripButtonSave.Enabled = True
        MenuFileSave.Enabled = True
        MenuControlSave.Enabled = True
        SaveAllStatus()
    End Sub

    ''' <summary>
    ''' BEGINUNDOACTION and ENDUNDOACTION group every replacement into one undo step.
    ''' </summary>
    Public Sub SpaceToTab()
        SendEditor(SCI_BEGINUNDOACTION, 0, 0)
        SearchReplaceAll("    ", "\t", False, False, True, False, False)
        SendEditor(SCI_ENDUNDOACTION, 0, 0)
    End Sub
    ''' <summary>
    ''' A buffer never saved has no path, so its caption is what FileCloseAll matches against.
    ''' </summary>
    Public Sub FileCloseAllButThis()
        Dim ButFileName As String = TabControl1.SelectedTab.ToolTipText
        If ButFileName = "" Then ButFileName = TabControl1.SelectedTab.Text
        FileCloseAll(ButFileName)
    End Sub

    ''' <summary>
    ''' With no FileName, the selected tab's file is deleted and the prompt warns that the tab
    ''' closes. A named file also closes the tab when it is the selected tab's path. An unsaved tab
    ''' has an empty path, so File.Exists fails and nothing happens.
    ''' </summary>
    Public Sub FileDelete(Optional FileName As String = "")
        Dim reply As Integer
        If FileName = "" Then
            FileName = TabControl1.SelectedTab.ToolTipText
            reply = MessageBox.Show("This file " & Chr(34) & FileName & Chr(34) & Chr(13) & "will be deleted from your disk and this document will be close." _
                                    & Chr(13) & "Continue?", "Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        Else
            reply = MessageBox.Show("This file " & Chr(34) & FileName & Chr(34) & Chr(13) & "will be deleted from your disk." _
                                    & Chr(13) & "Continue?", "Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        End If
        If reply = Windows.Forms.DialogResult.Yes Then
            If File.Exists(FileName) Then
                ' The file goes to the Recycle Bin with the system's own dialogs shown, and the
                ' stamp for that path is dropped afterwards.
                My.Computer.FileSystem.DeleteFile(FileName, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
                RemoveStamp(FileName)
                If FileName = TabControl1.SelectedTab.ToolTipText Then
                    TabControl1.Controls.Remove(TabControl1.SelectedTab)
                    TabControl1_MouseDown(Nothing, Nothing)
                End If
                ' The explorer tree is re-expanded at the deleted file's folder so the listing
                ' reflects the removal.
                Dim DeletedFile As New System.IO.FileInfo(FileName)
                Dim DirectoryName As String = DeletedFile.Directory.ToString()
                If Directory.Exists(DirectoryName) Then
                    ExpTree1.StartUpDirectory = ExpTreeLib.ExpTree.StartDir.MyComputer
                    ExpTree1.ExpandANode(DirectoryName)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens FileName, or the file the user picks when it is empty; FilterIndex 2 preselects "All
    ''' files". Cancelling the dialog leaves FileName empty, so only the title and list refreshes
    ''' run.
    ''' </summary>
    Public Sub FileOpen(ByVal FileName As String)
        Dim FileEncoding As String
        TimerFileStamp.Enabled = False 'Disable Thread
        WM_NOTIFY = 0 'Disable Folding Block Collapsed ChangeState
        If FileName = "" Then
            OpenFileDialog1.Title = "Please Select a File"
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Filter = "PHP files (*.php)|*.php|All files|*.*"
            OpenFileDialog1.FilterIndex = 2
            OpenFileDialog1.RestoreDirectory = True
            OpenFileDialog1.ShowDialog()
            FileName = OpenFileDialog1.FileName
        End If

        If Not FileName = "" Then
            Dim FileShortName As New System.IO.FileInfo(FileName)
            'File Encoding
            FileEncoding = DetectFileEncoding(FileName)
            ' The file is read before the open-tab scan, so a file that is already open is still
            ' read once.
            FileString = FileOpenEncoding(FileName, FileEncoding)
            'Scan Opened File
            For Each Item As TabPage In TabControl1.TabPages
                If Item.ToolTipText = FileName Then
                    Dim Tag As Integer = Item.Name
                    Dim Index = TabControl1.TabPages.IndexOf(Item)
                    TabControl1.SelectTab(Index)
                    TabControl1_MouseDown(Nothing, Nothing)
                    RestorePos()
                    TimerFileStamp.Enabled = True 'Enable Thread
                    Debug()
                    Exit Sub
                End If
            Next
            ' The page is captioned "New" only so the loop below can find it; the loop then
            ' renames it to the file's short name.
            TabControl1.TabPages.Add("New")
            Dim TabControl1NoIndex = TabControl1.TabPages.Count - 1

            For Each Item As TabPage In TabControl1.TabPages
                If Item.Text = "New" Then
                    TabControl1.SelectTab(TabControl1NoIndex)
                    Item.Width = Me.Width
                    Item.Height = Me.Height
                    ' The current document gets an extra reference so it survives when
                    ' SCI_SETDOCPOINTER switches the editor away from it. The new document's
                    ' pointer goes into the tab Name, which FileSave compares with the editor's
                    ' current document before writing.
                    Pointer = SendMessage(sci, SCI_GETDOCPOINTER, 0, 0)
                    SendMessage(sci, SCI_ADDREFDOCUMENT, 0, Pointer)
                    Pointer = SendMessage(sci, SCI_CREATEDOCUMENT, 0, 0)
                    Item.Name = Pointer
                    TabControl1.TabPages(TabControl1NoIndex).Text = FileShortName.Name
                    TabControl1.TabPages(TabControl1NoIndex).Name = Pointer
                    TabControl1.TabPages(TabControl1NoIndex).ToolTipText = FileName

                    SendMessage(sci, SCI_SETDOCPOINTER, 0, Pointer)
                    SendMessageString(sci, SCI_SETTEXT, 0, FileString)
                    ' The encoding is recorded before the save point and undo reset, so the
                    ' freshly loaded text counts as unmodified and cannot be undone away.
                    SaveStamp(FileName, FileEncoding, -1)
                    SendMessage(sci, SCI_SETSAVEPOINT, 0, 0)
                    SendMessage(sci, SCI_EMPTYUNDOBUFFER, 0, 0)
                    CheckRecovery()
                End If
            Next
            RestorePos()
            Highlight("", "")
            If My.Forms.Preferences.EnableAutoRunDebug.Checked Then
                Debug()
            End If
            TimerFileStamp.Enabled = True 'Enable Thread
        End If
        SetFormTitle()
        UpdateCheckedDocuments()
        UpdateVariables()
        UpdateClasses()
        WM_NOTIFY = 78 'Enable Folding Block Collapsed ChangeState
    End Sub
    Public Sub FileOpenWebPage(ByVal Url As String, Optional ByVal TabFileName As String = "")
        Try
            Dim strContent As String

            If Url.StartsWith("http://") = False And Url.StartsWith("https://") = False Then
                Url = "http://" & Url
            End If

            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create(Url)
            Dim resp As System.Net.WebResponse = req.GetResponse
            Dim reader As New System.IO.StreamReader(resp.GetResponseStream)
            strContent = reader.ReadToEnd
            ' The literal "[*(AND)*]" in the response becomes "&".
            strContent = strContent.Replace("[*(AND)*]", "&")
            TabControl1.TabPages.Add("New")
            Dim TabControl1NoIndex = TabControl1.TabPages.Count - 1
            TabControl1No = TabControl1No + 1
            For Each Item As TabPage In TabControl1.TabPages
                If Item.Text = "New" Then
                    If TabFileName = "" Then
                        TabFileName = Url.Replace("http://", "")
                        TabFileName = TabFileName.Replace("/", "-")
                    End If
                    TabControl1.TabPages(TabControl1NoIndex).Text = TabFileName
                    TabControl1.SelectTab(TabControl1NoIndex)
                    Item.Width = Me.Width
                    Item.Height = Me.Height
                    Pointer = SendMessage(sci, SCI_GETDOCPOINTER, 0, 0)
                    SendMessage(sci, SCI_ADDREFDOCUMENT, 0, Pointer)
                    Pointer = SendMessage(sci, SCI_CREATEDOCUMENT, 0, 0)
                    Item.Name = Pointer
                    TabControl1.TabPages(TabControl1NoIndex).Name = Pointer
                    SendMessage(sci, SCI_SETDOCPOINTER, 0, Pointer)
                    SendMessageString(sci, SCI_SETTEXT, 0, strContent)
                    TabControl1.SelectedTab.ImageIndex = 1
                    ToolStripButtonSave.Enabled = True
                    MenuFileSave.Enabled = True
                    MenuControlSave.Enabled = True
                    SaveAllStatus()
                    ' The new tab has no ToolTipText, so the stamp is taken under the empty path
                    ' with "UTF-8 without BOM".
                    SaveStamp(TabControl1.SelectedTab.ToolTipText, "UTF-8 without BOM", -1)
                    SetFormTitle()
                    Highlight("", "")
                End If
            Next
            UpdateCheckedDocuments()
            UpdateVariables()
            UpdateClasses()
        Catch ex As Exception
            MsgBox("Can not access web page")
        Finally
            WM_NOTIFY = 78 'Enable Folding Block Collapsed ChangeState
        End Try
    End Sub

    ''' <summary>
    ''' Reads the file with the reader matching the encoding name and returns the text, which is
    ''' also left in the shared FileString field. A name matching no branch reads nothing and
    ''' returns whatever FileString already held.
    ''' </summary>
    Public Function FileOpenEncoding(ByVal FileName As String, ByVal FileEncoding As String)
        If FileEncoding = "ANSI" Then
            ' Code page 0 is the system's default ANSI code page.
            Dim sr As New StreamReader(FileName, GetEncoding(0)) 'ANSI
            FileString = sr.ReadToEnd
            ' The text's UTF-8 bytes are decoded with Encoding.Default. ASCII text comes back
            ' unchanged, while "é" (two UTF-8 bytes) becomes two characters when Default is a
            ' single-byte code page. The "UTF-8 without BOM" branch skips this step.
            FileString = [Default].GetString(System.Text.Encoding.Convert([Default], [Default], UTF8.GetBytes(FileString)))
            sr.Close()
        End If

        If FileEncoding = "UTF-8" Then
            Dim sr As New StreamReader(FileName, UTF8)
            FileString = sr.ReadToEnd
            FileString = [Default].GetString(System.Text.Encoding.Convert([Default], [Default], UTF8.GetBytes(FileString)))
            sr.Close()
        End If

        If FileEncoding = "UTF-8 without BOM" Then
            Dim sr As New StreamReader(FileName, [Default])
            FileString = sr.ReadToEnd
            sr.Close()
        End If

        If FileEncoding = "UCS-2 Big Endian" Then
            Dim sr As New StreamReader(FileName, BigEndianUnicode)
            FileString = sr.ReadToEnd
            FileString = [Default].GetString(System.Text.Encoding.Convert([Default], [Default], UTF8.GetBytes(FileString)))
            sr.Close()
        End If


        If FileEncoding = "UCS-2 Little Endian" Then
            Dim sr As New StreamReader(FileName, Unicode)
            FileString = sr.ReadToEnd
            FileString = [Default].GetString(System.Text.Encoding.Convert([Default], [Default], UTF8.GetBytes(FileString)))
            sr.Close()
        End If

        Return FileString

    End Function

    ''' <summary>
    ''' Saves the selected tab, first to its own path or, for a buffer never saved, through a Save
    ''' As dialog. It refuses when the editor's current document is not the one whose pointer the
    ''' tab stores in Name.
    ''' </summary>
    Public Sub FileSave()
        Try
            Dim ReplaceSh As String
            Dim FileExt As String
            ' FileSaveEncoding sets it to 1 once the file is written; FileClose reads it.
            SaveDone = 0

            If Not SendMessage(sci, SCI_GETDOCPOINTER, 0, 0) = TabControl1.SelectedTab.Name Then
                MsgBox("Error , Can not save file . Swap Files")
                Exit Sub
            End If
            WM_NOTIFY = 0 'Disable Folding Block Collapsed ChangeState
            FileString = GetText()
            ReplaceSh = FileString & " "
            If TabControl1.SelectedTab.ToolTipText = "" Then
                SaveFileDialog1.FileName = TabControl1.SelectedTab.Text
                SaveFileDialog1.Title = "Please Select a File"

                ' Contains is ordinal and case-sensitive, so Option Compare Text does not apply
                ' here ("<HTML>" does not match). The first test that hits decides the default
                ' file type, so text with both "#include" and "<html>" gets the C++ list.
                If ReplaceSh.Contains("using namespace std;") = True Or ReplaceSh.Contains("#include") = True Then
                    SaveFileDialog1.Filter = "C++ Files|*.cpp|PHP File|*.php|HTML Files|*.html|TXT Files|*.txt|C++ File|*.cpp|Unix Script File|*.sh"
                ElseIf ReplaceSh.Contains("<html>") = True Or ReplaceSh.Contains("<body>") = True Or ReplaceSh.Contains("<title>") = True Then
                    SaveFileDialog1.Filter = "HTML File|*.html|C++ File|*.cpp|PHP File|*.php|TXT File|*.txt|C++ File|*.cpp|Unix Script File|*.sh"
                ElseIf ReplaceSh.Contains("/bin/bash") = True Then
                    SaveFileDialog1.Filter = "Unix Script File|*.sh|HTML File|*.html|C++ File|*.cpp|PHP File|*.php|TXT File|*.txt|C++ File|*.cpp"
                Else
                    SaveFileDialog1.Filter = "PHP File|*.php|HTML File|*.html|TXT File|*.txt|C++ File|*.cpp|Unix Script File|*.sh"
                End If

                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    TimerFileStamp.Enabled = False 'Disable Thread
                    ' For .sh targets the carriage returns are removed in the editor, and the text
                    ' is read again so the file is written with bare LF line endings.
                    If SaveFileDialog1.FileName.EndsWith(".sh") Then
                        SearchReplaceAll("\r", "", False, False, True, False, False)
                        FileString = GetText()
                    End If
                    ' An unsaved tab's encoding is looked up by its caption, since it has no path
                    ' yet.
                    FileExt = GetFileEncoding(TabControl1.SelectedTab.Text)

                    ' An empty result only warns; FileSaveEncoding then writes nothing and the
                    ' SaveDone check below returns.
                    If FileExt = "" Then
                        MsgBox("Can not get file format.")
                    End If
                    FileSaveEncoding(SaveFileDialog1.FileName, FileString, FileExt)
                    ' Nothing was written: the tab keeps its name and its modified mark.
                    If SaveDone = 0 Then TimerFileStamp.Enabled = True : Exit Sub
                    Dim FileShortName As New System.IO.FileInfo(SaveFileDialog1.FileName)
                    TabControl1.SelectedTab.ToolTipText = SaveFileDialog1.FileName
                    TabControl1.SelectedTab.Text = FileShortName.Name
                    ' The tab is renamed to the chosen path before stamping, so later saves go to
                    ' that path without a dialog.
                    SaveStamp(SaveFileDialog1.FileName, FileExt, -1)
                    TimerFileStamp.Enabled = True 'Enable Thread
                    SendMessage(sci, SCI_SETSAVEPOINT, 0, 0)
                    SetFormTitle()
                    UpdateCheckedDocuments()
                Else
                    SaveDone = 0
                End If
            Else
                TimerFileStamp.Enabled = False 'Disable Thread
                FileExt = GetFileEncoding(TabControl1.SelectedTab.ToolTipText)
                If FileExt = "" Then
                    MsgBox("Can not get file format.")
                End If
                FileSaveEncoding(TabControl1.SelectedTab.ToolTipText, FileString, FileExt)
                If SaveDone = 0 Then TimerFileStamp.Enabled = True : Exit Sub
                SaveStamp(TabControl1.SelectedTab.ToolTipText, FileExt, -1)
                TimerFileStamp.Enabled = True 'Enable Thread
                SendMessage(sci, SCI_SETSAVEPOINT, 0, 0)
                SetFormTitle()
                UpdateCheckedDocuments()

            End If
        Catch ex As Exception
            MessageBox.Show("Please check whether if this file is opened in another program", "Save Failed", MessageBoxButtons.OK)
        Finally
            WM_NOTIFY = 78 'Enable Folding Block Collapsed ChangeState
        End Try
    End Sub

    Public Function FileSaveEncoding(ByVal FileName As String, ByVal FileString As String, ByVal FileEncoding As String) As Boolean
        Try
            WM_NOTIFY = 0 'Disable Folding Block Collapsed ChangeState
            SaveDone = 0
            If FileEncoding = "ANSI" Then
                ' GetBytes writes no preamble, whatever the Default encoding is.
                File.WriteAllBytes(FileName, System.Text.Encoding.Default.GetBytes(FileString))
                FileSaveEncoding = True
                SaveDone = 1
            End If
            If FileEncoding = "UTF-8" Then
                ' Reverses FileOpenEncoding's transform: the text is encoded with Default and the
                ' bytes decoded as UTF-8. For example, the two characters read from "é" encode
                ' back to its two bytes and decode to "é" again, provided each byte survives
                ' Default's decode and encode.
                FileString = UTF8.GetString(System.Text.Encoding.Convert(UTF8, UTF8, [Default].GetBytes(FileString)))
                Dim sw As New StreamWriter(FileName, False, UTF8)
                sw.Write(FileString)
                sw.Close()
                FileSaveEncoding = True
                SaveDone = 1
            End If
            If FileEncoding = "UTF-8 without BOM" Then
                ' Default's bytes carry no preamble, while the Encoding.UTF8, Unicode and
                ' BigEndianUnicode writers in the other branches each write a byte order mark.
                File.WriteAllBytes(FileName, [Default].GetBytes(FileString))
                FileSaveEncoding = True
                SaveDone = 1
            End If
            If FileEncoding = "UCS-2 Big Endian" Then
                FileString = UTF8.GetString(System.Text.Encoding.Convert(UTF8, UTF8, [Default].GetBytes(FileString)))
                Dim sw As New StreamWriter(FileName, False, BigEndianUnicode)
                sw.Write(FileString)
                sw.Close()
                FileSaveEncoding = True
                SaveDone = 1
            End If
            If FileEncoding = "UCS-2 Little Endian" Then
                FileString = UTF8.GetString(System.Text.Encoding.Convert(UTF8, UTF8, [Default].GetBytes(FileString)))
                Dim sw As New StreamWriter(FileName, False, Unicode)
                sw.Write(FileString)
                sw.Close()
                FileSaveEncoding = True
                SaveDone = 1
            End If
            ' Only a matching encoding name writes the file and sets SaveDone to 1. With an unknown
            ' or empty name, or a write that fails, nothing is written and SaveDone stays 0.
            FileSaveEncoding = False
            WM_NOTIFY = 78 'Enable Folding Block Collapsed ChangeState
        Catch ex As Exception
            ' The exception is handled here, so FileSave's own Catch never sees a failed write;
            ' FileSave finds SaveDone still 0 and returns early.
            MessageBox.Show("Please check whether if this file is opened in another program", "Save Failed", MessageBoxButtons.OK)
        Finally
            WM_NOTIFY = 78 'Enable Folding Block Collapsed ChangeState
        End Try
    End Function
End Class
