Partial Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.LbThirdResult_74.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_74.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_74.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_74.Location = New System.Drawing.Point(246, 1225)
        Me.LbThirdResult_74.Name = "LbThirdResult_74"
        Me.LbThirdResult_74.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_74.TabIndex = 504
        Me.LbThirdResult_74.Text = "0"
        Me.LbThirdResult_74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_74.Visible = False
        '
        'LbThirdResult_70
        '
        Me.LbThirdResult_70.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_70.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_70.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_70.Location = New System.Drawing.Point(312, 1139)
        Me.LbThirdResult_70.Name = "LbThirdResult_70"
        Me.LbThirdResult_70.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_70.TabIndex = 482
        Me.LbThirdResult_70.Text = "0"
        Me.LbThirdResult_70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_70.Visible = False
        '
        'LbFourthResult_72
        '
        Me.LbFourthResult_72.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_72.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_72.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_72.Location = New System.Drawing.Point(78, 1225)
        Me.LbFourthResult_72.Name = "LbFourthResult_72"
        Me.LbFourthResult_72.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_72.TabIndex = 456
        Me.LbFourthResult_72.Text = "0"
        Me.LbFourthResult_72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_72.Visible = False
        '
        'LbFourthResult_63
        '
        Me.LbFourthResult_63.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_63.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_63.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_63.Location = New System.Drawing.Point(144, 1051)
        Me.LbFourthResult_63.Name = "LbFourthResult_63"
        Me.LbFourthResult_63.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_63.TabIndex = 436
        Me.LbFourthResult_63.Text = "0"
        Me.LbFourthResult_63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_63.Visible = False
        '
        'LbThirdResult_72
        '
        Me.LbThirdResult_72.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_72.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_72.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_72.Location = New System.Drawing.Point(114, 1225)
        Me.LbThirdResult_72.Name = "LbThirdResult_72"
        Me.LbThirdResult_72.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_72.TabIndex = 405
        Me.LbThirdResult_72.Text = "0"
        Me.LbThirdResult_72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_72.Visible = False
        '
        'LbThirdResult_68
        '
        Me.LbThirdResult_68.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_68.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_68.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_68.Location = New System.Drawing.Point(180, 1139)
        Me.LbThirdResult_68.Name = "LbThirdResult_68"
        Me.LbThirdResult_68.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_68.TabIndex = 361
        Me.LbThirdResult_68.Text = "0"
        Me.LbThirdResult_68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_68.Visible = False
        '
        'LbFourthResult_71
        '
        Me.LbFourthResult_71.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_71.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_71.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_71.Location = New System.Drawing.Point(11, 1225)
        Me.LbFourthResult_71.Name = "LbFourthResult_71"
        Me.LbFourthResult_71.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_71.TabIndex = 356
        Me.LbFourthResult_71.Text = "0"
        Me.LbFourthResult_71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_71.Visible = False
        '
        'LbFourthResult_55
        '
        Me.LbFourthResult_55.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_55.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_55.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_55.Location = New System.Drawing.Point(276, 880)
        Me.LbFourthResult_55.Name = "LbFourthResult_55"
        Me.LbFourthResult_55.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_55.TabIndex = 555
        Me.LbFourthResult_55.Text = "0"
        Me.LbFourthResult_55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_55.Visible = False
        '
        'LbThirdResult_71
        '
        Me.LbThirdResult_71.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_71.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_71.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_71.Location = New System.Drawing.Point(47, 1225)
        Me.LbThirdResult_71.Name = "LbThirdResult_71"
        Me.LbThirdResult_71.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_71.TabIndex = 320
        Me.LbThirdResult_71.Text = "0"
        Me.LbThirdResult_71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_71.Visible = False
        '
        'LbFourthResult_69
        '
        Me.LbFourthResult_69.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_69.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_69.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_69.Location = New System.Drawing.Point(210, 1139)
        Me.LbFourthResult_69.Name = "LbFourthResult_69"
        Me.LbFourthResult_69.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_69.TabIndex = 583
        Me.LbFourthResult_69.Text = "0"
        Me.LbFourthResult_69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_69.Visible = False
        '
        'LbThirdResult_65
        '
        Me.LbThirdResult_65.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_65.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_65.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_65.Location = New System.Drawing.Point(312, 1051)
        Me.LbThirdResult_65.Name = "LbThirdResult_65"
        Me.LbThirdResult_65.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_65.TabIndex = 487
        Me.LbThirdResult_65.Text = "0"
        Me.LbThirdResult_65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_65.Visible = False
        '
        'LbThirdResult_69
        '
        Me.LbThirdResult_69.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_69.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_69.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_69.Location = New System.Drawing.Point(246, 1139)
        Me.LbThirdResult_69.Name = "LbThirdResult_69"
        Me.LbThirdResult_69.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_69.TabIndex = 513
        Me.LbThirdResult_69.Text = "0"
        Me.LbThirdResult_69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_69.Visible = False
        '
        'LbFourthResult_58
        '
        Me.LbFourthResult_58.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_58.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_58.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_58.Location = New System.Drawing.Point(144, 966)
        Me.LbFourthResult_58.Name = "LbFourthResult_58"
        Me.LbFourthResult_58.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_58.TabIndex = 439
        Me.LbFourthResult_58.Text = "0"
        Me.LbFourthResult_58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_58.Visible = False
        '
        'LbFourthResult_67
        '
        Me.LbFourthResult_67.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_67.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_67.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_67.Location = New System.Drawing.Point(78, 1139)
        Me.LbFourthResult_67.Name = "LbFourthResult_67"
        Me.LbFourthResult_67.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_67.TabIndex = 450
        Me.LbFourthResult_67.Text = "0"
        Me.LbFourthResult_67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_67.Visible = False
        '
        'LbThirdResult_67
        '
        Me.LbThirdResult_67.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_67.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_67.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_67.Location = New System.Drawing.Point(114, 1139)
        Me.LbThirdResult_67.Name = "LbThirdResult_67"
        Me.LbThirdResult_67.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_67.TabIndex = 402
        Me.LbThirdResult_67.Text = "0"
        Me.LbThirdResult_67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_67.Visible = False
        '
        'LbThirdResult_63
        '
        Me.LbThirdResult_63.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_63.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_63.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_63.Location = New System.Drawing.Point(180, 1051)
        Me.LbThirdResult_63.Name = "LbThirdResult_63"
        Me.LbThirdResult_63.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_63.TabIndex = 374
        Me.LbThirdResult_63.Text = "0"
        Me.LbThirdResult_63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_63.Visible = False
        '
        'LbFourthResult_66
        '
        Me.LbFourthResult_66.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_66.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_66.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_66.Location = New System.Drawing.Point(11, 1139)
        Me.LbFourthResult_66.Name = "LbFourthResult_66"
        Me.LbFourthResult_66.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_66.TabIndex = 346
        Me.LbFourthResult_66.Text = "0"
        Me.LbFourthResult_66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_66.Visible = False
        '
        'LbFourthResult_64
        '
        Me.LbFourthResult_64.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_64.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_64.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_64.Location = New System.Drawing.Point(210, 1051)
        Me.LbFourthResult_64.Name = "LbFourthResult_64"
        Me.LbFourthResult_64.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_64.TabIndex = 573
        Me.LbFourthResult_64.Text = "0"
        Me.LbFourthResult_64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_64.Visible = False
        '
        'LbThirdResult_66
        '
        Me.LbThirdResult_66.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_66.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_66.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_66.Location = New System.Drawing.Point(47, 1139)
        Me.LbThirdResult_66.Name = "LbThirdResult_66"
        Me.LbThirdResult_66.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_66.TabIndex = 325
        Me.LbThirdResult_66.Text = "0"
        Me.LbThirdResult_66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_66.Visible = False
        '
        'LbFourthResult_50
        '
        Me.LbFourthResult_50.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_50.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_50.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_50.Location = New System.Drawing.Point(276, 793)
        Me.LbFourthResult_50.Name = "LbFourthResult_50"
        Me.LbFourthResult_50.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_50.TabIndex = 552
        Me.LbFourthResult_50.Text = "0"
        Me.LbFourthResult_50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_50.Visible = False
        '
        'LbThirdResult_64
        '
        Me.LbThirdResult_64.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_64.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_64.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_64.Location = New System.Drawing.Point(246, 1051)
        Me.LbThirdResult_64.Name = "LbThirdResult_64"
        Me.LbThirdResult_64.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_64.TabIndex = 507
        Me.LbThirdResult_64.Text = "0"
        Me.LbThirdResult_64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_64.Visible = False
        '
        'LbThirdResult_60
        '
        Me.LbThirdResult_60.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_60.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_60.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_60.Location = New System.Drawing.Point(312, 966)
        Me.LbThirdResult_60.Name = "LbThirdResult_60"
        Me.LbThirdResult_60.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_60.TabIndex = 496
        Me.LbThirdResult_60.Text = "0"
        Me.LbThirdResult_60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_60.Visible = False
        '
        'LbFourthResult_62
        '
        Me.LbFourthResult_62.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_62.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_62.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_62.Location = New System.Drawing.Point(78, 1051)
        Me.LbFourthResult_62.Name = "LbFourthResult_62"
        Me.LbFourthResult_62.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_62.TabIndex = 452
        Me.LbFourthResult_62.Text = "0"
        Me.LbFourthResult_62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_62.Visible = False
        '
        'LbFourthResult_53
        '
        Me.LbFourthResult_53.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_53.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_53.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_53.Location = New System.Drawing.Point(144, 880)
        Me.LbFourthResult_53.Name = "LbFourthResult_53"
        Me.LbFourthResult_53.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_53.TabIndex = 423
        Me.LbFourthResult_53.Text = "0"
        Me.LbFourthResult_53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_53.Visible = False
        '
        'LbThirdResult_62
        '
        Me.LbThirdResult_62.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_62.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_62.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_62.Location = New System.Drawing.Point(114, 1051)
        Me.LbThirdResult_62.Name = "LbThirdResult_62"
        Me.LbThirdResult_62.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_62.TabIndex = 410
        Me.LbThirdResult_62.Text = "0"
        Me.LbThirdResult_62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_62.Visible = False
        '
        'LbThirdResult_58
        '
        Me.LbThirdResult_58.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_58.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_58.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_58.Location = New System.Drawing.Point(180, 966)
        Me.LbThirdResult_58.Name = "LbThirdResult_58"
        Me.LbThirdResult_58.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_58.TabIndex = 359
        Me.LbThirdResult_58.Text = "0"
        Me.LbThirdResult_58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_58.Visible = False
        '
        'LbFourthResult_61
        '
        Me.LbFourthResult_61.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_61.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_61.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_61.Location = New System.Drawing.Point(11, 1051)
        Me.LbFourthResult_61.Name = "LbFourthResult_61"
        Me.LbFourthResult_61.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_61.TabIndex = 350
        Me.LbFourthResult_61.Text = "0"
        Me.LbFourthResult_61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_61.Visible = False
        '
        'LbFourthResult_45
        '
        Me.LbFourthResult_45.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_45.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_45.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_45.Location = New System.Drawing.Point(276, 708)
        Me.LbFourthResult_45.Name = "LbFourthResult_45"
        Me.LbFourthResult_45.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_45.TabIndex = 560
        Me.LbFourthResult_45.Text = "0"
        Me.LbFourthResult_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_45.Visible = False
        '
        'LbThirdResult_61
        '
        Me.LbThirdResult_61.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_61.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_61.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_61.Location = New System.Drawing.Point(47, 1051)
        Me.LbThirdResult_61.Name = "LbThirdResult_61"
        Me.LbThirdResult_61.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_61.TabIndex = 326
        Me.LbThirdResult_61.Text = "0"
        Me.LbThirdResult_61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_61.Visible = False
        '
        'LbFourthResult_59
        '
        Me.LbFourthResult_59.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_59.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_59.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_59.Location = New System.Drawing.Point(210, 966)
        Me.LbFourthResult_59.Name = "LbFourthResult_59"
        Me.LbFourthResult_59.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_59.TabIndex = 587
        Me.LbFourthResult_59.Text = "0"
        Me.LbFourthResult_59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_59.Visible = False
        '
        'LbThirdResult_55
        '
        Me.LbThirdResult_55.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_55.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_55.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_55.Location = New System.Drawing.Point(312, 880)
        Me.LbThirdResult_55.Name = "LbThirdResult_55"
        Me.LbThirdResult_55.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_55.TabIndex = 502
        Me.LbThirdResult_55.Text = "0"
        Me.LbThirdResult_55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_55.Visible = False
        '
        'LbThirdResult_59
        '
        Me.LbThirdResult_59.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_59.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_59.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_59.Location = New System.Drawing.Point(246, 966)
        Me.LbThirdResult_59.Name = "LbThirdResult_59"
        Me.LbThirdResult_59.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_59.TabIndex = 505
        Me.LbThirdResult_59.Text = "0"
        Me.LbThirdResult_59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_59.Visible = False
        '
        'LbFourthResult_48
        '
        Me.LbFourthResult_48.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_48.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_48.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_48.Location = New System.Drawing.Point(144, 793)
        Me.LbFourthResult_48.Name = "LbFourthResult_48"
        Me.LbFourthResult_48.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_48.TabIndex = 422
        Me.LbFourthResult_48.Text = "0"
        Me.LbFourthResult_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_48.Visible = False
        '
        'LbFourthResult_57
        '
        Me.LbFourthResult_57.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_57.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_57.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_57.Location = New System.Drawing.Point(78, 966)
        Me.LbFourthResult_57.Name = "LbFourthResult_57"
        Me.LbFourthResult_57.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_57.TabIndex = 469
        Me.LbFourthResult_57.Text = "0"
        Me.LbFourthResult_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_57.Visible = False
        '
        'LbThirdResult_57
        '
        Me.LbThirdResult_57.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_57.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_57.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_57.Location = New System.Drawing.Point(114, 966)
        Me.LbThirdResult_57.Name = "LbThirdResult_57"
        Me.LbThirdResult_57.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_57.TabIndex = 408
        Me.LbThirdResult_57.Text = "0"
        Me.LbThirdResult_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_57.Visible = False
        '
        'LbThirdResult_53
        '
        Me.LbThirdResult_53.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_53.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_53.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_53.Location = New System.Drawing.Point(180, 880)
        Me.LbThirdResult_53.Name = "LbThirdResult_53"
        Me.LbThirdResult_53.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_53.TabIndex = 378
        Me.LbThirdResult_53.Text = "0"
        Me.LbThirdResult_53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_53.Visible = False
        '
        'LbFourthResult_56
        '
        Me.LbFourthResult_56.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_56.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_56.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_56.Location = New System.Drawing.Point(11, 966)
        Me.LbFourthResult_56.Name = "LbFourthResult_56"
        Me.LbFourthResult_56.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_56.TabIndex = 336
        Me.LbFourthResult_56.Text = "0"
        Me.LbFourthResult_56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_56.Visible = False
        '
        'LbFourthResult_40
        '
        Me.LbFourthResult_40.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_40.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_40.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_40.Location = New System.Drawing.Point(276, 622)
        Me.LbFourthResult_40.Name = "LbFourthResult_40"
        Me.LbFourthResult_40.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_40.TabIndex = 535
        Me.LbFourthResult_40.Text = "0"
        Me.LbFourthResult_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_40.Visible = False
        '
        'LbThirdResult_56
        '
        Me.LbThirdResult_56.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_56.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_56.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_56.Location = New System.Drawing.Point(47, 966)
        Me.LbThirdResult_56.Name = "LbThirdResult_56"
        Me.LbThirdResult_56.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_56.TabIndex = 323
        Me.LbThirdResult_56.Text = "0"
        Me.LbThirdResult_56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_56.Visible = False
        '
        'LbFourthResult_54
        '
        Me.LbFourthResult_54.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_54.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_54.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_54.Location = New System.Drawing.Point(210, 880)
        Me.LbFourthResult_54.Name = "LbFourthResult_54"
        Me.LbFourthResult_54.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_54.TabIndex = 584
        Me.LbFourthResult_54.Text = "0"
        Me.LbFourthResult_54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_54.Visible = False
        '
        'Label83LbThirdResult_50
        '
        Me.Label83LbThirdResult_50.BackColor = System.Drawing.Color.Transparent
        Me.Label83LbThirdResult_50.ForeColor = System.Drawing.Color.White
        Me.Label83LbThirdResult_50.Image = My.Resources.Resources.third_result
        Me.Label83LbThirdResult_50.Location = New System.Drawing.Point(312, 793)
        Me.Label83LbThirdResult_50.Name = "LbThirdResult_50"
        Me.Label83LbThirdResult_50.Size = New System.Drawing.Size(20, 20)
        Me.Label83LbThirdResult_50.TabIndex = 489
        Me.Label83LbThirdResult_50.Text = "0"
        Me.Label83LbThirdResult_50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label83LbThirdResult_50.Visible = False
        '
        'LbThirdResult_54
        '
        Me.LbThirdResult_54.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_54.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_54.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_54.Location = New System.Drawing.Point(246, 880)
        Me.LbThirdResult_54.Name = "LbThirdResult_54"
        Me.LbThirdResult_54.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_54.TabIndex = 508
        Me.LbThirdResult_54.Text = "0"
        Me.LbThirdResult_54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_54.Visible = False
        '
        'LbFourthResult_43
        '
        Me.LbFourthResult_43.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_43.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_43.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_43.Location = New System.Drawing.Point(144, 708)
        Me.LbFourthResult_43.Name = "LbFourthResult_43"
        Me.LbFourthResult_43.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_43.TabIndex = 418
        Me.LbFourthResult_43.Text = "0"
        Me.LbFourthResult_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_43.Visible = False
        '
        'LbFourthResult_52
        '
        Me.LbFourthResult_52.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_52.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_52.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_52.Location = New System.Drawing.Point(78, 880)
        Me.LbFourthResult_52.Name = "LbFourthResult_52"
        Me.LbFourthResult_52.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_52.TabIndex = 460
        Me.LbFourthResult_52.Text = "0"
        Me.LbFourthResult_52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_52.Visible = False
        '
        'LbThirdResult_48
        '
        Me.LbThirdResult_48.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_48.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_48.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_48.Location = New System.Drawing.Point(180, 793)
        Me.LbThirdResult_48.Name = "LbThirdResult_48"
        Me.LbThirdResult_48.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_48.TabIndex = 372
        Me.LbThirdResult_48.Text = "0"
        Me.LbThirdResult_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_48.Visible = False
        '
        'LbThirdResult_52
        '
        Me.LbThirdResult_52.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_52.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_52.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_52.Location = New System.Drawing.Point(114, 880)
        Me.LbThirdResult_52.Name = "LbThirdResult_52"
        Me.LbThirdResult_52.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_52.TabIndex = 403
        Me.LbThirdResult_52.Text = "0"
        Me.LbThirdResult_52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_52.Visible = False
        '
        'LbFourthResult_51
        '
        Me.LbFourthResult_51.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_51.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_51.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_51.Location = New System.Drawing.Point(11, 880)
        Me.LbFourthResult_51.Name = "LbFourthResult_51"
        Me.LbFourthResult_51.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_51.TabIndex = 332
        Me.LbFourthResult_51.Text = "0"
        Me.LbFourthResult_51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_51.Visible = False
        '
        'LbThirdResult_45
        '
        Me.LbThirdResult_45.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_45.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_45.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_45.Location = New System.Drawing.Point(312, 708)
        Me.LbThirdResult_45.Name = "LbThirdResult_45"
        Me.LbThirdResult_45.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_45.TabIndex = 500
        Me.LbThirdResult_45.Text = "0"
        Me.LbThirdResult_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_45.Visible = False
        '
        'LbThirdResult_51
        '
        Me.LbThirdResult_51.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_51.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_51.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_51.Location = New System.Drawing.Point(47, 880)
        Me.LbThirdResult_51.Name = "LbThirdResult_51"
        Me.LbThirdResult_51.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_51.TabIndex = 329
        Me.LbThirdResult_51.Text = "0"
        Me.LbThirdResult_51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_51.Visible = False
        '
        'LbFourthResult_49
        '
        Me.LbFourthResult_49.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_49.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_49.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_49.Location = New System.Drawing.Point(210, 793)
        Me.LbFourthResult_49.Name = "LbFourthResult_49"
        Me.LbFourthResult_49.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_49.TabIndex = 578
        Me.LbFourthResult_49.Text = "0"
        Me.LbFourthResult_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_49.Visible = False
        '
        'LbThirdResult_49
        '
        Me.LbThirdResult_49.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_49.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_49.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_49.Location = New System.Drawing.Point(246, 793)
        Me.LbThirdResult_49.Name = "LbThirdResult_49"
        Me.LbThirdResult_49.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_49.TabIndex = 506
        Me.LbThirdResult_49.Text = "0"
        Me.LbThirdResult_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_49.Visible = False
        '
        'LbThirdResult_43
        '
        Me.LbThirdResult_43.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_43.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_43.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_43.Location = New System.Drawing.Point(180, 708)
        Me.LbThirdResult_43.Name = "LbThirdResult_43"
        Me.LbThirdResult_43.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_43.TabIndex = 368
        Me.LbThirdResult_43.Text = "0"
        Me.LbThirdResult_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_43.Visible = False
        '
        'LbFourthResult_47
        '
        Me.LbFourthResult_47.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_47.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_47.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_47.Location = New System.Drawing.Point(78, 793)
        Me.LbFourthResult_47.Name = "LbFourthResult_47"
        Me.LbFourthResult_47.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_47.TabIndex = 472
        Me.LbFourthResult_47.Text = "0"
        Me.LbFourthResult_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_47.Visible = False
        '
        'LbThirdResult_47
        '
        Me.LbThirdResult_47.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_47.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_47.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_47.Location = New System.Drawing.Point(114, 793)
        Me.LbThirdResult_47.Name = "LbThirdResult_47"
        Me.LbThirdResult_47.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_47.TabIndex = 391
        Me.LbThirdResult_47.Text = "0"
        Me.LbThirdResult_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_47.Visible = False
        '
        'LbFourthResult_38
        '
        Me.LbFourthResult_38.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_38.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_38.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_38.Location = New System.Drawing.Point(144, 622)
        Me.LbFourthResult_38.Name = "LbFourthResult_38"
        Me.LbFourthResult_38.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_38.TabIndex = 433
        Me.LbFourthResult_38.Text = "0"
        Me.LbFourthResult_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_38.Visible = False
        '
        'LbFourthResult_46
        '
        Me.LbFourthResult_46.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_46.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_46.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_46.Location = New System.Drawing.Point(11, 793)
        Me.LbFourthResult_46.Name = "LbFourthResult_46"
        Me.LbFourthResult_46.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_46.TabIndex = 335
        Me.LbFourthResult_46.Text = "0"
        Me.LbFourthResult_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_46.Visible = False
        '
        'LbFourthResult_44
        '
        Me.LbFourthResult_44.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_44.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_44.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_44.Location = New System.Drawing.Point(210, 708)
        Me.LbFourthResult_44.Name = "LbFourthResult_44"
        Me.LbFourthResult_44.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_44.TabIndex = 571
        Me.LbFourthResult_44.Text = "0"
        Me.LbFourthResult_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_44.Visible = False
        '
        'LbThirdResult_46
        '
        Me.LbThirdResult_46.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_46.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_46.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_46.Location = New System.Drawing.Point(47, 793)
        Me.LbThirdResult_46.Name = "LbThirdResult_46"
        Me.LbThirdResult_46.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_46.TabIndex = 328
        Me.LbThirdResult_46.Text = "0"
        Me.LbThirdResult_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_46.Visible = False
        '
        'LbThirdResult_44
        '
        Me.LbThirdResult_44.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_44.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_44.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_44.Location = New System.Drawing.Point(246, 708)
        Me.LbThirdResult_44.Name = "LbThirdResult_44"
        Me.LbThirdResult_44.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_44.TabIndex = 511
        Me.LbThirdResult_44.Text = "0"
        Me.LbThirdResult_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_44.Visible = False
        '
        'LbThirdResult_40
        '
        Me.LbThirdResult_40.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_40.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_40.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_40.Location = New System.Drawing.Point(312, 622)
        Me.LbThirdResult_40.Name = "LbThirdResult_40"
        Me.LbThirdResult_40.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_40.TabIndex = 479
        Me.LbThirdResult_40.Text = "0"
        Me.LbThirdResult_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_40.Visible = False
        '
        'LbFourthResult_42
        '
        Me.LbFourthResult_42.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_42.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_42.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_42.Location = New System.Drawing.Point(78, 708)
        Me.LbFourthResult_42.Name = "LbFourthResult_42"
        Me.LbFourthResult_42.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_42.TabIndex = 465
        Me.LbFourthResult_42.Text = "0"
        Me.LbFourthResult_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_42.Visible = False
        '
        'LbThirdResult_42
        '
        Me.LbThirdResult_42.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_42.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_42.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_42.Location = New System.Drawing.Point(114, 708)
        Me.LbThirdResult_42.Name = "LbThirdResult_42"
        Me.LbThirdResult_42.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_42.TabIndex = 406
        Me.LbThirdResult_42.Text = "0"
        Me.LbThirdResult_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_42.Visible = False
        '
        'LbThirdResult_38
        '
        Me.LbThirdResult_38.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_38.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_38.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_38.Location = New System.Drawing.Point(180, 622)
        Me.LbThirdResult_38.Name = "LbThirdResult_38"
        Me.LbThirdResult_38.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_38.TabIndex = 364
        Me.LbThirdResult_38.Text = "0"
        Me.LbThirdResult_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_38.Visible = False
        '
        'LbFourthResult_41
        '
        Me.LbFourthResult_41.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_41.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_41.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_41.Location = New System.Drawing.Point(11, 708)
        Me.LbFourthResult_41.Name = "LbFourthResult_41"
        Me.LbFourthResult_41.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_41.TabIndex = 340
        Me.LbFourthResult_41.Text = "0"
        Me.LbFourthResult_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_41.Visible = False
        '
        'LbThirdResult_41
        '
        Me.LbThirdResult_41.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_41.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_41.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_41.Location = New System.Drawing.Point(47, 708)
        Me.LbThirdResult_41.Name = "LbThirdResult_41"
        Me.LbThirdResult_41.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_41.TabIndex = 324
        Me.LbThirdResult_41.Text = "0"
        Me.LbThirdResult_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_41.Visible = False
        '
        'LbFourthResult_39
        '
        Me.LbFourthResult_39.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_39.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_39.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_39.Location = New System.Drawing.Point(210, 622)
        Me.LbFourthResult_39.Name = "LbFourthResult_39"
        Me.LbFourthResult_39.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_39.TabIndex = 572
        Me.LbFourthResult_39.Text = "0"
        Me.LbFourthResult_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_39.Visible = False
        '
        'LbThirdResult_39
        '
        Me.LbThirdResult_39.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_39.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_39.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_39.Location = New System.Drawing.Point(246, 622)
        Me.LbThirdResult_39.Name = "LbThirdResult_39"
        Me.LbThirdResult_39.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_39.TabIndex = 512
        Me.LbThirdResult_39.Text = "0"
        Me.LbThirdResult_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_39.Visible = False
        '
        'LbFourthResult_37
        '
        Me.LbFourthResult_37.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_37.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_37.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_37.Location = New System.Drawing.Point(78, 622)
        Me.LbFourthResult_37.Name = "LbFourthResult_37"
        Me.LbFourthResult_37.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_37.TabIndex = 464
        Me.LbFourthResult_37.Text = "0"
        Me.LbFourthResult_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_37.Visible = False
        '
        'LbThirdResult_37
        '
        Me.LbThirdResult_37.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_37.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_37.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_37.Location = New System.Drawing.Point(114, 622)
        Me.LbThirdResult_37.Name = "LbThirdResult_37"
        Me.LbThirdResult_37.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_37.TabIndex = 416
        Me.LbThirdResult_37.Text = "0"
        Me.LbThirdResult_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_37.Visible = False
        '
        'LbFourthResult_36
        '
        Me.LbFourthResult_36.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_36.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_36.Image = My.Resources.Resources.fourth_result
        Me.LbFourthResult_36.Location = New System.Drawing.Point(11, 622)
        Me.LbFourthResult_36.Name = "LbFourthResult_36"
        Me.LbFourthResult_36.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_36.TabIndex = 331
        Me.LbFourthResult_36.Text = "0"
        Me.LbFourthResult_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_36.Visible = False
        '
        'LbThirdResult_36
        '
        Me.LbThirdResult_36.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_36.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_36.Image = My.Resources.Resources.third_result
        Me.LbThirdResult_36.Location = New System.Drawing.Point(47, 622)
        Me.LbThirdResult_36.Name = "LbThirdResult_36"
        Me.LbThirdResult_36.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_36.TabIndex = 301
        Me.LbThirdResult_36.Text = "0"
        Me.LbThirdResult_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_36.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Image = My.Resources.Resources.third_result
        Me.Label1.Location = New System.Drawing.Point(312, 2085)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 20)
        Me.Label1.TabIndex = 298
        Me.Label1.Text = "0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Image = My.Resources.Resources.third_result
        Me.Label2.Location = New System.Drawing.Point(312, 2170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 20)
        Me.Label2.TabIndex = 298
        Me.Label2.Text = "0"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'FrmGame_2Digit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.PnlGamesList)
        Me.Controls.Add(Me.Lbresulttm)
        Me.Controls.Add(Me.TbLP)
        Me.Controls.Add(Me.BtnLP)
        Me.Controls.Add(Me.Lb9)
        Me.Controls.Add(Me.PnlResultPanelContainer)
        Me.Controls.Add(Me.Lb9099)
        Me.Controls.Add(Me.LbE9)
        Me.Controls.Add(Me.Lb99)
        Me.Controls.Add(Me.Lb98)
        Me.Controls.Add(Me.Lb97)
        Me.Controls.Add(Me.Lb96)
        Me.Controls.Add(Me.Lb95)
        Me.Controls.Add(Me.Lb94)
        Me.Controls.Add(Me.Lb93)
        Me.Controls.Add(Me.Lb92)
        Me.Controls.Add(Me.Lb91)
        Me.Controls.Add(Me.Lb90)
        Me.Controls.Add(Me.Tb9099)
        Me.Controls.Add(Me.TbE9)
        Me.Controls.Add(Me.Tb99)
        Me.Controls.Add(Me.Tb98)
        Me.Controls.Add(Me.Tb97)
        Me.Controls.Add(Me.Tb96)
        Me.Controls.Add(Me.Tb95)
        Me.Controls.Add(Me.Tb94)
        Me.Controls.Add(Me.Tb93)
        Me.Controls.Add(Me.Tb92)
        Me.Controls.Add(Me.Tb91)
        Me.Controls.Add(Me.Tb90)
        Me.Controls.Add(Me.Lb8)
        Me.Controls.Add(Me.Lb8089)
        Me.Controls.Add(Me.LbE8)
        Me.Controls.Add(Me.Lb89)
        Me.Controls.Add(Me.Lb88)
        Me.Controls.Add(Me.Lb87)
        Me.Controls.Add(Me.Lb86)
        Me.Controls.Add(Me.Lb85)
        Me.Controls.Add(Me.Lb84)
        Me.Controls.Add(Me.Lb83)
        Me.Controls.Add(Me.Lb82)
        Me.Controls.Add(Me.Lb81)
        Me.Controls.Add(Me.Lb80)
        Me.Controls.Add(Me.Tb8089)
        Me.Controls.Add(Me.TbE8)
        Me.Controls.Add(Me.Tb89)
        Me.Controls.Add(Me.Tb88)
        Me.Controls.Add(Me.Tb87)
        Me.Controls.Add(Me.Tb86)
        Me.Controls.Add(Me.Tb85)
        Me.Controls.Add(Me.Tb84)
        Me.Controls.Add(Me.Tb83)
        Me.Controls.Add(Me.Tb82)
        Me.Controls.Add(Me.Tb81)
        Me.Controls.Add(Me.Tb80)
        Me.Controls.Add(Me.Lb7)
    End Sub

End Class
