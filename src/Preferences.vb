Option Compare Text

''' <summary>
''' Each handler writes its setting to the registry as soon as its control changes, so there is no
''' separate save step; flags are stored as the strings "1" and "0".
''' </summary>
Public Class Preferences
    Private Sub EnableAutoCompletion_CheckedChanged(sender As Object, e As EventArgs) Handles EnableAutoCompletion.CheckedChanged
        ' Makes sure the Software\epp key under the current user exists before the value is
        ' written.
        My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp").Close()
        If EnableAutoCompletion.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "AutoCompletion", "1")
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "AutoCompletion", "0")
        End If
    End Sub

    ''' <summary>
    ''' When the user closes the form, cancelling the close and hiding it keeps this instance and
    ''' its control states alive, so reopening it shows the same choices; focus goes back to the
    ''' main form's editor.
    ''' </summary>
    Private Sub Preferences_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            Me.Hide()
            FormMain.EditorFocus()
            e.Cancel = True
        End If
    End Sub

    Private Sub Preferences_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The list holds only the digits "0" to "9", so the stored value is a digit string; picking
    ''' "3" writes "3". The check skips the write when nothing is selected.
    ''' </summary>
    Private Sub AutoCompletionFromChar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AutoCompletionFromChar.SelectedIndexChanged
        If AutoCompletionFromChar.SelectedItem <> "" Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "AutoCompletionFromChar", AutoCompletionFromChar.SelectedItem)
        End If

    End Sub

    Private Sub EnableAutoRunDebug_CheckedChanged(sender As Object, e As EventArgs) Handles EnableAutoRunDebug.CheckedChanged
        ' Same pattern as auto-completion: ensure the key exists, then store "1" or "0".
        My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp").Close()
        If EnableAutoRunDebug.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "AutoRunDebug", "1")
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "AutoRunDebug", "0")
        End If
    End Sub

    Private Sub CheckBoxSpace_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSpace.CheckedChanged
        My.Computer.Registry.CurrentUser.CreateSubKey("Software\epp").Close()
        If CheckBoxSpace.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "AutoCompletionSpace", "1")
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "AutoCompletionSpace", "0")
        End If
    End Sub

    ''' <summary>
    ''' The Run value lives under the local machine key, so writing it needs elevated rights;
    ''' unchecking deletes it, which also fails if it is absent.
    ''' </summary>
    Private Sub Startup_CheckedChanged(sender As Object, e As EventArgs) Handles Startup.CheckedChanged
        Try
            If Startup.Checked = True Then
                Using runKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run",
                    True)
                    runKey.SetValue("EPP", Application.ExecutablePath)
                End Using
            Else
                Using runKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run",
                            True)
                    runKey.DeleteValue("EPP")
                End Using
            End If


        Catch ex As Exception
            ' Any failure in either branch, not only a permissions error, ends up showing this
            ' message.
            MsgBox("Please run E++ as run as administrator.")
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' This handler writes without first creating the Software\epp key.
    ''' </summary>
    Private Sub StartHumanSimulator_CheckedChanged(sender As Object, e As EventArgs) Handles StartHumanSimulator.CheckedChanged
        If StartHumanSimulator.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "StartHumanSimulator", "1")
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\epp", "StartHumanSimulator", "0")
        End If
    End Sub
End Class
