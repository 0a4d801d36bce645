Partial Class FormMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VariablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TreeViewFind As System.Windows.Forms.TreeView
    Friend WithEvents ClassesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelFindClose As System.Windows.Forms.Label
    Friend WithEvents PictureBoxFind As System.Windows.Forms.PictureBox
    Friend WithEvents LabelFind As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PanelFooter As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxFindTop As System.Windows.Forms.PictureBox
    Friend WithEvents LabelMinus As System.Windows.Forms.Label
    Friend WithEvents LabelPlus As System.Windows.Forms.Label
    Friend WithEvents ListVariables As System.Windows.Forms.ListBox
    Friend WithEvents ListClasses As System.Windows.Forms.ListBox
    Friend WithEvents UpdateEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UploadAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Log As System.Windows.Forms.Label
    Friend WithEvents CToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CSSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripButton14 As ToolStripSeparator
    Friend WithEvents TreeViewDebug As TreeView
    Friend WithEvents CopyToClipboardToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CurrentFilenameToClipboardToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CurrentDirectoryPathToClipboardToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CurrentFullFilePathToClipboardToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents JavaScriptToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ContextMenuStripMain As ContextMenuStrip
    Friend WithEvents CopyToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As ToolStripSeparator
    Friend WithEvents UploadSelectedFileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As ToolStripSeparator
    Friend WithEvents ConvertAllOpenFilesToUTF8WithoutBOMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBoxMain As PictureBox
    Friend WithEvents ToolStripMenuItem19 As ToolStripSeparator
    Friend WithEvents OpenFolderToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveOnlineToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As ToolStripSeparator
    Friend WithEvents OpenFileOnlineToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReloadClosedTabToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ScreenCaptureToolStripMenuItem As ToolStripMenuItem
End Class
