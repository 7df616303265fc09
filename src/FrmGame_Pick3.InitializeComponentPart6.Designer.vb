Partial Class FrmGame_Pick3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_Pick3))
        Me.TbResult74.ForeColor = System.Drawing.Color.Red
        Me.TbResult74.Location = New System.Drawing.Point(16, 6342)
        Me.TbResult74.MaxLength = 3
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
        Me.TbResult69.MaxLength = 3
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
        Me.TbResult64.MaxLength = 3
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
        Me.TbResult88.MaxLength = 3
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
        Me.TbResult83.MaxLength = 3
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
        Me.TbResult78.MaxLength = 3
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
        Me.TbResult73.MaxLength = 3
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
        Me.TbResult68.MaxLength = 3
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
        Me.TbResult63.MaxLength = 3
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
        Me.TbResult87.MaxLength = 3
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
        Me.TbResult82.MaxLength = 3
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
        Me.TbResult77.MaxLength = 3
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
        Me.TbResult72.MaxLength = 3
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
        Me.TbResult67.MaxLength = 3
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
        Me.TbResult62.MaxLength = 3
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
        Me.TbResult86.MaxLength = 3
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
        Me.TbResult81.MaxLength = 3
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
        Me.TbResult76.MaxLength = 3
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
        Me.TbResult71.MaxLength = 3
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
        Me.TbResult66.MaxLength = 3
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
        Me.TbResult61.MaxLength = 3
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
        Me.TbResult60.MaxLength = 3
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
        Me.TbResult55.MaxLength = 3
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
        Me.TbResult50.MaxLength = 3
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
        Me.TbResult45.MaxLength = 3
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
        Me.TbResult40.MaxLength = 3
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
        Me.TbResult35.MaxLength = 3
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
        Me.TbResult59.MaxLength = 3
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
        Me.TbResult54.MaxLength = 3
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
        Me.TbResult49.MaxLength = 3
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
    End Sub
End Class
