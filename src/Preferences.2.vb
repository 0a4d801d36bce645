' Saves each preference to HKEY_CURRENT_USER\Software\epp as a string the moment its control
' changes, with checkboxes stored as "1" or "0" and the trigger character stored as the selected
' item. A close by the user only hides the form, so the same instance is shown again later.
Option Compare Text

Public Class Preferences

    Private Sub EnableAutoCompletion_CheckedChanged(sender As Object, e As EventArgs) Handles EnableAutoCompletion.CheckedChanged
        ' Creates the key if needed; the returned handle is disposed at once because only the
        ' key's existence matters here.
        My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp").Dispose()
        If EnableAutoCompletion.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "AutoCompletion", "1")
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "AutoCompletion", "0")
        End If
    End Sub

    Private Sub Preferences_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Other close reasons, such as application exit or system shutdown, are not cancelled, so
        ' they still close the form.
        If e.CloseReason <> CloseReason.UserClosing Then Return
        Me.Hide()
        ' Hiding alone would leave keyboard focus away from the editor.
        FormMain.EditorFocus()
        e.Cancel = True
    End Sub

    Private Sub Preferences_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub AutoCompletionFromChar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AutoCompletionFromChar.SelectedIndexChanged
        ' An empty selection is skipped, so the stored character is never blanked.
        If AutoCompletionFromChar.SelectedItem <> "" Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "AutoCompletionFromChar", AutoCompletionFromChar.SelectedItem)
        End If
    End Sub

    Private Sub EnableAutoRunDebug_CheckedChanged(sender As Object, e As EventArgs) Handles EnableAutoRunDebug.CheckedChanged
        My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp").Dispose()
        If EnableAutoRunDebug.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "AutoRunDebug", "1")
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "AutoRunDebug", "0")
        End If
    End Sub

    ''' <summary>
    ''' This checkbox is saved under the value name AutoCompletionSpace.
    ''' </summary>
    Private Sub CheckBoxSpace_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSpace.CheckedChanged
        My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp").Dispose()
        If CheckBoxSpace.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "AutoCompletionSpace", "1")
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "AutoCompletionSpace", "0")
        End If
    End Sub
End Class
