Partial Class FrmGame_Pick3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_Pick3))
        Me.LbResultTime19.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime19.TabIndex = 42
        Me.LbResultTime19.Text = "0:00"
        Me.LbResultTime19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult14
        '
        Me.TbResult14.BackColor = System.Drawing.Color.White
        Me.TbResult14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult14.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult14.ForeColor = System.Drawing.Color.Red
        Me.TbResult14.Location = New System.Drawing.Point(16, 1129)
        Me.TbResult14.MaxLength = 3
        Me.TbResult14.Multiline = True
        Me.TbResult14.Name = "TbResult14"
        Me.TbResult14.ReadOnly = True
        Me.TbResult14.ShortcutsEnabled = False
        Me.TbResult14.Size = New System.Drawing.Size(89, 60)
        Me.TbResult14.TabIndex = 41
        Me.TbResult14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime14
        '
        Me.LbResultTime14.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime14.ForeColor = System.Drawing.Color.White
        Me.LbResultTime14.Location = New System.Drawing.Point(16, 1192)
        Me.LbResultTime14.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime14.Name = "LbResultTime14"
        Me.LbResultTime14.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime14.TabIndex = 40
        Me.LbResultTime14.Text = "0:00"
        Me.LbResultTime14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult9
        '
        Me.TbResult9.BackColor = System.Drawing.Color.White
        Me.TbResult9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult9.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult9.ForeColor = System.Drawing.Color.Blue
        Me.TbResult9.Location = New System.Drawing.Point(16, 704)
        Me.TbResult9.MaxLength = 3
        Me.TbResult9.Multiline = True
        Me.TbResult9.Name = "TbResult9"
        Me.TbResult9.ReadOnly = True
        Me.TbResult9.ShortcutsEnabled = False
        Me.TbResult9.Size = New System.Drawing.Size(89, 60)
        Me.TbResult9.TabIndex = 39
        Me.TbResult9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime9
        '
        Me.LbResultTime9.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime9.ForeColor = System.Drawing.Color.White
        Me.LbResultTime9.Location = New System.Drawing.Point(16, 767)
        Me.LbResultTime9.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime9.Name = "LbResultTime9"
        Me.LbResultTime9.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime9.TabIndex = 38
        Me.LbResultTime9.Text = "0:00"
        Me.LbResultTime9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult4
        '
        Me.TbResult4.BackColor = System.Drawing.Color.White
        Me.TbResult4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult4.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult4.ForeColor = System.Drawing.Color.Red
        Me.TbResult4.Location = New System.Drawing.Point(16, 273)
        Me.TbResult4.MaxLength = 3
        Me.TbResult4.Multiline = True
        Me.TbResult4.Name = "TbResult4"
        Me.TbResult4.ReadOnly = True
        Me.TbResult4.ShortcutsEnabled = False
        Me.TbResult4.Size = New System.Drawing.Size(89, 60)
        Me.TbResult4.TabIndex = 37
        Me.TbResult4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime4
        '
        Me.LbResultTime4.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime4.ForeColor = System.Drawing.Color.White
        Me.LbResultTime4.Location = New System.Drawing.Point(16, 336)
        Me.LbResultTime4.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime4.Name = "LbResultTime4"
        Me.LbResultTime4.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime4.TabIndex = 36
        Me.LbResultTime4.Text = "0:00"
        Me.LbResultTime4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult28
        '
        Me.TbResult28.BackColor = System.Drawing.Color.White
        Me.TbResult28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult28.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult28.ForeColor = System.Drawing.Color.Red
        Me.TbResult28.Location = New System.Drawing.Point(16, 2345)
        Me.TbResult28.MaxLength = 3
        Me.TbResult28.Multiline = True
        Me.TbResult28.Name = "TbResult28"
        Me.TbResult28.ReadOnly = True
        Me.TbResult28.ShortcutsEnabled = False
        Me.TbResult28.Size = New System.Drawing.Size(89, 60)
        Me.TbResult28.TabIndex = 35
        Me.TbResult28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime28
        '
        Me.LbResultTime28.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime28.ForeColor = System.Drawing.Color.White
        Me.LbResultTime28.Location = New System.Drawing.Point(16, 2408)
        Me.LbResultTime28.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime28.Name = "LbResultTime28"
        Me.LbResultTime28.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime28.TabIndex = 34
        Me.LbResultTime28.Text = "0:00"
        Me.LbResultTime28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult23
        '
        Me.TbResult23.BackColor = System.Drawing.Color.White
        Me.TbResult23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult23.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult23.ForeColor = System.Drawing.Color.Blue
        Me.TbResult23.Location = New System.Drawing.Point(16, 1915)
        Me.TbResult23.MaxLength = 3
        Me.TbResult23.Multiline = True
        Me.TbResult23.Name = "TbResult23"
        Me.TbResult23.ReadOnly = True
        Me.TbResult23.ShortcutsEnabled = False
        Me.TbResult23.Size = New System.Drawing.Size(89, 60)
        Me.TbResult23.TabIndex = 33
        Me.TbResult23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime23
        '
        Me.LbResultTime23.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime23.ForeColor = System.Drawing.Color.White
        Me.LbResultTime23.Location = New System.Drawing.Point(16, 1978)
        Me.LbResultTime23.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime23.Name = "LbResultTime23"
        Me.LbResultTime23.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime23.TabIndex = 32
        Me.LbResultTime23.Text = "0:00"
        Me.LbResultTime23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult18
        '
        Me.TbResult18.BackColor = System.Drawing.Color.White
        Me.TbResult18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult18.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult18.ForeColor = System.Drawing.Color.Red
        Me.TbResult18.Location = New System.Drawing.Point(16, 1475)
        Me.TbResult18.MaxLength = 3
        Me.TbResult18.Multiline = True
        Me.TbResult18.Name = "TbResult18"
        Me.TbResult18.ReadOnly = True
        Me.TbResult18.ShortcutsEnabled = False
        Me.TbResult18.Size = New System.Drawing.Size(89, 60)
        Me.TbResult18.TabIndex = 31
        Me.TbResult18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime18
        '
        Me.LbResultTime18.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime18.ForeColor = System.Drawing.Color.White
        Me.LbResultTime18.Location = New System.Drawing.Point(16, 1538)
        Me.LbResultTime18.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime18.Name = "LbResultTime18"
        Me.LbResultTime18.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime18.TabIndex = 30
        Me.LbResultTime18.Text = "0:00"
        Me.LbResultTime18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult13
        '
        Me.TbResult13.BackColor = System.Drawing.Color.White
        Me.TbResult13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult13.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult13.ForeColor = System.Drawing.Color.Blue
        Me.TbResult13.Location = New System.Drawing.Point(16, 1043)
        Me.TbResult13.MaxLength = 3
        Me.TbResult13.Multiline = True
        Me.TbResult13.Name = "TbResult13"
        Me.TbResult13.ReadOnly = True
        Me.TbResult13.ShortcutsEnabled = False
        Me.TbResult13.Size = New System.Drawing.Size(89, 60)
        Me.TbResult13.TabIndex = 29
        Me.TbResult13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime13
        '
        Me.LbResultTime13.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime13.ForeColor = System.Drawing.Color.White
        Me.LbResultTime13.Location = New System.Drawing.Point(16, 1106)
        Me.LbResultTime13.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime13.Name = "LbResultTime13"
        Me.LbResultTime13.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime13.TabIndex = 28
        Me.LbResultTime13.Text = "0:00"
        Me.LbResultTime13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult8
        '
        Me.TbResult8.BackColor = System.Drawing.Color.White
        Me.TbResult8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult8.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult8.ForeColor = System.Drawing.Color.Red
        Me.TbResult8.Location = New System.Drawing.Point(16, 619)
        Me.TbResult8.MaxLength = 3
        Me.TbResult8.Multiline = True
        Me.TbResult8.Name = "TbResult8"
        Me.TbResult8.ReadOnly = True
        Me.TbResult8.ShortcutsEnabled = False
        Me.TbResult8.Size = New System.Drawing.Size(89, 60)
        Me.TbResult8.TabIndex = 27
        Me.TbResult8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime8
        '
        Me.LbResultTime8.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime8.ForeColor = System.Drawing.Color.White
        Me.LbResultTime8.Location = New System.Drawing.Point(16, 682)
        Me.LbResultTime8.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime8.Name = "LbResultTime8"
        Me.LbResultTime8.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime8.TabIndex = 26
        Me.LbResultTime8.Text = "0:00"
        Me.LbResultTime8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult3
        '
        Me.TbResult3.BackColor = System.Drawing.Color.White
        Me.TbResult3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult3.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult3.ForeColor = System.Drawing.Color.Blue
        Me.TbResult3.Location = New System.Drawing.Point(16, 187)
        Me.TbResult3.MaxLength = 3
        Me.TbResult3.Multiline = True
        Me.TbResult3.Name = "TbResult3"
        Me.TbResult3.ReadOnly = True
        Me.TbResult3.ShortcutsEnabled = False
        Me.TbResult3.Size = New System.Drawing.Size(89, 60)
        Me.TbResult3.TabIndex = 25
        Me.TbResult3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime3
        '
        Me.LbResultTime3.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime3.ForeColor = System.Drawing.Color.White
        Me.LbResultTime3.Location = New System.Drawing.Point(16, 250)
        Me.LbResultTime3.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime3.Name = "LbResultTime3"
        Me.LbResultTime3.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime3.TabIndex = 24
        Me.LbResultTime3.Text = "0:00"
        Me.LbResultTime3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult27
        '
        Me.TbResult27.BackColor = System.Drawing.Color.White
        Me.TbResult27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult27.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult27.ForeColor = System.Drawing.Color.Blue
        Me.TbResult27.Location = New System.Drawing.Point(16, 2259)
        Me.TbResult27.MaxLength = 3
        Me.TbResult27.Multiline = True
        Me.TbResult27.Name = "TbResult27"
        Me.TbResult27.ReadOnly = True
        Me.TbResult27.ShortcutsEnabled = False
        Me.TbResult27.Size = New System.Drawing.Size(89, 60)
        Me.TbResult27.TabIndex = 23
        Me.TbResult27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime27
        '
        Me.LbResultTime27.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime27.ForeColor = System.Drawing.Color.White
        Me.LbResultTime27.Location = New System.Drawing.Point(16, 2322)
        Me.LbResultTime27.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime27.Name = "LbResultTime27"
        Me.LbResultTime27.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime27.TabIndex = 22
        Me.LbResultTime27.Text = "0:00"
        Me.LbResultTime27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult22
        '
        Me.TbResult22.BackColor = System.Drawing.Color.White
        Me.TbResult22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult22.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult22.ForeColor = System.Drawing.Color.Red
        Me.TbResult22.Location = New System.Drawing.Point(16, 1830)
        Me.TbResult22.MaxLength = 3
        Me.TbResult22.Multiline = True
        Me.TbResult22.Name = "TbResult22"
        Me.TbResult22.ReadOnly = True
        Me.TbResult22.ShortcutsEnabled = False
        Me.TbResult22.Size = New System.Drawing.Size(89, 60)
        Me.TbResult22.TabIndex = 21
        Me.TbResult22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime22
        '
        Me.LbResultTime22.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime22.ForeColor = System.Drawing.Color.White
        Me.LbResultTime22.Location = New System.Drawing.Point(16, 1893)
        Me.LbResultTime22.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime22.Name = "LbResultTime22"
        Me.LbResultTime22.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime22.TabIndex = 20
        Me.LbResultTime22.Text = "0:00"
        Me.LbResultTime22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult17
        '
        Me.TbResult17.BackColor = System.Drawing.Color.White
        Me.TbResult17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult17.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult17.ForeColor = System.Drawing.Color.Blue
        Me.TbResult17.Location = New System.Drawing.Point(16, 1389)
        Me.TbResult17.MaxLength = 3
        Me.TbResult17.Multiline = True
        Me.TbResult17.Name = "TbResult17"
        Me.TbResult17.ReadOnly = True
        Me.TbResult17.ShortcutsEnabled = False
        Me.TbResult17.Size = New System.Drawing.Size(89, 60)
        Me.TbResult17.TabIndex = 19
        Me.TbResult17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime17
        '
        Me.LbResultTime17.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime17.ForeColor = System.Drawing.Color.White
        Me.LbResultTime17.Location = New System.Drawing.Point(16, 1452)
        Me.LbResultTime17.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime17.Name = "LbResultTime17"
        Me.LbResultTime17.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime17.TabIndex = 18
        Me.LbResultTime17.Text = "0:00"
        Me.LbResultTime17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult12
        '
        Me.TbResult12.BackColor = System.Drawing.Color.White
        Me.TbResult12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult12.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult12.ForeColor = System.Drawing.Color.Red
        Me.TbResult12.Location = New System.Drawing.Point(16, 957)
        Me.TbResult12.MaxLength = 3
        Me.TbResult12.Multiline = True
        Me.TbResult12.Name = "TbResult12"
        Me.TbResult12.ReadOnly = True
        Me.TbResult12.ShortcutsEnabled = False
        Me.TbResult12.Size = New System.Drawing.Size(89, 60)
        Me.TbResult12.TabIndex = 17
        Me.TbResult12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime12
        '
        Me.LbResultTime12.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime12.ForeColor = System.Drawing.Color.White
        Me.LbResultTime12.Location = New System.Drawing.Point(16, 1020)
        Me.LbResultTime12.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime12.Name = "LbResultTime12"
        Me.LbResultTime12.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime12.TabIndex = 16
        Me.LbResultTime12.Text = "0:00"
        Me.LbResultTime12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult7
        '
        Me.TbResult7.BackColor = System.Drawing.Color.White
        Me.TbResult7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult7.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult7.ForeColor = System.Drawing.Color.Blue
        Me.TbResult7.Location = New System.Drawing.Point(16, 533)
        Me.TbResult7.MaxLength = 3
        Me.TbResult7.Multiline = True
        Me.TbResult7.Name = "TbResult7"
        Me.TbResult7.ReadOnly = True
        Me.TbResult7.ShortcutsEnabled = False
        Me.TbResult7.Size = New System.Drawing.Size(89, 60)
        Me.TbResult7.TabIndex = 15
        Me.TbResult7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime7
        '
        Me.LbResultTime7.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime7.ForeColor = System.Drawing.Color.White
        Me.LbResultTime7.Location = New System.Drawing.Point(16, 596)
        Me.LbResultTime7.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime7.Name = "LbResultTime7"
        Me.LbResultTime7.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime7.TabIndex = 14
        Me.LbResultTime7.Text = "0:00"
        Me.LbResultTime7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult2
        '
        Me.TbResult2.BackColor = System.Drawing.Color.White
        Me.TbResult2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult2.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult2.ForeColor = System.Drawing.Color.Red
        Me.TbResult2.Location = New System.Drawing.Point(16, 101)
        Me.TbResult2.MaxLength = 3
        Me.TbResult2.Multiline = True
        Me.TbResult2.Name = "TbResult2"
        Me.TbResult2.ReadOnly = True
        Me.TbResult2.ShortcutsEnabled = False
        Me.TbResult2.Size = New System.Drawing.Size(89, 60)
        Me.TbResult2.TabIndex = 13
        Me.TbResult2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime2
        '
        Me.LbResultTime2.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime2.ForeColor = System.Drawing.Color.White
        Me.LbResultTime2.Location = New System.Drawing.Point(16, 164)
        Me.LbResultTime2.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime2.Name = "LbResultTime2"
        Me.LbResultTime2.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime2.TabIndex = 12
        Me.LbResultTime2.Text = "0:00"
        Me.LbResultTime2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult26
        '
        Me.TbResult26.BackColor = System.Drawing.Color.White
        Me.TbResult26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult26.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult26.ForeColor = System.Drawing.Color.Red
        Me.TbResult26.Location = New System.Drawing.Point(16, 2174)
        Me.TbResult26.MaxLength = 3
        Me.TbResult26.Multiline = True
        Me.TbResult26.Name = "TbResult26"
        Me.TbResult26.ReadOnly = True
        Me.TbResult26.ShortcutsEnabled = False
        Me.TbResult26.Size = New System.Drawing.Size(89, 60)
        Me.TbResult26.TabIndex = 11
        Me.TbResult26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime26
        '
        Me.LbResultTime26.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime26.ForeColor = System.Drawing.Color.White
        Me.LbResultTime26.Location = New System.Drawing.Point(16, 2237)
        Me.LbResultTime26.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime26.Name = "LbResultTime26"
        Me.LbResultTime26.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime26.TabIndex = 10
        Me.LbResultTime26.Text = "0:00"
        Me.LbResultTime26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult21
        '
        Me.TbResult21.BackColor = System.Drawing.Color.White
        Me.TbResult21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult21.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult21.ForeColor = System.Drawing.Color.Blue
        Me.TbResult21.Location = New System.Drawing.Point(16, 1739)
        Me.TbResult21.MaxLength = 3
        Me.TbResult21.Multiline = True
        Me.TbResult21.Name = "TbResult21"
        Me.TbResult21.ReadOnly = True
        Me.TbResult21.ShortcutsEnabled = False
        Me.TbResult21.Size = New System.Drawing.Size(89, 60)
        Me.TbResult21.TabIndex = 9
        Me.TbResult21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime21
        '
        Me.LbResultTime21.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime21.ForeColor = System.Drawing.Color.White
        Me.LbResultTime21.Location = New System.Drawing.Point(16, 1803)
        Me.LbResultTime21.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime21.Name = "LbResultTime21"
        Me.LbResultTime21.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime21.TabIndex = 8
        Me.LbResultTime21.Text = "0:00"
        Me.LbResultTime21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult16
        '
        Me.TbResult16.BackColor = System.Drawing.Color.White
        Me.TbResult16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult16.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult16.ForeColor = System.Drawing.Color.Red
        Me.TbResult16.Location = New System.Drawing.Point(16, 1303)
        Me.TbResult16.MaxLength = 3
        Me.TbResult16.Multiline = True
        Me.TbResult16.Name = "TbResult16"
        Me.TbResult16.ReadOnly = True
        Me.TbResult16.ShortcutsEnabled = False
        Me.TbResult16.Size = New System.Drawing.Size(89, 60)
        Me.TbResult16.TabIndex = 7
        Me.TbResult16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime16
        '
        Me.LbResultTime16.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime16.ForeColor = System.Drawing.Color.White
        Me.LbResultTime16.Location = New System.Drawing.Point(16, 1366)
        Me.LbResultTime16.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime16.Name = "LbResultTime16"
        Me.LbResultTime16.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime16.TabIndex = 6
        Me.LbResultTime16.Text = "0:00"
        Me.LbResultTime16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult11
        '
        Me.TbResult11.BackColor = System.Drawing.Color.White
        Me.TbResult11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult11.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult11.ForeColor = System.Drawing.Color.Blue
        Me.TbResult11.Location = New System.Drawing.Point(16, 873)
        Me.TbResult11.MaxLength = 3
        Me.TbResult11.Multiline = True
        Me.TbResult11.Name = "TbResult11"
        Me.TbResult11.ReadOnly = True
        Me.TbResult11.ShortcutsEnabled = False
        Me.TbResult11.Size = New System.Drawing.Size(89, 60)
        Me.TbResult11.TabIndex = 5
        Me.TbResult11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime11
        '
        Me.LbResultTime11.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime11.ForeColor = System.Drawing.Color.White
        Me.LbResultTime11.Location = New System.Drawing.Point(16, 936)
        Me.LbResultTime11.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime11.Name = "LbResultTime11"
        Me.LbResultTime11.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime11.TabIndex = 4
        Me.LbResultTime11.Text = "0:00"
        Me.LbResultTime11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult6
        '
        Me.TbResult6.BackColor = System.Drawing.Color.White
        Me.TbResult6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult6.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult6.ForeColor = System.Drawing.Color.Red
        Me.TbResult6.Location = New System.Drawing.Point(16, 447)
        Me.TbResult6.MaxLength = 3
        Me.TbResult6.Multiline = True
        Me.TbResult6.Name = "TbResult6"
        Me.TbResult6.ReadOnly = True
        Me.TbResult6.ShortcutsEnabled = False
        Me.TbResult6.Size = New System.Drawing.Size(89, 60)
        Me.TbResult6.TabIndex = 3
        Me.TbResult6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime6
        '
        Me.LbResultTime6.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime6.ForeColor = System.Drawing.Color.White
        Me.LbResultTime6.Location = New System.Drawing.Point(16, 510)
        Me.LbResultTime6.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime6.Name = "LbResultTime6"
        Me.LbResultTime6.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime6.TabIndex = 2
        Me.LbResultTime6.Text = "0:00"
        Me.LbResultTime6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime1
        '
        Me.LbResultTime1.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime1.ForeColor = System.Drawing.Color.White
        Me.LbResultTime1.Location = New System.Drawing.Point(16, 78)
        Me.LbResultTime1.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime1.Name = "LbResultTime1"
        Me.LbResultTime1.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime1.TabIndex = 0
        Me.LbResultTime1.Text = "0:00"
        Me.LbResultTime1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult1
        '
        Me.TbResult1.BackColor = System.Drawing.Color.White
        Me.TbResult1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult1.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult1.ForeColor = System.Drawing.Color.Blue
        Me.TbResult1.Location = New System.Drawing.Point(16, 15)
        Me.TbResult1.MaxLength = 3
        Me.TbResult1.Multiline = True
        Me.TbResult1.Name = "TbResult1"
        Me.TbResult1.ReadOnly = True
        Me.TbResult1.ShortcutsEnabled = False
        Me.TbResult1.Size = New System.Drawing.Size(89, 60)
        Me.TbResult1.TabIndex = 1
        Me.TbResult1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ImgLst1
        '
        Me.ImgLst1.ImageStream = CType(resources.GetObject("ImgLst1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgLst1.TransparentColor = System.Drawing.SystemColors.ButtonFace
        Me.ImgLst1.Images.SetKeyName(0, "Spades.png")
        Me.ImgLst1.Images.SetKeyName(1, "Diamonds.png")
        Me.ImgLst1.Images.SetKeyName(2, "Clubs.png")
        Me.ImgLst1.Images.SetKeyName(3, "Hearts.png")
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.LbCurrentDraw)
        Me.Panel1.Controls.Add(Me.LbWinRs)
        Me.Panel1.Controls.Add(Me.LbWinLabel)
        Me.Panel1.Controls.Add(Me.LbStardigitRs)
        Me.Panel1.Controls.Add(Me.LbStardigitLabel)
        Me.Panel1.Location = New System.Drawing.Point(1, 136)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(876, 26)
        Me.Panel1.TabIndex = 23
        '
        'LbCurrentDraw
        '
        Me.LbCurrentDraw.AutoSize = True
        Me.LbCurrentDraw.BackColor = System.Drawing.Color.Transparent
        Me.LbCurrentDraw.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbCurrentDraw.Location = New System.Drawing.Point(373, 4)
        Me.LbCurrentDraw.Name = "LbCurrentDraw"
        Me.LbCurrentDraw.Size = New System.Drawing.Size(103, 20)
        Me.LbCurrentDraw.TabIndex = 15
        Me.LbCurrentDraw.Text = "Current Draw"
        '
        'LbWinRs
        '
        Me.LbWinRs.BackColor = System.Drawing.Color.Transparent
        Me.LbWinRs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbWinRs.ForeColor = System.Drawing.Color.Red
        Me.LbWinRs.Location = New System.Drawing.Point(540, 2)
        Me.LbWinRs.Name = "LbWinRs"
        Me.LbWinRs.Size = New System.Drawing.Size(95, 20)
        Me.LbWinRs.TabIndex = 14
        '
        'LbWinLabel
        '
        Me.LbWinLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbWinLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbWinLabel.ForeColor = System.Drawing.Color.Red
        Me.LbWinLabel.Location = New System.Drawing.Point(488, 2)
        Me.LbWinLabel.Name = "LbWinLabel"
        Me.LbWinLabel.Size = New System.Drawing.Size(61, 22)
        Me.LbWinLabel.TabIndex = 13
        Me.LbWinLabel.Text = "WIN :"
        '
        'LbStardigitRs
        '
        Me.LbStardigitRs.BackColor = System.Drawing.Color.Transparent
        Me.LbStardigitRs.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.92857!)
        Me.LbStardigitRs.ForeColor = System.Drawing.Color.Red
        Me.LbStardigitRs.Location = New System.Drawing.Point(315, 2)
        Me.LbStardigitRs.Name = "LbStardigitRs"
        Me.LbStardigitRs.Size = New System.Drawing.Size(63, 20)
        Me.LbStardigitRs.TabIndex = 12
        Me.LbStardigitRs.Text = "Rs. 5"
        '
        'LbStardigitLabel
        '
        Me.LbStardigitLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbStardigitLabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.92857!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbStardigitLabel.ForeColor = System.Drawing.Color.Red
        Me.LbStardigitLabel.Location = New System.Drawing.Point(11, 2)
        Me.LbStardigitLabel.Name = "LbStardigitLabel"
        Me.LbStardigitLabel.Size = New System.Drawing.Size(96, 20)
        Me.LbStardigitLabel.TabIndex = 11
        Me.LbStardigitLabel.Text = "120Digit"
        '
        'BtnLogoDownload
        '
        Me.BtnLogoDownload.FlatAppearance.BorderSize = 0
        Me.BtnLogoDownload.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnLogoDownload.Image = CType(resources.GetObject("BtnLogoDownload.Image"), System.Drawing.Image)
        Me.BtnLogoDownload.Location = New System.Drawing.Point(403, 740)
        Me.BtnLogoDownload.Name = "BtnLogoDownload"
        Me.BtnLogoDownload.Size = New System.Drawing.Size(103, 22)
        Me.BtnLogoDownload.TabIndex = 22
        Me.BtnLogoDownload.UseVisualStyleBackColor = True
        Me.BtnLogoDownload.Visible = False
        '
        'PnlTSN
        '
        Me.PnlTSN.BackgroundImage = CType(resources.GetObject("PnlTSN.BackgroundImage"), System.Drawing.Image)
        Me.PnlTSN.Controls.Add(Me.LbEqual)
        Me.PnlTSN.Controls.Add(Me.LbTicket)
        Me.PnlTSN.Controls.Add(Me.LbX)
        Me.PnlTSN.Controls.Add(Me.Lb200)
        Me.PnlTSN.Controls.Add(Me.LbTSNLabel)
        Me.PnlTSN.Controls.Add(Me.TbTsnResult)
        Me.PnlTSN.Controls.Add(Me.TbTSN)
        Me.PnlTSN.Location = New System.Drawing.Point(515, 699)
        Me.PnlTSN.Name = "PnlTSN"
        Me.PnlTSN.Size = New System.Drawing.Size(491, 40)
        Me.PnlTSN.TabIndex = 20
        '
        'LbEqual
        '
        Me.LbEqual.AutoSize = True
        Me.LbEqual.BackColor = System.Drawing.Color.Transparent
        Me.LbEqual.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbEqual.Location = New System.Drawing.Point(339, 10)
        Me.LbEqual.Name = "LbEqual"
        Me.LbEqual.Size = New System.Drawing.Size(21, 24)
        Me.LbEqual.TabIndex = 6
        Me.LbEqual.Text = "="
        '
        'LbTicket
        '
        Me.LbTicket.BackColor = System.Drawing.Color.AntiqueWhite
        Me.LbTicket.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbTicket.Location = New System.Drawing.Point(271, 8)
        Me.LbTicket.Name = "LbTicket"
        Me.LbTicket.Size = New System.Drawing.Size(62, 22)
        Me.LbTicket.TabIndex = 5
        Me.LbTicket.Text = "0"
        Me.LbTicket.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbX
        '
        Me.LbX.AutoSize = True
        Me.LbX.BackColor = System.Drawing.Color.Transparent
        Me.LbX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbX.Location = New System.Drawing.Point(240, 9)
        Me.LbX.Name = "LbX"
        Me.LbX.Size = New System.Drawing.Size(24, 24)
        Me.LbX.TabIndex = 4
        Me.LbX.Text = "X"
        '
        'Lb200
        '
        Me.Lb200.AutoSize = True
        Me.Lb200.BackColor = System.Drawing.Color.Transparent
        Me.Lb200.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb200.Location = New System.Drawing.Point(192, 9)
        Me.Lb200.Name = "Lb200"
        Me.Lb200.Size = New System.Drawing.Size(49, 24)
        Me.Lb200.TabIndex = 3
        Me.Lb200.Text = "5.00"
        '
        'LbTSNLabel
        '
        Me.LbTSNLabel.AutoSize = True
        Me.LbTSNLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbTSNLabel.Location = New System.Drawing.Point(3, 14)
        Me.LbTSNLabel.Name = "LbTSNLabel"
        Me.LbTSNLabel.Size = New System.Drawing.Size(29, 13)
        Me.LbTSNLabel.TabIndex = 2
        Me.LbTSNLabel.Text = "TSN"
        '
        'TbTsnResult
        '
        Me.TbTsnResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTsnResult.Location = New System.Drawing.Point(362, 7)
        Me.TbTsnResult.Multiline = True
        Me.TbTsnResult.Name = "TbTsnResult"
        Me.TbTsnResult.Size = New System.Drawing.Size(120, 28)
        Me.TbTsnResult.TabIndex = 1
        Me.TbTsnResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTSN
        '
        Me.TbTSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTSN.Location = New System.Drawing.Point(48, 7)
        Me.TbTSN.Name = "TbTSN"
        Me.TbTSN.Size = New System.Drawing.Size(138, 29)
        Me.TbTSN.TabIndex = 0
        Me.TbTSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnExit
        '
        Me.BtnExit.FlatAppearance.BorderSize = 0
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnExit.Image = CType(resources.GetObject("BtnExit.Image"), System.Drawing.Image)
        Me.BtnExit.Location = New System.Drawing.Point(908, 100)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(88, 30)
        Me.BtnExit.TabIndex = 19
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnAnyDesk
        '
        Me.BtnAnyDesk.FlatAppearance.BorderSize = 0
        Me.BtnAnyDesk.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnAnyDesk.Image = CType(resources.GetObject("BtnAnyDesk.Image"), System.Drawing.Image)
        Me.BtnAnyDesk.Location = New System.Drawing.Point(775, 100)
        Me.BtnAnyDesk.Name = "BtnAnyDesk"
        Me.BtnAnyDesk.Size = New System.Drawing.Size(112, 30)
        Me.BtnAnyDesk.TabIndex = 18
        Me.BtnAnyDesk.UseVisualStyleBackColor = True
        '
        'BtnUpdateResult
        '
        Me.BtnUpdateResult.FlatAppearance.BorderSize = 0
        Me.BtnUpdateResult.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnUpdateResult.Image = CType(resources.GetObject("BtnUpdateResult.Image"), System.Drawing.Image)
        Me.BtnUpdateResult.Location = New System.Drawing.Point(648, 100)
        Me.BtnUpdateResult.Name = "BtnUpdateResult"
        Me.BtnUpdateResult.Size = New System.Drawing.Size(112, 30)
        Me.BtnUpdateResult.TabIndex = 17
        Me.BtnUpdateResult.UseVisualStyleBackColor = True
        '
        'BtnReport
        '
        Me.BtnReport.FlatAppearance.BorderSize = 0
        Me.BtnReport.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnReport.Image = CType(resources.GetObject("BtnReport.Image"), System.Drawing.Image)
        Me.BtnReport.Location = New System.Drawing.Point(521, 100)
        Me.BtnReport.Name = "BtnReport"
        Me.BtnReport.Size = New System.Drawing.Size(112, 30)
        Me.BtnReport.TabIndex = 16
        Me.BtnReport.UseVisualStyleBackColor = True
        '
        'BtnResult
        '
        Me.BtnResult.FlatAppearance.BorderSize = 0
        Me.BtnResult.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnResult.Image = CType(resources.GetObject("BtnResult.Image"), System.Drawing.Image)
        Me.BtnResult.Location = New System.Drawing.Point(394, 100)
        Me.BtnResult.Name = "BtnResult"
        Me.BtnResult.Size = New System.Drawing.Size(112, 30)
        Me.BtnResult.TabIndex = 15
        Me.BtnResult.UseVisualStyleBackColor = True
        '
        'BtnPrint
        '
        Me.BtnPrint.FlatAppearance.BorderSize = 0
        Me.BtnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnPrint.Image = CType(resources.GetObject("BtnPrint.Image"), System.Drawing.Image)
        Me.BtnPrint.Location = New System.Drawing.Point(267, 100)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(112, 30)
        Me.BtnPrint.TabIndex = 14
        Me.BtnPrint.UseVisualStyleBackColor = True
        '
        'BtnClear
        '
        Me.BtnClear.FlatAppearance.BorderSize = 0
        Me.BtnClear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnClear.Image = CType(resources.GetObject("BtnClear.Image"), System.Drawing.Image)
        Me.BtnClear.Location = New System.Drawing.Point(140, 100)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(112, 30)
        Me.BtnClear.TabIndex = 13
        Me.BtnClear.UseVisualStyleBackColor = True
        '
        'BtnBetDetails
        '
        Me.BtnBetDetails.FlatAppearance.BorderSize = 0
        Me.BtnBetDetails.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnBetDetails.Image = CType(resources.GetObject("BtnBetDetails.Image"), System.Drawing.Image)
        Me.BtnBetDetails.Location = New System.Drawing.Point(12, 100)
        Me.BtnBetDetails.Name = "BtnBetDetails"
        Me.BtnBetDetails.Size = New System.Drawing.Size(112, 30)
        Me.BtnBetDetails.TabIndex = 12
        Me.BtnBetDetails.UseVisualStyleBackColor = True
        '
        'PbLogo
        '
        Me.PbLogo.BackColor = System.Drawing.Color.Transparent
        Me.PbLogo.Location = New System.Drawing.Point(326, 0)
        Me.PbLogo.Name = "PbLogo"
        Me.PbLogo.Size = New System.Drawing.Size(297, 96)
        Me.PbLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PbLogo.TabIndex = 0
        Me.PbLogo.TabStop = False
        '
        'ImgLst2
        '
        Me.ImgLst2.ImageStream = CType(resources.GetObject("ImgLst2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgLst2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImgLst2.Images.SetKeyName(0, "Spades.png")
        Me.ImgLst2.Images.SetKeyName(1, "Diamonds.png")
        Me.ImgLst2.Images.SetKeyName(2, "Clubs.png")
        Me.ImgLst2.Images.SetKeyName(3, "Hearts.png")
        '
        'PnlGamesList
        '
        Me.PnlGamesList.BackColor = System.Drawing.Color.Transparent
        Me.PnlGamesList.Controls.Add(Me.BtnStart_Dice)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_Pick3)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_120Digits)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_120Cards)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_2Digit)
        Me.PnlGamesList.Location = New System.Drawing.Point(0, 703)
        Me.PnlGamesList.Name = "PnlGamesList"
        Me.PnlGamesList.Size = New System.Drawing.Size(445, 58)
        Me.PnlGamesList.TabIndex = 308
        '
        'BtnStart_Dice
        '
        Me.BtnStart_Dice.FlatAppearance.BorderSize = 0
        Me.BtnStart_Dice.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_Dice.Image = CType(resources.GetObject("BtnStart_Dice.Image"), System.Drawing.Image)
        Me.BtnStart_Dice.Location = New System.Drawing.Point(4, 27)
        Me.BtnStart_Dice.Name = "BtnStart_Dice"
        Me.BtnStart_Dice.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_Dice.TabIndex = 312
        Me.BtnStart_Dice.UseVisualStyleBackColor = True
        Me.BtnStart_Dice.Visible = False
        '
        'BtnStart_Pick3
        '
        Me.BtnStart_Pick3.FlatAppearance.BorderSize = 0
        Me.BtnStart_Pick3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_Pick3.Image = CType(resources.GetObject("BtnStart_Pick3.Image"), System.Drawing.Image)
        Me.BtnStart_Pick3.Location = New System.Drawing.Point(330, 1)
        Me.BtnStart_Pick3.Name = "BtnStart_Pick3"
        Me.BtnStart_Pick3.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_Pick3.TabIndex = 311
        Me.BtnStart_Pick3.UseVisualStyleBackColor = True
        Me.BtnStart_Pick3.Visible = False
        '
        'BtnStart_120Digits
        '
        Me.BtnStart_120Digits.FlatAppearance.BorderSize = 0
        Me.BtnStart_120Digits.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_120Digits.Image = CType(resources.GetObject("BtnStart_120Digits.Image"), System.Drawing.Image)
        Me.BtnStart_120Digits.Location = New System.Drawing.Point(222, 1)
        Me.BtnStart_120Digits.Name = "BtnStart_120Digits"
        Me.BtnStart_120Digits.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_120Digits.TabIndex = 310
        Me.BtnStart_120Digits.UseVisualStyleBackColor = True
        Me.BtnStart_120Digits.Visible = False
        '
        'BtnStart_120Cards
        '
        Me.BtnStart_120Cards.FlatAppearance.BorderSize = 0
        Me.BtnStart_120Cards.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_120Cards.Image = CType(resources.GetObject("BtnStart_120Cards.Image"), System.Drawing.Image)
        Me.BtnStart_120Cards.Location = New System.Drawing.Point(113, 1)
        Me.BtnStart_120Cards.Name = "BtnStart_120Cards"
        Me.BtnStart_120Cards.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_120Cards.TabIndex = 309
        Me.BtnStart_120Cards.UseVisualStyleBackColor = True
        Me.BtnStart_120Cards.Visible = False
        '
        'BtnStart_2Digit
        '
        Me.BtnStart_2Digit.FlatAppearance.BorderSize = 0
        Me.BtnStart_2Digit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_2Digit.Image = CType(resources.GetObject("BtnStart_2Digit.Image"), System.Drawing.Image)
        Me.BtnStart_2Digit.Location = New System.Drawing.Point(4, 1)
        Me.BtnStart_2Digit.Name = "BtnStart_2Digit"
        Me.BtnStart_2Digit.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_2Digit.TabIndex = 308
        Me.BtnStart_2Digit.UseVisualStyleBackColor = True
        '
        'PnlGame
        '
        Me.PnlGame.BackColor = System.Drawing.Color.Blue
        Me.PnlGame.Controls.Add(Me.BtnLPAll)
        Me.PnlGame.Controls.Add(Me.TbQtyAll)
        Me.PnlGame.Controls.Add(Me.BtnLP4)
        Me.PnlGame.Controls.Add(Me.BtnLP3)
        Me.PnlGame.Controls.Add(Me.BtnLP2)
        Me.PnlGame.Controls.Add(Me.BtnLP1)
        Me.PnlGame.Controls.Add(Me.Label1)
        Me.PnlGame.Controls.Add(Me.TbQty91011)
        Me.PnlGame.Controls.Add(Me.TbQty678)
        Me.PnlGame.Controls.Add(Me.TbQty345)
        Me.PnlGame.Controls.Add(Me.TbQty012)
        Me.PnlGame.Controls.Add(Me.CbType0911)
        Me.PnlGame.Controls.Add(Me.CbType0608)
        Me.PnlGame.Controls.Add(Me.CbType0305)
        Me.PnlGame.Controls.Add(Me.Lb11)
        Me.PnlGame.Controls.Add(Me.Lb10)
        Me.PnlGame.Controls.Add(Me.Lb9)
        Me.PnlGame.Controls.Add(Me.Tb10)
        Me.PnlGame.Controls.Add(Me.Tb09)
        Me.PnlGame.Controls.Add(Me.Tb11)
        Me.PnlGame.Controls.Add(Me.CbType0002)
        Me.PnlGame.Controls.Add(Me.Lb0)
        Me.PnlGame.Controls.Add(Me.Lb8)
        Me.PnlGame.Controls.Add(Me.Lb7)
        Me.PnlGame.Controls.Add(Me.Lb6)
        Me.PnlGame.Controls.Add(Me.Tb07)
        Me.PnlGame.Controls.Add(Me.Tb06)
        Me.PnlGame.Controls.Add(Me.Tb08)
        Me.PnlGame.Controls.Add(Me.Lb5)
        Me.PnlGame.Controls.Add(Me.Lb4)
        Me.PnlGame.Controls.Add(Me.Lb3)
        Me.PnlGame.Controls.Add(Me.Lb2)
        Me.PnlGame.Controls.Add(Me.Lb1)
        Me.PnlGame.Controls.Add(Me.Tb01)
        Me.PnlGame.Controls.Add(Me.Tb00)
        Me.PnlGame.Controls.Add(Me.Tb05)
        Me.PnlGame.Controls.Add(Me.Tb02)
        Me.PnlGame.Controls.Add(Me.Tb03)
        Me.PnlGame.Controls.Add(Me.Tb04)
        Me.PnlGame.ForeColor = System.Drawing.Color.White
        Me.PnlGame.Location = New System.Drawing.Point(0, 162)
        Me.PnlGame.Name = "PnlGame"
        Me.PnlGame.Size = New System.Drawing.Size(877, 537)
        Me.PnlGame.TabIndex = 309
        '
        'BtnLPAll
        '
        Me.BtnLPAll.BackColor = System.Drawing.Color.LawnGreen
        Me.BtnLPAll.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnLPAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.BtnLPAll.ForeColor = System.Drawing.Color.White
        Me.BtnLPAll.Location = New System.Drawing.Point(648, 432)
        Me.BtnLPAll.Name = "BtnLPAll"
        Me.BtnLPAll.Size = New System.Drawing.Size(64, 64)
        Me.BtnLPAll.TabIndex = 389
        Me.BtnLPAll.Tag = "9,11,All"
        Me.BtnLPAll.Text = "LP"
        Me.BtnLPAll.UseVisualStyleBackColor = False
        '
        'TbQtyAll
        '
        Me.TbQtyAll.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbQtyAll.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold)
        Me.TbQtyAll.Location = New System.Drawing.Point(572, 432)
        Me.TbQtyAll.MaxLength = 3
        Me.TbQtyAll.Multiline = True
        Me.TbQtyAll.Name = "TbQtyAll"
        Me.TbQtyAll.Size = New System.Drawing.Size(64, 64)
        Me.TbQtyAll.TabIndex = 388
        Me.TbQtyAll.Tag = "9,11,All"
        Me.TbQtyAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbQtyAll.Visible = False
        '
        'BtnLP4
        '
        Me.BtnLP4.BackColor = System.Drawing.Color.Gold
        Me.BtnLP4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnLP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.BtnLP4.ForeColor = System.Drawing.Color.White
        Me.BtnLP4.Location = New System.Drawing.Point(648, 345)
        Me.BtnLP4.Name = "BtnLP4"
        Me.BtnLP4.Size = New System.Drawing.Size(64, 64)
        Me.BtnLP4.TabIndex = 386
        Me.BtnLP4.Tag = "9,11,4"
        Me.BtnLP4.Text = "LP"
        Me.BtnLP4.UseVisualStyleBackColor = False
        '
        'BtnLP3
        '
        Me.BtnLP3.BackColor = System.Drawing.Color.Gold
        Me.BtnLP3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnLP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.BtnLP3.ForeColor = System.Drawing.Color.White
        Me.BtnLP3.Location = New System.Drawing.Point(648, 250)
        Me.BtnLP3.Name = "BtnLP3"
        Me.BtnLP3.Size = New System.Drawing.Size(64, 64)
        Me.BtnLP3.TabIndex = 385
        Me.BtnLP3.Tag = "6,8,3"
        Me.BtnLP3.Text = "LP"
        Me.BtnLP3.UseVisualStyleBackColor = False
        '
        'BtnLP2
        '
        Me.BtnLP2.BackColor = System.Drawing.Color.Gold
        Me.BtnLP2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnLP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.BtnLP2.ForeColor = System.Drawing.Color.White
        Me.BtnLP2.Location = New System.Drawing.Point(648, 159)
        Me.BtnLP2.Name = "BtnLP2"
        Me.BtnLP2.Size = New System.Drawing.Size(64, 64)
        Me.BtnLP2.TabIndex = 384
        Me.BtnLP2.Tag = "3,5,2"
        Me.BtnLP2.Text = "LP"
        Me.BtnLP2.UseVisualStyleBackColor = False
        '
        'BtnLP1
        '
        Me.BtnLP1.BackColor = System.Drawing.Color.Gold
        Me.BtnLP1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnLP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.BtnLP1.ForeColor = System.Drawing.Color.White
        Me.BtnLP1.Location = New System.Drawing.Point(646, 68)
        Me.BtnLP1.Name = "BtnLP1"
        Me.BtnLP1.Size = New System.Drawing.Size(64, 64)
        Me.BtnLP1.TabIndex = 383
        Me.BtnLP1.Tag = "0,2,1"
        Me.BtnLP1.Text = "LP"
        Me.BtnLP1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.ImageKey = "(none)"
        Me.Label1.Location = New System.Drawing.Point(572, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 33)
        Me.Label1.TabIndex = 381
        Me.Label1.Text = "Qty"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbQty91011
        '
        Me.TbQty91011.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbQty91011.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold)
        Me.TbQty91011.Location = New System.Drawing.Point(572, 345)
        Me.TbQty91011.MaxLength = 3
        Me.TbQty91011.Multiline = True
        Me.TbQty91011.Name = "TbQty91011"
        Me.TbQty91011.Size = New System.Drawing.Size(64, 64)
        Me.TbQty91011.TabIndex = 377
        Me.TbQty91011.Tag = "9,11,4"
        Me.TbQty91011.Text = "1"
        Me.TbQty91011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbQty678
        '
        Me.TbQty678.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbQty678.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold)
        Me.TbQty678.Location = New System.Drawing.Point(572, 250)
        Me.TbQty678.MaxLength = 3
        Me.TbQty678.Multiline = True
        Me.TbQty678.Name = "TbQty678"
        Me.TbQty678.Size = New System.Drawing.Size(64, 64)
        Me.TbQty678.TabIndex = 376
        Me.TbQty678.Tag = "6,8,3"
        Me.TbQty678.Text = "1"
        Me.TbQty678.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbQty345
        '
        Me.TbQty345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbQty345.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold)
        Me.TbQty345.Location = New System.Drawing.Point(572, 159)
        Me.TbQty345.MaxLength = 3
        Me.TbQty345.Multiline = True
        Me.TbQty345.Name = "TbQty345"
        Me.TbQty345.Size = New System.Drawing.Size(64, 64)
        Me.TbQty345.TabIndex = 375
        Me.TbQty345.Tag = "3,5,2"
        Me.TbQty345.Text = "1"
        Me.TbQty345.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbQty012
        '
        Me.TbQty012.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbQty012.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold)
        Me.TbQty012.Location = New System.Drawing.Point(572, 68)
        Me.TbQty012.MaxLength = 3
        Me.TbQty012.Multiline = True
        Me.TbQty012.Name = "TbQty012"
        Me.TbQty012.Size = New System.Drawing.Size(64, 64)
        Me.TbQty012.TabIndex = 374
        Me.TbQty012.Tag = "0,2,1"
        Me.TbQty012.Text = "1"
        Me.TbQty012.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CbType0911
        '
        Me.CbType0911.BackColor = System.Drawing.Color.Gold
        Me.CbType0911.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbType0911.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CbType0911.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.85714!, System.Drawing.FontStyle.Bold)
        Me.CbType0911.FormattingEnabled = True
        Me.CbType0911.ItemHeight = 55
        Me.CbType0911.Items.AddRange(New Object() {"ST", "BX", "FP", "BP"})
        Me.CbType0911.Location = New System.Drawing.Point(112, 346)
        Me.CbType0911.Name = "CbType0911"
        Me.CbType0911.Size = New System.Drawing.Size(103, 63)
        Me.CbType0911.TabIndex = 373
        '
        'CbType0608
        '
        Me.CbType0608.BackColor = System.Drawing.Color.Gold
        Me.CbType0608.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbType0608.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CbType0608.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.85714!, System.Drawing.FontStyle.Bold)
        Me.CbType0608.FormattingEnabled = True
        Me.CbType0608.ItemHeight = 55
        Me.CbType0608.Items.AddRange(New Object() {"ST", "BX", "FP", "BP"})
        Me.CbType0608.Location = New System.Drawing.Point(112, 251)
        Me.CbType0608.Name = "CbType0608"
        Me.CbType0608.Size = New System.Drawing.Size(103, 63)
        Me.CbType0608.TabIndex = 372
        '
        'CbType0305
        '
        Me.CbType0305.BackColor = System.Drawing.Color.Gold
        Me.CbType0305.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbType0305.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CbType0305.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.85714!, System.Drawing.FontStyle.Bold)
        Me.CbType0305.FormattingEnabled = True
        Me.CbType0305.ItemHeight = 55
        Me.CbType0305.Items.AddRange(New Object() {"ST", "BX", "FP", "BP"})
        Me.CbType0305.Location = New System.Drawing.Point(112, 159)
        Me.CbType0305.Name = "CbType0305"
        Me.CbType0305.Size = New System.Drawing.Size(103, 63)
        Me.CbType0305.TabIndex = 371
        '
        'Lb11
        '
        Me.Lb11.BackColor = System.Drawing.Color.Transparent
        Me.Lb11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb11.ForeColor = System.Drawing.Color.White
        Me.Lb11.ImageKey = "(none)"
        Me.Lb11.Location = New System.Drawing.Point(426, 328)
        Me.Lb11.Name = "Lb11"
        Me.Lb11.Size = New System.Drawing.Size(64, 15)
        Me.Lb11.TabIndex = 370
        Me.Lb11.Text = "12"
        Me.Lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb11.Visible = False
        '
        'Lb10
        '
        Me.Lb10.BackColor = System.Drawing.Color.Transparent
        Me.Lb10.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb10.ForeColor = System.Drawing.Color.White
        Me.Lb10.ImageKey = "(none)"
        Me.Lb10.Location = New System.Drawing.Point(337, 328)
        Me.Lb10.Name = "Lb10"
        Me.Lb10.Size = New System.Drawing.Size(64, 15)
        Me.Lb10.TabIndex = 369
        Me.Lb10.Text = "11"
    End Sub

End Class
