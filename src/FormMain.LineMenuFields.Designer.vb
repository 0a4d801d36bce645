Partial Class FormMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents CurrentFilenameToClipboardToolStripMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentDirectoryPathToClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentFullFilePathToClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertCaseToToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UPPERCASEToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LowercaseToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineOperationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteCurrentLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DuplicateCurrentLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineSplitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinesJoinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveUpCurrentLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveDownCurrentLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StringToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StripHTMLTagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StripHTMLTagsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StripJavaScriptTagsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StripHTMLJavaScriptTagsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StripSpecifyTagToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReverseTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MD5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommentUncommentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlockCommentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlockUncommentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StreamCommentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlankOperationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabToSpaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpaceToTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HTMLToPHPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IndentToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncreaseLineIndentToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DecreaseLineIndentToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReindentCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenLinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClipboardHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListClipboard As System.Windows.Forms.ListBox
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents AddSlashesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
