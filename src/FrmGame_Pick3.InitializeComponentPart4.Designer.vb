Partial Class FrmGame_Pick3
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_Pick3))
        Me.TbResult129.TabIndex = 400
        Me.TbResult129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.TbResult124.MaxLength = 3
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
        Me.TbResult148.MaxLength = 3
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
        Me.TbResult143.MaxLength = 3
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
        Me.TbResult138.MaxLength = 3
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
        Me.TbResult133.MaxLength = 3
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
        Me.TbResult128.MaxLength = 3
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
        Me.TbResult123.MaxLength = 3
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
        Me.TbResult147.MaxLength = 3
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
        Me.TbResult142.MaxLength = 3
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
        Me.TbResult137.MaxLength = 3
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
        Me.TbResult132.MaxLength = 3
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
        Me.TbResult127.MaxLength = 3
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
        Me.TbResult122.MaxLength = 3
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
        Me.TbResult146.MaxLength = 3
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
        Me.TbResult141.MaxLength = 3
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
        Me.TbResult136.MaxLength = 3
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
        Me.TbResult131.MaxLength = 3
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
        Me.TbResult126.MaxLength = 3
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
        Me.TbResult121.MaxLength = 3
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
        Me.LbBonus114.Image = CType(resources.GetObject("LbBonus114.Image"), System.Drawing.Image)
        Me.LbBonus114.Location = New System.Drawing.Point(83, 9842)
        Me.LbBonus114.Name = "LbBonus114"
        Me.LbBonus114.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus114.TabIndex = 354
        Me.LbBonus114.Text = "0"
        Me.LbBonus114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus114.Visible = False
        '
        'LbBonus113
        '
        Me.LbBonus113.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus113.Image = CType(resources.GetObject("LbBonus113.Image"), System.Drawing.Image)
        Me.LbBonus113.Location = New System.Drawing.Point(83, 9757)
        Me.LbBonus113.Name = "LbBonus113"
        Me.LbBonus113.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus113.TabIndex = 353
        Me.LbBonus113.Text = "0"
        Me.LbBonus113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus113.Visible = False
        '
        'LbBonus112
        '
        Me.LbBonus112.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus112.Image = CType(resources.GetObject("LbBonus112.Image"), System.Drawing.Image)
        Me.LbBonus112.Location = New System.Drawing.Point(83, 9671)
        Me.LbBonus112.Name = "LbBonus112"
        Me.LbBonus112.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus112.TabIndex = 352
        Me.LbBonus112.Text = "0"
        Me.LbBonus112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus112.Visible = False
        '
        'LbBonus111
        '
        Me.LbBonus111.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus111.Image = CType(resources.GetObject("LbBonus111.Image"), System.Drawing.Image)
        Me.LbBonus111.Location = New System.Drawing.Point(83, 9582)
        Me.LbBonus111.Name = "LbBonus111"
        Me.LbBonus111.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus111.TabIndex = 351
        Me.LbBonus111.Text = "0"
        Me.LbBonus111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus111.Visible = False
        '
        'LbBonus110
        '
        Me.LbBonus110.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus110.Image = CType(resources.GetObject("LbBonus110.Image"), System.Drawing.Image)
        Me.LbBonus110.Location = New System.Drawing.Point(83, 9496)
        Me.LbBonus110.Name = "LbBonus110"
        Me.LbBonus110.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus110.TabIndex = 350
        Me.LbBonus110.Text = "0"
        Me.LbBonus110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus110.Visible = False
        '
        'LbBonus109
        '
        Me.LbBonus109.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus109.Image = CType(resources.GetObject("LbBonus109.Image"), System.Drawing.Image)
        Me.LbBonus109.Location = New System.Drawing.Point(83, 9409)
        Me.LbBonus109.Name = "LbBonus109"
        Me.LbBonus109.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus109.TabIndex = 349
        Me.LbBonus109.Text = "0"
        Me.LbBonus109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus109.Visible = False
        '
        'LbBonus108
        '
        Me.LbBonus108.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus108.Image = CType(resources.GetObject("LbBonus108.Image"), System.Drawing.Image)
        Me.LbBonus108.Location = New System.Drawing.Point(83, 9321)
        Me.LbBonus108.Name = "LbBonus108"
        Me.LbBonus108.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus108.TabIndex = 348
        Me.LbBonus108.Text = "0"
        Me.LbBonus108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus108.Visible = False
        '
        'LbBonus107
        '
        Me.LbBonus107.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus107.Image = CType(resources.GetObject("LbBonus107.Image"), System.Drawing.Image)
        Me.LbBonus107.Location = New System.Drawing.Point(83, 9234)
        Me.LbBonus107.Name = "LbBonus107"
        Me.LbBonus107.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus107.TabIndex = 347
        Me.LbBonus107.Text = "0"
        Me.LbBonus107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus107.Visible = False
        '
        'LbBonus106
        '
        Me.LbBonus106.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus106.Image = CType(resources.GetObject("LbBonus106.Image"), System.Drawing.Image)
        Me.LbBonus106.Location = New System.Drawing.Point(83, 9146)
        Me.LbBonus106.Name = "LbBonus106"
        Me.LbBonus106.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus106.TabIndex = 346
        Me.LbBonus106.Text = "0"
        Me.LbBonus106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus106.Visible = False
        '
        'LbBonus105
        '
        Me.LbBonus105.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus105.Image = CType(resources.GetObject("LbBonus105.Image"), System.Drawing.Image)
        Me.LbBonus105.Location = New System.Drawing.Point(83, 9060)
        Me.LbBonus105.Name = "LbBonus105"
        Me.LbBonus105.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus105.TabIndex = 345
        Me.LbBonus105.Text = "0"
        Me.LbBonus105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus105.Visible = False
        '
        'LbBonus104
        '
        Me.LbBonus104.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus104.Image = CType(resources.GetObject("LbBonus104.Image"), System.Drawing.Image)
        Me.LbBonus104.Location = New System.Drawing.Point(83, 8973)
        Me.LbBonus104.Name = "LbBonus104"
        Me.LbBonus104.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus104.TabIndex = 344
        Me.LbBonus104.Text = "0"
        Me.LbBonus104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus104.Visible = False
        '
        'LbBonus103
        '
        Me.LbBonus103.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus103.Image = CType(resources.GetObject("LbBonus103.Image"), System.Drawing.Image)
        Me.LbBonus103.Location = New System.Drawing.Point(83, 8886)
        Me.LbBonus103.Name = "LbBonus103"
        Me.LbBonus103.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus103.TabIndex = 343
        Me.LbBonus103.Text = "0"
        Me.LbBonus103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus103.Visible = False
        '
        'LbBonus102
        '
        Me.LbBonus102.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus102.Image = CType(resources.GetObject("LbBonus102.Image"), System.Drawing.Image)
        Me.LbBonus102.Location = New System.Drawing.Point(83, 8800)
        Me.LbBonus102.Name = "LbBonus102"
        Me.LbBonus102.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus102.TabIndex = 342
        Me.LbBonus102.Text = "0"
        Me.LbBonus102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus102.Visible = False
        '
        'LbBonus101
        '
        Me.LbBonus101.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus101.Image = CType(resources.GetObject("LbBonus101.Image"), System.Drawing.Image)
        Me.LbBonus101.Location = New System.Drawing.Point(83, 8715)
        Me.LbBonus101.Name = "LbBonus101"
        Me.LbBonus101.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus101.TabIndex = 341
        Me.LbBonus101.Text = "0"
        Me.LbBonus101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus101.Visible = False
        '
        'LbBonus100
        '
        Me.LbBonus100.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus100.Image = CType(resources.GetObject("LbBonus100.Image"), System.Drawing.Image)
        Me.LbBonus100.Location = New System.Drawing.Point(83, 8628)
        Me.LbBonus100.Name = "LbBonus100"
        Me.LbBonus100.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus100.TabIndex = 340
        Me.LbBonus100.Text = "0"
        Me.LbBonus100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus100.Visible = False
        '
        'LbBonus99
        '
        Me.LbBonus99.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus99.Image = CType(resources.GetObject("LbBonus99.Image"), System.Drawing.Image)
        Me.LbBonus99.Location = New System.Drawing.Point(83, 8543)
        Me.LbBonus99.Name = "LbBonus99"
        Me.LbBonus99.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus99.TabIndex = 339
        Me.LbBonus99.Text = "0"
        Me.LbBonus99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus99.Visible = False
        '
        'LbBonus98
        '
        Me.LbBonus98.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus98.Image = CType(resources.GetObject("LbBonus98.Image"), System.Drawing.Image)
        Me.LbBonus98.Location = New System.Drawing.Point(83, 8456)
        Me.LbBonus98.Name = "LbBonus98"
        Me.LbBonus98.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus98.TabIndex = 338
        Me.LbBonus98.Text = "0"
        Me.LbBonus98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus98.Visible = False
        '
        'LbBonus97
        '
        Me.LbBonus97.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus97.Image = CType(resources.GetObject("LbBonus97.Image"), System.Drawing.Image)
        Me.LbBonus97.Location = New System.Drawing.Point(83, 8371)
        Me.LbBonus97.Name = "LbBonus97"
        Me.LbBonus97.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus97.TabIndex = 337
        Me.LbBonus97.Text = "0"
        Me.LbBonus97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus97.Visible = False
        '
        'LbBonus96
        '
        Me.LbBonus96.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus96.Image = CType(resources.GetObject("LbBonus96.Image"), System.Drawing.Image)
        Me.LbBonus96.Location = New System.Drawing.Point(83, 8285)
        Me.LbBonus96.Name = "LbBonus96"
        Me.LbBonus96.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus96.TabIndex = 336
        Me.LbBonus96.Text = "0"
        Me.LbBonus96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus96.Visible = False
        '
        'LbBonus95
        '
        Me.LbBonus95.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus95.Image = CType(resources.GetObject("LbBonus95.Image"), System.Drawing.Image)
        Me.LbBonus95.Location = New System.Drawing.Point(83, 8199)
        Me.LbBonus95.Name = "LbBonus95"
        Me.LbBonus95.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus95.TabIndex = 335
        Me.LbBonus95.Text = "0"
        Me.LbBonus95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus95.Visible = False
        '
        'LbBonus94
        '
        Me.LbBonus94.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus94.Image = CType(resources.GetObject("LbBonus94.Image"), System.Drawing.Image)
        Me.LbBonus94.Location = New System.Drawing.Point(83, 8111)
        Me.LbBonus94.Name = "LbBonus94"
        Me.LbBonus94.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus94.TabIndex = 334
        Me.LbBonus94.Text = "0"
        Me.LbBonus94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus94.Visible = False
        '
        'LbBonus93
        '
        Me.LbBonus93.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus93.Image = CType(resources.GetObject("LbBonus93.Image"), System.Drawing.Image)
        Me.LbBonus93.Location = New System.Drawing.Point(83, 8026)
        Me.LbBonus93.Name = "LbBonus93"
        Me.LbBonus93.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus93.TabIndex = 333
        Me.LbBonus93.Text = "0"
        Me.LbBonus93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus93.Visible = False
        '
        'LbBonus92
        '
        Me.LbBonus92.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus92.Image = CType(resources.GetObject("LbBonus92.Image"), System.Drawing.Image)
        Me.LbBonus92.Location = New System.Drawing.Point(83, 7941)
        Me.LbBonus92.Name = "LbBonus92"
        Me.LbBonus92.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus92.TabIndex = 332
        Me.LbBonus92.Text = "0"
        Me.LbBonus92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus92.Visible = False
        '
        'LbBonus91
        '
        Me.LbBonus91.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus91.Image = CType(resources.GetObject("LbBonus91.Image"), System.Drawing.Image)
        Me.LbBonus91.Location = New System.Drawing.Point(83, 7852)
        Me.LbBonus91.Name = "LbBonus91"
        Me.LbBonus91.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus91.TabIndex = 331
        Me.LbBonus91.Text = "0"
        Me.LbBonus91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus91.Visible = False
        '
        'TbResult120
        '
        Me.TbResult120.BackColor = System.Drawing.Color.White
        Me.TbResult120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult120.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult120.ForeColor = System.Drawing.Color.Blue
        Me.TbResult120.Location = New System.Drawing.Point(16, 10321)
        Me.TbResult120.MaxLength = 3
        Me.TbResult120.Multiline = True
        Me.TbResult120.Name = "TbResult120"
        Me.TbResult120.ReadOnly = True
        Me.TbResult120.ShortcutsEnabled = False
        Me.TbResult120.Size = New System.Drawing.Size(89, 60)
        Me.TbResult120.TabIndex = 330
        Me.TbResult120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime120
        '
        Me.LbResultTime120.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime120.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime120.ForeColor = System.Drawing.Color.White
        Me.LbResultTime120.Location = New System.Drawing.Point(16, 10384)
        Me.LbResultTime120.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime120.Name = "LbResultTime120"
        Me.LbResultTime120.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime120.TabIndex = 329
        Me.LbResultTime120.Text = "0:00"
        Me.LbResultTime120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult115
        '
        Me.TbResult115.BackColor = System.Drawing.Color.White
        Me.TbResult115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult115.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult115.ForeColor = System.Drawing.Color.Blue
        Me.TbResult115.Location = New System.Drawing.Point(16, 9889)
        Me.TbResult115.MaxLength = 3
        Me.TbResult115.Multiline = True
        Me.TbResult115.Name = "TbResult115"
        Me.TbResult115.ReadOnly = True
        Me.TbResult115.ShortcutsEnabled = False
        Me.TbResult115.Size = New System.Drawing.Size(89, 60)
        Me.TbResult115.TabIndex = 328
        Me.TbResult115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime115
        '
        Me.LbResultTime115.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime115.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime115.ForeColor = System.Drawing.Color.White
        Me.LbResultTime115.Location = New System.Drawing.Point(16, 9952)
        Me.LbResultTime115.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime115.Name = "LbResultTime115"
        Me.LbResultTime115.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime115.TabIndex = 327
        Me.LbResultTime115.Text = "0:00"
        Me.LbResultTime115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult110
        '
        Me.TbResult110.BackColor = System.Drawing.Color.White
        Me.TbResult110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult110.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult110.ForeColor = System.Drawing.Color.Red
        Me.TbResult110.Location = New System.Drawing.Point(16, 9458)
        Me.TbResult110.MaxLength = 3
        Me.TbResult110.Multiline = True
        Me.TbResult110.Name = "TbResult110"
        Me.TbResult110.ReadOnly = True
        Me.TbResult110.ShortcutsEnabled = False
        Me.TbResult110.Size = New System.Drawing.Size(89, 60)
        Me.TbResult110.TabIndex = 326
        Me.TbResult110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime110
        '
        Me.LbResultTime110.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime110.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime110.ForeColor = System.Drawing.Color.White
        Me.LbResultTime110.Location = New System.Drawing.Point(16, 9521)
        Me.LbResultTime110.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime110.Name = "LbResultTime110"
        Me.LbResultTime110.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime110.TabIndex = 325
        Me.LbResultTime110.Text = "0:00"
        Me.LbResultTime110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult105
        '
        Me.TbResult105.BackColor = System.Drawing.Color.White
        Me.TbResult105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult105.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult105.ForeColor = System.Drawing.Color.Blue
        Me.TbResult105.Location = New System.Drawing.Point(16, 9022)
        Me.TbResult105.MaxLength = 3
        Me.TbResult105.Multiline = True
        Me.TbResult105.Name = "TbResult105"
        Me.TbResult105.ReadOnly = True
        Me.TbResult105.ShortcutsEnabled = False
        Me.TbResult105.Size = New System.Drawing.Size(89, 60)
        Me.TbResult105.TabIndex = 324
        Me.TbResult105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime105
        '
        Me.LbResultTime105.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime105.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime105.ForeColor = System.Drawing.Color.White
        Me.LbResultTime105.Location = New System.Drawing.Point(16, 9085)
        Me.LbResultTime105.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime105.Name = "LbResultTime105"
        Me.LbResultTime105.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime105.TabIndex = 323
        Me.LbResultTime105.Text = "0:00"
        Me.LbResultTime105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult100
        '
        Me.TbResult100.BackColor = System.Drawing.Color.White
        Me.TbResult100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult100.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult100.ForeColor = System.Drawing.Color.Red
        Me.TbResult100.Location = New System.Drawing.Point(16, 8590)
        Me.TbResult100.MaxLength = 3
        Me.TbResult100.Multiline = True
        Me.TbResult100.Name = "TbResult100"
        Me.TbResult100.ReadOnly = True
        Me.TbResult100.ShortcutsEnabled = False
        Me.TbResult100.Size = New System.Drawing.Size(89, 60)
        Me.TbResult100.TabIndex = 322
        Me.TbResult100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime100
        '
        Me.LbResultTime100.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime100.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime100.ForeColor = System.Drawing.Color.White
        Me.LbResultTime100.Location = New System.Drawing.Point(16, 8653)
        Me.LbResultTime100.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime100.Name = "LbResultTime100"
        Me.LbResultTime100.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime100.TabIndex = 321
        Me.LbResultTime100.Text = "0:00"
        Me.LbResultTime100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult95
        '
        Me.TbResult95.BackColor = System.Drawing.Color.White
        Me.TbResult95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult95.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult95.ForeColor = System.Drawing.Color.Blue
        Me.TbResult95.Location = New System.Drawing.Point(16, 8161)
        Me.TbResult95.MaxLength = 3
        Me.TbResult95.Multiline = True
        Me.TbResult95.Name = "TbResult95"
        Me.TbResult95.ReadOnly = True
        Me.TbResult95.ShortcutsEnabled = False
        Me.TbResult95.Size = New System.Drawing.Size(89, 60)
        Me.TbResult95.TabIndex = 320
        Me.TbResult95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime95
        '
        Me.LbResultTime95.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime95.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime95.ForeColor = System.Drawing.Color.White
        Me.LbResultTime95.Location = New System.Drawing.Point(16, 8224)
        Me.LbResultTime95.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime95.Name = "LbResultTime95"
        Me.LbResultTime95.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime95.TabIndex = 319
        Me.LbResultTime95.Text = "0:00"
        Me.LbResultTime95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult119
        '
        Me.TbResult119.BackColor = System.Drawing.Color.White
        Me.TbResult119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult119.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult119.ForeColor = System.Drawing.Color.Blue
        Me.TbResult119.Location = New System.Drawing.Point(16, 10234)
        Me.TbResult119.MaxLength = 3
        Me.TbResult119.Multiline = True
        Me.TbResult119.Name = "TbResult119"
        Me.TbResult119.ReadOnly = True
        Me.TbResult119.ShortcutsEnabled = False
        Me.TbResult119.Size = New System.Drawing.Size(89, 60)
        Me.TbResult119.TabIndex = 318
        Me.TbResult119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime119
        '
        Me.LbResultTime119.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime119.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime119.ForeColor = System.Drawing.Color.White
        Me.LbResultTime119.Location = New System.Drawing.Point(16, 10297)
        Me.LbResultTime119.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime119.Name = "LbResultTime119"
        Me.LbResultTime119.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime119.TabIndex = 317
        Me.LbResultTime119.Text = "0:00"
        Me.LbResultTime119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult114
        '
        Me.TbResult114.BackColor = System.Drawing.Color.White
        Me.TbResult114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult114.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult114.ForeColor = System.Drawing.Color.Red
        Me.TbResult114.Location = New System.Drawing.Point(16, 9804)
        Me.TbResult114.MaxLength = 3
        Me.TbResult114.Multiline = True
        Me.TbResult114.Name = "TbResult114"
        Me.TbResult114.ReadOnly = True
        Me.TbResult114.ShortcutsEnabled = False
        Me.TbResult114.Size = New System.Drawing.Size(89, 60)
        Me.TbResult114.TabIndex = 316
        Me.TbResult114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime114
        '
        Me.LbResultTime114.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime114.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime114.ForeColor = System.Drawing.Color.White
        Me.LbResultTime114.Location = New System.Drawing.Point(16, 9867)
        Me.LbResultTime114.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime114.Name = "LbResultTime114"
        Me.LbResultTime114.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime114.TabIndex = 315
        Me.LbResultTime114.Text = "0:00"
        Me.LbResultTime114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult109
        '
        Me.TbResult109.BackColor = System.Drawing.Color.White
        Me.TbResult109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult109.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult109.ForeColor = System.Drawing.Color.Blue
        Me.TbResult109.Location = New System.Drawing.Point(16, 9371)
        Me.TbResult109.MaxLength = 3
        Me.TbResult109.Multiline = True
        Me.TbResult109.Name = "TbResult109"
        Me.TbResult109.ReadOnly = True
        Me.TbResult109.ShortcutsEnabled = False
        Me.TbResult109.Size = New System.Drawing.Size(89, 60)
        Me.TbResult109.TabIndex = 314
        Me.TbResult109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime109
        '
        Me.LbResultTime109.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime109.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime109.ForeColor = System.Drawing.Color.White
        Me.LbResultTime109.Location = New System.Drawing.Point(16, 9434)
        Me.LbResultTime109.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime109.Name = "LbResultTime109"
        Me.LbResultTime109.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime109.TabIndex = 313
        Me.LbResultTime109.Text = "0:00"
        Me.LbResultTime109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult104
        '
        Me.TbResult104.BackColor = System.Drawing.Color.White
        Me.TbResult104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult104.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult104.ForeColor = System.Drawing.Color.Red
        Me.TbResult104.Location = New System.Drawing.Point(16, 8935)
        Me.TbResult104.MaxLength = 3
        Me.TbResult104.Multiline = True
        Me.TbResult104.Name = "TbResult104"
        Me.TbResult104.ReadOnly = True
        Me.TbResult104.ShortcutsEnabled = False
        Me.TbResult104.Size = New System.Drawing.Size(89, 60)
        Me.TbResult104.TabIndex = 312
        Me.TbResult104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime104
        '
        Me.LbResultTime104.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
