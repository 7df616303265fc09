Partial Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    'This method is required for Windows Form Designer support.
    'Do not change the method contents inside the source code editor. The Forms designer might
    'not be able to load this method if it was changed manually.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_120Cards))
        '
        'LbBonus59
        '
        Me.LbBonus59.Location = New System.Drawing.Point(83, 5060)
        Me.LbBonus59.Name = "LbBonus59"
        Me.LbBonus59.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus59.TabIndex = 179
        Me.LbBonus59.Text = "0"
        Me.LbBonus59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus59.Visible = False
        '
        'LbBonus58
        '
        Me.LbBonus58.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus58.Image = CType(resources.GetObject("LbBonus58.Image"), System.Drawing.Image)
        Me.LbBonus58.Location = New System.Drawing.Point(83, 4971)
        Me.LbBonus58.Name = "LbBonus58"
        Me.LbBonus58.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus58.TabIndex = 178
        Me.LbBonus58.Text = "0"
        Me.LbBonus58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus58.Visible = False
        '
        'LbBonus57
        '
        Me.LbBonus57.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus57.Image = CType(resources.GetObject("LbBonus57.Image"), System.Drawing.Image)
        Me.LbBonus57.Location = New System.Drawing.Point(83, 4884)
        Me.LbBonus57.Name = "LbBonus57"
        Me.LbBonus57.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus57.TabIndex = 177
        Me.LbBonus57.Text = "0"
        Me.LbBonus57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus57.Visible = False
        '
        'LbBonus56
        '
        Me.LbBonus56.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus56.Image = CType(resources.GetObject("LbBonus56.Image"), System.Drawing.Image)
        Me.LbBonus56.Location = New System.Drawing.Point(83, 4797)
        Me.LbBonus56.Name = "LbBonus56"
        Me.LbBonus56.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus56.TabIndex = 176
        Me.LbBonus56.Text = "0"
        Me.LbBonus56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus56.Visible = False
        '
        'LbBonus55
        '
        Me.LbBonus55.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus55.Image = CType(resources.GetObject("LbBonus55.Image"), System.Drawing.Image)
        Me.LbBonus55.Location = New System.Drawing.Point(83, 4710)
        Me.LbBonus55.Name = "LbBonus55"
        Me.LbBonus55.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus55.TabIndex = 175
        Me.LbBonus55.Text = "0"
        Me.LbBonus55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus55.Visible = False
        '
        'LbBonus54
        '
        Me.LbBonus54.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus54.Image = CType(resources.GetObject("LbBonus54.Image"), System.Drawing.Image)
        Me.LbBonus54.Location = New System.Drawing.Point(83, 4621)
        Me.LbBonus54.Name = "LbBonus54"
        Me.LbBonus54.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus54.TabIndex = 174
        Me.LbBonus54.Text = "0"
        Me.LbBonus54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus54.Visible = False
        '
        'LbBonus53
        '
        Me.LbBonus53.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus53.Image = CType(resources.GetObject("LbBonus53.Image"), System.Drawing.Image)
        Me.LbBonus53.Location = New System.Drawing.Point(83, 4533)
        Me.LbBonus53.Name = "LbBonus53"
        Me.LbBonus53.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus53.TabIndex = 173
        Me.LbBonus53.Text = "0"
        Me.LbBonus53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus53.Visible = False
        '
        'LbBonus52
        '
        Me.LbBonus52.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus52.Image = CType(resources.GetObject("LbBonus52.Image"), System.Drawing.Image)
        Me.LbBonus52.Location = New System.Drawing.Point(83, 4448)
        Me.LbBonus52.Name = "LbBonus52"
        Me.LbBonus52.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus52.TabIndex = 172
        Me.LbBonus52.Text = "0"
        Me.LbBonus52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus52.Visible = False
        '
        'LbBonus51
        '
        Me.LbBonus51.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus51.Image = CType(resources.GetObject("LbBonus51.Image"), System.Drawing.Image)
        Me.LbBonus51.Location = New System.Drawing.Point(83, 4360)
        Me.LbBonus51.Name = "LbBonus51"
        Me.LbBonus51.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus51.TabIndex = 171
        Me.LbBonus51.Text = "0"
        Me.LbBonus51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus51.Visible = False
        '
        'LbBonus50
        '
        Me.LbBonus50.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus50.Image = CType(resources.GetObject("LbBonus50.Image"), System.Drawing.Image)
        Me.LbBonus50.Location = New System.Drawing.Point(83, 4272)
        Me.LbBonus50.Name = "LbBonus50"
        Me.LbBonus50.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus50.TabIndex = 170
        Me.LbBonus50.Text = "0"
        Me.LbBonus50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus50.Visible = False
        '
        'LbBonus49
        '
        Me.LbBonus49.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus49.Image = CType(resources.GetObject("LbBonus49.Image"), System.Drawing.Image)
        Me.LbBonus49.Location = New System.Drawing.Point(83, 4186)
        Me.LbBonus49.Name = "LbBonus49"
        Me.LbBonus49.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus49.TabIndex = 169
        Me.LbBonus49.Text = "0"
        Me.LbBonus49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus49.Visible = False
        '
        'LbBonus48
        '
        Me.LbBonus48.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus48.Image = CType(resources.GetObject("LbBonus48.Image"), System.Drawing.Image)
        Me.LbBonus48.Location = New System.Drawing.Point(83, 4100)
        Me.LbBonus48.Name = "LbBonus48"
        Me.LbBonus48.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus48.TabIndex = 168
        Me.LbBonus48.Text = "0"
        Me.LbBonus48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus48.Visible = False
        '
        'LbBonus47
        '
        Me.LbBonus47.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus47.Image = CType(resources.GetObject("LbBonus47.Image"), System.Drawing.Image)
        Me.LbBonus47.Location = New System.Drawing.Point(83, 4014)
        Me.LbBonus47.Name = "LbBonus47"
        Me.LbBonus47.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus47.TabIndex = 167
        Me.LbBonus47.Text = "0"
        Me.LbBonus47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus47.Visible = False
        '
        'LbBonus46
        '
        Me.LbBonus46.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus46.Image = CType(resources.GetObject("LbBonus46.Image"), System.Drawing.Image)
        Me.LbBonus46.Location = New System.Drawing.Point(83, 3928)
        Me.LbBonus46.Name = "LbBonus46"
        Me.LbBonus46.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus46.TabIndex = 166
        Me.LbBonus46.Text = "0"
        Me.LbBonus46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus46.Visible = False
        '
        'LbBonus45
        '
        Me.LbBonus45.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus45.Image = CType(resources.GetObject("LbBonus45.Image"), System.Drawing.Image)
        Me.LbBonus45.Location = New System.Drawing.Point(83, 3843)
        Me.LbBonus45.Name = "LbBonus45"
        Me.LbBonus45.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus45.TabIndex = 165
        Me.LbBonus45.Text = "0"
        Me.LbBonus45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus45.Visible = False
        '
        'LbBonus44
        '
        Me.LbBonus44.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus44.Image = CType(resources.GetObject("LbBonus44.Image"), System.Drawing.Image)
        Me.LbBonus44.Location = New System.Drawing.Point(83, 3763)
        Me.LbBonus44.Name = "LbBonus44"
        Me.LbBonus44.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus44.TabIndex = 164
        Me.LbBonus44.Text = "0"
        Me.LbBonus44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus44.Visible = False
        '
        'LbBonus43
        '
        Me.LbBonus43.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus43.Image = CType(resources.GetObject("LbBonus43.Image"), System.Drawing.Image)
        Me.LbBonus43.Location = New System.Drawing.Point(83, 3677)
        Me.LbBonus43.Name = "LbBonus43"
        Me.LbBonus43.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus43.TabIndex = 163
        Me.LbBonus43.Text = "0"
        Me.LbBonus43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus43.Visible = False
        '
        'LbBonus42
        '
        Me.LbBonus42.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus42.Image = CType(resources.GetObject("LbBonus42.Image"), System.Drawing.Image)
        Me.LbBonus42.Location = New System.Drawing.Point(83, 3593)
        Me.LbBonus42.Name = "LbBonus42"
        Me.LbBonus42.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus42.TabIndex = 162
        Me.LbBonus42.Text = "0"
        Me.LbBonus42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus42.Visible = False
        '
        'LbBonus41
        '
        Me.LbBonus41.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus41.Image = CType(resources.GetObject("LbBonus41.Image"), System.Drawing.Image)
        Me.LbBonus41.Location = New System.Drawing.Point(83, 3505)
        Me.LbBonus41.Name = "LbBonus41"
        Me.LbBonus41.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus41.TabIndex = 161
        Me.LbBonus41.Text = "0"
        Me.LbBonus41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus41.Visible = False
        '
        'LbBonus40
        '
        Me.LbBonus40.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus40.Image = CType(resources.GetObject("LbBonus40.Image"), System.Drawing.Image)
        Me.LbBonus40.Location = New System.Drawing.Point(83, 3420)
        Me.LbBonus40.Name = "LbBonus40"
        Me.LbBonus40.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus40.TabIndex = 160
        Me.LbBonus40.Text = "0"
        Me.LbBonus40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus40.Visible = False
        '
        'LbBonus39
        '
        Me.LbBonus39.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus39.Image = CType(resources.GetObject("LbBonus39.Image"), System.Drawing.Image)
        Me.LbBonus39.Location = New System.Drawing.Point(83, 3335)
        Me.LbBonus39.Name = "LbBonus39"
        Me.LbBonus39.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus39.TabIndex = 159
        Me.LbBonus39.Text = "0"
        Me.LbBonus39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus39.Visible = False
        '
        'LbBonus38
        '
        Me.LbBonus38.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus38.Image = CType(resources.GetObject("LbBonus38.Image"), System.Drawing.Image)
        Me.LbBonus38.Location = New System.Drawing.Point(83, 3249)
        Me.LbBonus38.Name = "LbBonus38"
        Me.LbBonus38.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus38.TabIndex = 158
        Me.LbBonus38.Text = "0"
        Me.LbBonus38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus38.Visible = False
        '
        'LbBonus37
        '
        Me.LbBonus37.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus37.Image = CType(resources.GetObject("LbBonus37.Image"), System.Drawing.Image)
        Me.LbBonus37.Location = New System.Drawing.Point(83, 3163)
        Me.LbBonus37.Name = "LbBonus37"
        Me.LbBonus37.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus37.TabIndex = 157
        Me.LbBonus37.Text = "0"
        Me.LbBonus37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus37.Visible = False
        '
        'LbBonus36
        '
        Me.LbBonus36.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus36.Image = CType(resources.GetObject("LbBonus36.Image"), System.Drawing.Image)
        Me.LbBonus36.Location = New System.Drawing.Point(83, 3075)
        Me.LbBonus36.Name = "LbBonus36"
        Me.LbBonus36.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus36.TabIndex = 156
        Me.LbBonus36.Text = "0"
        Me.LbBonus36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus36.Visible = False
        '
        'LbBonus35
        '
        Me.LbBonus35.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus35.Image = CType(resources.GetObject("LbBonus35.Image"), System.Drawing.Image)
        Me.LbBonus35.Location = New System.Drawing.Point(83, 2988)
        Me.LbBonus35.Name = "LbBonus35"
        Me.LbBonus35.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus35.TabIndex = 155
        Me.LbBonus35.Text = "0"
        Me.LbBonus35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus35.Visible = False
        '
        'LbBonus34
        '
        Me.LbBonus34.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus34.Image = CType(resources.GetObject("LbBonus34.Image"), System.Drawing.Image)
        Me.LbBonus34.Location = New System.Drawing.Point(83, 2904)
        Me.LbBonus34.Name = "LbBonus34"
        Me.LbBonus34.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus34.TabIndex = 154
        Me.LbBonus34.Text = "0"
        Me.LbBonus34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus34.Visible = False
        '
        'LbBonus33
        '
        Me.LbBonus33.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus33.Image = CType(resources.GetObject("LbBonus33.Image"), System.Drawing.Image)
        Me.LbBonus33.Location = New System.Drawing.Point(83, 2816)
        Me.LbBonus33.Name = "LbBonus33"
        Me.LbBonus33.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus33.TabIndex = 153
        Me.LbBonus33.Text = "0"
        Me.LbBonus33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus33.Visible = False
        '
        'LbBonus32
        '
        Me.LbBonus32.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus32.Image = CType(resources.GetObject("LbBonus32.Image"), System.Drawing.Image)
        Me.LbBonus32.Location = New System.Drawing.Point(83, 2729)
        Me.LbBonus32.Name = "LbBonus32"
        Me.LbBonus32.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus32.TabIndex = 152
        Me.LbBonus32.Text = "0"
        Me.LbBonus32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus32.Visible = False
        '
        'LbBonus31
        '
        Me.LbBonus31.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus31.Image = CType(resources.GetObject("LbBonus31.Image"), System.Drawing.Image)
        Me.LbBonus31.Location = New System.Drawing.Point(83, 2642)
        Me.LbBonus31.Name = "LbBonus31"
        Me.LbBonus31.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus31.TabIndex = 151
        Me.LbBonus31.Text = "0"
        Me.LbBonus31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus31.Visible = False
        '
        'TbResult60
        '
        Me.TbResult60.BackColor = System.Drawing.Color.White
        Me.TbResult60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult60.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult60.ForeColor = System.Drawing.Color.Blue
        Me.TbResult60.Location = New System.Drawing.Point(16, 5110)
        Me.TbResult60.MaxLength = 2
        Me.TbResult60.Multiline = True
        Me.TbResult60.Name = "TbResult60"
        Me.TbResult60.ReadOnly = True
        Me.TbResult60.ShortcutsEnabled = False
        Me.TbResult60.Size = New System.Drawing.Size(89, 60)
        Me.TbResult60.TabIndex = 150
        Me.TbResult60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime60
        '
        Me.LbResultTime60.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime60.ForeColor = System.Drawing.Color.White
        Me.LbResultTime60.Location = New System.Drawing.Point(16, 5173)
        Me.LbResultTime60.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime60.Name = "LbResultTime60"
        Me.LbResultTime60.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime60.TabIndex = 149
        Me.LbResultTime60.Text = "0:00"
        Me.LbResultTime60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult55
        '
        Me.TbResult55.BackColor = System.Drawing.Color.White
        Me.TbResult55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult55.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult55.ForeColor = System.Drawing.Color.Blue
        Me.TbResult55.Location = New System.Drawing.Point(16, 4672)
        Me.TbResult55.MaxLength = 2
        Me.TbResult55.Multiline = True
        Me.TbResult55.Name = "TbResult55"
        Me.TbResult55.ReadOnly = True
        Me.TbResult55.ShortcutsEnabled = False
        Me.TbResult55.Size = New System.Drawing.Size(89, 60)
        Me.TbResult55.TabIndex = 148
        Me.TbResult55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime55
        '
        Me.LbResultTime55.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime55.ForeColor = System.Drawing.Color.White
        Me.LbResultTime55.Location = New System.Drawing.Point(16, 4735)
        Me.LbResultTime55.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime55.Name = "LbResultTime55"
        Me.LbResultTime55.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime55.TabIndex = 147
        Me.LbResultTime55.Text = "0:00"
        Me.LbResultTime55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult50
        '
        Me.TbResult50.BackColor = System.Drawing.Color.White
        Me.TbResult50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult50.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult50.ForeColor = System.Drawing.Color.Red
        Me.TbResult50.Location = New System.Drawing.Point(16, 4234)
        Me.TbResult50.MaxLength = 2
        Me.TbResult50.Multiline = True
        Me.TbResult50.Name = "TbResult50"
        Me.TbResult50.ReadOnly = True
        Me.TbResult50.ShortcutsEnabled = False
        Me.TbResult50.Size = New System.Drawing.Size(89, 60)
        Me.TbResult50.TabIndex = 146
        Me.TbResult50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime50
        '
        Me.LbResultTime50.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime50.ForeColor = System.Drawing.Color.White
        Me.LbResultTime50.Location = New System.Drawing.Point(16, 4297)
        Me.LbResultTime50.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime50.Name = "LbResultTime50"
        Me.LbResultTime50.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime50.TabIndex = 145
        Me.LbResultTime50.Text = "0:00"
        Me.LbResultTime50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult45
        '
        Me.TbResult45.BackColor = System.Drawing.Color.White
        Me.TbResult45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult45.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult45.ForeColor = System.Drawing.Color.Blue
        Me.TbResult45.Location = New System.Drawing.Point(16, 3805)
        Me.TbResult45.MaxLength = 2
        Me.TbResult45.Multiline = True
        Me.TbResult45.Name = "TbResult45"
        Me.TbResult45.ReadOnly = True
        Me.TbResult45.ShortcutsEnabled = False
        Me.TbResult45.Size = New System.Drawing.Size(89, 60)
        Me.TbResult45.TabIndex = 144
        Me.TbResult45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime45
        '
        Me.LbResultTime45.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime45.ForeColor = System.Drawing.Color.White
        Me.LbResultTime45.Location = New System.Drawing.Point(16, 3863)
        Me.LbResultTime45.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime45.Name = "LbResultTime45"
        Me.LbResultTime45.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime45.TabIndex = 143
        Me.LbResultTime45.Text = "0:00"
        Me.LbResultTime45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult40
        '
        Me.TbResult40.BackColor = System.Drawing.Color.White
        Me.TbResult40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult40.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult40.ForeColor = System.Drawing.Color.Red
        Me.TbResult40.Location = New System.Drawing.Point(16, 3382)
        Me.TbResult40.MaxLength = 2
        Me.TbResult40.Multiline = True
        Me.TbResult40.Name = "TbResult40"
        Me.TbResult40.ReadOnly = True
        Me.TbResult40.ShortcutsEnabled = False
        Me.TbResult40.Size = New System.Drawing.Size(89, 60)
        Me.TbResult40.TabIndex = 142
        Me.TbResult40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime40
        '
        Me.LbResultTime40.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime40.ForeColor = System.Drawing.Color.White
        Me.LbResultTime40.Location = New System.Drawing.Point(16, 3445)
        Me.LbResultTime40.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime40.Name = "LbResultTime40"
        Me.LbResultTime40.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime40.TabIndex = 141
        Me.LbResultTime40.Text = "0:00"
        Me.LbResultTime40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult35
        '
        Me.TbResult35.BackColor = System.Drawing.Color.White
        Me.TbResult35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult35.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult35.ForeColor = System.Drawing.Color.Blue
        Me.TbResult35.Location = New System.Drawing.Point(16, 2950)
        Me.TbResult35.MaxLength = 2
        Me.TbResult35.Multiline = True
        Me.TbResult35.Name = "TbResult35"
        Me.TbResult35.ReadOnly = True
        Me.TbResult35.ShortcutsEnabled = False
        Me.TbResult35.Size = New System.Drawing.Size(89, 60)
        Me.TbResult35.TabIndex = 140
        Me.TbResult35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime35
        '
        Me.LbResultTime35.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime35.ForeColor = System.Drawing.Color.White
        Me.LbResultTime35.Location = New System.Drawing.Point(16, 3013)
        Me.LbResultTime35.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime35.Name = "LbResultTime35"
        Me.LbResultTime35.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime35.TabIndex = 139
        Me.LbResultTime35.Text = "0:00"
        Me.LbResultTime35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult59
        '
        Me.TbResult59.BackColor = System.Drawing.Color.White
        Me.TbResult59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult59.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult59.ForeColor = System.Drawing.Color.Blue
        Me.TbResult59.Location = New System.Drawing.Point(16, 5022)
        Me.TbResult59.MaxLength = 2
        Me.TbResult59.Multiline = True
        Me.TbResult59.Name = "TbResult59"
        Me.TbResult59.ReadOnly = True
        Me.TbResult59.ShortcutsEnabled = False
        Me.TbResult59.Size = New System.Drawing.Size(89, 60)
        Me.TbResult59.TabIndex = 138
        Me.TbResult59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime59
        '
        Me.LbResultTime59.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime59.ForeColor = System.Drawing.Color.White
        Me.LbResultTime59.Location = New System.Drawing.Point(16, 5085)
        Me.LbResultTime59.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime59.Name = "LbResultTime59"
        Me.LbResultTime59.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime59.TabIndex = 137
        Me.LbResultTime59.Text = "0:00"
        Me.LbResultTime59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult54
        '
        Me.TbResult54.BackColor = System.Drawing.Color.White
        Me.TbResult54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult54.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult54.ForeColor = System.Drawing.Color.Red
        Me.TbResult54.Location = New System.Drawing.Point(16, 4583)
        Me.TbResult54.MaxLength = 2
        Me.TbResult54.Multiline = True
        Me.TbResult54.Name = "TbResult54"
        Me.TbResult54.ReadOnly = True
        Me.TbResult54.ShortcutsEnabled = False
        Me.TbResult54.Size = New System.Drawing.Size(89, 60)
        Me.TbResult54.TabIndex = 136
        Me.TbResult54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime54
        '
        Me.LbResultTime54.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime54.ForeColor = System.Drawing.Color.White
        Me.LbResultTime54.Location = New System.Drawing.Point(16, 4646)
        Me.LbResultTime54.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime54.Name = "LbResultTime54"
        Me.LbResultTime54.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime54.TabIndex = 135
        Me.LbResultTime54.Text = "0:00"
        Me.LbResultTime54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult49
        '
        Me.TbResult49.BackColor = System.Drawing.Color.White
        Me.TbResult49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult49.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult49.ForeColor = System.Drawing.Color.Blue
        Me.TbResult49.Location = New System.Drawing.Point(16, 4148)
        Me.TbResult49.MaxLength = 2
        Me.TbResult49.Multiline = True
        Me.TbResult49.Name = "TbResult49"
        Me.TbResult49.ReadOnly = True
        Me.TbResult49.ShortcutsEnabled = False
        Me.TbResult49.Size = New System.Drawing.Size(89, 60)
        Me.TbResult49.TabIndex = 134
        Me.TbResult49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime49
        '
        Me.LbResultTime49.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime49.ForeColor = System.Drawing.Color.White
        Me.LbResultTime49.Location = New System.Drawing.Point(16, 4211)
        Me.LbResultTime49.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime49.Name = "LbResultTime49"
        Me.LbResultTime49.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime49.TabIndex = 133
        Me.LbResultTime49.Text = "0:00"
        Me.LbResultTime49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult44
        '
        Me.TbResult44.BackColor = System.Drawing.Color.White
        Me.TbResult44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult44.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult44.ForeColor = System.Drawing.Color.Red
        Me.TbResult44.Location = New System.Drawing.Point(16, 3726)
        Me.TbResult44.MaxLength = 2
        Me.TbResult44.Multiline = True
        Me.TbResult44.Name = "TbResult44"
        Me.TbResult44.ReadOnly = True
        Me.TbResult44.ShortcutsEnabled = False
        Me.TbResult44.Size = New System.Drawing.Size(89, 60)
        Me.TbResult44.TabIndex = 132
        Me.TbResult44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime44
        '
        Me.LbResultTime44.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime44.ForeColor = System.Drawing.Color.White
        Me.LbResultTime44.Location = New System.Drawing.Point(16, 3784)
        Me.LbResultTime44.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime44.Name = "LbResultTime44"
        Me.LbResultTime44.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime44.TabIndex = 131
        Me.LbResultTime44.Text = "0:00"
        Me.LbResultTime44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult39
        '
        Me.TbResult39.BackColor = System.Drawing.Color.White
        Me.TbResult39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult39.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult39.ForeColor = System.Drawing.Color.Blue
        Me.TbResult39.Location = New System.Drawing.Point(16, 3297)
        Me.TbResult39.MaxLength = 2
        Me.TbResult39.Multiline = True
        Me.TbResult39.Name = "TbResult39"
        Me.TbResult39.ReadOnly = True
        Me.TbResult39.ShortcutsEnabled = False
        Me.TbResult39.Size = New System.Drawing.Size(89, 60)
        Me.TbResult39.TabIndex = 130
        Me.TbResult39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime39
        '
        Me.LbResultTime39.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime39.ForeColor = System.Drawing.Color.White
        Me.LbResultTime39.Location = New System.Drawing.Point(16, 3360)
        Me.LbResultTime39.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime39.Name = "LbResultTime39"
        Me.LbResultTime39.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime39.TabIndex = 129
        Me.LbResultTime39.Text = "0:00"
        Me.LbResultTime39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult34
        '
        Me.TbResult34.BackColor = System.Drawing.Color.White
        Me.TbResult34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult34.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult34.ForeColor = System.Drawing.Color.Red
        Me.TbResult34.Location = New System.Drawing.Point(16, 2866)
        Me.TbResult34.MaxLength = 2
        Me.TbResult34.Multiline = True
        Me.TbResult34.Name = "TbResult34"
        Me.TbResult34.ReadOnly = True
        Me.TbResult34.ShortcutsEnabled = False
        Me.TbResult34.Size = New System.Drawing.Size(89, 60)
        Me.TbResult34.TabIndex = 128
        Me.TbResult34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime34
        '
        Me.LbResultTime34.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime34.ForeColor = System.Drawing.Color.White
        Me.LbResultTime34.Location = New System.Drawing.Point(16, 2929)
        Me.LbResultTime34.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime34.Name = "LbResultTime34"
        Me.LbResultTime34.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime34.TabIndex = 127
        Me.LbResultTime34.Text = "0:00"
        Me.LbResultTime34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult58
        '
        Me.TbResult58.BackColor = System.Drawing.Color.White
        Me.TbResult58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult58.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult58.ForeColor = System.Drawing.Color.Red
        Me.TbResult58.Location = New System.Drawing.Point(16, 4933)
        Me.TbResult58.MaxLength = 2
        Me.TbResult58.Multiline = True
        Me.TbResult58.Name = "TbResult58"
        Me.TbResult58.ReadOnly = True
        Me.TbResult58.ShortcutsEnabled = False
        Me.TbResult58.Size = New System.Drawing.Size(89, 60)
        Me.TbResult58.TabIndex = 126
        Me.TbResult58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime58
        '
        Me.LbResultTime58.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime58.ForeColor = System.Drawing.Color.White
        Me.LbResultTime58.Location = New System.Drawing.Point(16, 4996)
        Me.LbResultTime58.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime58.Name = "LbResultTime58"
        Me.LbResultTime58.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime58.TabIndex = 125
        Me.LbResultTime58.Text = "0:00"
        Me.LbResultTime58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult53
        '
        Me.TbResult53.BackColor = System.Drawing.Color.White
        Me.TbResult53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult53.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult53.ForeColor = System.Drawing.Color.Blue
        Me.TbResult53.Location = New System.Drawing.Point(16, 4495)
        Me.TbResult53.MaxLength = 2
        Me.TbResult53.Multiline = True
        Me.TbResult53.Name = "TbResult53"
        Me.TbResult53.ReadOnly = True
        Me.TbResult53.ShortcutsEnabled = False
        Me.TbResult53.Size = New System.Drawing.Size(89, 60)
        Me.TbResult53.TabIndex = 124
        Me.TbResult53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime53
        '
        Me.LbResultTime53.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime53.ForeColor = System.Drawing.Color.White
        Me.LbResultTime53.Location = New System.Drawing.Point(16, 4558)
        Me.LbResultTime53.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime53.Name = "LbResultTime53"
        Me.LbResultTime53.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime53.TabIndex = 123
        Me.LbResultTime53.Text = "0:00"
        Me.LbResultTime53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult48
        '
        Me.TbResult48.BackColor = System.Drawing.Color.White
        Me.TbResult48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult48.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult48.ForeColor = System.Drawing.Color.Red
        Me.TbResult48.Location = New System.Drawing.Point(16, 4062)
        Me.TbResult48.MaxLength = 2
        Me.TbResult48.Multiline = True
        Me.TbResult48.Name = "TbResult48"
        Me.TbResult48.ReadOnly = True
        Me.TbResult48.ShortcutsEnabled = False
        Me.TbResult48.Size = New System.Drawing.Size(89, 60)
        Me.TbResult48.TabIndex = 122
        Me.TbResult48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime48
        '
        Me.LbResultTime48.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime48.ForeColor = System.Drawing.Color.White
        Me.LbResultTime48.Location = New System.Drawing.Point(16, 4125)
        Me.LbResultTime48.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime48.Name = "LbResultTime48"
        Me.LbResultTime48.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime48.TabIndex = 121
        Me.LbResultTime48.Text = "0:00"
        Me.LbResultTime48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult43
        '
        Me.TbResult43.BackColor = System.Drawing.Color.White
        Me.TbResult43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult43.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult43.ForeColor = System.Drawing.Color.Blue
        Me.TbResult43.Location = New System.Drawing.Point(16, 3643)
        Me.TbResult43.MaxLength = 2
        Me.TbResult43.Multiline = True
        Me.TbResult43.Name = "TbResult43"
        Me.TbResult43.ReadOnly = True
        Me.TbResult43.ShortcutsEnabled = False
        Me.TbResult43.Size = New System.Drawing.Size(89, 60)
        Me.TbResult43.TabIndex = 120
        Me.TbResult43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime43
        '
        Me.LbResultTime43.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime43.ForeColor = System.Drawing.Color.White
        Me.LbResultTime43.Location = New System.Drawing.Point(16, 3703)
        Me.LbResultTime43.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime43.Name = "LbResultTime43"
        Me.LbResultTime43.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime43.TabIndex = 119
        Me.LbResultTime43.Text = "0:00"
        Me.LbResultTime43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult38
        '
        Me.TbResult38.BackColor = System.Drawing.Color.White
        Me.TbResult38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult38.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult38.ForeColor = System.Drawing.Color.Red
        Me.TbResult38.Location = New System.Drawing.Point(16, 3211)
        Me.TbResult38.MaxLength = 2
        Me.TbResult38.Multiline = True
        Me.TbResult38.Name = "TbResult38"
        Me.TbResult38.ReadOnly = True
        Me.TbResult38.ShortcutsEnabled = False
        Me.TbResult38.Size = New System.Drawing.Size(89, 60)
        Me.TbResult38.TabIndex = 118
        Me.TbResult38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime38
        '
        Me.LbResultTime38.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime38.ForeColor = System.Drawing.Color.White
        Me.LbResultTime38.Location = New System.Drawing.Point(16, 3274)
        Me.LbResultTime38.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime38.Name = "LbResultTime38"
        Me.LbResultTime38.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime38.TabIndex = 117
        Me.LbResultTime38.Text = "0:00"
        Me.LbResultTime38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult33
        '
        Me.TbResult33.BackColor = System.Drawing.Color.White
        Me.TbResult33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult33.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult33.ForeColor = System.Drawing.Color.Blue
        Me.TbResult33.Location = New System.Drawing.Point(16, 2778)
        Me.TbResult33.MaxLength = 2
        Me.TbResult33.Multiline = True
        Me.TbResult33.Name = "TbResult33"
        Me.TbResult33.ReadOnly = True
        Me.TbResult33.ShortcutsEnabled = False
        Me.TbResult33.Size = New System.Drawing.Size(89, 60)
        Me.TbResult33.TabIndex = 116
        Me.TbResult33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime33
        '
        Me.LbResultTime33.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime33.ForeColor = System.Drawing.Color.White
        Me.LbResultTime33.Location = New System.Drawing.Point(16, 2841)
        Me.LbResultTime33.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime33.Name = "LbResultTime33"
        Me.LbResultTime33.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime33.TabIndex = 115
        Me.LbResultTime33.Text = "0:00"
        Me.LbResultTime33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult57
        '
        Me.TbResult57.BackColor = System.Drawing.Color.White
        Me.TbResult57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult57.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult57.ForeColor = System.Drawing.Color.Blue
        Me.TbResult57.Location = New System.Drawing.Point(16, 4846)
        Me.TbResult57.MaxLength = 2
        Me.TbResult57.Multiline = True
        Me.TbResult57.Name = "TbResult57"
        Me.TbResult57.ReadOnly = True
        Me.TbResult57.ShortcutsEnabled = False
        Me.TbResult57.Size = New System.Drawing.Size(89, 60)
        Me.TbResult57.TabIndex = 114
        Me.TbResult57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime57
        '
        Me.LbResultTime57.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime57.ForeColor = System.Drawing.Color.White
        Me.LbResultTime57.Location = New System.Drawing.Point(16, 4909)
        Me.LbResultTime57.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime57.Name = "LbResultTime57"
        Me.LbResultTime57.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime57.TabIndex = 113
        Me.LbResultTime57.Text = "0:00"
        Me.LbResultTime57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult52
        '
        Me.TbResult52.BackColor = System.Drawing.Color.White
        Me.TbResult52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult52.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult52.ForeColor = System.Drawing.Color.Red
        Me.TbResult52.Location = New System.Drawing.Point(16, 4409)
        Me.TbResult52.MaxLength = 2
        Me.TbResult52.Multiline = True
        Me.TbResult52.Name = "TbResult52"
        Me.TbResult52.ReadOnly = True
        Me.TbResult52.ShortcutsEnabled = False
        Me.TbResult52.Size = New System.Drawing.Size(89, 60)
        Me.TbResult52.TabIndex = 112
        Me.TbResult52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime52
        '
        Me.LbResultTime52.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime52.ForeColor = System.Drawing.Color.White
        Me.LbResultTime52.Location = New System.Drawing.Point(16, 4472)
        Me.LbResultTime52.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime52.Name = "LbResultTime52"
        Me.LbResultTime52.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime52.TabIndex = 111
        Me.LbResultTime52.Text = "0:00"
        Me.LbResultTime52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult47
        '
        Me.TbResult47.BackColor = System.Drawing.Color.White
        Me.TbResult47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult47.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult47.ForeColor = System.Drawing.Color.Blue
        Me.TbResult47.Location = New System.Drawing.Point(16, 3976)
        Me.TbResult47.MaxLength = 2
        Me.TbResult47.Multiline = True
        Me.TbResult47.Name = "TbResult47"
        Me.TbResult47.ReadOnly = True
        Me.TbResult47.ShortcutsEnabled = False
        Me.TbResult47.Size = New System.Drawing.Size(89, 60)
        Me.TbResult47.TabIndex = 110
        Me.TbResult47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime47
        '
        Me.LbResultTime47.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime47.ForeColor = System.Drawing.Color.White
        Me.LbResultTime47.Location = New System.Drawing.Point(16, 4039)
        Me.LbResultTime47.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime47.Name = "LbResultTime47"
        Me.LbResultTime47.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime47.TabIndex = 109
        Me.LbResultTime47.Text = "0:00"
        Me.LbResultTime47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult42
        '
        Me.TbResult42.BackColor = System.Drawing.Color.White
        Me.TbResult42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult42.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult42.ForeColor = System.Drawing.Color.Red
        Me.TbResult42.Location = New System.Drawing.Point(16, 3556)
        Me.TbResult42.MaxLength = 2
        Me.TbResult42.Multiline = True
        Me.TbResult42.Name = "TbResult42"
        Me.TbResult42.ReadOnly = True
        Me.TbResult42.ShortcutsEnabled = False
        Me.TbResult42.Size = New System.Drawing.Size(89, 60)
        Me.TbResult42.TabIndex = 108
        Me.TbResult42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime42
        '
        Me.LbResultTime42.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime42.ForeColor = System.Drawing.Color.White
        Me.LbResultTime42.Location = New System.Drawing.Point(17, 3620)
        Me.LbResultTime42.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime42.Name = "LbResultTime42"
        Me.LbResultTime42.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime42.TabIndex = 107
        Me.LbResultTime42.Text = "0:00"
        Me.LbResultTime42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult37
        '
        Me.TbResult37.BackColor = System.Drawing.Color.White
        Me.TbResult37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult37.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult37.ForeColor = System.Drawing.Color.Blue
        Me.TbResult37.Location = New System.Drawing.Point(16, 3125)
        Me.TbResult37.MaxLength = 2
        Me.TbResult37.Multiline = True
        Me.TbResult37.Name = "TbResult37"
        Me.TbResult37.ReadOnly = True
        Me.TbResult37.ShortcutsEnabled = False
        Me.TbResult37.Size = New System.Drawing.Size(89, 60)
        Me.TbResult37.TabIndex = 106
        Me.TbResult37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime37
        '
        Me.LbResultTime37.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime37.ForeColor = System.Drawing.Color.White
        Me.LbResultTime37.Location = New System.Drawing.Point(16, 3188)
        Me.LbResultTime37.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime37.Name = "LbResultTime37"
        Me.LbResultTime37.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime37.TabIndex = 105
        Me.LbResultTime37.Text = "0:00"
        Me.LbResultTime37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult32
        '
        Me.TbResult32.BackColor = System.Drawing.Color.White
        Me.TbResult32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult32.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult32.ForeColor = System.Drawing.Color.Red
        Me.TbResult32.Location = New System.Drawing.Point(16, 2691)
        Me.TbResult32.MaxLength = 2
        Me.TbResult32.Multiline = True
        Me.TbResult32.Name = "TbResult32"
        Me.TbResult32.ReadOnly = True
        Me.TbResult32.ShortcutsEnabled = False
        Me.TbResult32.Size = New System.Drawing.Size(89, 60)
        Me.TbResult32.TabIndex = 104
        Me.TbResult32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime32
        '
        Me.LbResultTime32.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime32.ForeColor = System.Drawing.Color.White
        Me.LbResultTime32.Location = New System.Drawing.Point(16, 2754)
        Me.LbResultTime32.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime32.Name = "LbResultTime32"
        Me.LbResultTime32.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime32.TabIndex = 103
        Me.LbResultTime32.Text = "0:00"
        Me.LbResultTime32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult56
        '
        Me.TbResult56.BackColor = System.Drawing.Color.White
        Me.TbResult56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult56.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult56.ForeColor = System.Drawing.Color.Red
        Me.TbResult56.Location = New System.Drawing.Point(16, 4759)
        Me.TbResult56.MaxLength = 2
        Me.TbResult56.Multiline = True
        Me.TbResult56.Name = "TbResult56"
        Me.TbResult56.ReadOnly = True
        Me.TbResult56.ShortcutsEnabled = False
        Me.TbResult56.Size = New System.Drawing.Size(89, 60)
        Me.TbResult56.TabIndex = 102
        Me.TbResult56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime56
        '
        Me.LbResultTime56.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime56.ForeColor = System.Drawing.Color.White
        Me.LbResultTime56.Location = New System.Drawing.Point(16, 4822)
        Me.LbResultTime56.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime56.Name = "LbResultTime56"
        Me.LbResultTime56.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime56.TabIndex = 101
        Me.LbResultTime56.Text = "0:00"
        Me.LbResultTime56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult51
        '
        Me.TbResult51.BackColor = System.Drawing.Color.White
        Me.TbResult51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult51.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult51.ForeColor = System.Drawing.Color.Blue
        Me.TbResult51.Location = New System.Drawing.Point(16, 4321)
        Me.TbResult51.MaxLength = 2
        Me.TbResult51.Multiline = True
        Me.TbResult51.Name = "TbResult51"
        Me.TbResult51.ReadOnly = True
        Me.TbResult51.ShortcutsEnabled = False
        Me.TbResult51.Size = New System.Drawing.Size(89, 60)
        Me.TbResult51.TabIndex = 100
        Me.TbResult51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime51
        '
        Me.LbResultTime51.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime51.ForeColor = System.Drawing.Color.White
        Me.LbResultTime51.Location = New System.Drawing.Point(16, 4384)
        Me.LbResultTime51.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime51.Name = "LbResultTime51"
        Me.LbResultTime51.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime51.TabIndex = 99
        Me.LbResultTime51.Text = "0:00"
        Me.LbResultTime51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult46
        '
        Me.TbResult46.BackColor = System.Drawing.Color.White
        Me.TbResult46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult46.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult46.ForeColor = System.Drawing.Color.Red
        Me.TbResult46.Location = New System.Drawing.Point(16, 3890)
        Me.TbResult46.MaxLength = 2
        Me.TbResult46.Multiline = True
        Me.TbResult46.Name = "TbResult46"
        Me.TbResult46.ReadOnly = True
        Me.TbResult46.ShortcutsEnabled = False
        Me.TbResult46.Size = New System.Drawing.Size(89, 60)
        Me.TbResult46.TabIndex = 98
        Me.TbResult46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime46
        '
        Me.LbResultTime46.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime46.ForeColor = System.Drawing.Color.White
        Me.LbResultTime46.Location = New System.Drawing.Point(16, 3953)
        Me.LbResultTime46.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime46.Name = "LbResultTime46"
        Me.LbResultTime46.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime46.TabIndex = 97
        Me.LbResultTime46.Text = "0:00"
        Me.LbResultTime46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult41
        '
        Me.TbResult41.BackColor = System.Drawing.Color.White
        Me.TbResult41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult41.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult41.ForeColor = System.Drawing.Color.Blue
        Me.TbResult41.Location = New System.Drawing.Point(16, 3468)
        Me.TbResult41.MaxLength = 2
        Me.TbResult41.Multiline = True
        Me.TbResult41.Name = "TbResult41"
        Me.TbResult41.ReadOnly = True
        Me.TbResult41.ShortcutsEnabled = False
        Me.TbResult41.Size = New System.Drawing.Size(89, 60)
        Me.TbResult41.TabIndex = 96
        Me.TbResult41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime41
        '
        Me.LbResultTime41.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime41.ForeColor = System.Drawing.Color.White
        Me.LbResultTime41.Location = New System.Drawing.Point(17, 3534)
        Me.LbResultTime41.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime41.Name = "LbResultTime41"
        Me.LbResultTime41.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime41.TabIndex = 95
        Me.LbResultTime41.Text = "0:00"
        Me.LbResultTime41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult36
        '
        Me.TbResult36.BackColor = System.Drawing.Color.White
        Me.TbResult36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult36.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult36.ForeColor = System.Drawing.Color.Red
        Me.TbResult36.Location = New System.Drawing.Point(16, 3037)
        Me.TbResult36.MaxLength = 2
        Me.TbResult36.Multiline = True
        Me.TbResult36.Name = "TbResult36"
        Me.TbResult36.ReadOnly = True
        Me.TbResult36.ShortcutsEnabled = False
        Me.TbResult36.Size = New System.Drawing.Size(89, 60)
        Me.TbResult36.TabIndex = 94
        Me.TbResult36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime36
        '
        Me.LbResultTime36.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime36.ForeColor = System.Drawing.Color.White
        Me.LbResultTime36.Location = New System.Drawing.Point(16, 3100)
        Me.LbResultTime36.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime36.Name = "LbResultTime36"
        Me.LbResultTime36.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime36.TabIndex = 93
        Me.LbResultTime36.Text = "0:00"
        Me.LbResultTime36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult31
        '
        Me.TbResult31.BackColor = System.Drawing.Color.White
        Me.TbResult31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult31.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult31.ForeColor = System.Drawing.Color.Blue
        Me.TbResult31.Location = New System.Drawing.Point(16, 2604)
        Me.TbResult31.MaxLength = 2
        Me.TbResult31.Multiline = True
        Me.TbResult31.Name = "TbResult31"
        Me.TbResult31.ReadOnly = True
        Me.TbResult31.ShortcutsEnabled = False
        Me.TbResult31.Size = New System.Drawing.Size(89, 60)
        Me.TbResult31.TabIndex = 92
        Me.TbResult31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime31
        '
        Me.LbResultTime31.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime31.ForeColor = System.Drawing.Color.White
        Me.LbResultTime31.Location = New System.Drawing.Point(16, 2667)
        Me.LbResultTime31.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime31.Name = "LbResultTime31"
    End Sub

End Class
