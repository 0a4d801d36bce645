' Handles the editor form's keyboard shortcuts and macro key recording, its start-up sequence, a
' lazily filled folder tree, the restoring of unsaved documents from a recovery folder, and two
' view toggles. Start-up creates the Scintilla child window whose handle, sci, every other method
' here sends messages to. It then restores numbered unsaved tabs and opens any command-line files.
' WM_NOTIFY acts as a gate: load sets it to 0 and only sets it back to 78 at the end, and
' ProcessCmdKey does nothing unless it is 78, so keystrokes during loading are ignored. Each tab's
' Name holds its Scintilla document pointer and its ToolTipText holds the file's full path, which
' CheckRecovery hashes to find a recovery copy. Option Compare Text makes the = comparisons and
' the Replace and Split calls case-insensitive.
Option Compare Text

Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.IO

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form


    ' Actions when a key is pressed
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        ' Keys are handled only when the gate is 78. Otherwise control reaches the end of the
        ' function and the default False is returned, so the key goes on to normal processing.
        If WM_NOTIFY = 78 Then
            ' Navigation keys are redirected to editor messages only when the editor answers this
            ' query with 1 and no macro is being recorded. Each of them returns True, so the key
            ' is consumed and not passed on.
            If SendMessage(sci, 2381, 0, 0) = 1 And MacroStart = False Then
                If keyData = Keys.Left Then
                    SendMessage(sci, 2304, 0, 0)
                    Return True
                ElseIf keyData = Keys.Right Then
                    SendMessage(sci, 2306, 0, 0)
                    Return True
                ElseIf keyData = Keys.Up Then
                    SendMessage(sci, 2302, 0, 0)
                    Return True
                ElseIf keyData = Keys.Down Then
                    SendMessage(sci, 2300, 0, 0)
                    Return True
                ElseIf keyData = Keys.Tab Then 'TAB
                    SendMessage(sci, 2327, 0, 0)
                    Return True
                ElseIf keyData = (Keys.Shift Or Keys.Tab) Then 'SHIFT+TAB
                    SendMessage(sci, 2328, 0, 0)
                    Return True
                ElseIf keyData = (Keys.Shift Or Keys.F12) Then  'SELECT FROM CURRENT LINE END
                    ' These two shortcuts become synthetic Shift+End and Shift+Home keystrokes,
                    ' and they still fall through to the checks below.
                    SendKeys.Send("+{END}")
                ElseIf keyData = (Keys.Shift Or Keys.F11) Or keyData = (Keys.Shift Or Keys.F1) Then 'SELECT FROM CURRENT LINE BEGIN
                    SendKeys.Send("+{HOME}")
                End If
            End If
            If MacroStart = True Then
                ' keyData.ToString gives the key name followed by any modifiers. For Shift+5 it
                ' gives "D5, Shift", and the replacements below turn that into "5, Shift".
                KeyName = keyData.ToString
                KeyName = Replace(KeyName, "OEMMINUS", "-")
                KeyName = Replace(KeyName, "OEMPLUS", "=")
                KeyName = Replace(KeyName, "OEMCOMMA", ",")
                KeyName = Replace(KeyName, "OEMPERIOD", ".")
                KeyName = Replace(KeyName, "OEMQUESTION", "/")
                KeyName = Replace(KeyName, "OEMOPENBRACKETS", "[")
                KeyName = Replace(KeyName, "OEMTILDE", "`")
                KeyName = Replace(KeyName, "OEM1", ";")
                KeyName = Replace(KeyName, "OEM5", "\")
                KeyName = Replace(KeyName, "OEM6", "]")
                KeyName = Replace(KeyName, "OEM7", "'")
                KeyName = Replace(KeyName, "NEXT", "PAGE DOWN")
                KeyName = Replace(KeyName, "PAGEUP", "PAGE UP")
                KeyName = Replace(KeyName, "RETURN", "ENTER")
                KeyName = Replace(KeyName, "CAPITAL", "CAPS LOCK")
                KeyName = Replace(KeyName, "BACK", "BACKSPACE")
                KeyName = Replace(KeyName, "D0", "0")
                KeyName = Replace(KeyName, "D1", "1")
                KeyName = Replace(KeyName, "D2", "2")
                KeyName = Replace(KeyName, "D3", "3")
                KeyName = Replace(KeyName, "D4", "4")
                KeyName = Replace(KeyName, "D5", "5")
                KeyName = Replace(KeyName, "D6", "6")
                KeyName = Replace(KeyName, "D7", "7")
                KeyName = Replace(KeyName, "D8", "8")
                KeyName = Replace(KeyName, "D9", "9")
                ' Pressing a modifier key on its own records nothing. The ",, SHIFT" and ",, ALT"
                ' tests come before the EndsWith tests because splitting a comma key on "," would
                ' leave an empty first piece.
                If KeyName.ToUpper = "CONTROLKEY, CONTROL" Or KeyName.ToUpper = "SHIFTKEY, SHIFT" Or KeyName.ToUpper = "MENU, ALT" Then
                ElseIf KeyName.ToUpper = ",, CTRL" Then
                    Macro.Items.Add("CTRL+,")
                ElseIf KeyName.ToUpper.EndsWith(", CONTROL") Then
                    ' The key is the text before the first comma.
                    Dim words As String() = Split(KeyName, ",")
                    Macro.Items.Add("CTRL+" & words(0))
                ElseIf KeyName.ToUpper = ",, SHIFT" Then
                    Macro.Items.Add("SHIFT+,")
                ElseIf KeyName.ToUpper.EndsWith(", SHIFT") Then
                    Dim words As String() = Split(KeyName, ",")
                    ' For example, "5, Shift" is recorded as "SHIFT+5".
                    Macro.Items.Add("SHIFT+" & words(0))
                ElseIf KeyName.ToUpper = ",, ALT" Then
                    Macro.Items.Add("ALT+,")
                ElseIf KeyName.ToUpper.EndsWith(", ALT") Then
                    Dim words As String() = Split(KeyName, ",")
                    Macro.Items.Add("ALT+" & words(0))
                ElseIf Control.IsKeyLocked(Keys.CapsLock) Then
                    Macro.Items.Add(KeyName)
                Else
                    ' Without Caps Lock, single-character names are lowercased, so "A" becomes
                    ' "a". Longer names such as "F5" or "ENTER" are uppercased.
                    If KeyName.Length >= 2 Then
                        KeyName = KeyName.ToUpper
                    Else
                        KeyName = KeyName.ToLower
                    End If
                    Macro.Items.Add(KeyName)
                End If
                ' Selecting the new last entry and then clearing the selection leaves no item
                ' selected after each addition.
                Macro.SelectedIndex = Macro.Items.Count - 1
                Macro.SelectedIndex = -1
                If Macro.Items.Count >= 1 Then
                    Border(0)
                End If
            End If
            ' Autocompletion is triggered whenever the character read by GetOneCharacter is a
            ' colon, unless BreakAutocompletion is set.
            If GetOneCharacter() = ":" And BreakAutocompletion = False Then  'AUTOCOMPLETION
                Autocompletion()
            End If
            If keyData = (Keys.Shift Or Keys.OemPeriod) Then
                ' The key is not consumed here, so the typed character still reaches the editor
                ' through the base call at the end.
                AutoCloseTag()
            End If
            ' Space gets special handling only while an autocompletion list is active and the
            ' space preference is on.
            If keyData = Keys.Space And SendMessage(sci, SCI_AUTOCACTIVE, 0, 0) <> 0 And Preferences.CheckBoxSpace.Checked = True Then
                SendMessage(sci, 2104, 0, 0)
                If GetOneCharacter() = ":" And BreakAutocompletion = False Then
                    Autocompletion()
                End If
                ' The space passes on to the editor only when the current tag equals the current
                ' word. Otherwise it is consumed after the message above has been sent.
                If GetCurrentTag() = GetCurrentWord() Then
                    Return False
                Else
                    Return True
                End If
            ElseIf keyData = (Keys.Control Or Keys.Space) Then                    'QUICK AUTOCOMPLETION
                Autocompletion()
                Return True
            ElseIf keyData = (Keys.Control Or Keys.Tab) Then                    'NEXT FILE TAB
                NextFileTab()
                Return True
            ElseIf keyData = (Keys.Control Or Keys.Shift Or Keys.Tab) Then                    'PREV FILE TAB
                PrevFileTab()
                Return True
            ElseIf keyData = Keys.F4 Then                   'TAB SWITCH
                ' F4 and Enter run their actions but are not consumed, so they also reach the base
                ' call below.
                TabSwitchToolStripMenuItem_Click(Nothing, Nothing)
            ElseIf keyData = Keys.Return And Preferences.EnableAutoRunDebug.Checked Then
                Debug()
                DebugPHP(False)
            End If
            ' Every key not consumed above is passed to the default form handling.
            Return MyBase.ProcessCmdKey(msg, keyData)
        Else
        End If
    End Function
    ''' <summary>
    ''' Adds one child node per subdirectory of FolderPath. Each node shows the last path segment
    ''' and keeps the full path in Tag for later expansion.
    ''' </summary>
    Private Sub AddAllFolders(ByVal TNode As TreeNode, ByVal FolderPath As String) 'EXPLORER'
        Dim SubFolder As String
        Dim ChildNode As TreeNode
        Try
            For Each SubFolder In System.IO.Directory.GetDirectories(FolderPath)
                ChildNode = TNode.Nodes.Add(SubFolder.Substring(SubFolder.LastIndexOf("\"c) + 1))
                ChildNode.Tag = SubFolder
                ' The placeholder child makes the node expandable before its own subfolders have
                ' been read.
                ChildNode.Nodes.Add("Loading...")
            Next
        Catch ex As Exception
        Finally
            ' Runs whether or not the directory read fails (for example, on a folder that cannot
            ' be listed), so key handling is reopened either way.
            WM_NOTIFY = 78
        End Try
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load 'load'
        ' Closes the key-handling gate until the last line of this method.
        WM_NOTIFY = 0
        ' An external program at a fixed path is started with a hidden window if the file exists.
        ' The returned process is not used afterwards.
        If File.Exists("C:\Mirevik\E++\server\xampp_start.exe") = True Then
            Dim start As New ProcessStartInfo
            start.FileName = "C:\Mirevik\E++\server\xampp_start.exe"
            start.WindowStyle = ProcessWindowStyle.Hidden
            Dim strt As Process = Process.Start(start)
        End If
        'EXECUTABLE PATH'
        Dim info As New System.IO.FileInfo(System.Reflection.Assembly.GetExecutingAssembly().Location)
        ' AppPath is the executable's folder, and the recovery methods below build their paths
        ' from it.
        AppPath = info.Directory.ToString
        ExpTree1.StartUpDirectory = ExpTreeLib.ExpTree.StartDir.MyComputer
        ListViewFiles.Sort()
        ListViewFiles.View = View.Details
        ListViewFiles.Columns.Add("File", 250, HorizontalAlignment.Left)
        ' The file-stamp timer stays off until the command-line files are open, and it is
        ' re-enabled after the argument loop.
        TimerFileStamp.Enabled = False
        Me.AllowDrop = True
        KeyPreview = True
        TabControl1.TabPages.Add("New 1")
        TabControl1.TabPages(0).BackColor = Color.White
        TabControl1.TabStop = False
        SaveStamp(Nothing, "UTF-8 without BOM", -1)
        SetFormTitle()
        ' SciLexer.dll has to be loaded before CreateWindowEx, because loading it registers the
        ' "Scintilla" window class.
        LoadLibrary("SciLexer.dll")
        ' The editor is sized from the form minus fixed margins. A 1000x700 form gives a 967x534
        ' editor at (8, 83).
        sci = CreateWindowEx(0, "Scintilla", "sciMain", Constant.WS_CHILD_VISIBLE_TABSTOP, 8, 83, Me.Width - 33, Me.Height - 166, Me.Handle, 0, New IntPtr(0), Nothing)
        LoadTheme()
        SendMessage(sci, 2371, 0, 0)
        SendMessage(sci, 2040, 30, 12)
        SendMessage(sci, 2040, 31, 14)
        SendMessage(sci, 2040, 25, 13)
        SendMessage(sci, 2040, 26, 15)
        SendMessage(sci, 2040, 27, 11)
        SendMessage(sci, 2040, 29, 9)
        SendMessage(sci, 2040, 28, 10)
        SendMessage(sci, 2040, 25, 12)
        ' The first tab's document pointer is stored in its Name, the same tab-to-document link
        ' that RecoveryUnsaved sets up for restored tabs.
        Pointer = SendMessage(sci, SCI_GETDOCPOINTER, 0, 0)
        SendMessage(sci, 2115, 1, 0)
        SendMessage(sci, 2274, 1000, 0)
        TabControl1.TabPages(0).Text = "New 1"
        TabControl1.TabPages(0).Name = Pointer
        TabControl1.TabPages(0).ImageIndex = 0
        Border(1)
        RestoreFileHistory()
        ' Recovered tabs are added after the initial "New 1" tab, which affects the tab-count test
        ' in the argument loop.
        RecoveryUnsaved()
        For i = 0 To My.Application.CommandLineArgs.Count - 1
            ' Arguments ending in .em are installed as plugins, not opened.
            If My.Application.CommandLineArgs.Item(i).ToString.ToLower.EndsWith(".em") = True Then
                InstallPlugin(My.Application.CommandLineArgs.Item(i).ToString)
            Else
                ' The first argument reuses the empty first tab only when recovery added no tabs
                ' and that tab has no path. Every other argument opens through FileOpen.
                If i = 0 And TabControl1.TabPages.Count = 1 And TabControl1.TabPages(0).ToolTipText = "" Then
                    RemoveStamp("New 1")
                    Dim TextFileInfo As New FileInfo(My.Application.CommandLineArgs.Item(0).ToString)
                    TabControl1.TabPages(0).Text = TextFileInfo.Name
                    TabControl1.TabPages(0).ToolTipText = My.Application.CommandLineArgs.Item(0).ToString
                    Dim FCode As String = DetectFileEncoding(My.Application.CommandLineArgs.Item(0).ToString)
                    FileString = FileOpenEncoding(My.Application.CommandLineArgs.Item(0).ToString, FCode)
                    SendMessageString(sci, SCI_SETTEXT, 0, FileString)
                    ' Marking a save point and clearing the undo buffer makes the loaded text
                    ' count as unmodified and stops undo from going back to an empty document.
                    SendMessage(sci, SCI_SETSAVEPOINT, 0, 0)
                    SendMessage(sci, SCI_EMPTYUNDOBUFFER, 0, 0)
                    SaveStamp(My.Application.CommandLineArgs.Item(0).ToString, FCode, -1)
                    SetFormTitle()
                Else
                    FileOpen(My.Application.CommandLineArgs.Item(i).ToString)
                End If
            End If
        Next
        TimerFileStamp.Enabled = True
        SaveFavoritesDirs(Nothing)
        SaveSession(True)
        SaveSnippet(True)
        SaveRecentFiles(Nothing)
        SaveFtpSites(Nothing, "")
        SaveFindWhat(Nothing)
        SaveReplaceWith(Nothing)
        ListThemes()
        ListProjects()
        'AUTOCOMPLETION API'
        Dim threadprogbar As New Thread(AddressOf BackgroundAutocompletionApi)
        ' The autocompletion API is loaded on a separate thread, so the form finishes loading
        ' without waiting for it.
        threadprogbar.Start()
        Dim Autocomp As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "AutoCompletion", Nothing)
        ' A registry string of "1" checks the box. A missing value converts to 0 and leaves it
        ' unchecked.
        If Autocomp = 1 Then
            Preferences.EnableAutoCompletion.Checked = True
        Else
            Preferences.EnableAutoCompletion.Checked = False
        End If

        Dim AutocompSpace As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "AutoCompletionSpace", Nothing)
        If AutocompSpace = 1 Then
            Preferences.CheckBoxSpace.Checked = True
        Else
            Preferences.CheckBoxSpace.Checked = False
        End If
        Dim AutocompChar As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "AutoCompletionFromChar", Nothing)
        ' A missing or empty value is shown as 0.
        If AutocompChar = "" Then
            AutocompChar = 0
        End If
        Preferences.AutoCompletionFromChar.Text = AutocompChar

        Dim PHPautoDebug As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "AutoRunDebug", Nothing)
        If PHPautoDebug = 1 Then
            Preferences.EnableAutoRunDebug.Checked = True
        Else
            Preferences.EnableAutoRunDebug.Checked = False
        End If

        'RUN E++ 
        Dim RunsNo As Integer = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "RunTimes", Nothing)
        ' A missing run count reads as 0, so the first run stores 1 and shows the About form.
        RunsNo = RunsNo + 1
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "RunTimes", RunsNo)
        If RunsNo = 1 Then
            About.Visible = False
            About.Show(Me)
        End If
        WWWPath = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "WWWPath", Nothing)
        If WWWPath = "" Then
            WWWPath = "C:\www"
        End If
        UpdateCheckedDocuments()
        Highlight("", "")
        'PAGE CONTROL COLOR'
        For Each Page As TabPage In TabControlView.TabPages
            ' The selected view page gets one theme colour pair and every other page gets another.
            If Page.Name <> TabControlView.SelectedTab.Name Then
                Page.BackColor = ColorTranslator.FromWin32(Constant.BackArray(263))
                Page.ForeColor = ColorTranslator.FromWin32(Constant.ForeArray(263))
            Else
                Page.BackColor = ColorTranslator.FromWin32(Constant.BackArray(262))
                Page.ForeColor = ColorTranslator.FromWin32(Constant.ForeArray(262))
            End If
        Next
        ' Reopens the key-handling gate now that loading has finished.
        WM_NOTIFY = 78
    End Sub
    ''' <summary>
    ''' Restores unsaved "New N" documents whose recovery files exist, opening each one in its own
    ''' tab with its own Scintilla document.
    ''' </summary>
    Public Sub RecoveryUnsaved()
        'RECOVERY'
        Dim F As Integer
        ' Only the numbers 1 to 25 are checked.
        For F = 1 To 25
            ' The recovery file name is the trimmed MD5 hash of the tab title, for example of "New
            ' 3".
            Dim File As String = AppPath & "\recovery\" & Trim(MD5Hash(("New " & F.ToString())))
            If IO.File.Exists(File) = True Then
                ' When several files exist, TabControl1No ends up holding the highest restored
                ' number.
                TabControl1No = F
                Dim TempFileCode As String = DetectFileEncoding(File)
                FileString = FileOpenEncoding(File, TempFileCode)
                TabControl1.TabPages.Add("New")
                Dim PageIndex As Integer = TabControl1.TabPages.Count - 1
                For Each Page As TabPage In TabControl1.TabPages
                    ' Only the tab just added is still titled "New", because each restored tab is
                    ' renamed to "New N" inside this loop.
                    If Page.Text = "New" Then
                        TabControl1.SelectTab(PageIndex)
                        Page.Width = Me.Width
                        Page.Height = Me.Height
                        Pointer = SendMessage(sci, SCI_GETDOCPOINTER, 0, 0)
                        ' The current document gets an extra reference before the switch, so it
                        ' survives SCI_SETDOCPOINTER releasing it.
                        SendMessage(sci, SCI_ADDREFDOCUMENT, 0, Pointer)
                        Pointer = SendMessage(sci, SCI_CREATEDOCUMENT, 0, 0)
                        Page.Name = Pointer
                        TabControl1.TabPages(PageIndex).Text = "New " & F.ToString
                        TabControl1.TabPages(PageIndex).Name = Pointer
                        SendMessage(sci, SCI_SETDOCPOINTER, 0, Pointer)
                        SendMessageString(sci, SCI_SETTEXT, 0, FileString)
                        ' A restored tab is stamped as having no path and the default encoding, so
                        ' it stays an unsaved document.
                        SaveStamp(Nothing, "UTF-8 without BOM", -1)
                        SetFormTitle()
                    End If
                Next
            End If
        Next
    End Sub    '# RECOVERY'
    ''' <summary>
    ''' Offers to replace the selected tab's text with a recovery copy named by the MD5 hash of the
    ''' tab's full path.
    ''' </summary>
    Public Sub CheckRecovery()
        Dim TextFileInfo As System.IO.FileInfo
        Dim RecFileInfo As System.IO.FileInfo
        Dim File As String = AppPath & "\recovery\" & MD5Hash(TabControl1.SelectedTab.ToolTipText)
        Dim Format As String
        If IO.File.Exists(File) = True Then
            TextFileInfo = My.Computer.FileSystem.GetFileInfo(TabControl1.SelectedTab.ToolTipText)
            RecFileInfo = My.Computer.FileSystem.GetFileInfo(AppPath & "\recovery\" & MD5Hash(TabControl1.SelectedTab.ToolTipText))
            ' The prompt appears only when the original was last written before the recovery copy
            ' and their sizes differ. A 100-byte original with a newer 120-byte copy prompts,
            ' while an equal-sized newer copy does not.
            If Date.Compare(IO.File.GetLastWriteTime(TabControl1.SelectedTab.ToolTipText), IO.File.GetLastWriteTime(AppPath & "\recovery\" & MD5Hash(TabControl1.SelectedTab.ToolTipText))) < 0 And TextFileInfo.Length <> RecFileInfo.Length Then
                Dim RecDialog As MessageBoxOptions = CType(&H40000, MessageBoxOptions)
                Dim DialogRes As Integer = MessageBox.Show(TabControl1.SelectedTab.ToolTipText & vbCr & vbCr & "There is a newer file, Do you want to recover it?", "File Recovery", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, RecDialog, False)
                ' On Yes, the copy is loaded, the tab is marked modified with the save commands
                ' enabled, and the copy is then deleted.
                If DialogRes = vbYes Then
                    Format = DetectFileEncoding(AppPath & "\recovery\" & MD5Hash(TabControl1.SelectedTab.ToolTipText))
                    FileString = FileOpenEncoding(AppPath & "\recovery\" & MD5Hash(TabControl1.SelectedTab.ToolTipText), Format)
                    SendMessageString(sci, SCI_SETTEXT, 0, FileString)
                    TabControl1.SelectedTab.ImageIndex = 1
                    ToolStripButtonSave.Enabled = True
                    MenuFileSave.Enabled = True
                    MenuControlSave.Enabled = True
                    SaveAllStatus()
                    System.IO.File.Delete(AppPath & "\recovery\" & MD5Hash(TabControl1.SelectedTab.ToolTipText))
                End If
                ' On No, the copy is deleted without loading it. Cancel keeps the copy, so the
                ' question comes up again on the next check.
                If DialogRes = vbNo Then
                    System.IO.File.Delete(AppPath & "\recovery\" & MD5Hash(TabControl1.SelectedTab.ToolTipText))
                End If
            End If
        End If
    End Sub                     '# ASK FOR RECOVERY CHANGES'
    ''' <summary>
    ''' Toggles the line-number margin by setting margin 0's width.
    ''' </summary>
    Private Sub LineNuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LineNuToolStripMenuItem.Click
        Try
            If LineNuToolStripMenuItem.Checked = True Then
                ' A width of 0 hides the margin, and 34 pixels shows it.
                SendMessage(sci, SCI_SETMARGINWIDTHN, 0, 0)
                LineNuToolStripMenuItem.Checked = False
            Else
                SendMessage(sci, SCI_SETMARGINWIDTHN, 0, 34)
                LineNuToolStripMenuItem.Checked = True
            End If
        Catch ex As Exception
            ' The bracketed number tags the message so it can be told apart from other handlers'
            ' errors.
            MsgBox(ex.Message.ToString & " [50]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub
    ''' <summary>
    ''' Toggles the editor's whitespace display between the values 0 and 1, keeping the menu check
    ''' mark in step.
    ''' </summary>
    Private Sub WhiteSpacesAndTabsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WhiteSpacesAndTabsToolStripMenuItem.Click
        Try
            If WhiteSpacesAndTabsToolStripMenuItem.Checked = True Then
                SendMessage(sci, 2021, 0, 0)
                WhiteSpacesAndTabsToolStripMenuItem.Checked = False
            Else
                SendMessage(sci, 2021, 1, 0)
                WhiteSpacesAndTabsToolStripMenuItem.Checked = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [52]")
        Finally
            ' Reopens the key-handling gate whether or not the message failed.
            WM_NOTIFY = 78
        End Try
    End Sub
End Class
