Partial Class FrmGame_Pick3
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_Pick3))
        Me.LbResultTime49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbResult44.BackColor = System.Drawing.Color.White
        Me.TbResult44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult44.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult44.ForeColor = System.Drawing.Color.Red
        Me.TbResult44.Location = New System.Drawing.Point(16, 3726)
        Me.TbResult44.MaxLength = 3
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
        Me.TbResult39.MaxLength = 3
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
        Me.TbResult34.MaxLength = 3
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
        Me.TbResult58.MaxLength = 3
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
        Me.TbResult53.MaxLength = 3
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
        Me.TbResult48.MaxLength = 3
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
        Me.TbResult43.MaxLength = 3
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
        Me.TbResult38.MaxLength = 3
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
        Me.TbResult33.MaxLength = 3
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
        Me.TbResult57.MaxLength = 3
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
        Me.TbResult52.MaxLength = 3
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
        Me.TbResult47.MaxLength = 3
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
        Me.TbResult42.MaxLength = 3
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
        Me.TbResult37.MaxLength = 3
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
        Me.TbResult32.MaxLength = 3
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
        Me.TbResult56.MaxLength = 3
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
        Me.TbResult51.MaxLength = 3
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
        Me.TbResult46.MaxLength = 3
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
        Me.TbResult41.MaxLength = 3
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
        Me.TbResult36.MaxLength = 3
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
        Me.TbResult31.MaxLength = 3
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
        Me.LbResultTime31.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime31.TabIndex = 91
        Me.LbResultTime31.Text = "0:00"
        Me.LbResultTime31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbBonus30
        '
        Me.LbBonus30.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus30.Image = CType(resources.GetObject("LbBonus30.Image"), System.Drawing.Image)
        Me.LbBonus30.Location = New System.Drawing.Point(83, 2556)
        Me.LbBonus30.Name = "LbBonus30"
        Me.LbBonus30.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus30.TabIndex = 90
        Me.LbBonus30.Text = "0"
        Me.LbBonus30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus30.Visible = False
        '
        'LbBonus29
        '
        Me.LbBonus29.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus29.Image = CType(resources.GetObject("LbBonus29.Image"), System.Drawing.Image)
        Me.LbBonus29.Location = New System.Drawing.Point(83, 2469)
        Me.LbBonus29.Name = "LbBonus29"
        Me.LbBonus29.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus29.TabIndex = 89
        Me.LbBonus29.Text = "0"
        Me.LbBonus29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus29.Visible = False
        '
        'LbBonus28
        '
        Me.LbBonus28.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus28.Image = CType(resources.GetObject("LbBonus28.Image"), System.Drawing.Image)
        Me.LbBonus28.Location = New System.Drawing.Point(83, 2383)
        Me.LbBonus28.Name = "LbBonus28"
        Me.LbBonus28.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus28.TabIndex = 88
        Me.LbBonus28.Text = "0"
        Me.LbBonus28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus28.Visible = False
        '
        'LbBonus27
        '
        Me.LbBonus27.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus27.Image = CType(resources.GetObject("LbBonus27.Image"), System.Drawing.Image)
        Me.LbBonus27.Location = New System.Drawing.Point(83, 2297)
        Me.LbBonus27.Name = "LbBonus27"
        Me.LbBonus27.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus27.TabIndex = 87
        Me.LbBonus27.Text = "0"
        Me.LbBonus27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus27.Visible = False
        '
        'LbBonus26
        '
        Me.LbBonus26.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus26.Image = CType(resources.GetObject("LbBonus26.Image"), System.Drawing.Image)
        Me.LbBonus26.Location = New System.Drawing.Point(83, 2212)
        Me.LbBonus26.Name = "LbBonus26"
        Me.LbBonus26.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus26.TabIndex = 86
        Me.LbBonus26.Text = "0"
        Me.LbBonus26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus26.Visible = False
        '
        'LbBonus25
        '
        Me.LbBonus25.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus25.Image = CType(resources.GetObject("LbBonus25.Image"), System.Drawing.Image)
        Me.LbBonus25.Location = New System.Drawing.Point(83, 2128)
        Me.LbBonus25.Name = "LbBonus25"
        Me.LbBonus25.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus25.TabIndex = 85
        Me.LbBonus25.Text = "0"
        Me.LbBonus25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus25.Visible = False
        '
        'LbBonus24
        '
        Me.LbBonus24.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus24.Image = CType(resources.GetObject("LbBonus24.Image"), System.Drawing.Image)
        Me.LbBonus24.Location = New System.Drawing.Point(83, 2041)
        Me.LbBonus24.Name = "LbBonus24"
        Me.LbBonus24.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus24.TabIndex = 84
        Me.LbBonus24.Text = "0"
        Me.LbBonus24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus24.Visible = False
        '
        'LbBonus23
        '
        Me.LbBonus23.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus23.Image = CType(resources.GetObject("LbBonus23.Image"), System.Drawing.Image)
        Me.LbBonus23.Location = New System.Drawing.Point(83, 1953)
        Me.LbBonus23.Name = "LbBonus23"
        Me.LbBonus23.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus23.TabIndex = 83
        Me.LbBonus23.Text = "0"
        Me.LbBonus23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus23.Visible = False
        '
        'LbBonus22
        '
        Me.LbBonus22.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus22.Image = CType(resources.GetObject("LbBonus22.Image"), System.Drawing.Image)
        Me.LbBonus22.Location = New System.Drawing.Point(83, 1868)
        Me.LbBonus22.Name = "LbBonus22"
        Me.LbBonus22.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus22.TabIndex = 82
        Me.LbBonus22.Text = "0"
        Me.LbBonus22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus22.Visible = False
        '
        'LbBonus21
        '
        Me.LbBonus21.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus21.Image = CType(resources.GetObject("LbBonus21.Image"), System.Drawing.Image)
        Me.LbBonus21.Location = New System.Drawing.Point(83, 1777)
        Me.LbBonus21.Name = "LbBonus21"
        Me.LbBonus21.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus21.TabIndex = 81
        Me.LbBonus21.Text = "0"
        Me.LbBonus21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus21.Visible = False
        '
        'LbBonus20
        '
        Me.LbBonus20.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus20.Image = CType(resources.GetObject("LbBonus20.Image"), System.Drawing.Image)
        Me.LbBonus20.Location = New System.Drawing.Point(83, 1689)
        Me.LbBonus20.Name = "LbBonus20"
        Me.LbBonus20.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus20.TabIndex = 80
        Me.LbBonus20.Text = "0"
        Me.LbBonus20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus20.Visible = False
        '
        'LbBonus19
        '
        Me.LbBonus19.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus19.Image = CType(resources.GetObject("LbBonus19.Image"), System.Drawing.Image)
        Me.LbBonus19.Location = New System.Drawing.Point(83, 1601)
        Me.LbBonus19.Name = "LbBonus19"
        Me.LbBonus19.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus19.TabIndex = 79
        Me.LbBonus19.Text = "0"
        Me.LbBonus19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus19.Visible = False
        '
        'LbBonus18
        '
        Me.LbBonus18.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus18.Image = CType(resources.GetObject("LbBonus18.Image"), System.Drawing.Image)
        Me.LbBonus18.Location = New System.Drawing.Point(83, 1513)
        Me.LbBonus18.Name = "LbBonus18"
        Me.LbBonus18.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus18.TabIndex = 78
        Me.LbBonus18.Text = "0"
        Me.LbBonus18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus18.Visible = False
        '
        'LbBonus17
        '
        Me.LbBonus17.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus17.Image = CType(resources.GetObject("LbBonus17.Image"), System.Drawing.Image)
        Me.LbBonus17.Location = New System.Drawing.Point(83, 1427)
        Me.LbBonus17.Name = "LbBonus17"
        Me.LbBonus17.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus17.TabIndex = 77
        Me.LbBonus17.Text = "0"
        Me.LbBonus17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus17.Visible = False
        '
        'LbBonus16
        '
        Me.LbBonus16.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus16.Image = CType(resources.GetObject("LbBonus16.Image"), System.Drawing.Image)
        Me.LbBonus16.Location = New System.Drawing.Point(83, 1341)
        Me.LbBonus16.Name = "LbBonus16"
        Me.LbBonus16.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus16.TabIndex = 76
        Me.LbBonus16.Text = "0"
        Me.LbBonus16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus16.Visible = False
        '
        'LbBonus15
        '
        Me.LbBonus15.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus15.Image = CType(resources.GetObject("LbBonus15.Image"), System.Drawing.Image)
        Me.LbBonus15.Location = New System.Drawing.Point(83, 1253)
        Me.LbBonus15.Name = "LbBonus15"
        Me.LbBonus15.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus15.TabIndex = 75
        Me.LbBonus15.Text = "0"
        Me.LbBonus15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus15.Visible = False
        '
        'LbBonus14
        '
        Me.LbBonus14.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus14.Image = CType(resources.GetObject("LbBonus14.Image"), System.Drawing.Image)
        Me.LbBonus14.Location = New System.Drawing.Point(83, 1167)
        Me.LbBonus14.Name = "LbBonus14"
        Me.LbBonus14.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus14.TabIndex = 74
        Me.LbBonus14.Text = "0"
        Me.LbBonus14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus14.Visible = False
        '
        'LbBonus13
        '
        Me.LbBonus13.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus13.Image = CType(resources.GetObject("LbBonus13.Image"), System.Drawing.Image)
        Me.LbBonus13.Location = New System.Drawing.Point(83, 1081)
        Me.LbBonus13.Name = "LbBonus13"
        Me.LbBonus13.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus13.TabIndex = 73
        Me.LbBonus13.Text = "0"
        Me.LbBonus13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus13.Visible = False
        '
        'LbBonus12
        '
        Me.LbBonus12.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus12.Image = CType(resources.GetObject("LbBonus12.Image"), System.Drawing.Image)
        Me.LbBonus12.Location = New System.Drawing.Point(83, 995)
        Me.LbBonus12.Name = "LbBonus12"
        Me.LbBonus12.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus12.TabIndex = 72
        Me.LbBonus12.Text = "0"
        Me.LbBonus12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus12.Visible = False
        '
        'LbBonus11
        '
        Me.LbBonus11.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus11.Image = CType(resources.GetObject("LbBonus11.Image"), System.Drawing.Image)
        Me.LbBonus11.Location = New System.Drawing.Point(83, 911)
        Me.LbBonus11.Name = "LbBonus11"
        Me.LbBonus11.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus11.TabIndex = 71
        Me.LbBonus11.Text = "0"
        Me.LbBonus11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus11.Visible = False
        '
        'LbBonus10
        '
        Me.LbBonus10.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus10.Image = CType(resources.GetObject("LbBonus10.Image"), System.Drawing.Image)
        Me.LbBonus10.Location = New System.Drawing.Point(83, 827)
        Me.LbBonus10.Name = "LbBonus10"
        Me.LbBonus10.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus10.TabIndex = 70
        Me.LbBonus10.Text = "0"
        Me.LbBonus10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus10.Visible = False
        '
        'LbBonus9
        '
        Me.LbBonus9.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus9.Image = CType(resources.GetObject("LbBonus9.Image"), System.Drawing.Image)
        Me.LbBonus9.Location = New System.Drawing.Point(83, 742)
        Me.LbBonus9.Name = "LbBonus9"
        Me.LbBonus9.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus9.TabIndex = 69
        Me.LbBonus9.Text = "0"
        Me.LbBonus9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus9.Visible = False
        '
        'LbBonus8
        '
        Me.LbBonus8.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus8.Image = CType(resources.GetObject("LbBonus8.Image"), System.Drawing.Image)
        Me.LbBonus8.Location = New System.Drawing.Point(83, 657)
        Me.LbBonus8.Name = "LbBonus8"
        Me.LbBonus8.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus8.TabIndex = 68
        Me.LbBonus8.Text = "0"
        Me.LbBonus8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus8.Visible = False
        '
        'LbBonus7
        '
        Me.LbBonus7.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus7.Image = CType(resources.GetObject("LbBonus7.Image"), System.Drawing.Image)
        Me.LbBonus7.Location = New System.Drawing.Point(83, 571)
        Me.LbBonus7.Name = "LbBonus7"
        Me.LbBonus7.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus7.TabIndex = 67
        Me.LbBonus7.Text = "0"
        Me.LbBonus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus7.Visible = False
        '
        'LbBonus6
        '
        Me.LbBonus6.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus6.Image = CType(resources.GetObject("LbBonus6.Image"), System.Drawing.Image)
        Me.LbBonus6.Location = New System.Drawing.Point(83, 485)
        Me.LbBonus6.Name = "LbBonus6"
        Me.LbBonus6.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus6.TabIndex = 66
        Me.LbBonus6.Text = "0"
        Me.LbBonus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus6.Visible = False
        '
        'LbBonus5
        '
        Me.LbBonus5.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus5.Image = CType(resources.GetObject("LbBonus5.Image"), System.Drawing.Image)
        Me.LbBonus5.Location = New System.Drawing.Point(83, 397)
        Me.LbBonus5.Name = "LbBonus5"
        Me.LbBonus5.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus5.TabIndex = 65
        Me.LbBonus5.Text = "0"
        Me.LbBonus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus5.Visible = False
        '
        'LbBonus4
        '
        Me.LbBonus4.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus4.Image = CType(resources.GetObject("LbBonus4.Image"), System.Drawing.Image)
        Me.LbBonus4.Location = New System.Drawing.Point(83, 311)
        Me.LbBonus4.Name = "LbBonus4"
        Me.LbBonus4.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus4.TabIndex = 64
        Me.LbBonus4.Text = "0"
        Me.LbBonus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus4.Visible = False
        '
        'LbBonus3
        '
        Me.LbBonus3.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus3.Image = CType(resources.GetObject("LbBonus3.Image"), System.Drawing.Image)
        Me.LbBonus3.Location = New System.Drawing.Point(83, 225)
        Me.LbBonus3.Name = "LbBonus3"
        Me.LbBonus3.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus3.TabIndex = 63
        Me.LbBonus3.Text = "0"
        Me.LbBonus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus3.Visible = False
        '
        'LbBonus2
        '
        Me.LbBonus2.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus2.Image = CType(resources.GetObject("LbBonus2.Image"), System.Drawing.Image)
        Me.LbBonus2.Location = New System.Drawing.Point(83, 139)
        Me.LbBonus2.Name = "LbBonus2"
        Me.LbBonus2.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus2.TabIndex = 62
        Me.LbBonus2.Text = "0"
        Me.LbBonus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus2.Visible = False
        '
        'LbBonus1
        '
        Me.LbBonus1.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus1.Image = CType(resources.GetObject("LbBonus1.Image"), System.Drawing.Image)
        Me.LbBonus1.Location = New System.Drawing.Point(83, 53)
        Me.LbBonus1.Name = "LbBonus1"
        Me.LbBonus1.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus1.TabIndex = 61
        Me.LbBonus1.Text = "0"
        Me.LbBonus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus1.Visible = False
        '
        'TbResult30
        '
        Me.TbResult30.BackColor = System.Drawing.Color.White
        Me.TbResult30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult30.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult30.ForeColor = System.Drawing.Color.Blue
        Me.TbResult30.Location = New System.Drawing.Point(16, 2518)
        Me.TbResult30.MaxLength = 3
        Me.TbResult30.Multiline = True
        Me.TbResult30.Name = "TbResult30"
        Me.TbResult30.ReadOnly = True
        Me.TbResult30.ShortcutsEnabled = False
        Me.TbResult30.Size = New System.Drawing.Size(89, 60)
        Me.TbResult30.TabIndex = 59
        Me.TbResult30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime30
        '
        Me.LbResultTime30.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime30.ForeColor = System.Drawing.Color.White
        Me.LbResultTime30.Location = New System.Drawing.Point(16, 2581)
        Me.LbResultTime30.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime30.Name = "LbResultTime30"
        Me.LbResultTime30.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime30.TabIndex = 58
        Me.LbResultTime30.Text = "0:00"
        Me.LbResultTime30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult25
        '
        Me.TbResult25.BackColor = System.Drawing.Color.White
        Me.TbResult25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult25.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult25.ForeColor = System.Drawing.Color.Blue
        Me.TbResult25.Location = New System.Drawing.Point(16, 2090)
        Me.TbResult25.MaxLength = 3
        Me.TbResult25.Multiline = True
        Me.TbResult25.Name = "TbResult25"
        Me.TbResult25.ReadOnly = True
        Me.TbResult25.ShortcutsEnabled = False
        Me.TbResult25.Size = New System.Drawing.Size(89, 60)
        Me.TbResult25.TabIndex = 57
        Me.TbResult25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime25
        '
        Me.LbResultTime25.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime25.ForeColor = System.Drawing.Color.White
        Me.LbResultTime25.Location = New System.Drawing.Point(16, 2153)
        Me.LbResultTime25.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime25.Name = "LbResultTime25"
        Me.LbResultTime25.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime25.TabIndex = 56
        Me.LbResultTime25.Text = "0:00"
        Me.LbResultTime25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult20
        '
        Me.TbResult20.BackColor = System.Drawing.Color.White
        Me.TbResult20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult20.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult20.ForeColor = System.Drawing.Color.Red
        Me.TbResult20.Location = New System.Drawing.Point(16, 1651)
        Me.TbResult20.MaxLength = 3
        Me.TbResult20.Multiline = True
        Me.TbResult20.Name = "TbResult20"
        Me.TbResult20.ReadOnly = True
        Me.TbResult20.ShortcutsEnabled = False
        Me.TbResult20.Size = New System.Drawing.Size(89, 60)
        Me.TbResult20.TabIndex = 55
        Me.TbResult20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime20
        '
        Me.LbResultTime20.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime20.ForeColor = System.Drawing.Color.White
        Me.LbResultTime20.Location = New System.Drawing.Point(16, 1714)
        Me.LbResultTime20.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime20.Name = "LbResultTime20"
        Me.LbResultTime20.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime20.TabIndex = 54
        Me.LbResultTime20.Text = "0:00"
        Me.LbResultTime20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult15
        '
        Me.TbResult15.BackColor = System.Drawing.Color.White
        Me.TbResult15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult15.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult15.ForeColor = System.Drawing.Color.Blue
        Me.TbResult15.Location = New System.Drawing.Point(16, 1215)
        Me.TbResult15.MaxLength = 3
        Me.TbResult15.Multiline = True
        Me.TbResult15.Name = "TbResult15"
        Me.TbResult15.ReadOnly = True
        Me.TbResult15.ShortcutsEnabled = False
        Me.TbResult15.Size = New System.Drawing.Size(89, 60)
        Me.TbResult15.TabIndex = 53
        Me.TbResult15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime15
        '
        Me.LbResultTime15.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime15.ForeColor = System.Drawing.Color.White
        Me.LbResultTime15.Location = New System.Drawing.Point(16, 1278)
        Me.LbResultTime15.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime15.Name = "LbResultTime15"
        Me.LbResultTime15.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime15.TabIndex = 52
        Me.LbResultTime15.Text = "0:00"
        Me.LbResultTime15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult10
        '
        Me.TbResult10.BackColor = System.Drawing.Color.White
        Me.TbResult10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult10.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult10.ForeColor = System.Drawing.Color.Red
        Me.TbResult10.Location = New System.Drawing.Point(16, 789)
        Me.TbResult10.MaxLength = 3
        Me.TbResult10.Multiline = True
        Me.TbResult10.Name = "TbResult10"
        Me.TbResult10.ReadOnly = True
        Me.TbResult10.ShortcutsEnabled = False
        Me.TbResult10.Size = New System.Drawing.Size(89, 60)
        Me.TbResult10.TabIndex = 51
        Me.TbResult10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime10
        '
        Me.LbResultTime10.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime10.ForeColor = System.Drawing.Color.White
        Me.LbResultTime10.Location = New System.Drawing.Point(16, 852)
        Me.LbResultTime10.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime10.Name = "LbResultTime10"
        Me.LbResultTime10.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime10.TabIndex = 50
        Me.LbResultTime10.Text = "0:00"
        Me.LbResultTime10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult5
        '
        Me.TbResult5.BackColor = System.Drawing.Color.White
        Me.TbResult5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult5.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult5.ForeColor = System.Drawing.Color.Blue
        Me.TbResult5.Location = New System.Drawing.Point(16, 359)
        Me.TbResult5.MaxLength = 3
        Me.TbResult5.Multiline = True
        Me.TbResult5.Name = "TbResult5"
        Me.TbResult5.ReadOnly = True
        Me.TbResult5.ShortcutsEnabled = False
        Me.TbResult5.Size = New System.Drawing.Size(89, 60)
        Me.TbResult5.TabIndex = 49
        Me.TbResult5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime5
        '
        Me.LbResultTime5.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime5.ForeColor = System.Drawing.Color.White
        Me.LbResultTime5.Location = New System.Drawing.Point(16, 422)
        Me.LbResultTime5.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime5.Name = "LbResultTime5"
        Me.LbResultTime5.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime5.TabIndex = 48
        Me.LbResultTime5.Text = "0:00"
        Me.LbResultTime5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult29
        '
        Me.TbResult29.BackColor = System.Drawing.Color.White
        Me.TbResult29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult29.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult29.ForeColor = System.Drawing.Color.Blue
        Me.TbResult29.Location = New System.Drawing.Point(16, 2431)
        Me.TbResult29.MaxLength = 3
        Me.TbResult29.Multiline = True
        Me.TbResult29.Name = "TbResult29"
        Me.TbResult29.ReadOnly = True
        Me.TbResult29.ShortcutsEnabled = False
        Me.TbResult29.Size = New System.Drawing.Size(89, 60)
        Me.TbResult29.TabIndex = 47
        Me.TbResult29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime29
        '
        Me.LbResultTime29.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime29.ForeColor = System.Drawing.Color.White
        Me.LbResultTime29.Location = New System.Drawing.Point(16, 2494)
        Me.LbResultTime29.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime29.Name = "LbResultTime29"
        Me.LbResultTime29.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime29.TabIndex = 46
        Me.LbResultTime29.Text = "0:00"
        Me.LbResultTime29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult24
        '
        Me.TbResult24.BackColor = System.Drawing.Color.White
        Me.TbResult24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult24.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult24.ForeColor = System.Drawing.Color.Red
        Me.TbResult24.Location = New System.Drawing.Point(16, 2003)
        Me.TbResult24.MaxLength = 3
        Me.TbResult24.Multiline = True
        Me.TbResult24.Name = "TbResult24"
        Me.TbResult24.ReadOnly = True
        Me.TbResult24.ShortcutsEnabled = False
        Me.TbResult24.Size = New System.Drawing.Size(89, 60)
        Me.TbResult24.TabIndex = 45
        Me.TbResult24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime24
        '
        Me.LbResultTime24.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime24.ForeColor = System.Drawing.Color.White
        Me.LbResultTime24.Location = New System.Drawing.Point(16, 2066)
        Me.LbResultTime24.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime24.Name = "LbResultTime24"
        Me.LbResultTime24.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime24.TabIndex = 44
        Me.LbResultTime24.Text = "0:00"
        Me.LbResultTime24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult19
        '
        Me.TbResult19.BackColor = System.Drawing.Color.White
        Me.TbResult19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult19.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult19.ForeColor = System.Drawing.Color.Blue
        Me.TbResult19.Location = New System.Drawing.Point(16, 1563)
        Me.TbResult19.MaxLength = 3
        Me.TbResult19.Multiline = True
        Me.TbResult19.Name = "TbResult19"
        Me.TbResult19.ReadOnly = True
        Me.TbResult19.ShortcutsEnabled = False
        Me.TbResult19.Size = New System.Drawing.Size(89, 60)
        Me.TbResult19.TabIndex = 43
        Me.TbResult19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime19
        '
        Me.LbResultTime19.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime19.ForeColor = System.Drawing.Color.White
        Me.LbResultTime19.Location = New System.Drawing.Point(16, 1626)
        Me.LbResultTime19.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime19.Name = "LbResultTime19"

    End Sub

End Class
