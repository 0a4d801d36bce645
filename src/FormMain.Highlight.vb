' Configures the Scintilla editor behind the selected tab for one language. Highlight works out
' the language from the tab caption when none is passed. It then sends a long, ordered run of
' messages through SendMessage, SendMessageString, SetStyle and SetProperty to the handle in sci.
' Colours, fonts and flags come from the shared parallel arrays BackArray, ForeArray,
' FontNameArray, FontSizeArray, BoldArray, ItalicArray and UnderlineArray, indexed by style
' number, with slots 256 to 261 holding non-style colours; since index 261 is read, each array
' must reach it. Style 32 is set and spread to every style before any other styling, and the lexer
' and fold properties come last.
Option Compare Text
Option Explicit On
Imports System.IO
Partial Public Class FormMain
    Inherits Form

    ''' <summary>
    ''' Language may be "C++", "CSS", "PHP", "HTML", "HTM", "TXT" or "XML", and an empty string
    ''' triggers detection below. Any other value falls through to the catch-all branches, which
    ''' give styles 34 and 35 their own slots and use the same lexer number as HTML.
    ''' </summary>
    Public Sub Highlight(Optional ByVal Language As String = "", Optional ByVal FontName As String = "")
        If Language = "" Then
            ' The caption is upper-cased because EndsWith is a .NET method that ignores Option
            ' Compare Text. For example, "main.c" and "main.cpp" give C++, "site.css" gives CSS,
            ' "page.htm" gives HTML, and "readme" or "data.xml" give TXT. Detection therefore
            ' never yields "HTM" or "XML"; only a caller can pass those.
            If TabControl1.SelectedTab.Text.ToUpper.EndsWith(".C") Or TabControl1.SelectedTab.Text.ToUpper.EndsWith(".CPP") Then
                Language = "C++"
            ElseIf TabControl1.SelectedTab.Text.ToUpper.EndsWith(".CSS") Then
                Language = "CSS"
            ElseIf TabControl1.SelectedTab.Text.ToUpper.EndsWith(".PHP") Then
                Language = "PHP"
            ElseIf TabControl1.SelectedTab.Text.ToUpper.EndsWith(".HTML") Or TabControl1.SelectedTab.Text.ToUpper.EndsWith(".HTM") Then
                Language = "HTML"
            Else
                Language = "TXT"
            End If
        End If

        ' StyleNo is declared outside this method, so this assignment and every loop below
        ' overwrite it, and afterwards it holds whatever was assigned last, for example 128 after
        ' the PHP loop.
        StyleNo = 32
        SetStyle(StyleNo, BackArray(StyleNo), ForeArray(StyleNo), FontNameArray(StyleNo), FontSizeArray(StyleNo), BoldArray(StyleNo), ItalicArray(StyleNo), UnderlineArray(StyleNo))
        ' This must follow style 32 and stay ahead of every other SetStyle and style message below.
        ' If it ran after them, it would reset what they set.
        SendMessage(sci, 2050, 0, 0) ' clear all styles
        SendMessage(sci, 2036, 4, 0) ' tab width

        StyleNo = 33
        ' Style 33 is set after the clear, so its slot values survive; set before it, they would
        ' have been replaced by a copy of style 32.
        SetStyle(StyleNo, BackArray(StyleNo), ForeArray(StyleNo), FontNameArray(StyleNo), FontSizeArray(StyleNo), BoldArray(StyleNo), ItalicArray(StyleNo), UnderlineArray(StyleNo))

        ' Indicator
        SendMessage(sci, SCI_INDICSETSTYLE, 0, 7)
        ' Slot 261 of ForeArray is not a style; it is read only for the colour of indicator 0.
        SendMessage(sci, SCI_INDICSETFORE, 0, ForeArray(261))
        SendMessage(sci, 2523, 0, 100)

        ' Line selections
        SendMessage(sci, SCI_SETSELBACK, 1, BackArray(260))
        ' The 1 in wParam tells Scintilla to use the given colour rather than its default; slot
        ' 260 of both arrays holds the selection colours.
        SendMessage(sci, SCI_SETSELFORE, 1, ForeArray(260))

        ' Brace styles
        If Language = "PHP" Or Language = "CSS" Or Language = "C++" Then
            ' For PHP, CSS and C++ both brace styles copy every attribute of slot 18, so style 35
            ' gets slot 18's font, size and flags.
            SetStyle(34, BackArray(18), ForeArray(18), FontNameArray(18), FontSizeArray(18), BoldArray(18), ItalicArray(18), UnderlineArray(18))
            SetStyle(35, BackArray(18), ForeArray(18), FontNameArray(18), FontSizeArray(18), BoldArray(18), ItalicArray(18), UnderlineArray(18))
        ElseIf Language = "HTML" Or Language = "HTM" Then
            ' HTML and TXT borrow slot 0 instead, so style 34 looks exactly like slot 0 text.
            SetStyle(34, BackArray(0), ForeArray(0), FontNameArray(0), FontSizeArray(0), BoldArray(0), ItalicArray(0), UnderlineArray(0))
            SetStyle(35, BackArray(0), ForeArray(0), FontNameArray(0), FontSizeArray(0), BoldArray(0), ItalicArray(0), UnderlineArray(0))
        ElseIf Language = "TXT" Then
            SetStyle(34, BackArray(0), ForeArray(0), FontNameArray(0), FontSizeArray(0), BoldArray(0), ItalicArray(0), UnderlineArray(0))
            SetStyle(35, BackArray(0), ForeArray(0), FontNameArray(0), FontSizeArray(0), BoldArray(0), ItalicArray(0), UnderlineArray(0))
        Else
            ' Reached for "XML" or any unrecognised name; here both brace styles read their own
            ' slots 34 and 35.
            StyleNo = 34
            SetStyle(StyleNo, BackArray(StyleNo), ForeArray(StyleNo), FontNameArray(StyleNo), FontSizeArray(StyleNo), BoldArray(StyleNo), ItalicArray(StyleNo), UnderlineArray(StyleNo))
            StyleNo = 35
            SetStyle(StyleNo, BackArray(StyleNo), ForeArray(StyleNo), FontNameArray(StyleNo), FontSizeArray(StyleNo), BoldArray(StyleNo), ItalicArray(StyleNo), UnderlineArray(StyleNo))
        End If
        ' Runs for every language, so style 35 always ends with the colours of slot 35 while
        ' keeping the font, size and flags chosen above; for C++ that is slot 18's font with slot
        ' 35's colours. Style 34 is not recoloured.
        SendMessage(sci, SCI_STYLESETFORE, 35, ForeArray(35))
        SendMessage(sci, SCI_STYLESETBACK, 35, BackArray(35))

        ' Caret line
        SendMessage(sci, 2098, BackArray(256), 0)
        SendMessage(sci, 2096, -1, 0)
        SendMessage(sci, SCI_SETINDENTATIONGUIDES, 1, 0)
        ' Style 37 is set after the clear and no language branch below touches it, so it always
        ' keeps the colours of slot 37.
        SendMessage(sci, SCI_STYLESETBACK, 37, BackArray(37))
        SendMessage(sci, SCI_STYLESETFORE, 37, ForeArray(37))
        SendMessage(sci, 2521, 1, 0)
        ' With the UTF-8 code page, Scintilla reads the document bytes as UTF-8, so a multibyte
        ' character is drawn and stepped over as one character.
        SendMessage(sci, SCI_SETCODEPAGE, SC_CP_UTF8, 0)
        SendMessage(sci, 2066, 1, 0)

        ' Markers
        SendMessage(sci, SCI_MARKERSETBACK, 0, RGB(0, 150, 0))
        SendMessage(sci, SCI_MARKERSETBACK, 1, RGB(0, 0, 255))
        SendMessage(sci, SCI_MARKERSETBACK, 2, RGB(160, 160, 160))
        SendMessage(sci, 2040, 2, 2)

        'Set margin background colour
        SendMessage(sci, SCI_SETFOLDMARGINCOLOUR, 1, BackArray(259))
        SendMessage(sci, SCI_SETFOLDMARGINHICOLOUR, 1, ForeArray(259))

        ' Both pixmap files are read from AppPath every time Highlight runs. If either file is
        ' missing, the StreamReader constructor throws and none of the styling after this point is
        ' applied.
        Dim breaktemplateReader As New StreamReader(AppPath & "\yellow.xpm")
        Dim breaktemplate As String = breaktemplateReader.ReadToEnd
        breaktemplateReader.Close()
        ' Marker 2 already received a back colour above; here it also gets the text of yellow.xpm
        ' as its pixmap. Marker 3 gets green.xpm below, with breaktemplate reused to carry that
        ' second file.
        SendMessageString(sci, SCI_MARKERDEFINEPIXMAP, 2, breaktemplate)

        Dim breaktemplateReader2 As New StreamReader(AppPath & "\green.xpm")
        breaktemplate = breaktemplateReader2.ReadToEnd
        breaktemplateReader2.Close()
        SendMessageString(sci, SCI_MARKERDEFINEPIXMAP, 3, breaktemplate)

        ' Caret colour
        SendMessage(sci, 2069, ForeArray(257), 0)

        ' Trim writes back into the shared PHPCommands, so later readers see the trimmed list too.
        ' The list is sent as keyword set 4 for every language, not only PHP.
        PHPCommands = Trim(PHPCommands)

        SendMessageString(sci, SCI_SETKEYWORDS, 4, PHPCommands)
        If Language.ToUpper = "HTML" Or Language.ToUpper = "HTM" Then
            ' Only styles 0 to 11 come from the arrays for HTML; higher lexer styles keep the
            ' copies of style 32 made by the clear.
            For StyleNo = 0 To 11
                SetStyle(StyleNo, BackArray(StyleNo), ForeArray(StyleNo), FontNameArray(StyleNo), FontSizeArray(StyleNo), BoldArray(StyleNo), ItalicArray(StyleNo), UnderlineArray(StyleNo))
            Next
        End If
        If Language.ToUpper = "TXT" Then
            For StyleNo = 0 To 11
                ' Every style from 0 to 11 gets slot 0's attributes, so anything the lexer marks
                ' in that range is drawn as plain default text.
                SetStyle(StyleNo, BackArray(0), ForeArray(0), FontNameArray(0), FontSizeArray(0), BoldArray(0), ItalicArray(0), UnderlineArray(0))
            Next
        End If
        If Language.ToUpper = "CSS" Then
            ' Because of Option Compare Text, "default.xml" also selects the built-in palette
            ' below.
            If Theme = "Default.xml" Then
                '                  Back   Fore  Font     size  bold   italic undeline
                SetStyle(0, BackArray(0), ForeArray(0), FontNameArray(0), FontSizeArray(0), BoldArray(0), ItalicArray(0), UnderlineArray(0))
                ' With the default theme, only style 0 comes from the arrays. Styles 1 to 16 get
                ' fixed colours, and their font, size and flags stay the copies of style 32 made
                ' by the clear.
                SendMessage(sci, SCI_STYLESETFORE, 1, RGB(255, 0, 128))
                SendMessage(sci, SCI_STYLESETBACK, 1, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 2, RGB(255, 0, 128))
                SendMessage(sci, SCI_STYLESETBACK, 2, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 3, RGB(255, 255, 0))
                SendMessage(sci, SCI_STYLESETBACK, 3, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 4, RGB(127, 127, 127))
                SendMessage(sci, SCI_STYLESETBACK, 4, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 5, RGB(0, 0, 0))
                SendMessage(sci, SCI_STYLESETBACK, 5, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 6, RGB(0, 0, 0))
                SendMessage(sci, SCI_STYLESETBACK, 6, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 7, RGB(0, 0, 0))
                SendMessage(sci, SCI_STYLESETBACK, 7, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 8, RGB(0, 0, 255))
                SendMessage(sci, SCI_STYLESETBACK, 8, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 9, RGB(0, 160, 0))
                SendMessage(sci, SCI_STYLESETBACK, 9, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 10, RGB(255, 0, 128))
                ' Style 10 is the only CSS style here whose back is not white.
                SendMessage(sci, SCI_STYLESETBACK, 10, RGB(240, 240, 240))
                SendMessage(sci, SCI_STYLESETFORE, 11, RGB(0, 0, 0))
                SendMessage(sci, SCI_STYLESETBACK, 11, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 12, RGB(0, 0, 0))
                SendMessage(sci, SCI_STYLESETBACK, 12, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 13, RGB(255, 128, 0))
                SendMessage(sci, SCI_STYLESETBACK, 13, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 14, RGB(255, 128, 0))
                SendMessage(sci, SCI_STYLESETBACK, 14, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 15, RGB(255, 0, 0))
                SendMessage(sci, SCI_STYLESETBACK, 15, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 16, RGB(255, 0, 0))
                SendMessage(sci, SCI_STYLESETBACK, 16, RGB(255, 255, 255))
            Else
                ' Any other theme takes all seventeen CSS styles, 0 to 16, from the arrays,
                ' including fonts and flags.
                For StyleNo = 0 To 16
                    SetStyle(StyleNo, BackArray(StyleNo), ForeArray(StyleNo), FontNameArray(StyleNo), FontSizeArray(StyleNo), BoldArray(StyleNo), ItalicArray(StyleNo), UnderlineArray(StyleNo))
                Next
            End If
        End If

        If Language.ToUpper = "C++" Then
            If Theme = "Default.xml" Then
                '                  Back   Fore  Font     size  bold   italic undeline
                SetStyle(0, BackArray(0), ForeArray(0), FontNameArray(0), FontSizeArray(0), BoldArray(0), ItalicArray(0), UnderlineArray(0)) ' default 
                ' Same pattern as CSS: fixed colours for styles 1 to 19, with fonts and flags left
                ' from the clear.
                SendMessage(sci, SCI_STYLESETFORE, 1, RGB(0, 160, 0))
                SendMessage(sci, SCI_STYLESETBACK, 1, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 2, RGB(0, 160, 0))
                SendMessage(sci, SCI_STYLESETBACK, 2, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 3, RGB(0, 160, 0))
                SendMessage(sci, SCI_STYLESETBACK, 3, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 4, RGB(255, 0, 0))
                SendMessage(sci, SCI_STYLESETBACK, 4, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 5, RGB(128, 0, 255))
                SendMessage(sci, SCI_STYLESETBACK, 5, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 6, RGB(255, 128, 0))
                SendMessage(sci, SCI_STYLESETBACK, 6, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 7, RGB(255, 128, 0))
                SendMessage(sci, SCI_STYLESETBACK, 7, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 8, RGB(127, 127, 127))
                SendMessage(sci, SCI_STYLESETBACK, 8, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 9, RGB(185, 122, 87))
                SendMessage(sci, SCI_STYLESETBACK, 9, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 10, RGB(128, 128, 255))
                SendMessage(sci, SCI_STYLESETBACK, 10, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 11, RGB(0, 0, 0))
                SendMessage(sci, SCI_STYLESETBACK, 11, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 12, RGB(255, 0, 0))
                SendMessage(sci, SCI_STYLESETBACK, 12, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 13, RGB(0, 162, 232))
                SendMessage(sci, SCI_STYLESETBACK, 13, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 14, RGB(0, 162, 232))
                SendMessage(sci, SCI_STYLESETBACK, 14, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 15, RGB(0, 160, 0))
                SendMessage(sci, SCI_STYLESETBACK, 15, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 16, RGB(128, 0, 255))
                SendMessage(sci, SCI_STYLESETBACK, 16, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 17, RGB(128, 0, 255))
                SendMessage(sci, SCI_STYLESETBACK, 17, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 18, RGB(128, 0, 255))
                SendMessage(sci, SCI_STYLESETBACK, 18, RGB(255, 255, 255))
                SendMessage(sci, SCI_STYLESETFORE, 19, RGB(128, 0, 255))
                SendMessage(sci, SCI_STYLESETBACK, 19, RGB(255, 255, 255))
            Else
                ' Non-default themes read styles 0 to 19 for C++ entirely from the arrays.
                For StyleNo = 0 To 19
                    SetStyle(StyleNo, BackArray(StyleNo), ForeArray(StyleNo), FontNameArray(StyleNo), FontSizeArray(StyleNo), BoldArray(StyleNo), ItalicArray(StyleNo), UnderlineArray(StyleNo))
                Next
            End If
        End If

        If Language.ToUpper = "XML" Then
            ' Reached only when a caller passes "XML". Every colour in this block is fixed and
            ' ignores both Theme and the arrays.
            SendMessage(sci, SCI_STYLESETFORE, 12, RGB(0, 0, 255)) ' for html / xml tags
            SendMessage(sci, SCI_STYLESETBACK, 12, RGB(255, 255, 255))
            ' EOL filling extends a style's back colour to the right edge on lines that end in
            ' that style. This block applies it to styles 12, 15, 16, 66, 67 and 90.
            SendMessage(sci, SCI_STYLESETEOLFILLED, 12, 1)
            SendMessage(sci, SCI_STYLESETFORE, 13, RGB(0, 0, 255)) ' for html / xml tags
            SendMessage(sci, SCI_STYLESETBACK, 13, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 14, RGB(0, 255, 0)) ' for html / xml attributes
            SendMessage(sci, SCI_STYLESETBACK, 14, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 15, RGB(0, 255, 0)) ' for html / xml attributes
            SendMessage(sci, SCI_STYLESETBACK, 15, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETEOLFILLED, 15, 1)
            SendMessage(sci, SCI_STYLESETFORE, 16, RGB(0, 255, 0)) ' for html / xml attributes
            SendMessage(sci, SCI_STYLESETBACK, 16, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETEOLFILLED, 16, 1)
            SendMessage(sci, SCI_STYLESETFORE, 17, RGB(0, 255, 0)) ' for html / xml attributes
            SendMessage(sci, SCI_STYLESETBACK, 17, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 18, RGB(255, 0, 0)) ' for html / xml Numbers
            SendMessage(sci, SCI_STYLESETBACK, 18, RGB(255, 255, 200))
            SendMessage(sci, SCI_STYLESETFORE, 19, RGB(0, 255, 0)) ' for html / xml attributes
            SendMessage(sci, SCI_STYLESETBACK, 19, RGB(255, 255, 255))

            SendMessage(sci, SCI_STYLESETFORE, 20, RGB(128, 164, 0)) ' for html / xml Comments
            SendMessage(sci, SCI_STYLESETBACK, 20, RGB(255, 255, 255))
            ' Hex literals use the same byte layout that RGB builds: &H990066 has 0x66 in the red
            ' byte, 0x00 in green and 0x99 in blue.
            SendMessage(sci, SCI_STYLESETFORE, 21, &H990066) ' for html / xml numbers
            SendMessage(sci, SCI_STYLESETBACK, 21, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 22, RGB(255, 255, 0)) ' for html / xml Php Scripts
            SendMessage(sci, SCI_STYLESETBACK, 22, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 23, RGB(255, 0, 255)) ' for html / xml VB Scripts
            SendMessage(sci, SCI_STYLESETBACK, 23, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 24, RGB(255, 255, 255)) ' for html / xml Python Scripts
            SendMessage(sci, SCI_STYLESETBACK, 24, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 25, RGB(255, 255, 0)) ' for html / xml Php Scripts
            SendMessage(sci, SCI_STYLESETBACK, 25, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 26, RGB(255, 0, 0)) ' for html / xml Numbers
            SendMessage(sci, SCI_STYLESETBACK, 26, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 27, RGB(255, 0, 0)) ' for html / xml Numbers
            SendMessage(sci, SCI_STYLESETBACK, 27, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 28, RGB(255, 0, 0)) ' for html / xml Numbers
            SendMessage(sci, SCI_STYLESETBACK, 28, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 29, RGB(255, 0, 255)) ' for html / xml Numbers
            SendMessage(sci, SCI_STYLESETBACK, 29, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 30, RGB(0, 0, 255)) ' for html / xml Numbers
            SendMessage(sci, SCI_STYLESETBACK, 30, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 31, &H808020) ' for html / xml Numbers
            SendMessage(sci, SCI_STYLESETBACK, 31, RGB(255, 255, 255))

            SendMessage(sci, SCI_STYLESETFORE, 40, &H808000)
            SendMessage(sci, SCI_STYLESETBACK, 40, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 41, RGB(0, 0, 0))
            SendMessage(sci, SCI_STYLESETBACK, 41, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 42, RGB(34, 34, 34))
            SendMessage(sci, SCI_STYLESETBACK, 42, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 43, RGB(80, 80, 80))
            SendMessage(sci, SCI_STYLESETBACK, 43, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 44, &H808080)
            SendMessage(sci, SCI_STYLESETBACK, 44, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 45, &H606000)
            SendMessage(sci, SCI_STYLESETBACK, 45, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 46, RGB(0, 0, 0))
            SendMessage(sci, SCI_STYLESETBACK, 46, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 47, &H1050)
            SendMessage(sci, SCI_STYLESETBACK, 47, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 48, RGB(255, 0, 0))
            SendMessage(sci, SCI_STYLESETBACK, 48, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 49, RGB(255, 0, 0))
            SendMessage(sci, SCI_STYLESETBACK, 49, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 50, RGB(255, 0, 0))
            SendMessage(sci, SCI_STYLESETBACK, 50, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 51, RGB(255, 0, 0))
            SendMessage(sci, SCI_STYLESETBACK, 51, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 52, RGB(255, 0, 0))
            SendMessage(sci, SCI_STYLESETBACK, 52, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 55, &H808000)
            SendMessage(sci, SCI_STYLESETBACK, 55, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 56, RGB(0, 0, 0))
            SendMessage(sci, SCI_STYLESETBACK, 56, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 57, &H606060)
            SendMessage(sci, SCI_STYLESETBACK, 57, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 58, &H808080)
            SendMessage(sci, SCI_STYLESETBACK, 58, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 59, &H808080)
            SendMessage(sci, SCI_STYLESETBACK, 59, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 60, &H408000)
            SendMessage(sci, SCI_STYLESETBACK, 60, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 61, RGB(0, 0, 0))
            SendMessage(sci, SCI_STYLESETBACK, 61, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 62, RGB(255, 0, 0))
            SendMessage(sci, SCI_STYLESETBACK, 62, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 63, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 63, RGB(255, 255, 255))

            SendMessage(sci, SCI_STYLESETFORE, SWP_SHOWWINDOW, RGB(0, 0, 255))
            SendMessage(sci, SCI_STYLESETBACK, SWP_SHOWWINDOW, RGB(255, 255, 255))

            SendMessage(sci, SCI_STYLESETFORE, 65, RGB(0, 0, 255))
            SendMessage(sci, SCI_STYLESETBACK, 65, RGB(255, 255, 255))
            ' Styles 66 and 67 get only a black back and EOL filling; their fore colour stays as
            ' the clear left it.
            SendMessage(sci, SCI_STYLESETBACK, 66, RGB(0, 0, 0))
            SendMessage(sci, SCI_STYLESETEOLFILLED, 66, 1)
            SendMessage(sci, SCI_STYLESETBACK, 67, RGB(0, 0, 0))
            SendMessage(sci, SCI_STYLESETEOLFILLED, 67, 1)

            SendMessage(sci, SCI_STYLESETFORE, 71, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 71, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 72, RGB(128, 164, 0))
            SendMessage(sci, SCI_STYLESETBACK, 72, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 73, RGB(255, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 73, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 74, RGB(255, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 74, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 75, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 75, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 76, &H103000)
            SendMessage(sci, SCI_STYLESETBACK, 76, RGB(255, 255, 255))

            SendMessage(sci, SCI_STYLESETFORE, 77, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 77, RGB(255, 255, 255))

            SendMessage(sci, SCI_STYLESETFORE, 81, RGB(0, 0, 0))
            SendMessage(sci, SCI_STYLESETBACK, 81, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 82, &H808080)
            SendMessage(sci, SCI_STYLESETBACK, 82, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 83, RGB(128, 128, 0))
            SendMessage(sci, SCI_STYLESETBACK, 83, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 84, RGB(128, 128, 0))
            SendMessage(sci, SCI_STYLESETBACK, 84, RGB(255, 255, 255))
            ' Style 84 is the only style in this block made bold.
            SendMessage(sci, SCI_STYLESETBOLD, 84, 1) ' bold
            SendMessage(sci, SCI_STYLESETFORE, 85, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETBACK, 85, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 86, &H103000)
            SendMessage(sci, SCI_STYLESETBACK, 86, RGB(255, 255, 255))

            SendMessage(sci, SCI_STYLESETFORE, 90, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 90, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETEOLFILLED, 90, 1)
            SendMessage(sci, SCI_STYLESETFORE, 91, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 91, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 92, RGB(128, 164, 0))
            SendMessage(sci, SCI_STYLESETBACK, 92, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 93, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 93, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 94, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 94, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 95, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 95, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 96, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 96, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 97, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 97, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 98, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 98, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 99, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 99, RGB(255, 255, 255))

            SendMessage(sci, SCI_STYLESETFORE, 101, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 101, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 102, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 102, RGB(255, 255, 255))

            SendMessage(sci, SCI_STYLESETFORE, 104, RGB(255, 0, 0))
            SendMessage(sci, SCI_STYLESETBACK, 104, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 105, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 105, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 106, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 106, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 107, RGB(128, 164, 0))
            SendMessage(sci, SCI_STYLESETBACK, 107, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 108, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 108, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 109, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 109, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 110, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 110, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 111, RGB(255, 0, 0))
            SendMessage(sci, SCI_STYLESETBACK, 111, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 112, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 112, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 113, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 113, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 114, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 114, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 115, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 115, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 116, RGB(0, 255, 0))
            SendMessage(sci, SCI_STYLESETBACK, 116, RGB(255, 255, 255))
            SendMessage(sci, SCI_STYLESETFORE, 117, RGB(0, 0, 255))
            SendMessage(sci, SCI_STYLESETBACK, 117, RGB(255, 255, 255))
        End If

        If Language.ToUpper = "PHP" Then
            ' For PHP, only style 18 and styles 118 to 127 come from the arrays. The other styles
            ' below 118, apart from 32 to 35 and 37 set earlier, keep the copy of style 32.
            StyleNo = 18 'SCE_HPHP_WORD
            SetStyle(StyleNo, BackArray(StyleNo), ForeArray(StyleNo), FontNameArray(StyleNo), FontSizeArray(StyleNo), BoldArray(StyleNo), ItalicArray(StyleNo), UnderlineArray(StyleNo))
            ' When this loop finishes, StyleNo is left at 128.
            For StyleNo = 118 To 127
                SetStyle(StyleNo, BackArray(StyleNo), ForeArray(StyleNo), FontNameArray(StyleNo), FontSizeArray(StyleNo), BoldArray(StyleNo), ItalicArray(StyleNo), UnderlineArray(StyleNo))
            Next
        End If

        ' This comes after the clear, so only style 32 itself becomes size 10, overriding
        ' FontSizeArray(32). Every other style keeps the size it was copied or given above; placed
        ' before the clear, size 10 would spread to all styles.
        SendMessage(sci, SCI_STYLESETSIZE, 32, 10) ' default style size

        ' Margins: line numbers and folding
        SendMessage(sci, 2240, 0, 1)
        ' The mask &HFE000000 has bits 25 to 31 set, so margin 2 shows only markers numbered 25 to
        ' 31 and never markers 0 to 3 defined above.
        SendMessage(sci, SCI_SETMARGINMASKN, 2, &HFE000000)
        ' Margin widths are in pixels: 34 for margin 0 and 14 each for margins 1 and 2.
        SendMessage(sci, SCI_SETMARGINWIDTHN, 0, 34)
        SendMessage(sci, SCI_SETMARGINWIDTHN, 1, 14)
        SendMessage(sci, SCI_SETMARGINWIDTHN, 2, 14)
        ' A sensitive margin sends a click notification to the container instead of selecting
        ' lines, so clicks in margins 1 and 2 reach the form.
        SendMessage(sci, SCI_SETMARGINSENSITIVEN, 1, 1)
        SendMessage(sci, SCI_SETMARGINSENSITIVEN, 2, 1)
        SendMessage(sci, SCI_SETFOLDFLAGS, 16, 0)

        ' The branches differ only in the lexer number. The HTML branch and the catch-all both
        ' send 4, so TXT, XML and unknown names use the same lexer as HTML. Each branch passes the
        ' value read back with message 4011 straight to message 2090.
        If Language = "C++" Then
            SendMessage(sci, SCI_SETLEXER, 3, 0)
            Dim x As Integer
            x = SendMessage(sci, 4011, 0, 0)
            SendMessage(sci, 2090, x, 0)
        ElseIf Language = "CSS" Then
            SendMessage(sci, SCI_SETLEXER, 38, 0)
            Dim x As Integer
            x = SendMessage(sci, 4011, 0, 0)
            SendMessage(sci, 2090, x, 0)
        ElseIf Language = "PHP" Then
            SendMessage(sci, SCI_SETLEXER, 69, 0)
            Dim x As Integer
            x = SendMessage(sci, 4011, 0, 0)
            SendMessage(sci, 2090, x, 0)
        ElseIf Language = "HTML" Or Language = "HTM" Then
            SendMessage(sci, SCI_SETLEXER, 4, 0)
            Dim x As Integer
            x = SendMessage(sci, 4011, 0, 0)
            SendMessage(sci, 2090, x, 0)
        Else
            SendMessage(sci, SCI_SETLEXER, 4, 0)
            Dim x As Integer
            x = SendMessage(sci, 4011, 0, 0)
            SendMessage(sci, 2090, x, 0)
        End If
        ' "fold" turns folding on for the fold margin set up above. "fold.compact" at 0 keeps
        ' trailing blank lines out of a folded block, and "fold.html" matters only to the HTML
        ' lexer.
        SetProperty("fold", "1")
        SetProperty("fold.compact", "0")
        SetProperty("fold.html", "1")
        SetProperty("fold.comment", "1")
        SetProperty("fold.preprocessor", "1")

    End Sub

End Class
