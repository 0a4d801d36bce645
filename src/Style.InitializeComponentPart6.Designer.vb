Partial Class Style
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.Label50.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label50.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(0, 128)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(231, 32)
        Me.Label50.TabIndex = 53
        Me.Label50.Text = "SIMPLE STRING"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(274, 128)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(33, 32)
        Me.Label51.TabIndex = 52
        Me.Label51.Tag = "120"
        '
        'Label52
        '
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(237, 128)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(33, 32)
        Me.Label52.TabIndex = 51
        Me.Label52.Tag = "120"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label53.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label53.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(296, 4)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(200, 16)
        Me.Label53.TabIndex = 267
        Me.Label53.Text = "FONT NAME"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(786, 376)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 266
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(786, 350)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 265
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(786, 322)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 264
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(786, 292)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 263
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label54.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(0, 344)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(231, 32)
        Me.Label54.TabIndex = 71
        Me.Label54.Text = "STRING VARIABLE"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(786, 263)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 262
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(786, 235)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 261
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(786, 206)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 260
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(237, 380)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(33, 32)
        Me.Label55.TabIndex = 72
        Me.Label55.Tag = "127"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(786, 177)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 259
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(786, 151)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 258
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(786, 122)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10.TabIndex = 257
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(786, 94)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox11.TabIndex = 256
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(786, 39)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox12.TabIndex = 254
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(786, 66)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox13.TabIndex = 255
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(274, 380)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(33, 32)
        Me.Label59.TabIndex = 73
        Me.Label59.Tag = "127"
        '
        'ComboBox27
        '
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Location = New System.Drawing.Point(192, 7)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox27.TabIndex = 0
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(702, 376)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox14.TabIndex = 253
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'ComboBox28
        '
        Me.ComboBox28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ComboBox28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox28.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Location = New System.Drawing.Point(-99, -126)
        Me.ComboBox28.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox28.Sorted = True
        Me.ComboBox28.TabIndex = 182
        Me.ComboBox28.Text = "FONT NAME"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(828, 391)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "PHP"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label60)
        Me.Panel1.Controls.Add(Me.Label59)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.Label61)
        Me.Panel1.Controls.Add(Me.Label62)
        Me.Panel1.Controls.Add(Me.Label63)
        Me.Panel1.Controls.Add(Me.Label64)
        Me.Panel1.Controls.Add(Me.Label65)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Controls.Add(Me.Label67)
        Me.Panel1.Controls.Add(Me.Label68)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Location = New System.Drawing.Point(-6, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(366, 418)
        Me.Panel1.TabIndex = 7
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label60.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(0, 380)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(231, 32)
        Me.Label60.TabIndex = 74
        Me.Label60.Text = "OPERATOR"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label61.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(0, 92)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(231, 32)
        Me.Label61.TabIndex = 50
        Me.Label61.Text = "STRING"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(274, 92)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(33, 32)
        Me.Label62.TabIndex = 49
        Me.Label62.Tag = "119"
        '
        'Label63
        '
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label63.Location = New System.Drawing.Point(237, 92)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(33, 32)
        Me.Label63.TabIndex = 48
        Me.Label63.Tag = "119"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label64.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(0, 56)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(231, 32)
        Me.Label64.TabIndex = 47
        Me.Label64.Text = "DEFAULT"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(274, 56)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(33, 32)
        Me.Label65.TabIndex = 46
        Me.Label65.Tag = "118"
        '
        'Label66
        '
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label66.Location = New System.Drawing.Point(237, 56)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(33, 32)
        Me.Label66.TabIndex = 45
        Me.Label66.Tag = "118"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label67.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(0, 20)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(231, 32)
        Me.Label67.TabIndex = 44
        Me.Label67.Text = "QUESTION MARK"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label68.Location = New System.Drawing.Point(274, 20)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(33, 32)
        Me.Label68.TabIndex = 43
        Me.Label68.Tag = "18"
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(702, 350)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox15.TabIndex = 252
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(702, 322)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox16.TabIndex = 251
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(702, 292)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox17.TabIndex = 250
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(702, 263)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox18.TabIndex = 249
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(702, 235)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox19.TabIndex = 248
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(702, 206)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox20.TabIndex = 247
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(702, 177)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox21.TabIndex = 246
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(702, 151)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox22.TabIndex = 245
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(702, 122)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox23.TabIndex = 244
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(702, 94)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox24.TabIndex = 243
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(702, 66)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox25.TabIndex = 242
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(702, 39)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox26.TabIndex = 241
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(617, 376)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox27.TabIndex = 240
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(617, 350)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox28.TabIndex = 239
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(617, 322)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox29.TabIndex = 238
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(617, 292)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox30.TabIndex = 237
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(617, 263)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox31.TabIndex = 236
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(617, 235)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox32.TabIndex = 235
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(617, 206)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox33.TabIndex = 234
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(617, 177)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox34.TabIndex = 233
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(617, 151)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox35.TabIndex = 232
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(617, 122)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox36.TabIndex = 231
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.ComboBox28)
        Me.TabPage5.Controls.Add(Me.ComboBox27)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(828, 391)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "HTML"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(617, 94)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox37.TabIndex = 230
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(617, 66)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox38.TabIndex = 229
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(617, 39)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox39.TabIndex = 228
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label69.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label69.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(752, 4)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(81, 18)
        Me.Label69.TabIndex = 227
        Me.Label69.Text = "UNDERLINE"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label70.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label70.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label70.Location = New System.Drawing.Point(668, 4)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(80, 18)
        Me.Label70.TabIndex = 226
        Me.Label70.Text = "ITALIC"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label71.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label71.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(584, 4)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(80, 18)
        Me.Label71.TabIndex = 225
        Me.Label71.Text = "BOLD"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label72.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label72.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(500, 4)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(80, 18)
        Me.Label72.TabIndex = 224
        Me.Label72.Text = "FONT SIZE"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label73.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label73.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label73.Location = New System.Drawing.Point(3, 4)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(233, 18)
        Me.Label73.TabIndex = 223
        Me.Label73.Text = "STYLE"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox29
        '
        Me.ComboBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ComboBox29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox29.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Location = New System.Drawing.Point(296, 33)
        Me.ComboBox29.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox29.Sorted = True
        Me.ComboBox29.TabIndex = 181
        Me.ComboBox29.Text = "FONT NAME"
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label74.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label74.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label74.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label74.Location = New System.Drawing.Point(3, 369)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(233, 24)
        Me.Label74.TabIndex = 220
        Me.Label74.Text = "Inactive Tabs"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(268, 369)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(24, 24)
        Me.Label75.TabIndex = 219
        Me.Label75.Tag = "263"
        '
        'Label76
        '
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label76.Location = New System.Drawing.Point(240, 369)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(24, 24)
        Me.Label76.TabIndex = 218
        Me.Label76.Tag = "263"
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label77.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label77.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label77.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label77.Location = New System.Drawing.Point(3, 341)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(233, 24)
        Me.Label77.TabIndex = 217
        Me.Label77.Text = "Active Tab Focused"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label78.Location = New System.Drawing.Point(268, 341)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(24, 24)
        Me.Label78.TabIndex = 216
        Me.Label78.Tag = "262"
        '
        'Label79
        '
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label79.Location = New System.Drawing.Point(240, 341)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(24, 24)
        Me.Label79.TabIndex = 215
        Me.Label79.Tag = "262"
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label80.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label80.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(3, 313)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(233, 24)
        Me.Label80.TabIndex = 214
        Me.Label80.Text = "Smart Highlighting"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(268, 313)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(24, 24)
        Me.Label81.TabIndex = 213
        Me.Label81.Tag = "261"
        '
        'Label82
        '
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(240, 313)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(24, 24)
        Me.Label82.TabIndex = 212
        Me.Label82.Tag = "261"
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label83.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label83.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(3, 285)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(233, 24)
        Me.Label83.TabIndex = 211
        Me.Label83.Text = "Selected Text Color"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(268, 285)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(24, 24)
        Me.Label84.TabIndex = 210
        Me.Label84.Tag = "260"
        '
        'Label85
        '
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label85.Location = New System.Drawing.Point(240, 285)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(24, 24)
        Me.Label85.TabIndex = 209
        Me.Label85.Tag = "260"
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label86.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label86.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label86.Location = New System.Drawing.Point(3, 257)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(233, 24)
        Me.Label86.TabIndex = 208
        Me.Label86.Text = "Bad Brace Color"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label87.Location = New System.Drawing.Point(268, 257)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(24, 24)
        Me.Label87.TabIndex = 207
        Me.Label87.Tag = "35"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.PictureBox2)
        Me.TabPage6.Controls.Add(Me.Label15)
        Me.TabPage6.Controls.Add(Me.Label20)
        Me.TabPage6.Controls.Add(Me.ComboBox1)
        Me.TabPage6.Controls.Add(Me.ComboBox3)
        Me.TabPage6.Controls.Add(Me.ComboBox4)
        Me.TabPage6.Controls.Add(Me.ComboBox5)
        Me.TabPage6.Controls.Add(Me.ComboBox6)
        Me.TabPage6.Controls.Add(Me.ComboBox7)
        Me.TabPage6.Controls.Add(Me.ComboBox8)
        Me.TabPage6.Controls.Add(Me.ComboBox9)
        Me.TabPage6.Controls.Add(Me.ComboBox10)
        Me.TabPage6.Controls.Add(Me.ComboBox11)
        Me.TabPage6.Controls.Add(Me.ComboBox12)
        Me.TabPage6.Controls.Add(Me.ComboBox13)
        Me.TabPage6.Controls.Add(Me.ComboBox14)
        Me.TabPage6.Controls.Add(Me.ComboBox15)
        Me.TabPage6.Controls.Add(Me.ComboBox16)
        Me.TabPage6.Controls.Add(Me.ComboBox17)
        Me.TabPage6.Controls.Add(Me.ComboBox18)
        Me.TabPage6.Controls.Add(Me.ComboBox19)
        Me.TabPage6.Controls.Add(Me.ComboBox20)
        Me.TabPage6.Controls.Add(Me.ComboBox21)
        Me.TabPage6.Controls.Add(Me.ComboBox22)
        Me.TabPage6.Controls.Add(Me.ComboBox23)
        Me.TabPage6.Controls.Add(Me.ComboBox24)
        Me.TabPage6.Controls.Add(Me.ComboBox25)
        Me.TabPage6.Controls.Add(Me.ComboBox26)
        Me.TabPage6.Controls.Add(Me.Label53)
        Me.TabPage6.Controls.Add(Me.CheckBox1)
        Me.TabPage6.Controls.Add(Me.CheckBox2)
        Me.TabPage6.Controls.Add(Me.CheckBox3)
        Me.TabPage6.Controls.Add(Me.CheckBox4)
        Me.TabPage6.Controls.Add(Me.CheckBox5)
        Me.TabPage6.Controls.Add(Me.CheckBox6)
        Me.TabPage6.Controls.Add(Me.CheckBox7)
        Me.TabPage6.Controls.Add(Me.CheckBox8)
        Me.TabPage6.Controls.Add(Me.CheckBox9)
        Me.TabPage6.Controls.Add(Me.CheckBox10)
        Me.TabPage6.Controls.Add(Me.CheckBox11)
        Me.TabPage6.Controls.Add(Me.CheckBox13)
        Me.TabPage6.Controls.Add(Me.CheckBox12)
        Me.TabPage6.Controls.Add(Me.CheckBox14)
        Me.TabPage6.Controls.Add(Me.CheckBox15)
        Me.TabPage6.Controls.Add(Me.CheckBox16)
        Me.TabPage6.Controls.Add(Me.CheckBox17)
        Me.TabPage6.Controls.Add(Me.CheckBox18)
        Me.TabPage6.Controls.Add(Me.CheckBox19)
        Me.TabPage6.Controls.Add(Me.CheckBox20)
        Me.TabPage6.Controls.Add(Me.CheckBox21)
        Me.TabPage6.Controls.Add(Me.CheckBox22)
        Me.TabPage6.Controls.Add(Me.CheckBox23)
        Me.TabPage6.Controls.Add(Me.CheckBox24)
        Me.TabPage6.Controls.Add(Me.CheckBox25)
        Me.TabPage6.Controls.Add(Me.CheckBox26)
        Me.TabPage6.Controls.Add(Me.CheckBox27)
        Me.TabPage6.Controls.Add(Me.CheckBox28)
        Me.TabPage6.Controls.Add(Me.CheckBox29)
        Me.TabPage6.Controls.Add(Me.CheckBox30)
        Me.TabPage6.Controls.Add(Me.CheckBox31)
        Me.TabPage6.Controls.Add(Me.CheckBox32)
        Me.TabPage6.Controls.Add(Me.CheckBox33)
        Me.TabPage6.Controls.Add(Me.CheckBox34)
        Me.TabPage6.Controls.Add(Me.CheckBox35)
        Me.TabPage6.Controls.Add(Me.CheckBox36)
        Me.TabPage6.Controls.Add(Me.CheckBox37)
        Me.TabPage6.Controls.Add(Me.CheckBox38)
        Me.TabPage6.Controls.Add(Me.CheckBox39)
        Me.TabPage6.Controls.Add(Me.Label69)
        Me.TabPage6.Controls.Add(Me.Label70)
        Me.TabPage6.Controls.Add(Me.Label71)
        Me.TabPage6.Controls.Add(Me.Label72)
        Me.TabPage6.Controls.Add(Me.Label73)
        Me.TabPage6.Controls.Add(Me.ComboBox29)
        Me.TabPage6.Controls.Add(Me.Label74)
        Me.TabPage6.Controls.Add(Me.Label75)
        Me.TabPage6.Controls.Add(Me.Label76)
        Me.TabPage6.Controls.Add(Me.Label77)
        Me.TabPage6.Controls.Add(Me.Label78)
        Me.TabPage6.Controls.Add(Me.Label79)
        Me.TabPage6.Controls.Add(Me.Label80)
        Me.TabPage6.Controls.Add(Me.Label81)
        Me.TabPage6.Controls.Add(Me.Label82)
        Me.TabPage6.Controls.Add(Me.Label83)
        Me.TabPage6.Controls.Add(Me.Label84)
        Me.TabPage6.Controls.Add(Me.Label85)
        Me.TabPage6.Controls.Add(Me.Label86)
        Me.TabPage6.Controls.Add(Me.Label87)
        Me.TabPage6.Controls.Add(Me.Label88)
        Me.TabPage6.Controls.Add(Me.Label89)
        Me.TabPage6.Controls.Add(Me.Label90)
        Me.TabPage6.Controls.Add(Me.Label91)
        Me.TabPage6.Controls.Add(Me.Label92)
        Me.TabPage6.Controls.Add(Me.Label93)
        Me.TabPage6.Controls.Add(Me.Label94)
        Me.TabPage6.Controls.Add(Me.Label95)
        Me.TabPage6.Controls.Add(Me.Label96)
        Me.TabPage6.Controls.Add(Me.Label97)
        Me.TabPage6.Controls.Add(Me.Label98)
        Me.TabPage6.Controls.Add(Me.Label99)
        Me.TabPage6.Controls.Add(Me.Label100)
        Me.TabPage6.Controls.Add(Me.Label101)
        Me.TabPage6.Controls.Add(Me.Label102)
        Me.TabPage6.Controls.Add(Me.Label103)
        Me.TabPage6.Controls.Add(Me.Label104)
        Me.TabPage6.Controls.Add(Me.Label105)
        Me.TabPage6.Controls.Add(Me.Label106)
        Me.TabPage6.Controls.Add(Me.Label107)
        Me.TabPage6.Controls.Add(Me.Label108)
        Me.TabPage6.Controls.Add(Me.Label109)
        Me.TabPage6.Controls.Add(Me.Label110)
        Me.TabPage6.Controls.Add(Me.Label111)
        Me.TabPage6.Controls.Add(Me.Label112)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(828, 391)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "Global Styles"
        '
        'Label88
        '
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label88.Location = New System.Drawing.Point(240, 257)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(24, 24)
        Me.Label88.TabIndex = 206
        Me.Label88.Tag = "35"
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label89.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label89.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(3, 229)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(233, 24)
        Me.Label89.TabIndex = 205
        Me.Label89.Text = "Brace Highlight Style"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label90.Location = New System.Drawing.Point(268, 229)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(24, 24)
        Me.Label90.TabIndex = 204
        Me.Label90.Tag = "34"
        '
        'Label91
        '
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label91.Location = New System.Drawing.Point(240, 229)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(24, 24)
        Me.Label91.TabIndex = 203
        Me.Label91.Tag = "34"
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label92.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
    End Sub
End Class
