Option Compare Text

Partial Public Class Style
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Style))
        '
        'FONTSIZE10
        '
        Me.FONTSIZE10.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE10.FormattingEnabled = True
        Me.FONTSIZE10.Location = New System.Drawing.Point(500, 314)
        Me.FONTSIZE10.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE10.Name = "FONTSIZE10"
        Me.FONTSIZE10.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE10.Sorted = True
        Me.FONTSIZE10.TabIndex = 406
        Me.FONTSIZE10.Text = "10"
        '
        'FONTNAME264
        '
        Me.FONTNAME264.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME264.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME264.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME264.FormattingEnabled = True
        Me.FONTNAME264.Location = New System.Drawing.Point(296, 369)
        Me.FONTNAME264.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME264.Name = "FONTNAME264"
        Me.FONTNAME264.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME264.Sorted = True
        Me.FONTNAME264.TabIndex = 405
        Me.FONTNAME264.Text = "FONT NAME"
        '
        'FONTNAME11
        '
        Me.FONTNAME11.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME11.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME11.FormattingEnabled = True
        Me.FONTNAME11.Location = New System.Drawing.Point(295, 341)
        Me.FONTNAME11.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME11.Name = "FONTNAME11"
        Me.FONTNAME11.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME11.Sorted = True
        Me.FONTNAME11.TabIndex = 404
        Me.FONTNAME11.Text = "FONT NAME"
        '
        'FONTNAME10
        '
        Me.FONTNAME10.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME10.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME10.FormattingEnabled = True
        Me.FONTNAME10.Location = New System.Drawing.Point(295, 313)
        Me.FONTNAME10.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME10.Name = "FONTNAME10"
        Me.FONTNAME10.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME10.Sorted = True
        Me.FONTNAME10.TabIndex = 403
        Me.FONTNAME10.Text = "FONT NAME"
        '
        'UNDERLINE264
        '
        Me.UNDERLINE264.AutoSize = True
        Me.UNDERLINE264.Location = New System.Drawing.Point(786, 376)
        Me.UNDERLINE264.Name = "UNDERLINE264"
        Me.UNDERLINE264.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE264.TabIndex = 402
        Me.UNDERLINE264.UseVisualStyleBackColor = True
        '
        'UNDERLINE11
        '
        Me.UNDERLINE11.AutoSize = True
        Me.UNDERLINE11.Location = New System.Drawing.Point(786, 347)
        Me.UNDERLINE11.Name = "UNDERLINE11"
        Me.UNDERLINE11.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE11.TabIndex = 401
        Me.UNDERLINE11.UseVisualStyleBackColor = True
        '
        'UNDERLINE10
        '
        Me.UNDERLINE10.AutoSize = True
        Me.UNDERLINE10.Location = New System.Drawing.Point(786, 319)
        Me.UNDERLINE10.Name = "UNDERLINE10"
        Me.UNDERLINE10.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE10.TabIndex = 400
        Me.UNDERLINE10.UseVisualStyleBackColor = True
        '
        'ITALIC264
        '
        Me.ITALIC264.AutoSize = True
        Me.ITALIC264.Location = New System.Drawing.Point(702, 376)
        Me.ITALIC264.Name = "ITALIC264"
        Me.ITALIC264.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC264.TabIndex = 399
        Me.ITALIC264.UseVisualStyleBackColor = True
        '
        'ITALIC11
        '
        Me.ITALIC11.AutoSize = True
        Me.ITALIC11.Location = New System.Drawing.Point(702, 347)
        Me.ITALIC11.Name = "ITALIC11"
        Me.ITALIC11.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC11.TabIndex = 398
        Me.ITALIC11.UseVisualStyleBackColor = True
        '
        'ITALIC10
        '
        Me.ITALIC10.AutoSize = True
        Me.ITALIC10.Location = New System.Drawing.Point(702, 319)
        Me.ITALIC10.Name = "ITALIC10"
        Me.ITALIC10.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC10.TabIndex = 397
        Me.ITALIC10.UseVisualStyleBackColor = True
        '
        'BOLD264
        '
        Me.BOLD264.AutoSize = True
        Me.BOLD264.Location = New System.Drawing.Point(617, 376)
        Me.BOLD264.Name = "BOLD264"
        Me.BOLD264.Size = New System.Drawing.Size(15, 14)
        Me.BOLD264.TabIndex = 396
        Me.BOLD264.UseVisualStyleBackColor = True
        '
        'BOLD11
        '
        Me.BOLD11.AutoSize = True
        Me.BOLD11.Location = New System.Drawing.Point(617, 347)
        Me.BOLD11.Name = "BOLD11"
        Me.BOLD11.Size = New System.Drawing.Size(15, 14)
        Me.BOLD11.TabIndex = 395
        Me.BOLD11.UseVisualStyleBackColor = True
        '
        'BOLD10
        '
        Me.BOLD10.AutoSize = True
        Me.BOLD10.Location = New System.Drawing.Point(617, 319)
        Me.BOLD10.Name = "BOLD10"
        Me.BOLD10.Size = New System.Drawing.Size(15, 14)
        Me.BOLD10.TabIndex = 394
        Me.BOLD10.UseVisualStyleBackColor = True
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label178.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label178.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label178.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label178.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label178.Location = New System.Drawing.Point(3, 369)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(233, 24)
        Me.Label178.TabIndex = 393
        Me.Label178.Text = "Inactive Tabs"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore264
        '
        Me.Fore264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore264.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore264.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore264.Location = New System.Drawing.Point(268, 369)
        Me.Fore264.Name = "Fore264"
        Me.Fore264.Size = New System.Drawing.Size(24, 24)
        Me.Fore264.TabIndex = 392
        Me.Fore264.Tag = ""
        '
        'Back264
        '
        Me.Back264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back264.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back264.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back264.Location = New System.Drawing.Point(240, 369)
        Me.Back264.Name = "Back264"
        Me.Back264.Size = New System.Drawing.Size(24, 24)
        Me.Back264.TabIndex = 391
        Me.Back264.Tag = ""
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label181.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label181.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label181.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label181.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label181.Location = New System.Drawing.Point(3, 341)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(233, 24)
        Me.Label181.TabIndex = 390
        Me.Label181.Text = "Tag End"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore11
        '
        Me.Fore11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore11.Location = New System.Drawing.Point(268, 341)
        Me.Fore11.Name = "Fore11"
        Me.Fore11.Size = New System.Drawing.Size(24, 24)
        Me.Fore11.TabIndex = 389
        Me.Fore11.Tag = "35"
        '
        'Back11
        '
        Me.Back11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back11.Location = New System.Drawing.Point(240, 341)
        Me.Back11.Name = "Back11"
        Me.Back11.Size = New System.Drawing.Size(24, 24)
        Me.Back11.TabIndex = 388
        Me.Back11.Tag = "35"
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label184.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label184.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label184.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label184.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label184.Location = New System.Drawing.Point(3, 313)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(233, 24)
        Me.Label184.TabIndex = 387
        Me.Label184.Text = "Entity"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore10
        '
        Me.Fore10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore10.Location = New System.Drawing.Point(268, 313)
        Me.Fore10.Name = "Fore10"
        Me.Fore10.Size = New System.Drawing.Size(24, 24)
        Me.Fore10.TabIndex = 386
        Me.Fore10.Tag = "34"
        '
        'Back10
        '
        Me.Back10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back10.Location = New System.Drawing.Point(240, 313)
        Me.Back10.Name = "Back10"
        Me.Back10.Size = New System.Drawing.Size(24, 24)
        Me.Back10.TabIndex = 385
        Me.Back10.Tag = "34"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox3.Location = New System.Drawing.Point(0, 22)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(835, 10)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 384
        Me.PictureBox3.TabStop = False
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label113.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label113.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label113.Location = New System.Drawing.Point(268, 4)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(24, 16)
        Me.Label113.TabIndex = 383
        Me.Label113.Text = "F"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label114.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label114.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label114.Location = New System.Drawing.Point(240, 4)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(24, 18)
        Me.Label114.TabIndex = 382
        Me.Label114.Text = "B"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FONTSIZE9
        '
        Me.FONTSIZE9.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE9.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE9.FormattingEnabled = True
        Me.FONTSIZE9.Location = New System.Drawing.Point(500, 287)
        Me.FONTSIZE9.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE9.Name = "FONTSIZE9"
        Me.FONTSIZE9.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE9.Sorted = True
        Me.FONTSIZE9.TabIndex = 381
        Me.FONTSIZE9.Text = "10"
        '
        'FONTSIZE8
        '
        Me.FONTSIZE8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE8.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE8.FormattingEnabled = True
        Me.FONTSIZE8.Location = New System.Drawing.Point(500, 258)
        Me.FONTSIZE8.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE8.Name = "FONTSIZE8"
        Me.FONTSIZE8.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE8.Sorted = True
        Me.FONTSIZE8.TabIndex = 380
        Me.FONTSIZE8.Text = "10"
        '
        'FONTSIZE7
        '
        Me.FONTSIZE7.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE7.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE7.FormattingEnabled = True
        Me.FONTSIZE7.Location = New System.Drawing.Point(500, 230)
        Me.FONTSIZE7.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE7.Name = "FONTSIZE7"
        Me.FONTSIZE7.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE7.Sorted = True
        Me.FONTSIZE7.TabIndex = 379
        Me.FONTSIZE7.Text = "10"
        '
        'FONTSIZE6
        '
        Me.FONTSIZE6.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE6.FormattingEnabled = True
        Me.FONTSIZE6.Location = New System.Drawing.Point(500, 201)
        Me.FONTSIZE6.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE6.Name = "FONTSIZE6"
        Me.FONTSIZE6.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE6.Sorted = True
        Me.FONTSIZE6.TabIndex = 378
        Me.FONTSIZE6.Text = "10"
        '
        'FONTSIZE5
        '
        Me.FONTSIZE5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE5.FormattingEnabled = True
        Me.FONTSIZE5.Location = New System.Drawing.Point(500, 174)
        Me.FONTSIZE5.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE5.Name = "FONTSIZE5"
        Me.FONTSIZE5.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE5.Sorted = True
        Me.FONTSIZE5.TabIndex = 377
        Me.FONTSIZE5.Text = "10"
        '
        'FONTSIZE4
        '
        Me.FONTSIZE4.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE4.FormattingEnabled = True
        Me.FONTSIZE4.Location = New System.Drawing.Point(500, 146)
        Me.FONTSIZE4.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE4.Name = "FONTSIZE4"
        Me.FONTSIZE4.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE4.Sorted = True
        Me.FONTSIZE4.TabIndex = 376
        Me.FONTSIZE4.Text = "10"
        '
        'FONTSIZE3
        '
        Me.FONTSIZE3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE3.FormattingEnabled = True
        Me.FONTSIZE3.Location = New System.Drawing.Point(500, 118)
        Me.FONTSIZE3.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE3.Name = "FONTSIZE3"
        Me.FONTSIZE3.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE3.Sorted = True
        Me.FONTSIZE3.TabIndex = 375
        Me.FONTSIZE3.Text = "10"
        '
        'FONTSIZE2
        '
        Me.FONTSIZE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE2.FormattingEnabled = True
        Me.FONTSIZE2.Location = New System.Drawing.Point(500, 90)
        Me.FONTSIZE2.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE2.Name = "FONTSIZE2"
        Me.FONTSIZE2.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE2.Sorted = True
        Me.FONTSIZE2.TabIndex = 374
        Me.FONTSIZE2.Text = "10"
        '
        'FONTSIZE1
        '
        Me.FONTSIZE1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE1.FormattingEnabled = True
        Me.FONTSIZE1.Location = New System.Drawing.Point(500, 62)
        Me.FONTSIZE1.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE1.Name = "FONTSIZE1"
        Me.FONTSIZE1.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE1.Sorted = True
        Me.FONTSIZE1.TabIndex = 373
        Me.FONTSIZE1.Text = "10"
        '
        'FONTSIZE0
        '
        Me.FONTSIZE0.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE0.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE0.FormattingEnabled = True
        Me.FONTSIZE0.Location = New System.Drawing.Point(500, 33)
        Me.FONTSIZE0.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE0.Name = "FONTSIZE0"
        Me.FONTSIZE0.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE0.Sorted = True
        Me.FONTSIZE0.TabIndex = 372
        Me.FONTSIZE0.Text = "10"
        '
        'FONTNAME9
        '
        Me.FONTNAME9.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME9.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME9.FormattingEnabled = True
        Me.FONTNAME9.Location = New System.Drawing.Point(296, 285)
        Me.FONTNAME9.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME9.Name = "FONTNAME9"
        Me.FONTNAME9.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME9.Sorted = True
        Me.FONTNAME9.TabIndex = 371
        Me.FONTNAME9.Text = "FONT NAME"
        '
        'FONTNAME8
        '
        Me.FONTNAME8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME8.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME8.FormattingEnabled = True
        Me.FONTNAME8.Location = New System.Drawing.Point(295, 257)
        Me.FONTNAME8.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME8.Name = "FONTNAME8"
        Me.FONTNAME8.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME8.Sorted = True
        Me.FONTNAME8.TabIndex = 370
        Me.FONTNAME8.Text = "FONT NAME"
        '
        'FONTNAME7
        '
        Me.FONTNAME7.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME7.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME7.FormattingEnabled = True
        Me.FONTNAME7.Location = New System.Drawing.Point(295, 229)
        Me.FONTNAME7.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME7.Name = "FONTNAME7"
        Me.FONTNAME7.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME7.Sorted = True
        Me.FONTNAME7.TabIndex = 369
        Me.FONTNAME7.Text = "FONT NAME"
        '
        'FONTNAME6
        '
        Me.FONTNAME6.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME6.FormattingEnabled = True
        Me.FONTNAME6.Location = New System.Drawing.Point(296, 201)
        Me.FONTNAME6.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME6.Name = "FONTNAME6"
        Me.FONTNAME6.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME6.Sorted = True
        Me.FONTNAME6.TabIndex = 368
        Me.FONTNAME6.Text = "FONT NAME"
        '
        'FONTNAME5
        '
        Me.FONTNAME5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME5.FormattingEnabled = True
        Me.FONTNAME5.Location = New System.Drawing.Point(296, 173)
        Me.FONTNAME5.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME5.Name = "FONTNAME5"
        Me.FONTNAME5.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME5.Sorted = True
        Me.FONTNAME5.TabIndex = 367
        Me.FONTNAME5.Text = "FONT NAME"
        '
        'FONTNAME4
        '
        Me.FONTNAME4.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME4.FormattingEnabled = True
        Me.FONTNAME4.Location = New System.Drawing.Point(296, 146)
        Me.FONTNAME4.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME4.Name = "FONTNAME4"
        Me.FONTNAME4.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME4.Sorted = True
        Me.FONTNAME4.TabIndex = 366
        Me.FONTNAME4.Text = "FONT NAME"
        '
        'FONTNAME3
        '
        Me.FONTNAME3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME3.FormattingEnabled = True
        Me.FONTNAME3.Location = New System.Drawing.Point(296, 117)
        Me.FONTNAME3.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME3.Name = "FONTNAME3"
        Me.FONTNAME3.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME3.Sorted = True
        Me.FONTNAME3.TabIndex = 365
        Me.FONTNAME3.Text = "FONT NAME"
        '
        'FONTNAME2
        '
        Me.FONTNAME2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME2.FormattingEnabled = True
        Me.FONTNAME2.Location = New System.Drawing.Point(296, 90)
        Me.FONTNAME2.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME2.Name = "FONTNAME2"
        Me.FONTNAME2.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME2.Sorted = True
        Me.FONTNAME2.TabIndex = 364
        Me.FONTNAME2.Text = "FONT NAME"
        '
        'FONTNAME1
        '
        Me.FONTNAME1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME1.FormattingEnabled = True
        Me.FONTNAME1.Location = New System.Drawing.Point(296, 62)
        Me.FONTNAME1.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME1.Name = "FONTNAME1"
        Me.FONTNAME1.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME1.Sorted = True
        Me.FONTNAME1.TabIndex = 363
        Me.FONTNAME1.Text = "FONT NAME"
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label115.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label115.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label115.Location = New System.Drawing.Point(296, 4)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(200, 16)
        Me.Label115.TabIndex = 362
        Me.Label115.Text = "FONT NAME"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UNDERLINE9
        '
        Me.UNDERLINE9.AutoSize = True
        Me.UNDERLINE9.Location = New System.Drawing.Point(786, 292)
        Me.UNDERLINE9.Name = "UNDERLINE9"
        Me.UNDERLINE9.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE9.TabIndex = 361
        Me.UNDERLINE9.UseVisualStyleBackColor = True
        '
        'UNDERLINE8
        '
        Me.UNDERLINE8.AutoSize = True
        Me.UNDERLINE8.Location = New System.Drawing.Point(786, 263)
        Me.UNDERLINE8.Name = "UNDERLINE8"
        Me.UNDERLINE8.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE8.TabIndex = 360
        Me.UNDERLINE8.UseVisualStyleBackColor = True
        '
        'UNDERLINE7
        '
        Me.UNDERLINE7.AutoSize = True
        Me.UNDERLINE7.Location = New System.Drawing.Point(786, 235)
        Me.UNDERLINE7.Name = "UNDERLINE7"
        Me.UNDERLINE7.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE7.TabIndex = 359
        Me.UNDERLINE7.UseVisualStyleBackColor = True
        '
        'UNDERLINE6
        '
        Me.UNDERLINE6.AutoSize = True
        Me.UNDERLINE6.Location = New System.Drawing.Point(786, 206)
        Me.UNDERLINE6.Name = "UNDERLINE6"
        Me.UNDERLINE6.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE6.TabIndex = 358
        Me.UNDERLINE6.UseVisualStyleBackColor = True
        '
        'UNDERLINE5
        '
        Me.UNDERLINE5.AutoSize = True
        Me.UNDERLINE5.Location = New System.Drawing.Point(786, 177)
        Me.UNDERLINE5.Name = "UNDERLINE5"
        Me.UNDERLINE5.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE5.TabIndex = 357
        Me.UNDERLINE5.UseVisualStyleBackColor = True
        '
        'UNDERLINE4
        '
        Me.UNDERLINE4.AutoSize = True
        Me.UNDERLINE4.Location = New System.Drawing.Point(786, 151)
        Me.UNDERLINE4.Name = "UNDERLINE4"
        Me.UNDERLINE4.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE4.TabIndex = 356
        Me.UNDERLINE4.UseVisualStyleBackColor = True
        '
        'UNDERLINE3
        '
        Me.UNDERLINE3.AutoSize = True
        Me.UNDERLINE3.Location = New System.Drawing.Point(786, 122)
        Me.UNDERLINE3.Name = "UNDERLINE3"
        Me.UNDERLINE3.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE3.TabIndex = 355
        Me.UNDERLINE3.UseVisualStyleBackColor = True
        '
        'UNDERLINE2
        '
        Me.UNDERLINE2.AutoSize = True
        Me.UNDERLINE2.Location = New System.Drawing.Point(786, 94)
        Me.UNDERLINE2.Name = "UNDERLINE2"
        Me.UNDERLINE2.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE2.TabIndex = 354
        Me.UNDERLINE2.UseVisualStyleBackColor = True
        '
        'UNDERLINE1
        '
        Me.UNDERLINE1.AutoSize = True
        Me.UNDERLINE1.Location = New System.Drawing.Point(786, 66)
        Me.UNDERLINE1.Name = "UNDERLINE1"
        Me.UNDERLINE1.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE1.TabIndex = 353
        Me.UNDERLINE1.UseVisualStyleBackColor = True
        '
        'UNDERLINE0
        '
        Me.UNDERLINE0.AutoSize = True
        Me.UNDERLINE0.Location = New System.Drawing.Point(786, 39)
        Me.UNDERLINE0.Name = "UNDERLINE0"
        Me.UNDERLINE0.Size = New System.Drawing.Size(15, 14)
        Me.UNDERLINE0.TabIndex = 352
        Me.UNDERLINE0.UseVisualStyleBackColor = True
        '
        'ITALIC9
        '
        Me.ITALIC9.AutoSize = True
        Me.ITALIC9.Location = New System.Drawing.Point(702, 292)
        Me.ITALIC9.Name = "ITALIC9"
        Me.ITALIC9.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC9.TabIndex = 351
        Me.ITALIC9.UseVisualStyleBackColor = True
        '
        'ITALIC8
        '
        Me.ITALIC8.AutoSize = True
        Me.ITALIC8.Location = New System.Drawing.Point(702, 263)
        Me.ITALIC8.Name = "ITALIC8"
        Me.ITALIC8.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC8.TabIndex = 350
        Me.ITALIC8.UseVisualStyleBackColor = True
        '
        'ITALIC7
        '
        Me.ITALIC7.AutoSize = True
        Me.ITALIC7.Location = New System.Drawing.Point(702, 235)
        Me.ITALIC7.Name = "ITALIC7"
        Me.ITALIC7.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC7.TabIndex = 349
        Me.ITALIC7.UseVisualStyleBackColor = True
        '
        'ITALIC6
        '
        Me.ITALIC6.AutoSize = True
        Me.ITALIC6.Location = New System.Drawing.Point(702, 206)
        Me.ITALIC6.Name = "ITALIC6"
        Me.ITALIC6.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC6.TabIndex = 348
        Me.ITALIC6.UseVisualStyleBackColor = True
        '
        'ITALIC5
        '
        Me.ITALIC5.AutoSize = True
        Me.ITALIC5.Location = New System.Drawing.Point(702, 177)
        Me.ITALIC5.Name = "ITALIC5"
        Me.ITALIC5.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC5.TabIndex = 347
        Me.ITALIC5.UseVisualStyleBackColor = True
        '
        'ITALIC4
        '
        Me.ITALIC4.AutoSize = True
        Me.ITALIC4.Location = New System.Drawing.Point(702, 151)
        Me.ITALIC4.Name = "ITALIC4"
        Me.ITALIC4.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC4.TabIndex = 346
        Me.ITALIC4.UseVisualStyleBackColor = True
        '
        'ITALIC3
        '
        Me.ITALIC3.AutoSize = True
        Me.ITALIC3.Location = New System.Drawing.Point(702, 122)
        Me.ITALIC3.Name = "ITALIC3"
        Me.ITALIC3.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC3.TabIndex = 345
        Me.ITALIC3.UseVisualStyleBackColor = True
        '
        'ITALIC2
        '
        Me.ITALIC2.AutoSize = True
        Me.ITALIC2.Location = New System.Drawing.Point(702, 94)
        Me.ITALIC2.Name = "ITALIC2"
        Me.ITALIC2.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC2.TabIndex = 344
        Me.ITALIC2.UseVisualStyleBackColor = True
        '
        'ITALIC1
        '
        Me.ITALIC1.AutoSize = True
        Me.ITALIC1.Location = New System.Drawing.Point(702, 66)
        Me.ITALIC1.Name = "ITALIC1"
        Me.ITALIC1.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC1.TabIndex = 343
        Me.ITALIC1.UseVisualStyleBackColor = True
        '
        'ITALIC0
        '
        Me.ITALIC0.AutoSize = True
        Me.ITALIC0.Location = New System.Drawing.Point(702, 39)
        Me.ITALIC0.Name = "ITALIC0"
        Me.ITALIC0.Size = New System.Drawing.Size(15, 14)
        Me.ITALIC0.TabIndex = 342
        Me.ITALIC0.UseVisualStyleBackColor = True
        '
        'BOLD9
        '
        Me.BOLD9.AutoSize = True
        Me.BOLD9.Location = New System.Drawing.Point(617, 292)
        Me.BOLD9.Name = "BOLD9"
        Me.BOLD9.Size = New System.Drawing.Size(15, 14)
        Me.BOLD9.TabIndex = 341
        Me.BOLD9.UseVisualStyleBackColor = True
        '
        'BOLD8
        '
        Me.BOLD8.AutoSize = True
        Me.BOLD8.Location = New System.Drawing.Point(617, 263)
        Me.BOLD8.Name = "BOLD8"
        Me.BOLD8.Size = New System.Drawing.Size(15, 14)
        Me.BOLD8.TabIndex = 340
        Me.BOLD8.UseVisualStyleBackColor = True
        '
        'BOLD7
        '
        Me.BOLD7.AutoSize = True
        Me.BOLD7.Location = New System.Drawing.Point(617, 235)
        Me.BOLD7.Name = "BOLD7"
        Me.BOLD7.Size = New System.Drawing.Size(15, 14)
        Me.BOLD7.TabIndex = 339
        Me.BOLD7.UseVisualStyleBackColor = True
        '
        'BOLD6
        '
        Me.BOLD6.AutoSize = True
        Me.BOLD6.Location = New System.Drawing.Point(617, 206)
        Me.BOLD6.Name = "BOLD6"
        Me.BOLD6.Size = New System.Drawing.Size(15, 14)
        Me.BOLD6.TabIndex = 338
        Me.BOLD6.UseVisualStyleBackColor = True
        '
        'BOLD5
        '
        Me.BOLD5.AutoSize = True
        Me.BOLD5.Location = New System.Drawing.Point(617, 177)
        Me.BOLD5.Name = "BOLD5"
        Me.BOLD5.Size = New System.Drawing.Size(15, 14)
        Me.BOLD5.TabIndex = 337
        Me.BOLD5.UseVisualStyleBackColor = True
        '
        'BOLD4
        '
        Me.BOLD4.AutoSize = True
        Me.BOLD4.Location = New System.Drawing.Point(617, 151)
        Me.BOLD4.Name = "BOLD4"
        Me.BOLD4.Size = New System.Drawing.Size(15, 14)
        Me.BOLD4.TabIndex = 336
        Me.BOLD4.UseVisualStyleBackColor = True
        '
        'BOLD3
        '
        Me.BOLD3.AutoSize = True
        Me.BOLD3.Location = New System.Drawing.Point(617, 122)
        Me.BOLD3.Name = "BOLD3"
        Me.BOLD3.Size = New System.Drawing.Size(15, 14)
        Me.BOLD3.TabIndex = 335
        Me.BOLD3.UseVisualStyleBackColor = True
        '
        'BOLD2
        '
        Me.BOLD2.AutoSize = True
        Me.BOLD2.Location = New System.Drawing.Point(617, 94)
        Me.BOLD2.Name = "BOLD2"
        Me.BOLD2.Size = New System.Drawing.Size(15, 14)
        Me.BOLD2.TabIndex = 334
        Me.BOLD2.UseVisualStyleBackColor = True
        '
        'BOLD1
        '
        Me.BOLD1.AutoSize = True
        Me.BOLD1.Location = New System.Drawing.Point(617, 66)
        Me.BOLD1.Name = "BOLD1"
        Me.BOLD1.Size = New System.Drawing.Size(15, 14)
        Me.BOLD1.TabIndex = 333
        Me.BOLD1.UseVisualStyleBackColor = True
        '
        'BOLD0
        '
        Me.BOLD0.AutoSize = True
        Me.BOLD0.Location = New System.Drawing.Point(617, 39)
        Me.BOLD0.Name = "BOLD0"
        Me.BOLD0.Size = New System.Drawing.Size(15, 14)
        Me.BOLD0.TabIndex = 332
        Me.BOLD0.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label116.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label116.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label116.Location = New System.Drawing.Point(752, 4)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(81, 18)
        Me.Label116.TabIndex = 331
        Me.Label116.Text = "UNDERLINE"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label117.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label117.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label117.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label117.Location = New System.Drawing.Point(668, 4)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(80, 18)
        Me.Label117.TabIndex = 330
        Me.Label117.Text = "ITALIC"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label118.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label118.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label118.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label118.Location = New System.Drawing.Point(584, 4)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(80, 18)
        Me.Label118.TabIndex = 329
        Me.Label118.Text = "BOLD"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label119.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label119.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label119.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label119.Location = New System.Drawing.Point(500, 4)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(80, 18)
        Me.Label119.TabIndex = 328
        Me.Label119.Text = "FONT SIZE"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label120.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label120.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label120.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label120.Location = New System.Drawing.Point(3, 4)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(233, 18)
        Me.Label120.TabIndex = 327
        Me.Label120.Text = "STYLE"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FONTNAME0
        '
        Me.FONTNAME0.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME0.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME0.FormattingEnabled = True
        Me.FONTNAME0.Location = New System.Drawing.Point(296, 33)
        Me.FONTNAME0.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME0.Name = "FONTNAME0"
        Me.FONTNAME0.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME0.Sorted = True
        Me.FONTNAME0.TabIndex = 296
        Me.FONTNAME0.Text = "FONT NAME"
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label121.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label121.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label121.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label121.Location = New System.Drawing.Point(3, 285)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(233, 24)
        Me.Label121.TabIndex = 326
        Me.Label121.Text = "Comment"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore9
        '
        Me.Fore9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore9.Location = New System.Drawing.Point(268, 285)
        Me.Fore9.Name = "Fore9"
        Me.Fore9.Size = New System.Drawing.Size(24, 24)
        Me.Fore9.TabIndex = 325
        Me.Fore9.Tag = "260"
        '
        'Back9
        '
        Me.Back9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back9.Location = New System.Drawing.Point(240, 285)
        Me.Back9.Name = "Back9"
        Me.Back9.Size = New System.Drawing.Size(24, 24)
        Me.Back9.TabIndex = 324
        Me.Back9.Tag = "260"
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label124.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label124.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label124.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label124.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label124.Location = New System.Drawing.Point(3, 257)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(233, 24)
        Me.Label124.TabIndex = 323
        Me.Label124.Text = "Other"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore8
        '
        Me.Fore8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore8.Location = New System.Drawing.Point(268, 257)
        Me.Fore8.Name = "Fore8"
        Me.Fore8.Size = New System.Drawing.Size(24, 24)
        Me.Fore8.TabIndex = 322
        Me.Fore8.Tag = "35"
        '
        'Back8
        '
        Me.Back8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back8.Location = New System.Drawing.Point(240, 257)
        Me.Back8.Name = "Back8"
        Me.Back8.Size = New System.Drawing.Size(24, 24)
        Me.Back8.TabIndex = 321
        Me.Back8.Tag = "35"
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label127.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label127.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label127.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label127.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label127.Location = New System.Drawing.Point(3, 229)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(233, 24)
        Me.Label127.TabIndex = 320
        Me.Label127.Text = "Single String"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore7
        '
        Me.Fore7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore7.Location = New System.Drawing.Point(268, 229)
        Me.Fore7.Name = "Fore7"
        Me.Fore7.Size = New System.Drawing.Size(24, 24)
        Me.Fore7.TabIndex = 319
        Me.Fore7.Tag = "34"
        '
        'Back7
        '
        Me.Back7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back7.Location = New System.Drawing.Point(240, 229)
        Me.Back7.Name = "Back7"
        Me.Back7.Size = New System.Drawing.Size(24, 24)
        Me.Back7.TabIndex = 318
        Me.Back7.Tag = "34"
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label130.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label130.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label130.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label130.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label130.Location = New System.Drawing.Point(3, 201)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(233, 24)
        Me.Label130.TabIndex = 317
        Me.Label130.Text = "Double String"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore6
        '
        Me.Fore6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore6.Location = New System.Drawing.Point(268, 201)
        Me.Fore6.Name = "Fore6"
        Me.Fore6.Size = New System.Drawing.Size(24, 24)
        Me.Fore6.TabIndex = 316
        Me.Fore6.Tag = "37"
        '
        'Back6
        '
        Me.Back6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back6.Location = New System.Drawing.Point(240, 201)
        Me.Back6.Name = "Back6"
        Me.Back6.Size = New System.Drawing.Size(24, 24)
        Me.Back6.TabIndex = 315
        Me.Back6.Tag = "37"
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label133.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label133.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label133.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label133.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label133.Location = New System.Drawing.Point(3, 173)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(233, 24)
        Me.Label133.TabIndex = 314
        Me.Label133.Text = "Number"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fore5
        '
        Me.Fore5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fore5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fore5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fore5.Location = New System.Drawing.Point(268, 173)
        Me.Fore5.Name = "Fore5"
        Me.Fore5.Size = New System.Drawing.Size(24, 24)
        Me.Fore5.TabIndex = 313
        Me.Fore5.Tag = ""
        '
        'Back5
        '
        Me.Back5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Back5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Back5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Back5.Location = New System.Drawing.Point(240, 173)
        Me.Back5.Name = "Back5"
        Me.Back5.Size = New System.Drawing.Size(24, 24)
        Me.Back5.TabIndex = 312
        Me.Back5.Tag = ""
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label136.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.Label136.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label136.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label136.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label136.Location = New System.Drawing.Point(3, 145)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(233, 24)
        Me.Label136.TabIndex = 311
        Me.Label136.Text = "Attribute Unknown"
    End Sub

End Class
