Option Compare Text

Imports System.Runtime.InteropServices
Imports System.IO
Imports System.IO.Ports
Imports ExpTreeLib
Imports System.Text.RegularExpressions


Partial Public Class FormMain
    Inherits System.Windows.Forms.Form


    Private Sub CutBookmarkedLinesToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CutBookmarkedLinesToolStripMenuItem1.Click
        Try
            ' The begin and end undo actions group all the cuts into one step, so a single Undo
            ' restores every line.
            SendEditor(Constant.SCI_BEGINUNDOACTION, 0, 0)
            Dim ClipboardText As String
            Dim LineIndex As Integer
            Dim CurrentText As String
            ClipboardText = ""
            While SendMessage(sci, Constant.SCI_MARKERNEXT, 0, 4) <> -1
                LineIndex = SendMessage(sci, Constant.SCI_MARKERNEXT, 0, 4)
                SendMessage(sci, Constant.SCI_GOTOLINE, LineIndex, 0)
                ' SCI_LINECUT works on the caret line, which is why SCI_GOTOLINE comes first. The
                ' marker is deleted before the cut so that no bookmark from this line remains once
                ' the line is gone.
                SendMessage(sci, Constant.SCI_MARKERDELETE, LineIndex, 2)
                SendMessage(sci, Constant.SCI_LINECUT, 0, 0)
                ' SCI_LINECUT replaces the clipboard with just this line and its line end. Reading
                ' it back at once and appending it builds the joined text across passes.
                CurrentText = Clipboard.GetText
                If ClipboardText = "" Then
                    ClipboardText = CurrentText
                Else
                    ClipboardText = ClipboardText & CurrentText
                End If
            End While
            If ClipboardText <> "" Then
                Clipboard.SetText(ClipboardText)
            End If
            SendEditor(Constant.SCI_ENDUNDOACTION, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [602]")
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub

    ''' <summary>
    ''' Copies every line that has any marker, not only marker 2, because SCI_MARKERGET's mask is
    ''' only tested for non-zero. Each line is copied with SCI_LINECOPY and read back from the
    ''' clipboard, and the joined text is written back at the end. The caret is left on the last
    ''' copied line.
    ''' </summary>
    Private Sub CopyBookmarkedLinesToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopyBookmarkedLinesToolStripMenuItem1.Click
        Constant.WM_NOTIFY = 0
        Dim LineIndex As Integer = 0
        Dim ClipboardText As String = ""
        Dim LineNumber As Integer
        ' The huge Long bound only keeps the For going, and the loop really ends through the
        ' line-count test below. With 3 lines, indexes 0 to 3 are read before LineIndex reaches 4
        ' and the loop exits.
        For I As Long = 0 To 99999999999
            LineNumber = SendMessage(sci, Constant.SCI_MARKERGET, LineIndex, 0)
            If LineNumber <> 0 Then
                SendMessage(sci, Constant.SCI_GOTOLINE, LineIndex, 0)
                SendMessage(sci, Constant.SCI_LINECOPY, 0, 0)
                Dim CurrentText As String = Clipboard.GetText
                If ClipboardText = "" Then
                    ClipboardText = CurrentText
                Else
                    ClipboardText = ClipboardText & CurrentText
                End If

            End If
            LineIndex += 1
            If LineIndex > SendMessage(sci, Constant.SCI_GETLINECOUNT, 0, 0) Then
                Exit For
            End If
        Next
        If ClipboardText <> "" Then
            Clipboard.SetText(ClipboardText)
        End If
        Constant.WM_NOTIFY = 78
    End Sub

    ''' <summary>
    ''' Deletes every line with marker 2, using the same search-from-line-0 loop as the cut but with
    ''' SCI_LINEDELETE. The clipboard is not touched, and all deletions form one undo step.
    ''' </summary>
    Private Sub DeleteBookmarkedLinesToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteBookmarkedLinesToolStripMenuItem1.Click
        Try
            SendEditor(Constant.SCI_BEGINUNDOACTION, 0, 0)
            Dim LineIndex As Integer
            While SendMessage(sci, Constant.SCI_MARKERNEXT, 0, 4) <> -1
                LineIndex = SendMessage(sci, Constant.SCI_MARKERNEXT, 0, 4)
                SendMessage(sci, Constant.SCI_GOTOLINE, LineIndex, 0)
                SendMessage(sci, Constant.SCI_MARKERDELETE, LineIndex, 2)
                SendMessage(sci, Constant.SCI_LINEDELETE, 0, 0)
            End While
            SendEditor(Constant.SCI_ENDUNDOACTION, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [602]")
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub

    Private Sub ClearAllBookmarksToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearAllBookmarksToolStripMenuItem1.Click
        ' Argument 2 is the marker number, so only bookmarks are cleared and other markers stay.
        SendMessage(sci, Constant.SCI_MARKERDELETEALL, 2, 0)
    End Sub

    ''' <summary>
    ''' Toggles the bookmark on the caret line. The test uses the full marker mask, so a line
    ''' carrying some other marker counts as marked, and only a deletion of marker 2 is tried.
    ''' Marker 2 is added only to a line that has no markers at all.
    ''' </summary>
    Private Sub ToggleBookmarkToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToggleBookmarkToolStripMenuItem1.Click
        Dim nLine As Integer
        Dim nMarker As Integer
        Dim Position As Integer
        Position = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0)
        nLine = SendMessage(sci, SCI_LINEFROMPOSITION, Position, 0)
        nMarker = SendMessage(sci, SCI_MARKERGET, nLine, 0)
        If nMarker = 0 Then
            SendMessage(sci, SCI_MARKERADD, nLine, 2)
        Else
            SendMessage(sci, SCI_MARKERDELETE, nLine, 2)
        End If
    End Sub

    Private Sub NextBookmarkToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NextBookmarkToolStripMenuItem1.Click
        Dim nLine As Integer
        Dim nMarker As Integer

        Dim Position As Integer = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0)
        nLine = SendMessage(sci, SCI_LINEFROMPOSITION, Position, 0)

        nMarker = SendMessage(sci, SCI_MARKERNEXT, nLine + 1, 4)
        If nMarker <> -1 Then
            ' Marker lines are 0-based, and GotoLine is given the line plus one.
            GotoLine(nMarker + 1)
        Else
            nMarker = SendMessage(sci, SCI_MARKERNEXT, 0, 4)
            If nMarker <> -1 Then
                GotoLine(nMarker + 1)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns the 0-based lines that hold marker 2 as comma-separated text, for example "3,7,12",
    ''' or Nothing when there are none. Each search restarts one line past the last hit, and the
    ''' loop ends when SCI_MARKERNEXT returns -1. Result starts at 0, so the body runs at least
    ''' once.
    ''' </summary>
    Public Function GetMarkerLines()
        Dim Index As Integer
        Dim Result As Integer
        Dim Spacer As String
        Index = 0
        While Result <> -1
            Result = SendMessage(sci, SCI_MARKERNEXT, Index, 4)
            If Result <> -1 Then
                If Index = 0 Then
                    Spacer = Result.ToString
                Else
                    Spacer = Spacer & "," & Result.ToString
                End If
            End If
            Index = Result + 1
        End While
        Return Spacer
    End Function
    ''' <summary>
    ''' Reverse of GetMarkerLines: each comma-separated number, such as "3,7", gets marker 2 on that
    ''' 0-based line. There is no Try here, so an empty string or a non-numeric part makes CInt
    ''' throw to the caller.
    ''' </summary>
    Public Sub AddMarkers(ByVal MarkerString As String)
        Dim MakerArray() As String
        Dim Marker As String
        MakerArray = Strings.Split(MarkerString, ",")
        For Each Marker In MakerArray
            SendMessage(sci, SCI_MARKERADD, CInt(Marker), 2)
        Next
    End Sub
    ''' <summary>
    ''' Moves to the previous bookmark above the caret, wrapping to the last one. SCI_GETLINECOUNT
    ''' is one past the last line index, so the backward search from it covers the whole document.
    ''' </summary>
    Private Sub PreviousBookmarkToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PreviousBookmarkToolStripMenuItem.Click
        Dim nLine As Integer
        Dim nMarker As Integer

        Dim Position As Integer = SendMessage(sci, SCI_GETCURRENTPOS, 0, 0)
        nLine = SendMessage(sci, SCI_LINEFROMPOSITION, Position, 0)

        nMarker = SendMessage(sci, SCI_MARKERPREVIOUS, (nLine - 1), 4)
        If nMarker <> -1 Then
            GotoLine(nMarker + 1)
        Else
            Dim TotalLines As Integer = SendMessage(sci, SCI_GETLINECOUNT, 0, 0)
            nMarker = SendMessage(sci, SCI_MARKERPREVIOUS, TotalLines, 4)
            If nMarker <> -1 Then
                GotoLine(nMarker + 1)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Inverts bookmarks line by line. A line with no marker of any kind gets marker 2, and a line
    ''' with any marker has marker 2 removed. The caret visits each line and ends on the last one.
    ''' </summary>
    Private Sub InverseBookmarkToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InverseBookmarkToolStripMenuItem.Click
        Try
            Constant.WM_NOTIFY = 0
            Dim LinesCount As Integer = SendMessage(sci, SCI_GETLINECOUNT, 0, 0)
            Dim nMarker As Integer
            For Line As Integer = 0 To LinesCount - 1
                Dim result As Integer = SendMessage(sci, SCI_GOTOLINE, Line, 0)
                nMarker = SendMessage(sci, SCI_MARKERGET, Line, 0)
                If nMarker = 0 Then
                    SendMessage(sci, SCI_MARKERADD, Line, 2)
                Else
                    SendMessage(sci, SCI_MARKERDELETE, Line, 2)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [1262]")
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        FileClose()
    End Sub

    Private Sub ToolStripButton12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        FileCloseAll(Nothing)
    End Sub

    ''' <summary>
    ''' Enters or leaves full screen based on this item's check mark and sets both full-screen items
    ''' to the same state, so either one can leave the mode. FullScreenWidth and FullScreenHeight
    ''' are non-zero only while full screen is on.
    ''' </summary>
    Private Sub FullScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullScreenToolStripMenuItem.Click
        If FullScreenToolStripMenuItem.Checked = False Then
            FullScreen()
            FullScreenToolStripMenuItem.Checked = True
            ToggleFullScreenToolStripMenuItem.Checked = True
            FullScreenWidth = 15
            FullScreenHeight = 38
        Else
            Me.WindowState = FormWindowState.Maximized
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            FullScreenToolStripMenuItem.Checked = False
            ToggleFullScreenToolStripMenuItem.Checked = False
            Me.TopMost = False
            FullScreenWidth = 0
            FullScreenHeight = 0
        End If
        Border(0)
        ' The number of visible editor lines changes with the window size, so LinesOnScreen is
        ' read again after the switch.
        LinesOnScreen = SendMessage(sci, Constant.SCI_LINESONSCREEN, 0, 0)
    End Sub

    ''' <summary>
    ''' Works like the handler above, except that entering calls ToggleFullScreen. Leaving is
    ''' identical, so the two modes share one checked state.
    ''' </summary>
    Private Sub ToggleFullScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToggleFullScreenToolStripMenuItem.Click
        If FullScreenToolStripMenuItem.Checked = False Then
            ToggleFullScreen()
            FullScreenToolStripMenuItem.Checked = True
            ToggleFullScreenToolStripMenuItem.Checked = True
            FullScreenWidth = 15
            FullScreenHeight = 38
        Else
            Me.WindowState = FormWindowState.Maximized
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            FullScreenToolStripMenuItem.Checked = False
            ToggleFullScreenToolStripMenuItem.Checked = False
            Me.TopMost = False
            FullScreenWidth = 0
            FullScreenHeight = 0
        End If
        Border(0)
        LinesOnScreen = SendMessage(sci, Constant.SCI_LINESONSCREEN, 0, 0)
    End Sub

    Private Sub AlwaysOnTopToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AlwaysOnTopToolStripMenuItem.Click
        If AlwaysOnTopToolStripMenuItem.Checked = False Then
            Me.TopMost = True
            AlwaysOnTopToolStripMenuItem.Checked = True
        Else
            Me.TopMost = False
            AlwaysOnTopToolStripMenuItem.Checked = False
        End If
    End Sub


    ''' <summary>
    ''' Toggles the fold of each line for which message 2230 returns 1. Folding hides lines without
    ''' removing them, so the count read before the loop stays valid while it runs.
    ''' </summary>
    Private Sub FoldAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FoldAllToolStripMenuItem.Click
        Try
            Constant.WM_NOTIFY = 0
            Dim FoldLevel As Integer
            Dim LinesCount As Integer = SendMessage(sci, SCI_GETLINECOUNT, 0, 0)
            Dim Spacer As String = ""
            For Line As Integer = 0 To LinesCount - 1
                FoldLevel = SendMessage(sci, 2230, Line, 0)
                If FoldLevel = 1 Then
                    SendMessage(sci, SCI_TOGGLEFOLD, Line, 0)
                End If
            Next
            If Spacer <> "" Then
                Clipboard.SetText(Spacer)
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [1200]")
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of the fold-all handler: toggles each line for which message 2230 returns 0.
    ''' </summary>
    Private Sub UnfoldAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UnfoldAllToolStripMenuItem.Click
        Try
            Constant.WM_NOTIFY = 0
            Dim FoldLevel As Integer
            Dim LinesCount As Integer = SendMessage(sci, SCI_GETLINECOUNT, 0, 0)
            Dim Spacer As String = ""
            For Line As Integer = 0 To LinesCount - 1
                FoldLevel = SendMessage(sci, 2230, Line, 0)
                If FoldLevel = 0 Then
                    SendMessage(sci, SCI_TOGGLEFOLD, Line, 0)
                End If

            Next
            If Spacer <> "" Then
                Clipboard.SetText(Spacer)
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [642]")
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub

    Private Sub ZoomInToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ZoomInToolStripMenuItem.Click
        SendMessage(sci, Constant.SCI_ZOOMIN, 0, 0)
    End Sub

    Private Sub ZoomOutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ZoomOutToolStripMenuItem.Click
        SendMessage(sci, Constant.SCI_ZOOMOUT, 0, 0)
    End Sub

    Private Sub RestoreDefaultZoomToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RestoreDefaultZoomToolStripMenuItem.Click
        SendMessage(sci, Constant.SCI_SETZOOM, 0, 0)
    End Sub

    Private Sub NextFileTabToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NextFileTabToolStripMenuItem.Click
        NextFileTab()
    End Sub
    ''' <summary>
    ''' Selects the next tab, wrapping from the last to the first. With 3 tabs, index 2 becomes 3,
    ''' which is above 2, so tab 0 is selected. The MouseDown handler is then called with Nothing
    ''' for both arguments so the switch runs the same code as a click, and that handler must cope
    ''' with a null sender and event.
    ''' </summary>
    Public Sub NextFileTab()
        Dim Index As Integer = TabControl1.SelectedIndex + 1
        If Index > (TabControl1.TabCount - 1) Then
            Index = 0
        End If
        TabControl1.SelectedIndex = Index
        TabControl1_MouseDown(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Mirror of NextFileTab: index 0 wraps to TabCount - 1, for example to 2 with 3 tabs.
    ''' </summary>
    Public Sub PrevFileTab()
        Dim Index As Integer = TabControl1.SelectedIndex - 1
        If Index < 0 Then
            Index = TabControl1.TabCount - 1
        End If
        TabControl1.SelectedIndex = Index
        TabControl1_MouseDown(Nothing, Nothing)
    End Sub
    Private Sub FileTabToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FileTabToolStripMenuItem.Click
        PrevFileTab()
    End Sub

    ''' <summary>
    ''' Deletes lines that hold only tabs and spaces. LineAfterCol is the line being examined and
    ''' advances only when a line is kept, so after a deletion the next line moves up into the same
    ''' index and is examined on the next pass. The pass count, line count minus one, is fixed
    ''' before any deletion: with 5 lines there are 4 passes.
    ''' </summary>
    Public Sub DeleteBlankLines()
        Constant.WM_NOTIFY = 0
        Dim FoldLevel As Integer
        Dim LineAfterCol As Integer = 0
        Dim TotalLines As Integer = SendMessage(sci, SCI_GETLINECOUNT, 0, 0)
        TotalLines = TotalLines - 2
        For Line As Integer = 0 To TotalLines
            ' SCI_LINEDELETE acts on the caret line, so the caret is moved to the examined line
            ' first. The returned value is not used.
            FoldLevel = SendMessage(sci, SCI_GOTOLINE, LineAfterCol, 0)
            Dim LineText As String
            LineText = GetCurrentLine()
            Dim Regme As New Regex("\t", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            ' Tabs are removed here and Trim below removes spaces, so a line of mixed tabs and
            ' spaces counts as blank.
            LineText = Regme.Replace(LineText, "")
            If Trim(LineText) = "" Then
                SendMessage(sci, SCI_LINEDELETE, 0, 0)
            Else
                LineAfterCol = LineAfterCol + 1
            End If
        Next

    End Sub

    Private Sub AboutMirevikToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutMirevikToolStripMenuItem.Click
        GetMarkerLines()
        ' Hiding the form first lets Show(Me) display the same form again with this window as
        ' owner.
        About.Visible = False
        About.Show(Me)

    End Sub

    ''' <summary>
    ''' Lists the files of the selected folder, but not its subfolders. Each item's text is the name
    ''' after the last backslash, and its key and tooltip are the full path. x is the index of the
    ''' item just added and starts at 0 on every call, matching the cleared list. A folder that does
    ''' not exist on disk leaves the list empty.
    ''' </summary>
    Private Sub ExpTree1_ExpTreeNodeSelected(ByVal SelPath As String, ByVal Item As CShItem) Handles ExpTree1.ExpTreeNodeSelected
        Dim x As Integer
        Dim ext As String
        Dim dt As Date
        Dim dts As String
        Dim fileEntries() As String
        Dim fileName As String

        ListViewFiles.Items.Clear()
        If Directory.Exists(ExpTree1.SelectedItem.Path.ToString) Then
            fileEntries = Directory.GetFiles(ExpTree1.SelectedItem.Path.ToString)
            For Each fileName In fileEntries
                ext = Path.GetExtension(fileName) 'only get the extension
                dt = File.GetLastWriteTime(fileName) 'tie in the date/time of the last change and convert it to a string
                dts = dt.ToString
                ListViewFiles.Items.Add(fileName.Substring(fileName.LastIndexOf("\"c) + 1), fileName.ToString)
                ListViewFiles.Items(x).ToolTipText = fileName
                x += 1
            Next fileName
        End If
    End Sub

    Private Sub ExpTree1_StartUpDirectoryChanged(ByVal newVal As ExpTreeLib.ExpTree.StartDir) Handles ExpTree1.StartUpDirectoryChanged

    End Sub

    Private Sub AddToFavoritesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddToFavoritesToolStripMenuItem.Click
        Dim newRoot As String = ExpTree1.SelectedItem.Path.ToString
        If Directory.Exists(newRoot) Then
            SaveFavoritesDirs(newRoot)
        End If
    End Sub

    ''' <summary>
    ''' Process.Start with a web address opens it in the system's default handler.
    ''' </summary>
    Private Sub MirevikIsOnFacebookToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MirevikIsOnFacebookToolStripMenuItem.Click
        Call Diagnostics.Process.Start("http://www.social.example/pages/editor-team")
    End Sub

    Private Sub MirevikCMSToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MirevikCMSToolStripMenuItem.Click
        Call Diagnostics.Process.Start("http://www.cms-project.example")
    End Sub

    Private Sub WwwmibeniacomToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WwwmibeniacomToolStripMenuItem.Click
        Call Diagnostics.Process.Start("http://www.customer-one.example")
    End Sub

    Private Sub WwwsyvirexcomToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WwwsyvirexcomToolStripMenuItem.Click
        Call Diagnostics.Process.Start("http://www.customer-two.example")
    End Sub

    Private Sub WwwdalratracomToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WwwdalratracomToolStripMenuItem.Click
        Call Diagnostics.Process.Start("http://www.customer-three.example")
    End Sub

    Private Sub EHomeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EHomeToolStripMenuItem.Click
        Call Diagnostics.Process.Start("http://vendor.example")
    End Sub

    Private Sub AddToFavoritesToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddToFavoritesToolStripMenuItem1.Click
        ' The dialog result is not read. Whether anything is saved depends only on
        ' Directory.Exists of SelectedPath.
        FolderBrowserDialog1.ShowDialog()
        If Directory.Exists(FolderBrowserDialog1.SelectedPath) Then
            SaveFavoritesDirs(FolderBrowserDialog1.SelectedPath)
        End If
    End Sub

    Private Sub EProjectPageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EProjectPageToolStripMenuItem.Click
        Call Diagnostics.Process.Start("http://editor-project.example")
    End Sub

    Private Sub ForumToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ForumToolStripMenuItem.Click
        Call Diagnostics.Process.Start("http://www.social.example/pages/editor-team?sk=app_APP_ID")
    End Sub


    Private Sub ToolStripButtonComment_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonComment.Click
        Comment()
    End Sub

    Private Sub ToolStripButtonUncomment_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonUncomment.Click
        Uncomment()
    End Sub

    Private Sub BlockCommentToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BlockCommentToolStripMenuItem.Click, BlockCommentToolStripMenuItem1.Click
        Comment()
    End Sub

    Private Sub BlockUncommentToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BlockUncommentToolStripMenuItem.Click, BlockUncommentToolStripMenuItem1.Click
        Uncomment()
    End Sub

    Private Sub StreamCommentToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StreamCommentToolStripMenuItem.Click
        StreamComment()
    End Sub

    ''' <summary>
    ''' Refreshes the variable list from the editor text, then hides the other side-panel views and
    ''' shows the list inside PanelMacro.
    ''' </summary>
    Private Sub TtttToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VariablesToolStripMenuItem.Click
        UpdateVariables()
        Label1.Text = "Variables"
        Macro.Visible = False
        SplitContainer1.Visible = False
        ListClasses.Visible = False
        ListClipboard.Visible = False
        AxWebBrowser1.Visible = False
        WebBrowser1.Visible = False
        ListVariables.Visible = True
        PanelMacro.Visible = True
        Border(0)
    End Sub

    Private Sub LabelFindClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LabelFindClose.Click
        ' Height 0 together with Visible False gives the same closed footer state that
        ' SetFormTitle uses.
        PanelFooter.Height = 0
        PanelFooter.Visible = False
    End Sub

    Private Sub LabelFindClose_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelFindClose.MouseEnter
        LabelFindClose.ForeColor = Color.Fuchsia
    End Sub

    Private Sub PictureBoxFind_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxFind.MouseLeave
        LabelFindClose.ForeColor = Color.Black
    End Sub

    Private Sub PictureBoxFind_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxFind.Resize
        LabelFindClose.Left = PanelFooter.Width - 18
    End Sub

    ''' <summary>
    ''' Each footer view fills the panel's width and its height minus 33 pixels, so at height 100
    ''' the views are 67 high.
    ''' </summary>
    Private Sub PanelFooter_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles PanelFooter.Resize
        TreeViewFind.Height = PanelFooter.Height - 33
        TreeViewFind.Width = PanelFooter.Width
        TreeViewDebug.Height = PanelFooter.Height - 33
        TreeViewDebug.Width = PanelFooter.Width
        Log.Height = PanelFooter.Height - 33
        Log.Width = PanelFooter.Width
        PanelFTPEditFile.Height = PanelFooter.Height - 33
        PanelFTPEditFile.Width = PanelFooter.Width
    End Sub

    Private Sub LabelPlus_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LabelPlus.Click
        ' Grows the footer in 50-pixel steps only while it is under 500. Starting from 100 it
        ' stops at 500, but a height of 480 would become 530.
        If PanelFooter.Height < 500 Then
            PanelFooter.Height = PanelFooter.Height + 50
            Border(0)
        End If
    End Sub

    Private Sub LabelMinus_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMinus.Click
        ' Shrinks in 50-pixel steps only while the height is above 100, so from 500 it stops at
        ' 100.
        If PanelFooter.Height > 100 Then
            PanelFooter.Height = PanelFooter.Height - 50
            Border(0)
        End If
    End Sub

    Private Sub TreeViewFind_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TreeViewFind.DoubleClick
        ' The node's tooltip holds one search hit as "|"-separated fields. Field 0 is passed to
        ' SetPointer, 1 is the 0-based line, 2 the column, 4 the search text, and 5 to 7 the match
        ' case, whole word and regex flags as Boolean text. Field 3 is not read. With no Try, a
        ' field that CInt or CBool cannot convert throws.
        If TreeViewFind.SelectedNode IsNot Nothing AndAlso TreeViewFind.SelectedNode.ToolTipText.Contains("|") Then
            Dim SearchDetails() As String
            Dim Position As Integer
            SearchDetails = Strings.Split(TreeViewFind.SelectedNode.ToolTipText, "|")
            SetPointer(CInt(SearchDetails(0)))
            SendMessage(sci, Constant.SCI_GOTOLINE, CInt(SearchDetails(1)), 0)
            ' SCI_FINDCOLUMN turns the line and column into a document position, counting a tab by
            ' its display width. The caret is then placed there with an empty selection before
            ' Find Next runs.
            Position = SendMessage(sci, Constant.SCI_FINDCOLUMN, CInt(SearchDetails(1)), CInt(SearchDetails(2)))
            SendMessage(sci, SCI_SETSEL, Position, Position)
            Find.FindWhat.Text = SearchDetails(4)
            Find.FindMatchCase.Checked = CBool(SearchDetails(5))
            Find.FindMatchWholeWord.Checked = CBool(SearchDetails(6))
            Find.FindUseRegularExpressions.Checked = CBool(SearchDetails(7))
            EditorFocus()
            FindNextToolStripMenuItem_Click(Nothing, Nothing)
        End If
    End Sub


    Private Sub TreeViewFind_DrawNode(ByVal sender As Object, ByVal e As DrawTreeNodeEventArgs) Handles TreeViewFind.DrawNode
    End Sub

    Private Sub ClassesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClassesToolStripMenuItem.Click
        UpdateClasses()
        ' "&&" shows as a single "&" because a label treats a lone "&" as a mnemonic marker.
        Label1.Text = "Classes && Functions"
        Macro.Visible = False
        SplitContainer1.Visible = False
        ListVariables.Visible = False
        ListClipboard.Visible = False
        AxWebBrowser1.Visible = False
        WebBrowser1.Visible = False
        ListClasses.Visible = True
        PanelMacro.Visible = True
        Border(0)
    End Sub

    Private Sub ListVariables_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListVariables.SelectedIndexChanged
        ' Searches for the chosen entry as plain, case-sensitive text. Picking the entry that is
        ' already selected raises no SelectedIndexChanged, so no new search runs.
        Find.FindWhat.Text = CStr(ListVariables.SelectedItem)
        Find.FindMatchCase.Checked = True
        Find.FindMatchWholeWord.Checked = False
        Find.FindUseRegularExpressions.Checked = False
        EditorFocus()
        FindNextToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub ListClasses_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListClasses.SelectedIndexChanged
        Find.FindWhat.Text = CStr(ListClasses.SelectedItem)
        Find.FindMatchCase.Checked = True
        Find.FindMatchWholeWord.Checked = False
        Find.FindUseRegularExpressions.Checked = False
        EditorFocus()
        FindNextToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Reads the whole body of the version file and compares it with the About label minus its "E++
    ''' v" prefix. Any textual difference, not only a higher version, starts the update, and an
    ''' equal string only shows a message.
    ''' </summary>
    Private Sub UpdateEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateEToolStripMenuItem.Click
        Try

            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create("http://vendor.example/editor/latest.txt")
            Dim myResponse As System.Net.WebResponse = myRequest.GetResponse()
            Dim sRead As IO.StreamReader = New IO.StreamReader(myResponse.GetResponseStream())
            Version = sRead.ReadToEnd
            sRead.Close()
            myResponse.Close()

            If Version <> About.LabelVersion.Text.Replace("E++ v", "") Then
                Dim wr As System.Net.WebRequest = System.Net.WebRequest.Create(New System.Uri("http://www.vendor.example/editor/epp.exe"))
                Dim Response As System.Net.WebResponse
                ' Only this response's ContentLength is used, as TotalFileSize, and it is -1 when
                ' the server sends no length. The response is closed without reading the body.
                Response = wr.GetResponse
                TotalFileSize = Response.ContentLength
                Response.Close()
                ' The menu item is disabled first so it cannot start a second update while one
                ' runs.
                UpdateEToolStripMenuItem.Enabled = False
                UpdateForm.Visible = False
                UpdateForm.Show(Me)
                TimerUpdate.Enabled = True
                ' UpdateComplete is cleared before the thread starts, so the True that
                ' BackgroundUpdate sets cannot be overwritten afterwards.
                UpdateComplete = False
                Dim oThread As New System.Threading.Thread(AddressOf BackgroundUpdate)
                oThread.Start()
            Else
                MsgBox("No update is available.")
            End If


        Catch ex As Exception
            MsgBox(ex.Message.ToString & " [166]")
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread. The remote address joins HostName, RemotePath and
    ''' DownloadRemoteFilePath with no separator added, and the local file joins LocalPath and
    ''' DownloadFileName the same way, so each part must carry its own slashes. The download
    ''' overwrites an existing file and times out after 1,000,000 ms.
    ''' </summary>
    Public Sub BackgroundDownload()
        Try
            FTPAction = "Download"
            ToolStripStatusBar.Text = "Downloading " & DownloadFileName
            My.Computer.Network.DownloadFile(HostName & RemotePath & DownloadRemoteFilePath, LocalPath & DownloadFileName, UserName, Password, False, 1000000, True)
            ' RunOpenFileTimer is set before the sound plays, so a failure in Play leaves the flag
            ' set while the Catch also sets ConnectionShow.
            RunOpenFileTimer = True
            My.Computer.Audio.Play(AppPath & "\done.wav")
            ToolStripStatusBar.Visible = False
        Catch ex As Exception
            ToolStripStatusBar.Visible = False
            ConnectionShow = True
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub
    ''' <summary>
    ''' The old copy is deleted first because this two-argument DownloadFile does not overwrite an
    ''' existing file and would throw. UpdateComplete becomes True only after the new program has
    ''' started, and any failure instead hides the status bar and sets ConnectionShow.
    ''' </summary>
    Public Sub BackgroundUpdate()
        Try
            System.IO.File.Delete("C:\Mirevik\epp.exe")
            My.Computer.Network.DownloadFile("http://www.vendor.example/editor/epp.exe", "C:\Mirevik\epp.exe")
            Diagnostics.Process.Start("C:\Mirevik\epp.exe")
            UpdateComplete = True
        Catch ex As Exception
            ToolStripStatusBar.Visible = False
            ConnectionShow = True
        Finally
            Constant.WM_NOTIFY = 78
        End Try
    End Sub

End Class
