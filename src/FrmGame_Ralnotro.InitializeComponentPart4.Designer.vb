Partial Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.LbResultTime85.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime85.ForeColor = System.Drawing.Color.White
        Me.LbResultTime85.Location = New System.Drawing.Point(2, 548)
        Me.LbResultTime85.Name = "LbResultTime85"
        Me.LbResultTime85.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime85.TabIndex = 668
        Me.LbResultTime85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime85.Visible = False
        '
        'TbResult85
        '
        Me.TbResult85.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult85.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult85.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult85.Location = New System.Drawing.Point(62, 548)
        Me.TbResult85.Name = "TbResult85"
        Me.TbResult85.ReadOnly = True
        Me.TbResult85.Size = New System.Drawing.Size(68, 13)
        Me.TbResult85.TabIndex = 669
        '
        'LbResultTime86
        '
        Me.LbResultTime86.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime86.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime86.ForeColor = System.Drawing.Color.White
        Me.LbResultTime86.Location = New System.Drawing.Point(132, 548)
        Me.LbResultTime86.Name = "LbResultTime86"
        Me.LbResultTime86.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime86.TabIndex = 670
        Me.LbResultTime86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime86.Visible = False
        '
        'TbResult86
        '
        Me.TbResult86.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult86.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult86.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult86.Location = New System.Drawing.Point(192, 548)
        Me.TbResult86.Name = "TbResult86"
        Me.TbResult86.ReadOnly = True
        Me.TbResult86.Size = New System.Drawing.Size(68, 13)
        Me.TbResult86.TabIndex = 671
        '
        'LbResultTime87
        '
        Me.LbResultTime87.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime87.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime87.ForeColor = System.Drawing.Color.White
        Me.LbResultTime87.Location = New System.Drawing.Point(262, 574)
        Me.LbResultTime87.Name = "LbResultTime87"
        Me.LbResultTime87.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime87.TabIndex = 672
        Me.LbResultTime87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime87.Visible = False
        '
        'TbResult87
        '
        Me.TbResult87.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult87.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult87.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult87.Location = New System.Drawing.Point(322, 574)
        Me.TbResult87.Name = "TbResult87"
        Me.TbResult87.ReadOnly = True
        Me.TbResult87.Size = New System.Drawing.Size(68, 13)
        Me.TbResult87.TabIndex = 673
        '
        'LbResultTime88
        '
        Me.LbResultTime88.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime88.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime88.ForeColor = System.Drawing.Color.White
        Me.LbResultTime88.Location = New System.Drawing.Point(392, 574)
        Me.LbResultTime88.Name = "LbResultTime88"
        Me.LbResultTime88.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime88.TabIndex = 674
        Me.LbResultTime88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime88.Visible = False
        '
        'TbResult88
        '
        Me.TbResult88.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult88.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult88.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult88.Location = New System.Drawing.Point(452, 574)
        Me.TbResult88.Name = "TbResult88"
        Me.TbResult88.ReadOnly = True
        Me.TbResult88.Size = New System.Drawing.Size(68, 13)
        Me.TbResult88.TabIndex = 675
        '
        'LbResultTime89
        '
        Me.LbResultTime89.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime89.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime89.ForeColor = System.Drawing.Color.White
        Me.LbResultTime89.Location = New System.Drawing.Point(2, 574)
        Me.LbResultTime89.Name = "LbResultTime89"
        Me.LbResultTime89.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime89.TabIndex = 676
        Me.LbResultTime89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime89.Visible = False
        '
        'TbResult89
        '
        Me.TbResult89.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult89.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult89.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult89.Location = New System.Drawing.Point(62, 574)
        Me.TbResult89.Name = "TbResult89"
        Me.TbResult89.ReadOnly = True
        Me.TbResult89.Size = New System.Drawing.Size(68, 13)
        Me.TbResult89.TabIndex = 677
        '
        'LbResultTime90
        '
        Me.LbResultTime90.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime90.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime90.ForeColor = System.Drawing.Color.White
        Me.LbResultTime90.Location = New System.Drawing.Point(132, 574)
        Me.LbResultTime90.Name = "LbResultTime90"
        Me.LbResultTime90.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime90.TabIndex = 678
        Me.LbResultTime90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime90.Visible = False
        '
        'TbResult90
        '
        Me.TbResult90.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult90.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult90.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult90.Location = New System.Drawing.Point(192, 574)
        Me.TbResult90.Name = "TbResult90"
        Me.TbResult90.ReadOnly = True
        Me.TbResult90.Size = New System.Drawing.Size(68, 13)
        Me.TbResult90.TabIndex = 679
        '
        'LbResultTime91
        '
        Me.LbResultTime91.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime91.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime91.ForeColor = System.Drawing.Color.White
        Me.LbResultTime91.Location = New System.Drawing.Point(262, 574)
        Me.LbResultTime91.Name = "LbResultTime91"
        Me.LbResultTime91.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime91.TabIndex = 680
        Me.LbResultTime91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime91.Visible = False
        '
        'TbResult91
        '
        Me.TbResult91.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult91.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult91.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult91.Location = New System.Drawing.Point(322, 574)
        Me.TbResult91.Name = "TbResult91"
        Me.TbResult91.ReadOnly = True
        Me.TbResult91.Size = New System.Drawing.Size(68, 13)
        Me.TbResult91.TabIndex = 681
        '
        'LbResultTime92
        '
        Me.LbResultTime92.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime92.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime92.ForeColor = System.Drawing.Color.White
        Me.LbResultTime92.Location = New System.Drawing.Point(392, 600)
        Me.LbResultTime92.Name = "LbResultTime92"
        Me.LbResultTime92.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime92.TabIndex = 682
        Me.LbResultTime92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime92.Visible = False
        '
        'TbResult92
        '
        Me.TbResult92.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult92.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult92.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult92.Location = New System.Drawing.Point(452, 600)
        Me.TbResult92.Name = "TbResult92"
        Me.TbResult92.ReadOnly = True
        Me.TbResult92.Size = New System.Drawing.Size(68, 13)
        Me.TbResult92.TabIndex = 683
        '
        'LbResultTime93
        '
        Me.LbResultTime93.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime93.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime93.ForeColor = System.Drawing.Color.White
        Me.LbResultTime93.Location = New System.Drawing.Point(2, 600)
        Me.LbResultTime93.Name = "LbResultTime93"
        Me.LbResultTime93.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime93.TabIndex = 684
        Me.LbResultTime93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime93.Visible = False
        '
        'TbResult93
        '
        Me.TbResult93.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult93.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult93.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult93.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult93.Location = New System.Drawing.Point(62, 600)
        Me.TbResult93.Name = "TbResult93"
        Me.TbResult93.ReadOnly = True
        Me.TbResult93.Size = New System.Drawing.Size(68, 13)
        Me.TbResult93.TabIndex = 685
        '
        'LbResultTime94
        '
        Me.LbResultTime94.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime94.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime94.ForeColor = System.Drawing.Color.White
        Me.LbResultTime94.Location = New System.Drawing.Point(132, 600)
        Me.LbResultTime94.Name = "LbResultTime94"
        Me.LbResultTime94.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime94.TabIndex = 686
        Me.LbResultTime94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime94.Visible = False
        '
        'TbResult94
        '
        Me.TbResult94.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult94.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult94.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult94.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult94.Location = New System.Drawing.Point(192, 600)
        Me.TbResult94.Name = "TbResult94"
        Me.TbResult94.ReadOnly = True
        Me.TbResult94.Size = New System.Drawing.Size(68, 13)
        Me.TbResult94.TabIndex = 687
        '
        'LbResultTime95
        '
        Me.LbResultTime95.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime95.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime95.ForeColor = System.Drawing.Color.White
        Me.LbResultTime95.Location = New System.Drawing.Point(262, 626)
        Me.LbResultTime95.Name = "LbResultTime95"
        Me.LbResultTime95.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime95.TabIndex = 688
        Me.LbResultTime95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime95.Visible = False
        '
        'TbResult95
        '
        Me.TbResult95.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult95.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult95.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult95.Location = New System.Drawing.Point(322, 626)
        Me.TbResult95.Name = "TbResult95"
        Me.TbResult95.ReadOnly = True
        Me.TbResult95.Size = New System.Drawing.Size(68, 13)
        Me.TbResult95.TabIndex = 689
        '
        'LbResultTime96
        '
        Me.LbResultTime96.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime96.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime96.ForeColor = System.Drawing.Color.White
        Me.LbResultTime96.Location = New System.Drawing.Point(392, 626)
        Me.LbResultTime96.Name = "LbResultTime96"
        Me.LbResultTime96.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime96.TabIndex = 690
        Me.LbResultTime96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime96.Visible = False
        '
        'TbResult96
        '
        Me.TbResult96.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult96.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult96.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult96.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult96.Location = New System.Drawing.Point(452, 626)
        Me.TbResult96.Name = "TbResult96"
        Me.TbResult96.ReadOnly = True
        Me.TbResult96.Size = New System.Drawing.Size(68, 13)
        Me.TbResult96.TabIndex = 691
        '
        'LbResultTime97
        '
        Me.LbResultTime97.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime97.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime97.ForeColor = System.Drawing.Color.White
        Me.LbResultTime97.Location = New System.Drawing.Point(2, 626)
        Me.LbResultTime97.Name = "LbResultTime97"
        Me.LbResultTime97.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime97.TabIndex = 692
        Me.LbResultTime97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime97.Visible = False
        '
        'TbResult97
        '
        Me.TbResult97.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult97.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult97.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult97.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult97.Location = New System.Drawing.Point(62, 626)
        Me.TbResult97.Name = "TbResult97"
        Me.TbResult97.ReadOnly = True
        Me.TbResult97.Size = New System.Drawing.Size(68, 13)
        Me.TbResult97.TabIndex = 693
        '
        'LbResultTime98
        '
        Me.LbResultTime98.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime98.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime98.ForeColor = System.Drawing.Color.White
        Me.LbResultTime98.Location = New System.Drawing.Point(132, 626)
        Me.LbResultTime98.Name = "LbResultTime98"
        Me.LbResultTime98.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime98.TabIndex = 694
        Me.LbResultTime98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime98.Visible = False
        '
        'TbResult98
        '
        Me.TbResult98.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult98.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult98.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult98.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult98.Location = New System.Drawing.Point(192, 626)
        Me.TbResult98.Name = "TbResult98"
        Me.TbResult98.ReadOnly = True
        Me.TbResult98.Size = New System.Drawing.Size(68, 13)
        Me.TbResult98.TabIndex = 695
        '
        'LbResultTime99
        '
        Me.LbResultTime99.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime99.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime99.ForeColor = System.Drawing.Color.White
        Me.LbResultTime99.Location = New System.Drawing.Point(262, 626)
        Me.LbResultTime99.Name = "LbResultTime99"
        Me.LbResultTime99.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime99.TabIndex = 696
        Me.LbResultTime99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime99.Visible = False
        '
        'TbResult99
        '
        Me.TbResult99.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult99.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult99.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult99.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult99.Location = New System.Drawing.Point(322, 626)
        Me.TbResult99.Name = "TbResult99"
        Me.TbResult99.ReadOnly = True
        Me.TbResult99.Size = New System.Drawing.Size(68, 13)
        Me.TbResult99.TabIndex = 697
        '
        'LbResultTime100
        '
        Me.LbResultTime100.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime100.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime100.ForeColor = System.Drawing.Color.White
        Me.LbResultTime100.Location = New System.Drawing.Point(392, 652)
        Me.LbResultTime100.Name = "LbResultTime100"
        Me.LbResultTime100.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime100.TabIndex = 698
        Me.LbResultTime100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime100.Visible = False
        '
        'TbResult100
        '
        Me.TbResult100.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult100.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult100.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult100.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult100.Location = New System.Drawing.Point(452, 652)
        Me.TbResult100.Name = "TbResult100"
        Me.TbResult100.ReadOnly = True
        Me.TbResult100.Size = New System.Drawing.Size(68, 13)
        Me.TbResult100.TabIndex = 699
        '
        'LbResultTime101
        '
        Me.LbResultTime101.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime101.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime101.ForeColor = System.Drawing.Color.White
        Me.LbResultTime101.Location = New System.Drawing.Point(2, 652)
        Me.LbResultTime101.Name = "LbResultTime101"
        Me.LbResultTime101.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime101.TabIndex = 700
        Me.LbResultTime101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime101.Visible = False
        '
        'TbResult101
        '
        Me.TbResult101.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult101.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult101.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult101.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult101.Location = New System.Drawing.Point(62, 652)
        Me.TbResult101.Name = "TbResult101"
        Me.TbResult101.ReadOnly = True
        Me.TbResult101.Size = New System.Drawing.Size(68, 13)
        Me.TbResult101.TabIndex = 701
        '
        'LbResultTime102
        '
        Me.LbResultTime102.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime102.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime102.ForeColor = System.Drawing.Color.White
        Me.LbResultTime102.Location = New System.Drawing.Point(132, 652)
        Me.LbResultTime102.Name = "LbResultTime102"
        Me.LbResultTime102.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime102.TabIndex = 702
        Me.LbResultTime102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime102.Visible = False
        '
        'TbResult102
        '
        Me.TbResult102.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult102.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult102.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult102.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult102.Location = New System.Drawing.Point(192, 652)
        Me.TbResult102.Name = "TbResult102"
        Me.TbResult102.ReadOnly = True
        Me.TbResult102.Size = New System.Drawing.Size(68, 13)
        Me.TbResult102.TabIndex = 703
        '
        'LbResultTime103
        '
        Me.LbResultTime103.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime103.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime103.ForeColor = System.Drawing.Color.White
        Me.LbResultTime103.Location = New System.Drawing.Point(262, 678)
        Me.LbResultTime103.Name = "LbResultTime103"
        Me.LbResultTime103.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime103.TabIndex = 704
        Me.LbResultTime103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime103.Visible = False
        '
        'TbResult103
        '
        Me.TbResult103.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult103.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult103.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult103.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult103.Location = New System.Drawing.Point(322, 678)
        Me.TbResult103.Name = "TbResult103"
        Me.TbResult103.ReadOnly = True
        Me.TbResult103.Size = New System.Drawing.Size(68, 13)
        Me.TbResult103.TabIndex = 705
        '
        'LbResultTime104
        '
        Me.LbResultTime104.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime104.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime104.ForeColor = System.Drawing.Color.White
        Me.LbResultTime104.Location = New System.Drawing.Point(392, 678)
        Me.LbResultTime104.Name = "LbResultTime104"
        Me.LbResultTime104.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime104.TabIndex = 706
        Me.LbResultTime104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime104.Visible = False
        '
        'TbResult104
        '
        Me.TbResult104.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult104.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult104.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult104.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult104.Location = New System.Drawing.Point(452, 678)
        Me.TbResult104.Name = "TbResult104"
        Me.TbResult104.ReadOnly = True
        Me.TbResult104.Size = New System.Drawing.Size(68, 13)
        Me.TbResult104.TabIndex = 707
        '
        'LbResultTime105
        '
        Me.LbResultTime105.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime105.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime105.ForeColor = System.Drawing.Color.White
        Me.LbResultTime105.Location = New System.Drawing.Point(2, 678)
        Me.LbResultTime105.Name = "LbResultTime105"
        Me.LbResultTime105.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime105.TabIndex = 708
        Me.LbResultTime105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime105.Visible = False
        '
        'TbResult105
        '
        Me.TbResult105.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult105.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult105.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult105.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult105.Location = New System.Drawing.Point(62, 678)
        Me.TbResult105.Name = "TbResult105"
        Me.TbResult105.ReadOnly = True
        Me.TbResult105.Size = New System.Drawing.Size(68, 13)
        Me.TbResult105.TabIndex = 709
        '
        'LbResultTime106
        '
        Me.LbResultTime106.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime106.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime106.ForeColor = System.Drawing.Color.White
        Me.LbResultTime106.Location = New System.Drawing.Point(132, 678)
        Me.LbResultTime106.Name = "LbResultTime106"
        Me.LbResultTime106.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime106.TabIndex = 710
        Me.LbResultTime106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime106.Visible = False
        '
        'TbResult106
        '
        Me.TbResult106.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult106.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult106.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult106.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult106.Location = New System.Drawing.Point(192, 678)
        Me.TbResult106.Name = "TbResult106"
        Me.TbResult106.ReadOnly = True
        Me.TbResult106.Size = New System.Drawing.Size(68, 13)
        Me.TbResult106.TabIndex = 711
        '
        'LbResultTime107
        '
        Me.LbResultTime107.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime107.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime107.ForeColor = System.Drawing.Color.White
        Me.LbResultTime107.Location = New System.Drawing.Point(262, 678)
        Me.LbResultTime107.Name = "LbResultTime107"
        Me.LbResultTime107.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime107.TabIndex = 712
        Me.LbResultTime107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime107.Visible = False
        '
        'TbResult107
        '
        Me.TbResult107.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult107.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult107.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult107.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult107.Location = New System.Drawing.Point(322, 678)
        Me.TbResult107.Name = "TbResult107"
        Me.TbResult107.ReadOnly = True
        Me.TbResult107.Size = New System.Drawing.Size(68, 13)
        Me.TbResult107.TabIndex = 713
        '
        'LbResultTime108
        '
        Me.LbResultTime108.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime108.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime108.ForeColor = System.Drawing.Color.White
        Me.LbResultTime108.Location = New System.Drawing.Point(392, 704)
        Me.LbResultTime108.Name = "LbResultTime108"
        Me.LbResultTime108.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime108.TabIndex = 714
        Me.LbResultTime108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime108.Visible = False
        '
        'TbResult108
        '
        Me.TbResult108.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult108.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult108.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult108.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult108.Location = New System.Drawing.Point(452, 704)
        Me.TbResult108.Name = "TbResult108"
        Me.TbResult108.ReadOnly = True
        Me.TbResult108.Size = New System.Drawing.Size(68, 13)
        Me.TbResult108.TabIndex = 715
        '
        'LbResultTime109
        '
        Me.LbResultTime109.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime109.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime109.ForeColor = System.Drawing.Color.White
        Me.LbResultTime109.Location = New System.Drawing.Point(2, 704)
        Me.LbResultTime109.Name = "LbResultTime109"
        Me.LbResultTime109.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime109.TabIndex = 716
        Me.LbResultTime109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime109.Visible = False
        '
        'TbResult109
        '
        Me.TbResult109.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult109.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult109.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult109.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult109.Location = New System.Drawing.Point(62, 704)
        Me.TbResult109.Name = "TbResult109"
        Me.TbResult109.ReadOnly = True
        Me.TbResult109.Size = New System.Drawing.Size(68, 13)
        Me.TbResult109.TabIndex = 717
        '
        'LbResultTime110
        '
        Me.LbResultTime110.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime110.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime110.ForeColor = System.Drawing.Color.White
        Me.LbResultTime110.Location = New System.Drawing.Point(132, 704)
        Me.LbResultTime110.Name = "LbResultTime110"
        Me.LbResultTime110.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime110.TabIndex = 718
        Me.LbResultTime110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime110.Visible = False
        '
        'TbResult110
        '
        Me.TbResult110.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult110.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult110.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult110.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult110.Location = New System.Drawing.Point(192, 704)
        Me.TbResult110.Name = "TbResult110"
        Me.TbResult110.ReadOnly = True
        Me.TbResult110.Size = New System.Drawing.Size(68, 13)
        Me.TbResult110.TabIndex = 719
        '
        'LbResultTime111
        '
        Me.LbResultTime111.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime111.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime111.ForeColor = System.Drawing.Color.White
        Me.LbResultTime111.Location = New System.Drawing.Point(262, 730)
        Me.LbResultTime111.Name = "LbResultTime111"
        Me.LbResultTime111.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime111.TabIndex = 720
        Me.LbResultTime111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime111.Visible = False
        '
        'TbResult111
        '
        Me.TbResult111.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult111.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult111.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult111.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult111.Location = New System.Drawing.Point(322, 730)
        Me.TbResult111.Name = "TbResult111"
        Me.TbResult111.ReadOnly = True
        Me.TbResult111.Size = New System.Drawing.Size(68, 13)
        Me.TbResult111.TabIndex = 721
        '
        'LbResultTime112
        '
        Me.LbResultTime112.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime112.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime112.ForeColor = System.Drawing.Color.White
        Me.LbResultTime112.Location = New System.Drawing.Point(392, 730)
        Me.LbResultTime112.Name = "LbResultTime112"
        Me.LbResultTime112.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime112.TabIndex = 722
        Me.LbResultTime112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime112.Visible = False
        '
        'TbResult112
        '
        Me.TbResult112.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult112.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult112.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult112.Location = New System.Drawing.Point(452, 730)
        Me.TbResult112.Name = "TbResult112"
        Me.TbResult112.ReadOnly = True
        Me.TbResult112.Size = New System.Drawing.Size(68, 13)
        Me.TbResult112.TabIndex = 723
        '
        'LbResultTime113
        '
        Me.LbResultTime113.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime113.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime113.ForeColor = System.Drawing.Color.White
        Me.LbResultTime113.Location = New System.Drawing.Point(2, 730)
        Me.LbResultTime113.Name = "LbResultTime113"
        Me.LbResultTime113.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime113.TabIndex = 724
        Me.LbResultTime113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime113.Visible = False
        '
        'TbResult113
        '
        Me.TbResult113.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult113.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult113.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult113.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult113.Location = New System.Drawing.Point(62, 730)
        Me.TbResult113.Name = "TbResult113"
        Me.TbResult113.ReadOnly = True
        Me.TbResult113.Size = New System.Drawing.Size(68, 13)
        Me.TbResult113.TabIndex = 725
        '
        'LbResultTime114
        '
        Me.LbResultTime114.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime114.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime114.ForeColor = System.Drawing.Color.White
        Me.LbResultTime114.Location = New System.Drawing.Point(132, 730)
        Me.LbResultTime114.Name = "LbResultTime114"
        Me.LbResultTime114.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime114.TabIndex = 726
        Me.LbResultTime114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime114.Visible = False
        '
        'TbResult114
        '
        Me.TbResult114.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult114.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult114.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult114.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult114.Location = New System.Drawing.Point(192, 730)
        Me.TbResult114.Name = "TbResult114"
        Me.TbResult114.ReadOnly = True
        Me.TbResult114.Size = New System.Drawing.Size(68, 13)
        Me.TbResult114.TabIndex = 727
        '
        'LbResultTime115
        '
        Me.LbResultTime115.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime115.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime115.ForeColor = System.Drawing.Color.White
        Me.LbResultTime115.Location = New System.Drawing.Point(262, 730)
        Me.LbResultTime115.Name = "LbResultTime115"
        Me.LbResultTime115.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime115.TabIndex = 728
        Me.LbResultTime115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime115.Visible = False
        '
        'TbResult115
        '
        Me.TbResult115.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult115.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult115.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult115.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult115.Location = New System.Drawing.Point(322, 730)
        Me.TbResult115.Name = "TbResult115"
        Me.TbResult115.ReadOnly = True
        Me.TbResult115.Size = New System.Drawing.Size(68, 13)
        Me.TbResult115.TabIndex = 729
        '
        'LbResultTime116
        '
        Me.LbResultTime116.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime116.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime116.ForeColor = System.Drawing.Color.White
        Me.LbResultTime116.Location = New System.Drawing.Point(392, 756)
        Me.LbResultTime116.Name = "LbResultTime116"
        Me.LbResultTime116.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime116.TabIndex = 730
        Me.LbResultTime116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime116.Visible = False
        '
        'TbResult116
        '
        Me.TbResult116.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult116.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult116.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult116.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult116.Location = New System.Drawing.Point(452, 756)
        Me.TbResult116.Name = "TbResult116"
        Me.TbResult116.ReadOnly = True
        Me.TbResult116.Size = New System.Drawing.Size(68, 13)
        Me.TbResult116.TabIndex = 731
        '
        'LbResultTime117
        '
        Me.LbResultTime117.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime117.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime117.ForeColor = System.Drawing.Color.White
        Me.LbResultTime117.Location = New System.Drawing.Point(2, 756)
        Me.LbResultTime117.Name = "LbResultTime117"
        Me.LbResultTime117.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime117.TabIndex = 732
        Me.LbResultTime117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime117.Visible = False
        '
        'TbResult117
        '
        Me.TbResult117.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult117.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult117.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult117.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult117.Location = New System.Drawing.Point(62, 756)
        Me.TbResult117.Name = "TbResult117"
        Me.TbResult117.ReadOnly = True
        Me.TbResult117.Size = New System.Drawing.Size(68, 13)
        Me.TbResult117.TabIndex = 733
        '
        'LbResultTime118
        '
        Me.LbResultTime118.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime118.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime118.ForeColor = System.Drawing.Color.White
        Me.LbResultTime118.Location = New System.Drawing.Point(132, 756)
        Me.LbResultTime118.Name = "LbResultTime118"
        Me.LbResultTime118.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime118.TabIndex = 734
        Me.LbResultTime118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime118.Visible = False
        '
        'TbResult118
        '
        Me.TbResult118.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult118.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult118.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult118.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult118.Location = New System.Drawing.Point(192, 756)
        Me.TbResult118.Name = "TbResult118"
        Me.TbResult118.ReadOnly = True
        Me.TbResult118.Size = New System.Drawing.Size(68, 13)
        Me.TbResult118.TabIndex = 735
        '
        'LbResultTime119
        '
        Me.LbResultTime119.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime119.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime119.ForeColor = System.Drawing.Color.White
        Me.LbResultTime119.Location = New System.Drawing.Point(262, 782)
        Me.LbResultTime119.Name = "LbResultTime119"
        Me.LbResultTime119.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime119.TabIndex = 736
        Me.LbResultTime119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime119.Visible = False
        '
        'TbResult119
        '
        Me.TbResult119.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult119.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult119.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult119.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult119.Location = New System.Drawing.Point(322, 782)
        Me.TbResult119.Name = "TbResult119"
        Me.TbResult119.ReadOnly = True
        Me.TbResult119.Size = New System.Drawing.Size(68, 13)
        Me.TbResult119.TabIndex = 737
        '
        'LbResultTime120
        '
        Me.LbResultTime120.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime120.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime120.ForeColor = System.Drawing.Color.White
        Me.LbResultTime120.Location = New System.Drawing.Point(392, 782)
        Me.LbResultTime120.Name = "LbResultTime120"
        Me.LbResultTime120.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime120.TabIndex = 738
        Me.LbResultTime120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime120.Visible = False
        '
        'TbResult120
        '
        Me.TbResult120.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult120.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult120.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult120.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult120.Location = New System.Drawing.Point(452, 782)
        Me.TbResult120.Name = "TbResult120"
        Me.TbResult120.ReadOnly = True
        Me.TbResult120.Size = New System.Drawing.Size(68, 13)
        Me.TbResult120.TabIndex = 739
        '
        'LbResultTime121
        '
        Me.LbResultTime121.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime121.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime121.ForeColor = System.Drawing.Color.White
        Me.LbResultTime121.Location = New System.Drawing.Point(2, 782)
        Me.LbResultTime121.Name = "LbResultTime121"
        Me.LbResultTime121.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime121.TabIndex = 740
        Me.LbResultTime121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime121.Visible = False
        '
        'TbResult121
        '
        Me.TbResult121.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult121.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult121.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult121.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult121.Location = New System.Drawing.Point(62, 782)
        Me.TbResult121.Name = "TbResult121"
        Me.TbResult121.ReadOnly = True
        Me.TbResult121.Size = New System.Drawing.Size(68, 13)
        Me.TbResult121.TabIndex = 741
        '
        'LbResultTime122
        '
        Me.LbResultTime122.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime122.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime122.ForeColor = System.Drawing.Color.White
        Me.LbResultTime122.Location = New System.Drawing.Point(132, 782)
        Me.LbResultTime122.Name = "LbResultTime122"
        Me.LbResultTime122.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime122.TabIndex = 742
        Me.LbResultTime122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime122.Visible = False
        '
        'TbResult122
        '
        Me.TbResult122.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult122.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult122.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult122.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult122.Location = New System.Drawing.Point(192, 782)
        Me.TbResult122.Name = "TbResult122"
        Me.TbResult122.ReadOnly = True
        Me.TbResult122.Size = New System.Drawing.Size(68, 13)
        Me.TbResult122.TabIndex = 743
        '
        'LbResultTime123
        '
        Me.LbResultTime123.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime123.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime123.ForeColor = System.Drawing.Color.White
        Me.LbResultTime123.Location = New System.Drawing.Point(262, 782)
        Me.LbResultTime123.Name = "LbResultTime123"
        Me.LbResultTime123.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime123.TabIndex = 744
        Me.LbResultTime123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime123.Visible = False
        '
        'TbResult123
        '
        Me.TbResult123.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult123.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult123.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult123.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult123.Location = New System.Drawing.Point(322, 782)
        Me.TbResult123.Name = "TbResult123"
        Me.TbResult123.ReadOnly = True
        Me.TbResult123.Size = New System.Drawing.Size(68, 13)
        Me.TbResult123.TabIndex = 745
        '
        'LbResultTime124
        '
        Me.LbResultTime124.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime124.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime124.ForeColor = System.Drawing.Color.White
        Me.LbResultTime124.Location = New System.Drawing.Point(392, 808)
        Me.LbResultTime124.Name = "LbResultTime124"
        Me.LbResultTime124.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime124.TabIndex = 746
        Me.LbResultTime124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime124.Visible = False
        '
        'TbResult124
        '
        Me.TbResult124.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult124.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult124.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult124.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult124.Location = New System.Drawing.Point(452, 808)
        Me.TbResult124.Name = "TbResult124"
        Me.TbResult124.ReadOnly = True
        Me.TbResult124.Size = New System.Drawing.Size(68, 13)
        Me.TbResult124.TabIndex = 747
        '
        'LbResultTime125
        '
        Me.LbResultTime125.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime125.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime125.ForeColor = System.Drawing.Color.White
        Me.LbResultTime125.Location = New System.Drawing.Point(2, 808)
        Me.LbResultTime125.Name = "LbResultTime125"
        Me.LbResultTime125.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime125.TabIndex = 748
        Me.LbResultTime125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime125.Visible = False
        '
        'TbResult125
        '
        Me.TbResult125.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult125.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult125.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult125.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult125.Location = New System.Drawing.Point(62, 808)
        Me.TbResult125.Name = "TbResult125"
        Me.TbResult125.ReadOnly = True
        Me.TbResult125.Size = New System.Drawing.Size(68, 13)
        Me.TbResult125.TabIndex = 749
        '
        'LbResultTime126
        '
        Me.LbResultTime126.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime126.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime126.ForeColor = System.Drawing.Color.White
        Me.LbResultTime126.Location = New System.Drawing.Point(132, 808)
        Me.LbResultTime126.Name = "LbResultTime126"
        Me.LbResultTime126.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime126.TabIndex = 750
        Me.LbResultTime126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime126.Visible = False
        '
        'TbResult126
        '
        Me.TbResult126.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult126.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult126.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult126.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult126.Location = New System.Drawing.Point(192, 808)
        Me.TbResult126.Name = "TbResult126"
        Me.TbResult126.ReadOnly = True
        Me.TbResult126.Size = New System.Drawing.Size(68, 13)
        Me.TbResult126.TabIndex = 751
        '
        'LbResultTime127
        '
        Me.LbResultTime127.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime127.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime127.ForeColor = System.Drawing.Color.White
        Me.LbResultTime127.Location = New System.Drawing.Point(262, 834)
        Me.LbResultTime127.Name = "LbResultTime127"
        Me.LbResultTime127.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime127.TabIndex = 752
        Me.LbResultTime127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime127.Visible = False
        '
        'TbResult127
        '
        Me.TbResult127.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult127.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult127.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult127.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult127.Location = New System.Drawing.Point(322, 834)
        Me.TbResult127.Name = "TbResult127"
        Me.TbResult127.ReadOnly = True
        Me.TbResult127.Size = New System.Drawing.Size(68, 13)
        Me.TbResult127.TabIndex = 753
        '
        'LbResultTime128
        '
        Me.LbResultTime128.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime128.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime128.ForeColor = System.Drawing.Color.White
        Me.LbResultTime128.Location = New System.Drawing.Point(392, 834)
        Me.LbResultTime128.Name = "LbResultTime128"
        Me.LbResultTime128.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime128.TabIndex = 754
        Me.LbResultTime128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime128.Visible = False
        '
        'TbResult128
        '
        Me.TbResult128.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult128.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult128.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult128.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult128.Location = New System.Drawing.Point(452, 834)
        Me.TbResult128.Name = "TbResult128"
        Me.TbResult128.ReadOnly = True
        Me.TbResult128.Size = New System.Drawing.Size(68, 13)
        Me.TbResult128.TabIndex = 755
        '
        'LbResultTime129
        '
        Me.LbResultTime129.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime129.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime129.ForeColor = System.Drawing.Color.White
        Me.LbResultTime129.Location = New System.Drawing.Point(2, 834)
        Me.LbResultTime129.Name = "LbResultTime129"
        Me.LbResultTime129.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime129.TabIndex = 756
        Me.LbResultTime129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime129.Visible = False
        '
        'TbResult129
        '
        Me.TbResult129.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult129.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult129.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult129.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult129.Location = New System.Drawing.Point(62, 834)
        Me.TbResult129.Name = "TbResult129"
        Me.TbResult129.ReadOnly = True
        Me.TbResult129.Size = New System.Drawing.Size(68, 13)
        Me.TbResult129.TabIndex = 757
        '
        'LbResultTime130
        '
        Me.LbResultTime130.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime130.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime130.ForeColor = System.Drawing.Color.White
        Me.LbResultTime130.Location = New System.Drawing.Point(132, 834)
        Me.LbResultTime130.Name = "LbResultTime130"
        Me.LbResultTime130.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime130.TabIndex = 758
        Me.LbResultTime130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime130.Visible = False
        '
        'TbResult130
        '
        Me.TbResult130.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult130.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult130.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult130.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult130.Location = New System.Drawing.Point(192, 834)
        Me.TbResult130.Name = "TbResult130"
        Me.TbResult130.ReadOnly = True
        Me.TbResult130.Size = New System.Drawing.Size(68, 13)
        Me.TbResult130.TabIndex = 759
        '
        'LbResultTime131
        '
        Me.LbResultTime131.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime131.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime131.ForeColor = System.Drawing.Color.White
        Me.LbResultTime131.Location = New System.Drawing.Point(262, 834)
        Me.LbResultTime131.Name = "LbResultTime131"
        Me.LbResultTime131.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime131.TabIndex = 760
        Me.LbResultTime131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime131.Visible = False
        '
        'TbResult131
        '
        Me.TbResult131.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult131.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult131.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult131.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult131.Location = New System.Drawing.Point(322, 834)
        Me.TbResult131.Name = "TbResult131"
        Me.TbResult131.ReadOnly = True
        Me.TbResult131.Size = New System.Drawing.Size(68, 13)
        Me.TbResult131.TabIndex = 761
        '
        'LbResultTime132
        '
        Me.LbResultTime132.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime132.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime132.ForeColor = System.Drawing.Color.White
        Me.LbResultTime132.Location = New System.Drawing.Point(392, 860)
        Me.LbResultTime132.Name = "LbResultTime132"
        Me.LbResultTime132.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime132.TabIndex = 762
        Me.LbResultTime132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime132.Visible = False
        '
        'TbResult132
        '
        Me.TbResult132.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult132.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub
End Class
