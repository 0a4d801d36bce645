' When this form closes, it hands focus back through FormMain.EditorFocus, and string comparisons
' in this file ignore case.
Option Compare Text

Imports System.Drawing.Text

Partial Public Class Style
    Inherits System.Windows.Forms.Form

    Private WithEvents lbl As Windows.Forms.Label
    Private WithEvents Combo As Windows.Forms.ComboBox
    Private WithEvents Check As Windows.Forms.CheckBox

    Private Sub Style_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This runs before the close completes and leaves it uncancelled.
        FormMain.EditorFocus()
    End Sub
End Class
