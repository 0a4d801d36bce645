Partial Class Style
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'FONTNAME257
        '
        Me.FONTNAME257.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME257.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME257.FormattingEnabled = True
        Me.FONTNAME257.Location = New System.Drawing.Point(296, 117)
        Me.FONTNAME257.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME257.Name = "FONTNAME257"
        Me.FONTNAME257.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME257.Sorted = True
        Me.FONTNAME257.TabIndex = 270
        Me.FONTNAME257.Text = "FONT NAME"
        '
        'FONTNAME256
        '
        Me.FONTNAME256.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME256.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME256.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME256.FormattingEnabled = True
        Me.FONTNAME256.Location = New System.Drawing.Point(296, 90)
        Me.FONTNAME256.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME256.Name = "FONTNAME256"
        Me.FONTNAME256.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME256.Sorted = True
        Me.FONTNAME256.TabIndex = 269
        Me.FONTNAME256.Text = "FONT NAME"
        '
        'FONTNAME33
        '
        Me.FONTNAME33.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME33.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME33.FormattingEnabled = True
        Me.FONTNAME33.Location = New System.Drawing.Point(296, 62)
        Me.FONTNAME33.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME33.Name = "FONTNAME33"
        Me.FONTNAME33.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME33.Sorted = True
        Me.FONTNAME33.TabIndex = 268
        Me.FONTNAME33.Text = "FONT NAME"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(296, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.TabIndex = 267
        Me.Label1.Text = "FONT NAME"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UNDERLINE263
        '
        Me.UNDERLINE263.AutoSize = True
        Me.UNDERLINE263.Location = New System.Drawing.Point(786, 376)
        Me.UNDERLINE263.Name = "UNDERLINE263"
        Me.UNDERLINE263.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE263.TabIndex = 266
        Me.UNDERLINE263.UseVisualStyleBackColor = True
        '
        'UNDERLINE262
        '
        Me.UNDERLINE262.AutoSize = True
        Me.UNDERLINE262.Location = New System.Drawing.Point(786, 350)
        Me.UNDERLINE262.Name = "UNDERLINE262"
        Me.UNDERLINE262.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE262.TabIndex = 265
        Me.UNDERLINE262.UseVisualStyleBackColor = True
        '
        'UNDERLINE261
        '
        Me.UNDERLINE261.AutoSize = True
        Me.UNDERLINE261.Location = New System.Drawing.Point(786, 322)
        Me.UNDERLINE261.Name = "UNDERLINE261"
        Me.UNDERLINE261.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE261.TabIndex = 264
        Me.UNDERLINE261.UseVisualStyleBackColor = True
        '
        'UNDERLINE260
        '
        Me.UNDERLINE260.AutoSize = True
        Me.UNDERLINE260.Location = New System.Drawing.Point(786, 292)
        Me.UNDERLINE260.Name = "UNDERLINE260"
        Me.UNDERLINE260.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE260.TabIndex = 263
        Me.UNDERLINE260.UseVisualStyleBackColor = True
        '
        'UNDERLINE35
        '
        Me.UNDERLINE35.AutoSize = True
        Me.UNDERLINE35.Location = New System.Drawing.Point(786, 263)
        Me.UNDERLINE35.Name = "UNDERLINE35"
        Me.UNDERLINE35.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE35.TabIndex = 262
        Me.UNDERLINE35.UseVisualStyleBackColor = True
        '
        'UNDERLINE34
        '
        Me.UNDERLINE34.AutoSize = True
        Me.UNDERLINE34.Location = New System.Drawing.Point(786, 235)
        Me.UNDERLINE34.Name = "UNDERLINE34"
        Me.UNDERLINE34.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE34.TabIndex = 261
        Me.UNDERLINE34.UseVisualStyleBackColor = True
        '
        'UNDERLINE37
        '
        Me.UNDERLINE37.AutoSize = True
        Me.UNDERLINE37.Location = New System.Drawing.Point(786, 206)
        Me.UNDERLINE37.Name = "UNDERLINE37"
        Me.UNDERLINE37.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE37.TabIndex = 260
        Me.UNDERLINE37.UseVisualStyleBackColor = True
        '
        'UNDERLINE259
        '
        Me.UNDERLINE259.AutoSize = True
        Me.UNDERLINE259.Location = New System.Drawing.Point(786, 177)
        Me.UNDERLINE259.Name = "UNDERLINE259"
        Me.UNDERLINE259.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE259.TabIndex = 259
        Me.UNDERLINE259.UseVisualStyleBackColor = True
        '
        'UNDERLINE258
        '
        Me.UNDERLINE258.AutoSize = True
        Me.UNDERLINE258.Location = New System.Drawing.Point(786, 151)
        Me.UNDERLINE258.Name = "UNDERLINE258"
        Me.UNDERLINE258.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE258.TabIndex = 258
        Me.UNDERLINE258.UseVisualStyleBackColor = True
        '
        'UNDERLINE257
        '
        Me.UNDERLINE257.AutoSize = True
        Me.UNDERLINE257.Location = New System.Drawing.Point(786, 122)
        Me.UNDERLINE257.Name = "UNDERLINE257"
        Me.UNDERLINE257.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE257.TabIndex = 257
        Me.UNDERLINE257.UseVisualStyleBackColor = True
        '
        'UNDERLINE256
        '
        Me.UNDERLINE256.AutoSize = True
        Me.UNDERLINE256.Location = New System.Drawing.Point(786, 94)
        Me.UNDERLINE256.Name = "UNDERLINE256"
        Me.UNDERLINE256.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE256.TabIndex = 256
        Me.UNDERLINE256.UseVisualStyleBackColor = True
        '
        'UNDERLINE33
        '
        Me.UNDERLINE33.AutoSize = True
        Me.UNDERLINE33.Location = New System.Drawing.Point(786, 66)
        Me.UNDERLINE33.Name = "UNDERLINE33"
        Me.UNDERLINE33.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE33.TabIndex = 255
        Me.UNDERLINE33.UseVisualStyleBackColor = True
        '
        'UNDERLINE32
        '
        Me.UNDERLINE32.AutoSize = True
        Me.UNDERLINE32.Location = New System.Drawing.Point(786, 39)
        Me.UNDERLINE32.Name = "UNDERLINE32"
        Me.UNDERLINE32.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE32.TabIndex = 254
        Me.UNDERLINE32.UseVisualStyleBackColor = True
        '
        'ITALIC263
        '
        Me.ITALIC263.AutoSize = True
        Me.ITALIC263.Location = New System.Drawing.Point(702, 376)
        Me.ITALIC263.Name = "ITALIC263"
        Me.ITALIC263.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC263.TabIndex = 253
        Me.ITALIC263.UseVisualStyleBackColor = True
        '
        'ITALIC262
        '
        Me.ITALIC262.AutoSize = True
        Me.ITALIC262.Location = New System.Drawing.Point(702, 350)
        Me.ITALIC262.Name = "ITALIC262"
        Me.ITALIC262.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC262.TabIndex = 252
        Me.ITALIC262.UseVisualStyleBackColor = True
        '
        'ITALIC261
        '
        Me.ITALIC261.AutoSize = True
        Me.ITALIC261.Location = New System.Drawing.Point(702, 322)
        Me.ITALIC261.Name = "ITALIC261"
        Me.ITALIC261.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC261.TabIndex = 251
        Me.ITALIC261.UseVisualStyleBackColor = True
        '
        'ITALIC260
        '
        Me.ITALIC260.AutoSize = True
        Me.ITALIC260.Location = New System.Drawing.Point(702, 292)
        Me.ITALIC260.Name = "ITALIC260"
        Me.ITALIC260.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC260.TabIndex = 250
        Me.ITALIC260.UseVisualStyleBackColor = True
        '
        'ITALIC35
        '
        Me.ITALIC35.AutoSize = True
        Me.ITALIC35.Location = New System.Drawing.Point(702, 263)
        Me.ITALIC35.Name = "ITALIC35"
        Me.ITALIC35.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC35.TabIndex = 249
        Me.ITALIC35.UseVisualStyleBackColor = True
        '
        'ITALIC34
        '
        Me.ITALIC34.AutoSize = True
        Me.ITALIC34.Location = New System.Drawing.Point(702, 235)
        Me.ITALIC34.Name = "ITALIC34"
        Me.ITALIC34.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC34.TabIndex = 248
        Me.ITALIC34.UseVisualStyleBackColor = True
        '
        'ITALIC37
        '
        Me.ITALIC37.AutoSize = True
        Me.ITALIC37.Location = New System.Drawing.Point(702, 206)
        Me.ITALIC37.Name = "ITALIC37"
        Me.ITALIC37.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC37.TabIndex = 247
        Me.ITALIC37.UseVisualStyleBackColor = True
        '
        'ITALIC259
        '
        Me.ITALIC259.AutoSize = True
        Me.ITALIC259.Location = New System.Drawing.Point(702, 177)
        Me.ITALIC259.Name = "ITALIC259"
        Me.ITALIC259.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC259.TabIndex = 246
        Me.ITALIC259.UseVisualStyleBackColor = True
        '
        'ITALIC258
        '
        Me.ITALIC258.AutoSize = True
        Me.ITALIC258.Location = New System.Drawing.Point(702, 151)
        Me.ITALIC258.Name = "ITALIC258"
        Me.ITALIC258.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC258.TabIndex = 245
        Me.ITALIC258.UseVisualStyleBackColor = True
        '
        'ITALIC257
        '
        Me.ITALIC257.AutoSize = True
        Me.ITALIC257.Location = New System.Drawing.Point(702, 122)
        Me.ITALIC257.Name = "ITALIC257"
        Me.ITALIC257.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC257.TabIndex = 244
        Me.ITALIC257.UseVisualStyleBackColor = True
        '
        'ITALIC256
        '
        Me.ITALIC256.AutoSize = True
        Me.ITALIC256.Location = New System.Drawing.Point(702, 94)
        Me.ITALIC256.Name = "ITALIC256"
        Me.ITALIC256.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC256.TabIndex = 243
        Me.ITALIC256.UseVisualStyleBackColor = True
        '
        'ITALIC33
        '
        Me.ITALIC33.AutoSize = True
        Me.ITALIC33.Location = New System.Drawing.Point(702, 66)
        Me.ITALIC33.Name = "ITALIC33"
        Me.ITALIC33.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC33.TabIndex = 242
        Me.ITALIC33.UseVisualStyleBackColor = True
        '
        'ITALIC32
        '
        Me.ITALIC32.AutoSize = True
        Me.ITALIC32.Location = New System.Drawing.Point(702, 39)
        Me.ITALIC32.Name = "ITALIC32"
        Me.ITALIC32.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC32.TabIndex = 241
        Me.ITALIC32.UseVisualStyleBackColor = True
        '
        'BOLD263
        '
        Me.BOLD263.AutoSize = True
        Me.BOLD263.Location = New System.Drawing.Point(617, 376)
        Me.BOLD263.Name = "BOLD263"
        Me.BOLD263.Size = New System.Drawing.Size(15, 14)
        Me.BOLD263.TabIndex = 240
        Me.BOLD263.UseVisualStyleBackColor = True
        '
        'BOLD262
        '
        Me.BOLD262.AutoSize = True
        Me.BOLD262.Location = New System.Drawing.Point(617, 350)
        Me.BOLD262.Name = "BOLD262"
        Me.BOLD262.Size = New System.Drawing.Size(15, 14)
        Me.BOLD262.TabIndex = 239
        Me.BOLD262.UseVisualStyleBackColor = True
        '
        'BOLD261
        '
        Me.BOLD261.AutoSize = True
        Me.BOLD261.Location = New System.Drawing.Point(617, 322)
        Me.BOLD261.Name = "BOLD261"
        Me.BOLD261.Size = New System.Drawing.Size(15, 14)
        Me.BOLD261.TabIndex = 238
        Me.BOLD261.UseVisualStyleBackColor = True
        '
        'BOLD260
        '
        Me.BOLD260.AutoSize = True
        Me.BOLD260.Location = New System.Drawing.Point(617, 292)
        Me.BOLD260.Name = "BOLD260"
        Me.BOLD260.Size = New System.Drawing.Size(15, 14)
        Me.BOLD260.TabIndex = 237
        Me.BOLD260.UseVisualStyleBackColor = True
        '
        'BOLD35
        '
        Me.BOLD35.AutoSize = True
        Me.BOLD35.Location = New System.Drawing.Point(617, 263)
        Me.BOLD35.Name = "BOLD35"
        Me.BOLD35.Size = New System.Drawing.Size(15, 14)
        Me.BOLD35.TabIndex = 236
        Me.BOLD35.UseVisualStyleBackColor = True
        '
        'BOLD34
        '
        Me.BOLD34.AutoSize = True
        Me.BOLD34.Location = New System.Drawing.Point(617, 235)
        Me.BOLD34.Name = "BOLD34"
        Me.BOLD34.Size = New System.Drawing.Size(15, 14)
        Me.BOLD34.TabIndex = 235
        Me.BOLD34.UseVisualStyleBackColor = True
        '
        'BOLD37
        '
        Me.BOLD37.AutoSize = True
        Me.BOLD37.Location = New System.Drawing.Point(617, 206)
        Me.BOLD37.Name = "BOLD37"
        Me.BOLD37.Size = New System.Drawing.Size(15, 14)
        Me.BOLD37.TabIndex = 234
        Me.BOLD37.UseVisualStyleBackColor = True
        '
        'BOLD259
        '
        Me.BOLD259.AutoSize = True
        Me.BOLD259.Location = New System.Drawing.Point(617, 177)
        Me.BOLD259.Name = "BOLD259"
        Me.BOLD259.Size = New System.Drawing.Size(15, 14)
        Me.BOLD259.TabIndex = 233
        Me.BOLD259.UseVisualStyleBackColor = True
        '
        'BOLD258
        '
        Me.BOLD258.AutoSize = True
        Me.BOLD258.Location = New System.Drawing.Point(617, 151)
        Me.BOLD258.Name = "BOLD258"
        Me.BOLD258.Size = New System.Drawing.Size(15, 14)
        Me.BOLD258.TabIndex = 232
        Me.BOLD258.UseVisualStyleBackColor = True
        '
        'BOLD257
        '
        Me.BOLD257.AutoSize = True
        Me.BOLD257.Location = New System.Drawing.Point(617, 122)
        Me.BOLD257.Name = "BOLD257"
        Me.BOLD257.Size = New System.Drawing.Size(15, 14)
        Me.BOLD257.TabIndex = 231
        Me.BOLD257.UseVisualStyleBackColor = True
        '
        'BOLD256
        '
        Me.BOLD256.AutoSize = True
        Me.BOLD256.Location = New System.Drawing.Point(617, 94)
        Me.BOLD256.Name = "BOLD256"
        Me.BOLD256.Size = New System.Drawing.Size(15, 14)
        Me.BOLD256.TabIndex = 230
        Me.BOLD256.UseVisualStyleBackColor = True
        '
        'BOLD33
        '
        Me.BOLD33.AutoSize = True
        Me.BOLD33.Location = New System.Drawing.Point(617, 66)
        Me.BOLD33.Name = "BOLD33"
        Me.BOLD33.Size = New System.Drawing.Size(15, 14)
        Me.BOLD33.TabIndex = 229
        Me.BOLD33.UseVisualStyleBackColor = True
        '
        'BOLD32
        '
        Me.BOLD32.AutoSize = True
        Me.BOLD32.Location = New System.Drawing.Point(617, 39)
        Me.BOLD32.Name = "BOLD32"
        Me.BOLD32.Size = New System.Drawing.Size(15, 14)
        Me.BOLD32.TabIndex = 228
        Me.BOLD32.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label58.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label58.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(752, 4)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(81, 18)
        Me.Label58.TabIndex = 227
        Me.Label58.Text = "UNDERLINE"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label57.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label57.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(668, 4)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(80, 18)
        Me.Label57.TabIndex = 226
        Me.Label57.Text = "ITALIC"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label56.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label56.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(584, 4)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(80, 18)
        Me.Label56.TabIndex = 225
        Me.Label56.Text = "BOLD"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(500, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 18)
        Me.Label19.TabIndex = 224
        Me.Label19.Text = "FONT SIZE"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(3, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(233, 18)
        Me.Label7.TabIndex = 223
        Me.Label7.Text = "STYLE"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FONTNAME32
        '
        Me.FONTNAME32.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME32.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME32.FormattingEnabled = True
        Me.FONTNAME32.Location = New System.Drawing.Point(296, 33)
        Me.FONTNAME32.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME32.Name = "FONTNAME32"
        Me.FONTNAME32.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME32.Sorted = True
        Me.FONTNAME32.TabIndex = 181
        Me.FONTNAME32.Text = "FONT NAME"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(3, 369)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(233, 24)
        Me.Label5.TabIndex = 220
        Me.Label5.Text = "Inactive Tabs"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore263
        '
        Me.Fore263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore263.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore263.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore263.Location = New System.Drawing.Point(268, 369)
        Me.Fore263.Name = "Fore263"
        Me.Fore263.Size = New System.Drawing.Size(24, 24)
        Me.Fore263.TabIndex = 219
        Me.Fore263.Tag = ""
        '
        'Back263
        '
        Me.Back263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back263.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back263.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back263.Location = New System.Drawing.Point(240, 369)
        Me.Back263.Name = "Back263"
        Me.Back263.Size = New System.Drawing.Size(24, 24)
        Me.Back263.TabIndex = 218
        Me.Back263.Tag = ""
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(3, 341)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(233, 24)
        Me.Label11.TabIndex = 217
        Me.Label11.Text = "Active Tab Focused"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore262
        '
        Me.Fore262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore262.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore262.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore262.Location = New System.Drawing.Point(268, 341)
        Me.Fore262.Name = "Fore262"
        Me.Fore262.Size = New System.Drawing.Size(24, 24)
        Me.Fore262.TabIndex = 216
        Me.Fore262.Tag = ""
        '
        'Back262
        '
        Me.Back262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back262.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back262.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back262.Location = New System.Drawing.Point(240, 341)
        Me.Back262.Name = "Back262"
        Me.Back262.Size = New System.Drawing.Size(24, 24)
        Me.Back262.TabIndex = 215
        Me.Back262.Tag = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(3, 313)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(233, 24)
        Me.Label4.TabIndex = 214
        Me.Label4.Text = "Smart Highlighting"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore261
        '
        Me.Fore261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore261.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore261.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore261.Location = New System.Drawing.Point(268, 313)
        Me.Fore261.Name = "Fore261"
        Me.Fore261.Size = New System.Drawing.Size(24, 24)
        Me.Fore261.TabIndex = 213
        Me.Fore261.Tag = ""
        '
        'Back261
        '
        Me.Back261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back261.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back261.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back261.Location = New System.Drawing.Point(240, 313)
        Me.Back261.Name = "Back261"
        Me.Back261.Size = New System.Drawing.Size(24, 24)
        Me.Back261.TabIndex = 212
        Me.Back261.Tag = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(3, 285)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(233, 24)
        Me.Label8.TabIndex = 211
        Me.Label8.Text = "Selected Text Color"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore260
        '
        Me.Fore260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore260.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore260.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore260.Location = New System.Drawing.Point(268, 285)
        Me.Fore260.Name = "Fore260"
        Me.Fore260.Size = New System.Drawing.Size(24, 24)
        Me.Fore260.TabIndex = 210
        Me.Fore260.Tag = ""
        '
        'Back260
        '
        Me.Back260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back260.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back260.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back260.Location = New System.Drawing.Point(240, 285)
        Me.Back260.Name = "Back260"
        Me.Back260.Size = New System.Drawing.Size(24, 24)
        Me.Back260.TabIndex = 209
        Me.Back260.Tag = ""
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(3, 257)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(233, 24)
        Me.Label13.TabIndex = 208
        Me.Label13.Text = "Bad Brace Color"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore35
        '
        Me.Fore35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore35.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore35.Location = New System.Drawing.Point(268, 257)
        Me.Fore35.Name = "Fore35"
        Me.Fore35.Size = New System.Drawing.Size(24, 24)
        Me.Fore35.TabIndex = 207
        Me.Fore35.Tag = ""
        '
        'Back35
        '
        Me.Back35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back35.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back35.Location = New System.Drawing.Point(240, 257)
        Me.Back35.Name = "Back35"
        Me.Back35.Size = New System.Drawing.Size(24, 24)
        Me.Back35.TabIndex = 206
        Me.Back35.Tag = ""
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(3, 229)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(233, 24)
        Me.Label17.TabIndex = 205
        Me.Label17.Text = "Brace Highlight Style"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore34
        '
        Me.Fore34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore34.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore34.Location = New System.Drawing.Point(268, 229)
        Me.Fore34.Name = "Fore34"
        Me.Fore34.Size = New System.Drawing.Size(24, 24)
        Me.Fore34.TabIndex = 204
        Me.Fore34.Tag = ""
        '
        'Back34
        '
        Me.Back34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back34.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back34.Location = New System.Drawing.Point(240, 229)
        Me.Back34.Name = "Back34"
        Me.Back34.Size = New System.Drawing.Size(24, 24)
        Me.Back34.TabIndex = 203
        Me.Back34.Tag = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(3, 201)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(233, 24)
        Me.Label2.TabIndex = 202
        Me.Label2.Text = "Indent Guideline Style"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore37
        '
        Me.Fore37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore37.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore37.Location = New System.Drawing.Point(268, 201)
        Me.Fore37.Name = "Fore37"
        Me.Fore37.Size = New System.Drawing.Size(24, 24)
        Me.Fore37.TabIndex = 201
        Me.Fore37.Tag = ""
        '
        'Back37
        '
        Me.Back37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back37.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back37.Location = New System.Drawing.Point(240, 201)
        Me.Back37.Name = "Back37"
        Me.Back37.Size = New System.Drawing.Size(24, 24)
        Me.Back37.TabIndex = 200
        Me.Back37.Tag = ""
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(3, 173)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(233, 24)
        Me.Label16.TabIndex = 199
        Me.Label16.Text = "Fold Margin"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore259
        '
        Me.Fore259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore259.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore259.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore259.Location = New System.Drawing.Point(268, 173)
        Me.Fore259.Name = "Fore259"
        Me.Fore259.Size = New System.Drawing.Size(24, 24)
        Me.Fore259.TabIndex = 198
        Me.Fore259.Tag = ""
        '
        'Back259
        '
        Me.Back259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back259.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back259.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back259.Location = New System.Drawing.Point(240, 173)
        Me.Back259.Name = "Back259"
        Me.Back259.Size = New System.Drawing.Size(24, 24)
        Me.Back259.TabIndex = 197
        Me.Back259.Tag = ""
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(3, 145)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(233, 24)
        Me.Label28.TabIndex = 196
        Me.Label28.Text = "Fold"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore258
        '
        Me.Fore258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore258.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore258.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore258.Location = New System.Drawing.Point(268, 145)
        Me.Fore258.Name = "Fore258"
        Me.Fore258.Size = New System.Drawing.Size(24, 24)
        Me.Fore258.TabIndex = 195
        Me.Fore258.Tag = ""
        '
        'Back258
        '
        Me.Back258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back258.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back258.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back258.Location = New System.Drawing.Point(240, 145)
        Me.Back258.Name = "Back258"
        Me.Back258.Size = New System.Drawing.Size(24, 24)
        Me.Back258.TabIndex = 194
        Me.Back258.Tag = ""
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(3, 117)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(233, 24)
        Me.Label31.TabIndex = 193
        Me.Label31.Text = "Caret Color"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore257
        '
        Me.Fore257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore257.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore257.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore257.Location = New System.Drawing.Point(268, 117)
        Me.Fore257.Name = "Fore257"
        Me.Fore257.Size = New System.Drawing.Size(24, 24)
        Me.Fore257.TabIndex = 192
        Me.Fore257.Tag = ""
        '
        'Back257
        '
        Me.Back257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back257.Enabled = False
        Me.Back257.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back257.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back257.Location = New System.Drawing.Point(240, 117)
        Me.Back257.Name = "Back257"
        Me.Back257.Size = New System.Drawing.Size(24, 24)
        Me.Back257.TabIndex = 191
        Me.Back257.Tag = ""
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(3, 89)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(233, 24)
        Me.Label34.TabIndex = 190
        Me.Label34.Text = "Current Line Background Color"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore256
        '
        Me.Fore256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore256.Enabled = False
        Me.Fore256.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore256.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore256.Location = New System.Drawing.Point(268, 89)
        Me.Fore256.Name = "Fore256"
        Me.Fore256.Size = New System.Drawing.Size(24, 24)
        Me.Fore256.TabIndex = 189
        Me.Fore256.Tag = ""
        Me.Fore256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Back256
        '
        Me.Back256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back256.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back256.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back256.Location = New System.Drawing.Point(240, 89)
        Me.Back256.Name = "Back256"
        Me.Back256.Size = New System.Drawing.Size(24, 24)
        Me.Back256.TabIndex = 188
        Me.Back256.Tag = ""
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label37.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label37.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(3, 61)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(233, 24)
        Me.Label37.TabIndex = 187
        Me.Label37.Text = "Line Number Margin"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore33
        '
        Me.Fore33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore33.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore33.Location = New System.Drawing.Point(268, 61)
        Me.Fore33.Name = "Fore33"
        Me.Fore33.Size = New System.Drawing.Size(24, 24)
        Me.Fore33.TabIndex = 186
        Me.Fore33.Tag = ""
        '
        'Back33
        '
        Me.Back33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back33.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back33.Location = New System.Drawing.Point(240, 61)
        Me.Back33.Name = "Back33"
        Me.Back33.Size = New System.Drawing.Size(24, 24)
        Me.Back33.TabIndex = 185
        Me.Back33.Tag = ""
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label40.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(3, 33)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(233, 24)
        Me.Label40.TabIndex = 184
        Me.Label40.Text = "Default Style"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore32
        '
        Me.Fore32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore32.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore32.Location = New System.Drawing.Point(268, 33)
        Me.Fore32.Name = "Fore32"
        Me.Fore32.Size = New System.Drawing.Size(24, 24)
        Me.Fore32.TabIndex = 183
        Me.Fore32.Tag = ""
        '
        'Back32
        '
        Me.Back32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back32.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back32.Location = New System.Drawing.Point(240, 33)
        Me.Back32.Name = "Back32"
        Me.Back32.Size = New System.Drawing.Size(24, 24)
        Me.Back32.TabIndex = 182
        Me.Back32.Tag = ""
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.FONTSIZE264)
        Me.TabPage2.Controls.Add(Me.FONTSIZE11)
        Me.TabPage2.Controls.Add(Me.FONTSIZE10)
        Me.TabPage2.Controls.Add(Me.FONTNAME264)
        Me.TabPage2.Controls.Add(Me.FONTNAME11)
        Me.TabPage2.Controls.Add(Me.FONTNAME10)
        Me.TabPage2.Controls.Add(Me.UNDERLINE264)
        Me.TabPage2.Controls.Add(Me.UNDERLINE11)
        Me.TabPage2.Controls.Add(Me.UNDERLINE10)
        Me.TabPage2.Controls.Add(Me.ITALIC264)
        Me.TabPage2.Controls.Add(Me.ITALIC11)
        Me.TabPage2.Controls.Add(Me.ITALIC10)
        Me.TabPage2.Controls.Add(Me.BOLD264)
        Me.TabPage2.Controls.Add(Me.BOLD11)
        Me.TabPage2.Controls.Add(Me.BOLD10)
        Me.TabPage2.Controls.Add(Me.Label178)
        Me.TabPage2.Controls.Add(Me.Fore264)
        Me.TabPage2.Controls.Add(Me.Back264)
        Me.TabPage2.Controls.Add(Me.Label181)
        Me.TabPage2.Controls.Add(Me.Fore11)
        Me.TabPage2.Controls.Add(Me.Back11)
        Me.TabPage2.Controls.Add(Me.Label184)
        Me.TabPage2.Controls.Add(Me.Fore10)
        Me.TabPage2.Controls.Add(Me.Back10)
        Me.TabPage2.Controls.Add(Me.PictureBox3)
        Me.TabPage2.Controls.Add(Me.Label113)
        Me.TabPage2.Controls.Add(Me.Label114)
        Me.TabPage2.Controls.Add(Me.FONTSIZE9)
        Me.TabPage2.Controls.Add(Me.FONTSIZE8)
        Me.TabPage2.Controls.Add(Me.FONTSIZE7)
        Me.TabPage2.Controls.Add(Me.FONTSIZE6)
        Me.TabPage2.Controls.Add(Me.FONTSIZE5)
        Me.TabPage2.Controls.Add(Me.FONTSIZE4)
        Me.TabPage2.Controls.Add(Me.FONTSIZE3)
        Me.TabPage2.Controls.Add(Me.FONTSIZE2)
        Me.TabPage2.Controls.Add(Me.FONTSIZE1)
        Me.TabPage2.Controls.Add(Me.FONTSIZE0)
        Me.TabPage2.Controls.Add(Me.FONTNAME9)
        Me.TabPage2.Controls.Add(Me.FONTNAME8)
        Me.TabPage2.Controls.Add(Me.FONTNAME7)
        Me.TabPage2.Controls.Add(Me.FONTNAME6)
        Me.TabPage2.Controls.Add(Me.FONTNAME5)
        Me.TabPage2.Controls.Add(Me.FONTNAME4)
        Me.TabPage2.Controls.Add(Me.FONTNAME3)
        Me.TabPage2.Controls.Add(Me.FONTNAME2)
        Me.TabPage2.Controls.Add(Me.FONTNAME1)
        Me.TabPage2.Controls.Add(Me.Label115)
        Me.TabPage2.Controls.Add(Me.UNDERLINE9)
        Me.TabPage2.Controls.Add(Me.UNDERLINE8)
        Me.TabPage2.Controls.Add(Me.UNDERLINE7)
        Me.TabPage2.Controls.Add(Me.UNDERLINE6)
        Me.TabPage2.Controls.Add(Me.UNDERLINE5)
        Me.TabPage2.Controls.Add(Me.UNDERLINE4)
        Me.TabPage2.Controls.Add(Me.UNDERLINE3)
        Me.TabPage2.Controls.Add(Me.UNDERLINE2)
        Me.TabPage2.Controls.Add(Me.UNDERLINE1)
        Me.TabPage2.Controls.Add(Me.UNDERLINE0)
        Me.TabPage2.Controls.Add(Me.ITALIC9)
        Me.TabPage2.Controls.Add(Me.ITALIC8)
        Me.TabPage2.Controls.Add(Me.ITALIC7)
        Me.TabPage2.Controls.Add(Me.ITALIC6)
        Me.TabPage2.Controls.Add(Me.ITALIC5)
        Me.TabPage2.Controls.Add(Me.ITALIC4)
        Me.TabPage2.Controls.Add(Me.ITALIC3)
        Me.TabPage2.Controls.Add(Me.ITALIC2)
        Me.TabPage2.Controls.Add(Me.ITALIC1)
        Me.TabPage2.Controls.Add(Me.ITALIC0)
        Me.TabPage2.Controls.Add(Me.BOLD9)
        Me.TabPage2.Controls.Add(Me.BOLD8)
        Me.TabPage2.Controls.Add(Me.BOLD7)
        Me.TabPage2.Controls.Add(Me.BOLD6)
        Me.TabPage2.Controls.Add(Me.BOLD5)
        Me.TabPage2.Controls.Add(Me.BOLD4)
        Me.TabPage2.Controls.Add(Me.BOLD3)
        Me.TabPage2.Controls.Add(Me.BOLD2)
        Me.TabPage2.Controls.Add(Me.BOLD1)
        Me.TabPage2.Controls.Add(Me.BOLD0)
        Me.TabPage2.Controls.Add(Me.Label116)
        Me.TabPage2.Controls.Add(Me.Label117)
        Me.TabPage2.Controls.Add(Me.Label118)
        Me.TabPage2.Controls.Add(Me.Label119)
        Me.TabPage2.Controls.Add(Me.Label120)
        Me.TabPage2.Controls.Add(Me.FONTNAME0)
        Me.TabPage2.Controls.Add(Me.Label121)
        Me.TabPage2.Controls.Add(Me.Fore9)
        Me.TabPage2.Controls.Add(Me.Back9)
        Me.TabPage2.Controls.Add(Me.Label124)
        Me.TabPage2.Controls.Add(Me.Fore8)
        Me.TabPage2.Controls.Add(Me.Back8)
        Me.TabPage2.Controls.Add(Me.Label127)
        Me.TabPage2.Controls.Add(Me.Fore7)
        Me.TabPage2.Controls.Add(Me.Back7)
        Me.TabPage2.Controls.Add(Me.Label130)
        Me.TabPage2.Controls.Add(Me.Fore6)
        Me.TabPage2.Controls.Add(Me.Back6)
        Me.TabPage2.Controls.Add(Me.Label133)
        Me.TabPage2.Controls.Add(Me.Fore5)
        Me.TabPage2.Controls.Add(Me.Back5)
        Me.TabPage2.Controls.Add(Me.Label136)
        Me.TabPage2.Controls.Add(Me.Fore4)
        Me.TabPage2.Controls.Add(Me.Back4)
        Me.TabPage2.Controls.Add(Me.Label139)
        Me.TabPage2.Controls.Add(Me.Fore3)
        Me.TabPage2.Controls.Add(Me.Back3)
        Me.TabPage2.Controls.Add(Me.Label142)
        Me.TabPage2.Controls.Add(Me.Fore2)
        Me.TabPage2.Controls.Add(Me.Back2)
        Me.TabPage2.Controls.Add(Me.Label145)
        Me.TabPage2.Controls.Add(Me.Fore1)
        Me.TabPage2.Controls.Add(Me.Back1)
        Me.TabPage2.Controls.Add(Me.Label148)
        Me.TabPage2.Controls.Add(Me.Fore0)
        Me.TabPage2.Controls.Add(Me.Back0)
        Me.TabPage2.Controls.Add(Me.ComboBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(828, 397)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "HTML"
        '
        'FONTSIZE264
        '
        Me.FONTSIZE264.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE264.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE264.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE264.FormattingEnabled = True
        Me.FONTSIZE264.Location = New System.Drawing.Point(500, 371)
        Me.FONTSIZE264.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE264.Name = "FONTSIZE264"
        Me.FONTSIZE264.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE264.Sorted = True
        Me.FONTSIZE264.TabIndex = 408
        Me.FONTSIZE264.Text = "10"
        '
        'FONTSIZE11
        '
        Me.FONTSIZE11.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE11.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE11.FormattingEnabled = True
        Me.FONTSIZE11.Location = New System.Drawing.Point(500, 342)
        Me.FONTSIZE11.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE11.Name = "FONTSIZE11"
        Me.FONTSIZE11.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE11.Sorted = True
        Me.FONTSIZE11.TabIndex = 407
        Me.FONTSIZE11.Text = "10"
        '
        'FONTSIZE10
        '
        Me.FONTSIZE10.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
