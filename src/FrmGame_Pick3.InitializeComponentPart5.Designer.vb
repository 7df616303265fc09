Partial Class FrmGame_Pick3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_Pick3))
        '
        'LbResultTime104
        '
        Me.LbResultTime104.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime104.ForeColor = System.Drawing.Color.White
        Me.LbResultTime104.Location = New System.Drawing.Point(16, 8998)
        Me.LbResultTime104.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime104.Name = "LbResultTime104"
        Me.LbResultTime104.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime104.TabIndex = 311
        Me.LbResultTime104.Text = "0:00"
        Me.LbResultTime104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult99
        '
        Me.TbResult99.BackColor = System.Drawing.Color.White
        Me.TbResult99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult99.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult99.ForeColor = System.Drawing.Color.Blue
        Me.TbResult99.Location = New System.Drawing.Point(14, 8502)
        Me.TbResult99.MaxLength = 3
        Me.TbResult99.Multiline = True
        Me.TbResult99.Name = "TbResult99"
        Me.TbResult99.ReadOnly = True
        Me.TbResult99.ShortcutsEnabled = False
        Me.TbResult99.Size = New System.Drawing.Size(89, 60)
        Me.TbResult99.TabIndex = 310
        Me.TbResult99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime99
        '
        Me.LbResultTime99.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime99.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime99.ForeColor = System.Drawing.Color.White
        Me.LbResultTime99.Location = New System.Drawing.Point(16, 8568)
        Me.LbResultTime99.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime99.Name = "LbResultTime99"
        Me.LbResultTime99.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime99.TabIndex = 309
        Me.LbResultTime99.Text = "0:00"
        Me.LbResultTime99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult94
        '
        Me.TbResult94.BackColor = System.Drawing.Color.White
        Me.TbResult94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult94.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult94.ForeColor = System.Drawing.Color.Red
        Me.TbResult94.Location = New System.Drawing.Point(16, 8073)
        Me.TbResult94.MaxLength = 3
        Me.TbResult94.Multiline = True
        Me.TbResult94.Name = "TbResult94"
        Me.TbResult94.ReadOnly = True
        Me.TbResult94.ShortcutsEnabled = False
        Me.TbResult94.Size = New System.Drawing.Size(89, 60)
        Me.TbResult94.TabIndex = 308
        Me.TbResult94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime94
        '
        Me.LbResultTime94.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime94.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime94.ForeColor = System.Drawing.Color.White
        Me.LbResultTime94.Location = New System.Drawing.Point(16, 8136)
        Me.LbResultTime94.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime94.Name = "LbResultTime94"
        Me.LbResultTime94.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime94.TabIndex = 307
        Me.LbResultTime94.Text = "0:00"
        Me.LbResultTime94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult118
        '
        Me.TbResult118.BackColor = System.Drawing.Color.White
        Me.TbResult118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult118.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult118.ForeColor = System.Drawing.Color.Red
        Me.TbResult118.Location = New System.Drawing.Point(16, 10147)
        Me.TbResult118.MaxLength = 3
        Me.TbResult118.Multiline = True
        Me.TbResult118.Name = "TbResult118"
        Me.TbResult118.ReadOnly = True
        Me.TbResult118.ShortcutsEnabled = False
        Me.TbResult118.Size = New System.Drawing.Size(89, 60)
        Me.TbResult118.TabIndex = 306
        Me.TbResult118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime118
        '
        Me.LbResultTime118.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime118.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime118.ForeColor = System.Drawing.Color.White
        Me.LbResultTime118.Location = New System.Drawing.Point(16, 10210)
        Me.LbResultTime118.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime118.Name = "LbResultTime118"
        Me.LbResultTime118.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime118.TabIndex = 305
        Me.LbResultTime118.Text = "0:00"
        Me.LbResultTime118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult113
        '
        Me.TbResult113.BackColor = System.Drawing.Color.White
        Me.TbResult113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult113.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult113.ForeColor = System.Drawing.Color.Blue
        Me.TbResult113.Location = New System.Drawing.Point(16, 9719)
        Me.TbResult113.MaxLength = 3
        Me.TbResult113.Multiline = True
        Me.TbResult113.Name = "TbResult113"
        Me.TbResult113.ReadOnly = True
        Me.TbResult113.ShortcutsEnabled = False
        Me.TbResult113.Size = New System.Drawing.Size(89, 60)
        Me.TbResult113.TabIndex = 304
        Me.TbResult113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime113
        '
        Me.LbResultTime113.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime113.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime113.ForeColor = System.Drawing.Color.White
        Me.LbResultTime113.Location = New System.Drawing.Point(16, 9782)
        Me.LbResultTime113.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime113.Name = "LbResultTime113"
        Me.LbResultTime113.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime113.TabIndex = 303
        Me.LbResultTime113.Text = "0:00"
        Me.LbResultTime113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult108
        '
        Me.TbResult108.BackColor = System.Drawing.Color.White
        Me.TbResult108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult108.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult108.ForeColor = System.Drawing.Color.Red
        Me.TbResult108.Location = New System.Drawing.Point(16, 9283)
        Me.TbResult108.MaxLength = 3
        Me.TbResult108.Multiline = True
        Me.TbResult108.Name = "TbResult108"
        Me.TbResult108.ReadOnly = True
        Me.TbResult108.ShortcutsEnabled = False
        Me.TbResult108.Size = New System.Drawing.Size(89, 60)
        Me.TbResult108.TabIndex = 302
        Me.TbResult108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime108
        '
        Me.LbResultTime108.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime108.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime108.ForeColor = System.Drawing.Color.White
        Me.LbResultTime108.Location = New System.Drawing.Point(16, 9346)
        Me.LbResultTime108.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime108.Name = "LbResultTime108"
        Me.LbResultTime108.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime108.TabIndex = 301
        Me.LbResultTime108.Text = "0:00"
        Me.LbResultTime108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult103
        '
        Me.TbResult103.BackColor = System.Drawing.Color.White
        Me.TbResult103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult103.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult103.ForeColor = System.Drawing.Color.Blue
        Me.TbResult103.Location = New System.Drawing.Point(16, 8848)
        Me.TbResult103.MaxLength = 3
        Me.TbResult103.Multiline = True
        Me.TbResult103.Name = "TbResult103"
        Me.TbResult103.ReadOnly = True
        Me.TbResult103.ShortcutsEnabled = False
        Me.TbResult103.Size = New System.Drawing.Size(89, 60)
        Me.TbResult103.TabIndex = 300
        Me.TbResult103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime103
        '
        Me.LbResultTime103.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime103.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime103.ForeColor = System.Drawing.Color.White
        Me.LbResultTime103.Location = New System.Drawing.Point(16, 8911)
        Me.LbResultTime103.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime103.Name = "LbResultTime103"
        Me.LbResultTime103.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime103.TabIndex = 299
        Me.LbResultTime103.Text = "0:00"
        Me.LbResultTime103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult98
        '
        Me.TbResult98.BackColor = System.Drawing.Color.White
        Me.TbResult98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult98.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult98.ForeColor = System.Drawing.Color.Red
        Me.TbResult98.Location = New System.Drawing.Point(16, 8418)
        Me.TbResult98.MaxLength = 3
        Me.TbResult98.Multiline = True
        Me.TbResult98.Name = "TbResult98"
        Me.TbResult98.ReadOnly = True
        Me.TbResult98.ShortcutsEnabled = False
        Me.TbResult98.Size = New System.Drawing.Size(89, 60)
        Me.TbResult98.TabIndex = 298
        Me.TbResult98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime98
        '
        Me.LbResultTime98.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime98.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime98.ForeColor = System.Drawing.Color.White
        Me.LbResultTime98.Location = New System.Drawing.Point(16, 8481)
        Me.LbResultTime98.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime98.Name = "LbResultTime98"
        Me.LbResultTime98.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime98.TabIndex = 297
        Me.LbResultTime98.Text = "0:00"
        Me.LbResultTime98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult93
        '
        Me.TbResult93.BackColor = System.Drawing.Color.White
        Me.TbResult93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult93.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult93.ForeColor = System.Drawing.Color.Blue
        Me.TbResult93.Location = New System.Drawing.Point(16, 7988)
        Me.TbResult93.MaxLength = 3
        Me.TbResult93.Multiline = True
        Me.TbResult93.Name = "TbResult93"
        Me.TbResult93.ReadOnly = True
        Me.TbResult93.ShortcutsEnabled = False
        Me.TbResult93.Size = New System.Drawing.Size(89, 60)
        Me.TbResult93.TabIndex = 296
        Me.TbResult93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime93
        '
        Me.LbResultTime93.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime93.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime93.ForeColor = System.Drawing.Color.White
        Me.LbResultTime93.Location = New System.Drawing.Point(16, 8051)
        Me.LbResultTime93.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime93.Name = "LbResultTime93"
        Me.LbResultTime93.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime93.TabIndex = 295
        Me.LbResultTime93.Text = "0:00"
        Me.LbResultTime93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult117
        '
        Me.TbResult117.BackColor = System.Drawing.Color.White
        Me.TbResult117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult117.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult117.ForeColor = System.Drawing.Color.Blue
        Me.TbResult117.Location = New System.Drawing.Point(16, 10061)
        Me.TbResult117.MaxLength = 3
        Me.TbResult117.Multiline = True
        Me.TbResult117.Name = "TbResult117"
        Me.TbResult117.ReadOnly = True
        Me.TbResult117.ShortcutsEnabled = False
        Me.TbResult117.Size = New System.Drawing.Size(89, 60)
        Me.TbResult117.TabIndex = 294
        Me.TbResult117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime117
        '
        Me.LbResultTime117.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime117.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime117.ForeColor = System.Drawing.Color.White
        Me.LbResultTime117.Location = New System.Drawing.Point(16, 10124)
        Me.LbResultTime117.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime117.Name = "LbResultTime117"
        Me.LbResultTime117.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime117.TabIndex = 293
        Me.LbResultTime117.Text = "0:00"
        Me.LbResultTime117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult112
        '
        Me.TbResult112.BackColor = System.Drawing.Color.White
        Me.TbResult112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult112.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult112.ForeColor = System.Drawing.Color.Red
        Me.TbResult112.Location = New System.Drawing.Point(16, 9633)
        Me.TbResult112.MaxLength = 3
        Me.TbResult112.Multiline = True
        Me.TbResult112.Name = "TbResult112"
        Me.TbResult112.ReadOnly = True
        Me.TbResult112.ShortcutsEnabled = False
        Me.TbResult112.Size = New System.Drawing.Size(89, 60)
        Me.TbResult112.TabIndex = 292
        Me.TbResult112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime112
        '
        Me.LbResultTime112.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime112.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime112.ForeColor = System.Drawing.Color.White
        Me.LbResultTime112.Location = New System.Drawing.Point(16, 9696)
        Me.LbResultTime112.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime112.Name = "LbResultTime112"
        Me.LbResultTime112.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime112.TabIndex = 291
        Me.LbResultTime112.Text = "0:00"
        Me.LbResultTime112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult107
        '
        Me.TbResult107.BackColor = System.Drawing.Color.White
        Me.TbResult107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult107.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult107.ForeColor = System.Drawing.Color.Blue
        Me.TbResult107.Location = New System.Drawing.Point(16, 9196)
        Me.TbResult107.MaxLength = 3
        Me.TbResult107.Multiline = True
        Me.TbResult107.Name = "TbResult107"
        Me.TbResult107.ReadOnly = True
        Me.TbResult107.ShortcutsEnabled = False
        Me.TbResult107.Size = New System.Drawing.Size(89, 60)
        Me.TbResult107.TabIndex = 290
        Me.TbResult107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime107
        '
        Me.LbResultTime107.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime107.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime107.ForeColor = System.Drawing.Color.White
        Me.LbResultTime107.Location = New System.Drawing.Point(16, 9259)
        Me.LbResultTime107.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime107.Name = "LbResultTime107"
        Me.LbResultTime107.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime107.TabIndex = 289
        Me.LbResultTime107.Text = "0:00"
        Me.LbResultTime107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult102
        '
        Me.TbResult102.BackColor = System.Drawing.Color.White
        Me.TbResult102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult102.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult102.ForeColor = System.Drawing.Color.Red
        Me.TbResult102.Location = New System.Drawing.Point(16, 8762)
        Me.TbResult102.MaxLength = 3
        Me.TbResult102.Multiline = True
        Me.TbResult102.Name = "TbResult102"
        Me.TbResult102.ReadOnly = True
        Me.TbResult102.ShortcutsEnabled = False
        Me.TbResult102.Size = New System.Drawing.Size(89, 60)
        Me.TbResult102.TabIndex = 288
        Me.TbResult102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime102
        '
        Me.LbResultTime102.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime102.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime102.ForeColor = System.Drawing.Color.White
        Me.LbResultTime102.Location = New System.Drawing.Point(16, 8825)
        Me.LbResultTime102.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime102.Name = "LbResultTime102"
        Me.LbResultTime102.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime102.TabIndex = 287
        Me.LbResultTime102.Text = "0:00"
        Me.LbResultTime102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult97
        '
        Me.TbResult97.BackColor = System.Drawing.Color.White
        Me.TbResult97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult97.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult97.ForeColor = System.Drawing.Color.Blue
        Me.TbResult97.Location = New System.Drawing.Point(16, 8333)
        Me.TbResult97.MaxLength = 3
        Me.TbResult97.Multiline = True
        Me.TbResult97.Name = "TbResult97"
        Me.TbResult97.ReadOnly = True
        Me.TbResult97.ShortcutsEnabled = False
        Me.TbResult97.Size = New System.Drawing.Size(89, 60)
        Me.TbResult97.TabIndex = 286
        Me.TbResult97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime97
        '
        Me.LbResultTime97.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime97.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime97.ForeColor = System.Drawing.Color.White
        Me.LbResultTime97.Location = New System.Drawing.Point(16, 8396)
        Me.LbResultTime97.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime97.Name = "LbResultTime97"
        Me.LbResultTime97.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime97.TabIndex = 285
        Me.LbResultTime97.Text = "0:00"
        Me.LbResultTime97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult92
        '
        Me.TbResult92.BackColor = System.Drawing.Color.White
        Me.TbResult92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult92.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult92.ForeColor = System.Drawing.Color.Red
        Me.TbResult92.Location = New System.Drawing.Point(16, 7903)
        Me.TbResult92.MaxLength = 3
        Me.TbResult92.Multiline = True
        Me.TbResult92.Name = "TbResult92"
        Me.TbResult92.ReadOnly = True
        Me.TbResult92.ShortcutsEnabled = False
        Me.TbResult92.Size = New System.Drawing.Size(89, 60)
        Me.TbResult92.TabIndex = 284
        Me.TbResult92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime92
        '
        Me.LbResultTime92.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime92.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime92.ForeColor = System.Drawing.Color.White
        Me.LbResultTime92.Location = New System.Drawing.Point(16, 7966)
        Me.LbResultTime92.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime92.Name = "LbResultTime92"
        Me.LbResultTime92.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime92.TabIndex = 283
        Me.LbResultTime92.Text = "0:00"
        Me.LbResultTime92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult116
        '
        Me.TbResult116.BackColor = System.Drawing.Color.White
        Me.TbResult116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult116.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult116.ForeColor = System.Drawing.Color.Red
        Me.TbResult116.Location = New System.Drawing.Point(16, 9975)
        Me.TbResult116.MaxLength = 3
        Me.TbResult116.Multiline = True
        Me.TbResult116.Name = "TbResult116"
        Me.TbResult116.ReadOnly = True
        Me.TbResult116.ShortcutsEnabled = False
        Me.TbResult116.Size = New System.Drawing.Size(89, 60)
        Me.TbResult116.TabIndex = 282
        Me.TbResult116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime116
        '
        Me.LbResultTime116.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime116.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime116.ForeColor = System.Drawing.Color.White
        Me.LbResultTime116.Location = New System.Drawing.Point(16, 10038)
        Me.LbResultTime116.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime116.Name = "LbResultTime116"
        Me.LbResultTime116.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime116.TabIndex = 281
        Me.LbResultTime116.Text = "0:00"
        Me.LbResultTime116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult111
        '
        Me.TbResult111.BackColor = System.Drawing.Color.White
        Me.TbResult111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult111.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult111.ForeColor = System.Drawing.Color.Blue
        Me.TbResult111.Location = New System.Drawing.Point(16, 9544)
        Me.TbResult111.MaxLength = 3
        Me.TbResult111.Multiline = True
        Me.TbResult111.Name = "TbResult111"
        Me.TbResult111.ReadOnly = True
        Me.TbResult111.ShortcutsEnabled = False
        Me.TbResult111.Size = New System.Drawing.Size(89, 60)
        Me.TbResult111.TabIndex = 280
        Me.TbResult111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime111
        '
        Me.LbResultTime111.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime111.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime111.ForeColor = System.Drawing.Color.White
        Me.LbResultTime111.Location = New System.Drawing.Point(16, 9607)
        Me.LbResultTime111.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime111.Name = "LbResultTime111"
        Me.LbResultTime111.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime111.TabIndex = 279
        Me.LbResultTime111.Text = "0:00"
        Me.LbResultTime111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult106
        '
        Me.TbResult106.BackColor = System.Drawing.Color.White
        Me.TbResult106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult106.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult106.ForeColor = System.Drawing.Color.Red
        Me.TbResult106.Location = New System.Drawing.Point(16, 9108)
        Me.TbResult106.MaxLength = 3
        Me.TbResult106.Multiline = True
        Me.TbResult106.Name = "TbResult106"
        Me.TbResult106.ReadOnly = True
        Me.TbResult106.ShortcutsEnabled = False
        Me.TbResult106.Size = New System.Drawing.Size(89, 60)
        Me.TbResult106.TabIndex = 278
        Me.TbResult106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime106
        '
        Me.LbResultTime106.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime106.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime106.ForeColor = System.Drawing.Color.White
        Me.LbResultTime106.Location = New System.Drawing.Point(16, 9171)
        Me.LbResultTime106.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime106.Name = "LbResultTime106"
        Me.LbResultTime106.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime106.TabIndex = 277
        Me.LbResultTime106.Text = "0:00"
        Me.LbResultTime106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult101
        '
        Me.TbResult101.BackColor = System.Drawing.Color.White
        Me.TbResult101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult101.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult101.ForeColor = System.Drawing.Color.Blue
        Me.TbResult101.Location = New System.Drawing.Point(16, 8677)
        Me.TbResult101.MaxLength = 3
        Me.TbResult101.Multiline = True
        Me.TbResult101.Name = "TbResult101"
        Me.TbResult101.ReadOnly = True
        Me.TbResult101.ShortcutsEnabled = False
        Me.TbResult101.Size = New System.Drawing.Size(89, 60)
        Me.TbResult101.TabIndex = 276
        Me.TbResult101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime101
        '
        Me.LbResultTime101.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime101.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime101.ForeColor = System.Drawing.Color.White
        Me.LbResultTime101.Location = New System.Drawing.Point(16, 8740)
        Me.LbResultTime101.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime101.Name = "LbResultTime101"
        Me.LbResultTime101.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime101.TabIndex = 275
        Me.LbResultTime101.Text = "0:00"
        Me.LbResultTime101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult96
        '
        Me.TbResult96.BackColor = System.Drawing.Color.White
        Me.TbResult96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult96.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult96.ForeColor = System.Drawing.Color.Red
        Me.TbResult96.Location = New System.Drawing.Point(16, 8247)
        Me.TbResult96.MaxLength = 3
        Me.TbResult96.Multiline = True
        Me.TbResult96.Name = "TbResult96"
        Me.TbResult96.ReadOnly = True
        Me.TbResult96.ShortcutsEnabled = False
        Me.TbResult96.Size = New System.Drawing.Size(89, 60)
        Me.TbResult96.TabIndex = 274
        Me.TbResult96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime96
        '
        Me.LbResultTime96.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime96.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime96.ForeColor = System.Drawing.Color.White
        Me.LbResultTime96.Location = New System.Drawing.Point(16, 8310)
        Me.LbResultTime96.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime96.Name = "LbResultTime96"
        Me.LbResultTime96.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime96.TabIndex = 273
        Me.LbResultTime96.Text = "0:00"
        Me.LbResultTime96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult91
        '
        Me.TbResult91.BackColor = System.Drawing.Color.White
        Me.TbResult91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult91.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult91.ForeColor = System.Drawing.Color.Blue
        Me.TbResult91.Location = New System.Drawing.Point(16, 7814)
        Me.TbResult91.MaxLength = 3
        Me.TbResult91.Multiline = True
        Me.TbResult91.Name = "TbResult91"
        Me.TbResult91.ReadOnly = True
        Me.TbResult91.ShortcutsEnabled = False
        Me.TbResult91.Size = New System.Drawing.Size(89, 60)
        Me.TbResult91.TabIndex = 272
        Me.TbResult91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime91
        '
        Me.LbResultTime91.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime91.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime91.ForeColor = System.Drawing.Color.White
        Me.LbResultTime91.Location = New System.Drawing.Point(16, 7877)
        Me.LbResultTime91.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime91.Name = "LbResultTime91"
        Me.LbResultTime91.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime91.TabIndex = 271
        Me.LbResultTime91.Text = "0:00"
        Me.LbResultTime91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbBonus90
        '
        Me.LbBonus90.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus90.Image = CType(resources.GetObject("LbBonus90.Image"), System.Drawing.Image)
        Me.LbBonus90.Location = New System.Drawing.Point(83, 7764)
        Me.LbBonus90.Name = "LbBonus90"
        Me.LbBonus90.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus90.TabIndex = 270
        Me.LbBonus90.Text = "0"
        Me.LbBonus90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus90.Visible = False
        '
        'LbBonus89
        '
        Me.LbBonus89.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus89.Image = CType(resources.GetObject("LbBonus89.Image"), System.Drawing.Image)
        Me.LbBonus89.Location = New System.Drawing.Point(83, 7677)
        Me.LbBonus89.Name = "LbBonus89"
        Me.LbBonus89.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus89.TabIndex = 269
        Me.LbBonus89.Text = "0"
        Me.LbBonus89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus89.Visible = False
        '
        'LbBonus88
        '
        Me.LbBonus88.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus88.Image = CType(resources.GetObject("LbBonus88.Image"), System.Drawing.Image)
        Me.LbBonus88.Location = New System.Drawing.Point(83, 7592)
        Me.LbBonus88.Name = "LbBonus88"
        Me.LbBonus88.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus88.TabIndex = 268
        Me.LbBonus88.Text = "0"
        Me.LbBonus88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus88.Visible = False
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
        Me.TbResult90.MaxLength = 3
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
        Me.TbResult85.MaxLength = 3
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
        Me.TbResult80.MaxLength = 3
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
        Me.TbResult75.MaxLength = 3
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
        Me.TbResult70.MaxLength = 3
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
        Me.TbResult65.MaxLength = 3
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
        Me.TbResult89.MaxLength = 3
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
        Me.TbResult84.MaxLength = 3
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
        Me.TbResult79.MaxLength = 3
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
    End Sub

End Class
