Option Compare Text

Imports System.IO
Imports System.Text.RegularExpressions

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ' Inserts the text at the caret, leaving the caret after it.
    Public Sub InsertCode(ByVal Code As String)
        SendMessageString(Constant.sci, Constant.SCI_REPLACESEL, 0, Code)
        EditorFocus()
    End Sub

    ' Lower-case hex MD5 of the text's UTF-8 bytes; names the recovery copies.
    Public Function MD5Hash(ByVal Text As String) As String
        Using Hasher As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
            Dim Hash As Byte() = Hasher.ComputeHash(System.Text.Encoding.UTF8.GetBytes(If(Text, "")))
            Return BitConverter.ToString(Hash).Replace("-", "").ToLower()
        End Using
    End Function

    ' Keeps the side panel's clipboard history: the newest text first, each text once.
    Public Sub UpdateClipboard()
        If Not Clipboard.ContainsText() Then Return
        Dim Text As String = Clipboard.GetText()
        ListClipboard.Items.Remove(Text)
        ListClipboard.Items.Insert(0, Text)
    End Sub

    ' Replaces the selection with Value and keeps the new text selected.
    Private Sub ReplaceSelection(ByVal Value As String)
        Dim Start As Integer = SendMessage(sci, SCI_GETSELECTIONSTART, 0, 0)
        SendMessageString(sci, SCI_REPLACESEL, 0, Value)
        SendMessage(sci, SCI_SETSEL, Start, Start + System.Text.Encoding.Default.GetByteCount(Value))
    End Sub

    ' PHP addslashes on the selection.
    Public Sub AddSlashes()
        ReplaceSelection(Regex.Replace(GetSelText(), "[\\'""\x00]", Function(m) If(m.Value = vbNullChar, "\0", "\" & m.Value)))
    End Sub

    ' PHP stripslashes on the selection.
    Public Sub StripSlashes()
        ReplaceSelection(Regex.Replace(GetSelText(), "\\(.?)", Function(m) If(m.Groups(1).Value = "0", vbNullChar, m.Groups(1).Value)))
    End Sub

    ' Deletes everything before, or after, the first occurrence of Text.
    Public Sub DeleteAllText(ByVal Text As String, ByVal Where As String)
        If Text = "" Then Return
        Dim Length As Integer = SendMessage(sci, SCI_GETTEXTLENGTH, 0, 0)
        SendMessage(sci, SCI_SETSEARCHFLAGS, SCFIND_MATCHCASE, 0)
        SendMessage(sci, SCI_SETTARGETSTART, 0, 0)
        SendMessage(sci, SCI_SETTARGETEND, Length, 0)
        If SendMessageString(sci, SCI_SEARCHINTARGET, Text.Length, Text) = -1 Then
            MsgBox("Can not find " & Text)
            Return
        End If
        If Where = "Before" Then
            SendMessage(sci, SCI_SETTARGETEND, SendMessage(sci, SCI_GETTARGETSTART, 0, 0), 0)
            SendMessage(sci, SCI_SETTARGETSTART, 0, 0)
        Else
            SendMessage(sci, SCI_SETTARGETSTART, SendMessage(sci, SCI_GETTARGETEND, 0, 0), 0)
            SendMessage(sci, SCI_SETTARGETEND, Length, 0)
        End If
        SendMessageString(sci, SCI_REPLACETARGET, 0, "")
    End Sub

    ' Removes the tags matching Pattern from the selection, or from the whole document when
    ' nothing is selected.
    Private Sub StripTags(ByVal Pattern As String)
        If SendMessage(sci, SCI_GETSELTEXT, 0, 0) <= 1 Then SendMessage(sci, 2013, 0, 0)
        ReplaceSelection(Regex.Replace(GetSelText(), Pattern, "", RegexOptions.IgnoreCase Or RegexOptions.Singleline))
    End Sub

    Public Sub StripSpecifyTag(ByVal Tag As String)
        Tag = Trim(Tag).Trim("<"c, ">"c, "/"c)
        If Tag = "" Then Return
        StripTags("</?" & Regex.Escape(Tag) & "(\s[^>]*)?/?>")
    End Sub

    ' The online file store the Open form talks to: lists a folder's files into the Open form.
    Public Sub ListOnline(ByVal FolderName As String, ByVal FolderPassword As String)
        Try
            Dim wc As New System.Net.WebClient()
            wc.Headers.Add("Content-Type", "application/x-www-form-urlencoded")
            Dim Data As Byte() = System.Text.Encoding.UTF8.GetBytes("Action=List" & "&FolderName=" & Uri.EscapeDataString(FolderName) & "&FolderPassword=" & Uri.EscapeDataString(FolderPassword))
            Dim Answer As String = System.Text.Encoding.UTF8.GetString(wc.UploadData("http://files.example/admin/editor.php", "POST", Data))
            For Each Name As String In Answer.Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
                Open.ListFiles.Items.Add(Name)
            Next
        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [160]")
        End Try
    End Sub

    ' Saves the current document to the online file store.
    Public Sub SaveOnline(ByVal FileName As String, ByVal FolderName As String, ByVal FolderPassword As String)
        Try
            Dim wc As New System.Net.WebClient()
            wc.Headers.Add("Content-Type", "application/x-www-form-urlencoded")
            Dim Data As Byte() = System.Text.Encoding.UTF8.GetBytes("Action=Save" & "&FolderName=" & Uri.EscapeDataString(FolderName) & "&FolderPassword=" & Uri.EscapeDataString(FolderPassword) & "&FileName=" & Uri.EscapeDataString(FileName) & "&FileText=" & Uri.EscapeDataString(If(GetText(), "")))
            wc.UploadData("http://files.example/admin/editor.php", "POST", Data)
        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [161]")
        End Try
    End Sub

    ' A plugin (.em) is a zip of files laid out as the program's own folders (snippet, api,
    ' theme...): it is unpacked into the program folder and the lists read from them are refreshed.
    Public Sub InstallPlugin(ByVal PluginFile As String)
        Try
            Using Archive As System.IO.Compression.ZipArchive = System.IO.Compression.ZipFile.OpenRead(PluginFile)
                For Each Entry As System.IO.Compression.ZipArchiveEntry In Archive.Entries
                    Dim Target As String = Path.Combine(AppPath, Entry.FullName.Replace("\", "/"))
                    If Entry.Name = "" Then
                        Directory.CreateDirectory(Target)
                    Else
                        Directory.CreateDirectory(Path.GetDirectoryName(Target))
                        System.IO.Compression.ZipFileExtensions.ExtractToFile(Entry, Target, True)
                    End If
                Next
            End Using
            ListThemes()
            SaveSnippet(True)
            MsgBox(Path.GetFileName(PluginFile) & " installed")
        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [162]")
        End Try
    End Sub

    ' Opens the current file through the local server when it lies under the web root.
    Public Sub Run()
        Dim FilePath As String = TabControl1.SelectedTab.ToolTipText
        If FilePath = "" Or WWWPath = "" Or Not FilePath.StartsWith(WWWPath) Then
            MsgBox("The file is not under the web root " & WWWPath)
            Return
        End If
        FileSave()
        OpenAddress("http://localhost/" & FilePath.Substring(WWWPath.Length).TrimStart("\"c, "/"c).Replace("\", "/"))
    End Sub

    ' Opens a web address in the browser.
    Private Sub OpenAddress(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception
            MsgBox(Address & vbCr & ex.Message.ToString & " [164]")
        End Try
    End Sub

    ' Checks the current HTML document and lists what it finds in the footer's debug tree, which
    ' opens when there is something to fix.
    Public Sub Debug()
        DebugCheck(False)
        If DebugNo > 0 Then DebugPHP(True)
    End Sub

    ' The same checks plus PHP's; ShowPanel opens the footer on the results.
    Public Sub DebugPHP(ByVal ShowPanel As Boolean)
        DebugCheck(True)
        If ShowPanel Or DebugNo > 0 Then
            If PanelFooter.Height = 0 Then PanelFooter.Height = 200
            PanelFooter.Visible = True
            LabelFind.Text = "Debug"
            Log.Visible = False
            TreeViewFind.Visible = False
            PanelFTPEditFile.Visible = False
            TreeViewDebug.Visible = True
            Border(0)
        End If
    End Sub

    Private Sub DebugCheck(ByVal PHP As Boolean)
        TreeViewDebug.Nodes.Clear()
        DebugNo = 0
        Dim Lines As String() = Split(If(GetText(), ""), vbLf)
        Dim Braces As Integer = 0
        For i As Integer = 0 To Lines.Length - 1
            If Regex.IsMatch(Lines(i), "<script>", RegexOptions.IgnoreCase) Then DebugAdd(i, "<script> should be <script type='text/javascript'>")
            If Lines(i).Contains("</from>") Then DebugAdd(i, "</from> should be </form>")
            If PHP Then Braces += Lines(i).Split("{"c).Length - Lines(i).Split("}"c).Length
        Next
        If PHP And Braces <> 0 Then DebugAdd(Lines.Length - 1, If(Braces > 0, Braces & " unclosed {", -Braces & " unmatched }"))
        If DebugNo = 0 Then TreeViewDebug.Nodes.Add("No errors found")
    End Sub

    Private Sub DebugAdd(ByVal Line As Integer, ByVal Text As String)
        DebugNo += 1
        TreeViewDebug.Nodes.Add("Line " & (Line + 1) & ": " & Text).Tag = Line + 1
    End Sub

    ' F4: back to the tab used before the current one.
    Private Sub TabSwitchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TabSwitchToolStripMenuItem.Click
        If TabSwitch < TabControl1.TabCount And TabSwitch <> TabControl1.SelectedIndex Then
            TabControl1.SelectTab(TabSwitch)
            TabControl1_MouseDown(Nothing, Nothing)
        End If
    End Sub

End Class
