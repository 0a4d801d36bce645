' Runs find and replace against a Scintilla editor control through SendMessage, plus a file
' download helper and editor style helpers. Find-all and the replace-all routines share one loop
' pattern: the first pass, while OccurrencesNo is 0, aims the target at the whole document (or the
' selection), and each later pass first handles the match found by the pass before and then
' searches again from the end of the target. OccurrencesNo, SearchToPos, SearchFromPos,
' ReplaceStore, FindNo, RootFindNo and TotalOccurrencesNo are form-level state shared across
' calls, so each routine resets the counters it uses before leaving. WM_NOTIFY is set to 0 or 78
' on entry and set back to 78 in Finally blocks. Replace in files skips the editor and edits files
' on disk with .NET strings and Regex.
Option Compare Text

Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Text

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the URL in the status bar, downloads DownloadFileURL to DownloadFilePath and plays
    ''' done.wav from AppPath; the status bar is hidden on success and on error alike.
    ''' </summary>
    Public Sub BackgroundDownloadFile()
        Try
            ToolStripStatusBar.Text = DownloadFile.ComboBoxFileURL.Text
            ' The download call blocks until the file is written or an exception is raised, so the
            ' sound plays only after a successful download.
            My.Computer.Network.DownloadFile(DownloadFileURL, DownloadFilePath)
            My.Computer.Audio.Play(AppPath & "\done.wav")

            ToolStripStatusBar.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message.ToString() + " [9556]")
            ToolStripStatusBar.Visible = False
        Finally
            ' Runs after both the success path and the error path, so WM_NOTIFY is 78 whichever
            ' path was taken.
            WM_NOTIFY = 78
        End Try
    End Sub

    ''' <summary>
    ''' Searches every open tab for FindWhat and builds a tree: one root per search, one child per
    ''' document with hits, and one grandchild per hit. Hits are also highlighted with an indicator
    ''' and, optionally, marked with a margin marker.
    ''' </summary>
    Public Function SearchFindAllOpen(FindWhat As String) As Boolean
        Try

            Dim FindFlags, FindReturn, FindEndPos As Long
            Dim FindStartPos, CountFiles As Integer
            Dim XHits, FirstFind, YDocumentPointer As Integer


            ' WM_NOTIFY stays 0 while the search runs; both the empty-text exit and the Finally
            ' block set it back to 78.
            WM_NOTIFY = 0
            TreeViewFind.CollapseAll()
            XHits = 0 'Hits
            CountFiles = 0
            YDocumentPointer = 0

            If FindWhat = "" Then
                WM_NOTIFY = 78
                Exit Function
            End If

            Dim FoundLineNo, FindLength As Integer
            Dim FoundCharNo As Long
            ' The flag bits come only from the three Find dialog checkboxes and are set once for
            ' every tab searched.
            FindFlags = 0

            If Find.FindMatchCase.Checked Then
                FindFlags = FindFlags Or &H4
            End If

            If Find.FindMatchWholeWord.Checked Then
                FindFlags = FindFlags Or &H2
            End If

            If Find.FindUseRegularExpressions.Checked Then
                FindFlags = FindFlags Or &H200000
                FindFlags = FindFlags Or &H400000
            End If

            SendMessage(sci, SCI_SETSEARCHFLAGS, FindFlags, 0)
            FirstFind = RootFindNo
            ' Later lines reach this root as Nodes(RootFindNo), so RootFindNo must be this root's
            ' index; it is advanced once the search completes.
            TreeViewFind.Nodes.Add("Search """ & FindWhat & """")
            For Each TabItem As TabPage In TabControl1.TabPages
                ' The document is swapped only when the editor is not already showing this tab's
                ' document; a tab's Name holds its document pointer.
                If SendMessage(sci, SCI_GETDOCPOINTER, 0, 0) <> TabItem.Name Then
                    SendMessage(sci, SCI_SETDOCPOINTER, 0, TabItem.Name)
                End If

                ' The document node uses the tab's tooltip text when it has one, otherwise the tab
                ' caption.
                If TabItem.ToolTipText <> "" Then
                    TreeViewFind.Nodes(RootFindNo).Nodes.Add(TabItem.ToolTipText)
                Else
                    TreeViewFind.Nodes(RootFindNo).Nodes.Add(TabItem.Text)
                End If
                ' The upper bound only keeps the loop running; it ends through Exit For when a
                ' search fails. Each hit is recorded one pass after it is found. In "a a"
                ' searching "a": pass 1 finds 0-1; pass 2 records it and finds 2-3; pass 3 records
                ' that, finds nothing and leaves.
                For x As Integer = 1 To 999999999
                    Dim AtEnd As Boolean = False
                    ' Handles the previous pass's hit while the target still spans it: highlights
                    ' it, then reads its zero-based line and column.
                    If OccurrencesNo <> 0 Then
                        FoundCharNo = SendMessage(sci, SCI_GETTARGETSTART, 0, 0)
                        FindEndPos = SendMessage(sci, SCI_GETTARGETEND, 0, 0)
                        SendMessage(sci, SCI_INDICATORFILLRANGE, CType(FoundCharNo, Integer), CType(FindEndPos - FoundCharNo, Integer))
                        Dim FoundLineNo1, FoundCharNo1 As Integer
                        FoundLineNo1 = SendMessage(sci, SCI_LINEFROMPOSITION, CType(FoundCharNo, Integer), 0)
                        FoundCharNo1 = SendMessage(sci, SCI_GETCOLUMN, CType(FoundCharNo, Integer), 0)
                        FindLength = CType(FindEndPos - FoundCharNo, Integer)
                        FoundLineNo = FoundLineNo1 + 1 ' Relates to the Line number of the found Hit


                        If Find.CheckBoxMarkLine.Checked = True Then
                            SendMessage(sci, SCI_MARKERADD, FoundLineNo1, 2)
                        End If

                        ' The node text shows the one-based line number followed by that line's
                        ' text.
                        TreeViewFind.Nodes(RootFindNo).Nodes(FindNo).Nodes.Add("Line " & FoundLineNo.ToString & ":" & GetLine(FoundLineNo1))
                        ' YDocumentPointer counts hits already added under this document node, so
                        ' it is the index of the node just added.
                        With TreeViewFind.Nodes(RootFindNo).Nodes(FindNo).Nodes(YDocumentPointer)
                            ' Pipe-separated fields: document pointer, zero-based line, column,
                            ' match length, search text, then the three option flags.
                            .ToolTipText = TabItem.Name & "|" & FoundLineNo1 & "|" & FoundCharNo1 & "|" & FindLength.ToString & "|" & FindWhat & "|" & Find.FindMatchCase.Checked.ToString & "|" & Find.FindMatchWholeWord.Checked.ToString & "|" & Find.FindUseRegularExpressions.Checked.ToString
                        End With
                        YDocumentPointer += +1
                    End If


                    ' On the first pass the target runs from 0 to a large end so the whole
                    ' document is searched.
                    If OccurrencesNo = 0 Then
                        SearchToPos = 999999999
                        SendMessage(sci, SCI_SETTARGETSTART, 0, 0)
                        SendMessage(sci, SCI_SETTARGETEND, SearchToPos, 0)
                    Else
                        ' Later searches start at the end of the previous hit, so hits are found
                        ' in order and never overlap.
                        FindStartPos = SendMessage(sci, SCI_GETTARGETEND, 0, 0)
                        ' After an empty match the next search starts one character later. An
                        ' empty match at the end of the text is the last one.
                        If FindStartPos = SendMessage(sci, SCI_GETTARGETSTART, 0, 0) Then
                            AtEnd = StepPastEmptyMatch(FindStartPos)
                        End If
                        SendMessage(sci, SCI_SETTARGETSTART, CType(FindStartPos, Integer), 0)
                        SendMessage(sci, SCI_SETTARGETEND, SearchToPos, 0)
                    End If

                    FindReturn = SendMessageString(sci, SCI_SEARCHINTARGET, FindWhat.Length, FindWhat)
                    ' A search past an empty match at the end of the text is treated as a miss,
                    ' which ends this document.
                    If AtEnd Then FindReturn = -1

                    If FindReturn <> -1 Then
                        OccurrencesNo = OccurrencesNo + 1
                        TotalOccurrencesNo = TotalOccurrencesNo + 1
                    Else
                        ' With no hits in this document, the indicator is cleared over a length
                        ' taken from CharsNoLabel.
                        If OccurrencesNo = 0 Then
                            SendMessage(sci, SCI_INDICATORCLEARRANGE, 0, CharsNoLabel.Text)
                        End If
                        Me.Focus()
                        SetFocus(sci)
                        YDocumentPointer = 0
                        ' FindNo is the index of the current document node under the root. When
                        ' there were no hits it is stepped back and the empty node removed, so the
                        ' next document reuses that index.
                        FindNo += +1
                        If OccurrencesNo >= 1 Then
                            XHits = XHits + 1
                        Else
                            FindNo = FindNo - 1
                            TreeViewFind.Nodes(RootFindNo).Nodes(FindNo).Remove()
                        End If

                        ' Reset so the next tab starts with a whole-document first pass; later
                        ' routines also rely on this counter being 0.
                        OccurrencesNo = 0
                        Exit For
                    End If

                Next
            Next

            ' The root caption gets the total hit count and the number of documents with at least
            ' one hit.
            TreeViewFind.Nodes(RootFindNo).Text = TreeViewFind.Nodes(RootFindNo).Text & " (" & TotalOccurrencesNo.ToString & " Hits in " & XHits & " Files)"
            FindNo = 0
            TreeViewFind.Nodes(RootFindNo).ExpandAll()
            TreeViewFind.SelectedNode = TreeViewFind.Nodes(RootFindNo)
            ' Advanced so the next search adds its root after this one; FindNo and
            ' TotalOccurrencesNo are reset for that search.
            RootFindNo += +1
            TotalOccurrencesNo = 0
            Find.DisableButtons(0)


        Catch ex As Exception
            MsgBox(ex.Message.ToString() + " [95]")
        Finally
            WM_NOTIFY = 78
        End Try
    End Function
    ''' <summary>
    ''' Replace-and-find-next. If the selection is the match this method selected last time, it is
    ''' replaced first; then the next match is found and selected, and its text is kept in
    ''' ReplaceStore for the next call. For "cat cat" with cat→dog: call 1 selects 0-3; call 2
    ''' replaces it and selects the second "cat".
    ''' </summary>
    Public Sub SearchReplace(ReplaceWhat As String, ReplaceWith As String, ReplaceMatchCase As Boolean, ReplaceMatchWholeWord As Boolean, ReplaceUseRegularExpressions As Boolean, ReplaceSearchUp As Boolean, ReplaceWrapAround As Boolean)
        If ReplaceWhat = "" Then
            Find.DisableButtons(0)

        Else
            Dim FindStartPos, FindEndPos As Long
            Dim ReplaceLength As Integer
            Dim FindFlags, FindReturn As Long
            Dim Selected, ReplaceOverTypeTarget As Boolean

            ' Option Compare Text makes this equality check case-insensitive, and an empty
            ' ReplaceStore skips replacing.
            If ReplaceStore = GetSelText() And ReplaceStore <> "" Then
                If ReplaceUseRegularExpressions Then
                    ' For a regex the selection becomes the target and is searched again, so the
                    ' tagged groups are set before SCI_REPLACETARGETRE expands them in
                    ' ReplaceWith.
                    SendMessage(sci, SCI_TARGETFROMSELECTION, 0, 0)
                    FindReturn = SendMessageString(sci, SCI_SEARCHINTARGET, ReplaceWhat.Length, ReplaceWhat)
                    ReplaceLength = SendMessageString(sci, SCI_REPLACETARGETRE, ReplaceWith.Length, ReplaceWith)
                Else
                    SendMessageString(sci, SCI_REPLACESEL, ReplaceStore.Length, ReplaceWith)
                End If
            End If

            FindFlags = 0
            If ReplaceMatchCase Then
                FindFlags = FindFlags Or &H4
            End If
            If Selected Then
                FindFlags = FindFlags Or &H100000
            End If
            If ReplaceMatchWholeWord Then
                FindFlags = FindFlags Or &H2
            End If
            If ReplaceUseRegularExpressions Then
                FindFlags = FindFlags Or &H200000
                FindFlags = FindFlags Or &H400000
            End If
            SendMessage(sci, SCI_SETSEARCHFLAGS, FindFlags, 0)

            If ReplaceOverTypeTarget Then
                FindStartPos = SendMessage(sci, SCI_GETSELECTIONSTART, 0, 0)
                FindEndPos = SendMessage(sci, SCI_GETSELECTIONEND, 0, 0)

            Else
                ' A forward search runs from the selection end to the text end. A backward search
                ' uses a target whose start is greater than its end, from the selection start down
                ' to 0.
                If Not ReplaceSearchUp Then
                    FindStartPos = SendMessage(sci, SCI_GETSELECTIONEND, 0, 0)
                    FindEndPos = SendMessage(sci, SCI_GETTEXTLENGTH, 0, 0)
                Else
                    FindStartPos = SendMessage(sci, SCI_GETSELECTIONSTART, 0, 0)
                    FindEndPos = 0
                End If
            End If

            SendMessage(sci, SCI_SETTARGETSTART, CType(FindStartPos, Integer), 0)
            SendMessage(sci, SCI_SETTARGETEND, CType(FindEndPos, Integer), 0)

            ' After a replacement the selection ends at the inserted text, so the search resumes
            ' after it.
            FindReturn = SendMessageString(sci, SCI_SEARCHINTARGET, ReplaceWhat.Length, ReplaceWhat)

            If FindReturn > -1 Then
                FindStartPos = SendMessage(sci, SCI_GETTARGETSTART, 0, 0)
                FindEndPos = SendMessage(sci, SCI_GETTARGETEND, 0, 0)
                SendMessage(sci, SCI_SETSEL, CType(FindStartPos, Integer), CType(FindEndPos, Integer))
            Else
                ' With wrap-around the search is repeated once over the whole document, in the
                ' same direction.
                If ReplaceWrapAround Then
                    If Not ReplaceSearchUp Then
                        FindStartPos = 0
                        FindEndPos = SendMessage(sci, SCI_GETTEXTLENGTH, 0, 0)
                    Else
                        FindStartPos = SendMessage(sci, SCI_GETTEXTLENGTH, 0, 0)
                        FindEndPos = 0
                    End If

                    SendMessage(sci, SCI_SETTARGETSTART, CType(FindStartPos, Integer), 0)
                    SendMessage(sci, SCI_SETTARGETEND, CType(FindEndPos, Integer), 0)

                    FindReturn = SendMessageString(sci, SCI_SEARCHINTARGET, ReplaceWhat.Length, ReplaceWhat)
                    If FindReturn > -1 Then
                        FindStartPos = SendMessage(sci, SCI_GETTARGETSTART, 0, 0)
                        FindEndPos = SendMessage(sci, SCI_GETTARGETEND, 0, 0)
                        SendMessage(sci, SCI_SETSEL, CType(FindStartPos, Integer), CType(FindEndPos, Integer))
                    End If
                End If
            End If

            ' The found match is now selected, so storing the selected text lets the next call
            ' recognise it and replace it.
            If FindReturn > -1 Then
                ReplaceStore = GetSelText()
            Else
                MsgBox("The following specified text was not found:" & vbCr & ReplaceWhat, MsgBoxStyle.Information, "Replace")
                ' Clearing ReplaceStore makes the next call search without replacing.
                ReplaceStore = ""
                Me.Focus()
                SetFocus(sci)
            End If
            Find.DisableButtons(0)

        End If
    End Sub

    ''' <summary>
    ''' Passes a command and two integer parameters to the editor; the command is converted to
    ''' UInteger for SendMessage.
    ''' </summary>
    Sub SendEditor(Command As Integer, Par1 As Integer, Par2 As Integer)
        SendMessage(sci, CType(Command, UInteger), Par1, Par2)
    End Sub

    ''' <summary>
    ''' Sets one style's colours, font, size, bold, italic and underline. Colours arrive as numeric
    ''' strings and are converted with CInt, which throws if the text is not numeric.
    ''' </summary>
    Sub SetStyle(StyleNo As Integer, FontBack As String, FontFore As String, _
          FontName As String, FontSize As Integer, FontBold As Integer, _
          FontItalic As Integer, FontUnderLine As Integer)
        SendMessage(sci, SCI_STYLESETFORE, StyleNo, CInt(FontFore))
        SendMessage(sci, SCI_STYLESETBACK, StyleNo, CInt(FontBack))
        ' An empty font name falls back to Fixedsys.
        If FontName = "" Then
            FontName = "Fixedsys"
        End If

        SendMessageString(sci, SCI_STYLESETFONT, StyleNo, FontName)

        SendEditor(SCI_STYLESETSIZE, StyleNo, FontSize)
        SendEditor(SCI_STYLESETBOLD, StyleNo, FontBold)
        SendEditor(SCI_STYLESETITALIC, StyleNo, FontItalic)
        SendEditor(SCI_STYLESETUNDERLINE, StyleNo, FontUnderLine)

    End Sub
    ' Moves Pos, where an empty match ended, one character on (SCI_POSITIONAFTER). Returns True
    ' when Pos is already the end of the text, so no later match can follow.
    Function StepPastEmptyMatch(ByRef Pos As Integer) As Boolean
        Dim After As Integer = SendMessage(sci, 2418, Pos, 0)
        ' The comparison is made before Pos is overwritten; when no later position exists, After
        ' equals Pos.
        StepPastEmptyMatch = (After = Pos)
        Pos = After
    End Function

    ''' <summary>
    ''' Replaces the current selection with strVal, passing its length.
    ''' </summary>
    Sub ReplaceSel(strVal As String)
        SendMessageString(sci, SCI_REPLACESEL, strVal.Length, strVal)
    End Sub

    ''' <summary>
    ''' Replaces every match in the current document, or only inside the selection, counting
    ''' replacements in OccurrencesNo. Pass n replaces the match found by pass n-1 and searches
    ''' again after the inserted text. With "aaa", a→bb: three matches are replaced and the fourth
    ''' search fails at position 6.
    ''' </summary>
    Public Sub SearchReplaceAll(ReplaceWhat As String, ReplaceWith As String, ReplaceMatchCase As Boolean, ReplaceMatchWholeWord As Boolean, ReplaceUseRegularExpressions As Boolean, InSelection As Boolean, ShowMessageBox As Boolean)

        Try
            Dim ReplaceLength As Integer

            WM_NOTIFY = 78
            ' SavePos pairs with RestorePos in the Finally block, so the saved position is
            ' restored even when an exception is raised.
            SavePos()

            Dim FindFlags As Integer = 0
            ' Flags are built from the SCFIND_ constants and set once before the loop.
            If ReplaceMatchCase Then FindFlags += SCFIND_MATCHCASE
            If ReplaceMatchWholeWord Then FindFlags += SCFIND_WHOLEWORD
            If ReplaceUseRegularExpressions Then FindFlags = FindFlags + SCFIND_REGEXP + SCFIND_POSIX

            SendMessage(sci, SCI_SETSEARCHFLAGS, FindFlags, 0)

            Dim EmptyMatch As Boolean
            For x As Integer = 1 To 999999999

                ' The target still spans the previous match. With regex, SCI_REPLACETARGETRE
                ' returns the length of the expanded text, because tagged groups make it differ
                ' from ReplaceWith.Length.
                If OccurrencesNo <> 0 Then
                    If ReplaceUseRegularExpressions Then
                        ReplaceLength = SendMessageString(sci, SCI_REPLACETARGETRE, ReplaceWith.Length, ReplaceWith)
                    Else
                        SendMessageString(sci, SCI_REPLACETARGET, ReplaceWith.Length, ReplaceWith)
                        ReplaceLength = ReplaceWith.Length
                    End If

                    ' A replacement can change the text length, so the selection end is read again
                    ' to keep SearchToPos in line.
                    If InSelection Then 'Recalculate new SearchToPos
                        SearchToPos = SendMessage(sci, SCI_GETSELECTIONEND, 0, 0)
                    End If

                End If

                If OccurrencesNo = 0 Then
                    If InSelection Then 'Start new search as within selection
                        ' The selection start and end are kept so the selection can be rebuilt
                        ' afterwards.
                        SearchFromPos = SendMessage(sci, SCI_GETSELECTIONSTART, 0, 0)
                        SearchToPos = SendMessage(sci, SCI_GETSELECTIONEND, 0, 0)
                        ' The first search covers exactly the selection.
                        SendMessage(sci, SCI_TARGETFROMSELECTION, 0, 0)
                    Else 'Start new search for all
                        SearchToPos = 999999999
                        SendMessage(sci, SCI_SETTARGETSTART, 0, 0)
                        SendMessage(sci, SCI_SETTARGETEND, SearchToPos, 0)
                    End If
                Else
                    Dim FindStartPos As Integer
                    ' After a replacement the target end is the end of the inserted text, so the
                    ' replacement itself is never searched again.
                    FindStartPos = SendMessage(sci, SCI_GETTARGETEND, 0, 0)
                    ' After an empty match the next search starts one character after the inserted
                    ' text. An empty match at the end of the text is the last one.
                    If EmptyMatch AndAlso StepPastEmptyMatch(FindStartPos) Then Exit For
                    SendMessage(sci, SCI_SETTARGETSTART, FindStartPos, 0)
                    ' Once the start passes the limit, no match can remain. SearchToPos is widened
                    ' by the last replacement's length before leaving and then serves as the
                    ' anchor when the selection is restored.
                    If SearchToPos < FindStartPos Then
                        SearchToPos = SearchToPos + ReplaceLength
                        Find.DisableButtons(0)
                        Exit For
                    Else
                        SendMessage(sci, SCI_SETTARGETEND, SearchToPos, 0)
                    End If
                End If

                Dim FindReturn As Integer
                FindReturn = SendMessageString(sci, SCI_SEARCHINTARGET, ReplaceWhat.Length, ReplaceWhat)
                ' A match is empty when it starts where it ends; the next pass then steps one
                ' character on through StepPastEmptyMatch.
                EmptyMatch = (FindReturn = SendMessage(sci, SCI_GETTARGETEND, 0, 0))
                If FindReturn <> -1 Then
                    OccurrencesNo = OccurrencesNo + 1
                Else
                    Exit For
                End If
            Next

            'Restore selection
            If InSelection Then
                ' The selection is rebuilt from its saved start to the updated end.
                SendMessage(sci, SCI_SETCURRENTPOS, SearchFromPos, 0)
                SendMessage(sci, SCI_SETANCHOR, SearchToPos, 0)
            Else
                RestoreLinePos()
            End If

            ' Clearing ReplaceStore stops a later single replace from acting on a stale selection.
            ReplaceStore = ""

            If ShowMessageBox Then
                ' OccurrencesNo still holds the count here; it is only reset in the Finally block.
                MessageBox.Show(OccurrencesNo.ToString & " Occurrences were replaced", "Replace All.", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Me.Focus()
            SetFocus(sci)

            ' With at least one replacement, the tab gets image 1 and the save commands are
            ' enabled.
            If OccurrencesNo >= 1 Then
                TabControl1.SelectedTab.ImageIndex = 1
                ToolStripButtonSave.Enabled = True
                MenuFileSave.Enabled = True
                MenuControlSave.Enabled = True
                SaveAllStatus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message.ToString() + " [16]")
        Finally
            RestorePos()
            ' Reset so the next search or replace starts with a first-pass search.
            OccurrencesNo = 0
            Find.DisableButtons(0)
            WM_NOTIFY = 78

        End Try
    End Sub


    ''' <summary>
    ''' Runs the replace-all loop over each open tab's document, or only checked documents when
    ''' Selected is 1, and ends by switching back to the document that was shown.
    ''' </summary>
    Public Sub SearchReplaceOpen(ReplaceWhat As String, ReplaceWith As String, ReplaceMatchCase As Boolean, ReplaceMatchWholeWord As Boolean, ReplaceUseRegularExpressions As Boolean, Selected As Integer)
        Try
            ' This local TotalOccurrencesNo hides the form-level one, so the shared find-all total
            ' is not touched.
            Dim ReplaceLength, TotalOccurrencesNo As Integer
            Dim FindReturn, BackupTab, FindFlags As Integer
            Dim EmptyMatch As Boolean


            WM_NOTIFY = 0
            TotalOccurrencesNo = 0
            FindFlags = 0

            If ReplaceMatchCase Then FindFlags += SCFIND_MATCHCASE
            If ReplaceMatchWholeWord Then FindFlags += SCFIND_WHOLEWORD
            If ReplaceUseRegularExpressions Then FindFlags = FindFlags + SCFIND_REGEXP + SCFIND_POSIX

            SendMessage(sci, SCI_SETSEARCHFLAGS, FindFlags, 0)

            ' The shown document is saved so it can be put back after the tabs have been cycled.
            Dim Backupfile As Integer = SendMessage(sci, SCI_GETDOCPOINTER, 0, 0)
            BackupTab = TabControl1.SelectedIndex
            For Each TabItem As TabPage In TabControl1.TabPages
                Dim indexOfPg As Integer = TabControl1.TabPages.IndexOf(TabItem)
                ' A tab's Name holds its document pointer, converted here to Integer for the
                ' comparisons.
                Dim Tabfilename As Integer = TabItem.Name
                If SendMessage(sci, SCI_GETDOCPOINTER, 0, 0) <> Tabfilename Then
                    SendMessage(sci, SCI_SETDOCPOINTER, 0, Tabfilename)
                End If

                ' Each document's line position is saved before editing and restored once its
                ' replacements are done.
                SaveLinePos()
                OccurrencesNo = 0

                ' CheckedDocumentsPointer and CheckedDocuments are read by the same index. A
                ' document is edited only if its pointer is listed and that entry is checked;
                ' otherwise Continue For skips it.
                If Selected = 1 Then
                    For x As Integer = 0 To Find.CheckedDocumentsPath.Items.Count - 1
                        If Find.CheckedDocumentsPointer.Items(x) = Tabfilename Then
                            If Find.CheckedDocuments.GetItemCheckState(x) = CheckState.Checked Then
                                GoTo ReplaceInDocument
                            End If
                            Exit For
                        End If
                    Next
                    Continue For
                End If

