Partial Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_120Cards))
        '
        'LbBonus87
        '
        Me.LbBonus87.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus87.Image = CType(resources.GetObject("LbBonus87.Image"), System.Drawing.Image)
        Me.LbBonus87.Location = New System.Drawing.Point(83, 7505)
        Me.LbBonus87.Name = "LbBonus87"
        Me.LbBonus87.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus87.TabIndex = 267
        Me.LbBonus87.Text = "0"
        Me.LbBonus87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus87.Visible = False
        '
        'LbBonus86
        '
        Me.LbBonus86.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus86.Image = CType(resources.GetObject("LbBonus86.Image"), System.Drawing.Image)
        Me.LbBonus86.Location = New System.Drawing.Point(83, 7418)
        Me.LbBonus86.Name = "LbBonus86"
        Me.LbBonus86.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus86.TabIndex = 266
        Me.LbBonus86.Text = "0"
        Me.LbBonus86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus86.Visible = False
        '
        'LbBonus85
        '
        Me.LbBonus85.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus85.Image = CType(resources.GetObject("LbBonus85.Image"), System.Drawing.Image)
        Me.LbBonus85.Location = New System.Drawing.Point(83, 7333)
        Me.LbBonus85.Name = "LbBonus85"
        Me.LbBonus85.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus85.TabIndex = 265
        Me.LbBonus85.Text = "0"
        Me.LbBonus85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus85.Visible = False
        '
        'LbBonus84
        '
        Me.LbBonus84.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus84.Image = CType(resources.GetObject("LbBonus84.Image"), System.Drawing.Image)
        Me.LbBonus84.Location = New System.Drawing.Point(83, 7245)
        Me.LbBonus84.Name = "LbBonus84"
        Me.LbBonus84.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus84.TabIndex = 264
        Me.LbBonus84.Text = "0"
        Me.LbBonus84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus84.Visible = False
        '
        'LbBonus83
        '
        Me.LbBonus83.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus83.Image = CType(resources.GetObject("LbBonus83.Image"), System.Drawing.Image)
        Me.LbBonus83.Location = New System.Drawing.Point(83, 7160)
        Me.LbBonus83.Name = "LbBonus83"
        Me.LbBonus83.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus83.TabIndex = 263
        Me.LbBonus83.Text = "0"
        Me.LbBonus83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus83.Visible = False
        '
        'LbBonus82
        '
        Me.LbBonus82.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus82.Image = CType(resources.GetObject("LbBonus82.Image"), System.Drawing.Image)
        Me.LbBonus82.Location = New System.Drawing.Point(83, 7075)
        Me.LbBonus82.Name = "LbBonus82"
        Me.LbBonus82.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus82.TabIndex = 262
        Me.LbBonus82.Text = "0"
        Me.LbBonus82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus82.Visible = False
        '
        'LbBonus81
        '
        Me.LbBonus81.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus81.Image = CType(resources.GetObject("LbBonus81.Image"), System.Drawing.Image)
        Me.LbBonus81.Location = New System.Drawing.Point(83, 6989)
        Me.LbBonus81.Name = "LbBonus81"
        Me.LbBonus81.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus81.TabIndex = 261
        Me.LbBonus81.Text = "0"
        Me.LbBonus81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus81.Visible = False
        '
        'LbBonus80
        '
        Me.LbBonus80.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus80.Image = CType(resources.GetObject("LbBonus80.Image"), System.Drawing.Image)
        Me.LbBonus80.Location = New System.Drawing.Point(83, 6901)
        Me.LbBonus80.Name = "LbBonus80"
        Me.LbBonus80.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus80.TabIndex = 260
        Me.LbBonus80.Text = "0"
        Me.LbBonus80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus80.Visible = False
        '
        'LbBonus79
        '
        Me.LbBonus79.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus79.Image = CType(resources.GetObject("LbBonus79.Image"), System.Drawing.Image)
        Me.LbBonus79.Location = New System.Drawing.Point(83, 6814)
        Me.LbBonus79.Name = "LbBonus79"
        Me.LbBonus79.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus79.TabIndex = 259
        Me.LbBonus79.Text = "0"
        Me.LbBonus79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus79.Visible = False
        '
        'LbBonus78
        '
        Me.LbBonus78.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus78.Image = CType(resources.GetObject("LbBonus78.Image"), System.Drawing.Image)
        Me.LbBonus78.Location = New System.Drawing.Point(83, 6727)
        Me.LbBonus78.Name = "LbBonus78"
        Me.LbBonus78.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus78.TabIndex = 258
        Me.LbBonus78.Text = "0"
        Me.LbBonus78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus78.Visible = False
        '
        'LbBonus77
        '
        Me.LbBonus77.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus77.Image = CType(resources.GetObject("LbBonus77.Image"), System.Drawing.Image)
        Me.LbBonus77.Location = New System.Drawing.Point(83, 6639)
        Me.LbBonus77.Name = "LbBonus77"
        Me.LbBonus77.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus77.TabIndex = 257
        Me.LbBonus77.Text = "0"
        Me.LbBonus77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus77.Visible = False
        '
        'LbBonus76
        '
        Me.LbBonus76.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus76.Image = CType(resources.GetObject("LbBonus76.Image"), System.Drawing.Image)
        Me.LbBonus76.Location = New System.Drawing.Point(83, 6553)
        Me.LbBonus76.Name = "LbBonus76"
        Me.LbBonus76.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus76.TabIndex = 256
        Me.LbBonus76.Text = "0"
        Me.LbBonus76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus76.Visible = False
        '
        'LbBonus75
        '
        Me.LbBonus75.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus75.Image = CType(resources.GetObject("LbBonus75.Image"), System.Drawing.Image)
        Me.LbBonus75.Location = New System.Drawing.Point(83, 6466)
        Me.LbBonus75.Name = "LbBonus75"
        Me.LbBonus75.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus75.TabIndex = 255
        Me.LbBonus75.Text = "0"
        Me.LbBonus75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus75.Visible = False
        '
        'LbBonus74
        '
        Me.LbBonus74.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus74.Image = CType(resources.GetObject("LbBonus74.Image"), System.Drawing.Image)
        Me.LbBonus74.Location = New System.Drawing.Point(83, 6380)
        Me.LbBonus74.Name = "LbBonus74"
        Me.LbBonus74.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus74.TabIndex = 254
        Me.LbBonus74.Text = "0"
        Me.LbBonus74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus74.Visible = False
        '
        'LbBonus73
        '
        Me.LbBonus73.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus73.Image = CType(resources.GetObject("LbBonus73.Image"), System.Drawing.Image)
        Me.LbBonus73.Location = New System.Drawing.Point(83, 6291)
        Me.LbBonus73.Name = "LbBonus73"
        Me.LbBonus73.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus73.TabIndex = 253
        Me.LbBonus73.Text = "0"
        Me.LbBonus73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus73.Visible = False
        '
        'LbBonus72
        '
        Me.LbBonus72.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus72.Image = CType(resources.GetObject("LbBonus72.Image"), System.Drawing.Image)
        Me.LbBonus72.Location = New System.Drawing.Point(83, 6203)
        Me.LbBonus72.Name = "LbBonus72"
        Me.LbBonus72.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus72.TabIndex = 252
        Me.LbBonus72.Text = "0"
        Me.LbBonus72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus72.Visible = False
        '
        'LbBonus71
        '
        Me.LbBonus71.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus71.Image = CType(resources.GetObject("LbBonus71.Image"), System.Drawing.Image)
        Me.LbBonus71.Location = New System.Drawing.Point(83, 6114)
        Me.LbBonus71.Name = "LbBonus71"
        Me.LbBonus71.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus71.TabIndex = 251
        Me.LbBonus71.Text = "0"
        Me.LbBonus71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus71.Visible = False
        '
        'LbBonus70
        '
        Me.LbBonus70.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus70.Image = CType(resources.GetObject("LbBonus70.Image"), System.Drawing.Image)
        Me.LbBonus70.Location = New System.Drawing.Point(83, 6026)
        Me.LbBonus70.Name = "LbBonus70"
        Me.LbBonus70.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus70.TabIndex = 250
        Me.LbBonus70.Text = "0"
        Me.LbBonus70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus70.Visible = False
        '
        'LbBonus69
        '
        Me.LbBonus69.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus69.Image = CType(resources.GetObject("LbBonus69.Image"), System.Drawing.Image)
        Me.LbBonus69.Location = New System.Drawing.Point(83, 5940)
        Me.LbBonus69.Name = "LbBonus69"
        Me.LbBonus69.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus69.TabIndex = 249
        Me.LbBonus69.Text = "0"
        Me.LbBonus69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus69.Visible = False
        '
        'LbBonus68
        '
        Me.LbBonus68.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus68.Image = CType(resources.GetObject("LbBonus68.Image"), System.Drawing.Image)
        Me.LbBonus68.Location = New System.Drawing.Point(83, 5852)
        Me.LbBonus68.Name = "LbBonus68"
        Me.LbBonus68.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus68.TabIndex = 248
        Me.LbBonus68.Text = "0"
        Me.LbBonus68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus68.Visible = False
        '
        'LbBonus67
        '
        Me.LbBonus67.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus67.Image = CType(resources.GetObject("LbBonus67.Image"), System.Drawing.Image)
        Me.LbBonus67.Location = New System.Drawing.Point(83, 5763)
        Me.LbBonus67.Name = "LbBonus67"
        Me.LbBonus67.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus67.TabIndex = 247
        Me.LbBonus67.Text = "0"
        Me.LbBonus67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus67.Visible = False
        '
        'LbBonus66
        '
        Me.LbBonus66.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus66.Image = CType(resources.GetObject("LbBonus66.Image"), System.Drawing.Image)
        Me.LbBonus66.Location = New System.Drawing.Point(83, 5674)
        Me.LbBonus66.Name = "LbBonus66"
        Me.LbBonus66.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus66.TabIndex = 246
        Me.LbBonus66.Text = "0"
        Me.LbBonus66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus66.Visible = False
        '
        'LbBonus65
        '
        Me.LbBonus65.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus65.Image = CType(resources.GetObject("LbBonus65.Image"), System.Drawing.Image)
        Me.LbBonus65.Location = New System.Drawing.Point(83, 5587)
        Me.LbBonus65.Name = "LbBonus65"
        Me.LbBonus65.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus65.TabIndex = 245
        Me.LbBonus65.Text = "0"
        Me.LbBonus65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus65.Visible = False
        '
        'LbBonus64
        '
        Me.LbBonus64.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus64.Image = CType(resources.GetObject("LbBonus64.Image"), System.Drawing.Image)
        Me.LbBonus64.Location = New System.Drawing.Point(83, 5499)
        Me.LbBonus64.Name = "LbBonus64"
        Me.LbBonus64.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus64.TabIndex = 244
        Me.LbBonus64.Text = "0"
        Me.LbBonus64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus64.Visible = False
        '
        'LbBonus63
        '
        Me.LbBonus63.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus63.Image = CType(resources.GetObject("LbBonus63.Image"), System.Drawing.Image)
        Me.LbBonus63.Location = New System.Drawing.Point(83, 5411)
        Me.LbBonus63.Name = "LbBonus63"
        Me.LbBonus63.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus63.TabIndex = 243
        Me.LbBonus63.Text = "0"
        Me.LbBonus63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus63.Visible = False
        '
        'LbBonus62
        '
        Me.LbBonus62.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus62.Image = CType(resources.GetObject("LbBonus62.Image"), System.Drawing.Image)
        Me.LbBonus62.Location = New System.Drawing.Point(83, 5324)
        Me.LbBonus62.Name = "LbBonus62"
        Me.LbBonus62.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus62.TabIndex = 242
        Me.LbBonus62.Text = "0"
        Me.LbBonus62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus62.Visible = False
        '
        'LbBonus61
        '
        Me.LbBonus61.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus61.Image = CType(resources.GetObject("LbBonus61.Image"), System.Drawing.Image)
        Me.LbBonus61.Location = New System.Drawing.Point(83, 5235)
        Me.LbBonus61.Name = "LbBonus61"
        Me.LbBonus61.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus61.TabIndex = 241
        Me.LbBonus61.Text = "0"
        Me.LbBonus61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus61.Visible = False
        '
        'TbResult90
        '
        Me.TbResult90.BackColor = System.Drawing.Color.White
        Me.TbResult90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult90.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult90.ForeColor = System.Drawing.Color.Blue
        Me.TbResult90.Location = New System.Drawing.Point(16, 7726)
        Me.TbResult90.MaxLength = 2
        Me.TbResult90.Multiline = True
        Me.TbResult90.Name = "TbResult90"
        Me.TbResult90.ReadOnly = True
        Me.TbResult90.ShortcutsEnabled = False
        Me.TbResult90.Size = New System.Drawing.Size(89, 60)
        Me.TbResult90.TabIndex = 240
        Me.TbResult90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime90
        '
        Me.LbResultTime90.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime90.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime90.ForeColor = System.Drawing.Color.White
        Me.LbResultTime90.Location = New System.Drawing.Point(16, 7789)
        Me.LbResultTime90.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime90.Name = "LbResultTime90"
        Me.LbResultTime90.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime90.TabIndex = 239
        Me.LbResultTime90.Text = "0:00"
        Me.LbResultTime90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult85
        '
        Me.TbResult85.BackColor = System.Drawing.Color.White
        Me.TbResult85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult85.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult85.ForeColor = System.Drawing.Color.Blue
        Me.TbResult85.Location = New System.Drawing.Point(16, 7295)
        Me.TbResult85.MaxLength = 2
        Me.TbResult85.Multiline = True
        Me.TbResult85.Name = "TbResult85"
        Me.TbResult85.ReadOnly = True
        Me.TbResult85.ShortcutsEnabled = False
        Me.TbResult85.Size = New System.Drawing.Size(89, 60)
        Me.TbResult85.TabIndex = 238
        Me.TbResult85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime85
        '
        Me.LbResultTime85.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime85.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime85.ForeColor = System.Drawing.Color.White
        Me.LbResultTime85.Location = New System.Drawing.Point(16, 7358)
        Me.LbResultTime85.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime85.Name = "LbResultTime85"
        Me.LbResultTime85.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime85.TabIndex = 237
        Me.LbResultTime85.Text = "0:00"
        Me.LbResultTime85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult80
        '
        Me.TbResult80.BackColor = System.Drawing.Color.White
        Me.TbResult80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult80.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult80.ForeColor = System.Drawing.Color.Red
        Me.TbResult80.Location = New System.Drawing.Point(16, 6863)
        Me.TbResult80.MaxLength = 2
        Me.TbResult80.Multiline = True
        Me.TbResult80.Name = "TbResult80"
        Me.TbResult80.ReadOnly = True
        Me.TbResult80.ShortcutsEnabled = False
        Me.TbResult80.Size = New System.Drawing.Size(89, 60)
        Me.TbResult80.TabIndex = 236
        Me.TbResult80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime80
        '
        Me.LbResultTime80.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime80.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime80.ForeColor = System.Drawing.Color.White
        Me.LbResultTime80.Location = New System.Drawing.Point(16, 6926)
        Me.LbResultTime80.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime80.Name = "LbResultTime80"
        Me.LbResultTime80.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime80.TabIndex = 235
        Me.LbResultTime80.Text = "0:00"
        Me.LbResultTime80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult75
        '
        Me.TbResult75.BackColor = System.Drawing.Color.White
        Me.TbResult75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult75.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult75.ForeColor = System.Drawing.Color.Blue
        Me.TbResult75.Location = New System.Drawing.Point(16, 6428)
        Me.TbResult75.MaxLength = 2
        Me.TbResult75.Multiline = True
        Me.TbResult75.Name = "TbResult75"
        Me.TbResult75.ReadOnly = True
        Me.TbResult75.ShortcutsEnabled = False
        Me.TbResult75.Size = New System.Drawing.Size(89, 60)
        Me.TbResult75.TabIndex = 234
        Me.TbResult75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime75
        '
        Me.LbResultTime75.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime75.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime75.ForeColor = System.Drawing.Color.White
        Me.LbResultTime75.Location = New System.Drawing.Point(16, 6491)
        Me.LbResultTime75.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime75.Name = "LbResultTime75"
        Me.LbResultTime75.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime75.TabIndex = 233
        Me.LbResultTime75.Text = "0:00"
        Me.LbResultTime75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult70
        '
        Me.TbResult70.BackColor = System.Drawing.Color.White
        Me.TbResult70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult70.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult70.ForeColor = System.Drawing.Color.Red
        Me.TbResult70.Location = New System.Drawing.Point(16, 5988)
        Me.TbResult70.MaxLength = 2
        Me.TbResult70.Multiline = True
        Me.TbResult70.Name = "TbResult70"
        Me.TbResult70.ReadOnly = True
        Me.TbResult70.ShortcutsEnabled = False
        Me.TbResult70.Size = New System.Drawing.Size(89, 60)
        Me.TbResult70.TabIndex = 232
        Me.TbResult70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime70
        '
        Me.LbResultTime70.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime70.ForeColor = System.Drawing.Color.White
        Me.LbResultTime70.Location = New System.Drawing.Point(16, 6051)
        Me.LbResultTime70.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime70.Name = "LbResultTime70"
        Me.LbResultTime70.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime70.TabIndex = 231
        Me.LbResultTime70.Text = "0:00"
        Me.LbResultTime70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult65
        '
        Me.TbResult65.BackColor = System.Drawing.Color.White
        Me.TbResult65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult65.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult65.ForeColor = System.Drawing.Color.Blue
        Me.TbResult65.Location = New System.Drawing.Point(16, 5549)
        Me.TbResult65.MaxLength = 2
        Me.TbResult65.Multiline = True
        Me.TbResult65.Name = "TbResult65"
        Me.TbResult65.ReadOnly = True
        Me.TbResult65.ShortcutsEnabled = False
        Me.TbResult65.Size = New System.Drawing.Size(89, 60)
        Me.TbResult65.TabIndex = 230
        Me.TbResult65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime65
        '
        Me.LbResultTime65.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime65.ForeColor = System.Drawing.Color.White
        Me.LbResultTime65.Location = New System.Drawing.Point(16, 5612)
        Me.LbResultTime65.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime65.Name = "LbResultTime65"
        Me.LbResultTime65.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime65.TabIndex = 229
        Me.LbResultTime65.Text = "0:00"
        Me.LbResultTime65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult89
        '
        Me.TbResult89.BackColor = System.Drawing.Color.White
        Me.TbResult89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult89.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult89.ForeColor = System.Drawing.Color.Blue
        Me.TbResult89.Location = New System.Drawing.Point(16, 7639)
        Me.TbResult89.MaxLength = 2
        Me.TbResult89.Multiline = True
        Me.TbResult89.Name = "TbResult89"
        Me.TbResult89.ReadOnly = True
        Me.TbResult89.ShortcutsEnabled = False
        Me.TbResult89.Size = New System.Drawing.Size(89, 60)
        Me.TbResult89.TabIndex = 228
        Me.TbResult89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime89
        '
        Me.LbResultTime89.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime89.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime89.ForeColor = System.Drawing.Color.White
        Me.LbResultTime89.Location = New System.Drawing.Point(16, 7702)
        Me.LbResultTime89.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime89.Name = "LbResultTime89"
        Me.LbResultTime89.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime89.TabIndex = 227
        Me.LbResultTime89.Text = "0:00"
        Me.LbResultTime89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult84
        '
        Me.TbResult84.BackColor = System.Drawing.Color.White
        Me.TbResult84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult84.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult84.ForeColor = System.Drawing.Color.Red
        Me.TbResult84.Location = New System.Drawing.Point(16, 7207)
        Me.TbResult84.MaxLength = 2
        Me.TbResult84.Multiline = True
        Me.TbResult84.Name = "TbResult84"
        Me.TbResult84.ReadOnly = True
        Me.TbResult84.ShortcutsEnabled = False
        Me.TbResult84.Size = New System.Drawing.Size(89, 60)
        Me.TbResult84.TabIndex = 226
        Me.TbResult84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime84
        '
        Me.LbResultTime84.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime84.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime84.ForeColor = System.Drawing.Color.White
        Me.LbResultTime84.Location = New System.Drawing.Point(16, 7270)
        Me.LbResultTime84.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime84.Name = "LbResultTime84"
        Me.LbResultTime84.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime84.TabIndex = 225
        Me.LbResultTime84.Text = "0:00"
        Me.LbResultTime84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult79
        '
        Me.TbResult79.BackColor = System.Drawing.Color.White
        Me.TbResult79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult79.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult79.ForeColor = System.Drawing.Color.Blue
        Me.TbResult79.Location = New System.Drawing.Point(16, 6776)
        Me.TbResult79.MaxLength = 2
        Me.TbResult79.Multiline = True
        Me.TbResult79.Name = "TbResult79"
        Me.TbResult79.ReadOnly = True
        Me.TbResult79.ShortcutsEnabled = False
        Me.TbResult79.Size = New System.Drawing.Size(89, 60)
        Me.TbResult79.TabIndex = 224
        Me.TbResult79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime79
        '
        Me.LbResultTime79.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime79.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime79.ForeColor = System.Drawing.Color.White
        Me.LbResultTime79.Location = New System.Drawing.Point(16, 6839)
        Me.LbResultTime79.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime79.Name = "LbResultTime79"
        Me.LbResultTime79.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime79.TabIndex = 223
        Me.LbResultTime79.Text = "0:00"
        Me.LbResultTime79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult74
        '
        Me.TbResult74.BackColor = System.Drawing.Color.White
        Me.TbResult74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult74.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult74.ForeColor = System.Drawing.Color.Red
        Me.TbResult74.Location = New System.Drawing.Point(16, 6342)
        Me.TbResult74.MaxLength = 2
        Me.TbResult74.Multiline = True
        Me.TbResult74.Name = "TbResult74"
        Me.TbResult74.ReadOnly = True
        Me.TbResult74.ShortcutsEnabled = False
        Me.TbResult74.Size = New System.Drawing.Size(89, 60)
        Me.TbResult74.TabIndex = 222
        Me.TbResult74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime74
        '
        Me.LbResultTime74.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime74.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime74.ForeColor = System.Drawing.Color.White
        Me.LbResultTime74.Location = New System.Drawing.Point(16, 6405)
        Me.LbResultTime74.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime74.Name = "LbResultTime74"
        Me.LbResultTime74.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime74.TabIndex = 221
        Me.LbResultTime74.Text = "0:00"
        Me.LbResultTime74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult69
        '
        Me.TbResult69.BackColor = System.Drawing.Color.White
        Me.TbResult69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult69.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult69.ForeColor = System.Drawing.Color.Blue
        Me.TbResult69.Location = New System.Drawing.Point(16, 5902)
        Me.TbResult69.MaxLength = 2
        Me.TbResult69.Multiline = True
        Me.TbResult69.Name = "TbResult69"
        Me.TbResult69.ReadOnly = True
        Me.TbResult69.ShortcutsEnabled = False
        Me.TbResult69.Size = New System.Drawing.Size(89, 60)
        Me.TbResult69.TabIndex = 220
        Me.TbResult69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime69
        '
        Me.LbResultTime69.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime69.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime69.ForeColor = System.Drawing.Color.White
        Me.LbResultTime69.Location = New System.Drawing.Point(16, 5965)
        Me.LbResultTime69.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime69.Name = "LbResultTime69"
        Me.LbResultTime69.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime69.TabIndex = 219
        Me.LbResultTime69.Text = "0:00"
        Me.LbResultTime69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult64
        '
        Me.TbResult64.BackColor = System.Drawing.Color.White
        Me.TbResult64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult64.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult64.ForeColor = System.Drawing.Color.Red
        Me.TbResult64.Location = New System.Drawing.Point(16, 5461)
        Me.TbResult64.MaxLength = 2
        Me.TbResult64.Multiline = True
        Me.TbResult64.Name = "TbResult64"
        Me.TbResult64.ReadOnly = True
        Me.TbResult64.ShortcutsEnabled = False
        Me.TbResult64.Size = New System.Drawing.Size(89, 60)
        Me.TbResult64.TabIndex = 218
        Me.TbResult64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime64
        '
        Me.LbResultTime64.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime64.ForeColor = System.Drawing.Color.White
        Me.LbResultTime64.Location = New System.Drawing.Point(16, 5524)
        Me.LbResultTime64.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime64.Name = "LbResultTime64"
        Me.LbResultTime64.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime64.TabIndex = 217
        Me.LbResultTime64.Text = "0:00"
        Me.LbResultTime64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult88
        '
        Me.TbResult88.BackColor = System.Drawing.Color.White
        Me.TbResult88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult88.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult88.ForeColor = System.Drawing.Color.Red
        Me.TbResult88.Location = New System.Drawing.Point(16, 7554)
        Me.TbResult88.MaxLength = 2
        Me.TbResult88.Multiline = True
        Me.TbResult88.Name = "TbResult88"
        Me.TbResult88.ReadOnly = True
        Me.TbResult88.ShortcutsEnabled = False
        Me.TbResult88.Size = New System.Drawing.Size(89, 60)
        Me.TbResult88.TabIndex = 216
        Me.TbResult88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime88
        '
        Me.LbResultTime88.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime88.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime88.ForeColor = System.Drawing.Color.White
        Me.LbResultTime88.Location = New System.Drawing.Point(16, 7617)
        Me.LbResultTime88.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime88.Name = "LbResultTime88"
        Me.LbResultTime88.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime88.TabIndex = 215
        Me.LbResultTime88.Text = "0:00"
        Me.LbResultTime88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult83
        '
        Me.TbResult83.BackColor = System.Drawing.Color.White
        Me.TbResult83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult83.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult83.ForeColor = System.Drawing.Color.Blue
        Me.TbResult83.Location = New System.Drawing.Point(16, 7122)
        Me.TbResult83.MaxLength = 2
        Me.TbResult83.Multiline = True
        Me.TbResult83.Name = "TbResult83"
        Me.TbResult83.ReadOnly = True
        Me.TbResult83.ShortcutsEnabled = False
        Me.TbResult83.Size = New System.Drawing.Size(89, 60)
        Me.TbResult83.TabIndex = 214
        Me.TbResult83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime83
        '
        Me.LbResultTime83.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime83.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime83.ForeColor = System.Drawing.Color.White
        Me.LbResultTime83.Location = New System.Drawing.Point(16, 7185)
        Me.LbResultTime83.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime83.Name = "LbResultTime83"
        Me.LbResultTime83.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime83.TabIndex = 213
        Me.LbResultTime83.Text = "0:00"
        Me.LbResultTime83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult78
        '
        Me.TbResult78.BackColor = System.Drawing.Color.White
        Me.TbResult78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult78.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult78.ForeColor = System.Drawing.Color.Red
        Me.TbResult78.Location = New System.Drawing.Point(16, 6689)
        Me.TbResult78.MaxLength = 2
        Me.TbResult78.Multiline = True
        Me.TbResult78.Name = "TbResult78"
        Me.TbResult78.ReadOnly = True
        Me.TbResult78.ShortcutsEnabled = False
        Me.TbResult78.Size = New System.Drawing.Size(89, 60)
        Me.TbResult78.TabIndex = 212
        Me.TbResult78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime78
        '
        Me.LbResultTime78.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime78.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime78.ForeColor = System.Drawing.Color.White
        Me.LbResultTime78.Location = New System.Drawing.Point(16, 6752)
        Me.LbResultTime78.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime78.Name = "LbResultTime78"
        Me.LbResultTime78.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime78.TabIndex = 211
        Me.LbResultTime78.Text = "0:00"
        Me.LbResultTime78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult73
        '
        Me.TbResult73.BackColor = System.Drawing.Color.White
        Me.TbResult73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult73.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult73.ForeColor = System.Drawing.Color.Blue
        Me.TbResult73.Location = New System.Drawing.Point(16, 6253)
        Me.TbResult73.MaxLength = 2
        Me.TbResult73.Multiline = True
        Me.TbResult73.Name = "TbResult73"
        Me.TbResult73.ReadOnly = True
        Me.TbResult73.ShortcutsEnabled = False
        Me.TbResult73.Size = New System.Drawing.Size(89, 60)
        Me.TbResult73.TabIndex = 210
        Me.TbResult73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime73
        '
        Me.LbResultTime73.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime73.ForeColor = System.Drawing.Color.White
        Me.LbResultTime73.Location = New System.Drawing.Point(16, 6316)
        Me.LbResultTime73.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime73.Name = "LbResultTime73"
        Me.LbResultTime73.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime73.TabIndex = 209
        Me.LbResultTime73.Text = "0:00"
        Me.LbResultTime73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult68
        '
        Me.TbResult68.BackColor = System.Drawing.Color.White
        Me.TbResult68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult68.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult68.ForeColor = System.Drawing.Color.Red
        Me.TbResult68.Location = New System.Drawing.Point(16, 5814)
        Me.TbResult68.MaxLength = 2
        Me.TbResult68.Multiline = True
        Me.TbResult68.Name = "TbResult68"
        Me.TbResult68.ReadOnly = True
        Me.TbResult68.ShortcutsEnabled = False
        Me.TbResult68.Size = New System.Drawing.Size(89, 60)
        Me.TbResult68.TabIndex = 208
        Me.TbResult68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime68
        '
        Me.LbResultTime68.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime68.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime68.ForeColor = System.Drawing.Color.White
        Me.LbResultTime68.Location = New System.Drawing.Point(16, 5877)
        Me.LbResultTime68.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime68.Name = "LbResultTime68"
        Me.LbResultTime68.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime68.TabIndex = 207
        Me.LbResultTime68.Text = "0:00"
        Me.LbResultTime68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult63
        '
        Me.TbResult63.BackColor = System.Drawing.Color.White
        Me.TbResult63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult63.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult63.ForeColor = System.Drawing.Color.Blue
        Me.TbResult63.Location = New System.Drawing.Point(16, 5373)
        Me.TbResult63.MaxLength = 2
        Me.TbResult63.Multiline = True
        Me.TbResult63.Name = "TbResult63"
        Me.TbResult63.ReadOnly = True
        Me.TbResult63.ShortcutsEnabled = False
        Me.TbResult63.Size = New System.Drawing.Size(89, 60)
        Me.TbResult63.TabIndex = 206
        Me.TbResult63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime63
        '
        Me.LbResultTime63.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime63.ForeColor = System.Drawing.Color.White
        Me.LbResultTime63.Location = New System.Drawing.Point(16, 5436)
        Me.LbResultTime63.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime63.Name = "LbResultTime63"
        Me.LbResultTime63.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime63.TabIndex = 205
        Me.LbResultTime63.Text = "0:00"
        Me.LbResultTime63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult87
        '
        Me.TbResult87.BackColor = System.Drawing.Color.White
        Me.TbResult87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult87.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult87.ForeColor = System.Drawing.Color.Blue
        Me.TbResult87.Location = New System.Drawing.Point(16, 7467)
        Me.TbResult87.MaxLength = 2
        Me.TbResult87.Multiline = True
        Me.TbResult87.Name = "TbResult87"
        Me.TbResult87.ReadOnly = True
        Me.TbResult87.ShortcutsEnabled = False
        Me.TbResult87.Size = New System.Drawing.Size(89, 60)
        Me.TbResult87.TabIndex = 204
        Me.TbResult87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime87
        '
        Me.LbResultTime87.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime87.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime87.ForeColor = System.Drawing.Color.White
        Me.LbResultTime87.Location = New System.Drawing.Point(16, 7530)
        Me.LbResultTime87.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime87.Name = "LbResultTime87"
        Me.LbResultTime87.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime87.TabIndex = 203
        Me.LbResultTime87.Text = "0:00"
        Me.LbResultTime87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult82
        '
        Me.TbResult82.BackColor = System.Drawing.Color.White
        Me.TbResult82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult82.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult82.ForeColor = System.Drawing.Color.Red
        Me.TbResult82.Location = New System.Drawing.Point(16, 7037)
        Me.TbResult82.MaxLength = 2
        Me.TbResult82.Multiline = True
        Me.TbResult82.Name = "TbResult82"
        Me.TbResult82.ReadOnly = True
        Me.TbResult82.ShortcutsEnabled = False
        Me.TbResult82.Size = New System.Drawing.Size(89, 60)
        Me.TbResult82.TabIndex = 202
        Me.TbResult82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime82
        '
        Me.LbResultTime82.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime82.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime82.ForeColor = System.Drawing.Color.White
        Me.LbResultTime82.Location = New System.Drawing.Point(16, 7100)
        Me.LbResultTime82.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime82.Name = "LbResultTime82"
        Me.LbResultTime82.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime82.TabIndex = 201
        Me.LbResultTime82.Text = "0:00"
        Me.LbResultTime82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult77
        '
        Me.TbResult77.BackColor = System.Drawing.Color.White
        Me.TbResult77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult77.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult77.ForeColor = System.Drawing.Color.Blue
        Me.TbResult77.Location = New System.Drawing.Point(16, 6601)
        Me.TbResult77.MaxLength = 2
        Me.TbResult77.Multiline = True
        Me.TbResult77.Name = "TbResult77"
        Me.TbResult77.ReadOnly = True
        Me.TbResult77.ShortcutsEnabled = False
        Me.TbResult77.Size = New System.Drawing.Size(89, 60)
        Me.TbResult77.TabIndex = 200
        Me.TbResult77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime77
        '
        Me.LbResultTime77.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime77.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime77.ForeColor = System.Drawing.Color.White
        Me.LbResultTime77.Location = New System.Drawing.Point(16, 6664)
        Me.LbResultTime77.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime77.Name = "LbResultTime77"
        Me.LbResultTime77.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime77.TabIndex = 199
        Me.LbResultTime77.Text = "0:00"
        Me.LbResultTime77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult72
        '
        Me.TbResult72.BackColor = System.Drawing.Color.White
        Me.TbResult72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult72.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult72.ForeColor = System.Drawing.Color.Red
        Me.TbResult72.Location = New System.Drawing.Point(16, 6165)
        Me.TbResult72.MaxLength = 2
        Me.TbResult72.Multiline = True
        Me.TbResult72.Name = "TbResult72"
        Me.TbResult72.ReadOnly = True
        Me.TbResult72.ShortcutsEnabled = False
        Me.TbResult72.Size = New System.Drawing.Size(89, 60)
        Me.TbResult72.TabIndex = 198
        Me.TbResult72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime72
        '
        Me.LbResultTime72.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime72.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime72.ForeColor = System.Drawing.Color.White
        Me.LbResultTime72.Location = New System.Drawing.Point(16, 6228)
        Me.LbResultTime72.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime72.Name = "LbResultTime72"
        Me.LbResultTime72.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime72.TabIndex = 197
        Me.LbResultTime72.Text = "0:00"
        Me.LbResultTime72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult67
        '
        Me.TbResult67.BackColor = System.Drawing.Color.White
        Me.TbResult67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult67.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult67.ForeColor = System.Drawing.Color.Blue
        Me.TbResult67.Location = New System.Drawing.Point(16, 5725)
        Me.TbResult67.MaxLength = 2
        Me.TbResult67.Multiline = True
        Me.TbResult67.Name = "TbResult67"
        Me.TbResult67.ReadOnly = True
        Me.TbResult67.ShortcutsEnabled = False
        Me.TbResult67.Size = New System.Drawing.Size(89, 60)
        Me.TbResult67.TabIndex = 196
        Me.TbResult67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime67
        '
        Me.LbResultTime67.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime67.ForeColor = System.Drawing.Color.White
        Me.LbResultTime67.Location = New System.Drawing.Point(16, 5788)
        Me.LbResultTime67.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime67.Name = "LbResultTime67"
        Me.LbResultTime67.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime67.TabIndex = 195
        Me.LbResultTime67.Text = "0:00"
        Me.LbResultTime67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult62
        '
        Me.TbResult62.BackColor = System.Drawing.Color.White
        Me.TbResult62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult62.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult62.ForeColor = System.Drawing.Color.Red
        Me.TbResult62.Location = New System.Drawing.Point(16, 5286)
        Me.TbResult62.MaxLength = 2
        Me.TbResult62.Multiline = True
        Me.TbResult62.Name = "TbResult62"
        Me.TbResult62.ReadOnly = True
        Me.TbResult62.ShortcutsEnabled = False
        Me.TbResult62.Size = New System.Drawing.Size(89, 60)
        Me.TbResult62.TabIndex = 194
        Me.TbResult62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime62
        '
        Me.LbResultTime62.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime62.ForeColor = System.Drawing.Color.White
        Me.LbResultTime62.Location = New System.Drawing.Point(16, 5349)
        Me.LbResultTime62.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime62.Name = "LbResultTime62"
        Me.LbResultTime62.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime62.TabIndex = 193
        Me.LbResultTime62.Text = "0:00"
        Me.LbResultTime62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult86
        '
        Me.TbResult86.BackColor = System.Drawing.Color.White
        Me.TbResult86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult86.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult86.ForeColor = System.Drawing.Color.Red
        Me.TbResult86.Location = New System.Drawing.Point(16, 7380)
        Me.TbResult86.MaxLength = 2
        Me.TbResult86.Multiline = True
        Me.TbResult86.Name = "TbResult86"
        Me.TbResult86.ReadOnly = True
        Me.TbResult86.ShortcutsEnabled = False
        Me.TbResult86.Size = New System.Drawing.Size(89, 60)
        Me.TbResult86.TabIndex = 192
        Me.TbResult86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime86
        '
        Me.LbResultTime86.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime86.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime86.ForeColor = System.Drawing.Color.White
        Me.LbResultTime86.Location = New System.Drawing.Point(16, 7443)
        Me.LbResultTime86.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime86.Name = "LbResultTime86"
        Me.LbResultTime86.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime86.TabIndex = 191
        Me.LbResultTime86.Text = "0:00"
        Me.LbResultTime86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult81
        '
        Me.TbResult81.BackColor = System.Drawing.Color.White
        Me.TbResult81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult81.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult81.ForeColor = System.Drawing.Color.Blue
        Me.TbResult81.Location = New System.Drawing.Point(16, 6951)
        Me.TbResult81.MaxLength = 2
        Me.TbResult81.Multiline = True
        Me.TbResult81.Name = "TbResult81"
        Me.TbResult81.ReadOnly = True
        Me.TbResult81.ShortcutsEnabled = False
        Me.TbResult81.Size = New System.Drawing.Size(89, 60)
        Me.TbResult81.TabIndex = 190
        Me.TbResult81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime81
        '
        Me.LbResultTime81.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime81.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime81.ForeColor = System.Drawing.Color.White
        Me.LbResultTime81.Location = New System.Drawing.Point(16, 7014)
        Me.LbResultTime81.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime81.Name = "LbResultTime81"
        Me.LbResultTime81.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime81.TabIndex = 189
        Me.LbResultTime81.Text = "0:00"
        Me.LbResultTime81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult76
        '
        Me.TbResult76.BackColor = System.Drawing.Color.White
        Me.TbResult76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult76.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult76.ForeColor = System.Drawing.Color.Red
        Me.TbResult76.Location = New System.Drawing.Point(16, 6515)
        Me.TbResult76.MaxLength = 2
        Me.TbResult76.Multiline = True
        Me.TbResult76.Name = "TbResult76"
        Me.TbResult76.ReadOnly = True
        Me.TbResult76.ShortcutsEnabled = False
        Me.TbResult76.Size = New System.Drawing.Size(89, 60)
        Me.TbResult76.TabIndex = 188
        Me.TbResult76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime76
        '
        Me.LbResultTime76.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime76.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime76.ForeColor = System.Drawing.Color.White
        Me.LbResultTime76.Location = New System.Drawing.Point(16, 6578)
        Me.LbResultTime76.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime76.Name = "LbResultTime76"
        Me.LbResultTime76.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime76.TabIndex = 187
        Me.LbResultTime76.Text = "0:00"
        Me.LbResultTime76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult71
        '
        Me.TbResult71.BackColor = System.Drawing.Color.White
        Me.TbResult71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult71.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult71.ForeColor = System.Drawing.Color.Blue
        Me.TbResult71.Location = New System.Drawing.Point(16, 6076)
        Me.TbResult71.MaxLength = 2
        Me.TbResult71.Multiline = True
        Me.TbResult71.Name = "TbResult71"
        Me.TbResult71.ReadOnly = True
        Me.TbResult71.ShortcutsEnabled = False
        Me.TbResult71.Size = New System.Drawing.Size(89, 60)
        Me.TbResult71.TabIndex = 186
        Me.TbResult71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime71
        '
        Me.LbResultTime71.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime71.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime71.ForeColor = System.Drawing.Color.White
        Me.LbResultTime71.Location = New System.Drawing.Point(16, 6139)
        Me.LbResultTime71.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime71.Name = "LbResultTime71"
        Me.LbResultTime71.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime71.TabIndex = 185
        Me.LbResultTime71.Text = "0:00"
        Me.LbResultTime71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult66
        '
        Me.TbResult66.BackColor = System.Drawing.Color.White
        Me.TbResult66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult66.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult66.ForeColor = System.Drawing.Color.Red
        Me.TbResult66.Location = New System.Drawing.Point(16, 5636)
        Me.TbResult66.MaxLength = 2
        Me.TbResult66.Multiline = True
        Me.TbResult66.Name = "TbResult66"
        Me.TbResult66.ReadOnly = True
        Me.TbResult66.ShortcutsEnabled = False
        Me.TbResult66.Size = New System.Drawing.Size(89, 60)
        Me.TbResult66.TabIndex = 184
        Me.TbResult66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime66
        '
        Me.LbResultTime66.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime66.ForeColor = System.Drawing.Color.White
        Me.LbResultTime66.Location = New System.Drawing.Point(16, 5699)
        Me.LbResultTime66.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime66.Name = "LbResultTime66"
        Me.LbResultTime66.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime66.TabIndex = 183
        Me.LbResultTime66.Text = "0:00"
        Me.LbResultTime66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult61
        '
        Me.TbResult61.BackColor = System.Drawing.Color.White
        Me.TbResult61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult61.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult61.ForeColor = System.Drawing.Color.Blue
        Me.TbResult61.Location = New System.Drawing.Point(16, 5197)
        Me.TbResult61.MaxLength = 2
        Me.TbResult61.Multiline = True
        Me.TbResult61.Name = "TbResult61"
        Me.TbResult61.ReadOnly = True
        Me.TbResult61.ShortcutsEnabled = False
        Me.TbResult61.Size = New System.Drawing.Size(89, 60)
        Me.TbResult61.TabIndex = 182
        Me.TbResult61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime61
        '
        Me.LbResultTime61.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime61.ForeColor = System.Drawing.Color.White
        Me.LbResultTime61.Location = New System.Drawing.Point(16, 5260)
        Me.LbResultTime61.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime61.Name = "LbResultTime61"
        Me.LbResultTime61.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime61.TabIndex = 181
        Me.LbResultTime61.Text = "0:00"
        Me.LbResultTime61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbBonus60
        '
        Me.LbBonus60.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus60.Image = CType(resources.GetObject("LbBonus60.Image"), System.Drawing.Image)
        Me.LbBonus60.Location = New System.Drawing.Point(83, 5148)
        Me.LbBonus60.Name = "LbBonus60"
        Me.LbBonus60.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus60.TabIndex = 180
        Me.LbBonus60.Text = "0"
        Me.LbBonus60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus60.Visible = False
        '
        'LbBonus59
        '
        Me.LbBonus59.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus59.Image = CType(resources.GetObject("LbBonus59.Image"), System.Drawing.Image)
    End Sub

End Class
