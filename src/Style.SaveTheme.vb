' Handlers for the style editor form: each one takes a style number from the end of the control's
' name. It pushes the change to the editor through FormMain.SendEditor or
' FormMain.SendMessageString, or for a few numbers to FormMain's tab control. It records the new
' value in the matching Constant array and then calls XMLSave, which rewrites that style's node in
' the current theme file. The arrays therefore need to hold every field of a style before XMLSave
' runs, because each save writes all seven fields. Option Compare Text makes the "=" name
' comparisons below case-insensitive.
Option Compare Text
Imports System.Windows.Forms
Partial Public Class Style
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A box named, for example, "ITALIC33" is stripped to "33", sends message 2054 for style 33
    ''' with 1 or 0 from its check state, and sets ItalicArray("33") to the same 1 or 0. The three
    ''' Contains tests are independent, so a name holding two of the words would apply both.
    ''' </summary>
    Private Sub CheckClick(sender As Object, e As EventArgs) Handles Check.Click

        Dim box = CType(sender, CheckBox)
        Dim No = box.Name
        No = No.Replace("BOLD", "")
        No = No.Replace("ITALIC", "")
        No = No.Replace("UNDERLINE", "")
        If box.Name.Contains("BOLD") = True Then

            Dim State As Boolean = box.Checked

            If State = True Then
                FormMain.SendEditor(2053, CInt(No), CInt(1))
                Constant.BoldArray(No) = 1
            Else
                FormMain.SendEditor(2053, CInt(No), CInt(0))
                Constant.BoldArray(No) = 0
            End If

        End If

        If box.Name.Contains("ITALIC") = True Then

            Dim State As Boolean = box.Checked

            If State = True Then
                FormMain.SendEditor(2054, CInt(No), CInt(1))
                Constant.ItalicArray(No) = 1

            Else
                FormMain.SendEditor(2054, CInt(No), CInt(0))
                Constant.ItalicArray(No) = 0
            End If

        End If

        If box.Name.Contains("UNDERLINE") = True Then

            Dim State As Boolean = box.Checked

            If State = True Then
                FormMain.SendEditor(2059, CInt(No), CInt(1))
                Constant.UnderlineArray(No) = 1

            Else
                FormMain.SendEditor(2059, CInt(No), CInt(0))
                Constant.UnderlineArray(No) = 0
            End If

        End If

        ' Runs after any of the branches above, so the theme file always gets the whole style from
        ' the arrays, not just the flag that changed.
        XMLSave(No)

    End Sub


    ''' <summary>
    ''' Fires on every text change, including each keystroke typed into the box. A box named
    ''' "FONTSIZE12" gives No = "12", and the name test below then matches only the FONTSIZE
    ''' branches.
    ''' </summary>
    Private Sub SaveFont(sender As Object, e As EventArgs) Handles Combo.TextChanged
        Dim FontNameValue As String
        Dim FontSizeValue As String
        Dim cmb = CType(sender, ComboBox)
        Dim No = cmb.Name
        No = No.Replace("FONTNAME", "")
        No = No.Replace("FONTSIZE", "")

        For Each item1 In TabPage1.Controls

            If item1.GetType() Is GetType(ComboBox) Then

                If cmb.Name = "FONTNAME" + No Then

                    FontNameValue = item1.text
                    Constant.FontNameArray(No) = FontNameValue

                End If
                If cmb.Name = "FONTSIZE" + No Then
                    FontSizeValue = item1.text
                    Constant.FontSizeArray(No) = FontSizeValue
                End If

            End If
        Next

        ' On the second and third pages the value is taken from the changed box itself, once for
        ' each combo box on the page. The result is the same however many there are, as long as
        ' the page holds at least one.
        For Each item In TabPage2.Controls

            If item.GetType() Is GetType(ComboBox) Then

                If cmb.Name = "FONTNAME" + No Then

                    FontNameValue = cmb.Text
                    Constant.FontNameArray(No) = FontNameValue

                End If
                If cmb.Name = "FONTSIZE" + No Then
                    FontSizeValue = cmb.Text
                    Constant.FontSizeArray(No) = FontSizeValue
                End If

            End If
        Next

        For Each item In TabPage3.Controls

            If item.GetType() Is GetType(ComboBox) Then

                If cmb.Name = "FONTNAME" + No Then

                    FontNameValue = cmb.Text
                    Constant.FontNameArray(No) = FontNameValue

                End If
                If cmb.Name = "FONTSIZE" + No Then
                    FontSizeValue = cmb.Text
                    Constant.FontSizeArray(No) = FontSizeValue
                End If

            End If
        Next
        ' In VB, Nothing also compares equal to "", so a name the loops never assigned falls back
        ' to Fixedsys as well.
        If cmb.Name = "FONTNAME" + No Then
            If FontNameValue = "" Then
                FontNameValue = "Fixedsys"
            End If
            ' The marshaller hands the editor a zero-terminated copy of the name that stays put
            ' for the call.
            FormMain.SendMessageString(sci, 2056, CInt(No), FontNameValue)

        End If
        If cmb.Name = "FONTSIZE" + No Then
            ' A size box that holds no number yet, such as one emptied to type a new size, is
            ' neither sent nor saved.
            If Not IsNumeric(FontSizeValue) Then Exit Sub
            ' CInt rounds to the nearest whole number, with halves going to the even neighbour:
            ' "11.5" sends 12, "10.5" sends 10.
            FormMain.SendEditor(2055, CInt(No), CInt(FontSizeValue))
        End If

        ' Only a name change, or a size that passed the numeric check, reaches the save.
        XMLSave(No)
    End Sub

    ''' <summary>
    ''' Colour labels are named "Back" or "Fore" plus a style number, such as "Fore12". A label
    ''' whose name contains neither word does nothing.
    ''' </summary>
    Private Sub lbl_Click(sender As Object, e As EventArgs) Handles lbl.Click

        Dim fntName As String
        Dim lbl = CType(sender, Label)
        Dim No = lbl.Name
        No = No.Replace("Back", "")
        No = No.Replace("Fore", "")

        If Not lbl.Name.Contains("Back") = True And Not lbl.Name.Contains("Fore") = True Then
        Else

            For Each ctl In TabPage1.Controls

                If ctl.GetType() Is GetType(ComboBox) Then

                    If ctl.Name = "FONTNAME" + No Then
                        fntName = ctl.Text
                    End If


                End If
            Next

            If lbl.Name.Contains("Back") = True Then

                ColorDialog1.FullOpen = True
                ' Both Back and Fore labels show their colour as the label's BackColor, so the
                ' dialog opens on the current colour in either case.
                ColorDialog1.Color = lbl.BackColor
                Dim Result As Integer = ColorDialog1.ShowDialog()

                If Result = DialogResult.OK Then

                    ' ToWin32 packs the colour as 0x00BBGGRR with alpha dropped: pure red becomes
                    ' 255 and pure blue becomes 16711680. This integer is what the editor receives
                    ' and what gets stored.
                    Dim c As Integer = ColorTranslator.ToWin32(ColorDialog1.Color)
                    lbl.BackColor = ColorTranslator.FromWin32(c)

                    ' Numbers 256 to 265 have dedicated handling; any other number is treated as
                    ' an editor style and goes to message 2052 at the bottom of the chain.
                    If No = "256" Then
                        FormMain.SendEditor(2098, c, CInt(0))
                    Else
                        If No = "258" Then
                            ' For 258 the same colour is sent seven times with message 2042, once
                            ' for each index from 25 to 31.
                            FormMain.SendEditor(2042, 30, c)
                            FormMain.SendEditor(2042, 31, c)
                            FormMain.SendEditor(2042, 27, c)
                            FormMain.SendEditor(2042, 29, c)
                            FormMain.SendEditor(2042, 28, c)
                            FormMain.SendEditor(2042, 26, c)
                            FormMain.SendEditor(2042, 25, c)
                        Else
                            If No = "259" Then
                                FormMain.SendEditor(2290, 1, c)
                            Else
                                If No = "260" Then
                                    FormMain.SendEditor(2068, CInt(1), c)
                                Else
                                    If No = "262" Then
                                        FormMain.TabControl1.SelectedTab.BackColor = ColorDialog1.Color
                                    Else
                                        If No = "263" Then
                                            ' Pages are compared by Name, so every page except the
                                            ' selected one changes, and so does any other page
                                            ' that shares the selected page's name.
                                            For Each Page As TabPage In FormMain.TabControl1.TabPages
                                                If Not Page.Name = FormMain.TabControl1.SelectedTab.Name Then
                                                    Page.BackColor = ColorDialog1.Color
                                                End If
                                            Next
                                        Else
                                            If No = "264" Then
                                                ' The entry is written before FormMain.ColorTabs
                                                ' runs, and the general store after the chain writes
                                                ' the same value again.
                                                Constant.BackArray(264) = c
                                                FormMain.ColorTabs()
                                            Else
                                                If No = "265" Then
                                                    Constant.BackArray(265) = c
                                                    FormMain.ColorTabs()
                                                Else
                                                    FormMain.SendEditor(2052, CInt(No), c)
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                    ' Every accepted colour, special number or not, lands in BackArray under the
                    ' style number, so XMLSave writes it.
                    Constant.BackArray(No) = c
                End If
            Else

                ColorDialog1.FullOpen = True
                ColorDialog1.Color = lbl.BackColor
                Dim Result As Integer = ColorDialog1.ShowDialog()

                If Result = DialogResult.OK Then
                    Dim c As Integer = ColorTranslator.ToWin32(ColorDialog1.Color)


                    lbl.BackColor = ColorTranslator.FromWin32(c)


                    ' Unlike the Back chain, 261 has its own case here, so a Back label numbered
                    ' 261 reaches the general style message instead.
                    If No = "257" Then
                        FormMain.SendEditor(2069, c, CInt(0))
                    Else
                        ' This compares the string with the number 258, which VB does by
                        ' converting "258" to a number, so it matches the same names as the quoted
                        ' tests.
                        If No = 258 Then
                            FormMain.SendEditor(2041, 30, c)
                            FormMain.SendEditor(2041, 31, c)
                            FormMain.SendEditor(2041, 31, c)
                            FormMain.SendEditor(2041, 27, c)
                            FormMain.SendEditor(2041, 29, c)
                            FormMain.SendEditor(2041, 28, c)
                            FormMain.SendEditor(2041, 26, c)
                            FormMain.SendEditor(2041, 25, c)
                        Else
                            If No = "259" Then
                                FormMain.SendEditor(2291, CInt(1), c)
                            Else
                                If No = "260" Then
                                    FormMain.SendEditor(2067, CInt(1), c)
                                Else
                                    If No = "261" Then
                                        FormMain.SendEditor(2082, 0, c)
                                    Else
                                        If No = "262" Then
                                            FormMain.TabControl1.SelectedTab.ForeColor = ColorDialog1.Color
                                        Else
                                            If No = "263" Then
                                                For Each Page As TabPage In FormMain.TabControl1.TabPages
                                                    If Not Page.Name = FormMain.TabControl1.SelectedTab.Name Then
                                                        Page.ForeColor = ColorDialog1.Color
                                                    End If
                                                Next
                                            Else
                                                If No = "264" Then
                                                    Constant.ForeArray(264) = c
                                                    FormMain.ColorTabs()
                                                Else
                                                    If No = "265" Then
                                                        Constant.ForeArray(265) = c
                                                        FormMain.ColorTabs()
                                                    Else
                                                        FormMain.SendEditor(2051, CInt(No), c)
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                    Constant.ForeArray(No) = c
                End If
            End If
            ' Runs even when the dialog was cancelled, rewriting the node with the unchanged array
            ' values.
            XMLSave(No)
        End If
    End Sub
    ''' <summary>
    ''' Loads the whole theme file, replaces the text of one style node, and saves the file back. A
    ''' missing or empty Theme registry value yields default.xml, and the file is looked for under
    ''' the theme folder beside the executable.
    ''' </summary>
    Function XMLSave(ByVal StyleNo As String)


        Dim appPath As String = Reflection.Assembly.GetExecutingAssembly().Location
        ' The folder holding the executable.
        appPath = IO.Path.GetDirectoryName(appPath)


        Dim ThemeName As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\epp", "Theme", Nothing)

        If ThemeName = "" Then
            ThemeName = "default.xml"
        End If


        Dim doc As System.Xml.XmlDocument
        Dim Xpath As String
        Dim nodes As System.Xml.XmlNode

        Dim ThemeFile As String = (appPath + "\theme\" + ThemeName)

        ' For StyleNo "12" the path is "//Theme/STYLE12". The node must already exist, because
        ' SelectSingleNode returns Nothing when nothing matches.
        Xpath = "//Theme/STYLE" + StyleNo

        Dim Back As String = Constant.BackArray(StyleNo)
        Dim Fore As String = Constant.ForeArray(StyleNo)
        Dim FName As String = Constant.FontNameArray(StyleNo)
        Dim FSize As Integer = Constant.FontSizeArray(StyleNo)
        Dim FBold As Integer = Constant.BoldArray(StyleNo)
        Dim FItalic As Integer = Constant.ItalicArray(StyleNo)
        Dim FUnder As Integer = Constant.UnderlineArray(StyleNo)

        ' Fields go in a fixed order: back, fore, font name, size, bold, italic, underline. For
        ' example, "255|0|Fixedsys|10|1|0|0" is red on black, size 10, bold only.
        Dim str As String = Back & "|" & Fore & "|" & FName & "|" & FSize & "|" & FBold.ToString & "|" & FItalic.ToString & "|" & FUnder.ToString

        doc = New System.Xml.XmlDocument
        doc.Load(ThemeFile)
        nodes = doc.SelectSingleNode(Xpath)
        nodes.InnerText = str
        doc.Save(ThemeFile)
    End Function



    ''' <summary>
    ''' The dialog's choice is not read here; only the options it shows are set.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)

        FontDialog1.AllowVectorFonts = True
        FontDialog1.AllowVerticalFonts = True
        FontDialog1.AllowSimulations = True
        FontDialog1.ShowDialog()

    End Sub


End Class
