<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PHPServerPath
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PHPServerPath))
        Me.TabControlPreferences = New FlatTabControl.FlatTabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ButtonSetFolderPath = New System.Windows.Forms.Button()
        Me.CurrentWWWPath = New System.Windows.Forms.ComboBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonChange = New System.Windows.Forms.Button()
        Me.ListDrive = New System.Windows.Forms.ComboBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.TabControlPreferences.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControlPreferences
        '
        Me.TabControlPreferences.Controls.Add(Me.TabPage2)
        Me.TabControlPreferences.Controls.Add(Me.TabPage1)
        Me.TabControlPreferences.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPreferences.Location = New System.Drawing.Point(0, 0)
        Me.TabControlPreferences.myBackColor = System.Drawing.SystemColors.Control
        Me.TabControlPreferences.Name = "TabControlPreferences"
        Me.TabControlPreferences.SelectedIndex = 0
        Me.TabControlPreferences.Size = New System.Drawing.Size(448, 112)
        Me.TabControlPreferences.TabIndex = 18
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Controls.Add(Me.ButtonSetFolderPath)
        Me.TabPage2.Controls.Add(Me.CurrentWWWPath)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(440, 83)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "PHP / Setting Root Directory for Project"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(382, 55)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(53, 25)
        Me.Button1.TabIndex = 300
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.Location = New System.Drawing.Point(0, 41)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(438, 10)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 299
        Me.PictureBox2.TabStop = False
        '
        'ButtonSetFolderPath
        '
        Me.ButtonSetFolderPath.Image = CType(resources.GetObject("ButtonSetFolderPath.Image"), System.Drawing.Image)
        Me.ButtonSetFolderPath.Location = New System.Drawing.Point(395, 7)
        Me.ButtonSetFolderPath.Name = "ButtonSetFolderPath"
        Me.ButtonSetFolderPath.Size = New System.Drawing.Size(38, 28)
        Me.ButtonSetFolderPath.TabIndex = 298
        Me.ButtonSetFolderPath.UseVisualStyleBackColor = True
        '
        'CurrentWWWPath
        '
        Me.CurrentWWWPath.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CurrentWWWPath.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentWWWPath.FormattingEnabled = True
        Me.CurrentWWWPath.Location = New System.Drawing.Point(7, 7)
        Me.CurrentWWWPath.Name = "CurrentWWWPath"
        Me.CurrentWWWPath.Size = New System.Drawing.Size(382, 28)
        Me.CurrentWWWPath.TabIndex = 297
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.ButtonChange)
        Me.TabPage1.Controls.Add(Me.ListDrive)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(439, 84)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "WWW Path"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(0, 41)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(438, 10)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 296
        Me.PictureBox1.TabStop = False
        '
        'ButtonChange
        '
        Me.ButtonChange.Location = New System.Drawing.Point(382, 55)
        Me.ButtonChange.Name = "ButtonChange"
        Me.ButtonChange.Size = New System.Drawing.Size(53, 25)
        Me.ButtonChange.TabIndex = 14
        Me.ButtonChange.Text = "Ok"
        Me.ButtonChange.UseVisualStyleBackColor = True
        '
        'ListDrive
        '
        Me.ListDrive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ListDrive.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListDrive.FormattingEnabled = True
        Me.ListDrive.Location = New System.Drawing.Point(7, 7)
        Me.ListDrive.Name = "ListDrive"
        Me.ListDrive.Size = New System.Drawing.Size(425, 28)
        Me.ListDrive.TabIndex = 13
        '
        'PHPServerPath
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(448, 112)
        Me.Controls.Add(Me.TabControlPreferences)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PHPServerPath"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "Change Web Root Path"
        Me.TabControlPreferences.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControlPreferences As FlatTabControl.FlatTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonChange As System.Windows.Forms.Button
    Friend WithEvents ListDrive As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonSetFolderPath As System.Windows.Forms.Button
    Friend WithEvents CurrentWWWPath As System.Windows.Forms.ComboBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
