Partial Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Me.LbFourthResult_150.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_150.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_150.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_150.Location = New System.Drawing.Point(276, 2512)
        Me.LbFourthResult_150.Name = "LbFourthResult_150"
        Me.LbFourthResult_150.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_150.TabIndex = 533
        Me.LbFourthResult_150.Text = "0"
        Me.LbFourthResult_150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_150.Visible = False
        '
        'LbFourthResult_166
        '
        Me.LbFourthResult_166.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_166.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_166.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_166.Location = New System.Drawing.Point(11, 2862)
        Me.LbFourthResult_166.Name = "LbFourthResult_166"
        Me.LbFourthResult_166.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_166.TabIndex = 351
        Me.LbFourthResult_166.Text = "0"
        Me.LbFourthResult_166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_166.Visible = False
        '
        'LbFourthResult_164
        '
        Me.LbFourthResult_164.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_164.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_164.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_164.Location = New System.Drawing.Point(210, 2775)
        Me.LbFourthResult_164.Name = "LbFourthResult_164"
        Me.LbFourthResult_164.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_164.TabIndex = 564
        Me.LbFourthResult_164.Text = "0"
        Me.LbFourthResult_164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_164.Visible = False
        '
        'LbThirdResult_166
        '
        Me.LbThirdResult_166.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_166.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_166.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_166.Location = New System.Drawing.Point(47, 2862)
        Me.LbThirdResult_166.Name = "LbThirdResult_166"
        Me.LbThirdResult_166.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_166.TabIndex = 321
        Me.LbThirdResult_166.Text = "0"
        Me.LbThirdResult_166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_166.Visible = False
        '
        'LbThirdResult_160
        '
        Me.LbThirdResult_160.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_160.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_160.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_160.Location = New System.Drawing.Point(312, 2686)
        Me.LbThirdResult_160.Name = "LbThirdResult_160"
        Me.LbThirdResult_160.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_160.TabIndex = 488
        Me.LbThirdResult_160.Text = "0"
        Me.LbThirdResult_160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_160.Visible = False
        '
        'LbThirdResult_164
        '
        Me.LbThirdResult_164.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_164.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_164.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_164.Location = New System.Drawing.Point(246, 2775)
        Me.LbThirdResult_164.Name = "LbThirdResult_164"
        Me.LbThirdResult_164.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_164.TabIndex = 527
        Me.LbThirdResult_164.Text = "0"
        Me.LbThirdResult_164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_164.Visible = False
        '
        'LbFourthResult_153
        '
        Me.LbFourthResult_153.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_153.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_153.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_153.Location = New System.Drawing.Point(144, 2602)
        Me.LbFourthResult_153.Name = "LbFourthResult_153"
        Me.LbFourthResult_153.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_153.TabIndex = 417
        Me.LbFourthResult_153.Text = "0"
        Me.LbFourthResult_153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_153.Visible = False
        '
        'LbFourthResult_162
        '
        Me.LbFourthResult_162.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_162.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_162.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_162.Location = New System.Drawing.Point(78, 2775)
        Me.LbFourthResult_162.Name = "LbFourthResult_162"
        Me.LbFourthResult_162.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_162.TabIndex = 455
        Me.LbFourthResult_162.Text = "0"
        Me.LbFourthResult_162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_162.Visible = False
        '
        'LbThirdResult_158
        '
        Me.LbThirdResult_158.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_158.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_158.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_158.Location = New System.Drawing.Point(180, 2686)
        Me.LbThirdResult_158.Name = "LbThirdResult_158"
        Me.LbThirdResult_158.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_158.TabIndex = 380
        Me.LbThirdResult_158.Text = "0"
        Me.LbThirdResult_158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_158.Visible = False
        '
        'LbThirdResult_162
        '
        Me.LbThirdResult_162.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_162.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_162.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_162.Location = New System.Drawing.Point(114, 2775)
        Me.LbThirdResult_162.Name = "LbThirdResult_162"
        Me.LbThirdResult_162.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_162.TabIndex = 390
        Me.LbThirdResult_162.Text = "0"
        Me.LbThirdResult_162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_162.Visible = False
        '
        'LbFourthResult_161
        '
        Me.LbFourthResult_161.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_161.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_161.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_161.Location = New System.Drawing.Point(11, 2775)
        Me.LbFourthResult_161.Name = "LbFourthResult_161"
        Me.LbFourthResult_161.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_161.TabIndex = 344
        Me.LbFourthResult_161.Text = "0"
        Me.LbFourthResult_161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_161.Visible = False
        '
        'LbFourthResult_145
        '
        Me.LbFourthResult_145.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_145.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_145.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_145.Location = New System.Drawing.Point(276, 2428)
        Me.LbFourthResult_145.Name = "LbFourthResult_145"
        Me.LbFourthResult_145.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_145.TabIndex = 556
        Me.LbFourthResult_145.Text = "0"
        Me.LbFourthResult_145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_145.Visible = False
        '
        'LbThirdResult_161
        '
        Me.LbThirdResult_161.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_161.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_161.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_161.Location = New System.Drawing.Point(47, 2775)
        Me.LbThirdResult_161.Name = "LbThirdResult_161"
        Me.LbThirdResult_161.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_161.TabIndex = 308
        Me.LbThirdResult_161.Text = "0"
        Me.LbThirdResult_161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_161.Visible = False
        '
        'LbFourthResult_159
        '
        Me.LbFourthResult_159.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_159.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_159.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_159.Location = New System.Drawing.Point(210, 2686)
        Me.LbFourthResult_159.Name = "LbFourthResult_159"
        Me.LbFourthResult_159.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_159.TabIndex = 586
        Me.LbFourthResult_159.Text = "0"
        Me.LbFourthResult_159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_159.Visible = False
        '
        'LbThirdResult_155
        '
        Me.LbThirdResult_155.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_155.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_155.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_155.Location = New System.Drawing.Point(312, 2602)
        Me.LbThirdResult_155.Name = "LbThirdResult_155"
        Me.LbThirdResult_155.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_155.TabIndex = 478
        Me.LbThirdResult_155.Text = "0"
        Me.LbThirdResult_155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_155.Visible = False
        '
        'LbThirdResult_159
        '
        Me.LbThirdResult_159.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_159.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_159.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_159.Location = New System.Drawing.Point(246, 2686)
        Me.LbThirdResult_159.Name = "LbThirdResult_159"
        Me.LbThirdResult_159.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_159.TabIndex = 524
        Me.LbThirdResult_159.Text = "0"
        Me.LbThirdResult_159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_159.Visible = False
        '
        'LbFourthResult_148
        '
        Me.LbFourthResult_148.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_148.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_148.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_148.Location = New System.Drawing.Point(144, 2512)
        Me.LbFourthResult_148.Name = "LbFourthResult_148"
        Me.LbFourthResult_148.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_148.TabIndex = 424
        Me.LbFourthResult_148.Text = "0"
        Me.LbFourthResult_148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_148.Visible = False
        '
        'LbFourthResult_157
        '
        Me.LbFourthResult_157.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_157.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_157.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_157.Location = New System.Drawing.Point(78, 2686)
        Me.LbFourthResult_157.Name = "LbFourthResult_157"
        Me.LbFourthResult_157.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_157.TabIndex = 457
        Me.LbFourthResult_157.Text = "0"
        Me.LbFourthResult_157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_157.Visible = False
        '
        'LbThirdResult_153
        '
        Me.LbThirdResult_153.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_153.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_153.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_153.Location = New System.Drawing.Point(180, 2602)
        Me.LbThirdResult_153.Name = "LbThirdResult_153"
        Me.LbThirdResult_153.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_153.TabIndex = 382
        Me.LbThirdResult_153.Text = "0"
        Me.LbThirdResult_153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_153.Visible = False
        '
        'LbThirdResult_157
        '
        Me.LbThirdResult_157.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_157.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_157.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_157.Location = New System.Drawing.Point(114, 2686)
        Me.LbThirdResult_157.Name = "LbThirdResult_157"
        Me.LbThirdResult_157.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_157.TabIndex = 394
        Me.LbThirdResult_157.Text = "0"
        Me.LbThirdResult_157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_157.Visible = False
        '
        'LbFourthResult_156
        '
        Me.LbFourthResult_156.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_156.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_156.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_156.Location = New System.Drawing.Point(11, 2686)
        Me.LbFourthResult_156.Name = "LbFourthResult_156"
        Me.LbFourthResult_156.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_156.TabIndex = 333
        Me.LbFourthResult_156.Text = "0"
        Me.LbFourthResult_156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_156.Visible = False
        '
        'LbFourthResult_154
        '
        Me.LbFourthResult_154.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_154.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_154.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_154.Location = New System.Drawing.Point(210, 2602)
        Me.LbFourthResult_154.Name = "LbFourthResult_154"
        Me.LbFourthResult_154.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_154.TabIndex = 590
        Me.LbFourthResult_154.Text = "0"
        Me.LbFourthResult_154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_154.Visible = False
        '
        'LbThirdResult_156
        '
        Me.LbThirdResult_156.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_156.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_156.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_156.Location = New System.Drawing.Point(47, 2686)
        Me.LbThirdResult_156.Name = "LbThirdResult_156"
        Me.LbThirdResult_156.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_156.TabIndex = 312
        Me.LbThirdResult_156.Text = "0"
        Me.LbThirdResult_156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_156.Visible = False
        '
        'LbFourthResult_140
        '
        Me.LbFourthResult_140.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_140.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_140.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_140.Location = New System.Drawing.Point(276, 2343)
        Me.LbFourthResult_140.Name = "LbFourthResult_140"
        Me.LbFourthResult_140.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_140.TabIndex = 536
        Me.LbFourthResult_140.Text = "0"
        Me.LbFourthResult_140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_140.Visible = False
        '
        'LbThirdResult_154
        '
        Me.LbThirdResult_154.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_154.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_154.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_154.Location = New System.Drawing.Point(246, 2602)
        Me.LbThirdResult_154.Name = "LbThirdResult_154"
        Me.LbThirdResult_154.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_154.TabIndex = 521
        Me.LbThirdResult_154.Text = "0"
        Me.LbThirdResult_154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_154.Visible = False
        '
        'LbThirdResult_150
        '
        Me.LbThirdResult_150.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_150.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_150.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_150.Location = New System.Drawing.Point(312, 2512)
        Me.LbThirdResult_150.Name = "LbThirdResult_150"
        Me.LbThirdResult_150.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_150.TabIndex = 498
        Me.LbThirdResult_150.Text = "0"
        Me.LbThirdResult_150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_150.Visible = False
        '
        'LbFourthResult_152
        '
        Me.LbFourthResult_152.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_152.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_152.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_152.Location = New System.Drawing.Point(78, 2602)
        Me.LbFourthResult_152.Name = "LbFourthResult_152"
        Me.LbFourthResult_152.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_152.TabIndex = 467
        Me.LbFourthResult_152.Text = "0"
        Me.LbFourthResult_152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_152.Visible = False
        '
        'LbFourthResult_143
        '
        Me.LbFourthResult_143.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_143.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_143.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_143.Location = New System.Drawing.Point(144, 2428)
        Me.LbFourthResult_143.Name = "LbFourthResult_143"
        Me.LbFourthResult_143.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_143.TabIndex = 429
        Me.LbFourthResult_143.Text = "0"
        Me.LbFourthResult_143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_143.Visible = False
        '
        'LbThirdResult_152
        '
        Me.LbThirdResult_152.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_152.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_152.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_152.Location = New System.Drawing.Point(114, 2602)
        Me.LbThirdResult_152.Name = "LbThirdResult_152"
        Me.LbThirdResult_152.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_152.TabIndex = 396
        Me.LbThirdResult_152.Text = "0"
        Me.LbThirdResult_152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_152.Visible = False
        '
        'LbThirdResult_148
        '
        Me.LbThirdResult_148.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_148.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_148.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_148.Location = New System.Drawing.Point(180, 2512)
        Me.LbThirdResult_148.Name = "LbThirdResult_148"
        Me.LbThirdResult_148.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_148.TabIndex = 386
        Me.LbThirdResult_148.Text = "0"
        Me.LbThirdResult_148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_148.Visible = False
        '
        'LbFourthResult_151
        '
        Me.LbFourthResult_151.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_151.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_151.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_151.Location = New System.Drawing.Point(11, 2602)
        Me.LbFourthResult_151.Name = "LbFourthResult_151"
        Me.LbFourthResult_151.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_151.TabIndex = 338
        Me.LbFourthResult_151.Text = "0"
        Me.LbFourthResult_151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_151.Visible = False
        '
        'LbThirdResult_145
        '
        Me.LbThirdResult_145.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_145.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_145.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_145.Location = New System.Drawing.Point(312, 2428)
        Me.LbThirdResult_145.Name = "LbThirdResult_145"
        Me.LbThirdResult_145.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_145.TabIndex = 475
        Me.LbThirdResult_145.Text = "0"
        Me.LbThirdResult_145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_145.Visible = False
        '
        'LbThirdResult_151
        '
        Me.LbThirdResult_151.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_151.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_151.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_151.Location = New System.Drawing.Point(47, 2602)
        Me.LbThirdResult_151.Name = "LbThirdResult_151"
        Me.LbThirdResult_151.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_151.TabIndex = 316
        Me.LbThirdResult_151.Text = "0"
        Me.LbThirdResult_151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_151.Visible = False
        '
        'LbFourthResult_149
        '
        Me.LbFourthResult_149.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_149.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_149.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_149.Location = New System.Drawing.Point(210, 2512)
        Me.LbFourthResult_149.Name = "LbFourthResult_149"
        Me.LbFourthResult_149.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_149.TabIndex = 563
        Me.LbFourthResult_149.Text = "0"
        Me.LbFourthResult_149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_149.Visible = False
        '
        'LbFourthResult_135
        '
        Me.LbFourthResult_135.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_135.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_135.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_135.Location = New System.Drawing.Point(276, 2257)
        Me.LbFourthResult_135.Name = "LbFourthResult_135"
        Me.LbFourthResult_135.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_135.TabIndex = 543
        Me.LbFourthResult_135.Text = "0"
        Me.LbFourthResult_135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_135.Visible = False
        '
        'LbThirdResult_149
        '
        Me.LbThirdResult_149.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_149.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_149.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_149.Location = New System.Drawing.Point(246, 2512)
        Me.LbThirdResult_149.Name = "LbThirdResult_149"
        Me.LbThirdResult_149.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_149.TabIndex = 517
        Me.LbThirdResult_149.Text = "0"
        Me.LbThirdResult_149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_149.Visible = False
        '
        'LbThirdResult_143
        '
        Me.LbThirdResult_143.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_143.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_143.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_143.Location = New System.Drawing.Point(180, 2428)
        Me.LbThirdResult_143.Name = "LbThirdResult_143"
        Me.LbThirdResult_143.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_143.TabIndex = 385
        Me.LbThirdResult_143.Text = "0"
        Me.LbThirdResult_143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_143.Visible = False
        '
        'LbFourthResult_147
        '
        Me.LbFourthResult_147.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_147.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_147.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_147.Location = New System.Drawing.Point(78, 2512)
        Me.LbFourthResult_147.Name = "LbFourthResult_147"
        Me.LbFourthResult_147.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_147.TabIndex = 461
        Me.LbFourthResult_147.Text = "0"
        Me.LbFourthResult_147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_147.Visible = False
        '
        'LbFourthResult_138
        '
        Me.LbFourthResult_138.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_138.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_138.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_138.Location = New System.Drawing.Point(144, 2343)
        Me.LbFourthResult_138.Name = "LbFourthResult_138"
        Me.LbFourthResult_138.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_138.TabIndex = 444
        Me.LbFourthResult_138.Text = "0"
        Me.LbFourthResult_138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_138.Visible = False
        '
        'LbThirdResult_147
        '
        Me.LbThirdResult_147.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_147.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_147.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_147.Location = New System.Drawing.Point(114, 2512)
        Me.LbThirdResult_147.Name = "LbThirdResult_147"
        Me.LbThirdResult_147.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_147.TabIndex = 415
        Me.LbThirdResult_147.Text = "0"
        Me.LbThirdResult_147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_147.Visible = False
        '
        'LbFourthResult_144
        '
        Me.LbFourthResult_144.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_144.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_144.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_144.Location = New System.Drawing.Point(210, 2428)
        Me.LbFourthResult_144.Name = "LbFourthResult_144"
        Me.LbFourthResult_144.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_144.TabIndex = 568
        Me.LbFourthResult_144.Text = "0"
        Me.LbFourthResult_144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_144.Visible = False
        '
        'LbFourthResult_146
        '
        Me.LbFourthResult_146.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_146.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_146.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_146.Location = New System.Drawing.Point(11, 2512)
        Me.LbFourthResult_146.Name = "LbFourthResult_146"
        Me.LbFourthResult_146.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_146.TabIndex = 352
        Me.LbFourthResult_146.Text = "0"
        Me.LbFourthResult_146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_146.Visible = False
        '
        'LbFourthResult_130
        '
        Me.LbFourthResult_130.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_130.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_130.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_130.Location = New System.Drawing.Point(276, 2170)
        Me.LbFourthResult_130.Name = "LbFourthResult_130"
        Me.LbFourthResult_130.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_130.TabIndex = 558
        Me.LbFourthResult_130.Text = "0"
        Me.LbFourthResult_130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_130.Visible = False
        '
        'LbThirdResult_146
        '
        Me.LbThirdResult_146.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_146.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_146.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_146.Location = New System.Drawing.Point(47, 2512)
        Me.LbThirdResult_146.Name = "LbThirdResult_146"
        Me.LbThirdResult_146.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_146.TabIndex = 322
        Me.LbThirdResult_146.Text = "0"
        Me.LbThirdResult_146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_146.Visible = False
        '
        'LbThirdResult_144
        '
        Me.LbThirdResult_144.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_144.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_144.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_144.Location = New System.Drawing.Point(246, 2428)
        Me.LbThirdResult_144.Name = "LbThirdResult_144"
        Me.LbThirdResult_144.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_144.TabIndex = 514
        Me.LbThirdResult_144.Text = "0"
        Me.LbThirdResult_144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_144.Visible = False
        '
        'LbThirdResult_140
        '
        Me.LbThirdResult_140.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_140.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_140.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_140.Location = New System.Drawing.Point(312, 2343)
        Me.LbThirdResult_140.Name = "LbThirdResult_140"
        Me.LbThirdResult_140.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_140.TabIndex = 485
        Me.LbThirdResult_140.Text = "0"
        Me.LbThirdResult_140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_140.Visible = False
        '
        'LbFourthResult_142
        '
        Me.LbFourthResult_142.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_142.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_142.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_142.Location = New System.Drawing.Point(78, 2428)
        Me.LbFourthResult_142.Name = "LbFourthResult_142"
        Me.LbFourthResult_142.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_142.TabIndex = 470
        Me.LbFourthResult_142.Text = "0"
        Me.LbFourthResult_142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_142.Visible = False
        '
        'LbFourthResult_133
        '
        Me.LbFourthResult_133.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_133.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_133.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_133.Location = New System.Drawing.Point(144, 2257)
        Me.LbFourthResult_133.Name = "LbFourthResult_133"
        Me.LbFourthResult_133.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_133.TabIndex = 442
        Me.LbFourthResult_133.Text = "0"
        Me.LbFourthResult_133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_133.Visible = False
        '
        'LbThirdResult_142
        '
        Me.LbThirdResult_142.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_142.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_142.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_142.Location = New System.Drawing.Point(114, 2428)
        Me.LbThirdResult_142.Name = "LbThirdResult_142"
        Me.LbThirdResult_142.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_142.TabIndex = 411
        Me.LbThirdResult_142.Text = "0"
        Me.LbThirdResult_142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_142.Visible = False
        '
        'LbThirdResult_138
        '
        Me.LbThirdResult_138.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_138.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_138.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_138.Location = New System.Drawing.Point(180, 2343)
        Me.LbThirdResult_138.Name = "LbThirdResult_138"
        Me.LbThirdResult_138.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_138.TabIndex = 365
        Me.LbThirdResult_138.Text = "0"
        Me.LbThirdResult_138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_138.Visible = False
        '
        'LbFourthResult_141
        '
        Me.LbFourthResult_141.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_141.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_141.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_141.Location = New System.Drawing.Point(11, 2428)
        Me.LbFourthResult_141.Name = "LbFourthResult_141"
        Me.LbFourthResult_141.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_141.TabIndex = 342
        Me.LbFourthResult_141.Text = "0"
        Me.LbFourthResult_141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_141.Visible = False
        '
        'LbFourthResult_139
        '
        Me.LbFourthResult_139.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_139.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_139.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_139.Location = New System.Drawing.Point(210, 2343)
        Me.LbFourthResult_139.Name = "LbFourthResult_139"
        Me.LbFourthResult_139.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_139.TabIndex = 565
        Me.LbFourthResult_139.Text = "0"
        Me.LbFourthResult_139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_139.Visible = False
        '
        'LbThirdResult_141
        '
        Me.LbThirdResult_141.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_141.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_141.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_141.Location = New System.Drawing.Point(47, 2428)
        Me.LbThirdResult_141.Name = "LbThirdResult_141"
        Me.LbThirdResult_141.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_141.TabIndex = 318
        Me.LbThirdResult_141.Text = "0"
        Me.LbThirdResult_141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_141.Visible = False
        '
        'LbFourthResult_125
        '
        Me.LbFourthResult_125.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_125.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_125.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_125.Location = New System.Drawing.Point(276, 2085)
        Me.LbFourthResult_125.Name = "LbFourthResult_125"
        Me.LbFourthResult_125.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_125.TabIndex = 548
        Me.LbFourthResult_125.Text = "0"
        Me.LbFourthResult_125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_125.Visible = False
        '
        'LbThirdResult_139
        '
        Me.LbThirdResult_139.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_139.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_139.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_139.Location = New System.Drawing.Point(246, 2343)
        Me.LbThirdResult_139.Name = "LbThirdResult_139"
        Me.LbThirdResult_139.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_139.TabIndex = 516
        Me.LbThirdResult_139.Text = "0"
        Me.LbThirdResult_139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_139.Visible = False
        '
        'LbThirdResult_135
        '
        Me.LbThirdResult_135.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_135.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_135.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_135.Location = New System.Drawing.Point(312, 2257)
        Me.LbThirdResult_135.Name = "LbThirdResult_135"
        Me.LbThirdResult_135.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_135.TabIndex = 481
        Me.LbThirdResult_135.Text = "0"
        Me.LbThirdResult_135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_135.Visible = False
        '
        'LbFourthResult_137
        '
        Me.LbFourthResult_137.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_137.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_137.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_137.Location = New System.Drawing.Point(78, 2343)
        Me.LbFourthResult_137.Name = "LbFourthResult_137"
        Me.LbFourthResult_137.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_137.TabIndex = 463
        Me.LbFourthResult_137.Text = "0"
        Me.LbFourthResult_137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_137.Visible = False
        '
        'LbFourthResult_128
        '
        Me.LbFourthResult_128.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_128.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_128.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_128.Location = New System.Drawing.Point(144, 2170)
        Me.LbFourthResult_128.Name = "LbFourthResult_128"
        Me.LbFourthResult_128.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_128.TabIndex = 445
        Me.LbFourthResult_128.Text = "0"
        Me.LbFourthResult_128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_128.Visible = False
        '
        'LbThirdResult_137
        '
        Me.LbThirdResult_137.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_137.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_137.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_137.Location = New System.Drawing.Point(114, 2343)
        Me.LbThirdResult_137.Name = "LbThirdResult_137"
        Me.LbThirdResult_137.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_137.TabIndex = 409
        Me.LbThirdResult_137.Text = "0"
        Me.LbThirdResult_137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_137.Visible = False
        '
        'LbThirdResult_133
        '
        Me.LbThirdResult_133.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_133.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_133.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_133.Location = New System.Drawing.Point(180, 2257)
        Me.LbThirdResult_133.Name = "LbThirdResult_133"
        Me.LbThirdResult_133.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_133.TabIndex = 360
        Me.LbThirdResult_133.Text = "0"
        Me.LbThirdResult_133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_133.Visible = False
        '
        'LbFourthResult_136
        '
        Me.LbFourthResult_136.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_136.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_136.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_136.Location = New System.Drawing.Point(11, 2343)
        Me.LbFourthResult_136.Name = "LbFourthResult_136"
        Me.LbFourthResult_136.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_136.TabIndex = 341
        Me.LbFourthResult_136.Text = "0"
        Me.LbFourthResult_136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_136.Visible = False
        '
        'LbFourthResult_120
        '
        Me.LbFourthResult_120.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_120.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_120.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_120.Location = New System.Drawing.Point(276, 1998)
        Me.LbFourthResult_120.Name = "LbFourthResult_120"
        Me.LbFourthResult_120.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_120.TabIndex = 544
        Me.LbFourthResult_120.Text = "0"
        Me.LbFourthResult_120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_120.Visible = False
        '
        'LbThirdResult_136
        '
        Me.LbThirdResult_136.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_136.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_136.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_136.Location = New System.Drawing.Point(47, 2343)
        Me.LbThirdResult_136.Name = "LbThirdResult_136"
        Me.LbThirdResult_136.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_136.TabIndex = 317
        Me.LbThirdResult_136.Text = "0"
        Me.LbThirdResult_136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_136.Visible = False
        '
        'LbFourthResult_134
        '
        Me.LbFourthResult_134.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_134.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_134.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_134.Location = New System.Drawing.Point(210, 2257)
        Me.LbFourthResult_134.Name = "LbFourthResult_134"
        Me.LbFourthResult_134.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_134.TabIndex = 567
        Me.LbFourthResult_134.Text = "0"
        Me.LbFourthResult_134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_134.Visible = False
        '
        'LbThirdResult_130
        '
        Me.LbThirdResult_130.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_130.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_130.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_130.Location = New System.Drawing.Point(312, 2170)
        Me.LbThirdResult_130.Name = "LbThirdResult_130"
        Me.LbThirdResult_130.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_130.TabIndex = 486
        Me.LbThirdResult_130.Text = "0"
        Me.LbThirdResult_130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_130.Visible = False
        '
        'LbThirdResult_134
        '
        Me.LbThirdResult_134.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_134.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_134.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_134.Location = New System.Drawing.Point(246, 2257)
        Me.LbThirdResult_134.Name = "LbThirdResult_134"
        Me.LbThirdResult_134.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_134.TabIndex = 518
        Me.LbThirdResult_134.Text = "0"
        Me.LbThirdResult_134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_134.Visible = False
        '
        'LbFourthResult_123
        '
        Me.LbFourthResult_123.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_123.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_123.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_123.Location = New System.Drawing.Point(144, 2085)
        Me.LbFourthResult_123.Name = "LbFourthResult_123"
        Me.LbFourthResult_123.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_123.TabIndex = 431
        Me.LbFourthResult_123.Text = "0"
        Me.LbFourthResult_123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_123.Visible = False
        '
        'LbFourthResult_132
        '
        Me.LbFourthResult_132.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_132.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_132.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_132.Location = New System.Drawing.Point(78, 2257)
        Me.LbFourthResult_132.Name = "LbFourthResult_132"
        Me.LbFourthResult_132.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_132.TabIndex = 474
        Me.LbFourthResult_132.Text = "0"
        Me.LbFourthResult_132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_132.Visible = False
        '
        'LbThirdResult_128
        '
        Me.LbThirdResult_128.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_128.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_128.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_128.Location = New System.Drawing.Point(180, 2170)
        Me.LbThirdResult_128.Name = "LbThirdResult_128"
        Me.LbThirdResult_128.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_128.TabIndex = 362
        Me.LbThirdResult_128.Text = "0"
        Me.LbThirdResult_128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_128.Visible = False
        '
        'LbThirdResult_132
        '
        Me.LbThirdResult_132.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_132.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_132.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_132.Location = New System.Drawing.Point(114, 2257)
        Me.LbThirdResult_132.Name = "LbThirdResult_132"
        Me.LbThirdResult_132.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_132.TabIndex = 388
        Me.LbThirdResult_132.Text = "0"
        Me.LbThirdResult_132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_132.Visible = False
        '
        'LbFourthResult_131
        '
        Me.LbFourthResult_131.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_131.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_131.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_131.Location = New System.Drawing.Point(11, 2257)
        Me.LbFourthResult_131.Name = "LbFourthResult_131"
        Me.LbFourthResult_131.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_131.TabIndex = 339
        Me.LbFourthResult_131.Text = "0"
        Me.LbFourthResult_131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_131.Visible = False
        '
        'LbFourthResult_115
        '
        Me.LbFourthResult_115.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_115.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_115.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_115.Location = New System.Drawing.Point(276, 1913)
        Me.LbFourthResult_115.Name = "LbFourthResult_115"
        Me.LbFourthResult_115.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_115.TabIndex = 542
        Me.LbFourthResult_115.Text = "0"
        Me.LbFourthResult_115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_115.Visible = False
        '
        'LbThirdResult_131
        '
        Me.LbThirdResult_131.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_131.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_131.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_131.Location = New System.Drawing.Point(47, 2257)
        Me.LbThirdResult_131.Name = "LbThirdResult_131"
        Me.LbThirdResult_131.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_131.TabIndex = 315
        Me.LbThirdResult_131.Text = "0"
        Me.LbThirdResult_131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_131.Visible = False
        '
        'LbFourthResult_129
        '
        Me.LbFourthResult_129.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_129.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_129.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_129.Location = New System.Drawing.Point(210, 2170)
        Me.LbFourthResult_129.Name = "LbFourthResult_129"
        Me.LbFourthResult_129.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_129.TabIndex = 589
        Me.LbFourthResult_129.Text = "0"
        Me.LbFourthResult_129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_129.Visible = False
        '
        'LbThirdResult_125
        '
        Me.LbThirdResult_125.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_125.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_125.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_125.Location = New System.Drawing.Point(312, 2085)
        Me.LbThirdResult_125.Name = "LbThirdResult_125"
        Me.LbThirdResult_125.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_125.TabIndex = 477
        Me.LbThirdResult_125.Text = "0"
        Me.LbThirdResult_125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_125.Visible = False
        '
        'LbThirdResult_129
        '
        Me.LbThirdResult_129.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_129.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_129.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_129.Location = New System.Drawing.Point(246, 2170)
        Me.LbThirdResult_129.Name = "LbThirdResult_129"
        Me.LbThirdResult_129.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_129.TabIndex = 519
        Me.LbThirdResult_129.Text = "0"
        Me.LbThirdResult_129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_129.Visible = False
        '
        'LbFourthResult_118
        '
        Me.LbFourthResult_118.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_118.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_118.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_118.Location = New System.Drawing.Point(144, 1998)
        Me.LbFourthResult_118.Name = "LbFourthResult_118"
        Me.LbFourthResult_118.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_118.TabIndex = 437
        Me.LbFourthResult_118.Text = "0"
        Me.LbFourthResult_118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_118.Visible = False
        '
        'LbFourthResult_127
        '
        Me.LbFourthResult_127.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_127.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_127.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_127.Location = New System.Drawing.Point(78, 2170)
        Me.LbFourthResult_127.Name = "LbFourthResult_127"
        Me.LbFourthResult_127.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_127.TabIndex = 462
        Me.LbFourthResult_127.Text = "0"
        Me.LbFourthResult_127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_127.Visible = False
        '
        'LbThirdResult_127
        '
        Me.LbThirdResult_127.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_127.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_127.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_127.Location = New System.Drawing.Point(114, 2170)
        Me.LbThirdResult_127.Name = "LbThirdResult_127"
        Me.LbThirdResult_127.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_127.TabIndex = 395
        Me.LbThirdResult_127.Text = "0"
        Me.LbThirdResult_127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_127.Visible = False
        '
        'LbThirdResult_123
        '
        Me.LbThirdResult_123.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_123.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_123.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_123.Location = New System.Drawing.Point(180, 2085)
        Me.LbThirdResult_123.Name = "LbThirdResult_123"
        Me.LbThirdResult_123.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_123.TabIndex = 377
        Me.LbThirdResult_123.Text = "0"
        Me.LbThirdResult_123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_123.Visible = False
        '
        'LbFourthResult_126
        '
        Me.LbFourthResult_126.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_126.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_126.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_126.Location = New System.Drawing.Point(11, 2170)
        Me.LbFourthResult_126.Name = "LbFourthResult_126"
        Me.LbFourthResult_126.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_126.TabIndex = 337
        Me.LbFourthResult_126.Text = "0"
        Me.LbFourthResult_126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_126.Visible = False
        '
        'LbFourthResult_110
        '
        Me.LbFourthResult_110.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_110.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_110.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_110.Location = New System.Drawing.Point(276, 1827)
        Me.LbFourthResult_110.Name = "LbFourthResult_110"
        Me.LbFourthResult_110.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_110.TabIndex = 549
        Me.LbFourthResult_110.Text = "0"
        Me.LbFourthResult_110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_110.Visible = False
        '
        'LbThirdResult_126
        '
        Me.LbThirdResult_126.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_126.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_126.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_126.Location = New System.Drawing.Point(47, 2170)
        Me.LbThirdResult_126.Name = "LbThirdResult_126"
        Me.LbThirdResult_126.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_126.TabIndex = 314
        Me.LbThirdResult_126.Text = "0"
        Me.LbThirdResult_126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_126.Visible = False
        '
        'LbFourthResult_124
        '
        Me.LbFourthResult_124.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_124.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_124.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_124.Location = New System.Drawing.Point(210, 2085)
        Me.LbFourthResult_124.Name = "LbFourthResult_124"
        Me.LbFourthResult_124.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_124.TabIndex = 577
        Me.LbFourthResult_124.Text = "0"
        Me.LbFourthResult_124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_124.Visible = False
        '
        'LbThirdResult_120
        '
        Me.LbThirdResult_120.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_120.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_120.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_120.Location = New System.Drawing.Point(312, 1998)
        Me.LbThirdResult_120.Name = "LbThirdResult_120"
        Me.LbThirdResult_120.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_120.TabIndex = 501
        Me.LbThirdResult_120.Text = "0"
        Me.LbThirdResult_120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_120.Visible = False
        '
        'LbThirdResult_124
        '
        Me.LbThirdResult_124.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_124.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_124.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_124.Location = New System.Drawing.Point(246, 2085)
        Me.LbThirdResult_124.Name = "LbThirdResult_124"
        Me.LbThirdResult_124.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_124.TabIndex = 520
        Me.LbThirdResult_124.Text = "0"
        Me.LbThirdResult_124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_124.Visible = False
        '
        'LbFourthResult_113
        '
        Me.LbFourthResult_113.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_113.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_113.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_113.Location = New System.Drawing.Point(144, 1913)
        Me.LbFourthResult_113.Name = "LbFourthResult_113"
        Me.LbFourthResult_113.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_113.TabIndex = 440
        Me.LbFourthResult_113.Text = "0"
        Me.LbFourthResult_113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_113.Visible = False
        '
        'LbFourthResult_122
        '
        Me.LbFourthResult_122.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_122.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_122.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_122.Location = New System.Drawing.Point(78, 2085)
        Me.LbFourthResult_122.Name = "LbFourthResult_122"
        Me.LbFourthResult_122.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_122.TabIndex = 473
        Me.LbFourthResult_122.Text = "0"
        Me.LbFourthResult_122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_122.Visible = False
        '
        'LbThirdResult_118
        '
        Me.LbThirdResult_118.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_118.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_118.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_118.Location = New System.Drawing.Point(180, 1998)
        Me.LbThirdResult_118.Name = "LbThirdResult_118"
        Me.LbThirdResult_118.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_118.TabIndex = 366
        Me.LbThirdResult_118.Text = "0"
        Me.LbThirdResult_118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_118.Visible = False
        '
        'LbThirdResult_122
        '
        Me.LbThirdResult_122.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_122.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_122.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_122.Location = New System.Drawing.Point(114, 2085)
        Me.LbThirdResult_122.Name = "LbThirdResult_122"
        Me.LbThirdResult_122.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_122.TabIndex = 400
        Me.LbThirdResult_122.Text = "0"
        Me.LbThirdResult_122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_122.Visible = False
        '
        'LbFourthResult_121
        '
        Me.LbFourthResult_121.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_121.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_121.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_121.Location = New System.Drawing.Point(11, 2085)
        Me.LbFourthResult_121.Name = "LbFourthResult_121"
        Me.LbFourthResult_121.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_121.TabIndex = 343
        Me.LbFourthResult_121.Text = "0"
        Me.LbFourthResult_121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_121.Visible = False
        '
        'LbThirdResult_115
        '
        Me.LbThirdResult_115.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_115.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_115.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_115.Location = New System.Drawing.Point(312, 1913)
        Me.LbThirdResult_115.Name = "LbThirdResult_115"
End Sub

End Class
