' Stand-in for Scintilla's editing window (SciLexer.dll and user32, Windows DLLs that can't be had
' here). The small C shim beside this file forwards the program's user32/kernel32 calls to the
' Shared functions below, which keep each document and do the work on a TextBox placed on the form.
' Positions are UTF-8 byte offsets, as Scintilla's are with code page 65001; drawing is not done.
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Text.RegularExpressions

Namespace SciLexer
    Public Class Document
        Public Text As String = ""
        Public Anchor, Caret As Integer
        Public Undo As New List(Of String)
        Public Redo As New List(Of String)
        Public SaveIndex As Integer
        Public Markers As New Dictionary(Of Integer, Integer)
        Public Folded As New HashSet(Of Integer)
    End Class

    <StructLayout(LayoutKind.Sequential)>
    Friend Structure Notification
        Public hwndFrom As IntPtr
        Public idFrom As IntPtr
        Public code As Integer
        Public position As Integer
        Public ch As Integer
        Public modifiers As Integer
        Public modificationType As Integer
        Public text As IntPtr
        Public length As Integer
        Public linesAdded As Integer
        Public message As Integer
        Public wParam As IntPtr
        Public lParam As IntPtr
        Public line As Integer
        Public foldLevelNow As Integer
        Public foldLevelPrev As Integer
        Public margin As Integer
        Public listType As Integer
        Public x As Integer
        Public y As Integer
        Public token As Integer
        Public annotationLinesAdded As Integer
        Public updated As Integer
    End Structure

    Public Class Editor
        Private Const WM_NOTIFY As Integer = &H4E
        Private Shared Box As TextBox
        Private Shared BoxHandle As Integer
        Private Shared Docs As New Dictionary(Of Integer, Document)
        Private Shared Doc As Document
        Private Shared DocId As Integer
        Private Shared TargetStart, TargetEnd, SearchFlags As Integer
        Private Shared TabWidth As Integer = 8
        Private Shared UndoDepth As Integer
        Private Shared GroupRecorded As Boolean
        Private Shared Groups As String() = {}
        Private Shared Updating, UpdatePending As Boolean
        Private Shared Typed As Char
        Private Shared SelectionMode, ScrollWidth, XOffset As Integer
        Private Shared EolMode, Zoom, WrapMode, Lexer As Integer
        Private Shared StyleSize As Integer = 10
        Private Shared LevelsText As String, LevelsLexer As Integer, Levels As Integer()
        Private Shared ReadOnly TagPattern As New Regex("\G<(/?)([A-Za-z][\w:-]*)[^>]*?(/?)>")
        Private Shared ReadOnly VoidElements As String() = {"area", "base", "br", "col", "embed", "hr", "img", "input", "link", "meta", "param", "source", "track", "wbr"}

        ' ---------------------------------------------------------------- user32 / kernel32
        Public Shared Function LoadLibrary(ByVal Name As Long) As Long
            ' Every name gives 1 and nothing is loaded; the Win32 LoadLibrary returns the module's
            ' own handle, or 0 when the library cannot be loaded.
            Return 1
        End Function

        Public Shared Function CreateWindowEx(ByVal ExStyle As Long, ByVal ClassName As Long, ByVal WindowName As Long, ByVal Style As Long, ByVal X As Long, ByVal Y As Long, ByVal Width As Long, ByVal Height As Long, ByVal Parent As Long, ByVal Menu As Long, ByVal Instance As Long, ByVal Param As Long) As Long
            ' The class name, styles, menu and instance are ignored, and a multiline TextBox is
            ' always made on the control whose handle is Parent; the Win32 call creates a window
            ' of the named class on a parent window of any kind.
            Dim Owner As Control = Control.FromHandle(New IntPtr(Parent))
            Box = New TextBox With {.Multiline = True, .WordWrap = False, .AcceptsTab = True, .AcceptsReturn = True, .HideSelection = False,
                                    .ScrollBars = ScrollBars.Both, .Font = New Font(FontFamily.GenericMonospace, 10),
                                    .Bounds = New Rectangle(Lo(X), Lo(Y), Lo(Width), Lo(Height))}
            AddHandler Box.TextChanged, AddressOf Box_TextChanged
            AddHandler Box.KeyPress, AddressOf Box_KeyPress
            AddHandler Box.MouseUp, AddressOf Box_MouseUp
            AddHandler Box.KeyUp, AddressOf Box_Moved
            AddHandler Box.DoubleClick, AddressOf Box_DoubleClick
            Owner.Controls.Add(Box)
            Box.BringToFront()
            ' Each call drops every document made so far, including those of an earlier window,
            ' and Box then refers only to the new window; in Scintilla each window keeps its own
            ' documents.
            Docs.Clear()
            DocId = NewDocument()
            Doc = Docs(DocId)
            BoxHandle = Box.Handle.ToInt32()
            Return BoxHandle
        End Function

        Public Shared Function SetWindowPos(ByVal Handle As Long, ByVal After As Long, ByVal X As Long, ByVal Y As Long, ByVal Width As Long, ByVal Height As Long, ByVal Flags As Long) As Long
            Dim Target As Control = Control.FromHandle(New IntPtr(Handle))
            If Target Is Nothing Then Return 0
            ' After and Flags are ignored, so the control is always moved, resized and raised; the
            ' Win32 call keeps the position, size or z-order when SWP_NOMOVE, SWP_NOSIZE or
            ' SWP_NOZORDER is passed.
            Target.Bounds = New Rectangle(Lo(X), Lo(Y), Lo(Width), Lo(Height))
            Target.BringToFront()
            Return 1
        End Function

        Public Shared Function SetFocus(ByVal Handle As Long) As Long
            Dim Target As Control = Control.FromHandle(New IntPtr(Handle))
            If Target IsNot Nothing Then Target.Focus()
            ' This always gives 0, whereas the Win32 SetFocus returns the window that had the
            ' focus before, or 0 when there was none or the call failed.
            Return 0
        End Function

        Public Shared Function GetSystemMetrics(ByVal Index As Long) As Long
            If Lo(Index) = 0 Then Return Screen.PrimaryScreen.Bounds.Width
            If Lo(Index) = 1 Then Return Screen.PrimaryScreen.Bounds.Height
            ' Only indexes 0 and 1 give the primary screen's width and height, and every other
            ' index gives 0; the Win32 function answers many more indexes.
            Return 0
        End Function

        Public Shared Function SendMessage(ByVal Handle As Long, ByVal Msg As Long, ByVal WParam As Long, ByVal LParam As Long) As Long
            ' Only the most recently created box answers; a message to any other handle gives 0
            ' with nothing done, and so does any message the Select Case does not list, where
            ' Scintilla handles a far larger set.
            If Box Is Nothing OrElse Lo(Handle) <> BoxHandle Then Return 0
            Dim W As Integer = Lo(WParam)
            Dim L As Integer = Lo(LParam)
            Select Case Lo(Msg)
                ' ---- text
                Case 2003 ' INSERTTEXT
                    SyncSelection()
                    Dim At As Integer = If(W = -1, Doc.Caret, ToChar(W))
                    Dim Inserted As String = Str(LParam)
                    Dim NewCaret As Integer = If(Doc.Caret > At, Doc.Caret + Inserted.Length, Doc.Caret)
                    Edit(At, 0, Inserted)
                    SetSelection(NewCaret, NewCaret)
                Case 2004 : Edit(0, Doc.Text.Length, "") ' CLEARALL
                Case 2006, 2183 : Return Bytes(Doc.Text.Length) ' GETLENGTH, GETTEXTLENGTH
                Case 2007 ' GETCHARAT
                    Dim All As Byte() = Encoding.UTF8.GetBytes(Doc.Text)
                    If W < 0 OrElse W >= All.Length Then Return 0
                    Return If(All(W) > 127, CInt(All(W)) - 256, CInt(All(W)))
                Case 2181 ' SETTEXT
                    Edit(0, Doc.Text.Length, Str(LParam))
                    SetSelection(0, 0)
                    Return 1
                Case 2182 ' GETTEXT
                    Dim All As Byte() = Encoding.UTF8.GetBytes(Doc.Text)
                    Return Write(LParam, All, 0, Math.Min(W - 1, All.Length), True)
                Case 2170 ' REPLACESEL
                    SyncSelection()
                    Dim Inserted As String = Str(LParam)
                    Dim Start As Integer = Math.Min(Doc.Anchor, Doc.Caret)
                    Edit(Start, Math.Abs(Doc.Anchor - Doc.Caret), Inserted)
                    SetSelection(Start + Inserted.Length, Start + Inserted.Length)
                Case 2161 ' GETSELTEXT
                    SyncSelection()
                    Dim Sel As Byte() = Encoding.UTF8.GetBytes(SelectedText())
                    If Lo(LParam) = 0 Then Return Sel.Length + 1
                    Write(LParam, Sel, 0, Sel.Length, True)
                    Return Sel.Length + 1
                Case 2027 ' GETCURLINE
                    SyncSelection()
                    Dim Line As Integer = LineOf(Doc.Caret)
                    Dim LineBytes As Byte() = Encoding.UTF8.GetBytes(LineText(Line, True))
                    If Lo(LParam) = 0 Then Return LineBytes.Length + 1
                    Write(LParam, LineBytes, 0, Math.Min(W - 1, LineBytes.Length), True)
                    Return Bytes(Doc.Caret) - Bytes(LineStart(Line))
                Case 2153 ' GETLINE
                    If W < 0 OrElse W >= LineCount() Then Return 0
                    Dim LineBytes As Byte() = Encoding.UTF8.GetBytes(LineText(W, True))
                    If Lo(LParam) = 0 Then Return LineBytes.Length
                    Return Write(LParam, LineBytes, 0, LineBytes.Length, False)
                ' ---- positions and lines
                Case 2154 : Return LineCount()
                Case 2166 : Return LineOf(ToChar(W))
                ' This steps one UTF-16 unit, so from the CR of a CR LF it stops between the two,
                ' and inside a surrogate pair it splits the character; Scintilla's POSITIONAFTER
                ' moves past whole characters and whole CR LF line ends.
                Case 2418 : Return Bytes(Math.Min(ToChar(W) + 1, Doc.Text.Length)) ' POSITIONAFTER
                Case 2167 ' POSITIONFROMLINE
                    If W < 0 Then SyncSelection() : Return Bytes(LineStart(LineOf(Math.Min(Doc.Anchor, Doc.Caret))))
                    If W > LineCount() Then Return -1
                    If W = LineCount() Then Return Bytes(Doc.Text.Length)
                    Return Bytes(LineStart(W))
                Case 2129 : Return ColumnOf(ToChar(W))
                Case 2456 ' FINDCOLUMN
                    If W < 0 OrElse W >= LineCount() Then Return Bytes(Doc.Text.Length)
                    Dim Pos As Integer = LineStart(W), Column As Integer = 0
                    Dim LineEnd As Integer = Pos + LineText(W, False).Length
                    While Pos < LineEnd AndAlso Column < L
                        Column = If(Doc.Text(Pos) = vbTab, (Column \ TabWidth + 1) * TabWidth, Column + 1)
                        If Column > L Then Exit While
                        Pos += 1
                    End While
                    Return Bytes(Pos)
                Case 2127 ' GETLINEINDENTATION
                    If W < 0 OrElse W >= LineCount() Then Return 0
                    Return ColumnOf(IndentEnd(W))
                Case 2128 ' GETLINEINDENTPOSITION
                    If W < 0 OrElse W >= LineCount() Then Return 0
                    Return Bytes(IndentEnd(W))
                Case 2126 ' SETLINEINDENTATION
                    If W < 0 OrElse W >= LineCount() Then Return 0
                    Dim Indent As String = New String(ControlChars.Tab, Math.Max(L, 0) \ TabWidth) & New String(" "c, Math.Max(L, 0) Mod TabWidth)
                    SyncSelection()
                    Edit(LineStart(W), IndentEnd(W) - LineStart(W), Indent)
                ' Every bracket counts, whatever text it sits in; Scintilla's BRACEMATCH only
                ' pairs a bracket with one of the same style, so it passes over brackets in
                ' strings or comments.
                Case 2353 : Return BraceMatch(ToChar(W))
                Case 2152, 2168, 2325, 2102 : Return 0
                Case 2370 : Return Math.Max(1, Box.ClientSize.Height \ Math.Max(1, Box.Font.Height))
                Case 2221 : Return W
                Case 2274 : ScrollWidth = W
                Case 2275 : Return ScrollWidth
                Case 2397 : XOffset = W
                Case 2398 : Return XOffset
                Case 2422 : SelectionMode = W
                Case 2423 : Return SelectionMode
                Case 2036 : TabWidth = Math.Max(1, W)
                Case 2030 : Return EolMode
                Case 2031 : EolMode = W
                Case 2268 ' SETWRAPMODE
                    WrapMode = W
                    Box.WordWrap = W <> 0
                Case 2269 : Return WrapMode
                Case 4001 : Lexer = W
                ' ---- zoom: the default style's size plus the zoom level, in points
                Case 2055 : If W = 32 Then StyleSize = L : SetZoom(Zoom)
                Case 2333 : SetZoom(Math.Min(Zoom + 1, 20))
                Case 2334 : SetZoom(Math.Max(Zoom - 1, -10))
                Case 2373 : SetZoom(W)
                Case 2374 : Return Zoom
                ' ---- selection and caret
                Case 2008 : SyncSelection() : Return Bytes(Doc.Caret)
                Case 2009 : SyncSelection() : Return Bytes(Doc.Anchor)
                Case 2143 : SyncSelection() : Return Bytes(Math.Min(Doc.Anchor, Doc.Caret))
                Case 2145 : SyncSelection() : Return Bytes(Math.Max(Doc.Anchor, Doc.Caret))
                Case 2160 ' SETSEL
                    Dim Caret As Integer = If(L < 0, Doc.Text.Length, ToChar(L))
                    SetSelection(If(W < 0, Caret, ToChar(W)), Caret)
                Case 2026 : SyncSelection() : SetSelection(ToChar(W), Doc.Caret)
                Case 2141 : SyncSelection() : SetSelection(Doc.Anchor, ToChar(W))
                Case 2024 ' GOTOLINE
                    Dim Pos As Integer = LineStart(Math.Max(0, Math.Min(W, LineCount() - 1)))
                    SetSelection(Pos, Pos)
                Case 2025 : SetSelection(ToChar(W), ToChar(W))
                Case 2013 : SetSelection(Doc.Text.Length, 0)
                Case 2371 ' USEPOPUP: off, a right click brings up the parent's menu
                    Box.ContextMenu = If(W = 0, New ContextMenu(), Nothing)
                Case 2380 : If W <> 0 Then Box.Focus()
                Case 2381 : Return If(Box.Focused, 1, 0)
                Case 2304, 2306 ' CHARLEFT, CHARRIGHT
                    SyncSelection()
                    Dim Pos As Integer
                    If Doc.Anchor <> Doc.Caret Then
                        Pos = If(Lo(Msg) = 2304, Math.Min(Doc.Anchor, Doc.Caret), Math.Max(Doc.Anchor, Doc.Caret))
                    Else
                        ' This steps one UTF-16 unit, so a character outside the Basic
                        ' Multilingual Plane takes two steps, with the caret between its halves;
                        ' Scintilla moves over whole characters.
                        Pos = Doc.Caret + If(Lo(Msg) = 2304, -1, 1)
                        If Pos > 0 AndAlso Pos < Doc.Text.Length AndAlso Doc.Text(Pos - 1) = vbCr AndAlso Doc.Text(Pos) = vbLf Then Pos += If(Lo(Msg) = 2304, -1, 1)
                    End If
                    SetSelection(Pos, Pos)
                Case 2300, 2302 ' LINEDOWN, LINEUP
                    SyncSelection()
                    Dim Line As Integer = LineOf(Doc.Caret) + If(Lo(Msg) = 2300, 1, -1)
                    If Line >= 0 AndAlso Line < LineCount() Then
                        ' The character offset into the line is kept, clamped to the new line's
                        ' length, so passing a short line loses the column; Scintilla keeps the
                        ' caret's horizontal pixel position and returns to it on longer lines.
                        Dim Pos As Integer = LineStart(Line) + Math.Min(Doc.Caret - LineStart(LineOf(Doc.Caret)), LineText(Line, False).Length)
                        SetSelection(Pos, Pos)
                    End If
                Case 2314 ' LINEEND
                    SyncSelection()
                    Dim Line As Integer = LineOf(Doc.Caret)
                    SetSelection(LineStart(Line) + LineText(Line, False).Length, LineStart(Line) + LineText(Line, False).Length)
                Case 2331 ' VCHOME
                    SyncSelection()
                    Dim Line As Integer = LineOf(Doc.Caret)
                    Dim Pos As Integer = If(Doc.Caret = IndentEnd(Line), LineStart(Line), IndentEnd(Line))
                    SetSelection(Pos, Pos)
                ' ---- editing commands
                Case 2326 ' DELETEBACK
                    SyncSelection()
                    If Doc.Anchor <> Doc.Caret Then
                        DeleteSelection()
                    ElseIf Doc.Caret > 0 Then
                        Dim Count As Integer = If(Doc.Caret > 1 AndAlso Doc.Text.Substring(Doc.Caret - 2, 2) = vbCrLf, 2, 1)
                        Edit(Doc.Caret - Count, Count, "")
                    End If
                Case 2180 ' CLEAR
                    SyncSelection()
                    If Doc.Anchor <> Doc.Caret Then
                        DeleteSelection()
                    ElseIf Doc.Caret < Doc.Text.Length Then
                        Edit(Doc.Caret, If(Doc.Text.Substring(Doc.Caret).StartsWith(vbCrLf), 2, 1), "")
                    End If
                Case 2329 ' NEWLINE
                    SyncSelection()
                    ReplaceSelection(Eol())
                Case 2327, 2328 ' TAB, BACKTAB
                    SyncSelection()
                    Dim First As Integer = LineOf(Math.Min(Doc.Anchor, Doc.Caret)), Last As Integer = LineOf(Math.Max(Doc.Anchor, Doc.Caret))
                    If Lo(Msg) = 2327 AndAlso First = Last Then
                        ReplaceSelection(vbTab)
                    Else
                        BeginGroup()
                        For Line As Integer = First To Last
                            Dim Width As Integer = ColumnOf(IndentEnd(Line))
                            Width = If(Lo(Msg) = 2327, (Width \ TabWidth + 1) * TabWidth, Math.Max(0, ((Width + TabWidth - 1) \ TabWidth - 1) * TabWidth))
                            Edit(LineStart(Line), IndentEnd(Line) - LineStart(Line), New String(ControlChars.Tab, Width \ TabWidth))
                        Next
                        EndGroup()
                        If First <> Last Then SetSelection(LineStart(First), LineStart(Last) + LineText(Last, False).Length)
                    End If
                Case 2338, 2337, 2455 ' LINEDELETE, LINECUT, LINECOPY
                    SyncSelection()
                    Dim Line As Integer = LineOf(Doc.Caret)
                    If Lo(Msg) <> 2338 Then Clipboard.SetText(LineText(Line, True))
                    If Lo(Msg) <> 2455 Then Edit(LineStart(Line), LineText(Line, True).Length, "")
                Case 2404 ' LINEDUPLICATE
                    SyncSelection()
                    Dim Line As Integer = LineOf(Doc.Caret)
                    Dim Copy As String = LineText(Line, False)
                    Dim Caret As Integer = Doc.Caret
                    Edit(LineStart(Line) + Copy.Length, 0, Eol() & Copy)
                    SetSelection(Caret, Caret)
                Case 2620, 2621 ' MOVESELECTEDLINESUP, MOVESELECTEDLINESDOWN: every line the selection touches
                    SyncSelection()
                    Dim First As Integer = LineOf(Math.Min(Doc.Anchor, Doc.Caret)), Last As Integer = LineOf(Math.Max(Doc.Anchor, Doc.Caret))
                    If Last > First AndAlso Math.Max(Doc.Anchor, Doc.Caret) = LineStart(Last) Then Last -= 1
                    ' Lines Top to Split - 1 trade places with lines Split to Bottom.
                    Dim Up As Boolean = Lo(Msg) = 2620
                    Dim Top As Integer = If(Up, First - 1, First), Split As Integer = If(Up, First, Last + 1), Bottom As Integer = If(Up, Last, Last + 1)
                    If Top >= 0 AndAlso Bottom < LineCount() Then
                        Dim Between As String = LineText(Split - 1, True).Substring(LineText(Split - 1, False).Length)
                        Dim Upper As String = Doc.Text.Substring(LineStart(Top), LineStart(Split) - Between.Length - LineStart(Top))
                        Dim Lower As String = Doc.Text.Substring(LineStart(Split), LineStart(Bottom) + LineText(Bottom, False).Length - LineStart(Split))
                        Dim Start As Integer = LineStart(Top)
                        Edit(Start, Upper.Length + Between.Length + Lower.Length, Lower & Between & Upper)
                        If Up Then SetSelection(Start, Start + Lower.Length) Else SetSelection(Start + Lower.Length + Between.Length, Start + Lower.Length + Between.Length + Upper.Length)
                    End If
                Case 2288 ' LINESJOIN: the target's line ends become spaces
                    Dim Start As Integer = ToChar(Math.Min(TargetStart, TargetEnd)), Finish As Integer = ToChar(Math.Max(TargetStart, TargetEnd))
                    Dim Joined As New StringBuilder(), NonBlank As Boolean = True
                    For Each Part As Match In Regex.Matches(Doc.Text.Substring(Start, Finish - Start), "\r\n|\r|\n|[^\r\n]")
                        If Part.Value.Trim(ControlChars.Cr, ControlChars.Lf) <> "" Then
                            Joined.Append(Part.Value)
                            NonBlank = Part.Value <> " "
                        ElseIf NonBlank Then
                            Joined.Append(" ")
                        End If
                    Next
                    SyncSelection()
                    Edit(Start, Finish - Start, Joined.ToString())
                    TargetStart = Bytes(Start)
                    TargetEnd = Bytes(Start + Joined.Length)
                Case 2289 ' LINESSPLIT: the target's lines broken at blanks to the width, in pixels
                    Dim Columns As Integer = Math.Max(1, If(W > 0, W, Box.ClientSize.Width) * 100 \ Math.Max(1, TextRenderer.MeasureText(New String("x"c, 100), Box.Font, Size.Empty, TextFormatFlags.NoPadding).Width))
                    Dim First As Integer = LineOf(ToChar(Math.Min(TargetStart, TargetEnd))), Last As Integer = LineOf(ToChar(Math.Max(TargetStart, TargetEnd)))
                    Dim Split As New StringBuilder()
                    For Line As Integer = First To Last
                        Dim Column As Integer = 0
                        For Each Piece As Match In Regex.Matches(LineText(Line, False), "[^ \t]+[ \t]*|[ \t]+")
                            If Column > 0 AndAlso Column + Piece.Value.TrimEnd().Length > Columns Then Split.Append(Eol()) : Column = 0
                            Split.Append(Piece.Value)
                            Column += Piece.Length
                        Next
                        If Line < Last Then Split.Append(LineText(Line, True).Substring(LineText(Line, False).Length))
                    Next
                    Dim Start As Integer = LineStart(First)
                    SyncSelection()
                    Edit(Start, LineStart(Last) + LineText(Last, False).Length - Start, Split.ToString())
                    TargetStart = Bytes(Start)
                    TargetEnd = Bytes(Start + Split.Length)
                Case 2340, 2341 ' LOWERCASE, UPPERCASE
                    SyncSelection()
                    Dim Anchor As Integer = Doc.Anchor, Caret As Integer = Doc.Caret
                    ReplaceSelection(If(Lo(Msg) = 2340, SelectedText().ToLower(), SelectedText().ToUpper()))
                    SetSelection(Anchor, Caret)
                ' ---- undo, clipboard, save point
                Case 2078 : BeginGroup()
                Case 2079 : EndGroup()
                Case 2176 : UndoRedo(Doc.Undo, Doc.Redo, -1)
                Case 2011 : UndoRedo(Doc.Redo, Doc.Undo, 1)
                Case 2174 : Return If(Doc.Undo.Count > 0, 1, 0)
                Case 2016 : Return If(Doc.Redo.Count > 0, 1, 0)
                Case 2173 : Return If(Clipboard.ContainsText(), 1, 0)
                Case 2175
                    Doc.Undo.Clear()
                    Doc.Redo.Clear()
                    Doc.SaveIndex = 0
                Case 2014
                    Doc.SaveIndex = Doc.Undo.Count
                    Notify(2002)
                Case 2177, 2178 ' CUT, COPY
                    SyncSelection()
                    If Doc.Anchor <> Doc.Caret Then
                        Clipboard.SetText(SelectedText())
                        If Lo(Msg) = 2177 Then DeleteSelection()
                    End If
                Case 2179 ' PASTE
                    SyncSelection()
                    If Clipboard.ContainsText() Then ReplaceSelection(Clipboard.GetText())
                ' ---- target and search
                Case 2190 : TargetStart = W
                Case 2192 : TargetEnd = W
                Case 2191 : Return TargetStart
                Case 2193 : Return TargetEnd
                Case 2198 : SearchFlags = W
                Case 2287
                    SyncSelection()
                    TargetStart = Bytes(Math.Min(Doc.Anchor, Doc.Caret))
                    TargetEnd = Bytes(Math.Max(Doc.Anchor, Doc.Caret))
                Case 2197 : Return SearchInTarget(Str(LParam))
                Case 2194, 2195 ' REPLACETARGET, REPLACETARGETRE
                    Dim Value As String = Str(LParam)
                    If Lo(Msg) = 2195 Then Value = Substitute(Value)
                    Dim Start As Integer = ToChar(Math.Min(TargetStart, TargetEnd))
                    SyncSelection()
                    Edit(Start, ToChar(Math.Max(TargetStart, TargetEnd)) - Start, Value)
                    TargetStart = Bytes(Start)
                    TargetEnd = Bytes(Start + Value.Length)
                    Return TargetEnd - TargetStart
                ' ---- markers and folding
                Case 2043 ' MARKERADD
                    If W < 0 OrElse W >= LineCount() Then Return -1
                    Doc.Markers(W) = MarkerMask(W) Or (1 << L)
                    ' This returns the line number; Scintilla's MARKERADD returns a marker handle,
                    ' a separate number used later to find or delete that one marker.
                    Return W
                Case 2044 ' MARKERDELETE
                    Doc.Markers(W) = If(L = -1, 0, MarkerMask(W) And Not (1 << L))
                Case 2045 ' MARKERDELETEALL
                    For Each Line As Integer In Doc.Markers.Keys.ToList()
                        Doc.Markers(Line) = If(W = -1, 0, Doc.Markers(Line) And Not (1 << W))
                    Next
                Case 2046 : Return MarkerMask(W)
                Case 2047 ' MARKERNEXT
                    For Line As Integer = Math.Max(W, 0) To LineCount() - 1
                        If (MarkerMask(Line) And L) <> 0 Then Return Line
                    Next
                    Return -1
                Case 2048 ' MARKERPREVIOUS
                    For Line As Integer = Math.Min(W, LineCount() - 1) To 0 Step -1
                        If (MarkerMask(Line) And L) <> 0 Then Return Line
                    Next
                    Return -1
                Case 2223 ' GETFOLDLEVEL
                    Return If(W >= 0 AndAlso W < FoldLevels().Length, FoldLevels()(W), 1024)
                Case 2224 ' GETLASTCHILD: the last line below W whose level is deeper
                    Dim LineLevels As Integer() = FoldLevels()
                    If W < 0 OrElse W >= LineLevels.Length Then Return W
                    Dim Level As Integer = If(L = -1, LineLevels(W), L) And &HFFF
                    Dim Child As Integer = W
                    While Child + 1 < LineLevels.Length AndAlso (LineLevels(Child + 1) And &HFFF) > Level
                        Child += 1
                    End While
                    Return Child
                Case 2225 : Return FoldParent(W)
                Case 2230 : Return If(Doc.Folded.Contains(W), 0, 1) ' GETFOLDEXPANDED
                Case 2231 ' TOGGLEFOLD: a line that is no header toggles its parent
                    If W >= 0 AndAlso W < FoldLevels().Length AndAlso (FoldLevels()(W) And &H2000) = 0 Then W = FoldParent(W)
                    ' Only the set of folded lines changes and no line is hidden, and the set is
                    ' keyed by line number and does not follow later edits; Scintilla hides a
                    ' folded header's child lines and keeps each line's fold state as lines are
                    ' added or removed.
                    If W >= 0 AndAlso Not Doc.Folded.Remove(W) Then Doc.Folded.Add(W)
                ' ---- documents
                Case 2357 : Return DocId
                Case 2375 : Return NewDocument()
                Case 2358 ' SETDOCPOINTER
                    SyncSelection()
                    If L = 0 OrElse Not Docs.ContainsKey(L) Then L = NewDocument()
                    DocId = L
                    Doc = Docs(L)
                    TargetStart = 0
                    TargetEnd = 0
                    ShowDocument()
                    SetSelection(0, 0)
            End Select
            Return 0
        End Function

        ' ---------------------------------------------------------------- documents and edits
        Private Shared Function NewDocument() As Integer
            Dim Id As Integer = Docs.Count + 1
            Docs(Id) = New Document()
            Return Id
        End Function

        Private Shared Function Snapshot() As String
            Return Doc.Anchor & "," & Doc.Caret & "," & Doc.Text
        End Function

        Private Shared Sub BeginGroup()
            If UndoDepth = 0 Then GroupRecorded = False
            UndoDepth += 1
        End Sub

        Private Shared Sub EndGroup()
            UndoDepth = Math.Max(0, UndoDepth - 1)
        End Sub

        ''' <summary>Replaces Length characters at Start with Inserted, as one undoable change.</summary>
        Private Shared Sub Edit(ByVal Start As Integer, ByVal Length As Integer, ByVal Inserted As String, Optional ByVal FromBox As Boolean = False)
            Start = Math.Max(0, Math.Min(Start, Doc.Text.Length))
            Length = Math.Max(0, Math.Min(Length, Doc.Text.Length - Start))
            If Length = 0 AndAlso Inserted = "" Then Return
            Dim WasSaved As Boolean = Doc.Undo.Count = Doc.SaveIndex
            If UndoDepth = 0 OrElse Not GroupRecorded Then
                If Doc.SaveIndex > Doc.Undo.Count Then Doc.SaveIndex = -1
                Doc.Undo.Add(Snapshot())
                Doc.Redo.Clear()
                GroupRecorded = UndoDepth > 0
            End If
            Apply(Start, Length, Inserted, FromBox)
            If WasSaved Then Notify(2003)
            Notify(2008)
            UpdateUI()
        End Sub

        ''' <summary>Changes the text, moving the selection and the markers with it as Scintilla does.</summary>
        Private Shared Sub Apply(ByVal Start As Integer, ByVal Length As Integer, ByVal Inserted As String, ByVal FromBox As Boolean)
            Dim Removed As String = Doc.Text.Substring(Start, Length)
            Dim FirstLine As Integer = LineOf(Start)
            Dim LinesRemoved As Integer = CountLines(Removed), LinesAdded As Integer = CountLines(Inserted)
            Doc.Text = Doc.Text.Substring(0, Start) & Inserted & Doc.Text.Substring(Start + Length)
            Doc.Anchor = Shift(Doc.Anchor, Start, Length, Inserted.Length)
            Doc.Caret = Shift(Doc.Caret, Start, Length, Inserted.Length)
            If LinesRemoved <> 0 OrElse LinesAdded <> 0 Then
                Dim Moved As New Dictionary(Of Integer, Integer)
                For Each Entry In Doc.Markers
                    Dim Line As Integer = Entry.Key
                    If Line > FirstLine + LinesRemoved Then
                        Line += LinesAdded - LinesRemoved
                    ElseIf Line > FirstLine Then
                        Line = FirstLine
                    End If
                    Moved(Line) = If(Moved.ContainsKey(Line), Moved(Line), 0) Or Entry.Value
                Next
                Doc.Markers = Moved
            End If
            If Not FromBox Then ShowDocument()
        End Sub

        Private Shared Function Shift(ByVal Pos As Integer, ByVal Start As Integer, ByVal Length As Integer, ByVal Added As Integer) As Integer
            If Pos >= Start + Length Then Return Pos - Length + Added
            If Pos > Start Then Return Start
            Return Pos
        End Function

        ' The one change that turns the document's text into NewText: Length characters at Start
        ' replaced by Inserted.
        Private Shared Sub Difference(ByVal NewText As String, ByRef Start As Integer, ByRef Length As Integer, ByRef Inserted As String)
            Start = 0
            While Start < Doc.Text.Length AndAlso Start < NewText.Length AndAlso Doc.Text(Start) = NewText(Start)
                Start += 1
            End While
            Dim Suffix As Integer = 0
            While Suffix < Doc.Text.Length - Start AndAlso Suffix < NewText.Length - Start AndAlso Doc.Text(Doc.Text.Length - 1 - Suffix) = NewText(NewText.Length - 1 - Suffix)
                Suffix += 1
            End While
            Length = Doc.Text.Length - Start - Suffix
            Inserted = NewText.Substring(Start, NewText.Length - Start - Suffix)
        End Sub

        Private Shared Sub UndoRedo(ByVal FromList As List(Of String), ByVal ToList As List(Of String), ByVal Direction As Integer)
            If FromList.Count = 0 Then Return
            Dim WasSaved As Boolean = Doc.Undo.Count = Doc.SaveIndex
            ToList.Add(Snapshot())
            Dim State As String() = FromList(FromList.Count - 1).Split(New Char() {","c}, 3)
            FromList.RemoveAt(FromList.Count - 1)
            Dim Start, Length As Integer, Inserted As String = Nothing
            Difference(State(2), Start, Length, Inserted)
            Apply(Start, Length, Inserted, False)
            SetSelection(CInt(State(0)), CInt(State(1)), False)
            Dim IsSaved As Boolean = Doc.Undo.Count = Doc.SaveIndex
            If IsSaved Then
                Notify(2002)
            ElseIf WasSaved Then
                Notify(2003)
            End If
            Notify(2008)
            UpdateUI()
        End Sub

        ' SCN_UPDATEUI comes once the editor is idle again, as Scintilla sends it after painting.
        Private Shared Sub UpdateUI()
            If UpdatePending OrElse Not Box.IsHandleCreated Then Return
            UpdatePending = True
            Box.BeginInvoke(New MethodInvoker(Sub()
                                                  UpdatePending = False
                                                  Notify(2007)
                                              End Sub))
        End Sub

        Private Shared Sub ShowDocument()
            Updating = True
            Try
                If Box.Text <> Doc.Text Then Box.Text = Doc.Text
                Box.Select(Math.Min(Doc.Anchor, Doc.Caret), Math.Abs(Doc.Anchor - Doc.Caret))
            Finally
                Updating = False
            End Try
        End Sub

        Private Shared Sub SetSelection(ByVal Anchor As Integer, ByVal Caret As Integer, Optional ByVal Notifying As Boolean = True)
            Doc.Anchor = Math.Max(0, Math.Min(Anchor, Doc.Text.Length))
            Doc.Caret = Math.Max(0, Math.Min(Caret, Doc.Text.Length))
            Updating = True
            Try
                Box.Select(Math.Min(Doc.Anchor, Doc.Caret), Math.Abs(Doc.Anchor - Doc.Caret))
                Box.ScrollToCaret()
            Finally
                Updating = False
            End Try
            If Notifying Then UpdateUI()
        End Sub

        ''' <summary>Takes over a selection the user made in the box.</summary>
        Private Shared Sub SyncSelection()
            Dim Start As Integer = Math.Min(Doc.Anchor, Doc.Caret), Length As Integer = Math.Abs(Doc.Anchor - Doc.Caret)
            If Box.SelectionStart <> Start OrElse Box.SelectedText.Length <> Length Then
                Doc.Anchor = Box.SelectionStart
                Doc.Caret = Box.SelectionStart + Box.SelectedText.Length
            End If
        End Sub

        Private Shared Function SelectedText() As String
            Return Doc.Text.Substring(Math.Min(Doc.Anchor, Doc.Caret), Math.Abs(Doc.Anchor - Doc.Caret))
        End Function

        Private Shared Sub DeleteSelection()
            ReplaceSelection("")
        End Sub

        Private Shared Sub ReplaceSelection(ByVal Value As String)
            Dim Start As Integer = Math.Min(Doc.Anchor, Doc.Caret)
            Edit(Start, Math.Abs(Doc.Anchor - Doc.Caret), Value)
            SetSelection(Start + Value.Length, Start + Value.Length)
        End Sub

        ' ---------------------------------------------------------------- the box's own edits
        Private Shared Sub Box_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            Typed = e.KeyChar
        End Sub

        Private Shared Sub Box_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Updating Then Return
            Dim Start, Length As Integer, Inserted As String = Nothing
            Difference(Box.Text, Start, Length, Inserted)
            Dim Key As Char = Typed
            Typed = Nothing
            ' Line ends typed or pasted into the box take the document's end-of-line mode.
            Dim Converted As String = Regex.Replace(Inserted, "\r\n|\r|\n", Eol())
            Edit(Start, Length, Converted, Converted = Inserted)
            If Converted = Inserted Then
                Doc.Anchor = Box.SelectionStart
                Doc.Caret = Box.SelectionStart + Box.SelectedText.Length
            Else
                SetSelection(Start + Converted.Length, Start + Converted.Length)
            End If
            If Key <> Nothing AndAlso AscW(Key) <> 8 Then Notify(2001, AscW(Key))
        End Sub

        Private Shared Sub Box_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
            If e.Button = MouseButtons.Right AndAlso Box.ContextMenu IsNot Nothing AndAlso Box.Parent.ContextMenuStrip IsNot Nothing Then
                Box.Parent.ContextMenuStrip.Show(Box, e.Location)
            End If
            Box_Moved(sender, e)
        End Sub

        Private Shared Sub Box_Moved(ByVal sender As Object, ByVal e As EventArgs)
            Dim Start As Integer = Math.Min(Doc.Anchor, Doc.Caret), Length As Integer = Math.Abs(Doc.Anchor - Doc.Caret)
            If Box.SelectionStart <> Start OrElse Box.SelectedText.Length <> Length Then
                SyncSelection()
                UpdateUI()
            End If
        End Sub

        Private Shared Sub Box_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
            SyncSelection()
            Notify(2006)
        End Sub

        ''' <summary>Sends WM_NOTIFY to the parent form synchronously, as Scintilla does.</summary>
        Private Shared Sub Notify(ByVal Code As Integer, Optional ByVal Ch As Integer = 0)
            If Box Is Nothing OrElse Box.Parent Is Nothing Then Return
            ' Only code, ch and position (the caret's byte offset) are filled, and idFrom is 0;
            ' Scintilla fills idFrom with the control's id, sets updated on its update
            ' notifications, and on a text change gives that change's own position,
            ' modificationType, length, text and linesAdded.
            Dim Data As New Notification With {.hwndFrom = Box.Handle, .code = Code, .ch = Ch, .position = Bytes(Doc.Caret)}
            Dim Pointer As IntPtr = Marshal.AllocHGlobal(Marshal.SizeOf(GetType(Notification)))
            Try
                Marshal.StructureToPtr(Data, Pointer, False)
                Dim Msg As Message = Message.Create(Box.Parent.Handle, WM_NOTIFY, IntPtr.Zero, Pointer)
                Dim Procedure As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
                Procedure.Invoke(Box.Parent, New Object() {Msg})
            Finally
                Marshal.FreeHGlobal(Pointer)
            End Try
        End Sub

        ' ---------------------------------------------------------------- search
        Private Shared Function SearchInTarget(ByVal Pattern As String) As Integer
            If Pattern = "" Then Return -1
            Dim Backwards As Boolean = TargetStart > TargetEnd
            Dim From As Integer = ToChar(Math.Max(0, Math.Min(TargetStart, TargetEnd)))
            Dim Upto As Integer = ToChar(Math.Max(TargetStart, TargetEnd))
            Dim Found As Match = Nothing
            Dim Options As RegexOptions = RegexOptions.Multiline Or If((SearchFlags And 4) = 0, RegexOptions.IgnoreCase, RegexOptions.None)
            Dim Expression As String
            If (SearchFlags And &H200000) <> 0 Then
                ' The pattern goes to .NET's Regex with only \< and \> rewritten; Scintilla's own
                ' regular expressions, unless POSIX mode is set, take \( and \) for groups and
                ' plain ( and ) as literals, so such patterns match differently here.
                Expression = Pattern.Replace("\<", "\b(?=\w)").Replace("\>", "\b(?<=\w)")
            Else
                Expression = Regex.Escape(Pattern)
                If (SearchFlags And 2) <> 0 Then Expression = "(?<![\w\u0080-\uFFFF])" & Expression & "(?![\w\u0080-\uFFFF])"
            End If
            Dim Finder As Regex
            Try
                Finder = New Regex(Expression, Options)
            Catch ex As ArgumentException
                Return -1
            End Try
            ' Scintilla matches within one line: each line of the range is searched on its own.
            Dim Lines As List(Of Match) = Regex.Matches(Doc.Text, "(?<=\A|\n|\r(?!\n))[^\r\n]*").Cast(Of Match)().Where(Function(M) M.Index <= Upto AndAlso M.Index + M.Length >= From).ToList()
            If Backwards Then Lines.Reverse()
            Dim LineStartAt As Integer
            For Each Line As Match In Lines
                Dim Candidate As Match = Finder.Match(Line.Value.Substring(0, Math.Min(Line.Length, Upto - Line.Index)), Math.Max(0, From - Line.Index))
                While Candidate.Success
                    Found = Candidate
                    LineStartAt = Line.Index
                    If Not Backwards Then Exit While
                    Candidate = Candidate.NextMatch()
                End While
                If Found IsNot Nothing Then Exit For
            Next
            If Found Is Nothing Then Return -1
            Groups = (From G As Group In Found.Groups Select G.Value).ToArray()
            TargetStart = Bytes(LineStartAt + Found.Index)
            TargetEnd = Bytes(LineStartAt + Found.Index + Found.Length)
            Return TargetStart
        End Function

        Private Shared Function Substitute(ByVal Value As String) As String
            Dim Result As New StringBuilder()
            Dim I As Integer = 0
            While I < Value.Length
                If Value(I) = "\"c AndAlso I + 1 < Value.Length Then
                    Dim C As Char = Value(I + 1)
                    If Char.IsDigit(C) Then
                        Dim N As Integer = AscW(C) - 48
                        If N < Groups.Length Then Result.Append(Groups(N))
                    Else
                        Dim Index As Integer = "abfnrtv\".IndexOf(C)
                        Result.Append(If(Index >= 0, (ChrW(7) & ChrW(8) & ChrW(12) & vbLf & vbCr & vbTab & ChrW(11) & "\").Chars(Index), C))
                    End If
                    I += 2
                Else
                    Result.Append(Value(I))
                    I += 1
                End If
            End While
            Return Result.ToString()
        End Function

        Private Shared Function BraceMatch(ByVal Pos As Integer) As Integer
            If Pos < 0 OrElse Pos >= Doc.Text.Length Then Return -1
            Dim Pairs As String = "()[]{}<>"
            Dim Index As Integer = Pairs.IndexOf(Doc.Text(Pos))
            If Index < 0 Then Return -1
            Dim Mate As Char = Pairs(Index Xor 1)
            Dim Direction As Integer = If(Index Mod 2 = 0, 1, -1)
            Dim Depth As Integer = 0
            Dim I As Integer = Pos
            While I >= 0 AndAlso I < Doc.Text.Length
                If Doc.Text(I) = Doc.Text(Pos) Then
                    Depth += 1
                ElseIf Doc.Text(I) = Mate Then
                    Depth -= 1
                    If Depth = 0 Then Return Bytes(I)
                End If
                I += Direction
            End While
            Return -1
        End Function

        ' ---------------------------------------------------------------- line ends, zoom and folding
        Private Shared Function Eol() As String
            Return {vbCrLf, vbCr, vbLf}(Math.Max(0, Math.Min(EolMode, 2)))
        End Function

        Private Shared Sub SetZoom(ByVal Level As Integer)
            Zoom = Level
            Box.Font = New Font(Box.Font.FontFamily, Math.Max(2, StyleSize + Zoom))
        End Sub

        ' Each line's fold level as Scintilla's lexers give it: SC_FOLDLEVELBASE plus the nesting at
        ' the line's start, and SC_FOLDLEVELHEADERFLAG on a line that opens a level. The HTML (4) and
        ' PHP (69) lexers nest elements and, between <? and ?>, braces; C++ (3) and CSS (38) braces.
        Private Shared Function FoldLevels() As Integer()
            ' Levels are worked out whether or not folding was turned on, and braces or tags
            ' inside strings and comments count too; Scintilla's lexers set fold levels only when
            ' the fold property is set, and the C++ lexer folds only braces styled as operators.
            If Object.ReferenceEquals(LevelsText, Doc.Text) AndAlso LevelsLexer = Lexer Then Return Levels
            Dim Text As String = Doc.Text
            Dim Html As Boolean = Lexer = 4 OrElse Lexer = 69, Braces As Boolean = Lexer = 3 OrElse Lexer = 38
            Dim Result(LineCount() - 1) As Integer
            Dim Depth, LineDepth, Line As Integer, InPhp As Boolean
            For I As Integer = 0 To Text.Length
                Dim C As Char = If(I < Text.Length, Text(I), ControlChars.NullChar)
                If I = Text.Length OrElse (C = vbLf) OrElse (C = vbCr AndAlso Not (I + 1 < Text.Length AndAlso Text(I + 1) = vbLf)) Then
                    Result(Line) = (1024 + LineDepth) Or If(Depth > LineDepth, &H2000, 0)
                    Line += 1
                    LineDepth = Depth
                ElseIf Html AndAlso String.CompareOrdinal(Text, I, If(InPhp, "?>", "<?"), 0, 2) = 0 Then
                    InPhp = Not InPhp
                ElseIf (Braces OrElse InPhp) AndAlso (C = "{"c OrElse C = "}"c) Then
                    Depth = Math.Max(0, Depth + If(C = "{"c, 1, -1))
                ElseIf Html AndAlso C = "<"c Then
                    Dim Tag As Match = TagPattern.Match(Text, I)
                    If Tag.Success AndAlso Tag.Groups(1).Value = "/" Then
                        Depth = Math.Max(0, Depth - 1)
                    ElseIf Tag.Success AndAlso Tag.Groups(3).Value = "" AndAlso Not VoidElements.Contains(Tag.Groups(2).Value.ToLower()) Then
                        Depth += 1
                    End If
                End If
            Next
            LevelsText = Text
            LevelsLexer = Lexer
            Levels = Result
            Return Levels
        End Function

        Private Shared Function FoldParent(ByVal Line As Integer) As Integer
            Dim LineLevels As Integer() = FoldLevels()
            If Line < 0 OrElse Line >= LineLevels.Length Then Return -1
            Dim Look As Integer = Line - 1
            While Look > 0 AndAlso ((LineLevels(Look) And &H2000) = 0 OrElse (LineLevels(Look) And &HFFF) >= (LineLevels(Line) And &HFFF))
                Look -= 1
            End While
            If Look >= 0 AndAlso (LineLevels(Look) And &H2000) <> 0 AndAlso (LineLevels(Look) And &HFFF) < (LineLevels(Line) And &HFFF) Then Return Look
            Return -1
        End Function

        ' ---------------------------------------------------------------- lines and units
        Private Shared Function CountLines(ByVal Value As String) As Integer
            Return Regex.Matches(Value, "\r\n|\r|\n").Count
        End Function

        Private Shared Function LineCount() As Integer
            Return CountLines(Doc.Text) + 1
        End Function

        Private Shared Function LineOf(ByVal Pos As Integer) As Integer
            Return CountLines(Doc.Text.Substring(0, Math.Max(0, Math.Min(Pos, Doc.Text.Length))))
        End Function

        Private Shared Function LineStart(ByVal Line As Integer) As Integer
            If Line <= 0 Then Return 0
            For Each Found As Match In Regex.Matches(Doc.Text, "\r\n|\r|\n")
                Line -= 1
                If Line = 0 Then Return Found.Index + Found.Length
            Next
            Return Doc.Text.Length
        End Function

        Private Shared Function LineText(ByVal Line As Integer, ByVal WithEnd As Boolean) As String
            Dim Found As Match = Regex.Match(Doc.Text.Substring(LineStart(Line)), "^[^\r\n]*(\r\n|\r|\n)?")
            Return If(WithEnd, Found.Value, Found.Value.TrimEnd(ControlChars.Cr, ControlChars.Lf))
        End Function

        Private Shared Function IndentEnd(ByVal Line As Integer) As Integer
            Dim Pos As Integer = LineStart(Line)
            While Pos < Doc.Text.Length AndAlso (Doc.Text(Pos) = " "c OrElse Doc.Text(Pos) = ControlChars.Tab)
                Pos += 1
            End While
            Return Pos
        End Function

        Private Shared Function ColumnOf(ByVal Pos As Integer) As Integer
            Dim Column As Integer = 0
            For I As Integer = LineStart(LineOf(Pos)) To Math.Min(Pos, Doc.Text.Length) - 1
                Column = If(Doc.Text(I) = vbTab, (Column \ TabWidth + 1) * TabWidth, Column + 1)
            Next
            Return Column
        End Function

        Private Shared Function MarkerMask(ByVal Line As Integer) As Integer
            Dim Mask As Integer = 0
            Doc.Markers.TryGetValue(Line, Mask)
            Return Mask
        End Function

        ''' <summary>Byte offset of a character index.</summary>
        Private Shared Function Bytes(ByVal Index As Integer) As Integer
            Return Encoding.UTF8.GetByteCount(Doc.Text.Substring(0, Math.Max(0, Math.Min(Index, Doc.Text.Length))))
        End Function

        ''' <summary>Character index of a byte offset, clamped to the text.</summary>
        Private Shared Function ToChar(ByVal Pos As Integer) As Integer
            Dim Count As Integer = 0
            For I As Integer = 0 To Doc.Text.Length - 1
                If Count >= Pos Then Return I
                Count += Encoding.UTF8.GetByteCount(Doc.Text.Substring(I, If(Char.IsHighSurrogate(Doc.Text(I)) AndAlso I + 1 < Doc.Text.Length, 2, 1)))
                If Char.IsHighSurrogate(Doc.Text(I)) Then I += 1
            Next
            Return Doc.Text.Length
        End Function

        Private Shared Function Write(ByVal Pointer As Long, ByVal Data As Byte(), ByVal Start As Integer, ByVal Count As Integer, ByVal Terminate As Boolean) As Integer
            Count = Math.Max(0, Count)
            If Lo(Pointer) = 0 Then Return Count
            Marshal.Copy(Data, Start, New IntPtr(Pointer), Count)
            If Terminate Then Marshal.WriteByte(New IntPtr(Pointer), Count, 0)
            Return Count
        End Function

        Private Shared Function Str(ByVal Pointer As Long) As String
            If Lo(Pointer) = 0 Then Return ""
            Return Marshal.PtrToStringAnsi(New IntPtr(Pointer))
        End Function

        ''' <summary>The low 32 bits, signed: what a caller's Integer argument holds.</summary>
        Private Shared Function Lo(ByVal Value As Long) As Integer
            Return CInt((Value << 32) >> 32)
        End Function
    End Class
End Namespace
