''' <summary>
''' OK sends the combo box's tag to FormMain.StripSpecifyTag and closes; Cancel only hides the
''' dialog.
''' </summary>
Public Class DialogTag

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        FormMain.StripSpecifyTag(ComboBoxTag.Text)
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click

        Me.Hide()
    End Sub

End Class
