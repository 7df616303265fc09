Partial Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_120Cards))
        Me.LbBonus140.Image = CType(resources.GetObject("LbBonus140.Image"), System.Drawing.Image)
        Me.LbBonus140.Location = New System.Drawing.Point(83, 12096)
        Me.LbBonus140.Name = "LbBonus140"
        Me.LbBonus140.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus140.TabIndex = 440
        Me.LbBonus140.Text = "0"
        Me.LbBonus140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus140.Visible = False
        '
        'LbBonus139
        '
        Me.LbBonus139.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus139.Image = CType(resources.GetObject("LbBonus139.Image"), System.Drawing.Image)
        Me.LbBonus139.Location = New System.Drawing.Point(83, 12011)
        Me.LbBonus139.Name = "LbBonus139"
        Me.LbBonus139.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus139.TabIndex = 439
        Me.LbBonus139.Text = "0"
        Me.LbBonus139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus139.Visible = False
        '
        'LbBonus138
        '
        Me.LbBonus138.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus138.Image = CType(resources.GetObject("LbBonus138.Image"), System.Drawing.Image)
        Me.LbBonus138.Location = New System.Drawing.Point(83, 11922)
        Me.LbBonus138.Name = "LbBonus138"
        Me.LbBonus138.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus138.TabIndex = 438
        Me.LbBonus138.Text = "0"
        Me.LbBonus138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus138.Visible = False
        '
        'LbBonus137
        '
        Me.LbBonus137.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus137.Image = CType(resources.GetObject("LbBonus137.Image"), System.Drawing.Image)
        Me.LbBonus137.Location = New System.Drawing.Point(83, 11833)
        Me.LbBonus137.Name = "LbBonus137"
        Me.LbBonus137.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus137.TabIndex = 437
        Me.LbBonus137.Text = "0"
        Me.LbBonus137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus137.Visible = False
        '
        'LbBonus136
        '
        Me.LbBonus136.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus136.Image = CType(resources.GetObject("LbBonus136.Image"), System.Drawing.Image)
        Me.LbBonus136.Location = New System.Drawing.Point(83, 11746)
        Me.LbBonus136.Name = "LbBonus136"
        Me.LbBonus136.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus136.TabIndex = 436
        Me.LbBonus136.Text = "0"
        Me.LbBonus136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus136.Visible = False
        '
        'LbBonus135
        '
        Me.LbBonus135.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus135.Image = CType(resources.GetObject("LbBonus135.Image"), System.Drawing.Image)
        Me.LbBonus135.Location = New System.Drawing.Point(83, 11659)
        Me.LbBonus135.Name = "LbBonus135"
        Me.LbBonus135.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus135.TabIndex = 435
        Me.LbBonus135.Text = "0"
        Me.LbBonus135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus135.Visible = False
        '
        'LbBonus134
        '
        Me.LbBonus134.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus134.Image = CType(resources.GetObject("LbBonus134.Image"), System.Drawing.Image)
        Me.LbBonus134.Location = New System.Drawing.Point(83, 11572)
        Me.LbBonus134.Name = "LbBonus134"
        Me.LbBonus134.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus134.TabIndex = 434
        Me.LbBonus134.Text = "0"
        Me.LbBonus134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus134.Visible = False
        '
        'LbBonus133
        '
        Me.LbBonus133.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus133.Image = CType(resources.GetObject("LbBonus133.Image"), System.Drawing.Image)
        Me.LbBonus133.Location = New System.Drawing.Point(83, 11486)
        Me.LbBonus133.Name = "LbBonus133"
        Me.LbBonus133.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus133.TabIndex = 433
        Me.LbBonus133.Text = "0"
        Me.LbBonus133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus133.Visible = False
        '
        'LbBonus132
        '
        Me.LbBonus132.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus132.Image = CType(resources.GetObject("LbBonus132.Image"), System.Drawing.Image)
        Me.LbBonus132.Location = New System.Drawing.Point(83, 11402)
        Me.LbBonus132.Name = "LbBonus132"
        Me.LbBonus132.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus132.TabIndex = 432
        Me.LbBonus132.Text = "0"
        Me.LbBonus132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus132.Visible = False
        '
        'LbBonus131
        '
        Me.LbBonus131.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus131.Image = CType(resources.GetObject("LbBonus131.Image"), System.Drawing.Image)
        Me.LbBonus131.Location = New System.Drawing.Point(83, 11315)
        Me.LbBonus131.Name = "LbBonus131"
        Me.LbBonus131.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus131.TabIndex = 431
        Me.LbBonus131.Text = "0"
        Me.LbBonus131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus131.Visible = False
        '
        'LbBonus130
        '
        Me.LbBonus130.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus130.Image = CType(resources.GetObject("LbBonus130.Image"), System.Drawing.Image)
        Me.LbBonus130.Location = New System.Drawing.Point(83, 11231)
        Me.LbBonus130.Name = "LbBonus130"
        Me.LbBonus130.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus130.TabIndex = 430
        Me.LbBonus130.Text = "0"
        Me.LbBonus130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus130.Visible = False
        '
        'LbBonus129
        '
        Me.LbBonus129.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus129.Image = CType(resources.GetObject("LbBonus129.Image"), System.Drawing.Image)
        Me.LbBonus129.Location = New System.Drawing.Point(83, 11146)
        Me.LbBonus129.Name = "LbBonus129"
        Me.LbBonus129.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus129.TabIndex = 429
        Me.LbBonus129.Text = "0"
        Me.LbBonus129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus129.Visible = False
        '
        'LbBonus128
        '
        Me.LbBonus128.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus128.Image = CType(resources.GetObject("LbBonus128.Image"), System.Drawing.Image)
        Me.LbBonus128.Location = New System.Drawing.Point(83, 11061)
        Me.LbBonus128.Name = "LbBonus128"
        Me.LbBonus128.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus128.TabIndex = 428
        Me.LbBonus128.Text = "0"
        Me.LbBonus128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus128.Visible = False
        '
        'LbBonus127
        '
        Me.LbBonus127.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus127.Image = CType(resources.GetObject("LbBonus127.Image"), System.Drawing.Image)
        Me.LbBonus127.Location = New System.Drawing.Point(83, 10973)
        Me.LbBonus127.Name = "LbBonus127"
        Me.LbBonus127.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus127.TabIndex = 427
        Me.LbBonus127.Text = "0"
        Me.LbBonus127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus127.Visible = False
        '
        'LbBonus126
        '
        Me.LbBonus126.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus126.Image = CType(resources.GetObject("LbBonus126.Image"), System.Drawing.Image)
        Me.LbBonus126.Location = New System.Drawing.Point(83, 10886)
        Me.LbBonus126.Name = "LbBonus126"
        Me.LbBonus126.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus126.TabIndex = 426
        Me.LbBonus126.Text = "0"
        Me.LbBonus126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus126.Visible = False
        '
        'LbBonus125
        '
        Me.LbBonus125.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus125.Image = CType(resources.GetObject("LbBonus125.Image"), System.Drawing.Image)
        Me.LbBonus125.Location = New System.Drawing.Point(83, 10796)
        Me.LbBonus125.Name = "LbBonus125"
        Me.LbBonus125.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus125.TabIndex = 425
        Me.LbBonus125.Text = "0"
        Me.LbBonus125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus125.Visible = False
        '
        'LbBonus124
        '
        Me.LbBonus124.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus124.Image = CType(resources.GetObject("LbBonus124.Image"), System.Drawing.Image)
        Me.LbBonus124.Location = New System.Drawing.Point(83, 10709)
        Me.LbBonus124.Name = "LbBonus124"
        Me.LbBonus124.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus124.TabIndex = 424
        Me.LbBonus124.Text = "0"
        Me.LbBonus124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus124.Visible = False
        '
        'LbBonus123
        '
        Me.LbBonus123.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus123.Image = CType(resources.GetObject("LbBonus123.Image"), System.Drawing.Image)
        Me.LbBonus123.Location = New System.Drawing.Point(83, 10623)
        Me.LbBonus123.Name = "LbBonus123"
        Me.LbBonus123.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus123.TabIndex = 423
        Me.LbBonus123.Text = "0"
        Me.LbBonus123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus123.Visible = False
        '
        'LbBonus122
        '
        Me.LbBonus122.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus122.Image = CType(resources.GetObject("LbBonus122.Image"), System.Drawing.Image)
        Me.LbBonus122.Location = New System.Drawing.Point(83, 10536)
        Me.LbBonus122.Name = "LbBonus122"
        Me.LbBonus122.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus122.TabIndex = 422
        Me.LbBonus122.Text = "0"
        Me.LbBonus122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus122.Visible = False
        '
        'LbBonus121
        '
        Me.LbBonus121.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus121.Image = CType(resources.GetObject("LbBonus121.Image"), System.Drawing.Image)
        Me.LbBonus121.Location = New System.Drawing.Point(83, 10446)
        Me.LbBonus121.Name = "LbBonus121"
        Me.LbBonus121.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus121.TabIndex = 421
        Me.LbBonus121.Text = "0"
        Me.LbBonus121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus121.Visible = False
        '
        'TbResult150
        '
        Me.TbResult150.BackColor = System.Drawing.Color.White
        Me.TbResult150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult150.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult150.ForeColor = System.Drawing.Color.Blue
        Me.TbResult150.Location = New System.Drawing.Point(15, 12914)
        Me.TbResult150.MaxLength = 2
        Me.TbResult150.Multiline = True
        Me.TbResult150.Name = "TbResult150"
        Me.TbResult150.ReadOnly = True
        Me.TbResult150.ShortcutsEnabled = False
        Me.TbResult150.Size = New System.Drawing.Size(89, 60)
        Me.TbResult150.TabIndex = 420
        Me.TbResult150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime150
        '
        Me.LbResultTime150.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime150.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime150.ForeColor = System.Drawing.Color.White
        Me.LbResultTime150.Location = New System.Drawing.Point(15, 12977)
        Me.LbResultTime150.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime150.Name = "LbResultTime150"
        Me.LbResultTime150.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime150.TabIndex = 419
        Me.LbResultTime150.Text = "0:00"
        Me.LbResultTime150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult145
        '
        Me.TbResult145.BackColor = System.Drawing.Color.White
        Me.TbResult145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult145.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult145.ForeColor = System.Drawing.Color.Blue
        Me.TbResult145.Location = New System.Drawing.Point(16, 12486)
        Me.TbResult145.MaxLength = 2
        Me.TbResult145.Multiline = True
        Me.TbResult145.Name = "TbResult145"
        Me.TbResult145.ReadOnly = True
        Me.TbResult145.ShortcutsEnabled = False
        Me.TbResult145.Size = New System.Drawing.Size(89, 60)
        Me.TbResult145.TabIndex = 418
        Me.TbResult145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime145
        '
        Me.LbResultTime145.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime145.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime145.ForeColor = System.Drawing.Color.White
        Me.LbResultTime145.Location = New System.Drawing.Point(16, 12549)
        Me.LbResultTime145.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime145.Name = "LbResultTime145"
        Me.LbResultTime145.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime145.TabIndex = 417
        Me.LbResultTime145.Text = "0:00"
        Me.LbResultTime145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult140
        '
        Me.TbResult140.BackColor = System.Drawing.Color.White
        Me.TbResult140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult140.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult140.ForeColor = System.Drawing.Color.Red
        Me.TbResult140.Location = New System.Drawing.Point(16, 12058)
        Me.TbResult140.MaxLength = 2
        Me.TbResult140.Multiline = True
        Me.TbResult140.Name = "TbResult140"
        Me.TbResult140.ReadOnly = True
        Me.TbResult140.ShortcutsEnabled = False
        Me.TbResult140.Size = New System.Drawing.Size(89, 60)
        Me.TbResult140.TabIndex = 416
        Me.TbResult140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime140
        '
        Me.LbResultTime140.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime140.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime140.ForeColor = System.Drawing.Color.White
        Me.LbResultTime140.Location = New System.Drawing.Point(16, 12121)
        Me.LbResultTime140.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime140.Name = "LbResultTime140"
        Me.LbResultTime140.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime140.TabIndex = 415
        Me.LbResultTime140.Text = "0:00"
        Me.LbResultTime140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult135
        '
        Me.TbResult135.BackColor = System.Drawing.Color.White
        Me.TbResult135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult135.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult135.ForeColor = System.Drawing.Color.Blue
        Me.TbResult135.Location = New System.Drawing.Point(16, 11621)
        Me.TbResult135.MaxLength = 2
        Me.TbResult135.Multiline = True
        Me.TbResult135.Name = "TbResult135"
        Me.TbResult135.ReadOnly = True
        Me.TbResult135.ShortcutsEnabled = False
        Me.TbResult135.Size = New System.Drawing.Size(89, 60)
        Me.TbResult135.TabIndex = 414
        Me.TbResult135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime135
        '
        Me.LbResultTime135.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime135.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime135.ForeColor = System.Drawing.Color.White
        Me.LbResultTime135.Location = New System.Drawing.Point(16, 11684)
        Me.LbResultTime135.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime135.Name = "LbResultTime135"
        Me.LbResultTime135.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime135.TabIndex = 413
        Me.LbResultTime135.Text = "0:00"
        Me.LbResultTime135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult130
        '
        Me.TbResult130.BackColor = System.Drawing.Color.White
        Me.TbResult130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult130.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult130.ForeColor = System.Drawing.Color.Red
        Me.TbResult130.Location = New System.Drawing.Point(16, 11193)
        Me.TbResult130.MaxLength = 2
        Me.TbResult130.Multiline = True
        Me.TbResult130.Name = "TbResult130"
        Me.TbResult130.ReadOnly = True
        Me.TbResult130.ShortcutsEnabled = False
        Me.TbResult130.Size = New System.Drawing.Size(89, 60)
        Me.TbResult130.TabIndex = 412
        Me.TbResult130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime130
        '
        Me.LbResultTime130.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime130.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime130.ForeColor = System.Drawing.Color.White
        Me.LbResultTime130.Location = New System.Drawing.Point(16, 11256)
        Me.LbResultTime130.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime130.Name = "LbResultTime130"
        Me.LbResultTime130.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime130.TabIndex = 411
        Me.LbResultTime130.Text = "0:00"
        Me.LbResultTime130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult125
        '
        Me.TbResult125.BackColor = System.Drawing.Color.White
        Me.TbResult125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult125.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult125.ForeColor = System.Drawing.Color.Blue
        Me.TbResult125.Location = New System.Drawing.Point(16, 10758)
        Me.TbResult125.MaxLength = 2
        Me.TbResult125.Multiline = True
        Me.TbResult125.Name = "TbResult125"
        Me.TbResult125.ReadOnly = True
        Me.TbResult125.ShortcutsEnabled = False
        Me.TbResult125.Size = New System.Drawing.Size(89, 60)
        Me.TbResult125.TabIndex = 410
        Me.TbResult125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime125
        '
        Me.LbResultTime125.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime125.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime125.ForeColor = System.Drawing.Color.White
        Me.LbResultTime125.Location = New System.Drawing.Point(16, 10821)
        Me.LbResultTime125.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime125.Name = "LbResultTime125"
        Me.LbResultTime125.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime125.TabIndex = 409
        Me.LbResultTime125.Text = "0:00"
        Me.LbResultTime125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult149
        '
        Me.TbResult149.BackColor = System.Drawing.Color.White
        Me.TbResult149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult149.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult149.ForeColor = System.Drawing.Color.Blue
        Me.TbResult149.Location = New System.Drawing.Point(15, 12826)
        Me.TbResult149.MaxLength = 2
        Me.TbResult149.Multiline = True
        Me.TbResult149.Name = "TbResult149"
        Me.TbResult149.ReadOnly = True
        Me.TbResult149.ShortcutsEnabled = False
        Me.TbResult149.Size = New System.Drawing.Size(89, 60)
        Me.TbResult149.TabIndex = 408
        Me.TbResult149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime149
        '
        Me.LbResultTime149.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime149.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime149.ForeColor = System.Drawing.Color.White
        Me.LbResultTime149.Location = New System.Drawing.Point(15, 12889)
        Me.LbResultTime149.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime149.Name = "LbResultTime149"
        Me.LbResultTime149.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime149.TabIndex = 407
        Me.LbResultTime149.Text = "0:00"
        Me.LbResultTime149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult144
        '
        Me.TbResult144.BackColor = System.Drawing.Color.White
        Me.TbResult144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult144.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult144.ForeColor = System.Drawing.Color.Red
        Me.TbResult144.Location = New System.Drawing.Point(16, 12401)
        Me.TbResult144.MaxLength = 2
        Me.TbResult144.Multiline = True
        Me.TbResult144.Name = "TbResult144"
        Me.TbResult144.ReadOnly = True
        Me.TbResult144.ShortcutsEnabled = False
        Me.TbResult144.Size = New System.Drawing.Size(89, 60)
        Me.TbResult144.TabIndex = 406
        Me.TbResult144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime144
        '
        Me.LbResultTime144.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime144.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime144.ForeColor = System.Drawing.Color.White
        Me.LbResultTime144.Location = New System.Drawing.Point(16, 12464)
        Me.LbResultTime144.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime144.Name = "LbResultTime144"
        Me.LbResultTime144.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime144.TabIndex = 405
        Me.LbResultTime144.Text = "0:00"
        Me.LbResultTime144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult139
        '
        Me.TbResult139.BackColor = System.Drawing.Color.White
        Me.TbResult139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult139.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult139.ForeColor = System.Drawing.Color.Blue
        Me.TbResult139.Location = New System.Drawing.Point(16, 11973)
        Me.TbResult139.MaxLength = 2
        Me.TbResult139.Multiline = True
        Me.TbResult139.Name = "TbResult139"
        Me.TbResult139.ReadOnly = True
        Me.TbResult139.ShortcutsEnabled = False
        Me.TbResult139.Size = New System.Drawing.Size(89, 60)
        Me.TbResult139.TabIndex = 404
        Me.TbResult139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime139
        '
        Me.LbResultTime139.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime139.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime139.ForeColor = System.Drawing.Color.White
        Me.LbResultTime139.Location = New System.Drawing.Point(16, 12036)
        Me.LbResultTime139.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime139.Name = "LbResultTime139"
        Me.LbResultTime139.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime139.TabIndex = 403
        Me.LbResultTime139.Text = "0:00"
        Me.LbResultTime139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult134
        '
        Me.TbResult134.BackColor = System.Drawing.Color.White
        Me.TbResult134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult134.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult134.ForeColor = System.Drawing.Color.Red
        Me.TbResult134.Location = New System.Drawing.Point(16, 11534)
        Me.TbResult134.MaxLength = 2
        Me.TbResult134.Multiline = True
        Me.TbResult134.Name = "TbResult134"
        Me.TbResult134.ReadOnly = True
        Me.TbResult134.ShortcutsEnabled = False
        Me.TbResult134.Size = New System.Drawing.Size(89, 60)
        Me.TbResult134.TabIndex = 402
        Me.TbResult134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime134
        '
        Me.LbResultTime134.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime134.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime134.ForeColor = System.Drawing.Color.White
        Me.LbResultTime134.Location = New System.Drawing.Point(16, 11597)
        Me.LbResultTime134.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime134.Name = "LbResultTime134"
        Me.LbResultTime134.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime134.TabIndex = 401
        Me.LbResultTime134.Text = "0:00"
        Me.LbResultTime134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult129
        '
        Me.TbResult129.BackColor = System.Drawing.Color.White
        Me.TbResult129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult129.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult129.ForeColor = System.Drawing.Color.Blue
        Me.TbResult129.Location = New System.Drawing.Point(16, 11108)
        Me.TbResult129.MaxLength = 2
        Me.TbResult129.Multiline = True
        Me.TbResult129.Name = "TbResult129"
        Me.TbResult129.ReadOnly = True
        Me.TbResult129.ShortcutsEnabled = False
        Me.TbResult129.Size = New System.Drawing.Size(89, 60)
        Me.TbResult129.TabIndex = 400
        Me.TbResult129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime129
        '
        Me.LbResultTime129.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime129.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime129.ForeColor = System.Drawing.Color.White
        Me.LbResultTime129.Location = New System.Drawing.Point(16, 11171)
        Me.LbResultTime129.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime129.Name = "LbResultTime129"
        Me.LbResultTime129.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime129.TabIndex = 399
        Me.LbResultTime129.Text = "0:00"
        Me.LbResultTime129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult124
        '
        Me.TbResult124.BackColor = System.Drawing.Color.White
        Me.TbResult124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult124.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult124.ForeColor = System.Drawing.Color.Red
        Me.TbResult124.Location = New System.Drawing.Point(16, 10671)
        Me.TbResult124.MaxLength = 2
        Me.TbResult124.Multiline = True
        Me.TbResult124.Name = "TbResult124"
        Me.TbResult124.ReadOnly = True
        Me.TbResult124.ShortcutsEnabled = False
        Me.TbResult124.Size = New System.Drawing.Size(89, 60)
        Me.TbResult124.TabIndex = 398
        Me.TbResult124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime124
        '
        Me.LbResultTime124.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime124.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime124.ForeColor = System.Drawing.Color.White
        Me.LbResultTime124.Location = New System.Drawing.Point(16, 10734)
        Me.LbResultTime124.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime124.Name = "LbResultTime124"
        Me.LbResultTime124.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime124.TabIndex = 397
        Me.LbResultTime124.Text = "0:00"
        Me.LbResultTime124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult148
        '
        Me.TbResult148.BackColor = System.Drawing.Color.White
        Me.TbResult148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult148.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult148.ForeColor = System.Drawing.Color.Red
        Me.TbResult148.Location = New System.Drawing.Point(16, 12741)
        Me.TbResult148.MaxLength = 2
        Me.TbResult148.Multiline = True
        Me.TbResult148.Name = "TbResult148"
        Me.TbResult148.ReadOnly = True
        Me.TbResult148.ShortcutsEnabled = False
        Me.TbResult148.Size = New System.Drawing.Size(89, 60)
        Me.TbResult148.TabIndex = 396
        Me.TbResult148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime148
        '
        Me.LbResultTime148.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime148.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime148.ForeColor = System.Drawing.Color.White
        Me.LbResultTime148.Location = New System.Drawing.Point(16, 12804)
        Me.LbResultTime148.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime148.Name = "LbResultTime148"
        Me.LbResultTime148.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime148.TabIndex = 395
        Me.LbResultTime148.Text = "0:00"
        Me.LbResultTime148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult143
        '
        Me.TbResult143.BackColor = System.Drawing.Color.White
        Me.TbResult143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult143.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult143.ForeColor = System.Drawing.Color.Blue
        Me.TbResult143.Location = New System.Drawing.Point(16, 12314)
        Me.TbResult143.MaxLength = 2
        Me.TbResult143.Multiline = True
        Me.TbResult143.Name = "TbResult143"
        Me.TbResult143.ReadOnly = True
        Me.TbResult143.ShortcutsEnabled = False
        Me.TbResult143.Size = New System.Drawing.Size(89, 60)
        Me.TbResult143.TabIndex = 394
        Me.TbResult143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime143
        '
        Me.LbResultTime143.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime143.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime143.ForeColor = System.Drawing.Color.White
        Me.LbResultTime143.Location = New System.Drawing.Point(16, 12377)
        Me.LbResultTime143.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime143.Name = "LbResultTime143"
        Me.LbResultTime143.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime143.TabIndex = 393
        Me.LbResultTime143.Text = "0:00"
        Me.LbResultTime143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult138
        '
        Me.TbResult138.BackColor = System.Drawing.Color.White
        Me.TbResult138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult138.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult138.ForeColor = System.Drawing.Color.Red
        Me.TbResult138.Location = New System.Drawing.Point(16, 11884)
        Me.TbResult138.MaxLength = 2
        Me.TbResult138.Multiline = True
        Me.TbResult138.Name = "TbResult138"
        Me.TbResult138.ReadOnly = True
        Me.TbResult138.ShortcutsEnabled = False
        Me.TbResult138.Size = New System.Drawing.Size(89, 60)
        Me.TbResult138.TabIndex = 392
        Me.TbResult138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime138
        '
        Me.LbResultTime138.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime138.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime138.ForeColor = System.Drawing.Color.White
        Me.LbResultTime138.Location = New System.Drawing.Point(16, 11947)
        Me.LbResultTime138.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime138.Name = "LbResultTime138"
        Me.LbResultTime138.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime138.TabIndex = 391
        Me.LbResultTime138.Text = "0:00"
        Me.LbResultTime138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult133
        '
        Me.TbResult133.BackColor = System.Drawing.Color.White
        Me.TbResult133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult133.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult133.ForeColor = System.Drawing.Color.Blue
        Me.TbResult133.Location = New System.Drawing.Point(16, 11448)
        Me.TbResult133.MaxLength = 2
        Me.TbResult133.Multiline = True
        Me.TbResult133.Name = "TbResult133"
        Me.TbResult133.ReadOnly = True
        Me.TbResult133.ShortcutsEnabled = False
        Me.TbResult133.Size = New System.Drawing.Size(89, 60)
        Me.TbResult133.TabIndex = 390
        Me.TbResult133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime133
        '
        Me.LbResultTime133.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime133.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime133.ForeColor = System.Drawing.Color.White
        Me.LbResultTime133.Location = New System.Drawing.Point(16, 11511)
        Me.LbResultTime133.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime133.Name = "LbResultTime133"
        Me.LbResultTime133.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime133.TabIndex = 389
        Me.LbResultTime133.Text = "0:00"
        Me.LbResultTime133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult128
        '
        Me.TbResult128.BackColor = System.Drawing.Color.White
        Me.TbResult128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult128.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult128.ForeColor = System.Drawing.Color.Red
        Me.TbResult128.Location = New System.Drawing.Point(16, 11023)
        Me.TbResult128.MaxLength = 2
        Me.TbResult128.Multiline = True
        Me.TbResult128.Name = "TbResult128"
        Me.TbResult128.ReadOnly = True
        Me.TbResult128.ShortcutsEnabled = False
        Me.TbResult128.Size = New System.Drawing.Size(89, 60)
        Me.TbResult128.TabIndex = 388
        Me.TbResult128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime128
        '
        Me.LbResultTime128.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime128.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime128.ForeColor = System.Drawing.Color.White
        Me.LbResultTime128.Location = New System.Drawing.Point(16, 11086)
        Me.LbResultTime128.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime128.Name = "LbResultTime128"
        Me.LbResultTime128.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime128.TabIndex = 387
        Me.LbResultTime128.Text = "0:00"
        Me.LbResultTime128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult123
        '
        Me.TbResult123.BackColor = System.Drawing.Color.White
        Me.TbResult123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult123.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult123.ForeColor = System.Drawing.Color.Blue
        Me.TbResult123.Location = New System.Drawing.Point(16, 10585)
        Me.TbResult123.MaxLength = 2
        Me.TbResult123.Multiline = True
        Me.TbResult123.Name = "TbResult123"
        Me.TbResult123.ReadOnly = True
        Me.TbResult123.ShortcutsEnabled = False
        Me.TbResult123.Size = New System.Drawing.Size(89, 60)
        Me.TbResult123.TabIndex = 386
        Me.TbResult123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime123
        '
        Me.LbResultTime123.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime123.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime123.ForeColor = System.Drawing.Color.White
        Me.LbResultTime123.Location = New System.Drawing.Point(16, 10648)
        Me.LbResultTime123.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime123.Name = "LbResultTime123"
        Me.LbResultTime123.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime123.TabIndex = 385
        Me.LbResultTime123.Text = "0:00"
        Me.LbResultTime123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult147
        '
        Me.TbResult147.BackColor = System.Drawing.Color.White
        Me.TbResult147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult147.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult147.ForeColor = System.Drawing.Color.Blue
        Me.TbResult147.Location = New System.Drawing.Point(16, 12655)
        Me.TbResult147.MaxLength = 2
        Me.TbResult147.Multiline = True
        Me.TbResult147.Name = "TbResult147"
        Me.TbResult147.ReadOnly = True
        Me.TbResult147.ShortcutsEnabled = False
        Me.TbResult147.Size = New System.Drawing.Size(89, 60)
        Me.TbResult147.TabIndex = 384
        Me.TbResult147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime147
        '
        Me.LbResultTime147.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime147.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime147.ForeColor = System.Drawing.Color.White
        Me.LbResultTime147.Location = New System.Drawing.Point(16, 12718)
        Me.LbResultTime147.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime147.Name = "LbResultTime147"
        Me.LbResultTime147.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime147.TabIndex = 383
        Me.LbResultTime147.Text = "0:00"
        Me.LbResultTime147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult142
        '
        Me.TbResult142.BackColor = System.Drawing.Color.White
        Me.TbResult142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult142.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult142.ForeColor = System.Drawing.Color.Red
        Me.TbResult142.Location = New System.Drawing.Point(16, 12229)
        Me.TbResult142.MaxLength = 2
        Me.TbResult142.Multiline = True
        Me.TbResult142.Name = "TbResult142"
        Me.TbResult142.ReadOnly = True
        Me.TbResult142.ShortcutsEnabled = False
        Me.TbResult142.Size = New System.Drawing.Size(89, 60)
        Me.TbResult142.TabIndex = 382
        Me.TbResult142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime142
        '
        Me.LbResultTime142.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime142.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime142.ForeColor = System.Drawing.Color.White
        Me.LbResultTime142.Location = New System.Drawing.Point(16, 12292)
        Me.LbResultTime142.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime142.Name = "LbResultTime142"
        Me.LbResultTime142.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime142.TabIndex = 381
        Me.LbResultTime142.Text = "0:00"
        Me.LbResultTime142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult137
        '
        Me.TbResult137.BackColor = System.Drawing.Color.White
        Me.TbResult137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult137.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult137.ForeColor = System.Drawing.Color.Blue
        Me.TbResult137.Location = New System.Drawing.Point(16, 11795)
        Me.TbResult137.MaxLength = 2
        Me.TbResult137.Multiline = True
        Me.TbResult137.Name = "TbResult137"
        Me.TbResult137.ReadOnly = True
        Me.TbResult137.ShortcutsEnabled = False
        Me.TbResult137.Size = New System.Drawing.Size(89, 60)
        Me.TbResult137.TabIndex = 380
        Me.TbResult137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime137
        '
        Me.LbResultTime137.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime137.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime137.ForeColor = System.Drawing.Color.White
        Me.LbResultTime137.Location = New System.Drawing.Point(16, 11858)
        Me.LbResultTime137.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime137.Name = "LbResultTime137"
        Me.LbResultTime137.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime137.TabIndex = 379
        Me.LbResultTime137.Text = "0:00"
        Me.LbResultTime137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult132
        '
        Me.TbResult132.BackColor = System.Drawing.Color.White
        Me.TbResult132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult132.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult132.ForeColor = System.Drawing.Color.Red
        Me.TbResult132.Location = New System.Drawing.Point(16, 11364)
        Me.TbResult132.MaxLength = 2
        Me.TbResult132.Multiline = True
        Me.TbResult132.Name = "TbResult132"
        Me.TbResult132.ReadOnly = True
        Me.TbResult132.ShortcutsEnabled = False
        Me.TbResult132.Size = New System.Drawing.Size(89, 60)
        Me.TbResult132.TabIndex = 378
        Me.TbResult132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime132
        '
        Me.LbResultTime132.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime132.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime132.ForeColor = System.Drawing.Color.White
        Me.LbResultTime132.Location = New System.Drawing.Point(16, 11427)
        Me.LbResultTime132.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime132.Name = "LbResultTime132"
        Me.LbResultTime132.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime132.TabIndex = 377
        Me.LbResultTime132.Text = "0:00"
        Me.LbResultTime132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult127
        '
        Me.TbResult127.BackColor = System.Drawing.Color.White
        Me.TbResult127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult127.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult127.ForeColor = System.Drawing.Color.Blue
        Me.TbResult127.Location = New System.Drawing.Point(16, 10935)
        Me.TbResult127.MaxLength = 2
        Me.TbResult127.Multiline = True
        Me.TbResult127.Name = "TbResult127"
        Me.TbResult127.ReadOnly = True
        Me.TbResult127.ShortcutsEnabled = False
        Me.TbResult127.Size = New System.Drawing.Size(89, 60)
        Me.TbResult127.TabIndex = 376
        Me.TbResult127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime127
        '
        Me.LbResultTime127.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime127.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime127.ForeColor = System.Drawing.Color.White
        Me.LbResultTime127.Location = New System.Drawing.Point(16, 10998)
        Me.LbResultTime127.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime127.Name = "LbResultTime127"
        Me.LbResultTime127.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime127.TabIndex = 375
        Me.LbResultTime127.Text = "0:00"
        Me.LbResultTime127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult122
        '
        Me.TbResult122.BackColor = System.Drawing.Color.White
        Me.TbResult122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult122.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult122.ForeColor = System.Drawing.Color.Red
        Me.TbResult122.Location = New System.Drawing.Point(16, 10498)
        Me.TbResult122.MaxLength = 2
        Me.TbResult122.Multiline = True
        Me.TbResult122.Name = "TbResult122"
        Me.TbResult122.ReadOnly = True
        Me.TbResult122.ShortcutsEnabled = False
        Me.TbResult122.Size = New System.Drawing.Size(89, 60)
        Me.TbResult122.TabIndex = 374
        Me.TbResult122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime122
        '
        Me.LbResultTime122.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime122.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime122.ForeColor = System.Drawing.Color.White
        Me.LbResultTime122.Location = New System.Drawing.Point(16, 10561)
        Me.LbResultTime122.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime122.Name = "LbResultTime122"
        Me.LbResultTime122.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime122.TabIndex = 373
        Me.LbResultTime122.Text = "0:00"
        Me.LbResultTime122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult146
        '
        Me.TbResult146.BackColor = System.Drawing.Color.White
        Me.TbResult146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult146.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult146.ForeColor = System.Drawing.Color.Red
        Me.TbResult146.Location = New System.Drawing.Point(16, 12570)
        Me.TbResult146.MaxLength = 2
        Me.TbResult146.Multiline = True
        Me.TbResult146.Name = "TbResult146"
        Me.TbResult146.ReadOnly = True
        Me.TbResult146.ShortcutsEnabled = False
        Me.TbResult146.Size = New System.Drawing.Size(89, 60)
        Me.TbResult146.TabIndex = 372
        Me.TbResult146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime146
        '
        Me.LbResultTime146.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime146.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime146.ForeColor = System.Drawing.Color.White
        Me.LbResultTime146.Location = New System.Drawing.Point(16, 12633)
        Me.LbResultTime146.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime146.Name = "LbResultTime146"
        Me.LbResultTime146.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime146.TabIndex = 371
        Me.LbResultTime146.Text = "0:00"
        Me.LbResultTime146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult141
        '
        Me.TbResult141.BackColor = System.Drawing.Color.White
        Me.TbResult141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult141.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult141.ForeColor = System.Drawing.Color.Blue
        Me.TbResult141.Location = New System.Drawing.Point(16, 12144)
        Me.TbResult141.MaxLength = 2
        Me.TbResult141.Multiline = True
        Me.TbResult141.Name = "TbResult141"
        Me.TbResult141.ReadOnly = True
        Me.TbResult141.ShortcutsEnabled = False
        Me.TbResult141.Size = New System.Drawing.Size(89, 60)
        Me.TbResult141.TabIndex = 370
        Me.TbResult141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime141
        '
        Me.LbResultTime141.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime141.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime141.ForeColor = System.Drawing.Color.White
        Me.LbResultTime141.Location = New System.Drawing.Point(16, 12207)
        Me.LbResultTime141.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime141.Name = "LbResultTime141"
        Me.LbResultTime141.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime141.TabIndex = 369
        Me.LbResultTime141.Text = "0:00"
        Me.LbResultTime141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult136
        '
        Me.TbResult136.BackColor = System.Drawing.Color.White
        Me.TbResult136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult136.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult136.ForeColor = System.Drawing.Color.Red
        Me.TbResult136.Location = New System.Drawing.Point(16, 11708)
        Me.TbResult136.MaxLength = 2
        Me.TbResult136.Multiline = True
        Me.TbResult136.Name = "TbResult136"
        Me.TbResult136.ReadOnly = True
        Me.TbResult136.ShortcutsEnabled = False
        Me.TbResult136.Size = New System.Drawing.Size(89, 60)
        Me.TbResult136.TabIndex = 368
        Me.TbResult136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime136
        '
        Me.LbResultTime136.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime136.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime136.ForeColor = System.Drawing.Color.White
        Me.LbResultTime136.Location = New System.Drawing.Point(16, 11771)
        Me.LbResultTime136.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime136.Name = "LbResultTime136"
        Me.LbResultTime136.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime136.TabIndex = 367
        Me.LbResultTime136.Text = "0:00"
        Me.LbResultTime136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult131
        '
        Me.TbResult131.BackColor = System.Drawing.Color.White
        Me.TbResult131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult131.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult131.ForeColor = System.Drawing.Color.Blue
        Me.TbResult131.Location = New System.Drawing.Point(16, 11277)
        Me.TbResult131.MaxLength = 2
        Me.TbResult131.Multiline = True
        Me.TbResult131.Name = "TbResult131"
        Me.TbResult131.ReadOnly = True
        Me.TbResult131.ShortcutsEnabled = False
        Me.TbResult131.Size = New System.Drawing.Size(89, 60)
        Me.TbResult131.TabIndex = 366
        Me.TbResult131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime131
        '
        Me.LbResultTime131.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime131.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime131.ForeColor = System.Drawing.Color.White
        Me.LbResultTime131.Location = New System.Drawing.Point(16, 11340)
        Me.LbResultTime131.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime131.Name = "LbResultTime131"
        Me.LbResultTime131.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime131.TabIndex = 365
        Me.LbResultTime131.Text = "0:00"
        Me.LbResultTime131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult126
        '
        Me.TbResult126.BackColor = System.Drawing.Color.White
        Me.TbResult126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult126.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult126.ForeColor = System.Drawing.Color.Red
        Me.TbResult126.Location = New System.Drawing.Point(16, 10848)
        Me.TbResult126.MaxLength = 2
        Me.TbResult126.Multiline = True
        Me.TbResult126.Name = "TbResult126"
        Me.TbResult126.ReadOnly = True
        Me.TbResult126.ShortcutsEnabled = False
        Me.TbResult126.Size = New System.Drawing.Size(89, 60)
        Me.TbResult126.TabIndex = 364
        Me.TbResult126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime126
        '
        Me.LbResultTime126.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime126.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime126.ForeColor = System.Drawing.Color.White
        Me.LbResultTime126.Location = New System.Drawing.Point(16, 10911)
        Me.LbResultTime126.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime126.Name = "LbResultTime126"
        Me.LbResultTime126.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime126.TabIndex = 363
        Me.LbResultTime126.Text = "0:00"
        Me.LbResultTime126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult121
        '
        Me.TbResult121.BackColor = System.Drawing.Color.White
        Me.TbResult121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult121.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult121.ForeColor = System.Drawing.Color.Blue
        Me.TbResult121.Location = New System.Drawing.Point(16, 10409)
        Me.TbResult121.MaxLength = 2
        Me.TbResult121.Multiline = True
        Me.TbResult121.Name = "TbResult121"
        Me.TbResult121.ReadOnly = True
        Me.TbResult121.ShortcutsEnabled = False
        Me.TbResult121.Size = New System.Drawing.Size(89, 60)
        Me.TbResult121.TabIndex = 362
        Me.TbResult121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime121
        '
        Me.LbResultTime121.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime121.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime121.ForeColor = System.Drawing.Color.White
        Me.LbResultTime121.Location = New System.Drawing.Point(16, 10472)
        Me.LbResultTime121.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime121.Name = "LbResultTime121"
        Me.LbResultTime121.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime121.TabIndex = 361
        Me.LbResultTime121.Text = "0:00"
        Me.LbResultTime121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbBonus120
        '
        Me.LbBonus120.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus120.Image = CType(resources.GetObject("LbBonus120.Image"), System.Drawing.Image)
        Me.LbBonus120.Location = New System.Drawing.Point(83, 10360)
        Me.LbBonus120.Name = "LbBonus120"
        Me.LbBonus120.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus120.TabIndex = 360
        Me.LbBonus120.Text = "0"
        Me.LbBonus120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus120.Visible = False
        '
        'LbBonus119
        '
        Me.LbBonus119.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus119.Image = CType(resources.GetObject("LbBonus119.Image"), System.Drawing.Image)
        Me.LbBonus119.Location = New System.Drawing.Point(83, 10272)
        Me.LbBonus119.Name = "LbBonus119"
        Me.LbBonus119.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus119.TabIndex = 359
        Me.LbBonus119.Text = "0"
        Me.LbBonus119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus119.Visible = False
        '
        'LbBonus118
        '
        Me.LbBonus118.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus118.Image = CType(resources.GetObject("LbBonus118.Image"), System.Drawing.Image)
        Me.LbBonus118.Location = New System.Drawing.Point(83, 10185)
        Me.LbBonus118.Name = "LbBonus118"
        Me.LbBonus118.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus118.TabIndex = 358
        Me.LbBonus118.Text = "0"
        Me.LbBonus118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus118.Visible = False
        '
        'LbBonus117
        '
        Me.LbBonus117.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus117.Image = CType(resources.GetObject("LbBonus117.Image"), System.Drawing.Image)
        Me.LbBonus117.Location = New System.Drawing.Point(83, 10099)
        Me.LbBonus117.Name = "LbBonus117"
        Me.LbBonus117.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus117.TabIndex = 357
        Me.LbBonus117.Text = "0"
        Me.LbBonus117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus117.Visible = False
        '
        'LbBonus116
        '
        Me.LbBonus116.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus116.Image = CType(resources.GetObject("LbBonus116.Image"), System.Drawing.Image)
        Me.LbBonus116.Location = New System.Drawing.Point(83, 10013)
        Me.LbBonus116.Name = "LbBonus116"
        Me.LbBonus116.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus116.TabIndex = 356
        Me.LbBonus116.Text = "0"
        Me.LbBonus116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus116.Visible = False
        '
        'LbBonus115
        '
        Me.LbBonus115.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus115.Image = CType(resources.GetObject("LbBonus115.Image"), System.Drawing.Image)
        Me.LbBonus115.Location = New System.Drawing.Point(83, 9927)
        Me.LbBonus115.Name = "LbBonus115"
        Me.LbBonus115.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus115.TabIndex = 355
        Me.LbBonus115.Text = "0"
        Me.LbBonus115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus115.Visible = False
        '
        'LbBonus114
        '
        Me.LbBonus114.BackColor = System.Drawing.Color.Transparent
        '
    End Sub


End Class
