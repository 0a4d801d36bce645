' Saving, reloading and position bookkeeping for the editor form's tabs, which all share one
' editor whose current document is switched per tab. A tab keeps its editor document pointer in
' Name and its file path in ToolTipText, which is empty until the tab is first saved; ImageIndex 1
' marks unsaved changes. Each save reads the text through GetText into the shared FileString,
' writes it with FileSaveEncoding, and checks SaveDone before updating the tab. After that,
' SaveStamp records the file's last write time and encoding in the SaveFileStamp list. Most
' methods set Constant.WM_NOTIFY to 0 while they work and set it back to 78 in Finally, so it is
' restored even after an exception. Option Compare Text makes "=" comparisons of strings
' case-insensitive, but Contains, StartsWith and EndsWith stay case-sensitive.
Option Compare Text

Imports System.IO

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves every tab marked modified by switching the editor to each tab's document in turn. It
    ''' then switches back to the document that was current before the loop.
    ''' </summary>
    Sub FileSaveAll()
        Try

            Constant.WM_NOTIFY = 0
            'remember current active document
            Dim CurrentTab = SendMessage(Constant.sci, Constant.SCI_GETDOCPOINTER, 0, 0)
            Dim CurrentTabIndex = TabControl1.SelectedIndex
            For Each tab As TabPage In TabControl1.TabPages
                Dim Index As Integer = TabControl1.TabPages.IndexOf(tab)
                ' Name holds the document pointer and is converted to Integer implicitly here. A
                ' name that is not numeric throws, and the Catch below reports it.
                Dim TabPointer As Integer = tab.Name
                'set active page to the tabpage
                SendMessage(Constant.sci, Constant.SCI_SETDOCPOINTER, 0, TabPointer)
                ' Only tabs with ImageIndex 1 are written; all other tabs are skipped.
                If TabControl1.TabPages.Item(Index).ImageIndex = 1 Then
                    ' This must follow the SETDOCPOINTER call, because GetText reads whichever
                    ' document is current in the editor.
                    FileString = GetText()
                    ' A tab that has never been saved has no path, so the user must pick one. The
                    ' tab caption is offered as the file name.
                    If TabControl1.TabPages.Item(Index).ToolTipText = "" Then
                        SaveFileDialog1.FileName = TabControl1.TabPages.Item(Index).Text
                        With SaveFileDialog1
                            .Title = "Please Select a File"
                            .Filter = "PHP File|*.php|HTML File|*.html|TXT File|*.txt|C++ File|*.cpp|Unix Script File|*.sh"
                        End With
                        ' If the dialog is cancelled, the tab stays marked modified and the loop
                        ' goes on to the next tab.
                        Dim dlgResult = SaveFileDialog1.ShowDialog

                        If dlgResult = Windows.Forms.DialogResult.OK Then
                            'disable filestamp timer so that we don't have a conflict when displaying the dialog
                            TimerFileStamp.Enabled = False
                            ' There is no path yet, so the encoding is looked up by the tab
                            ' caption. The message below only informs the user, and the write
                            ' still goes ahead.
                            Dim FileEncoding As String = GetFileEncoding(TabControl1.TabPages.Item(Index).Text)
                            If FileEncoding = "" Then MsgBox("Can not get file format.")
                            FileSaveEncoding(SaveFileDialog1.FileName, FileString, FileEncoding)
                            ' Nothing was written: the tab stays as it is.
                            If SaveDone = 0 Then TimerFileStamp.Enabled = True : Continue For

                            ' FileInfo is used only to get the bare file name for the caption. For
                            ' example, "C:\work\a.php" becomes "a.php".
                            Dim fi As New FileInfo(SaveFileDialog1.FileName)
                            TabControl1.TabPages.Item(Index).ToolTipText = SaveFileDialog1.FileName
                            TabControl1.TabPages.Item(Index).Text = fi.Name
                            ' The stamp is taken after the write, so it records the new file's
                            ' last write time.
                            SaveStamp(SaveFileDialog1.FileName, FileEncoding, -1)
                            TimerFileStamp.Enabled = True
                            'record that no changes are unsaved in this tab
                            Constant.WM_NOTIFY = 0
                            ' Marks the document that is current now, which is this tab's
                            ' document, as unmodified in the editor.
                            SendMessage(Constant.sci, Constant.SCI_SETSAVEPOINT, 0, 0)
                            'set image of this tabpage to no image
                            TabControl1.TabPages.Item(Index).ImageIndex = 0
                            'disable menustrip and toolstrip save options 
                            ToolStripButtonSave.Enabled = False
                            MenuFileSave.Enabled = False
                            MenuControlSave.Enabled = False
                            'display "*" and filename in the form's title
                            SetFormTitle()
                        End If
                    Else
                        ' The timer stays off while the existing file is rewritten. Every path
                        ' below turns it back on.
                        TimerFileStamp.Enabled = False
                        'save file with the same encoding
                        Dim FileEncoding As String = GetFileEncoding(TabControl1.TabPages.Item(Index).ToolTipText)
                        If FileEncoding = "" Then MsgBox("Can not get file format.")
                        FileSaveEncoding(TabControl1.TabPages.Item(Index).ToolTipText, FileString, FileEncoding)
                        If SaveDone = 0 Then TimerFileStamp.Enabled = True : Continue For
                        SaveStamp(TabControl1.TabPages.Item(Index).ToolTipText, FileEncoding, -1)
                        TimerFileStamp.Enabled = True
                        'record that no changes are unsaved in this tab
                        ' FileSaveEncoding and SaveStamp put the gate back to 78; closed again, the
                        ' save point notification can't mark the selected tab instead of this one.
                        Constant.WM_NOTIFY = 0
                        SendMessage(Constant.sci, Constant.SCI_SETSAVEPOINT, 0, 0)
                        'set the image of this tabpage to no image
                        TabControl1.TabPages.Item(Index).ImageIndex = 0
                        'disable menustrip and toolstrip save options 
                        ToolStripButtonSave.Enabled = False
                        MenuFileSave.Enabled = False
                        MenuControlSave.Enabled = False
                        'display "*" and filename in the form's title
                        SetFormTitle()
                    End If
                End If
            Next
            'set active page to the previous saved page
            SendMessage(Constant.sci, Constant.SCI_SETDOCPOINTER, 0, CurrentTab)

            ' Runs only once the whole loop is finished. SaveAllStatus then disables Save All if
            ' no tab is still marked modified.
            UpdateCheckedDocuments()
            SaveAllStatus()

        Catch ex As Exception
            ' The bracketed number shows which method raised the message.
            MsgBox(ex.Message.ToString + " [11]")
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub

    ''' <summary>
    ''' Saves the selected tab under a path the user chooses. RenameFile is the previous path to
    ''' delete afterwards; an empty RenameFile means nothing is deleted.
    ''' </summary>
    Sub FileSaveAs(RenameFile As String)
        Try
            Dim FileEncoding As String
            Dim dlgResult As Integer
            Constant.WM_NOTIFY = 0
            FileString = GetText()
            Dim fileString1 As String = FileString + " "
            If Not TabControl1.SelectedTab.ToolTipText = "" Then
                Dim fi As New FileInfo(TabControl1.SelectedTab.ToolTipText)
                SaveFileDialog1.FileName = fi.Name
                With SaveFileDialog1
                    .Title = "Please Select a File"
                    .InitialDirectory = fi.DirectoryName
                    ' The filter list is chosen by looking at the content, and its first entry
                    ' becomes the default type. C++ markers are tested first, so text with both
                    ' "#include" and "<html>" lists C++ first.
                    If fileString1.Contains("using namespace std;") Or fileString1.Contains("#include") Then
                        .Filter = "C++ Files|*.cpp|PHP File|*.php|HTML Files|*.html|TXT Files|*.txt|C++ File|*.cpp|Unix Script File|*.sh"
                    ElseIf fileString1.Contains("<html>") Or fileString1.Contains("<body>") Or fileString1.Contains("<title>") Then
                        .Filter = "HTML File|*.html|C++ File|*.cpp|PHP File|*.php|TXT File|*.txt|C++ File|*.cpp|Unix Script File|*.sh"
                    ElseIf fileString1.Contains("/bin/bash") Then
                        .Filter = "Unix Script File|*.sh|HTML File|*.html|C++ File|*.cpp|PHP File|*.php|TXT File|*.txt|C++ File|*.cpp"
                        ' The replace-all changes the editor buffer before the dialog opens, so it
                        ' stays changed even if the user cancels. FileString is then read again so
                        ' it matches the buffer.
                        SearchReplaceAll("\r", "", False, False, True, False, False)
                        FileString = GetText()
                    Else
                        .Filter = "PHP File|*.php|HTML File|*.html|TXT File|*.txt|C++ File|*.cpp|Unix Script File|*.sh"
                    End If
                End With
                dlgResult = SaveFileDialog1.ShowDialog
            Else
                ' A tab with no path gets no InitialDirectory, so the dialog keeps whatever
                ' directory it already had.
                SaveFileDialog1.FileName = TabControl1.SelectedTab.Text
                With SaveFileDialog1
                    .Title = "Save As"
                    If fileString1.Contains("using namespace std;") Or fileString1.Contains("#include") Then
                        .Filter = "C++ Files|*.cpp|PHP File|*.php|HTML Files|*.html|TXT Files|*.txt|C++ File|*.cpp|Unix Script File|*.sh"
                    ElseIf fileString1.Contains("<html>") Or fileString1.Contains("<body>") Or fileString1.Contains("<title>") Then
                        .Filter = "HTML File|*.html|C++ File|*.cpp|PHP File|*.php|TXT File|*.txt|C++ File|*.cpp|Unix Script File|*.sh"
                    ElseIf fileString1.Contains("/bin/bash") Then
                        .Filter = "Unix Script File|*.sh|HTML File|*.html|C++ File|*.cpp|PHP File|*.php|TXT File|*.txt|C++ File|*.cpp"
                        SearchReplaceAll("\r", "", False, False, True, False, False)
                        FileString = GetText()
                    Else
                        .Filter = "PHP File|*.php|HTML File|*.html|TXT File|*.txt|C++ File|*.cpp|Unix Script File|*.sh"
                    End If
                End With
                dlgResult = SaveFileDialog1.ShowDialog
            End If

            If dlgResult = Windows.Forms.DialogResult.OK Then
                ' Choosing a .sh name applies the same replace-all even if the content check above
                ' did not. The check is case-sensitive, so ".SH" does not match.
                If SaveFileDialog1.FileName.EndsWith(".sh") Then
                    SearchReplaceAll("\r", "", False, False, True, False, False)
                    FileString = GetText()
                End If

                ' The encoding is looked up from the tab's old name or path, not from the name
                ' just chosen.
                If TabControl1.SelectedTab.ToolTipText = "" Then
                    FileEncoding = GetFileEncoding(TabControl1.SelectedTab.Text)
                Else
                    FileEncoding = GetFileEncoding(TabControl1.SelectedTab.ToolTipText)
                End If
                If FileEncoding = "" Then MsgBox("Can not get file format.")
                FileSaveEncoding(SaveFileDialog1.FileName, FileString, FileEncoding)
                ' RenameFile is not deleted when it is the chosen name. A write that fails or
                ' writes nothing leaves here, before this delete.
                If SaveDone = 0 Then Exit Sub
                ' Under Option Compare Text, a name that differs only in letter case counts as the
                ' same file and is not deleted.
                If Not RenameFile = "" AndAlso Not RenameFile = SaveFileDialog1.FileName Then
                    ' The old file's stamp is removed before the file is deleted, so the list
                    ' holds no entry for a path that is gone.
                    RemoveStamp(RenameFile)
                    IO.File.Delete(RenameFile)
                End If

                ' From here on, the tab refers to the new path, and its caption shows only the
                ' file name.
                Dim fileInfo1 As New FileInfo(SaveFileDialog1.FileName)
                TabControl1.SelectedTab.ToolTipText = SaveFileDialog1.FileName
                TabControl1.SelectedTab.Text = fileInfo1.Name

                ' The save point and the stamp are set after the path changes, so both refer to
                ' the new file.
                SendMessage(Constant.sci, Constant.SCI_SETSAVEPOINT, 0, 0)
                SetFormTitle()
                SaveStamp(SaveFileDialog1.FileName, FileEncoding, -1)
                UpdateCheckedDocuments()
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [12]")
        Finally
            Constant.WM_NOTIFY = 78
        End Try

    End Sub

    ''' <summary>
    ''' Writes the current text to a chosen file without changing the tab's path, modified mark,
    ''' save point or stamp.
    ''' </summary>
    Sub FileSaveCopyAs()
        Try
            Dim dlgResult As Integer
            Constant.WM_NOTIFY = 0
            FileString = GetText()
            Dim fileString1 As String = FileString + " "
            If Not TabControl1.SelectedTab.ToolTipText = "" Then
                Dim fi As New FileInfo(TabControl1.SelectedTab.ToolTipText)
                SaveFileDialog1.FileName = fi.Name
                With SaveFileDialog1
                    .Title = "Please Select a File"
                    .InitialDirectory = fi.DirectoryName
                    If fileString1.Contains("using namespace std;") Or fileString1.Contains("#include") Then
                        .Filter = "C++ Files|*.cpp|PHP File|*.php|HTML Files|*.html|TXT Files|*.txt|C++ File|*.cpp|Unix Script File|*.sh"
                    ElseIf fileString1.Contains("<html>") Or fileString1.Contains("<body>") Or fileString1.Contains("<title>") Then
                        .Filter = "HTML File|*.html|C++ File|*.cpp|PHP File|*.php|TXT File|*.txt|C++ File|*.cpp|Unix Script File|*.sh"
                    ElseIf fileString1.Contains("/bin/bash") Then
                        .Filter = "Unix Script File|*.sh|HTML File|*.html|C++ File|*.cpp|PHP File|*.php|TXT File|*.txt|C++ File|*.cpp"
                        SearchReplaceAll("\r", "", False, False, True, False, False)
                        FileString = GetText()
                    Else
                        .Filter = "PHP File|*.php|HTML File|*.html|TXT File|*.txt|C++ File|*.cpp|Unix Script File|*.sh"
                    End If
                End With
                dlgResult = SaveFileDialog1.ShowDialog
            Else
                ' A tab with no path always gets the PHP-first filter, without looking at the
                ' content.
                SaveFileDialog1.FileName = TabControl1.SelectedTab.Text
                With SaveFileDialog1
                    .Title = "Please Select a File"
                    .Filter = "PHP File|*.php|HTML File|*.html|TXT File|*.txt|C++ File|*.cpp|Unix Script File|*.sh"
                End With
                dlgResult = SaveFileDialog1.ShowDialog
            End If

            If dlgResult = Windows.Forms.DialogResult.OK Then
                ' The copy still runs the replace-all on the live editor buffer, so the open
                ' document changes too.
                If SaveFileDialog1.FileName.EndsWith(".sh") Then
                    SearchReplaceAll("\r", "", False, False, True, False, False)
                    FileString = GetText()
                End If

                ' Unlike FileSaveAs, the encoding is looked up from the destination name.
                Dim FileEncoding As String = GetFileEncoding(SaveFileDialog1.FileName)
                If FileEncoding = "" Then MsgBox("Can not get file format.")
                FileSaveEncoding(SaveFileDialog1.FileName, FileString, FileEncoding)
            End If

        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [13]")
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the selected tab from disk, but only when it is marked modified and has a path.
    ''' </summary>
    Sub FileReload()
        Dim filetoreload As String = TabControl1.SelectedTab.ToolTipText
        If TabControl1.SelectedTab.ImageIndex = 1 And Not filetoreload = "" Then
            'disable filestamp timer so that we don't have a conflict when displaying the dialog
            TimerFileStamp.Enabled = False
            Dim dlg As Integer = MessageBox.Show("Are you sure you want to reload the current file and lose the changes made in E++?", "Reload", _
                                                 MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If dlg = Windows.Forms.DialogResult.Yes Then
                ' The encoding is detected again from the file on disk, not taken from the stamp
                ' list.
                Dim fileencoding As String = DetectFileEncoding(filetoreload)
                FileString = FileOpenEncoding(filetoreload, fileencoding)
                SendMessageString(Constant.sci, Constant.SCI_SETTEXT, 0, FileString)
                ' The save point is set and the undo buffer emptied after the text is replaced.
                ' Otherwise the tab would look modified, and undo could bring back the discarded
                ' edits.
                SendMessage(Constant.sci, Constant.SCI_SETSAVEPOINT, 0, 0)
                SendMessage(Constant.sci, Constant.SCI_EMPTYUNDOBUFFER, 0, 0)
            End If
            ' RestorePos runs whether the user answers Yes or No.
            RestorePos()
            'enable filestamp timer so that we don't have a conflict when displaying the dialog
            TimerFileStamp.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps one entry per name in SaveFileStamp, in the form "name|last write time|encoding". The
    ''' time uses DateTime.ToString, so its format follows the current culture.
    ''' </summary>
    Sub SaveStamp(FileName As String, FileEncoding As String, _
               Optional TabIndex As Integer = -1)
        Try
            Dim res As Integer
            Dim line As String
            Dim linestore As String

            If File.Exists(FileName) Then
                Dim datestamp As DateTime
                datestamp = IO.File.GetLastWriteTime(FileName)
                linestore = datestamp.ToString
            Else
                ' When the file does not exist, the entry is keyed by the tab caption instead. The
                ' time field stays empty, giving "name||encoding".
                If Not TabIndex = -1 Then
                    FileName = TabControl1.TabPages.Item(TabIndex).Text
                Else
                    FileName = TabControl1.SelectedTab.Text
                End If
            End If

            ' Only the first entry whose name field equals FileName is replaced.
            For i As Integer = 0 To SaveFileStamp.Items.Count - 1
                'find the positions of the item
                line = SaveFileStamp.Items.Item(i)
                ' Matching is by the name field: the first entry whose name is FileName is the
                ' one replaced.
                res = If(line.StartsWith(FileName & "|"), 0, -1)
                If res >= 0 Then
                    'item already exist,remove it from the list
                    SaveFileStamp.Items.RemoveAt(i)
                    ' Exit For is needed because RemoveAt shifts the later items and shortens the
                    ' list, while the loop's upper bound was fixed before it started.
                    Exit For
                End If
            Next
            ' The new or updated entry always goes to the end of the list.
            SaveFileStamp.Items.Add(FileName & "|" & linestore & "|" & FileEncoding)
        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [33]")
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub

    ''' <summary>
    ''' Removes the first entry whose name field is FileName. If there is no such entry, the list is
    ''' left unchanged.
    ''' </summary>
    Sub RemoveStamp(FileName As String)
        Try
            Dim res As Integer
            Dim Line As String
            For i As Integer = 0 To SaveFileStamp.Items.Count - 1
                Line = SaveFileStamp.Items.Item(i)
                ' Same name-field match as SaveStamp; at most one entry is removed.
                res = If(Line.StartsWith(FileName & "|"), 0, -1)
                If res >= 0 Then
                    SaveFileStamp.Items.RemoveAt(i)
                    Exit For
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [34]")
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub
    ''' <summary>
    ''' AllSaved becomes True as soon as any tab has ImageIndex 1. Save All is then enabled; when no
    ''' tab is modified it is disabled.
    ''' </summary>
    Sub SaveAllStatus()
        Dim AllSaved As Boolean = False
        For Each tab As TabPage In TabControl1.TabPages
            If tab.ImageIndex = 1 Then
                AllSaved = True
                Exit For
            End If
        Next
        ToolStripSaveAll.Enabled = AllSaved
    End Sub

    ''' <summary>
    ''' Stores the caret column, the first visible line and the caret line in form fields, for
    ''' RestoreLinePos to use later.
    ''' </summary>
    Sub SaveLinePos()
        Try
            Dim lngPos As Integer = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
            CurrentColumnPos = SendMessage(Constant.sci, Constant.SCI_GETCOLUMN, lngPos, 0)
            CurrentTopLinePos = SendMessage(Constant.sci, Constant.SCI_GETFIRSTVISIBLELINE, 0, 0)
            CurrentLinePos = SendMessage(Constant.sci, Constant.SCI_LINEFROMPOSITION, lngPos, 0)

        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [35]")
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub

    Sub RestoreLinePos()
        Try

            ' Goes to the saved top line first and then to the caret line, so the view scrolls
            ' back towards where it was before the caret is placed.
            SendMessage(Constant.sci, Constant.SCI_GOTOLINE, CurrentTopLinePos, 0)
            SendMessage(Constant.sci, Constant.SCI_GOTOLINE, CurrentLinePos, 0)
            ' FINDCOLUMN turns the saved line and column into a document position, taking tab
            ' widths into account. A column beyond the end of the line gives the line's end.
            Dim PosColumn = SendMessage(Constant.sci, Constant.SCI_FINDCOLUMN, CurrentLinePos, CurrentColumnPos)
            SendMessage(Constant.sci, Constant.SCI_SETCURRENTPOS, PosColumn, 0)
            ' Both ends of the selection are the same position, so the selection is empty and sits
            ' at the caret.
            SendMessage(Constant.sci, Constant.SCI_SETSEL, PosColumn, PosColumn)
            SendMessage(Constant.sci, 2380, PosColumn, 0)
        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [37]")
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub

    ''' <summary>
    ''' Stores the view state of the selected tab in the current user's registry. The value is named
    ''' by the tab's path, or by its caption if it has no path.
    ''' </summary>
    Sub SavePos()
        Try
            ' remember the last position in the file
            If Not TabControl1.SelectedIndex = -1 Then
                ' The stored value holds, in this order: the first visible line, the result of
                ' message 2221, the anchor, the current position, the x offset, the results of
                ' 2423 and 2275, and then the marker lines. Whatever reads it back must split the
                ' fields in that same order.
                Dim PosTopLine As Integer = SendMessage(Constant.sci, Constant.SCI_GETFIRSTVISIBLELINE, 0, 0)
                Dim PosColumn As Integer = SendMessage(Constant.sci, 2221, 0, 0)
                Dim PosSelUIEnd As Integer = SendMessage(Constant.sci, Constant.SCI_GETANCHOR, 0, 0)
                Dim PosSelUIStart As Integer = SendMessage(Constant.sci, Constant.SCI_GETXOFFSET, 0, 0)
                Dim PosSelUIAnchor As Integer = SendMessage(Constant.sci, 2423, 0, 0)
                Dim PosCurrentLine As Integer = SendMessage(Constant.sci, 2275, 0, 0)
                Dim PosFoldLine As Integer = SendMessage(Constant.sci, Constant.SCI_GETCURRENTPOS, 0, 0)
                Dim FileName As String = TabControl1.SelectedTab.ToolTipText
                If FileName = "" Then
                    FileName = TabControl1.SelectedTab.Text
                End If
                Dim lineMarkerList As String = GetMarkerLines()

                ' Makes sure the SavePos key exists before the value is written.
                My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp\SavePos").Close()
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp\SavePos", FileName, _
                                  PosTopLine.ToString() + "|" + _
                                  PosColumn.ToString() + "|" + _
                                  PosSelUIEnd.ToString() + "|" + _
                                  PosFoldLine.ToString() + "|" + _
                                  PosSelUIStart.ToString() + "|" + _
                                  PosSelUIAnchor.ToString() + "|" + _
                                  PosCurrentLine.ToString() + "|" + _
                                  lineMarkerList)
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [38]")
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub

    ''' <summary>
    ''' Reads the pipe-separated RecentFiles registry value and opens each entry that exists as a
    ''' file. A missing value, or a path that no longer exists, opens nothing.
    ''' </summary>
    Sub OpenAllRecentFilesList()
        Dim x As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "RecentFiles", Nothing))
        Dim y() As String = Split(x, "|")
        For Each s As String In y
            If System.IO.File.Exists(s) Then
                FileOpen(s)
            End If
        Next
    End Sub

End Class
