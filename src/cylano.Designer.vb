<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cylano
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cylano))
        Dim ToolStrip1 As System.Windows.Forms.ToolStrip
        Me.ToolStripButtonUpload = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonEdit = New System.Windows.Forms.ToolStripButton()
        Me.ButtonConnect = New System.Windows.Forms.Button()
        Me.TabControlFolder = New FlatTabControl.FlatTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ListInc = New System.Windows.Forms.ListBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ListImages = New System.Windows.Forms.ListBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ListMP3 = New System.Windows.Forms.ListBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.ListVideos = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FlatTabControl1 = New FlatTabControl.FlatTabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Password = New System.Windows.Forms.TextBox()
        Me.UserName = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusBar = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        ToolStrip1 = New System.Windows.Forms.ToolStrip()
        ToolStrip1.SuspendLayout()
        Me.TabControlFolder.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.FlatTabControl1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        ToolStrip1.CanOverflow = False
        ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonUpload, Me.ToolStripButtonDelete, Me.ToolStripButtonEdit})
        ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        ToolStrip1.Location = New System.Drawing.Point(0, 0)
        ToolStrip1.Name = "ToolStrip1"
        ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        ToolStrip1.Size = New System.Drawing.Size(914, 39)
        ToolStrip1.TabIndex = 301
        ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonUpload
        '
        Me.ToolStripButtonUpload.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonUpload.Enabled = False
        Me.ToolStripButtonUpload.Image = CType(resources.GetObject("ToolStripButtonUpload.Image"), System.Drawing.Image)
        Me.ToolStripButtonUpload.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonUpload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonUpload.Name = "ToolStripButtonUpload"
        Me.ToolStripButtonUpload.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButtonUpload.Text = "Upload"
        '
        'ToolStripButtonDelete
        '
        Me.ToolStripButtonDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonDelete.Enabled = False
        Me.ToolStripButtonDelete.Image = CType(resources.GetObject("ToolStripButtonDelete.Image"), System.Drawing.Image)
        Me.ToolStripButtonDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDelete.Name = "ToolStripButtonDelete"
        Me.ToolStripButtonDelete.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButtonDelete.Text = "Delete"
        '
        'ToolStripButtonEdit
        '
        Me.ToolStripButtonEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonEdit.Enabled = False
        Me.ToolStripButtonEdit.Image = CType(resources.GetObject("ToolStripButtonEdit.Image"), System.Drawing.Image)
        Me.ToolStripButtonEdit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonEdit.Name = "ToolStripButtonEdit"
        Me.ToolStripButtonEdit.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButtonEdit.Text = "Edit"
        '
        'ButtonConnect
        '
        Me.ButtonConnect.Location = New System.Drawing.Point(265, 63)
        Me.ButtonConnect.Name = "ButtonConnect"
        Me.ButtonConnect.Size = New System.Drawing.Size(106, 28)
        Me.ButtonConnect.TabIndex = 0
        Me.ButtonConnect.Text = "Connect"
        Me.ButtonConnect.UseVisualStyleBackColor = True
        '
        'TabControlFolder
        '
        Me.TabControlFolder.Controls.Add(Me.TabPage1)
        Me.TabControlFolder.Controls.Add(Me.TabPage2)
        Me.TabControlFolder.Controls.Add(Me.TabPage3)
        Me.TabControlFolder.Controls.Add(Me.TabPage5)
        Me.TabControlFolder.ItemSize = New System.Drawing.Size(88, 21)
        Me.TabControlFolder.Location = New System.Drawing.Point(3, 185)
        Me.TabControlFolder.myBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TabControlFolder.Name = "TabControlFolder"
        Me.TabControlFolder.SelectedIndex = 0
        Me.TabControlFolder.Size = New System.Drawing.Size(385, 221)
        Me.TabControlFolder.TabIndex = 17
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.ListInc)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(377, 192)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Inc Folder"
        '
        'ListInc
        '
        Me.ListInc.BackColor = System.Drawing.Color.White
        Me.ListInc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListInc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListInc.FormattingEnabled = True
        Me.ListInc.Location = New System.Drawing.Point(3, 3)
        Me.ListInc.Name = "ListInc"
        Me.ListInc.Size = New System.Drawing.Size(371, 186)
        Me.ListInc.Sorted = True
        Me.ListInc.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.ListImages)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(377, 192)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Images Folder"
        '
        'ListImages
        '
        Me.ListImages.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ListImages.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListImages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListImages.FormattingEnabled = True
        Me.ListImages.Location = New System.Drawing.Point(3, 3)
        Me.ListImages.Name = "ListImages"
        Me.ListImages.Size = New System.Drawing.Size(371, 186)
        Me.ListImages.Sorted = True
        Me.ListImages.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.ListMP3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(377, 192)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Mp3 Folder"
        '
        'ListMP3
        '
        Me.ListMP3.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.ListMP3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListMP3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListMP3.FormattingEnabled = True
        Me.ListMP3.Location = New System.Drawing.Point(3, 3)
        Me.ListMP3.Name = "ListMP3"
        Me.ListMP3.Size = New System.Drawing.Size(371, 186)
        Me.ListMP3.Sorted = True
        Me.ListMP3.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.ListVideos)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(377, 192)
        Me.TabPage5.TabIndex = 3
        Me.TabPage5.Text = "Videos Folder"
        '
        'ListVideos
        '
        Me.ListVideos.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListVideos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListVideos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListVideos.FormattingEnabled = True
        Me.ListVideos.Location = New System.Drawing.Point(3, 3)
        Me.ListVideos.Name = "ListVideos"
        Me.ListVideos.Size = New System.Drawing.Size(371, 186)
        Me.ListVideos.Sorted = True
        Me.ListVideos.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "User Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 297
        Me.Label2.Text = "Password"
        '
        'FlatTabControl1
        '
        Me.FlatTabControl1.Controls.Add(Me.TabPage4)
        Me.FlatTabControl1.Location = New System.Drawing.Point(3, 53)
        Me.FlatTabControl1.myBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FlatTabControl1.Name = "FlatTabControl1"
        Me.FlatTabControl1.SelectedIndex = 0
        Me.FlatTabControl1.Size = New System.Drawing.Size(385, 126)
        Me.FlatTabControl1.TabIndex = 299
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.Password)
        Me.TabPage4.Controls.Add(Me.UserName)
        Me.TabPage4.Controls.Add(Me.Label2)
        Me.TabPage4.Controls.Add(Me.ButtonConnect)
        Me.TabPage4.Controls.Add(Me.Label1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(377, 97)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "Login"
        '
        'Password
        '
        Me.Password.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Password.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password.Location = New System.Drawing.Point(91, 38)
        Me.Password.Name = "Password"
        Me.Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Password.Size = New System.Drawing.Size(280, 19)
        Me.Password.TabIndex = 299
        Me.Password.Text = "PASSWORD_PLACEHOLDER"
        '
        'UserName
        '
        Me.UserName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UserName.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserName.Location = New System.Drawing.Point(91, 7)
        Me.UserName.Name = "UserName"
        Me.UserName.Size = New System.Drawing.Size(280, 19)
        Me.UserName.TabIndex = 298
        Me.UserName.Text = "sampleuser"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusBar})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 411)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(914, 22)
        Me.StatusStrip1.TabIndex = 300
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusBar
        '
        Me.ToolStripStatusBar.Image = CType(resources.GetObject("ToolStripStatusBar.Image"), System.Drawing.Image)
        Me.ToolStripStatusBar.Name = "ToolStripStatusBar"
        Me.ToolStripStatusBar.Size = New System.Drawing.Size(16, 17)
        Me.ToolStripStatusBar.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(0, 39)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(393, 10)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 302
        Me.PictureBox1.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'cylano
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(914, 433)
        Me.Controls.Add(Me.TabControlFolder)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.FlatTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "cylano"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Connect to cylano.net"
        ToolStrip1.ResumeLayout(False)
        ToolStrip1.PerformLayout()
        Me.TabControlFolder.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.FlatTabControl1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonConnect As System.Windows.Forms.Button
    Friend WithEvents TabControlFolder As FlatTabControl.FlatTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FlatTabControl1 As FlatTabControl.FlatTabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusBar As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButtonDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonUpload As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Password As System.Windows.Forms.TextBox
    Friend WithEvents UserName As System.Windows.Forms.TextBox
    Friend WithEvents ListInc As System.Windows.Forms.ListBox
    Friend WithEvents ListImages As System.Windows.Forms.ListBox
    Friend WithEvents ListMP3 As System.Windows.Forms.ListBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents ListVideos As System.Windows.Forms.ListBox
End Class
