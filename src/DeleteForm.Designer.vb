<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeleteForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DeleteForm))
        Me.TabControlPreferences = New FlatTabControl.FlatTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.RadioButtonAfter = New System.Windows.Forms.RadioButton()
        Me.RadioButtonBefoer = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.StringText = New System.Windows.Forms.ComboBox()
        Me.TabControlPreferences.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TabControlPreferences.Size = New System.Drawing.Size(383, 162)
        Me.TabControlPreferences.TabIndex = 17
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.RadioButtonAfter)
        Me.TabPage1.Controls.Add(Me.RadioButtonBefoer)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.ButtonDelete)
        Me.TabPage1.Controls.Add(Me.StringText)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(375, 133)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Delete Everything Before/After String"
        '
        'RadioButtonAfter
        '
        Me.RadioButtonAfter.AutoSize = True
        Me.RadioButtonAfter.Location = New System.Drawing.Point(8, 77)
        Me.RadioButtonAfter.Name = "RadioButtonAfter"
        Me.RadioButtonAfter.Size = New System.Drawing.Size(50, 17)
        Me.RadioButtonAfter.TabIndex = 298
        Me.RadioButtonAfter.TabStop = True
        Me.RadioButtonAfter.Text = "After"
        Me.RadioButtonAfter.UseVisualStyleBackColor = True
        '
        'RadioButtonBefoer
        '
        Me.RadioButtonBefoer.AutoSize = True
        Me.RadioButtonBefoer.Checked = True
        Me.RadioButtonBefoer.Location = New System.Drawing.Point(8, 54)
        Me.RadioButtonBefoer.Name = "RadioButtonBefoer"
        Me.RadioButtonBefoer.Size = New System.Drawing.Size(57, 17)
        Me.RadioButtonBefoer.TabIndex = 297
        Me.RadioButtonBefoer.TabStop = True
        Me.RadioButtonBefoer.Text = "Before"
        Me.RadioButtonBefoer.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(0, 41)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(378, 10)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 296
        Me.PictureBox1.TabStop = False
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Location = New System.Drawing.Point(8, 100)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(75, 25)
        Me.ButtonDelete.TabIndex = 14
        Me.ButtonDelete.Text = "Delete"
        Me.ButtonDelete.UseVisualStyleBackColor = True
        '
        'StringText
        '
        Me.StringText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StringText.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StringText.FormattingEnabled = True
        Me.StringText.Location = New System.Drawing.Point(7, 7)
        Me.StringText.Name = "StringText"
        Me.StringText.Size = New System.Drawing.Size(361, 28)
        Me.StringText.TabIndex = 13
        '
        'DeleteForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(383, 162)
        Me.Controls.Add(Me.TabControlPreferences)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "DeleteForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Delete"
        Me.TabControlPreferences.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControlPreferences As FlatTabControl.FlatTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents StringText As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonAfter As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonBefoer As System.Windows.Forms.RadioButton
End Class
