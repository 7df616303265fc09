Partial Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Tb42
        '
        Me.Tb42.Size = New System.Drawing.Size(52, 30)
        Me.Tb42.TabIndex = 385
        Me.Tb42.Tag = 42
        Me.Tb42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb43
        '
        Me.Tb43.BackColor = System.Drawing.Color.White
        Me.Tb43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb43.Location = New System.Drawing.Point(769, 297)
        Me.Tb43.MaxLength = 5
        Me.Tb43.Multiline = True
        Me.Tb43.Name = "Tb43"
        Me.Tb43.Size = New System.Drawing.Size(52, 30)
        Me.Tb43.TabIndex = 387
        Me.Tb43.Tag = 43
        Me.Tb43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb44
        '
        Me.Tb44.BackColor = System.Drawing.Color.White
        Me.Tb44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb44.Location = New System.Drawing.Point(843, 297)
        Me.Tb44.MaxLength = 5
        Me.Tb44.Multiline = True
        Me.Tb44.Name = "Tb44"
        Me.Tb44.Size = New System.Drawing.Size(52, 30)
        Me.Tb44.TabIndex = 389
        Me.Tb44.Tag = 44
        Me.Tb44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb45
        '
        Me.Tb45.BackColor = System.Drawing.Color.White
        Me.Tb45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb45.Location = New System.Drawing.Point(917, 297)
        Me.Tb45.MaxLength = 5
        Me.Tb45.Multiline = True
        Me.Tb45.Name = "Tb45"
        Me.Tb45.Size = New System.Drawing.Size(52, 30)
        Me.Tb45.TabIndex = 391
        Me.Tb45.Tag = 45
        Me.Tb45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb46
        '
        Me.Tb46.BackColor = System.Drawing.Color.White
        Me.Tb46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb46.Location = New System.Drawing.Point(991, 297)
        Me.Tb46.MaxLength = 5
        Me.Tb46.Multiline = True
        Me.Tb46.Name = "Tb46"
        Me.Tb46.Size = New System.Drawing.Size(52, 30)
        Me.Tb46.TabIndex = 393
        Me.Tb46.Tag = 46
        Me.Tb46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb47
        '
        Me.Tb47.BackColor = System.Drawing.Color.White
        Me.Tb47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb47.Location = New System.Drawing.Point(1065, 297)
        Me.Tb47.MaxLength = 5
        Me.Tb47.Multiline = True
        Me.Tb47.Name = "Tb47"
        Me.Tb47.Size = New System.Drawing.Size(52, 30)
        Me.Tb47.TabIndex = 395
        Me.Tb47.Tag = 47
        Me.Tb47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb48
        '
        Me.Tb48.BackColor = System.Drawing.Color.White
        Me.Tb48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb48.Location = New System.Drawing.Point(1139, 297)
        Me.Tb48.MaxLength = 5
        Me.Tb48.Multiline = True
        Me.Tb48.Name = "Tb48"
        Me.Tb48.Size = New System.Drawing.Size(52, 30)
        Me.Tb48.TabIndex = 397
        Me.Tb48.Tag = 48
        Me.Tb48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb49
        '
        Me.Tb49.BackColor = System.Drawing.Color.White
        Me.Tb49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb49.Location = New System.Drawing.Point(1213, 297)
        Me.Tb49.MaxLength = 5
        Me.Tb49.Multiline = True
        Me.Tb49.Name = "Tb49"
        Me.Tb49.Size = New System.Drawing.Size(52, 30)
        Me.Tb49.TabIndex = 399
        Me.Tb49.Tag = 49
        Me.Tb49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb50
        '
        Me.Tb50.BackColor = System.Drawing.Color.White
        Me.Tb50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb50.Location = New System.Drawing.Point(547, 349)
        Me.Tb50.MaxLength = 5
        Me.Tb50.Multiline = True
        Me.Tb50.Name = "Tb50"
        Me.Tb50.Size = New System.Drawing.Size(52, 30)
        Me.Tb50.TabIndex = 401
        Me.Tb50.Tag = 50
        Me.Tb50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb51
        '
        Me.Tb51.BackColor = System.Drawing.Color.White
        Me.Tb51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb51.Location = New System.Drawing.Point(621, 349)
        Me.Tb51.MaxLength = 5
        Me.Tb51.Multiline = True
        Me.Tb51.Name = "Tb51"
        Me.Tb51.Size = New System.Drawing.Size(52, 30)
        Me.Tb51.TabIndex = 403
        Me.Tb51.Tag = 51
        Me.Tb51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb52
        '
        Me.Tb52.BackColor = System.Drawing.Color.White
        Me.Tb52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb52.Location = New System.Drawing.Point(695, 349)
        Me.Tb52.MaxLength = 5
        Me.Tb52.Multiline = True
        Me.Tb52.Name = "Tb52"
        Me.Tb52.Size = New System.Drawing.Size(52, 30)
        Me.Tb52.TabIndex = 405
        Me.Tb52.Tag = 52
        Me.Tb52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb53
        '
        Me.Tb53.BackColor = System.Drawing.Color.White
        Me.Tb53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb53.Location = New System.Drawing.Point(769, 349)
        Me.Tb53.MaxLength = 5
        Me.Tb53.Multiline = True
        Me.Tb53.Name = "Tb53"
        Me.Tb53.Size = New System.Drawing.Size(52, 30)
        Me.Tb53.TabIndex = 407
        Me.Tb53.Tag = 53
        Me.Tb53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb54
        '
        Me.Tb54.BackColor = System.Drawing.Color.White
        Me.Tb54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb54.Location = New System.Drawing.Point(843, 349)
        Me.Tb54.MaxLength = 5
        Me.Tb54.Multiline = True
        Me.Tb54.Name = "Tb54"
        Me.Tb54.Size = New System.Drawing.Size(52, 30)
        Me.Tb54.TabIndex = 409
        Me.Tb54.Tag = 54
        Me.Tb54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb55
        '
        Me.Tb55.BackColor = System.Drawing.Color.White
        Me.Tb55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb55.Location = New System.Drawing.Point(917, 349)
        Me.Tb55.MaxLength = 5
        Me.Tb55.Multiline = True
        Me.Tb55.Name = "Tb55"
        Me.Tb55.Size = New System.Drawing.Size(52, 30)
        Me.Tb55.TabIndex = 411
        Me.Tb55.Tag = 55
        Me.Tb55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb56
        '
        Me.Tb56.BackColor = System.Drawing.Color.White
        Me.Tb56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb56.Location = New System.Drawing.Point(991, 349)
        Me.Tb56.MaxLength = 5
        Me.Tb56.Multiline = True
        Me.Tb56.Name = "Tb56"
        Me.Tb56.Size = New System.Drawing.Size(52, 30)
        Me.Tb56.TabIndex = 413
        Me.Tb56.Tag = 56
        Me.Tb56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb57
        '
        Me.Tb57.BackColor = System.Drawing.Color.White
        Me.Tb57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb57.Location = New System.Drawing.Point(1065, 349)
        Me.Tb57.MaxLength = 5
        Me.Tb57.Multiline = True
        Me.Tb57.Name = "Tb57"
        Me.Tb57.Size = New System.Drawing.Size(52, 30)
        Me.Tb57.TabIndex = 415
        Me.Tb57.Tag = 57
        Me.Tb57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb58
        '
        Me.Tb58.BackColor = System.Drawing.Color.White
        Me.Tb58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb58.Location = New System.Drawing.Point(1139, 349)
        Me.Tb58.MaxLength = 5
        Me.Tb58.Multiline = True
        Me.Tb58.Name = "Tb58"
        Me.Tb58.Size = New System.Drawing.Size(52, 30)
        Me.Tb58.TabIndex = 417
        Me.Tb58.Tag = 58
        Me.Tb58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb59
        '
        Me.Tb59.BackColor = System.Drawing.Color.White
        Me.Tb59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb59.Location = New System.Drawing.Point(1213, 349)
        Me.Tb59.MaxLength = 5
        Me.Tb59.Multiline = True
        Me.Tb59.Name = "Tb59"
        Me.Tb59.Size = New System.Drawing.Size(52, 30)
        Me.Tb59.TabIndex = 419
        Me.Tb59.Tag = 59
        Me.Tb59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb60
        '
        Me.Tb60.BackColor = System.Drawing.Color.White
        Me.Tb60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb60.Location = New System.Drawing.Point(547, 401)
        Me.Tb60.MaxLength = 5
        Me.Tb60.Multiline = True
        Me.Tb60.Name = "Tb60"
        Me.Tb60.Size = New System.Drawing.Size(52, 30)
        Me.Tb60.TabIndex = 421
        Me.Tb60.Tag = 60
        Me.Tb60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb61
        '
        Me.Tb61.BackColor = System.Drawing.Color.White
        Me.Tb61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb61.Location = New System.Drawing.Point(621, 401)
        Me.Tb61.MaxLength = 5
        Me.Tb61.Multiline = True
        Me.Tb61.Name = "Tb61"
        Me.Tb61.Size = New System.Drawing.Size(52, 30)
        Me.Tb61.TabIndex = 423
        Me.Tb61.Tag = 61
        Me.Tb61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb62
        '
        Me.Tb62.BackColor = System.Drawing.Color.White
        Me.Tb62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb62.Location = New System.Drawing.Point(695, 401)
        Me.Tb62.MaxLength = 5
        Me.Tb62.Multiline = True
        Me.Tb62.Name = "Tb62"
        Me.Tb62.Size = New System.Drawing.Size(52, 30)
        Me.Tb62.TabIndex = 425
        Me.Tb62.Tag = 62
        Me.Tb62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb63
        '
        Me.Tb63.BackColor = System.Drawing.Color.White
        Me.Tb63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb63.Location = New System.Drawing.Point(769, 401)
        Me.Tb63.MaxLength = 5
        Me.Tb63.Multiline = True
        Me.Tb63.Name = "Tb63"
        Me.Tb63.Size = New System.Drawing.Size(52, 30)
        Me.Tb63.TabIndex = 427
        Me.Tb63.Tag = 63
        Me.Tb63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb64
        '
        Me.Tb64.BackColor = System.Drawing.Color.White
        Me.Tb64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb64.Location = New System.Drawing.Point(843, 401)
        Me.Tb64.MaxLength = 5
        Me.Tb64.Multiline = True
        Me.Tb64.Name = "Tb64"
        Me.Tb64.Size = New System.Drawing.Size(52, 30)
        Me.Tb64.TabIndex = 429
        Me.Tb64.Tag = 64
        Me.Tb64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb65
        '
        Me.Tb65.BackColor = System.Drawing.Color.White
        Me.Tb65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb65.Location = New System.Drawing.Point(917, 401)
        Me.Tb65.MaxLength = 5
        Me.Tb65.Multiline = True
        Me.Tb65.Name = "Tb65"
        Me.Tb65.Size = New System.Drawing.Size(52, 30)
        Me.Tb65.TabIndex = 431
        Me.Tb65.Tag = 65
        Me.Tb65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb66
        '
        Me.Tb66.BackColor = System.Drawing.Color.White
        Me.Tb66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb66.Location = New System.Drawing.Point(991, 401)
        Me.Tb66.MaxLength = 5
        Me.Tb66.Multiline = True
        Me.Tb66.Name = "Tb66"
        Me.Tb66.Size = New System.Drawing.Size(52, 30)
        Me.Tb66.TabIndex = 433
        Me.Tb66.Tag = 66
        Me.Tb66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb67
        '
        Me.Tb67.BackColor = System.Drawing.Color.White
        Me.Tb67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb67.Location = New System.Drawing.Point(1065, 401)
        Me.Tb67.MaxLength = 5
        Me.Tb67.Multiline = True
        Me.Tb67.Name = "Tb67"
        Me.Tb67.Size = New System.Drawing.Size(52, 30)
        Me.Tb67.TabIndex = 435
        Me.Tb67.Tag = 67
        Me.Tb67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb68
        '
        Me.Tb68.BackColor = System.Drawing.Color.White
        Me.Tb68.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb68.Location = New System.Drawing.Point(1139, 401)
        Me.Tb68.MaxLength = 5
        Me.Tb68.Multiline = True
        Me.Tb68.Name = "Tb68"
        Me.Tb68.Size = New System.Drawing.Size(52, 30)
        Me.Tb68.TabIndex = 437
        Me.Tb68.Tag = 68
        Me.Tb68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb69
        '
        Me.Tb69.BackColor = System.Drawing.Color.White
        Me.Tb69.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb69.Location = New System.Drawing.Point(1213, 401)
        Me.Tb69.MaxLength = 5
        Me.Tb69.Multiline = True
        Me.Tb69.Name = "Tb69"
        Me.Tb69.Size = New System.Drawing.Size(52, 30)
        Me.Tb69.TabIndex = 439
        Me.Tb69.Tag = 69
        Me.Tb69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb70
        '
        Me.Tb70.BackColor = System.Drawing.Color.White
        Me.Tb70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb70.Location = New System.Drawing.Point(547, 453)
        Me.Tb70.MaxLength = 5
        Me.Tb70.Multiline = True
        Me.Tb70.Name = "Tb70"
        Me.Tb70.Size = New System.Drawing.Size(52, 30)
        Me.Tb70.TabIndex = 441
        Me.Tb70.Tag = 70
        Me.Tb70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb71
        '
        Me.Tb71.BackColor = System.Drawing.Color.White
        Me.Tb71.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb71.Location = New System.Drawing.Point(621, 453)
        Me.Tb71.MaxLength = 5
        Me.Tb71.Multiline = True
        Me.Tb71.Name = "Tb71"
        Me.Tb71.Size = New System.Drawing.Size(52, 30)
        Me.Tb71.TabIndex = 443
        Me.Tb71.Tag = 71
        Me.Tb71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb72
        '
        Me.Tb72.BackColor = System.Drawing.Color.White
        Me.Tb72.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb72.Location = New System.Drawing.Point(695, 453)
        Me.Tb72.MaxLength = 5
        Me.Tb72.Multiline = True
        Me.Tb72.Name = "Tb72"
        Me.Tb72.Size = New System.Drawing.Size(52, 30)
        Me.Tb72.TabIndex = 445
        Me.Tb72.Tag = 72
        Me.Tb72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb73
        '
        Me.Tb73.BackColor = System.Drawing.Color.White
        Me.Tb73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb73.Location = New System.Drawing.Point(769, 453)
        Me.Tb73.MaxLength = 5
        Me.Tb73.Multiline = True
        Me.Tb73.Name = "Tb73"
        Me.Tb73.Size = New System.Drawing.Size(52, 30)
        Me.Tb73.TabIndex = 447
        Me.Tb73.Tag = 73
        Me.Tb73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb74
        '
        Me.Tb74.BackColor = System.Drawing.Color.White
        Me.Tb74.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb74.Location = New System.Drawing.Point(843, 453)
        Me.Tb74.MaxLength = 5
        Me.Tb74.Multiline = True
        Me.Tb74.Name = "Tb74"
        Me.Tb74.Size = New System.Drawing.Size(52, 30)
        Me.Tb74.TabIndex = 449
        Me.Tb74.Tag = 74
        Me.Tb74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb75
        '
        Me.Tb75.BackColor = System.Drawing.Color.White
        Me.Tb75.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb75.Location = New System.Drawing.Point(917, 453)
        Me.Tb75.MaxLength = 5
        Me.Tb75.Multiline = True
        Me.Tb75.Name = "Tb75"
        Me.Tb75.Size = New System.Drawing.Size(52, 30)
        Me.Tb75.TabIndex = 451
        Me.Tb75.Tag = 75
        Me.Tb75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb76
        '
        Me.Tb76.BackColor = System.Drawing.Color.White
        Me.Tb76.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb76.Location = New System.Drawing.Point(991, 453)
        Me.Tb76.MaxLength = 5
        Me.Tb76.Multiline = True
        Me.Tb76.Name = "Tb76"
        Me.Tb76.Size = New System.Drawing.Size(52, 30)
        Me.Tb76.TabIndex = 453
        Me.Tb76.Tag = 76
        Me.Tb76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb77
        '
        Me.Tb77.BackColor = System.Drawing.Color.White
        Me.Tb77.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb77.Location = New System.Drawing.Point(1065, 453)
        Me.Tb77.MaxLength = 5
        Me.Tb77.Multiline = True
        Me.Tb77.Name = "Tb77"
        Me.Tb77.Size = New System.Drawing.Size(52, 30)
        Me.Tb77.TabIndex = 455
        Me.Tb77.Tag = 77
        Me.Tb77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb78
        '
        Me.Tb78.BackColor = System.Drawing.Color.White
        Me.Tb78.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb78.Location = New System.Drawing.Point(1139, 453)
        Me.Tb78.MaxLength = 5
        Me.Tb78.Multiline = True
        Me.Tb78.Name = "Tb78"
        Me.Tb78.Size = New System.Drawing.Size(52, 30)
        Me.Tb78.TabIndex = 457
        Me.Tb78.Tag = 78
        Me.Tb78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb79
        '
        Me.Tb79.BackColor = System.Drawing.Color.White
        Me.Tb79.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb79.Location = New System.Drawing.Point(1213, 453)
        Me.Tb79.MaxLength = 5
        Me.Tb79.Multiline = True
        Me.Tb79.Name = "Tb79"
        Me.Tb79.Size = New System.Drawing.Size(52, 30)
        Me.Tb79.TabIndex = 459
        Me.Tb79.Tag = 79
        Me.Tb79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb80
        '
        Me.Tb80.BackColor = System.Drawing.Color.White
        Me.Tb80.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb80.Location = New System.Drawing.Point(547, 505)
        Me.Tb80.MaxLength = 5
        Me.Tb80.Multiline = True
        Me.Tb80.Name = "Tb80"
        Me.Tb80.Size = New System.Drawing.Size(52, 30)
        Me.Tb80.TabIndex = 461
        Me.Tb80.Tag = 80
        Me.Tb80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb81
        '
        Me.Tb81.BackColor = System.Drawing.Color.White
        Me.Tb81.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb81.Location = New System.Drawing.Point(621, 505)
        Me.Tb81.MaxLength = 5
        Me.Tb81.Multiline = True
        Me.Tb81.Name = "Tb81"
        Me.Tb81.Size = New System.Drawing.Size(52, 30)
        Me.Tb81.TabIndex = 463
        Me.Tb81.Tag = 81
        Me.Tb81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb82
        '
        Me.Tb82.BackColor = System.Drawing.Color.White
        Me.Tb82.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb82.Location = New System.Drawing.Point(695, 505)
        Me.Tb82.MaxLength = 5
        Me.Tb82.Multiline = True
        Me.Tb82.Name = "Tb82"
        Me.Tb82.Size = New System.Drawing.Size(52, 30)
        Me.Tb82.TabIndex = 465
        Me.Tb82.Tag = 82
        Me.Tb82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb83
        '
        Me.Tb83.BackColor = System.Drawing.Color.White
        Me.Tb83.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb83.Location = New System.Drawing.Point(769, 505)
        Me.Tb83.MaxLength = 5
        Me.Tb83.Multiline = True
        Me.Tb83.Name = "Tb83"
        Me.Tb83.Size = New System.Drawing.Size(52, 30)
        Me.Tb83.TabIndex = 467
        Me.Tb83.Tag = 83
        Me.Tb83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb84
        '
        Me.Tb84.BackColor = System.Drawing.Color.White
        Me.Tb84.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb84.Location = New System.Drawing.Point(843, 505)
        Me.Tb84.MaxLength = 5
        Me.Tb84.Multiline = True
        Me.Tb84.Name = "Tb84"
        Me.Tb84.Size = New System.Drawing.Size(52, 30)
        Me.Tb84.TabIndex = 469
        Me.Tb84.Tag = 84
        Me.Tb84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb85
        '
        Me.Tb85.BackColor = System.Drawing.Color.White
        Me.Tb85.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb85.Location = New System.Drawing.Point(917, 505)
        Me.Tb85.MaxLength = 5
        Me.Tb85.Multiline = True
        Me.Tb85.Name = "Tb85"
        Me.Tb85.Size = New System.Drawing.Size(52, 30)
        Me.Tb85.TabIndex = 471
        Me.Tb85.Tag = 85
        Me.Tb85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb86
        '
        Me.Tb86.BackColor = System.Drawing.Color.White
        Me.Tb86.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb86.Location = New System.Drawing.Point(991, 505)
        Me.Tb86.MaxLength = 5
        Me.Tb86.Multiline = True
        Me.Tb86.Name = "Tb86"
        Me.Tb86.Size = New System.Drawing.Size(52, 30)
        Me.Tb86.TabIndex = 473
        Me.Tb86.Tag = 86
        Me.Tb86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb87
        '
        Me.Tb87.BackColor = System.Drawing.Color.White
        Me.Tb87.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb87.Location = New System.Drawing.Point(1065, 505)
        Me.Tb87.MaxLength = 5
        Me.Tb87.Multiline = True
        Me.Tb87.Name = "Tb87"
        Me.Tb87.Size = New System.Drawing.Size(52, 30)
        Me.Tb87.TabIndex = 475
        Me.Tb87.Tag = 87
        Me.Tb87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb88
        '
        Me.Tb88.BackColor = System.Drawing.Color.White
        Me.Tb88.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb88.Location = New System.Drawing.Point(1139, 505)
        Me.Tb88.MaxLength = 5
        Me.Tb88.Multiline = True
        Me.Tb88.Name = "Tb88"
        Me.Tb88.Size = New System.Drawing.Size(52, 30)
        Me.Tb88.TabIndex = 477
        Me.Tb88.Tag = 88
        Me.Tb88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb89
        '
        Me.Tb89.BackColor = System.Drawing.Color.White
        Me.Tb89.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb89.Location = New System.Drawing.Point(1213, 505)
        Me.Tb89.MaxLength = 5
        Me.Tb89.Multiline = True
        Me.Tb89.Name = "Tb89"
        Me.Tb89.Size = New System.Drawing.Size(52, 30)
        Me.Tb89.TabIndex = 479
        Me.Tb89.Tag = 89
        Me.Tb89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb90
        '
        Me.Tb90.BackColor = System.Drawing.Color.White
        Me.Tb90.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb90.Location = New System.Drawing.Point(547, 557)
        Me.Tb90.MaxLength = 5
        Me.Tb90.Multiline = True
        Me.Tb90.Name = "Tb90"
        Me.Tb90.Size = New System.Drawing.Size(52, 30)
        Me.Tb90.TabIndex = 481
        Me.Tb90.Tag = 90
        Me.Tb90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb91
        '
        Me.Tb91.BackColor = System.Drawing.Color.White
        Me.Tb91.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb91.Location = New System.Drawing.Point(621, 557)
        Me.Tb91.MaxLength = 5
        Me.Tb91.Multiline = True
        Me.Tb91.Name = "Tb91"
        Me.Tb91.Size = New System.Drawing.Size(52, 30)
        Me.Tb91.TabIndex = 483
        Me.Tb91.Tag = 91
        Me.Tb91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb92
        '
        Me.Tb92.BackColor = System.Drawing.Color.White
        Me.Tb92.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb92.Location = New System.Drawing.Point(695, 557)
        Me.Tb92.MaxLength = 5
        Me.Tb92.Multiline = True
        Me.Tb92.Name = "Tb92"
        Me.Tb92.Size = New System.Drawing.Size(52, 30)
        Me.Tb92.TabIndex = 485
        Me.Tb92.Tag = 92
        Me.Tb92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb93
        '
        Me.Tb93.BackColor = System.Drawing.Color.White
        Me.Tb93.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb93.Location = New System.Drawing.Point(769, 557)
        Me.Tb93.MaxLength = 5
        Me.Tb93.Multiline = True
        Me.Tb93.Name = "Tb93"
        Me.Tb93.Size = New System.Drawing.Size(52, 30)
        Me.Tb93.TabIndex = 487
        Me.Tb93.Tag = 93
        Me.Tb93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb94
        '
        Me.Tb94.BackColor = System.Drawing.Color.White
        Me.Tb94.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb94.Location = New System.Drawing.Point(843, 557)
        Me.Tb94.MaxLength = 5
        Me.Tb94.Multiline = True
        Me.Tb94.Name = "Tb94"
        Me.Tb94.Size = New System.Drawing.Size(52, 30)
        Me.Tb94.TabIndex = 489
        Me.Tb94.Tag = 94
        Me.Tb94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb95
        '
        Me.Tb95.BackColor = System.Drawing.Color.White
        Me.Tb95.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb95.Location = New System.Drawing.Point(917, 557)
        Me.Tb95.MaxLength = 5
        Me.Tb95.Multiline = True
        Me.Tb95.Name = "Tb95"
        Me.Tb95.Size = New System.Drawing.Size(52, 30)
        Me.Tb95.TabIndex = 491
        Me.Tb95.Tag = 95
        Me.Tb95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb96
        '
        Me.Tb96.BackColor = System.Drawing.Color.White
        Me.Tb96.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb96.Location = New System.Drawing.Point(991, 557)
        Me.Tb96.MaxLength = 5
        Me.Tb96.Multiline = True
        Me.Tb96.Name = "Tb96"
        Me.Tb96.Size = New System.Drawing.Size(52, 30)
        Me.Tb96.TabIndex = 493
        Me.Tb96.Tag = 96
        Me.Tb96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb97
        '
        Me.Tb97.BackColor = System.Drawing.Color.White
        Me.Tb97.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb97.Location = New System.Drawing.Point(1065, 557)
        Me.Tb97.MaxLength = 5
        Me.Tb97.Multiline = True
        Me.Tb97.Name = "Tb97"
        Me.Tb97.Size = New System.Drawing.Size(52, 30)
        Me.Tb97.TabIndex = 495
        Me.Tb97.Tag = 97
        Me.Tb97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb98
        '
        Me.Tb98.BackColor = System.Drawing.Color.White
        Me.Tb98.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb98.Location = New System.Drawing.Point(1139, 557)
        Me.Tb98.MaxLength = 5
        Me.Tb98.Multiline = True
        Me.Tb98.Name = "Tb98"
        Me.Tb98.Size = New System.Drawing.Size(52, 30)
        Me.Tb98.TabIndex = 497
        Me.Tb98.Tag = 98
        Me.Tb98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb99
        '
        Me.Tb99.BackColor = System.Drawing.Color.White
        Me.Tb99.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb99.Location = New System.Drawing.Point(1213, 557)
        Me.Tb99.MaxLength = 5
        Me.Tb99.Multiline = True
        Me.Tb99.Name = "Tb99"
        Me.Tb99.Size = New System.Drawing.Size(52, 30)
        Me.Tb99.TabIndex = 499
        Me.Tb99.Tag = 99
        Me.Tb99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb0009
        '
        Me.Tb0009.BackColor = System.Drawing.Color.LightGray
        Me.Tb0009.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb0009.Location = New System.Drawing.Point(1287, 89)
        Me.Tb0009.MaxLength = 5
        Me.Tb0009.Multiline = True
        Me.Tb0009.Name = "Tb0009"
        Me.Tb0009.Size = New System.Drawing.Size(52, 30)
        Me.Tb0009.TabIndex = 501
        Me.Tb0009.Tag = 9
        Me.Tb0009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb1019
        '
        Me.Tb1019.BackColor = System.Drawing.Color.LightGray
        Me.Tb1019.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb1019.Location = New System.Drawing.Point(1287, 141)
        Me.Tb1019.MaxLength = 5
        Me.Tb1019.Multiline = True
        Me.Tb1019.Name = "Tb1019"
        Me.Tb1019.Size = New System.Drawing.Size(52, 30)
        Me.Tb1019.TabIndex = 503
        Me.Tb1019.Tag = 19
        Me.Tb1019.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb2029
        '
        Me.Tb2029.BackColor = System.Drawing.Color.LightGray
        Me.Tb2029.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb2029.Location = New System.Drawing.Point(1287, 193)
        Me.Tb2029.MaxLength = 5
        Me.Tb2029.Multiline = True
        Me.Tb2029.Name = "Tb2029"
        Me.Tb2029.Size = New System.Drawing.Size(52, 30)
        Me.Tb2029.TabIndex = 505
        Me.Tb2029.Tag = 29
        Me.Tb2029.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb3039
        '
        Me.Tb3039.BackColor = System.Drawing.Color.LightGray
        Me.Tb3039.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb3039.Location = New System.Drawing.Point(1287, 245)
        Me.Tb3039.MaxLength = 5
        Me.Tb3039.Multiline = True
        Me.Tb3039.Name = "Tb3039"
        Me.Tb3039.Size = New System.Drawing.Size(52, 30)
        Me.Tb3039.TabIndex = 507
        Me.Tb3039.Tag = 39
        Me.Tb3039.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb4049
        '
        Me.Tb4049.BackColor = System.Drawing.Color.LightGray
        Me.Tb4049.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb4049.Location = New System.Drawing.Point(1287, 297)
        Me.Tb4049.MaxLength = 5
        Me.Tb4049.Multiline = True
        Me.Tb4049.Name = "Tb4049"
        Me.Tb4049.Size = New System.Drawing.Size(52, 30)
        Me.Tb4049.TabIndex = 509
        Me.Tb4049.Tag = 49
        Me.Tb4049.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb5059
        '
        Me.Tb5059.BackColor = System.Drawing.Color.LightGray
        Me.Tb5059.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb5059.Location = New System.Drawing.Point(1287, 349)
        Me.Tb5059.MaxLength = 5
        Me.Tb5059.Multiline = True
        Me.Tb5059.Name = "Tb5059"
        Me.Tb5059.Size = New System.Drawing.Size(52, 30)
        Me.Tb5059.TabIndex = 511
        Me.Tb5059.Tag = 59
        Me.Tb5059.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb6069
        '
        Me.Tb6069.BackColor = System.Drawing.Color.LightGray
        Me.Tb6069.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb6069.Location = New System.Drawing.Point(1287, 401)
        Me.Tb6069.MaxLength = 5
        Me.Tb6069.Multiline = True
        Me.Tb6069.Name = "Tb6069"
        Me.Tb6069.Size = New System.Drawing.Size(52, 30)
        Me.Tb6069.TabIndex = 513
        Me.Tb6069.Tag = 69
        Me.Tb6069.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb7079
        '
        Me.Tb7079.BackColor = System.Drawing.Color.LightGray
        Me.Tb7079.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb7079.Location = New System.Drawing.Point(1287, 453)
        Me.Tb7079.MaxLength = 5
        Me.Tb7079.Multiline = True
        Me.Tb7079.Name = "Tb7079"
        Me.Tb7079.Size = New System.Drawing.Size(52, 30)
        Me.Tb7079.TabIndex = 515
        Me.Tb7079.Tag = 79
        Me.Tb7079.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb8089
        '
        Me.Tb8089.BackColor = System.Drawing.Color.LightGray
        Me.Tb8089.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb8089.Location = New System.Drawing.Point(1287, 505)
        Me.Tb8089.MaxLength = 5
        Me.Tb8089.Multiline = True
        Me.Tb8089.Name = "Tb8089"
        Me.Tb8089.Size = New System.Drawing.Size(52, 30)
        Me.Tb8089.TabIndex = 517
        Me.Tb8089.Tag = 89
        Me.Tb8089.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb9099
        '
        Me.Tb9099.BackColor = System.Drawing.Color.LightGray
        Me.Tb9099.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb9099.Location = New System.Drawing.Point(1287, 557)
        Me.Tb9099.MaxLength = 5
        Me.Tb9099.Multiline = True
        Me.Tb9099.Name = "Tb9099"
        Me.Tb9099.Size = New System.Drawing.Size(52, 30)
        Me.Tb9099.TabIndex = 519
        Me.Tb9099.Tag = 99
        Me.Tb9099.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllB0
        '
        Me.TbAllB0.BackColor = System.Drawing.Color.LightGray
        Me.TbAllB0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllB0.Location = New System.Drawing.Point(547, 608)
        Me.TbAllB0.MaxLength = 5
        Me.TbAllB0.Multiline = True
        Me.TbAllB0.Name = "TbAllB0"
        Me.TbAllB0.Size = New System.Drawing.Size(52, 30)
        Me.TbAllB0.TabIndex = 521
        Me.TbAllB0.Tag = 0
        Me.TbAllB0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllB1
        '
        Me.TbAllB1.BackColor = System.Drawing.Color.LightGray
        Me.TbAllB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllB1.Location = New System.Drawing.Point(621, 608)
        Me.TbAllB1.MaxLength = 5
        Me.TbAllB1.Multiline = True
        Me.TbAllB1.Name = "TbAllB1"
        Me.TbAllB1.Size = New System.Drawing.Size(52, 30)
        Me.TbAllB1.TabIndex = 522
        Me.TbAllB1.Tag = 1
        Me.TbAllB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllB2
        '
        Me.TbAllB2.BackColor = System.Drawing.Color.LightGray
        Me.TbAllB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllB2.Location = New System.Drawing.Point(695, 608)
        Me.TbAllB2.MaxLength = 5
        Me.TbAllB2.Multiline = True
        Me.TbAllB2.Name = "TbAllB2"
        Me.TbAllB2.Size = New System.Drawing.Size(52, 30)
        Me.TbAllB2.TabIndex = 523
        Me.TbAllB2.Tag = 2
        Me.TbAllB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllB3
        '
        Me.TbAllB3.BackColor = System.Drawing.Color.LightGray
        Me.TbAllB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllB3.Location = New System.Drawing.Point(769, 608)
        Me.TbAllB3.MaxLength = 5
        Me.TbAllB3.Multiline = True
        Me.TbAllB3.Name = "TbAllB3"
        Me.TbAllB3.Size = New System.Drawing.Size(52, 30)
        Me.TbAllB3.TabIndex = 524
        Me.TbAllB3.Tag = 3
        Me.TbAllB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllB4
        '
        Me.TbAllB4.BackColor = System.Drawing.Color.LightGray
        Me.TbAllB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllB4.Location = New System.Drawing.Point(843, 608)
        Me.TbAllB4.MaxLength = 5
        Me.TbAllB4.Multiline = True
        Me.TbAllB4.Name = "TbAllB4"
        Me.TbAllB4.Size = New System.Drawing.Size(52, 30)
        Me.TbAllB4.TabIndex = 525
        Me.TbAllB4.Tag = 4
        Me.TbAllB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllB5
        '
        Me.TbAllB5.BackColor = System.Drawing.Color.LightGray
        Me.TbAllB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllB5.Location = New System.Drawing.Point(917, 608)
        Me.TbAllB5.MaxLength = 5
        Me.TbAllB5.Multiline = True
        Me.TbAllB5.Name = "TbAllB5"
        Me.TbAllB5.Size = New System.Drawing.Size(52, 30)
        Me.TbAllB5.TabIndex = 526
        Me.TbAllB5.Tag = 5
        Me.TbAllB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllB6
        '
        Me.TbAllB6.BackColor = System.Drawing.Color.LightGray
        Me.TbAllB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllB6.Location = New System.Drawing.Point(991, 608)
        Me.TbAllB6.MaxLength = 5
        Me.TbAllB6.Multiline = True
        Me.TbAllB6.Name = "TbAllB6"
        Me.TbAllB6.Size = New System.Drawing.Size(52, 30)
        Me.TbAllB6.TabIndex = 527
        Me.TbAllB6.Tag = 6
        Me.TbAllB6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllB7
        '
        Me.TbAllB7.BackColor = System.Drawing.Color.LightGray
        Me.TbAllB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllB7.Location = New System.Drawing.Point(1065, 608)
        Me.TbAllB7.MaxLength = 5
        Me.TbAllB7.Multiline = True
        Me.TbAllB7.Name = "TbAllB7"
        Me.TbAllB7.Size = New System.Drawing.Size(52, 30)
        Me.TbAllB7.TabIndex = 528
        Me.TbAllB7.Tag = 7
        Me.TbAllB7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllB8
        '
        Me.TbAllB8.BackColor = System.Drawing.Color.LightGray
        Me.TbAllB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllB8.Location = New System.Drawing.Point(1139, 608)
        Me.TbAllB8.MaxLength = 5
        Me.TbAllB8.Multiline = True
        Me.TbAllB8.Name = "TbAllB8"
        Me.TbAllB8.Size = New System.Drawing.Size(52, 30)
        Me.TbAllB8.TabIndex = 529
        Me.TbAllB8.Tag = 8
        Me.TbAllB8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllB9
        '
        Me.TbAllB9.BackColor = System.Drawing.Color.LightGray
        Me.TbAllB9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllB9.Location = New System.Drawing.Point(1213, 608)
        Me.TbAllB9.MaxLength = 5
        Me.TbAllB9.Multiline = True
        Me.TbAllB9.Name = "TbAllB9"
        Me.TbAllB9.Size = New System.Drawing.Size(52, 30)
        Me.TbAllB9.TabIndex = 530
        Me.TbAllB9.Tag = 9
        Me.TbAllB9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllC0
        '
        Me.TbAllC0.BackColor = System.Drawing.Color.LightGray
        Me.TbAllC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllC0.Location = New System.Drawing.Point(547, 660)
        Me.TbAllC0.MaxLength = 5
        Me.TbAllC0.Multiline = True
        Me.TbAllC0.Name = "TbAllC0"
        Me.TbAllC0.Size = New System.Drawing.Size(52, 30)
        Me.TbAllC0.TabIndex = 532
        Me.TbAllC0.Tag = 0
        Me.TbAllC0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllC1
        '
        Me.TbAllC1.BackColor = System.Drawing.Color.LightGray
        Me.TbAllC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllC1.Location = New System.Drawing.Point(621, 660)
        Me.TbAllC1.MaxLength = 5
        Me.TbAllC1.Multiline = True
        Me.TbAllC1.Name = "TbAllC1"
        Me.TbAllC1.Size = New System.Drawing.Size(52, 30)
        Me.TbAllC1.TabIndex = 533
        Me.TbAllC1.Tag = 1
        Me.TbAllC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllC2
        '
        Me.TbAllC2.BackColor = System.Drawing.Color.LightGray
        Me.TbAllC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllC2.Location = New System.Drawing.Point(695, 660)
        Me.TbAllC2.MaxLength = 5
        Me.TbAllC2.Multiline = True
        Me.TbAllC2.Name = "TbAllC2"
        Me.TbAllC2.Size = New System.Drawing.Size(52, 30)
        Me.TbAllC2.TabIndex = 534
        Me.TbAllC2.Tag = 2
        Me.TbAllC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllC3
        '
        Me.TbAllC3.BackColor = System.Drawing.Color.LightGray
        Me.TbAllC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllC3.Location = New System.Drawing.Point(769, 660)
        Me.TbAllC3.MaxLength = 5
        Me.TbAllC3.Multiline = True
        Me.TbAllC3.Name = "TbAllC3"
        Me.TbAllC3.Size = New System.Drawing.Size(52, 30)
        Me.TbAllC3.TabIndex = 535
        Me.TbAllC3.Tag = 3
        Me.TbAllC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllC4
        '
        Me.TbAllC4.BackColor = System.Drawing.Color.LightGray
        Me.TbAllC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllC4.Location = New System.Drawing.Point(843, 660)
        Me.TbAllC4.MaxLength = 5
        Me.TbAllC4.Multiline = True
        Me.TbAllC4.Name = "TbAllC4"
        Me.TbAllC4.Size = New System.Drawing.Size(52, 30)
        Me.TbAllC4.TabIndex = 536
        Me.TbAllC4.Tag = 4
        Me.TbAllC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllC5
        '
        Me.TbAllC5.BackColor = System.Drawing.Color.LightGray
        Me.TbAllC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllC5.Location = New System.Drawing.Point(917, 660)
        Me.TbAllC5.MaxLength = 5
        Me.TbAllC5.Multiline = True
        Me.TbAllC5.Name = "TbAllC5"
        Me.TbAllC5.Size = New System.Drawing.Size(52, 30)
        Me.TbAllC5.TabIndex = 537
        Me.TbAllC5.Tag = 5
        Me.TbAllC5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllC6
        '
        Me.TbAllC6.BackColor = System.Drawing.Color.LightGray
        Me.TbAllC6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllC6.Location = New System.Drawing.Point(991, 660)
        Me.TbAllC6.MaxLength = 5
        Me.TbAllC6.Multiline = True
        Me.TbAllC6.Name = "TbAllC6"
        Me.TbAllC6.Size = New System.Drawing.Size(52, 30)
        Me.TbAllC6.TabIndex = 538
        Me.TbAllC6.Tag = 6
        Me.TbAllC6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllC7
        '
        Me.TbAllC7.BackColor = System.Drawing.Color.LightGray
        Me.TbAllC7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllC7.Location = New System.Drawing.Point(1065, 660)
        Me.TbAllC7.MaxLength = 5
        Me.TbAllC7.Multiline = True
        Me.TbAllC7.Name = "TbAllC7"
        Me.TbAllC7.Size = New System.Drawing.Size(52, 30)
        Me.TbAllC7.TabIndex = 539
        Me.TbAllC7.Tag = 7
        Me.TbAllC7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllC8
        '
        Me.TbAllC8.BackColor = System.Drawing.Color.LightGray
        Me.TbAllC8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllC8.Location = New System.Drawing.Point(1139, 660)
        Me.TbAllC8.MaxLength = 5
        Me.TbAllC8.Multiline = True
        Me.TbAllC8.Name = "TbAllC8"
        Me.TbAllC8.Size = New System.Drawing.Size(52, 30)
        Me.TbAllC8.TabIndex = 540
        Me.TbAllC8.Tag = 8
        Me.TbAllC8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbAllC9
        '
        Me.TbAllC9.BackColor = System.Drawing.Color.LightGray
        Me.TbAllC9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAllC9.Location = New System.Drawing.Point(1213, 660)
        Me.TbAllC9.MaxLength = 5
        Me.TbAllC9.Multiline = True
        Me.TbAllC9.Name = "TbAllC9"
        Me.TbAllC9.Size = New System.Drawing.Size(52, 30)
        Me.TbAllC9.TabIndex = 541
        Me.TbAllC9.Tag = 9
        Me.TbAllC9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbLP
        '
        Me.TbLP.BackColor = System.Drawing.Color.White
        Me.TbLP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbLP.Location = New System.Drawing.Point(1320, 698)
        Me.TbLP.MaxLength = 2
        Me.TbLP.Multiline = True
        Me.TbLP.Name = "TbLP"
        Me.TbLP.Size = New System.Drawing.Size(40, 28)
        Me.TbLP.TabIndex = 705
        Me.TbLP.Tag = -1
        Me.TbLP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbBarcode
        '
        Me.TbBarcode.BackColor = System.Drawing.Color.White
        Me.TbBarcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbBarcode.Location = New System.Drawing.Point(1099, 732)
        Me.TbBarcode.Name = "TbBarcode"
        Me.TbBarcode.Size = New System.Drawing.Size(137, 23)
        Me.TbBarcode.TabIndex = 703
        '
        'TbTsnResult
        '
        Me.TbTsnResult.BackColor = System.Drawing.Color.LawnGreen
        Me.TbTsnResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTsnResult.Location = New System.Drawing.Point(826, 734)
        Me.TbTsnResult.Name = "TbTsnResult"
        Me.TbTsnResult.ReadOnly = True
        Me.TbTsnResult.Size = New System.Drawing.Size(80, 25)
        Me.TbTsnResult.TabIndex = 713
        Me.TbTsnResult.Tag = -1
        Me.TbTsnResult.Text = "0"
        Me.TbTsnResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbTicket
        '
        Me.LbTicket.BackColor = System.Drawing.Color.White
        Me.LbTicket.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbTicket.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbTicket.ForeColor = System.Drawing.Color.DarkBlue
        Me.LbTicket.Location = New System.Drawing.Point(748, 734)
        Me.LbTicket.Name = "LbTicket"
        Me.LbTicket.Size = New System.Drawing.Size(70, 26)
        Me.LbTicket.TabIndex = 712
        Me.LbTicket.Text = "0"
        Me.LbTicket.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbBarcodeF8
        '
        Me.LbBarcodeF8.AutoSize = True
        Me.LbBarcodeF8.BackColor = System.Drawing.Color.Transparent
        Me.LbBarcodeF8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbBarcodeF8.ForeColor = System.Drawing.Color.Black
        Me.LbBarcodeF8.Location = New System.Drawing.Point(999, 735)
        Me.LbBarcodeF8.Name = "LbBarcodeF8"
        Me.LbBarcodeF8.Size = New System.Drawing.Size(26, 17)
        Me.LbBarcodeF8.TabIndex = 701
        Me.LbBarcodeF8.Text = "F8"
        '
        'LbBarcodeCaption
        '
        Me.LbBarcodeCaption.AutoSize = True
        Me.LbBarcodeCaption.BackColor = System.Drawing.Color.Transparent
        Me.LbBarcodeCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbBarcodeCaption.ForeColor = System.Drawing.Color.Black
        Me.LbBarcodeCaption.Location = New System.Drawing.Point(1025, 735)
        Me.LbBarcodeCaption.Name = "LbBarcodeCaption"
        Me.LbBarcodeCaption.Size = New System.Drawing.Size(73, 17)
        Me.LbBarcodeCaption.TabIndex = 702
        Me.LbBarcodeCaption.Text = "Barcode:"
        '
        'BtnHeeraStones
        '
        Me.BtnHeeraStones.BackColor = System.Drawing.Color.LawnGreen
        Me.BtnHeeraStones.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.714285!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHeeraStones.ForeColor = System.Drawing.Color.Black
        Me.BtnHeeraStones.Location = New System.Drawing.Point(532, 694)
        Me.BtnHeeraStones.Name = "BtnHeeraStones"
        Me.BtnHeeraStones.Size = New System.Drawing.Size(135, 38)
        Me.BtnHeeraStones.TabIndex = 700
        Me.BtnHeeraStones.Text = "MINOR Stones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Product codes"
        Me.BtnHeeraStones.UseVisualStyleBackColor = False
        '
        'BtnLP
        '
        Me.BtnLP.BackColor = System.Drawing.Color.DarkRed
        Me.BtnLP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLP.ForeColor = System.Drawing.Color.White
        Me.BtnLP.Location = New System.Drawing.Point(1165, 697)
        Me.BtnLP.Name = "BtnLP"
        Me.BtnLP.Size = New System.Drawing.Size(150, 30)
        Me.BtnLP.TabIndex = 704
        Me.BtnLP.Text = "L - Lucky Pick"
        Me.BtnLP.UseVisualStyleBackColor = False
        '
        'BtnCurrent
        '
        Me.BtnCurrent.BackColor = System.Drawing.Color.Cyan
        Me.BtnCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCurrent.Location = New System.Drawing.Point(532, 732)
        Me.BtnCurrent.Name = "BtnCurrent"
        Me.BtnCurrent.Size = New System.Drawing.Size(100, 30)
        Me.BtnCurrent.TabIndex = 710
        Me.BtnCurrent.Text = "Current"
        Me.BtnCurrent.UseVisualStyleBackColor = False
        '
        'BtnUpcoming
        '
        Me.BtnUpcoming.BackColor = System.Drawing.Color.Cyan
        Me.BtnUpcoming.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUpcoming.Location = New System.Drawing.Point(640, 732)
        Me.BtnUpcoming.Name = "BtnUpcoming"
        Me.BtnUpcoming.Size = New System.Drawing.Size(100, 30)
        Me.BtnUpcoming.TabIndex = 711
        Me.BtnUpcoming.Text = "Upcoming"
        Me.BtnUpcoming.UseVisualStyleBackColor = False
        '
        'CbDrawTime
        '
        Me.CbDrawTime.BackColor = System.Drawing.Color.MediumSlateBlue
        Me.CbDrawTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbDrawTime.Enabled = False
        Me.CbDrawTime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CbDrawTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbDrawTime.ForeColor = System.Drawing.Color.White
        Me.CbDrawTime.FormattingEnabled = True
        Me.CbDrawTime.IntegralHeight = False
        Me.CbDrawTime.ItemHeight = 17
        Me.CbDrawTime.Location = New System.Drawing.Point(532, 664)
        Me.CbDrawTime.MaxDropDownItems = 10
        Me.CbDrawTime.Name = "CbDrawTime"
        Me.CbDrawTime.Size = New System.Drawing.Size(135, 25)
        Me.CbDrawTime.TabIndex = 712
        Me.CbDrawTime.Visible = False
        '
        'BtnChangePassword
        '
        Me.BtnChangePassword.BackColor = System.Drawing.Color.LightGray
        Me.BtnChangePassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnChangePassword.Location = New System.Drawing.Point(564, 763)
        Me.BtnChangePassword.Name = "BtnChangePassword"
        Me.BtnChangePassword.Size = New System.Drawing.Size(150, 35)
        Me.BtnChangePassword.TabIndex = 715
        Me.BtnChangePassword.Text = "Change Password"
        Me.BtnChangePassword.UseVisualStyleBackColor = False
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.Tomato
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.Color.Black
        Me.BtnExit.Location = New System.Drawing.Point(744, 763)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(90, 35)
        Me.BtnExit.TabIndex = 716
        Me.BtnExit.Text = "Exit"
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'BtnPurchaseDetails
        '
        Me.BtnPurchaseDetails.BackColor = System.Drawing.Color.LightGray
        Me.BtnPurchaseDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPurchaseDetails.Location = New System.Drawing.Point(866, 763)
        Me.BtnPurchaseDetails.Name = "BtnPurchaseDetails"
        Me.BtnPurchaseDetails.Size = New System.Drawing.Size(140, 35)
        Me.BtnPurchaseDetails.TabIndex = 717
        Me.BtnPurchaseDetails.Text = "Purchase Details"
        Me.BtnPurchaseDetails.UseVisualStyleBackColor = False
        '
        'BtnBetDetails
        '
        Me.BtnBetDetails.BackColor = System.Drawing.Color.LightGray
        Me.BtnBetDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBetDetails.Location = New System.Drawing.Point(1060, 761)
        Me.BtnBetDetails.Name = "BtnBetDetails"
        Me.BtnBetDetails.Size = New System.Drawing.Size(110, 35)
        Me.BtnBetDetails.TabIndex = 718
        Me.BtnBetDetails.Text = "Bet Details"
        Me.BtnBetDetails.UseVisualStyleBackColor = False
        Me.BtnBetDetails.Visible = False
        '
        'BtnDebug
        '
        Me.BtnDebug.BackColor = System.Drawing.Color.LightGray
        Me.BtnDebug.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDebug.Location = New System.Drawing.Point(1178, 761)
        Me.BtnDebug.Name = "BtnDebug"
        Me.BtnDebug.Size = New System.Drawing.Size(80, 30)
        Me.BtnDebug.TabIndex = 719
        Me.BtnDebug.Text = "Debug"
        Me.BtnDebug.UseVisualStyleBackColor = False
        Me.BtnDebug.Visible = False
    End Sub

End Class
