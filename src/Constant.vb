Imports System.Runtime.InteropServices

''' <summary>
''' The editor's window handle, the notification gate, the theme tables and the Scintilla message
''' numbers (as Scintilla.h gives them) that the program uses.
''' </summary>
Public Module Constant
    ''' <summary>
    ''' Handle of the Scintilla editor window. Every SendMessage in these files targets it, so it
    ''' must be set before any editor command runs.
    ''' </summary>
    Public sci As IntPtr
    ' Not a constant: the code sets it to 0 while it edits and back to 78 to let notifications in.
    Public WM_NOTIFY As Integer = &H4E
    Public FTPAction As String
    ''' <summary>
    ''' The window styles WS_CHILD (&amp;H40000000), WS_VISIBLE (&amp;H10000000) and WS_TABSTOP
    ''' (&amp;H10000) add up to &amp;H50010000.
    ''' </summary>
    Public Const WS_CHILD_VISIBLE_TABSTOP As UInteger = &H50010000UI
    ''' <summary>
    ''' Each array has upper bound 300, so it holds 301 strings at indexes 0 to 300. All seven share
    ''' these bounds, so one index addresses all of them.
    ''' </summary>
    Public BackArray(300), ForeArray(300), FontNameArray(300), FontSizeArray(300), BoldArray(300), ItalicArray(300), UnderlineArray(300) As String

    ''' <summary>
    ''' The SCFIND values are single bits (2, 4, &amp;H200000 and &amp;H400000), so they can be
    ''' combined with Or and passed together through SCI_SETSEARCHFLAGS.
    ''' </summary>
    Public Const SCFIND_MATCHCASE As Integer = 4
    Public Const SCFIND_POSIX As Integer = 4194304
    Public Const SCFIND_REGEXP As Integer = 2097152
    Public Const SCFIND_WHOLEWORD As Integer = 2
    ''' <summary>
    ''' SCI_CREATEDOCUMENT, SCI_ADDREFDOCUMENT, SCI_GETDOCPOINTER and SCI_SETDOCPOINTER let one
    ''' Scintilla view switch among separate documents, each with its own text and undo history.
    ''' </summary>
    Public Const SCI_ADDREFDOCUMENT As Integer = 2376
    Public Const SCI_AUTOCACTIVE As Integer = 2102
    Public Const SCI_AUTOCSHOW As Integer = 2100
    Public Const SCI_BEGINUNDOACTION As Integer = 2078
    Public Const SCI_BRACEHIGHLIGHT As Integer = 2351
    Public Const SCI_BRACEMATCH As Integer = 2353
    Public Const SCI_CALLTIPSETBACK As Integer = 2205
    Public Const SCI_CALLTIPSETFORE As Integer = 2206
    Public Const SCI_CALLTIPSHOW As Integer = 2200
    Public Const SCI_CANPASTE As Integer = 2173
    Public Const SCI_CANREDO As Integer = 2016
    Public Const SCI_CANUNDO As Integer = 2174
    Public Const SCI_CLEARALL As Integer = 2004
    Public Const SCI_COPY As Integer = 2178
    Public Const SCI_CREATEDOCUMENT As Integer = 2375
    Public Const SCI_EMPTYUNDOBUFFER As Integer = 2175
    Public Const SCI_ENDUNDOACTION As Integer = 2079
    Public Const SCI_FINDCOLUMN As Integer = 2456
    Public Const SCI_GETANCHOR As Integer = 2009
    Public Const SCI_GETCOLUMN As Integer = 2129
    Public Const SCI_GETCURLINE As Integer = 2027
    Public Const SCI_GETCURRENTPOS As Integer = 2008
    Public Const SCI_GETDOCPOINTER As Integer = 2357
    Public Const SCI_GETFIRSTVISIBLELINE As Integer = 2152
    Public Const SCI_GETFOLDLEVEL As Integer = 2223
    Public Const SCI_GETLASTCHILD As Integer = 2224
    Public Const SCI_GETLENGTH As Integer = 2006
    Public Const SCI_GETLINE As Integer = 2153
    Public Const SCI_GETLINECOUNT As Integer = 2154
    Public Const SCI_GETLINEINDENTATION As Integer = 2127
    Public Const SCI_GETSELECTIONEND As Integer = 2145
    Public Const SCI_GETSELECTIONSTART As Integer = 2143
    Public Const SCI_GETSELTEXT As Integer = 2161
    Public Const SCI_GETTARGETEND As Integer = 2193
    Public Const SCI_GETTARGETSTART As Integer = 2191
    Public Const SCI_GETTEXT As Integer = 2182
    Public Const SCI_GETTEXTLENGTH As Integer = 2183
    Public Const SCI_GETXOFFSET As Integer = 2398
    Public Const SCI_GOTOLINE As Integer = 2024
    Public Const SCI_INDICATORCLEARRANGE As Integer = 2505
    Public Const SCI_INDICATORFILLRANGE As Integer = 2504
    Public Const SCI_INDICSETFORE As Integer = 2082
    Public Const SCI_INDICSETSTYLE As Integer = 2080
    Public Const SCI_INSERTTEXT As Integer = 2003
    Public Const SCI_LINECOPY As Integer = 2455
    Public Const SCI_LINECUT As Integer = 2337
    Public Const SCI_LINEDELETE As Integer = 2338
    Public Const SCI_LINEFROMPOSITION As Integer = 2166
    Public Const SCI_LINESONSCREEN As Integer = 2370
    Public Const SCI_LOWERCASE As Integer = 2340
    Public Const SCI_MARKERADD As Integer = 2043
    Public Const SCI_MARKERDEFINEPIXMAP As Integer = 2049
    Public Const SCI_MARKERDELETE As Integer = 2044
    Public Const SCI_MARKERDELETEALL As Integer = 2045
    ''' <summary>
    ''' SCI_MARKERGET returns a bit mask of every marker on a line, so 0 means the line has none.
    ''' SCI_MARKERNEXT and SCI_MARKERPREVIOUS also take a mask in which bit n stands for marker n,
    ''' so mask 4 selects marker 2. Both return -1 when no line matches.
    ''' </summary>
    Public Const SCI_MARKERGET As Integer = 2046
    Public Const SCI_MARKERNEXT As Integer = 2047
    Public Const SCI_MARKERPREVIOUS As Integer = 2048
    Public Const SCI_MARKERSETBACK As Integer = 2042
    Public Const SCI_PASTE As Integer = 2179
    Public Const SCI_REPLACESEL As Integer = 2170
    Public Const SCI_REPLACETARGET As Integer = 2194
    Public Const SCI_REPLACETARGETRE As Integer = 2195
    Public Const SCI_SEARCHINTARGET As Integer = 2197
    Public Const SCI_SETANCHOR As Integer = 2026
    Public Const SCI_SETCODEPAGE As Integer = 2037
    Public Const SCI_SETCURRENTPOS As Integer = 2141
    Public Const SCI_SETDOCPOINTER As Integer = 2358
    Public Const SCI_SETFOLDFLAGS As Integer = 2233
    Public Const SCI_SETFOLDMARGINCOLOUR As Integer = 2290
    Public Const SCI_SETFOLDMARGINHICOLOUR As Integer = 2291
    Public Const SCI_SETINDENTATIONGUIDES As Integer = 2132
    Public Const SCI_SETKEYWORDS As Integer = 4005
    Public Const SCI_SETLEXER As Integer = 4001
    Public Const SCI_SETLINEINDENTATION As Integer = 2126
    Public Const SCI_SETMARGINMASKN As Integer = 2244
    Public Const SCI_SETMARGINSENSITIVEN As Integer = 2246
    Public Const SCI_SETMARGINWIDTHN As Integer = 2242
    Public Const SCI_SETPROPERTY As Integer = 4004
    Public Const SCI_SETSAVEPOINT As Integer = 2014
    Public Const SCI_SETSEARCHFLAGS As Integer = 2198
    ''' <summary>
    ''' SCI_SETSEL takes the anchor first and then the caret. Equal values give an empty selection
    ''' at that position.
    ''' </summary>
    Public Const SCI_SETSEL As Integer = 2160
    Public Const SCI_SETSELBACK As Integer = 2068
    Public Const SCI_SETSELFORE As Integer = 2067
    Public Const SCI_SETTARGETEND As Integer = 2192
    Public Const SCI_SETTARGETSTART As Integer = 2190
    Public Const SCI_SETTEXT As Integer = 2181
    Public Const SCI_SETWRAPMODE As Integer = 2268
    ''' <summary>
    ''' SCI_SETZOOM sets the points added to every font size, and 0 restores normal size. SCI_ZOOMIN
    ''' and SCI_ZOOMOUT step this value by one point.
    ''' </summary>
    Public Const SCI_SETZOOM As Integer = 2373
    Public Const SCI_STYLESETBACK As Integer = 2052
    Public Const SCI_STYLESETBOLD As Integer = 2053
    Public Const SCI_STYLESETEOLFILLED As Integer = 2057
    Public Const SCI_STYLESETFONT As Integer = 2056
    Public Const SCI_STYLESETFORE As Integer = 2051
    Public Const SCI_STYLESETITALIC As Integer = 2054
    Public Const SCI_STYLESETSIZE As Integer = 2055
    Public Const SCI_STYLESETUNDERLINE As Integer = 2059
    Public Const SCI_TARGETFROMSELECTION As Integer = 2287
    Public Const SCI_TEXTWIDTH As Integer = 2276
    Public Const SCI_TOGGLEFOLD As Integer = 2231
    Public Const SCI_UPPERCASE As Integer = 2341
    Public Const SCI_ZOOMIN As Integer = 2333
    Public Const SCI_ZOOMOUT As Integer = 2334
    ''' <summary>
    ''' 65001 is also the Windows code page number for UTF-8. With it Scintilla stores text as
    ''' UTF-8, so byte positions differ from character counts for non-ASCII text.
    ''' </summary>
    Public Const SC_CP_UTF8 As Integer = 65001
    ''' <summary>
    ''' These are the values for SCI_SETWRAPMODE: 0 leaves long lines unwrapped and 1 wraps them at
    ''' word boundaries.
    ''' </summary>
    Public Const SC_WRAP_NONE As Integer = 0
    Public Const SC_WRAP_WORD As Integer = 1
End Module

''' <summary>
''' Matches the Win32 NMHDR header that starts every WM_NOTIFY message. Sequential layout keeps the
''' fields in declaration order so Marshal can read them from native memory.
''' </summary>
<StructLayout(LayoutKind.Sequential)>
Public Structure NotifyHeader
    Public hwndFrom As IntPtr
    Public idFrom As IntPtr
    Public code As Integer
End Structure

''' <summary>
''' Copy of the structure Scintilla sends with its notifications, read field by field from native
''' memory. Each field sits at a fixed offset, so inserting, removing or resizing one shifts every
''' later field.
''' </summary>
<StructLayout(LayoutKind.Sequential)>
Public Structure SCNotification
    Public nmhdr As NotifyHeader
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
