Partial Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TbResult36
        '
        Me.TbResult36.Size = New System.Drawing.Size(68, 13)
        Me.TbResult36.TabIndex = 571
        '
        'LbResultTime37
        '
        Me.LbResultTime37.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime37.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime37.ForeColor = System.Drawing.Color.White
        Me.LbResultTime37.Location = New System.Drawing.Point(2, 236)
        Me.LbResultTime37.Name = "LbResultTime37"
        Me.LbResultTime37.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime37.TabIndex = 572
        Me.LbResultTime37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime37.Visible = False
        '
        'TbResult37
        '
        Me.TbResult37.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult37.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult37.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult37.Location = New System.Drawing.Point(62, 236)
        Me.TbResult37.Name = "TbResult37"
        Me.TbResult37.ReadOnly = True
        Me.TbResult37.Size = New System.Drawing.Size(68, 13)
        Me.TbResult37.TabIndex = 573
        '
        'LbResultTime38
        '
        Me.LbResultTime38.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime38.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime38.ForeColor = System.Drawing.Color.White
        Me.LbResultTime38.Location = New System.Drawing.Point(132, 236)
        Me.LbResultTime38.Name = "LbResultTime38"
        Me.LbResultTime38.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime38.TabIndex = 574
        Me.LbResultTime38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime38.Visible = False
        '
        'TbResult38
        '
        Me.TbResult38.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult38.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult38.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult38.Location = New System.Drawing.Point(192, 236)
        Me.TbResult38.Name = "TbResult38"
        Me.TbResult38.ReadOnly = True
        Me.TbResult38.Size = New System.Drawing.Size(68, 13)
        Me.TbResult38.TabIndex = 575
        '
        'LbResultTime39
        '
        Me.LbResultTime39.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime39.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime39.ForeColor = System.Drawing.Color.White
        Me.LbResultTime39.Location = New System.Drawing.Point(262, 262)
        Me.LbResultTime39.Name = "LbResultTime39"
        Me.LbResultTime39.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime39.TabIndex = 576
        Me.LbResultTime39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime39.Visible = False
        '
        'TbResult39
        '
        Me.TbResult39.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult39.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult39.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult39.Location = New System.Drawing.Point(322, 262)
        Me.TbResult39.Name = "TbResult39"
        Me.TbResult39.ReadOnly = True
        Me.TbResult39.Size = New System.Drawing.Size(68, 13)
        Me.TbResult39.TabIndex = 577
        '
        'LbResultTime40
        '
        Me.LbResultTime40.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime40.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime40.ForeColor = System.Drawing.Color.White
        Me.LbResultTime40.Location = New System.Drawing.Point(392, 262)
        Me.LbResultTime40.Name = "LbResultTime40"
        Me.LbResultTime40.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime40.TabIndex = 578
        Me.LbResultTime40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime40.Visible = False
        '
        'TbResult40
        '
        Me.TbResult40.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult40.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult40.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult40.Location = New System.Drawing.Point(452, 262)
        Me.TbResult40.Name = "TbResult40"
        Me.TbResult40.ReadOnly = True
        Me.TbResult40.Size = New System.Drawing.Size(68, 13)
        Me.TbResult40.TabIndex = 579
        '
        'LbResultTime41
        '
        Me.LbResultTime41.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime41.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime41.ForeColor = System.Drawing.Color.White
        Me.LbResultTime41.Location = New System.Drawing.Point(2, 262)
        Me.LbResultTime41.Name = "LbResultTime41"
        Me.LbResultTime41.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime41.TabIndex = 580
        Me.LbResultTime41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime41.Visible = False
        '
        'TbResult41
        '
        Me.TbResult41.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult41.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult41.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult41.Location = New System.Drawing.Point(62, 262)
        Me.TbResult41.Name = "TbResult41"
        Me.TbResult41.ReadOnly = True
        Me.TbResult41.Size = New System.Drawing.Size(68, 13)
        Me.TbResult41.TabIndex = 581
        '
        'LbResultTime42
        '
        Me.LbResultTime42.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime42.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime42.ForeColor = System.Drawing.Color.White
        Me.LbResultTime42.Location = New System.Drawing.Point(132, 262)
        Me.LbResultTime42.Name = "LbResultTime42"
        Me.LbResultTime42.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime42.TabIndex = 582
        Me.LbResultTime42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime42.Visible = False
        '
        'TbResult42
        '
        Me.TbResult42.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult42.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult42.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult42.Location = New System.Drawing.Point(192, 262)
        Me.TbResult42.Name = "TbResult42"
        Me.TbResult42.ReadOnly = True
        Me.TbResult42.Size = New System.Drawing.Size(68, 13)
        Me.TbResult42.TabIndex = 583
        '
        'LbResultTime43
        '
        Me.LbResultTime43.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime43.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime43.ForeColor = System.Drawing.Color.White
        Me.LbResultTime43.Location = New System.Drawing.Point(262, 262)
        Me.LbResultTime43.Name = "LbResultTime43"
        Me.LbResultTime43.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime43.TabIndex = 584
        Me.LbResultTime43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime43.Visible = False
        '
        'TbResult43
        '
        Me.TbResult43.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult43.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult43.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult43.Location = New System.Drawing.Point(322, 262)
        Me.TbResult43.Name = "TbResult43"
        Me.TbResult43.ReadOnly = True
        Me.TbResult43.Size = New System.Drawing.Size(68, 13)
        Me.TbResult43.TabIndex = 585
        '
        'LbResultTime44
        '
        Me.LbResultTime44.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime44.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime44.ForeColor = System.Drawing.Color.White
        Me.LbResultTime44.Location = New System.Drawing.Point(392, 288)
        Me.LbResultTime44.Name = "LbResultTime44"
        Me.LbResultTime44.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime44.TabIndex = 586
        Me.LbResultTime44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime44.Visible = False
        '
        'TbResult44
        '
        Me.TbResult44.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult44.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult44.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult44.Location = New System.Drawing.Point(452, 288)
        Me.TbResult44.Name = "TbResult44"
        Me.TbResult44.ReadOnly = True
        Me.TbResult44.Size = New System.Drawing.Size(68, 13)
        Me.TbResult44.TabIndex = 587
        '
        'LbResultTime45
        '
        Me.LbResultTime45.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime45.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime45.ForeColor = System.Drawing.Color.White
        Me.LbResultTime45.Location = New System.Drawing.Point(2, 288)
        Me.LbResultTime45.Name = "LbResultTime45"
        Me.LbResultTime45.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime45.TabIndex = 588
        Me.LbResultTime45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime45.Visible = False
        '
        'TbResult45
        '
        Me.TbResult45.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult45.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult45.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult45.Location = New System.Drawing.Point(62, 288)
        Me.TbResult45.Name = "TbResult45"
        Me.TbResult45.ReadOnly = True
        Me.TbResult45.Size = New System.Drawing.Size(68, 13)
        Me.TbResult45.TabIndex = 589
        '
        'LbResultTime46
        '
        Me.LbResultTime46.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime46.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime46.ForeColor = System.Drawing.Color.White
        Me.LbResultTime46.Location = New System.Drawing.Point(132, 288)
        Me.LbResultTime46.Name = "LbResultTime46"
        Me.LbResultTime46.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime46.TabIndex = 590
        Me.LbResultTime46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime46.Visible = False
        '
        'TbResult46
        '
        Me.TbResult46.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult46.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult46.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult46.Location = New System.Drawing.Point(192, 288)
        Me.TbResult46.Name = "TbResult46"
        Me.TbResult46.ReadOnly = True
        Me.TbResult46.Size = New System.Drawing.Size(68, 13)
        Me.TbResult46.TabIndex = 591
        '
        'LbResultTime47
        '
        Me.LbResultTime47.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime47.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime47.ForeColor = System.Drawing.Color.White
        Me.LbResultTime47.Location = New System.Drawing.Point(262, 314)
        Me.LbResultTime47.Name = "LbResultTime47"
        Me.LbResultTime47.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime47.TabIndex = 592
        Me.LbResultTime47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime47.Visible = False
        '
        'TbResult47
        '
        Me.TbResult47.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult47.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult47.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult47.Location = New System.Drawing.Point(322, 314)
        Me.TbResult47.Name = "TbResult47"
        Me.TbResult47.ReadOnly = True
        Me.TbResult47.Size = New System.Drawing.Size(68, 13)
        Me.TbResult47.TabIndex = 593
        '
        'LbResultTime48
        '
        Me.LbResultTime48.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime48.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime48.ForeColor = System.Drawing.Color.White
        Me.LbResultTime48.Location = New System.Drawing.Point(392, 314)
        Me.LbResultTime48.Name = "LbResultTime48"
        Me.LbResultTime48.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime48.TabIndex = 594
        Me.LbResultTime48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime48.Visible = False
        '
        'TbResult48
        '
        Me.TbResult48.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult48.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult48.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult48.Location = New System.Drawing.Point(452, 314)
        Me.TbResult48.Name = "TbResult48"
        Me.TbResult48.ReadOnly = True
        Me.TbResult48.Size = New System.Drawing.Size(68, 13)
        Me.TbResult48.TabIndex = 595
        '
        'LbResultTime49
        '
        Me.LbResultTime49.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime49.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime49.ForeColor = System.Drawing.Color.White
        Me.LbResultTime49.Location = New System.Drawing.Point(2, 314)
        Me.LbResultTime49.Name = "LbResultTime49"
        Me.LbResultTime49.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime49.TabIndex = 596
        Me.LbResultTime49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime49.Visible = False
        '
        'TbResult49
        '
        Me.TbResult49.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult49.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult49.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult49.Location = New System.Drawing.Point(62, 314)
        Me.TbResult49.Name = "TbResult49"
        Me.TbResult49.ReadOnly = True
        Me.TbResult49.Size = New System.Drawing.Size(68, 13)
        Me.TbResult49.TabIndex = 597
        '
        'LbResultTime50
        '
        Me.LbResultTime50.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime50.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime50.ForeColor = System.Drawing.Color.White
        Me.LbResultTime50.Location = New System.Drawing.Point(132, 314)
        Me.LbResultTime50.Name = "LbResultTime50"
        Me.LbResultTime50.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime50.TabIndex = 598
        Me.LbResultTime50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime50.Visible = False
        '
        'TbResult50
        '
        Me.TbResult50.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult50.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult50.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult50.Location = New System.Drawing.Point(192, 314)
        Me.TbResult50.Name = "TbResult50"
        Me.TbResult50.ReadOnly = True
        Me.TbResult50.Size = New System.Drawing.Size(68, 13)
        Me.TbResult50.TabIndex = 599
        '
        'LbResultTime51
        '
        Me.LbResultTime51.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime51.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime51.ForeColor = System.Drawing.Color.White
        Me.LbResultTime51.Location = New System.Drawing.Point(262, 314)
        Me.LbResultTime51.Name = "LbResultTime51"
        Me.LbResultTime51.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime51.TabIndex = 600
        Me.LbResultTime51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime51.Visible = False
        '
        'TbResult51
        '
        Me.TbResult51.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult51.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult51.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult51.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult51.Location = New System.Drawing.Point(322, 314)
        Me.TbResult51.Name = "TbResult51"
        Me.TbResult51.ReadOnly = True
        Me.TbResult51.Size = New System.Drawing.Size(68, 13)
        Me.TbResult51.TabIndex = 601
        '
        'LbResultTime52
        '
        Me.LbResultTime52.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime52.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime52.ForeColor = System.Drawing.Color.White
        Me.LbResultTime52.Location = New System.Drawing.Point(392, 340)
        Me.LbResultTime52.Name = "LbResultTime52"
        Me.LbResultTime52.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime52.TabIndex = 602
        Me.LbResultTime52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime52.Visible = False
        '
        'TbResult52
        '
        Me.TbResult52.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult52.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult52.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult52.Location = New System.Drawing.Point(452, 340)
        Me.TbResult52.Name = "TbResult52"
        Me.TbResult52.ReadOnly = True
        Me.TbResult52.Size = New System.Drawing.Size(68, 13)
        Me.TbResult52.TabIndex = 603
        '
        'LbResultTime53
        '
        Me.LbResultTime53.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime53.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime53.ForeColor = System.Drawing.Color.White
        Me.LbResultTime53.Location = New System.Drawing.Point(2, 340)
        Me.LbResultTime53.Name = "LbResultTime53"
        Me.LbResultTime53.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime53.TabIndex = 604
        Me.LbResultTime53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime53.Visible = False
        '
        'TbResult53
        '
        Me.TbResult53.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult53.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult53.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult53.Location = New System.Drawing.Point(62, 340)
        Me.TbResult53.Name = "TbResult53"
        Me.TbResult53.ReadOnly = True
        Me.TbResult53.Size = New System.Drawing.Size(68, 13)
        Me.TbResult53.TabIndex = 605
        '
        'LbResultTime54
        '
        Me.LbResultTime54.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime54.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime54.ForeColor = System.Drawing.Color.White
        Me.LbResultTime54.Location = New System.Drawing.Point(132, 340)
        Me.LbResultTime54.Name = "LbResultTime54"
        Me.LbResultTime54.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime54.TabIndex = 606
        Me.LbResultTime54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime54.Visible = False
        '
        'TbResult54
        '
        Me.TbResult54.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult54.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult54.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult54.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult54.Location = New System.Drawing.Point(192, 340)
        Me.TbResult54.Name = "TbResult54"
        Me.TbResult54.ReadOnly = True
        Me.TbResult54.Size = New System.Drawing.Size(68, 13)
        Me.TbResult54.TabIndex = 607
        '
        'LbResultTime55
        '
        Me.LbResultTime55.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime55.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime55.ForeColor = System.Drawing.Color.White
        Me.LbResultTime55.Location = New System.Drawing.Point(262, 366)
        Me.LbResultTime55.Name = "LbResultTime55"
        Me.LbResultTime55.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime55.TabIndex = 608
        Me.LbResultTime55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime55.Visible = False
        '
        'TbResult55
        '
        Me.TbResult55.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult55.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult55.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult55.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult55.Location = New System.Drawing.Point(322, 366)
        Me.TbResult55.Name = "TbResult55"
        Me.TbResult55.ReadOnly = True
        Me.TbResult55.Size = New System.Drawing.Size(68, 13)
        Me.TbResult55.TabIndex = 609
        '
        'LbResultTime56
        '
        Me.LbResultTime56.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime56.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime56.ForeColor = System.Drawing.Color.White
        Me.LbResultTime56.Location = New System.Drawing.Point(392, 366)
        Me.LbResultTime56.Name = "LbResultTime56"
        Me.LbResultTime56.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime56.TabIndex = 610
        Me.LbResultTime56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime56.Visible = False
        '
        'TbResult56
        '
        Me.TbResult56.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult56.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult56.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult56.Location = New System.Drawing.Point(452, 366)
        Me.TbResult56.Name = "TbResult56"
        Me.TbResult56.ReadOnly = True
        Me.TbResult56.Size = New System.Drawing.Size(68, 13)
        Me.TbResult56.TabIndex = 611
        '
        'LbResultTime57
        '
        Me.LbResultTime57.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime57.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime57.ForeColor = System.Drawing.Color.White
        Me.LbResultTime57.Location = New System.Drawing.Point(2, 366)
        Me.LbResultTime57.Name = "LbResultTime57"
        Me.LbResultTime57.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime57.TabIndex = 612
        Me.LbResultTime57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime57.Visible = False
        '
        'TbResult57
        '
        Me.TbResult57.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult57.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult57.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult57.Location = New System.Drawing.Point(62, 366)
        Me.TbResult57.Name = "TbResult57"
        Me.TbResult57.ReadOnly = True
        Me.TbResult57.Size = New System.Drawing.Size(68, 13)
        Me.TbResult57.TabIndex = 613
        '
        'LbResultTime58
        '
        Me.LbResultTime58.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime58.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime58.ForeColor = System.Drawing.Color.White
        Me.LbResultTime58.Location = New System.Drawing.Point(132, 366)
        Me.LbResultTime58.Name = "LbResultTime58"
        Me.LbResultTime58.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime58.TabIndex = 614
        Me.LbResultTime58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime58.Visible = False
        '
        'TbResult58
        '
        Me.TbResult58.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult58.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult58.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult58.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult58.Location = New System.Drawing.Point(192, 366)
        Me.TbResult58.Name = "TbResult58"
        Me.TbResult58.ReadOnly = True
        Me.TbResult58.Size = New System.Drawing.Size(68, 13)
        Me.TbResult58.TabIndex = 615
        '
        'LbResultTime59
        '
        Me.LbResultTime59.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime59.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime59.ForeColor = System.Drawing.Color.White
        Me.LbResultTime59.Location = New System.Drawing.Point(262, 366)
        Me.LbResultTime59.Name = "LbResultTime59"
        Me.LbResultTime59.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime59.TabIndex = 616
        Me.LbResultTime59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime59.Visible = False
        '
        'TbResult59
        '
        Me.TbResult59.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult59.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult59.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult59.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult59.Location = New System.Drawing.Point(322, 366)
        Me.TbResult59.Name = "TbResult59"
        Me.TbResult59.ReadOnly = True
        Me.TbResult59.Size = New System.Drawing.Size(68, 13)
        Me.TbResult59.TabIndex = 617
        '
        'LbResultTime60
        '
        Me.LbResultTime60.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime60.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime60.ForeColor = System.Drawing.Color.White
        Me.LbResultTime60.Location = New System.Drawing.Point(392, 392)
        Me.LbResultTime60.Name = "LbResultTime60"
        Me.LbResultTime60.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime60.TabIndex = 618
        Me.LbResultTime60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime60.Visible = False
        '
        'TbResult60
        '
        Me.TbResult60.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult60.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult60.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult60.Location = New System.Drawing.Point(452, 392)
        Me.TbResult60.Name = "TbResult60"
        Me.TbResult60.ReadOnly = True
        Me.TbResult60.Size = New System.Drawing.Size(68, 13)
        Me.TbResult60.TabIndex = 619
        '
        'LbResultTime61
        '
        Me.LbResultTime61.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime61.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime61.ForeColor = System.Drawing.Color.White
        Me.LbResultTime61.Location = New System.Drawing.Point(2, 392)
        Me.LbResultTime61.Name = "LbResultTime61"
        Me.LbResultTime61.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime61.TabIndex = 620
        Me.LbResultTime61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime61.Visible = False
        '
        'TbResult61
        '
        Me.TbResult61.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult61.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult61.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult61.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult61.Location = New System.Drawing.Point(62, 392)
        Me.TbResult61.Name = "TbResult61"
        Me.TbResult61.ReadOnly = True
        Me.TbResult61.Size = New System.Drawing.Size(68, 13)
        Me.TbResult61.TabIndex = 621
        '
        'LbResultTime62
        '
        Me.LbResultTime62.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime62.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime62.ForeColor = System.Drawing.Color.White
        Me.LbResultTime62.Location = New System.Drawing.Point(132, 392)
        Me.LbResultTime62.Name = "LbResultTime62"
        Me.LbResultTime62.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime62.TabIndex = 622
        Me.LbResultTime62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime62.Visible = False
        '
        'TbResult62
        '
        Me.TbResult62.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult62.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult62.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult62.Location = New System.Drawing.Point(192, 392)
        Me.TbResult62.Name = "TbResult62"
        Me.TbResult62.ReadOnly = True
        Me.TbResult62.Size = New System.Drawing.Size(68, 13)
        Me.TbResult62.TabIndex = 623
        '
        'LbResultTime63
        '
        Me.LbResultTime63.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime63.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime63.ForeColor = System.Drawing.Color.White
        Me.LbResultTime63.Location = New System.Drawing.Point(262, 418)
        Me.LbResultTime63.Name = "LbResultTime63"
        Me.LbResultTime63.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime63.TabIndex = 624
        Me.LbResultTime63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime63.Visible = False
        '
        'TbResult63
        '
        Me.TbResult63.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult63.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult63.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult63.Location = New System.Drawing.Point(322, 418)
        Me.TbResult63.Name = "TbResult63"
        Me.TbResult63.ReadOnly = True
        Me.TbResult63.Size = New System.Drawing.Size(68, 13)
        Me.TbResult63.TabIndex = 625
        '
        'LbResultTime64
        '
        Me.LbResultTime64.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime64.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime64.ForeColor = System.Drawing.Color.White
        Me.LbResultTime64.Location = New System.Drawing.Point(392, 418)
        Me.LbResultTime64.Name = "LbResultTime64"
        Me.LbResultTime64.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime64.TabIndex = 626
        Me.LbResultTime64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime64.Visible = False
        '
        'TbResult64
        '
        Me.TbResult64.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult64.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult64.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult64.Location = New System.Drawing.Point(452, 418)
        Me.TbResult64.Name = "TbResult64"
        Me.TbResult64.ReadOnly = True
        Me.TbResult64.Size = New System.Drawing.Size(68, 13)
        Me.TbResult64.TabIndex = 627
        '
        'LbResultTime65
        '
        Me.LbResultTime65.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime65.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime65.ForeColor = System.Drawing.Color.White
        Me.LbResultTime65.Location = New System.Drawing.Point(2, 418)
        Me.LbResultTime65.Name = "LbResultTime65"
        Me.LbResultTime65.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime65.TabIndex = 628
        Me.LbResultTime65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime65.Visible = False
        '
        'TbResult65
        '
        Me.TbResult65.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult65.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult65.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult65.Location = New System.Drawing.Point(62, 418)
        Me.TbResult65.Name = "TbResult65"
        Me.TbResult65.ReadOnly = True
        Me.TbResult65.Size = New System.Drawing.Size(68, 13)
        Me.TbResult65.TabIndex = 629
        '
        'LbResultTime66
        '
        Me.LbResultTime66.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime66.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime66.ForeColor = System.Drawing.Color.White
        Me.LbResultTime66.Location = New System.Drawing.Point(132, 418)
        Me.LbResultTime66.Name = "LbResultTime66"
        Me.LbResultTime66.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime66.TabIndex = 630
        Me.LbResultTime66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime66.Visible = False
        '
        'TbResult66
        '
        Me.TbResult66.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult66.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult66.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult66.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult66.Location = New System.Drawing.Point(192, 418)
        Me.TbResult66.Name = "TbResult66"
        Me.TbResult66.ReadOnly = True
        Me.TbResult66.Size = New System.Drawing.Size(68, 13)
        Me.TbResult66.TabIndex = 631
        '
        'LbResultTime67
        '
        Me.LbResultTime67.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime67.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime67.ForeColor = System.Drawing.Color.White
        Me.LbResultTime67.Location = New System.Drawing.Point(262, 418)
        Me.LbResultTime67.Name = "LbResultTime67"
        Me.LbResultTime67.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime67.TabIndex = 632
        Me.LbResultTime67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime67.Visible = False
        '
        'TbResult67
        '
        Me.TbResult67.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult67.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult67.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult67.Location = New System.Drawing.Point(322, 418)
        Me.TbResult67.Name = "TbResult67"
        Me.TbResult67.ReadOnly = True
        Me.TbResult67.Size = New System.Drawing.Size(68, 13)
        Me.TbResult67.TabIndex = 633
        '
        'LbResultTime68
        '
        Me.LbResultTime68.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime68.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime68.ForeColor = System.Drawing.Color.White
        Me.LbResultTime68.Location = New System.Drawing.Point(392, 444)
        Me.LbResultTime68.Name = "LbResultTime68"
        Me.LbResultTime68.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime68.TabIndex = 634
        Me.LbResultTime68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime68.Visible = False
        '
        'TbResult68
        '
        Me.TbResult68.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult68.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult68.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult68.Location = New System.Drawing.Point(452, 444)
        Me.TbResult68.Name = "TbResult68"
        Me.TbResult68.ReadOnly = True
        Me.TbResult68.Size = New System.Drawing.Size(68, 13)
        Me.TbResult68.TabIndex = 635
        '
        'LbResultTime69
        '
        Me.LbResultTime69.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime69.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime69.ForeColor = System.Drawing.Color.White
        Me.LbResultTime69.Location = New System.Drawing.Point(2, 444)
        Me.LbResultTime69.Name = "LbResultTime69"
        Me.LbResultTime69.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime69.TabIndex = 636
        Me.LbResultTime69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime69.Visible = False
        '
        'TbResult69
        '
        Me.TbResult69.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult69.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult69.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult69.Location = New System.Drawing.Point(62, 444)
        Me.TbResult69.Name = "TbResult69"
        Me.TbResult69.ReadOnly = True
        Me.TbResult69.Size = New System.Drawing.Size(68, 13)
        Me.TbResult69.TabIndex = 637
        '
        'LbResultTime70
        '
        Me.LbResultTime70.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime70.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime70.ForeColor = System.Drawing.Color.White
        Me.LbResultTime70.Location = New System.Drawing.Point(132, 444)
        Me.LbResultTime70.Name = "LbResultTime70"
        Me.LbResultTime70.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime70.TabIndex = 638
        Me.LbResultTime70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime70.Visible = False
        '
        'TbResult70
        '
        Me.TbResult70.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult70.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult70.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult70.Location = New System.Drawing.Point(192, 444)
        Me.TbResult70.Name = "TbResult70"
        Me.TbResult70.ReadOnly = True
        Me.TbResult70.Size = New System.Drawing.Size(68, 13)
        Me.TbResult70.TabIndex = 639
        '
        'LbResultTime71
        '
        Me.LbResultTime71.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime71.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime71.ForeColor = System.Drawing.Color.White
        Me.LbResultTime71.Location = New System.Drawing.Point(262, 470)
        Me.LbResultTime71.Name = "LbResultTime71"
        Me.LbResultTime71.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime71.TabIndex = 640
        Me.LbResultTime71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime71.Visible = False
        '
        'TbResult71
        '
        Me.TbResult71.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult71.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult71.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult71.Location = New System.Drawing.Point(322, 470)
        Me.TbResult71.Name = "TbResult71"
        Me.TbResult71.ReadOnly = True
        Me.TbResult71.Size = New System.Drawing.Size(68, 13)
        Me.TbResult71.TabIndex = 641
        '
        'LbResultTime72
        '
        Me.LbResultTime72.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime72.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime72.ForeColor = System.Drawing.Color.White
        Me.LbResultTime72.Location = New System.Drawing.Point(392, 470)
        Me.LbResultTime72.Name = "LbResultTime72"
        Me.LbResultTime72.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime72.TabIndex = 642
        Me.LbResultTime72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime72.Visible = False
        '
        'TbResult72
        '
        Me.TbResult72.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult72.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult72.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult72.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult72.Location = New System.Drawing.Point(452, 470)
        Me.TbResult72.Name = "TbResult72"
        Me.TbResult72.ReadOnly = True
        Me.TbResult72.Size = New System.Drawing.Size(68, 13)
        Me.TbResult72.TabIndex = 643
        '
        'LbResultTime73
        '
        Me.LbResultTime73.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime73.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime73.ForeColor = System.Drawing.Color.White
        Me.LbResultTime73.Location = New System.Drawing.Point(2, 470)
        Me.LbResultTime73.Name = "LbResultTime73"
        Me.LbResultTime73.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime73.TabIndex = 644
        Me.LbResultTime73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime73.Visible = False
        '
        'TbResult73
        '
        Me.TbResult73.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult73.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult73.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult73.Location = New System.Drawing.Point(62, 470)
        Me.TbResult73.Name = "TbResult73"
        Me.TbResult73.ReadOnly = True
        Me.TbResult73.Size = New System.Drawing.Size(68, 13)
        Me.TbResult73.TabIndex = 645
        '
        'LbResultTime74
        '
        Me.LbResultTime74.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime74.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime74.ForeColor = System.Drawing.Color.White
        Me.LbResultTime74.Location = New System.Drawing.Point(132, 470)
        Me.LbResultTime74.Name = "LbResultTime74"
        Me.LbResultTime74.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime74.TabIndex = 646
        Me.LbResultTime74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime74.Visible = False
        '
        'TbResult74
        '
        Me.TbResult74.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult74.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult74.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult74.Location = New System.Drawing.Point(192, 470)
        Me.TbResult74.Name = "TbResult74"
        Me.TbResult74.ReadOnly = True
        Me.TbResult74.Size = New System.Drawing.Size(68, 13)
        Me.TbResult74.TabIndex = 647
        '
        'LbResultTime75
        '
        Me.LbResultTime75.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime75.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime75.ForeColor = System.Drawing.Color.White
        Me.LbResultTime75.Location = New System.Drawing.Point(262, 470)
        Me.LbResultTime75.Name = "LbResultTime75"
        Me.LbResultTime75.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime75.TabIndex = 648
        Me.LbResultTime75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime75.Visible = False
        '
        'TbResult75
        '
        Me.TbResult75.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult75.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult75.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult75.Location = New System.Drawing.Point(322, 470)
        Me.TbResult75.Name = "TbResult75"
        Me.TbResult75.ReadOnly = True
        Me.TbResult75.Size = New System.Drawing.Size(68, 13)
        Me.TbResult75.TabIndex = 649
        '
        'LbResultTime76
        '
        Me.LbResultTime76.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime76.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime76.ForeColor = System.Drawing.Color.White
        Me.LbResultTime76.Location = New System.Drawing.Point(392, 496)
        Me.LbResultTime76.Name = "LbResultTime76"
        Me.LbResultTime76.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime76.TabIndex = 650
        Me.LbResultTime76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime76.Visible = False
        '
        'TbResult76
        '
        Me.TbResult76.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult76.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult76.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult76.Location = New System.Drawing.Point(452, 496)
        Me.TbResult76.Name = "TbResult76"
        Me.TbResult76.ReadOnly = True
        Me.TbResult76.Size = New System.Drawing.Size(68, 13)
        Me.TbResult76.TabIndex = 651
        '
        'LbResultTime77
        '
        Me.LbResultTime77.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime77.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime77.ForeColor = System.Drawing.Color.White
        Me.LbResultTime77.Location = New System.Drawing.Point(2, 496)
        Me.LbResultTime77.Name = "LbResultTime77"
        Me.LbResultTime77.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime77.TabIndex = 652
        Me.LbResultTime77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime77.Visible = False
        '
        'TbResult77
        '
        Me.TbResult77.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult77.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult77.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult77.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult77.Location = New System.Drawing.Point(62, 496)
        Me.TbResult77.Name = "TbResult77"
        Me.TbResult77.ReadOnly = True
        Me.TbResult77.Size = New System.Drawing.Size(68, 13)
        Me.TbResult77.TabIndex = 653
        '
        'LbResultTime78
        '
        Me.LbResultTime78.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime78.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime78.ForeColor = System.Drawing.Color.White
        Me.LbResultTime78.Location = New System.Drawing.Point(132, 496)
        Me.LbResultTime78.Name = "LbResultTime78"
        Me.LbResultTime78.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime78.TabIndex = 654
        Me.LbResultTime78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime78.Visible = False
        '
        'TbResult78
        '
        Me.TbResult78.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult78.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult78.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult78.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult78.Location = New System.Drawing.Point(192, 496)
        Me.TbResult78.Name = "TbResult78"
        Me.TbResult78.ReadOnly = True
        Me.TbResult78.Size = New System.Drawing.Size(68, 13)
        Me.TbResult78.TabIndex = 655
        '
        'LbResultTime79
        '
        Me.LbResultTime79.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime79.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime79.ForeColor = System.Drawing.Color.White
        Me.LbResultTime79.Location = New System.Drawing.Point(262, 522)
        Me.LbResultTime79.Name = "LbResultTime79"
        Me.LbResultTime79.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime79.TabIndex = 656
        Me.LbResultTime79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime79.Visible = False
        '
        'TbResult79
        '
        Me.TbResult79.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult79.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult79.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult79.Location = New System.Drawing.Point(322, 522)
        Me.TbResult79.Name = "TbResult79"
        Me.TbResult79.ReadOnly = True
        Me.TbResult79.Size = New System.Drawing.Size(68, 13)
        Me.TbResult79.TabIndex = 657
        '
        'LbResultTime80
        '
        Me.LbResultTime80.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime80.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime80.ForeColor = System.Drawing.Color.White
        Me.LbResultTime80.Location = New System.Drawing.Point(392, 522)
        Me.LbResultTime80.Name = "LbResultTime80"
        Me.LbResultTime80.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime80.TabIndex = 658
        Me.LbResultTime80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime80.Visible = False
        '
        'TbResult80
        '
        Me.TbResult80.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult80.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult80.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult80.Location = New System.Drawing.Point(452, 522)
        Me.TbResult80.Name = "TbResult80"
        Me.TbResult80.ReadOnly = True
        Me.TbResult80.Size = New System.Drawing.Size(68, 13)
        Me.TbResult80.TabIndex = 659
        '
        'LbResultTime81
        '
        Me.LbResultTime81.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime81.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime81.ForeColor = System.Drawing.Color.White
        Me.LbResultTime81.Location = New System.Drawing.Point(2, 522)
        Me.LbResultTime81.Name = "LbResultTime81"
        Me.LbResultTime81.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime81.TabIndex = 660
        Me.LbResultTime81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime81.Visible = False
        '
        'TbResult81
        '
        Me.TbResult81.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult81.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult81.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult81.Location = New System.Drawing.Point(62, 522)
        Me.TbResult81.Name = "TbResult81"
        Me.TbResult81.ReadOnly = True
        Me.TbResult81.Size = New System.Drawing.Size(68, 13)
        Me.TbResult81.TabIndex = 661
        '
        'LbResultTime82
        '
        Me.LbResultTime82.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime82.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime82.ForeColor = System.Drawing.Color.White
        Me.LbResultTime82.Location = New System.Drawing.Point(132, 522)
        Me.LbResultTime82.Name = "LbResultTime82"
        Me.LbResultTime82.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime82.TabIndex = 662
        Me.LbResultTime82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime82.Visible = False
        '
        'TbResult82
        '
        Me.TbResult82.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult82.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult82.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult82.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult82.Location = New System.Drawing.Point(192, 522)
        Me.TbResult82.Name = "TbResult82"
        Me.TbResult82.ReadOnly = True
        Me.TbResult82.Size = New System.Drawing.Size(68, 13)
        Me.TbResult82.TabIndex = 663
        '
        'LbResultTime83
        '
        Me.LbResultTime83.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime83.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime83.ForeColor = System.Drawing.Color.White
        Me.LbResultTime83.Location = New System.Drawing.Point(262, 522)
        Me.LbResultTime83.Name = "LbResultTime83"
        Me.LbResultTime83.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime83.TabIndex = 664
        Me.LbResultTime83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime83.Visible = False
        '
        'TbResult83
        '
        Me.TbResult83.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult83.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult83.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult83.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult83.Location = New System.Drawing.Point(322, 522)
        Me.TbResult83.Name = "TbResult83"
        Me.TbResult83.ReadOnly = True
        Me.TbResult83.Size = New System.Drawing.Size(68, 13)
        Me.TbResult83.TabIndex = 665
        '
        'LbResultTime84
        '
        Me.LbResultTime84.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime84.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime84.ForeColor = System.Drawing.Color.White
        Me.LbResultTime84.Location = New System.Drawing.Point(392, 548)
        Me.LbResultTime84.Name = "LbResultTime84"
        Me.LbResultTime84.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime84.TabIndex = 666
        Me.LbResultTime84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime84.Visible = False
        '
        'TbResult84
        '
        Me.TbResult84.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult84.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult84.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult84.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult84.Location = New System.Drawing.Point(452, 548)
        Me.TbResult84.Name = "TbResult84"
        Me.TbResult84.ReadOnly = True
        Me.TbResult84.Size = New System.Drawing.Size(68, 13)
        Me.TbResult84.TabIndex = 667
        '
        'LbResultTime85
        '
        Me.LbResultTime85.BackColor = System.Drawing.Color.DarkRed
    End Sub
End Class
