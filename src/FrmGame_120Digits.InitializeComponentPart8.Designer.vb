Partial Public Class FrmGame_120Digits
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.Lb57.Location = New System.Drawing.Point(175, 472)
        Me.Lb57.Name = "Lb57"
        Me.Lb57.Size = New System.Drawing.Size(42, 15)
        Me.Lb57.TabIndex = 160
        Me.Lb57.Text = "58"
        Me.Lb57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb56
        '
        Me.Lb56.BackColor = System.Drawing.Color.Transparent
        Me.Lb56.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb56.ForeColor = System.Drawing.Color.Black
        Me.Lb56.ImageIndex = 1
        Me.Lb56.Location = New System.Drawing.Point(116, 472)
        Me.Lb56.Name = "Lb56"
        Me.Lb56.Size = New System.Drawing.Size(42, 15)
        Me.Lb56.TabIndex = 159
        Me.Lb56.Text = "57"
        Me.Lb56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb55
        '
        Me.Lb55.BackColor = System.Drawing.Color.Transparent
        Me.Lb55.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb55.ForeColor = System.Drawing.Color.Black
        Me.Lb55.ImageIndex = 1
        Me.Lb55.Location = New System.Drawing.Point(58, 472)
        Me.Lb55.Name = "Lb55"
        Me.Lb55.Size = New System.Drawing.Size(42, 15)
        Me.Lb55.TabIndex = 158
        Me.Lb55.Text = "56"
        Me.Lb55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb54
        '
        Me.Lb54.BackColor = System.Drawing.Color.Transparent
        Me.Lb54.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb54.ForeColor = System.Drawing.Color.Black
        Me.Lb54.ImageIndex = 1
        Me.Lb54.Location = New System.Drawing.Point(4, 472)
        Me.Lb54.Name = "Lb54"
        Me.Lb54.Size = New System.Drawing.Size(42, 15)
        Me.Lb54.TabIndex = 157
        Me.Lb54.Text = "55"
        Me.Lb54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbRed55
        '
        Me.TbRed55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed55.Location = New System.Drawing.Point(58, 490)
        Me.TbRed55.MaxLength = 2
        Me.TbRed55.Multiline = True
        Me.TbRed55.Name = "TbRed55"
        Me.TbRed55.Size = New System.Drawing.Size(42, 30)
        Me.TbRed55.TabIndex = 152
        Me.TbRed55.Tag = "55"
        Me.TbRed55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed54
        '
        Me.TbRed54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed54.Location = New System.Drawing.Point(4, 490)
        Me.TbRed54.MaxLength = 2
        Me.TbRed54.Multiline = True
        Me.TbRed54.Name = "TbRed54"
        Me.TbRed54.Size = New System.Drawing.Size(42, 30)
        Me.TbRed54.TabIndex = 151
        Me.TbRed54.Tag = "54"
        Me.TbRed54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed59
        '
        Me.TbRed59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed59.Location = New System.Drawing.Point(288, 490)
        Me.TbRed59.MaxLength = 2
        Me.TbRed59.Multiline = True
        Me.TbRed59.Name = "TbRed59"
        Me.TbRed59.Size = New System.Drawing.Size(42, 30)
        Me.TbRed59.TabIndex = 153
        Me.TbRed59.Tag = "59"
        Me.TbRed59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed56
        '
        Me.TbRed56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed56.Location = New System.Drawing.Point(116, 490)
        Me.TbRed56.MaxLength = 2
        Me.TbRed56.Multiline = True
        Me.TbRed56.Name = "TbRed56"
        Me.TbRed56.Size = New System.Drawing.Size(42, 30)
        Me.TbRed56.TabIndex = 154
        Me.TbRed56.Tag = "56"
        Me.TbRed56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed57
        '
        Me.TbRed57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed57.Location = New System.Drawing.Point(175, 490)
        Me.TbRed57.MaxLength = 2
        Me.TbRed57.Multiline = True
        Me.TbRed57.Name = "TbRed57"
        Me.TbRed57.Size = New System.Drawing.Size(42, 30)
        Me.TbRed57.TabIndex = 155
        Me.TbRed57.Tag = "57"
        Me.TbRed57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed58
        '
        Me.TbRed58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed58.Location = New System.Drawing.Point(233, 490)
        Me.TbRed58.MaxLength = 2
        Me.TbRed58.Multiline = True
        Me.TbRed58.Name = "TbRed58"
        Me.TbRed58.Size = New System.Drawing.Size(42, 30)
        Me.TbRed58.TabIndex = 156
        Me.TbRed58.Tag = "58"
        Me.TbRed58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb53
        '
        Me.Lb53.BackColor = System.Drawing.Color.Transparent
        Me.Lb53.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb53.ForeColor = System.Drawing.Color.Black
        Me.Lb53.ImageIndex = 1
        Me.Lb53.Location = New System.Drawing.Point(288, 424)
        Me.Lb53.Name = "Lb53"
        Me.Lb53.Size = New System.Drawing.Size(42, 15)
        Me.Lb53.TabIndex = 150
        Me.Lb53.Text = "54"
        Me.Lb53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb52
        '
        Me.Lb52.BackColor = System.Drawing.Color.Transparent
        Me.Lb52.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb52.ForeColor = System.Drawing.Color.Black
        Me.Lb52.ImageIndex = 1
        Me.Lb52.Location = New System.Drawing.Point(233, 424)
        Me.Lb52.Name = "Lb52"
        Me.Lb52.Size = New System.Drawing.Size(42, 15)
        Me.Lb52.TabIndex = 149
        Me.Lb52.Text = "53"
        Me.Lb52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb51
        '
        Me.Lb51.BackColor = System.Drawing.Color.Transparent
        Me.Lb51.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb51.ForeColor = System.Drawing.Color.Black
        Me.Lb51.ImageIndex = 1
        Me.Lb51.Location = New System.Drawing.Point(175, 424)
        Me.Lb51.Name = "Lb51"
        Me.Lb51.Size = New System.Drawing.Size(42, 15)
        Me.Lb51.TabIndex = 148
        Me.Lb51.Text = "52"
        Me.Lb51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb50
        '
        Me.Lb50.BackColor = System.Drawing.Color.Transparent
        Me.Lb50.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb50.ForeColor = System.Drawing.Color.Black
        Me.Lb50.ImageIndex = 1
        Me.Lb50.Location = New System.Drawing.Point(116, 424)
        Me.Lb50.Name = "Lb50"
        Me.Lb50.Size = New System.Drawing.Size(42, 15)
        Me.Lb50.TabIndex = 147
        Me.Lb50.Text = "51"
        Me.Lb50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb49
        '
        Me.Lb49.BackColor = System.Drawing.Color.Transparent
        Me.Lb49.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb49.ForeColor = System.Drawing.Color.Black
        Me.Lb49.ImageIndex = 1
        Me.Lb49.Location = New System.Drawing.Point(58, 424)
        Me.Lb49.Name = "Lb49"
        Me.Lb49.Size = New System.Drawing.Size(42, 15)
        Me.Lb49.TabIndex = 146
        Me.Lb49.Text = "50"
        Me.Lb49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb48
        '
        Me.Lb48.BackColor = System.Drawing.Color.Transparent
        Me.Lb48.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb48.ForeColor = System.Drawing.Color.Black
        Me.Lb48.ImageIndex = 1
        Me.Lb48.Location = New System.Drawing.Point(4, 424)
        Me.Lb48.Name = "Lb48"
        Me.Lb48.Size = New System.Drawing.Size(42, 15)
        Me.Lb48.TabIndex = 145
        Me.Lb48.Text = "49"
        Me.Lb48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbRed49
        '
        Me.TbRed49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed49.Location = New System.Drawing.Point(58, 442)
        Me.TbRed49.MaxLength = 2
        Me.TbRed49.Multiline = True
        Me.TbRed49.Name = "TbRed49"
        Me.TbRed49.Size = New System.Drawing.Size(42, 30)
        Me.TbRed49.TabIndex = 140
        Me.TbRed49.Tag = "49"
        Me.TbRed49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed48
        '
        Me.TbRed48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed48.Location = New System.Drawing.Point(4, 442)
        Me.TbRed48.MaxLength = 2
        Me.TbRed48.Multiline = True
        Me.TbRed48.Name = "TbRed48"
        Me.TbRed48.Size = New System.Drawing.Size(42, 30)
        Me.TbRed48.TabIndex = 139
        Me.TbRed48.Tag = "48"
        Me.TbRed48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed53
        '
        Me.TbRed53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed53.Location = New System.Drawing.Point(288, 442)
        Me.TbRed53.MaxLength = 2
        Me.TbRed53.Multiline = True
        Me.TbRed53.Name = "TbRed53"
        Me.TbRed53.Size = New System.Drawing.Size(42, 30)
        Me.TbRed53.TabIndex = 141
        Me.TbRed53.Tag = "53"
        Me.TbRed53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed50
        '
        Me.TbRed50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed50.Location = New System.Drawing.Point(116, 442)
        Me.TbRed50.MaxLength = 2
        Me.TbRed50.Multiline = True
        Me.TbRed50.Name = "TbRed50"
        Me.TbRed50.Size = New System.Drawing.Size(42, 30)
        Me.TbRed50.TabIndex = 142
        Me.TbRed50.Tag = "50"
        Me.TbRed50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed51
        '
        Me.TbRed51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed51.Location = New System.Drawing.Point(175, 442)
        Me.TbRed51.MaxLength = 2
        Me.TbRed51.Multiline = True
        Me.TbRed51.Name = "TbRed51"
        Me.TbRed51.Size = New System.Drawing.Size(42, 30)
        Me.TbRed51.TabIndex = 143
        Me.TbRed51.Tag = "51"
        Me.TbRed51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed52
        '
        Me.TbRed52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed52.Location = New System.Drawing.Point(233, 442)
        Me.TbRed52.MaxLength = 2
        Me.TbRed52.Multiline = True
        Me.TbRed52.Name = "TbRed52"
        Me.TbRed52.Size = New System.Drawing.Size(42, 30)
        Me.TbRed52.TabIndex = 144
        Me.TbRed52.Tag = "52"
        Me.TbRed52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb47
        '
        Me.Lb47.BackColor = System.Drawing.Color.Transparent
        Me.Lb47.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb47.ForeColor = System.Drawing.Color.Black
        Me.Lb47.ImageIndex = 1
        Me.Lb47.Location = New System.Drawing.Point(288, 372)
        Me.Lb47.Name = "Lb47"
        Me.Lb47.Size = New System.Drawing.Size(42, 15)
        Me.Lb47.TabIndex = 138
        Me.Lb47.Text = "48"
        Me.Lb47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb46
        '
        Me.Lb46.BackColor = System.Drawing.Color.Transparent
        Me.Lb46.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb46.ForeColor = System.Drawing.Color.Black
        Me.Lb46.ImageIndex = 1
        Me.Lb46.Location = New System.Drawing.Point(233, 372)
        Me.Lb46.Name = "Lb46"
        Me.Lb46.Size = New System.Drawing.Size(42, 15)
        Me.Lb46.TabIndex = 137
        Me.Lb46.Text = "47"
        Me.Lb46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb45
        '
        Me.Lb45.BackColor = System.Drawing.Color.Transparent
        Me.Lb45.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb45.ForeColor = System.Drawing.Color.Black
        Me.Lb45.ImageIndex = 1
        Me.Lb45.Location = New System.Drawing.Point(175, 372)
        Me.Lb45.Name = "Lb45"
        Me.Lb45.Size = New System.Drawing.Size(42, 15)
        Me.Lb45.TabIndex = 136
        Me.Lb45.Text = "46"
        Me.Lb45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb44
        '
        Me.Lb44.BackColor = System.Drawing.Color.Transparent
        Me.Lb44.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb44.ForeColor = System.Drawing.Color.Black
        Me.Lb44.ImageIndex = 1
        Me.Lb44.Location = New System.Drawing.Point(116, 372)
        Me.Lb44.Name = "Lb44"
        Me.Lb44.Size = New System.Drawing.Size(42, 15)
        Me.Lb44.TabIndex = 135
        Me.Lb44.Text = "45"
        Me.Lb44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb43
        '
        Me.Lb43.BackColor = System.Drawing.Color.Transparent
        Me.Lb43.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb43.ForeColor = System.Drawing.Color.Black
        Me.Lb43.ImageIndex = 1
        Me.Lb43.Location = New System.Drawing.Point(58, 372)
        Me.Lb43.Name = "Lb43"
        Me.Lb43.Size = New System.Drawing.Size(42, 15)
        Me.Lb43.TabIndex = 134
        Me.Lb43.Text = "44"
        Me.Lb43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb42
        '
        Me.Lb42.BackColor = System.Drawing.Color.Transparent
        Me.Lb42.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb42.ForeColor = System.Drawing.Color.Black
        Me.Lb42.ImageIndex = 1
        Me.Lb42.Location = New System.Drawing.Point(4, 372)
        Me.Lb42.Name = "Lb42"
        Me.Lb42.Size = New System.Drawing.Size(42, 15)
        Me.Lb42.TabIndex = 133
        Me.Lb42.Text = "43"
        Me.Lb42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbRed43
        '
        Me.TbRed43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed43.Location = New System.Drawing.Point(58, 390)
        Me.TbRed43.MaxLength = 2
        Me.TbRed43.Multiline = True
        Me.TbRed43.Name = "TbRed43"
        Me.TbRed43.Size = New System.Drawing.Size(42, 30)
        Me.TbRed43.TabIndex = 128
        Me.TbRed43.Tag = "43"
        Me.TbRed43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed42
        '
        Me.TbRed42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed42.Location = New System.Drawing.Point(4, 390)
        Me.TbRed42.MaxLength = 2
        Me.TbRed42.Multiline = True
        Me.TbRed42.Name = "TbRed42"
        Me.TbRed42.Size = New System.Drawing.Size(42, 30)
        Me.TbRed42.TabIndex = 127
        Me.TbRed42.Tag = "42"
        Me.TbRed42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed47
        '
        Me.TbRed47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed47.Location = New System.Drawing.Point(288, 390)
        Me.TbRed47.MaxLength = 2
        Me.TbRed47.Multiline = True
        Me.TbRed47.Name = "TbRed47"
        Me.TbRed47.Size = New System.Drawing.Size(42, 30)
        Me.TbRed47.TabIndex = 129
        Me.TbRed47.Tag = "47"
        Me.TbRed47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed44
        '
        Me.TbRed44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed44.Location = New System.Drawing.Point(116, 390)
        Me.TbRed44.MaxLength = 2
        Me.TbRed44.Multiline = True
        Me.TbRed44.Name = "TbRed44"
        Me.TbRed44.Size = New System.Drawing.Size(42, 30)
        Me.TbRed44.TabIndex = 130
        Me.TbRed44.Tag = "44"
        Me.TbRed44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed45
        '
        Me.TbRed45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed45.Location = New System.Drawing.Point(175, 390)
        Me.TbRed45.MaxLength = 2
        Me.TbRed45.Multiline = True
        Me.TbRed45.Name = "TbRed45"
        Me.TbRed45.Size = New System.Drawing.Size(42, 30)
        Me.TbRed45.TabIndex = 131
        Me.TbRed45.Tag = "45"
        Me.TbRed45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed46
        '
        Me.TbRed46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed46.Location = New System.Drawing.Point(233, 390)
        Me.TbRed46.MaxLength = 2
        Me.TbRed46.Multiline = True
        Me.TbRed46.Name = "TbRed46"
        Me.TbRed46.Size = New System.Drawing.Size(42, 30)
        Me.TbRed46.TabIndex = 132
        Me.TbRed46.Tag = "46"
        Me.TbRed46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb41
        '
        Me.Lb41.BackColor = System.Drawing.Color.Transparent
        Me.Lb41.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb41.ForeColor = System.Drawing.Color.Black
        Me.Lb41.ImageIndex = 1
        Me.Lb41.Location = New System.Drawing.Point(288, 319)
        Me.Lb41.Name = "Lb41"
        Me.Lb41.Size = New System.Drawing.Size(42, 15)
        Me.Lb41.TabIndex = 126
        Me.Lb41.Text = "42"
        Me.Lb41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb40
        '
        Me.Lb40.BackColor = System.Drawing.Color.Transparent
        Me.Lb40.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb40.ForeColor = System.Drawing.Color.Black
        Me.Lb40.ImageIndex = 1
        Me.Lb40.Location = New System.Drawing.Point(233, 319)
        Me.Lb40.Name = "Lb40"
        Me.Lb40.Size = New System.Drawing.Size(42, 15)
        Me.Lb40.TabIndex = 125
        Me.Lb40.Text = "41"
        Me.Lb40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb39
        '
        Me.Lb39.BackColor = System.Drawing.Color.Transparent
        Me.Lb39.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb39.ForeColor = System.Drawing.Color.Black
        Me.Lb39.ImageIndex = 1
        Me.Lb39.Location = New System.Drawing.Point(175, 319)
        Me.Lb39.Name = "Lb39"
        Me.Lb39.Size = New System.Drawing.Size(42, 15)
        Me.Lb39.TabIndex = 124
        Me.Lb39.Text = "40"
        Me.Lb39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb38
        '
        Me.Lb38.BackColor = System.Drawing.Color.Transparent
        Me.Lb38.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb38.ForeColor = System.Drawing.Color.Black
        Me.Lb38.ImageIndex = 1
        Me.Lb38.Location = New System.Drawing.Point(116, 319)
        Me.Lb38.Name = "Lb38"
        Me.Lb38.Size = New System.Drawing.Size(42, 15)
        Me.Lb38.TabIndex = 123
        Me.Lb38.Text = "39"
        Me.Lb38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb37
        '
        Me.Lb37.BackColor = System.Drawing.Color.Transparent
        Me.Lb37.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb37.ForeColor = System.Drawing.Color.Black
        Me.Lb37.ImageIndex = 1
        Me.Lb37.Location = New System.Drawing.Point(58, 319)
        Me.Lb37.Name = "Lb37"
        Me.Lb37.Size = New System.Drawing.Size(42, 15)
        Me.Lb37.TabIndex = 122
        Me.Lb37.Text = "38"
        Me.Lb37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb36
        '
        Me.Lb36.BackColor = System.Drawing.Color.Transparent
        Me.Lb36.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb36.ForeColor = System.Drawing.Color.Black
        Me.Lb36.ImageIndex = 1
        Me.Lb36.Location = New System.Drawing.Point(4, 319)
        Me.Lb36.Name = "Lb36"
        Me.Lb36.Size = New System.Drawing.Size(42, 15)
        Me.Lb36.TabIndex = 121
        Me.Lb36.Text = "37"
        Me.Lb36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbRed37
        '
        Me.TbRed37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed37.Location = New System.Drawing.Point(58, 337)
        Me.TbRed37.MaxLength = 2
        Me.TbRed37.Multiline = True
        Me.TbRed37.Name = "TbRed37"
        Me.TbRed37.Size = New System.Drawing.Size(42, 30)
        Me.TbRed37.TabIndex = 116
        Me.TbRed37.Tag = "37"
        Me.TbRed37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed36
        '
        Me.TbRed36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed36.Location = New System.Drawing.Point(4, 337)
        Me.TbRed36.MaxLength = 2
        Me.TbRed36.Multiline = True
        Me.TbRed36.Name = "TbRed36"
        Me.TbRed36.Size = New System.Drawing.Size(42, 30)
        Me.TbRed36.TabIndex = 115
        Me.TbRed36.Tag = "36"
        Me.TbRed36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed41
        '
        Me.TbRed41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed41.Location = New System.Drawing.Point(288, 337)
        Me.TbRed41.MaxLength = 2
        Me.TbRed41.Multiline = True
        Me.TbRed41.Name = "TbRed41"
        Me.TbRed41.Size = New System.Drawing.Size(42, 30)
        Me.TbRed41.TabIndex = 117
        Me.TbRed41.Tag = "41"
        Me.TbRed41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed38
        '
        Me.TbRed38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed38.Location = New System.Drawing.Point(116, 337)
        Me.TbRed38.MaxLength = 2
        Me.TbRed38.Multiline = True
        Me.TbRed38.Name = "TbRed38"
        Me.TbRed38.Size = New System.Drawing.Size(42, 30)
        Me.TbRed38.TabIndex = 118
        Me.TbRed38.Tag = "38"
        Me.TbRed38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed39
        '
        Me.TbRed39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed39.Location = New System.Drawing.Point(175, 337)
        Me.TbRed39.MaxLength = 2
        Me.TbRed39.Multiline = True
        Me.TbRed39.Name = "TbRed39"
        Me.TbRed39.Size = New System.Drawing.Size(42, 30)
        Me.TbRed39.TabIndex = 119
        Me.TbRed39.Tag = "39"
        Me.TbRed39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed40
        '
        Me.TbRed40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed40.Location = New System.Drawing.Point(233, 337)
        Me.TbRed40.MaxLength = 2
        Me.TbRed40.Multiline = True
        Me.TbRed40.Name = "TbRed40"
        Me.TbRed40.Size = New System.Drawing.Size(42, 30)
        Me.TbRed40.TabIndex = 120
        Me.TbRed40.Tag = "40"
        Me.TbRed40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb35
        '
        Me.Lb35.BackColor = System.Drawing.Color.Transparent
        Me.Lb35.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb35.ForeColor = System.Drawing.Color.Black
        Me.Lb35.ImageIndex = 1
        Me.Lb35.Location = New System.Drawing.Point(288, 269)
        Me.Lb35.Name = "Lb35"
        Me.Lb35.Size = New System.Drawing.Size(42, 15)
        Me.Lb35.TabIndex = 114
        Me.Lb35.Text = "36"
        Me.Lb35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb34
        '
        Me.Lb34.BackColor = System.Drawing.Color.Transparent
        Me.Lb34.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb34.ForeColor = System.Drawing.Color.Black
        Me.Lb34.ImageIndex = 1
        Me.Lb34.Location = New System.Drawing.Point(233, 269)
        Me.Lb34.Name = "Lb34"
        Me.Lb34.Size = New System.Drawing.Size(42, 15)
        Me.Lb34.TabIndex = 113
        Me.Lb34.Text = "35"
        Me.Lb34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb33
        '
        Me.Lb33.BackColor = System.Drawing.Color.Transparent
        Me.Lb33.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb33.ForeColor = System.Drawing.Color.Black
        Me.Lb33.ImageIndex = 1
        Me.Lb33.Location = New System.Drawing.Point(175, 269)
        Me.Lb33.Name = "Lb33"
        Me.Lb33.Size = New System.Drawing.Size(42, 15)
        Me.Lb33.TabIndex = 112
        Me.Lb33.Text = "34"
        Me.Lb33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb32
        '
        Me.Lb32.BackColor = System.Drawing.Color.Transparent
        Me.Lb32.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb32.ForeColor = System.Drawing.Color.Black
        Me.Lb32.ImageIndex = 1
        Me.Lb32.Location = New System.Drawing.Point(116, 270)
        Me.Lb32.Name = "Lb32"
        Me.Lb32.Size = New System.Drawing.Size(42, 15)
        Me.Lb32.TabIndex = 111
        Me.Lb32.Text = "33"
        Me.Lb32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb31
        '
        Me.Lb31.BackColor = System.Drawing.Color.Transparent
        Me.Lb31.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb31.ForeColor = System.Drawing.Color.Black
        Me.Lb31.ImageIndex = 1
        Me.Lb31.Location = New System.Drawing.Point(58, 269)
        Me.Lb31.Name = "Lb31"
        Me.Lb31.Size = New System.Drawing.Size(42, 15)
        Me.Lb31.TabIndex = 110
        Me.Lb31.Text = "32"
        Me.Lb31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb30
        '
        Me.Lb30.BackColor = System.Drawing.Color.Transparent
        Me.Lb30.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb30.ForeColor = System.Drawing.Color.Black
        Me.Lb30.ImageIndex = 1
        Me.Lb30.Location = New System.Drawing.Point(4, 269)
        Me.Lb30.Name = "Lb30"
        Me.Lb30.Size = New System.Drawing.Size(42, 15)
        Me.Lb30.TabIndex = 109
        Me.Lb30.Text = "31"
        Me.Lb30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbRed31
        '
        Me.TbRed31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed31.Location = New System.Drawing.Point(58, 287)
        Me.TbRed31.MaxLength = 2
        Me.TbRed31.Multiline = True
        Me.TbRed31.Name = "TbRed31"
        Me.TbRed31.Size = New System.Drawing.Size(42, 30)
        Me.TbRed31.TabIndex = 104
        Me.TbRed31.Tag = "31"
        Me.TbRed31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed30
        '
        Me.TbRed30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed30.Location = New System.Drawing.Point(4, 287)
        Me.TbRed30.MaxLength = 2
        Me.TbRed30.Multiline = True
        Me.TbRed30.Name = "TbRed30"
        Me.TbRed30.Size = New System.Drawing.Size(42, 30)
        Me.TbRed30.TabIndex = 103
        Me.TbRed30.Tag = "30"
        Me.TbRed30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed35
        '
        Me.TbRed35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed35.Location = New System.Drawing.Point(288, 287)
        Me.TbRed35.MaxLength = 2
        Me.TbRed35.Multiline = True
        Me.TbRed35.Name = "TbRed35"
        Me.TbRed35.Size = New System.Drawing.Size(42, 30)
        Me.TbRed35.TabIndex = 105
        Me.TbRed35.Tag = "35"
        Me.TbRed35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed32
        '
        Me.TbRed32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed32.Location = New System.Drawing.Point(116, 287)
        Me.TbRed32.MaxLength = 2
        Me.TbRed32.Multiline = True
        Me.TbRed32.Name = "TbRed32"
        Me.TbRed32.Size = New System.Drawing.Size(42, 30)
        Me.TbRed32.TabIndex = 106
        Me.TbRed32.Tag = "32"
        Me.TbRed32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed33
        '
        Me.TbRed33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed33.Location = New System.Drawing.Point(175, 287)
        Me.TbRed33.MaxLength = 2
        Me.TbRed33.Multiline = True
        Me.TbRed33.Name = "TbRed33"
        Me.TbRed33.Size = New System.Drawing.Size(42, 30)
        Me.TbRed33.TabIndex = 107
        Me.TbRed33.Tag = "33"
        Me.TbRed33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed34
        '
        Me.TbRed34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed34.Location = New System.Drawing.Point(233, 287)
        Me.TbRed34.MaxLength = 2
        Me.TbRed34.Multiline = True
        Me.TbRed34.Name = "TbRed34"
        Me.TbRed34.Size = New System.Drawing.Size(42, 30)
        Me.TbRed34.TabIndex = 108
        Me.TbRed34.Tag = "34"
        Me.TbRed34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb29
        '
        Me.Lb29.BackColor = System.Drawing.Color.Transparent
        Me.Lb29.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb29.ForeColor = System.Drawing.Color.Black
        Me.Lb29.ImageKey = "(none)"
        Me.Lb29.Location = New System.Drawing.Point(288, 221)
        Me.Lb29.Name = "Lb29"
        Me.Lb29.Size = New System.Drawing.Size(42, 15)
        Me.Lb29.TabIndex = 102
        Me.Lb29.Text = "30"
        Me.Lb29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb28
        '
        Me.Lb28.BackColor = System.Drawing.Color.Transparent
        Me.Lb28.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb28.ForeColor = System.Drawing.Color.Black
        Me.Lb28.ImageKey = "(none)"
        Me.Lb28.Location = New System.Drawing.Point(233, 221)
        Me.Lb28.Name = "Lb28"
        Me.Lb28.Size = New System.Drawing.Size(42, 15)
        Me.Lb28.TabIndex = 101
        Me.Lb28.Text = "29"
        Me.Lb28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb27
        '
        Me.Lb27.BackColor = System.Drawing.Color.Transparent
        Me.Lb27.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb27.ForeColor = System.Drawing.Color.Black
        Me.Lb27.ImageKey = "(none)"
        Me.Lb27.Location = New System.Drawing.Point(175, 221)
        Me.Lb27.Name = "Lb27"
        Me.Lb27.Size = New System.Drawing.Size(42, 15)
        Me.Lb27.TabIndex = 100
        Me.Lb27.Text = "28"
        Me.Lb27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb26
        '
        Me.Lb26.BackColor = System.Drawing.Color.Transparent
        Me.Lb26.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb26.ForeColor = System.Drawing.Color.Black
        Me.Lb26.ImageKey = "(none)"
        Me.Lb26.Location = New System.Drawing.Point(116, 221)
        Me.Lb26.Name = "Lb26"
        Me.Lb26.Size = New System.Drawing.Size(42, 15)
        Me.Lb26.TabIndex = 99
        Me.Lb26.Text = "27"
        Me.Lb26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb25
        '
        Me.Lb25.BackColor = System.Drawing.Color.Transparent
        Me.Lb25.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb25.ForeColor = System.Drawing.Color.Black
        Me.Lb25.ImageKey = "(none)"
        Me.Lb25.Location = New System.Drawing.Point(58, 221)
        Me.Lb25.Name = "Lb25"
        Me.Lb25.Size = New System.Drawing.Size(42, 15)
        Me.Lb25.TabIndex = 98
        Me.Lb25.Text = "26"
        Me.Lb25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb24
        '
        Me.Lb24.BackColor = System.Drawing.Color.Transparent
        Me.Lb24.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb24.ForeColor = System.Drawing.Color.Black
        Me.Lb24.ImageKey = "(none)"
        Me.Lb24.Location = New System.Drawing.Point(4, 221)
        Me.Lb24.Name = "Lb24"
        Me.Lb24.Size = New System.Drawing.Size(42, 15)
        Me.Lb24.TabIndex = 97
        Me.Lb24.Text = "25"
        Me.Lb24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbRed25
        '
        Me.TbRed25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed25.Location = New System.Drawing.Point(58, 239)
        Me.TbRed25.MaxLength = 2
        Me.TbRed25.Multiline = True
        Me.TbRed25.Name = "TbRed25"
        Me.TbRed25.Size = New System.Drawing.Size(42, 30)
        Me.TbRed25.TabIndex = 92
        Me.TbRed25.Tag = "25"
        Me.TbRed25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed24
        '
        Me.TbRed24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed24.Location = New System.Drawing.Point(4, 239)
        Me.TbRed24.MaxLength = 2
        Me.TbRed24.Multiline = True
        Me.TbRed24.Name = "TbRed24"
        Me.TbRed24.Size = New System.Drawing.Size(42, 30)
        Me.TbRed24.TabIndex = 91
        Me.TbRed24.Tag = "24"
        Me.TbRed24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed29
        '
        Me.TbRed29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed29.Location = New System.Drawing.Point(288, 239)
        Me.TbRed29.MaxLength = 2
        Me.TbRed29.Multiline = True
        Me.TbRed29.Name = "TbRed29"
        Me.TbRed29.Size = New System.Drawing.Size(42, 30)
        Me.TbRed29.TabIndex = 93
        Me.TbRed29.Tag = "29"
        Me.TbRed29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed26
        '
        Me.TbRed26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed26.Location = New System.Drawing.Point(116, 239)
        Me.TbRed26.MaxLength = 2
        Me.TbRed26.Multiline = True
        Me.TbRed26.Name = "TbRed26"
        Me.TbRed26.Size = New System.Drawing.Size(42, 30)
        Me.TbRed26.TabIndex = 94
        Me.TbRed26.Tag = "26"
        Me.TbRed26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed27
        '
        Me.TbRed27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed27.Location = New System.Drawing.Point(175, 239)
        Me.TbRed27.MaxLength = 2
        Me.TbRed27.Multiline = True
        Me.TbRed27.Name = "TbRed27"
        Me.TbRed27.Size = New System.Drawing.Size(42, 30)
        Me.TbRed27.TabIndex = 95
        Me.TbRed27.Tag = "27"
        Me.TbRed27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed28
        '
        Me.TbRed28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed28.Location = New System.Drawing.Point(233, 239)
        Me.TbRed28.MaxLength = 2
        Me.TbRed28.Multiline = True
        Me.TbRed28.Name = "TbRed28"
        Me.TbRed28.Size = New System.Drawing.Size(42, 30)
        Me.TbRed28.TabIndex = 96
        Me.TbRed28.Tag = "28"
        Me.TbRed28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb23
        '
        Me.Lb23.BackColor = System.Drawing.Color.Transparent
        Me.Lb23.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb23.ForeColor = System.Drawing.Color.Black
        Me.Lb23.ImageKey = "(none)"
        Me.Lb23.Location = New System.Drawing.Point(288, 170)
        Me.Lb23.Name = "Lb23"
        Me.Lb23.Size = New System.Drawing.Size(42, 15)
        Me.Lb23.TabIndex = 90
        Me.Lb23.Text = "24"
        Me.Lb23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb22
        '
        Me.Lb22.BackColor = System.Drawing.Color.Transparent
        Me.Lb22.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb22.ForeColor = System.Drawing.Color.Black
        Me.Lb22.ImageKey = "(none)"
        Me.Lb22.Location = New System.Drawing.Point(233, 170)
        Me.Lb22.Name = "Lb22"
        Me.Lb22.Size = New System.Drawing.Size(42, 15)
        Me.Lb22.TabIndex = 89
        Me.Lb22.Text = "23"
        Me.Lb22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb21
        '
        Me.Lb21.BackColor = System.Drawing.Color.Transparent
        Me.Lb21.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb21.ForeColor = System.Drawing.Color.Black
        Me.Lb21.ImageKey = "(none)"
        Me.Lb21.Location = New System.Drawing.Point(175, 170)
        Me.Lb21.Name = "Lb21"
        Me.Lb21.Size = New System.Drawing.Size(42, 15)
        Me.Lb21.TabIndex = 88
        Me.Lb21.Text = "22"
        Me.Lb21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb20
        '
        Me.Lb20.BackColor = System.Drawing.Color.Transparent
        Me.Lb20.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb20.ForeColor = System.Drawing.Color.Black
        Me.Lb20.ImageKey = "(none)"
        Me.Lb20.Location = New System.Drawing.Point(116, 170)
        Me.Lb20.Name = "Lb20"
        Me.Lb20.Size = New System.Drawing.Size(42, 15)
        Me.Lb20.TabIndex = 87
        Me.Lb20.Text = "21"
        Me.Lb20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb19
        '
        Me.Lb19.BackColor = System.Drawing.Color.Transparent
        Me.Lb19.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb19.ForeColor = System.Drawing.Color.Black
        Me.Lb19.ImageKey = "(none)"
        Me.Lb19.Location = New System.Drawing.Point(58, 170)
        Me.Lb19.Name = "Lb19"
        Me.Lb19.Size = New System.Drawing.Size(42, 15)
        Me.Lb19.TabIndex = 86
        Me.Lb19.Text = "20"
        Me.Lb19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb18
        '
        Me.Lb18.BackColor = System.Drawing.Color.Transparent
        Me.Lb18.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb18.ForeColor = System.Drawing.Color.Black
        Me.Lb18.ImageKey = "(none)"
        Me.Lb18.Location = New System.Drawing.Point(4, 170)
        Me.Lb18.Name = "Lb18"
        Me.Lb18.Size = New System.Drawing.Size(42, 15)
        Me.Lb18.TabIndex = 85
        Me.Lb18.Text = "19"
        Me.Lb18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbRed19
        '
        Me.TbRed19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed19.Location = New System.Drawing.Point(58, 188)
        Me.TbRed19.MaxLength = 2
        Me.TbRed19.Multiline = True
        Me.TbRed19.Name = "TbRed19"
        Me.TbRed19.Size = New System.Drawing.Size(42, 30)
        Me.TbRed19.TabIndex = 80
        Me.TbRed19.Tag = "19"
        Me.TbRed19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed18
        '
        Me.TbRed18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed18.Location = New System.Drawing.Point(4, 188)
        Me.TbRed18.MaxLength = 2
        Me.TbRed18.Multiline = True
        Me.TbRed18.Name = "TbRed18"
        Me.TbRed18.Size = New System.Drawing.Size(42, 30)
        Me.TbRed18.TabIndex = 79
        Me.TbRed18.Tag = "18"
        Me.TbRed18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed23
        '
        Me.TbRed23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed23.Location = New System.Drawing.Point(288, 188)
        Me.TbRed23.MaxLength = 2
        Me.TbRed23.Multiline = True
        Me.TbRed23.Name = "TbRed23"
        Me.TbRed23.Size = New System.Drawing.Size(42, 30)
        Me.TbRed23.TabIndex = 81
        Me.TbRed23.Tag = "23"
        Me.TbRed23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed20
        '
        Me.TbRed20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed20.Location = New System.Drawing.Point(116, 188)
        Me.TbRed20.MaxLength = 2
        Me.TbRed20.Multiline = True
        Me.TbRed20.Name = "TbRed20"
        Me.TbRed20.Size = New System.Drawing.Size(42, 30)
        Me.TbRed20.TabIndex = 82
        Me.TbRed20.Tag = "20"
        Me.TbRed20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed21
        '
        Me.TbRed21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed21.Location = New System.Drawing.Point(175, 188)
        Me.TbRed21.MaxLength = 2
        Me.TbRed21.Multiline = True
        Me.TbRed21.Name = "TbRed21"
        Me.TbRed21.Size = New System.Drawing.Size(42, 30)
        Me.TbRed21.TabIndex = 83
        Me.TbRed21.Tag = "21"
        Me.TbRed21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed22
        '
        Me.TbRed22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed22.Location = New System.Drawing.Point(233, 188)
        Me.TbRed22.MaxLength = 2
        Me.TbRed22.Multiline = True
        Me.TbRed22.Name = "TbRed22"
        Me.TbRed22.Size = New System.Drawing.Size(42, 30)
        Me.TbRed22.TabIndex = 84
        Me.TbRed22.Tag = "22"
        Me.TbRed22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb17
        '
        Me.Lb17.BackColor = System.Drawing.Color.Transparent
        Me.Lb17.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb17.ForeColor = System.Drawing.Color.Black
        Me.Lb17.ImageKey = "(none)"
        Me.Lb17.Location = New System.Drawing.Point(288, 119)
        Me.Lb17.Name = "Lb17"
        Me.Lb17.Size = New System.Drawing.Size(42, 15)
        Me.Lb17.TabIndex = 78
        Me.Lb17.Text = "18"
        Me.Lb17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb16
        '
        Me.Lb16.BackColor = System.Drawing.Color.Transparent
        Me.Lb16.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb16.ForeColor = System.Drawing.Color.Black
        Me.Lb16.ImageKey = "(none)"
        Me.Lb16.Location = New System.Drawing.Point(233, 119)
        Me.Lb16.Name = "Lb16"
        Me.Lb16.Size = New System.Drawing.Size(42, 15)
        Me.Lb16.TabIndex = 77
        Me.Lb16.Text = "17"
        Me.Lb16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb15
        '
        Me.Lb15.BackColor = System.Drawing.Color.Transparent
        Me.Lb15.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb15.ForeColor = System.Drawing.Color.Black
        Me.Lb15.ImageKey = "(none)"
        Me.Lb15.Location = New System.Drawing.Point(175, 119)
        Me.Lb15.Name = "Lb15"
        Me.Lb15.Size = New System.Drawing.Size(42, 15)
        Me.Lb15.TabIndex = 76
        Me.Lb15.Text = "16"
        Me.Lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb14
        '
        Me.Lb14.BackColor = System.Drawing.Color.Transparent
        Me.Lb14.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb14.ForeColor = System.Drawing.Color.Black
        Me.Lb14.ImageKey = "(none)"
        Me.Lb14.Location = New System.Drawing.Point(116, 119)
        Me.Lb14.Name = "Lb14"
        Me.Lb14.Size = New System.Drawing.Size(42, 15)
        Me.Lb14.TabIndex = 75
        Me.Lb14.Text = "15"
        Me.Lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb13
        '
        Me.Lb13.BackColor = System.Drawing.Color.Transparent
        Me.Lb13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb13.ForeColor = System.Drawing.Color.Black
        Me.Lb13.ImageKey = "(none)"
        Me.Lb13.Location = New System.Drawing.Point(58, 119)
        Me.Lb13.Name = "Lb13"
        Me.Lb13.Size = New System.Drawing.Size(42, 15)
        Me.Lb13.TabIndex = 74
        Me.Lb13.Text = "14"
        Me.Lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb12
        '
        Me.Lb12.BackColor = System.Drawing.Color.Transparent
        Me.Lb12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb12.ForeColor = System.Drawing.Color.Black
        Me.Lb12.ImageKey = "(none)"
        Me.Lb12.Location = New System.Drawing.Point(4, 119)
        Me.Lb12.Name = "Lb12"
        Me.Lb12.Size = New System.Drawing.Size(42, 15)
        Me.Lb12.TabIndex = 73
        Me.Lb12.Text = "13"
        Me.Lb12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbRed13
        '
        Me.TbRed13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed13.Location = New System.Drawing.Point(58, 137)
        Me.TbRed13.MaxLength = 2
        Me.TbRed13.Multiline = True
        Me.TbRed13.Name = "TbRed13"
        Me.TbRed13.Size = New System.Drawing.Size(42, 30)
        Me.TbRed13.TabIndex = 68
        Me.TbRed13.Tag = "13"
        Me.TbRed13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed12
        '
        Me.TbRed12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed12.Location = New System.Drawing.Point(4, 137)
        Me.TbRed12.MaxLength = 2
        Me.TbRed12.Multiline = True
        Me.TbRed12.Name = "TbRed12"
        Me.TbRed12.Size = New System.Drawing.Size(42, 30)
        Me.TbRed12.TabIndex = 67
        Me.TbRed12.Tag = "12"
        Me.TbRed12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed17
        '
        Me.TbRed17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed17.Location = New System.Drawing.Point(288, 137)
        Me.TbRed17.MaxLength = 2
        Me.TbRed17.Multiline = True
        Me.TbRed17.Name = "TbRed17"
        Me.TbRed17.Size = New System.Drawing.Size(42, 30)
        Me.TbRed17.TabIndex = 69
        Me.TbRed17.Tag = "17"
        Me.TbRed17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed14
        '
        Me.TbRed14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed14.Location = New System.Drawing.Point(116, 137)
        Me.TbRed14.MaxLength = 2
        Me.TbRed14.Multiline = True
        Me.TbRed14.Name = "TbRed14"
        Me.TbRed14.Size = New System.Drawing.Size(42, 30)
        Me.TbRed14.TabIndex = 70
        Me.TbRed14.Tag = "14"
        Me.TbRed14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed15
        '
        Me.TbRed15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed15.Location = New System.Drawing.Point(175, 137)
        Me.TbRed15.MaxLength = 2
        Me.TbRed15.Multiline = True
        Me.TbRed15.Name = "TbRed15"
        Me.TbRed15.Size = New System.Drawing.Size(42, 30)
        Me.TbRed15.TabIndex = 71
        Me.TbRed15.Tag = "15"
        Me.TbRed15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed16
        '
        Me.TbRed16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed16.Location = New System.Drawing.Point(233, 137)
        Me.TbRed16.MaxLength = 2
        Me.TbRed16.Multiline = True
        Me.TbRed16.Name = "TbRed16"
        Me.TbRed16.Size = New System.Drawing.Size(42, 30)
        Me.TbRed16.TabIndex = 72
        Me.TbRed16.Tag = "16"
        Me.TbRed16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb11
        '
        Me.Lb11.BackColor = System.Drawing.Color.Transparent
        Me.Lb11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb11.ForeColor = System.Drawing.Color.Black
        Me.Lb11.ImageKey = "(none)"
        Me.Lb11.Location = New System.Drawing.Point(288, 69)
        Me.Lb11.Name = "Lb11"
        Me.Lb11.Size = New System.Drawing.Size(42, 15)
        Me.Lb11.TabIndex = 66
        Me.Lb11.Text = "12"
        Me.Lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb10
        '
        Me.Lb10.BackColor = System.Drawing.Color.Transparent
        Me.Lb10.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb10.ForeColor = System.Drawing.Color.Black
        Me.Lb10.ImageKey = "(none)"
        Me.Lb10.Location = New System.Drawing.Point(233, 69)
        Me.Lb10.Name = "Lb10"
        Me.Lb10.Size = New System.Drawing.Size(42, 15)
        Me.Lb10.TabIndex = 65
        Me.Lb10.Text = "11"
        Me.Lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb9
        '
        Me.Lb9.BackColor = System.Drawing.Color.Transparent
        Me.Lb9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb9.ForeColor = System.Drawing.Color.Black
        Me.Lb9.ImageKey = "(none)"
        Me.Lb9.Location = New System.Drawing.Point(175, 69)
        Me.Lb9.Name = "Lb9"
        Me.Lb9.Size = New System.Drawing.Size(42, 15)
        Me.Lb9.TabIndex = 64
        Me.Lb9.Text = "10"
        Me.Lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb8
        '
        Me.Lb8.BackColor = System.Drawing.Color.Transparent
        Me.Lb8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb8.ForeColor = System.Drawing.Color.Black
        Me.Lb8.ImageKey = "(none)"
        Me.Lb8.Location = New System.Drawing.Point(116, 69)
        Me.Lb8.Name = "Lb8"
        Me.Lb8.Size = New System.Drawing.Size(42, 15)
        Me.Lb8.TabIndex = 63
        Me.Lb8.Text = "9"
        Me.Lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb7
        '
        Me.Lb7.BackColor = System.Drawing.Color.Transparent
        Me.Lb7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb7.ForeColor = System.Drawing.Color.Black
        Me.Lb7.ImageKey = "(none)"
        Me.Lb7.Location = New System.Drawing.Point(58, 69)
        Me.Lb7.Name = "Lb7"
        Me.Lb7.Size = New System.Drawing.Size(42, 15)
        Me.Lb7.TabIndex = 62
        Me.Lb7.Text = "8"
        Me.Lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb6
        '
        Me.Lb6.BackColor = System.Drawing.Color.Transparent
        Me.Lb6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb6.ForeColor = System.Drawing.Color.Black
        Me.Lb6.ImageKey = "(none)"
        Me.Lb6.Location = New System.Drawing.Point(4, 69)
        Me.Lb6.Name = "Lb6"
        Me.Lb6.Size = New System.Drawing.Size(42, 15)
        Me.Lb6.TabIndex = 61
        Me.Lb6.Text = "7"
        Me.Lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbRed07
        '
        Me.TbRed07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed07.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed07.Location = New System.Drawing.Point(58, 86)
        Me.TbRed07.MaxLength = 2
        Me.TbRed07.Multiline = True
        Me.TbRed07.Name = "TbRed07"
        Me.TbRed07.Size = New System.Drawing.Size(42, 30)
        Me.TbRed07.TabIndex = 56
        Me.TbRed07.Tag = "7"
        Me.TbRed07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed06
        '
        Me.TbRed06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed06.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed06.Location = New System.Drawing.Point(4, 86)
        Me.TbRed06.MaxLength = 2
        Me.TbRed06.Multiline = True
        Me.TbRed06.Name = "TbRed06"
        Me.TbRed06.Size = New System.Drawing.Size(42, 30)
        Me.TbRed06.TabIndex = 55
        Me.TbRed06.Tag = "6"
        Me.TbRed06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed11
        '
        Me.TbRed11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed11.Location = New System.Drawing.Point(288, 86)
        Me.TbRed11.MaxLength = 2
        Me.TbRed11.Multiline = True
        Me.TbRed11.Name = "TbRed11"
        Me.TbRed11.Size = New System.Drawing.Size(42, 30)
        Me.TbRed11.TabIndex = 57
        Me.TbRed11.Tag = "11"
        Me.TbRed11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed08
        '
        Me.TbRed08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed08.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed08.Location = New System.Drawing.Point(116, 86)
        Me.TbRed08.MaxLength = 2
        Me.TbRed08.Multiline = True
        Me.TbRed08.Name = "TbRed08"
        Me.TbRed08.Size = New System.Drawing.Size(42, 30)
        Me.TbRed08.TabIndex = 58
        Me.TbRed08.Tag = "8"
        Me.TbRed08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed09
        '
        Me.TbRed09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed09.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed09.Location = New System.Drawing.Point(175, 86)
        Me.TbRed09.MaxLength = 2
        Me.TbRed09.Multiline = True
        Me.TbRed09.Name = "TbRed09"
        Me.TbRed09.Size = New System.Drawing.Size(42, 30)
        Me.TbRed09.TabIndex = 59
        Me.TbRed09.Tag = "9"
        Me.TbRed09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbRed10
        '
        Me.TbRed10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbRed10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbRed10.Location = New System.Drawing.Point(233, 86)
        Me.TbRed10.MaxLength = 2
        Me.TbRed10.Multiline = True
        Me.TbRed10.Name = "TbRed10"
        Me.TbRed10.Size = New System.Drawing.Size(42, 30)
        Me.TbRed10.TabIndex = 60
        Me.TbRed10.Tag = "10"
        Me.TbRed10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb5
        '
        Me.Lb5.BackColor = System.Drawing.Color.Transparent
        Me.Lb5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb5.ForeColor = System.Drawing.Color.Black
        Me.Lb5.ImageKey = "(none)"
        Me.Lb5.Location = New System.Drawing.Point(288, 23)
        Me.Lb5.Name = "Lb5"
        Me.Lb5.Size = New System.Drawing.Size(42, 15)
        Me.Lb5.TabIndex = 54
        Me.Lb5.Text = "6"
        Me.Lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb4
        '
        Me.Lb4.BackColor = System.Drawing.Color.Transparent
        Me.Lb4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb4.ForeColor = System.Drawing.Color.Black
        Me.Lb4.ImageKey = "(none)"
        Me.Lb4.Location = New System.Drawing.Point(233, 23)
        Me.Lb4.Name = "Lb4"
        Me.Lb4.Size = New System.Drawing.Size(42, 15)
        Me.Lb4.TabIndex = 53
        Me.Lb4.Text = "5"
        Me.Lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb3
        '
        Me.Lb3.BackColor = System.Drawing.Color.Transparent
        Me.Lb3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb3.ForeColor = System.Drawing.Color.Black
        Me.Lb3.ImageKey = "(none)"
        Me.Lb3.Location = New System.Drawing.Point(175, 23)
        Me.Lb3.Name = "Lb3"
        Me.Lb3.Size = New System.Drawing.Size(42, 15)
        Me.Lb3.TabIndex = 52
        Me.Lb3.Text = "4"
        Me.Lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb2
        '
        Me.Lb2.BackColor = System.Drawing.Color.Transparent
        Me.Lb2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb2.ForeColor = System.Drawing.Color.Black
        Me.Lb2.ImageKey = "(none)"
        Me.Lb2.Location = New System.Drawing.Point(116, 23)
        Me.Lb2.Name = "Lb2"
        Me.Lb2.Size = New System.Drawing.Size(42, 15)
        Me.Lb2.TabIndex = 51
        Me.Lb2.Text = "3"
        Me.Lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb1
        '
        Me.Lb1.BackColor = System.Drawing.Color.Transparent
        Me.Lb1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Lb1.ForeColor = System.Drawing.Color.Black
        Me.Lb1.ImageKey = "(none)"
        Me.Lb1.Location = New System.Drawing.Point(58, 23)
        Me.Lb1.Name = "Lb1"
        Me.Lb1.Size = New System.Drawing.Size(42, 15)
        Me.Lb1.TabIndex = 50
        Me.Lb1.Text = "2"
        Me.Lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlBlack
        '
        Me.PnlBlack.BackColor = System.Drawing.Color.Transparent
        Me.PnlBlack.Controls.Add(Me.LblBlack)
        Me.PnlBlack.Controls.Add(Me.Lb119)
        Me.PnlBlack.Controls.Add(Me.Lb118)
        Me.PnlBlack.Controls.Add(Me.Lb117)
        Me.PnlBlack.Controls.Add(Me.Lb116)
        Me.PnlBlack.Controls.Add(Me.Lb115)
        Me.PnlBlack.Controls.Add(Me.Lb114)
        Me.PnlBlack.Controls.Add(Me.TbBlack55)
        Me.PnlBlack.Controls.Add(Me.TbBlack54)
        Me.PnlBlack.Controls.Add(Me.TbBlack59)
        Me.PnlBlack.Controls.Add(Me.TbBlack56)
        Me.PnlBlack.Controls.Add(Me.TbBlack57)
        Me.PnlBlack.Controls.Add(Me.TbBlack58)
        Me.PnlBlack.Controls.Add(Me.Lb113)
        Me.PnlBlack.Controls.Add(Me.Lb112)
        Me.PnlBlack.Controls.Add(Me.Lb111)
        Me.PnlBlack.Controls.Add(Me.Lb110)
        Me.PnlBlack.Controls.Add(Me.Lb109)
        Me.PnlBlack.Controls.Add(Me.Lb108)
        Me.PnlBlack.Controls.Add(Me.TbBlack49)
        Me.PnlBlack.Controls.Add(Me.TbBlack48)
        Me.PnlBlack.Controls.Add(Me.TbBlack53)
        Me.PnlBlack.Controls.Add(Me.TbBlack50)
        Me.PnlBlack.Controls.Add(Me.TbBlack51)
        Me.PnlBlack.Controls.Add(Me.TbBlack52)
        Me.PnlBlack.Controls.Add(Me.Lb107)
        Me.PnlBlack.Controls.Add(Me.Lb106)
        Me.PnlBlack.Controls.Add(Me.Lb105)
        Me.PnlBlack.Controls.Add(Me.Lb104)
        Me.PnlBlack.Controls.Add(Me.Lb103)
        Me.PnlBlack.Controls.Add(Me.Lb102)
        Me.PnlBlack.Controls.Add(Me.TbBlack43)
        Me.PnlBlack.Controls.Add(Me.TbBlack42)
    End Sub

End Class
