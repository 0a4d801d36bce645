' Stand-in for the third-party FlatTabControl library, which can't be had here: a TabControl
' that draws its own tab headers (page Text, BackColor, ForeColor and ImageList image) on myBackColor.
Namespace FlatTabControl
    Public Class FlatTabControl
        Inherits TabControl

        Public Property myBackColor As Color = SystemColors.Control

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            If e.Index < 0 OrElse e.Index >= TabPages.Count Then Return
            Dim Page As TabPage = TabPages(e.Index)
            If e.Index = TabPages.Count - 1 Then
                ' The strip right of the last tab.
                Using Strip As New SolidBrush(myBackColor)
                    e.Graphics.FillRectangle(Strip, New Rectangle(e.Bounds.Right, 0, Width - e.Bounds.Right, e.Bounds.Bottom))
                End Using
            End If
            Using Back As New SolidBrush(Page.BackColor)
                e.Graphics.FillRectangle(Back, e.Bounds)
            End Using
            Dim TextLeft As Integer = e.Bounds.Left + 3
            If ImageList IsNot Nothing AndAlso Page.ImageIndex >= 0 AndAlso Page.ImageIndex < ImageList.Images.Count Then
                ImageList.Draw(e.Graphics, TextLeft, e.Bounds.Top + (e.Bounds.Height - ImageList.ImageSize.Height) \ 2, Page.ImageIndex)
                TextLeft += ImageList.ImageSize.Width + 2
            End If
            TextRenderer.DrawText(e.Graphics, Page.Text, Font, New Rectangle(TextLeft, e.Bounds.Top, e.Bounds.Right - TextLeft, e.Bounds.Height), Page.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            MyBase.OnDrawItem(e)
        End Sub
    End Class
End Namespace