ReplaceInDocument:
                ' Same replace loop as SearchReplaceAll, always over the whole document.
                ' OccurrencesNo was reset above, so each document starts with a fresh first pass.
                For x As Integer = 1 To 999999999

                    If OccurrencesNo <> 0 Then
                        If ReplaceUseRegularExpressions Then
                            ReplaceLength = SendMessageString(sci, SCI_REPLACETARGETRE, ReplaceWith.Length, ReplaceWith)
                        Else
                            SendMessageString(sci, SCI_REPLACETARGET, ReplaceWith.Length, ReplaceWith)
                            ReplaceLength = ReplaceWith.Length
                        End If
                    End If

                    If OccurrencesNo = 0 Then
                        SearchToPos = 999999999
                        SendMessage(sci, SCI_SETTARGETSTART, 0, 0)
                        SendMessage(sci, SCI_SETTARGETEND, SearchToPos, 0)
                    Else
                        Dim FindStartPos As Integer
                        FindStartPos = SendMessage(sci, SCI_GETTARGETEND, 0, 0)
                        ' After an empty match the next search starts one character after the inserted
                        ' text. An empty match at the end of the text is the last one.
                        If EmptyMatch AndAlso StepPastEmptyMatch(FindStartPos) Then Exit For
                        SendMessage(sci, SCI_SETTARGETSTART, FindStartPos, 0)
                        If SearchToPos < FindStartPos Then
                            SearchToPos = SearchToPos + ReplaceLength
                            Find.DisableButtons(0)
                            Exit For
                        Else
                            SendMessage(sci, SCI_SETTARGETEND, SearchToPos, 0)
                        End If
                    End If

                    FindReturn = SendMessageString(sci, SCI_SEARCHINTARGET, ReplaceWhat.Length, ReplaceWhat)
                    EmptyMatch = (FindReturn = SendMessage(sci, SCI_GETTARGETEND, 0, 0))
                    If FindReturn <> -1 Then
                        OccurrencesNo = OccurrencesNo + 1
                        TotalOccurrencesNo = TotalOccurrencesNo + 1
                    Else
                        Exit For
                    End If
                Next

                'Display modified file with pointers
                If OccurrencesNo > 0 Then
                    ' Only documents that changed get image 1; the save commands are enabled once
                    ' any document changes.
                    TabItem.ImageIndex = 1
                    ToolStripButtonSave.Enabled = True
                    MenuFileSave.Enabled = True
                    MenuControlSave.Enabled = True
                End If
                RestoreLinePos()
            Next

            ReplaceStore = ""
            ' The original document is restored after the loop has left the editor on the last
            ' tab's document.
            If SendMessage(sci, SCI_GETDOCPOINTER, 0, 0) <> Backupfile Then
                SendMessage(sci, SCI_SETDOCPOINTER, 0, Backupfile)
            End If
            ReplaceStore = ""
            If Selected = 1 Then
                MsgBox(TotalOccurrencesNo.ToString & " Occurrences were replaced", MsgBoxStyle.Information, "Replace all in selected documents only.")
            Else
                MsgBox(TotalOccurrencesNo.ToString & " Occurrences were replaced", MsgBoxStyle.Information, "Replace all in all open documents.")
            End If
            Me.Focus()
            SetFocus(sci)
            SaveAllStatus()
            Find.DisableButtons(0)

        Catch ex As Exception
            MsgBox(ex.Message.ToString() + " [17]")
        Finally
            OccurrencesNo = 0
            WM_NOTIFY = 78
        End Try

    End Sub

    ''' <summary>
    ''' Replaces text in files on disk under Find.SearchDirectory, for each filter in the
    ''' semicolon-separated list and optionally in subdirectories. Each file is read with its
    ''' detected encoding and written back in that encoding.
    ''' </summary>
    Public Sub SearchReplaceInFiles(FindWhat As String, ReplaceWith As String)

        Dim SearchFilterArray() As String = Split(Find.SearchFilters.Text, ";")


        ' A missing directory only re-enables the dialog buttons; nothing is read or written.
        If Not Directory.Exists(Find.SearchDirectory.Text) Then
            Find.DisableButtons(0)
            Exit Sub
        End If

        For Each sel As String In SearchFilterArray

            Dim strEncode, strContents, SearchSuggestion As String
            Dim MyFileInfo As DirectoryInfo


            SearchSuggestion = ""
            MyFileInfo = New DirectoryInfo(Find.SearchDirectory.Text)

            Dim MyFileInfoLoad As FileInfo()
            If Find.SearchIncludeSubDirectories.Checked Then
                MyFileInfoLoad = MyFileInfo.GetFiles(sel, SearchOption.AllDirectories)
            Else
                MyFileInfoLoad = MyFileInfo.GetFiles(sel, SearchOption.TopDirectoryOnly)
            End If

            If Find.SearchUseRegularExpressions.Checked = True Then
                ' Turns editor-style back-references into .NET ones: "\1" becomes "([$])1" here,
                ' then "$1" on the next line.
                ReplaceWith = Regex.Replace(ReplaceWith, "\\([0-9]+)", "([$])$1")
                ReplaceWith = ReplaceWith.Replace("([$])", "$")
            End If

            For Each item As FileInfo In MyFileInfoLoad

                Find.ToolStripStatusLabel1.Text = item.FullName
                ' The detected encoding is kept so the file is saved in the same encoding it was
                ' read in.
                strEncode = DetectFileEncoding(item.FullName)
                strContents = FileOpenEncoding(item.FullName, strEncode)

                If Find.SearchUseRegularExpressions.Checked = True Then

                    If Find.SearchMatchCase.Checked = True Then
                        ' Singleline lets "." match line breaks, so a pattern can span lines in
                        ' the whole file text.
                        Dim TabExpression As New Regex(FindWhat, RegexOptions.Singleline)
                        strContents = TabExpression.Replace(strContents, ReplaceWith)

                    Else
                        Dim TabExpression As New Regex(FindWhat, RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                        strContents = TabExpression.Replace(strContents, ReplaceWith)
                    End If
                Else

                    If Find.SearchMatchCase.Checked = True Then
                        If Find.SearchMatchWholeWord.Checked = True Then
                            ' Whole-word matching escapes the search text and wraps it in \b word
                            ' boundaries.
                            Dim TmpText As String = "\b" & Regex.Escape(FindWhat) & "\b"
                            Dim TabExpression As New Regex(TmpText, RegexOptions.Singleline)
                            ' Doubling each "$" makes the replacement literal, so "$1" in
                            ' ReplaceWith is written as is, not read as a group.
                            strContents = TabExpression.Replace(strContents, ReplaceWith.Replace("$", "$$"))
                        Else
                            ' String.Replace compares ordinally, so this branch is case-sensitive.
                            strContents = strContents.Replace(FindWhat, ReplaceWith)
                        End If
                    Else
                        If Find.SearchMatchWholeWord.Checked = True Then
                            Dim TmpText As String = "\b" & Regex.Escape(FindWhat) & "\b"
                            Dim TabExpression As New Regex(TmpText, RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                            strContents = TabExpression.Replace(strContents, ReplaceWith.Replace("$", "$$"))
                        Else
                            ' CompareMethod.Text makes this replacement case-insensitive.
                            strContents = Replace(strContents, FindWhat, ReplaceWith, Compare:=CompareMethod.Text)
                        End If
                    End If

                End If
                ' Every file matched by the filter is written back, whether or not its text
                ' changed.
                FileSaveEncoding(item.FullName, strContents, strEncode)
            Next
        Next
    End Sub

End Class
