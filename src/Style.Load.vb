' Loads the style form's controls from the shared Constant arrays when the form opens. First it
' hooks click and text-change handlers onto the labels, combo boxes and check boxes that sit
' directly on three tab pages. It then fills every font-name combo box with the installed family
' names plus Fixedsys, and every font-size combo box with sizes 8 through 28. Finally it copies
' background colour, foreground colour, font name, font size, bold, italic and underline values
' into the matching controls. Each setting comes as a parallel set of controls whose numeric
' suffix is also the index read from every Constant array, covering 0–11, 18, 32–35, 37, 118–127
' and 256–265, 38 slots in all.
Option Compare Text
Imports System.Runtime.CompilerServices
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Partial Public Class Style
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form raises Load, before it is first shown. The order of its stages matters:
    ''' handlers first, then list contents, then colours, then current values. That way the combo
    ''' boxes already hold their choices when their Text is set, and any handler wired here is in
    ''' place when that Text changes.
    ''' </summary>
    Private Sub Style_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the direct children of each tab page are visited, so a control sitting inside a
        ' panel or group box on the page is not in this collection and gets no handler. The same
        ' three checks are repeated for TabPage2 and TabPage3, so a change in wiring must be made
        ' in all three loops.
        For Each b As Control In TabPage1.Controls
            ' GetType Is GetType compares exact runtime types, so a control derived from Label,
            ' such as a LinkLabel, does not match and is left unwired. Every plain Label on the
            ' page shares the one lbl_Click handler and reaches it as the sender argument.
            If b.GetType Is GetType(Label) Then
                AddHandler b.Click, AddressOf lbl_Click
            End If
            ' TextChanged fires both on user edits and when code assigns Text. The FONTNAME and
            ' FONTSIZE assignments further down can therefore call SaveFont during load for any
            ' such combo box on these pages. Adding items to a list does not change Text and does
            ' not raise the event.
            If b.GetType Is GetType(ComboBox) Then
                AddHandler b.TextChanged, AddressOf SaveFont
            ElseIf b.GetType Is GetType(CheckBox) Then
                ' Check boxes hook Click rather than CheckedChanged. Setting Checked from code, as
                ' the end of this method does, does not raise Click, so CheckClick runs on user
                ' clicks and not on the load-time assignments.
                AddHandler b.Click, AddressOf CheckClick
            End If
        Next
        ' Same wiring as the TabPage1 loop, applied to the second page's direct children.
        For Each b As Control In TabPage2.Controls
            If b.GetType Is GetType(Label) Then
                AddHandler b.Click, AddressOf lbl_Click
            End If
            If b.GetType Is GetType(ComboBox) Then
                AddHandler b.TextChanged, AddressOf SaveFont
            ElseIf b.GetType Is GetType(CheckBox) Then
                AddHandler b.Click, AddressOf CheckClick
            End If
        Next
        ' Third page, wired the same way. Together the three loops cover each plain Label,
        ' ComboBox and CheckBox that is a direct child of these pages.
        For Each b As Control In TabPage3.Controls
            If b.GetType Is GetType(Label) Then
                AddHandler b.Click, AddressOf lbl_Click
            End If
            If b.GetType Is GetType(ComboBox) Then
                AddHandler b.TextChanged, AddressOf SaveFont
            ElseIf b.GetType Is GetType(CheckBox) Then
                AddHandler b.Click, AddressOf CheckClick
            End If
        Next

        ' The font list below is taken from the shared FontFamily.Families property, and only each
        ' family's Name is read from it. The collection object created here is disposed as soon as
        ' that array has been taken.
        Dim installedFontCollection As New System.Drawing.Text.InstalledFontCollection
        ' Get the array of FontFamily objects.
        Dim fontArray As FontFamily() = FontFamily.Families
        installedFontCollection.Dispose()
        ' count is the number of families returned. When it is zero the loop below does not run,
        ' and each font-name list ends up holding only Fixedsys.
        Dim count As Integer = fontArray.Length
        Dim j As Integer

        ' Loop through each FontFamily object and write its name.
        For j = 0 To count - 1
            ' Each family name is added to all 38 font-name combo boxes in the same pass. Every
            ' list therefore holds the same names in the same order, and a given position picks
            ' the same font in any list.
            Dim fontFamily As FontFamily = fontArray(j)
            FONTNAME0.Items.Add(fontFamily.Name)
            FONTNAME1.Items.Add(fontFamily.Name)
            FONTNAME2.Items.Add(fontFamily.Name)
            FONTNAME3.Items.Add(fontFamily.Name)
            FONTNAME4.Items.Add(fontFamily.Name)
            FONTNAME5.Items.Add(fontFamily.Name)
            FONTNAME6.Items.Add(fontFamily.Name)
            FONTNAME7.Items.Add(fontFamily.Name)
            FONTNAME8.Items.Add(fontFamily.Name)
            FONTNAME9.Items.Add(fontFamily.Name)
            FONTNAME10.Items.Add(fontFamily.Name)
            FONTNAME11.Items.Add(fontFamily.Name)
            ' The suffixes jump from 11 to 18 and from 18 to 32, and 36 is absent. These numbers
            ' are the indexes read from the Constant arrays below, so a new slot needs a control
            ' with the new suffix here and in every later block.
            FONTNAME18.Items.Add(fontFamily.Name)
            FONTNAME32.Items.Add(fontFamily.Name)
            FONTNAME33.Items.Add(fontFamily.Name)
            FONTNAME34.Items.Add(fontFamily.Name)
            FONTNAME35.Items.Add(fontFamily.Name)
            FONTNAME37.Items.Add(fontFamily.Name)

            ' Second group of ten slots, suffixes 118 through 127, filled with the same name list.
            FONTNAME118.Items.Add(fontFamily.Name)
            FONTNAME119.Items.Add(fontFamily.Name)
            FONTNAME120.Items.Add(fontFamily.Name)
            FONTNAME121.Items.Add(fontFamily.Name)
            FONTNAME122.Items.Add(fontFamily.Name)
            FONTNAME123.Items.Add(fontFamily.Name)
            FONTNAME124.Items.Add(fontFamily.Name)
            FONTNAME125.Items.Add(fontFamily.Name)
            FONTNAME126.Items.Add(fontFamily.Name)
            FONTNAME127.Items.Add(fontFamily.Name)

            ' Third group of ten slots, 256 through 265. The highest index, 265, means every
            ' Constant array read below must have at least 266 elements, or that read throws
            ' IndexOutOfRangeException.
            FONTNAME256.Items.Add(fontFamily.Name)
            FONTNAME257.Items.Add(fontFamily.Name)
            FONTNAME258.Items.Add(fontFamily.Name)
            FONTNAME259.Items.Add(fontFamily.Name)
            FONTNAME260.Items.Add(fontFamily.Name)
            FONTNAME261.Items.Add(fontFamily.Name)
            FONTNAME262.Items.Add(fontFamily.Name)
            FONTNAME263.Items.Add(fontFamily.Name)
            FONTNAME264.Items.Add(fontFamily.Name)
            FONTNAME265.Items.Add(fontFamily.Name)
        Next
        ' Fixedsys is appended by hand after the enumerated names, so it sits at the end of every
        ' list whether or not the enumeration returned it. If the enumeration did return it, the
        ' name appears twice, because Items.Add does not check for duplicates.
        FONTNAME0.Items.Add("Fixedsys")
        FONTNAME1.Items.Add("Fixedsys")
        FONTNAME2.Items.Add("Fixedsys")
        FONTNAME3.Items.Add("Fixedsys")
        FONTNAME4.Items.Add("Fixedsys")
        FONTNAME5.Items.Add("Fixedsys")
        FONTNAME6.Items.Add("Fixedsys")
        FONTNAME7.Items.Add("Fixedsys")
        FONTNAME8.Items.Add("Fixedsys")
        FONTNAME9.Items.Add("Fixedsys")
        FONTNAME10.Items.Add("Fixedsys")
        FONTNAME11.Items.Add("Fixedsys")
        FONTNAME18.Items.Add("Fixedsys")
        FONTNAME32.Items.Add("Fixedsys")
        FONTNAME33.Items.Add("Fixedsys")
        FONTNAME34.Items.Add("Fixedsys")
        FONTNAME35.Items.Add("Fixedsys")
        FONTNAME37.Items.Add("Fixedsys")
        FONTNAME118.Items.Add("Fixedsys")
        FONTNAME119.Items.Add("Fixedsys")
        FONTNAME120.Items.Add("Fixedsys")
        FONTNAME121.Items.Add("Fixedsys")
        FONTNAME122.Items.Add("Fixedsys")
        FONTNAME123.Items.Add("Fixedsys")
        FONTNAME124.Items.Add("Fixedsys")
        FONTNAME125.Items.Add("Fixedsys")
        FONTNAME126.Items.Add("Fixedsys")
        FONTNAME127.Items.Add("Fixedsys")
        FONTNAME256.Items.Add("Fixedsys")
        FONTNAME257.Items.Add("Fixedsys")
        FONTNAME258.Items.Add("Fixedsys")
        FONTNAME259.Items.Add("Fixedsys")
        FONTNAME260.Items.Add("Fixedsys")
        FONTNAME261.Items.Add("Fixedsys")
        FONTNAME262.Items.Add("Fixedsys")
        FONTNAME263.Items.Add("Fixedsys")
        FONTNAME264.Items.Add("Fixedsys")
        FONTNAME265.Items.Add("Fixedsys")
        ' Sizes 8 through 28 inclusive give 21 entries per list, added as boxed Integer values.
        ' The combo box shows each by its ToString, so 8 displays as "8".
        For FontSize As Integer = 8 To 28
            FONTSIZE0.Items.Add(FontSize)
            FONTSIZE1.Items.Add(FontSize)
            FONTSIZE2.Items.Add(FontSize)
            FONTSIZE3.Items.Add(FontSize)
            FONTSIZE4.Items.Add(FontSize)
            FONTSIZE5.Items.Add(FontSize)
            FONTSIZE6.Items.Add(FontSize)
            FONTSIZE7.Items.Add(FontSize)
            FONTSIZE8.Items.Add(FontSize)
            FONTSIZE9.Items.Add(FontSize)
            FONTSIZE10.Items.Add(FontSize)
            FONTSIZE11.Items.Add(FontSize)
            FONTSIZE18.Items.Add(FontSize)
            FONTSIZE32.Items.Add(FontSize)
            FONTSIZE33.Items.Add(FontSize)
            FONTSIZE34.Items.Add(FontSize)
            FONTSIZE35.Items.Add(FontSize)
            FONTSIZE37.Items.Add(FontSize)

            FONTSIZE118.Items.Add(FontSize)
            FONTSIZE119.Items.Add(FontSize)
            FONTSIZE120.Items.Add(FontSize)
            FONTSIZE121.Items.Add(FontSize)
            FONTSIZE122.Items.Add(FontSize)
            FONTSIZE123.Items.Add(FontSize)
            FONTSIZE124.Items.Add(FontSize)
            FONTSIZE125.Items.Add(FontSize)
            FONTSIZE126.Items.Add(FontSize)
            FONTSIZE127.Items.Add(FontSize)

            FONTSIZE256.Items.Add(FontSize)
            FONTSIZE257.Items.Add(FontSize)
            FONTSIZE258.Items.Add(FontSize)
            FONTSIZE259.Items.Add(FontSize)
            FONTSIZE260.Items.Add(FontSize)
            FONTSIZE261.Items.Add(FontSize)
            FONTSIZE262.Items.Add(FontSize)
            FONTSIZE263.Items.Add(FontSize)
            FONTSIZE264.Items.Add(FontSize)
            FONTSIZE265.Items.Add(FontSize)
        Next

        ' ColorTranslator.FromWin32 reads each stored Integer as a Win32 COLORREF laid out as
        ' 0x00BBGGRR, with red in the lowest byte, and returns an opaque Color. For example, 255
        ' gives red (R=255, G=0, B=0), and 16711680, which is 0xFF0000, gives blue. The decoded
        ' colour is shown as the swatch control's BackColor.
        Back0.BackColor = ColorTranslator.FromWin32(Constant.BackArray(0))
        Back1.BackColor = ColorTranslator.FromWin32(Constant.BackArray(1))
        Back2.BackColor = ColorTranslator.FromWin32(Constant.BackArray(2))
        Back3.BackColor = ColorTranslator.FromWin32(Constant.BackArray(3))
        Back4.BackColor = ColorTranslator.FromWin32(Constant.BackArray(4))
        Back5.BackColor = ColorTranslator.FromWin32(Constant.BackArray(5))
        Back6.BackColor = ColorTranslator.FromWin32(Constant.BackArray(6))
        Back7.BackColor = ColorTranslator.FromWin32(Constant.BackArray(7))
        Back8.BackColor = ColorTranslator.FromWin32(Constant.BackArray(8))
        Back9.BackColor = ColorTranslator.FromWin32(Constant.BackArray(9))
        Back10.BackColor = ColorTranslator.FromWin32(Constant.BackArray(10))
        Back11.BackColor = ColorTranslator.FromWin32(Constant.BackArray(11))
        ' Slot 18 and slots 32–35 and 37 follow. 36 has no swatch, matching the gap in the font
        ' lists.
        Back18.BackColor = ColorTranslator.FromWin32(Constant.BackArray(18))
        Back32.BackColor = ColorTranslator.FromWin32(Constant.BackArray(32))
        Back33.BackColor = ColorTranslator.FromWin32(Constant.BackArray(33))
        Back34.BackColor = ColorTranslator.FromWin32(Constant.BackArray(34))
        Back35.BackColor = ColorTranslator.FromWin32(Constant.BackArray(35))
        Back37.BackColor = ColorTranslator.FromWin32(Constant.BackArray(37))
        ' Slots 118 through 127 use the same mapping: the control suffix equals the array index.
        Back118.BackColor = ColorTranslator.FromWin32(Constant.BackArray(118))
        Back119.BackColor = ColorTranslator.FromWin32(Constant.BackArray(119))
        Back120.BackColor = ColorTranslator.FromWin32(Constant.BackArray(120))
        Back121.BackColor = ColorTranslator.FromWin32(Constant.BackArray(121))
        Back122.BackColor = ColorTranslator.FromWin32(Constant.BackArray(122))
        Back123.BackColor = ColorTranslator.FromWin32(Constant.BackArray(123))
        Back124.BackColor = ColorTranslator.FromWin32(Constant.BackArray(124))
        Back125.BackColor = ColorTranslator.FromWin32(Constant.BackArray(125))
        Back126.BackColor = ColorTranslator.FromWin32(Constant.BackArray(126))
        Back127.BackColor = ColorTranslator.FromWin32(Constant.BackArray(127))

        Back256.BackColor = ColorTranslator.FromWin32(Constant.BackArray(256))
        Back257.BackColor = ColorTranslator.FromWin32(Constant.BackArray(257))
        Back258.BackColor = ColorTranslator.FromWin32(Constant.BackArray(258))
        Back259.BackColor = ColorTranslator.FromWin32(Constant.BackArray(259))
        Back260.BackColor = ColorTranslator.FromWin32(Constant.BackArray(260))
        Back261.BackColor = ColorTranslator.FromWin32(Constant.BackArray(261))
        Back262.BackColor = ColorTranslator.FromWin32(Constant.BackArray(262))
        Back263.BackColor = ColorTranslator.FromWin32(Constant.BackArray(263))
        Back264.BackColor = ColorTranslator.FromWin32(Constant.BackArray(264))
        Back265.BackColor = ColorTranslator.FromWin32(Constant.BackArray(265))

        ' Foreground colours are decoded the same way. They are still written to each Fore
        ' swatch's BackColor, so the swatch displays the colour as a filled area rather than as
        ' text.
        Fore0.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(0))
        Fore1.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(1))
        Fore2.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(2))
        Fore3.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(3))
        Fore4.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(4))
        Fore5.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(5))
        Fore6.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(6))
        Fore7.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(7))
        Fore8.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(8))
        Fore9.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(9))
        Fore10.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(10))
        Fore11.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(11))
        Fore18.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(18))
        Fore32.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(32))
        Fore33.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(33))
        Fore34.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(34))
        Fore35.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(35))
        Fore37.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(37))
        Fore118.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(118))
        Fore119.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(119))
        Fore120.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(120))
        Fore121.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(121))
        Fore122.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(122))
        Fore123.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(123))
        Fore124.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(124))
        Fore125.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(125))
        Fore126.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(126))
        Fore127.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(127))

        Fore256.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(256))
        Fore257.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(257))
        Fore258.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(258))
        Fore259.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(259))
        Fore260.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(260))
        Fore261.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(261))
        Fore262.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(262))
        Fore263.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(263))
        Fore264.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(264))
        Fore265.BackColor = ColorTranslator.FromWin32(Constant.ForeArray(265))

        ' Text is assigned only after each list is complete, so a stored name that exactly matches
        ' an item lets the combo box select that item. How a name absent from the list is shown
        ' depends on the combo box's DropDownStyle. Each assignment that changes Text raises
        ' TextChanged, so SaveFont, where wired above for this control, runs once per changed slot
        ' here.
        FONTNAME0.Text = Constant.FontNameArray(0)
        FONTNAME1.Text = Constant.FontNameArray(1)
        FONTNAME2.Text = Constant.FontNameArray(2)
        FONTNAME3.Text = Constant.FontNameArray(3)
        FONTNAME4.Text = Constant.FontNameArray(4)
        FONTNAME5.Text = Constant.FontNameArray(5)
        FONTNAME6.Text = Constant.FontNameArray(6)
        FONTNAME7.Text = Constant.FontNameArray(7)
        FONTNAME8.Text = Constant.FontNameArray(8)
        FONTNAME9.Text = Constant.FontNameArray(9)
        FONTNAME10.Text = Constant.FontNameArray(10)
        FONTNAME11.Text = Constant.FontNameArray(11)
        FONTNAME18.Text = Constant.FontNameArray(18)
        FONTNAME32.Text = Constant.FontNameArray(32)
        FONTNAME33.Text = Constant.FontNameArray(33)
        FONTNAME34.Text = Constant.FontNameArray(34)
        FONTNAME35.Text = Constant.FontNameArray(35)
        FONTNAME37.Text = Constant.FontNameArray(37)

        FONTNAME118.Text = Constant.FontNameArray(118)
        FONTNAME119.Text = Constant.FontNameArray(119)
        FONTNAME120.Text = Constant.FontNameArray(120)
        FONTNAME121.Text = Constant.FontNameArray(121)
        FONTNAME122.Text = Constant.FontNameArray(122)
        FONTNAME123.Text = Constant.FontNameArray(123)
        FONTNAME124.Text = Constant.FontNameArray(124)
        FONTNAME125.Text = Constant.FontNameArray(125)
        FONTNAME126.Text = Constant.FontNameArray(126)
        FONTNAME127.Text = Constant.FontNameArray(127)

        FONTNAME256.Text = Constant.FontNameArray(256)
        FONTNAME257.Text = Constant.FontNameArray(257)
        FONTNAME258.Text = Constant.FontNameArray(258)
        FONTNAME259.Text = Constant.FontNameArray(259)
        FONTNAME260.Text = Constant.FontNameArray(260)
        FONTNAME261.Text = Constant.FontNameArray(261)
        FONTNAME262.Text = Constant.FontNameArray(262)
        FONTNAME263.Text = Constant.FontNameArray(263)
        FONTNAME264.Text = Constant.FontNameArray(264)
        FONTNAME265.Text = Constant.FontNameArray(265)

        ' FontSizeArray values reach Text through Visual Basic's implicit conversion to String, so
        ' a stored 12 shows as "12". Nothing here checks the value against the 8–28 range of the
        ' list.
        FONTSIZE0.Text = Constant.FontSizeArray(0)
        FONTSIZE1.Text = Constant.FontSizeArray(1)
        FONTSIZE2.Text = Constant.FontSizeArray(2)
        FONTSIZE3.Text = Constant.FontSizeArray(3)
        FONTSIZE4.Text = Constant.FontSizeArray(4)
        FONTSIZE5.Text = Constant.FontSizeArray(5)
        FONTSIZE6.Text = Constant.FontSizeArray(6)
        FONTSIZE7.Text = Constant.FontSizeArray(7)
        FONTSIZE8.Text = Constant.FontSizeArray(8)
        FONTSIZE9.Text = Constant.FontSizeArray(9)
        FONTSIZE10.Text = Constant.FontSizeArray(10)
        FONTSIZE11.Text = Constant.FontSizeArray(11)
        FONTSIZE18.Text = Constant.FontSizeArray(18)
        FONTSIZE32.Text = Constant.FontSizeArray(32)
        FONTSIZE33.Text = Constant.FontSizeArray(33)
        FONTSIZE34.Text = Constant.FontSizeArray(34)
        FONTSIZE35.Text = Constant.FontSizeArray(35)
        FONTSIZE37.Text = Constant.FontSizeArray(37)
        FONTSIZE118.Text = Constant.FontSizeArray(118)
        FONTSIZE119.Text = Constant.FontSizeArray(119)
        FONTSIZE120.Text = Constant.FontSizeArray(120)
        FONTSIZE121.Text = Constant.FontSizeArray(121)
        FONTSIZE122.Text = Constant.FontSizeArray(122)

        FONTSIZE123.Text = Constant.FontSizeArray(123)
        FONTSIZE124.Text = Constant.FontSizeArray(124)
        FONTSIZE125.Text = Constant.FontSizeArray(125)
        FONTSIZE126.Text = Constant.FontSizeArray(126)
        FONTSIZE127.Text = Constant.FontSizeArray(127)

        FONTSIZE256.Text = Constant.FontSizeArray(256)
        FONTSIZE257.Text = Constant.FontSizeArray(257)
        FONTSIZE258.Text = Constant.FontSizeArray(258)
        FONTSIZE259.Text = Constant.FontSizeArray(259)
        FONTSIZE260.Text = Constant.FontSizeArray(260)
        FONTSIZE261.Text = Constant.FontSizeArray(261)
        FONTSIZE262.Text = Constant.FontSizeArray(262)
        FONTSIZE263.Text = Constant.FontSizeArray(263)
        FONTSIZE264.Text = Constant.FontSizeArray(264)
        FONTSIZE265.Text = Constant.FontSizeArray(265)

        ' Bold is switched on only when the stored value equals 1. Any other value, 0 or 2 alike,
        ' leaves the check box in whatever state the designer gave it rather than clearing it. For
        ' example, BoldArray(5) = 1 checks BOLD5, while BoldArray(5) = 0 leaves BOLD5 untouched.
        ' Setting Checked raises CheckedChanged but not Click, so CheckClick is not called from
        ' these lines.
        If Constant.BoldArray(0) = 1 Then BOLD0.Checked = True
        If Constant.BoldArray(1) = 1 Then BOLD1.Checked = True
        If Constant.BoldArray(2) = 1 Then BOLD2.Checked = True
        If Constant.BoldArray(3) = 1 Then BOLD3.Checked = True
        If Constant.BoldArray(4) = 1 Then BOLD4.Checked = True
        If Constant.BoldArray(5) = 1 Then BOLD5.Checked = True
        If Constant.BoldArray(6) = 1 Then BOLD6.Checked = True
        If Constant.BoldArray(7) = 1 Then BOLD7.Checked = True
        If Constant.BoldArray(8) = 1 Then BOLD8.Checked = True
        If Constant.BoldArray(9) = 1 Then BOLD9.Checked = True
        If Constant.BoldArray(10) = 1 Then BOLD10.Checked = True
        If Constant.BoldArray(11) = 1 Then BOLD11.Checked = True
        If Constant.BoldArray(18) = 1 Then BOLD18.Checked = True
        If Constant.BoldArray(32) = 1 Then BOLD32.Checked = True
        If Constant.BoldArray(33) = 1 Then BOLD33.Checked = True
        If Constant.BoldArray(34) = 1 Then BOLD34.Checked = True
        If Constant.BoldArray(35) = 1 Then BOLD35.Checked = True
        If Constant.BoldArray(37) = 1 Then BOLD37.Checked = True
        If Constant.BoldArray(118) = 1 Then BOLD118.Checked = True
        If Constant.BoldArray(119) = 1 Then BOLD119.Checked = True
        If Constant.BoldArray(120) = 1 Then BOLD120.Checked = True
        If Constant.BoldArray(121) = 1 Then BOLD121.Checked = True
        If Constant.BoldArray(122) = 1 Then BOLD122.Checked = True
        If Constant.BoldArray(123) = 1 Then BOLD123.Checked = True
        If Constant.BoldArray(124) = 1 Then BOLD124.Checked = True
        If Constant.BoldArray(125) = 1 Then BOLD125.Checked = True
        If Constant.BoldArray(126) = 1 Then BOLD126.Checked = True
        If Constant.BoldArray(127) = 1 Then BOLD127.Checked = True
        If Constant.BoldArray(256) = 1 Then BOLD256.Checked = True
        If Constant.BoldArray(257) = 1 Then BOLD257.Checked = True
        If Constant.BoldArray(258) = 1 Then BOLD258.Checked = True
        If Constant.BoldArray(259) = 1 Then BOLD259.Checked = True
        If Constant.BoldArray(260) = 1 Then BOLD260.Checked = True
        If Constant.BoldArray(261) = 1 Then BOLD261.Checked = True
        If Constant.BoldArray(262) = 1 Then BOLD262.Checked = True
        If Constant.BoldArray(263) = 1 Then BOLD263.Checked = True
        If Constant.BoldArray(264) = 1 Then BOLD264.Checked = True
        If Constant.BoldArray(265) = 1 Then BOLD265.Checked = True

        ' Italic follows the same rule: exactly 1 checks the box, and any other value leaves it as
        ' designed.
        If Constant.ItalicArray(0) = 1 Then ITALIC0.Checked = True
        If Constant.ItalicArray(1) = 1 Then ITALIC1.Checked = True
        If Constant.ItalicArray(2) = 1 Then ITALIC2.Checked = True
        If Constant.ItalicArray(3) = 1 Then ITALIC3.Checked = True
        If Constant.ItalicArray(4) = 1 Then ITALIC4.Checked = True
        If Constant.ItalicArray(5) = 1 Then ITALIC5.Checked = True
        If Constant.ItalicArray(6) = 1 Then ITALIC6.Checked = True
        If Constant.ItalicArray(7) = 1 Then ITALIC7.Checked = True
        If Constant.ItalicArray(8) = 1 Then ITALIC8.Checked = True
        If Constant.ItalicArray(9) = 1 Then ITALIC9.Checked = True
        If Constant.ItalicArray(10) = 1 Then ITALIC10.Checked = True
        If Constant.ItalicArray(11) = 1 Then ITALIC11.Checked = True
        If Constant.ItalicArray(18) = 1 Then ITALIC18.Checked = True
        If Constant.ItalicArray(32) = 1 Then ITALIC32.Checked = True
        If Constant.ItalicArray(33) = 1 Then ITALIC33.Checked = True
        If Constant.ItalicArray(34) = 1 Then ITALIC34.Checked = True
        If Constant.ItalicArray(35) = 1 Then ITALIC35.Checked = True
        If Constant.ItalicArray(37) = 1 Then ITALIC37.Checked = True
        If Constant.ItalicArray(118) = 1 Then ITALIC118.Checked = True
        If Constant.ItalicArray(119) = 1 Then ITALIC119.Checked = True
        If Constant.ItalicArray(120) = 1 Then ITALIC120.Checked = True
        If Constant.ItalicArray(121) = 1 Then ITALIC121.Checked = True
        If Constant.ItalicArray(122) = 1 Then ITALIC122.Checked = True
        If Constant.ItalicArray(123) = 1 Then ITALIC123.Checked = True
        If Constant.ItalicArray(124) = 1 Then ITALIC124.Checked = True
        If Constant.ItalicArray(125) = 1 Then ITALIC125.Checked = True
        If Constant.ItalicArray(126) = 1 Then ITALIC126.Checked = True
        If Constant.ItalicArray(127) = 1 Then ITALIC127.Checked = True
        If Constant.ItalicArray(256) = 1 Then ITALIC256.Checked = True
        If Constant.ItalicArray(257) = 1 Then ITALIC257.Checked = True
        If Constant.ItalicArray(258) = 1 Then ITALIC258.Checked = True
        If Constant.ItalicArray(259) = 1 Then ITALIC259.Checked = True
        If Constant.ItalicArray(260) = 1 Then ITALIC260.Checked = True
        If Constant.ItalicArray(261) = 1 Then ITALIC261.Checked = True
        If Constant.ItalicArray(262) = 1 Then ITALIC262.Checked = True
        If Constant.ItalicArray(263) = 1 Then ITALIC263.Checked = True
        If Constant.ItalicArray(264) = 1 Then ITALIC264.Checked = True
        If Constant.ItalicArray(265) = 1 Then ITALIC265.Checked = True

        ' Underline follows the same rule and is the last stage. After it, each slot's colour
        ' swatches and font combo boxes show the Constant values, while the check boxes reflect
        ' only the values equal to 1.
        If Constant.UnderlineArray(0) = 1 Then UNDERLINE0.Checked = True
        If Constant.UnderlineArray(1) = 1 Then UNDERLINE1.Checked = True
        If Constant.UnderlineArray(2) = 1 Then UNDERLINE2.Checked = True
        If Constant.UnderlineArray(3) = 1 Then UNDERLINE3.Checked = True
        If Constant.UnderlineArray(4) = 1 Then UNDERLINE4.Checked = True
        If Constant.UnderlineArray(5) = 1 Then UNDERLINE5.Checked = True
        If Constant.UnderlineArray(6) = 1 Then UNDERLINE6.Checked = True
        If Constant.UnderlineArray(7) = 1 Then UNDERLINE7.Checked = True
        If Constant.UnderlineArray(8) = 1 Then UNDERLINE8.Checked = True
        If Constant.UnderlineArray(9) = 1 Then UNDERLINE9.Checked = True
        If Constant.UnderlineArray(10) = 1 Then UNDERLINE10.Checked = True
        If Constant.UnderlineArray(11) = 1 Then UNDERLINE11.Checked = True
        If Constant.UnderlineArray(18) = 1 Then UNDERLINE18.Checked = True
        If Constant.UnderlineArray(32) = 1 Then UNDERLINE32.Checked = True
        If Constant.UnderlineArray(33) = 1 Then UNDERLINE33.Checked = True
        If Constant.UnderlineArray(34) = 1 Then UNDERLINE34.Checked = True
        If Constant.UnderlineArray(35) = 1 Then UNDERLINE35.Checked = True
        If Constant.UnderlineArray(37) = 1 Then UNDERLINE37.Checked = True
        If Constant.UnderlineArray(118) = 1 Then UNDERLINE118.Checked = True
        If Constant.UnderlineArray(119) = 1 Then UNDERLINE119.Checked = True
        If Constant.UnderlineArray(120) = 1 Then UNDERLINE120.Checked = True
        If Constant.UnderlineArray(121) = 1 Then UNDERLINE121.Checked = True
        If Constant.UnderlineArray(122) = 1 Then UNDERLINE122.Checked = True
        If Constant.UnderlineArray(123) = 1 Then UNDERLINE123.Checked = True
        If Constant.UnderlineArray(124) = 1 Then UNDERLINE124.Checked = True
        If Constant.UnderlineArray(125) = 1 Then UNDERLINE125.Checked = True
        If Constant.UnderlineArray(126) = 1 Then UNDERLINE126.Checked = True
        If Constant.UnderlineArray(127) = 1 Then UNDERLINE127.Checked = True
        If Constant.UnderlineArray(256) = 1 Then UNDERLINE256.Checked = True
        If Constant.UnderlineArray(257) = 1 Then UNDERLINE257.Checked = True
        If Constant.UnderlineArray(258) = 1 Then UNDERLINE258.Checked = True
        If Constant.UnderlineArray(259) = 1 Then UNDERLINE259.Checked = True
        If Constant.UnderlineArray(260) = 1 Then UNDERLINE260.Checked = True
        If Constant.UnderlineArray(261) = 1 Then UNDERLINE261.Checked = True
        If Constant.UnderlineArray(262) = 1 Then UNDERLINE262.Checked = True
        If Constant.UnderlineArray(263) = 1 Then UNDERLINE263.Checked = True
        If Constant.UnderlineArray(264) = 1 Then UNDERLINE264.Checked = True
        If Constant.UnderlineArray(265) = 1 Then UNDERLINE265.Checked = True
    End Sub

End Class
