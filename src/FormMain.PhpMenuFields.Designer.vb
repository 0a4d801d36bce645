Partial Class FormMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents StripSlashesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JQueryMobileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompleteSinglePageTemplateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHelloWorldTutorialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddEchoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StripEchoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeleteUnmarkedLinesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GotoMatchingLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveBlankLinesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PHPToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutomaticallyCreateREQUESTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FavoritesTab As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToFavoritesToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddCurrentDirectoryPathToFavoritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoinSliderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UploadToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AxWebBrowser1 As AxSHDocVw.AxWebBrowser
    Friend WithEvents TimerOpenFile As System.Windows.Forms.Timer
    Friend WithEvents ToolStripButtonDownload As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripButtonUpload As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripButtonUploadLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuDeleteDuplicateLines As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoWebSite As System.Windows.Forms.ToolStripButton
    Friend WithEvents WwwgtewaycomegToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BsSliderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PluginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextCrawlerToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchReplaceInFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UPPERCASEToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LowercaseToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyCurrentLineToClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeleteCurrentLineToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutCurrentLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadFileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MySQLToMySQLiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
