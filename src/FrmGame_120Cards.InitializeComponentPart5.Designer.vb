Partial Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_120Cards))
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
        Me.TbResult120.MaxLength = 2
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
        Me.TbResult115.MaxLength = 2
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
        Me.TbResult110.MaxLength = 2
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
        Me.TbResult105.MaxLength = 2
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
        Me.TbResult100.MaxLength = 2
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
        Me.TbResult95.MaxLength = 2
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
        Me.TbResult119.MaxLength = 2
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
        Me.TbResult114.MaxLength = 2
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
        Me.TbResult109.MaxLength = 2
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
        Me.TbResult104.MaxLength = 2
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
        Me.LbResultTime104.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime104.ForeColor = System.Drawing.Color.White
        Me.LbResultTime104.Location = New System.Drawing.Point(16, 8998)
        Me.LbResultTime104.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime104.Name = "LbResultTime104"
        Me.LbResultTime104.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime104.TabIndex = 311
        Me.LbResultTime104.Text = "0:00"
        Me.LbResultTime104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult99
        '
        Me.TbResult99.BackColor = System.Drawing.Color.White
        Me.TbResult99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult99.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult99.ForeColor = System.Drawing.Color.Blue
        Me.TbResult99.Location = New System.Drawing.Point(14, 8502)
        Me.TbResult99.MaxLength = 2
        Me.TbResult99.Multiline = True
        Me.TbResult99.Name = "TbResult99"
        Me.TbResult99.ReadOnly = True
        Me.TbResult99.ShortcutsEnabled = False
        Me.TbResult99.Size = New System.Drawing.Size(89, 60)
        Me.TbResult99.TabIndex = 310
        Me.TbResult99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime99
        '
        Me.LbResultTime99.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime99.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime99.ForeColor = System.Drawing.Color.White
        Me.LbResultTime99.Location = New System.Drawing.Point(16, 8568)
        Me.LbResultTime99.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime99.Name = "LbResultTime99"
        Me.LbResultTime99.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime99.TabIndex = 309
        Me.LbResultTime99.Text = "0:00"
        Me.LbResultTime99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult94
        '
        Me.TbResult94.BackColor = System.Drawing.Color.White
        Me.TbResult94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult94.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult94.ForeColor = System.Drawing.Color.Red
        Me.TbResult94.Location = New System.Drawing.Point(16, 8073)
        Me.TbResult94.MaxLength = 2
        Me.TbResult94.Multiline = True
        Me.TbResult94.Name = "TbResult94"
        Me.TbResult94.ReadOnly = True
        Me.TbResult94.ShortcutsEnabled = False
        Me.TbResult94.Size = New System.Drawing.Size(89, 60)
        Me.TbResult94.TabIndex = 308
        Me.TbResult94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime94
        '
        Me.LbResultTime94.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime94.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime94.ForeColor = System.Drawing.Color.White
        Me.LbResultTime94.Location = New System.Drawing.Point(16, 8136)
        Me.LbResultTime94.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime94.Name = "LbResultTime94"
        Me.LbResultTime94.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime94.TabIndex = 307
        Me.LbResultTime94.Text = "0:00"
        Me.LbResultTime94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult118
        '
        Me.TbResult118.BackColor = System.Drawing.Color.White
        Me.TbResult118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult118.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult118.ForeColor = System.Drawing.Color.Red
        Me.TbResult118.Location = New System.Drawing.Point(16, 10147)
        Me.TbResult118.MaxLength = 2
        Me.TbResult118.Multiline = True
        Me.TbResult118.Name = "TbResult118"
        Me.TbResult118.ReadOnly = True
        Me.TbResult118.ShortcutsEnabled = False
        Me.TbResult118.Size = New System.Drawing.Size(89, 60)
        Me.TbResult118.TabIndex = 306
        Me.TbResult118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime118
        '
        Me.LbResultTime118.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime118.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime118.ForeColor = System.Drawing.Color.White
        Me.LbResultTime118.Location = New System.Drawing.Point(16, 10210)
        Me.LbResultTime118.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime118.Name = "LbResultTime118"
        Me.LbResultTime118.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime118.TabIndex = 305
        Me.LbResultTime118.Text = "0:00"
        Me.LbResultTime118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult113
        '
        Me.TbResult113.BackColor = System.Drawing.Color.White
        Me.TbResult113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult113.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult113.ForeColor = System.Drawing.Color.Blue
        Me.TbResult113.Location = New System.Drawing.Point(16, 9719)
        Me.TbResult113.MaxLength = 2
        Me.TbResult113.Multiline = True
        Me.TbResult113.Name = "TbResult113"
        Me.TbResult113.ReadOnly = True
        Me.TbResult113.ShortcutsEnabled = False
        Me.TbResult113.Size = New System.Drawing.Size(89, 60)
        Me.TbResult113.TabIndex = 304
        Me.TbResult113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime113
        '
        Me.LbResultTime113.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime113.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime113.ForeColor = System.Drawing.Color.White
        Me.LbResultTime113.Location = New System.Drawing.Point(16, 9782)
        Me.LbResultTime113.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime113.Name = "LbResultTime113"
        Me.LbResultTime113.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime113.TabIndex = 303
        Me.LbResultTime113.Text = "0:00"
        Me.LbResultTime113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult108
        '
        Me.TbResult108.BackColor = System.Drawing.Color.White
        Me.TbResult108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult108.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult108.ForeColor = System.Drawing.Color.Red
        Me.TbResult108.Location = New System.Drawing.Point(16, 9283)
        Me.TbResult108.MaxLength = 2
        Me.TbResult108.Multiline = True
        Me.TbResult108.Name = "TbResult108"
        Me.TbResult108.ReadOnly = True
        Me.TbResult108.ShortcutsEnabled = False
        Me.TbResult108.Size = New System.Drawing.Size(89, 60)
        Me.TbResult108.TabIndex = 302
        Me.TbResult108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime108
        '
        Me.LbResultTime108.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime108.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime108.ForeColor = System.Drawing.Color.White
        Me.LbResultTime108.Location = New System.Drawing.Point(16, 9346)
        Me.LbResultTime108.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime108.Name = "LbResultTime108"
        Me.LbResultTime108.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime108.TabIndex = 301
        Me.LbResultTime108.Text = "0:00"
        Me.LbResultTime108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult103
        '
        Me.TbResult103.BackColor = System.Drawing.Color.White
        Me.TbResult103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult103.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult103.ForeColor = System.Drawing.Color.Blue
        Me.TbResult103.Location = New System.Drawing.Point(16, 8848)
        Me.TbResult103.MaxLength = 2
        Me.TbResult103.Multiline = True
        Me.TbResult103.Name = "TbResult103"
        Me.TbResult103.ReadOnly = True
        Me.TbResult103.ShortcutsEnabled = False
        Me.TbResult103.Size = New System.Drawing.Size(89, 60)
        Me.TbResult103.TabIndex = 300
        Me.TbResult103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime103
        '
        Me.LbResultTime103.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime103.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime103.ForeColor = System.Drawing.Color.White
        Me.LbResultTime103.Location = New System.Drawing.Point(16, 8911)
        Me.LbResultTime103.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime103.Name = "LbResultTime103"
        Me.LbResultTime103.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime103.TabIndex = 299
        Me.LbResultTime103.Text = "0:00"
        Me.LbResultTime103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult98
        '
        Me.TbResult98.BackColor = System.Drawing.Color.White
        Me.TbResult98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult98.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult98.ForeColor = System.Drawing.Color.Red
        Me.TbResult98.Location = New System.Drawing.Point(16, 8418)
        Me.TbResult98.MaxLength = 2
        Me.TbResult98.Multiline = True
        Me.TbResult98.Name = "TbResult98"
        Me.TbResult98.ReadOnly = True
        Me.TbResult98.ShortcutsEnabled = False
        Me.TbResult98.Size = New System.Drawing.Size(89, 60)
        Me.TbResult98.TabIndex = 298
        Me.TbResult98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime98
        '
        Me.LbResultTime98.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime98.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime98.ForeColor = System.Drawing.Color.White
        Me.LbResultTime98.Location = New System.Drawing.Point(16, 8481)
        Me.LbResultTime98.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime98.Name = "LbResultTime98"
        Me.LbResultTime98.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime98.TabIndex = 297
        Me.LbResultTime98.Text = "0:00"
        Me.LbResultTime98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult93
        '
        Me.TbResult93.BackColor = System.Drawing.Color.White
        Me.TbResult93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult93.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult93.ForeColor = System.Drawing.Color.Blue
        Me.TbResult93.Location = New System.Drawing.Point(16, 7988)
        Me.TbResult93.MaxLength = 2
        Me.TbResult93.Multiline = True
        Me.TbResult93.Name = "TbResult93"
        Me.TbResult93.ReadOnly = True
        Me.TbResult93.ShortcutsEnabled = False
        Me.TbResult93.Size = New System.Drawing.Size(89, 60)
        Me.TbResult93.TabIndex = 296
        Me.TbResult93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime93
        '
        Me.LbResultTime93.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime93.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime93.ForeColor = System.Drawing.Color.White
        Me.LbResultTime93.Location = New System.Drawing.Point(16, 8051)
        Me.LbResultTime93.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime93.Name = "LbResultTime93"
        Me.LbResultTime93.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime93.TabIndex = 295
        Me.LbResultTime93.Text = "0:00"
        Me.LbResultTime93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult117
        '
        Me.TbResult117.BackColor = System.Drawing.Color.White
        Me.TbResult117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult117.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult117.ForeColor = System.Drawing.Color.Blue
        Me.TbResult117.Location = New System.Drawing.Point(16, 10061)
        Me.TbResult117.MaxLength = 2
        Me.TbResult117.Multiline = True
        Me.TbResult117.Name = "TbResult117"
        Me.TbResult117.ReadOnly = True
        Me.TbResult117.ShortcutsEnabled = False
        Me.TbResult117.Size = New System.Drawing.Size(89, 60)
        Me.TbResult117.TabIndex = 294
        Me.TbResult117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime117
        '
        Me.LbResultTime117.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime117.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime117.ForeColor = System.Drawing.Color.White
        Me.LbResultTime117.Location = New System.Drawing.Point(16, 10124)
        Me.LbResultTime117.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime117.Name = "LbResultTime117"
        Me.LbResultTime117.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime117.TabIndex = 293
        Me.LbResultTime117.Text = "0:00"
        Me.LbResultTime117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult112
        '
        Me.TbResult112.BackColor = System.Drawing.Color.White
        Me.TbResult112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult112.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult112.ForeColor = System.Drawing.Color.Red
        Me.TbResult112.Location = New System.Drawing.Point(16, 9633)
        Me.TbResult112.MaxLength = 2
        Me.TbResult112.Multiline = True
        Me.TbResult112.Name = "TbResult112"
        Me.TbResult112.ReadOnly = True
        Me.TbResult112.ShortcutsEnabled = False
        Me.TbResult112.Size = New System.Drawing.Size(89, 60)
        Me.TbResult112.TabIndex = 292
        Me.TbResult112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime112
        '
        Me.LbResultTime112.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime112.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime112.ForeColor = System.Drawing.Color.White
        Me.LbResultTime112.Location = New System.Drawing.Point(16, 9696)
        Me.LbResultTime112.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime112.Name = "LbResultTime112"
        Me.LbResultTime112.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime112.TabIndex = 291
        Me.LbResultTime112.Text = "0:00"
        Me.LbResultTime112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult107
        '
        Me.TbResult107.BackColor = System.Drawing.Color.White
        Me.TbResult107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult107.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult107.ForeColor = System.Drawing.Color.Blue
        Me.TbResult107.Location = New System.Drawing.Point(16, 9196)
        Me.TbResult107.MaxLength = 2
        Me.TbResult107.Multiline = True
        Me.TbResult107.Name = "TbResult107"
        Me.TbResult107.ReadOnly = True
        Me.TbResult107.ShortcutsEnabled = False
        Me.TbResult107.Size = New System.Drawing.Size(89, 60)
        Me.TbResult107.TabIndex = 290
        Me.TbResult107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime107
        '
        Me.LbResultTime107.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime107.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime107.ForeColor = System.Drawing.Color.White
        Me.LbResultTime107.Location = New System.Drawing.Point(16, 9259)
        Me.LbResultTime107.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime107.Name = "LbResultTime107"
        Me.LbResultTime107.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime107.TabIndex = 289
        Me.LbResultTime107.Text = "0:00"
        Me.LbResultTime107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult102
        '
        Me.TbResult102.BackColor = System.Drawing.Color.White
        Me.TbResult102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult102.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult102.ForeColor = System.Drawing.Color.Red
        Me.TbResult102.Location = New System.Drawing.Point(16, 8762)
        Me.TbResult102.MaxLength = 2
        Me.TbResult102.Multiline = True
        Me.TbResult102.Name = "TbResult102"
        Me.TbResult102.ReadOnly = True
        Me.TbResult102.ShortcutsEnabled = False
        Me.TbResult102.Size = New System.Drawing.Size(89, 60)
        Me.TbResult102.TabIndex = 288
        Me.TbResult102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime102
        '
        Me.LbResultTime102.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime102.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime102.ForeColor = System.Drawing.Color.White
        Me.LbResultTime102.Location = New System.Drawing.Point(16, 8825)
        Me.LbResultTime102.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime102.Name = "LbResultTime102"
        Me.LbResultTime102.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime102.TabIndex = 287
        Me.LbResultTime102.Text = "0:00"
        Me.LbResultTime102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult97
        '
        Me.TbResult97.BackColor = System.Drawing.Color.White
        Me.TbResult97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult97.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult97.ForeColor = System.Drawing.Color.Blue
        Me.TbResult97.Location = New System.Drawing.Point(16, 8333)
        Me.TbResult97.MaxLength = 2
        Me.TbResult97.Multiline = True
        Me.TbResult97.Name = "TbResult97"
        Me.TbResult97.ReadOnly = True
        Me.TbResult97.ShortcutsEnabled = False
        Me.TbResult97.Size = New System.Drawing.Size(89, 60)
        Me.TbResult97.TabIndex = 286
        Me.TbResult97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime97
        '
        Me.LbResultTime97.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime97.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime97.ForeColor = System.Drawing.Color.White
        Me.LbResultTime97.Location = New System.Drawing.Point(16, 8396)
        Me.LbResultTime97.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime97.Name = "LbResultTime97"
        Me.LbResultTime97.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime97.TabIndex = 285
        Me.LbResultTime97.Text = "0:00"
        Me.LbResultTime97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult92
        '
        Me.TbResult92.BackColor = System.Drawing.Color.White
        Me.TbResult92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult92.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult92.ForeColor = System.Drawing.Color.Red
        Me.TbResult92.Location = New System.Drawing.Point(16, 7903)
        Me.TbResult92.MaxLength = 2
        Me.TbResult92.Multiline = True
        Me.TbResult92.Name = "TbResult92"
        Me.TbResult92.ReadOnly = True
        Me.TbResult92.ShortcutsEnabled = False
        Me.TbResult92.Size = New System.Drawing.Size(89, 60)
        Me.TbResult92.TabIndex = 284
        Me.TbResult92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime92
        '
        Me.LbResultTime92.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime92.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime92.ForeColor = System.Drawing.Color.White
        Me.LbResultTime92.Location = New System.Drawing.Point(16, 7966)
        Me.LbResultTime92.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime92.Name = "LbResultTime92"
        Me.LbResultTime92.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime92.TabIndex = 283
        Me.LbResultTime92.Text = "0:00"
        Me.LbResultTime92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult116
        '
        Me.TbResult116.BackColor = System.Drawing.Color.White
        Me.TbResult116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult116.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult116.ForeColor = System.Drawing.Color.Red
        Me.TbResult116.Location = New System.Drawing.Point(16, 9975)
        Me.TbResult116.MaxLength = 2
        Me.TbResult116.Multiline = True
        Me.TbResult116.Name = "TbResult116"
        Me.TbResult116.ReadOnly = True
        Me.TbResult116.ShortcutsEnabled = False
        Me.TbResult116.Size = New System.Drawing.Size(89, 60)
        Me.TbResult116.TabIndex = 282
        Me.TbResult116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime116
        '
        Me.LbResultTime116.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime116.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime116.ForeColor = System.Drawing.Color.White
        Me.LbResultTime116.Location = New System.Drawing.Point(16, 10038)
        Me.LbResultTime116.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime116.Name = "LbResultTime116"
        Me.LbResultTime116.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime116.TabIndex = 281
        Me.LbResultTime116.Text = "0:00"
        Me.LbResultTime116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult111
        '
        Me.TbResult111.BackColor = System.Drawing.Color.White
        Me.TbResult111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult111.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult111.ForeColor = System.Drawing.Color.Blue
        Me.TbResult111.Location = New System.Drawing.Point(16, 9544)
        Me.TbResult111.MaxLength = 2
        Me.TbResult111.Multiline = True
        Me.TbResult111.Name = "TbResult111"
        Me.TbResult111.ReadOnly = True
        Me.TbResult111.ShortcutsEnabled = False
        Me.TbResult111.Size = New System.Drawing.Size(89, 60)
        Me.TbResult111.TabIndex = 280
        Me.TbResult111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime111
        '
        Me.LbResultTime111.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime111.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime111.ForeColor = System.Drawing.Color.White
        Me.LbResultTime111.Location = New System.Drawing.Point(16, 9607)
        Me.LbResultTime111.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime111.Name = "LbResultTime111"
        Me.LbResultTime111.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime111.TabIndex = 279
        Me.LbResultTime111.Text = "0:00"
        Me.LbResultTime111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult106
        '
        Me.TbResult106.BackColor = System.Drawing.Color.White
        Me.TbResult106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult106.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult106.ForeColor = System.Drawing.Color.Red
        Me.TbResult106.Location = New System.Drawing.Point(16, 9108)
        Me.TbResult106.MaxLength = 2
        Me.TbResult106.Multiline = True
        Me.TbResult106.Name = "TbResult106"
        Me.TbResult106.ReadOnly = True
        Me.TbResult106.ShortcutsEnabled = False
        Me.TbResult106.Size = New System.Drawing.Size(89, 60)
        Me.TbResult106.TabIndex = 278
        Me.TbResult106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime106
        '
        Me.LbResultTime106.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime106.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime106.ForeColor = System.Drawing.Color.White
        Me.LbResultTime106.Location = New System.Drawing.Point(16, 9171)
        Me.LbResultTime106.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime106.Name = "LbResultTime106"
        Me.LbResultTime106.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime106.TabIndex = 277
        Me.LbResultTime106.Text = "0:00"
        Me.LbResultTime106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult101
        '
        Me.TbResult101.BackColor = System.Drawing.Color.White
        Me.TbResult101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult101.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult101.ForeColor = System.Drawing.Color.Blue
        Me.TbResult101.Location = New System.Drawing.Point(16, 8677)
        Me.TbResult101.MaxLength = 2
        Me.TbResult101.Multiline = True
        Me.TbResult101.Name = "TbResult101"
        Me.TbResult101.ReadOnly = True
        Me.TbResult101.ShortcutsEnabled = False
        Me.TbResult101.Size = New System.Drawing.Size(89, 60)
        Me.TbResult101.TabIndex = 276
        Me.TbResult101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime101
        '
        Me.LbResultTime101.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime101.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime101.ForeColor = System.Drawing.Color.White
        Me.LbResultTime101.Location = New System.Drawing.Point(16, 8740)
        Me.LbResultTime101.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime101.Name = "LbResultTime101"
        Me.LbResultTime101.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime101.TabIndex = 275
        Me.LbResultTime101.Text = "0:00"
        Me.LbResultTime101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult96
        '
        Me.TbResult96.BackColor = System.Drawing.Color.White
        Me.TbResult96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult96.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult96.ForeColor = System.Drawing.Color.Red
        Me.TbResult96.Location = New System.Drawing.Point(16, 8247)
        Me.TbResult96.MaxLength = 2
        Me.TbResult96.Multiline = True
        Me.TbResult96.Name = "TbResult96"
        Me.TbResult96.ReadOnly = True
        Me.TbResult96.ShortcutsEnabled = False
        Me.TbResult96.Size = New System.Drawing.Size(89, 60)
        Me.TbResult96.TabIndex = 274
        Me.TbResult96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime96
        '
        Me.LbResultTime96.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime96.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime96.ForeColor = System.Drawing.Color.White
        Me.LbResultTime96.Location = New System.Drawing.Point(16, 8310)
        Me.LbResultTime96.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime96.Name = "LbResultTime96"
        Me.LbResultTime96.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime96.TabIndex = 273
        Me.LbResultTime96.Text = "0:00"
        Me.LbResultTime96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult91
        '
        Me.TbResult91.BackColor = System.Drawing.Color.White
        Me.TbResult91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult91.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult91.ForeColor = System.Drawing.Color.Blue
        Me.TbResult91.Location = New System.Drawing.Point(16, 7814)
        Me.TbResult91.MaxLength = 2
        Me.TbResult91.Multiline = True
        Me.TbResult91.Name = "TbResult91"
        Me.TbResult91.ReadOnly = True
        Me.TbResult91.ShortcutsEnabled = False
        Me.TbResult91.Size = New System.Drawing.Size(89, 60)
        Me.TbResult91.TabIndex = 272
        Me.TbResult91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime91
        '
        Me.LbResultTime91.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime91.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime91.ForeColor = System.Drawing.Color.White
        Me.LbResultTime91.Location = New System.Drawing.Point(16, 7877)
        Me.LbResultTime91.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime91.Name = "LbResultTime91"
        Me.LbResultTime91.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime91.TabIndex = 271
        Me.LbResultTime91.Text = "0:00"
        Me.LbResultTime91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbBonus90
        '
        Me.LbBonus90.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus90.Image = CType(resources.GetObject("LbBonus90.Image"), System.Drawing.Image)
        Me.LbBonus90.Location = New System.Drawing.Point(83, 7764)
        Me.LbBonus90.Name = "LbBonus90"
        Me.LbBonus90.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus90.TabIndex = 270
        Me.LbBonus90.Text = "0"
        Me.LbBonus90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus90.Visible = False
        '
        'LbBonus89
        '
        Me.LbBonus89.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus89.Image = CType(resources.GetObject("LbBonus89.Image"), System.Drawing.Image)
        Me.LbBonus89.Location = New System.Drawing.Point(83, 7677)
        Me.LbBonus89.Name = "LbBonus89"
        Me.LbBonus89.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus89.TabIndex = 269
        Me.LbBonus89.Text = "0"
        Me.LbBonus89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus89.Visible = False
        '
        'LbBonus88
        '
        Me.LbBonus88.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus88.Image = CType(resources.GetObject("LbBonus88.Image"), System.Drawing.Image)
        Me.LbBonus88.Location = New System.Drawing.Point(83, 7592)
        Me.LbBonus88.Name = "LbBonus88"
        Me.LbBonus88.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus88.TabIndex = 268
        Me.LbBonus88.Text = "0"
        Me.LbBonus88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus88.Visible = False
    End Sub

End Class
