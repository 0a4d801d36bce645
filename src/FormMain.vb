' Holds the main editor window's declarations. Option Compare Text makes String comparisons
' written in this file, such as =, <, Like and Select Case, ignore letter case, so "Abc" = "ABC"
' is True here. The class keeps its menu, toolbar, list, tab, timer, dialog and browser controls
' as WithEvents fields, followed by private fields for caret, search-range, file, server-account
' and window-size state. Shared fields keep one value across all FormMain instances. The Win32
' imports at the end load modules, create and place native windows, send window messages, read
' pixels and query screen size.
Option Compare Text

Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field lets a method with a Handles clause naming it receive that control's
    ''' events. Assigning a different object to the field moves those handlers to the new object,
    ''' and assigning Nothing detaches them. Friend access lets any code in the same assembly reach
    ''' the controls.
    ''' </summary>
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineNuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowSymbolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhiteSpacesAndTabsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowIndentGuideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DuplicateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ConvertCaseToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UPPERCASEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LowercaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncreaseLineIndentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DecreaseLineIndentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' These File menu fields are separate objects from the similarly named ones near the top, so a
    ''' Handles clause written for NewToolStripMenuItem does not fire for NewToolStripMenuItem1, and
    ''' the reverse.
    ''' </summary>
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuFileSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReloadToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXITToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' A ContextMenuStrip appears on right-click only for controls whose ContextMenuStrip property
    ''' refers to it. Its SourceControl property then tells a handler which control it was opened
    ''' on.
    ''' </summary>
    Friend WithEvents ContextMenuStripTab As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CloseToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RenameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Typed from the FlatTabControl library instead of the Forms TabControl, so the members and
    ''' events available on it are those of that class; TabControlView further down uses the same
    ''' type.
    ''' </summary>
    Friend WithEvents TabControl1 As FlatTabControl.FlatTabControl
    Friend WithEvents ListBoxFiles As System.Windows.Forms.ListBox
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveACopyAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Forms Timer raises Tick on the UI thread that created it, so Tick handlers can change
    ''' these controls without Invoke, but a slow handler freezes the window while it runs;
    ''' TimerRecovery behaves the same way.
    ''' </summary>
    Friend WithEvents TimerFileStamp As System.Windows.Forms.Timer
    ''' <summary>
    ''' A ListBox, not a date or number: anything kept in it lives in its Items collection as Object
    ''' entries, and its Sorted property, if set, reorders them by their text.
    ''' </summary>
    Friend WithEvents SaveFileStamp As System.Windows.Forms.ListBox
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearAllBookmarksToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToggleBookmarkToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NextBookmarkToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviousBookmarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InverseBookmarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToggleFullScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AlwaysOnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FoldAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnfoldAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RestoreDefaultZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NextFileTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMirevikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExpTree1 As ExpTreeLib.ExpTree
    Friend WithEvents FavoritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextMenuStripFavorites As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddToFavoritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MirevikIsOnFacebookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents MirevikCMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DonorsAndSponsorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WwwmibeniacomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WwwsyvirexcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WwwdalratracomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EHomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToFavoritesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EProjectPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonComment As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonUncomment As System.Windows.Forms.ToolStripButton
    Friend WithEvents SessionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveSessionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripFavorites As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents AddToFavoritesToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownSession As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SaveSessionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownSnippet As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SaveSnippetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownTheme As System.Windows.Forms.ToolStripDropDownButton
    ''' <summary>
    ''' Typed as a ToolStripDropDownButton, not a ToolStripSplitButton, so a click anywhere on it
    ''' opens its DropDownItems list; it has no separate ButtonClick area.
    ''' </summary>
    Friend WithEvents ToolStripSplitStart As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents StartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DebugToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PHPHelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents HTMLSpecialCharactersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnchorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlockQuotationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StyleToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScriptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DivToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBoxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBoxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioButtonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckboxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextAreaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetButtonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubmitButtonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasswordBoxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HiddenFieldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonBold As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonItalic As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonUnderline As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemGoogle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabControlView As FlatTabControl.FlatTabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TimerRecovery As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItemUcwords As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UcwordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemUcwordsRemoveSpaces As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UcwordsRemoveSpacesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemTranslateInto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArabicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GermanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSelectBetween As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoubleQuotesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SingleQuotesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RussianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonServer As System.Windows.Forms.ToolStripButton
    Friend WithEvents SortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemSort As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemColorFinder As System.Windows.Forms.ToolStripMenuItem

    Private last As String
    ''' <summary>
    ''' Declare binds to user32's SetFocus. The window passed gets keyboard focus if it belongs to
    ''' the calling thread's message queue. The result is the handle that had focus before, or
    ''' IntPtr.Zero on failure or when none did.
    ''' </summary>
    Public Declare Function SetFocus Lib "user32" (ByVal hwnd As IntPtr) As IntPtr
    ''' <summary>
    ''' An array field starts as Nothing, so reading Length or an element before an array is
    ''' assigned throws NullReferenceException.
    ''' </summary>
    Private FTPAccountArray As String()
    Private Pointer As Integer

    ''' <summary>
    ''' Integer fields start at 0 without any assignment, so a zero here can mean a real zero or a
    ''' value never set. Each name in a comma list, such as SearchFromPos, SearchToPos and LastLine,
    ''' gets the same type.
    ''' </summary>
    Private LinesOnScreen As Integer
    Private SearchFromPos, SearchToPos, LastLine As Integer
    ''' <summary>
    ''' SaveDone and CancelDone are Integers, not Booleans. Under CBool, 0 reads as False and any
    ''' other value, including -1, reads as True.
    ''' </summary>
    Private SaveDone, CancelDone As Integer
    Private CurrentLinePos, CurrentTopLinePos, CurrentColumnPos As Integer
    Private AutoCompleteApiList As String
    Private AutoCompleteCustomList As String
    ''' <summary>
    ''' Public Shared gives one value for the whole application, read as FormMain.ReplaceStore
    ''' without a form instance and left Nothing until some code sets it. DownloadFileURL,
    ''' DownloadFilePath, CurrentSiteName and AppPath below share this lifetime.
    ''' </summary>
    Public Shared ReplaceStore As String

    Private SelText As String
    Private SelSmart As String
    Private KeyName As String
    Private FileString As String
    ''' <summary>
    ''' Long is 64-bit, so a total past Integer's limit of 2,147,483,647, such as 3,000,000,000
    ''' bytes for three files of one billion bytes each, still fits without OverflowException.
    ''' </summary>
    Private TotalFileSize As Long
    Private CurrentFilePath As String
    Private ServerFilePath As String
    Private WWWPath As String
    Private Theme As String
    Private FullScreenWidth, FullScreenHeight As Integer
    Private StyleNo As Integer
    Private Nickname As String
    ''' <summary>
    ''' Dim at class level declares a Private field, exactly as Private does.
    ''' </summary>
    Dim Version As String
    Private UpdateComplete As Boolean
    Private ConnectionShow As Boolean
    Dim ConnectionError As String
    Private UploadMultiFiles As String
    Private LocalPath As String
    Private FTPSiteName As String
    Private UploadFilePath As String
    Private DownloadFileName As String
    Private DownloadRemoteFilePath As String
    Private HostName As String
    Private RemotePath As String
    Private SiteURL As String
    Private RemoteFilePath As String
    Private UserName As String
    Private Password As String
    Public Shared DownloadFileURL As String
    Public Shared DownloadFilePath As String
    Public Shared CurrentSiteName As String
    ''' <summary>
    ''' Point is a structure, so startPoint starts as (0, 0) rather than Nothing, and a copy
    ''' assigned elsewhere does not change it; isInResizing starts False.
    ''' </summary>
    Dim startPoint As Point
    Dim isInResizing As Boolean
    ''' <summary>
    ''' These are index values for GetSystemMetrics: 0 asks for the primary screen's width and 1 for
    ''' its height, both in pixels, so on a 1920 by 1080 monitor the calls return 1920 and 1080.
    ''' </summary>
    Private Const SM_CXSCREEN As Integer = 0
    Private Const SM_CYSCREEN As Integer = 1
    ''' <summary>
    ''' SetWindowPos flag &amp;H40, 64 in decimal, shows the window as part of the same call. Flags
    ''' are bits, so several can be combined with Or.
    ''' </summary>
    Private Const SWP_SHOWWINDOW As Int32 = &H40

    Public Shared AppPath As String

    ''' <summary>
    ''' GetPixel returns a color packed as &amp;H00BBGGRR, with red in the lowest byte: pure red
    ''' reads as &amp;HFF (255) and pure blue as &amp;HFF0000 (16,711,680). Red and blue swap places
    ''' compared with Color.ToArgb, and ColorTranslator.FromWin32 turns the value into a Color. A
    ''' point outside the device context's clipping region returns &amp;HFFFFFFFF, which reads as -1
    ''' in this Integer.
    ''' </summary>
    Private Declare Function GetPixel Lib "gdi32" (ByVal hdc As IntPtr, ByVal x As Integer, ByVal y As Integer) As Integer

    ''' <summary>
    ''' With no CharSet given, the name is marshaled as ANSI and, since EntryPoint has no A or W
    ''' suffix, the import binds to LoadLibraryA. The result is the module handle, or IntPtr.Zero if
    ''' the module or a dependency cannot load. The module stays mapped until freed, so loading it
    ''' again only raises its reference count.
    ''' </summary>
    <DllImport("kernel32", EntryPoint:="LoadLibrary")> _
    Public Shared Function LoadLibrary(ByVal lpLibFileName As String) As IntPtr
    End Function

    ''' <summary>
    ''' This import also resolves to the ANSI export, CreateWindowExA. lpClassName must name a
    ''' window class already registered in the process, for example by a module loaded through
    ''' LoadLibrary above; otherwise the result is IntPtr.Zero. For a child window, hWndParent is
    ''' the parent handle and hMenu carries the child's control ID.
    ''' </summary>
    <DllImport("user32", EntryPoint:="CreateWindowEx")> _
    Public Shared Function CreateWindowEx(ByVal dwExStyle As UInteger, ByVal lpClassName As String, ByVal lpWindowName As String, ByVal dwStyle As UInteger, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal hWndParent As IntPtr, ByVal hMenu As Integer, ByVal hInstance As IntPtr, ByVal lpParam As String) As IntPtr
    End Function

    ''' <summary>
    ''' SetWindowPos returns nonzero on success and 0 on failure, and hWndInsertAfter 0 places the
    ''' window at the top of the Z order. As a worked case, SetWindowPos(handle, 0, 0, 0,
    ''' GetSystemMetrics(SM_CXSCREEN), GetSystemMetrics(SM_CYSCREEN), SWP_SHOWWINDOW) on a 1920 by
    ''' 1080 screen moves a window to (0, 0), sizes it 1920 by 1080 and shows it.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SetWindowPos")> _
    Public Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As Integer) As Integer
    End Function

    ''' <summary>
    ''' GetSystemMetrics returns 0 for an index the system does not recognize.
    ''' </summary>
    Private Declare Function GetSystemMetrics Lib "user32.dll" (ByVal Which As Integer) As Integer

    ''' <summary>
    ''' SendMessage is synchronous: it returns only after the target window procedure has handled
    ''' the message, waiting on the owning thread when the window belongs to another one, and passes
    ''' back that procedure's result. The variants below bind the same export with other parameter
    ''' types, one declaration per argument shape.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage")> _
    Public Shared Function SendMessage(ByVal hWnd As Integer, ByVal Msg As UInteger, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function

    ''' <summary>
    ''' Same SendMessage export, with lParam declared as a pointer, for the buffers the text readers
    ''' hand over: an Integer lParam would cut a 64-bit address.
    ''' </summary>
    <DllImport("user32", EntryPoint:="SendMessage")> _
    Public Shared Function SendMessagePointer(ByVal hWnd As Integer, ByVal Msg As UInteger, ByVal wParam As Integer, ByVal lParam As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' The String is marshaled as a null-terminated ANSI buffer that exists only during the call,
    ''' so the receiving window must copy the text before returning. Characters with no mapping in
    ''' the system code page arrive as question marks.
    ''' </summary>
    <DllImport("user32", EntryPoint:="SendMessage")> _
    Public Shared Function SendMessageString(ByVal hWnd As IntPtr, ByVal message As Integer, ByVal data As Integer, ByVal s As String) As Integer
    End Function

    ''' <summary>
    ''' Both wParam and lParam are marshaled as separate temporary ANSI strings, each freed when the
    ''' call returns, for messages that take text in both parameters.
    ''' </summary>
    <DllImport("user32", EntryPoint:="SendMessage")> _
    Public Shared Function SendMessageAllString(ByVal hWnd As IntPtr, ByVal message As Integer, ByVal data As String, ByVal s As String) As Integer
    End Function

End Class
