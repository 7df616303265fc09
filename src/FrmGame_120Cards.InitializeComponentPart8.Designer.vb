Partial Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_120Cards))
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
        Me.TbResult30.MaxLength = 2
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
        Me.TbResult25.MaxLength = 2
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
        Me.TbResult20.MaxLength = 2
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
        Me.TbResult15.MaxLength = 2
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
        Me.TbResult10.MaxLength = 2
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
        Me.TbResult5.MaxLength = 2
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
        Me.TbResult29.MaxLength = 2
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
        Me.TbResult24.MaxLength = 2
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
        Me.TbResult19.MaxLength = 2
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
        Me.TbResult14.MaxLength = 2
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
        Me.TbResult9.MaxLength = 2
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
        Me.TbResult4.MaxLength = 2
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
        Me.TbResult28.MaxLength = 2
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
        Me.TbResult23.MaxLength = 2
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
        Me.TbResult18.MaxLength = 2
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
        Me.TbResult13.MaxLength = 2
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
        Me.TbResult8.MaxLength = 2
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
        Me.TbResult3.MaxLength = 2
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
        Me.TbResult27.MaxLength = 2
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
        Me.TbResult22.MaxLength = 2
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
        Me.TbResult17.MaxLength = 2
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
        Me.TbResult12.MaxLength = 2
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
        Me.TbResult7.MaxLength = 2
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
        Me.TbResult2.MaxLength = 2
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
        Me.TbResult26.MaxLength = 2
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
        Me.TbResult21.MaxLength = 2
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
        Me.TbResult16.MaxLength = 2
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
        Me.TbResult11.MaxLength = 2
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
        Me.TbResult6.MaxLength = 2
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
    End Sub
End Class
