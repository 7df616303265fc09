Partial Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Lb65.ForeColor = System.Drawing.Color.Black
        Me.Lb65.Location = New System.Drawing.Point(909, 380)
        Me.Lb65.Name = "Lb65"
        Me.Lb65.Size = New System.Drawing.Size(68, 20)
        Me.Lb65.TabIndex = 430
        Me.Lb65.Text = "NR65"
        Me.Lb65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb66
        '
        Me.Lb66.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb66.ForeColor = System.Drawing.Color.Black
        Me.Lb66.Location = New System.Drawing.Point(983, 380)
        Me.Lb66.Name = "Lb66"
        Me.Lb66.Size = New System.Drawing.Size(68, 20)
        Me.Lb66.TabIndex = 432
        Me.Lb66.Text = "NR66"
        Me.Lb66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb67
        '
        Me.Lb67.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb67.ForeColor = System.Drawing.Color.Black
        Me.Lb67.Location = New System.Drawing.Point(1057, 380)
        Me.Lb67.Name = "Lb67"
        Me.Lb67.Size = New System.Drawing.Size(68, 20)
        Me.Lb67.TabIndex = 434
        Me.Lb67.Text = "NR67"
        Me.Lb67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb68
        '
        Me.Lb68.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb68.ForeColor = System.Drawing.Color.Black
        Me.Lb68.Location = New System.Drawing.Point(1131, 380)
        Me.Lb68.Name = "Lb68"
        Me.Lb68.Size = New System.Drawing.Size(68, 20)
        Me.Lb68.TabIndex = 436
        Me.Lb68.Text = "NR68"
        Me.Lb68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb69
        '
        Me.Lb69.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb69.ForeColor = System.Drawing.Color.Black
        Me.Lb69.Location = New System.Drawing.Point(1205, 380)
        Me.Lb69.Name = "Lb69"
        Me.Lb69.Size = New System.Drawing.Size(68, 20)
        Me.Lb69.TabIndex = 438
        Me.Lb69.Text = "NR69"
        Me.Lb69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb70
        '
        Me.Lb70.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb70.ForeColor = System.Drawing.Color.Black
        Me.Lb70.Location = New System.Drawing.Point(539, 432)
        Me.Lb70.Name = "Lb70"
        Me.Lb70.Size = New System.Drawing.Size(68, 20)
        Me.Lb70.TabIndex = 440
        Me.Lb70.Text = "NR70"
        Me.Lb70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb71
        '
        Me.Lb71.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb71.ForeColor = System.Drawing.Color.Black
        Me.Lb71.Location = New System.Drawing.Point(613, 432)
        Me.Lb71.Name = "Lb71"
        Me.Lb71.Size = New System.Drawing.Size(68, 20)
        Me.Lb71.TabIndex = 442
        Me.Lb71.Text = "NR71"
        Me.Lb71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb72
        '
        Me.Lb72.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb72.ForeColor = System.Drawing.Color.Black
        Me.Lb72.Location = New System.Drawing.Point(687, 432)
        Me.Lb72.Name = "Lb72"
        Me.Lb72.Size = New System.Drawing.Size(68, 20)
        Me.Lb72.TabIndex = 444
        Me.Lb72.Text = "NR72"
        Me.Lb72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb73
        '
        Me.Lb73.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb73.ForeColor = System.Drawing.Color.Black
        Me.Lb73.Location = New System.Drawing.Point(761, 432)
        Me.Lb73.Name = "Lb73"
        Me.Lb73.Size = New System.Drawing.Size(68, 20)
        Me.Lb73.TabIndex = 446
        Me.Lb73.Text = "NR73"
        Me.Lb73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb74
        '
        Me.Lb74.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb74.ForeColor = System.Drawing.Color.Black
        Me.Lb74.Location = New System.Drawing.Point(835, 432)
        Me.Lb74.Name = "Lb74"
        Me.Lb74.Size = New System.Drawing.Size(68, 20)
        Me.Lb74.TabIndex = 448
        Me.Lb74.Text = "NR74"
        Me.Lb74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb75
        '
        Me.Lb75.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb75.ForeColor = System.Drawing.Color.Black
        Me.Lb75.Location = New System.Drawing.Point(909, 432)
        Me.Lb75.Name = "Lb75"
        Me.Lb75.Size = New System.Drawing.Size(68, 20)
        Me.Lb75.TabIndex = 450
        Me.Lb75.Text = "NR75"
        Me.Lb75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb76
        '
        Me.Lb76.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb76.ForeColor = System.Drawing.Color.Black
        Me.Lb76.Location = New System.Drawing.Point(983, 432)
        Me.Lb76.Name = "Lb76"
        Me.Lb76.Size = New System.Drawing.Size(68, 20)
        Me.Lb76.TabIndex = 452
        Me.Lb76.Text = "NR76"
        Me.Lb76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb77
        '
        Me.Lb77.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb77.ForeColor = System.Drawing.Color.Black
        Me.Lb77.Location = New System.Drawing.Point(1057, 432)
        Me.Lb77.Name = "Lb77"
        Me.Lb77.Size = New System.Drawing.Size(68, 20)
        Me.Lb77.TabIndex = 454
        Me.Lb77.Text = "NR77"
        Me.Lb77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb78
        '
        Me.Lb78.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb78.ForeColor = System.Drawing.Color.Black
        Me.Lb78.Location = New System.Drawing.Point(1131, 432)
        Me.Lb78.Name = "Lb78"
        Me.Lb78.Size = New System.Drawing.Size(68, 20)
        Me.Lb78.TabIndex = 456
        Me.Lb78.Text = "NR78"
        Me.Lb78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb79
        '
        Me.Lb79.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb79.ForeColor = System.Drawing.Color.Black
        Me.Lb79.Location = New System.Drawing.Point(1205, 432)
        Me.Lb79.Name = "Lb79"
        Me.Lb79.Size = New System.Drawing.Size(68, 20)
        Me.Lb79.TabIndex = 458
        Me.Lb79.Text = "NR79"
        Me.Lb79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb80
        '
        Me.Lb80.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb80.ForeColor = System.Drawing.Color.Black
        Me.Lb80.Location = New System.Drawing.Point(539, 484)
        Me.Lb80.Name = "Lb80"
        Me.Lb80.Size = New System.Drawing.Size(68, 20)
        Me.Lb80.TabIndex = 460
        Me.Lb80.Text = "NR80"
        Me.Lb80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb81
        '
        Me.Lb81.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb81.ForeColor = System.Drawing.Color.Black
        Me.Lb81.Location = New System.Drawing.Point(613, 484)
        Me.Lb81.Name = "Lb81"
        Me.Lb81.Size = New System.Drawing.Size(68, 20)
        Me.Lb81.TabIndex = 462
        Me.Lb81.Text = "NR81"
        Me.Lb81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb82
        '
        Me.Lb82.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb82.ForeColor = System.Drawing.Color.Black
        Me.Lb82.Location = New System.Drawing.Point(687, 484)
        Me.Lb82.Name = "Lb82"
        Me.Lb82.Size = New System.Drawing.Size(68, 20)
        Me.Lb82.TabIndex = 464
        Me.Lb82.Text = "NR82"
        Me.Lb82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb83
        '
        Me.Lb83.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb83.ForeColor = System.Drawing.Color.Black
        Me.Lb83.Location = New System.Drawing.Point(761, 484)
        Me.Lb83.Name = "Lb83"
        Me.Lb83.Size = New System.Drawing.Size(68, 20)
        Me.Lb83.TabIndex = 466
        Me.Lb83.Text = "NR83"
        Me.Lb83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb84
        '
        Me.Lb84.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb84.ForeColor = System.Drawing.Color.Black
        Me.Lb84.Location = New System.Drawing.Point(835, 484)
        Me.Lb84.Name = "Lb84"
        Me.Lb84.Size = New System.Drawing.Size(68, 20)
        Me.Lb84.TabIndex = 468
        Me.Lb84.Text = "NR84"
        Me.Lb84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb85
        '
        Me.Lb85.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb85.ForeColor = System.Drawing.Color.Black
        Me.Lb85.Location = New System.Drawing.Point(909, 484)
        Me.Lb85.Name = "Lb85"
        Me.Lb85.Size = New System.Drawing.Size(68, 20)
        Me.Lb85.TabIndex = 470
        Me.Lb85.Text = "NR85"
        Me.Lb85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb86
        '
        Me.Lb86.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb86.ForeColor = System.Drawing.Color.Black
        Me.Lb86.Location = New System.Drawing.Point(983, 484)
        Me.Lb86.Name = "Lb86"
        Me.Lb86.Size = New System.Drawing.Size(68, 20)
        Me.Lb86.TabIndex = 472
        Me.Lb86.Text = "NR86"
        Me.Lb86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb87
        '
        Me.Lb87.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb87.ForeColor = System.Drawing.Color.Black
        Me.Lb87.Location = New System.Drawing.Point(1057, 484)
        Me.Lb87.Name = "Lb87"
        Me.Lb87.Size = New System.Drawing.Size(68, 20)
        Me.Lb87.TabIndex = 474
        Me.Lb87.Text = "NR87"
        Me.Lb87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb88
        '
        Me.Lb88.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb88.ForeColor = System.Drawing.Color.Black
        Me.Lb88.Location = New System.Drawing.Point(1131, 484)
        Me.Lb88.Name = "Lb88"
        Me.Lb88.Size = New System.Drawing.Size(68, 20)
        Me.Lb88.TabIndex = 476
        Me.Lb88.Text = "NR88"
        Me.Lb88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb89
        '
        Me.Lb89.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb89.ForeColor = System.Drawing.Color.Black
        Me.Lb89.Location = New System.Drawing.Point(1205, 484)
        Me.Lb89.Name = "Lb89"
        Me.Lb89.Size = New System.Drawing.Size(68, 20)
        Me.Lb89.TabIndex = 478
        Me.Lb89.Text = "NR89"
        Me.Lb89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb90
        '
        Me.Lb90.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb90.ForeColor = System.Drawing.Color.Black
        Me.Lb90.Location = New System.Drawing.Point(539, 536)
        Me.Lb90.Name = "Lb90"
        Me.Lb90.Size = New System.Drawing.Size(68, 20)
        Me.Lb90.TabIndex = 480
        Me.Lb90.Text = "NR90"
        Me.Lb90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb91
        '
        Me.Lb91.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb91.ForeColor = System.Drawing.Color.Black
        Me.Lb91.Location = New System.Drawing.Point(613, 536)
        Me.Lb91.Name = "Lb91"
        Me.Lb91.Size = New System.Drawing.Size(68, 20)
        Me.Lb91.TabIndex = 482
        Me.Lb91.Text = "NR91"
        Me.Lb91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb92
        '
        Me.Lb92.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb92.ForeColor = System.Drawing.Color.Black
        Me.Lb92.Location = New System.Drawing.Point(687, 536)
        Me.Lb92.Name = "Lb92"
        Me.Lb92.Size = New System.Drawing.Size(68, 20)
        Me.Lb92.TabIndex = 484
        Me.Lb92.Text = "NR92"
        Me.Lb92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb93
        '
        Me.Lb93.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb93.ForeColor = System.Drawing.Color.Black
        Me.Lb93.Location = New System.Drawing.Point(761, 536)
        Me.Lb93.Name = "Lb93"
        Me.Lb93.Size = New System.Drawing.Size(68, 20)
        Me.Lb93.TabIndex = 486
        Me.Lb93.Text = "NR93"
        Me.Lb93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb94
        '
        Me.Lb94.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb94.ForeColor = System.Drawing.Color.Black
        Me.Lb94.Location = New System.Drawing.Point(835, 536)
        Me.Lb94.Name = "Lb94"
        Me.Lb94.Size = New System.Drawing.Size(68, 20)
        Me.Lb94.TabIndex = 488
        Me.Lb94.Text = "NR94"
        Me.Lb94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb95
        '
        Me.Lb95.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb95.ForeColor = System.Drawing.Color.Black
        Me.Lb95.Location = New System.Drawing.Point(909, 536)
        Me.Lb95.Name = "Lb95"
        Me.Lb95.Size = New System.Drawing.Size(68, 20)
        Me.Lb95.TabIndex = 490
        Me.Lb95.Text = "NR95"
        Me.Lb95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb96
        '
        Me.Lb96.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb96.ForeColor = System.Drawing.Color.Black
        Me.Lb96.Location = New System.Drawing.Point(983, 536)
        Me.Lb96.Name = "Lb96"
        Me.Lb96.Size = New System.Drawing.Size(68, 20)
        Me.Lb96.TabIndex = 492
        Me.Lb96.Text = "NR96"
        Me.Lb96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb97
        '
        Me.Lb97.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb97.ForeColor = System.Drawing.Color.Black
        Me.Lb97.Location = New System.Drawing.Point(1057, 536)
        Me.Lb97.Name = "Lb97"
        Me.Lb97.Size = New System.Drawing.Size(68, 20)
        Me.Lb97.TabIndex = 494
        Me.Lb97.Text = "NR97"
        Me.Lb97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb98
        '
        Me.Lb98.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb98.ForeColor = System.Drawing.Color.Black
        Me.Lb98.Location = New System.Drawing.Point(1131, 536)
        Me.Lb98.Name = "Lb98"
        Me.Lb98.Size = New System.Drawing.Size(68, 20)
        Me.Lb98.TabIndex = 496
        Me.Lb98.Text = "NR98"
        Me.Lb98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb99
        '
        Me.Lb99.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb99.ForeColor = System.Drawing.Color.Black
        Me.Lb99.Location = New System.Drawing.Point(1205, 536)
        Me.Lb99.Name = "Lb99"
        Me.Lb99.Size = New System.Drawing.Size(68, 20)
        Me.Lb99.TabIndex = 498
        Me.Lb99.Text = "NR99"
        Me.Lb99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb0009
        '
        Me.Lb0009.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb0009.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb0009.ForeColor = System.Drawing.Color.Black
        Me.Lb0009.Location = New System.Drawing.Point(1279, 68)
        Me.Lb0009.Name = "Lb0009"
        Me.Lb0009.Size = New System.Drawing.Size(68, 20)
        Me.Lb0009.TabIndex = 500
        Me.Lb0009.Text = "ALL A"
        Me.Lb0009.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb1019
        '
        Me.Lb1019.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb1019.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb1019.ForeColor = System.Drawing.Color.Black
        Me.Lb1019.Location = New System.Drawing.Point(1279, 120)
        Me.Lb1019.Name = "Lb1019"
        Me.Lb1019.Size = New System.Drawing.Size(68, 20)
        Me.Lb1019.TabIndex = 502
        Me.Lb1019.Text = "ALL A"
        Me.Lb1019.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb2029
        '
        Me.Lb2029.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb2029.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb2029.ForeColor = System.Drawing.Color.Black
        Me.Lb2029.Location = New System.Drawing.Point(1279, 172)
        Me.Lb2029.Name = "Lb2029"
        Me.Lb2029.Size = New System.Drawing.Size(68, 20)
        Me.Lb2029.TabIndex = 504
        Me.Lb2029.Text = "ALL A"
        Me.Lb2029.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb3039
        '
        Me.Lb3039.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb3039.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb3039.ForeColor = System.Drawing.Color.Black
        Me.Lb3039.Location = New System.Drawing.Point(1279, 224)
        Me.Lb3039.Name = "Lb3039"
        Me.Lb3039.Size = New System.Drawing.Size(68, 20)
        Me.Lb3039.TabIndex = 506
        Me.Lb3039.Text = "ALL A"
        Me.Lb3039.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb4049
        '
        Me.Lb4049.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb4049.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb4049.ForeColor = System.Drawing.Color.Black
        Me.Lb4049.Location = New System.Drawing.Point(1279, 276)
        Me.Lb4049.Name = "Lb4049"
        Me.Lb4049.Size = New System.Drawing.Size(68, 20)
        Me.Lb4049.TabIndex = 508
        Me.Lb4049.Text = "ALL A"
        Me.Lb4049.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb5059
        '
        Me.Lb5059.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb5059.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb5059.ForeColor = System.Drawing.Color.Black
        Me.Lb5059.Location = New System.Drawing.Point(1279, 328)
        Me.Lb5059.Name = "Lb5059"
        Me.Lb5059.Size = New System.Drawing.Size(68, 20)
        Me.Lb5059.TabIndex = 510
        Me.Lb5059.Text = "ALL A"
        Me.Lb5059.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb6069
        '
        Me.Lb6069.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb6069.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb6069.ForeColor = System.Drawing.Color.Black
        Me.Lb6069.Location = New System.Drawing.Point(1279, 380)
        Me.Lb6069.Name = "Lb6069"
        Me.Lb6069.Size = New System.Drawing.Size(68, 20)
        Me.Lb6069.TabIndex = 512
        Me.Lb6069.Text = "ALL A"
        Me.Lb6069.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb7079
        '
        Me.Lb7079.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb7079.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb7079.ForeColor = System.Drawing.Color.Black
        Me.Lb7079.Location = New System.Drawing.Point(1279, 432)
        Me.Lb7079.Name = "Lb7079"
        Me.Lb7079.Size = New System.Drawing.Size(68, 20)
        Me.Lb7079.TabIndex = 514
        Me.Lb7079.Text = "ALL A"
        Me.Lb7079.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb8089
        '
        Me.Lb8089.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb8089.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb8089.ForeColor = System.Drawing.Color.Black
        Me.Lb8089.Location = New System.Drawing.Point(1279, 484)
        Me.Lb8089.Name = "Lb8089"
        Me.Lb8089.Size = New System.Drawing.Size(68, 20)
        Me.Lb8089.TabIndex = 516
        Me.Lb8089.Text = "ALL A"
        Me.Lb8089.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb9099
        '
        Me.Lb9099.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb9099.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb9099.ForeColor = System.Drawing.Color.Black
        Me.Lb9099.Location = New System.Drawing.Point(1279, 536)
        Me.Lb9099.Name = "Lb9099"
        Me.Lb9099.Size = New System.Drawing.Size(68, 20)
        Me.Lb9099.TabIndex = 518
        Me.Lb9099.Text = "ALL A"
        Me.Lb9099.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllBLabel
        '
        Me.LbAllBLabel.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllBLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllBLabel.ForeColor = System.Drawing.Color.Black
        Me.LbAllBLabel.Location = New System.Drawing.Point(539, 588)
        Me.LbAllBLabel.Name = "LbAllBLabel"
        Me.LbAllBLabel.Size = New System.Drawing.Size(68, 20)
        Me.LbAllBLabel.TabIndex = 520
        Me.LbAllBLabel.Text = "ALL B"
        Me.LbAllBLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllB1
        '
        Me.LbAllB1.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllB1.ForeColor = System.Drawing.Color.Black
        Me.LbAllB1.Location = New System.Drawing.Point(613, 588)
        Me.LbAllB1.Name = "LbAllB1"
        Me.LbAllB1.Size = New System.Drawing.Size(68, 20)
        Me.LbAllB1.TabIndex = 5201
        Me.LbAllB1.Text = "ALL B"
        Me.LbAllB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllB2
        '
        Me.LbAllB2.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllB2.ForeColor = System.Drawing.Color.Black
        Me.LbAllB2.Location = New System.Drawing.Point(687, 588)
        Me.LbAllB2.Name = "LbAllB2"
        Me.LbAllB2.Size = New System.Drawing.Size(68, 20)
        Me.LbAllB2.TabIndex = 5202
        Me.LbAllB2.Text = "ALL B"
        Me.LbAllB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllB3
        '
        Me.LbAllB3.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllB3.ForeColor = System.Drawing.Color.Black
        Me.LbAllB3.Location = New System.Drawing.Point(761, 588)
        Me.LbAllB3.Name = "LbAllB3"
        Me.LbAllB3.Size = New System.Drawing.Size(68, 20)
        Me.LbAllB3.TabIndex = 5203
        Me.LbAllB3.Text = "ALL B"
        Me.LbAllB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllB4
        '
        Me.LbAllB4.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllB4.ForeColor = System.Drawing.Color.Black
        Me.LbAllB4.Location = New System.Drawing.Point(835, 588)
        Me.LbAllB4.Name = "LbAllB4"
        Me.LbAllB4.Size = New System.Drawing.Size(68, 20)
        Me.LbAllB4.TabIndex = 5204
        Me.LbAllB4.Text = "ALL B"
        Me.LbAllB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllB5
        '
        Me.LbAllB5.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllB5.ForeColor = System.Drawing.Color.Black
        Me.LbAllB5.Location = New System.Drawing.Point(909, 588)
        Me.LbAllB5.Name = "LbAllB5"
        Me.LbAllB5.Size = New System.Drawing.Size(68, 20)
        Me.LbAllB5.TabIndex = 5205
        Me.LbAllB5.Text = "ALL B"
        Me.LbAllB5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllB6
        '
        Me.LbAllB6.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllB6.ForeColor = System.Drawing.Color.Black
        Me.LbAllB6.Location = New System.Drawing.Point(983, 588)
        Me.LbAllB6.Name = "LbAllB6"
        Me.LbAllB6.Size = New System.Drawing.Size(68, 20)
        Me.LbAllB6.TabIndex = 5206
        Me.LbAllB6.Text = "ALL B"
        Me.LbAllB6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllB7
        '
        Me.LbAllB7.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllB7.ForeColor = System.Drawing.Color.Black
        Me.LbAllB7.Location = New System.Drawing.Point(1057, 588)
        Me.LbAllB7.Name = "LbAllB7"
        Me.LbAllB7.Size = New System.Drawing.Size(68, 20)
        Me.LbAllB7.TabIndex = 5207
        Me.LbAllB7.Text = "ALL B"
        Me.LbAllB7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllB8
        '
        Me.LbAllB8.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllB8.ForeColor = System.Drawing.Color.Black
        Me.LbAllB8.Location = New System.Drawing.Point(1131, 588)
        Me.LbAllB8.Name = "LbAllB8"
        Me.LbAllB8.Size = New System.Drawing.Size(68, 20)
        Me.LbAllB8.TabIndex = 5208
        Me.LbAllB8.Text = "ALL B"
        Me.LbAllB8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllB9
        '
        Me.LbAllB9.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllB9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllB9.ForeColor = System.Drawing.Color.Black
        Me.LbAllB9.Location = New System.Drawing.Point(1205, 588)
        Me.LbAllB9.Name = "LbAllB9"
        Me.LbAllB9.Size = New System.Drawing.Size(68, 20)
        Me.LbAllB9.TabIndex = 5209
        Me.LbAllB9.Text = "ALL B"
        Me.LbAllB9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllCLabel
        '
        Me.LbAllCLabel.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllCLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllCLabel.ForeColor = System.Drawing.Color.Black
        Me.LbAllCLabel.Location = New System.Drawing.Point(539, 640)
        Me.LbAllCLabel.Name = "LbAllCLabel"
        Me.LbAllCLabel.Size = New System.Drawing.Size(68, 20)
        Me.LbAllCLabel.TabIndex = 531
        Me.LbAllCLabel.Text = "ALL C"
        Me.LbAllCLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllC1
        '
        Me.LbAllC1.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllC1.ForeColor = System.Drawing.Color.Black
        Me.LbAllC1.Location = New System.Drawing.Point(613, 640)
        Me.LbAllC1.Name = "LbAllC1"
        Me.LbAllC1.Size = New System.Drawing.Size(68, 20)
        Me.LbAllC1.TabIndex = 5311
        Me.LbAllC1.Text = "ALL C"
        Me.LbAllC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllC2
        '
        Me.LbAllC2.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllC2.ForeColor = System.Drawing.Color.Black
        Me.LbAllC2.Location = New System.Drawing.Point(687, 640)
        Me.LbAllC2.Name = "LbAllC2"
        Me.LbAllC2.Size = New System.Drawing.Size(68, 20)
        Me.LbAllC2.TabIndex = 5312
        Me.LbAllC2.Text = "ALL C"
        Me.LbAllC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllC3
        '
        Me.LbAllC3.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllC3.ForeColor = System.Drawing.Color.Black
        Me.LbAllC3.Location = New System.Drawing.Point(761, 640)
        Me.LbAllC3.Name = "LbAllC3"
        Me.LbAllC3.Size = New System.Drawing.Size(68, 20)
        Me.LbAllC3.TabIndex = 5313
        Me.LbAllC3.Text = "ALL C"
        Me.LbAllC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllC4
        '
        Me.LbAllC4.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllC4.ForeColor = System.Drawing.Color.Black
        Me.LbAllC4.Location = New System.Drawing.Point(835, 640)
        Me.LbAllC4.Name = "LbAllC4"
        Me.LbAllC4.Size = New System.Drawing.Size(68, 20)
        Me.LbAllC4.TabIndex = 5314
        Me.LbAllC4.Text = "ALL C"
        Me.LbAllC4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllC5
        '
        Me.LbAllC5.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllC5.ForeColor = System.Drawing.Color.Black
        Me.LbAllC5.Location = New System.Drawing.Point(909, 640)
        Me.LbAllC5.Name = "LbAllC5"
        Me.LbAllC5.Size = New System.Drawing.Size(68, 20)
        Me.LbAllC5.TabIndex = 5315
        Me.LbAllC5.Text = "ALL C"
        Me.LbAllC5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllC6
        '
        Me.LbAllC6.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllC6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllC6.ForeColor = System.Drawing.Color.Black
        Me.LbAllC6.Location = New System.Drawing.Point(983, 640)
        Me.LbAllC6.Name = "LbAllC6"
        Me.LbAllC6.Size = New System.Drawing.Size(68, 20)
        Me.LbAllC6.TabIndex = 5316
        Me.LbAllC6.Text = "ALL C"
        Me.LbAllC6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllC7
        '
        Me.LbAllC7.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllC7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllC7.ForeColor = System.Drawing.Color.Black
        Me.LbAllC7.Location = New System.Drawing.Point(1057, 640)
        Me.LbAllC7.Name = "LbAllC7"
        Me.LbAllC7.Size = New System.Drawing.Size(68, 20)
        Me.LbAllC7.TabIndex = 5317
        Me.LbAllC7.Text = "ALL C"
        Me.LbAllC7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllC8
        '
        Me.LbAllC8.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllC8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllC8.ForeColor = System.Drawing.Color.Black
        Me.LbAllC8.Location = New System.Drawing.Point(1131, 640)
        Me.LbAllC8.Name = "LbAllC8"
        Me.LbAllC8.Size = New System.Drawing.Size(68, 20)
        Me.LbAllC8.TabIndex = 5318
        Me.LbAllC8.Text = "ALL C"
        Me.LbAllC8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbAllC9
        '
        Me.LbAllC9.BackColor = System.Drawing.Color.LawnGreen
        Me.LbAllC9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAllC9.ForeColor = System.Drawing.Color.Black
        Me.LbAllC9.Location = New System.Drawing.Point(1205, 640)
        Me.LbAllC9.Name = "LbAllC9"
        Me.LbAllC9.Size = New System.Drawing.Size(68, 20)
        Me.LbAllC9.TabIndex = 5319
        Me.LbAllC9.Text = "ALL C"
        Me.LbAllC9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tb01
        '
        Me.Tb01.BackColor = System.Drawing.Color.White
        Me.Tb01.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb01.Location = New System.Drawing.Point(621, 89)
        Me.Tb01.MaxLength = 5
        Me.Tb01.Multiline = True
        Me.Tb01.Name = "Tb01"
        Me.Tb01.Size = New System.Drawing.Size(52, 30)
        Me.Tb01.TabIndex = 303
        Me.Tb01.Tag = 1
        Me.Tb01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb02
        '
        Me.Tb02.BackColor = System.Drawing.Color.White
        Me.Tb02.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb02.Location = New System.Drawing.Point(695, 89)
        Me.Tb02.MaxLength = 5
        Me.Tb02.Multiline = True
        Me.Tb02.Name = "Tb02"
        Me.Tb02.Size = New System.Drawing.Size(52, 30)
        Me.Tb02.TabIndex = 305
        Me.Tb02.Tag = 2
        Me.Tb02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb03
        '
        Me.Tb03.BackColor = System.Drawing.Color.White
        Me.Tb03.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb03.Location = New System.Drawing.Point(769, 89)
        Me.Tb03.MaxLength = 5
        Me.Tb03.Multiline = True
        Me.Tb03.Name = "Tb03"
        Me.Tb03.Size = New System.Drawing.Size(52, 30)
        Me.Tb03.TabIndex = 307
        Me.Tb03.Tag = 3
        Me.Tb03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb04
        '
        Me.Tb04.BackColor = System.Drawing.Color.White
        Me.Tb04.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb04.Location = New System.Drawing.Point(843, 89)
        Me.Tb04.MaxLength = 5
        Me.Tb04.Multiline = True
        Me.Tb04.Name = "Tb04"
        Me.Tb04.Size = New System.Drawing.Size(52, 30)
        Me.Tb04.TabIndex = 309
        Me.Tb04.Tag = 4
        Me.Tb04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb05
        '
        Me.Tb05.BackColor = System.Drawing.Color.White
        Me.Tb05.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb05.Location = New System.Drawing.Point(917, 89)
        Me.Tb05.MaxLength = 5
        Me.Tb05.Multiline = True
        Me.Tb05.Name = "Tb05"
        Me.Tb05.Size = New System.Drawing.Size(52, 30)
        Me.Tb05.TabIndex = 311
        Me.Tb05.Tag = 5
        Me.Tb05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb06
        '
        Me.Tb06.BackColor = System.Drawing.Color.White
        Me.Tb06.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb06.Location = New System.Drawing.Point(991, 89)
        Me.Tb06.MaxLength = 5
        Me.Tb06.Multiline = True
        Me.Tb06.Name = "Tb06"
        Me.Tb06.Size = New System.Drawing.Size(52, 30)
        Me.Tb06.TabIndex = 313
        Me.Tb06.Tag = 6
        Me.Tb06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb07
        '
        Me.Tb07.BackColor = System.Drawing.Color.White
        Me.Tb07.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb07.Location = New System.Drawing.Point(1065, 89)
        Me.Tb07.MaxLength = 5
        Me.Tb07.Multiline = True
        Me.Tb07.Name = "Tb07"
        Me.Tb07.Size = New System.Drawing.Size(52, 30)
        Me.Tb07.TabIndex = 315
        Me.Tb07.Tag = 7
        Me.Tb07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb08
        '
        Me.Tb08.BackColor = System.Drawing.Color.White
        Me.Tb08.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb08.Location = New System.Drawing.Point(1139, 89)
        Me.Tb08.MaxLength = 5
        Me.Tb08.Multiline = True
        Me.Tb08.Name = "Tb08"
        Me.Tb08.Size = New System.Drawing.Size(52, 30)
        Me.Tb08.TabIndex = 317
        Me.Tb08.Tag = 8
        Me.Tb08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb09
        '
        Me.Tb09.BackColor = System.Drawing.Color.White
        Me.Tb09.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb09.Location = New System.Drawing.Point(1213, 89)
        Me.Tb09.MaxLength = 5
        Me.Tb09.Multiline = True
        Me.Tb09.Name = "Tb09"
        Me.Tb09.Size = New System.Drawing.Size(52, 30)
        Me.Tb09.TabIndex = 319
        Me.Tb09.Tag = 9
        Me.Tb09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb10
        '
        Me.Tb10.BackColor = System.Drawing.Color.White
        Me.Tb10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb10.Location = New System.Drawing.Point(547, 141)
        Me.Tb10.MaxLength = 5
        Me.Tb10.Multiline = True
        Me.Tb10.Name = "Tb10"
        Me.Tb10.Size = New System.Drawing.Size(52, 30)
        Me.Tb10.TabIndex = 321
        Me.Tb10.Tag = 10
        Me.Tb10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb11
        '
        Me.Tb11.BackColor = System.Drawing.Color.White
        Me.Tb11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb11.Location = New System.Drawing.Point(621, 141)
        Me.Tb11.MaxLength = 5
        Me.Tb11.Multiline = True
        Me.Tb11.Name = "Tb11"
        Me.Tb11.Size = New System.Drawing.Size(52, 30)
        Me.Tb11.TabIndex = 323
        Me.Tb11.Tag = 11
        Me.Tb11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb12
        '
        Me.Tb12.BackColor = System.Drawing.Color.White
        Me.Tb12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb12.Location = New System.Drawing.Point(695, 141)
        Me.Tb12.MaxLength = 5
        Me.Tb12.Multiline = True
        Me.Tb12.Name = "Tb12"
        Me.Tb12.Size = New System.Drawing.Size(52, 30)
        Me.Tb12.TabIndex = 325
        Me.Tb12.Tag = 12
        Me.Tb12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb13
        '
        Me.Tb13.BackColor = System.Drawing.Color.White
        Me.Tb13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb13.Location = New System.Drawing.Point(769, 141)
        Me.Tb13.MaxLength = 5
        Me.Tb13.Multiline = True
        Me.Tb13.Name = "Tb13"
        Me.Tb13.Size = New System.Drawing.Size(52, 30)
        Me.Tb13.TabIndex = 327
        Me.Tb13.Tag = 13
        Me.Tb13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb14
        '
        Me.Tb14.BackColor = System.Drawing.Color.White
        Me.Tb14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb14.Location = New System.Drawing.Point(843, 141)
        Me.Tb14.MaxLength = 5
        Me.Tb14.Multiline = True
        Me.Tb14.Name = "Tb14"
        Me.Tb14.Size = New System.Drawing.Size(52, 30)
        Me.Tb14.TabIndex = 329
        Me.Tb14.Tag = 14
        Me.Tb14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb15
        '
        Me.Tb15.BackColor = System.Drawing.Color.White
        Me.Tb15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb15.Location = New System.Drawing.Point(917, 141)
        Me.Tb15.MaxLength = 5
        Me.Tb15.Multiline = True
        Me.Tb15.Name = "Tb15"
        Me.Tb15.Size = New System.Drawing.Size(52, 30)
        Me.Tb15.TabIndex = 331
        Me.Tb15.Tag = 15
        Me.Tb15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb16
        '
        Me.Tb16.BackColor = System.Drawing.Color.White
        Me.Tb16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb16.Location = New System.Drawing.Point(991, 141)
        Me.Tb16.MaxLength = 5
        Me.Tb16.Multiline = True
        Me.Tb16.Name = "Tb16"
        Me.Tb16.Size = New System.Drawing.Size(52, 30)
        Me.Tb16.TabIndex = 333
        Me.Tb16.Tag = 16
        Me.Tb16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb17
        '
        Me.Tb17.BackColor = System.Drawing.Color.White
        Me.Tb17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb17.Location = New System.Drawing.Point(1065, 141)
        Me.Tb17.MaxLength = 5
        Me.Tb17.Multiline = True
        Me.Tb17.Name = "Tb17"
        Me.Tb17.Size = New System.Drawing.Size(52, 30)
        Me.Tb17.TabIndex = 335
        Me.Tb17.Tag = 17
        Me.Tb17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb18
        '
        Me.Tb18.BackColor = System.Drawing.Color.White
        Me.Tb18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb18.Location = New System.Drawing.Point(1139, 141)
        Me.Tb18.MaxLength = 5
        Me.Tb18.Multiline = True
        Me.Tb18.Name = "Tb18"
        Me.Tb18.Size = New System.Drawing.Size(52, 30)
        Me.Tb18.TabIndex = 337
        Me.Tb18.Tag = 18
        Me.Tb18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb19
        '
        Me.Tb19.BackColor = System.Drawing.Color.White
        Me.Tb19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb19.Location = New System.Drawing.Point(1213, 141)
        Me.Tb19.MaxLength = 5
        Me.Tb19.Multiline = True
        Me.Tb19.Name = "Tb19"
        Me.Tb19.Size = New System.Drawing.Size(52, 30)
        Me.Tb19.TabIndex = 339
        Me.Tb19.Tag = 19
        Me.Tb19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb20
        '
        Me.Tb20.BackColor = System.Drawing.Color.White
        Me.Tb20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb20.Location = New System.Drawing.Point(547, 193)
        Me.Tb20.MaxLength = 5
        Me.Tb20.Multiline = True
        Me.Tb20.Name = "Tb20"
        Me.Tb20.Size = New System.Drawing.Size(52, 30)
        Me.Tb20.TabIndex = 341
        Me.Tb20.Tag = 20
        Me.Tb20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb21
        '
        Me.Tb21.BackColor = System.Drawing.Color.White
        Me.Tb21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb21.Location = New System.Drawing.Point(621, 193)
        Me.Tb21.MaxLength = 5
        Me.Tb21.Multiline = True
        Me.Tb21.Name = "Tb21"
        Me.Tb21.Size = New System.Drawing.Size(52, 30)
        Me.Tb21.TabIndex = 343
        Me.Tb21.Tag = 21
        Me.Tb21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb22
        '
        Me.Tb22.BackColor = System.Drawing.Color.White
        Me.Tb22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb22.Location = New System.Drawing.Point(695, 193)
        Me.Tb22.MaxLength = 5
        Me.Tb22.Multiline = True
        Me.Tb22.Name = "Tb22"
        Me.Tb22.Size = New System.Drawing.Size(52, 30)
        Me.Tb22.TabIndex = 345
        Me.Tb22.Tag = 22
        Me.Tb22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb23
        '
        Me.Tb23.BackColor = System.Drawing.Color.White
        Me.Tb23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb23.Location = New System.Drawing.Point(769, 193)
        Me.Tb23.MaxLength = 5
        Me.Tb23.Multiline = True
        Me.Tb23.Name = "Tb23"
        Me.Tb23.Size = New System.Drawing.Size(52, 30)
        Me.Tb23.TabIndex = 347
        Me.Tb23.Tag = 23
        Me.Tb23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb24
        '
        Me.Tb24.BackColor = System.Drawing.Color.White
        Me.Tb24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb24.Location = New System.Drawing.Point(843, 193)
        Me.Tb24.MaxLength = 5
        Me.Tb24.Multiline = True
        Me.Tb24.Name = "Tb24"
        Me.Tb24.Size = New System.Drawing.Size(52, 30)
        Me.Tb24.TabIndex = 349
        Me.Tb24.Tag = 24
        Me.Tb24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb25
        '
        Me.Tb25.BackColor = System.Drawing.Color.White
        Me.Tb25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb25.Location = New System.Drawing.Point(917, 193)
        Me.Tb25.MaxLength = 5
        Me.Tb25.Multiline = True
        Me.Tb25.Name = "Tb25"
        Me.Tb25.Size = New System.Drawing.Size(52, 30)
        Me.Tb25.TabIndex = 351
        Me.Tb25.Tag = 25
        Me.Tb25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb26
        '
        Me.Tb26.BackColor = System.Drawing.Color.White
        Me.Tb26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb26.Location = New System.Drawing.Point(991, 193)
        Me.Tb26.MaxLength = 5
        Me.Tb26.Multiline = True
        Me.Tb26.Name = "Tb26"
        Me.Tb26.Size = New System.Drawing.Size(52, 30)
        Me.Tb26.TabIndex = 353
        Me.Tb26.Tag = 26
        Me.Tb26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb27
        '
        Me.Tb27.BackColor = System.Drawing.Color.White
        Me.Tb27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb27.Location = New System.Drawing.Point(1065, 193)
        Me.Tb27.MaxLength = 5
        Me.Tb27.Multiline = True
        Me.Tb27.Name = "Tb27"
        Me.Tb27.Size = New System.Drawing.Size(52, 30)
        Me.Tb27.TabIndex = 355
        Me.Tb27.Tag = 27
        Me.Tb27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb28
        '
        Me.Tb28.BackColor = System.Drawing.Color.White
        Me.Tb28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb28.Location = New System.Drawing.Point(1139, 193)
        Me.Tb28.MaxLength = 5
        Me.Tb28.Multiline = True
        Me.Tb28.Name = "Tb28"
        Me.Tb28.Size = New System.Drawing.Size(52, 30)
        Me.Tb28.TabIndex = 357
        Me.Tb28.Tag = 28
        Me.Tb28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb29
        '
        Me.Tb29.BackColor = System.Drawing.Color.White
        Me.Tb29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb29.Location = New System.Drawing.Point(1213, 193)
        Me.Tb29.MaxLength = 5
        Me.Tb29.Multiline = True
        Me.Tb29.Name = "Tb29"
        Me.Tb29.Size = New System.Drawing.Size(52, 30)
        Me.Tb29.TabIndex = 359
        Me.Tb29.Tag = 29
        Me.Tb29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb30
        '
        Me.Tb30.BackColor = System.Drawing.Color.White
        Me.Tb30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb30.Location = New System.Drawing.Point(547, 245)
        Me.Tb30.MaxLength = 5
        Me.Tb30.Multiline = True
        Me.Tb30.Name = "Tb30"
        Me.Tb30.Size = New System.Drawing.Size(52, 30)
        Me.Tb30.TabIndex = 361
        Me.Tb30.Tag = 30
        Me.Tb30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb31
        '
        Me.Tb31.BackColor = System.Drawing.Color.White
        Me.Tb31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb31.Location = New System.Drawing.Point(621, 245)
        Me.Tb31.MaxLength = 5
        Me.Tb31.Multiline = True
        Me.Tb31.Name = "Tb31"
        Me.Tb31.Size = New System.Drawing.Size(52, 30)
        Me.Tb31.TabIndex = 363
        Me.Tb31.Tag = 31
        Me.Tb31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb32
        '
        Me.Tb32.BackColor = System.Drawing.Color.White
        Me.Tb32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb32.Location = New System.Drawing.Point(695, 245)
        Me.Tb32.MaxLength = 5
        Me.Tb32.Multiline = True
        Me.Tb32.Name = "Tb32"
        Me.Tb32.Size = New System.Drawing.Size(52, 30)
        Me.Tb32.TabIndex = 365
        Me.Tb32.Tag = 32
        Me.Tb32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb33
        '
        Me.Tb33.BackColor = System.Drawing.Color.White
        Me.Tb33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb33.Location = New System.Drawing.Point(769, 245)
        Me.Tb33.MaxLength = 5
        Me.Tb33.Multiline = True
        Me.Tb33.Name = "Tb33"
        Me.Tb33.Size = New System.Drawing.Size(52, 30)
        Me.Tb33.TabIndex = 367
        Me.Tb33.Tag = 33
        Me.Tb33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb34
        '
        Me.Tb34.BackColor = System.Drawing.Color.White
        Me.Tb34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb34.Location = New System.Drawing.Point(843, 245)
        Me.Tb34.MaxLength = 5
        Me.Tb34.Multiline = True
        Me.Tb34.Name = "Tb34"
        Me.Tb34.Size = New System.Drawing.Size(52, 30)
        Me.Tb34.TabIndex = 369
        Me.Tb34.Tag = 34
        Me.Tb34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb35
        '
        Me.Tb35.BackColor = System.Drawing.Color.White
        Me.Tb35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb35.Location = New System.Drawing.Point(917, 245)
        Me.Tb35.MaxLength = 5
        Me.Tb35.Multiline = True
        Me.Tb35.Name = "Tb35"
        Me.Tb35.Size = New System.Drawing.Size(52, 30)
        Me.Tb35.TabIndex = 371
        Me.Tb35.Tag = 35
        Me.Tb35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb36
        '
        Me.Tb36.BackColor = System.Drawing.Color.White
        Me.Tb36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb36.Location = New System.Drawing.Point(991, 245)
        Me.Tb36.MaxLength = 5
        Me.Tb36.Multiline = True
        Me.Tb36.Name = "Tb36"
        Me.Tb36.Size = New System.Drawing.Size(52, 30)
        Me.Tb36.TabIndex = 373
        Me.Tb36.Tag = 36
        Me.Tb36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb37
        '
        Me.Tb37.BackColor = System.Drawing.Color.White
        Me.Tb37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb37.Location = New System.Drawing.Point(1065, 245)
        Me.Tb37.MaxLength = 5
        Me.Tb37.Multiline = True
        Me.Tb37.Name = "Tb37"
        Me.Tb37.Size = New System.Drawing.Size(52, 30)
        Me.Tb37.TabIndex = 375
        Me.Tb37.Tag = 37
        Me.Tb37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb38
        '
        Me.Tb38.BackColor = System.Drawing.Color.White
        Me.Tb38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb38.Location = New System.Drawing.Point(1139, 245)
        Me.Tb38.MaxLength = 5
        Me.Tb38.Multiline = True
        Me.Tb38.Name = "Tb38"
        Me.Tb38.Size = New System.Drawing.Size(52, 30)
        Me.Tb38.TabIndex = 377
        Me.Tb38.Tag = 38
        Me.Tb38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb39
        '
        Me.Tb39.BackColor = System.Drawing.Color.White
        Me.Tb39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb39.Location = New System.Drawing.Point(1213, 245)
        Me.Tb39.MaxLength = 5
        Me.Tb39.Multiline = True
        Me.Tb39.Name = "Tb39"
        Me.Tb39.Size = New System.Drawing.Size(52, 30)
        Me.Tb39.TabIndex = 379
        Me.Tb39.Tag = 39
        Me.Tb39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb40
        '
        Me.Tb40.BackColor = System.Drawing.Color.White
        Me.Tb40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb40.Location = New System.Drawing.Point(547, 297)
        Me.Tb40.MaxLength = 5
        Me.Tb40.Multiline = True
        Me.Tb40.Name = "Tb40"
        Me.Tb40.Size = New System.Drawing.Size(52, 30)
        Me.Tb40.TabIndex = 381
        Me.Tb40.Tag = 40
        Me.Tb40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb41
        '
        Me.Tb41.BackColor = System.Drawing.Color.White
        Me.Tb41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb41.Location = New System.Drawing.Point(621, 297)
        Me.Tb41.MaxLength = 5
        Me.Tb41.Multiline = True
        Me.Tb41.Name = "Tb41"
        Me.Tb41.Size = New System.Drawing.Size(52, 30)
        Me.Tb41.TabIndex = 383
        Me.Tb41.Tag = 41
        Me.Tb41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb42
        '
        Me.Tb42.BackColor = System.Drawing.Color.White
        Me.Tb42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb42.Location = New System.Drawing.Point(695, 297)
        Me.Tb42.MaxLength = 5
        Me.Tb42.Multiline = True
        Me.Tb42.Name = "Tb42"
    End Sub

End Class
