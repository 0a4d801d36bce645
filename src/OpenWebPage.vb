Option Compare Text

Imports System.Text.RegularExpressions

Public Class OpenWebPage
    Private Sub OpenUrl_Click(sender As Object, e As EventArgs) Handles OpenUrl.Click
        Dim pattrn As String = "^(http|https):/{2}[a-zA-Z./&\d_-]+"
        Dim pattr As Regex = New Regex(pattrn, RegexOptions.IgnoreCase Or RegexOptions.ExplicitCapture)
        If (pattr.IsMatch(ComboBoxUrl.Text) = False) Then
            MsgBox("Invalid url!")
            Exit Sub
        End If
        FormMain.FileOpenWebPage(ComboBoxUrl.Text, "")
    End Sub

End Class
