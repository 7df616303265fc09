Partial Class FrmGame_120Digits
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_120Digits))
        '
        'Lb68
        '
        Me.Lb68.Location = New System.Drawing.Point(119, 69)
        Me.Lb68.Name = "Lb68"
        Me.Lb68.Size = New System.Drawing.Size(42, 15)
        Me.Lb68.TabIndex = 63
        Me.Lb68.Text = "9"
        Me.Lb68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb67
        '
        Me.Lb67.BackColor = System.Drawing.Color.Transparent
        Me.Lb67.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb67.ForeColor = System.Drawing.Color.Black
        Me.Lb67.ImageIndex = 3
        Me.Lb67.Location = New System.Drawing.Point(61, 69)
        Me.Lb67.Name = "Lb67"
        Me.Lb67.Size = New System.Drawing.Size(42, 15)
        Me.Lb67.TabIndex = 62
        Me.Lb67.Text = "8"
        Me.Lb67.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb66
        '
        Me.Lb66.BackColor = System.Drawing.Color.Transparent
        Me.Lb66.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb66.ForeColor = System.Drawing.Color.Black
        Me.Lb66.ImageIndex = 3
        Me.Lb66.Location = New System.Drawing.Point(4, 69)
        Me.Lb66.Name = "Lb66"
        Me.Lb66.Size = New System.Drawing.Size(42, 15)
        Me.Lb66.TabIndex = 61
        Me.Lb66.Text = "7"
        Me.Lb66.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TbBlack07
        '
        Me.TbBlack07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack07.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack07.Location = New System.Drawing.Point(61, 86)
        Me.TbBlack07.MaxLength = 2
        Me.TbBlack07.Multiline = True
        Me.TbBlack07.Name = "TbBlack07"
        Me.TbBlack07.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack07.TabIndex = 56
        Me.TbBlack07.Tag = "7"
        Me.TbBlack07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack06
        '
        Me.TbBlack06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack06.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack06.Location = New System.Drawing.Point(4, 86)
        Me.TbBlack06.MaxLength = 2
        Me.TbBlack06.Multiline = True
        Me.TbBlack06.Name = "TbBlack06"
        Me.TbBlack06.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack06.TabIndex = 55
        Me.TbBlack06.Tag = "6"
        Me.TbBlack06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack11
        '
        Me.TbBlack11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack11.Location = New System.Drawing.Point(291, 86)
        Me.TbBlack11.MaxLength = 2
        Me.TbBlack11.Multiline = True
        Me.TbBlack11.Name = "TbBlack11"
        Me.TbBlack11.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack11.TabIndex = 57
        Me.TbBlack11.Tag = "11"
        Me.TbBlack11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack08
        '
        Me.TbBlack08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack08.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack08.Location = New System.Drawing.Point(119, 86)
        Me.TbBlack08.MaxLength = 2
        Me.TbBlack08.Multiline = True
        Me.TbBlack08.Name = "TbBlack08"
        Me.TbBlack08.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack08.TabIndex = 58
        Me.TbBlack08.Tag = "8"
        Me.TbBlack08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack09
        '
        Me.TbBlack09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack09.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack09.Location = New System.Drawing.Point(178, 86)
        Me.TbBlack09.MaxLength = 2
        Me.TbBlack09.Multiline = True
        Me.TbBlack09.Name = "TbBlack09"
        Me.TbBlack09.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack09.TabIndex = 59
        Me.TbBlack09.Tag = "9"
        Me.TbBlack09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack10
        '
        Me.TbBlack10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack10.Location = New System.Drawing.Point(236, 86)
        Me.TbBlack10.MaxLength = 2
        Me.TbBlack10.Multiline = True
        Me.TbBlack10.Name = "TbBlack10"
        Me.TbBlack10.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack10.TabIndex = 60
        Me.TbBlack10.Tag = "10"
        Me.TbBlack10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb65
        '
        Me.Lb65.BackColor = System.Drawing.Color.Transparent
        Me.Lb65.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb65.ForeColor = System.Drawing.Color.Black
        Me.Lb65.ImageIndex = 3
        Me.Lb65.Location = New System.Drawing.Point(291, 23)
        Me.Lb65.Name = "Lb65"
        Me.Lb65.Size = New System.Drawing.Size(42, 15)
        Me.Lb65.TabIndex = 54
        Me.Lb65.Text = "6"
        Me.Lb65.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb64
        '
        Me.Lb64.BackColor = System.Drawing.Color.Transparent
        Me.Lb64.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb64.ForeColor = System.Drawing.Color.Black
        Me.Lb64.ImageIndex = 3
        Me.Lb64.Location = New System.Drawing.Point(236, 23)
        Me.Lb64.Name = "Lb64"
        Me.Lb64.Size = New System.Drawing.Size(42, 15)
        Me.Lb64.TabIndex = 53
        Me.Lb64.Text = "5"
        Me.Lb64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb63
        '
        Me.Lb63.BackColor = System.Drawing.Color.Transparent
        Me.Lb63.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb63.ForeColor = System.Drawing.Color.Black
        Me.Lb63.ImageIndex = 3
        Me.Lb63.Location = New System.Drawing.Point(178, 23)
        Me.Lb63.Name = "Lb63"
        Me.Lb63.Size = New System.Drawing.Size(42, 15)
        Me.Lb63.TabIndex = 52
        Me.Lb63.Text = "4"
        Me.Lb63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb62
        '
        Me.Lb62.BackColor = System.Drawing.Color.Transparent
        Me.Lb62.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb62.ForeColor = System.Drawing.Color.Black
        Me.Lb62.ImageIndex = 3
        Me.Lb62.Location = New System.Drawing.Point(119, 23)
        Me.Lb62.Name = "Lb62"
        Me.Lb62.Size = New System.Drawing.Size(42, 15)
        Me.Lb62.TabIndex = 51
        Me.Lb62.Text = "3"
        Me.Lb62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb61
        '
        Me.Lb61.BackColor = System.Drawing.Color.Transparent
        Me.Lb61.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb61.ForeColor = System.Drawing.Color.Black
        Me.Lb61.ImageIndex = 3
        Me.Lb61.Location = New System.Drawing.Point(61, 23)
        Me.Lb61.Name = "Lb61"
        Me.Lb61.Size = New System.Drawing.Size(42, 15)
        Me.Lb61.TabIndex = 50
        Me.Lb61.Text = "2"
        Me.Lb61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb60
        '
        Me.Lb60.BackColor = System.Drawing.Color.Transparent
        Me.Lb60.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb60.ForeColor = System.Drawing.Color.Black
        Me.Lb60.ImageKey = "Hearts.png"
        Me.Lb60.Location = New System.Drawing.Point(4, 23)
        Me.Lb60.Name = "Lb60"
        Me.Lb60.Size = New System.Drawing.Size(42, 15)
        Me.Lb60.TabIndex = 49
        Me.Lb60.Text = "1"
        Me.Lb60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TbBlack01
        '
        Me.TbBlack01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack01.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack01.Location = New System.Drawing.Point(61, 41)
        Me.TbBlack01.MaxLength = 2
        Me.TbBlack01.Multiline = True
        Me.TbBlack01.Name = "TbBlack01"
        Me.TbBlack01.Size = New System.Drawing.Size(42, 28)
        Me.TbBlack01.TabIndex = 1
        Me.TbBlack01.Tag = "1"
        Me.TbBlack01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack00
        '
        Me.TbBlack00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack00.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack00.Location = New System.Drawing.Point(4, 41)
        Me.TbBlack00.MaxLength = 2
        Me.TbBlack00.Multiline = True
        Me.TbBlack00.Name = "TbBlack00"
        Me.TbBlack00.Size = New System.Drawing.Size(42, 28)
        Me.TbBlack00.TabIndex = 0
        Me.TbBlack00.Tag = "0"
        Me.TbBlack00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack05
        '
        Me.TbBlack05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack05.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack05.Location = New System.Drawing.Point(291, 41)
        Me.TbBlack05.MaxLength = 2
        Me.TbBlack05.Multiline = True
        Me.TbBlack05.Name = "TbBlack05"
        Me.TbBlack05.Size = New System.Drawing.Size(42, 28)
        Me.TbBlack05.TabIndex = 2
        Me.TbBlack05.Tag = "5"
        Me.TbBlack05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack02
        '
        Me.TbBlack02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack02.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack02.Location = New System.Drawing.Point(119, 41)
        Me.TbBlack02.MaxLength = 2
        Me.TbBlack02.Multiline = True
        Me.TbBlack02.Name = "TbBlack02"
        Me.TbBlack02.Size = New System.Drawing.Size(42, 28)
        Me.TbBlack02.TabIndex = 3
        Me.TbBlack02.Tag = "2"
        Me.TbBlack02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack03
        '
        Me.TbBlack03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack03.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack03.Location = New System.Drawing.Point(178, 41)
        Me.TbBlack03.MaxLength = 2
        Me.TbBlack03.Multiline = True
        Me.TbBlack03.Name = "TbBlack03"
        Me.TbBlack03.Size = New System.Drawing.Size(42, 28)
        Me.TbBlack03.TabIndex = 4
        Me.TbBlack03.Tag = "3"
        Me.TbBlack03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack04
        '
        Me.TbBlack04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack04.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack04.Location = New System.Drawing.Point(236, 41)
        Me.TbBlack04.MaxLength = 2
        Me.TbBlack04.Multiline = True
        Me.TbBlack04.Name = "TbBlack04"
        Me.TbBlack04.Size = New System.Drawing.Size(42, 28)
        Me.TbBlack04.TabIndex = 5
        Me.TbBlack04.Tag = "4"
        Me.TbBlack04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed0005
        '
        Me.TbRed0005.BackColor = System.Drawing.Color.Gold
        Me.TbRed0005.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbRed0005.Location = New System.Drawing.Point(369, 207)
        Me.TbRed0005.MaxLength = 2
        Me.TbRed0005.Multiline = True
        Me.TbRed0005.Name = "TbRed0005"
        Me.TbRed0005.Size = New System.Drawing.Size(63, 30)
        Me.TbRed0005.TabIndex = 284
        Me.TbRed0005.Tag = "red,0,5"
        Me.TbRed0005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack0005
        '
        Me.TbBlack0005.BackColor = System.Drawing.Color.Gold
        Me.TbBlack0005.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbBlack0005.Location = New System.Drawing.Point(456, 207)
        Me.TbBlack0005.MaxLength = 2
        Me.TbBlack0005.Multiline = True
        Me.TbBlack0005.Name = "TbBlack0005"
        Me.TbBlack0005.Size = New System.Drawing.Size(63, 30)
        Me.TbBlack0005.TabIndex = 285
        Me.TbBlack0005.Tag = "black,0,5"
        Me.TbBlack0005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack0611
        '
        Me.TbBlack0611.BackColor = System.Drawing.Color.Gold
        Me.TbBlack0611.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbBlack0611.Location = New System.Drawing.Point(456, 254)
        Me.TbBlack0611.MaxLength = 2
        Me.TbBlack0611.Multiline = True
        Me.TbBlack0611.Name = "TbBlack0611"
        Me.TbBlack0611.Size = New System.Drawing.Size(63, 30)
        Me.TbBlack0611.TabIndex = 287
        Me.TbBlack0611.Tag = "black,6,11"
        Me.TbBlack0611.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed0611
        '
        Me.TbRed0611.BackColor = System.Drawing.Color.Gold
        Me.TbRed0611.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbRed0611.Location = New System.Drawing.Point(369, 254)
        Me.TbRed0611.MaxLength = 2
        Me.TbRed0611.Multiline = True
        Me.TbRed0611.Name = "TbRed0611"
        Me.TbRed0611.Size = New System.Drawing.Size(63, 30)
        Me.TbRed0611.TabIndex = 286
        Me.TbRed0611.Tag = "red,6,11"
        Me.TbRed0611.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack1217
        '
        Me.TbBlack1217.BackColor = System.Drawing.Color.Gold
        Me.TbBlack1217.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbBlack1217.Location = New System.Drawing.Point(456, 305)
        Me.TbBlack1217.MaxLength = 2
        Me.TbBlack1217.Multiline = True
        Me.TbBlack1217.Name = "TbBlack1217"
        Me.TbBlack1217.Size = New System.Drawing.Size(63, 30)
        Me.TbBlack1217.TabIndex = 289
        Me.TbBlack1217.Tag = "black,12,17"
        Me.TbBlack1217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed1217
        '
        Me.TbRed1217.BackColor = System.Drawing.Color.Gold
        Me.TbRed1217.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbRed1217.Location = New System.Drawing.Point(369, 305)
        Me.TbRed1217.MaxLength = 2
        Me.TbRed1217.Multiline = True
        Me.TbRed1217.Name = "TbRed1217"
        Me.TbRed1217.Size = New System.Drawing.Size(63, 30)
        Me.TbRed1217.TabIndex = 288
        Me.TbRed1217.Tag = "red,12,17"
        Me.TbRed1217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack2429
        '
        Me.TbBlack2429.BackColor = System.Drawing.Color.Gold
        Me.TbBlack2429.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbBlack2429.Location = New System.Drawing.Point(456, 407)
        Me.TbBlack2429.MaxLength = 2
        Me.TbBlack2429.Multiline = True
        Me.TbBlack2429.Name = "TbBlack2429"
        Me.TbBlack2429.Size = New System.Drawing.Size(63, 30)
        Me.TbBlack2429.TabIndex = 293
        Me.TbBlack2429.Tag = "black,24,29"
        Me.TbBlack2429.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed2429
        '
        Me.TbRed2429.BackColor = System.Drawing.Color.Gold
        Me.TbRed2429.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbRed2429.Location = New System.Drawing.Point(369, 407)
        Me.TbRed2429.MaxLength = 2
        Me.TbRed2429.Multiline = True
        Me.TbRed2429.Name = "TbRed2429"
        Me.TbRed2429.Size = New System.Drawing.Size(63, 30)
        Me.TbRed2429.TabIndex = 292
        Me.TbRed2429.Tag = "red,24,29"
        Me.TbRed2429.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack1823
        '
        Me.TbBlack1823.BackColor = System.Drawing.Color.Gold
        Me.TbBlack1823.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbBlack1823.Location = New System.Drawing.Point(456, 356)
        Me.TbBlack1823.MaxLength = 2
        Me.TbBlack1823.Multiline = True
        Me.TbBlack1823.Name = "TbBlack1823"
        Me.TbBlack1823.Size = New System.Drawing.Size(63, 30)
        Me.TbBlack1823.TabIndex = 291
        Me.TbBlack1823.Tag = "black,18,23"
        Me.TbBlack1823.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed1823
        '
        Me.TbRed1823.BackColor = System.Drawing.Color.Gold
        Me.TbRed1823.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbRed1823.Location = New System.Drawing.Point(369, 356)
        Me.TbRed1823.MaxLength = 2
        Me.TbRed1823.Multiline = True
        Me.TbRed1823.Name = "TbRed1823"
        Me.TbRed1823.Size = New System.Drawing.Size(63, 30)
        Me.TbRed1823.TabIndex = 290
        Me.TbRed1823.Tag = "red,18,23"
        Me.TbRed1823.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack5459
        '
        Me.TbBlack5459.BackColor = System.Drawing.Color.Gold
        Me.TbBlack5459.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbBlack5459.Location = New System.Drawing.Point(456, 658)
        Me.TbBlack5459.MaxLength = 2
        Me.TbBlack5459.Multiline = True
        Me.TbBlack5459.Name = "TbBlack5459"
        Me.TbBlack5459.Size = New System.Drawing.Size(63, 30)
        Me.TbBlack5459.TabIndex = 303
        Me.TbBlack5459.Tag = "black,54,59"
        Me.TbBlack5459.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed5459
        '
        Me.TbRed5459.BackColor = System.Drawing.Color.Gold
        Me.TbRed5459.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbRed5459.Location = New System.Drawing.Point(369, 658)
        Me.TbRed5459.MaxLength = 2
        Me.TbRed5459.Multiline = True
        Me.TbRed5459.Name = "TbRed5459"
        Me.TbRed5459.Size = New System.Drawing.Size(63, 30)
        Me.TbRed5459.TabIndex = 302
        Me.TbRed5459.Tag = "red,54,59"
        Me.TbRed5459.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack4853
        '
        Me.TbBlack4853.BackColor = System.Drawing.Color.Gold
        Me.TbBlack4853.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbBlack4853.Location = New System.Drawing.Point(456, 611)
        Me.TbBlack4853.MaxLength = 2
        Me.TbBlack4853.Multiline = True
        Me.TbBlack4853.Name = "TbBlack4853"
        Me.TbBlack4853.Size = New System.Drawing.Size(63, 30)
        Me.TbBlack4853.TabIndex = 301
        Me.TbBlack4853.Tag = "black,48,53"
        Me.TbBlack4853.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed4853
        '
        Me.TbRed4853.BackColor = System.Drawing.Color.Gold
        Me.TbRed4853.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbRed4853.Location = New System.Drawing.Point(369, 611)
        Me.TbRed4853.MaxLength = 2
        Me.TbRed4853.Multiline = True
        Me.TbRed4853.Name = "TbRed4853"
        Me.TbRed4853.Size = New System.Drawing.Size(63, 30)
        Me.TbRed4853.TabIndex = 300
        Me.TbRed4853.Tag = "red,48,53"
        Me.TbRed4853.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack4247
        '
        Me.TbBlack4247.BackColor = System.Drawing.Color.Gold
        Me.TbBlack4247.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbBlack4247.Location = New System.Drawing.Point(456, 558)
        Me.TbBlack4247.MaxLength = 2
        Me.TbBlack4247.Multiline = True
        Me.TbBlack4247.Name = "TbBlack4247"
        Me.TbBlack4247.Size = New System.Drawing.Size(63, 30)
        Me.TbBlack4247.TabIndex = 299
        Me.TbBlack4247.Tag = "black,42,47"
        Me.TbBlack4247.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed4247
        '
        Me.TbRed4247.BackColor = System.Drawing.Color.Gold
        Me.TbRed4247.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbRed4247.Location = New System.Drawing.Point(369, 558)
        Me.TbRed4247.MaxLength = 2
        Me.TbRed4247.Multiline = True
        Me.TbRed4247.Name = "TbRed4247"
        Me.TbRed4247.Size = New System.Drawing.Size(63, 30)
        Me.TbRed4247.TabIndex = 298
        Me.TbRed4247.Tag = "red,42,47"
        Me.TbRed4247.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack3641
        '
        Me.TbBlack3641.BackColor = System.Drawing.Color.Gold
        Me.TbBlack3641.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbBlack3641.Location = New System.Drawing.Point(456, 505)
        Me.TbBlack3641.MaxLength = 2
        Me.TbBlack3641.Multiline = True
        Me.TbBlack3641.Name = "TbBlack3641"
        Me.TbBlack3641.Size = New System.Drawing.Size(63, 30)
        Me.TbBlack3641.TabIndex = 297
        Me.TbBlack3641.Tag = "black,36,41"
        Me.TbBlack3641.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed3641
        '
        Me.TbRed3641.BackColor = System.Drawing.Color.Gold
        Me.TbRed3641.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbRed3641.Location = New System.Drawing.Point(369, 505)
        Me.TbRed3641.MaxLength = 2
        Me.TbRed3641.Multiline = True
        Me.TbRed3641.Name = "TbRed3641"
        Me.TbRed3641.Size = New System.Drawing.Size(63, 30)
        Me.TbRed3641.TabIndex = 296
        Me.TbRed3641.Tag = "red,36,41"
        Me.TbRed3641.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack3035
        '
        Me.TbBlack3035.BackColor = System.Drawing.Color.Gold
        Me.TbBlack3035.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbBlack3035.Location = New System.Drawing.Point(456, 455)
        Me.TbBlack3035.MaxLength = 2
        Me.TbBlack3035.Multiline = True
        Me.TbBlack3035.Name = "TbBlack3035"
        Me.TbBlack3035.Size = New System.Drawing.Size(63, 30)
        Me.TbBlack3035.TabIndex = 295
        Me.TbBlack3035.Tag = "black,30,35"
        Me.TbBlack3035.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed3035
        '
        Me.TbRed3035.BackColor = System.Drawing.Color.Gold
        Me.TbRed3035.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbRed3035.Location = New System.Drawing.Point(369, 454)
        Me.TbRed3035.MaxLength = 2
        Me.TbRed3035.Multiline = True
        Me.TbRed3035.Name = "TbRed3035"
        Me.TbRed3035.Size = New System.Drawing.Size(63, 30)
        Me.TbRed3035.TabIndex = 294
        Me.TbRed3035.Tag = "red,30,35"
        Me.TbRed3035.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label123.Location = New System.Drawing.Point(443, 161)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(2, 535)
        Me.Label123.TabIndex = 305
        '
        'ImgLst2
        '
        Me.ImgLst2.ImageStream = CType(resources.GetObject("ImgLst2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgLst2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImgLst2.Images.SetKeyName(0, "Spades.png")
        Me.ImgLst2.Images.SetKeyName(1, "Diamonds.png")
        Me.ImgLst2.Images.SetKeyName(2, "Clubs.png")
        Me.ImgLst2.Images.SetKeyName(3, "Hearts.png")
        '
        'TbLP
        '
        Me.TbLP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbLP.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbLP.Location = New System.Drawing.Point(461, 699)
        Me.TbLP.MaxLength = 3
        Me.TbLP.Name = "TbLP"
        Me.TbLP.Size = New System.Drawing.Size(49, 34)
        Me.TbLP.TabIndex = 307
        Me.TbLP.Tag = ""
        Me.TbLP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PnlGamesList
        '
        Me.PnlGamesList.BackColor = System.Drawing.Color.Transparent
        Me.PnlGamesList.Controls.Add(Me.BtnStart_Dice)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_Pick3)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_120Digits)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_120Cards)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_2Digit)
        Me.PnlGamesList.Location = New System.Drawing.Point(9, 703)
        Me.PnlGamesList.Name = "PnlGamesList"
        Me.PnlGamesList.Size = New System.Drawing.Size(338, 58)
        Me.PnlGamesList.TabIndex = 308
        '
        'BtnStart_Dice
        '
        Me.BtnStart_Dice.FlatAppearance.BorderSize = 0
        Me.BtnStart_Dice.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_Dice.Image = CType(resources.GetObject("BtnStart_Dice.Image"), System.Drawing.Image)
        Me.BtnStart_Dice.Location = New System.Drawing.Point(113, 28)
        Me.BtnStart_Dice.Name = "BtnStart_Dice"
        Me.BtnStart_Dice.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_Dice.TabIndex = 315
        Me.BtnStart_Dice.UseVisualStyleBackColor = True
        Me.BtnStart_Dice.Visible = False
        '
        'BtnStart_Pick3
        '
        Me.BtnStart_Pick3.FlatAppearance.BorderSize = 0
        Me.BtnStart_Pick3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_Pick3.Image = CType(resources.GetObject("BtnStart_Pick3.Image"), System.Drawing.Image)
        Me.BtnStart_Pick3.Location = New System.Drawing.Point(4, 28)
        Me.BtnStart_Pick3.Name = "BtnStart_Pick3"
        Me.BtnStart_Pick3.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_Pick3.TabIndex = 312
        Me.BtnStart_Pick3.UseVisualStyleBackColor = True
        Me.BtnStart_Pick3.Visible = False
        '
        'BtnStart_120Digits
        '
        Me.BtnStart_120Digits.FlatAppearance.BorderSize = 0
        Me.BtnStart_120Digits.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_120Digits.Image = CType(resources.GetObject("BtnStart_120Digits.Image"), System.Drawing.Image)
        Me.BtnStart_120Digits.Location = New System.Drawing.Point(222, 1)
        Me.BtnStart_120Digits.Name = "BtnStart_120Digits"
        Me.BtnStart_120Digits.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_120Digits.TabIndex = 310
        Me.BtnStart_120Digits.UseVisualStyleBackColor = True
        Me.BtnStart_120Digits.Visible = False
        '
        'BtnStart_120Cards
        '
        Me.BtnStart_120Cards.FlatAppearance.BorderSize = 0
        Me.BtnStart_120Cards.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_120Cards.Image = CType(resources.GetObject("BtnStart_120Cards.Image"), System.Drawing.Image)
        Me.BtnStart_120Cards.Location = New System.Drawing.Point(113, 1)
        Me.BtnStart_120Cards.Name = "BtnStart_120Cards"
        Me.BtnStart_120Cards.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_120Cards.TabIndex = 309
        Me.BtnStart_120Cards.UseVisualStyleBackColor = True
        Me.BtnStart_120Cards.Visible = False
        '
        'BtnStart_2Digit
        '
        Me.BtnStart_2Digit.FlatAppearance.BorderSize = 0
        Me.BtnStart_2Digit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_2Digit.Image = CType(resources.GetObject("BtnStart_2Digit.Image"), System.Drawing.Image)
        Me.BtnStart_2Digit.Location = New System.Drawing.Point(4, 1)
        Me.BtnStart_2Digit.Name = "BtnStart_2Digit"
        Me.BtnStart_2Digit.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_2Digit.TabIndex = 308
        Me.BtnStart_2Digit.UseVisualStyleBackColor = True
        '
        'FrmGame_120Digits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.PnlGamesList)
        Me.Controls.Add(Me.TbLP)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.PnlResultPanelContainer)
        Me.Controls.Add(Me.TbBlack5459)
        Me.Controls.Add(Me.TbRed5459)
        Me.Controls.Add(Me.TbBlack4853)
        Me.Controls.Add(Me.TbRed4853)
        Me.Controls.Add(Me.TbBlack4247)
        Me.Controls.Add(Me.TbRed4247)
        Me.Controls.Add(Me.TbBlack3641)
        Me.Controls.Add(Me.TbRed3641)
        Me.Controls.Add(Me.TbBlack3035)
        Me.Controls.Add(Me.TbRed3035)
        Me.Controls.Add(Me.TbBlack2429)
        Me.Controls.Add(Me.TbRed2429)
        Me.Controls.Add(Me.TbBlack1823)
        Me.Controls.Add(Me.TbRed1823)
        Me.Controls.Add(Me.TbBlack1217)
        Me.Controls.Add(Me.TbRed1217)
        Me.Controls.Add(Me.TbBlack0611)
        Me.Controls.Add(Me.TbRed0611)
        Me.Controls.Add(Me.TbBlack0005)
        Me.Controls.Add(Me.TbRed0005)
        Me.Controls.Add(Me.PnlBlack)
        Me.Controls.Add(Me.PnlRed)
        Me.Controls.Add(Me.BtnDebug)
        Me.Controls.Add(Me.Lbresulttm)
        Me.Controls.Add(Me.BtnLP)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BtnLogoDownload)
        Me.Controls.Add(Me.PnlTSN)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnAnyDesk)
        Me.Controls.Add(Me.BtnUpdateResult)
        Me.Controls.Add(Me.BtnReport)
        Me.Controls.Add(Me.BtnResult)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnBetDetails)
        Me.Controls.Add(Me.CbDrawTime)
        Me.Controls.Add(Me.LbAgentName)
        Me.Controls.Add(Me.LbAgentId)
        Me.Controls.Add(Me.LbAgentIdLabel)
        Me.Controls.Add(Me.LbDrawTimeLabel)
        Me.Controls.Add(Me.LbTime)
        Me.Controls.Add(Me.LbTimeLeft)
        Me.Controls.Add(Me.LbTimeLeftLabel)
        Me.Controls.Add(Me.LbPhone)
        Me.Controls.Add(Me.CkbNoAnimation)
        Me.Controls.Add(Me.lbNoAnimation)
        Me.Controls.Add(Me.PbLogo)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.071428!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FrmGame_120Digits"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmGame"
        Me.PnlResultPanelContainer.ResumeLayout(False)
        Me.PnlResultPanel.ResumeLayout(False)
        Me.PnlResultPanel.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PnlTSN.ResumeLayout(False)
        Me.PnlTSN.PerformLayout()
        CType(Me.PbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlRed.ResumeLayout(False)
        Me.PnlRed.PerformLayout()
        Me.PnlBlack.ResumeLayout(False)
        Me.PnlBlack.PerformLayout()
        Me.PnlGamesList.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
