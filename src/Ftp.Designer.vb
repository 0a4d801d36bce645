Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ftp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ftp))
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SiteUrl = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.SiteName = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.RemotePathLabel = New System.Windows.Forms.Label()
        Me.LocalPath = New System.Windows.Forms.TextBox()
        Me.LocalPathLabel = New System.Windows.Forms.Label()
        Me.RemotePath = New System.Windows.Forms.TextBox()
        Me.HostName = New System.Windows.Forms.TextBox()
        Me.Password = New System.Windows.Forms.TextBox()
        Me.UserName = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.TabControlPreferences = New FlatTabControl.FlatTabControl()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPreferences.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(22, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 13)
        Me.Label5.TabIndex = 297
        Me.Label5.Text = "Site URL:"
        '
        'SiteUrl
        '
        Me.SiteUrl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SiteUrl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiteUrl.FormattingEnabled = True
        Me.SiteUrl.Location = New System.Drawing.Point(117, 41)
        Me.SiteUrl.Name = "SiteUrl"
        Me.SiteUrl.Size = New System.Drawing.Size(215, 28)
        Me.SiteUrl.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Site Name:"
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(337, 188)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(33, 31)
        Me.Button1.TabIndex = 10
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Host Name:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 137)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "User Name:"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.SiteUrl)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.ButtonDelete)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.SiteName)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.ButtonAdd)
        Me.TabPage1.Controls.Add(Me.RemotePathLabel)
        Me.TabPage1.Controls.Add(Me.LocalPath)
        Me.TabPage1.Controls.Add(Me.LocalPathLabel)
        Me.TabPage1.Controls.Add(Me.RemotePath)
        Me.TabPage1.Controls.Add(Me.HostName)
        Me.TabPage1.Controls.Add(Me.Password)
        Me.TabPage1.Controls.Add(Me.UserName)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(483, 398)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Site Info"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(0, 76)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(378, 10)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 296
        Me.PictureBox1.TabStop = False
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Location = New System.Drawing.Point(117, 258)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(75, 25)
        Me.ButtonDelete.TabIndex = 9
        Me.ButtonDelete.Text = "Delete"
        Me.ButtonDelete.UseVisualStyleBackColor = True
        '
        'SiteName
        '
        Me.SiteName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SiteName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiteName.FormattingEnabled = True
        Me.SiteName.Location = New System.Drawing.Point(117, 7)
        Me.SiteName.Name = "SiteName"
        Me.SiteName.Size = New System.Drawing.Size(215, 28)
        Me.SiteName.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 169)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Password:"
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Location = New System.Drawing.Point(257, 258)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(75, 25)
        Me.ButtonAdd.TabIndex = 8
        Me.ButtonAdd.Text = "Save"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'RemotePathLabel
        '
        Me.RemotePathLabel.AutoSize = True
        Me.RemotePathLabel.Location = New System.Drawing.Point(22, 229)
        Me.RemotePathLabel.Name = "RemotePathLabel"
        Me.RemotePathLabel.Size = New System.Drawing.Size(73, 13)
        Me.RemotePathLabel.TabIndex = 4
        Me.RemotePathLabel.Text = "Remote Path:"
        '
        'LocalPath
        '
        Me.LocalPath.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalPath.Location = New System.Drawing.Point(117, 193)
        Me.LocalPath.Margin = New System.Windows.Forms.Padding(10)
        Me.LocalPath.Name = "LocalPath"
        Me.LocalPath.Size = New System.Drawing.Size(215, 19)
        Me.LocalPath.TabIndex = 6
        '
        'LocalPathLabel
        '
        Me.LocalPathLabel.AutoSize = True
        Me.LocalPathLabel.Location = New System.Drawing.Point(22, 198)
        Me.LocalPathLabel.Name = "LocalPathLabel"
        Me.LocalPathLabel.Size = New System.Drawing.Size(70, 13)
        Me.LocalPathLabel.TabIndex = 5
        Me.LocalPathLabel.Text = "Local Path:"
        '
        'RemotePath
        '
        Me.RemotePath.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RemotePath.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemotePath.Location = New System.Drawing.Point(117, 224)
        Me.RemotePath.Margin = New System.Windows.Forms.Padding(10)
        Me.RemotePath.Name = "RemotePath"
        Me.RemotePath.Size = New System.Drawing.Size(215, 19)
        Me.RemotePath.TabIndex = 7
        Me.RemotePath.Text = "/public_html"
        '
        'HostName
        '
        Me.HostName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HostName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HostName.Location = New System.Drawing.Point(117, 101)
        Me.HostName.Margin = New System.Windows.Forms.Padding(10)
        Me.HostName.Name = "HostName"
        Me.HostName.Size = New System.Drawing.Size(215, 19)
        Me.HostName.TabIndex = 3
        '
        'Password
        '
        Me.Password.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Password.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password.Location = New System.Drawing.Point(116, 163)
        Me.Password.Margin = New System.Windows.Forms.Padding(10)
        Me.Password.Name = "Password"
        Me.Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Password.Size = New System.Drawing.Size(215, 19)
        Me.Password.TabIndex = 5
        '
        'UserName
        '
        Me.UserName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserName.Location = New System.Drawing.Point(117, 132)
        Me.UserName.Margin = New System.Windows.Forms.Padding(10)
        Me.UserName.Name = "UserName"
        Me.UserName.Size = New System.Drawing.Size(215, 19)
        Me.UserName.TabIndex = 4
        '
        'TabControlPreferences
        '
        Me.TabControlPreferences.Controls.Add(Me.TabPage1)
        Me.TabControlPreferences.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPreferences.Location = New System.Drawing.Point(0, 0)
        Me.TabControlPreferences.myBackColor = System.Drawing.SystemColors.Control
        Me.TabControlPreferences.Name = "TabControlPreferences"
        Me.TabControlPreferences.SelectedIndex = 0
        Me.TabControlPreferences.Size = New System.Drawing.Size(491, 427)
        Me.TabControlPreferences.TabIndex = 17
        '
        'Video
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(491, 427)
        Me.Controls.Add(Me.TabControlPreferences)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Ftp"
        Me.Text = "FTP Site Manager"
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPreferences.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SiteUrl As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents SiteName As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents RemotePathLabel As System.Windows.Forms.Label
    Friend WithEvents LocalPath As System.Windows.Forms.TextBox
    Friend WithEvents LocalPathLabel As System.Windows.Forms.Label
    Friend WithEvents RemotePath As System.Windows.Forms.TextBox
    Friend WithEvents HostName As System.Windows.Forms.TextBox
    Friend WithEvents Password As System.Windows.Forms.TextBox
    Friend WithEvents UserName As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TabControlPreferences As FlatTabControl.FlatTabControl
End Class
