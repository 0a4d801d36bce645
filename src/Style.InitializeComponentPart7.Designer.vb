Partial Class Style
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.Label92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label92.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label92.Location = New System.Drawing.Point(3, 201)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(233, 24)
        Me.Label92.TabIndex = 202
        Me.Label92.Text = "Indent Guideline Style"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label93.Location = New System.Drawing.Point(268, 201)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(24, 24)
        Me.Label93.TabIndex = 201
        Me.Label93.Tag = "37"
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label94.Location = New System.Drawing.Point(240, 201)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(24, 24)
        Me.Label94.TabIndex = 200
        Me.Label94.Tag = "37"
        Me.Label95.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label95.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label95.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label95.Location = New System.Drawing.Point(3, 173)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(233, 24)
        Me.Label95.TabIndex = 199
        Me.Label95.Text = "Fold Margin"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label96.Location = New System.Drawing.Point(268, 173)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(24, 24)
        Me.Label96.TabIndex = 198
        Me.Label96.Tag = "259"
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(240, 173)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(24, 24)
        Me.Label97.TabIndex = 197
        Me.Label97.Tag = "259"
        Me.Label98.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label98.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label98.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label98.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label98.Location = New System.Drawing.Point(3, 145)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(233, 24)
        Me.Label98.TabIndex = 196
        Me.Label98.Text = "Fold"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label99.Location = New System.Drawing.Point(268, 145)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(24, 24)
        Me.Label99.TabIndex = 195
        Me.Label99.Tag = "258"
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label100.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label100.Location = New System.Drawing.Point(240, 145)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(24, 24)
        Me.Label100.TabIndex = 194
        Me.Label100.Tag = "258"
        Me.Label101.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label101.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label101.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label101.Location = New System.Drawing.Point(3, 117)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(233, 24)
        Me.Label101.TabIndex = 193
        Me.Label101.Text = "Caret Color"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label102.Location = New System.Drawing.Point(268, 117)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(24, 24)
        Me.Label102.TabIndex = 192
        Me.Label102.Tag = "257"
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.Enabled = False
        Me.Label103.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label103.Location = New System.Drawing.Point(240, 117)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(24, 24)
        Me.Label103.TabIndex = 191
        Me.Label103.Tag = "257"
        Me.Label104.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label104.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label104.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label104.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label104.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label104.Location = New System.Drawing.Point(3, 89)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(233, 24)
        Me.Label104.TabIndex = 190
        Me.Label104.Text = "Current Line Background Color"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Enabled = False
        Me.Label105.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label105.Location = New System.Drawing.Point(268, 89)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(24, 24)
        Me.Label105.TabIndex = 189
        Me.Label105.Tag = "256"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label106.Location = New System.Drawing.Point(240, 89)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(24, 24)
        Me.Label106.TabIndex = 188
        Me.Label106.Tag = "256"
        Me.Label107.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label107.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label107.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label107.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label107.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label107.Location = New System.Drawing.Point(3, 61)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(233, 24)
        Me.Label107.TabIndex = 187
        Me.Label107.Text = "Line Number Margin"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label108.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label108.Location = New System.Drawing.Point(268, 61)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(24, 24)
        Me.Label108.TabIndex = 186
        Me.Label108.Tag = "33"
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label109.Location = New System.Drawing.Point(240, 61)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(24, 24)
        Me.Label109.TabIndex = 185
        Me.Label109.Tag = "33"
        Me.Label110.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label110.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label110.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label110.Location = New System.Drawing.Point(3, 33)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(233, 24)
        Me.Label110.TabIndex = 184
        Me.Label110.Text = "Default Style"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label111.Location = New System.Drawing.Point(268, 33)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(24, 24)
        Me.Label111.TabIndex = 183
        Me.Label111.Tag = "32"
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label112.Location = New System.Drawing.Point(240, 33)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(24, 24)
        Me.Label112.TabIndex = 182
        Me.Label112.Tag = "32"
        Me.FontDialog2.Color = System.Drawing.SystemColors.ControlText
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(836, 426)
        Me.Controls.Add(Me.TabControlStyle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Style"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Style Configurator..."
        Me.TabControlStyle.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
