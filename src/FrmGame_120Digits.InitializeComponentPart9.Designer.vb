Partial Class FrmGame_120Digits
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.PnlBlack.Controls.Add(Me.TbBlack47)
        Me.PnlBlack.Controls.Add(Me.TbBlack44)
        Me.PnlBlack.Controls.Add(Me.TbBlack45)
        Me.PnlBlack.Controls.Add(Me.TbBlack46)
        Me.PnlBlack.Controls.Add(Me.Lb101)
        Me.PnlBlack.Controls.Add(Me.Lb100)
        Me.PnlBlack.Controls.Add(Me.Lb99)
        Me.PnlBlack.Controls.Add(Me.Lb98)
        Me.PnlBlack.Controls.Add(Me.Lb97)
        Me.PnlBlack.Controls.Add(Me.Lb96)
        Me.PnlBlack.Controls.Add(Me.TbBlack37)
        Me.PnlBlack.Controls.Add(Me.TbBlack36)
        Me.PnlBlack.Controls.Add(Me.TbBlack41)
        Me.PnlBlack.Controls.Add(Me.TbBlack38)
        Me.PnlBlack.Controls.Add(Me.TbBlack39)
        Me.PnlBlack.Controls.Add(Me.TbBlack40)
        Me.PnlBlack.Controls.Add(Me.Lb95)
        Me.PnlBlack.Controls.Add(Me.Lb94)
        Me.PnlBlack.Controls.Add(Me.Lb93)
        Me.PnlBlack.Controls.Add(Me.Lb92)
        Me.PnlBlack.Controls.Add(Me.Lb91)
        Me.PnlBlack.Controls.Add(Me.Lb90)
        Me.PnlBlack.Controls.Add(Me.TbBlack31)
        Me.PnlBlack.Controls.Add(Me.TbBlack30)
        Me.PnlBlack.Controls.Add(Me.TbBlack35)
        Me.PnlBlack.Controls.Add(Me.TbBlack32)
        Me.PnlBlack.Controls.Add(Me.TbBlack33)
        Me.PnlBlack.Controls.Add(Me.TbBlack34)
        Me.PnlBlack.Controls.Add(Me.Lb89)
        Me.PnlBlack.Controls.Add(Me.Lb88)
        Me.PnlBlack.Controls.Add(Me.Lb87)
        Me.PnlBlack.Controls.Add(Me.Lb86)
        Me.PnlBlack.Controls.Add(Me.Lb85)
        Me.PnlBlack.Controls.Add(Me.Lb84)
        Me.PnlBlack.Controls.Add(Me.TbBlack25)
        Me.PnlBlack.Controls.Add(Me.TbBlack24)
        Me.PnlBlack.Controls.Add(Me.TbBlack29)
        Me.PnlBlack.Controls.Add(Me.TbBlack26)
        Me.PnlBlack.Controls.Add(Me.TbBlack27)
        Me.PnlBlack.Controls.Add(Me.TbBlack28)
        Me.PnlBlack.Controls.Add(Me.Lb83)
        Me.PnlBlack.Controls.Add(Me.Lb82)
        Me.PnlBlack.Controls.Add(Me.Lb81)
        Me.PnlBlack.Controls.Add(Me.Lb80)
        Me.PnlBlack.Controls.Add(Me.Lb79)
        Me.PnlBlack.Controls.Add(Me.Lb78)
        Me.PnlBlack.Controls.Add(Me.TbBlack19)
        Me.PnlBlack.Controls.Add(Me.TbBlack18)
        Me.PnlBlack.Controls.Add(Me.TbBlack23)
        Me.PnlBlack.Controls.Add(Me.TbBlack20)
        Me.PnlBlack.Controls.Add(Me.TbBlack21)
        Me.PnlBlack.Controls.Add(Me.TbBlack22)
        Me.PnlBlack.Controls.Add(Me.Lb77)
        Me.PnlBlack.Controls.Add(Me.Lb76)
        Me.PnlBlack.Controls.Add(Me.Lb75)
        Me.PnlBlack.Controls.Add(Me.Lb74)
        Me.PnlBlack.Controls.Add(Me.Lb73)
        Me.PnlBlack.Controls.Add(Me.Lb72)
        Me.PnlBlack.Controls.Add(Me.TbBlack13)
        Me.PnlBlack.Controls.Add(Me.TbBlack12)
        Me.PnlBlack.Controls.Add(Me.TbBlack17)
        Me.PnlBlack.Controls.Add(Me.TbBlack14)
        Me.PnlBlack.Controls.Add(Me.TbBlack15)
        Me.PnlBlack.Controls.Add(Me.TbBlack16)
        Me.PnlBlack.Controls.Add(Me.Lb71)
        Me.PnlBlack.Controls.Add(Me.Lb70)
        Me.PnlBlack.Controls.Add(Me.Lb69)
        Me.PnlBlack.Controls.Add(Me.Lb68)
        Me.PnlBlack.Controls.Add(Me.Lb67)
        Me.PnlBlack.Controls.Add(Me.Lb66)
        Me.PnlBlack.Controls.Add(Me.TbBlack07)
        Me.PnlBlack.Controls.Add(Me.TbBlack06)
        Me.PnlBlack.Controls.Add(Me.TbBlack11)
        Me.PnlBlack.Controls.Add(Me.TbBlack08)
        Me.PnlBlack.Controls.Add(Me.TbBlack09)
        Me.PnlBlack.Controls.Add(Me.TbBlack10)
        Me.PnlBlack.Controls.Add(Me.Lb65)
        Me.PnlBlack.Controls.Add(Me.Lb64)
        Me.PnlBlack.Controls.Add(Me.Lb63)
        Me.PnlBlack.Controls.Add(Me.Lb62)
        Me.PnlBlack.Controls.Add(Me.Lb61)
        Me.PnlBlack.Controls.Add(Me.Lb60)
        Me.PnlBlack.Controls.Add(Me.TbBlack01)
        Me.PnlBlack.Controls.Add(Me.TbBlack00)
        Me.PnlBlack.Controls.Add(Me.TbBlack05)
        Me.PnlBlack.Controls.Add(Me.TbBlack02)
        Me.PnlBlack.Controls.Add(Me.TbBlack03)
        Me.PnlBlack.Controls.Add(Me.TbBlack04)
        Me.PnlBlack.ForeColor = System.Drawing.Color.White
        Me.PnlBlack.Location = New System.Drawing.Point(537, 168)
        Me.PnlBlack.Name = "PnlBlack"
        Me.PnlBlack.Size = New System.Drawing.Size(340, 525)
        Me.PnlBlack.TabIndex = 282
        Me.PnlBlack.Tag = "Black"
        '
        'LblBlack
        '
        Me.LblBlack.BackColor = System.Drawing.Color.Black
        Me.LblBlack.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LblBlack.ForeColor = System.Drawing.Color.White
        Me.LblBlack.Location = New System.Drawing.Point(0, 0)
        Me.LblBlack.Name = "LblBlack"
        Me.LblBlack.Size = New System.Drawing.Size(340, 20)
        Me.LblBlack.TabIndex = 164
        Me.LblBlack.Text = "Black"
        '
        'Lb119
        '
        Me.Lb119.BackColor = System.Drawing.Color.Transparent
        Me.Lb119.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb119.ForeColor = System.Drawing.Color.Black
        Me.Lb119.ImageIndex = 2
        Me.Lb119.Location = New System.Drawing.Point(291, 472)
        Me.Lb119.Name = "Lb119"
        Me.Lb119.Size = New System.Drawing.Size(42, 15)
        Me.Lb119.TabIndex = 162
        Me.Lb119.Text = "60"
        Me.Lb119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb118
        '
        Me.Lb118.BackColor = System.Drawing.Color.Transparent
        Me.Lb118.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb118.ForeColor = System.Drawing.Color.Black
        Me.Lb118.ImageIndex = 2
        Me.Lb118.Location = New System.Drawing.Point(236, 472)
        Me.Lb118.Name = "Lb118"
        Me.Lb118.Size = New System.Drawing.Size(42, 15)
        Me.Lb118.TabIndex = 161
        Me.Lb118.Text = "59"
        Me.Lb118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb117
        '
        Me.Lb117.BackColor = System.Drawing.Color.Transparent
        Me.Lb117.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb117.ForeColor = System.Drawing.Color.Black
        Me.Lb117.ImageIndex = 2
        Me.Lb117.Location = New System.Drawing.Point(178, 472)
        Me.Lb117.Name = "Lb117"
        Me.Lb117.Size = New System.Drawing.Size(42, 15)
        Me.Lb117.TabIndex = 160
        Me.Lb117.Text = "58"
        Me.Lb117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb116
        '
        Me.Lb116.BackColor = System.Drawing.Color.Transparent
        Me.Lb116.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb116.ForeColor = System.Drawing.Color.Black
        Me.Lb116.ImageIndex = 2
        Me.Lb116.Location = New System.Drawing.Point(119, 472)
        Me.Lb116.Name = "Lb116"
        Me.Lb116.Size = New System.Drawing.Size(42, 15)
        Me.Lb116.TabIndex = 159
        Me.Lb116.Text = "57"
        Me.Lb116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb115
        '
        Me.Lb115.BackColor = System.Drawing.Color.Transparent
        Me.Lb115.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb115.ForeColor = System.Drawing.Color.Black
        Me.Lb115.ImageIndex = 2
        Me.Lb115.Location = New System.Drawing.Point(61, 472)
        Me.Lb115.Name = "Lb115"
        Me.Lb115.Size = New System.Drawing.Size(42, 15)
        Me.Lb115.TabIndex = 158
        Me.Lb115.Text = "56"
        Me.Lb115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb114
        '
        Me.Lb114.BackColor = System.Drawing.Color.Transparent
        Me.Lb114.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb114.ForeColor = System.Drawing.Color.Black
        Me.Lb114.ImageIndex = 2
        Me.Lb114.Location = New System.Drawing.Point(4, 472)
        Me.Lb114.Name = "Lb114"
        Me.Lb114.Size = New System.Drawing.Size(42, 15)
        Me.Lb114.TabIndex = 157
        Me.Lb114.Text = "55"
        Me.Lb114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbBlack55
        '
        Me.TbBlack55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack55.Location = New System.Drawing.Point(61, 490)
        Me.TbBlack55.MaxLength = 2
        Me.TbBlack55.Multiline = True
        Me.TbBlack55.Name = "TbBlack55"
        Me.TbBlack55.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack55.TabIndex = 152
        Me.TbBlack55.Tag = "55"
        Me.TbBlack55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack54
        '
        Me.TbBlack54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack54.Location = New System.Drawing.Point(4, 490)
        Me.TbBlack54.MaxLength = 2
        Me.TbBlack54.Multiline = True
        Me.TbBlack54.Name = "TbBlack54"
        Me.TbBlack54.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack54.TabIndex = 151
        Me.TbBlack54.Tag = "54"
        Me.TbBlack54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack59
        '
        Me.TbBlack59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack59.Location = New System.Drawing.Point(291, 490)
        Me.TbBlack59.MaxLength = 2
        Me.TbBlack59.Multiline = True
        Me.TbBlack59.Name = "TbBlack59"
        Me.TbBlack59.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack59.TabIndex = 153
        Me.TbBlack59.Tag = "59"
        Me.TbBlack59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack56
        '
        Me.TbBlack56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack56.Location = New System.Drawing.Point(119, 490)
        Me.TbBlack56.MaxLength = 2
        Me.TbBlack56.Multiline = True
        Me.TbBlack56.Name = "TbBlack56"
        Me.TbBlack56.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack56.TabIndex = 154
        Me.TbBlack56.Tag = "56"
        Me.TbBlack56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack57
        '
        Me.TbBlack57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack57.Location = New System.Drawing.Point(178, 490)
        Me.TbBlack57.MaxLength = 2
        Me.TbBlack57.Multiline = True
        Me.TbBlack57.Name = "TbBlack57"
        Me.TbBlack57.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack57.TabIndex = 155
        Me.TbBlack57.Tag = "57"
        Me.TbBlack57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack58
        '
        Me.TbBlack58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack58.Location = New System.Drawing.Point(236, 490)
        Me.TbBlack58.MaxLength = 2
        Me.TbBlack58.Multiline = True
        Me.TbBlack58.Name = "TbBlack58"
        Me.TbBlack58.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack58.TabIndex = 156
        Me.TbBlack58.Tag = "58"
        Me.TbBlack58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb113
        '
        Me.Lb113.BackColor = System.Drawing.Color.Transparent
        Me.Lb113.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb113.ForeColor = System.Drawing.Color.Black
        Me.Lb113.ImageIndex = 2
        Me.Lb113.Location = New System.Drawing.Point(291, 424)
        Me.Lb113.Name = "Lb113"
        Me.Lb113.Size = New System.Drawing.Size(42, 15)
        Me.Lb113.TabIndex = 150
        Me.Lb113.Text = "54"
        Me.Lb113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb112
        '
        Me.Lb112.BackColor = System.Drawing.Color.Transparent
        Me.Lb112.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb112.ForeColor = System.Drawing.Color.Black
        Me.Lb112.ImageIndex = 2
        Me.Lb112.Location = New System.Drawing.Point(236, 424)
        Me.Lb112.Name = "Lb112"
        Me.Lb112.Size = New System.Drawing.Size(42, 15)
        Me.Lb112.TabIndex = 149
        Me.Lb112.Text = "53"
        Me.Lb112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb111
        '
        Me.Lb111.BackColor = System.Drawing.Color.Transparent
        Me.Lb111.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb111.ForeColor = System.Drawing.Color.Black
        Me.Lb111.ImageIndex = 2
        Me.Lb111.Location = New System.Drawing.Point(178, 424)
        Me.Lb111.Name = "Lb111"
        Me.Lb111.Size = New System.Drawing.Size(42, 15)
        Me.Lb111.TabIndex = 148
        Me.Lb111.Text = "52"
        Me.Lb111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb110
        '
        Me.Lb110.BackColor = System.Drawing.Color.Transparent
        Me.Lb110.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb110.ForeColor = System.Drawing.Color.Black
        Me.Lb110.ImageIndex = 2
        Me.Lb110.Location = New System.Drawing.Point(119, 424)
        Me.Lb110.Name = "Lb110"
        Me.Lb110.Size = New System.Drawing.Size(42, 15)
        Me.Lb110.TabIndex = 147
        Me.Lb110.Text = "51"
        Me.Lb110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb109
        '
        Me.Lb109.BackColor = System.Drawing.Color.Transparent
        Me.Lb109.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb109.ForeColor = System.Drawing.Color.Black
        Me.Lb109.ImageIndex = 2
        Me.Lb109.Location = New System.Drawing.Point(61, 424)
        Me.Lb109.Name = "Lb109"
        Me.Lb109.Size = New System.Drawing.Size(42, 15)
        Me.Lb109.TabIndex = 146
        Me.Lb109.Text = "50"
        Me.Lb109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb108
        '
        Me.Lb108.BackColor = System.Drawing.Color.Transparent
        Me.Lb108.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb108.ForeColor = System.Drawing.Color.Black
        Me.Lb108.ImageIndex = 2
        Me.Lb108.Location = New System.Drawing.Point(4, 424)
        Me.Lb108.Name = "Lb108"
        Me.Lb108.Size = New System.Drawing.Size(42, 15)
        Me.Lb108.TabIndex = 145
        Me.Lb108.Text = "49"
        Me.Lb108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbBlack49
        '
        Me.TbBlack49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack49.Location = New System.Drawing.Point(61, 442)
        Me.TbBlack49.MaxLength = 2
        Me.TbBlack49.Multiline = True
        Me.TbBlack49.Name = "TbBlack49"
        Me.TbBlack49.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack49.TabIndex = 140
        Me.TbBlack49.Tag = "49"
        Me.TbBlack49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack48
        '
        Me.TbBlack48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack48.Location = New System.Drawing.Point(4, 442)
        Me.TbBlack48.MaxLength = 2
        Me.TbBlack48.Multiline = True
        Me.TbBlack48.Name = "TbBlack48"
        Me.TbBlack48.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack48.TabIndex = 139
        Me.TbBlack48.Tag = "48"
        Me.TbBlack48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack53
        '
        Me.TbBlack53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack53.Location = New System.Drawing.Point(291, 442)
        Me.TbBlack53.MaxLength = 2
        Me.TbBlack53.Multiline = True
        Me.TbBlack53.Name = "TbBlack53"
        Me.TbBlack53.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack53.TabIndex = 141
        Me.TbBlack53.Tag = "53"
        Me.TbBlack53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack50
        '
        Me.TbBlack50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack50.Location = New System.Drawing.Point(119, 442)
        Me.TbBlack50.MaxLength = 2
        Me.TbBlack50.Multiline = True
        Me.TbBlack50.Name = "TbBlack50"
        Me.TbBlack50.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack50.TabIndex = 142
        Me.TbBlack50.Tag = "50"
        Me.TbBlack50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack51
        '
        Me.TbBlack51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack51.Location = New System.Drawing.Point(178, 442)
        Me.TbBlack51.MaxLength = 2
        Me.TbBlack51.Multiline = True
        Me.TbBlack51.Name = "TbBlack51"
        Me.TbBlack51.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack51.TabIndex = 143
        Me.TbBlack51.Tag = "51"
        Me.TbBlack51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack52
        '
        Me.TbBlack52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack52.Location = New System.Drawing.Point(236, 442)
        Me.TbBlack52.MaxLength = 2
        Me.TbBlack52.Multiline = True
        Me.TbBlack52.Name = "TbBlack52"
        Me.TbBlack52.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack52.TabIndex = 144
        Me.TbBlack52.Tag = "52"
        Me.TbBlack52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb107
        '
        Me.Lb107.BackColor = System.Drawing.Color.Transparent
        Me.Lb107.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb107.ForeColor = System.Drawing.Color.Black
        Me.Lb107.ImageIndex = 2
        Me.Lb107.Location = New System.Drawing.Point(291, 372)
        Me.Lb107.Name = "Lb107"
        Me.Lb107.Size = New System.Drawing.Size(42, 15)
        Me.Lb107.TabIndex = 138
        Me.Lb107.Text = "48"
        Me.Lb107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb106
        '
        Me.Lb106.BackColor = System.Drawing.Color.Transparent
        Me.Lb106.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb106.ForeColor = System.Drawing.Color.Black
        Me.Lb106.ImageIndex = 2
        Me.Lb106.Location = New System.Drawing.Point(236, 372)
        Me.Lb106.Name = "Lb106"
        Me.Lb106.Size = New System.Drawing.Size(42, 15)
        Me.Lb106.TabIndex = 137
        Me.Lb106.Text = "47"
        Me.Lb106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb105
        '
        Me.Lb105.BackColor = System.Drawing.Color.Transparent
        Me.Lb105.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb105.ForeColor = System.Drawing.Color.Black
        Me.Lb105.ImageIndex = 2
        Me.Lb105.Location = New System.Drawing.Point(178, 372)
        Me.Lb105.Name = "Lb105"
        Me.Lb105.Size = New System.Drawing.Size(42, 15)
        Me.Lb105.TabIndex = 136
        Me.Lb105.Text = "46"
        Me.Lb105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb104
        '
        Me.Lb104.BackColor = System.Drawing.Color.Transparent
        Me.Lb104.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb104.ForeColor = System.Drawing.Color.Black
        Me.Lb104.ImageIndex = 2
        Me.Lb104.Location = New System.Drawing.Point(119, 372)
        Me.Lb104.Name = "Lb104"
        Me.Lb104.Size = New System.Drawing.Size(42, 15)
        Me.Lb104.TabIndex = 135
        Me.Lb104.Text = "45"
        Me.Lb104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb103
        '
        Me.Lb103.BackColor = System.Drawing.Color.Transparent
        Me.Lb103.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb103.ForeColor = System.Drawing.Color.Black
        Me.Lb103.ImageIndex = 2
        Me.Lb103.Location = New System.Drawing.Point(61, 372)
        Me.Lb103.Name = "Lb103"
        Me.Lb103.Size = New System.Drawing.Size(42, 15)
        Me.Lb103.TabIndex = 134
        Me.Lb103.Text = "44"
        Me.Lb103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb102
        '
        Me.Lb102.BackColor = System.Drawing.Color.Transparent
        Me.Lb102.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb102.ForeColor = System.Drawing.Color.Black
        Me.Lb102.ImageIndex = 2
        Me.Lb102.Location = New System.Drawing.Point(4, 372)
        Me.Lb102.Name = "Lb102"
        Me.Lb102.Size = New System.Drawing.Size(42, 15)
        Me.Lb102.TabIndex = 133
        Me.Lb102.Text = "43"
        Me.Lb102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbBlack43
        '
        Me.TbBlack43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack43.Location = New System.Drawing.Point(61, 390)
        Me.TbBlack43.MaxLength = 2
        Me.TbBlack43.Multiline = True
        Me.TbBlack43.Name = "TbBlack43"
        Me.TbBlack43.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack43.TabIndex = 128
        Me.TbBlack43.Tag = "43"
        Me.TbBlack43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack42
        '
        Me.TbBlack42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack42.Location = New System.Drawing.Point(4, 390)
        Me.TbBlack42.MaxLength = 2
        Me.TbBlack42.Multiline = True
        Me.TbBlack42.Name = "TbBlack42"
        Me.TbBlack42.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack42.TabIndex = 127
        Me.TbBlack42.Tag = "42"
        Me.TbBlack42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack47
        '
        Me.TbBlack47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack47.Location = New System.Drawing.Point(291, 390)
        Me.TbBlack47.MaxLength = 2
        Me.TbBlack47.Multiline = True
        Me.TbBlack47.Name = "TbBlack47"
        Me.TbBlack47.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack47.TabIndex = 129
        Me.TbBlack47.Tag = "47"
        Me.TbBlack47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack44
        '
        Me.TbBlack44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack44.Location = New System.Drawing.Point(119, 390)
        Me.TbBlack44.MaxLength = 2
        Me.TbBlack44.Multiline = True
        Me.TbBlack44.Name = "TbBlack44"
        Me.TbBlack44.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack44.TabIndex = 130
        Me.TbBlack44.Tag = "44"
        Me.TbBlack44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack45
        '
        Me.TbBlack45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack45.Location = New System.Drawing.Point(178, 390)
        Me.TbBlack45.MaxLength = 2
        Me.TbBlack45.Multiline = True
        Me.TbBlack45.Name = "TbBlack45"
        Me.TbBlack45.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack45.TabIndex = 131
        Me.TbBlack45.Tag = "45"
        Me.TbBlack45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack46
        '
        Me.TbBlack46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack46.Location = New System.Drawing.Point(236, 390)
        Me.TbBlack46.MaxLength = 2
        Me.TbBlack46.Multiline = True
        Me.TbBlack46.Name = "TbBlack46"
        Me.TbBlack46.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack46.TabIndex = 132
        Me.TbBlack46.Tag = "46"
        Me.TbBlack46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb101
        '
        Me.Lb101.BackColor = System.Drawing.Color.Transparent
        Me.Lb101.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb101.ForeColor = System.Drawing.Color.Black
        Me.Lb101.ImageIndex = 2
        Me.Lb101.Location = New System.Drawing.Point(291, 319)
        Me.Lb101.Name = "Lb101"
        Me.Lb101.Size = New System.Drawing.Size(42, 15)
        Me.Lb101.TabIndex = 126
        Me.Lb101.Text = "42"
        Me.Lb101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb100
        '
        Me.Lb100.BackColor = System.Drawing.Color.Transparent
        Me.Lb100.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb100.ForeColor = System.Drawing.Color.Black
        Me.Lb100.ImageIndex = 2
        Me.Lb100.Location = New System.Drawing.Point(236, 319)
        Me.Lb100.Name = "Lb100"
        Me.Lb100.Size = New System.Drawing.Size(42, 15)
        Me.Lb100.TabIndex = 125
        Me.Lb100.Text = "41"
        Me.Lb100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb99
        '
        Me.Lb99.BackColor = System.Drawing.Color.Transparent
        Me.Lb99.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb99.ForeColor = System.Drawing.Color.Black
        Me.Lb99.ImageIndex = 2
        Me.Lb99.Location = New System.Drawing.Point(178, 319)
        Me.Lb99.Name = "Lb99"
        Me.Lb99.Size = New System.Drawing.Size(42, 15)
        Me.Lb99.TabIndex = 124
        Me.Lb99.Text = "40"
        Me.Lb99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb98
        '
        Me.Lb98.BackColor = System.Drawing.Color.Transparent
        Me.Lb98.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb98.ForeColor = System.Drawing.Color.Black
        Me.Lb98.ImageIndex = 2
        Me.Lb98.Location = New System.Drawing.Point(119, 319)
        Me.Lb98.Name = "Lb98"
        Me.Lb98.Size = New System.Drawing.Size(42, 15)
        Me.Lb98.TabIndex = 123
        Me.Lb98.Text = "39"
        Me.Lb98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb97
        '
        Me.Lb97.BackColor = System.Drawing.Color.Transparent
        Me.Lb97.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb97.ForeColor = System.Drawing.Color.Black
        Me.Lb97.ImageIndex = 2
        Me.Lb97.Location = New System.Drawing.Point(61, 319)
        Me.Lb97.Name = "Lb97"
        Me.Lb97.Size = New System.Drawing.Size(42, 15)
        Me.Lb97.TabIndex = 122
        Me.Lb97.Text = "38"
        Me.Lb97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb96
        '
        Me.Lb96.BackColor = System.Drawing.Color.Transparent
        Me.Lb96.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb96.ForeColor = System.Drawing.Color.Black
        Me.Lb96.ImageIndex = 2
        Me.Lb96.Location = New System.Drawing.Point(4, 319)
        Me.Lb96.Name = "Lb96"
        Me.Lb96.Size = New System.Drawing.Size(42, 15)
        Me.Lb96.TabIndex = 121
        Me.Lb96.Text = "37"
        Me.Lb96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbBlack37
        '
        Me.TbBlack37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack37.Location = New System.Drawing.Point(61, 337)
        Me.TbBlack37.MaxLength = 2
        Me.TbBlack37.Multiline = True
        Me.TbBlack37.Name = "TbBlack37"
        Me.TbBlack37.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack37.TabIndex = 116
        Me.TbBlack37.Tag = "37"
        Me.TbBlack37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack36
        '
        Me.TbBlack36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack36.Location = New System.Drawing.Point(4, 337)
        Me.TbBlack36.MaxLength = 2
        Me.TbBlack36.Multiline = True
        Me.TbBlack36.Name = "TbBlack36"
        Me.TbBlack36.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack36.TabIndex = 115
        Me.TbBlack36.Tag = "36"
        Me.TbBlack36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack41
        '
        Me.TbBlack41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack41.Location = New System.Drawing.Point(291, 337)
        Me.TbBlack41.MaxLength = 2
        Me.TbBlack41.Multiline = True
        Me.TbBlack41.Name = "TbBlack41"
        Me.TbBlack41.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack41.TabIndex = 117
        Me.TbBlack41.Tag = "41"
        Me.TbBlack41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack38
        '
        Me.TbBlack38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack38.Location = New System.Drawing.Point(119, 337)
        Me.TbBlack38.MaxLength = 2
        Me.TbBlack38.Multiline = True
        Me.TbBlack38.Name = "TbBlack38"
        Me.TbBlack38.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack38.TabIndex = 118
        Me.TbBlack38.Tag = "38"
        Me.TbBlack38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack39
        '
        Me.TbBlack39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack39.Location = New System.Drawing.Point(177, 337)
        Me.TbBlack39.MaxLength = 2
        Me.TbBlack39.Multiline = True
        Me.TbBlack39.Name = "TbBlack39"
        Me.TbBlack39.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack39.TabIndex = 119
        Me.TbBlack39.Tag = "39"
        Me.TbBlack39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack40
        '
        Me.TbBlack40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack40.Location = New System.Drawing.Point(236, 337)
        Me.TbBlack40.MaxLength = 2
        Me.TbBlack40.Multiline = True
        Me.TbBlack40.Name = "TbBlack40"
        Me.TbBlack40.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack40.TabIndex = 120
        Me.TbBlack40.Tag = "40"
        Me.TbBlack40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb95
        '
        Me.Lb95.BackColor = System.Drawing.Color.Transparent
        Me.Lb95.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb95.ForeColor = System.Drawing.Color.Black
        Me.Lb95.ImageIndex = 2
        Me.Lb95.Location = New System.Drawing.Point(294, 269)
        Me.Lb95.Name = "Lb95"
        Me.Lb95.Size = New System.Drawing.Size(42, 15)
        Me.Lb95.TabIndex = 114
        Me.Lb95.Text = "36"
        Me.Lb95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb94
        '
        Me.Lb94.BackColor = System.Drawing.Color.Transparent
        Me.Lb94.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb94.ForeColor = System.Drawing.Color.Black
        Me.Lb94.ImageIndex = 2
        Me.Lb94.Location = New System.Drawing.Point(239, 269)
        Me.Lb94.Name = "Lb94"
        Me.Lb94.Size = New System.Drawing.Size(42, 15)
        Me.Lb94.TabIndex = 113
        Me.Lb94.Text = "35"
        Me.Lb94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb93
        '
        Me.Lb93.BackColor = System.Drawing.Color.Transparent
        Me.Lb93.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb93.ForeColor = System.Drawing.Color.Black
        Me.Lb93.ImageIndex = 2
        Me.Lb93.Location = New System.Drawing.Point(181, 269)
        Me.Lb93.Name = "Lb93"
        Me.Lb93.Size = New System.Drawing.Size(42, 15)
        Me.Lb93.TabIndex = 112
        Me.Lb93.Tag = ""
        Me.Lb93.Text = "34"
        Me.Lb93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb92
        '
        Me.Lb92.BackColor = System.Drawing.Color.Transparent
        Me.Lb92.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb92.ForeColor = System.Drawing.Color.Black
        Me.Lb92.ImageIndex = 2
        Me.Lb92.Location = New System.Drawing.Point(119, 269)
        Me.Lb92.Name = "Lb92"
        Me.Lb92.Size = New System.Drawing.Size(42, 15)
        Me.Lb92.TabIndex = 111
        Me.Lb92.Tag = ""
        Me.Lb92.Text = "33"
        Me.Lb92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb91
        '
        Me.Lb91.BackColor = System.Drawing.Color.Transparent
        Me.Lb91.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb91.ForeColor = System.Drawing.Color.Black
        Me.Lb91.ImageIndex = 2
        Me.Lb91.Location = New System.Drawing.Point(61, 270)
        Me.Lb91.Name = "Lb91"
        Me.Lb91.Size = New System.Drawing.Size(42, 15)
        Me.Lb91.TabIndex = 110
        Me.Lb91.Tag = ""
        Me.Lb91.Text = "32"
        Me.Lb91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb90
        '
        Me.Lb90.BackColor = System.Drawing.Color.Transparent
        Me.Lb90.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb90.ForeColor = System.Drawing.Color.Black
        Me.Lb90.ImageIndex = 2
        Me.Lb90.Location = New System.Drawing.Point(4, 269)
        Me.Lb90.Name = "Lb90"
        Me.Lb90.Size = New System.Drawing.Size(42, 15)
        Me.Lb90.TabIndex = 109
        Me.Lb90.Text = "31"
        Me.Lb90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbBlack31
        '
        Me.TbBlack31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack31.Location = New System.Drawing.Point(61, 287)
        Me.TbBlack31.MaxLength = 2
        Me.TbBlack31.Multiline = True
        Me.TbBlack31.Name = "TbBlack31"
        Me.TbBlack31.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack31.TabIndex = 104
        Me.TbBlack31.Tag = "31"
        Me.TbBlack31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack30
        '
        Me.TbBlack30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack30.Location = New System.Drawing.Point(4, 287)
        Me.TbBlack30.MaxLength = 2
        Me.TbBlack30.Multiline = True
        Me.TbBlack30.Name = "TbBlack30"
        Me.TbBlack30.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack30.TabIndex = 103
        Me.TbBlack30.Tag = "30"
        Me.TbBlack30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack35
        '
        Me.TbBlack35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack35.Location = New System.Drawing.Point(291, 287)
        Me.TbBlack35.MaxLength = 2
        Me.TbBlack35.Multiline = True
        Me.TbBlack35.Name = "TbBlack35"
        Me.TbBlack35.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack35.TabIndex = 105
        Me.TbBlack35.Tag = "35"
        Me.TbBlack35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack32
        '
        Me.TbBlack32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack32.Location = New System.Drawing.Point(119, 287)
        Me.TbBlack32.MaxLength = 2
        Me.TbBlack32.Multiline = True
        Me.TbBlack32.Name = "TbBlack32"
        Me.TbBlack32.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack32.TabIndex = 106
        Me.TbBlack32.Tag = "32"
        Me.TbBlack32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack33
        '
        Me.TbBlack33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack33.Location = New System.Drawing.Point(178, 287)
        Me.TbBlack33.MaxLength = 2
        Me.TbBlack33.Multiline = True
        Me.TbBlack33.Name = "TbBlack33"
        Me.TbBlack33.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack33.TabIndex = 107
        Me.TbBlack33.Tag = "33"
        Me.TbBlack33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack34
        '
        Me.TbBlack34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack34.Location = New System.Drawing.Point(236, 287)
        Me.TbBlack34.MaxLength = 2
        Me.TbBlack34.Multiline = True
        Me.TbBlack34.Name = "TbBlack34"
        Me.TbBlack34.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack34.TabIndex = 108
        Me.TbBlack34.Tag = "34"
        Me.TbBlack34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb89
        '
        Me.Lb89.BackColor = System.Drawing.Color.Transparent
        Me.Lb89.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb89.ForeColor = System.Drawing.Color.Black
        Me.Lb89.ImageIndex = 3
        Me.Lb89.Location = New System.Drawing.Point(291, 221)
        Me.Lb89.Name = "Lb89"
        Me.Lb89.Size = New System.Drawing.Size(42, 15)
        Me.Lb89.TabIndex = 102
        Me.Lb89.Text = "30"
        Me.Lb89.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb88
        '
        Me.Lb88.BackColor = System.Drawing.Color.Transparent
        Me.Lb88.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb88.ForeColor = System.Drawing.Color.Black
        Me.Lb88.ImageIndex = 3
        Me.Lb88.Location = New System.Drawing.Point(236, 221)
        Me.Lb88.Name = "Lb88"
        Me.Lb88.Size = New System.Drawing.Size(42, 15)
        Me.Lb88.TabIndex = 101
        Me.Lb88.Text = "29"
        Me.Lb88.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb87
        '
        Me.Lb87.BackColor = System.Drawing.Color.Transparent
        Me.Lb87.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb87.ForeColor = System.Drawing.Color.Black
        Me.Lb87.ImageIndex = 3
        Me.Lb87.Location = New System.Drawing.Point(178, 221)
        Me.Lb87.Name = "Lb87"
        Me.Lb87.Size = New System.Drawing.Size(42, 15)
        Me.Lb87.TabIndex = 100
        Me.Lb87.Text = "28"
        Me.Lb87.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb86
        '
        Me.Lb86.BackColor = System.Drawing.Color.Transparent
        Me.Lb86.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb86.ForeColor = System.Drawing.Color.Black
        Me.Lb86.ImageIndex = 3
        Me.Lb86.Location = New System.Drawing.Point(119, 223)
        Me.Lb86.Name = "Lb86"
        Me.Lb86.Size = New System.Drawing.Size(42, 15)
        Me.Lb86.TabIndex = 99
        Me.Lb86.Text = "27"
        Me.Lb86.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb85
        '
        Me.Lb85.BackColor = System.Drawing.Color.Transparent
        Me.Lb85.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb85.ForeColor = System.Drawing.Color.Black
        Me.Lb85.ImageIndex = 3
        Me.Lb85.Location = New System.Drawing.Point(61, 221)
        Me.Lb85.Name = "Lb85"
        Me.Lb85.Size = New System.Drawing.Size(42, 15)
        Me.Lb85.TabIndex = 98
        Me.Lb85.Text = "26"
        Me.Lb85.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb84
        '
        Me.Lb84.BackColor = System.Drawing.Color.Transparent
        Me.Lb84.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb84.ForeColor = System.Drawing.Color.Black
        Me.Lb84.ImageIndex = 3
        Me.Lb84.Location = New System.Drawing.Point(4, 221)
        Me.Lb84.Name = "Lb84"
        Me.Lb84.Size = New System.Drawing.Size(42, 15)
        Me.Lb84.TabIndex = 97
        Me.Lb84.Text = "25"
        Me.Lb84.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TbBlack25
        '
        Me.TbBlack25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack25.Location = New System.Drawing.Point(61, 239)
        Me.TbBlack25.MaxLength = 2
        Me.TbBlack25.Multiline = True
        Me.TbBlack25.Name = "TbBlack25"
        Me.TbBlack25.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack25.TabIndex = 92
        Me.TbBlack25.Tag = "25"
        Me.TbBlack25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack24
        '
        Me.TbBlack24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack24.Location = New System.Drawing.Point(4, 239)
        Me.TbBlack24.MaxLength = 2
        Me.TbBlack24.Multiline = True
        Me.TbBlack24.Name = "TbBlack24"
        Me.TbBlack24.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack24.TabIndex = 91
        Me.TbBlack24.Tag = "24"
        Me.TbBlack24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack29
        '
        Me.TbBlack29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack29.Location = New System.Drawing.Point(291, 239)
        Me.TbBlack29.MaxLength = 2
        Me.TbBlack29.Multiline = True
        Me.TbBlack29.Name = "TbBlack29"
        Me.TbBlack29.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack29.TabIndex = 93
        Me.TbBlack29.Tag = "29"
        Me.TbBlack29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack26
        '
        Me.TbBlack26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack26.Location = New System.Drawing.Point(119, 239)
        Me.TbBlack26.MaxLength = 2
        Me.TbBlack26.Multiline = True
        Me.TbBlack26.Name = "TbBlack26"
        Me.TbBlack26.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack26.TabIndex = 94
        Me.TbBlack26.Tag = "26"
        Me.TbBlack26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack27
        '
        Me.TbBlack27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack27.Location = New System.Drawing.Point(178, 239)
        Me.TbBlack27.MaxLength = 2
        Me.TbBlack27.Multiline = True
        Me.TbBlack27.Name = "TbBlack27"
        Me.TbBlack27.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack27.TabIndex = 95
        Me.TbBlack27.Tag = "27"
        Me.TbBlack27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack28
        '
        Me.TbBlack28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack28.Location = New System.Drawing.Point(236, 239)
        Me.TbBlack28.MaxLength = 2
        Me.TbBlack28.Multiline = True
        Me.TbBlack28.Name = "TbBlack28"
        Me.TbBlack28.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack28.TabIndex = 96
        Me.TbBlack28.Tag = "28"
        Me.TbBlack28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb83
        '
        Me.Lb83.BackColor = System.Drawing.Color.Transparent
        Me.Lb83.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb83.ForeColor = System.Drawing.Color.Black
        Me.Lb83.ImageIndex = 3
        Me.Lb83.Location = New System.Drawing.Point(291, 170)
        Me.Lb83.Name = "Lb83"
        Me.Lb83.Size = New System.Drawing.Size(42, 15)
        Me.Lb83.TabIndex = 90
        Me.Lb83.Text = "24"
        Me.Lb83.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb82
        '
        Me.Lb82.BackColor = System.Drawing.Color.Transparent
        Me.Lb82.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb82.ForeColor = System.Drawing.Color.Black
        Me.Lb82.ImageIndex = 3
        Me.Lb82.Location = New System.Drawing.Point(236, 170)
        Me.Lb82.Name = "Lb82"
        Me.Lb82.Size = New System.Drawing.Size(42, 15)
        Me.Lb82.TabIndex = 89
        Me.Lb82.Text = "23"
        Me.Lb82.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb81
        '
        Me.Lb81.BackColor = System.Drawing.Color.Transparent
        Me.Lb81.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb81.ForeColor = System.Drawing.Color.Black
        Me.Lb81.ImageIndex = 3
        Me.Lb81.Location = New System.Drawing.Point(178, 170)
        Me.Lb81.Name = "Lb81"
        Me.Lb81.Size = New System.Drawing.Size(42, 15)
        Me.Lb81.TabIndex = 88
        Me.Lb81.Text = "22"
        Me.Lb81.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb80
        '
        Me.Lb80.BackColor = System.Drawing.Color.Transparent
        Me.Lb80.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb80.ForeColor = System.Drawing.Color.Black
        Me.Lb80.ImageIndex = 3
        Me.Lb80.Location = New System.Drawing.Point(119, 170)
        Me.Lb80.Name = "Lb80"
        Me.Lb80.Size = New System.Drawing.Size(42, 15)
        Me.Lb80.TabIndex = 87
        Me.Lb80.Text = "21"
        Me.Lb80.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb79
        '
        Me.Lb79.BackColor = System.Drawing.Color.Transparent
        Me.Lb79.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb79.ForeColor = System.Drawing.Color.Black
        Me.Lb79.ImageIndex = 3
        Me.Lb79.Location = New System.Drawing.Point(61, 170)
        Me.Lb79.Name = "Lb79"
        Me.Lb79.Size = New System.Drawing.Size(42, 15)
        Me.Lb79.TabIndex = 86
        Me.Lb79.Text = "20"
        Me.Lb79.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb78
        '
        Me.Lb78.BackColor = System.Drawing.Color.Transparent
        Me.Lb78.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb78.ForeColor = System.Drawing.Color.Black
        Me.Lb78.ImageIndex = 3
        Me.Lb78.Location = New System.Drawing.Point(4, 170)
        Me.Lb78.Name = "Lb78"
        Me.Lb78.Size = New System.Drawing.Size(42, 15)
        Me.Lb78.TabIndex = 85
        Me.Lb78.Text = "19"
        Me.Lb78.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TbBlack19
        '
        Me.TbBlack19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack19.Location = New System.Drawing.Point(61, 188)
        Me.TbBlack19.MaxLength = 2
        Me.TbBlack19.Multiline = True
        Me.TbBlack19.Name = "TbBlack19"
        Me.TbBlack19.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack19.TabIndex = 80
        Me.TbBlack19.Tag = "19"
        Me.TbBlack19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack18
        '
        Me.TbBlack18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack18.Location = New System.Drawing.Point(4, 188)
        Me.TbBlack18.MaxLength = 2
        Me.TbBlack18.Multiline = True
        Me.TbBlack18.Name = "TbBlack18"
        Me.TbBlack18.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack18.TabIndex = 79
        Me.TbBlack18.Tag = "18"
        Me.TbBlack18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack23
        '
        Me.TbBlack23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack23.Location = New System.Drawing.Point(291, 188)
        Me.TbBlack23.MaxLength = 2
        Me.TbBlack23.Multiline = True
        Me.TbBlack23.Name = "TbBlack23"
        Me.TbBlack23.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack23.TabIndex = 81
        Me.TbBlack23.Tag = "23"
        Me.TbBlack23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack20
        '
        Me.TbBlack20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack20.Location = New System.Drawing.Point(119, 188)
        Me.TbBlack20.MaxLength = 2
        Me.TbBlack20.Multiline = True
        Me.TbBlack20.Name = "TbBlack20"
        Me.TbBlack20.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack20.TabIndex = 82
        Me.TbBlack20.Tag = "20"
        Me.TbBlack20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack21
        '
        Me.TbBlack21.AcceptsReturn = True
        Me.TbBlack21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack21.Location = New System.Drawing.Point(178, 188)
        Me.TbBlack21.MaxLength = 2
        Me.TbBlack21.Multiline = True
        Me.TbBlack21.Name = "TbBlack21"
        Me.TbBlack21.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack21.TabIndex = 83
        Me.TbBlack21.Tag = "21"
        Me.TbBlack21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack22
        '
        Me.TbBlack22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack22.Location = New System.Drawing.Point(236, 188)
        Me.TbBlack22.MaxLength = 2
        Me.TbBlack22.Multiline = True
        Me.TbBlack22.Name = "TbBlack22"
        Me.TbBlack22.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack22.TabIndex = 84
        Me.TbBlack22.Tag = "22"
        Me.TbBlack22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb77
        '
        Me.Lb77.BackColor = System.Drawing.Color.Transparent
        Me.Lb77.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb77.ForeColor = System.Drawing.Color.Black
        Me.Lb77.ImageIndex = 3
        Me.Lb77.Location = New System.Drawing.Point(291, 119)
        Me.Lb77.Name = "Lb77"
        Me.Lb77.Size = New System.Drawing.Size(42, 15)
        Me.Lb77.TabIndex = 78
        Me.Lb77.Text = "18"
        Me.Lb77.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb76
        '
        Me.Lb76.BackColor = System.Drawing.Color.Transparent
        Me.Lb76.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb76.ForeColor = System.Drawing.Color.Black
        Me.Lb76.ImageIndex = 3
        Me.Lb76.Location = New System.Drawing.Point(236, 119)
        Me.Lb76.Name = "Lb76"
        Me.Lb76.Size = New System.Drawing.Size(42, 15)
        Me.Lb76.TabIndex = 77
        Me.Lb76.Text = "17"
        Me.Lb76.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb75
        '
        Me.Lb75.BackColor = System.Drawing.Color.Transparent
        Me.Lb75.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb75.ForeColor = System.Drawing.Color.Black
        Me.Lb75.ImageIndex = 3
        Me.Lb75.Location = New System.Drawing.Point(178, 119)
        Me.Lb75.Name = "Lb75"
        Me.Lb75.Size = New System.Drawing.Size(42, 15)
        Me.Lb75.TabIndex = 76
        Me.Lb75.Text = "16"
        Me.Lb75.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb74
        '
        Me.Lb74.BackColor = System.Drawing.Color.Transparent
        Me.Lb74.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb74.ForeColor = System.Drawing.Color.Black
        Me.Lb74.ImageIndex = 3
        Me.Lb74.Location = New System.Drawing.Point(119, 119)
        Me.Lb74.Name = "Lb74"
        Me.Lb74.Size = New System.Drawing.Size(42, 15)
        Me.Lb74.TabIndex = 75
        Me.Lb74.Text = "15"
        Me.Lb74.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb73
        '
        Me.Lb73.BackColor = System.Drawing.Color.Transparent
        Me.Lb73.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb73.ForeColor = System.Drawing.Color.Black
        Me.Lb73.ImageIndex = 3
        Me.Lb73.Location = New System.Drawing.Point(61, 119)
        Me.Lb73.Name = "Lb73"
        Me.Lb73.Size = New System.Drawing.Size(42, 15)
        Me.Lb73.TabIndex = 74
        Me.Lb73.Text = "14"
        Me.Lb73.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb72
        '
        Me.Lb72.BackColor = System.Drawing.Color.Transparent
        Me.Lb72.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb72.ForeColor = System.Drawing.Color.Black
        Me.Lb72.ImageIndex = 3
        Me.Lb72.Location = New System.Drawing.Point(4, 119)
        Me.Lb72.Name = "Lb72"
        Me.Lb72.Size = New System.Drawing.Size(42, 15)
        Me.Lb72.TabIndex = 73
        Me.Lb72.Text = "13"
        Me.Lb72.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TbBlack13
        '
        Me.TbBlack13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack13.Location = New System.Drawing.Point(61, 137)
        Me.TbBlack13.MaxLength = 2
        Me.TbBlack13.Multiline = True
        Me.TbBlack13.Name = "TbBlack13"
        Me.TbBlack13.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack13.TabIndex = 68
        Me.TbBlack13.Tag = "13"
        Me.TbBlack13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack12
        '
        Me.TbBlack12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack12.Location = New System.Drawing.Point(4, 137)
        Me.TbBlack12.MaxLength = 2
        Me.TbBlack12.Multiline = True
        Me.TbBlack12.Name = "TbBlack12"
        Me.TbBlack12.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack12.TabIndex = 67
        Me.TbBlack12.Tag = "12"
        Me.TbBlack12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack17
        '
        Me.TbBlack17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack17.Location = New System.Drawing.Point(291, 137)
        Me.TbBlack17.MaxLength = 2
        Me.TbBlack17.Multiline = True
        Me.TbBlack17.Name = "TbBlack17"
        Me.TbBlack17.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack17.TabIndex = 69
        Me.TbBlack17.Tag = "17"
        Me.TbBlack17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack14
        '
        Me.TbBlack14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack14.Location = New System.Drawing.Point(119, 137)
        Me.TbBlack14.MaxLength = 2
        Me.TbBlack14.Multiline = True
        Me.TbBlack14.Name = "TbBlack14"
        Me.TbBlack14.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack14.TabIndex = 70
        Me.TbBlack14.Tag = "14"
        Me.TbBlack14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack15
        '
        Me.TbBlack15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack15.Location = New System.Drawing.Point(178, 137)
        Me.TbBlack15.MaxLength = 2
        Me.TbBlack15.Multiline = True
        Me.TbBlack15.Name = "TbBlack15"
        Me.TbBlack15.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack15.TabIndex = 71
        Me.TbBlack15.Tag = "15"
        Me.TbBlack15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBlack16
        '
        Me.TbBlack16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbBlack16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbBlack16.Location = New System.Drawing.Point(236, 137)
        Me.TbBlack16.MaxLength = 2
        Me.TbBlack16.Multiline = True
        Me.TbBlack16.Name = "TbBlack16"
        Me.TbBlack16.Size = New System.Drawing.Size(42, 30)
        Me.TbBlack16.TabIndex = 72
        Me.TbBlack16.Tag = "16"
        Me.TbBlack16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb71
        '
        Me.Lb71.BackColor = System.Drawing.Color.Transparent
        Me.Lb71.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb71.ForeColor = System.Drawing.Color.Black
        Me.Lb71.ImageIndex = 3
        Me.Lb71.Location = New System.Drawing.Point(291, 69)
        Me.Lb71.Name = "Lb71"
        Me.Lb71.Size = New System.Drawing.Size(42, 15)
        Me.Lb71.TabIndex = 66
        Me.Lb71.Text = "12"
        Me.Lb71.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb70
        '
        Me.Lb70.BackColor = System.Drawing.Color.Transparent
        Me.Lb70.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb70.ForeColor = System.Drawing.Color.Black
        Me.Lb70.ImageIndex = 3
        Me.Lb70.Location = New System.Drawing.Point(236, 69)
        Me.Lb70.Name = "Lb70"
        Me.Lb70.Size = New System.Drawing.Size(42, 15)
        Me.Lb70.TabIndex = 65
        Me.Lb70.Text = "11"
        Me.Lb70.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb69
        '
        Me.Lb69.BackColor = System.Drawing.Color.Transparent
        Me.Lb69.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb69.ForeColor = System.Drawing.Color.Black
        Me.Lb69.ImageIndex = 3
        Me.Lb69.Location = New System.Drawing.Point(178, 69)
        Me.Lb69.Name = "Lb69"
        Me.Lb69.Size = New System.Drawing.Size(42, 15)
        Me.Lb69.TabIndex = 64
        Me.Lb69.Text = "10"
        Me.Lb69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb68
        '
        Me.Lb68.BackColor = System.Drawing.Color.Transparent
        Me.Lb68.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb68.ForeColor = System.Drawing.Color.Black
        Me.Lb68.ImageIndex = 3
    End Sub

End Class
