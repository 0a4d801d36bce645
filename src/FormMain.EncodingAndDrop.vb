Option Compare Text

Imports System.IO
Imports System.Text
Imports System.Runtime.InteropServices

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ' Tab Numbering system


    Public Sub UpdateCheckedDocuments()
        Try
            Dim Wind As ToolStripItem
            Dim Str As String                                                       ' List for later sorting
            Dim No As Integer = 0
            Dim Atab As TabPage
            Dim Vertical() As String
            Dim intVertical As Integer
            Dim Horizontal() As String

            Find.CheckedDocuments.Items.Clear()
            Find.CheckedDocumentsPath.Items.Clear()
            Find.CheckedDocumentsPointer.Items.Clear()
            WindowToolStripMenuItem.DropDownItems.Clear()

            ' create list of open documents
            For Each Atab In TabControl1.TabPages
                No += 1
                ' The three Find lists are filled together so one index refers to the same tab in
                ' each: its text, its full path, and the document pointer kept in the tab Name.
                Find.CheckedDocuments.Items.Add(Atab.Text)                          ' Add to checklist
                Find.CheckedDocumentsPath.Items.Add(Atab.ToolTipText)               ' Add path to checklistpath
                Find.CheckedDocumentsPointer.Items.Add(Atab.Name)
                If No = 1 Then
                    Str = Atab.Text + "|" + No.ToString                             ' Start Str
                Else
                    Str += "," + Atab.Text + "|" + No.ToString                      ' add to Str
                End If

            Next

            ' Sort the names to be in alphabetic order in Split array and then numbered again
            Vertical = Split(Str, ",")                                              ' Split by ,
            Array.Sort(Vertical)                                                    ' Sort array
            No = 0
            For intVertical = 0 To Vertical.Length - 1
                If Vertical(intVertical).Contains("|") Then
                    Horizontal = Split(Vertical(intVertical), "|")
                    ' The Window menu stops at 100 entries, while the Find lists still hold every
                    ' tab.
                    If No >= 100 Then
                        Exit For
                    End If
                    No += 1
                    Wind = WindowToolStripMenuItem.DropDownItems.Add(No.ToString + ": " + Horizontal(0), Nothing, AddressOf ChangeWindow)
                    ' WindowListArray must hold indices 1 to 100. Example: tabs "b.txt" then
                    ' "a.txt" give Str "b.txt|1,a.txt|2", which sorts to "a.txt|2","b.txt|1"; the
                    ' menu shows "1: a.txt" and WindowListArray(1) = "2", the original tab number.
                    WindowListArray(No) = Horizontal(1)                             ' store number
                End If
            Next intVertical

        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [238]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    Public Sub Brace()
        ' This procedure keeps track of the location of the caret
        ' relative to a text character.
        Try
            Dim Before, After As Integer                   ' First and last caret positions
            Dim PosBefore, PosAfter As Integer             ' Column numbers

            ' Since the caret can highlight either the character before or the character after you check both sides
            Before = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0)       ' Position of caret or range start

            After = SendMessage(sci, SCI_BRACEMATCH, Before, 0)  ' Find start of corresponding brace, if any, character after the caret

            ' SCI_BRACEMATCH returns -1 when no matching brace exists. The character after the
            ' caret is tried first, then the one before it.
            If After >= 0 Then                                   ' If there is a start to the corresponding brace
                ' braces were found so highlight them
                SendMessage(sci, SCI_BRACEHIGHLIGHT, Before, After)
                'get column of brace so we can highlight it
                PosAfter = SendMessage(sci, SCI_GETCOLUMN, Before, 0)
                SendMessage(sci, 2134, PosAfter, 0)

                MatchingBracePos = After                         ' Caret next to a matching brace

                GotoMatchingBraceToolStripMenuItem.Enabled = True
            Else                                                  ' Check character before the caret                          
                After = SendMessage(sci, SCI_BRACEMATCH, Before - 1, 0)    ' Find start of corresponding brace, if any, character before the caret
                If After >= 0 Then                                ' If there is a start to the corresponding brace
                    ' braces were found so highlight them 
                    SendMessage(sci, SCI_BRACEHIGHLIGHT, Before - 1, After)
                    PosBefore = SendMessage(sci, SCI_GETCOLUMN, Before - 1, 0)
                    SendMessage(sci, 2134, PosBefore, 0)

                    MatchingBracePos = After                     ' Caret next to a matching brace

                    GotoMatchingBraceToolStripMenuItem.Enabled = True
                Else                                             ' Braces are not found
                    SendMessage(sci, SCI_BRACEHIGHLIGHT, 0, 0)
                    SendMessage(sci, 2134, 0, 0)
                    ' -1 marks that no brace is next to the caret.
                    MatchingBracePos = -1
                    GotoMatchingBraceToolStripMenuItem.Enabled = False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [44]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    Public Sub MarginWidth()
        ' This procedure sizes the line number margin to the line count.
        Dim LineWidth, Lines As Integer
        Const Zero As String = "_99999"

        Try
            ' Width of the sample text in style 30, multiplied below by the number of digits.
            LineWidth = SendMessage(sci, SCI_TEXTWIDTH, 30, VarPtr(Zero))
            ' Get the number of lines 
            Lines = SendMessage(sci, SCI_GETLINECOUNT, 0, 0)
            If Lines > 999 Then
                ' The margin width follows the digit count. Example: 12345 lines give LineWidth *
                ' 5 + 8 pixels; up to 999 lines it stays at 34.
                SendMessage(sci, SCI_SETMARGINWIDTHN, 0, LineWidth * Lines.ToString.Length + 8)
            Else
                SendMessage(sci, SCI_SETMARGINWIDTHN, 0, 34)
            End If
            LinesNoLabel.Text = Lines
        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [18]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    Public Function DetectFileEncoding(ByVal FileName As String) As String
        Dim Encoding As Encoding
        Dim srTest As StreamReader
        Dim fs As FileStream
        Dim ATestData As [Byte]()
        Dim ACharacter As Char
        Dim ATestString As String
        Dim EncodingName As String
        Dim AEncoding As Encoding
        Try
            srTest = Nothing
            fs = Nothing
            Encoding = Nothing
            ' FileShare.ReadWrite lets the file be read while another process holds it open for
            ' writing.
            fs = New FileStream(FileName, FileMode.Open, FileAccess.[Read], FileShare.ReadWrite)
            If fs.CanSeek Then
                ATestData = New [Byte](3) {}
                ' A file shorter than four bytes leaves the unread bytes at zero. An empty file is
                ' reported as ANSI, and a two-byte file FF FE as UCS-2 Little Endian.
                fs.Read(ATestData, 0, 4)
                If ATestData(0) = &HEF AndAlso ATestData(1) = &HBB AndAlso ATestData(2) = &HBF Then
                    EncodingName = "UTF-8"
                ElseIf ATestData(0) = &HFF AndAlso ATestData(1) = &HFE Then
                    EncodingName = "UCS-2 Little Endian"
                ElseIf ATestData(0) = &HFE AndAlso ATestData(1) = &HFF Then
                    EncodingName = "UCS-2 Big Endian"
                ElseIf ATestData(0) = 0 AndAlso ATestData(1) = 0 AndAlso ATestData(2) = &HFE AndAlso ATestData(3) = &HFF Then
                    EncodingName = "UTF32"
                Else
                    EncodingName = "ANSI"
                End If
                fs.Close()
            End If
            If EncodingName = "ANSI" Then
                ' GetEncoding(0) is the system default ANSI code page. The first character that
                ' GB18030 stores in two bytes makes the result "UTF-8 without BOM"; otherwise the
                ' text is decoded again as UTF-8 (65001) and tested the same way.
                srTest = New StreamReader(FileName, System.Text.Encoding.GetEncoding(0))
                ATestString = srTest.ReadToEnd()
                srTest.Close()
                For Each ACharacter In ATestString
                    Dim Character As String = ACharacter.ToString()
                    AEncoding = System.Text.Encoding.GetEncoding("GB18030")
                    If AEncoding.GetByteCount(Character) = 2 Then
                        EncodingName = "UTF-8 without BOM"
                        Return EncodingName
                    End If
                Next
                srTest = New StreamReader(FileName, System.Text.Encoding.GetEncoding(65001))
                ATestString = srTest.ReadToEnd()
                srTest.Close()
                For Each ACharacter In ATestString
                    Dim Character As String = ACharacter.ToString()
                    AEncoding = System.Text.Encoding.GetEncoding("GB18030")
                    If AEncoding.GetByteCount(Character) = 2 Then
                        EncodingName = "UTF-8 without BOM"
                        Exit For
                    End If
                Next
            End If
            Return EncodingName
        Catch ex As Exception
            ' After the message box the function returns Nothing.
            MsgBox(ex.Message.ToString + " [19]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Function

    Private Sub Form1_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' This sub appears to bring the focus back to the scintilla text box when it loses focus.
        Me.Focus()
        ' SetFocus runs after Me.Focus so the editor window, not the form, ends up with keyboard
        ' focus.
        SetFocus(sci)
    End Sub

    Private Sub Form1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        ' drag file
        Dim Files() As String
        Dim myFileInfo As FileInfo
        Dim I As Integer
        Dim Encoder As String
        Dim TPage As TabPage
        Dim Ind As Integer
        Dim TabPointer As Integer
        Dim AtTab As TabPage
        Try
            Border(1)
            ListBoxFiles.Visible = False
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' for each file ...
                Files = CType(e.Data.GetData(DataFormats.FileDrop), String())
                For I = 0 To Files.Length - 1
                    myFileInfo = New FileInfo(Files(I))

                    Encoder = DetectFileEncoding(Files(I))                          ' gets Encoding

                    FileString = FileOpenEncoding(Files(I), Encoder)

                    For Each TPage In TabControl1.TabPages       ' Check if file is already open
                        ' Option Compare Text makes this path comparison case-insensitive, so
                        ' "C:\A.txt" and "c:\a.txt" count as the same open file.
                        If TPage.ToolTipText = Files(I) Then
                            TabPointer = CInt(TPage.Name)          ' Get pointer value               
                            Ind = TabControl1.TabPages.IndexOf(TPage)
                            TabControl1.SelectTab(Ind)             ' Select Tab

                            ' The handler is called with Nothing for its event args, so it must
                            ' not read e.
                            TabControl1_MouseDown(sender, Nothing)                  ' Allow for cursor position

                            RestorePos()

                            ' Goes on with the next dropped file.
                            GoTo NextFile
                        End If
                    Next
                    ' File has not been found so add a new tab
                    TabControl1.TabPages.Add("New")
                    Ind = TabControl1.TabPages.Count - 1
                    TabControl1No += 1                      ' Next new tab file name number
                    ' Create Pointer to new document
                    For Each AtTab In TabControl1.TabPages
                        If AtTab.Text = "New" Then
                            TabControl1.TabPages(Ind).Text = "New " + TabControl1No.ToString
                            TabControl1.SelectTab(Ind)            ' Select Created New Tab
                            AtTab.Width = Me.Width
                            AtTab.Height = Me.Height
                            Pointer = SendMessage(sci, SCI_GETDOCPOINTER, 0, 0)
                            SendMessage(sci, SCI_ADDREFDOCUMENT, 0, Pointer)
                            Pointer = SendMessage(sci, SCI_CREATEDOCUMENT, 0, 0) ' Get pointer value               
                            ' The pointer is stored as the tab Name string and read back with CInt
                            ' when the same file is dropped again.
                            AtTab.Name = Pointer

                            TabControl1.TabPages(Ind).Text = myFileInfo.Name
                            TabControl1.TabPages(Ind).Name = Pointer
                            TabControl1.TabPages(Ind).ToolTipText = Files(I)
                            SendMessage(sci, SCI_SETDOCPOINTER, 0, Pointer)

                            SendMessageString(sci, SCI_SETTEXT, 0, FileString)

                            ' The save point is set after the text is loaded so the new document
                            ' starts unmodified, and the undo buffer is emptied so undo cannot
                            ' return to an empty document.
                            SendMessage(sci, SCI_SETSAVEPOINT, 0, 0)            ' Reset Untitle.txt Save point
                            SendMessage(sci, SCI_EMPTYUNDOBUFFER, 0, 0)         ' Empty undo buffer
                        End If
                    Next
NextFile:
                Next
                ' A freshly loaded document has nothing to save.
                ToolStripButtonSave.Enabled = False
                MenuFileSave.Enabled = False
                MenuControlSave.Enabled = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [46]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    Private Sub Form1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragEnter
        Dim Files() As String
        Dim I As Integer
        Try
            ' Zero for the length of this handler; every handler's Finally block sets WM_NOTIFY
            ' back to 78, even after an error.
            WM_NOTIFY = 0

            ' Keep sci appearing while draging and position listbox

            ListBoxFiles.Visible = True
            SetWindowPos(sci, 0, 8, 83, 0, 0, 0)
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' None refuses anything other than files, so DragDrop is not raised for such data.
                e.Effect = DragDropEffects.All
            Else
                e.Effect = DragDropEffects.None
            End If
            ListBoxFiles.Items.Clear()                                'erase previous files
            ' The list box takes the same 8,83 origin given to the editor window above, so it
            ' covers that area during the drag.
            ListBoxFiles.Left = 8
            ListBoxFiles.Top = 83
            ' width
            ListBoxFiles.Width = Me.Width - 33
            ' height
            ListBoxFiles.Height = Me.Height - (166)
            Files = CType(e.Data.GetData(DataFormats.FileDrop), String())
            ' GetData returns Nothing when the drag data holds no file list.
            If Files IsNot Nothing Then
                For I = 0 To Files.Length - 1
                    ' insert in listbox
                    ListBoxFiles.Items.Add(Files(I))
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [46]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    Private Sub Form1_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DragLeave
        ' we just have to hide the list box
        Try
            Border(1)
            ListBoxFiles.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [47]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Dim TPage As TabPage
            Dim I As Integer

            WM_NOTIFY = 0
            Dim Frm As Form

            ' Closing the other forms and calling Application.Exit raise FormClosing again; once
            ' EndProgram is True, those repeat calls skip the save prompts.
            If EndProgram = False Then                                              ' run once only
                SaveFileHistory()
                For Each TPage In TabControl1.TabPages
                    I = TabControl1.TabPages.IndexOf(TPage)                         ' Get Index
                    ' The tab is selected first so that SavePos, the ImageIndex test and FileSave
                    ' all act on this document.
                    TabControl1.SelectTab(I)                                        ' Select TabPage
                    TabControl1_MouseDown(sender, Nothing)

                    SavePos()                                                       ' Keep save points

                    ' ImageIndex 1 marks a modified tab.
                    If TabControl1.SelectedTab.ImageIndex = 1 Then                 ' modified
                        I = MessageBox.Show("Save File " + Chr(34) + TabControl1.SelectedTab.Text + Chr(34) + "?", "Save", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                        If I = DialogResult.Yes Then
                            FileSave()
                        End If
                        ' The recovery file name is the MD5Hash of the full path, or of the tab
                        ' text for a file never saved.
                        If I = DialogResult.No Then                                 ' No Save remove recovery file
                            If TabControl1.SelectedTab.ToolTipText <> "" Then       ' If path then use full path
                                RemoveStamp(TabControl1.SelectedTab.ToolTipText)
                                File.Delete(AppPath + "\" + "recovery" + "\" + MD5Hash(TabControl1.SelectedTab.ToolTipText))
                            Else                                                    ' If no path use name
                                RemoveStamp(TabControl1.SelectedTab.Text)
                                File.Delete(AppPath + "\" + "recovery" + "\" + Trim(MD5Hash(TabControl1.SelectedTab.Text)))
                            End If
                        End If
                        ' Cancel leaves EndProgram False, so the next close attempt saves the
                        ' history again and asks again for every modified tab, including ones
                        ' already saved in this pass.
                        If I = DialogResult.Cancel Then                             ' Cancel autosave
                            e.Cancel = True
                            Exit Sub
                        End If
                    End If
                Next
                EndProgram = True
            End If
            ' Runs on every pass, including the repeat closings raised by Frm.Close and
            ' Application.Exit. Counting down keeps the indexes valid as closed forms leave
            ' OpenForms; index 0 is left for Application.Exit.
            For I = System.Windows.Forms.Application.OpenForms.Count - 1 To 1 Step -1
                Frm = System.Windows.Forms.Application.OpenForms(I)
                Frm.Close()
                Frm.Dispose()
                Frm = Nothing
            Next I
            ' Application.Exit raises FormClosing again; that closing must not call it again.
            Static Exiting As Boolean
            If Not Exiting Then
                Exiting = True
                Application.Exit()
            End If

        Catch ex As Exception
            MsgBox(ex.Message.ToString + " [48]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Sub

End Class
