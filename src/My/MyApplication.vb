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
                ' Lower-casing makes the extension test case-insensitive, so "Pack.EM" is
                ' installed as a plug-in.
                If Str.ToLower.EndsWith(".em") Then
                    My.Forms.FormMain.InstallPlugin(Str)
                Else
                    My.Forms.FormMain.FileOpen(Str)
                End If
            Next

            My.Forms.FormMain.EditorFocus()
            My.Forms.FormMain.Border(1)
            My.Forms.FormMain.TopMost = False

        Catch ex As Exception
            ' A failure skips the remaining arguments and the TopMost reset.
            MsgBox(ex.Message.ToString & " [42]")
        End Try
    End Sub
End Class


End Namespace
