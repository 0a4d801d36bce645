Partial Class Character
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Character2 = New System.Windows.Forms.Label()
        Me.Character3 = New System.Windows.Forms.Label()
        Me.Character4 = New System.Windows.Forms.Label()
        Me.Character5 = New System.Windows.Forms.Label()
        Me.Character15 = New System.Windows.Forms.Label()
        Me.Character14 = New System.Windows.Forms.Label()
        Me.Character13 = New System.Windows.Forms.Label()
        Me.Character12 = New System.Windows.Forms.Label()
        Me.Character11 = New System.Windows.Forms.Label()
        Me.Character25 = New System.Windows.Forms.Label()
        Me.Character24 = New System.Windows.Forms.Label()
        Me.Character23 = New System.Windows.Forms.Label()
        Me.Character22 = New System.Windows.Forms.Label()
        Me.Character21 = New System.Windows.Forms.Label()
        Me.Character35 = New System.Windows.Forms.Label()
        Me.Character34 = New System.Windows.Forms.Label()
        Me.Character33 = New System.Windows.Forms.Label()
        Me.Character32 = New System.Windows.Forms.Label()
        Me.Character31 = New System.Windows.Forms.Label()
        Me.Character45 = New System.Windows.Forms.Label()
        Me.Character44 = New System.Windows.Forms.Label()
        Me.Character43 = New System.Windows.Forms.Label()
        Me.Character42 = New System.Windows.Forms.Label()
        Me.Character41 = New System.Windows.Forms.Label()
        Me.Character50 = New System.Windows.Forms.Label()
        Me.Character49 = New System.Windows.Forms.Label()
        Me.Character48 = New System.Windows.Forms.Label()
        Me.Character47 = New System.Windows.Forms.Label()
        Me.Character46 = New System.Windows.Forms.Label()
        Me.Character40 = New System.Windows.Forms.Label()
        Me.Character39 = New System.Windows.Forms.Label()
        Me.Character38 = New System.Windows.Forms.Label()
        Me.Character37 = New System.Windows.Forms.Label()
        Me.Character36 = New System.Windows.Forms.Label()
        Me.Character30 = New System.Windows.Forms.Label()
        Me.Character29 = New System.Windows.Forms.Label()
        Me.Character28 = New System.Windows.Forms.Label()
        Me.Character27 = New System.Windows.Forms.Label()
        Me.Character26 = New System.Windows.Forms.Label()
        Me.Character20 = New System.Windows.Forms.Label()
        Me.Character19 = New System.Windows.Forms.Label()
        Me.Character18 = New System.Windows.Forms.Label()
        Me.Character17 = New System.Windows.Forms.Label()
        Me.Character16 = New System.Windows.Forms.Label()
        Me.Character10 = New System.Windows.Forms.Label()
        Me.Character9 = New System.Windows.Forms.Label()
        Me.Character8 = New System.Windows.Forms.Label()
        Me.Character7 = New System.Windows.Forms.Label()
        Me.Character6 = New System.Windows.Forms.Label()
        Me.Character100 = New System.Windows.Forms.Label()
        Me.Character56 = New System.Windows.Forms.Label()
        Me.Character80 = New System.Windows.Forms.Label()
        Me.Character79 = New System.Windows.Forms.Label()
        Me.Character78 = New System.Windows.Forms.Label()
        Me.Character77 = New System.Windows.Forms.Label()
        Me.Character76 = New System.Windows.Forms.Label()
        Me.Character70 = New System.Windows.Forms.Label()
        Me.Character69 = New System.Windows.Forms.Label()
        Me.Character68 = New System.Windows.Forms.Label()
        Me.Character67 = New System.Windows.Forms.Label()
        Me.Character66 = New System.Windows.Forms.Label()
        Me.Character60 = New System.Windows.Forms.Label()
        Me.Character59 = New System.Windows.Forms.Label()
        Me.Character58 = New System.Windows.Forms.Label()
        Me.Character57 = New System.Windows.Forms.Label()
        Me.Character75 = New System.Windows.Forms.Label()
        Me.Character74 = New System.Windows.Forms.Label()
        Me.Character73 = New System.Windows.Forms.Label()
        Me.Character72 = New System.Windows.Forms.Label()
        Me.Character71 = New System.Windows.Forms.Label()
        Me.Character65 = New System.Windows.Forms.Label()
        Me.Character64 = New System.Windows.Forms.Label()
        Me.Character63 = New System.Windows.Forms.Label()
        Me.Character62 = New System.Windows.Forms.Label()
        Me.Character61 = New System.Windows.Forms.Label()
        Me.Character55 = New System.Windows.Forms.Label()
        Me.Character54 = New System.Windows.Forms.Label()
        Me.Character53 = New System.Windows.Forms.Label()
        Me.Character52 = New System.Windows.Forms.Label()
        Me.Character51 = New System.Windows.Forms.Label()
        Me.Character84 = New System.Windows.Forms.Label()
        Me.Character83 = New System.Windows.Forms.Label()
        Me.Character82 = New System.Windows.Forms.Label()
        Me.Character81 = New System.Windows.Forms.Label()
        Me.Character86 = New System.Windows.Forms.Label()
        Me.Character85 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelClose = New System.Windows.Forms.Label()
        Me.Character1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Character2
        '
        Me.Character2.BackColor = System.Drawing.Color.White
        Me.Character2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character2.Location = New System.Drawing.Point(34, 2)
        Me.Character2.Name = "Character2"
        Me.Character2.Size = New System.Drawing.Size(30, 30)
        Me.Character2.TabIndex = 1
        Me.Character2.Text = "¢"
        Me.Character2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character3
        '
        Me.Character3.BackColor = System.Drawing.Color.White
        Me.Character3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character3.Location = New System.Drawing.Point(66, 2)
        Me.Character3.Name = "Character3"
        Me.Character3.Size = New System.Drawing.Size(30, 30)
        Me.Character3.TabIndex = 2
        Me.Character3.Text = "©"
        Me.Character3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character4
        '
        Me.Character4.BackColor = System.Drawing.Color.White
        Me.Character4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character4.Location = New System.Drawing.Point(98, 2)
        Me.Character4.Name = "Character4"
        Me.Character4.Size = New System.Drawing.Size(30, 30)
        Me.Character4.TabIndex = 3
        Me.Character4.Text = "÷"
        Me.Character4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character5
        '
        Me.Character5.BackColor = System.Drawing.Color.White
        Me.Character5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character5.Location = New System.Drawing.Point(130, 2)
        Me.Character5.Name = "Character5"
        Me.Character5.Size = New System.Drawing.Size(30, 30)
        Me.Character5.TabIndex = 4
        Me.Character5.Text = ">"
        Me.Character5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character15
        '
        Me.Character15.BackColor = System.Drawing.Color.White
        Me.Character15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character15.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character15.Location = New System.Drawing.Point(130, 34)
        Me.Character15.Name = "Character15"
        Me.Character15.Size = New System.Drawing.Size(30, 30)
        Me.Character15.TabIndex = 9
        Me.Character15.Text = "™"
        Me.Character15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character14
        '
        Me.Character14.BackColor = System.Drawing.Color.White
        Me.Character14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character14.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character14.Location = New System.Drawing.Point(98, 34)
        Me.Character14.Name = "Character14"
        Me.Character14.Size = New System.Drawing.Size(30, 30)
        Me.Character14.TabIndex = 8
        Me.Character14.Text = "§"
        Me.Character14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character13
        '
        Me.Character13.BackColor = System.Drawing.Color.White
        Me.Character13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character13.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character13.Location = New System.Drawing.Point(66, 34)
        Me.Character13.Name = "Character13"
        Me.Character13.Size = New System.Drawing.Size(30, 30)
        Me.Character13.TabIndex = 7
        Me.Character13.Text = "®"
        Me.Character13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character12
        '
        Me.Character12.BackColor = System.Drawing.Color.White
        Me.Character12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character12.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character12.Location = New System.Drawing.Point(34, 34)
        Me.Character12.Name = "Character12"
        Me.Character12.Size = New System.Drawing.Size(30, 30)
        Me.Character12.TabIndex = 6
        Me.Character12.Text = "£"
        Me.Character12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character11
        '
        Me.Character11.BackColor = System.Drawing.Color.White
        Me.Character11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character11.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character11.Location = New System.Drawing.Point(2, 34)
        Me.Character11.Name = "Character11"
        Me.Character11.Size = New System.Drawing.Size(30, 30)
        Me.Character11.TabIndex = 5
        Me.Character11.Text = "€"
        Me.Character11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character25
        '
        Me.Character25.BackColor = System.Drawing.Color.White
        Me.Character25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character25.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character25.Location = New System.Drawing.Point(130, 66)
        Me.Character25.Name = "Character25"
        Me.Character25.Size = New System.Drawing.Size(30, 30)
        Me.Character25.TabIndex = 14
        Me.Character25.Text = "‘"
        Me.Character25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character24
        '
        Me.Character24.BackColor = System.Drawing.Color.White
        Me.Character24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character24.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character24.Location = New System.Drawing.Point(98, 66)
        Me.Character24.Name = "Character24"
        Me.Character24.Size = New System.Drawing.Size(30, 30)
        Me.Character24.TabIndex = 13
        Me.Character24.Text = "'"
        Me.Character24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character23
        '
        Me.Character23.BackColor = System.Drawing.Color.White
        Me.Character23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character23.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character23.Location = New System.Drawing.Point(66, 66)
        Me.Character23.Name = "Character23"
        Me.Character23.Size = New System.Drawing.Size(30, 30)
        Me.Character23.TabIndex = 12
        Me.Character23.Text = """"
        Me.Character23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character22
        '
        Me.Character22.BackColor = System.Drawing.Color.White
        Me.Character22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character22.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character22.Location = New System.Drawing.Point(34, 66)
        Me.Character22.Name = "Character22"
        Me.Character22.Size = New System.Drawing.Size(30, 30)
        Me.Character22.TabIndex = 11
        Me.Character22.Text = """"
        Me.Character22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character21
        '
        Me.Character21.BackColor = System.Drawing.Color.White
        Me.Character21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character21.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character21.Location = New System.Drawing.Point(2, 66)
        Me.Character21.Name = "Character21"
        Me.Character21.Size = New System.Drawing.Size(30, 30)
        Me.Character21.TabIndex = 10
        Me.Character21.Text = """"
        Me.Character21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character35
        '
        Me.Character35.BackColor = System.Drawing.Color.White
        Me.Character35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character35.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character35.Location = New System.Drawing.Point(130, 98)
        Me.Character35.Name = "Character35"
        Me.Character35.Size = New System.Drawing.Size(30, 30)
        Me.Character35.TabIndex = 19
        Me.Character35.Text = "å"
        Me.Character35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character34
        '
        Me.Character34.BackColor = System.Drawing.Color.White
        Me.Character34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character34.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character34.Location = New System.Drawing.Point(98, 98)
        Me.Character34.Name = "Character34"
        Me.Character34.Size = New System.Drawing.Size(30, 30)
        Me.Character34.TabIndex = 18
        Me.Character34.Text = " Â"
        Me.Character34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character33
        '
        Me.Character33.BackColor = System.Drawing.Color.White
        Me.Character33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character33.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character33.Location = New System.Drawing.Point(66, 98)
        Me.Character33.Name = "Character33"
        Me.Character33.Size = New System.Drawing.Size(30, 30)
        Me.Character33.TabIndex = 17
        Me.Character33.Text = "â"
        Me.Character33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character32
        '
        Me.Character32.BackColor = System.Drawing.Color.White
        Me.Character32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character32.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character32.Location = New System.Drawing.Point(34, 98)
        Me.Character32.Name = "Character32"
        Me.Character32.Size = New System.Drawing.Size(30, 30)
        Me.Character32.TabIndex = 16
        Me.Character32.Text = "À"
        Me.Character32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character31
        '
        Me.Character31.BackColor = System.Drawing.Color.White
        Me.Character31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character31.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character31.Location = New System.Drawing.Point(2, 98)
        Me.Character31.Name = "Character31"
        Me.Character31.Size = New System.Drawing.Size(30, 30)
        Me.Character31.TabIndex = 15
        Me.Character31.Text = "à"
        Me.Character31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character45
        '
        Me.Character45.BackColor = System.Drawing.Color.White
        Me.Character45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character45.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character45.Location = New System.Drawing.Point(130, 130)
        Me.Character45.Name = "Character45"
        Me.Character45.Size = New System.Drawing.Size(30, 30)
        Me.Character45.TabIndex = 24
        Me.Character45.Text = "é"
        Me.Character45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character44
        '
        Me.Character44.BackColor = System.Drawing.Color.White
        Me.Character44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character44.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character44.Location = New System.Drawing.Point(98, 130)
        Me.Character44.Name = "Character44"
        Me.Character44.Size = New System.Drawing.Size(30, 30)
        Me.Character44.TabIndex = 23
        Me.Character44.Text = "Ç"
        Me.Character44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character43
        '
        Me.Character43.BackColor = System.Drawing.Color.White
        Me.Character43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character43.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character43.Location = New System.Drawing.Point(66, 130)
        Me.Character43.Name = "Character43"
        Me.Character43.Size = New System.Drawing.Size(30, 30)
        Me.Character43.TabIndex = 22
        Me.Character43.Text = "ç"
        Me.Character43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character42
        '
        Me.Character42.BackColor = System.Drawing.Color.White
        Me.Character42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character42.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character42.Location = New System.Drawing.Point(34, 130)
        Me.Character42.Name = "Character42"
        Me.Character42.Size = New System.Drawing.Size(30, 30)
        Me.Character42.TabIndex = 21
        Me.Character42.Text = "Æ"
        Me.Character42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character41
        '
        Me.Character41.BackColor = System.Drawing.Color.White
        Me.Character41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character41.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character41.Location = New System.Drawing.Point(2, 130)
        Me.Character41.Name = "Character41"
        Me.Character41.Size = New System.Drawing.Size(30, 30)
        Me.Character41.TabIndex = 20
        Me.Character41.Text = "æ"
        Me.Character41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character50
        '
        Me.Character50.BackColor = System.Drawing.Color.White
        Me.Character50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character50.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character50.Location = New System.Drawing.Point(290, 130)
        Me.Character50.Name = "Character50"
        Me.Character50.Size = New System.Drawing.Size(30, 30)
        Me.Character50.TabIndex = 49
        Me.Character50.Text = "Ê"
        Me.Character50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character49
        '
        Me.Character49.BackColor = System.Drawing.Color.White
        Me.Character49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character49.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character49.Location = New System.Drawing.Point(258, 130)
        Me.Character49.Name = "Character49"
        Me.Character49.Size = New System.Drawing.Size(30, 30)
        Me.Character49.TabIndex = 48
        Me.Character49.Text = "ê"
        Me.Character49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character48
        '
        Me.Character48.BackColor = System.Drawing.Color.White
        Me.Character48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character48.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character48.Location = New System.Drawing.Point(226, 130)
        Me.Character48.Name = "Character48"
        Me.Character48.Size = New System.Drawing.Size(30, 30)
        Me.Character48.TabIndex = 47
        Me.Character48.Text = "È"
        Me.Character48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character47
        '
        Me.Character47.BackColor = System.Drawing.Color.White
        Me.Character47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character47.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character47.Location = New System.Drawing.Point(194, 130)
        Me.Character47.Name = "Character47"
        Me.Character47.Size = New System.Drawing.Size(30, 30)
        Me.Character47.TabIndex = 46
        Me.Character47.Text = "è"
        Me.Character47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character46
        '
        Me.Character46.BackColor = System.Drawing.Color.White
        Me.Character46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character46.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character46.Location = New System.Drawing.Point(162, 130)
        Me.Character46.Name = "Character46"
        Me.Character46.Size = New System.Drawing.Size(30, 30)
        Me.Character46.TabIndex = 45
        Me.Character46.Text = "É"
        Me.Character46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character40
        '
        Me.Character40.BackColor = System.Drawing.Color.White
        Me.Character40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character40.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character40.Location = New System.Drawing.Point(290, 98)
        Me.Character40.Name = "Character40"
        Me.Character40.Size = New System.Drawing.Size(30, 30)
        Me.Character40.TabIndex = 44
        Me.Character40.Text = "Ä"
        Me.Character40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character39
        '
        Me.Character39.BackColor = System.Drawing.Color.White
        Me.Character39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character39.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character39.Location = New System.Drawing.Point(258, 98)
        Me.Character39.Name = "Character39"
        Me.Character39.Size = New System.Drawing.Size(30, 30)
        Me.Character39.TabIndex = 43
        Me.Character39.Text = "ä"
        Me.Character39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character38
        '
        Me.Character38.BackColor = System.Drawing.Color.White
        Me.Character38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character38.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character38.Location = New System.Drawing.Point(226, 98)
        Me.Character38.Name = "Character38"
        Me.Character38.Size = New System.Drawing.Size(30, 30)
        Me.Character38.TabIndex = 42
        Me.Character38.Text = "Ã"
        Me.Character38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character37
        '
        Me.Character37.BackColor = System.Drawing.Color.White
        Me.Character37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character37.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character37.Location = New System.Drawing.Point(194, 98)
        Me.Character37.Name = "Character37"
        Me.Character37.Size = New System.Drawing.Size(30, 30)
        Me.Character37.TabIndex = 41
        Me.Character37.Text = "ã"
        Me.Character37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character36
        '
        Me.Character36.BackColor = System.Drawing.Color.White
        Me.Character36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character36.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character36.Location = New System.Drawing.Point(162, 98)
        Me.Character36.Name = "Character36"
        Me.Character36.Size = New System.Drawing.Size(30, 30)
        Me.Character36.TabIndex = 40
        Me.Character36.Text = "Å"
        Me.Character36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character30
        '
        Me.Character30.BackColor = System.Drawing.Color.White
        Me.Character30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character30.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character30.Location = New System.Drawing.Point(290, 66)
        Me.Character30.Name = "Character30"
        Me.Character30.Size = New System.Drawing.Size(30, 30)
        Me.Character30.TabIndex = 39
        Me.Character30.Text = "Á"
        Me.Character30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character29
        '
        Me.Character29.BackColor = System.Drawing.Color.White
        Me.Character29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character29.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character29.Location = New System.Drawing.Point(258, 66)
        Me.Character29.Name = "Character29"
        Me.Character29.Size = New System.Drawing.Size(30, 30)
        Me.Character29.TabIndex = 38
        Me.Character29.Text = "á"
        Me.Character29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character28
        '
        Me.Character28.BackColor = System.Drawing.Color.White
        Me.Character28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character28.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character28.Location = New System.Drawing.Point(226, 66)
        Me.Character28.Name = "Character28"
        Me.Character28.Size = New System.Drawing.Size(30, 30)
        Me.Character28.TabIndex = 37
        Me.Character28.Text = "»"
        Me.Character28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character27
        '
        Me.Character27.BackColor = System.Drawing.Color.White
        Me.Character27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character27.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character27.Location = New System.Drawing.Point(194, 66)
        Me.Character27.Name = "Character27"
        Me.Character27.Size = New System.Drawing.Size(30, 30)
        Me.Character27.TabIndex = 36
        Me.Character27.Text = "«"
        Me.Character27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character26
        '
        Me.Character26.BackColor = System.Drawing.Color.White
        Me.Character26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character26.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character26.Location = New System.Drawing.Point(162, 66)
        Me.Character26.Name = "Character26"
        Me.Character26.Size = New System.Drawing.Size(30, 30)
        Me.Character26.TabIndex = 35
        Me.Character26.Text = "’"
        Me.Character26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character20
        '
        Me.Character20.BackColor = System.Drawing.Color.White
        Me.Character20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character20.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character20.Location = New System.Drawing.Point(290, 34)
        Me.Character20.Name = "Character20"
        Me.Character20.Size = New System.Drawing.Size(30, 30)
        Me.Character20.TabIndex = 34
        Me.Character20.Text = "¿"
        Me.Character20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character19
        '
        Me.Character19.BackColor = System.Drawing.Color.White
        Me.Character19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character19.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character19.Location = New System.Drawing.Point(258, 34)
        Me.Character19.Name = "Character19"
        Me.Character19.Size = New System.Drawing.Size(30, 30)
        Me.Character19.TabIndex = 33
        Me.Character19.Text = "¡"
        Me.Character19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character18
        '
        Me.Character18.BackColor = System.Drawing.Color.White
        Me.Character18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character18.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character18.Location = New System.Drawing.Point(226, 34)
        Me.Character18.Name = "Character18"
        Me.Character18.Size = New System.Drawing.Size(30, 30)
        Me.Character18.TabIndex = 32
        Me.Character18.Text = "—"
        Me.Character18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character17
        '
        Me.Character17.BackColor = System.Drawing.Color.White
        Me.Character17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character17.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character17.Location = New System.Drawing.Point(194, 34)
        Me.Character17.Name = "Character17"
        Me.Character17.Size = New System.Drawing.Size(30, 30)
        Me.Character17.TabIndex = 31
        Me.Character17.Text = "–"
        Me.Character17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character16
        '
        Me.Character16.BackColor = System.Drawing.Color.White
        Me.Character16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character16.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character16.Location = New System.Drawing.Point(162, 34)
        Me.Character16.Name = "Character16"
        Me.Character16.Size = New System.Drawing.Size(30, 30)
        Me.Character16.TabIndex = 30
        Me.Character16.Text = "¥"
        Me.Character16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character10
        '
        Me.Character10.BackColor = System.Drawing.Color.White
        Me.Character10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character10.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character10.Location = New System.Drawing.Point(290, 2)
        Me.Character10.Name = "Character10"
        Me.Character10.Size = New System.Drawing.Size(30, 30)
        Me.Character10.TabIndex = 29
        Me.Character10.Text = "±"
        Me.Character10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character9
        '
        Me.Character9.BackColor = System.Drawing.Color.White
        Me.Character9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character9.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character9.Location = New System.Drawing.Point(258, 2)
        Me.Character9.Name = "Character9"
        Me.Character9.Size = New System.Drawing.Size(30, 30)
        Me.Character9.TabIndex = 28
        Me.Character9.Text = "¶"
        Me.Character9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character8
        '
        Me.Character8.BackColor = System.Drawing.Color.White
        Me.Character8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character8.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character8.Location = New System.Drawing.Point(226, 2)
        Me.Character8.Name = "Character8"
        Me.Character8.Size = New System.Drawing.Size(30, 30)
        Me.Character8.TabIndex = 27
        Me.Character8.Text = "·"
        Me.Character8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character7
        '
        Me.Character7.BackColor = System.Drawing.Color.White
        Me.Character7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character7.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character7.Location = New System.Drawing.Point(194, 2)
        Me.Character7.Name = "Character7"
        Me.Character7.Size = New System.Drawing.Size(30, 30)
        Me.Character7.TabIndex = 26
        Me.Character7.Text = "µ"
        Me.Character7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character6
        '
        Me.Character6.BackColor = System.Drawing.Color.White
        Me.Character6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character6.Location = New System.Drawing.Point(162, 2)
        Me.Character6.Name = "Character6"
        Me.Character6.Size = New System.Drawing.Size(30, 30)
        Me.Character6.TabIndex = 50
        Me.Character6.Text = "<"
        Me.Character6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character100
        '
        Me.Character100.BackColor = System.Drawing.Color.White
        Me.Character100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character100.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character100.Location = New System.Drawing.Point(194, 258)
        Me.Character100.Name = "Character100"
        Me.Character100.Size = New System.Drawing.Size(126, 30)
        Me.Character100.TabIndex = 51
        Me.Character100.Text = "Non-Breaking Space"
        Me.Character100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character56
        '
        Me.Character56.BackColor = System.Drawing.Color.White
        Me.Character56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character56.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character56.Location = New System.Drawing.Point(162, 162)
        Me.Character56.Name = "Character56"
        Me.Character56.Size = New System.Drawing.Size(30, 30)
        Me.Character56.TabIndex = 81
        Me.Character56.Text = "Ì"
        Me.Character56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character80
        '
        Me.Character80.BackColor = System.Drawing.Color.White
        Me.Character80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character80.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character80.Location = New System.Drawing.Point(290, 226)
        Me.Character80.Name = "Character80"
        Me.Character80.Size = New System.Drawing.Size(30, 30)
        Me.Character80.TabIndex = 80
        Me.Character80.Text = "û"
        Me.Character80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character79
        '
        Me.Character79.BackColor = System.Drawing.Color.White
        Me.Character79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character79.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character79.Location = New System.Drawing.Point(258, 226)
        Me.Character79.Name = "Character79"
        Me.Character79.Size = New System.Drawing.Size(30, 30)
        Me.Character79.TabIndex = 79
        Me.Character79.Text = "Ù"
        Me.Character79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character78
        '
        Me.Character78.BackColor = System.Drawing.Color.White
        Me.Character78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character78.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character78.Location = New System.Drawing.Point(226, 226)
        Me.Character78.Name = "Character78"
        Me.Character78.Size = New System.Drawing.Size(30, 30)
        Me.Character78.TabIndex = 78
        Me.Character78.Text = "ù"
        Me.Character78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character77
        '
        Me.Character77.BackColor = System.Drawing.Color.White
        Me.Character77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character77.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character77.Location = New System.Drawing.Point(194, 226)
        Me.Character77.Name = "Character77"
        Me.Character77.Size = New System.Drawing.Size(30, 30)
        Me.Character77.TabIndex = 77
        Me.Character77.Text = "Ú"
        Me.Character77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character76
        '
        Me.Character76.BackColor = System.Drawing.Color.White
        Me.Character76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character76.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character76.Location = New System.Drawing.Point(162, 226)
        Me.Character76.Name = "Character76"
        Me.Character76.Size = New System.Drawing.Size(30, 30)
        Me.Character76.TabIndex = 76
        Me.Character76.Text = "ú"
        Me.Character76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character70
        '
        Me.Character70.BackColor = System.Drawing.Color.White
        Me.Character70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character70.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character70.Location = New System.Drawing.Point(290, 194)
        Me.Character70.Name = "Character70"
        Me.Character70.Size = New System.Drawing.Size(30, 30)
        Me.Character70.TabIndex = 75
        Me.Character70.Text = "Ø"
        Me.Character70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character69
        '
        Me.Character69.BackColor = System.Drawing.Color.White
        Me.Character69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character69.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character69.Location = New System.Drawing.Point(258, 194)
        Me.Character69.Name = "Character69"
        Me.Character69.Size = New System.Drawing.Size(30, 30)
        Me.Character69.TabIndex = 74
        Me.Character69.Text = "ø"
        Me.Character69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character68
        '
        Me.Character68.BackColor = System.Drawing.Color.White
        Me.Character68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character68.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character68.Location = New System.Drawing.Point(226, 194)
        Me.Character68.Name = "Character68"
        Me.Character68.Size = New System.Drawing.Size(30, 30)
        Me.Character68.TabIndex = 73
        Me.Character68.Text = "Ô"
        Me.Character68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character67
        '
        Me.Character67.BackColor = System.Drawing.Color.White
        Me.Character67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character67.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character67.Location = New System.Drawing.Point(194, 194)
        Me.Character67.Name = "Character67"
        Me.Character67.Size = New System.Drawing.Size(30, 30)
        Me.Character67.TabIndex = 72
        Me.Character67.Text = "ô"
        Me.Character67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character66
        '
        Me.Character66.BackColor = System.Drawing.Color.White
        Me.Character66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character66.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character66.Location = New System.Drawing.Point(162, 194)
        Me.Character66.Name = "Character66"
        Me.Character66.Size = New System.Drawing.Size(30, 30)
        Me.Character66.TabIndex = 71
        Me.Character66.Text = "Ò"
        Me.Character66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character60
        '
        Me.Character60.BackColor = System.Drawing.Color.White
        Me.Character60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character60.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character60.Location = New System.Drawing.Point(290, 162)
        Me.Character60.Name = "Character60"
        Me.Character60.Size = New System.Drawing.Size(30, 30)
        Me.Character60.TabIndex = 70
        Me.Character60.Text = "Ï"
        Me.Character60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character59
        '
        Me.Character59.BackColor = System.Drawing.Color.White
        Me.Character59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character59.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character59.Location = New System.Drawing.Point(258, 162)
        Me.Character59.Name = "Character59"
        Me.Character59.Size = New System.Drawing.Size(30, 30)
        Me.Character59.TabIndex = 69
        Me.Character59.Text = "ï"
        Me.Character59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character58
        '
        Me.Character58.BackColor = System.Drawing.Color.White
        Me.Character58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character58.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character58.Location = New System.Drawing.Point(226, 162)
        Me.Character58.Name = "Character58"
        Me.Character58.Size = New System.Drawing.Size(30, 30)
        Me.Character58.TabIndex = 68
        Me.Character58.Text = "Î"
        Me.Character58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character57
        '
        Me.Character57.BackColor = System.Drawing.Color.White
        Me.Character57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character57.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character57.Location = New System.Drawing.Point(194, 162)
        Me.Character57.Name = "Character57"
        Me.Character57.Size = New System.Drawing.Size(30, 30)
        Me.Character57.TabIndex = 67
        Me.Character57.Text = "î"
        Me.Character57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character75
        '
        Me.Character75.BackColor = System.Drawing.Color.White
        Me.Character75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character75.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character75.Location = New System.Drawing.Point(130, 226)
        Me.Character75.Name = "Character75"
        Me.Character75.Size = New System.Drawing.Size(30, 30)
        Me.Character75.TabIndex = 66
        Me.Character75.Text = "ß"
        Me.Character75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character74
        '
        Me.Character74.BackColor = System.Drawing.Color.White
        Me.Character74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character74.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character74.Location = New System.Drawing.Point(98, 226)
        Me.Character74.Name = "Character74"
        Me.Character74.Size = New System.Drawing.Size(30, 30)
        Me.Character74.TabIndex = 65
        Me.Character74.Text = "Ö"
        Me.Character74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character73
        '
        Me.Character73.BackColor = System.Drawing.Color.White
        Me.Character73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character73.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character73.Location = New System.Drawing.Point(66, 226)
        Me.Character73.Name = "Character73"
        Me.Character73.Size = New System.Drawing.Size(30, 30)
        Me.Character73.TabIndex = 64
        Me.Character73.Text = "ö"
        Me.Character73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character72
        '
        Me.Character72.BackColor = System.Drawing.Color.White
        Me.Character72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character72.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character72.Location = New System.Drawing.Point(34, 226)
        Me.Character72.Name = "Character72"
        Me.Character72.Size = New System.Drawing.Size(30, 30)
        Me.Character72.TabIndex = 63
        Me.Character72.Text = "Õ"
        Me.Character72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character71
        '
        Me.Character71.BackColor = System.Drawing.Color.White
        Me.Character71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character71.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character71.Location = New System.Drawing.Point(2, 226)
        Me.Character71.Name = "Character71"
        Me.Character71.Size = New System.Drawing.Size(30, 30)
        Me.Character71.TabIndex = 62
        Me.Character71.Text = "õ"
        Me.Character71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character65
        '
        Me.Character65.BackColor = System.Drawing.Color.White
        Me.Character65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character65.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character65.Location = New System.Drawing.Point(130, 194)
        Me.Character65.Name = "Character65"
        Me.Character65.Size = New System.Drawing.Size(30, 30)
        Me.Character65.TabIndex = 61
        Me.Character65.Text = "ò"
        Me.Character65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character64
        '
        Me.Character64.BackColor = System.Drawing.Color.White
        Me.Character64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character64.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character64.Location = New System.Drawing.Point(98, 194)
        Me.Character64.Name = "Character64"
        Me.Character64.Size = New System.Drawing.Size(30, 30)
        Me.Character64.TabIndex = 60
        Me.Character64.Text = "Ó"
        Me.Character64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character63
        '
        Me.Character63.BackColor = System.Drawing.Color.White
        Me.Character63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character63.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character63.Location = New System.Drawing.Point(66, 194)
        Me.Character63.Name = "Character63"
        Me.Character63.Size = New System.Drawing.Size(30, 30)
        Me.Character63.TabIndex = 59
        Me.Character63.Text = "ó"
        Me.Character63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character62
        '
        Me.Character62.BackColor = System.Drawing.Color.White
        Me.Character62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character62.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character62.Location = New System.Drawing.Point(34, 194)
        Me.Character62.Name = "Character62"
        Me.Character62.Size = New System.Drawing.Size(30, 30)
        Me.Character62.TabIndex = 58
        Me.Character62.Text = "Ñ"
        Me.Character62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character61
        '
        Me.Character61.BackColor = System.Drawing.Color.White
        Me.Character61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character61.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character61.Location = New System.Drawing.Point(2, 194)
        Me.Character61.Name = "Character61"
        Me.Character61.Size = New System.Drawing.Size(30, 30)
        Me.Character61.TabIndex = 57
        Me.Character61.Text = "ñ"
        Me.Character61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character55
        '
        Me.Character55.BackColor = System.Drawing.Color.White
        Me.Character55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character55.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character55.Location = New System.Drawing.Point(130, 162)
        Me.Character55.Name = "Character55"
        Me.Character55.Size = New System.Drawing.Size(30, 30)
        Me.Character55.TabIndex = 56
        Me.Character55.Text = "ì"
        Me.Character55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character54
        '
        Me.Character54.BackColor = System.Drawing.Color.White
        Me.Character54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character54.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character54.Location = New System.Drawing.Point(98, 162)
        Me.Character54.Name = "Character54"
        Me.Character54.Size = New System.Drawing.Size(30, 30)
        Me.Character54.TabIndex = 55
        Me.Character54.Text = "Í"
        Me.Character54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character53
        '
        Me.Character53.BackColor = System.Drawing.Color.White
        Me.Character53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character53.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character53.Location = New System.Drawing.Point(66, 162)
        Me.Character53.Name = "Character53"
        Me.Character53.Size = New System.Drawing.Size(30, 30)
        Me.Character53.TabIndex = 54
        Me.Character53.Text = "í"
        Me.Character53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character52
        '
        Me.Character52.BackColor = System.Drawing.Color.White
        Me.Character52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character52.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character52.Location = New System.Drawing.Point(34, 162)
        Me.Character52.Name = "Character52"
        Me.Character52.Size = New System.Drawing.Size(30, 30)
        Me.Character52.TabIndex = 53
        Me.Character52.Text = "Ë"
        Me.Character52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character51
        '
        Me.Character51.BackColor = System.Drawing.Color.White
        Me.Character51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character51.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character51.Location = New System.Drawing.Point(2, 162)
        Me.Character51.Name = "Character51"
        Me.Character51.Size = New System.Drawing.Size(30, 30)
        Me.Character51.TabIndex = 82
        Me.Character51.Text = "ë"
        Me.Character51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character84
        '
        Me.Character84.BackColor = System.Drawing.Color.White
        Me.Character84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character84.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character84.Location = New System.Drawing.Point(98, 258)
        Me.Character84.Name = "Character84"
        Me.Character84.Size = New System.Drawing.Size(30, 30)
        Me.Character84.TabIndex = 86
        Me.Character84.Text = "ÿ"
        Me.Character84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character83
        '
        Me.Character83.BackColor = System.Drawing.Color.White
        Me.Character83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character83.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character83.Location = New System.Drawing.Point(66, 258)
        Me.Character83.Name = "Character83"
        Me.Character83.Size = New System.Drawing.Size(30, 30)
        Me.Character83.TabIndex = 85
        Me.Character83.Text = "Ü"
        Me.Character83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character82
        '
        Me.Character82.BackColor = System.Drawing.Color.White
        Me.Character82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character82.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character82.Location = New System.Drawing.Point(34, 258)
        Me.Character82.Name = "Character82"
        Me.Character82.Size = New System.Drawing.Size(30, 30)
        Me.Character82.TabIndex = 84
        Me.Character82.Text = "ü"
        Me.Character82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character81
        '
        Me.Character81.BackColor = System.Drawing.Color.White
        Me.Character81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character81.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character81.Location = New System.Drawing.Point(2, 258)
        Me.Character81.Name = "Character81"
        Me.Character81.Size = New System.Drawing.Size(30, 30)
        Me.Character81.TabIndex = 83
        Me.Character81.Text = "Û"
        Me.Character81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character86
        '
        Me.Character86.BackColor = System.Drawing.Color.White
        Me.Character86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character86.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character86.Location = New System.Drawing.Point(162, 258)
        Me.Character86.Name = "Character86"
        Me.Character86.Size = New System.Drawing.Size(30, 30)
        Me.Character86.TabIndex = 88
        Me.Character86.Text = "`"
        Me.Character86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character85
        '
        Me.Character85.BackColor = System.Drawing.Color.White
        Me.Character85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character85.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character85.Location = New System.Drawing.Point(130, 258)
        Me.Character85.Name = "Character85"
        Me.Character85.Size = New System.Drawing.Size(30, 30)
        Me.Character85.TabIndex = 87
        Me.Character85.Text = "´"
        Me.Character85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LabelClose)
        Me.Panel1.Controls.Add(Me.Character1)
        Me.Panel1.Controls.Add(Me.Character2)
        Me.Panel1.Controls.Add(Me.Character86)
        Me.Panel1.Controls.Add(Me.Character3)
        Me.Panel1.Controls.Add(Me.Character85)
        Me.Panel1.Controls.Add(Me.Character4)
        Me.Panel1.Controls.Add(Me.Character84)
        Me.Panel1.Controls.Add(Me.Character5)
        Me.Panel1.Controls.Add(Me.Character83)
        Me.Panel1.Controls.Add(Me.Character11)
        Me.Panel1.Controls.Add(Me.Character82)
        Me.Panel1.Controls.Add(Me.Character12)
        Me.Panel1.Controls.Add(Me.Character81)
        Me.Panel1.Controls.Add(Me.Character13)
        Me.Panel1.Controls.Add(Me.Character51)
        Me.Panel1.Controls.Add(Me.Character14)
        Me.Panel1.Controls.Add(Me.Character56)
        Me.Panel1.Controls.Add(Me.Character15)
        Me.Panel1.Controls.Add(Me.Character80)
        Me.Panel1.Controls.Add(Me.Character21)
        Me.Panel1.Controls.Add(Me.Character79)
        Me.Panel1.Controls.Add(Me.Character22)
        Me.Panel1.Controls.Add(Me.Character78)
        Me.Panel1.Controls.Add(Me.Character23)
        Me.Panel1.Controls.Add(Me.Character77)
        Me.Panel1.Controls.Add(Me.Character24)
        Me.Panel1.Controls.Add(Me.Character76)
        Me.Panel1.Controls.Add(Me.Character25)
        Me.Panel1.Controls.Add(Me.Character70)
        Me.Panel1.Controls.Add(Me.Character31)
        Me.Panel1.Controls.Add(Me.Character69)
        Me.Panel1.Controls.Add(Me.Character32)
        Me.Panel1.Controls.Add(Me.Character68)
        Me.Panel1.Controls.Add(Me.Character33)
        Me.Panel1.Controls.Add(Me.Character67)
        Me.Panel1.Controls.Add(Me.Character34)
        Me.Panel1.Controls.Add(Me.Character66)
        Me.Panel1.Controls.Add(Me.Character35)
        Me.Panel1.Controls.Add(Me.Character60)
        Me.Panel1.Controls.Add(Me.Character41)
        Me.Panel1.Controls.Add(Me.Character59)
        Me.Panel1.Controls.Add(Me.Character42)
        Me.Panel1.Controls.Add(Me.Character58)
        Me.Panel1.Controls.Add(Me.Character43)
        Me.Panel1.Controls.Add(Me.Character57)
        Me.Panel1.Controls.Add(Me.Character44)
        Me.Panel1.Controls.Add(Me.Character75)
        Me.Panel1.Controls.Add(Me.Character45)
        Me.Panel1.Controls.Add(Me.Character74)
        Me.Panel1.Controls.Add(Me.Character7)
        Me.Panel1.Controls.Add(Me.Character73)
        Me.Panel1.Controls.Add(Me.Character8)
        Me.Panel1.Controls.Add(Me.Character72)
        Me.Panel1.Controls.Add(Me.Character9)
        Me.Panel1.Controls.Add(Me.Character71)
        Me.Panel1.Controls.Add(Me.Character10)
        Me.Panel1.Controls.Add(Me.Character65)
        Me.Panel1.Controls.Add(Me.Character16)
        Me.Panel1.Controls.Add(Me.Character64)
        Me.Panel1.Controls.Add(Me.Character17)
        Me.Panel1.Controls.Add(Me.Character63)
        Me.Panel1.Controls.Add(Me.Character18)
        Me.Panel1.Controls.Add(Me.Character62)
        Me.Panel1.Controls.Add(Me.Character19)
        Me.Panel1.Controls.Add(Me.Character61)
        Me.Panel1.Controls.Add(Me.Character20)
        Me.Panel1.Controls.Add(Me.Character55)
        Me.Panel1.Controls.Add(Me.Character26)
        Me.Panel1.Controls.Add(Me.Character54)
        Me.Panel1.Controls.Add(Me.Character27)
        Me.Panel1.Controls.Add(Me.Character53)
        Me.Panel1.Controls.Add(Me.Character28)
        Me.Panel1.Controls.Add(Me.Character52)
        Me.Panel1.Controls.Add(Me.Character29)
        Me.Panel1.Controls.Add(Me.Character100)
        Me.Panel1.Controls.Add(Me.Character30)
        Me.Panel1.Controls.Add(Me.Character6)
        Me.Panel1.Controls.Add(Me.Character36)
        Me.Panel1.Controls.Add(Me.Character50)
        Me.Panel1.Controls.Add(Me.Character37)
        Me.Panel1.Controls.Add(Me.Character49)
        Me.Panel1.Controls.Add(Me.Character38)
        Me.Panel1.Controls.Add(Me.Character48)
        Me.Panel1.Controls.Add(Me.Character39)
        Me.Panel1.Controls.Add(Me.Character47)
        Me.Panel1.Controls.Add(Me.Character40)
        Me.Panel1.Controls.Add(Me.Character46)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(324, 324)
        Me.Panel1.TabIndex = 89
        '
        'LabelClose
        '
        Me.LabelClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelClose.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelClose.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelClose.Location = New System.Drawing.Point(2, 290)
        Me.LabelClose.Name = "LabelClose"
        Me.LabelClose.Size = New System.Drawing.Size(318, 30)
        Me.LabelClose.TabIndex = 91
        Me.LabelClose.Text = "Close"
        Me.LabelClose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character1
        '
        Me.Character1.BackColor = System.Drawing.Color.White
        Me.Character1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Character1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Character1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Character1.Location = New System.Drawing.Point(2, 2)
        Me.Character1.Name = "Character1"
        Me.Character1.Size = New System.Drawing.Size(30, 30)
        Me.Character1.TabIndex = 90
        Me.Character1.Text = "&&"
        Me.Character1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Character
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 324)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Character"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Character"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
