Namespace My

Partial Class MyApplication

    Private Sub MyApplication_StartupNextInstance(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance

        Try
            Dim str As String = ""

            ' TopMost is on only while the arguments are handled, which brings the running window
            ' to the front without keeping it above other windows.
            My.Forms.FormMain.TopMost = True
            My.Forms.FormMain.WindowState = FormWindowState.Maximized

            For Each Str In e.CommandLine
                Try
                    ' Lower-casing makes the extension test case-insensitive, so "Pack.EM" is
                    ' installed as a plug-in.
                    If Str.ToLower.EndsWith(".em") Then
                        My.Forms.FormMain.InstallPlugin(Str)
                    Else
                        My.Forms.FormMain.FileOpen(Str)
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message.ToString & " [42]")
                End Try
            Next

            My.Forms.FormMain.EditorFocus()
            My.Forms.FormMain.Border(1)

        Catch ex As Exception
            ' A failure here skips the remaining steps; TopMost is still reset below.
            MsgBox(ex.Message.ToString & " [42]")
        Finally
            My.Forms.FormMain.TopMost = False
        End Try
    End Sub
End Class


End Namespace
