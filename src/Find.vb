Option Compare Text

''' <summary>
''' Each handler reads the search text and options from one of the three tabs and passes them to
''' FormMain, which does the actual searching and replacing. The Find and Replace tabs share one
''' search text and one set of options. FindWhat and ReplaceWhat copy their text to each other when
''' they lose focus, and the paired option checkboxes copy each other's state. Long operations call
''' DisableButtons(1) first, so the action buttons stay locked while they run. Closing is cancelled
''' and the form is only hidden, so the same instance keeps its typed text and ticked options
''' between showings.
''' </summary>
Public Class Find

    ''' <summary>
    ''' Cancelling the close keeps this instance alive rather than disposing it, so the next showing
    ''' finds the earlier text and options; focus returns to the editor so typing continues there.
    ''' </summary>
    Private Sub Find_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
        FormMain.EditorFocus()
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' A value of 1 disables the action buttons, shows the wait cursor and sets the shared
    ''' WM_NOTIFY to 0; any other value enables them, restores the default cursor and sets WM_NOTIFY
    ''' back to &amp;H4E. ReplaceFindNext, Button1 and SearchReplaceInFiles are never touched here.
    ''' </summary>
    Sub DisableButtons(ByVal Disable As Integer)
        Try
            If Disable = 1 Then
                WM_NOTIFY = 0
                Me.Cursor = Cursors.WaitCursor
                InSelection.Enabled = False
                FindNextButton.Enabled = False
                FindAll.Enabled = False
                Replace.Enabled = False
                ReplaceReplaceAll.Enabled = False
                ReplaceAllInAllOpenDocuments.Enabled = False
                ReplaceAllInSelected.Enabled = False
            Else
                WM_NOTIFY = &H4EI
                Me.Cursor = Cursors.Default
                InSelection.Enabled = True
                FindNextButton.Enabled = True
                FindAll.Enabled = True
                Replace.Enabled = True
                ReplaceReplaceAll.Enabled = True
                ReplaceAllInAllOpenDocuments.Enabled = True
                ReplaceAllInSelected.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Replace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Replace.Click
        DisableButtons(1)
        ' Replaces one match using the Replace tab's text and options. Afterwards the search text
        ' always goes into history, but the replacement only when it is non-empty, so an empty
        ' replacement never adds a blank history entry.
        FormMain.SearchReplace(ReplaceWhat.Text, ReplaceWith.Text, ReplaceMatchCase.Checked, ReplaceMatchWholeWord.Checked, ReplaceUseRegularExpressions.Checked, ReplaceSearchUp.Checked, ReplaceWrapAround.Checked)
        FormMain.SaveFindWhat(ReplaceWhat.Text)
        If ReplaceWith.Text <> "" Then FormMain.SaveReplaceWith(ReplaceWith.Text)
    End Sub

    Private Sub ReplaceReplaceAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReplaceReplaceAll.Click
        DisableButtons(1)
        ' The begin and end undo messages wrap every replacement, so a single undo reverts the
        ' whole Replace All. The line position is saved before any text changes.
        FormMain.SendEditor(SCI_BEGINUNDOACTION, 0, 0)
        FormMain.SaveLinePos()
        FormMain.SearchReplaceAll(ReplaceWhat.Text, ReplaceWith.Text, ReplaceMatchCase.Checked, ReplaceMatchWholeWord.Checked, ReplaceUseRegularExpressions.Checked, InSelection.Checked, True)
        FormMain.SaveFindWhat(ReplaceWhat.Text)
        If ReplaceWith.Text <> "" Then FormMain.SaveReplaceWith(ReplaceWith.Text)
        FormMain.SendEditor(SCI_ENDUNDOACTION, 0, 0)
    End Sub

    Private Sub ReplaceAllInAllOpenDocuments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReplaceAllInAllOpenDocuments.Click
        DisableButtons(1)
        FormMain.SaveLinePos()
        ' The final argument is the only difference from ReplaceAllInSelected_Click, which passes
        ' 1 where this passes 0.
        FormMain.SearchReplaceOpen(ReplaceWhat.Text, ReplaceWith.Text, ReplaceMatchCase.Checked, ReplaceMatchWholeWord.Checked, ReplaceUseRegularExpressions.Checked, 0)
        FormMain.SaveFindWhat(ReplaceWhat.Text)
        If ReplaceWith.Text <> "" Then FormMain.SaveReplaceWith(ReplaceWith.Text)
    End Sub

    Private Sub CheckedDocuments_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedDocuments.SelectedIndexChanged
        ' CheckedDocumentsPath is a hidden list whose rows run parallel to CheckedDocuments, so
        ' the same index gives the path of the selected title. An index of -1, meaning nothing is
        ' selected, clears the status text.
        Dim TitlePtr As Integer = CheckedDocuments.SelectedIndex
        If TitlePtr = -1 Then
            ToolStripStatusLabel1.Text = ""
        Else
            ToolStripStatusLabel1.Text = CheckedDocumentsPath.Items(TitlePtr).ToString
        End If
    End Sub

    Private Sub FindNextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindNextButton.Click
        FormMain.FindButton()
    End Sub

    Private Sub FindWhat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FindWhat.KeyPress
        ' Enter in the Find box runs the same search as the Find Next button.
        If e.KeyChar = ControlChars.Cr Then          'Check for Enter key
            FormMain.FindButton()
        End If
    End Sub

    Private Sub FindWhat_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FindWhat.LostFocus
        ' Copying the text on leaving the box keeps the Replace tab showing the same search text
        ' as the Find tab.
        ReplaceWhat.Text = FindWhat.Text
    End Sub

    Private Sub FindWhat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindWhat.TextChanged
        ' Find Next is enabled only while there is text to search for.
        If FindWhat.Text = "" Then
            FindNextButton.Enabled = False
        Else
            FindNextButton.Enabled = True
        End If
    End Sub

    Private Sub ReplaceAllInSelected_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReplaceAllInSelected.Click
        DisableButtons(1)
        FormMain.SaveLinePos()
        ' Passes 1 where the all-documents handler passes 0.
        FormMain.SearchReplaceOpen(ReplaceWhat.Text, ReplaceWith.Text, ReplaceMatchCase.Checked, ReplaceMatchWholeWord.Checked, ReplaceUseRegularExpressions.Checked, 1)
        FormMain.SaveFindWhat(ReplaceWhat.Text)
        If ReplaceWith.Text <> "" Then FormMain.SaveReplaceWith(ReplaceWith.Text)
    End Sub

    Private Sub ReplaceWhat_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReplaceWhat.LostFocus
        ' Mirrors FindWhat_LostFocus in the other direction.
        FindWhat.Text = ReplaceWhat.Text
    End Sub

    Private Sub ReplaceWhat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReplaceWhat.TextChanged
        ' Every Replace-tab action needs a search string, so all of them follow the emptiness of
        ' ReplaceWhat together.
        If ReplaceWhat.Text = "" Then
            Replace.Enabled = False
            ReplaceFindNext.Enabled = False
            ReplaceFindNext.Enabled = False
            ReplaceReplaceAll.Enabled = False
            ReplaceAllInAllOpenDocuments.Enabled = False
            ReplaceAllInSelected.Enabled = False
        Else
            Replace.Enabled = True
            ReplaceFindNext.Enabled = True
            ReplaceFindNext.Enabled = True
            ReplaceReplaceAll.Enabled = True
            ReplaceAllInAllOpenDocuments.Enabled = True
            ReplaceAllInSelected.Enabled = True
        End If
    End Sub

    Private Sub ReplaceFindNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReplaceFindNext.Click
        DisableButtons(1)
        FormMain.ReplaceStore = ""                          'Remove the stored replaced text
        ' FindWhat is updated before the search so the Find tab and the saved history both show
        ' the text that was just searched.
        FindWhat.Text = ReplaceWhat.Text
        FormMain.SearchFind(FindWhat.Text)
        FormMain.SaveFindWhat(FindWhat.Text)
    End Sub

    ''' <summary>
    ''' Each option pair copies its state both ways without looping. CheckBox only raises
    ''' CheckedChanged when the value actually changes, so the echoed assignment stops the chain.
    ''' For example, ticking ReplaceMatchCase sets FindMatchCase to True; its handler then sets
    ''' ReplaceMatchCase to True, which is unchanged, so no further event fires. The options on the
    ''' Replace in Files tab are not mirrored.
    ''' </summary>
    Private Sub ReplaceMatchCase_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReplaceMatchCase.CheckedChanged
        FindMatchCase.Checked = ReplaceMatchCase.Checked
    End Sub

    Private Sub ReplaceMatchWholeWord_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReplaceMatchWholeWord.CheckedChanged
        FindMatchWholeWord.Checked = ReplaceMatchWholeWord.Checked
    End Sub

    Private Sub FindMatchCase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindMatchCase.CheckedChanged
        ReplaceMatchCase.Checked = FindMatchCase.Checked
    End Sub

    Private Sub FindMatchWholeWord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindMatchWholeWord.CheckedChanged
        ReplaceMatchWholeWord.Checked = FindMatchWholeWord.Checked
    End Sub

    Private Sub ReplaceUseRegularExpressions_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReplaceUseRegularExpressions.CheckedChanged
        FindUseRegularExpressions.Checked = ReplaceUseRegularExpressions.Checked
    End Sub

    Private Sub FindUseRegularExpressions_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindUseRegularExpressions.CheckedChanged
        ReplaceUseRegularExpressions.Checked = FindUseRegularExpressions.Checked
    End Sub

    Private Sub FindSearchUp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindSearchUp.CheckedChanged
        ReplaceSearchUp.Checked = FindSearchUp.Checked
    End Sub

    Private Sub ReplaceSearchUp_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReplaceSearchUp.CheckedChanged
        FindSearchUp.Checked = ReplaceSearchUp.Checked
    End Sub

    Private Sub ReplaceWrapAround_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReplaceWrapAround.CheckedChanged
        FindWrapAround.Checked = ReplaceWrapAround.Checked
    End Sub

    Private Sub FindWrapAround_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindWrapAround.CheckedChanged
        ReplaceWrapAround.Checked = FindWrapAround.Checked
    End Sub

    Private Sub FindWhat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindWhat.SelectedIndexChanged
    End Sub

    Private Sub ReplaceWith_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReplaceWith.SelectedIndexChanged
    End Sub

    Private Sub ReplaceWith_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReplaceWith.TextChanged
    End Sub

    Private Sub FindAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindAll.Click
        ' With Mark Line ticked, editor message 2045 is sent with -1 and 2 before SearchFindAll
        ' runs.
        If CheckBoxMarkLine.Checked Then
            FormMain.SendEditor(2045, -1, 2)
        End If
        FormMain.SearchFindAll(FindWhat.Text, True)
    End Sub


    Private Sub SearchReplaceInFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchReplaceInFiles.Click
        ' Only the find and replace strings are passed here. The filters, directory and option
        ' checkboxes on this tab are not passed.
        FormMain.SearchReplaceInFiles(SearchFindWhat.Text, SearchReplaceWith.Text)
    End Sub

    Private Sub SelectDirectory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectDirectory.Click
        ' SearchDirectory changes only when the dialog is confirmed with OK; cancelling leaves any
        ' typed path as it was.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            SearchDirectory.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub SearchFindWhat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchFindWhat.TextChanged
        ' Replace in Files is enabled only while there is text to search for.
        If SearchFindWhat.Text = "" Then
            SearchReplaceInFiles.Enabled = False
        Else
            SearchReplaceInFiles.Enabled = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A collapsed footer is opened to 200 pixels so the results can be seen. The other footer
        ' views are then hidden so that only TreeViewFind is visible before SearchFindAllOpen
        ' fills it.
        If FormMain.PanelFooter.Height = 0 Then FormMain.PanelFooter.Height = 200
        FormMain.PanelFooter.Visible = True
        FormMain.LabelFind.Text = "Search Results"

        FormMain.Log.Visible = False
        FormMain.TreeViewDebug.Visible = False
        FormMain.PanelFTPEditFile.Visible = False
        FormMain.TreeViewFind.Visible = True
        FormMain.Border(0)

        FormMain.SearchFindAllOpen(FindWhat.Text)
    End Sub

End Class
