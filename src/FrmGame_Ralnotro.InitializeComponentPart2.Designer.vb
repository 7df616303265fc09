Partial Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        PnlResultPanel.Controls.Add(TbResult59)
        PnlResultPanel.Controls.Add(LbResultTime60)
        PnlResultPanel.Controls.Add(TbResult60)
        PnlResultPanel.Controls.Add(LbResultTime61)
        PnlResultPanel.Controls.Add(TbResult61)
        PnlResultPanel.Controls.Add(LbResultTime62)
        PnlResultPanel.Controls.Add(TbResult62)
        PnlResultPanel.Controls.Add(LbResultTime63)
        PnlResultPanel.Controls.Add(TbResult63)
        PnlResultPanel.Controls.Add(LbResultTime64)
        PnlResultPanel.Controls.Add(TbResult64)
        PnlResultPanel.Controls.Add(LbResultTime65)
        PnlResultPanel.Controls.Add(TbResult65)
        PnlResultPanel.Controls.Add(LbResultTime66)
        PnlResultPanel.Controls.Add(TbResult66)
        PnlResultPanel.Controls.Add(LbResultTime67)
        PnlResultPanel.Controls.Add(TbResult67)
        PnlResultPanel.Controls.Add(LbResultTime68)
        PnlResultPanel.Controls.Add(TbResult68)
        PnlResultPanel.Controls.Add(LbResultTime69)
        PnlResultPanel.Controls.Add(TbResult69)
        PnlResultPanel.Controls.Add(LbResultTime70)
        PnlResultPanel.Controls.Add(TbResult70)
        PnlResultPanel.Controls.Add(LbResultTime71)
        PnlResultPanel.Controls.Add(TbResult71)
        PnlResultPanel.Controls.Add(LbResultTime72)
        PnlResultPanel.Controls.Add(TbResult72)
        PnlResultPanel.Controls.Add(LbResultTime73)
        PnlResultPanel.Controls.Add(TbResult73)
        PnlResultPanel.Controls.Add(LbResultTime74)
        PnlResultPanel.Controls.Add(TbResult74)
        PnlResultPanel.Controls.Add(LbResultTime75)
        PnlResultPanel.Controls.Add(TbResult75)
        PnlResultPanel.Controls.Add(LbResultTime76)
        PnlResultPanel.Controls.Add(TbResult76)
        PnlResultPanel.Controls.Add(LbResultTime77)
        PnlResultPanel.Controls.Add(TbResult77)
        PnlResultPanel.Controls.Add(LbResultTime78)
        PnlResultPanel.Controls.Add(TbResult78)
        PnlResultPanel.Controls.Add(LbResultTime79)
        PnlResultPanel.Controls.Add(TbResult79)
        PnlResultPanel.Controls.Add(LbResultTime80)
        PnlResultPanel.Controls.Add(TbResult80)
        PnlResultPanel.Controls.Add(LbResultTime81)
        PnlResultPanel.Controls.Add(TbResult81)
        PnlResultPanel.Controls.Add(LbResultTime82)
        PnlResultPanel.Controls.Add(TbResult82)
        PnlResultPanel.Controls.Add(LbResultTime83)
        PnlResultPanel.Controls.Add(TbResult83)
        PnlResultPanel.Controls.Add(LbResultTime84)
        PnlResultPanel.Controls.Add(TbResult84)
        PnlResultPanel.Controls.Add(LbResultTime85)
        PnlResultPanel.Controls.Add(TbResult85)
        PnlResultPanel.Controls.Add(LbResultTime86)
        PnlResultPanel.Controls.Add(TbResult86)
        PnlResultPanel.Controls.Add(LbResultTime87)
        PnlResultPanel.Controls.Add(TbResult87)
        PnlResultPanel.Controls.Add(LbResultTime88)
        PnlResultPanel.Controls.Add(TbResult88)
        PnlResultPanel.Controls.Add(LbResultTime89)
        PnlResultPanel.Controls.Add(TbResult89)
        PnlResultPanel.Controls.Add(LbResultTime90)
        PnlResultPanel.Controls.Add(TbResult90)
        PnlResultPanel.Controls.Add(LbResultTime91)
        PnlResultPanel.Controls.Add(TbResult91)
        PnlResultPanel.Controls.Add(LbResultTime92)
        PnlResultPanel.Controls.Add(TbResult92)
        PnlResultPanel.Controls.Add(LbResultTime93)
        PnlResultPanel.Controls.Add(TbResult93)
        PnlResultPanel.Controls.Add(LbResultTime94)
        PnlResultPanel.Controls.Add(TbResult94)
        PnlResultPanel.Controls.Add(LbResultTime95)
        PnlResultPanel.Controls.Add(TbResult95)
        PnlResultPanel.Controls.Add(LbResultTime96)
        PnlResultPanel.Controls.Add(TbResult96)
        PnlResultPanel.Controls.Add(LbResultTime97)
        PnlResultPanel.Controls.Add(TbResult97)
        PnlResultPanel.Controls.Add(LbResultTime98)
        PnlResultPanel.Controls.Add(TbResult98)
        PnlResultPanel.Controls.Add(LbResultTime99)
        PnlResultPanel.Controls.Add(TbResult99)
        PnlResultPanel.Controls.Add(LbResultTime100)
        PnlResultPanel.Controls.Add(TbResult100)
        PnlResultPanel.Controls.Add(LbResultTime101)
        PnlResultPanel.Controls.Add(TbResult101)
        PnlResultPanel.Controls.Add(LbResultTime102)
        PnlResultPanel.Controls.Add(TbResult102)
        PnlResultPanel.Controls.Add(LbResultTime103)
        PnlResultPanel.Controls.Add(TbResult103)
        PnlResultPanel.Controls.Add(LbResultTime104)
        PnlResultPanel.Controls.Add(TbResult104)
        PnlResultPanel.Controls.Add(LbResultTime105)
        PnlResultPanel.Controls.Add(TbResult105)
        PnlResultPanel.Controls.Add(LbResultTime106)
        PnlResultPanel.Controls.Add(TbResult106)
        PnlResultPanel.Controls.Add(LbResultTime107)
        PnlResultPanel.Controls.Add(TbResult107)
        PnlResultPanel.Controls.Add(LbResultTime108)
        PnlResultPanel.Controls.Add(TbResult108)
        PnlResultPanel.Controls.Add(LbResultTime109)
        PnlResultPanel.Controls.Add(TbResult109)
        PnlResultPanel.Controls.Add(LbResultTime110)
        PnlResultPanel.Controls.Add(TbResult110)
        PnlResultPanel.Controls.Add(LbResultTime111)
        PnlResultPanel.Controls.Add(TbResult111)
        PnlResultPanel.Controls.Add(LbResultTime112)
        PnlResultPanel.Controls.Add(TbResult112)
        PnlResultPanel.Controls.Add(LbResultTime113)
        PnlResultPanel.Controls.Add(TbResult113)
        PnlResultPanel.Controls.Add(LbResultTime114)
        PnlResultPanel.Controls.Add(TbResult114)
        PnlResultPanel.Controls.Add(LbResultTime115)
        PnlResultPanel.Controls.Add(TbResult115)
        PnlResultPanel.Controls.Add(LbResultTime116)
        PnlResultPanel.Controls.Add(TbResult116)
        PnlResultPanel.Controls.Add(LbResultTime117)
        PnlResultPanel.Controls.Add(TbResult117)
        PnlResultPanel.Controls.Add(LbResultTime118)
        PnlResultPanel.Controls.Add(TbResult118)
        PnlResultPanel.Controls.Add(LbResultTime119)
        PnlResultPanel.Controls.Add(TbResult119)
        PnlResultPanel.Controls.Add(LbResultTime120)
        PnlResultPanel.Controls.Add(TbResult120)
        PnlResultPanel.Controls.Add(LbResultTime121)
        PnlResultPanel.Controls.Add(TbResult121)
        PnlResultPanel.Controls.Add(LbResultTime122)
        PnlResultPanel.Controls.Add(TbResult122)
        PnlResultPanel.Controls.Add(LbResultTime123)
        PnlResultPanel.Controls.Add(TbResult123)
        PnlResultPanel.Controls.Add(LbResultTime124)
        PnlResultPanel.Controls.Add(TbResult124)
        PnlResultPanel.Controls.Add(LbResultTime125)
        PnlResultPanel.Controls.Add(TbResult125)
        PnlResultPanel.Controls.Add(LbResultTime126)
        PnlResultPanel.Controls.Add(TbResult126)
        PnlResultPanel.Controls.Add(LbResultTime127)
        PnlResultPanel.Controls.Add(TbResult127)
        PnlResultPanel.Controls.Add(LbResultTime128)
        PnlResultPanel.Controls.Add(TbResult128)
        PnlResultPanel.Controls.Add(LbResultTime129)
        PnlResultPanel.Controls.Add(TbResult129)
        PnlResultPanel.Controls.Add(LbResultTime130)
        PnlResultPanel.Controls.Add(TbResult130)
        PnlResultPanel.Controls.Add(LbResultTime131)
        PnlResultPanel.Controls.Add(TbResult131)
        PnlResultPanel.Controls.Add(LbResultTime132)
        PnlResultPanel.Controls.Add(TbResult132)
        PnlResultPanel.Controls.Add(LbResultTime133)
        PnlResultPanel.Controls.Add(TbResult133)
        PnlResultPanel.Controls.Add(LbResultTime134)
        PnlResultPanel.Controls.Add(TbResult134)
        PnlResultPanel.Controls.Add(LbResultTime135)
        PnlResultPanel.Controls.Add(TbResult135)
        PnlResultPanel.Controls.Add(LbResultTime136)
        PnlResultPanel.Controls.Add(TbResult136)
        PnlResultPanel.Controls.Add(LbResultTime137)
        PnlResultPanel.Controls.Add(TbResult137)
        PnlResultPanel.Controls.Add(LbResultTime138)
        PnlResultPanel.Controls.Add(TbResult138)
        PnlResultPanel.Controls.Add(LbResultTime139)
        PnlResultPanel.Controls.Add(TbResult139)
        PnlResultPanel.Controls.Add(LbResultTime140)
        PnlResultPanel.Controls.Add(TbResult140)
        PnlResultPanel.Controls.Add(LbResultTime141)
        PnlResultPanel.Controls.Add(TbResult141)
        PnlResultPanel.Controls.Add(LbResultTime142)
        PnlResultPanel.Controls.Add(TbResult142)
        PnlResultPanel.Controls.Add(LbResultTime143)
        PnlResultPanel.Controls.Add(TbResult143)
        PnlResultPanel.Controls.Add(LbResultTime144)
        PnlResultPanel.Controls.Add(TbResult144)
        PnlResultPanel.Controls.Add(LbResultTime145)
        PnlResultPanel.Controls.Add(TbResult145)
        PnlResultPanel.Controls.Add(LbResultTime146)
        PnlResultPanel.Controls.Add(TbResult146)
        PnlResultPanel.Controls.Add(LbResultTime147)
        PnlResultPanel.Controls.Add(TbResult147)
        PnlResultPanel.Controls.Add(LbResultTime148)
        PnlResultPanel.Controls.Add(TbResult148)
        PnlResultPanel.Controls.Add(LbResultTime149)
        PnlResultPanel.Controls.Add(TbResult149)
        PnlResultPanel.Controls.Add(LbResultTime150)
        PnlResultPanel.Controls.Add(TbResult150)
        '
        'PnlResultPanel
        '
        PnlResultPanel.Location = New System.Drawing.Point(0, 0)
        PnlResultPanel.Name = "PnlResultPanel"
        PnlResultPanel.Size = New System.Drawing.Size(500, 3300)
        PnlResultPanel.TabIndex = 0
        '
        'LbResultTime1
        '
        LbResultTime1.BackColor = System.Drawing.Color.DarkRed
        LbResultTime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime1.ForeColor = System.Drawing.Color.White
        LbResultTime1.Location = New System.Drawing.Point(2, 2)
        LbResultTime1.Name = "LbResultTime1"
        LbResultTime1.Size = New System.Drawing.Size(68, 20)
        LbResultTime1.TabIndex = 500
        LbResultTime1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime1.Visible = False
        '
        'TbResult1
        '
        TbResult1.BackColor = System.Drawing.Color.DarkRed
        TbResult1.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult1.ForeColor = System.Drawing.Color.Yellow
        TbResult1.Location = New System.Drawing.Point(62, 2)
        TbResult1.Name = "TbResult1"
        TbResult1.ReadOnly = True
        TbResult1.Size = New System.Drawing.Size(68, 13)
        TbResult1.TabIndex = 501
        '
        'LbResultTime2
        '
        LbResultTime2.BackColor = System.Drawing.Color.DarkRed
        LbResultTime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime2.ForeColor = System.Drawing.Color.White
        LbResultTime2.Location = New System.Drawing.Point(132, 2)
        LbResultTime2.Name = "LbResultTime2"
        LbResultTime2.Size = New System.Drawing.Size(68, 20)
        LbResultTime2.TabIndex = 502
        LbResultTime2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime2.Visible = False
        '
        'TbResult2
        '
        TbResult2.BackColor = System.Drawing.Color.DarkRed
        TbResult2.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult2.ForeColor = System.Drawing.Color.Yellow
        TbResult2.Location = New System.Drawing.Point(192, 2)
        TbResult2.Name = "TbResult2"
        TbResult2.ReadOnly = True
        TbResult2.Size = New System.Drawing.Size(68, 13)
        TbResult2.TabIndex = 503
        '
        'LbResultTime3
        '
        LbResultTime3.BackColor = System.Drawing.Color.DarkRed
        LbResultTime3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime3.ForeColor = System.Drawing.Color.White
        LbResultTime3.Location = New System.Drawing.Point(262, 2)
        LbResultTime3.Name = "LbResultTime3"
        LbResultTime3.Size = New System.Drawing.Size(68, 20)
        LbResultTime3.TabIndex = 504
        LbResultTime3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime3.Visible = False
        '
        'TbResult3
        '
        TbResult3.BackColor = System.Drawing.Color.DarkRed
        TbResult3.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult3.ForeColor = System.Drawing.Color.Yellow
        TbResult3.Location = New System.Drawing.Point(322, 2)
        TbResult3.Name = "TbResult3"
        TbResult3.ReadOnly = True
        TbResult3.Size = New System.Drawing.Size(68, 13)
        TbResult3.TabIndex = 505
        '
        'LbResultTime4
        '
        LbResultTime4.BackColor = System.Drawing.Color.DarkRed
        LbResultTime4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime4.ForeColor = System.Drawing.Color.White
        LbResultTime4.Location = New System.Drawing.Point(392, 28)
        LbResultTime4.Name = "LbResultTime4"
        LbResultTime4.Size = New System.Drawing.Size(68, 20)
        LbResultTime4.TabIndex = 506
        LbResultTime4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime4.Visible = False
        '
        'TbResult4
        '
        TbResult4.BackColor = System.Drawing.Color.DarkRed
        TbResult4.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult4.ForeColor = System.Drawing.Color.Yellow
        TbResult4.Location = New System.Drawing.Point(452, 28)
        TbResult4.Name = "TbResult4"
        TbResult4.ReadOnly = True
        TbResult4.Size = New System.Drawing.Size(68, 13)
        TbResult4.TabIndex = 507
        '
        'LbResultTime5
        '
        LbResultTime5.BackColor = System.Drawing.Color.DarkRed
        LbResultTime5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime5.ForeColor = System.Drawing.Color.White
        LbResultTime5.Location = New System.Drawing.Point(2, 28)
        LbResultTime5.Name = "LbResultTime5"
        LbResultTime5.Size = New System.Drawing.Size(68, 20)
        LbResultTime5.TabIndex = 508
        LbResultTime5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime5.Visible = False
        '
        'TbResult5
        '
        TbResult5.BackColor = System.Drawing.Color.DarkRed
        TbResult5.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult5.ForeColor = System.Drawing.Color.Yellow
        TbResult5.Location = New System.Drawing.Point(62, 28)
        TbResult5.Name = "TbResult5"
        TbResult5.ReadOnly = True
        TbResult5.Size = New System.Drawing.Size(68, 13)
        TbResult5.TabIndex = 509
        '
        'LbResultTime6
        '
        LbResultTime6.BackColor = System.Drawing.Color.DarkRed
        LbResultTime6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime6.ForeColor = System.Drawing.Color.White
        LbResultTime6.Location = New System.Drawing.Point(132, 28)
        LbResultTime6.Name = "LbResultTime6"
        LbResultTime6.Size = New System.Drawing.Size(68, 20)
        LbResultTime6.TabIndex = 510
        LbResultTime6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime6.Visible = False
        '
        'TbResult6
        '
        TbResult6.BackColor = System.Drawing.Color.DarkRed
        TbResult6.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult6.ForeColor = System.Drawing.Color.Yellow
        TbResult6.Location = New System.Drawing.Point(192, 28)
        TbResult6.Name = "TbResult6"
        TbResult6.ReadOnly = True
        TbResult6.Size = New System.Drawing.Size(68, 13)
        TbResult6.TabIndex = 511
        '
        'LbResultTime7
        '
        LbResultTime7.BackColor = System.Drawing.Color.DarkRed
        LbResultTime7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime7.ForeColor = System.Drawing.Color.White
        LbResultTime7.Location = New System.Drawing.Point(262, 54)
        LbResultTime7.Name = "LbResultTime7"
        LbResultTime7.Size = New System.Drawing.Size(68, 20)
        LbResultTime7.TabIndex = 512
        LbResultTime7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime7.Visible = False
        '
        'TbResult7
        '
        TbResult7.BackColor = System.Drawing.Color.DarkRed
        TbResult7.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult7.ForeColor = System.Drawing.Color.Yellow
        TbResult7.Location = New System.Drawing.Point(322, 54)
        TbResult7.Name = "TbResult7"
        TbResult7.ReadOnly = True
        TbResult7.Size = New System.Drawing.Size(68, 13)
        TbResult7.TabIndex = 513
        '
        'LbResultTime8
        '
        LbResultTime8.BackColor = System.Drawing.Color.DarkRed
        LbResultTime8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime8.ForeColor = System.Drawing.Color.White
        LbResultTime8.Location = New System.Drawing.Point(392, 54)
        LbResultTime8.Name = "LbResultTime8"
        LbResultTime8.Size = New System.Drawing.Size(68, 20)
        LbResultTime8.TabIndex = 514
        LbResultTime8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime8.Visible = False
        '
        'TbResult8
        '
        TbResult8.BackColor = System.Drawing.Color.DarkRed
        TbResult8.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult8.ForeColor = System.Drawing.Color.Yellow
        TbResult8.Location = New System.Drawing.Point(452, 54)
        TbResult8.Name = "TbResult8"
        TbResult8.ReadOnly = True
        TbResult8.Size = New System.Drawing.Size(68, 13)
        TbResult8.TabIndex = 515
        '
        'LbResultTime9
        '
        LbResultTime9.BackColor = System.Drawing.Color.DarkRed
        LbResultTime9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime9.ForeColor = System.Drawing.Color.White
        LbResultTime9.Location = New System.Drawing.Point(2, 54)
        LbResultTime9.Name = "LbResultTime9"
        LbResultTime9.Size = New System.Drawing.Size(68, 20)
        LbResultTime9.TabIndex = 516
        LbResultTime9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime9.Visible = False
        '
        'TbResult9
        '
        TbResult9.BackColor = System.Drawing.Color.DarkRed
        TbResult9.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult9.ForeColor = System.Drawing.Color.Yellow
        TbResult9.Location = New System.Drawing.Point(62, 54)
        TbResult9.Name = "TbResult9"
        TbResult9.ReadOnly = True
        TbResult9.Size = New System.Drawing.Size(68, 13)
        TbResult9.TabIndex = 517
        '
        'LbResultTime10
        '
        LbResultTime10.BackColor = System.Drawing.Color.DarkRed
        LbResultTime10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime10.ForeColor = System.Drawing.Color.White
        LbResultTime10.Location = New System.Drawing.Point(132, 54)
        LbResultTime10.Name = "LbResultTime10"
        LbResultTime10.Size = New System.Drawing.Size(68, 20)
        LbResultTime10.TabIndex = 518
        LbResultTime10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime10.Visible = False
        '
        'TbResult10
        '
        TbResult10.BackColor = System.Drawing.Color.DarkRed
        TbResult10.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult10.ForeColor = System.Drawing.Color.Yellow
        TbResult10.Location = New System.Drawing.Point(192, 54)
        TbResult10.Name = "TbResult10"
        TbResult10.ReadOnly = True
        TbResult10.Size = New System.Drawing.Size(68, 13)
        TbResult10.TabIndex = 519
        '
        'LbResultTime11
        '
        LbResultTime11.BackColor = System.Drawing.Color.DarkRed
        LbResultTime11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime11.ForeColor = System.Drawing.Color.White
        LbResultTime11.Location = New System.Drawing.Point(262, 54)
        LbResultTime11.Name = "LbResultTime11"
        LbResultTime11.Size = New System.Drawing.Size(68, 20)
        LbResultTime11.TabIndex = 520
        LbResultTime11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime11.Visible = False
        '
        'TbResult11
        '
        TbResult11.BackColor = System.Drawing.Color.DarkRed
        TbResult11.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult11.ForeColor = System.Drawing.Color.Yellow
        TbResult11.Location = New System.Drawing.Point(322, 54)
        TbResult11.Name = "TbResult11"
        TbResult11.ReadOnly = True
        TbResult11.Size = New System.Drawing.Size(68, 13)
        TbResult11.TabIndex = 521
        '
        'LbResultTime12
        '
        LbResultTime12.BackColor = System.Drawing.Color.DarkRed
        LbResultTime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime12.ForeColor = System.Drawing.Color.White
        LbResultTime12.Location = New System.Drawing.Point(392, 80)
        LbResultTime12.Name = "LbResultTime12"
        LbResultTime12.Size = New System.Drawing.Size(68, 20)
        LbResultTime12.TabIndex = 522
        LbResultTime12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime12.Visible = False
        '
        'TbResult12
        '
        TbResult12.BackColor = System.Drawing.Color.DarkRed
        TbResult12.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult12.ForeColor = System.Drawing.Color.Yellow
        TbResult12.Location = New System.Drawing.Point(452, 80)
        TbResult12.Name = "TbResult12"
        TbResult12.ReadOnly = True
        TbResult12.Size = New System.Drawing.Size(68, 13)
        TbResult12.TabIndex = 523
        '
        'LbResultTime13
        '
        LbResultTime13.BackColor = System.Drawing.Color.DarkRed
        LbResultTime13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime13.ForeColor = System.Drawing.Color.White
        LbResultTime13.Location = New System.Drawing.Point(2, 80)
        LbResultTime13.Name = "LbResultTime13"
        LbResultTime13.Size = New System.Drawing.Size(68, 20)
        LbResultTime13.TabIndex = 524
        LbResultTime13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime13.Visible = False
        '
        'TbResult13
        '
        TbResult13.BackColor = System.Drawing.Color.DarkRed
        TbResult13.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult13.ForeColor = System.Drawing.Color.Yellow
        TbResult13.Location = New System.Drawing.Point(62, 80)
        TbResult13.Name = "TbResult13"
        TbResult13.ReadOnly = True
        TbResult13.Size = New System.Drawing.Size(68, 13)
        TbResult13.TabIndex = 525
        '
        'LbResultTime14
        '
        LbResultTime14.BackColor = System.Drawing.Color.DarkRed
        LbResultTime14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime14.ForeColor = System.Drawing.Color.White
        LbResultTime14.Location = New System.Drawing.Point(132, 80)
        LbResultTime14.Name = "LbResultTime14"
        LbResultTime14.Size = New System.Drawing.Size(68, 20)
        LbResultTime14.TabIndex = 526
        LbResultTime14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime14.Visible = False
        '
        'TbResult14
        '
        TbResult14.BackColor = System.Drawing.Color.DarkRed
        TbResult14.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult14.ForeColor = System.Drawing.Color.Yellow
        TbResult14.Location = New System.Drawing.Point(192, 80)
        TbResult14.Name = "TbResult14"
        TbResult14.ReadOnly = True
        TbResult14.Size = New System.Drawing.Size(68, 13)
        TbResult14.TabIndex = 527
        '
        'LbResultTime15
        '
        LbResultTime15.BackColor = System.Drawing.Color.DarkRed
        LbResultTime15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime15.ForeColor = System.Drawing.Color.White
        LbResultTime15.Location = New System.Drawing.Point(262, 106)
        LbResultTime15.Name = "LbResultTime15"
        LbResultTime15.Size = New System.Drawing.Size(68, 20)
        LbResultTime15.TabIndex = 528
        LbResultTime15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime15.Visible = False
        '
        'TbResult15
        '
        TbResult15.BackColor = System.Drawing.Color.DarkRed
        TbResult15.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult15.ForeColor = System.Drawing.Color.Yellow
        TbResult15.Location = New System.Drawing.Point(322, 106)
        TbResult15.Name = "TbResult15"
        TbResult15.ReadOnly = True
        TbResult15.Size = New System.Drawing.Size(68, 13)
        TbResult15.TabIndex = 529
        '
        'LbResultTime16
        '
        LbResultTime16.BackColor = System.Drawing.Color.DarkRed
        LbResultTime16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime16.ForeColor = System.Drawing.Color.White
        LbResultTime16.Location = New System.Drawing.Point(392, 106)
        LbResultTime16.Name = "LbResultTime16"
        LbResultTime16.Size = New System.Drawing.Size(68, 20)
        LbResultTime16.TabIndex = 530
        LbResultTime16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime16.Visible = False
        '
        'TbResult16
        '
        TbResult16.BackColor = System.Drawing.Color.DarkRed
        TbResult16.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult16.ForeColor = System.Drawing.Color.Yellow
        TbResult16.Location = New System.Drawing.Point(452, 106)
        TbResult16.Name = "TbResult16"
        TbResult16.ReadOnly = True
        TbResult16.Size = New System.Drawing.Size(68, 13)
        TbResult16.TabIndex = 531
        '
        'LbResultTime17
        '
        LbResultTime17.BackColor = System.Drawing.Color.DarkRed
        LbResultTime17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime17.ForeColor = System.Drawing.Color.White
        LbResultTime17.Location = New System.Drawing.Point(2, 106)
        LbResultTime17.Name = "LbResultTime17"
        LbResultTime17.Size = New System.Drawing.Size(68, 20)
        LbResultTime17.TabIndex = 532
        LbResultTime17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime17.Visible = False
        '
        'TbResult17
        '
        TbResult17.BackColor = System.Drawing.Color.DarkRed
        TbResult17.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult17.ForeColor = System.Drawing.Color.Yellow
        TbResult17.Location = New System.Drawing.Point(62, 106)
        TbResult17.Name = "TbResult17"
        TbResult17.ReadOnly = True
        TbResult17.Size = New System.Drawing.Size(68, 13)
        TbResult17.TabIndex = 533
        '
        'LbResultTime18
        '
        LbResultTime18.BackColor = System.Drawing.Color.DarkRed
        LbResultTime18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime18.ForeColor = System.Drawing.Color.White
        LbResultTime18.Location = New System.Drawing.Point(132, 106)
        LbResultTime18.Name = "LbResultTime18"
        LbResultTime18.Size = New System.Drawing.Size(68, 20)
        LbResultTime18.TabIndex = 534
        LbResultTime18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime18.Visible = False
        '
        'TbResult18
        '
        TbResult18.BackColor = System.Drawing.Color.DarkRed
        TbResult18.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult18.ForeColor = System.Drawing.Color.Yellow
        TbResult18.Location = New System.Drawing.Point(192, 106)
        TbResult18.Name = "TbResult18"
        TbResult18.ReadOnly = True
        TbResult18.Size = New System.Drawing.Size(68, 13)
        TbResult18.TabIndex = 535
        '
        'LbResultTime19
        '
        LbResultTime19.BackColor = System.Drawing.Color.DarkRed
        LbResultTime19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime19.ForeColor = System.Drawing.Color.White
        LbResultTime19.Location = New System.Drawing.Point(262, 106)
        LbResultTime19.Name = "LbResultTime19"
        LbResultTime19.Size = New System.Drawing.Size(68, 20)
        LbResultTime19.TabIndex = 536
        LbResultTime19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime19.Visible = False
        '
        'TbResult19
        '
        TbResult19.BackColor = System.Drawing.Color.DarkRed
        TbResult19.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult19.ForeColor = System.Drawing.Color.Yellow
        TbResult19.Location = New System.Drawing.Point(322, 106)
        TbResult19.Name = "TbResult19"
        TbResult19.ReadOnly = True
        TbResult19.Size = New System.Drawing.Size(68, 13)
        TbResult19.TabIndex = 537
        '
        'LbResultTime20
        '
        LbResultTime20.BackColor = System.Drawing.Color.DarkRed
        LbResultTime20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime20.ForeColor = System.Drawing.Color.White
        LbResultTime20.Location = New System.Drawing.Point(392, 132)
        LbResultTime20.Name = "LbResultTime20"
        LbResultTime20.Size = New System.Drawing.Size(68, 20)
        LbResultTime20.TabIndex = 538
        LbResultTime20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime20.Visible = False
        '
        'TbResult20
        '
        TbResult20.BackColor = System.Drawing.Color.DarkRed
        TbResult20.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult20.ForeColor = System.Drawing.Color.Yellow
        TbResult20.Location = New System.Drawing.Point(452, 132)
        TbResult20.Name = "TbResult20"
        TbResult20.ReadOnly = True
        TbResult20.Size = New System.Drawing.Size(68, 13)
        TbResult20.TabIndex = 539
        '
        'LbResultTime21
        '
        LbResultTime21.BackColor = System.Drawing.Color.DarkRed
        LbResultTime21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime21.ForeColor = System.Drawing.Color.White
        LbResultTime21.Location = New System.Drawing.Point(2, 132)
        LbResultTime21.Name = "LbResultTime21"
        LbResultTime21.Size = New System.Drawing.Size(68, 20)
        LbResultTime21.TabIndex = 540
        LbResultTime21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime21.Visible = False
        '
        'TbResult21
        '
        TbResult21.BackColor = System.Drawing.Color.DarkRed
        TbResult21.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult21.ForeColor = System.Drawing.Color.Yellow
        TbResult21.Location = New System.Drawing.Point(62, 132)
        TbResult21.Name = "TbResult21"
        TbResult21.ReadOnly = True
        TbResult21.Size = New System.Drawing.Size(68, 13)
        TbResult21.TabIndex = 541
        '
        'LbResultTime22
        '
        LbResultTime22.BackColor = System.Drawing.Color.DarkRed
        LbResultTime22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime22.ForeColor = System.Drawing.Color.White
        LbResultTime22.Location = New System.Drawing.Point(132, 132)
        LbResultTime22.Name = "LbResultTime22"
        LbResultTime22.Size = New System.Drawing.Size(68, 20)
        LbResultTime22.TabIndex = 542
        LbResultTime22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime22.Visible = False
        '
        'TbResult22
        '
        TbResult22.BackColor = System.Drawing.Color.DarkRed
        TbResult22.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult22.ForeColor = System.Drawing.Color.Yellow
        TbResult22.Location = New System.Drawing.Point(192, 132)
        TbResult22.Name = "TbResult22"
        TbResult22.ReadOnly = True
        TbResult22.Size = New System.Drawing.Size(68, 13)
        TbResult22.TabIndex = 543
        '
        'LbResultTime23
        '
        LbResultTime23.BackColor = System.Drawing.Color.DarkRed
        LbResultTime23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime23.ForeColor = System.Drawing.Color.White
        LbResultTime23.Location = New System.Drawing.Point(262, 158)
        LbResultTime23.Name = "LbResultTime23"
        LbResultTime23.Size = New System.Drawing.Size(68, 20)
        LbResultTime23.TabIndex = 544
        LbResultTime23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime23.Visible = False
        '
        'TbResult23
        '
        TbResult23.BackColor = System.Drawing.Color.DarkRed
        TbResult23.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult23.ForeColor = System.Drawing.Color.Yellow
        TbResult23.Location = New System.Drawing.Point(322, 158)
        TbResult23.Name = "TbResult23"
        TbResult23.ReadOnly = True
        TbResult23.Size = New System.Drawing.Size(68, 13)
        TbResult23.TabIndex = 545
        '
        'LbResultTime24
        '
        LbResultTime24.BackColor = System.Drawing.Color.DarkRed
        LbResultTime24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime24.ForeColor = System.Drawing.Color.White
        LbResultTime24.Location = New System.Drawing.Point(392, 158)
        LbResultTime24.Name = "LbResultTime24"
        LbResultTime24.Size = New System.Drawing.Size(68, 20)
        LbResultTime24.TabIndex = 546
        LbResultTime24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime24.Visible = False
        '
        'TbResult24
        '
        TbResult24.BackColor = System.Drawing.Color.DarkRed
        TbResult24.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult24.ForeColor = System.Drawing.Color.Yellow
        TbResult24.Location = New System.Drawing.Point(452, 158)
        TbResult24.Name = "TbResult24"
        TbResult24.ReadOnly = True
        TbResult24.Size = New System.Drawing.Size(68, 13)
        TbResult24.TabIndex = 547
        '
        'LbResultTime25
        '
        LbResultTime25.BackColor = System.Drawing.Color.DarkRed
        LbResultTime25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime25.ForeColor = System.Drawing.Color.White
        LbResultTime25.Location = New System.Drawing.Point(2, 158)
        LbResultTime25.Name = "LbResultTime25"
        LbResultTime25.Size = New System.Drawing.Size(68, 20)
        LbResultTime25.TabIndex = 548
        LbResultTime25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime25.Visible = False
        '
        'TbResult25
        '
        TbResult25.BackColor = System.Drawing.Color.DarkRed
        TbResult25.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult25.ForeColor = System.Drawing.Color.Yellow
        TbResult25.Location = New System.Drawing.Point(62, 158)
        TbResult25.Name = "TbResult25"
        TbResult25.ReadOnly = True
        TbResult25.Size = New System.Drawing.Size(68, 13)
        TbResult25.TabIndex = 549
        '
        'LbResultTime26
        '
        LbResultTime26.BackColor = System.Drawing.Color.DarkRed
        LbResultTime26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime26.ForeColor = System.Drawing.Color.White
        LbResultTime26.Location = New System.Drawing.Point(132, 158)
        LbResultTime26.Name = "LbResultTime26"
        LbResultTime26.Size = New System.Drawing.Size(68, 20)
        LbResultTime26.TabIndex = 550
        LbResultTime26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime26.Visible = False
        '
        'TbResult26
        '
        TbResult26.BackColor = System.Drawing.Color.DarkRed
        TbResult26.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult26.ForeColor = System.Drawing.Color.Yellow
        TbResult26.Location = New System.Drawing.Point(192, 158)
        TbResult26.Name = "TbResult26"
        TbResult26.ReadOnly = True
        TbResult26.Size = New System.Drawing.Size(68, 13)
        TbResult26.TabIndex = 551
        '
        'LbResultTime27
        '
        LbResultTime27.BackColor = System.Drawing.Color.DarkRed
        LbResultTime27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime27.ForeColor = System.Drawing.Color.White
        LbResultTime27.Location = New System.Drawing.Point(262, 158)
        LbResultTime27.Name = "LbResultTime27"
        LbResultTime27.Size = New System.Drawing.Size(68, 20)
        LbResultTime27.TabIndex = 552
        LbResultTime27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime27.Visible = False
        '
        'TbResult27
        '
        TbResult27.BackColor = System.Drawing.Color.DarkRed
        TbResult27.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult27.ForeColor = System.Drawing.Color.Yellow
        TbResult27.Location = New System.Drawing.Point(322, 158)
        TbResult27.Name = "TbResult27"
        TbResult27.ReadOnly = True
        TbResult27.Size = New System.Drawing.Size(68, 13)
        TbResult27.TabIndex = 553
        '
        'LbResultTime28
        '
        LbResultTime28.BackColor = System.Drawing.Color.DarkRed
        LbResultTime28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime28.ForeColor = System.Drawing.Color.White
        LbResultTime28.Location = New System.Drawing.Point(392, 184)
        LbResultTime28.Name = "LbResultTime28"
        LbResultTime28.Size = New System.Drawing.Size(68, 20)
        LbResultTime28.TabIndex = 554
        LbResultTime28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime28.Visible = False
        '
        'TbResult28
        '
        TbResult28.BackColor = System.Drawing.Color.DarkRed
        TbResult28.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult28.ForeColor = System.Drawing.Color.Yellow
        TbResult28.Location = New System.Drawing.Point(452, 184)
        TbResult28.Name = "TbResult28"
        TbResult28.ReadOnly = True
        TbResult28.Size = New System.Drawing.Size(68, 13)
        TbResult28.TabIndex = 555
        '
        'LbResultTime29
        '
        LbResultTime29.BackColor = System.Drawing.Color.DarkRed
        LbResultTime29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime29.ForeColor = System.Drawing.Color.White
        LbResultTime29.Location = New System.Drawing.Point(2, 184)
        LbResultTime29.Name = "LbResultTime29"
        LbResultTime29.Size = New System.Drawing.Size(68, 20)
        LbResultTime29.TabIndex = 556
        LbResultTime29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime29.Visible = False
        '
        'TbResult29
        '
        TbResult29.BackColor = System.Drawing.Color.DarkRed
        TbResult29.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult29.ForeColor = System.Drawing.Color.Yellow
        TbResult29.Location = New System.Drawing.Point(62, 184)
        TbResult29.Name = "TbResult29"
        TbResult29.ReadOnly = True
        TbResult29.Size = New System.Drawing.Size(68, 13)
        TbResult29.TabIndex = 557
        '
        'LbResultTime30
        '
        LbResultTime30.BackColor = System.Drawing.Color.DarkRed
        LbResultTime30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime30.ForeColor = System.Drawing.Color.White
        LbResultTime30.Location = New System.Drawing.Point(132, 184)
        LbResultTime30.Name = "LbResultTime30"
        LbResultTime30.Size = New System.Drawing.Size(68, 20)
        LbResultTime30.TabIndex = 558
        LbResultTime30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime30.Visible = False
        '
        'TbResult30
        '
        TbResult30.BackColor = System.Drawing.Color.DarkRed
        TbResult30.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult30.ForeColor = System.Drawing.Color.Yellow
        TbResult30.Location = New System.Drawing.Point(192, 184)
        TbResult30.Name = "TbResult30"
        TbResult30.ReadOnly = True
        TbResult30.Size = New System.Drawing.Size(68, 13)
        TbResult30.TabIndex = 559
        '
        'LbResultTime31
        '
        LbResultTime31.BackColor = System.Drawing.Color.DarkRed
        LbResultTime31.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime31.ForeColor = System.Drawing.Color.White
        LbResultTime31.Location = New System.Drawing.Point(262, 210)
        LbResultTime31.Name = "LbResultTime31"
        LbResultTime31.Size = New System.Drawing.Size(68, 20)
        LbResultTime31.TabIndex = 560
        LbResultTime31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime31.Visible = False
        '
        'TbResult31
        '
        TbResult31.BackColor = System.Drawing.Color.DarkRed
        TbResult31.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult31.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult31.ForeColor = System.Drawing.Color.Yellow
        TbResult31.Location = New System.Drawing.Point(322, 210)
        TbResult31.Name = "TbResult31"
        TbResult31.ReadOnly = True
        TbResult31.Size = New System.Drawing.Size(68, 13)
        TbResult31.TabIndex = 561
        '
        'LbResultTime32
        '
        LbResultTime32.BackColor = System.Drawing.Color.DarkRed
        LbResultTime32.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime32.ForeColor = System.Drawing.Color.White
        LbResultTime32.Location = New System.Drawing.Point(392, 210)
        LbResultTime32.Name = "LbResultTime32"
        LbResultTime32.Size = New System.Drawing.Size(68, 20)
        LbResultTime32.TabIndex = 562
        LbResultTime32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime32.Visible = False
        '
        'TbResult32
        '
        TbResult32.BackColor = System.Drawing.Color.DarkRed
        TbResult32.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult32.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult32.ForeColor = System.Drawing.Color.Yellow
        TbResult32.Location = New System.Drawing.Point(452, 210)
        TbResult32.Name = "TbResult32"
        TbResult32.ReadOnly = True
        TbResult32.Size = New System.Drawing.Size(68, 13)
        TbResult32.TabIndex = 563
        '
        'LbResultTime33
        '
        LbResultTime33.BackColor = System.Drawing.Color.DarkRed
        LbResultTime33.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime33.ForeColor = System.Drawing.Color.White
        LbResultTime33.Location = New System.Drawing.Point(2, 210)
        LbResultTime33.Name = "LbResultTime33"
        LbResultTime33.Size = New System.Drawing.Size(68, 20)
        LbResultTime33.TabIndex = 564
        LbResultTime33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime33.Visible = False
        '
        'TbResult33
        '
        TbResult33.BackColor = System.Drawing.Color.DarkRed
        TbResult33.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult33.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult33.ForeColor = System.Drawing.Color.Yellow
        TbResult33.Location = New System.Drawing.Point(62, 210)
        TbResult33.Name = "TbResult33"
        TbResult33.ReadOnly = True
        TbResult33.Size = New System.Drawing.Size(68, 13)
        TbResult33.TabIndex = 565
        '
        'LbResultTime34
        '
        LbResultTime34.BackColor = System.Drawing.Color.DarkRed
        LbResultTime34.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime34.ForeColor = System.Drawing.Color.White
        LbResultTime34.Location = New System.Drawing.Point(132, 210)
        LbResultTime34.Name = "LbResultTime34"
        LbResultTime34.Size = New System.Drawing.Size(68, 20)
        LbResultTime34.TabIndex = 566
        LbResultTime34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime34.Visible = False
        '
        'TbResult34
        '
        TbResult34.BackColor = System.Drawing.Color.DarkRed
        TbResult34.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult34.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult34.ForeColor = System.Drawing.Color.Yellow
        TbResult34.Location = New System.Drawing.Point(192, 210)
        TbResult34.Name = "TbResult34"
        TbResult34.ReadOnly = True
        TbResult34.Size = New System.Drawing.Size(68, 13)
        TbResult34.TabIndex = 567
        '
        'LbResultTime35
        '
        LbResultTime35.BackColor = System.Drawing.Color.DarkRed
        LbResultTime35.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime35.ForeColor = System.Drawing.Color.White
        LbResultTime35.Location = New System.Drawing.Point(262, 210)
        LbResultTime35.Name = "LbResultTime35"
        LbResultTime35.Size = New System.Drawing.Size(68, 20)
        LbResultTime35.TabIndex = 568
        LbResultTime35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime35.Visible = False
        '
        'TbResult35
        '
        TbResult35.BackColor = System.Drawing.Color.DarkRed
        TbResult35.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult35.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult35.ForeColor = System.Drawing.Color.Yellow
        TbResult35.Location = New System.Drawing.Point(322, 210)
        TbResult35.Name = "TbResult35"
        TbResult35.ReadOnly = True
        TbResult35.Size = New System.Drawing.Size(68, 13)
        TbResult35.TabIndex = 569
        '
        'LbResultTime36
        '
        LbResultTime36.BackColor = System.Drawing.Color.DarkRed
        LbResultTime36.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LbResultTime36.ForeColor = System.Drawing.Color.White
        LbResultTime36.Location = New System.Drawing.Point(392, 236)
        LbResultTime36.Name = "LbResultTime36"
        LbResultTime36.Size = New System.Drawing.Size(68, 20)
        LbResultTime36.TabIndex = 570
        LbResultTime36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LbResultTime36.Visible = False
        '
        'TbResult36
        '
        TbResult36.BackColor = System.Drawing.Color.DarkRed
        TbResult36.BorderStyle = System.Windows.Forms.BorderStyle.None
        TbResult36.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TbResult36.ForeColor = System.Drawing.Color.Yellow
        TbResult36.Location = New System.Drawing.Point(452, 236)
        TbResult36.Name = "TbResult36"
        TbResult36.ReadOnly = True
    End Sub

End Class
