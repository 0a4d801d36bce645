' Turns clicks on a grid of character tiles into HTML named entities: each CharacterN click
' handler passes one fixed entity string, such as "&copy;", to FormMain.InsertCode, and nothing
' else is computed. The MouseEnter and MouseLeave handlers of tiles 1 to 22 switch a tile's
' BackColor between GreenYellow and White to show hover. The handlers share no state and need no
' call order, since each touches only its own control and the insertion call. Option Compare Text
' makes string comparisons in this file case-insensitive, but the entity literals are passed
' exactly as written, so their lowercase spelling, which HTML entity names depend on, is kept.
Option Compare Text

Partial Public Class Character
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every click handler follows one pattern: one literal entity, one InsertCode call, no
    ''' validation and no return value. Adding a tile means copying the trio of Click, MouseEnter
    ''' and MouseLeave handlers and changing the literal.
    ''' </summary>
    Private Sub Character1_Click(sender As Object, e As EventArgs) Handles Character1.Click
        ' &amp; is the escaped ampersand; inserting the entity rather than a bare & keeps the
        ' ampersand from being read as the start of another entity when the text is rendered as
        ' HTML.
        FormMain.InsertCode("&amp;")
    End Sub

    ''' <summary>
    ''' GreenYellow marks the tile under the pointer, and the matching MouseLeave handler sets it
    ''' back, so a tile is white whenever the pointer is not over it.
    ''' </summary>
    Private Sub Character1_MouseEnter(sender As Object, e As EventArgs) Handles Character1.MouseEnter
        Character1.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character1_MouseLeave(sender As Object, e As EventArgs) Handles Character1.MouseLeave
        ' White is hard-coded rather than read from the control's earlier colour, so a tile
        ' designed with a different BackColor would turn white after its first hover.
        Character1.BackColor = Color.White
    End Sub

    Private Sub Character2_Click(sender As Object, e As EventArgs) Handles Character2.Click
        FormMain.InsertCode("&cent;")
    End Sub

    Private Sub Character2_MouseEnter(sender As Object, e As EventArgs) Handles Character2.MouseEnter
        Character2.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character2_MouseLeave(sender As Object, e As EventArgs) Handles Character2.MouseLeave
        Character2.BackColor = Color.White
    End Sub

    Private Sub Character3_Click(sender As Object, e As EventArgs) Handles Character3.Click
        FormMain.InsertCode("&copy;")
    End Sub

    Private Sub Character3_MouseEnter(sender As Object, e As EventArgs) Handles Character3.MouseEnter
        Character3.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character3_MouseLeave(sender As Object, e As EventArgs) Handles Character3.MouseLeave
        Character3.BackColor = Color.White
    End Sub

    Private Sub Character4_Click(sender As Object, e As EventArgs) Handles Character4.Click
        FormMain.InsertCode("&divide;")
    End Sub

    Private Sub Character4_MouseEnter(sender As Object, e As EventArgs) Handles Character4.MouseEnter
        Character4.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character4_MouseLeave(sender As Object, e As EventArgs) Handles Character4.MouseLeave
        Character4.BackColor = Color.White
    End Sub

    Private Sub Character5_Click(sender As Object, e As EventArgs) Handles Character5.Click
        ' &gt; and the &lt; of tile 6 escape the angle brackets, so inserting them yields a
        ' visible > and < instead of text a browser would take as tag delimiters.
        FormMain.InsertCode("&gt;")
    End Sub

    Private Sub Character5_MouseEnter(sender As Object, e As EventArgs) Handles Character5.MouseEnter
        Character5.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character5_MouseLeave(sender As Object, e As EventArgs) Handles Character5.MouseLeave
        Character5.BackColor = Color.White
    End Sub

    Private Sub Character6_Click(sender As Object, e As EventArgs) Handles Character6.Click
        FormMain.InsertCode("&lt;")
    End Sub

    Private Sub Character6_MouseEnter(sender As Object, e As EventArgs) Handles Character6.MouseEnter
        Character6.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character6_MouseLeave(sender As Object, e As EventArgs) Handles Character6.MouseLeave
        Character6.BackColor = Color.White
    End Sub

    Private Sub Character7_Click(sender As Object, e As EventArgs) Handles Character7.Click
        ' &micro; is the micro sign, a separate character from the Greek letter mu even though the
        ' two often look alike.
        FormMain.InsertCode("&micro;")
    End Sub

    Private Sub Character7_MouseEnter(sender As Object, e As EventArgs) Handles Character7.MouseEnter
        Character7.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character7_MouseLeave(sender As Object, e As EventArgs) Handles Character7.MouseLeave
        Character7.BackColor = Color.White
    End Sub

    Private Sub Character8_Click(sender As Object, e As EventArgs) Handles Character8.Click
        FormMain.InsertCode("&middot;")
    End Sub

    Private Sub Character8_MouseEnter(sender As Object, e As EventArgs) Handles Character8.MouseEnter
        Character8.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character8_MouseLeave(sender As Object, e As EventArgs) Handles Character8.MouseLeave
        Character8.BackColor = Color.White
    End Sub

    Private Sub Character9_Click(sender As Object, e As EventArgs) Handles Character9.Click
        FormMain.InsertCode("&para;")
    End Sub

    Private Sub Character9_MouseEnter(sender As Object, e As EventArgs) Handles Character9.MouseEnter
        Character9.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character9_MouseLeave(sender As Object, e As EventArgs) Handles Character9.MouseLeave
        Character9.BackColor = Color.White
    End Sub

    Private Sub Character10_Click(sender As Object, e As EventArgs) Handles Character10.Click
        FormMain.InsertCode("&plusmn;")
    End Sub

    Private Sub Character10_MouseEnter(sender As Object, e As EventArgs) Handles Character10.MouseEnter
        Character10.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character10_MouseLeave(sender As Object, e As EventArgs) Handles Character10.MouseLeave
        Character10.BackColor = Color.White
    End Sub

    Private Sub Character11_Click(sender As Object, e As EventArgs) Handles Character11.Click
        ' &euro;, &pound; on tile 12 and &yen; on tile 16 give currency symbols, and &cent; on
        ' tile 2 belongs to the same group.
        FormMain.InsertCode("&euro;")
    End Sub

    Private Sub Character11_MouseEnter(sender As Object, e As EventArgs) Handles Character11.MouseEnter
        Character11.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character11_MouseLeave(sender As Object, e As EventArgs) Handles Character11.MouseLeave
        Character11.BackColor = Color.White
    End Sub

    Private Sub Character12_Click(sender As Object, e As EventArgs) Handles Character12.Click
        FormMain.InsertCode("&pound;")
    End Sub

    Private Sub Character12_MouseEnter(sender As Object, e As EventArgs) Handles Character12.MouseEnter
        Character12.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character12_MouseLeave(sender As Object, e As EventArgs) Handles Character12.MouseLeave
        Character12.BackColor = Color.White
    End Sub

    Private Sub Character13_Click(sender As Object, e As EventArgs) Handles Character13.Click
        ' &reg; here and &trade; on tile 15 are the registered and trademark signs, which sit
        ' beside &copy; on tile 3.
        FormMain.InsertCode("&reg;")
    End Sub

    Private Sub Character13_MouseEnter(sender As Object, e As EventArgs) Handles Character13.MouseEnter
        Character13.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character13_MouseLeave(sender As Object, e As EventArgs) Handles Character13.MouseLeave
        Character13.BackColor = Color.White
    End Sub

    Private Sub Character14_Click(sender As Object, e As EventArgs) Handles Character14.Click
        FormMain.InsertCode("&sect;")
    End Sub

    Private Sub Character14_MouseEnter(sender As Object, e As EventArgs) Handles Character14.MouseEnter
        Character14.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character14_MouseLeave(sender As Object, e As EventArgs) Handles Character14.MouseLeave
        Character14.BackColor = Color.White
    End Sub

    Private Sub Character15_Click(sender As Object, e As EventArgs) Handles Character15.Click
        FormMain.InsertCode("&trade;")
    End Sub

    Private Sub Character15_MouseEnter(sender As Object, e As EventArgs) Handles Character15.MouseEnter
        Character15.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character15_MouseLeave(sender As Object, e As EventArgs) Handles Character15.MouseLeave
        Character15.BackColor = Color.White
    End Sub

    Private Sub Character16_Click(sender As Object, e As EventArgs) Handles Character16.Click
        FormMain.InsertCode("&yen;")
    End Sub

    Private Sub Character16_MouseEnter(sender As Object, e As EventArgs) Handles Character16.MouseEnter
        Character16.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character16_MouseLeave(sender As Object, e As EventArgs) Handles Character16.MouseLeave
        Character16.BackColor = Color.White
    End Sub

    Private Sub Character17_Click(sender As Object, e As EventArgs) Handles Character17.Click
        ' &ndash; here and &mdash; on tile 18 are the en and em dashes; their names differ by one
        ' letter, so a typo silently swaps the dash length.
        FormMain.InsertCode("&ndash;")
    End Sub

    Private Sub Character17_MouseEnter(sender As Object, e As EventArgs) Handles Character17.MouseEnter
        Character17.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character17_MouseLeave(sender As Object, e As EventArgs) Handles Character17.MouseLeave
        Character17.BackColor = Color.White
    End Sub

    Private Sub Character18_Click(sender As Object, e As EventArgs) Handles Character18.Click
        FormMain.InsertCode("&mdash;")
    End Sub

    Private Sub Character18_MouseEnter(sender As Object, e As EventArgs) Handles Character18.MouseEnter
        Character18.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character18_MouseLeave(sender As Object, e As EventArgs) Handles Character18.MouseLeave
        Character18.BackColor = Color.White
    End Sub

    Private Sub Character19_Click(sender As Object, e As EventArgs) Handles Character19.Click
        ' &iexcl; and &iquest; on tile 20 are the inverted exclamation and question marks that
        ' open Spanish sentences.
        FormMain.InsertCode("&iexcl;")
    End Sub

    Private Sub Character19_MouseEnter(sender As Object, e As EventArgs) Handles Character19.MouseEnter
        Character19.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character19_MouseLeave(sender As Object, e As EventArgs) Handles Character19.MouseLeave
        Character19.BackColor = Color.White
    End Sub

    Private Sub Character20_Click(sender As Object, e As EventArgs) Handles Character20.Click
        FormMain.InsertCode("&iquest;")
    End Sub

    Private Sub Character20_MouseEnter(sender As Object, e As EventArgs) Handles Character20.MouseEnter
        Character20.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character20_MouseLeave(sender As Object, e As EventArgs) Handles Character20.MouseLeave
        Character20.BackColor = Color.White
    End Sub

    Private Sub Character21_Click(sender As Object, e As EventArgs) Handles Character21.Click
        ' &quot; contains no literal double quote, so the VB string needs no doubled quotes; it
        ' renders as a straight quotation mark.
        FormMain.InsertCode("&quot;")
    End Sub

    Private Sub Character21_MouseEnter(sender As Object, e As EventArgs) Handles Character21.MouseEnter
        Character21.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character21_MouseLeave(sender As Object, e As EventArgs) Handles Character21.MouseLeave
        Character21.BackColor = Color.White
    End Sub

    Private Sub Character22_Click(sender As Object, e As EventArgs) Handles Character22.Click
        ' &ldquo; opens a curly quotation and tile 23 inserts the matching &rdquo;, so clicking
        ' 22, typing, then clicking 23 gives a balanced pair.
        FormMain.InsertCode("&ldquo;")
    End Sub

    Private Sub Character22_MouseEnter(sender As Object, e As EventArgs) Handles Character22.MouseEnter
        Character22.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character22_MouseLeave(sender As Object, e As EventArgs) Handles Character22.MouseLeave
        Character22.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Only the click of Character23 is handled in this file, and its BackColor is not changed here
    ''' on hover.
    ''' </summary>
    Private Sub Character23_Click(sender As Object, e As EventArgs) Handles Character23.Click
        FormMain.InsertCode("&rdquo;")
    End Sub

End Class
