Option Compare Text

Partial Class Style
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Style))
        '
        'Label136
        '
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore4
        '
        Me.Fore4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore4.Location = New System.Drawing.Point(268, 145)
        Me.Fore4.Name = "Fore4"
        Me.Fore4.Size = New System.Drawing.Size(24, 24)
        Me.Fore4.TabIndex = 310
        Me.Fore4.Tag = "258"
        '
        'Back4
        '
        Me.Back4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back4.Location = New System.Drawing.Point(240, 145)
        Me.Back4.Name = "Back4"
        Me.Back4.Size = New System.Drawing.Size(24, 24)
        Me.Back4.TabIndex = 309
        Me.Back4.Tag = "258"
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label139.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label139.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label139.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label139.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label139.Location = New System.Drawing.Point(3, 117)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(233, 24)
        Me.Label139.TabIndex = 308
        Me.Label139.Text = "Attribute"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore3
        '
        Me.Fore3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore3.Location = New System.Drawing.Point(268, 117)
        Me.Fore3.Name = "Fore3"
        Me.Fore3.Size = New System.Drawing.Size(24, 24)
        Me.Fore3.TabIndex = 307
        Me.Fore3.Tag = "257"
        '
        'Back3
        '
        Me.Back3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back3.Location = New System.Drawing.Point(240, 117)
        Me.Back3.Name = "Back3"
        Me.Back3.Size = New System.Drawing.Size(24, 24)
        Me.Back3.TabIndex = 306
        Me.Back3.Tag = "257"
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label142.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label142.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label142.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label142.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label142.Location = New System.Drawing.Point(3, 89)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(233, 24)
        Me.Label142.TabIndex = 305
        Me.Label142.Text = "Tag Unknown"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore2
        '
        Me.Fore2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore2.Location = New System.Drawing.Point(268, 89)
        Me.Fore2.Name = "Fore2"
        Me.Fore2.Size = New System.Drawing.Size(24, 24)
        Me.Fore2.TabIndex = 304
        Me.Fore2.Tag = "256"
        Me.Fore2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Back2
        '
        Me.Back2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back2.Location = New System.Drawing.Point(240, 89)
        Me.Back2.Name = "Back2"
        Me.Back2.Size = New System.Drawing.Size(24, 24)
        Me.Back2.TabIndex = 303
        Me.Back2.Tag = "256"
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label145.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label145.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label145.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label145.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label145.Location = New System.Drawing.Point(3, 61)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(233, 24)
        Me.Label145.TabIndex = 302
        Me.Label145.Text = "Tag"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore1
        '
        Me.Fore1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore1.Location = New System.Drawing.Point(268, 61)
        Me.Fore1.Name = "Fore1"
        Me.Fore1.Size = New System.Drawing.Size(24, 24)
        Me.Fore1.TabIndex = 301
        Me.Fore1.Tag = "33"
        '
        'Back1
        '
        Me.Back1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back1.Location = New System.Drawing.Point(240, 61)
        Me.Back1.Name = "Back1"
        Me.Back1.Size = New System.Drawing.Size(24, 24)
        Me.Back1.TabIndex = 300
        Me.Back1.Tag = "33"
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label148.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label148.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label148.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label148.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label148.Location = New System.Drawing.Point(3, 33)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(233, 24)
        Me.Label148.TabIndex = 299
        Me.Label148.Text = "Default"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore0
        '
        Me.Fore0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore0.Location = New System.Drawing.Point(268, 33)
        Me.Fore0.Name = "Fore0"
        Me.Fore0.Size = New System.Drawing.Size(24, 24)
        Me.Fore0.TabIndex = 298
        Me.Fore0.Tag = "32"
        '
        'Back0
        '
        Me.Back0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back0.Location = New System.Drawing.Point(240, 33)
        Me.Back0.Name = "Back0"
        Me.Back0.Size = New System.Drawing.Size(24, 24)
        Me.Back0.TabIndex = 297
        Me.Back0.Tag = "32"
        '
        'ComboBox2
        '
        Me.ComboBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(-2643, -1427)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox2.Sorted = True
        Me.ComboBox2.TabIndex = 182
        Me.ComboBox2.Text = "FONT NAME"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.FONTSIZE265)
        Me.TabPage3.Controls.Add(Me.FONTNAME265)
        Me.TabPage3.Controls.Add(Me.UNDERLINE265)
        Me.TabPage3.Controls.Add(Me.ITALIC265)
        Me.TabPage3.Controls.Add(Me.BOLD265)
        Me.TabPage3.Controls.Add(Me.Label126)
        Me.TabPage3.Controls.Add(Me.Fore265)
        Me.TabPage3.Controls.Add(Me.Back265)
        Me.TabPage3.Controls.Add(Me.FONTSIZE127)
        Me.TabPage3.Controls.Add(Me.FONTNAME127)
        Me.TabPage3.Controls.Add(Me.UNDERLINE127)
        Me.TabPage3.Controls.Add(Me.ITALIC127)
        Me.TabPage3.Controls.Add(Me.BOLD127)
        Me.TabPage3.Controls.Add(Me.Label122)
        Me.TabPage3.Controls.Add(Me.Fore127)
        Me.TabPage3.Controls.Add(Me.Back127)
        Me.TabPage3.Controls.Add(Me.PictureBox4)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.FONTSIZE126)
        Me.TabPage3.Controls.Add(Me.FONTSIZE125)
        Me.TabPage3.Controls.Add(Me.FONTSIZE124)
        Me.TabPage3.Controls.Add(Me.FONTSIZE123)
        Me.TabPage3.Controls.Add(Me.FONTSIZE122)
        Me.TabPage3.Controls.Add(Me.FONTSIZE121)
        Me.TabPage3.Controls.Add(Me.FONTSIZE120)
        Me.TabPage3.Controls.Add(Me.FONTSIZE119)
        Me.TabPage3.Controls.Add(Me.FONTSIZE118)
        Me.TabPage3.Controls.Add(Me.FONTSIZE18)
        Me.TabPage3.Controls.Add(Me.FONTNAME126)
        Me.TabPage3.Controls.Add(Me.FONTNAME125)
        Me.TabPage3.Controls.Add(Me.FONTNAME124)
        Me.TabPage3.Controls.Add(Me.FONTNAME123)
        Me.TabPage3.Controls.Add(Me.FONTNAME122)
        Me.TabPage3.Controls.Add(Me.FONTNAME121)
        Me.TabPage3.Controls.Add(Me.FONTNAME120)
        Me.TabPage3.Controls.Add(Me.FONTNAME119)
        Me.TabPage3.Controls.Add(Me.FONTNAME118)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.UNDERLINE126)
        Me.TabPage3.Controls.Add(Me.UNDERLINE125)
        Me.TabPage3.Controls.Add(Me.UNDERLINE124)
        Me.TabPage3.Controls.Add(Me.UNDERLINE123)
        Me.TabPage3.Controls.Add(Me.UNDERLINE122)
        Me.TabPage3.Controls.Add(Me.UNDERLINE121)
        Me.TabPage3.Controls.Add(Me.UNDERLINE120)
        Me.TabPage3.Controls.Add(Me.UNDERLINE119)
        Me.TabPage3.Controls.Add(Me.UNDERLINE118)
        Me.TabPage3.Controls.Add(Me.UNDERLINE18)
        Me.TabPage3.Controls.Add(Me.ITALIC126)
        Me.TabPage3.Controls.Add(Me.ITALIC125)
        Me.TabPage3.Controls.Add(Me.ITALIC124)
        Me.TabPage3.Controls.Add(Me.ITALIC123)
        Me.TabPage3.Controls.Add(Me.ITALIC122)
        Me.TabPage3.Controls.Add(Me.ITALIC121)
        Me.TabPage3.Controls.Add(Me.ITALIC120)
        Me.TabPage3.Controls.Add(Me.ITALIC119)
        Me.TabPage3.Controls.Add(Me.ITALIC118)
        Me.TabPage3.Controls.Add(Me.ITALIC18)
        Me.TabPage3.Controls.Add(Me.BOLD126)
        Me.TabPage3.Controls.Add(Me.BOLD125)
        Me.TabPage3.Controls.Add(Me.BOLD124)
        Me.TabPage3.Controls.Add(Me.BOLD123)
        Me.TabPage3.Controls.Add(Me.BOLD122)
        Me.TabPage3.Controls.Add(Me.BOLD121)
        Me.TabPage3.Controls.Add(Me.BOLD120)
        Me.TabPage3.Controls.Add(Me.BOLD119)
        Me.TabPage3.Controls.Add(Me.BOLD118)
        Me.TabPage3.Controls.Add(Me.BOLD18)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.FONTNAME18)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.Fore126)
        Me.TabPage3.Controls.Add(Me.Back126)
        Me.TabPage3.Controls.Add(Me.Label151)
        Me.TabPage3.Controls.Add(Me.Fore125)
        Me.TabPage3.Controls.Add(Me.Back125)
        Me.TabPage3.Controls.Add(Me.Label154)
        Me.TabPage3.Controls.Add(Me.Fore124)
        Me.TabPage3.Controls.Add(Me.Back124)
        Me.TabPage3.Controls.Add(Me.Label157)
        Me.TabPage3.Controls.Add(Me.Fore123)
        Me.TabPage3.Controls.Add(Me.Back123)
        Me.TabPage3.Controls.Add(Me.Label160)
        Me.TabPage3.Controls.Add(Me.Fore122)
        Me.TabPage3.Controls.Add(Me.Back122)
        Me.TabPage3.Controls.Add(Me.Label163)
        Me.TabPage3.Controls.Add(Me.Fore121)
        Me.TabPage3.Controls.Add(Me.Back121)
        Me.TabPage3.Controls.Add(Me.Label166)
        Me.TabPage3.Controls.Add(Me.Fore120)
        Me.TabPage3.Controls.Add(Me.Back120)
        Me.TabPage3.Controls.Add(Me.Label169)
        Me.TabPage3.Controls.Add(Me.Fore119)
        Me.TabPage3.Controls.Add(Me.Back119)
        Me.TabPage3.Controls.Add(Me.Label172)
        Me.TabPage3.Controls.Add(Me.Fore118)
        Me.TabPage3.Controls.Add(Me.Back118)
        Me.TabPage3.Controls.Add(Me.Label175)
        Me.TabPage3.Controls.Add(Me.Fore18)
        Me.TabPage3.Controls.Add(Me.Back18)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(828, 397)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "PHP"
        '
        'FONTSIZE265
        '
        Me.FONTSIZE265.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE265.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE265.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE265.FormattingEnabled = True
        Me.FONTSIZE265.Location = New System.Drawing.Point(500, 341)
        Me.FONTSIZE265.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE265.Name = "FONTSIZE265"
        Me.FONTSIZE265.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE265.Sorted = True
        Me.FONTSIZE265.TabIndex = 400
        Me.FONTSIZE265.Text = "10"
        '
        'FONTNAME265
        '
        Me.FONTNAME265.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME265.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME265.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME265.FormattingEnabled = True
        Me.FONTNAME265.Location = New System.Drawing.Point(296, 341)
        Me.FONTNAME265.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME265.Name = "FONTNAME265"
        Me.FONTNAME265.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME265.Sorted = True
        Me.FONTNAME265.TabIndex = 399
        Me.FONTNAME265.Text = "FONT NAME"
        '
        'UNDERLINE265
        '
        Me.UNDERLINE265.AutoSize = True
        Me.UNDERLINE265.Location = New System.Drawing.Point(786, 348)
        Me.UNDERLINE265.Name = "UNDERLINE265"
        Me.UNDERLINE265.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE265.TabIndex = 398
        Me.UNDERLINE265.UseVisualStyleBackColor = True
        '
        'ITALIC265
        '
        Me.ITALIC265.AutoSize = True
        Me.ITALIC265.Location = New System.Drawing.Point(702, 348)
        Me.ITALIC265.Name = "ITALIC265"
        Me.ITALIC265.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC265.TabIndex = 397
        Me.ITALIC265.UseVisualStyleBackColor = True
        '
        'BOLD265
        '
        Me.BOLD265.AutoSize = True
        Me.BOLD265.Location = New System.Drawing.Point(617, 348)
        Me.BOLD265.Name = "BOLD265"
        Me.BOLD265.Size = New System.Drawing.Size(15, 14)
        Me.BOLD265.TabIndex = 396
        Me.BOLD265.UseVisualStyleBackColor = True
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label126.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label126.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label126.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label126.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label126.Location = New System.Drawing.Point(3, 341)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(233, 24)
        Me.Label126.TabIndex = 395
        Me.Label126.Text = "Inactive Tabs"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore265
        '
        Me.Fore265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore265.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore265.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore265.Location = New System.Drawing.Point(268, 341)
        Me.Fore265.Name = "Fore265"
        Me.Fore265.Size = New System.Drawing.Size(24, 24)
        Me.Fore265.TabIndex = 394
        Me.Fore265.Tag = "260"
        '
        'Back265
        '
        Me.Back265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back265.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back265.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back265.Location = New System.Drawing.Point(240, 341)
        Me.Back265.Name = "Back265"
        Me.Back265.Size = New System.Drawing.Size(24, 24)
        Me.Back265.TabIndex = 393
        Me.Back265.Tag = "260"
        '
        'FONTSIZE127
        '
        Me.FONTSIZE127.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE127.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE127.FormattingEnabled = True
        Me.FONTSIZE127.Location = New System.Drawing.Point(500, 313)
        Me.FONTSIZE127.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE127.Name = "FONTSIZE127"
        Me.FONTSIZE127.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE127.Sorted = True
        Me.FONTSIZE127.TabIndex = 392
        Me.FONTSIZE127.Text = "10"
        '
        'FONTNAME127
        '
        Me.FONTNAME127.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME127.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME127.FormattingEnabled = True
        Me.FONTNAME127.Location = New System.Drawing.Point(296, 313)
        Me.FONTNAME127.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME127.Name = "FONTNAME127"
        Me.FONTNAME127.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME127.Sorted = True
        Me.FONTNAME127.TabIndex = 391
        Me.FONTNAME127.Text = "FONT NAME"
        '
        'UNDERLINE127
        '
        Me.UNDERLINE127.AutoSize = True
        Me.UNDERLINE127.Location = New System.Drawing.Point(786, 320)
        Me.UNDERLINE127.Name = "UNDERLINE127"
        Me.UNDERLINE127.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE127.TabIndex = 390
        Me.UNDERLINE127.UseVisualStyleBackColor = True
        '
        'ITALIC127
        '
        Me.ITALIC127.AutoSize = True
        Me.ITALIC127.Location = New System.Drawing.Point(702, 320)
        Me.ITALIC127.Name = "ITALIC127"
        Me.ITALIC127.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC127.TabIndex = 389
        Me.ITALIC127.UseVisualStyleBackColor = True
        '
        'BOLD127
        '
        Me.BOLD127.AutoSize = True
        Me.BOLD127.Location = New System.Drawing.Point(617, 320)
        Me.BOLD127.Name = "BOLD127"
        Me.BOLD127.Size = New System.Drawing.Size(15, 14)
        Me.BOLD127.TabIndex = 388
        Me.BOLD127.UseVisualStyleBackColor = True
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label122.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label122.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label122.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label122.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label122.Location = New System.Drawing.Point(3, 313)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(233, 24)
        Me.Label122.TabIndex = 387
        Me.Label122.Text = "Operator"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore127
        '
        Me.Fore127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore127.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore127.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore127.Location = New System.Drawing.Point(268, 313)
        Me.Fore127.Name = "Fore127"
        Me.Fore127.Size = New System.Drawing.Size(24, 24)
        Me.Fore127.TabIndex = 386
        Me.Fore127.Tag = "260"
        '
        'Back127
        '
        Me.Back127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back127.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back127.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back127.Location = New System.Drawing.Point(240, 313)
        Me.Back127.Name = "Back127"
        Me.Back127.Size = New System.Drawing.Size(24, 24)
        Me.Back127.TabIndex = 385
        Me.Back127.Tag = "260"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox4.Location = New System.Drawing.Point(0, 22)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(835, 10)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 384
        Me.PictureBox4.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(268, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.TabIndex = 383
        Me.Label3.Text = "F"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(240, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 18)
        Me.Label6.TabIndex = 382
        Me.Label6.Text = "B"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FONTSIZE126
        '
        Me.FONTSIZE126.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE126.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE126.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE126.FormattingEnabled = True
        Me.FONTSIZE126.Location = New System.Drawing.Point(500, 285)
        Me.FONTSIZE126.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE126.Name = "FONTSIZE126"
        Me.FONTSIZE126.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE126.Sorted = True
        Me.FONTSIZE126.TabIndex = 381
        Me.FONTSIZE126.Text = "10"
        '
        'FONTSIZE125
        '
        Me.FONTSIZE125.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE125.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE125.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE125.FormattingEnabled = True
        Me.FONTSIZE125.Location = New System.Drawing.Point(500, 257)
        Me.FONTSIZE125.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE125.Name = "FONTSIZE125"
        Me.FONTSIZE125.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE125.Sorted = True
        Me.FONTSIZE125.TabIndex = 380
        Me.FONTSIZE125.Text = "10"
        '
        'FONTSIZE124
        '
        Me.FONTSIZE124.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE124.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE124.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE124.FormattingEnabled = True
        Me.FONTSIZE124.Location = New System.Drawing.Point(500, 230)
        Me.FONTSIZE124.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE124.Name = "FONTSIZE124"
        Me.FONTSIZE124.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE124.Sorted = True
        Me.FONTSIZE124.TabIndex = 379
        Me.FONTSIZE124.Text = "10"
        '
        'FONTSIZE123
        '
        Me.FONTSIZE123.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE123.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE123.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE123.FormattingEnabled = True
        Me.FONTSIZE123.Location = New System.Drawing.Point(500, 201)
        Me.FONTSIZE123.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE123.Name = "FONTSIZE123"
        Me.FONTSIZE123.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE123.Sorted = True
        Me.FONTSIZE123.TabIndex = 378
        Me.FONTSIZE123.Text = "10"
        '
        'FONTSIZE122
        '
        Me.FONTSIZE122.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE122.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE122.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE122.FormattingEnabled = True
        Me.FONTSIZE122.Location = New System.Drawing.Point(500, 174)
        Me.FONTSIZE122.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE122.Name = "FONTSIZE122"
        Me.FONTSIZE122.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE122.Sorted = True
        Me.FONTSIZE122.TabIndex = 377
        Me.FONTSIZE122.Text = "10"
        '
        'FONTSIZE121
        '
        Me.FONTSIZE121.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE121.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE121.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE121.FormattingEnabled = True
        Me.FONTSIZE121.Location = New System.Drawing.Point(500, 146)
        Me.FONTSIZE121.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE121.Name = "FONTSIZE121"
        Me.FONTSIZE121.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE121.Sorted = True
        Me.FONTSIZE121.TabIndex = 376
        Me.FONTSIZE121.Text = "10"
        '
        'FONTSIZE120
        '
        Me.FONTSIZE120.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE120.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE120.FormattingEnabled = True
        Me.FONTSIZE120.Location = New System.Drawing.Point(500, 117)
        Me.FONTSIZE120.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE120.Name = "FONTSIZE120"
        Me.FONTSIZE120.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE120.Sorted = True
        Me.FONTSIZE120.TabIndex = 375
        Me.FONTSIZE120.Text = "10"
        '
        'FONTSIZE119
        '
        Me.FONTSIZE119.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE119.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE119.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE119.FormattingEnabled = True
        Me.FONTSIZE119.Location = New System.Drawing.Point(500, 90)
        Me.FONTSIZE119.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE119.Name = "FONTSIZE119"
        Me.FONTSIZE119.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE119.Sorted = True
        Me.FONTSIZE119.TabIndex = 374
        Me.FONTSIZE119.Text = "10"
        '
        'FONTSIZE118
        '
        Me.FONTSIZE118.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE118.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE118.FormattingEnabled = True
        Me.FONTSIZE118.Location = New System.Drawing.Point(500, 62)
        Me.FONTSIZE118.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE118.Name = "FONTSIZE118"
        Me.FONTSIZE118.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE118.Sorted = True
        Me.FONTSIZE118.TabIndex = 373
        Me.FONTSIZE118.Text = "10"
        '
        'FONTSIZE18
        '
        Me.FONTSIZE18.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE18.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE18.FormattingEnabled = True
        Me.FONTSIZE18.Location = New System.Drawing.Point(500, 33)
        Me.FONTSIZE18.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE18.Name = "FONTSIZE18"
        Me.FONTSIZE18.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE18.Sorted = True
        Me.FONTSIZE18.TabIndex = 372
        Me.FONTSIZE18.Text = "10"
        '
        'FONTNAME126
        '
        Me.FONTNAME126.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME126.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME126.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME126.FormattingEnabled = True
        Me.FONTNAME126.Location = New System.Drawing.Point(296, 285)
        Me.FONTNAME126.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME126.Name = "FONTNAME126"
        Me.FONTNAME126.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME126.Sorted = True
        Me.FONTNAME126.TabIndex = 371
        Me.FONTNAME126.Text = "FONT NAME"
        '
        'FONTNAME125
        '
        Me.FONTNAME125.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME125.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME125.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME125.FormattingEnabled = True
        Me.FONTNAME125.Location = New System.Drawing.Point(295, 257)
        Me.FONTNAME125.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME125.Name = "FONTNAME125"
        Me.FONTNAME125.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME125.Sorted = True
        Me.FONTNAME125.TabIndex = 370
        Me.FONTNAME125.Text = "FONT NAME"
        '
        'FONTNAME124
        '
        Me.FONTNAME124.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME124.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME124.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME124.FormattingEnabled = True
        Me.FONTNAME124.Location = New System.Drawing.Point(295, 229)
        Me.FONTNAME124.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME124.Name = "FONTNAME124"
        Me.FONTNAME124.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME124.Sorted = True
        Me.FONTNAME124.TabIndex = 369
        Me.FONTNAME124.Text = "FONT NAME"
        '
        'FONTNAME123
        '
        Me.FONTNAME123.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME123.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME123.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME123.FormattingEnabled = True
        Me.FONTNAME123.Location = New System.Drawing.Point(296, 201)
        Me.FONTNAME123.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME123.Name = "FONTNAME123"
        Me.FONTNAME123.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME123.Sorted = True
        Me.FONTNAME123.TabIndex = 368
        Me.FONTNAME123.Text = "FONT NAME"
        '
        'FONTNAME122
        '
        Me.FONTNAME122.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME122.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME122.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME122.FormattingEnabled = True
        Me.FONTNAME122.Location = New System.Drawing.Point(296, 173)
        Me.FONTNAME122.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME122.Name = "FONTNAME122"
        Me.FONTNAME122.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME122.Sorted = True
        Me.FONTNAME122.TabIndex = 367
        Me.FONTNAME122.Text = "FONT NAME"
        '
        'FONTNAME121
        '
        Me.FONTNAME121.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME121.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME121.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME121.FormattingEnabled = True
        Me.FONTNAME121.Location = New System.Drawing.Point(296, 146)
        Me.FONTNAME121.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME121.Name = "FONTNAME121"
        Me.FONTNAME121.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME121.Sorted = True
        Me.FONTNAME121.TabIndex = 366
        Me.FONTNAME121.Text = "FONT NAME"
        '
        'FONTNAME120
        '
        Me.FONTNAME120.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME120.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME120.FormattingEnabled = True
        Me.FONTNAME120.Location = New System.Drawing.Point(296, 117)
        Me.FONTNAME120.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME120.Name = "FONTNAME120"
        Me.FONTNAME120.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME120.Sorted = True
        Me.FONTNAME120.TabIndex = 365
        Me.FONTNAME120.Text = "FONT NAME"
        '
        'FONTNAME119
        '
        Me.FONTNAME119.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME119.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME119.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME119.FormattingEnabled = True
        Me.FONTNAME119.Location = New System.Drawing.Point(296, 90)
        Me.FONTNAME119.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME119.Name = "FONTNAME119"
        Me.FONTNAME119.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME119.Sorted = True
        Me.FONTNAME119.TabIndex = 364
        Me.FONTNAME119.Text = "FONT NAME"
        '
        'FONTNAME118
        '
        Me.FONTNAME118.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME118.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME118.FormattingEnabled = True
        Me.FONTNAME118.Location = New System.Drawing.Point(296, 62)
        Me.FONTNAME118.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME118.Name = "FONTNAME118"
        Me.FONTNAME118.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME118.Sorted = True
        Me.FONTNAME118.TabIndex = 363
        Me.FONTNAME118.Text = "FONT NAME"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(296, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(200, 16)
        Me.Label9.TabIndex = 362
        Me.Label9.Text = "FONT NAME"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UNDERLINE126
        '
        Me.UNDERLINE126.AutoSize = True
        Me.UNDERLINE126.Location = New System.Drawing.Point(786, 292)
        Me.UNDERLINE126.Name = "UNDERLINE126"
        Me.UNDERLINE126.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE126.TabIndex = 361
        Me.UNDERLINE126.UseVisualStyleBackColor = True
        '
        'UNDERLINE125
        '
        Me.UNDERLINE125.AutoSize = True
        Me.UNDERLINE125.Location = New System.Drawing.Point(786, 263)
        Me.UNDERLINE125.Name = "UNDERLINE125"
        Me.UNDERLINE125.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE125.TabIndex = 360
        Me.UNDERLINE125.UseVisualStyleBackColor = True
        '
        'UNDERLINE124
        '
        Me.UNDERLINE124.AutoSize = True
        Me.UNDERLINE124.Location = New System.Drawing.Point(786, 235)
        Me.UNDERLINE124.Name = "UNDERLINE124"
        Me.UNDERLINE124.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE124.TabIndex = 359
        Me.UNDERLINE124.UseVisualStyleBackColor = True
        '
        'UNDERLINE123
        '
        Me.UNDERLINE123.AutoSize = True
        Me.UNDERLINE123.Location = New System.Drawing.Point(786, 206)
        Me.UNDERLINE123.Name = "UNDERLINE123"
        Me.UNDERLINE123.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE123.TabIndex = 358
        Me.UNDERLINE123.UseVisualStyleBackColor = True
        '
        'UNDERLINE122
        '
        Me.UNDERLINE122.AutoSize = True
        Me.UNDERLINE122.Location = New System.Drawing.Point(786, 177)
        Me.UNDERLINE122.Name = "UNDERLINE122"
        Me.UNDERLINE122.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE122.TabIndex = 357
        Me.UNDERLINE122.UseVisualStyleBackColor = True
        '
        'UNDERLINE121
        '
        Me.UNDERLINE121.AutoSize = True
        Me.UNDERLINE121.Location = New System.Drawing.Point(786, 151)
        Me.UNDERLINE121.Name = "UNDERLINE121"
        Me.UNDERLINE121.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE121.TabIndex = 356
        Me.UNDERLINE121.UseVisualStyleBackColor = True
        '
        'UNDERLINE120
        '
        Me.UNDERLINE120.AutoSize = True
        Me.UNDERLINE120.Location = New System.Drawing.Point(786, 122)
        Me.UNDERLINE120.Name = "UNDERLINE120"
        Me.UNDERLINE120.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE120.TabIndex = 355
        Me.UNDERLINE120.UseVisualStyleBackColor = True
        '
        'UNDERLINE119
        '
        Me.UNDERLINE119.AutoSize = True
        Me.UNDERLINE119.Location = New System.Drawing.Point(786, 94)
        Me.UNDERLINE119.Name = "UNDERLINE119"
        Me.UNDERLINE119.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE119.TabIndex = 354
        Me.UNDERLINE119.UseVisualStyleBackColor = True
        '
        'UNDERLINE118
        '
        Me.UNDERLINE118.AutoSize = True
        Me.UNDERLINE118.Location = New System.Drawing.Point(786, 66)
        Me.UNDERLINE118.Name = "UNDERLINE118"
        Me.UNDERLINE118.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE118.TabIndex = 353
        Me.UNDERLINE118.UseVisualStyleBackColor = True
        '
        'UNDERLINE18
        '
        Me.UNDERLINE18.AutoSize = True
        Me.UNDERLINE18.Location = New System.Drawing.Point(786, 39)
        Me.UNDERLINE18.Name = "UNDERLINE18"
        Me.UNDERLINE18.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE18.TabIndex = 352
        Me.UNDERLINE18.UseVisualStyleBackColor = True
        '
        'ITALIC126
        '
        Me.ITALIC126.AutoSize = True
        Me.ITALIC126.Location = New System.Drawing.Point(702, 292)
        Me.ITALIC126.Name = "ITALIC126"
        Me.ITALIC126.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC126.TabIndex = 351
        Me.ITALIC126.UseVisualStyleBackColor = True
        '
        'ITALIC125
        '
        Me.ITALIC125.AutoSize = True
        Me.ITALIC125.Location = New System.Drawing.Point(702, 263)
        Me.ITALIC125.Name = "ITALIC125"
        Me.ITALIC125.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC125.TabIndex = 350
        Me.ITALIC125.UseVisualStyleBackColor = True
        '
        'ITALIC124
        '
        Me.ITALIC124.AutoSize = True
        Me.ITALIC124.Location = New System.Drawing.Point(702, 235)
        Me.ITALIC124.Name = "ITALIC124"
        Me.ITALIC124.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC124.TabIndex = 349
        Me.ITALIC124.UseVisualStyleBackColor = True
        '
        'ITALIC123
        '
        Me.ITALIC123.AutoSize = True
        Me.ITALIC123.Location = New System.Drawing.Point(702, 206)
        Me.ITALIC123.Name = "ITALIC123"
        Me.ITALIC123.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC123.TabIndex = 348
        Me.ITALIC123.UseVisualStyleBackColor = True
        '
        'ITALIC122
        '
        Me.ITALIC122.AutoSize = True
        Me.ITALIC122.Location = New System.Drawing.Point(702, 177)
        Me.ITALIC122.Name = "ITALIC122"
        Me.ITALIC122.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC122.TabIndex = 347
        Me.ITALIC122.UseVisualStyleBackColor = True
        '
        'ITALIC121
        '
        Me.ITALIC121.AutoSize = True
        Me.ITALIC121.Location = New System.Drawing.Point(702, 151)
        Me.ITALIC121.Name = "ITALIC121"
        Me.ITALIC121.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC121.TabIndex = 346
        Me.ITALIC121.UseVisualStyleBackColor = True
        '
        'ITALIC120
        '
        Me.ITALIC120.AutoSize = True
        Me.ITALIC120.Location = New System.Drawing.Point(702, 122)
        Me.ITALIC120.Name = "ITALIC120"
        Me.ITALIC120.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC120.TabIndex = 345
        Me.ITALIC120.UseVisualStyleBackColor = True
        '
        'ITALIC119
        '
        Me.ITALIC119.AutoSize = True
        Me.ITALIC119.Location = New System.Drawing.Point(702, 94)
        Me.ITALIC119.Name = "ITALIC119"
        Me.ITALIC119.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC119.TabIndex = 344
        Me.ITALIC119.UseVisualStyleBackColor = True
        '
        'ITALIC118
        '
        Me.ITALIC118.AutoSize = True
        Me.ITALIC118.Location = New System.Drawing.Point(702, 66)
        Me.ITALIC118.Name = "ITALIC118"
        Me.ITALIC118.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC118.TabIndex = 343
        Me.ITALIC118.UseVisualStyleBackColor = True
        '
        'ITALIC18
        '
        Me.ITALIC18.AutoSize = True
        Me.ITALIC18.Location = New System.Drawing.Point(702, 39)
        Me.ITALIC18.Name = "ITALIC18"
        Me.ITALIC18.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC18.TabIndex = 342
        Me.ITALIC18.UseVisualStyleBackColor = True
        '
        'BOLD126
        '
        Me.BOLD126.AutoSize = True
        Me.BOLD126.Location = New System.Drawing.Point(617, 292)
        Me.BOLD126.Name = "BOLD126"
        Me.BOLD126.Size = New System.Drawing.Size(15, 14)
        Me.BOLD126.TabIndex = 341
        Me.BOLD126.UseVisualStyleBackColor = True
        '
        'BOLD125
        '
        Me.BOLD125.AutoSize = True
        Me.BOLD125.Location = New System.Drawing.Point(617, 263)
        Me.BOLD125.Name = "BOLD125"
        Me.BOLD125.Size = New System.Drawing.Size(15, 14)
        Me.BOLD125.TabIndex = 340
        Me.BOLD125.UseVisualStyleBackColor = True
        '
        'BOLD124
        '
        Me.BOLD124.AutoSize = True
        Me.BOLD124.Location = New System.Drawing.Point(617, 235)
        Me.BOLD124.Name = "BOLD124"
        Me.BOLD124.Size = New System.Drawing.Size(15, 14)
        Me.BOLD124.TabIndex = 339
        Me.BOLD124.UseVisualStyleBackColor = True
        '
        'BOLD123
        '
        Me.BOLD123.AutoSize = True
        Me.BOLD123.Location = New System.Drawing.Point(617, 206)
        Me.BOLD123.Name = "BOLD123"
        Me.BOLD123.Size = New System.Drawing.Size(15, 14)
        Me.BOLD123.TabIndex = 338
        Me.BOLD123.UseVisualStyleBackColor = True
        '
        'BOLD122
        '
        Me.BOLD122.AutoSize = True
        Me.BOLD122.Location = New System.Drawing.Point(617, 177)
        Me.BOLD122.Name = "BOLD122"
        Me.BOLD122.Size = New System.Drawing.Size(15, 14)
        Me.BOLD122.TabIndex = 337
        Me.BOLD122.UseVisualStyleBackColor = True
        '
        'BOLD121
        '
        Me.BOLD121.AutoSize = True
        Me.BOLD121.Location = New System.Drawing.Point(617, 151)
        Me.BOLD121.Name = "BOLD121"
        Me.BOLD121.Size = New System.Drawing.Size(15, 14)
        Me.BOLD121.TabIndex = 336
        Me.BOLD121.UseVisualStyleBackColor = True
        '
        'BOLD120
        '
        Me.BOLD120.AutoSize = True
        Me.BOLD120.Location = New System.Drawing.Point(617, 122)
        Me.BOLD120.Name = "BOLD120"
        Me.BOLD120.Size = New System.Drawing.Size(15, 14)
        Me.BOLD120.TabIndex = 335
        Me.BOLD120.UseVisualStyleBackColor = True
        '
        'BOLD119
        '
        Me.BOLD119.AutoSize = True
        Me.BOLD119.Location = New System.Drawing.Point(617, 94)
        Me.BOLD119.Name = "BOLD119"
        Me.BOLD119.Size = New System.Drawing.Size(15, 14)
        Me.BOLD119.TabIndex = 334
        Me.BOLD119.UseVisualStyleBackColor = True
        '
        'BOLD118
        '
        Me.BOLD118.AutoSize = True
        Me.BOLD118.Location = New System.Drawing.Point(617, 66)
        Me.BOLD118.Name = "BOLD118"
        Me.BOLD118.Size = New System.Drawing.Size(15, 14)
        Me.BOLD118.TabIndex = 333
        Me.BOLD118.UseVisualStyleBackColor = True
        '
        'BOLD18
        '
        Me.BOLD18.AutoSize = True
    End Sub

End Class
