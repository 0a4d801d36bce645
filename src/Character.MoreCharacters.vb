Partial Public Class Character
    Inherits Form

#Region "à,á,â,ã,ä,æ,ç,è,é,ê,ë,ì,í,î,ï,ñ,ò,ó,ô,õ,ö,ß,ù,ú,û,ü,ÿ"

    ''' <summary>
    ''' Hover highlight for this tile. The tile's own name is used rather than the sender argument,
    ''' so a handler copied for a new tile must have both its Handles clause and its body renamed.
    ''' Otherwise it compiles but recolours the wrong tile.
    ''' </summary>
    Private Sub Character23_MouseEnter(sender As Object, e As EventArgs) Handles Character23.MouseEnter
        ' Clicking leaves this colour in place. The tile stays highlighted until the pointer
        ' leaves it, because no Click handler touches BackColor.
        Character23.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Resets the highlight. White must equal the BackColor the tile is given in the designer; with
    ''' any other resting colour the tile turns white after its first hover and never returns.
    ''' </summary>
    Private Sub Character23_MouseLeave(sender As Object, e As EventArgs) Handles Character23.MouseLeave
        ' The value is written without reading the current colour first. Any BackColor that other
        ' code gives this tile while the pointer is over it is replaced here as soon as the
        ' pointer leaves.
        Character23.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' If this tile is renamed in the designer, the Handles clause must be changed with it, because
    ''' Handles must name an existing WithEvents field or the project does not compile.
    ''' </summary>
    Private Sub Character24_Click(sender As Object, e As EventArgs) Handles Character24.Click
        ' Decimal reference 39, hex 27, is the plain straight apostrophe. The numeric form is read
        ' the same by HTML and XML parsers, while the named &apos; is not defined in HTML 4.
        FormMain.InsertCode("&#39;")
    End Sub

    ''' <summary>
    ''' Enter and leave work as a pair for each tile. If this handler is removed but its MouseLeave
    ''' is kept, the tile never highlights. If only the MouseLeave is removed, the tile stays
    ''' GreenYellow after its first hover.
    ''' </summary>
    Private Sub Character24_MouseEnter(sender As Object, e As EventArgs) Handles Character24.MouseEnter
        ' GreenYellow is written as a literal in every MouseEnter in this file rather than read
        ' from a shared field. A different hover colour has to be typed into each handler, and a
        ' missed handler shows up as the one tile still using the old colour.
        Character24.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Fires when the pointer leaves the tile's bounds, including a move straight onto a
    ''' neighbouring tile. That neighbour's own MouseEnter then paints it, so a sweep across the
    ''' grid does not leave a trail of highlighted tiles.
    ''' </summary>
    Private Sub Character24_MouseLeave(sender As Object, e As EventArgs) Handles Character24.MouseLeave
        Character24.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' The typographic quotes and guillemets sit ahead of the letters and have no upper/lower
    ''' pairing.
    ''' </summary>
    Private Sub Character25_Click(sender As Object, e As EventArgs) Handles Character25.Click
        ' The curly opening single quote, a different character from the straight apostrophe of
        ' the tile before it.
        FormMain.InsertCode("&lsquo;")
    End Sub

    ''' <summary>
    ''' None of the hover handlers affect what gets inserted. The text comes only from the Click
    ''' handler of the same tile, so the highlight behaviour can be changed without altering any
    ''' tile's output.
    ''' </summary>
    Private Sub Character25_MouseEnter(sender As Object, e As EventArgs) Handles Character25.MouseEnter
        Character25.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character25_MouseLeave(sender As Object, e As EventArgs) Handles Character25.MouseLeave
        Character25.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The leading ampersand and the closing semicolon are part of what must be inserted. XML
    ''' requires the semicolon to end a reference, and HTML accepts its absence only for some older
    ''' names and reports a parse error when it does.
    ''' </summary>
    Private Sub Character26_Click(sender As Object, e As EventArgs) Handles Character26.Click
        ' The curly closing single quote, also the usual typographic apostrophe. It pairs visually
        ' with the opening quote, not with the straight one.
        FormMain.InsertCode("&rsquo;")
    End Sub

    Private Sub Character26_MouseEnter(sender As Object, e As EventArgs) Handles Character26.MouseEnter
        Character26.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character26_MouseLeave(sender As Object, e As EventArgs) Handles Character26.MouseLeave
        Character26.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The string is handed to FormMain.InsertCode exactly as written. Nothing in this form checks
    ''' or escapes it, so a misspelt entity name reaches the caller's text unchanged.
    ''' </summary>
    Private Sub Character27_Click(sender As Object, e As EventArgs) Handles Character27.Click
        ' The left-pointing double angle quotation mark. It opens a quotation in many European
        ' languages, so it is kept separate from the right-pointing one.
        FormMain.InsertCode("&laquo;")
    End Sub

    Private Sub Character27_MouseEnter(sender As Object, e As EventArgs) Handles Character27.MouseEnter
        Character27.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character27_MouseLeave(sender As Object, e As EventArgs) Handles Character27.MouseLeave
        Character27.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' No state is kept on this form between clicks, so each click passes the same fixed string
    ''' again. Two clicks on this tile give two closing guillemets.
    ''' </summary>
    Private Sub Character28_Click(sender As Object, e As EventArgs) Handles Character28.Click
        ' The right-pointing double angle quotation mark, the closing partner of the previous
        ' tile.
        FormMain.InsertCode("&raquo;")
    End Sub

    Private Sub Character28_MouseEnter(sender As Object, e As EventArgs) Handles Character28.MouseEnter
        Character28.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' The quotation tiles from 24 to 28 use the same two colours as the letter tiles. Hovering
    ''' gives no visual cue that separates punctuation from letters.
    ''' </summary>
    Private Sub Character28_MouseLeave(sender As Object, e As EventArgs) Handles Character28.MouseLeave
        Character28.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Letter tiles start here and come in lower/upper pairs. Up to the sharp s, the lowercase
    ''' entity takes the odd number and its capital the next even one, so 29 gives á and 30 gives Á.
    ''' </summary>
    Private Sub Character29_Click(sender As Object, e As EventArgs) Handles Character29.Click
        ' Entity names are case-sensitive, so only the first letter separates this from the
        ' capital tile that follows; changing its case changes the inserted letter.
        FormMain.InsertCode("&aacute;")
    End Sub

    ''' <summary>
    ''' The letter tiles reuse the hover pair of the quote tiles unchanged. Nothing ties the
    ''' highlight colour to the kind of character a tile inserts.
    ''' </summary>
    Private Sub Character29_MouseEnter(sender As Object, e As EventArgs) Handles Character29.MouseEnter
        Character29.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character29_MouseLeave(sender As Object, e As EventArgs) Handles Character29.MouseLeave
        Character29.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Worked check of the pairing rule before the sharp s: for an odd tile n, the capital sits at
    ''' n + 1. For n = 29 that is this tile, 30, and the same holds for 31 and 32 just below.
    ''' </summary>
    Private Sub Character30_Click(sender As Object, e As EventArgs) Handles Character30.Click
        ' Capital form of the previous tile; the whole name is identical apart from the first
        ' letter.
        FormMain.InsertCode("&Aacute;")
    End Sub

    Private Sub Character30_MouseEnter(sender As Object, e As EventArgs) Handles Character30.MouseEnter
        Character30.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character30_MouseLeave(sender As Object, e As EventArgs) Handles Character30.MouseLeave
        Character30.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' From here the a run goes acute, grave, circ, ring, tilde, uml. The lowercase entity is on
    ''' each odd tile from 29 to 39, and its capital is on the even tile that follows, up to 40.
    ''' </summary>
    Private Sub Character31_Click(sender As Object, e As EventArgs) Handles Character31.Click
        FormMain.InsertCode("&agrave;")
    End Sub

    Private Sub Character31_MouseEnter(sender As Object, e As EventArgs) Handles Character31.MouseEnter
        Character31.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character31_MouseLeave(sender As Object, e As EventArgs) Handles Character31.MouseLeave
        Character31.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Only the first character of the name is upper case. The same word written in full capitals
    ''' is not a defined entity name and would appear as literal text.
    ''' </summary>
    Private Sub Character32_Click(sender As Object, e As EventArgs) Handles Character32.Click
        FormMain.InsertCode("&Agrave;")
    End Sub

    Private Sub Character32_MouseEnter(sender As Object, e As EventArgs) Handles Character32.MouseEnter
        Character32.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character32_MouseLeave(sender As Object, e As EventArgs) Handles Character32.MouseLeave
        Character32.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The circumflex is shortened to "circ" in entity names. The word spelled out in full would
    ''' not be recognised and would reach the page as plain text.
    ''' </summary>
    Private Sub Character33_Click(sender As Object, e As EventArgs) Handles Character33.Click
        FormMain.InsertCode("&acirc;")
    End Sub

    Private Sub Character33_MouseEnter(sender As Object, e As EventArgs) Handles Character33.MouseEnter
        Character33.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character33_MouseLeave(sender As Object, e As EventArgs) Handles Character33.MouseLeave
        Character33.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Capital of tile 33, by the n + 1 rule: 33 + 1 = 34. Swapping the strings of 33 and 34 would
    ''' still compile but would put the capital on the odd tile.
    ''' </summary>
    Private Sub Character34_Click(sender As Object, e As EventArgs) Handles Character34.Click
        FormMain.InsertCode("&Acirc;")
    End Sub

    Private Sub Character34_MouseEnter(sender As Object, e As EventArgs) Handles Character34.MouseEnter
        Character34.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character34_MouseLeave(sender As Object, e As EventArgs) Handles Character34.MouseLeave
        Character34.BackColor = Color.White
    End Sub

    Private Sub Character35_Click(sender As Object, e As EventArgs) Handles Character35.Click
        ' The ring-above a, written "ring" in entity names, not "ring" plus an accent word like
        ' the others.
        FormMain.InsertCode("&aring;")
    End Sub

    Private Sub Character35_MouseEnter(sender As Object, e As EventArgs) Handles Character35.MouseEnter
        Character35.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character35_MouseLeave(sender As Object, e As EventArgs) Handles Character35.MouseLeave
        Character35.BackColor = Color.White
    End Sub

    Private Sub Character36_Click(sender As Object, e As EventArgs) Handles Character36.Click
        ' Capital form of the ring a; the same case rule applies as for every other pair.
        FormMain.InsertCode("&Aring;")
    End Sub

    Private Sub Character36_MouseEnter(sender As Object, e As EventArgs) Handles Character36.MouseEnter
        Character36.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character36_MouseLeave(sender As Object, e As EventArgs) Handles Character36.MouseLeave
        Character36.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Tilde entities keep the full word "tilde" as their suffix, unlike "circ", which is
    ''' shortened. The same suffix comes back for n and o further down.
    ''' </summary>
    Private Sub Character37_Click(sender As Object, e As EventArgs) Handles Character37.Click
        FormMain.InsertCode("&atilde;")
    End Sub

    Private Sub Character37_MouseEnter(sender As Object, e As EventArgs) Handles Character37.MouseEnter
        Character37.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character37_MouseLeave(sender As Object, e As EventArgs) Handles Character37.MouseLeave
        Character37.BackColor = Color.White
    End Sub

    Private Sub Character38_Click(sender As Object, e As EventArgs) Handles Character38.Click
        FormMain.InsertCode("&Atilde;")
    End Sub

    Private Sub Character38_MouseEnter(sender As Object, e As EventArgs) Handles Character38.MouseEnter
        Character38.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character38_MouseLeave(sender As Object, e As EventArgs) Handles Character38.MouseLeave
        Character38.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The diaeresis is named "uml" in entity names, and this suffix recurs for e, i, o and u. The
    ''' y tile at the end also uses it, with no capital partner.
    ''' </summary>
    Private Sub Character39_Click(sender As Object, e As EventArgs) Handles Character39.Click
        FormMain.InsertCode("&auml;")
    End Sub

    Private Sub Character39_MouseEnter(sender As Object, e As EventArgs) Handles Character39.MouseEnter
        Character39.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character39_MouseLeave(sender As Object, e As EventArgs) Handles Character39.MouseLeave
        Character39.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The capital at 40 is the partner of 39 and closes the a run. Tile 41 starts the ligature
    ''' pair, which keeps the odd-lower, even-upper numbering.
    ''' </summary>
    Private Sub Character40_Click(sender As Object, e As EventArgs) Handles Character40.Click
        FormMain.InsertCode("&Auml;")
    End Sub

    Private Sub Character40_MouseEnter(sender As Object, e As EventArgs) Handles Character40.MouseEnter
        Character40.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character40_MouseLeave(sender As Object, e As EventArgs) Handles Character40.MouseLeave
        Character40.BackColor = Color.White
    End Sub

    Private Sub Character41_Click(sender As Object, e As EventArgs) Handles Character41.Click
        ' The ligature entity is spelled "aelig" in lowercase here.
        FormMain.InsertCode("&aelig;")
    End Sub

    Private Sub Character41_MouseEnter(sender As Object, e As EventArgs) Handles Character41.MouseEnter
        Character41.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character41_MouseLeave(sender As Object, e As EventArgs) Handles Character41.MouseLeave
        Character41.BackColor = Color.White
    End Sub

    Private Sub Character42_Click(sender As Object, e As EventArgs) Handles Character42.Click
        ' In the capital ligature both A and E are upper case. A spelling with only the first
        ' letter capitalised is not a defined entity name and would reach the page as literal
        ' text.
        FormMain.InsertCode("&AElig;")
    End Sub

    Private Sub Character42_MouseEnter(sender As Object, e As EventArgs) Handles Character42.MouseEnter
        Character42.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character42_MouseLeave(sender As Object, e As EventArgs) Handles Character42.MouseLeave
        Character42.BackColor = Color.White
    End Sub

    Private Sub Character43_Click(sender As Object, e As EventArgs) Handles Character43.Click
        ' The c with cedilla. The capital form follows on the next even-numbered tile, like the
        ' vowels.
        FormMain.InsertCode("&ccedil;")
    End Sub

    Private Sub Character43_MouseEnter(sender As Object, e As EventArgs) Handles Character43.MouseEnter
        Character43.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character43_MouseLeave(sender As Object, e As EventArgs) Handles Character43.MouseLeave
        Character43.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Capital C with cedilla on 44, the even partner of 43. The suffix is "cedil", without a final
    ''' a, for both cases.
    ''' </summary>
    Private Sub Character44_Click(sender As Object, e As EventArgs) Handles Character44.Click
        FormMain.InsertCode("&Ccedil;")
    End Sub

    Private Sub Character44_MouseEnter(sender As Object, e As EventArgs) Handles Character44.MouseEnter
        Character44.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character44_MouseLeave(sender As Object, e As EventArgs) Handles Character44.MouseLeave
        Character44.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The e run spans 45 to 52 in the order acute, grave, circ, uml. This is the a run's order
    ''' without its ring and tilde entries.
    ''' </summary>
    Private Sub Character45_Click(sender As Object, e As EventArgs) Handles Character45.Click
        FormMain.InsertCode("&eacute;")
    End Sub

    Private Sub Character45_MouseEnter(sender As Object, e As EventArgs) Handles Character45.MouseEnter
        Character45.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character45_MouseLeave(sender As Object, e As EventArgs) Handles Character45.MouseLeave
        Character45.BackColor = Color.White
    End Sub

    Private Sub Character46_Click(sender As Object, e As EventArgs) Handles Character46.Click
        FormMain.InsertCode("&Eacute;")
    End Sub

    Private Sub Character46_MouseEnter(sender As Object, e As EventArgs) Handles Character46.MouseEnter
        Character46.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character46_MouseLeave(sender As Object, e As EventArgs) Handles Character46.MouseLeave
        Character46.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Tile 47 is e grave and its partner is 48. A lowercase entity on an even number anywhere
    ''' before 75 would be out of place, and the numbering rule makes that easy to spot.
    ''' </summary>
    Private Sub Character47_Click(sender As Object, e As EventArgs) Handles Character47.Click
        FormMain.InsertCode("&egrave;")
    End Sub

    Private Sub Character47_MouseEnter(sender As Object, e As EventArgs) Handles Character47.MouseEnter
        Character47.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character47_MouseLeave(sender As Object, e As EventArgs) Handles Character47.MouseLeave
        Character47.BackColor = Color.White
    End Sub

    Private Sub Character48_Click(sender As Object, e As EventArgs) Handles Character48.Click
        FormMain.InsertCode("&Egrave;")
    End Sub

    Private Sub Character48_MouseEnter(sender As Object, e As EventArgs) Handles Character48.MouseEnter
        Character48.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character48_MouseLeave(sender As Object, e As EventArgs) Handles Character48.MouseLeave
        Character48.BackColor = Color.White
    End Sub

    Private Sub Character49_Click(sender As Object, e As EventArgs) Handles Character49.Click
        FormMain.InsertCode("&ecirc;")
    End Sub

    Private Sub Character49_MouseEnter(sender As Object, e As EventArgs) Handles Character49.MouseEnter
        Character49.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character49_MouseLeave(sender As Object, e As EventArgs) Handles Character49.MouseLeave
        Character49.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Capital circumflex e on 50, the even partner of 49. Only the first letter differs from the
    ''' lowercase string on the tile before.
    ''' </summary>
    Private Sub Character50_Click(sender As Object, e As EventArgs) Handles Character50.Click
        FormMain.InsertCode("&Ecirc;")
    End Sub

    Private Sub Character50_MouseEnter(sender As Object, e As EventArgs) Handles Character50.MouseEnter
        Character50.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character50_MouseLeave(sender As Object, e As EventArgs) Handles Character50.MouseLeave
        Character50.BackColor = Color.White
    End Sub

    Private Sub Character51_Click(sender As Object, e As EventArgs) Handles Character51.Click
        FormMain.InsertCode("&euml;")
    End Sub

    Private Sub Character51_MouseEnter(sender As Object, e As EventArgs) Handles Character51.MouseEnter
        Character51.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character51_MouseLeave(sender As Object, e As EventArgs) Handles Character51.MouseLeave
        Character51.BackColor = Color.White
    End Sub

    Private Sub Character52_Click(sender As Object, e As EventArgs) Handles Character52.Click
        FormMain.InsertCode("&Euml;")
    End Sub

    Private Sub Character52_MouseEnter(sender As Object, e As EventArgs) Handles Character52.MouseEnter
        Character52.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character52_MouseLeave(sender As Object, e As EventArgs) Handles Character52.MouseLeave
        Character52.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The i run, 53 to 60, repeats the e run's suffix order exactly: 53 acute, 55 grave, 57 circ,
    ''' 59 uml, each followed by its capital.
    ''' </summary>
    Private Sub Character53_Click(sender As Object, e As EventArgs) Handles Character53.Click
        FormMain.InsertCode("&iacute;")
    End Sub

    Private Sub Character53_MouseEnter(sender As Object, e As EventArgs) Handles Character53.MouseEnter
        Character53.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character53_MouseLeave(sender As Object, e As EventArgs) Handles Character53.MouseLeave
        Character53.BackColor = Color.White
    End Sub

    Private Sub Character54_Click(sender As Object, e As EventArgs) Handles Character54.Click
        FormMain.InsertCode("&Iacute;")
    End Sub

    Private Sub Character54_MouseEnter(sender As Object, e As EventArgs) Handles Character54.MouseEnter
        Character54.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character54_MouseLeave(sender As Object, e As EventArgs) Handles Character54.MouseLeave
        Character54.BackColor = Color.White
    End Sub

    Private Sub Character55_Click(sender As Object, e As EventArgs) Handles Character55.Click
        FormMain.InsertCode("&igrave;")
    End Sub

    Private Sub Character55_MouseEnter(sender As Object, e As EventArgs) Handles Character55.MouseEnter
        Character55.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character55_MouseLeave(sender As Object, e As EventArgs) Handles Character55.MouseLeave
        Character55.BackColor = Color.White
    End Sub

    Private Sub Character56_Click(sender As Object, e As EventArgs) Handles Character56.Click
        FormMain.InsertCode("&Igrave;")
    End Sub

    Private Sub Character56_MouseEnter(sender As Object, e As EventArgs) Handles Character56.MouseEnter
        Character56.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character56_MouseLeave(sender As Object, e As EventArgs) Handles Character56.MouseLeave
        Character56.BackColor = Color.White
    End Sub

    Private Sub Character57_Click(sender As Object, e As EventArgs) Handles Character57.Click
        FormMain.InsertCode("&icirc;")
    End Sub

    Private Sub Character57_MouseEnter(sender As Object, e As EventArgs) Handles Character57.MouseEnter
        Character57.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character57_MouseLeave(sender As Object, e As EventArgs) Handles Character57.MouseLeave
        Character57.BackColor = Color.White
    End Sub

    Private Sub Character58_Click(sender As Object, e As EventArgs) Handles Character58.Click
        FormMain.InsertCode("&Icirc;")
    End Sub

    Private Sub Character58_MouseEnter(sender As Object, e As EventArgs) Handles Character58.MouseEnter
        Character58.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character58_MouseLeave(sender As Object, e As EventArgs) Handles Character58.MouseLeave
        Character58.BackColor = Color.White
    End Sub

    Private Sub Character59_Click(sender As Object, e As EventArgs) Handles Character59.Click
        FormMain.InsertCode("&iuml;")
    End Sub

    Private Sub Character59_MouseEnter(sender As Object, e As EventArgs) Handles Character59.MouseEnter
        Character59.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character59_MouseLeave(sender As Object, e As EventArgs) Handles Character59.MouseLeave
        Character59.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Last capital of the vowel run before the n pair. Because 60 is even, 61 begins a new
    ''' lowercase entry.
    ''' </summary>
    Private Sub Character60_Click(sender As Object, e As EventArgs) Handles Character60.Click
        FormMain.InsertCode("&Iuml;")
    End Sub

    Private Sub Character60_MouseEnter(sender As Object, e As EventArgs) Handles Character60.MouseEnter
        Character60.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character60_MouseLeave(sender As Object, e As EventArgs) Handles Character60.MouseLeave
        Character60.BackColor = Color.White
    End Sub

    Private Sub Character61_Click(sender As Object, e As EventArgs) Handles Character61.Click
        ' The n with tilde. It breaks the vowel run but keeps the same odd lower, even upper
        ' numbering.
        FormMain.InsertCode("&ntilde;")
    End Sub

    Private Sub Character61_MouseEnter(sender As Object, e As EventArgs) Handles Character61.MouseEnter
        Character61.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character61_MouseLeave(sender As Object, e As EventArgs) Handles Character61.MouseLeave
        Character61.BackColor = Color.White
    End Sub

    Private Sub Character62_Click(sender As Object, e As EventArgs) Handles Character62.Click
        FormMain.InsertCode("&Ntilde;")
    End Sub

    Private Sub Character62_MouseEnter(sender As Object, e As EventArgs) Handles Character62.MouseEnter
        Character62.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character62_MouseLeave(sender As Object, e As EventArgs) Handles Character62.MouseLeave
        Character62.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The o run covers 63 to 74 in the order acute, grave, circ, slash, tilde, uml. That makes six
    ''' pairs, the same count as the a run.
    ''' </summary>
    Private Sub Character63_Click(sender As Object, e As EventArgs) Handles Character63.Click
        FormMain.InsertCode("&oacute;")
    End Sub

    Private Sub Character63_MouseEnter(sender As Object, e As EventArgs) Handles Character63.MouseEnter
        Character63.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character63_MouseLeave(sender As Object, e As EventArgs) Handles Character63.MouseLeave
        Character63.BackColor = Color.White
    End Sub

    Private Sub Character64_Click(sender As Object, e As EventArgs) Handles Character64.Click
        FormMain.InsertCode("&Oacute;")
    End Sub

    Private Sub Character64_MouseEnter(sender As Object, e As EventArgs) Handles Character64.MouseEnter
        Character64.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character64_MouseLeave(sender As Object, e As EventArgs) Handles Character64.MouseLeave
        Character64.BackColor = Color.White
    End Sub

    Private Sub Character65_Click(sender As Object, e As EventArgs) Handles Character65.Click
        FormMain.InsertCode("&ograve;")
    End Sub

    Private Sub Character65_MouseEnter(sender As Object, e As EventArgs) Handles Character65.MouseEnter
        Character65.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character65_MouseLeave(sender As Object, e As EventArgs) Handles Character65.MouseLeave
        Character65.BackColor = Color.White
    End Sub

    Private Sub Character66_Click(sender As Object, e As EventArgs) Handles Character66.Click
        FormMain.InsertCode("&Ograve;")
    End Sub

    Private Sub Character66_MouseEnter(sender As Object, e As EventArgs) Handles Character66.MouseEnter
        Character66.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character66_MouseLeave(sender As Object, e As EventArgs) Handles Character66.MouseLeave
        Character66.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Tile 67 is o circumflex and its capital is on 68. Like the other circumflex tiles, it relies
    ''' on the shortened "circ" suffix.
    ''' </summary>
    Private Sub Character67_Click(sender As Object, e As EventArgs) Handles Character67.Click
        FormMain.InsertCode("&ocirc;")
    End Sub

    Private Sub Character67_MouseEnter(sender As Object, e As EventArgs) Handles Character67.MouseEnter
        Character67.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character67_MouseLeave(sender As Object, e As EventArgs) Handles Character67.MouseLeave
        Character67.BackColor = Color.White
    End Sub

    Private Sub Character68_Click(sender As Object, e As EventArgs) Handles Character68.Click
        FormMain.InsertCode("&Ocirc;")
    End Sub

    Private Sub Character68_MouseEnter(sender As Object, e As EventArgs) Handles Character68.MouseEnter
        Character68.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character68_MouseLeave(sender As Object, e As EventArgs) Handles Character68.MouseLeave
        Character68.BackColor = Color.White
    End Sub

    Private Sub Character69_Click(sender As Object, e As EventArgs) Handles Character69.Click
        ' The slashed o. Its entity suffix is "slash", unlike the accent-named suffixes around it.
        FormMain.InsertCode("&oslash;")
    End Sub

    Private Sub Character69_MouseEnter(sender As Object, e As EventArgs) Handles Character69.MouseEnter
        Character69.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character69_MouseLeave(sender As Object, e As EventArgs) Handles Character69.MouseLeave
        Character69.BackColor = Color.White
    End Sub

    Private Sub Character70_Click(sender As Object, e As EventArgs) Handles Character70.Click
        ' Capital slashed o; as with every pair, only the leading letter's case differs.
        FormMain.InsertCode("&Oslash;")
    End Sub

    Private Sub Character70_MouseEnter(sender As Object, e As EventArgs) Handles Character70.MouseEnter
        Character70.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character70_MouseLeave(sender As Object, e As EventArgs) Handles Character70.MouseLeave
        Character70.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The o tilde is on 71 and its partner on 72. Together with the a and n pairs, these are the
    ''' only three letters in this region that use the tilde suffix.
    ''' </summary>
    Private Sub Character71_Click(sender As Object, e As EventArgs) Handles Character71.Click
        FormMain.InsertCode("&otilde;")
    End Sub

    Private Sub Character71_MouseEnter(sender As Object, e As EventArgs) Handles Character71.MouseEnter
        Character71.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character71_MouseLeave(sender As Object, e As EventArgs) Handles Character71.MouseLeave
        Character71.BackColor = Color.White
    End Sub

    Private Sub Character72_Click(sender As Object, e As EventArgs) Handles Character72.Click
        FormMain.InsertCode("&Otilde;")
    End Sub

    Private Sub Character72_MouseEnter(sender As Object, e As EventArgs) Handles Character72.MouseEnter
        Character72.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character72_MouseLeave(sender As Object, e As EventArgs) Handles Character72.MouseLeave
        Character72.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Tiles 73 and 74 are the last odd-lower, even-upper pair. Inserting a new pair before this
    ''' point would mean renumbering every later handler and its field, because the number is part
    ''' of both the method name and the Handles target.
    ''' </summary>
    Private Sub Character73_Click(sender As Object, e As EventArgs) Handles Character73.Click
        FormMain.InsertCode("&ouml;")
    End Sub

    Private Sub Character73_MouseEnter(sender As Object, e As EventArgs) Handles Character73.MouseEnter
        Character73.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character73_MouseLeave(sender As Object, e As EventArgs) Handles Character73.MouseLeave
        Character73.BackColor = Color.White
    End Sub

    Private Sub Character74_Click(sender As Object, e As EventArgs) Handles Character74.Click
        FormMain.InsertCode("&Ouml;")
    End Sub

    Private Sub Character74_MouseEnter(sender As Object, e As EventArgs) Handles Character74.MouseEnter
        Character74.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character74_MouseLeave(sender As Object, e As EventArgs) Handles Character74.MouseLeave
        Character74.BackColor = Color.White
    End Sub

    Private Sub Character75_Click(sender As Object, e As EventArgs) Handles Character75.Click
        ' The sharp s has no capital tile. From here on the parity flips, so 76 is ú and 77 is Ú:
        ' lowercase on even numbers, capitals on odd.
        FormMain.InsertCode("&szlig;")
    End Sub

    Private Sub Character75_MouseEnter(sender As Object, e As EventArgs) Handles Character75.MouseEnter
        Character75.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character75_MouseLeave(sender As Object, e As EventArgs) Handles Character75.MouseLeave
        Character75.BackColor = Color.White
    End Sub

    Private Sub Character76_Click(sender As Object, e As EventArgs) Handles Character76.Click
        ' First tile after the flip. The lowercase u entity is on an even number, and its capital
        ' follows on the next odd one.
        FormMain.InsertCode("&uacute;")
    End Sub

    Private Sub Character76_MouseEnter(sender As Object, e As EventArgs) Handles Character76.MouseEnter
        Character76.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character76_MouseLeave(sender As Object, e As EventArgs) Handles Character76.MouseLeave
        Character76.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Worked example of the flipped rule: for an even tile n from 76 on, the capital is at n + 1,
    ''' so 76 gives this tile, 77. The u run then goes acute, grave, circ, uml up to 83.
    ''' </summary>
    Private Sub Character77_Click(sender As Object, e As EventArgs) Handles Character77.Click
        FormMain.InsertCode("&Uacute;")
    End Sub

    Private Sub Character77_MouseEnter(sender As Object, e As EventArgs) Handles Character77.MouseEnter
        Character77.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character77_MouseLeave(sender As Object, e As EventArgs) Handles Character77.MouseLeave
        Character77.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Tile 78 is u grave and its capital is on 79. An odd number now means a capital, the reverse
    ''' of the tiles before 75.
    ''' </summary>
    Private Sub Character78_Click(sender As Object, e As EventArgs) Handles Character78.Click
        FormMain.InsertCode("&ugrave;")
    End Sub

    Private Sub Character78_MouseEnter(sender As Object, e As EventArgs) Handles Character78.MouseEnter
        Character78.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character78_MouseLeave(sender As Object, e As EventArgs) Handles Character78.MouseLeave
        Character78.BackColor = Color.White
    End Sub

    Private Sub Character79_Click(sender As Object, e As EventArgs) Handles Character79.Click
        FormMain.InsertCode("&Ugrave;")
    End Sub

    Private Sub Character79_MouseEnter(sender As Object, e As EventArgs) Handles Character79.MouseEnter
        Character79.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character79_MouseLeave(sender As Object, e As EventArgs) Handles Character79.MouseLeave
        Character79.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The u circumflex is on 80 and its partner on 81, again with the shortened "circ" suffix.
    ''' </summary>
    Private Sub Character80_Click(sender As Object, e As EventArgs) Handles Character80.Click
        FormMain.InsertCode("&ucirc;")
    End Sub

    Private Sub Character80_MouseEnter(sender As Object, e As EventArgs) Handles Character80.MouseEnter
        Character80.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character80_MouseLeave(sender As Object, e As EventArgs) Handles Character80.MouseLeave
        Character80.BackColor = Color.White
    End Sub

    Private Sub Character81_Click(sender As Object, e As EventArgs) Handles Character81.Click
        FormMain.InsertCode("&Ucirc;")
    End Sub

    Private Sub Character81_MouseEnter(sender As Object, e As EventArgs) Handles Character81.MouseEnter
        Character81.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character81_MouseLeave(sender As Object, e As EventArgs) Handles Character81.MouseLeave
        Character81.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Tiles 82 and 83 are the last lowercase and capital pair. Tile 84 is a lone lowercase y with
    ''' diaeresis.
    ''' </summary>
    Private Sub Character82_Click(sender As Object, e As EventArgs) Handles Character82.Click
        FormMain.InsertCode("&uuml;")
    End Sub

    Private Sub Character82_MouseEnter(sender As Object, e As EventArgs) Handles Character82.MouseEnter
        Character82.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character82_MouseLeave(sender As Object, e As EventArgs) Handles Character82.MouseLeave
        Character82.BackColor = Color.White
    End Sub

    Private Sub Character83_Click(sender As Object, e As EventArgs) Handles Character83.Click
        FormMain.InsertCode("&Uuml;")
    End Sub

    Private Sub Character83_MouseEnter(sender As Object, e As EventArgs) Handles Character83.MouseEnter
        Character83.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character83_MouseLeave(sender As Object, e As EventArgs) Handles Character83.MouseLeave
        Character83.BackColor = Color.White
    End Sub

    Private Sub Character84_Click(sender As Object, e As EventArgs) Handles Character84.Click
        ' The last letter tile, with no capital partner after it. The two accent-mark tiles follow
        ' directly.
        FormMain.InsertCode("&yuml;")
    End Sub

    ''' <summary>
    ''' The y tile has the same hover pair as every other tile even though it has no partner. The
    ''' grid colouring does not depend on the pairing at all.
    ''' </summary>
    Private Sub Character84_MouseEnter(sender As Object, e As EventArgs) Handles Character84.MouseEnter
        Character84.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character84_MouseLeave(sender As Object, e As EventArgs) Handles Character84.MouseLeave
        Character84.BackColor = Color.White
    End Sub

    Private Sub Character85_Click(sender As Object, e As EventArgs) Handles Character85.Click
        ' Decimal reference 180, hex B4, is the spacing acute accent U+00B4. It is a standalone
        ' mark, not combined with the letter before it.
        FormMain.InsertCode("&#180;")
    End Sub

    ''' <summary>
    ''' Like the apostrophe tile, the two accent-mark tiles insert numeric references instead of
    ''' names. In this region these three are the only tiles that use the ampersand-hash form.
    ''' </summary>
    Private Sub Character85_MouseEnter(sender As Object, e As EventArgs) Handles Character85.MouseEnter
        Character85.BackColor = Color.GreenYellow
    End Sub

    Private Sub Character85_MouseLeave(sender As Object, e As EventArgs) Handles Character85.MouseLeave
        Character85.BackColor = Color.White
    End Sub

    Private Sub Character86_Click(sender As Object, e As EventArgs) Handles Character86.Click
        ' Decimal reference 96, hex 60, is the grave accent U+0060, the same code point as the
        ' ASCII backtick. Like the acute tile, it inserts a standalone mark.
        FormMain.InsertCode("&#96;")
    End Sub

    ''' <summary>
    ''' The hover colours are set on the same tile the Handles clause names. If the field is
    ''' renamed, the body and the clause both change, as with every tile above.
    ''' </summary>
    Private Sub Character86_MouseEnter(sender As Object, e As EventArgs) Handles Character86.MouseEnter
        Character86.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' This is the last leave handler in the region. A tile added after this one needs its own
    ''' Click, MouseEnter and MouseLeave with matching Handles clauses, in the same three-handler
    ''' shape as the tiles above.
    ''' </summary>
    Private Sub Character86_MouseLeave(sender As Object, e As EventArgs) Handles Character86.MouseLeave
        Character86.BackColor = Color.White
    End Sub

#End Region

End Class
