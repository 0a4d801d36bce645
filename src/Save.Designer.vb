<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Save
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FolderPassword = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FolderName = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FileName = New System.Windows.Forms.ComboBox()
        Me.ButtonAdd = New System.Windows.Forms.Button()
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
        Me.TabControlPreferences.Size = New System.Drawing.Size(347, 170)
        Me.TabControlPreferences.TabIndex = 17
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.FolderPassword)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.FolderName)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.FileName)
        Me.TabPage1.Controls.Add(Me.ButtonAdd)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(339, 141)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "File Info"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 50)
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
        Me.FolderPassword.Location = New System.Drawing.Point(117, 42)
        Me.FolderPassword.Name = "FolderPassword"
        Me.FolderPassword.Size = New System.Drawing.Size(215, 28)
        Me.FolderPassword.TabIndex = 300
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 16)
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
        Me.FolderName.Location = New System.Drawing.Point(117, 8)
        Me.FolderName.Name = "FolderName"
        Me.FolderName.Size = New System.Drawing.Size(215, 28)
        Me.FolderName.TabIndex = 298
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "File Name"
        '
        'FileName
        '
        Me.FileName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FileName.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileName.FormattingEnabled = True
        Me.FileName.Location = New System.Drawing.Point(117, 75)
        Me.FileName.Name = "FileName"
        Me.FileName.Size = New System.Drawing.Size(215, 28)
        Me.FileName.TabIndex = 13
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Location = New System.Drawing.Point(257, 109)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(75, 25)
        Me.ButtonAdd.TabIndex = 12
        Me.ButtonAdd.Text = "Save"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'Save
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(347, 170)
        Me.Controls.Add(Me.TabControlPreferences)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Save"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Save"
        Me.TabControlPreferences.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControlPreferences As FlatTabControl.FlatTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FileName As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FolderPassword As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FolderName As System.Windows.Forms.ComboBox
End Class
