<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Preferences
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSpace = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AutoCompletionFromChar = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EnableAutoCompletion = New System.Windows.Forms.CheckBox()
        Me.TabControlPreferences = New FlatTabControl.FlatTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Startup = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.EnableAutoRunDebug = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.StartHumanSimulator = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.TabControlPreferences.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBoxSpace)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.AutoCompletionFromChar)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.EnableAutoCompletion)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(249, 103)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Auto-Completion"
        '
        'CheckBoxSpace
        '
        Me.CheckBoxSpace.AutoSize = True
        Me.CheckBoxSpace.Location = New System.Drawing.Point(13, 80)
        Me.CheckBoxSpace.Name = "CheckBoxSpace"
        Me.CheckBoxSpace.Size = New System.Drawing.Size(90, 17)
        Me.CheckBoxSpace.TabIndex = 4
        Me.CheckBoxSpace.Text = "Space Button"
        Me.CheckBoxSpace.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(121, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "th Character"
        '
        'AutoCompletionFromChar
        '
        Me.AutoCompletionFromChar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoCompletionFromChar.FormattingEnabled = True
        Me.AutoCompletionFromChar.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.AutoCompletionFromChar.Location = New System.Drawing.Point(47, 44)
        Me.AutoCompletionFromChar.Name = "AutoCompletionFromChar"
        Me.AutoCompletionFromChar.Size = New System.Drawing.Size(68, 21)
        Me.AutoCompletionFromChar.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "From "
        '
        'EnableAutoCompletion
        '
        Me.EnableAutoCompletion.AutoSize = True
        Me.EnableAutoCompletion.Location = New System.Drawing.Point(13, 21)
        Me.EnableAutoCompletion.Name = "EnableAutoCompletion"
        Me.EnableAutoCompletion.Size = New System.Drawing.Size(206, 17)
        Me.EnableAutoCompletion.TabIndex = 0
        Me.EnableAutoCompletion.Text = "Enable auto-completion on each input"
        Me.EnableAutoCompletion.UseVisualStyleBackColor = True
        '
        'TabControlPreferences
        '
        Me.TabControlPreferences.Controls.Add(Me.TabPage1)
        Me.TabControlPreferences.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPreferences.Location = New System.Drawing.Point(0, 0)
        Me.TabControlPreferences.myBackColor = System.Drawing.SystemColors.Control
        Me.TabControlPreferences.Name = "TabControlPreferences"
        Me.TabControlPreferences.SelectedIndex = 0
        Me.TabControlPreferences.Size = New System.Drawing.Size(273, 306)
        Me.TabControlPreferences.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(265, 277)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Auto"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Startup)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 169)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(249, 43)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Startup"
        '
        'Startup
        '
        Me.Startup.AutoSize = True
        Me.Startup.Location = New System.Drawing.Point(13, 21)
        Me.Startup.Name = "Startup"
        Me.Startup.Size = New System.Drawing.Size(122, 17)
        Me.Startup.TabIndex = 0
        Me.Startup.Text = "Add E++ to Startup"
        Me.Startup.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.EnableAutoRunDebug)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 120)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(249, 43)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Auto-Run Debug"
        '
        'EnableAutoRunDebug
        '
        Me.EnableAutoRunDebug.AutoSize = True
        Me.EnableAutoRunDebug.Location = New System.Drawing.Point(13, 21)
        Me.EnableAutoRunDebug.Name = "EnableAutoRunDebug"
        Me.EnableAutoRunDebug.Size = New System.Drawing.Size(135, 17)
        Me.EnableAutoRunDebug.TabIndex = 0
        Me.EnableAutoRunDebug.Text = "Enable auto run debug"
        Me.EnableAutoRunDebug.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.StartHumanSimulator)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 218)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(249, 43)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Human Simulator"
        '
        'StartHumanSimulator
        '
        Me.StartHumanSimulator.AutoSize = True
        Me.StartHumanSimulator.Location = New System.Drawing.Point(11, 20)
        Me.StartHumanSimulator.Name = "StartHumanSimulator"
        Me.StartHumanSimulator.Size = New System.Drawing.Size(159, 17)
        Me.StartHumanSimulator.TabIndex = 0
        Me.StartHumanSimulator.Text = "Auto Start Human Simulator"
        Me.StartHumanSimulator.UseVisualStyleBackColor = True
        '
        'Preferences
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(273, 306)
        Me.Controls.Add(Me.TabControlPreferences)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Preferences"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Preferences..."
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControlPreferences.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents EnableAutoCompletion As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AutoCompletionFromChar As System.Windows.Forms.ComboBox
    Friend WithEvents TabControlPreferences As FlatTabControl.FlatTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents EnableAutoRunDebug As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSpace As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Startup As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents StartHumanSimulator As System.Windows.Forms.CheckBox
End Class
