Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.ToolStripButtonNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonOpen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSaveAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonDownload = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripButtonUpload = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripButtonUploadLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonServer = New System.Windows.Forms.ToolStripButton()
        Me.GoWebSite = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonCut = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonCopy = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonPaste = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonComment = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonUncomment = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonUndo = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRedo = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSplitStart = New System.Windows.Forms.ToolStripDropDownButton()
        Me.StartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DebugToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripFavorites = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AddToFavoritesToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownSession = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SaveSessionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownSnippet = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SaveSnippetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonBold = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonItalic = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonUnderline = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.HTMLSpecialCharactersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioButtonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckboxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextAreaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetButtonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubmitButtonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasswordBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HiddenFieldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ButtonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnchorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlockQuotationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StyleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScriptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DivToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownTheme = New System.Windows.Forms.ToolStripDropDownButton()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DuplicateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertCaseToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UPPERCASEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LowercaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncreaseLineIndentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DecreaseLineIndentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LineNuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowSymbolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhiteSpacesAndTabsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowIndentGuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ContextMenuStripTab = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CloseToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllBUTThisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseRightTabsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseLeftTabsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuControlSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToClipboardToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentFilenameToClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentDirectoryPathToClipboardToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentFullFilePathToClipboardToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UploadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UploadAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.NextFileTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabSwitchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenSimilarFilenamesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseSimilarFileNamesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddToFavoritesToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FavoritesTab = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New FlatTabControl.FlatTabControl()
        Me.ListBoxFiles = New System.Windows.Forms.ListBox()
        Me.TimerFileStamp = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileStamp = New System.Windows.Forms.ListBox()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ContextMenuStripFavorites = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddToFavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadFileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuExplorer = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UploadExplorerMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ContextMenuStripMain = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CutToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemSelectBetween = New System.Windows.Forms.ToolStripMenuItem()
        Me.DoubleQuotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SingleQuotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemTranslateInto = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RussianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArabicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemGoogle = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutCurrentLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyCurrentLineToClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteCurrentLineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripSeparator()
        Me.BlockCommentToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlockUncommentToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripSeparator()
        Me.UPPERCASEToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LowercaseToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemUcwords = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemUcwordsRemoveSpaces = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemSort = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddSlashesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StripSlashesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddEchoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StripEchoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemLine = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenLinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UploadSelectedFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimerUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.TimerEvent = New System.Windows.Forms.Timer(Me.components)
        Me.TimerOpenFile = New System.Windows.Forms.Timer(Me.components)
        Me.TabControlView = New FlatTabControl.FlatTabControl()
        Me.TimerRecovery = New System.Windows.Forms.Timer(Me.components)
        Me.PanelFooter = New System.Windows.Forms.Panel()
        Me.PanelFTPEditFile = New System.Windows.Forms.Panel()
        Me.ButtonSaveChanges = New System.Windows.Forms.Button()
        Me.TextBoxFTPTempFileName = New System.Windows.Forms.TextBox()
        Me.TextBoxFTPPassword = New System.Windows.Forms.TextBox()
        Me.TextBoxFTPUserName = New System.Windows.Forms.TextBox()
        Me.TextBoxFTPHostNamePath = New System.Windows.Forms.TextBox()
        Me.TreeViewDebug = New System.Windows.Forms.TreeView()
        Me.Log = New System.Windows.Forms.Label()
        Me.LabelMinus = New System.Windows.Forms.Label()
        Me.LabelPlus = New System.Windows.Forms.Label()
        Me.PictureBoxFindTop = New System.Windows.Forms.PictureBox()
        Me.LabelFindClose = New System.Windows.Forms.Label()
        Me.PictureBoxFind = New System.Windows.Forms.PictureBox()
        Me.TreeViewFind = New System.Windows.Forms.TreeView()
        Me.LabelFind = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxMain = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReloadToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuFileSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveACopyAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenameToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllButActiveDocumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteFromDiskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripSeparator()
        Me.SessionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveSessionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenFileOnlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveOnlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ScreenCaptureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddCurrentDirectoryPathToFavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToFavoritesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenWebPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.FTPToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SiteManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UploadToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileUploadMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.RecentFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReloadClosedTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.EXITToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClipboardHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DeleteRightWardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteLeftWordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveBlankLinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuDeleteDuplicateLines = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteAllTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyToClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentFilenameToClipboardToolStripMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentDirectoryPathToClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentFullFilePathToClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertCaseToToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UPPERCASEToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LowercaseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UcwordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UcwordsRemoveSpacesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LineOperationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteCurrentLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DuplicateCurrentLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LineSplitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinesJoinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveUpCurrentLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveDownCurrentLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StringToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StripHTMLTagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StripHTMLTagsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StripJavaScriptTagsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StripHTMLJavaScriptTagsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StripSpecifyTagToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReverseTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MD5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommentUncommentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlockCommentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlockUncommentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StreamCommentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlankOperationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabToSpaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpaceToTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripSeparator()
        Me.HTMLToPHPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MySQLToMySQLiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.IndentToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncreaseLineIndentToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DecreaseLineIndentToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReindentCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReplaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindNextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindPreviousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindNextPasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindPreviousAndPasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GotoLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GotoMatchingBraceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GotoMatchingLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.SearchReplaceInFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripSeparator()
        Me.BookmarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToggleBookmarkToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NextBookmarkToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreviousBookmarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearAllBookmarksToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutBookmarkedLinesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyBookmarkedLinesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteBookmarkedLinesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteUnmarkedLinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InverseBookmarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlwaysOnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToggleFullScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoomInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoomOutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreDefaultZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.FoldAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnfoldAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.WordWrapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EncodingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ANSIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UTF8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UTF8WithoutDOMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UCSBIGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UCSLittleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ConvertAllOpenFilesToUTF8WithoutBOMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CSSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NormalTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PHPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MacroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartRecordingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopRecordingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContinueRecordingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlaybackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JavaScriptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JavaScriptToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FadingSlideShowToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FadingSlideShowWithArrowsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoinSliderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BsSliderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JQueryMobileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompleteSinglePageTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CHelloWorldTutorialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PHPToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutomaticallyCreateREQUESTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PluginsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorPickerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FTPClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VariablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PluginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextCrawlerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectToCylanonetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EHomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EProjectPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MirevikIsOnFacebookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.DonorsAndSponsorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WwwmibeniacomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WwwsyvirexcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WwwdalratracomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WwwgtewaycomegToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator()
        Me.MirevikCMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripSeparator()
        Me.PHPHelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripSeparator()
        Me.UpdateEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMirevikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.Macro = New System.Windows.Forms.ListBox()
        Me.PanelMacro = New System.Windows.Forms.Panel()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.AxWebBrowser1 = New AxSHDocVw.AxWebBrowser()
        Me.ListClipboard = New System.Windows.Forms.ListBox()
        Me.ListClasses = New System.Windows.Forms.ListBox()
        Me.ListVariables = New System.Windows.Forms.ListBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ExpTree1 = New ExpTreeLib.ExpTree()
        Me.ListViewFiles = New System.Windows.Forms.ListView()
        Me.MacroClose = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolStripStatusFileType = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CharsNoLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LinesNoLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LineLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ColLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.EncodingLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusBar = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SelLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripMenuItemColorFinder = New System.Windows.Forms.ToolStripMenuItem()
        Dim ToolStrip1 As System.Windows.Forms.ToolStrip
        ToolStrip1 = New System.Windows.Forms.ToolStrip()
        ToolStrip1.SuspendLayout()
        Me.ContextMenuStripTab.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ContextMenuStripFavorites.SuspendLayout()
        Me.ContextMenuExplorer.SuspendLayout()
        Me.ContextMenuStripMain.SuspendLayout()
        Me.TabControlView.SuspendLayout()
        Me.PanelFooter.SuspendLayout()
        Me.PanelFTPEditFile.SuspendLayout()
        CType(Me.PictureBoxFindTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxFind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.PanelMacro.SuspendLayout()
        CType(Me.AxWebBrowser1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        ToolStrip1.CanOverflow = False
        ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonNew, Me.ToolStripButtonOpen, Me.ToolStripButtonSave, Me.ToolStripSaveAll, Me.ToolStripButton4, Me.ToolStripButton12, Me.ToolStripButtonDownload, Me.ToolStripButtonUpload, Me.ToolStripButtonUploadLast, Me.ToolStripButtonServer, Me.GoWebSite, Me.ToolStripSeparator2, Me.ToolStripButtonCut, Me.ToolStripButtonCopy, Me.ToolStripButtonPaste, Me.ToolStripButton10, Me.ToolStripSeparator4, Me.ToolStripButtonComment, Me.ToolStripButtonUncomment, Me.ToolStripSeparator6, Me.ToolStripButton9, Me.ToolStripButton11, Me.ToolStripButtonUndo, Me.ToolStripButtonRedo, Me.ToolStripSeparator5, Me.ToolStripSplitStart, Me.ToolStripButton14, Me.ToolStripButton13, Me.ToolStripFavorites, Me.ToolStripDropDownSession, Me.ToolStripDropDownSnippet, Me.ToolStripSeparator8, Me.ToolStripButtonBold, Me.ToolStripButtonItalic, Me.ToolStripButtonUnderline, Me.ToolStripDropDownButton1, Me.ToolStripSeparator9, Me.ToolStripDropDownTheme})
        ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        resources.ApplyResources(ToolStrip1, "ToolStrip1")
        ToolStrip1.Name = "ToolStrip1"
        ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'ToolStripButtonNew
        '
        Me.ToolStripButtonNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonNew, "ToolStripButtonNew")
        Me.ToolStripButtonNew.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripButtonNew.Name = "ToolStripButtonNew"
        '
        'ToolStripButtonOpen
        '
        Me.ToolStripButtonOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonOpen, "ToolStripButtonOpen")
        Me.ToolStripButtonOpen.Name = "ToolStripButtonOpen"
        '
        'ToolStripButtonSave
        '
        Me.ToolStripButtonSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonSave, "ToolStripButtonSave")
        Me.ToolStripButtonSave.Name = "ToolStripButtonSave"
        '
        'ToolStripSaveAll
        '
        Me.ToolStripSaveAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripSaveAll, "ToolStripSaveAll")
        Me.ToolStripSaveAll.Name = "ToolStripSaveAll"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton12, "ToolStripButton12")
        Me.ToolStripButton12.Name = "ToolStripButton12"
        '
        'ToolStripButtonDownload
        '
        Me.ToolStripButtonDownload.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonDownload, "ToolStripButtonDownload")
        Me.ToolStripButtonDownload.Name = "ToolStripButtonDownload"
        '
        'ToolStripButtonUpload
        '
        Me.ToolStripButtonUpload.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonUpload, "ToolStripButtonUpload")
        Me.ToolStripButtonUpload.Name = "ToolStripButtonUpload"
        '
        'ToolStripButtonUploadLast
        '
        Me.ToolStripButtonUploadLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonUploadLast, "ToolStripButtonUploadLast")
        Me.ToolStripButtonUploadLast.Name = "ToolStripButtonUploadLast"
        '
        'ToolStripButtonServer
        '
        Me.ToolStripButtonServer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonServer, "ToolStripButtonServer")
        Me.ToolStripButtonServer.Name = "ToolStripButtonServer"
        '
        'GoWebSite
        '
        Me.GoWebSite.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.GoWebSite, "GoWebSite")
        Me.GoWebSite.Name = "GoWebSite"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripButtonCut
        '
        Me.ToolStripButtonCut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonCut, "ToolStripButtonCut")
        Me.ToolStripButtonCut.Name = "ToolStripButtonCut"
        '
        'ToolStripButtonCopy
        '
        Me.ToolStripButtonCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonCopy, "ToolStripButtonCopy")
        Me.ToolStripButtonCopy.Name = "ToolStripButtonCopy"
        '
        'ToolStripButtonPaste
        '
        Me.ToolStripButtonPaste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonPaste, "ToolStripButtonPaste")
        Me.ToolStripButtonPaste.Name = "ToolStripButtonPaste"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton10, "ToolStripButton10")
        Me.ToolStripButton10.Name = "ToolStripButton10"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'ToolStripButtonComment
        '
        Me.ToolStripButtonComment.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonComment, "ToolStripButtonComment")
        Me.ToolStripButtonComment.Name = "ToolStripButtonComment"
        '
        'ToolStripButtonUncomment
        '
        Me.ToolStripButtonUncomment.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonUncomment, "ToolStripButtonUncomment")
        Me.ToolStripButtonUncomment.Name = "ToolStripButtonUncomment"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton9, "ToolStripButton9")
        Me.ToolStripButton9.Name = "ToolStripButton9"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton11, "ToolStripButton11")
        Me.ToolStripButton11.Name = "ToolStripButton11"
        '
        'ToolStripButtonUndo
        '
        Me.ToolStripButtonUndo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonUndo, "ToolStripButtonUndo")
        Me.ToolStripButtonUndo.Name = "ToolStripButtonUndo"
        '
        'ToolStripButtonRedo
        '
        Me.ToolStripButtonRedo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonRedo, "ToolStripButtonRedo")
        Me.ToolStripButtonRedo.Name = "ToolStripButtonRedo"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'ToolStripSplitStart
        '
        Me.ToolStripSplitStart.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartToolStripMenuItem, Me.DebugToolStripMenuItem1})
        resources.ApplyResources(Me.ToolStripSplitStart, "ToolStripSplitStart")
        Me.ToolStripSplitStart.MergeAction = System.Windows.Forms.MergeAction.MatchOnly
        Me.ToolStripSplitStart.Name = "ToolStripSplitStart"
        '
        'StartToolStripMenuItem
        '
        resources.ApplyResources(Me.StartToolStripMenuItem, "StartToolStripMenuItem")
        Me.StartToolStripMenuItem.Name = "StartToolStripMenuItem"
        '
        'DebugToolStripMenuItem1
        '
        Me.DebugToolStripMenuItem1.Name = "DebugToolStripMenuItem1"
        resources.ApplyResources(Me.DebugToolStripMenuItem1, "DebugToolStripMenuItem1")
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.Name = "ToolStripButton14"
        resources.ApplyResources(Me.ToolStripButton14, "ToolStripButton14")
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton13, "ToolStripButton13")
        Me.ToolStripButton13.Name = "ToolStripButton13"
        '
        'ToolStripFavorites
        '
        Me.ToolStripFavorites.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripFavorites.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToFavoritesToolStripMenuItem3})
        resources.ApplyResources(Me.ToolStripFavorites, "ToolStripFavorites")
        Me.ToolStripFavorites.Name = "ToolStripFavorites"
        '
        'AddToFavoritesToolStripMenuItem3
        '
        Me.AddToFavoritesToolStripMenuItem3.Name = "AddToFavoritesToolStripMenuItem3"
        resources.ApplyResources(Me.AddToFavoritesToolStripMenuItem3, "AddToFavoritesToolStripMenuItem3")
        '
        'ToolStripDropDownSession
        '
        Me.ToolStripDropDownSession.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownSession.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveSessionToolStripMenuItem1})
        resources.ApplyResources(Me.ToolStripDropDownSession, "ToolStripDropDownSession")
        Me.ToolStripDropDownSession.Name = "ToolStripDropDownSession"
        '
        'SaveSessionToolStripMenuItem1
        '
        Me.SaveSessionToolStripMenuItem1.Name = "SaveSessionToolStripMenuItem1"
        resources.ApplyResources(Me.SaveSessionToolStripMenuItem1, "SaveSessionToolStripMenuItem1")
        '
        'ToolStripDropDownSnippet
        '
        Me.ToolStripDropDownSnippet.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownSnippet.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveSnippetToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripDropDownSnippet, "ToolStripDropDownSnippet")
        Me.ToolStripDropDownSnippet.Name = "ToolStripDropDownSnippet"
        '
        'SaveSnippetToolStripMenuItem
        '
        Me.SaveSnippetToolStripMenuItem.Name = "SaveSnippetToolStripMenuItem"
        resources.ApplyResources(Me.SaveSnippetToolStripMenuItem, "SaveSnippetToolStripMenuItem")
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        'ToolStripButtonBold
        '
        Me.ToolStripButtonBold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonBold, "ToolStripButtonBold")
        Me.ToolStripButtonBold.Name = "ToolStripButtonBold"
        '
        'ToolStripButtonItalic
        '
        Me.ToolStripButtonItalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonItalic, "ToolStripButtonItalic")
        Me.ToolStripButtonItalic.Name = "ToolStripButtonItalic"
        '
        'ToolStripButtonUnderline
        '
        Me.ToolStripButtonUnderline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonUnderline, "ToolStripButtonUnderline")
        Me.ToolStripButtonUnderline.Name = "ToolStripButtonUnderline"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HTMLSpecialCharactersToolStripMenuItem, Me.FormControlToolStripMenuItem, Me.ImageToolStripMenuItem, Me.AnchorToolStripMenuItem, Me.CommentToolStripMenuItem, Me.BlockQuotationToolStripMenuItem, Me.StyleToolStripMenuItem1, Me.ScriptToolStripMenuItem, Me.DivToolStripMenuItem, Me.SpanToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripDropDownButton1, "ToolStripDropDownButton1")
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        '
        'HTMLSpecialCharactersToolStripMenuItem
        '
        Me.HTMLSpecialCharactersToolStripMenuItem.Name = "HTMLSpecialCharactersToolStripMenuItem"
        resources.ApplyResources(Me.HTMLSpecialCharactersToolStripMenuItem, "HTMLSpecialCharactersToolStripMenuItem")
        '
        'FormControlToolStripMenuItem
        '
        Me.FormControlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextBoxToolStripMenuItem, Me.ListBoxToolStripMenuItem, Me.RadioButtonToolStripMenuItem, Me.CheckboxToolStripMenuItem, Me.TextAreaToolStripMenuItem, Me.ResetButtonToolStripMenuItem, Me.SubmitButtonToolStripMenuItem, Me.PasswordBoxToolStripMenuItem, Me.HiddenFieldToolStripMenuItem, Me.ImageToolStripMenuItem1, Me.ButtonToolStripMenuItem})
        Me.FormControlToolStripMenuItem.Name = "FormControlToolStripMenuItem"
        resources.ApplyResources(Me.FormControlToolStripMenuItem, "FormControlToolStripMenuItem")
        '
        'TextBoxToolStripMenuItem
        '
        Me.TextBoxToolStripMenuItem.Name = "TextBoxToolStripMenuItem"
        resources.ApplyResources(Me.TextBoxToolStripMenuItem, "TextBoxToolStripMenuItem")
        '
        'ListBoxToolStripMenuItem
        '
        Me.ListBoxToolStripMenuItem.Name = "ListBoxToolStripMenuItem"
        resources.ApplyResources(Me.ListBoxToolStripMenuItem, "ListBoxToolStripMenuItem")
        '
        'RadioButtonToolStripMenuItem
        '
        Me.RadioButtonToolStripMenuItem.Name = "RadioButtonToolStripMenuItem"
        resources.ApplyResources(Me.RadioButtonToolStripMenuItem, "RadioButtonToolStripMenuItem")
        '
        'CheckboxToolStripMenuItem
        '
        Me.CheckboxToolStripMenuItem.Name = "CheckboxToolStripMenuItem"
        resources.ApplyResources(Me.CheckboxToolStripMenuItem, "CheckboxToolStripMenuItem")
        '
        'TextAreaToolStripMenuItem
        '
        Me.TextAreaToolStripMenuItem.Name = "TextAreaToolStripMenuItem"
        resources.ApplyResources(Me.TextAreaToolStripMenuItem, "TextAreaToolStripMenuItem")
        '
        'ResetButtonToolStripMenuItem
        '
        Me.ResetButtonToolStripMenuItem.Name = "ResetButtonToolStripMenuItem"
        resources.ApplyResources(Me.ResetButtonToolStripMenuItem, "ResetButtonToolStripMenuItem")
        '
        'SubmitButtonToolStripMenuItem
        '
        Me.SubmitButtonToolStripMenuItem.Name = "SubmitButtonToolStripMenuItem"
        resources.ApplyResources(Me.SubmitButtonToolStripMenuItem, "SubmitButtonToolStripMenuItem")
        '
        'PasswordBoxToolStripMenuItem
        '
        Me.PasswordBoxToolStripMenuItem.Name = "PasswordBoxToolStripMenuItem"
        resources.ApplyResources(Me.PasswordBoxToolStripMenuItem, "PasswordBoxToolStripMenuItem")
        '
        'HiddenFieldToolStripMenuItem
        '
        Me.HiddenFieldToolStripMenuItem.Name = "HiddenFieldToolStripMenuItem"
        resources.ApplyResources(Me.HiddenFieldToolStripMenuItem, "HiddenFieldToolStripMenuItem")
        '
        'ImageToolStripMenuItem1
        '
        Me.ImageToolStripMenuItem1.Name = "ImageToolStripMenuItem1"
        resources.ApplyResources(Me.ImageToolStripMenuItem1, "ImageToolStripMenuItem1")
        '
        'ButtonToolStripMenuItem
        '
        Me.ButtonToolStripMenuItem.Name = "ButtonToolStripMenuItem"
        resources.ApplyResources(Me.ButtonToolStripMenuItem, "ButtonToolStripMenuItem")
        '
        'ImageToolStripMenuItem
        '
        Me.ImageToolStripMenuItem.Name = "ImageToolStripMenuItem"
        resources.ApplyResources(Me.ImageToolStripMenuItem, "ImageToolStripMenuItem")
        '
        'AnchorToolStripMenuItem
        '
        Me.AnchorToolStripMenuItem.Name = "AnchorToolStripMenuItem"
        resources.ApplyResources(Me.AnchorToolStripMenuItem, "AnchorToolStripMenuItem")
        '
        'CommentToolStripMenuItem
        '
        Me.CommentToolStripMenuItem.Name = "CommentToolStripMenuItem"
        resources.ApplyResources(Me.CommentToolStripMenuItem, "CommentToolStripMenuItem")
        '
        'BlockQuotationToolStripMenuItem
        '
        Me.BlockQuotationToolStripMenuItem.Name = "BlockQuotationToolStripMenuItem"
        resources.ApplyResources(Me.BlockQuotationToolStripMenuItem, "BlockQuotationToolStripMenuItem")
        '
        'StyleToolStripMenuItem1
        '
        Me.StyleToolStripMenuItem1.Name = "StyleToolStripMenuItem1"
        resources.ApplyResources(Me.StyleToolStripMenuItem1, "StyleToolStripMenuItem1")
        '
        'ScriptToolStripMenuItem
        '
        Me.ScriptToolStripMenuItem.Name = "ScriptToolStripMenuItem"
        resources.ApplyResources(Me.ScriptToolStripMenuItem, "ScriptToolStripMenuItem")
        '
        'DivToolStripMenuItem
        '
        Me.DivToolStripMenuItem.Name = "DivToolStripMenuItem"
        resources.ApplyResources(Me.DivToolStripMenuItem, "DivToolStripMenuItem")
        '
        'SpanToolStripMenuItem
        '
        Me.SpanToolStripMenuItem.Name = "SpanToolStripMenuItem"
        resources.ApplyResources(Me.SpanToolStripMenuItem, "SpanToolStripMenuItem")
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        'ToolStripDropDownTheme
        '
        Me.ToolStripDropDownTheme.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripDropDownTheme, "ToolStripDropDownTheme")
        Me.ToolStripDropDownTheme.Name = "ToolStripDropDownTheme"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ReloadToolStripMenuItem, Me.SaveToolStripMenuItem, Me.CloseToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        resources.ApplyResources(Me.NewToolStripMenuItem, "NewToolStripMenuItem")
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        resources.ApplyResources(Me.OpenToolStripMenuItem, "OpenToolStripMenuItem")
        '
        'ReloadToolStripMenuItem
        '
        Me.ReloadToolStripMenuItem.Name = "ReloadToolStripMenuItem"
        resources.ApplyResources(Me.ReloadToolStripMenuItem, "ReloadToolStripMenuItem")
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        resources.ApplyResources(Me.SaveToolStripMenuItem, "SaveToolStripMenuItem")
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        resources.ApplyResources(Me.CloseToolStripMenuItem, "CloseToolStripMenuItem")
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectAllToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.CutToolStripMenuItem, Me.DeleteToolStripMenuItem, Me.DuplicateToolStripMenuItem, Me.ConvertCaseToToolStripMenuItem, Me.IndentToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        resources.ApplyResources(Me.EditToolStripMenuItem, "EditToolStripMenuItem")
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        resources.ApplyResources(Me.SelectAllToolStripMenuItem, "SelectAllToolStripMenuItem")
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        resources.ApplyResources(Me.CopyToolStripMenuItem, "CopyToolStripMenuItem")
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        resources.ApplyResources(Me.PasteToolStripMenuItem, "PasteToolStripMenuItem")
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        resources.ApplyResources(Me.CutToolStripMenuItem, "CutToolStripMenuItem")
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        resources.ApplyResources(Me.DeleteToolStripMenuItem, "DeleteToolStripMenuItem")
        '
        'DuplicateToolStripMenuItem
        '
        Me.DuplicateToolStripMenuItem.Name = "DuplicateToolStripMenuItem"
        resources.ApplyResources(Me.DuplicateToolStripMenuItem, "DuplicateToolStripMenuItem")
        '
        'ConvertCaseToToolStripMenuItem
        '
        Me.ConvertCaseToToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UPPERCASEToolStripMenuItem, Me.LowercaseToolStripMenuItem})
        Me.ConvertCaseToToolStripMenuItem.Name = "ConvertCaseToToolStripMenuItem"
        resources.ApplyResources(Me.ConvertCaseToToolStripMenuItem, "ConvertCaseToToolStripMenuItem")
        '
        'UPPERCASEToolStripMenuItem
        '
        Me.UPPERCASEToolStripMenuItem.Name = "UPPERCASEToolStripMenuItem"
        resources.ApplyResources(Me.UPPERCASEToolStripMenuItem, "UPPERCASEToolStripMenuItem")
        '
        'LowercaseToolStripMenuItem
        '
        Me.LowercaseToolStripMenuItem.Name = "LowercaseToolStripMenuItem"
        resources.ApplyResources(Me.LowercaseToolStripMenuItem, "LowercaseToolStripMenuItem")
        '
        'IndentToolStripMenuItem
        '
        Me.IndentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IncreaseLineIndentToolStripMenuItem, Me.DecreaseLineIndentToolStripMenuItem})
        Me.IndentToolStripMenuItem.Name = "IndentToolStripMenuItem"
        resources.ApplyResources(Me.IndentToolStripMenuItem, "IndentToolStripMenuItem")
        '
        'IncreaseLineIndentToolStripMenuItem
        '
        Me.IncreaseLineIndentToolStripMenuItem.Name = "IncreaseLineIndentToolStripMenuItem"
        resources.ApplyResources(Me.IncreaseLineIndentToolStripMenuItem, "IncreaseLineIndentToolStripMenuItem")
        '
        'DecreaseLineIndentToolStripMenuItem
        '
        Me.DecreaseLineIndentToolStripMenuItem.Name = "DecreaseLineIndentToolStripMenuItem"
        resources.ApplyResources(Me.DecreaseLineIndentToolStripMenuItem, "DecreaseLineIndentToolStripMenuItem")
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LineNuToolStripMenuItem, Me.ShowSymbolToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        resources.ApplyResources(Me.ViewToolStripMenuItem, "ViewToolStripMenuItem")
        '
        'LineNuToolStripMenuItem
        '
        Me.LineNuToolStripMenuItem.Name = "LineNuToolStripMenuItem"
        resources.ApplyResources(Me.LineNuToolStripMenuItem, "LineNuToolStripMenuItem")
        '
        'ShowSymbolToolStripMenuItem
        '
        Me.ShowSymbolToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WhiteSpacesAndTabsToolStripMenuItem, Me.ShowIndentGuideToolStripMenuItem})
        Me.ShowSymbolToolStripMenuItem.Name = "ShowSymbolToolStripMenuItem"
        resources.ApplyResources(Me.ShowSymbolToolStripMenuItem, "ShowSymbolToolStripMenuItem")
        '
        'WhiteSpacesAndTabsToolStripMenuItem
        '
        Me.WhiteSpacesAndTabsToolStripMenuItem.Name = "WhiteSpacesAndTabsToolStripMenuItem"
        resources.ApplyResources(Me.WhiteSpacesAndTabsToolStripMenuItem, "WhiteSpacesAndTabsToolStripMenuItem")
        '
        'ShowIndentGuideToolStripMenuItem
        '
        Me.ShowIndentGuideToolStripMenuItem.Checked = True
        Me.ShowIndentGuideToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowIndentGuideToolStripMenuItem.Name = "ShowIndentGuideToolStripMenuItem"
        resources.ApplyResources(Me.ShowIndentGuideToolStripMenuItem, "ShowIndentGuideToolStripMenuItem")
        '
        'OpenFileDialog1
        '
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "_disabled__save.gif")
        Me.ImageList1.Images.SetKeyName(1, "_active__save.gif")
        Me.ImageList1.Images.SetKeyName(2, "folder.gif")
        '
        'SaveFileDialog1
        '
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ListBox1
        '
        resources.ApplyResources(Me.ListBox1, "ListBox1")
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Name = "ListBox1"
        '
        'ContextMenuStripTab
        '
        Me.ContextMenuStripTab.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem2, Me.CloseAllBUTThisToolStripMenuItem, Me.CloseRightTabsToolStripMenuItem, Me.CloseLeftTabsToolStripMenuItem, Me.MenuControlSave, Me.SaveAsToolStripMenuItem1, Me.RenameToolStripMenuItem, Me.DeleteToolStripMenuItem1, Me.CopyToClipboardToolStripMenuItem1, Me.UploadToolStripMenuItem, Me.UploadAllToolStripMenuItem, Me.ToolStripMenuItem12, Me.NextFileTabToolStripMenuItem, Me.FileTabToolStripMenuItem, Me.TabSwitchToolStripMenuItem, Me.ToolStripMenuItem19, Me.OpenSimilarFilenamesToolStripMenuItem, Me.CloseSimilarFileNamesToolStripMenuItem, Me.ToolStripMenuItem23, Me.AddToFavoritesToolStripMenuItem2, Me.FavoritesTab, Me.ToolStripMenuItem27, Me.OpenFolderToolStripMenuItem})
        Me.ContextMenuStripTab.Name = "ContextMenuStripTab"
        resources.ApplyResources(Me.ContextMenuStripTab, "ContextMenuStripTab")
        '
        'CloseToolStripMenuItem2
        '
        Me.CloseToolStripMenuItem2.Name = "CloseToolStripMenuItem2"
        resources.ApplyResources(Me.CloseToolStripMenuItem2, "CloseToolStripMenuItem2")
        '
        'CloseAllBUTThisToolStripMenuItem
        '
        Me.CloseAllBUTThisToolStripMenuItem.Name = "CloseAllBUTThisToolStripMenuItem"
        resources.ApplyResources(Me.CloseAllBUTThisToolStripMenuItem, "CloseAllBUTThisToolStripMenuItem")
        '
        'CloseRightTabsToolStripMenuItem
        '
        Me.CloseRightTabsToolStripMenuItem.Name = "CloseRightTabsToolStripMenuItem"
        resources.ApplyResources(Me.CloseRightTabsToolStripMenuItem, "CloseRightTabsToolStripMenuItem")
        '
        'CloseLeftTabsToolStripMenuItem
        '
        Me.CloseLeftTabsToolStripMenuItem.Name = "CloseLeftTabsToolStripMenuItem"
        resources.ApplyResources(Me.CloseLeftTabsToolStripMenuItem, "CloseLeftTabsToolStripMenuItem")
        '
        'MenuControlSave
        '
        Me.MenuControlSave.Name = "MenuControlSave"
        resources.ApplyResources(Me.MenuControlSave, "MenuControlSave")
        '
        'SaveAsToolStripMenuItem1
        '
        Me.SaveAsToolStripMenuItem1.Name = "SaveAsToolStripMenuItem1"
        resources.ApplyResources(Me.SaveAsToolStripMenuItem1, "SaveAsToolStripMenuItem1")
        '
        'RenameToolStripMenuItem
        '
        Me.RenameToolStripMenuItem.Name = "RenameToolStripMenuItem"
        resources.ApplyResources(Me.RenameToolStripMenuItem, "RenameToolStripMenuItem")
        '
        'DeleteToolStripMenuItem1
        '
        Me.DeleteToolStripMenuItem1.Name = "DeleteToolStripMenuItem1"
        resources.ApplyResources(Me.DeleteToolStripMenuItem1, "DeleteToolStripMenuItem1")
        '
        'CopyToClipboardToolStripMenuItem1
        '
        Me.CopyToClipboardToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentFilenameToClipboardToolStripMenuItem, Me.CurrentDirectoryPathToClipboardToolStripMenuItem1, Me.CurrentFullFilePathToClipboardToolStripMenuItem1})
        Me.CopyToClipboardToolStripMenuItem1.Name = "CopyToClipboardToolStripMenuItem1"
        resources.ApplyResources(Me.CopyToClipboardToolStripMenuItem1, "CopyToClipboardToolStripMenuItem1")
        '
        'CurrentFilenameToClipboardToolStripMenuItem
        '
        Me.CurrentFilenameToClipboardToolStripMenuItem.Name = "CurrentFilenameToClipboardToolStripMenuItem"
        resources.ApplyResources(Me.CurrentFilenameToClipboardToolStripMenuItem, "CurrentFilenameToClipboardToolStripMenuItem")
        '
        'CurrentDirectoryPathToClipboardToolStripMenuItem1
        '
        Me.CurrentDirectoryPathToClipboardToolStripMenuItem1.Name = "CurrentDirectoryPathToClipboardToolStripMenuItem1"
        resources.ApplyResources(Me.CurrentDirectoryPathToClipboardToolStripMenuItem1, "CurrentDirectoryPathToClipboardToolStripMenuItem1")
        '
        'CurrentFullFilePathToClipboardToolStripMenuItem1
        '
        Me.CurrentFullFilePathToClipboardToolStripMenuItem1.Name = "CurrentFullFilePathToClipboardToolStripMenuItem1"
        resources.ApplyResources(Me.CurrentFullFilePathToClipboardToolStripMenuItem1, "CurrentFullFilePathToClipboardToolStripMenuItem1")
        '
        'UploadToolStripMenuItem
        '
        Me.UploadToolStripMenuItem.Name = "UploadToolStripMenuItem"
        resources.ApplyResources(Me.UploadToolStripMenuItem, "UploadToolStripMenuItem")
        '
        'UploadAllToolStripMenuItem
        '
        Me.UploadAllToolStripMenuItem.Name = "UploadAllToolStripMenuItem"
        resources.ApplyResources(Me.UploadAllToolStripMenuItem, "UploadAllToolStripMenuItem")
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        resources.ApplyResources(Me.ToolStripMenuItem12, "ToolStripMenuItem12")
        '
        'NextFileTabToolStripMenuItem
        '
        Me.NextFileTabToolStripMenuItem.Name = "NextFileTabToolStripMenuItem"
        resources.ApplyResources(Me.NextFileTabToolStripMenuItem, "NextFileTabToolStripMenuItem")
        '
        'FileTabToolStripMenuItem
        '
        Me.FileTabToolStripMenuItem.Name = "FileTabToolStripMenuItem"
        resources.ApplyResources(Me.FileTabToolStripMenuItem, "FileTabToolStripMenuItem")
        '
        'TabSwitchToolStripMenuItem
        '
        Me.TabSwitchToolStripMenuItem.Name = "TabSwitchToolStripMenuItem"
        resources.ApplyResources(Me.TabSwitchToolStripMenuItem, "TabSwitchToolStripMenuItem")
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        resources.ApplyResources(Me.ToolStripMenuItem19, "ToolStripMenuItem19")
        '
        'OpenSimilarFilenamesToolStripMenuItem
        '
        Me.OpenSimilarFilenamesToolStripMenuItem.Name = "OpenSimilarFilenamesToolStripMenuItem"
        resources.ApplyResources(Me.OpenSimilarFilenamesToolStripMenuItem, "OpenSimilarFilenamesToolStripMenuItem")
        '
        'CloseSimilarFileNamesToolStripMenuItem
        '
        Me.CloseSimilarFileNamesToolStripMenuItem.Name = "CloseSimilarFileNamesToolStripMenuItem"
        resources.ApplyResources(Me.CloseSimilarFileNamesToolStripMenuItem, "CloseSimilarFileNamesToolStripMenuItem")
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        resources.ApplyResources(Me.ToolStripMenuItem23, "ToolStripMenuItem23")
        '
        'AddToFavoritesToolStripMenuItem2
        '
        Me.AddToFavoritesToolStripMenuItem2.Name = "AddToFavoritesToolStripMenuItem2"
        resources.ApplyResources(Me.AddToFavoritesToolStripMenuItem2, "AddToFavoritesToolStripMenuItem2")
        '
        'FavoritesTab
        '
        Me.FavoritesTab.Name = "FavoritesTab"
        resources.ApplyResources(Me.FavoritesTab, "FavoritesTab")
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        resources.ApplyResources(Me.ToolStripMenuItem27, "ToolStripMenuItem27")
        '
        'OpenFolderToolStripMenuItem
        '
        Me.OpenFolderToolStripMenuItem.Name = "OpenFolderToolStripMenuItem"
        resources.ApplyResources(Me.OpenFolderToolStripMenuItem, "OpenFolderToolStripMenuItem")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel1.Controls.Add(Me.TabControl1)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'TabControl1
        '
        Me.TabControl1.CausesValidation = False
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.myBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabStop = False
        '
        'ListBoxFiles
        '
        Me.ListBoxFiles.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ListBoxFiles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBoxFiles.FormattingEnabled = True
        resources.ApplyResources(Me.ListBoxFiles, "ListBoxFiles")
        Me.ListBoxFiles.Name = "ListBoxFiles"
        '
        'TimerFileStamp
        '
        Me.TimerFileStamp.Enabled = True
        Me.TimerFileStamp.Interval = 6000
        '
        'SaveFileStamp
        '
        Me.SaveFileStamp.FormattingEnabled = True
        resources.ApplyResources(Me.SaveFileStamp, "SaveFileStamp")
        Me.SaveFileStamp.Name = "SaveFileStamp"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.ToolTip1.SetToolTip(Me.TabPage6, resources.GetString("TabPage6.ToolTip"))
        '
        'TabPage8
        '
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Name = "TabPage8"
        Me.ToolTip1.SetToolTip(Me.TabPage8, resources.GetString("TabPage8.ToolTip"))
        '
        'TabPage7
        '
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        Me.ToolTip1.SetToolTip(Me.TabPage7, resources.GetString("TabPage7.ToolTip"))
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ContextMenuStripFavorites
        '
        Me.ContextMenuStripFavorites.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToFavoritesToolStripMenuItem, Me.DownloadFileToolStripMenuItem1})
        Me.ContextMenuStripFavorites.Name = "ContextMenuStripFavorites"
        resources.ApplyResources(Me.ContextMenuStripFavorites, "ContextMenuStripFavorites")
        '
        'AddToFavoritesToolStripMenuItem
        '
        Me.AddToFavoritesToolStripMenuItem.Name = "AddToFavoritesToolStripMenuItem"
        resources.ApplyResources(Me.AddToFavoritesToolStripMenuItem, "AddToFavoritesToolStripMenuItem")
        '
        'DownloadFileToolStripMenuItem1
        '
        Me.DownloadFileToolStripMenuItem1.Name = "DownloadFileToolStripMenuItem1"
        resources.ApplyResources(Me.DownloadFileToolStripMenuItem1, "DownloadFileToolStripMenuItem1")
        '
        'ContextMenuExplorer
        '
        Me.ContextMenuExplorer.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem2, Me.DeleteToolStripMenuItem4, Me.UploadExplorerMenu})
        Me.ContextMenuExplorer.Name = "ContextMenuExplorer"
        resources.ApplyResources(Me.ContextMenuExplorer, "ContextMenuExplorer")
        '
        'OpenToolStripMenuItem2
        '
        Me.OpenToolStripMenuItem2.Name = "OpenToolStripMenuItem2"
        resources.ApplyResources(Me.OpenToolStripMenuItem2, "OpenToolStripMenuItem2")
        '
        'DeleteToolStripMenuItem4
        '
        Me.DeleteToolStripMenuItem4.Name = "DeleteToolStripMenuItem4"
        resources.ApplyResources(Me.DeleteToolStripMenuItem4, "DeleteToolStripMenuItem4")
        '
        'UploadExplorerMenu
        '
        Me.UploadExplorerMenu.Name = "UploadExplorerMenu"
        resources.ApplyResources(Me.UploadExplorerMenu, "UploadExplorerMenu")
        '
        'ContextMenuStripMain
        '
        Me.ContextMenuStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem2, Me.CopyToolStripMenuItem2, Me.PasteToolStripMenuItem2, Me.DeleteToolStripMenuItem3, Me.SelectAllToolStripMenuItem2, Me.ToolStripMenuItemSelectBetween, Me.ToolStripMenuItemTranslateInto, Me.ToolStripMenuItemGoogle, Me.ToolStripMenuItem17, Me.CutCurrentLineToolStripMenuItem, Me.CopyCurrentLineToClipboardToolStripMenuItem, Me.DeleteCurrentLineToolStripMenuItem1, Me.ToolStripMenuItem30, Me.BlockCommentToolStripMenuItem1, Me.BlockUncommentToolStripMenuItem1, Me.ToolStripMenuItem26, Me.UPPERCASEToolStripMenuItem2, Me.LowercaseToolStripMenuItem2, Me.ToolStripMenuItemUcwords, Me.ToolStripMenuItemUcwordsRemoveSpaces, Me.ToolStripSeparator10, Me.ToolStripMenuItemSort, Me.ToolStripMenuItem28, Me.AddSlashesToolStripMenuItem, Me.StripSlashesToolStripMenuItem, Me.AddEchoToolStripMenuItem, Me.StripEchoToolStripMenuItem, Me.ToolStripMenuItemLine, Me.OpenLinkToolStripMenuItem, Me.UploadSelectedFileToolStripMenuItem})
        Me.ContextMenuStripMain.Name = "ContextMenuStripMain"
        resources.ApplyResources(Me.ContextMenuStripMain, "ContextMenuStripMain")
        '
        'CutToolStripMenuItem2
        '
        Me.CutToolStripMenuItem2.Name = "CutToolStripMenuItem2"
        resources.ApplyResources(Me.CutToolStripMenuItem2, "CutToolStripMenuItem2")
        '
        'CopyToolStripMenuItem2
        '
        Me.CopyToolStripMenuItem2.Name = "CopyToolStripMenuItem2"
        resources.ApplyResources(Me.CopyToolStripMenuItem2, "CopyToolStripMenuItem2")
        '
        'PasteToolStripMenuItem2
        '
        Me.PasteToolStripMenuItem2.Name = "PasteToolStripMenuItem2"
        resources.ApplyResources(Me.PasteToolStripMenuItem2, "PasteToolStripMenuItem2")
        '
        'DeleteToolStripMenuItem3
        '
        Me.DeleteToolStripMenuItem3.Name = "DeleteToolStripMenuItem3"
        resources.ApplyResources(Me.DeleteToolStripMenuItem3, "DeleteToolStripMenuItem3")
        '
        'SelectAllToolStripMenuItem2
        '
        Me.SelectAllToolStripMenuItem2.Name = "SelectAllToolStripMenuItem2"
        resources.ApplyResources(Me.SelectAllToolStripMenuItem2, "SelectAllToolStripMenuItem2")
        '
        'ToolStripMenuItemSelectBetween
        '
        Me.ToolStripMenuItemSelectBetween.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DoubleQuotesToolStripMenuItem, Me.SingleQuotesToolStripMenuItem})
        Me.ToolStripMenuItemSelectBetween.Name = "ToolStripMenuItemSelectBetween"
        resources.ApplyResources(Me.ToolStripMenuItemSelectBetween, "ToolStripMenuItemSelectBetween")
        '
        'DoubleQuotesToolStripMenuItem
        '
        Me.DoubleQuotesToolStripMenuItem.Name = "DoubleQuotesToolStripMenuItem"
        resources.ApplyResources(Me.DoubleQuotesToolStripMenuItem, "DoubleQuotesToolStripMenuItem")
        '
        'SingleQuotesToolStripMenuItem
        '
        Me.SingleQuotesToolStripMenuItem.Name = "SingleQuotesToolStripMenuItem"
        resources.ApplyResources(Me.SingleQuotesToolStripMenuItem, "SingleQuotesToolStripMenuItem")
        '
        'ToolStripMenuItemTranslateInto
        '
        Me.ToolStripMenuItemTranslateInto.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem, Me.FrenchToolStripMenuItem, Me.GermanToolStripMenuItem, Me.ItalianToolStripMenuItem, Me.SpanishToolStripMenuItem, Me.RussianToolStripMenuItem, Me.ArabicToolStripMenuItem})
        Me.ToolStripMenuItemTranslateInto.Name = "ToolStripMenuItemTranslateInto"
        resources.ApplyResources(Me.ToolStripMenuItemTranslateInto, "ToolStripMenuItemTranslateInto")
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        resources.ApplyResources(Me.EnglishToolStripMenuItem, "EnglishToolStripMenuItem")
        '
        'FrenchToolStripMenuItem
        '
        Me.FrenchToolStripMenuItem.Name = "FrenchToolStripMenuItem"
        resources.ApplyResources(Me.FrenchToolStripMenuItem, "FrenchToolStripMenuItem")
        '
        'GermanToolStripMenuItem
        '
        Me.GermanToolStripMenuItem.Name = "GermanToolStripMenuItem"
        resources.ApplyResources(Me.GermanToolStripMenuItem, "GermanToolStripMenuItem")
        '
        'ItalianToolStripMenuItem
        '
        Me.ItalianToolStripMenuItem.Name = "ItalianToolStripMenuItem"
        resources.ApplyResources(Me.ItalianToolStripMenuItem, "ItalianToolStripMenuItem")
        '
        'SpanishToolStripMenuItem
        '
        Me.SpanishToolStripMenuItem.Name = "SpanishToolStripMenuItem"
        resources.ApplyResources(Me.SpanishToolStripMenuItem, "SpanishToolStripMenuItem")
        '
        'RussianToolStripMenuItem
        '
        Me.RussianToolStripMenuItem.Name = "RussianToolStripMenuItem"
        resources.ApplyResources(Me.RussianToolStripMenuItem, "RussianToolStripMenuItem")
        '
        'ArabicToolStripMenuItem
        '
        Me.ArabicToolStripMenuItem.Name = "ArabicToolStripMenuItem"
        resources.ApplyResources(Me.ArabicToolStripMenuItem, "ArabicToolStripMenuItem")
        '
        'ToolStripMenuItemGoogle
        '
        Me.ToolStripMenuItemGoogle.Name = "ToolStripMenuItemGoogle"
        resources.ApplyResources(Me.ToolStripMenuItemGoogle, "ToolStripMenuItemGoogle")
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        resources.ApplyResources(Me.ToolStripMenuItem17, "ToolStripMenuItem17")
        '
        'CutCurrentLineToolStripMenuItem
        '
        Me.CutCurrentLineToolStripMenuItem.Name = "CutCurrentLineToolStripMenuItem"
        resources.ApplyResources(Me.CutCurrentLineToolStripMenuItem, "CutCurrentLineToolStripMenuItem")
        '
        'CopyCurrentLineToClipboardToolStripMenuItem
        '
        Me.CopyCurrentLineToClipboardToolStripMenuItem.Name = "CopyCurrentLineToClipboardToolStripMenuItem"
        resources.ApplyResources(Me.CopyCurrentLineToClipboardToolStripMenuItem, "CopyCurrentLineToClipboardToolStripMenuItem")
        '
        'DeleteCurrentLineToolStripMenuItem1
        '
        Me.DeleteCurrentLineToolStripMenuItem1.Name = "DeleteCurrentLineToolStripMenuItem1"
        resources.ApplyResources(Me.DeleteCurrentLineToolStripMenuItem1, "DeleteCurrentLineToolStripMenuItem1")
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        resources.ApplyResources(Me.ToolStripMenuItem30, "ToolStripMenuItem30")
        '
        'BlockCommentToolStripMenuItem1
        '
        Me.BlockCommentToolStripMenuItem1.Name = "BlockCommentToolStripMenuItem1"
        resources.ApplyResources(Me.BlockCommentToolStripMenuItem1, "BlockCommentToolStripMenuItem1")
        '
        'BlockUncommentToolStripMenuItem1
        '
        Me.BlockUncommentToolStripMenuItem1.Name = "BlockUncommentToolStripMenuItem1"
        resources.ApplyResources(Me.BlockUncommentToolStripMenuItem1, "BlockUncommentToolStripMenuItem1")
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        resources.ApplyResources(Me.ToolStripMenuItem26, "ToolStripMenuItem26")
        '
        'UPPERCASEToolStripMenuItem2
        '
        Me.UPPERCASEToolStripMenuItem2.Name = "UPPERCASEToolStripMenuItem2"
        resources.ApplyResources(Me.UPPERCASEToolStripMenuItem2, "UPPERCASEToolStripMenuItem2")
        '
        'LowercaseToolStripMenuItem2
        '
        Me.LowercaseToolStripMenuItem2.Name = "LowercaseToolStripMenuItem2"
        resources.ApplyResources(Me.LowercaseToolStripMenuItem2, "LowercaseToolStripMenuItem2")
        '
        'ToolStripMenuItemUcwords
        '
        Me.ToolStripMenuItemUcwords.Name = "ToolStripMenuItemUcwords"
        resources.ApplyResources(Me.ToolStripMenuItemUcwords, "ToolStripMenuItemUcwords")
        '
        'ToolStripMenuItemUcwordsRemoveSpaces
        '
        Me.ToolStripMenuItemUcwordsRemoveSpaces.Name = "ToolStripMenuItemUcwordsRemoveSpaces"
        resources.ApplyResources(Me.ToolStripMenuItemUcwordsRemoveSpaces, "ToolStripMenuItemUcwordsRemoveSpaces")
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        'ToolStripMenuItemSort
        '
        Me.ToolStripMenuItemSort.Name = "ToolStripMenuItemSort"
        resources.ApplyResources(Me.ToolStripMenuItemSort, "ToolStripMenuItemSort")
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        resources.ApplyResources(Me.ToolStripMenuItem28, "ToolStripMenuItem28")
        '
        'AddSlashesToolStripMenuItem
        '
        Me.AddSlashesToolStripMenuItem.Name = "AddSlashesToolStripMenuItem"
        resources.ApplyResources(Me.AddSlashesToolStripMenuItem, "AddSlashesToolStripMenuItem")
        '
        'StripSlashesToolStripMenuItem
        '
        Me.StripSlashesToolStripMenuItem.Name = "StripSlashesToolStripMenuItem"
        resources.ApplyResources(Me.StripSlashesToolStripMenuItem, "StripSlashesToolStripMenuItem")
        '
        'AddEchoToolStripMenuItem
        '
        Me.AddEchoToolStripMenuItem.Name = "AddEchoToolStripMenuItem"
        resources.ApplyResources(Me.AddEchoToolStripMenuItem, "AddEchoToolStripMenuItem")
        '
        'StripEchoToolStripMenuItem
        '
        Me.StripEchoToolStripMenuItem.Name = "StripEchoToolStripMenuItem"
        resources.ApplyResources(Me.StripEchoToolStripMenuItem, "StripEchoToolStripMenuItem")
        '
        'ToolStripMenuItemLine
        '
        Me.ToolStripMenuItemLine.Name = "ToolStripMenuItemLine"
        resources.ApplyResources(Me.ToolStripMenuItemLine, "ToolStripMenuItemLine")
        '
        'OpenLinkToolStripMenuItem
        '
        Me.OpenLinkToolStripMenuItem.Name = "OpenLinkToolStripMenuItem"
        resources.ApplyResources(Me.OpenLinkToolStripMenuItem, "OpenLinkToolStripMenuItem")
        '
        'UploadSelectedFileToolStripMenuItem
        '
        Me.UploadSelectedFileToolStripMenuItem.Name = "UploadSelectedFileToolStripMenuItem"
        resources.ApplyResources(Me.UploadSelectedFileToolStripMenuItem, "UploadSelectedFileToolStripMenuItem")
        '
        'TimerUpdate
        '
        Me.TimerUpdate.Interval = 1000
        '
        'TimerEvent
        '
        Me.TimerEvent.Enabled = True
        Me.TimerEvent.Interval = 1000
        '
        'TimerOpenFile
        '
        Me.TimerOpenFile.Enabled = True
        '
        'TabControlView
        '
        resources.ApplyResources(Me.TabControlView, "TabControlView")
        Me.TabControlView.Controls.Add(Me.TabPage8)
        Me.TabControlView.Controls.Add(Me.TabPage7)
        Me.TabControlView.Controls.Add(Me.TabPage6)
        Me.TabControlView.myBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TabControlView.Name = "TabControlView"
        Me.TabControlView.SelectedIndex = 0
        '
        'TimerRecovery
        '
        Me.TimerRecovery.Enabled = True
        Me.TimerRecovery.Interval = 60000
        '
        'PanelFooter
        '
        Me.PanelFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        resources.ApplyResources(Me.PanelFooter, "PanelFooter")
        Me.PanelFooter.Controls.Add(Me.PanelFTPEditFile)
        Me.PanelFooter.Controls.Add(Me.TreeViewDebug)
        Me.PanelFooter.Controls.Add(Me.Log)
        Me.PanelFooter.Controls.Add(Me.LabelMinus)
        Me.PanelFooter.Controls.Add(Me.LabelPlus)
        Me.PanelFooter.Controls.Add(Me.PictureBoxFindTop)
        Me.PanelFooter.Controls.Add(Me.LabelFindClose)
        Me.PanelFooter.Controls.Add(Me.PictureBoxFind)
        Me.PanelFooter.Controls.Add(Me.TreeViewFind)
        Me.PanelFooter.Controls.Add(Me.LabelFind)
        Me.PanelFooter.Name = "PanelFooter"
        '
        'PanelFTPEditFile
        '
        Me.PanelFTPEditFile.Controls.Add(Me.ButtonSaveChanges)
        Me.PanelFTPEditFile.Controls.Add(Me.TextBoxFTPTempFileName)
        Me.PanelFTPEditFile.Controls.Add(Me.TextBoxFTPPassword)
        Me.PanelFTPEditFile.Controls.Add(Me.TextBoxFTPUserName)
        Me.PanelFTPEditFile.Controls.Add(Me.TextBoxFTPHostNamePath)
        resources.ApplyResources(Me.PanelFTPEditFile, "PanelFTPEditFile")
        Me.PanelFTPEditFile.Name = "PanelFTPEditFile"
        '
        'ButtonSaveChanges
        '
        resources.ApplyResources(Me.ButtonSaveChanges, "ButtonSaveChanges")
        Me.ButtonSaveChanges.Name = "ButtonSaveChanges"
        Me.ButtonSaveChanges.UseVisualStyleBackColor = True
        '
        'TextBoxFTPTempFileName
        '
        resources.ApplyResources(Me.TextBoxFTPTempFileName, "TextBoxFTPTempFileName")
        Me.TextBoxFTPTempFileName.Name = "TextBoxFTPTempFileName"
        '
        'TextBoxFTPPassword
        '
        resources.ApplyResources(Me.TextBoxFTPPassword, "TextBoxFTPPassword")
        Me.TextBoxFTPPassword.Name = "TextBoxFTPPassword"
        '
        'TextBoxFTPUserName
        '
        resources.ApplyResources(Me.TextBoxFTPUserName, "TextBoxFTPUserName")
        Me.TextBoxFTPUserName.Name = "TextBoxFTPUserName"
        '
        'TextBoxFTPHostNamePath
        '
        resources.ApplyResources(Me.TextBoxFTPHostNamePath, "TextBoxFTPHostNamePath")
        Me.TextBoxFTPHostNamePath.Name = "TextBoxFTPHostNamePath"
        '
        'TreeViewDebug
        '
        Me.TreeViewDebug.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TreeViewDebug.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TreeViewDebug, "TreeViewDebug")
        Me.TreeViewDebug.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.TreeViewDebug.Name = "TreeViewDebug"
        Me.TreeViewDebug.ShowLines = False
        Me.TreeViewDebug.TabStop = False
        '
        'Log
        '
        resources.ApplyResources(Me.Log, "Log")
        Me.Log.Name = "Log"
        '
        'LabelMinus
        '
        Me.LabelMinus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.LabelMinus, "LabelMinus")
        Me.LabelMinus.Name = "LabelMinus"
        '
        'LabelPlus
        '
        Me.LabelPlus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.LabelPlus, "LabelPlus")
        Me.LabelPlus.Name = "LabelPlus"
        '
        'PictureBoxFindTop
        '
        Me.PictureBoxFindTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        resources.ApplyResources(Me.PictureBoxFindTop, "PictureBoxFindTop")
        Me.PictureBoxFindTop.Name = "PictureBoxFindTop"
        Me.PictureBoxFindTop.TabStop = False
        '
        'LabelFindClose
        '
        resources.ApplyResources(Me.LabelFindClose, "LabelFindClose")
        Me.LabelFindClose.BackColor = System.Drawing.Color.Transparent
        Me.LabelFindClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelFindClose.Name = "LabelFindClose"
        '
        'PictureBoxFind
        '
        Me.PictureBoxFind.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        resources.ApplyResources(Me.PictureBoxFind, "PictureBoxFind")
        Me.PictureBoxFind.Name = "PictureBoxFind"
        Me.PictureBoxFind.TabStop = False
        '
        'TreeViewFind
        '
        Me.TreeViewFind.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TreeViewFind.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TreeViewFind, "TreeViewFind")
        Me.TreeViewFind.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.TreeViewFind.Name = "TreeViewFind"
        Me.TreeViewFind.ShowLines = False
        '
        'LabelFind
        '
        Me.LabelFind.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.LabelFind, "LabelFind")
        Me.LabelFind.Name = "LabelFind"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'PictureBoxMain
        '
        resources.ApplyResources(Me.PictureBoxMain, "PictureBoxMain")
        Me.PictureBoxMain.Name = "PictureBoxMain"
        Me.PictureBoxMain.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.EditToolStripMenuItem1, Me.SearchToolStripMenuItem, Me.ViewToolStripMenuItem1, Me.EncodingToolStripMenuItem, Me.LanguageToolStripMenuItem, Me.SetToolStripMenuItem, Me.MacroToolStripMenuItem, Me.JavaScriptToolStripMenuItem, Me.PluginsToolStripMenuItem, Me.PluginToolStripMenuItem, Me.ServicesToolStripMenuItem, Me.WindowToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem1, Me.OpenToolStripMenuItem1, Me.ReloadToolStripMenuItem1, Me.MenuFileSave, Me.SaveAsToolStripMenuItem, Me.SaveACopyAsToolStripMenuItem, Me.SaveAllToolStripMenuItem, Me.RenameToolStripMenuItem1, Me.CloseToolStripMenuItem1, Me.CloseAllToolStripMenuItem, Me.CloseAllButActiveDocumentToolStripMenuItem, Me.DeleteFromDiskToolStripMenuItem, Me.ToolStripMenuItem20, Me.SessionToolStripMenuItem, Me.ToolStripSeparator7, Me.OpenFileOnlineToolStripMenuItem, Me.SaveOnlineToolStripMenuItem, Me.ToolStripMenuItem21, Me.ScreenCaptureToolStripMenuItem, Me.ToolStripMenuItem6, Me.AddCurrentDirectoryPathToFavoritesToolStripMenuItem, Me.FavoritesToolStripMenuItem, Me.ToolStripMenuItem13, Me.OpenWebPageToolStripMenuItem, Me.ToolStripMenuItem8, Me.FTPToolStripMenuItem1, Me.FileUploadMenu, Me.ToolStripMenuItem4, Me.RecentFilesToolStripMenuItem, Me.ReloadClosedTabToolStripMenuItem, Me.ToolStripMenuItem3, Me.EXITToolStripMenuItem1})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        resources.ApplyResources(Me.FileToolStripMenuItem1, "FileToolStripMenuItem1")
        '
        'NewToolStripMenuItem1
        '
        resources.ApplyResources(Me.NewToolStripMenuItem1, "NewToolStripMenuItem1")
        Me.NewToolStripMenuItem1.Name = "NewToolStripMenuItem1"
        '
        'OpenToolStripMenuItem1
        '
        resources.ApplyResources(Me.OpenToolStripMenuItem1, "OpenToolStripMenuItem1")
        Me.OpenToolStripMenuItem1.Name = "OpenToolStripMenuItem1"
        '
        'ReloadToolStripMenuItem1
        '
        Me.ReloadToolStripMenuItem1.Name = "ReloadToolStripMenuItem1"
        resources.ApplyResources(Me.ReloadToolStripMenuItem1, "ReloadToolStripMenuItem1")
        '
        'MenuFileSave
        '
        resources.ApplyResources(Me.MenuFileSave, "MenuFileSave")
        Me.MenuFileSave.Name = "MenuFileSave"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        resources.ApplyResources(Me.SaveAsToolStripMenuItem, "SaveAsToolStripMenuItem")
        '
        'SaveACopyAsToolStripMenuItem
        '
        Me.SaveACopyAsToolStripMenuItem.Name = "SaveACopyAsToolStripMenuItem"
        resources.ApplyResources(Me.SaveACopyAsToolStripMenuItem, "SaveACopyAsToolStripMenuItem")
        '
        'SaveAllToolStripMenuItem
        '
        resources.ApplyResources(Me.SaveAllToolStripMenuItem, "SaveAllToolStripMenuItem")
        Me.SaveAllToolStripMenuItem.Name = "SaveAllToolStripMenuItem"
        '
        'RenameToolStripMenuItem1
        '
        Me.RenameToolStripMenuItem1.Name = "RenameToolStripMenuItem1"
        resources.ApplyResources(Me.RenameToolStripMenuItem1, "RenameToolStripMenuItem1")
        '
        'CloseToolStripMenuItem1
        '
        resources.ApplyResources(Me.CloseToolStripMenuItem1, "CloseToolStripMenuItem1")
        Me.CloseToolStripMenuItem1.Name = "CloseToolStripMenuItem1"
        '
        'CloseAllToolStripMenuItem
        '
        resources.ApplyResources(Me.CloseAllToolStripMenuItem, "CloseAllToolStripMenuItem")
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        '
        'CloseAllButActiveDocumentToolStripMenuItem
        '
        Me.CloseAllButActiveDocumentToolStripMenuItem.Name = "CloseAllButActiveDocumentToolStripMenuItem"
        resources.ApplyResources(Me.CloseAllButActiveDocumentToolStripMenuItem, "CloseAllButActiveDocumentToolStripMenuItem")
        '
        'DeleteFromDiskToolStripMenuItem
        '
        Me.DeleteFromDiskToolStripMenuItem.Name = "DeleteFromDiskToolStripMenuItem"
        resources.ApplyResources(Me.DeleteFromDiskToolStripMenuItem, "DeleteFromDiskToolStripMenuItem")
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        resources.ApplyResources(Me.ToolStripMenuItem20, "ToolStripMenuItem20")
        '
        'SessionToolStripMenuItem
        '
        Me.SessionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveSessionToolStripMenuItem})
        resources.ApplyResources(Me.SessionToolStripMenuItem, "SessionToolStripMenuItem")
        Me.SessionToolStripMenuItem.Name = "SessionToolStripMenuItem"
        '
        'SaveSessionToolStripMenuItem
        '
        Me.SaveSessionToolStripMenuItem.Name = "SaveSessionToolStripMenuItem"
        resources.ApplyResources(Me.SaveSessionToolStripMenuItem, "SaveSessionToolStripMenuItem")
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'OpenFileOnlineToolStripMenuItem
        '
        Me.OpenFileOnlineToolStripMenuItem.Name = "OpenFileOnlineToolStripMenuItem"
        resources.ApplyResources(Me.OpenFileOnlineToolStripMenuItem, "OpenFileOnlineToolStripMenuItem")
        '
        'SaveOnlineToolStripMenuItem
        '
        Me.SaveOnlineToolStripMenuItem.Name = "SaveOnlineToolStripMenuItem"
        resources.ApplyResources(Me.SaveOnlineToolStripMenuItem, "SaveOnlineToolStripMenuItem")
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        resources.ApplyResources(Me.ToolStripMenuItem21, "ToolStripMenuItem21")
        '
        'ScreenCaptureToolStripMenuItem
        '
        Me.ScreenCaptureToolStripMenuItem.Name = "ScreenCaptureToolStripMenuItem"
        resources.ApplyResources(Me.ScreenCaptureToolStripMenuItem, "ScreenCaptureToolStripMenuItem")
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        '
        'AddCurrentDirectoryPathToFavoritesToolStripMenuItem
        '
        Me.AddCurrentDirectoryPathToFavoritesToolStripMenuItem.Name = "AddCurrentDirectoryPathToFavoritesToolStripMenuItem"
        resources.ApplyResources(Me.AddCurrentDirectoryPathToFavoritesToolStripMenuItem, "AddCurrentDirectoryPathToFavoritesToolStripMenuItem")
        '
        'FavoritesToolStripMenuItem
        '
        Me.FavoritesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToFavoritesToolStripMenuItem1})
        resources.ApplyResources(Me.FavoritesToolStripMenuItem, "FavoritesToolStripMenuItem")
        Me.FavoritesToolStripMenuItem.Name = "FavoritesToolStripMenuItem"
        '
        'AddToFavoritesToolStripMenuItem1
        '
        Me.AddToFavoritesToolStripMenuItem1.Name = "AddToFavoritesToolStripMenuItem1"
        resources.ApplyResources(Me.AddToFavoritesToolStripMenuItem1, "AddToFavoritesToolStripMenuItem1")
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        resources.ApplyResources(Me.ToolStripMenuItem13, "ToolStripMenuItem13")
        '
        'OpenWebPageToolStripMenuItem
        '
        Me.OpenWebPageToolStripMenuItem.Name = "OpenWebPageToolStripMenuItem"
        resources.ApplyResources(Me.OpenWebPageToolStripMenuItem, "OpenWebPageToolStripMenuItem")
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        resources.ApplyResources(Me.ToolStripMenuItem8, "ToolStripMenuItem8")
        '
        'FTPToolStripMenuItem1
        '
        Me.FTPToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SiteManagerToolStripMenuItem, Me.UploadToolStripMenuItem1})
        Me.FTPToolStripMenuItem1.Name = "FTPToolStripMenuItem1"
        resources.ApplyResources(Me.FTPToolStripMenuItem1, "FTPToolStripMenuItem1")
        '
        'SiteManagerToolStripMenuItem
        '
        Me.SiteManagerToolStripMenuItem.Name = "SiteManagerToolStripMenuItem"
        resources.ApplyResources(Me.SiteManagerToolStripMenuItem, "SiteManagerToolStripMenuItem")
        '
        'UploadToolStripMenuItem1
        '
        Me.UploadToolStripMenuItem1.Name = "UploadToolStripMenuItem1"
        resources.ApplyResources(Me.UploadToolStripMenuItem1, "UploadToolStripMenuItem1")
        '
        'FileUploadMenu
        '
        Me.FileUploadMenu.Name = "FileUploadMenu"
        resources.ApplyResources(Me.FileUploadMenu, "FileUploadMenu")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'RecentFilesToolStripMenuItem
        '
        Me.RecentFilesToolStripMenuItem.Name = "RecentFilesToolStripMenuItem"
        resources.ApplyResources(Me.RecentFilesToolStripMenuItem, "RecentFilesToolStripMenuItem")
        '
        'ReloadClosedTabToolStripMenuItem
        '
        Me.ReloadClosedTabToolStripMenuItem.Name = "ReloadClosedTabToolStripMenuItem"
        resources.ApplyResources(Me.ReloadClosedTabToolStripMenuItem, "ReloadClosedTabToolStripMenuItem")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'EXITToolStripMenuItem1
        '
        Me.EXITToolStripMenuItem1.Name = "EXITToolStripMenuItem1"
        resources.ApplyResources(Me.EXITToolStripMenuItem1, "EXITToolStripMenuItem1")
        '
        'EditToolStripMenuItem1
        '
        Me.EditToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripMenuItem2, Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.PasteToolStripMenuItem1, Me.DeleteToolStripMenuItem2, Me.SelectAllToolStripMenuItem1, Me.ClipboardHistoryToolStripMenuItem, Me.ToolStripMenuItem1, Me.DeleteRightWardToolStripMenuItem, Me.DeleteLeftWordToolStripMenuItem, Me.RemoveBlankLinesToolStripMenuItem, Me.ToolStripMenuDeleteDuplicateLines, Me.DeleteAllTextToolStripMenuItem, Me.ToolStripMenuItem24, Me.CopyToClipboardToolStripMenuItem, Me.ConvertCaseToToolStripMenuItem1, Me.LineOperationsToolStripMenuItem, Me.StringToolStripMenuItem, Me.CommentUncommentToolStripMenuItem, Me.BlankOperationsToolStripMenuItem, Me.ToolStripMenuItem25, Me.HTMLToPHPToolStripMenuItem, Me.MySQLToMySQLiToolStripMenuItem, Me.ToolStripMenuItem5, Me.IndentToolStripMenuItem1, Me.ReindentCodeToolStripMenuItem})
        Me.EditToolStripMenuItem1.Name = "EditToolStripMenuItem1"
        resources.ApplyResources(Me.EditToolStripMenuItem1, "EditToolStripMenuItem1")
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        resources.ApplyResources(Me.UndoToolStripMenuItem, "UndoToolStripMenuItem")
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        resources.ApplyResources(Me.RedoToolStripMenuItem, "RedoToolStripMenuItem")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        resources.ApplyResources(Me.CutToolStripMenuItem1, "CutToolStripMenuItem1")
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        resources.ApplyResources(Me.CopyToolStripMenuItem1, "CopyToolStripMenuItem1")
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        resources.ApplyResources(Me.PasteToolStripMenuItem1, "PasteToolStripMenuItem1")
        '
        'DeleteToolStripMenuItem2
        '
        Me.DeleteToolStripMenuItem2.Name = "DeleteToolStripMenuItem2"
        resources.ApplyResources(Me.DeleteToolStripMenuItem2, "DeleteToolStripMenuItem2")
        '
        'SelectAllToolStripMenuItem1
        '
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        resources.ApplyResources(Me.SelectAllToolStripMenuItem1, "SelectAllToolStripMenuItem1")
        '
        'ClipboardHistoryToolStripMenuItem
        '
        resources.ApplyResources(Me.ClipboardHistoryToolStripMenuItem, "ClipboardHistoryToolStripMenuItem")
        Me.ClipboardHistoryToolStripMenuItem.Name = "ClipboardHistoryToolStripMenuItem"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'DeleteRightWardToolStripMenuItem
        '
        Me.DeleteRightWardToolStripMenuItem.Name = "DeleteRightWardToolStripMenuItem"
        resources.ApplyResources(Me.DeleteRightWardToolStripMenuItem, "DeleteRightWardToolStripMenuItem")
        '
        'DeleteLeftWordToolStripMenuItem
        '
        Me.DeleteLeftWordToolStripMenuItem.Name = "DeleteLeftWordToolStripMenuItem"
        resources.ApplyResources(Me.DeleteLeftWordToolStripMenuItem, "DeleteLeftWordToolStripMenuItem")
        '
        'RemoveBlankLinesToolStripMenuItem
        '
        Me.RemoveBlankLinesToolStripMenuItem.Name = "RemoveBlankLinesToolStripMenuItem"
        resources.ApplyResources(Me.RemoveBlankLinesToolStripMenuItem, "RemoveBlankLinesToolStripMenuItem")
        '
        'ToolStripMenuDeleteDuplicateLines
        '
        Me.ToolStripMenuDeleteDuplicateLines.Name = "ToolStripMenuDeleteDuplicateLines"
        resources.ApplyResources(Me.ToolStripMenuDeleteDuplicateLines, "ToolStripMenuDeleteDuplicateLines")
        '
        'DeleteAllTextToolStripMenuItem
        '
        Me.DeleteAllTextToolStripMenuItem.Name = "DeleteAllTextToolStripMenuItem"
        resources.ApplyResources(Me.DeleteAllTextToolStripMenuItem, "DeleteAllTextToolStripMenuItem")
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        resources.ApplyResources(Me.ToolStripMenuItem24, "ToolStripMenuItem24")
        '
        'CopyToClipboardToolStripMenuItem
        '
        Me.CopyToClipboardToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentFilenameToClipboardToolStripMenu, Me.CurrentDirectoryPathToClipboardToolStripMenuItem, Me.CurrentFullFilePathToClipboardToolStripMenuItem})
        Me.CopyToClipboardToolStripMenuItem.Name = "CopyToClipboardToolStripMenuItem"
        resources.ApplyResources(Me.CopyToClipboardToolStripMenuItem, "CopyToClipboardToolStripMenuItem")
        '
        'CurrentFilenameToClipboardToolStripMenu
        '
        Me.CurrentFilenameToClipboardToolStripMenu.Name = "CurrentFilenameToClipboardToolStripMenu"
        resources.ApplyResources(Me.CurrentFilenameToClipboardToolStripMenu, "CurrentFilenameToClipboardToolStripMenu")
        '
        'CurrentDirectoryPathToClipboardToolStripMenuItem
        '
        Me.CurrentDirectoryPathToClipboardToolStripMenuItem.Name = "CurrentDirectoryPathToClipboardToolStripMenuItem"
        resources.ApplyResources(Me.CurrentDirectoryPathToClipboardToolStripMenuItem, "CurrentDirectoryPathToClipboardToolStripMenuItem")
        '
        'CurrentFullFilePathToClipboardToolStripMenuItem
        '
        Me.CurrentFullFilePathToClipboardToolStripMenuItem.Name = "CurrentFullFilePathToClipboardToolStripMenuItem"
        resources.ApplyResources(Me.CurrentFullFilePathToClipboardToolStripMenuItem, "CurrentFullFilePathToClipboardToolStripMenuItem")
        '
        'ConvertCaseToToolStripMenuItem1
        '
        Me.ConvertCaseToToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UPPERCASEToolStripMenuItem1, Me.LowercaseToolStripMenuItem1, Me.UcwordsToolStripMenuItem, Me.UcwordsRemoveSpacesToolStripMenuItem})
        Me.ConvertCaseToToolStripMenuItem1.Name = "ConvertCaseToToolStripMenuItem1"
        resources.ApplyResources(Me.ConvertCaseToToolStripMenuItem1, "ConvertCaseToToolStripMenuItem1")
        '
        'UPPERCASEToolStripMenuItem1
        '
        Me.UPPERCASEToolStripMenuItem1.Name = "UPPERCASEToolStripMenuItem1"
        resources.ApplyResources(Me.UPPERCASEToolStripMenuItem1, "UPPERCASEToolStripMenuItem1")
        '
        'LowercaseToolStripMenuItem1
        '
        Me.LowercaseToolStripMenuItem1.Name = "LowercaseToolStripMenuItem1"
        resources.ApplyResources(Me.LowercaseToolStripMenuItem1, "LowercaseToolStripMenuItem1")
        '
        'UcwordsToolStripMenuItem
        '
        Me.UcwordsToolStripMenuItem.Name = "UcwordsToolStripMenuItem"
        resources.ApplyResources(Me.UcwordsToolStripMenuItem, "UcwordsToolStripMenuItem")
        '
        'UcwordsRemoveSpacesToolStripMenuItem
        '
        Me.UcwordsRemoveSpacesToolStripMenuItem.Name = "UcwordsRemoveSpacesToolStripMenuItem"
        resources.ApplyResources(Me.UcwordsRemoveSpacesToolStripMenuItem, "UcwordsRemoveSpacesToolStripMenuItem")
        '
        'LineOperationsToolStripMenuItem
        '
        Me.LineOperationsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteCurrentLineToolStripMenuItem, Me.DuplicateCurrentLineToolStripMenuItem, Me.LineSplitToolStripMenuItem, Me.LinesJoinToolStripMenuItem, Me.MoveUpCurrentLineToolStripMenuItem, Me.MoveDownCurrentLineToolStripMenuItem})
        Me.LineOperationsToolStripMenuItem.Name = "LineOperationsToolStripMenuItem"
        resources.ApplyResources(Me.LineOperationsToolStripMenuItem, "LineOperationsToolStripMenuItem")
        '
        'DeleteCurrentLineToolStripMenuItem
        '
        Me.DeleteCurrentLineToolStripMenuItem.Name = "DeleteCurrentLineToolStripMenuItem"
        resources.ApplyResources(Me.DeleteCurrentLineToolStripMenuItem, "DeleteCurrentLineToolStripMenuItem")
        '
        'DuplicateCurrentLineToolStripMenuItem
        '
        Me.DuplicateCurrentLineToolStripMenuItem.Name = "DuplicateCurrentLineToolStripMenuItem"
        resources.ApplyResources(Me.DuplicateCurrentLineToolStripMenuItem, "DuplicateCurrentLineToolStripMenuItem")
        '
        'LineSplitToolStripMenuItem
        '
        Me.LineSplitToolStripMenuItem.Name = "LineSplitToolStripMenuItem"
        resources.ApplyResources(Me.LineSplitToolStripMenuItem, "LineSplitToolStripMenuItem")
        '
        'LinesJoinToolStripMenuItem
        '
        Me.LinesJoinToolStripMenuItem.Name = "LinesJoinToolStripMenuItem"
        resources.ApplyResources(Me.LinesJoinToolStripMenuItem, "LinesJoinToolStripMenuItem")
        '
        'MoveUpCurrentLineToolStripMenuItem
        '
        Me.MoveUpCurrentLineToolStripMenuItem.Name = "MoveUpCurrentLineToolStripMenuItem"
        resources.ApplyResources(Me.MoveUpCurrentLineToolStripMenuItem, "MoveUpCurrentLineToolStripMenuItem")
        '
        'MoveDownCurrentLineToolStripMenuItem
        '
        Me.MoveDownCurrentLineToolStripMenuItem.Name = "MoveDownCurrentLineToolStripMenuItem"
        resources.ApplyResources(Me.MoveDownCurrentLineToolStripMenuItem, "MoveDownCurrentLineToolStripMenuItem")
        '
        'StringToolStripMenuItem
        '
        Me.StringToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StripHTMLTagesToolStripMenuItem, Me.ReverseTextToolStripMenuItem, Me.MD5ToolStripMenuItem, Me.SortToolStripMenuItem})
        Me.StringToolStripMenuItem.Name = "StringToolStripMenuItem"
        resources.ApplyResources(Me.StringToolStripMenuItem, "StringToolStripMenuItem")
        '
        'StripHTMLTagesToolStripMenuItem
        '
        Me.StripHTMLTagesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StripHTMLTagsToolStripMenuItem, Me.StripJavaScriptTagsToolStripMenuItem, Me.StripHTMLJavaScriptTagsToolStripMenuItem, Me.StripSpecifyTagToolStripMenuItem})
        Me.StripHTMLTagesToolStripMenuItem.Name = "StripHTMLTagesToolStripMenuItem"
        resources.ApplyResources(Me.StripHTMLTagesToolStripMenuItem, "StripHTMLTagesToolStripMenuItem")
        '
        'StripHTMLTagsToolStripMenuItem
        '
        Me.StripHTMLTagsToolStripMenuItem.Name = "StripHTMLTagsToolStripMenuItem"
        resources.ApplyResources(Me.StripHTMLTagsToolStripMenuItem, "StripHTMLTagsToolStripMenuItem")
        '
        'StripJavaScriptTagsToolStripMenuItem
        '
        Me.StripJavaScriptTagsToolStripMenuItem.Name = "StripJavaScriptTagsToolStripMenuItem"
        resources.ApplyResources(Me.StripJavaScriptTagsToolStripMenuItem, "StripJavaScriptTagsToolStripMenuItem")
        '
        'StripHTMLJavaScriptTagsToolStripMenuItem
        '
        Me.StripHTMLJavaScriptTagsToolStripMenuItem.Name = "StripHTMLJavaScriptTagsToolStripMenuItem"
        resources.ApplyResources(Me.StripHTMLJavaScriptTagsToolStripMenuItem, "StripHTMLJavaScriptTagsToolStripMenuItem")
        '
        'StripSpecifyTagToolStripMenuItem
        '
        Me.StripSpecifyTagToolStripMenuItem.Name = "StripSpecifyTagToolStripMenuItem"
        resources.ApplyResources(Me.StripSpecifyTagToolStripMenuItem, "StripSpecifyTagToolStripMenuItem")
        '
        'ReverseTextToolStripMenuItem
        '
        Me.ReverseTextToolStripMenuItem.Name = "ReverseTextToolStripMenuItem"
        resources.ApplyResources(Me.ReverseTextToolStripMenuItem, "ReverseTextToolStripMenuItem")
        '
        'MD5ToolStripMenuItem
        '
        Me.MD5ToolStripMenuItem.Name = "MD5ToolStripMenuItem"
        resources.ApplyResources(Me.MD5ToolStripMenuItem, "MD5ToolStripMenuItem")
        '
        'SortToolStripMenuItem
        '
        Me.SortToolStripMenuItem.Name = "SortToolStripMenuItem"
        resources.ApplyResources(Me.SortToolStripMenuItem, "SortToolStripMenuItem")
        '
        'CommentUncommentToolStripMenuItem
        '
        Me.CommentUncommentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlockCommentToolStripMenuItem, Me.BlockUncommentToolStripMenuItem, Me.StreamCommentToolStripMenuItem})
        Me.CommentUncommentToolStripMenuItem.Name = "CommentUncommentToolStripMenuItem"
        resources.ApplyResources(Me.CommentUncommentToolStripMenuItem, "CommentUncommentToolStripMenuItem")
        '
        'BlockCommentToolStripMenuItem
        '
        Me.BlockCommentToolStripMenuItem.Name = "BlockCommentToolStripMenuItem"
        resources.ApplyResources(Me.BlockCommentToolStripMenuItem, "BlockCommentToolStripMenuItem")
        '
        'BlockUncommentToolStripMenuItem
        '
        Me.BlockUncommentToolStripMenuItem.Name = "BlockUncommentToolStripMenuItem"
        resources.ApplyResources(Me.BlockUncommentToolStripMenuItem, "BlockUncommentToolStripMenuItem")
        '
        'StreamCommentToolStripMenuItem
        '
        Me.StreamCommentToolStripMenuItem.Name = "StreamCommentToolStripMenuItem"
        resources.ApplyResources(Me.StreamCommentToolStripMenuItem, "StreamCommentToolStripMenuItem")
        '
        'BlankOperationsToolStripMenuItem
        '
        Me.BlankOperationsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TabToSpaceToolStripMenuItem, Me.SpaceToTabToolStripMenuItem})
        Me.BlankOperationsToolStripMenuItem.Name = "BlankOperationsToolStripMenuItem"
        resources.ApplyResources(Me.BlankOperationsToolStripMenuItem, "BlankOperationsToolStripMenuItem")
        '
        'TabToSpaceToolStripMenuItem
        '
        Me.TabToSpaceToolStripMenuItem.Name = "TabToSpaceToolStripMenuItem"
        resources.ApplyResources(Me.TabToSpaceToolStripMenuItem, "TabToSpaceToolStripMenuItem")
        '
        'SpaceToTabToolStripMenuItem
        '
        Me.SpaceToTabToolStripMenuItem.Name = "SpaceToTabToolStripMenuItem"
        resources.ApplyResources(Me.SpaceToTabToolStripMenuItem, "SpaceToTabToolStripMenuItem")
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        resources.ApplyResources(Me.ToolStripMenuItem25, "ToolStripMenuItem25")
        '
        'HTMLToPHPToolStripMenuItem
        '
        Me.HTMLToPHPToolStripMenuItem.Name = "HTMLToPHPToolStripMenuItem"
        resources.ApplyResources(Me.HTMLToPHPToolStripMenuItem, "HTMLToPHPToolStripMenuItem")
        '
        'MySQLToMySQLiToolStripMenuItem
        '
        Me.MySQLToMySQLiToolStripMenuItem.Name = "MySQLToMySQLiToolStripMenuItem"
        resources.ApplyResources(Me.MySQLToMySQLiToolStripMenuItem, "MySQLToMySQLiToolStripMenuItem")
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        '
        'IndentToolStripMenuItem1
        '
        Me.IndentToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IncreaseLineIndentToolStripMenuItem1, Me.DecreaseLineIndentToolStripMenuItem1})
        Me.IndentToolStripMenuItem1.Name = "IndentToolStripMenuItem1"
        resources.ApplyResources(Me.IndentToolStripMenuItem1, "IndentToolStripMenuItem1")
        '
        'IncreaseLineIndentToolStripMenuItem1
        '
        Me.IncreaseLineIndentToolStripMenuItem1.Name = "IncreaseLineIndentToolStripMenuItem1"
        resources.ApplyResources(Me.IncreaseLineIndentToolStripMenuItem1, "IncreaseLineIndentToolStripMenuItem1")
        '
        'DecreaseLineIndentToolStripMenuItem1
        '
        Me.DecreaseLineIndentToolStripMenuItem1.Name = "DecreaseLineIndentToolStripMenuItem1"
        resources.ApplyResources(Me.DecreaseLineIndentToolStripMenuItem1, "DecreaseLineIndentToolStripMenuItem1")
        '
        'ReindentCodeToolStripMenuItem
        '
        Me.ReindentCodeToolStripMenuItem.Name = "ReindentCodeToolStripMenuItem"
        resources.ApplyResources(Me.ReindentCodeToolStripMenuItem, "ReindentCodeToolStripMenuItem")
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FindToolStripMenuItem, Me.ReplaceToolStripMenuItem, Me.FindNextToolStripMenuItem, Me.FindPreviousToolStripMenuItem, Me.FindNextPasteToolStripMenuItem, Me.FindPreviousAndPasteToolStripMenuItem, Me.GotoLineToolStripMenuItem, Me.GotoMatchingBraceToolStripMenuItem, Me.GotoMatchingLineToolStripMenuItem, Me.ToolStripMenuItem7, Me.SearchReplaceInFilesToolStripMenuItem, Me.ToolStripMenuItem29, Me.BookmarkToolStripMenuItem})
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        resources.ApplyResources(Me.SearchToolStripMenuItem, "SearchToolStripMenuItem")
        '
        'FindToolStripMenuItem
        '
        resources.ApplyResources(Me.FindToolStripMenuItem, "FindToolStripMenuItem")
        Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
        '
        'ReplaceToolStripMenuItem
        '
        resources.ApplyResources(Me.ReplaceToolStripMenuItem, "ReplaceToolStripMenuItem")
        Me.ReplaceToolStripMenuItem.Name = "ReplaceToolStripMenuItem"
        '
        'FindNextToolStripMenuItem
        '
        Me.FindNextToolStripMenuItem.Name = "FindNextToolStripMenuItem"
        resources.ApplyResources(Me.FindNextToolStripMenuItem, "FindNextToolStripMenuItem")
        '
        'FindPreviousToolStripMenuItem
        '
        Me.FindPreviousToolStripMenuItem.Name = "FindPreviousToolStripMenuItem"
        resources.ApplyResources(Me.FindPreviousToolStripMenuItem, "FindPreviousToolStripMenuItem")
        '
        'FindNextPasteToolStripMenuItem
        '
        Me.FindNextPasteToolStripMenuItem.Name = "FindNextPasteToolStripMenuItem"
        resources.ApplyResources(Me.FindNextPasteToolStripMenuItem, "FindNextPasteToolStripMenuItem")
        '
        'FindPreviousAndPasteToolStripMenuItem
        '
        Me.FindPreviousAndPasteToolStripMenuItem.Name = "FindPreviousAndPasteToolStripMenuItem"
        resources.ApplyResources(Me.FindPreviousAndPasteToolStripMenuItem, "FindPreviousAndPasteToolStripMenuItem")
        '
        'GotoLineToolStripMenuItem
        '
        Me.GotoLineToolStripMenuItem.Name = "GotoLineToolStripMenuItem"
        resources.ApplyResources(Me.GotoLineToolStripMenuItem, "GotoLineToolStripMenuItem")
        '
        'GotoMatchingBraceToolStripMenuItem
        '
        Me.GotoMatchingBraceToolStripMenuItem.Name = "GotoMatchingBraceToolStripMenuItem"
        resources.ApplyResources(Me.GotoMatchingBraceToolStripMenuItem, "GotoMatchingBraceToolStripMenuItem")
        '
        'GotoMatchingLineToolStripMenuItem
        '
        Me.GotoMatchingLineToolStripMenuItem.Name = "GotoMatchingLineToolStripMenuItem"
        resources.ApplyResources(Me.GotoMatchingLineToolStripMenuItem, "GotoMatchingLineToolStripMenuItem")
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        '
        'SearchReplaceInFilesToolStripMenuItem
        '
        resources.ApplyResources(Me.SearchReplaceInFilesToolStripMenuItem, "SearchReplaceInFilesToolStripMenuItem")
        Me.SearchReplaceInFilesToolStripMenuItem.Name = "SearchReplaceInFilesToolStripMenuItem"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        resources.ApplyResources(Me.ToolStripMenuItem29, "ToolStripMenuItem29")
        '
        'BookmarkToolStripMenuItem
        '
        Me.BookmarkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToggleBookmarkToolStripMenuItem1, Me.NextBookmarkToolStripMenuItem1, Me.PreviousBookmarkToolStripMenuItem, Me.ClearAllBookmarksToolStripMenuItem1, Me.CutBookmarkedLinesToolStripMenuItem1, Me.CopyBookmarkedLinesToolStripMenuItem1, Me.DeleteBookmarkedLinesToolStripMenuItem1, Me.DeleteUnmarkedLinesToolStripMenuItem, Me.InverseBookmarkToolStripMenuItem})
        Me.BookmarkToolStripMenuItem.Name = "BookmarkToolStripMenuItem"
        resources.ApplyResources(Me.BookmarkToolStripMenuItem, "BookmarkToolStripMenuItem")
        '
        'ToggleBookmarkToolStripMenuItem1
        '
        Me.ToggleBookmarkToolStripMenuItem1.Name = "ToggleBookmarkToolStripMenuItem1"
        resources.ApplyResources(Me.ToggleBookmarkToolStripMenuItem1, "ToggleBookmarkToolStripMenuItem1")
        '
        'NextBookmarkToolStripMenuItem1
        '
        Me.NextBookmarkToolStripMenuItem1.Name = "NextBookmarkToolStripMenuItem1"
        resources.ApplyResources(Me.NextBookmarkToolStripMenuItem1, "NextBookmarkToolStripMenuItem1")
        '
        'PreviousBookmarkToolStripMenuItem
        '
        Me.PreviousBookmarkToolStripMenuItem.Name = "PreviousBookmarkToolStripMenuItem"
        resources.ApplyResources(Me.PreviousBookmarkToolStripMenuItem, "PreviousBookmarkToolStripMenuItem")
        '
        'ClearAllBookmarksToolStripMenuItem1
        '
        Me.ClearAllBookmarksToolStripMenuItem1.Name = "ClearAllBookmarksToolStripMenuItem1"
        resources.ApplyResources(Me.ClearAllBookmarksToolStripMenuItem1, "ClearAllBookmarksToolStripMenuItem1")
        '
        'CutBookmarkedLinesToolStripMenuItem1
        '
        Me.CutBookmarkedLinesToolStripMenuItem1.Name = "CutBookmarkedLinesToolStripMenuItem1"
        resources.ApplyResources(Me.CutBookmarkedLinesToolStripMenuItem1, "CutBookmarkedLinesToolStripMenuItem1")
        '
        'CopyBookmarkedLinesToolStripMenuItem1
        '
        Me.CopyBookmarkedLinesToolStripMenuItem1.Name = "CopyBookmarkedLinesToolStripMenuItem1"
        resources.ApplyResources(Me.CopyBookmarkedLinesToolStripMenuItem1, "CopyBookmarkedLinesToolStripMenuItem1")
        '
        'DeleteBookmarkedLinesToolStripMenuItem1
        '
        Me.DeleteBookmarkedLinesToolStripMenuItem1.Name = "DeleteBookmarkedLinesToolStripMenuItem1"
        resources.ApplyResources(Me.DeleteBookmarkedLinesToolStripMenuItem1, "DeleteBookmarkedLinesToolStripMenuItem1")
        '
        'DeleteUnmarkedLinesToolStripMenuItem
        '
        Me.DeleteUnmarkedLinesToolStripMenuItem.Name = "DeleteUnmarkedLinesToolStripMenuItem"
        resources.ApplyResources(Me.DeleteUnmarkedLinesToolStripMenuItem, "DeleteUnmarkedLinesToolStripMenuItem")
        '
        'InverseBookmarkToolStripMenuItem
        '
        Me.InverseBookmarkToolStripMenuItem.Name = "InverseBookmarkToolStripMenuItem"
        resources.ApplyResources(Me.InverseBookmarkToolStripMenuItem, "InverseBookmarkToolStripMenuItem")
        '
        'ViewToolStripMenuItem1
        '
        Me.ViewToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlwaysOnTopToolStripMenuItem, Me.FullScreenToolStripMenuItem, Me.ToggleFullScreenToolStripMenuItem, Me.ToolStripMenuItem9, Me.ZoomToolStripMenuItem, Me.ToolStripMenuItem11, Me.FoldAllToolStripMenuItem, Me.UnfoldAllToolStripMenuItem, Me.ToolStripMenuItem10, Me.WordWrapToolStripMenuItem})
        Me.ViewToolStripMenuItem1.Name = "ViewToolStripMenuItem1"
        resources.ApplyResources(Me.ViewToolStripMenuItem1, "ViewToolStripMenuItem1")
        '
        'AlwaysOnTopToolStripMenuItem
        '
        Me.AlwaysOnTopToolStripMenuItem.Name = "AlwaysOnTopToolStripMenuItem"
        resources.ApplyResources(Me.AlwaysOnTopToolStripMenuItem, "AlwaysOnTopToolStripMenuItem")
        '
        'FullScreenToolStripMenuItem
        '
        Me.FullScreenToolStripMenuItem.Name = "FullScreenToolStripMenuItem"
        resources.ApplyResources(Me.FullScreenToolStripMenuItem, "FullScreenToolStripMenuItem")
        '
        'ToggleFullScreenToolStripMenuItem
        '
        Me.ToggleFullScreenToolStripMenuItem.Name = "ToggleFullScreenToolStripMenuItem"
        resources.ApplyResources(Me.ToggleFullScreenToolStripMenuItem, "ToggleFullScreenToolStripMenuItem")
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        resources.ApplyResources(Me.ToolStripMenuItem9, "ToolStripMenuItem9")
        '
        'ZoomToolStripMenuItem
        '
        Me.ZoomToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZoomInToolStripMenuItem, Me.ZoomOutToolStripMenuItem, Me.RestoreDefaultZoomToolStripMenuItem})
        Me.ZoomToolStripMenuItem.Name = "ZoomToolStripMenuItem"
        resources.ApplyResources(Me.ZoomToolStripMenuItem, "ZoomToolStripMenuItem")
        '
        'ZoomInToolStripMenuItem
        '
        Me.ZoomInToolStripMenuItem.Name = "ZoomInToolStripMenuItem"
        resources.ApplyResources(Me.ZoomInToolStripMenuItem, "ZoomInToolStripMenuItem")
        '
        'ZoomOutToolStripMenuItem
        '
        Me.ZoomOutToolStripMenuItem.Name = "ZoomOutToolStripMenuItem"
        resources.ApplyResources(Me.ZoomOutToolStripMenuItem, "ZoomOutToolStripMenuItem")
        '
        'RestoreDefaultZoomToolStripMenuItem
        '
        Me.RestoreDefaultZoomToolStripMenuItem.Name = "RestoreDefaultZoomToolStripMenuItem"
        resources.ApplyResources(Me.RestoreDefaultZoomToolStripMenuItem, "RestoreDefaultZoomToolStripMenuItem")
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        resources.ApplyResources(Me.ToolStripMenuItem11, "ToolStripMenuItem11")
        '
        'FoldAllToolStripMenuItem
        '
        Me.FoldAllToolStripMenuItem.Name = "FoldAllToolStripMenuItem"
        resources.ApplyResources(Me.FoldAllToolStripMenuItem, "FoldAllToolStripMenuItem")
        '
        'UnfoldAllToolStripMenuItem
        '
        Me.UnfoldAllToolStripMenuItem.Name = "UnfoldAllToolStripMenuItem"
        resources.ApplyResources(Me.UnfoldAllToolStripMenuItem, "UnfoldAllToolStripMenuItem")
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        resources.ApplyResources(Me.ToolStripMenuItem10, "ToolStripMenuItem10")
        '
        'WordWrapToolStripMenuItem
        '
        Me.WordWrapToolStripMenuItem.Name = "WordWrapToolStripMenuItem"
        resources.ApplyResources(Me.WordWrapToolStripMenuItem, "WordWrapToolStripMenuItem")
        '
        'EncodingToolStripMenuItem
        '
        Me.EncodingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ANSIToolStripMenuItem, Me.UTF8ToolStripMenuItem, Me.UTF8WithoutDOMToolStripMenuItem, Me.UCSBIGToolStripMenuItem, Me.UCSLittleToolStripMenuItem, Me.ToolStripMenuItem18, Me.ConvertAllOpenFilesToUTF8WithoutBOMToolStripMenuItem})
        Me.EncodingToolStripMenuItem.Name = "EncodingToolStripMenuItem"
        resources.ApplyResources(Me.EncodingToolStripMenuItem, "EncodingToolStripMenuItem")
        '
        'ANSIToolStripMenuItem
        '
        Me.ANSIToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ANSIToolStripMenuItem, "ANSIToolStripMenuItem")
        Me.ANSIToolStripMenuItem.Name = "ANSIToolStripMenuItem"
        '
        'UTF8ToolStripMenuItem
        '
        Me.UTF8ToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.UTF8ToolStripMenuItem, "UTF8ToolStripMenuItem")
        Me.UTF8ToolStripMenuItem.Name = "UTF8ToolStripMenuItem"
        '
        'UTF8WithoutDOMToolStripMenuItem
        '
        Me.UTF8WithoutDOMToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.UTF8WithoutDOMToolStripMenuItem, "UTF8WithoutDOMToolStripMenuItem")
        Me.UTF8WithoutDOMToolStripMenuItem.Name = "UTF8WithoutDOMToolStripMenuItem"
        '
        'UCSBIGToolStripMenuItem
        '
        Me.UCSBIGToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.UCSBIGToolStripMenuItem, "UCSBIGToolStripMenuItem")
        Me.UCSBIGToolStripMenuItem.Name = "UCSBIGToolStripMenuItem"
        '
        'UCSLittleToolStripMenuItem
        '
        Me.UCSLittleToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.UCSLittleToolStripMenuItem, "UCSLittleToolStripMenuItem")
        Me.UCSLittleToolStripMenuItem.Name = "UCSLittleToolStripMenuItem"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        resources.ApplyResources(Me.ToolStripMenuItem18, "ToolStripMenuItem18")
        '
        'ConvertAllOpenFilesToUTF8WithoutBOMToolStripMenuItem
        '
        Me.ConvertAllOpenFilesToUTF8WithoutBOMToolStripMenuItem.Name = "ConvertAllOpenFilesToUTF8WithoutBOMToolStripMenuItem"
        resources.ApplyResources(Me.ConvertAllOpenFilesToUTF8WithoutBOMToolStripMenuItem, "ConvertAllOpenFilesToUTF8WithoutBOMToolStripMenuItem")
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CToolStripMenuItem, Me.CSSToolStripMenuItem, Me.HTMLToolStripMenuItem, Me.NormalTextToolStripMenuItem, Me.PHPToolStripMenuItem})
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        resources.ApplyResources(Me.LanguageToolStripMenuItem, "LanguageToolStripMenuItem")
        '
        'CToolStripMenuItem
        '
        Me.CToolStripMenuItem.Name = "CToolStripMenuItem"
        resources.ApplyResources(Me.CToolStripMenuItem, "CToolStripMenuItem")
        '
        'CSSToolStripMenuItem
        '
        Me.CSSToolStripMenuItem.Name = "CSSToolStripMenuItem"
        resources.ApplyResources(Me.CSSToolStripMenuItem, "CSSToolStripMenuItem")
        '
        'HTMLToolStripMenuItem
        '
        Me.HTMLToolStripMenuItem.Name = "HTMLToolStripMenuItem"
        resources.ApplyResources(Me.HTMLToolStripMenuItem, "HTMLToolStripMenuItem")
        '
        'NormalTextToolStripMenuItem
        '
        Me.NormalTextToolStripMenuItem.Name = "NormalTextToolStripMenuItem"
        resources.ApplyResources(Me.NormalTextToolStripMenuItem, "NormalTextToolStripMenuItem")
        '
        'PHPToolStripMenuItem
        '
        Me.PHPToolStripMenuItem.Name = "PHPToolStripMenuItem"
        resources.ApplyResources(Me.PHPToolStripMenuItem, "PHPToolStripMenuItem")
        '
        'SetToolStripMenuItem
        '
        Me.SetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreferencesToolStripMenuItem, Me.StyleToolStripMenuItem})
        Me.SetToolStripMenuItem.Name = "SetToolStripMenuItem"
        resources.ApplyResources(Me.SetToolStripMenuItem, "SetToolStripMenuItem")
        '
        'PreferencesToolStripMenuItem
        '
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        resources.ApplyResources(Me.PreferencesToolStripMenuItem, "PreferencesToolStripMenuItem")
        '
        'StyleToolStripMenuItem
        '
        Me.StyleToolStripMenuItem.Name = "StyleToolStripMenuItem"
        resources.ApplyResources(Me.StyleToolStripMenuItem, "StyleToolStripMenuItem")
        '
        'MacroToolStripMenuItem
        '
        Me.MacroToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartRecordingToolStripMenuItem, Me.StopRecordingToolStripMenuItem, Me.ContinueRecordingToolStripMenuItem, Me.PlaybackToolStripMenuItem})
        Me.MacroToolStripMenuItem.Name = "MacroToolStripMenuItem"
        resources.ApplyResources(Me.MacroToolStripMenuItem, "MacroToolStripMenuItem")
        '
        'StartRecordingToolStripMenuItem
        '
        Me.StartRecordingToolStripMenuItem.Name = "StartRecordingToolStripMenuItem"
        resources.ApplyResources(Me.StartRecordingToolStripMenuItem, "StartRecordingToolStripMenuItem")
        '
        'StopRecordingToolStripMenuItem
        '
        resources.ApplyResources(Me.StopRecordingToolStripMenuItem, "StopRecordingToolStripMenuItem")
        Me.StopRecordingToolStripMenuItem.Name = "StopRecordingToolStripMenuItem"
        '
        'ContinueRecordingToolStripMenuItem
        '
        resources.ApplyResources(Me.ContinueRecordingToolStripMenuItem, "ContinueRecordingToolStripMenuItem")
        Me.ContinueRecordingToolStripMenuItem.Name = "ContinueRecordingToolStripMenuItem"
        '
        'PlaybackToolStripMenuItem
        '
        resources.ApplyResources(Me.PlaybackToolStripMenuItem, "PlaybackToolStripMenuItem")
        Me.PlaybackToolStripMenuItem.Name = "PlaybackToolStripMenuItem"
        '
        'JavaScriptToolStripMenuItem
        '
        Me.JavaScriptToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JavaScriptToolStripMenuItem1, Me.JQueryMobileToolStripMenuItem, Me.CToolStripMenuItem1, Me.PHPToolStripMenuItem1})
        Me.JavaScriptToolStripMenuItem.Name = "JavaScriptToolStripMenuItem"
        resources.ApplyResources(Me.JavaScriptToolStripMenuItem, "JavaScriptToolStripMenuItem")
        '
        'JavaScriptToolStripMenuItem1
        '
        Me.JavaScriptToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FadingSlideShowToolStripMenuItem1, Me.FadingSlideShowWithArrowsToolStripMenuItem1, Me.CoinSliderToolStripMenuItem, Me.BsSliderToolStripMenuItem})
        Me.JavaScriptToolStripMenuItem1.Name = "JavaScriptToolStripMenuItem1"
        resources.ApplyResources(Me.JavaScriptToolStripMenuItem1, "JavaScriptToolStripMenuItem1")
        '
        'FadingSlideShowToolStripMenuItem1
        '
        Me.FadingSlideShowToolStripMenuItem1.Name = "FadingSlideShowToolStripMenuItem1"
        resources.ApplyResources(Me.FadingSlideShowToolStripMenuItem1, "FadingSlideShowToolStripMenuItem1")
        '
        'FadingSlideShowWithArrowsToolStripMenuItem1
        '
        Me.FadingSlideShowWithArrowsToolStripMenuItem1.Name = "FadingSlideShowWithArrowsToolStripMenuItem1"
        resources.ApplyResources(Me.FadingSlideShowWithArrowsToolStripMenuItem1, "FadingSlideShowWithArrowsToolStripMenuItem1")
        '
        'CoinSliderToolStripMenuItem
        '
        Me.CoinSliderToolStripMenuItem.Name = "CoinSliderToolStripMenuItem"
        resources.ApplyResources(Me.CoinSliderToolStripMenuItem, "CoinSliderToolStripMenuItem")
        '
        'BsSliderToolStripMenuItem
        '
        Me.BsSliderToolStripMenuItem.Name = "BsSliderToolStripMenuItem"
        resources.ApplyResources(Me.BsSliderToolStripMenuItem, "BsSliderToolStripMenuItem")
        '
        'JQueryMobileToolStripMenuItem
        '
        Me.JQueryMobileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CompleteSinglePageTemplateToolStripMenuItem})
        Me.JQueryMobileToolStripMenuItem.Name = "JQueryMobileToolStripMenuItem"
        resources.ApplyResources(Me.JQueryMobileToolStripMenuItem, "JQueryMobileToolStripMenuItem")
        '
        'CompleteSinglePageTemplateToolStripMenuItem
        '
        Me.CompleteSinglePageTemplateToolStripMenuItem.Name = "CompleteSinglePageTemplateToolStripMenuItem"
        resources.ApplyResources(Me.CompleteSinglePageTemplateToolStripMenuItem, "CompleteSinglePageTemplateToolStripMenuItem")
        '
        'CToolStripMenuItem1
        '
        Me.CToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CHelloWorldTutorialToolStripMenuItem})
        Me.CToolStripMenuItem1.Name = "CToolStripMenuItem1"
        resources.ApplyResources(Me.CToolStripMenuItem1, "CToolStripMenuItem1")
        '
        'CHelloWorldTutorialToolStripMenuItem
        '
        Me.CHelloWorldTutorialToolStripMenuItem.Name = "CHelloWorldTutorialToolStripMenuItem"
        resources.ApplyResources(Me.CHelloWorldTutorialToolStripMenuItem, "CHelloWorldTutorialToolStripMenuItem")
        '
        'PHPToolStripMenuItem1
        '
        Me.PHPToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutomaticallyCreateREQUESTToolStripMenuItem})
        Me.PHPToolStripMenuItem1.Name = "PHPToolStripMenuItem1"
        resources.ApplyResources(Me.PHPToolStripMenuItem1, "PHPToolStripMenuItem1")
        '
        'AutomaticallyCreateREQUESTToolStripMenuItem
        '
        Me.AutomaticallyCreateREQUESTToolStripMenuItem.Name = "AutomaticallyCreateREQUESTToolStripMenuItem"
        resources.ApplyResources(Me.AutomaticallyCreateREQUESTToolStripMenuItem, "AutomaticallyCreateREQUESTToolStripMenuItem")
        '
        'PluginsToolStripMenuItem
        '
        Me.PluginsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColorPickerToolStripMenuItem, Me.ToolStripMenuItemColorFinder, Me.ExplorerToolStripMenuItem, Me.FTPClientToolStripMenuItem, Me.VariablesToolStripMenuItem, Me.ClassesToolStripMenuItem, Me.PaintToolStripMenuItem})
        Me.PluginsToolStripMenuItem.Name = "PluginsToolStripMenuItem"
        resources.ApplyResources(Me.PluginsToolStripMenuItem, "PluginsToolStripMenuItem")
        '
        'ColorPickerToolStripMenuItem
        '
        Me.ColorPickerToolStripMenuItem.Name = "ColorPickerToolStripMenuItem"
        resources.ApplyResources(Me.ColorPickerToolStripMenuItem, "ColorPickerToolStripMenuItem")
        '
        'ExplorerToolStripMenuItem
        '
        resources.ApplyResources(Me.ExplorerToolStripMenuItem, "ExplorerToolStripMenuItem")
        Me.ExplorerToolStripMenuItem.Name = "ExplorerToolStripMenuItem"
        '
        'FTPClientToolStripMenuItem
        '
        Me.FTPClientToolStripMenuItem.Name = "FTPClientToolStripMenuItem"
        resources.ApplyResources(Me.FTPClientToolStripMenuItem, "FTPClientToolStripMenuItem")
        '
        'VariablesToolStripMenuItem
        '
        Me.VariablesToolStripMenuItem.Name = "VariablesToolStripMenuItem"
        resources.ApplyResources(Me.VariablesToolStripMenuItem, "VariablesToolStripMenuItem")
        '
        'ClassesToolStripMenuItem
        '
        Me.ClassesToolStripMenuItem.Name = "ClassesToolStripMenuItem"
        resources.ApplyResources(Me.ClassesToolStripMenuItem, "ClassesToolStripMenuItem")
        '
        'PaintToolStripMenuItem
        '
        Me.PaintToolStripMenuItem.Name = "PaintToolStripMenuItem"
        resources.ApplyResources(Me.PaintToolStripMenuItem, "PaintToolStripMenuItem")
        '
        'PluginToolStripMenuItem
        '
        Me.PluginToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextCrawlerToolStripMenuItem1})
        Me.PluginToolStripMenuItem.Name = "PluginToolStripMenuItem"
        resources.ApplyResources(Me.PluginToolStripMenuItem, "PluginToolStripMenuItem")
        '
        'TextCrawlerToolStripMenuItem1
        '
        Me.TextCrawlerToolStripMenuItem1.Name = "TextCrawlerToolStripMenuItem1"
        resources.ApplyResources(Me.TextCrawlerToolStripMenuItem1, "TextCrawlerToolStripMenuItem1")
        '
        'ServicesToolStripMenuItem
        '
        Me.ServicesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectToCylanonetToolStripMenuItem})
        Me.ServicesToolStripMenuItem.Name = "ServicesToolStripMenuItem"
        resources.ApplyResources(Me.ServicesToolStripMenuItem, "ServicesToolStripMenuItem")
        '
        'ConnectToCylanonetToolStripMenuItem
        '
        Me.ConnectToCylanonetToolStripMenuItem.Name = "ConnectToCylanonetToolStripMenuItem"
        resources.ApplyResources(Me.ConnectToCylanonetToolStripMenuItem, "ConnectToCylanonetToolStripMenuItem")
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        resources.ApplyResources(Me.WindowToolStripMenuItem, "WindowToolStripMenuItem")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EHomeToolStripMenuItem, Me.EProjectPageToolStripMenuItem, Me.ForumToolStripMenuItem, Me.MirevikIsOnFacebookToolStripMenuItem, Me.ToolStripMenuItem14, Me.DonorsAndSponsorsToolStripMenuItem, Me.ToolStripMenuItem16, Me.MirevikCMSToolStripMenuItem, Me.ToolStripMenuItem22, Me.PHPHelpToolStripMenuItem1, Me.ToolStripMenuItem15, Me.UpdateEToolStripMenuItem, Me.AboutMirevikToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'EHomeToolStripMenuItem
        '
        Me.EHomeToolStripMenuItem.Name = "EHomeToolStripMenuItem"
        resources.ApplyResources(Me.EHomeToolStripMenuItem, "EHomeToolStripMenuItem")
        '
        'EProjectPageToolStripMenuItem
        '
        Me.EProjectPageToolStripMenuItem.Name = "EProjectPageToolStripMenuItem"
        resources.ApplyResources(Me.EProjectPageToolStripMenuItem, "EProjectPageToolStripMenuItem")
        '
        'ForumToolStripMenuItem
        '
        Me.ForumToolStripMenuItem.Name = "ForumToolStripMenuItem"
        resources.ApplyResources(Me.ForumToolStripMenuItem, "ForumToolStripMenuItem")
        '
        'MirevikIsOnFacebookToolStripMenuItem
        '
        Me.MirevikIsOnFacebookToolStripMenuItem.Name = "MirevikIsOnFacebookToolStripMenuItem"
        resources.ApplyResources(Me.MirevikIsOnFacebookToolStripMenuItem, "MirevikIsOnFacebookToolStripMenuItem")
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        resources.ApplyResources(Me.ToolStripMenuItem14, "ToolStripMenuItem14")
        '
        'DonorsAndSponsorsToolStripMenuItem
        '
        Me.DonorsAndSponsorsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WwwmibeniacomToolStripMenuItem, Me.WwwsyvirexcomToolStripMenuItem, Me.WwwdalratracomToolStripMenuItem, Me.WwwgtewaycomegToolStripMenuItem})
        Me.DonorsAndSponsorsToolStripMenuItem.Name = "DonorsAndSponsorsToolStripMenuItem"
        resources.ApplyResources(Me.DonorsAndSponsorsToolStripMenuItem, "DonorsAndSponsorsToolStripMenuItem")
        '
        'WwwmibeniacomToolStripMenuItem
        '
        Me.WwwmibeniacomToolStripMenuItem.Name = "WwwmibeniacomToolStripMenuItem"
        resources.ApplyResources(Me.WwwmibeniacomToolStripMenuItem, "WwwmibeniacomToolStripMenuItem")
        '
        'WwwsyvirexcomToolStripMenuItem
        '
        Me.WwwsyvirexcomToolStripMenuItem.Name = "WwwsyvirexcomToolStripMenuItem"
        resources.ApplyResources(Me.WwwsyvirexcomToolStripMenuItem, "WwwsyvirexcomToolStripMenuItem")
        '
        'WwwdalratracomToolStripMenuItem
        '
        Me.WwwdalratracomToolStripMenuItem.Name = "WwwdalratracomToolStripMenuItem"
        resources.ApplyResources(Me.WwwdalratracomToolStripMenuItem, "WwwdalratracomToolStripMenuItem")
        '
        'WwwgtewaycomegToolStripMenuItem
        '
        Me.WwwgtewaycomegToolStripMenuItem.Name = "WwwgtewaycomegToolStripMenuItem"
        resources.ApplyResources(Me.WwwgtewaycomegToolStripMenuItem, "WwwgtewaycomegToolStripMenuItem")
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        resources.ApplyResources(Me.ToolStripMenuItem16, "ToolStripMenuItem16")
        '
        'MirevikCMSToolStripMenuItem
        '
        Me.MirevikCMSToolStripMenuItem.Name = "MirevikCMSToolStripMenuItem"
        resources.ApplyResources(Me.MirevikCMSToolStripMenuItem, "MirevikCMSToolStripMenuItem")
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        resources.ApplyResources(Me.ToolStripMenuItem22, "ToolStripMenuItem22")
        '
        'PHPHelpToolStripMenuItem1
        '
        Me.PHPHelpToolStripMenuItem1.Name = "PHPHelpToolStripMenuItem1"
        resources.ApplyResources(Me.PHPHelpToolStripMenuItem1, "PHPHelpToolStripMenuItem1")
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        resources.ApplyResources(Me.ToolStripMenuItem15, "ToolStripMenuItem15")
        '
        'UpdateEToolStripMenuItem
        '
        Me.UpdateEToolStripMenuItem.Name = "UpdateEToolStripMenuItem"
        resources.ApplyResources(Me.UpdateEToolStripMenuItem, "UpdateEToolStripMenuItem")
        '
        'AboutMirevikToolStripMenuItem
        '
        Me.AboutMirevikToolStripMenuItem.Name = "AboutMirevikToolStripMenuItem"
        resources.ApplyResources(Me.AboutMirevikToolStripMenuItem, "AboutMirevikToolStripMenuItem")
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton5, "ToolStripButton5")
        Me.ToolStripButton5.Name = "ToolStripButton5"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton6, "ToolStripButton6")
        Me.ToolStripButton6.Name = "ToolStripButton6"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton7, "ToolStripButton7")
        Me.ToolStripButton7.Name = "ToolStripButton7"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton8, "ToolStripButton8")
        Me.ToolStripButton8.Name = "ToolStripButton8"
        '
        'Macro
        '
        Me.Macro.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Macro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Macro.FormattingEnabled = True
        resources.ApplyResources(Me.Macro, "Macro")
        Me.Macro.Name = "Macro"
        '
        'PanelMacro
        '
        Me.PanelMacro.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        resources.ApplyResources(Me.PanelMacro, "PanelMacro")
        Me.PanelMacro.Controls.Add(Me.WebBrowser1)
        Me.PanelMacro.Controls.Add(Me.AxWebBrowser1)
        Me.PanelMacro.Controls.Add(Me.ListClipboard)
        Me.PanelMacro.Controls.Add(Me.ListClasses)
        Me.PanelMacro.Controls.Add(Me.ListVariables)
        Me.PanelMacro.Controls.Add(Me.SplitContainer1)
        Me.PanelMacro.Controls.Add(Me.MacroClose)
        Me.PanelMacro.Controls.Add(Me.PictureBox2)
        Me.PanelMacro.Controls.Add(Me.Label1)
        Me.PanelMacro.Controls.Add(Me.Macro)
        Me.PanelMacro.Name = "PanelMacro"
        '
        'WebBrowser1
        '
        resources.ApplyResources(Me.WebBrowser1, "WebBrowser1")
        Me.WebBrowser1.Name = "WebBrowser1"
        '
        'AxWebBrowser1
        '
        resources.ApplyResources(Me.AxWebBrowser1, "AxWebBrowser1")
        Me.AxWebBrowser1.OcxState = CType(resources.GetObject("AxWebBrowser1.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'ListClipboard
        '
        Me.ListClipboard.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ListClipboard.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListClipboard.FormattingEnabled = True
        resources.ApplyResources(Me.ListClipboard, "ListClipboard")
        Me.ListClipboard.Name = "ListClipboard"
        '
        'ListClasses
        '
        Me.ListClasses.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ListClasses.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListClasses.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ListClasses.FormattingEnabled = True
        resources.ApplyResources(Me.ListClasses, "ListClasses")
        Me.ListClasses.Name = "ListClasses"
        Me.ListClasses.Sorted = True
        '
        'ListVariables
        '
        Me.ListVariables.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ListVariables.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListVariables.FormattingEnabled = True
        resources.ApplyResources(Me.ListVariables, "ListVariables")
        Me.ListVariables.Name = "ListVariables"
        Me.ListVariables.Sorted = True
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ExpTree1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ListViewFiles)
        '
        'ExpTree1
        '
        Me.ExpTree1.AllowDrop = True
        Me.ExpTree1.ContextMenuStrip = Me.ContextMenuStripFavorites
        Me.ExpTree1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.ExpTree1, "ExpTree1")
        Me.ExpTree1.Name = "ExpTree1"
        Me.ExpTree1.ShowRootLines = False
        '
        'ListViewFiles
        '
        Me.ListViewFiles.BackColor = System.Drawing.Color.White
        Me.ListViewFiles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListViewFiles.ContextMenuStrip = Me.ContextMenuExplorer
        Me.ListViewFiles.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.ListViewFiles, "ListViewFiles")
        Me.ListViewFiles.FullRowSelect = True
        Me.ListViewFiles.Name = "ListViewFiles"
        Me.ListViewFiles.UseCompatibleStateImageBehavior = False
        '
        'MacroClose
        '
        resources.ApplyResources(Me.MacroClose, "MacroClose")
        Me.MacroClose.BackColor = System.Drawing.Color.Transparent
        Me.MacroClose.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MacroClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MacroClose.Name = "MacroClose"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'ToolStripStatusFileType
        '
        resources.ApplyResources(Me.ToolStripStatusFileType, "ToolStripStatusFileType")
        Me.ToolStripStatusFileType.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusFileType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        Me.ToolStripStatusFileType.Name = "ToolStripStatusFileType"
        Me.ToolStripStatusFileType.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        '
        'CharsNoLabel
        '
        Me.CharsNoLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        Me.CharsNoLabel.Margin = New System.Windows.Forms.Padding(150, 0, 0, 0)
        Me.CharsNoLabel.Name = "CharsNoLabel"
        resources.ApplyResources(Me.CharsNoLabel, "CharsNoLabel")
        Me.CharsNoLabel.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        Me.ToolStripStatusLabel2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        '
        'LinesNoLabel
        '
        Me.LinesNoLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        Me.LinesNoLabel.Name = "LinesNoLabel"
        resources.ApplyResources(Me.LinesNoLabel, "LinesNoLabel")
        Me.LinesNoLabel.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        Me.ToolStripStatusLabel1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        Me.ToolStripStatusLabel3.Margin = New System.Windows.Forms.Padding(100, 0, 0, 0)
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        resources.ApplyResources(Me.ToolStripStatusLabel3, "ToolStripStatusLabel3")
        Me.ToolStripStatusLabel3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        '
        'LineLabel
        '
        Me.LineLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        Me.LineLabel.Name = "LineLabel"
        resources.ApplyResources(Me.LineLabel, "LineLabel")
        Me.LineLabel.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        resources.ApplyResources(Me.ToolStripStatusLabel4, "ToolStripStatusLabel4")
        Me.ToolStripStatusLabel4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        '
        'ColLabel
        '
        Me.ColLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        Me.ColLabel.Name = "ColLabel"
        resources.ApplyResources(Me.ColLabel, "ColLabel")
        Me.ColLabel.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        '
        'EncodingLabel
        '
        Me.EncodingLabel.Margin = New System.Windows.Forms.Padding(200, 3, 0, 2)
        Me.EncodingLabel.Name = "EncodingLabel"
        resources.ApplyResources(Me.EncodingLabel, "EncodingLabel")
        '
        'StatusStrip2
        '
        Me.StatusStrip2.AllowItemReorder = True
        Me.StatusStrip2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.StatusStrip2, "StatusStrip2")
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusBar, Me.ToolStripStatusFileType, Me.CharsNoLabel, Me.ToolStripStatusLabel2, Me.LinesNoLabel, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel3, Me.LineLabel, Me.ToolStripStatusLabel4, Me.ColLabel, Me.ToolStripStatusLabel5, Me.SelLabel, Me.EncodingLabel})
        Me.StatusStrip2.Name = "StatusStrip2"
        '
        'ToolStripStatusBar
        '
        Me.ToolStripStatusBar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        resources.ApplyResources(Me.ToolStripStatusBar, "ToolStripStatusBar")
        Me.ToolStripStatusBar.Margin = New System.Windows.Forms.Padding(0, 3, 100, 2)
        Me.ToolStripStatusBar.Name = "ToolStripStatusBar"
        Me.ToolStripStatusBar.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        resources.ApplyResources(Me.ToolStripStatusLabel5, "ToolStripStatusLabel5")
        Me.ToolStripStatusLabel5.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        '
        'SelLabel
        '
        Me.SelLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        Me.SelLabel.Name = "SelLabel"
        resources.ApplyResources(Me.SelLabel, "SelLabel")
        Me.SelLabel.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer))
        '
        'ToolStripMenuItemColorFinder
        '
        Me.ToolStripMenuItemColorFinder.Name = "ToolStripMenuItemColorFinder"
        resources.ApplyResources(Me.ToolStripMenuItemColorFinder, "ToolStripMenuItemColorFinder")
        '
        'FormMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ContextMenuStrip = Me.ContextMenuStripMain
        Me.Controls.Add(Me.TabControlView)
        Me.Controls.Add(Me.ListBoxFiles)
        Me.Controls.Add(Me.PanelFooter)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(ToolStrip1)
        Me.Controls.Add(Me.PictureBoxMain)
        Me.Controls.Add(Me.PanelMacro)
        Me.Controls.Add(Me.StatusStrip2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.SaveFileStamp)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(SWP_SHOWWINDOW, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormMain"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        ToolStrip1.ResumeLayout(False)
        ToolStrip1.PerformLayout()
        Me.ContextMenuStripTab.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ContextMenuStripFavorites.ResumeLayout(False)
        Me.ContextMenuExplorer.ResumeLayout(False)
        Me.ContextMenuStripMain.ResumeLayout(False)
        Me.TabControlView.ResumeLayout(False)
        Me.PanelFooter.ResumeLayout(False)
        Me.PanelFooter.PerformLayout()
        Me.PanelFTPEditFile.ResumeLayout(False)
        Me.PanelFTPEditFile.PerformLayout()
        CType(Me.PictureBoxFindTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxFind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.PanelMacro.ResumeLayout(False)
        Me.PanelMacro.PerformLayout()
        CType(Me.AxWebBrowser1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
