Partial Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Me.LbThirdResult_115.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_115.TabIndex = 497
        Me.LbThirdResult_115.Text = "0"
        Me.LbThirdResult_115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_115.Visible = False
        '
        'LbThirdResult_121
        '
        Me.LbThirdResult_121.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_121.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_121.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_121.Location = New System.Drawing.Point(47, 2085)
        Me.LbThirdResult_121.Name = "LbThirdResult_121"
        Me.LbThirdResult_121.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_121.TabIndex = 313
        Me.LbThirdResult_121.Text = "0"
        Me.LbThirdResult_121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_121.Visible = False
        '
        'LbFourthResult_119
        '
        Me.LbFourthResult_119.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_119.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_119.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_119.Location = New System.Drawing.Point(210, 1998)
        Me.LbFourthResult_119.Name = "LbFourthResult_119"
        Me.LbFourthResult_119.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_119.TabIndex = 581
        Me.LbFourthResult_119.Text = "0"
        Me.LbFourthResult_119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_119.Visible = False
        '
        'LbFourthResult_105
        '
        Me.LbFourthResult_105.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_105.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_105.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_105.Location = New System.Drawing.Point(276, 1740)
        Me.LbFourthResult_105.Name = "LbFourthResult_105"
        Me.LbFourthResult_105.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_105.TabIndex = 537
        Me.LbFourthResult_105.Text = "0"
        Me.LbFourthResult_105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_105.Visible = False
        '
        'LbThirdResult_119
        '
        Me.LbThirdResult_119.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_119.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_119.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_119.Location = New System.Drawing.Point(246, 1998)
        Me.LbThirdResult_119.Name = "LbThirdResult_119"
        Me.LbThirdResult_119.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_119.TabIndex = 522
        Me.LbThirdResult_119.Text = "0"
        Me.LbThirdResult_119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_119.Visible = False
        '
        'LbThirdResult_113
        '
        Me.LbThirdResult_113.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_113.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_113.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_113.Location = New System.Drawing.Point(180, 1913)
        Me.LbThirdResult_113.Name = "LbThirdResult_113"
        Me.LbThirdResult_113.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_113.TabIndex = 369
        Me.LbThirdResult_113.Text = "0"
        Me.LbThirdResult_113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_113.Visible = False
        '
        'LbFourthResult_117
        '
        Me.LbFourthResult_117.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_117.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_117.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_117.Location = New System.Drawing.Point(78, 1998)
        Me.LbFourthResult_117.Name = "LbFourthResult_117"
        Me.LbFourthResult_117.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_117.TabIndex = 459
        Me.LbFourthResult_117.Text = "0"
        Me.LbFourthResult_117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_117.Visible = False
        '
        'LbFourthResult_108
        '
        Me.LbFourthResult_108.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_108.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_108.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_108.Location = New System.Drawing.Point(144, 1827)
        Me.LbFourthResult_108.Name = "LbFourthResult_108"
        Me.LbFourthResult_108.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_108.TabIndex = 419
        Me.LbFourthResult_108.Text = "0"
        Me.LbFourthResult_108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_108.Visible = False
        '
        'LbThirdResult_117
        '
        Me.LbThirdResult_117.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_117.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_117.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_117.Location = New System.Drawing.Point(114, 1998)
        Me.LbThirdResult_117.Name = "LbThirdResult_117"
        Me.LbThirdResult_117.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_117.TabIndex = 397
        Me.LbThirdResult_117.Text = "0"
        Me.LbThirdResult_117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_117.Visible = False
        '
        'LbFourthResult_116
        '
        Me.LbFourthResult_116.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_116.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_116.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_116.Location = New System.Drawing.Point(11, 1998)
        Me.LbFourthResult_116.Name = "LbFourthResult_116"
        Me.LbFourthResult_116.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_116.TabIndex = 334
        Me.LbFourthResult_116.Text = "0"
        Me.LbFourthResult_116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_116.Visible = False
        '
        'LbFourthResult_114
        '
        Me.LbFourthResult_114.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_114.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_114.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_114.Location = New System.Drawing.Point(210, 1913)
        Me.LbFourthResult_114.Name = "LbFourthResult_114"
        Me.LbFourthResult_114.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_114.TabIndex = 585
        Me.LbFourthResult_114.Text = "0"
        Me.LbFourthResult_114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_114.Visible = False
        '
        'LbThirdResult_116
        '
        Me.LbThirdResult_116.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_116.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_116.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_116.Location = New System.Drawing.Point(47, 1998)
        Me.LbThirdResult_116.Name = "LbThirdResult_116"
        Me.LbThirdResult_116.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_116.TabIndex = 311
        Me.LbThirdResult_116.Text = "0"
        Me.LbThirdResult_116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_116.Visible = False
        '
        'LbFourthResult_100
        '
        Me.LbFourthResult_100.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_100.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_100.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_100.Location = New System.Drawing.Point(276, 1654)
        Me.LbFourthResult_100.Name = "LbFourthResult_100"
        Me.LbFourthResult_100.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_100.TabIndex = 534
        Me.LbFourthResult_100.Text = "0"
        Me.LbFourthResult_100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_100.Visible = False
        '
        'LbThirdResult_114
        '
        Me.LbThirdResult_114.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_114.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_114.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_114.Location = New System.Drawing.Point(246, 1913)
        Me.LbThirdResult_114.Name = "LbThirdResult_114"
        Me.LbThirdResult_114.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_114.TabIndex = 523
        Me.LbThirdResult_114.Text = "0"
        Me.LbThirdResult_114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_114.Visible = False
        '
        'LbThirdResult_110
        '
        Me.LbThirdResult_110.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_110.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_110.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_110.Location = New System.Drawing.Point(312, 1827)
        Me.LbThirdResult_110.Name = "LbThirdResult_110"
        Me.LbThirdResult_110.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_110.TabIndex = 492
        Me.LbThirdResult_110.Text = "0"
        Me.LbThirdResult_110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_110.Visible = False
        '
        'LbFourthResult_112
        '
        Me.LbFourthResult_112.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_112.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_112.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_112.Location = New System.Drawing.Point(78, 1913)
        Me.LbFourthResult_112.Name = "LbFourthResult_112"
        Me.LbFourthResult_112.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_112.TabIndex = 468
        Me.LbFourthResult_112.Text = "0"
        Me.LbFourthResult_112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_112.Visible = False
        '
        'LbFourthResult_103
        '
        Me.LbFourthResult_103.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_103.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_103.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_103.Location = New System.Drawing.Point(144, 1740)
        Me.LbFourthResult_103.Name = "LbFourthResult_103"
        Me.LbFourthResult_103.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_103.TabIndex = 428
        Me.LbFourthResult_103.Text = "0"
        Me.LbFourthResult_103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_103.Visible = False
        '
        'LbThirdResult_112
        '
        Me.LbThirdResult_112.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_112.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_112.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_112.Location = New System.Drawing.Point(114, 1913)
        Me.LbThirdResult_112.Name = "LbThirdResult_112"
        Me.LbThirdResult_112.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_112.TabIndex = 404
        Me.LbThirdResult_112.Text = "0"
        Me.LbThirdResult_112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_112.Visible = False
        '
        'LbThirdResult_108
        '
        Me.LbThirdResult_108.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_108.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_108.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_108.Location = New System.Drawing.Point(180, 1827)
        Me.LbThirdResult_108.Name = "LbThirdResult_108"
        Me.LbThirdResult_108.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_108.TabIndex = 379
        Me.LbThirdResult_108.Text = "0"
        Me.LbThirdResult_108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_108.Visible = False
        '
        'LbFourthResult_111
        '
        Me.LbFourthResult_111.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_111.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_111.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_111.Location = New System.Drawing.Point(11, 1913)
        Me.LbFourthResult_111.Name = "LbFourthResult_111"
        Me.LbFourthResult_111.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_111.TabIndex = 330
        Me.LbFourthResult_111.Text = "0"
        Me.LbFourthResult_111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_111.Visible = False
        '
        'LbFourthResult_95
        '
        Me.LbFourthResult_95.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_95.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_95.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_95.Location = New System.Drawing.Point(276, 1568)
        Me.LbFourthResult_95.Name = "LbFourthResult_95"
        Me.LbFourthResult_95.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_95.TabIndex = 550
        Me.LbFourthResult_95.Text = "0"
        Me.LbFourthResult_95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_95.Visible = False
        '
        'LbThirdResult_111
        '
        Me.LbThirdResult_111.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_111.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_111.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_111.Location = New System.Drawing.Point(47, 1913)
        Me.LbThirdResult_111.Name = "LbThirdResult_111"
        Me.LbThirdResult_111.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_111.TabIndex = 310
        Me.LbThirdResult_111.Text = "0"
        Me.LbThirdResult_111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_111.Visible = False
        '
        'LbFourthResult_109
        '
        Me.LbFourthResult_109.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_109.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_109.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_109.Location = New System.Drawing.Point(210, 1827)
        Me.LbFourthResult_109.Name = "LbFourthResult_109"
        Me.LbFourthResult_109.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_109.TabIndex = 588
        Me.LbFourthResult_109.Text = "0"
        Me.LbFourthResult_109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_109.Visible = False
        '
        'LbThirdResult_105
        '
        Me.LbThirdResult_105.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_105.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_105.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_105.Location = New System.Drawing.Point(312, 1740)
        Me.LbThirdResult_105.Name = "LbThirdResult_105"
        Me.LbThirdResult_105.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_105.TabIndex = 493
        Me.LbThirdResult_105.Text = "0"
        Me.LbThirdResult_105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_105.Visible = False
        '
        'LbThirdResult_109
        '
        Me.LbThirdResult_109.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_109.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_109.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_109.Location = New System.Drawing.Point(246, 1827)
        Me.LbThirdResult_109.Name = "LbThirdResult_109"
        Me.LbThirdResult_109.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_109.TabIndex = 529
        Me.LbThirdResult_109.Text = "0"
        Me.LbThirdResult_109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_109.Visible = False
        '
        'LbFourthResult_98
        '
        Me.LbFourthResult_98.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_98.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_98.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_98.Location = New System.Drawing.Point(144, 1654)
        Me.LbFourthResult_98.Name = "LbFourthResult_98"
        Me.LbFourthResult_98.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_98.TabIndex = 421
        Me.LbFourthResult_98.Text = "0"
        Me.LbFourthResult_98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_98.Visible = False
        '
        'LbFourthResult_107
        '
        Me.LbFourthResult_107.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_107.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_107.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_107.Location = New System.Drawing.Point(78, 1827)
        Me.LbFourthResult_107.Name = "LbFourthResult_107"
        Me.LbFourthResult_107.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_107.TabIndex = 471
        Me.LbFourthResult_107.Text = "0"
        Me.LbFourthResult_107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_107.Visible = False
        '
        'LbThirdResult_107
        '
        Me.LbThirdResult_107.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_107.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_107.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_107.Location = New System.Drawing.Point(114, 1827)
        Me.LbThirdResult_107.Name = "LbThirdResult_107"
        Me.LbThirdResult_107.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_107.TabIndex = 414
        Me.LbThirdResult_107.Text = "0"
        Me.LbThirdResult_107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_107.Visible = False
        '
        'LbThirdResult_103
        '
        Me.LbThirdResult_103.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_103.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_103.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_103.Location = New System.Drawing.Point(180, 1740)
        Me.LbThirdResult_103.Name = "LbThirdResult_103"
        Me.LbThirdResult_103.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_103.TabIndex = 373
        Me.LbThirdResult_103.Text = "0"
        Me.LbThirdResult_103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_103.Visible = False
        '
        'LbFourthResult_106
        '
        Me.LbFourthResult_106.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_106.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_106.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_106.Location = New System.Drawing.Point(11, 1827)
        Me.LbFourthResult_106.Name = "LbFourthResult_106"
        Me.LbFourthResult_106.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_106.TabIndex = 345
        Me.LbFourthResult_106.Text = "0"
        Me.LbFourthResult_106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_106.Visible = False
        '
        'LbFourthResult_90
        '
        Me.LbFourthResult_90.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_90.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_90.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_90.Location = New System.Drawing.Point(276, 1484)
        Me.LbFourthResult_90.Name = "LbFourthResult_90"
        Me.LbFourthResult_90.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_90.TabIndex = 561
        Me.LbFourthResult_90.Text = "0"
        Me.LbFourthResult_90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_90.Visible = False
        '
        'LbThirdResult_106
        '
        Me.LbThirdResult_106.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_106.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_106.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_106.Location = New System.Drawing.Point(47, 1827)
        Me.LbThirdResult_106.Name = "LbThirdResult_106"
        Me.LbThirdResult_106.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_106.TabIndex = 309
        Me.LbThirdResult_106.Text = "0"
        Me.LbThirdResult_106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_106.Visible = False
        '
        'LbFourthResult_104
        '
        Me.LbFourthResult_104.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_104.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_104.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_104.Location = New System.Drawing.Point(210, 1740)
        Me.LbFourthResult_104.Name = "LbFourthResult_104"
        Me.LbFourthResult_104.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_104.TabIndex = 582
        Me.LbFourthResult_104.Text = "0"
        Me.LbFourthResult_104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_104.Visible = False
        '
        'LbThirdResult_100
        '
        Me.LbThirdResult_100.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_100.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_100.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_100.Location = New System.Drawing.Point(312, 1654)
        Me.LbThirdResult_100.Name = "LbThirdResult_100"
        Me.LbThirdResult_100.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_100.TabIndex = 503
        Me.LbThirdResult_100.Text = "0"
        Me.LbThirdResult_100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_100.Visible = False
        '
        'LbThirdResult_104
        '
        Me.LbThirdResult_104.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_104.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_104.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_104.Location = New System.Drawing.Point(246, 1740)
        Me.LbThirdResult_104.Name = "LbThirdResult_104"
        Me.LbThirdResult_104.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_104.TabIndex = 525
        Me.LbThirdResult_104.Text = "0"
        Me.LbThirdResult_104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_104.Visible = False
        '
        'LbFourthResult_93
        '
        Me.LbFourthResult_93.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_93.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_93.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_93.Location = New System.Drawing.Point(144, 1568)
        Me.LbFourthResult_93.Name = "LbFourthResult_93"
        Me.LbFourthResult_93.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_93.TabIndex = 420
        Me.LbFourthResult_93.Text = "0"
        Me.LbFourthResult_93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_93.Visible = False
        '
        'LbFourthResult_102
        '
        Me.LbFourthResult_102.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_102.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_102.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_102.Location = New System.Drawing.Point(78, 1740)
        Me.LbFourthResult_102.Name = "LbFourthResult_102"
        Me.LbFourthResult_102.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_102.TabIndex = 446
        Me.LbFourthResult_102.Text = "0"
        Me.LbFourthResult_102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_102.Visible = False
        '
        'LbThirdResult_98
        '
        Me.LbThirdResult_98.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_98.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_98.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_98.Location = New System.Drawing.Point(180, 1654)
        Me.LbThirdResult_98.Name = "LbThirdResult_98"
        Me.LbThirdResult_98.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_98.TabIndex = 376
        Me.LbThirdResult_98.Text = "0"
        Me.LbThirdResult_98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_98.Visible = False
        '
        'LbThirdResult_102
        '
        Me.LbThirdResult_102.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_102.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_102.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_102.Location = New System.Drawing.Point(114, 1740)
        Me.LbThirdResult_102.Name = "LbThirdResult_102"
        Me.LbThirdResult_102.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_102.TabIndex = 389
        Me.LbThirdResult_102.Text = "0"
        Me.LbThirdResult_102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_102.Visible = False
        '
        'LbFourthResult_101
        '
        Me.LbFourthResult_101.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_101.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_101.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_101.Location = New System.Drawing.Point(11, 1740)
        Me.LbFourthResult_101.Name = "LbFourthResult_101"
        Me.LbFourthResult_101.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_101.TabIndex = 348
        Me.LbFourthResult_101.Text = "0"
        Me.LbFourthResult_101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_101.Visible = False
        '
        'LbFourthResult_85
        '
        Me.LbFourthResult_85.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_85.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_85.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_85.Location = New System.Drawing.Point(276, 1396)
        Me.LbFourthResult_85.Name = "LbFourthResult_85"
        Me.LbFourthResult_85.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_85.TabIndex = 554
        Me.LbFourthResult_85.Text = "0"
        Me.LbFourthResult_85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_85.Visible = False
        '
        'LbThirdResult_101
        '
        Me.LbThirdResult_101.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_101.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_101.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_101.Location = New System.Drawing.Point(47, 1740)
        Me.LbThirdResult_101.Name = "LbThirdResult_101"
        Me.LbThirdResult_101.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_101.TabIndex = 307
        Me.LbThirdResult_101.Text = "0"
        Me.LbThirdResult_101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_101.Visible = False
        '
        'LbFourthResult_99
        '
        Me.LbFourthResult_99.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_99.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_99.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_99.Location = New System.Drawing.Point(210, 1654)
        Me.LbFourthResult_99.Name = "LbFourthResult_99"
        Me.LbFourthResult_99.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_99.TabIndex = 579
        Me.LbFourthResult_99.Text = "0"
        Me.LbFourthResult_99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_99.Visible = False
        '
        'LbThirdResult_95
        '
        Me.LbThirdResult_95.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_95.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_95.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_95.Location = New System.Drawing.Point(312, 1568)
        Me.LbThirdResult_95.Name = "LbThirdResult_95"
        Me.LbThirdResult_95.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_95.TabIndex = 490
        Me.LbThirdResult_95.Text = "0"
        Me.LbThirdResult_95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_95.Visible = False
        '
        'LbThirdResult_99
        '
        Me.LbThirdResult_99.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_99.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_99.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_99.Location = New System.Drawing.Point(246, 1654)
        Me.LbThirdResult_99.Name = "LbThirdResult_99"
        Me.LbThirdResult_99.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_99.TabIndex = 526
        Me.LbThirdResult_99.Text = "0"
        Me.LbThirdResult_99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_99.Visible = False
        '
        'LbFourthResult_88
        '
        Me.LbFourthResult_88.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_88.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_88.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_88.Location = New System.Drawing.Point(144, 1484)
        Me.LbFourthResult_88.Name = "LbFourthResult_88"
        Me.LbFourthResult_88.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_88.TabIndex = 427
        Me.LbFourthResult_88.Text = "0"
        Me.LbFourthResult_88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_88.Visible = False
        '
        'LbFourthResult_97
        '
        Me.LbFourthResult_97.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_97.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_97.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_97.Location = New System.Drawing.Point(78, 1654)
        Me.LbFourthResult_97.Name = "LbFourthResult_97"
        Me.LbFourthResult_97.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_97.TabIndex = 454
        Me.LbFourthResult_97.Text = "0"
        Me.LbFourthResult_97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_97.Visible = False
        '
        'LbThirdResult_93
        '
        Me.LbThirdResult_93.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_93.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_93.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_93.Location = New System.Drawing.Point(180, 1568)
        Me.LbThirdResult_93.Name = "LbThirdResult_93"
        Me.LbThirdResult_93.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_93.TabIndex = 375
        Me.LbThirdResult_93.Text = "0"
        Me.LbThirdResult_93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_93.Visible = False
        '
        'LbThirdResult_97
        '
        Me.LbThirdResult_97.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_97.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_97.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_97.Location = New System.Drawing.Point(114, 1654)
        Me.LbThirdResult_97.Name = "LbThirdResult_97"
        Me.LbThirdResult_97.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_97.TabIndex = 399
        Me.LbThirdResult_97.Text = "0"
        Me.LbThirdResult_97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_97.Visible = False
        '
        'LbFourthResult_96
        '
        Me.LbFourthResult_96.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_96.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_96.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_96.Location = New System.Drawing.Point(11, 1654)
        Me.LbFourthResult_96.Name = "LbFourthResult_96"
        Me.LbFourthResult_96.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_96.TabIndex = 355
        Me.LbFourthResult_96.Text = "0"
        Me.LbFourthResult_96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_96.Visible = False
        '
        'LbFourthResult_94
        '
        Me.LbFourthResult_94.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_94.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_94.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_94.Location = New System.Drawing.Point(210, 1568)
        Me.LbFourthResult_94.Name = "LbFourthResult_94"
        Me.LbFourthResult_94.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_94.TabIndex = 570
        Me.LbFourthResult_94.Text = "0"
        Me.LbFourthResult_94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_94.Visible = False
        '
        'LbThirdResult_96
        '
        Me.LbThirdResult_96.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_96.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_96.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_96.Location = New System.Drawing.Point(47, 1654)
        Me.LbThirdResult_96.Name = "LbThirdResult_96"
        Me.LbThirdResult_96.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_96.TabIndex = 306
        Me.LbThirdResult_96.Text = "0"
        Me.LbThirdResult_96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_96.Visible = False
        '
        'LbFourthResult_80
        '
        Me.LbFourthResult_80.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_80.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_80.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_80.Location = New System.Drawing.Point(276, 1311)
        Me.LbFourthResult_80.Name = "LbFourthResult_80"
        Me.LbFourthResult_80.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_80.TabIndex = 557
        Me.LbFourthResult_80.Text = "0"
        Me.LbFourthResult_80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_80.Visible = False
        '
        'LbThirdResult_94
        '
        Me.LbThirdResult_94.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_94.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_94.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_94.Location = New System.Drawing.Point(246, 1568)
        Me.LbThirdResult_94.Name = "LbThirdResult_94"
        Me.LbThirdResult_94.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_94.TabIndex = 528
        Me.LbThirdResult_94.Text = "0"
        Me.LbThirdResult_94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_94.Visible = False
        '
        'LbThirdResult_90
        '
        Me.LbThirdResult_90.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_90.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_90.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_90.Location = New System.Drawing.Point(312, 1484)
        Me.LbThirdResult_90.Name = "LbThirdResult_90"
        Me.LbThirdResult_90.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_90.TabIndex = 499
        Me.LbThirdResult_90.Text = "0"
        Me.LbThirdResult_90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_90.Visible = False
        '
        'LbFourthResult_92
        '
        Me.LbFourthResult_92.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_92.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_92.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_92.Location = New System.Drawing.Point(78, 1568)
        Me.LbFourthResult_92.Name = "LbFourthResult_92"
        Me.LbFourthResult_92.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_92.TabIndex = 448
        Me.LbFourthResult_92.Text = "0"
        Me.LbFourthResult_92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_92.Visible = False
        '
        'LbFourthResult_83
        '
        Me.LbFourthResult_83.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_83.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_83.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_83.Location = New System.Drawing.Point(144, 1396)
        Me.LbFourthResult_83.Name = "LbFourthResult_83"
        Me.LbFourthResult_83.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_83.TabIndex = 443
        Me.LbFourthResult_83.Text = "0"
        Me.LbFourthResult_83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_83.Visible = False
        '
        'LbThirdResult_92
        '
        Me.LbThirdResult_92.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_92.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_92.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_92.Location = New System.Drawing.Point(114, 1568)
        Me.LbThirdResult_92.Name = "LbThirdResult_92"
        Me.LbThirdResult_92.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_92.TabIndex = 398
        Me.LbThirdResult_92.Text = "0"
        Me.LbThirdResult_92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_92.Visible = False
        '
        'LbThirdResult_88
        '
        Me.LbThirdResult_88.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_88.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_88.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_88.Location = New System.Drawing.Point(180, 1484)
        Me.LbThirdResult_88.Name = "LbThirdResult_88"
        Me.LbThirdResult_88.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_88.TabIndex = 371
        Me.LbThirdResult_88.Text = "0"
        Me.LbThirdResult_88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_88.Visible = False
        '
        'LbFourthResult_91
        '
        Me.LbFourthResult_91.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_91.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_91.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_91.Location = New System.Drawing.Point(11, 1568)
        Me.LbFourthResult_91.Name = "LbFourthResult_91"
        Me.LbFourthResult_91.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_91.TabIndex = 353
        Me.LbFourthResult_91.Text = "0"
        Me.LbFourthResult_91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_91.Visible = False
        '
        'LbThirdResult_85
        '
        Me.LbThirdResult_85.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_85.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_85.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_85.Location = New System.Drawing.Point(312, 1396)
        Me.LbThirdResult_85.Name = "LbThirdResult_85"
        Me.LbThirdResult_85.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_85.TabIndex = 491
        Me.LbThirdResult_85.Text = "0"
        Me.LbThirdResult_85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_85.Visible = False
        '
        'LbThirdResult_91
        '
        Me.LbThirdResult_91.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_91.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_91.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_91.Location = New System.Drawing.Point(47, 1568)
        Me.LbThirdResult_91.Name = "LbThirdResult_91"
        Me.LbThirdResult_91.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_91.TabIndex = 305
        Me.LbThirdResult_91.Text = "0"
        Me.LbThirdResult_91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_91.Visible = False
        '
        'LbFourthResult_89
        '
        Me.LbFourthResult_89.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_89.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_89.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_89.Location = New System.Drawing.Point(210, 1484)
        Me.LbFourthResult_89.Name = "LbFourthResult_89"
        Me.LbFourthResult_89.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_89.TabIndex = 562
        Me.LbFourthResult_89.Text = "0"
        Me.LbFourthResult_89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_89.Visible = False
        '
        'LbFourthResult_75
        '
        Me.LbFourthResult_75.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_75.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_75.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_75.Location = New System.Drawing.Point(276, 1225)
        Me.LbFourthResult_75.Name = "LbFourthResult_75"
        Me.LbFourthResult_75.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_75.TabIndex = 553
        Me.LbFourthResult_75.Text = "0"
        Me.LbFourthResult_75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_75.Visible = False
        '
        'LbThirdResult_89
        '
        Me.LbThirdResult_89.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_89.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_89.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_89.Location = New System.Drawing.Point(246, 1484)
        Me.LbThirdResult_89.Name = "LbThirdResult_89"
        Me.LbThirdResult_89.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_89.TabIndex = 531
        Me.LbThirdResult_89.Text = "0"
        Me.LbThirdResult_89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_89.Visible = False
        '
        'LbThirdResult_83
        '
        Me.LbThirdResult_83.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_83.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_83.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_83.Location = New System.Drawing.Point(180, 1396)
        Me.LbThirdResult_83.Name = "LbThirdResult_83"
        Me.LbThirdResult_83.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_83.TabIndex = 370
        Me.LbThirdResult_83.Text = "0"
        Me.LbThirdResult_83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_83.Visible = False
        '
        'LbFourthResult_87
        '
        Me.LbFourthResult_87.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_87.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_87.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_87.Location = New System.Drawing.Point(78, 1484)
        Me.LbFourthResult_87.Name = "LbFourthResult_87"
        Me.LbFourthResult_87.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_87.TabIndex = 451
        Me.LbFourthResult_87.Text = "0"
        Me.LbFourthResult_87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_87.Visible = False
        '
        'LbFourthResult_78
        '
        Me.LbFourthResult_78.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_78.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_78.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_78.Location = New System.Drawing.Point(144, 1311)
        Me.LbFourthResult_78.Name = "LbFourthResult_78"
        Me.LbFourthResult_78.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_78.TabIndex = 430
        Me.LbFourthResult_78.Text = "0"
        Me.LbFourthResult_78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_78.Visible = False
        '
        'LbThirdResult_87
        '
        Me.LbThirdResult_87.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_87.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_87.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_87.Location = New System.Drawing.Point(114, 1484)
        Me.LbThirdResult_87.Name = "LbThirdResult_87"
        Me.LbThirdResult_87.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_87.TabIndex = 413
        Me.LbThirdResult_87.Text = "0"
        Me.LbThirdResult_87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_87.Visible = False
        '
        'LbFourthResult_86
        '
        Me.LbFourthResult_86.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_86.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_86.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_86.Location = New System.Drawing.Point(11, 1484)
        Me.LbFourthResult_86.Name = "LbFourthResult_86"
        Me.LbFourthResult_86.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_86.TabIndex = 349
        Me.LbFourthResult_86.Text = "0"
        Me.LbFourthResult_86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_86.Visible = False
        '
        'LbFourthResult_84
        '
        Me.LbFourthResult_84.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_84.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_84.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_84.Location = New System.Drawing.Point(210, 1396)
        Me.LbFourthResult_84.Name = "LbFourthResult_84"
        Me.LbFourthResult_84.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_84.TabIndex = 576
        Me.LbFourthResult_84.Text = "0"
        Me.LbFourthResult_84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_84.Visible = False
        '
        'LbThirdResult_86
        '
        Me.LbThirdResult_86.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_86.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_86.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_86.Location = New System.Drawing.Point(47, 1484)
        Me.LbThirdResult_86.Name = "LbThirdResult_86"
        Me.LbThirdResult_86.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_86.TabIndex = 304
        Me.LbThirdResult_86.Text = "0"
        Me.LbThirdResult_86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_86.Visible = False
        '
        'LbFourthResult_70
        '
        Me.LbFourthResult_70.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_70.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_70.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_70.Location = New System.Drawing.Point(276, 1139)
        Me.LbFourthResult_70.Name = "LbFourthResult_70"
        Me.LbFourthResult_70.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_70.TabIndex = 539
        Me.LbFourthResult_70.Text = "0"
        Me.LbFourthResult_70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_70.Visible = False
        '
        'LbThirdResult_84
        '
        Me.LbThirdResult_84.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_84.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_84.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_84.Location = New System.Drawing.Point(246, 1396)
        Me.LbThirdResult_84.Name = "LbThirdResult_84"
        Me.LbThirdResult_84.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_84.TabIndex = 530
        Me.LbThirdResult_84.Text = "0"
        Me.LbThirdResult_84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_84.Visible = False
        '
        'LbThirdResult_80
        '
        Me.LbThirdResult_80.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_80.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_80.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_80.Location = New System.Drawing.Point(312, 1311)
        Me.LbThirdResult_80.Name = "LbThirdResult_80"
        Me.LbThirdResult_80.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_80.TabIndex = 480
        Me.LbThirdResult_80.Text = "0"
        Me.LbThirdResult_80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_80.Visible = False
        '
        'LbFourthResult_82
        '
        Me.LbFourthResult_82.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_82.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_82.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_82.Location = New System.Drawing.Point(78, 1396)
        Me.LbFourthResult_82.Name = "LbFourthResult_82"
        Me.LbFourthResult_82.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_82.TabIndex = 447
        Me.LbFourthResult_82.Text = "0"
        Me.LbFourthResult_82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_82.Visible = False
        '
        'LbFourthResult_73
        '
        Me.LbFourthResult_73.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_73.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_73.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_73.Location = New System.Drawing.Point(144, 1225)
        Me.LbFourthResult_73.Name = "LbFourthResult_73"
        Me.LbFourthResult_73.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_73.TabIndex = 434
        Me.LbFourthResult_73.Text = "0"
        Me.LbFourthResult_73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_73.Visible = False
        '
        'LbThirdResult_82
        '
        Me.LbThirdResult_82.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_82.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_82.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_82.Location = New System.Drawing.Point(114, 1396)
        Me.LbThirdResult_82.Name = "LbThirdResult_82"
        Me.LbThirdResult_82.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_82.TabIndex = 412
        Me.LbThirdResult_82.Text = "0"
        Me.LbThirdResult_82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_82.Visible = False
        '
        'LbThirdResult_78
        '
        Me.LbThirdResult_78.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_78.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_78.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_78.Location = New System.Drawing.Point(180, 1311)
        Me.LbThirdResult_78.Name = "LbThirdResult_78"
        Me.LbThirdResult_78.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_78.TabIndex = 367
        Me.LbThirdResult_78.Text = "0"
        Me.LbThirdResult_78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_78.Visible = False
        '
        'LbFourthResult_81
        '
        Me.LbFourthResult_81.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_81.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_81.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_81.Location = New System.Drawing.Point(11, 1396)
        Me.LbFourthResult_81.Name = "LbFourthResult_81"
        Me.LbFourthResult_81.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_81.TabIndex = 358
        Me.LbFourthResult_81.Text = "0"
        Me.LbFourthResult_81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_81.Visible = False
        '
        'LbFourthResult_65
        '
        Me.LbFourthResult_65.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_65.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_65.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_65.Location = New System.Drawing.Point(276, 1051)
        Me.LbFourthResult_65.Name = "LbFourthResult_65"
        Me.LbFourthResult_65.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_65.TabIndex = 538
        Me.LbFourthResult_65.Text = "0"
        Me.LbFourthResult_65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_65.Visible = False
        '
        'LbThirdResult_81
        '
        Me.LbThirdResult_81.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_81.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_81.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_81.Location = New System.Drawing.Point(47, 1396)
        Me.LbThirdResult_81.Name = "LbThirdResult_81"
        Me.LbThirdResult_81.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_81.TabIndex = 303
        Me.LbThirdResult_81.Text = "0"
        Me.LbThirdResult_81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_81.Visible = False
        '
        'LbFourthResult_79
        '
        Me.LbFourthResult_79.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_79.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_79.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_79.Location = New System.Drawing.Point(210, 1311)
        Me.LbFourthResult_79.Name = "LbFourthResult_79"
        Me.LbFourthResult_79.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_79.TabIndex = 569
        Me.LbFourthResult_79.Text = "0"
        Me.LbFourthResult_79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_79.Visible = False
        '
        'LbThirdResult_75
        '
        Me.LbThirdResult_75.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_75.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_75.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_75.Location = New System.Drawing.Point(312, 1225)
        Me.LbThirdResult_75.Name = "LbThirdResult_75"
        Me.LbThirdResult_75.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_75.TabIndex = 484
        Me.LbThirdResult_75.Text = "0"
        Me.LbThirdResult_75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_75.Visible = False
        '
        'LbThirdResult_79
        '
        Me.LbThirdResult_79.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_79.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_79.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_79.Location = New System.Drawing.Point(246, 1311)
        Me.LbThirdResult_79.Name = "LbThirdResult_79"
        Me.LbThirdResult_79.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_79.TabIndex = 515
        Me.LbThirdResult_79.Text = "0"
        Me.LbThirdResult_79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_79.Visible = False
        '
        'LbFourthResult_68
        '
        Me.LbFourthResult_68.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_68.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_68.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_68.Location = New System.Drawing.Point(144, 1139)
        Me.LbFourthResult_68.Name = "LbFourthResult_68"
        Me.LbFourthResult_68.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_68.TabIndex = 426
        Me.LbFourthResult_68.Text = "0"
        Me.LbFourthResult_68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_68.Visible = False
        '
        'LbFourthResult_77
        '
        Me.LbFourthResult_77.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_77.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_77.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_77.Location = New System.Drawing.Point(78, 1311)
        Me.LbFourthResult_77.Name = "LbFourthResult_77"
        Me.LbFourthResult_77.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_77.TabIndex = 458
        Me.LbFourthResult_77.Text = "0"
        Me.LbFourthResult_77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_77.Visible = False
        '
        'LbThirdResult_73
        '
        Me.LbThirdResult_73.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_73.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_73.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_73.Location = New System.Drawing.Point(180, 1225)
        Me.LbThirdResult_73.Name = "LbThirdResult_73"
        Me.LbThirdResult_73.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_73.TabIndex = 363
        Me.LbThirdResult_73.Text = "0"
        Me.LbThirdResult_73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_73.Visible = False
        '
        'LbThirdResult_77
        '
        Me.LbThirdResult_77.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_77.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_77.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_77.Location = New System.Drawing.Point(114, 1311)
        Me.LbThirdResult_77.Name = "LbThirdResult_77"
        Me.LbThirdResult_77.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_77.TabIndex = 407
        Me.LbThirdResult_77.Text = "0"
        Me.LbThirdResult_77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_77.Visible = False
        '
        'LbFourthResult_76
        '
        Me.LbFourthResult_76.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_76.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_76.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_76.Location = New System.Drawing.Point(11, 1311)
        Me.LbFourthResult_76.Name = "LbFourthResult_76"
        Me.LbFourthResult_76.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_76.TabIndex = 357
        Me.LbFourthResult_76.Text = "0"
        Me.LbFourthResult_76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_76.Visible = False
        '
        'LbFourthResult_74
        '
        Me.LbFourthResult_74.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_74.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_74.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_74.Location = New System.Drawing.Point(210, 1225)
        Me.LbFourthResult_74.Name = "LbFourthResult_74"
        Me.LbFourthResult_74.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_74.TabIndex = 566
        Me.LbFourthResult_74.Text = "0"
        Me.LbFourthResult_74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_74.Visible = False
        '
        'LbThirdResult_76
        '
        Me.LbThirdResult_76.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_76.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_76.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_76.Location = New System.Drawing.Point(47, 1311)
        Me.LbThirdResult_76.Name = "LbThirdResult_76"
        Me.LbThirdResult_76.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_76.TabIndex = 319
        Me.LbThirdResult_76.Text = "0"
        Me.LbThirdResult_76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_76.Visible = False
        '
        'LbFourthResult_60
        '
        Me.LbFourthResult_60.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_60.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_60.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_60.Location = New System.Drawing.Point(276, 966)
        Me.LbFourthResult_60.Name = "LbFourthResult_60"
        Me.LbFourthResult_60.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_60.TabIndex = 541
        Me.LbFourthResult_60.Text = "0"
        Me.LbFourthResult_60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_60.Visible = False
    End Sub

End Class
