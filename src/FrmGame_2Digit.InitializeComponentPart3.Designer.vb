Partial Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Tb30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb4
        '
        Me.Lb4.AutoSize = True
        Me.Lb4.BackColor = System.Drawing.Color.Transparent
        Me.Lb4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb4.Location = New System.Drawing.Point(7, 400)
        Me.Lb4.Name = "Lb4"
        Me.Lb4.Size = New System.Drawing.Size(20, 24)
        Me.Lb4.TabIndex = 148
        Me.Lb4.Text = "4"
        '
        'Lb4049
        '
        Me.Lb4049.AutoSize = True
        Me.Lb4049.BackColor = System.Drawing.Color.Transparent
        Me.Lb4049.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb4049.Location = New System.Drawing.Point(577, 375)
        Me.Lb4049.Name = "Lb4049"
        Me.Lb4049.Size = New System.Drawing.Size(56, 24)
        Me.Lb4049.TabIndex = 147
        Me.Lb4049.Text = "40-49"
        '
        'LbE4
        '
        Me.LbE4.AutoSize = True
        Me.LbE4.BackColor = System.Drawing.Color.Transparent
        Me.LbE4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbE4.Location = New System.Drawing.Point(537, 375)
        Me.LbE4.Name = "LbE4"
        Me.LbE4.Size = New System.Drawing.Size(33, 24)
        Me.LbE4.TabIndex = 146
        Me.LbE4.Text = "E4"
        '
        'Lb49
        '
        Me.Lb49.AutoSize = True
        Me.Lb49.BackColor = System.Drawing.Color.Transparent
        Me.Lb49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb49.Location = New System.Drawing.Point(487, 375)
        Me.Lb49.Name = "Lb49"
        Me.Lb49.Size = New System.Drawing.Size(30, 24)
        Me.Lb49.TabIndex = 145
        Me.Lb49.Text = "49"
        '
        'Lb48
        '
        Me.Lb48.AutoSize = True
        Me.Lb48.BackColor = System.Drawing.Color.Transparent
        Me.Lb48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb48.Location = New System.Drawing.Point(437, 375)
        Me.Lb48.Name = "Lb48"
        Me.Lb48.Size = New System.Drawing.Size(30, 24)
        Me.Lb48.TabIndex = 144
        Me.Lb48.Text = "48"
        '
        'Lb47
        '
        Me.Lb47.AutoSize = True
        Me.Lb47.BackColor = System.Drawing.Color.Transparent
        Me.Lb47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb47.Location = New System.Drawing.Point(388, 375)
        Me.Lb47.Name = "Lb47"
        Me.Lb47.Size = New System.Drawing.Size(30, 24)
        Me.Lb47.TabIndex = 143
        Me.Lb47.Text = "47"
        '
        'Lb46
        '
        Me.Lb46.AutoSize = True
        Me.Lb46.BackColor = System.Drawing.Color.Transparent
        Me.Lb46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb46.Location = New System.Drawing.Point(338, 375)
        Me.Lb46.Name = "Lb46"
        Me.Lb46.Size = New System.Drawing.Size(30, 24)
        Me.Lb46.TabIndex = 142
        Me.Lb46.Text = "46"
        '
        'Lb45
        '
        Me.Lb45.AutoSize = True
        Me.Lb45.BackColor = System.Drawing.Color.Transparent
        Me.Lb45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb45.Location = New System.Drawing.Point(288, 375)
        Me.Lb45.Name = "Lb45"
        Me.Lb45.Size = New System.Drawing.Size(30, 24)
        Me.Lb45.TabIndex = 141
        Me.Lb45.Text = "45"
        '
        'Lb44
        '
        Me.Lb44.AutoSize = True
        Me.Lb44.BackColor = System.Drawing.Color.Transparent
        Me.Lb44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb44.Location = New System.Drawing.Point(238, 375)
        Me.Lb44.Name = "Lb44"
        Me.Lb44.Size = New System.Drawing.Size(30, 24)
        Me.Lb44.TabIndex = 140
        Me.Lb44.Text = "44"
        '
        'Lb43
        '
        Me.Lb43.AutoSize = True
        Me.Lb43.BackColor = System.Drawing.Color.Transparent
        Me.Lb43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb43.Location = New System.Drawing.Point(187, 375)
        Me.Lb43.Name = "Lb43"
        Me.Lb43.Size = New System.Drawing.Size(30, 24)
        Me.Lb43.TabIndex = 139
        Me.Lb43.Text = "43"
        '
        'Lb42
        '
        Me.Lb42.AutoSize = True
        Me.Lb42.BackColor = System.Drawing.Color.Transparent
        Me.Lb42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb42.Location = New System.Drawing.Point(138, 375)
        Me.Lb42.Name = "Lb42"
        Me.Lb42.Size = New System.Drawing.Size(30, 24)
        Me.Lb42.TabIndex = 138
        Me.Lb42.Text = "42"
        '
        'Lb41
        '
        Me.Lb41.AutoSize = True
        Me.Lb41.BackColor = System.Drawing.Color.Transparent
        Me.Lb41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb41.Location = New System.Drawing.Point(88, 375)
        Me.Lb41.Name = "Lb41"
        Me.Lb41.Size = New System.Drawing.Size(30, 24)
        Me.Lb41.TabIndex = 137
        Me.Lb41.Text = "41"
        '
        'Lb40
        '
        Me.Lb40.AutoSize = True
        Me.Lb40.BackColor = System.Drawing.Color.Transparent
        Me.Lb40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb40.Location = New System.Drawing.Point(37, 375)
        Me.Lb40.Name = "Lb40"
        Me.Lb40.Size = New System.Drawing.Size(30, 24)
        Me.Lb40.TabIndex = 136
        Me.Lb40.Text = "40"
        '
        'Tb4049
        '
        Me.Tb4049.BackColor = System.Drawing.Color.Cyan
        Me.Tb4049.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb4049.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb4049.Location = New System.Drawing.Point(579, 396)
        Me.Tb4049.MaxLength = 2
        Me.Tb4049.Name = "Tb4049"
        Me.Tb4049.Size = New System.Drawing.Size(44, 34)
        Me.Tb4049.TabIndex = 62
        Me.Tb4049.Tag = "4049"
        Me.Tb4049.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbE4
        '
        Me.TbE4.BackColor = System.Drawing.Color.Pink
        Me.TbE4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbE4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbE4.Location = New System.Drawing.Point(529, 396)
        Me.TbE4.MaxLength = 2
        Me.TbE4.Name = "TbE4"
        Me.TbE4.Size = New System.Drawing.Size(44, 34)
        Me.TbE4.TabIndex = 61
        Me.TbE4.Tag = "4"
        Me.TbE4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb49
        '
        Me.Tb49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb49.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb49.Location = New System.Drawing.Point(479, 396)
        Me.Tb49.MaxLength = 2
        Me.Tb49.Name = "Tb49"
        Me.Tb49.Size = New System.Drawing.Size(44, 34)
        Me.Tb49.TabIndex = 60
        Me.Tb49.Tag = "49"
        Me.Tb49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb48
        '
        Me.Tb48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb48.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb48.Location = New System.Drawing.Point(429, 396)
        Me.Tb48.MaxLength = 2
        Me.Tb48.Name = "Tb48"
        Me.Tb48.Size = New System.Drawing.Size(44, 34)
        Me.Tb48.TabIndex = 59
        Me.Tb48.Tag = "48"
        Me.Tb48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb47
        '
        Me.Tb47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb47.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb47.Location = New System.Drawing.Point(379, 396)
        Me.Tb47.MaxLength = 2
        Me.Tb47.Name = "Tb47"
        Me.Tb47.Size = New System.Drawing.Size(44, 34)
        Me.Tb47.TabIndex = 58
        Me.Tb47.Tag = "47"
        Me.Tb47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb46
        '
        Me.Tb46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb46.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb46.Location = New System.Drawing.Point(329, 396)
        Me.Tb46.MaxLength = 2
        Me.Tb46.Name = "Tb46"
        Me.Tb46.Size = New System.Drawing.Size(44, 34)
        Me.Tb46.TabIndex = 57
        Me.Tb46.Tag = "46"
        Me.Tb46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb45
        '
        Me.Tb45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb45.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb45.Location = New System.Drawing.Point(279, 396)
        Me.Tb45.MaxLength = 2
        Me.Tb45.Name = "Tb45"
        Me.Tb45.Size = New System.Drawing.Size(44, 34)
        Me.Tb45.TabIndex = 56
        Me.Tb45.Tag = "45"
        Me.Tb45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb44
        '
        Me.Tb44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb44.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb44.Location = New System.Drawing.Point(229, 396)
        Me.Tb44.MaxLength = 2
        Me.Tb44.Name = "Tb44"
        Me.Tb44.Size = New System.Drawing.Size(44, 34)
        Me.Tb44.TabIndex = 55
        Me.Tb44.Tag = "44"
        Me.Tb44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb43
        '
        Me.Tb43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb43.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb43.Location = New System.Drawing.Point(179, 396)
        Me.Tb43.MaxLength = 2
        Me.Tb43.Name = "Tb43"
        Me.Tb43.Size = New System.Drawing.Size(44, 34)
        Me.Tb43.TabIndex = 54
        Me.Tb43.Tag = "43"
        Me.Tb43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb42
        '
        Me.Tb42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb42.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb42.Location = New System.Drawing.Point(129, 396)
        Me.Tb42.MaxLength = 2
        Me.Tb42.Name = "Tb42"
        Me.Tb42.Size = New System.Drawing.Size(44, 34)
        Me.Tb42.TabIndex = 53
        Me.Tb42.Tag = "42"
        Me.Tb42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb41
        '
        Me.Tb41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb41.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb41.Location = New System.Drawing.Point(79, 396)
        Me.Tb41.MaxLength = 2
        Me.Tb41.Name = "Tb41"
        Me.Tb41.Size = New System.Drawing.Size(44, 34)
        Me.Tb41.TabIndex = 52
        Me.Tb41.Tag = "41"
        Me.Tb41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb40
        '
        Me.Tb40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb40.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb40.Location = New System.Drawing.Point(29, 396)
        Me.Tb40.MaxLength = 2
        Me.Tb40.Name = "Tb40"
        Me.Tb40.Size = New System.Drawing.Size(44, 34)
        Me.Tb40.TabIndex = 51
        Me.Tb40.Tag = "40"
        Me.Tb40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb5
        '
        Me.Lb5.AutoSize = True
        Me.Lb5.BackColor = System.Drawing.Color.Transparent
        Me.Lb5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb5.Location = New System.Drawing.Point(7, 453)
        Me.Lb5.Name = "Lb5"
        Me.Lb5.Size = New System.Drawing.Size(20, 24)
        Me.Lb5.TabIndex = 173
        Me.Lb5.Text = "5"
        '
        'Lb5059
        '
        Me.Lb5059.AutoSize = True
        Me.Lb5059.BackColor = System.Drawing.Color.Transparent
        Me.Lb5059.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb5059.Location = New System.Drawing.Point(577, 428)
        Me.Lb5059.Name = "Lb5059"
        Me.Lb5059.Size = New System.Drawing.Size(56, 24)
        Me.Lb5059.TabIndex = 172
        Me.Lb5059.Text = "50-59"
        '
        'LbE5
        '
        Me.LbE5.AutoSize = True
        Me.LbE5.BackColor = System.Drawing.Color.Transparent
        Me.LbE5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbE5.Location = New System.Drawing.Point(537, 428)
        Me.LbE5.Name = "LbE5"
        Me.LbE5.Size = New System.Drawing.Size(33, 24)
        Me.LbE5.TabIndex = 171
        Me.LbE5.Text = "E5"
        '
        'Lb59
        '
        Me.Lb59.AutoSize = True
        Me.Lb59.BackColor = System.Drawing.Color.Transparent
        Me.Lb59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb59.Location = New System.Drawing.Point(487, 428)
        Me.Lb59.Name = "Lb59"
        Me.Lb59.Size = New System.Drawing.Size(30, 24)
        Me.Lb59.TabIndex = 170
        Me.Lb59.Text = "59"
        '
        'Lb58
        '
        Me.Lb58.AutoSize = True
        Me.Lb58.BackColor = System.Drawing.Color.Transparent
        Me.Lb58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb58.Location = New System.Drawing.Point(437, 428)
        Me.Lb58.Name = "Lb58"
        Me.Lb58.Size = New System.Drawing.Size(30, 24)
        Me.Lb58.TabIndex = 169
        Me.Lb58.Text = "58"
        '
        'Lb57
        '
        Me.Lb57.AutoSize = True
        Me.Lb57.BackColor = System.Drawing.Color.Transparent
        Me.Lb57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb57.Location = New System.Drawing.Point(388, 428)
        Me.Lb57.Name = "Lb57"
        Me.Lb57.Size = New System.Drawing.Size(30, 24)
        Me.Lb57.TabIndex = 168
        Me.Lb57.Text = "57"
        '
        'Lb56
        '
        Me.Lb56.AutoSize = True
        Me.Lb56.BackColor = System.Drawing.Color.Transparent
        Me.Lb56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb56.Location = New System.Drawing.Point(338, 428)
        Me.Lb56.Name = "Lb56"
        Me.Lb56.Size = New System.Drawing.Size(30, 24)
        Me.Lb56.TabIndex = 167
        Me.Lb56.Text = "56"
        '
        'Lb55
        '
        Me.Lb55.AutoSize = True
        Me.Lb55.BackColor = System.Drawing.Color.Transparent
        Me.Lb55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb55.Location = New System.Drawing.Point(288, 428)
        Me.Lb55.Name = "Lb55"
        Me.Lb55.Size = New System.Drawing.Size(30, 24)
        Me.Lb55.TabIndex = 166
        Me.Lb55.Text = "55"
        '
        'Lb54
        '
        Me.Lb54.AutoSize = True
        Me.Lb54.BackColor = System.Drawing.Color.Transparent
        Me.Lb54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb54.Location = New System.Drawing.Point(238, 428)
        Me.Lb54.Name = "Lb54"
        Me.Lb54.Size = New System.Drawing.Size(30, 24)
        Me.Lb54.TabIndex = 165
        Me.Lb54.Text = "54"
        '
        'Lb53
        '
        Me.Lb53.AutoSize = True
        Me.Lb53.BackColor = System.Drawing.Color.Transparent
        Me.Lb53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb53.Location = New System.Drawing.Point(187, 428)
        Me.Lb53.Name = "Lb53"
        Me.Lb53.Size = New System.Drawing.Size(30, 24)
        Me.Lb53.TabIndex = 164
        Me.Lb53.Text = "53"
        '
        'Lb52
        '
        Me.Lb52.AutoSize = True
        Me.Lb52.BackColor = System.Drawing.Color.Transparent
        Me.Lb52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb52.Location = New System.Drawing.Point(138, 428)
        Me.Lb52.Name = "Lb52"
        Me.Lb52.Size = New System.Drawing.Size(30, 24)
        Me.Lb52.TabIndex = 163
        Me.Lb52.Text = "52"
        '
        'Lb51
        '
        Me.Lb51.AutoSize = True
        Me.Lb51.BackColor = System.Drawing.Color.Transparent
        Me.Lb51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb51.Location = New System.Drawing.Point(88, 428)
        Me.Lb51.Name = "Lb51"
        Me.Lb51.Size = New System.Drawing.Size(30, 24)
        Me.Lb51.TabIndex = 162
        Me.Lb51.Text = "51"
        '
        'Lb50
        '
        Me.Lb50.AutoSize = True
        Me.Lb50.BackColor = System.Drawing.Color.Transparent
        Me.Lb50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb50.Location = New System.Drawing.Point(37, 428)
        Me.Lb50.Name = "Lb50"
        Me.Lb50.Size = New System.Drawing.Size(30, 24)
        Me.Lb50.TabIndex = 161
        Me.Lb50.Text = "50"
        '
        'Tb5059
        '
        Me.Tb5059.BackColor = System.Drawing.Color.Cyan
        Me.Tb5059.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb5059.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb5059.Location = New System.Drawing.Point(579, 449)
        Me.Tb5059.MaxLength = 2
        Me.Tb5059.Name = "Tb5059"
        Me.Tb5059.Size = New System.Drawing.Size(44, 34)
        Me.Tb5059.TabIndex = 74
        Me.Tb5059.Tag = "5059"
        Me.Tb5059.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbE5
        '
        Me.TbE5.BackColor = System.Drawing.Color.Pink
        Me.TbE5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbE5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbE5.Location = New System.Drawing.Point(529, 449)
        Me.TbE5.MaxLength = 2
        Me.TbE5.Name = "TbE5"
        Me.TbE5.Size = New System.Drawing.Size(44, 34)
        Me.TbE5.TabIndex = 73
        Me.TbE5.Tag = "5"
        Me.TbE5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb59
        '
        Me.Tb59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb59.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb59.Location = New System.Drawing.Point(479, 449)
        Me.Tb59.MaxLength = 2
        Me.Tb59.Name = "Tb59"
        Me.Tb59.Size = New System.Drawing.Size(44, 34)
        Me.Tb59.TabIndex = 72
        Me.Tb59.Tag = "59"
        Me.Tb59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb58
        '
        Me.Tb58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb58.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb58.Location = New System.Drawing.Point(429, 449)
        Me.Tb58.MaxLength = 2
        Me.Tb58.Name = "Tb58"
        Me.Tb58.Size = New System.Drawing.Size(44, 34)
        Me.Tb58.TabIndex = 71
        Me.Tb58.Tag = "58"
        Me.Tb58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb57
        '
        Me.Tb57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb57.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb57.Location = New System.Drawing.Point(379, 449)
        Me.Tb57.MaxLength = 2
        Me.Tb57.Name = "Tb57"
        Me.Tb57.Size = New System.Drawing.Size(44, 34)
        Me.Tb57.TabIndex = 70
        Me.Tb57.Tag = "57"
        Me.Tb57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb56
        '
        Me.Tb56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb56.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb56.Location = New System.Drawing.Point(329, 449)
        Me.Tb56.MaxLength = 2
        Me.Tb56.Name = "Tb56"
        Me.Tb56.Size = New System.Drawing.Size(44, 34)
        Me.Tb56.TabIndex = 69
        Me.Tb56.Tag = "56"
        Me.Tb56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb55
        '
        Me.Tb55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb55.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb55.Location = New System.Drawing.Point(279, 449)
        Me.Tb55.MaxLength = 2
        Me.Tb55.Name = "Tb55"
        Me.Tb55.Size = New System.Drawing.Size(44, 34)
        Me.Tb55.TabIndex = 68
        Me.Tb55.Tag = "55"
        Me.Tb55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb54
        '
        Me.Tb54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb54.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb54.Location = New System.Drawing.Point(229, 449)
        Me.Tb54.MaxLength = 2
        Me.Tb54.Name = "Tb54"
        Me.Tb54.Size = New System.Drawing.Size(44, 34)
        Me.Tb54.TabIndex = 67
        Me.Tb54.Tag = "54"
        Me.Tb54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb53
        '
        Me.Tb53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb53.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb53.Location = New System.Drawing.Point(179, 449)
        Me.Tb53.MaxLength = 2
        Me.Tb53.Name = "Tb53"
        Me.Tb53.Size = New System.Drawing.Size(44, 34)
        Me.Tb53.TabIndex = 66
        Me.Tb53.Tag = "53"
        Me.Tb53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb52
        '
        Me.Tb52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb52.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb52.Location = New System.Drawing.Point(129, 449)
        Me.Tb52.MaxLength = 2
        Me.Tb52.Name = "Tb52"
        Me.Tb52.Size = New System.Drawing.Size(44, 34)
        Me.Tb52.TabIndex = 65
        Me.Tb52.Tag = "52"
        Me.Tb52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb51
        '
        Me.Tb51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb51.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb51.Location = New System.Drawing.Point(79, 449)
        Me.Tb51.MaxLength = 2
        Me.Tb51.Name = "Tb51"
        Me.Tb51.Size = New System.Drawing.Size(44, 34)
        Me.Tb51.TabIndex = 64
        Me.Tb51.Tag = "51"
        Me.Tb51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb50
        '
        Me.Tb50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb50.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb50.Location = New System.Drawing.Point(29, 449)
        Me.Tb50.MaxLength = 2
        Me.Tb50.Name = "Tb50"
        Me.Tb50.Size = New System.Drawing.Size(44, 34)
        Me.Tb50.TabIndex = 63
        Me.Tb50.Tag = "50"
        Me.Tb50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb6
        '
        Me.Lb6.AutoSize = True
        Me.Lb6.BackColor = System.Drawing.Color.Transparent
        Me.Lb6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb6.Location = New System.Drawing.Point(7, 506)
        Me.Lb6.Name = "Lb6"
        Me.Lb6.Size = New System.Drawing.Size(20, 24)
        Me.Lb6.TabIndex = 198
        Me.Lb6.Text = "6"
        '
        'Lb6069
        '
        Me.Lb6069.AutoSize = True
        Me.Lb6069.BackColor = System.Drawing.Color.Transparent
        Me.Lb6069.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb6069.Location = New System.Drawing.Point(577, 481)
        Me.Lb6069.Name = "Lb6069"
        Me.Lb6069.Size = New System.Drawing.Size(56, 24)
        Me.Lb6069.TabIndex = 197
        Me.Lb6069.Text = "60-69"
        '
        'LbE6
        '
        Me.LbE6.AutoSize = True
        Me.LbE6.BackColor = System.Drawing.Color.Transparent
        Me.LbE6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbE6.Location = New System.Drawing.Point(537, 481)
        Me.LbE6.Name = "LbE6"
        Me.LbE6.Size = New System.Drawing.Size(33, 24)
        Me.LbE6.TabIndex = 196
        Me.LbE6.Text = "E6"
        '
        'Lb69
        '
        Me.Lb69.AutoSize = True
        Me.Lb69.BackColor = System.Drawing.Color.Transparent
        Me.Lb69.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb69.Location = New System.Drawing.Point(487, 481)
        Me.Lb69.Name = "Lb69"
        Me.Lb69.Size = New System.Drawing.Size(30, 24)
        Me.Lb69.TabIndex = 195
        Me.Lb69.Text = "69"
        '
        'Lb68
        '
        Me.Lb68.AutoSize = True
        Me.Lb68.BackColor = System.Drawing.Color.Transparent
        Me.Lb68.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb68.Location = New System.Drawing.Point(437, 481)
        Me.Lb68.Name = "Lb68"
        Me.Lb68.Size = New System.Drawing.Size(30, 24)
        Me.Lb68.TabIndex = 194
        Me.Lb68.Text = "68"
        '
        'Lb67
        '
        Me.Lb67.AutoSize = True
        Me.Lb67.BackColor = System.Drawing.Color.Transparent
        Me.Lb67.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb67.Location = New System.Drawing.Point(388, 481)
        Me.Lb67.Name = "Lb67"
        Me.Lb67.Size = New System.Drawing.Size(30, 24)
        Me.Lb67.TabIndex = 193
        Me.Lb67.Text = "67"
        '
        'Lb66
        '
        Me.Lb66.AutoSize = True
        Me.Lb66.BackColor = System.Drawing.Color.Transparent
        Me.Lb66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb66.Location = New System.Drawing.Point(338, 481)
        Me.Lb66.Name = "Lb66"
        Me.Lb66.Size = New System.Drawing.Size(30, 24)
        Me.Lb66.TabIndex = 192
        Me.Lb66.Text = "66"
        '
        'Lb65
        '
        Me.Lb65.AutoSize = True
        Me.Lb65.BackColor = System.Drawing.Color.Transparent
        Me.Lb65.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb65.Location = New System.Drawing.Point(288, 481)
        Me.Lb65.Name = "Lb65"
        Me.Lb65.Size = New System.Drawing.Size(30, 24)
        Me.Lb65.TabIndex = 191
        Me.Lb65.Text = "65"
        '
        'Lb64
        '
        Me.Lb64.AutoSize = True
        Me.Lb64.BackColor = System.Drawing.Color.Transparent
        Me.Lb64.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb64.Location = New System.Drawing.Point(238, 481)
        Me.Lb64.Name = "Lb64"
        Me.Lb64.Size = New System.Drawing.Size(30, 24)
        Me.Lb64.TabIndex = 190
        Me.Lb64.Text = "64"
        '
        'Lb63
        '
        Me.Lb63.AutoSize = True
        Me.Lb63.BackColor = System.Drawing.Color.Transparent
        Me.Lb63.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb63.Location = New System.Drawing.Point(187, 481)
        Me.Lb63.Name = "Lb63"
        Me.Lb63.Size = New System.Drawing.Size(30, 24)
        Me.Lb63.TabIndex = 189
        Me.Lb63.Text = "63"
        '
        'Lb62
        '
        Me.Lb62.AutoSize = True
        Me.Lb62.BackColor = System.Drawing.Color.Transparent
        Me.Lb62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb62.Location = New System.Drawing.Point(138, 481)
        Me.Lb62.Name = "Lb62"
        Me.Lb62.Size = New System.Drawing.Size(30, 24)
        Me.Lb62.TabIndex = 188
        Me.Lb62.Text = "62"
        '
        'Lb61
        '
        Me.Lb61.AutoSize = True
        Me.Lb61.BackColor = System.Drawing.Color.Transparent
        Me.Lb61.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb61.Location = New System.Drawing.Point(88, 481)
        Me.Lb61.Name = "Lb61"
        Me.Lb61.Size = New System.Drawing.Size(30, 24)
        Me.Lb61.TabIndex = 187
        Me.Lb61.Text = "61"
        '
        'Lb60
        '
        Me.Lb60.AutoSize = True
        Me.Lb60.BackColor = System.Drawing.Color.Transparent
        Me.Lb60.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb60.Location = New System.Drawing.Point(37, 481)
        Me.Lb60.Name = "Lb60"
        Me.Lb60.Size = New System.Drawing.Size(30, 24)
        Me.Lb60.TabIndex = 186
        Me.Lb60.Text = "60"
        '
        'Tb6069
        '
        Me.Tb6069.BackColor = System.Drawing.Color.Cyan
        Me.Tb6069.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb6069.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb6069.Location = New System.Drawing.Point(579, 502)
        Me.Tb6069.MaxLength = 2
        Me.Tb6069.Name = "Tb6069"
        Me.Tb6069.Size = New System.Drawing.Size(44, 34)
        Me.Tb6069.TabIndex = 86
        Me.Tb6069.Tag = "6069"
        Me.Tb6069.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbE6
        '
        Me.TbE6.BackColor = System.Drawing.Color.Pink
        Me.TbE6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbE6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbE6.Location = New System.Drawing.Point(529, 502)
        Me.TbE6.MaxLength = 2
        Me.TbE6.Name = "TbE6"
        Me.TbE6.Size = New System.Drawing.Size(44, 34)
        Me.TbE6.TabIndex = 85
        Me.TbE6.Tag = "6"
        Me.TbE6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb69
        '
        Me.Tb69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb69.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb69.Location = New System.Drawing.Point(479, 502)
        Me.Tb69.MaxLength = 2
        Me.Tb69.Name = "Tb69"
        Me.Tb69.Size = New System.Drawing.Size(44, 34)
        Me.Tb69.TabIndex = 84
        Me.Tb69.Tag = "69"
        Me.Tb69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb68
        '
        Me.Tb68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb68.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb68.Location = New System.Drawing.Point(429, 502)
        Me.Tb68.MaxLength = 2
        Me.Tb68.Name = "Tb68"
        Me.Tb68.Size = New System.Drawing.Size(44, 34)
        Me.Tb68.TabIndex = 83
        Me.Tb68.Tag = "68"
        Me.Tb68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb67
        '
        Me.Tb67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb67.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb67.Location = New System.Drawing.Point(379, 502)
        Me.Tb67.MaxLength = 2
        Me.Tb67.Name = "Tb67"
        Me.Tb67.Size = New System.Drawing.Size(44, 34)
        Me.Tb67.TabIndex = 82
        Me.Tb67.Tag = "67"
        Me.Tb67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb66
        '
        Me.Tb66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb66.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb66.Location = New System.Drawing.Point(329, 502)
        Me.Tb66.MaxLength = 2
        Me.Tb66.Name = "Tb66"
        Me.Tb66.Size = New System.Drawing.Size(44, 34)
        Me.Tb66.TabIndex = 81
        Me.Tb66.Tag = "66"
        Me.Tb66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb65
        '
        Me.Tb65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb65.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb65.Location = New System.Drawing.Point(279, 502)
        Me.Tb65.MaxLength = 2
        Me.Tb65.Name = "Tb65"
        Me.Tb65.Size = New System.Drawing.Size(44, 34)
        Me.Tb65.TabIndex = 80
        Me.Tb65.Tag = "65"
        Me.Tb65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb64
        '
        Me.Tb64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb64.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb64.Location = New System.Drawing.Point(229, 502)
        Me.Tb64.MaxLength = 2
        Me.Tb64.Name = "Tb64"
        Me.Tb64.Size = New System.Drawing.Size(44, 34)
        Me.Tb64.TabIndex = 79
        Me.Tb64.Tag = "64"
        Me.Tb64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb63
        '
        Me.Tb63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb63.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb63.Location = New System.Drawing.Point(179, 502)
        Me.Tb63.MaxLength = 2
        Me.Tb63.Name = "Tb63"
        Me.Tb63.Size = New System.Drawing.Size(44, 34)
        Me.Tb63.TabIndex = 78
        Me.Tb63.Tag = "63"
        Me.Tb63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb62
        '
        Me.Tb62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb62.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb62.Location = New System.Drawing.Point(129, 502)
        Me.Tb62.MaxLength = 2
        Me.Tb62.Name = "Tb62"
        Me.Tb62.Size = New System.Drawing.Size(44, 34)
        Me.Tb62.TabIndex = 77
        Me.Tb62.Tag = "62"
        Me.Tb62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb61
        '
        Me.Tb61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb61.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb61.Location = New System.Drawing.Point(79, 502)
        Me.Tb61.MaxLength = 2
        Me.Tb61.Name = "Tb61"
        Me.Tb61.Size = New System.Drawing.Size(44, 34)
        Me.Tb61.TabIndex = 76
        Me.Tb61.Tag = "61"
        Me.Tb61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb60
        '
        Me.Tb60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb60.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb60.Location = New System.Drawing.Point(29, 502)
        Me.Tb60.MaxLength = 2
        Me.Tb60.Name = "Tb60"
        Me.Tb60.Size = New System.Drawing.Size(44, 34)
        Me.Tb60.TabIndex = 75
        Me.Tb60.Tag = "60"
        Me.Tb60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb7
        '
        Me.Lb7.AutoSize = True
        Me.Lb7.BackColor = System.Drawing.Color.Transparent
        Me.Lb7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb7.Location = New System.Drawing.Point(7, 559)
        Me.Lb7.Name = "Lb7"
        Me.Lb7.Size = New System.Drawing.Size(20, 24)
        Me.Lb7.TabIndex = 223
        Me.Lb7.Text = "7"
        '
        'Lb7079
        '
        Me.Lb7079.AutoSize = True
        Me.Lb7079.BackColor = System.Drawing.Color.Transparent
        Me.Lb7079.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb7079.Location = New System.Drawing.Point(577, 534)
        Me.Lb7079.Name = "Lb7079"
        Me.Lb7079.Size = New System.Drawing.Size(56, 24)
        Me.Lb7079.TabIndex = 222
        Me.Lb7079.Text = "70-79"
        '
        'LbE7
        '
        Me.LbE7.AutoSize = True
        Me.LbE7.BackColor = System.Drawing.Color.Transparent
        Me.LbE7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbE7.Location = New System.Drawing.Point(537, 534)
        Me.LbE7.Name = "LbE7"
        Me.LbE7.Size = New System.Drawing.Size(33, 24)
        Me.LbE7.TabIndex = 221
        Me.LbE7.Text = "E7"
        '
        'Lb79
        '
        Me.Lb79.AutoSize = True
        Me.Lb79.BackColor = System.Drawing.Color.Transparent
        Me.Lb79.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb79.Location = New System.Drawing.Point(487, 534)
        Me.Lb79.Name = "Lb79"
        Me.Lb79.Size = New System.Drawing.Size(30, 24)
        Me.Lb79.TabIndex = 220
        Me.Lb79.Text = "79"
        '
        'Lb78
        '
        Me.Lb78.AutoSize = True
        Me.Lb78.BackColor = System.Drawing.Color.Transparent
        Me.Lb78.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb78.Location = New System.Drawing.Point(437, 534)
        Me.Lb78.Name = "Lb78"
        Me.Lb78.Size = New System.Drawing.Size(30, 24)
        Me.Lb78.TabIndex = 219
        Me.Lb78.Text = "78"
        '
        'Lb77
        '
        Me.Lb77.AutoSize = True
        Me.Lb77.BackColor = System.Drawing.Color.Transparent
        Me.Lb77.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb77.Location = New System.Drawing.Point(388, 534)
        Me.Lb77.Name = "Lb77"
        Me.Lb77.Size = New System.Drawing.Size(30, 24)
        Me.Lb77.TabIndex = 218
        Me.Lb77.Text = "77"
        '
        'Lb76
        '
        Me.Lb76.AutoSize = True
        Me.Lb76.BackColor = System.Drawing.Color.Transparent
        Me.Lb76.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb76.Location = New System.Drawing.Point(338, 534)
        Me.Lb76.Name = "Lb76"
        Me.Lb76.Size = New System.Drawing.Size(30, 24)
        Me.Lb76.TabIndex = 217
        Me.Lb76.Text = "76"
        '
        'Lb75
        '
        Me.Lb75.AutoSize = True
        Me.Lb75.BackColor = System.Drawing.Color.Transparent
        Me.Lb75.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb75.Location = New System.Drawing.Point(288, 534)
        Me.Lb75.Name = "Lb75"
        Me.Lb75.Size = New System.Drawing.Size(30, 24)
        Me.Lb75.TabIndex = 216
        Me.Lb75.Text = "75"
        '
        'Lb74
        '
        Me.Lb74.AutoSize = True
        Me.Lb74.BackColor = System.Drawing.Color.Transparent
        Me.Lb74.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb74.Location = New System.Drawing.Point(238, 534)
        Me.Lb74.Name = "Lb74"
        Me.Lb74.Size = New System.Drawing.Size(30, 24)
        Me.Lb74.TabIndex = 215
        Me.Lb74.Text = "74"
        '
        'Lb73
        '
        Me.Lb73.AutoSize = True
        Me.Lb73.BackColor = System.Drawing.Color.Transparent
        Me.Lb73.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb73.Location = New System.Drawing.Point(187, 534)
        Me.Lb73.Name = "Lb73"
        Me.Lb73.Size = New System.Drawing.Size(30, 24)
        Me.Lb73.TabIndex = 214
        Me.Lb73.Text = "73"
        '
        'Lb72
        '
        Me.Lb72.AutoSize = True
        Me.Lb72.BackColor = System.Drawing.Color.Transparent
        Me.Lb72.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb72.Location = New System.Drawing.Point(138, 534)
        Me.Lb72.Name = "Lb72"
        Me.Lb72.Size = New System.Drawing.Size(30, 24)
        Me.Lb72.TabIndex = 213
        Me.Lb72.Text = "72"
        '
        'Lb71
        '
        Me.Lb71.AutoSize = True
        Me.Lb71.BackColor = System.Drawing.Color.Transparent
        Me.Lb71.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb71.Location = New System.Drawing.Point(88, 534)
        Me.Lb71.Name = "Lb71"
        Me.Lb71.Size = New System.Drawing.Size(30, 24)
        Me.Lb71.TabIndex = 212
        Me.Lb71.Text = "71"
        '
        'Lb70
        '
        Me.Lb70.AutoSize = True
        Me.Lb70.BackColor = System.Drawing.Color.Transparent
        Me.Lb70.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb70.Location = New System.Drawing.Point(37, 534)
        Me.Lb70.Name = "Lb70"
        Me.Lb70.Size = New System.Drawing.Size(30, 24)
        Me.Lb70.TabIndex = 211
        Me.Lb70.Text = "70"
        '
        'Tb7079
        '
        Me.Tb7079.BackColor = System.Drawing.Color.Cyan
        Me.Tb7079.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb7079.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb7079.Location = New System.Drawing.Point(579, 555)
        Me.Tb7079.MaxLength = 2
        Me.Tb7079.Name = "Tb7079"
        Me.Tb7079.Size = New System.Drawing.Size(44, 34)
        Me.Tb7079.TabIndex = 98
        Me.Tb7079.Tag = "7079"
        Me.Tb7079.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbE7
        '
        Me.TbE7.BackColor = System.Drawing.Color.Pink
        Me.TbE7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbE7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbE7.Location = New System.Drawing.Point(529, 555)
        Me.TbE7.MaxLength = 2
        Me.TbE7.Name = "TbE7"
        Me.TbE7.Size = New System.Drawing.Size(44, 34)
        Me.TbE7.TabIndex = 97
        Me.TbE7.Tag = "7"
        Me.TbE7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb79
        '
        Me.Tb79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb79.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb79.Location = New System.Drawing.Point(479, 555)
        Me.Tb79.MaxLength = 2
        Me.Tb79.Name = "Tb79"
        Me.Tb79.Size = New System.Drawing.Size(44, 34)
        Me.Tb79.TabIndex = 96
        Me.Tb79.Tag = "79"
        Me.Tb79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb78
        '
        Me.Tb78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb78.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb78.Location = New System.Drawing.Point(429, 555)
        Me.Tb78.MaxLength = 2
        Me.Tb78.Name = "Tb78"
        Me.Tb78.Size = New System.Drawing.Size(44, 34)
        Me.Tb78.TabIndex = 95
        Me.Tb78.Tag = "78"
        Me.Tb78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb77
        '
        Me.Tb77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb77.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb77.Location = New System.Drawing.Point(379, 555)
        Me.Tb77.MaxLength = 2
        Me.Tb77.Name = "Tb77"
        Me.Tb77.Size = New System.Drawing.Size(44, 34)
        Me.Tb77.TabIndex = 94
        Me.Tb77.Tag = "77"
        Me.Tb77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb76
        '
        Me.Tb76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb76.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb76.Location = New System.Drawing.Point(329, 555)
        Me.Tb76.MaxLength = 2
        Me.Tb76.Name = "Tb76"
        Me.Tb76.Size = New System.Drawing.Size(44, 34)
        Me.Tb76.TabIndex = 93
        Me.Tb76.Tag = "76"
        Me.Tb76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb75
        '
        Me.Tb75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb75.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb75.Location = New System.Drawing.Point(279, 555)
        Me.Tb75.MaxLength = 2
        Me.Tb75.Name = "Tb75"
        Me.Tb75.Size = New System.Drawing.Size(44, 34)
        Me.Tb75.TabIndex = 92
        Me.Tb75.Tag = "75"
        Me.Tb75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb74
        '
        Me.Tb74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb74.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb74.Location = New System.Drawing.Point(229, 555)
        Me.Tb74.MaxLength = 2
        Me.Tb74.Name = "Tb74"
        Me.Tb74.Size = New System.Drawing.Size(44, 34)
        Me.Tb74.TabIndex = 91
        Me.Tb74.Tag = "74"
        Me.Tb74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb73
        '
        Me.Tb73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb73.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb73.Location = New System.Drawing.Point(179, 555)
        Me.Tb73.MaxLength = 2
        Me.Tb73.Name = "Tb73"
        Me.Tb73.Size = New System.Drawing.Size(44, 34)
        Me.Tb73.TabIndex = 90
        Me.Tb73.Tag = "73"
        Me.Tb73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb72
        '
        Me.Tb72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb72.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb72.Location = New System.Drawing.Point(129, 555)
        Me.Tb72.MaxLength = 2
        Me.Tb72.Name = "Tb72"
        Me.Tb72.Size = New System.Drawing.Size(44, 34)
        Me.Tb72.TabIndex = 89
        Me.Tb72.Tag = "72"
        Me.Tb72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb71
        '
        Me.Tb71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb71.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb71.Location = New System.Drawing.Point(79, 555)
        Me.Tb71.MaxLength = 2
        Me.Tb71.Name = "Tb71"
        Me.Tb71.Size = New System.Drawing.Size(44, 34)
        Me.Tb71.TabIndex = 88
        Me.Tb71.Tag = "71"
        Me.Tb71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb70
        '
        Me.Tb70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb70.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb70.Location = New System.Drawing.Point(29, 555)
        Me.Tb70.MaxLength = 2
        Me.Tb70.Name = "Tb70"
        Me.Tb70.Size = New System.Drawing.Size(44, 34)
        Me.Tb70.TabIndex = 87
        Me.Tb70.Tag = "70"
        Me.Tb70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb8
        '
        Me.Lb8.AutoSize = True
        Me.Lb8.BackColor = System.Drawing.Color.Transparent
        Me.Lb8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb8.Location = New System.Drawing.Point(7, 612)
        Me.Lb8.Name = "Lb8"
        Me.Lb8.Size = New System.Drawing.Size(20, 24)
        Me.Lb8.TabIndex = 248
        Me.Lb8.Text = "8"
        '
        'Lb8089
        '
        Me.Lb8089.AutoSize = True
        Me.Lb8089.BackColor = System.Drawing.Color.Transparent
        Me.Lb8089.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb8089.Location = New System.Drawing.Point(577, 587)
        Me.Lb8089.Name = "Lb8089"
        Me.Lb8089.Size = New System.Drawing.Size(56, 24)
        Me.Lb8089.TabIndex = 247
        Me.Lb8089.Text = "80-89"
        '
        'LbE8
        '
        Me.LbE8.AutoSize = True
        Me.LbE8.BackColor = System.Drawing.Color.Transparent
        Me.LbE8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbE8.Location = New System.Drawing.Point(537, 587)
        Me.LbE8.Name = "LbE8"
        Me.LbE8.Size = New System.Drawing.Size(33, 24)
        Me.LbE8.TabIndex = 246
        Me.LbE8.Text = "E8"
        '
        'Lb89
        '
        Me.Lb89.AutoSize = True
        Me.Lb89.BackColor = System.Drawing.Color.Transparent
        Me.Lb89.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb89.Location = New System.Drawing.Point(487, 587)
        Me.Lb89.Name = "Lb89"
        Me.Lb89.Size = New System.Drawing.Size(30, 24)
        Me.Lb89.TabIndex = 245
        Me.Lb89.Text = "89"
        '
        'Lb88
        '
        Me.Lb88.AutoSize = True
        Me.Lb88.BackColor = System.Drawing.Color.Transparent
        Me.Lb88.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb88.Location = New System.Drawing.Point(437, 587)
        Me.Lb88.Name = "Lb88"
        Me.Lb88.Size = New System.Drawing.Size(30, 24)
        Me.Lb88.TabIndex = 244
        Me.Lb88.Text = "88"
        '
        'Lb87
        '
        Me.Lb87.AutoSize = True
        Me.Lb87.BackColor = System.Drawing.Color.Transparent
        Me.Lb87.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb87.Location = New System.Drawing.Point(388, 587)
        Me.Lb87.Name = "Lb87"
        Me.Lb87.Size = New System.Drawing.Size(30, 24)
        Me.Lb87.TabIndex = 243
        Me.Lb87.Text = "87"
        '
        'Lb86
        '
        Me.Lb86.AutoSize = True
        Me.Lb86.BackColor = System.Drawing.Color.Transparent
        Me.Lb86.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb86.Location = New System.Drawing.Point(338, 587)
        Me.Lb86.Name = "Lb86"
        Me.Lb86.Size = New System.Drawing.Size(30, 24)
        Me.Lb86.TabIndex = 242
        Me.Lb86.Text = "86"
        '
        'Lb85
        '
        Me.Lb85.AutoSize = True
        Me.Lb85.BackColor = System.Drawing.Color.Transparent
        Me.Lb85.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb85.Location = New System.Drawing.Point(288, 587)
        Me.Lb85.Name = "Lb85"
        Me.Lb85.Size = New System.Drawing.Size(30, 24)
        Me.Lb85.TabIndex = 241
        Me.Lb85.Text = "85"
        '
        'Lb84
        '
        Me.Lb84.AutoSize = True
        Me.Lb84.BackColor = System.Drawing.Color.Transparent
        Me.Lb84.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb84.Location = New System.Drawing.Point(238, 587)
        Me.Lb84.Name = "Lb84"
        Me.Lb84.Size = New System.Drawing.Size(30, 24)
        Me.Lb84.TabIndex = 240
        Me.Lb84.Text = "84"
        '
        'Lb83
        '
        Me.Lb83.AutoSize = True
        Me.Lb83.BackColor = System.Drawing.Color.Transparent
        Me.Lb83.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb83.Location = New System.Drawing.Point(187, 587)
        Me.Lb83.Name = "Lb83"
        Me.Lb83.Size = New System.Drawing.Size(30, 24)
        Me.Lb83.TabIndex = 239
        Me.Lb83.Text = "83"
        '
        'Lb82
        '
        Me.Lb82.AutoSize = True
        Me.Lb82.BackColor = System.Drawing.Color.Transparent
        Me.Lb82.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb82.Location = New System.Drawing.Point(138, 587)
        Me.Lb82.Name = "Lb82"
        Me.Lb82.Size = New System.Drawing.Size(30, 24)
        Me.Lb82.TabIndex = 238
        Me.Lb82.Text = "82"
        '
        'Lb81
        '
        Me.Lb81.AutoSize = True
        Me.Lb81.BackColor = System.Drawing.Color.Transparent
        Me.Lb81.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb81.Location = New System.Drawing.Point(88, 587)
        Me.Lb81.Name = "Lb81"
        Me.Lb81.Size = New System.Drawing.Size(30, 24)
        Me.Lb81.TabIndex = 237
        Me.Lb81.Text = "81"
        '
        'Lb80
        '
        Me.Lb80.AutoSize = True
        Me.Lb80.BackColor = System.Drawing.Color.Transparent
        Me.Lb80.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb80.Location = New System.Drawing.Point(37, 587)
        Me.Lb80.Name = "Lb80"
        Me.Lb80.Size = New System.Drawing.Size(30, 24)
        Me.Lb80.TabIndex = 236
        Me.Lb80.Text = "80"
        '
        'Tb8089
        '
        Me.Tb8089.BackColor = System.Drawing.Color.Cyan
        Me.Tb8089.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb8089.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb8089.Location = New System.Drawing.Point(579, 608)
        Me.Tb8089.MaxLength = 2
        Me.Tb8089.Name = "Tb8089"
        Me.Tb8089.Size = New System.Drawing.Size(44, 34)
        Me.Tb8089.TabIndex = 110
        Me.Tb8089.Tag = "8089"
        Me.Tb8089.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbE8
        '
        Me.TbE8.BackColor = System.Drawing.Color.Pink
        Me.TbE8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbE8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbE8.Location = New System.Drawing.Point(529, 608)
        Me.TbE8.MaxLength = 2
        Me.TbE8.Name = "TbE8"
        Me.TbE8.Size = New System.Drawing.Size(44, 34)
        Me.TbE8.TabIndex = 109
        Me.TbE8.Tag = "8"
        Me.TbE8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb89
        '
        Me.Tb89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb89.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb89.Location = New System.Drawing.Point(479, 608)
        Me.Tb89.MaxLength = 2
        Me.Tb89.Name = "Tb89"
        Me.Tb89.Size = New System.Drawing.Size(44, 34)
        Me.Tb89.TabIndex = 108
        Me.Tb89.Tag = "89"
        Me.Tb89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb88
        '
        Me.Tb88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb88.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb88.Location = New System.Drawing.Point(429, 608)
        Me.Tb88.MaxLength = 2
        Me.Tb88.Name = "Tb88"
        Me.Tb88.Size = New System.Drawing.Size(44, 34)
        Me.Tb88.TabIndex = 107
        Me.Tb88.Tag = "88"
        Me.Tb88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb87
        '
        Me.Tb87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb87.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb87.Location = New System.Drawing.Point(379, 608)
        Me.Tb87.MaxLength = 2
        Me.Tb87.Name = "Tb87"
        Me.Tb87.Size = New System.Drawing.Size(44, 34)
        Me.Tb87.TabIndex = 106
        Me.Tb87.Tag = "87"
        Me.Tb87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb86
        '
        Me.Tb86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb86.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb86.Location = New System.Drawing.Point(329, 608)
        Me.Tb86.MaxLength = 2
        Me.Tb86.Name = "Tb86"
        Me.Tb86.Size = New System.Drawing.Size(44, 34)
        Me.Tb86.TabIndex = 105
        Me.Tb86.Tag = "86"
        Me.Tb86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb85
        '
        Me.Tb85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb85.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb85.Location = New System.Drawing.Point(279, 608)
        Me.Tb85.MaxLength = 2
        Me.Tb85.Name = "Tb85"
        Me.Tb85.Size = New System.Drawing.Size(44, 34)
        Me.Tb85.TabIndex = 104
        Me.Tb85.Tag = "85"
        Me.Tb85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb84
        '
        Me.Tb84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb84.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb84.Location = New System.Drawing.Point(229, 608)
        Me.Tb84.MaxLength = 2
        Me.Tb84.Name = "Tb84"
        Me.Tb84.Size = New System.Drawing.Size(44, 34)
        Me.Tb84.TabIndex = 103
        Me.Tb84.Tag = "84"
        Me.Tb84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb83
        '
        Me.Tb83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
