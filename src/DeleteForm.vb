''' <summary>
''' Sends the typed text to FormMain.DeleteAllText in "Before" or "After" mode per checked radio
''' button; neither checked deletes nothing.
''' </summary>
Public Class DeleteForm

    Private Sub ButtonDelete_Click(sender As Object, e As EventArgs) Handles ButtonDelete.Click
        If RadioButtonBefoer.Checked = True Then
            FormMain.DeleteAllText(StringText.Text, "Before")
        End If
        If RadioButtonAfter.Checked = True Then
            FormMain.DeleteAllText(StringText.Text, "After")
        End If

    End Sub
End Class
