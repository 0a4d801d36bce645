<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Find
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Find))
        Me.FindWhat = New System.Windows.Forms.ComboBox
        Me.FindMatchCase = New System.Windows.Forms.CheckBox
        Me.FindMatchWholeWord = New System.Windows.Forms.CheckBox
        Me.FindUseRegularExpressions = New System.Windows.Forms.CheckBox
        Me.FindSearchUp = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FindWrapAround = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.FlatTabControl1 = New FlatTabControl.FlatTabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button1 = New System.Windows.Forms.Button
        Me.CheckBoxMarkLine = New System.Windows.Forms.CheckBox
        Me.FindAll = New System.Windows.Forms.Button
        Me.FindNextButton = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.ReplaceFindNext = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckedDocumentsPointer = New System.Windows.Forms.ListBox
        Me.CheckedDocumentsPath = New System.Windows.Forms.ListBox
        Me.CheckedDocuments = New System.Windows.Forms.CheckedListBox
        Me.ReplaceAllInSelected = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ReplaceAllInAllOpenDocuments = New System.Windows.Forms.Button
        Me.InSelection = New System.Windows.Forms.CheckBox
        Me.ReplaceReplaceAll = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ReplaceWrapAround = New System.Windows.Forms.CheckBox
        Me.ReplaceSearchUp = New System.Windows.Forms.CheckBox
        Me.ReplaceUseRegularExpressions = New System.Windows.Forms.CheckBox
        Me.ReplaceMatchWholeWord = New System.Windows.Forms.CheckBox
        Me.ReplaceMatchCase = New System.Windows.Forms.CheckBox
        Me.Replace = New System.Windows.Forms.Button
        Me.ReplaceWith = New System.Windows.Forms.ComboBox
        Me.ReplaceWhat = New System.Windows.Forms.ComboBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.SelectDirectory = New System.Windows.Forms.Button
        Me.SearchDirectory = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.SearchFilters = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.SearchReplaceInFiles = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.SearchIncludeSubDirectories = New System.Windows.Forms.CheckBox
        Me.SearchUseRegularExpressions = New System.Windows.Forms.CheckBox
        Me.SearchMatchWholeWord = New System.Windows.Forms.CheckBox
        Me.SearchMatchCase = New System.Windows.Forms.CheckBox
        Me.SearchReplaceWith = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.SearchFindWhat = New System.Windows.Forms.ComboBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.GroupBox1.SuspendLayout()
        Me.FlatTabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FindWhat
        '
        Me.FindWhat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FindWhat.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindWhat.FormattingEnabled = True
        Me.FindWhat.Location = New System.Drawing.Point(15, 26)
        Me.FindWhat.Name = "FindWhat"
        Me.FindWhat.Size = New System.Drawing.Size(408, 32)
        Me.FindWhat.TabIndex = 0
        '
        'FindMatchCase
        '
        Me.FindMatchCase.AutoSize = True
        Me.FindMatchCase.Location = New System.Drawing.Point(6, 19)
        Me.FindMatchCase.Name = "FindMatchCase"
        Me.FindMatchCase.Size = New System.Drawing.Size(82, 17)
        Me.FindMatchCase.TabIndex = 5
        Me.FindMatchCase.Text = "Match Case"
        Me.FindMatchCase.UseVisualStyleBackColor = True
        '
        'FindMatchWholeWord
        '
        Me.FindMatchWholeWord.AutoSize = True
        Me.FindMatchWholeWord.Location = New System.Drawing.Point(6, 42)
        Me.FindMatchWholeWord.Name = "FindMatchWholeWord"
        Me.FindMatchWholeWord.Size = New System.Drawing.Size(113, 17)
        Me.FindMatchWholeWord.TabIndex = 6
        Me.FindMatchWholeWord.Text = "Match whole word"
        Me.FindMatchWholeWord.UseVisualStyleBackColor = True
        '
        'FindUseRegularExpressions
        '
        Me.FindUseRegularExpressions.AutoSize = True
        Me.FindUseRegularExpressions.Location = New System.Drawing.Point(6, 65)
        Me.FindUseRegularExpressions.Name = "FindUseRegularExpressions"
        Me.FindUseRegularExpressions.Size = New System.Drawing.Size(141, 17)
        Me.FindUseRegularExpressions.TabIndex = 7
        Me.FindUseRegularExpressions.Text = "Use regular expressions"
        Me.FindUseRegularExpressions.UseVisualStyleBackColor = True
        '
        'FindSearchUp
        '
        Me.FindSearchUp.AutoSize = True
        Me.FindSearchUp.Location = New System.Drawing.Point(6, 88)
        Me.FindSearchUp.Name = "FindSearchUp"
        Me.FindSearchUp.Size = New System.Drawing.Size(74, 17)
        Me.FindSearchUp.TabIndex = 8
        Me.FindSearchUp.Text = "Search up"
        Me.FindSearchUp.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox1.Controls.Add(Me.FindWrapAround)
        Me.GroupBox1.Controls.Add(Me.FindSearchUp)
        Me.GroupBox1.Controls.Add(Me.FindUseRegularExpressions)
        Me.GroupBox1.Controls.Add(Me.FindMatchCase)
        Me.GroupBox1.Controls.Add(Me.FindMatchWholeWord)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 64)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(410, 130)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Find options"
        '
        'FindWrapAround
        '
        Me.FindWrapAround.AutoSize = True
        Me.FindWrapAround.Checked = True
        Me.FindWrapAround.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FindWrapAround.Location = New System.Drawing.Point(6, 111)
        Me.FindWrapAround.Name = "FindWrapAround"
        Me.FindWrapAround.Size = New System.Drawing.Size(89, 17)
        Me.FindWrapAround.TabIndex = 9
        Me.FindWrapAround.Text = "Wrap around"
        Me.FindWrapAround.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Find what:"
        '
        'FlatTabControl1
        '
        Me.FlatTabControl1.Controls.Add(Me.TabPage1)
        Me.FlatTabControl1.Controls.Add(Me.TabPage2)
        Me.FlatTabControl1.Controls.Add(Me.TabPage3)
        Me.FlatTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlatTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.FlatTabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlatTabControl1.myBackColor = System.Drawing.SystemColors.Control
        Me.FlatTabControl1.Name = "FlatTabControl1"
        Me.FlatTabControl1.Padding = New System.Drawing.Point(0, 0)
        Me.FlatTabControl1.SelectedIndex = 0
        Me.FlatTabControl1.Size = New System.Drawing.Size(439, 401)
        Me.FlatTabControl1.TabIndex = 12
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.CheckBoxMarkLine)
        Me.TabPage1.Controls.Add(Me.FindAll)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.FindWhat)
        Me.TabPage1.Controls.Add(Me.FindNextButton)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(431, 372)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Find"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(15, 241)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(206, 25)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Find All in All Open Documents"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBoxMarkLine
        '
        Me.CheckBoxMarkLine.AutoSize = True
        Me.CheckBoxMarkLine.Location = New System.Drawing.Point(227, 215)
        Me.CheckBoxMarkLine.Name = "CheckBoxMarkLine"
        Me.CheckBoxMarkLine.Size = New System.Drawing.Size(71, 17)
        Me.CheckBoxMarkLine.TabIndex = 12
        Me.CheckBoxMarkLine.Text = "Mark Line"
        Me.CheckBoxMarkLine.UseVisualStyleBackColor = True
        '
        'FindAll
        '
        Me.FindAll.Location = New System.Drawing.Point(121, 210)
        Me.FindAll.Name = "FindAll"
        Me.FindAll.Size = New System.Drawing.Size(100, 25)
        Me.FindAll.TabIndex = 11
        Me.FindAll.Text = "Find All / Count"
        Me.FindAll.UseVisualStyleBackColor = True
        '
        'FindNextButton
        '
        Me.FindNextButton.Enabled = False
        Me.FindNextButton.Image = CType(resources.GetObject("FindNextButton.Image"), System.Drawing.Image)
        Me.FindNextButton.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.FindNextButton.Location = New System.Drawing.Point(15, 210)
        Me.FindNextButton.Name = "FindNextButton"
        Me.FindNextButton.Size = New System.Drawing.Size(100, 25)
        Me.FindNextButton.TabIndex = 2
        Me.FindNextButton.Text = "Find Next"
        Me.FindNextButton.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.ReplaceFindNext)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.ReplaceAllInSelected)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.ReplaceAllInAllOpenDocuments)
        Me.TabPage2.Controls.Add(Me.InSelection)
        Me.TabPage2.Controls.Add(Me.ReplaceReplaceAll)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.Replace)
        Me.TabPage2.Controls.Add(Me.ReplaceWith)
        Me.TabPage2.Controls.Add(Me.ReplaceWhat)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(431, 372)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Replace"
        '
        'ReplaceFindNext
        '
        Me.ReplaceFindNext.Enabled = False
        Me.ReplaceFindNext.Location = New System.Drawing.Point(114, 253)
        Me.ReplaceFindNext.Name = "ReplaceFindNext"
        Me.ReplaceFindNext.Size = New System.Drawing.Size(98, 25)
        Me.ReplaceFindNext.TabIndex = 12
        Me.ReplaceFindNext.Text = "Find Next"
        Me.ReplaceFindNext.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ReplaceFindNext.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckedDocumentsPointer)
        Me.GroupBox3.Controls.Add(Me.CheckedDocumentsPath)
        Me.GroupBox3.Controls.Add(Me.CheckedDocuments)
        Me.GroupBox3.Location = New System.Drawing.Point(220, 118)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 191)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Documents"
        '
        'CheckedDocumentsPointer
        '
        Me.CheckedDocumentsPointer.FormattingEnabled = True
        Me.CheckedDocumentsPointer.Location = New System.Drawing.Point(52, 85)
        Me.CheckedDocumentsPointer.Name = "CheckedDocumentsPointer"
        Me.CheckedDocumentsPointer.Size = New System.Drawing.Size(125, 30)
        Me.CheckedDocumentsPointer.TabIndex = 2
        Me.CheckedDocumentsPointer.Visible = False
        '
        'CheckedDocumentsPath
        '
        Me.CheckedDocumentsPath.FormattingEnabled = True
        Me.CheckedDocumentsPath.Location = New System.Drawing.Point(52, 42)
        Me.CheckedDocumentsPath.Name = "CheckedDocumentsPath"
        Me.CheckedDocumentsPath.Size = New System.Drawing.Size(128, 30)
        Me.CheckedDocumentsPath.TabIndex = 1
        Me.CheckedDocumentsPath.Visible = False
        '
        'CheckedDocuments
        '
        Me.CheckedDocuments.BackColor = System.Drawing.Color.Beige
        Me.CheckedDocuments.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CheckedDocuments.CheckOnClick = True
        Me.CheckedDocuments.FormattingEnabled = True
        Me.CheckedDocuments.Location = New System.Drawing.Point(6, 16)
        Me.CheckedDocuments.Name = "CheckedDocuments"
        Me.CheckedDocuments.Size = New System.Drawing.Size(188, 165)
        Me.CheckedDocuments.TabIndex = 0
        '
        'ReplaceAllInSelected
        '
        Me.ReplaceAllInSelected.Enabled = False
        Me.ReplaceAllInSelected.Location = New System.Drawing.Point(218, 315)
        Me.ReplaceAllInSelected.Name = "ReplaceAllInSelected"
        Me.ReplaceAllInSelected.Size = New System.Drawing.Size(202, 25)
        Me.ReplaceAllInSelected.TabIndex = 10
        Me.ReplaceAllInSelected.Text = "Replace all in selected documents only"
        Me.ReplaceAllInSelected.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Replace with:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 10)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Find what:"
        '
        'ReplaceAllInAllOpenDocuments
        '
        Me.ReplaceAllInAllOpenDocuments.Enabled = False
        Me.ReplaceAllInAllOpenDocuments.Location = New System.Drawing.Point(10, 315)
        Me.ReplaceAllInAllOpenDocuments.Name = "ReplaceAllInAllOpenDocuments"
        Me.ReplaceAllInAllOpenDocuments.Size = New System.Drawing.Size(202, 25)
        Me.ReplaceAllInAllOpenDocuments.TabIndex = 7
        Me.ReplaceAllInAllOpenDocuments.Text = "Replace all in all open documents"
        Me.ReplaceAllInAllOpenDocuments.UseVisualStyleBackColor = True
        '
        'InSelection
        '
        Me.InSelection.AutoSize = True
        Me.InSelection.Location = New System.Drawing.Point(114, 289)
        Me.InSelection.Name = "InSelection"
        Me.InSelection.Size = New System.Drawing.Size(81, 17)
        Me.InSelection.TabIndex = 6
        Me.InSelection.Text = "In selection"
        Me.InSelection.UseVisualStyleBackColor = True
        '
        'ReplaceReplaceAll
        '
        Me.ReplaceReplaceAll.Enabled = False
        Me.ReplaceReplaceAll.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ReplaceReplaceAll.Location = New System.Drawing.Point(10, 284)
        Me.ReplaceReplaceAll.Name = "ReplaceReplaceAll"
        Me.ReplaceReplaceAll.Size = New System.Drawing.Size(98, 25)
        Me.ReplaceReplaceAll.TabIndex = 5
        Me.ReplaceReplaceAll.Text = "Replace All"
        Me.ReplaceReplaceAll.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.ReplaceWrapAround)
        Me.GroupBox2.Controls.Add(Me.ReplaceSearchUp)
        Me.GroupBox2.Controls.Add(Me.ReplaceUseRegularExpressions)
        Me.GroupBox2.Controls.Add(Me.ReplaceMatchWholeWord)
        Me.GroupBox2.Controls.Add(Me.ReplaceMatchCase)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 115)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 132)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Find Options"
        '
        'ReplaceWrapAround
        '
        Me.ReplaceWrapAround.AutoSize = True
        Me.ReplaceWrapAround.Checked = True
        Me.ReplaceWrapAround.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ReplaceWrapAround.Location = New System.Drawing.Point(15, 111)
        Me.ReplaceWrapAround.Name = "ReplaceWrapAround"
        Me.ReplaceWrapAround.Size = New System.Drawing.Size(89, 17)
        Me.ReplaceWrapAround.TabIndex = 4
        Me.ReplaceWrapAround.Text = "Wrap around"
        Me.ReplaceWrapAround.UseVisualStyleBackColor = True
        '
        'ReplaceSearchUp
        '
        Me.ReplaceSearchUp.AutoSize = True
        Me.ReplaceSearchUp.Location = New System.Drawing.Point(15, 88)
        Me.ReplaceSearchUp.Name = "ReplaceSearchUp"
        Me.ReplaceSearchUp.Size = New System.Drawing.Size(75, 17)
        Me.ReplaceSearchUp.TabIndex = 3
        Me.ReplaceSearchUp.Text = "Search Up"
        Me.ReplaceSearchUp.UseVisualStyleBackColor = True
        '
        'ReplaceUseRegularExpressions
        '
        Me.ReplaceUseRegularExpressions.AutoSize = True
        Me.ReplaceUseRegularExpressions.Location = New System.Drawing.Point(15, 65)
        Me.ReplaceUseRegularExpressions.Name = "ReplaceUseRegularExpressions"
        Me.ReplaceUseRegularExpressions.Size = New System.Drawing.Size(141, 17)
        Me.ReplaceUseRegularExpressions.TabIndex = 2
        Me.ReplaceUseRegularExpressions.Text = "Use regular expressions"
        Me.ReplaceUseRegularExpressions.UseVisualStyleBackColor = True
        '
        'ReplaceMatchWholeWord
        '
        Me.ReplaceMatchWholeWord.AutoSize = True
        Me.ReplaceMatchWholeWord.Location = New System.Drawing.Point(15, 42)
        Me.ReplaceMatchWholeWord.Name = "ReplaceMatchWholeWord"
        Me.ReplaceMatchWholeWord.Size = New System.Drawing.Size(113, 17)
        Me.ReplaceMatchWholeWord.TabIndex = 1
        Me.ReplaceMatchWholeWord.Text = "Match whole word"
        Me.ReplaceMatchWholeWord.UseVisualStyleBackColor = True
        '
        'ReplaceMatchCase
        '
        Me.ReplaceMatchCase.AutoSize = True
        Me.ReplaceMatchCase.Location = New System.Drawing.Point(15, 19)
        Me.ReplaceMatchCase.Name = "ReplaceMatchCase"
        Me.ReplaceMatchCase.Size = New System.Drawing.Size(82, 17)
        Me.ReplaceMatchCase.TabIndex = 0
        Me.ReplaceMatchCase.Text = "Match Case"
        Me.ReplaceMatchCase.UseVisualStyleBackColor = True
        '
        'Replace
        '
        Me.Replace.Enabled = False
        Me.Replace.Image = Global.Mirevik.My.Resources.Resources.replace
        Me.Replace.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Replace.Location = New System.Drawing.Point(10, 253)
        Me.Replace.Name = "Replace"
        Me.Replace.Size = New System.Drawing.Size(98, 25)
        Me.Replace.TabIndex = 3
        Me.Replace.Text = "Replace"
        Me.Replace.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Replace.UseVisualStyleBackColor = True
        '
        'ReplaceWith
        '
        Me.ReplaceWith.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReplaceWith.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReplaceWith.FormattingEnabled = True
        Me.ReplaceWith.Location = New System.Drawing.Point(10, 77)
        Me.ReplaceWith.Name = "ReplaceWith"
        Me.ReplaceWith.Size = New System.Drawing.Size(410, 32)
        Me.ReplaceWith.TabIndex = 2
        '
        'ReplaceWhat
        '
        Me.ReplaceWhat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReplaceWhat.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReplaceWhat.FormattingEnabled = True
        Me.ReplaceWhat.Location = New System.Drawing.Point(10, 26)
        Me.ReplaceWhat.Name = "ReplaceWhat"
        Me.ReplaceWhat.Size = New System.Drawing.Size(410, 32)
        Me.ReplaceWhat.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.SelectDirectory)
        Me.TabPage3.Controls.Add(Me.SearchDirectory)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.SearchFilters)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.SearchReplaceInFiles)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.SearchReplaceWith)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.SearchFindWhat)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(431, 372)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Replace in Files"
        '
        'SelectDirectory
        '
        Me.SelectDirectory.Location = New System.Drawing.Point(388, 153)
        Me.SelectDirectory.Name = "SelectDirectory"
        Me.SelectDirectory.Size = New System.Drawing.Size(30, 21)
        Me.SelectDirectory.TabIndex = 18
        Me.SelectDirectory.Text = "..."
        Me.SelectDirectory.UseVisualStyleBackColor = True
        '
        'SearchDirectory
        '
        Me.SearchDirectory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchDirectory.FormattingEnabled = True
        Me.SearchDirectory.Location = New System.Drawing.Point(7, 153)
        Me.SearchDirectory.Name = "SearchDirectory"
        Me.SearchDirectory.Size = New System.Drawing.Size(381, 21)
        Me.SearchDirectory.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Directory:"
        '
        'SearchFilters
        '
        Me.SearchFilters.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchFilters.FormattingEnabled = True
        Me.SearchFilters.Location = New System.Drawing.Point(8, 113)
        Me.SearchFilters.Name = "SearchFilters"
        Me.SearchFilters.Size = New System.Drawing.Size(410, 21)
        Me.SearchFilters.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Filters:"
        '
        'SearchReplaceInFiles
        '
        Me.SearchReplaceInFiles.Enabled = False
        Me.SearchReplaceInFiles.Location = New System.Drawing.Point(10, 317)
        Me.SearchReplaceInFiles.Name = "SearchReplaceInFiles"
        Me.SearchReplaceInFiles.Size = New System.Drawing.Size(98, 25)
        Me.SearchReplaceInFiles.TabIndex = 13
        Me.SearchReplaceInFiles.Text = "Replace in Files"
        Me.SearchReplaceInFiles.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchReplaceInFiles.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.SearchIncludeSubDirectories)
        Me.GroupBox4.Controls.Add(Me.SearchUseRegularExpressions)
        Me.GroupBox4.Controls.Add(Me.SearchMatchWholeWord)
        Me.GroupBox4.Controls.Add(Me.SearchMatchCase)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 177)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 132)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Find Options"
        '
        'SearchIncludeSubDirectories
        '
        Me.SearchIncludeSubDirectories.AutoSize = True
        Me.SearchIncludeSubDirectories.Location = New System.Drawing.Point(15, 88)
        Me.SearchIncludeSubDirectories.Name = "SearchIncludeSubDirectories"
        Me.SearchIncludeSubDirectories.Size = New System.Drawing.Size(136, 17)
        Me.SearchIncludeSubDirectories.TabIndex = 3
        Me.SearchIncludeSubDirectories.Text = "Include Sub Directories"
        Me.SearchIncludeSubDirectories.UseVisualStyleBackColor = True
        '
        'SearchUseRegularExpressions
        '
        Me.SearchUseRegularExpressions.AutoSize = True
        Me.SearchUseRegularExpressions.Location = New System.Drawing.Point(15, 65)
        Me.SearchUseRegularExpressions.Name = "SearchUseRegularExpressions"
        Me.SearchUseRegularExpressions.Size = New System.Drawing.Size(141, 17)
        Me.SearchUseRegularExpressions.TabIndex = 2
        Me.SearchUseRegularExpressions.Text = "Use regular expressions"
        Me.SearchUseRegularExpressions.UseVisualStyleBackColor = True
        '
        'SearchMatchWholeWord
        '
        Me.SearchMatchWholeWord.AutoSize = True
        Me.SearchMatchWholeWord.Location = New System.Drawing.Point(15, 42)
        Me.SearchMatchWholeWord.Name = "SearchMatchWholeWord"
        Me.SearchMatchWholeWord.Size = New System.Drawing.Size(113, 17)
        Me.SearchMatchWholeWord.TabIndex = 1
        Me.SearchMatchWholeWord.Text = "Match whole word"
        Me.SearchMatchWholeWord.UseVisualStyleBackColor = True
        '
        'SearchMatchCase
        '
        Me.SearchMatchCase.AutoSize = True
        Me.SearchMatchCase.Location = New System.Drawing.Point(15, 19)
        Me.SearchMatchCase.Name = "SearchMatchCase"
        Me.SearchMatchCase.Size = New System.Drawing.Size(82, 17)
        Me.SearchMatchCase.TabIndex = 0
        Me.SearchMatchCase.Text = "Match Case"
        Me.SearchMatchCase.UseVisualStyleBackColor = True
        '
        'SearchReplaceWith
        '
        Me.SearchReplaceWith.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchReplaceWith.FormattingEnabled = True
        Me.SearchReplaceWith.Location = New System.Drawing.Point(10, 70)
        Me.SearchReplaceWith.Name = "SearchReplaceWith"
        Me.SearchReplaceWith.Size = New System.Drawing.Size(410, 21)
        Me.SearchReplaceWith.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Replace with:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 10)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Find what:"
        '
        'SearchFindWhat
        '
        Me.SearchFindWhat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchFindWhat.FormattingEnabled = True
        Me.SearchFindWhat.Location = New System.Drawing.Point(10, 26)
        Me.SearchFindWhat.Name = "SearchFindWhat"
        Me.SearchFindWhat.Size = New System.Drawing.Size(410, 21)
        Me.SearchFindWhat.TabIndex = 2
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 379)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(439, 22)
        Me.StatusStrip1.TabIndex = 13
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(0, 17)
        '
        'Find
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 401)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.FlatTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Find"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Find and Replace"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.FlatTabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FindWhat As System.Windows.Forms.ComboBox
    Friend WithEvents FindNextButton As System.Windows.Forms.Button
    Friend WithEvents FindMatchCase As System.Windows.Forms.CheckBox
    Friend WithEvents FindMatchWholeWord As System.Windows.Forms.CheckBox
    Friend WithEvents FindUseRegularExpressions As System.Windows.Forms.CheckBox
    Friend WithEvents FindSearchUp As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FlatTabControl1 As FlatTabControl.FlatTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ReplaceWith As System.Windows.Forms.ComboBox
    Friend WithEvents ReplaceWhat As System.Windows.Forms.ComboBox
    Friend WithEvents Replace As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ReplaceSearchUp As System.Windows.Forms.CheckBox
    Friend WithEvents ReplaceUseRegularExpressions As System.Windows.Forms.CheckBox
    Friend WithEvents ReplaceMatchWholeWord As System.Windows.Forms.CheckBox
    Friend WithEvents ReplaceMatchCase As System.Windows.Forms.CheckBox
    Friend WithEvents ReplaceWrapAround As System.Windows.Forms.CheckBox
    Friend WithEvents FindWrapAround As System.Windows.Forms.CheckBox
    Friend WithEvents ReplaceReplaceAll As System.Windows.Forms.Button
    Friend WithEvents InSelection As System.Windows.Forms.CheckBox
    Friend WithEvents ReplaceAllInAllOpenDocuments As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ReplaceAllInSelected As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckedDocuments As System.Windows.Forms.CheckedListBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CheckedDocumentsPath As System.Windows.Forms.ListBox
    Friend WithEvents CheckedDocumentsPointer As System.Windows.Forms.ListBox
    Friend WithEvents ReplaceFindNext As System.Windows.Forms.Button
    Friend WithEvents FindAll As System.Windows.Forms.Button
    Friend WithEvents CheckBoxMarkLine As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents SearchUseRegularExpressions As System.Windows.Forms.CheckBox
    Friend WithEvents SearchMatchWholeWord As System.Windows.Forms.CheckBox
    Friend WithEvents SearchMatchCase As System.Windows.Forms.CheckBox
    Friend WithEvents SearchReplaceWith As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SearchFindWhat As System.Windows.Forms.ComboBox
    Friend WithEvents SearchDirectory As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SearchFilters As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SearchReplaceInFiles As System.Windows.Forms.Button
    Friend WithEvents SearchIncludeSubDirectories As System.Windows.Forms.CheckBox
    Friend WithEvents SelectDirectory As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
