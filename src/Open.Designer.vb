Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Open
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
        Me.TabControlPreferences = New FlatTabControl.FlatTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ButtonOpen = New System.Windows.Forms.Button()
        Me.ListFiles = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FolderPassword = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FolderName = New System.Windows.Forms.ComboBox()
        Me.ButtonList = New System.Windows.Forms.Button()
        Me.TabControlPreferences.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControlPreferences
        '
        Me.TabControlPreferences.Controls.Add(Me.TabPage1)
        Me.TabControlPreferences.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPreferences.Location = New System.Drawing.Point(0, 0)
        Me.TabControlPreferences.myBackColor = System.Drawing.SystemColors.Control
        Me.TabControlPreferences.Name = "TabControlPreferences"
        Me.TabControlPreferences.SelectedIndex = 0
        Me.TabControlPreferences.Size = New System.Drawing.Size(366, 271)
        Me.TabControlPreferences.TabIndex = 18
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.ButtonOpen)
        Me.TabPage1.Controls.Add(Me.ListFiles)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.FolderPassword)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.FolderName)
        Me.TabPage1.Controls.Add(Me.ButtonList)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(358, 242)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "File Info"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(258, 209)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 25)
        Me.Button1.TabIndex = 303
        Me.Button1.Text = "Delete"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ButtonOpen
        '
        Me.ButtonOpen.Location = New System.Drawing.Point(118, 210)
        Me.ButtonOpen.Name = "ButtonOpen"
        Me.ButtonOpen.Size = New System.Drawing.Size(75, 25)
        Me.ButtonOpen.TabIndex = 302
        Me.ButtonOpen.Text = "Open"
        Me.ButtonOpen.UseVisualStyleBackColor = True
        '
        'ListFiles
        '
        Me.ListFiles.FormattingEnabled = True
        Me.ListFiles.Location = New System.Drawing.Point(118, 109)
        Me.ListFiles.Name = "ListFiles"
        Me.ListFiles.Size = New System.Drawing.Size(215, 95)
        Me.ListFiles.TabIndex = 301
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(23, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 299
        Me.Label3.Text = "Folder Password"
        '
        'FolderPassword
        '
        Me.FolderPassword.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FolderPassword.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FolderPassword.FormattingEnabled = True
        Me.FolderPassword.Location = New System.Drawing.Point(118, 44)
        Me.FolderPassword.Name = "FolderPassword"
        Me.FolderPassword.Size = New System.Drawing.Size(215, 28)
        Me.FolderPassword.TabIndex = 300
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 297
        Me.Label2.Text = "Folder Name"
        '
        'FolderName
        '
        Me.FolderName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FolderName.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FolderName.FormattingEnabled = True
        Me.FolderName.Location = New System.Drawing.Point(118, 10)
        Me.FolderName.Name = "FolderName"
        Me.FolderName.Size = New System.Drawing.Size(215, 28)
        Me.FolderName.TabIndex = 298
        '
        'ButtonList
        '
        Me.ButtonList.Location = New System.Drawing.Point(118, 78)
        Me.ButtonList.Name = "ButtonList"
        Me.ButtonList.Size = New System.Drawing.Size(75, 25)
        Me.ButtonList.TabIndex = 12
        Me.ButtonList.Text = "List Files"
        Me.ButtonList.UseVisualStyleBackColor = True
        '
        'Open
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(366, 271)
        Me.Controls.Add(Me.TabControlPreferences)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Open"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Open File Online"
        Me.TabControlPreferences.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControlPreferences As FlatTabControl.FlatTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FolderPassword As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FolderName As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonList As System.Windows.Forms.Button
    Friend WithEvents ButtonOpen As System.Windows.Forms.Button
    Friend WithEvents ListFiles As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
