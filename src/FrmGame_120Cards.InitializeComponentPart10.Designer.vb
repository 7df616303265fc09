Partial Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'TbDiamonds25
        '
        Me.TbDiamonds25.Location = New System.Drawing.Point(58, 227)
        Me.TbDiamonds25.MaxLength = 2
        Me.TbDiamonds25.Multiline = True
        Me.TbDiamonds25.Name = "TbDiamonds25"
        Me.TbDiamonds25.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds25.TabIndex = 92
        Me.TbDiamonds25.Tag = "25"
        Me.TbDiamonds25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds24
        '
        Me.TbDiamonds24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds24.Location = New System.Drawing.Point(4, 227)
        Me.TbDiamonds24.MaxLength = 2
        Me.TbDiamonds24.Multiline = True
        Me.TbDiamonds24.Name = "TbDiamonds24"
        Me.TbDiamonds24.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds24.TabIndex = 91
        Me.TbDiamonds24.Tag = "24"
        Me.TbDiamonds24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds29
        '
        Me.TbDiamonds29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds29.Location = New System.Drawing.Point(288, 227)
        Me.TbDiamonds29.MaxLength = 2
        Me.TbDiamonds29.Multiline = True
        Me.TbDiamonds29.Name = "TbDiamonds29"
        Me.TbDiamonds29.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds29.TabIndex = 93
        Me.TbDiamonds29.Tag = "29"
        Me.TbDiamonds29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds26
        '
        Me.TbDiamonds26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds26.Location = New System.Drawing.Point(116, 227)
        Me.TbDiamonds26.MaxLength = 2
        Me.TbDiamonds26.Multiline = True
        Me.TbDiamonds26.Name = "TbDiamonds26"
        Me.TbDiamonds26.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds26.TabIndex = 94
        Me.TbDiamonds26.Tag = "26"
        Me.TbDiamonds26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds27
        '
        Me.TbDiamonds27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds27.Location = New System.Drawing.Point(175, 227)
        Me.TbDiamonds27.MaxLength = 2
        Me.TbDiamonds27.Multiline = True
        Me.TbDiamonds27.Name = "TbDiamonds27"
        Me.TbDiamonds27.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds27.TabIndex = 95
        Me.TbDiamonds27.Tag = "27"
        Me.TbDiamonds27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds28
        '
        Me.TbDiamonds28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds28.Location = New System.Drawing.Point(233, 227)
        Me.TbDiamonds28.MaxLength = 2
        Me.TbDiamonds28.Multiline = True
        Me.TbDiamonds28.Name = "TbDiamonds28"
        Me.TbDiamonds28.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds28.TabIndex = 96
        Me.TbDiamonds28.Tag = "28"
        Me.TbDiamonds28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbDiamonds24
        '
        Me.LbDiamonds24.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds24.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds24.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds24.ImageIndex = 1
        Me.LbDiamonds24.ImageList = Me.ImgLst1
        Me.LbDiamonds24.Location = New System.Drawing.Point(288, 156)
        Me.LbDiamonds24.Name = "LbDiamonds24"
        Me.LbDiamonds24.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds24.TabIndex = 90
        Me.LbDiamonds24.Text = "24"
        Me.LbDiamonds24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds23
        '
        Me.LbDiamonds23.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds23.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds23.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds23.ImageIndex = 1
        Me.LbDiamonds23.ImageList = Me.ImgLst1
        Me.LbDiamonds23.Location = New System.Drawing.Point(233, 156)
        Me.LbDiamonds23.Name = "LbDiamonds23"
        Me.LbDiamonds23.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds23.TabIndex = 89
        Me.LbDiamonds23.Text = "23"
        Me.LbDiamonds23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds22
        '
        Me.LbDiamonds22.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds22.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds22.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds22.ImageIndex = 1
        Me.LbDiamonds22.ImageList = Me.ImgLst1
        Me.LbDiamonds22.Location = New System.Drawing.Point(175, 156)
        Me.LbDiamonds22.Name = "LbDiamonds22"
        Me.LbDiamonds22.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds22.TabIndex = 88
        Me.LbDiamonds22.Text = "22"
        Me.LbDiamonds22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds21
        '
        Me.LbDiamonds21.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds21.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds21.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds21.ImageIndex = 1
        Me.LbDiamonds21.ImageList = Me.ImgLst1
        Me.LbDiamonds21.Location = New System.Drawing.Point(116, 156)
        Me.LbDiamonds21.Name = "LbDiamonds21"
        Me.LbDiamonds21.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds21.TabIndex = 87
        Me.LbDiamonds21.Text = "21"
        Me.LbDiamonds21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds20
        '
        Me.LbDiamonds20.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds20.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds20.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds20.ImageIndex = 1
        Me.LbDiamonds20.ImageList = Me.ImgLst1
        Me.LbDiamonds20.Location = New System.Drawing.Point(58, 156)
        Me.LbDiamonds20.Name = "LbDiamonds20"
        Me.LbDiamonds20.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds20.TabIndex = 86
        Me.LbDiamonds20.Text = "20"
        Me.LbDiamonds20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds19
        '
        Me.LbDiamonds19.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds19.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds19.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds19.ImageIndex = 1
        Me.LbDiamonds19.ImageList = Me.ImgLst1
        Me.LbDiamonds19.Location = New System.Drawing.Point(4, 156)
        Me.LbDiamonds19.Name = "LbDiamonds19"
        Me.LbDiamonds19.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds19.TabIndex = 85
        Me.LbDiamonds19.Text = "19"
        Me.LbDiamonds19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbDiamonds19
        '
        Me.TbDiamonds19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds19.Location = New System.Drawing.Point(58, 179)
        Me.TbDiamonds19.MaxLength = 2
        Me.TbDiamonds19.Multiline = True
        Me.TbDiamonds19.Name = "TbDiamonds19"
        Me.TbDiamonds19.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds19.TabIndex = 80
        Me.TbDiamonds19.Tag = "19"
        Me.TbDiamonds19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds18
        '
        Me.TbDiamonds18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds18.Location = New System.Drawing.Point(4, 179)
        Me.TbDiamonds18.MaxLength = 2
        Me.TbDiamonds18.Multiline = True
        Me.TbDiamonds18.Name = "TbDiamonds18"
        Me.TbDiamonds18.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds18.TabIndex = 79
        Me.TbDiamonds18.Tag = "18"
        Me.TbDiamonds18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds23
        '
        Me.TbDiamonds23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds23.Location = New System.Drawing.Point(288, 179)
        Me.TbDiamonds23.MaxLength = 2
        Me.TbDiamonds23.Multiline = True
        Me.TbDiamonds23.Name = "TbDiamonds23"
        Me.TbDiamonds23.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds23.TabIndex = 81
        Me.TbDiamonds23.Tag = "23"
        Me.TbDiamonds23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds20
        '
        Me.TbDiamonds20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds20.Location = New System.Drawing.Point(116, 179)
        Me.TbDiamonds20.MaxLength = 2
        Me.TbDiamonds20.Multiline = True
        Me.TbDiamonds20.Name = "TbDiamonds20"
        Me.TbDiamonds20.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds20.TabIndex = 82
        Me.TbDiamonds20.Tag = "20"
        Me.TbDiamonds20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds21
        '
        Me.TbDiamonds21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds21.Location = New System.Drawing.Point(175, 179)
        Me.TbDiamonds21.MaxLength = 2
        Me.TbDiamonds21.Multiline = True
        Me.TbDiamonds21.Name = "TbDiamonds21"
        Me.TbDiamonds21.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds21.TabIndex = 83
        Me.TbDiamonds21.Tag = "21"
        Me.TbDiamonds21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds22
        '
        Me.TbDiamonds22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds22.Location = New System.Drawing.Point(233, 179)
        Me.TbDiamonds22.MaxLength = 2
        Me.TbDiamonds22.Multiline = True
        Me.TbDiamonds22.Name = "TbDiamonds22"
        Me.TbDiamonds22.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds22.TabIndex = 84
        Me.TbDiamonds22.Tag = "22"
        Me.TbDiamonds22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbDiamonds18
        '
        Me.LbDiamonds18.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds18.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds18.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds18.ImageIndex = 1
        Me.LbDiamonds18.ImageList = Me.ImgLst1
        Me.LbDiamonds18.Location = New System.Drawing.Point(288, 105)
        Me.LbDiamonds18.Name = "LbDiamonds18"
        Me.LbDiamonds18.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds18.TabIndex = 78
        Me.LbDiamonds18.Text = "18"
        Me.LbDiamonds18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds17
        '
        Me.LbDiamonds17.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds17.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds17.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds17.ImageIndex = 1
        Me.LbDiamonds17.ImageList = Me.ImgLst1
        Me.LbDiamonds17.Location = New System.Drawing.Point(233, 105)
        Me.LbDiamonds17.Name = "LbDiamonds17"
        Me.LbDiamonds17.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds17.TabIndex = 77
        Me.LbDiamonds17.Text = "17"
        Me.LbDiamonds17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds16
        '
        Me.LbDiamonds16.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds16.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds16.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds16.ImageIndex = 1
        Me.LbDiamonds16.ImageList = Me.ImgLst1
        Me.LbDiamonds16.Location = New System.Drawing.Point(175, 105)
        Me.LbDiamonds16.Name = "LbDiamonds16"
        Me.LbDiamonds16.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds16.TabIndex = 76
        Me.LbDiamonds16.Text = "16"
        Me.LbDiamonds16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds15
        '
        Me.LbDiamonds15.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds15.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds15.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds15.ImageIndex = 1
        Me.LbDiamonds15.ImageList = Me.ImgLst1
        Me.LbDiamonds15.Location = New System.Drawing.Point(116, 105)
        Me.LbDiamonds15.Name = "LbDiamonds15"
        Me.LbDiamonds15.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds15.TabIndex = 75
        Me.LbDiamonds15.Text = "15"
        Me.LbDiamonds15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds14
        '
        Me.LbDiamonds14.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds14.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds14.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds14.ImageIndex = 1
        Me.LbDiamonds14.ImageList = Me.ImgLst1
        Me.LbDiamonds14.Location = New System.Drawing.Point(58, 105)
        Me.LbDiamonds14.Name = "LbDiamonds14"
        Me.LbDiamonds14.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds14.TabIndex = 74
        Me.LbDiamonds14.Text = "14"
        Me.LbDiamonds14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds13
        '
        Me.LbDiamonds13.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds13.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds13.ImageIndex = 1
        Me.LbDiamonds13.ImageList = Me.ImgLst1
        Me.LbDiamonds13.Location = New System.Drawing.Point(4, 105)
        Me.LbDiamonds13.Name = "LbDiamonds13"
        Me.LbDiamonds13.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds13.TabIndex = 73
        Me.LbDiamonds13.Text = "13"
        Me.LbDiamonds13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbDiamonds13
        '
        Me.TbDiamonds13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds13.Location = New System.Drawing.Point(58, 126)
        Me.TbDiamonds13.MaxLength = 2
        Me.TbDiamonds13.Multiline = True
        Me.TbDiamonds13.Name = "TbDiamonds13"
        Me.TbDiamonds13.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds13.TabIndex = 68
        Me.TbDiamonds13.Tag = "13"
        Me.TbDiamonds13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds12
        '
        Me.TbDiamonds12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds12.Location = New System.Drawing.Point(4, 126)
        Me.TbDiamonds12.MaxLength = 2
        Me.TbDiamonds12.Multiline = True
        Me.TbDiamonds12.Name = "TbDiamonds12"
        Me.TbDiamonds12.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds12.TabIndex = 67
        Me.TbDiamonds12.Tag = "12"
        Me.TbDiamonds12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds17
        '
        Me.TbDiamonds17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds17.Location = New System.Drawing.Point(288, 126)
        Me.TbDiamonds17.MaxLength = 2
        Me.TbDiamonds17.Multiline = True
        Me.TbDiamonds17.Name = "TbDiamonds17"
        Me.TbDiamonds17.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds17.TabIndex = 69
        Me.TbDiamonds17.Tag = "17"
        Me.TbDiamonds17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds14
        '
        Me.TbDiamonds14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds14.Location = New System.Drawing.Point(116, 126)
        Me.TbDiamonds14.MaxLength = 2
        Me.TbDiamonds14.Multiline = True
        Me.TbDiamonds14.Name = "TbDiamonds14"
        Me.TbDiamonds14.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds14.TabIndex = 70
        Me.TbDiamonds14.Tag = "14"
        Me.TbDiamonds14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds15
        '
        Me.TbDiamonds15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds15.Location = New System.Drawing.Point(175, 126)
        Me.TbDiamonds15.MaxLength = 2
        Me.TbDiamonds15.Multiline = True
        Me.TbDiamonds15.Name = "TbDiamonds15"
        Me.TbDiamonds15.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds15.TabIndex = 71
        Me.TbDiamonds15.Tag = "15"
        Me.TbDiamonds15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds16
        '
        Me.TbDiamonds16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds16.Location = New System.Drawing.Point(233, 126)
        Me.TbDiamonds16.MaxLength = 2
        Me.TbDiamonds16.Multiline = True
        Me.TbDiamonds16.Name = "TbDiamonds16"
        Me.TbDiamonds16.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds16.TabIndex = 72
        Me.TbDiamonds16.Tag = "16"
        Me.TbDiamonds16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbDiamonds12
        '
        Me.LbDiamonds12.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbDiamonds12.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds12.ImageIndex = 1
        Me.LbDiamonds12.ImageList = Me.ImgLst1
        Me.LbDiamonds12.Location = New System.Drawing.Point(288, 52)
        Me.LbDiamonds12.Name = "LbDiamonds12"
        Me.LbDiamonds12.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds12.TabIndex = 66
        Me.LbDiamonds12.Text = "12"
        Me.LbDiamonds12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds11
        '
        Me.LbDiamonds11.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds11.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds11.ImageIndex = 1
        Me.LbDiamonds11.ImageList = Me.ImgLst1
        Me.LbDiamonds11.Location = New System.Drawing.Point(233, 52)
        Me.LbDiamonds11.Name = "LbDiamonds11"
        Me.LbDiamonds11.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds11.TabIndex = 65
        Me.LbDiamonds11.Text = "11"
        Me.LbDiamonds11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds10
        '
        Me.LbDiamonds10.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds10.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds10.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds10.ImageIndex = 1
        Me.LbDiamonds10.ImageList = Me.ImgLst1
        Me.LbDiamonds10.Location = New System.Drawing.Point(175, 52)
        Me.LbDiamonds10.Name = "LbDiamonds10"
        Me.LbDiamonds10.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds10.TabIndex = 64
        Me.LbDiamonds10.Text = "10"
        Me.LbDiamonds10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds09
        '
        Me.LbDiamonds09.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds09.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds09.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds09.ImageIndex = 1
        Me.LbDiamonds09.ImageList = Me.ImgLst1
        Me.LbDiamonds09.Location = New System.Drawing.Point(116, 52)
        Me.LbDiamonds09.Name = "LbDiamonds09"
        Me.LbDiamonds09.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds09.TabIndex = 63
        Me.LbDiamonds09.Text = "9"
        Me.LbDiamonds09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds08
        '
        Me.LbDiamonds08.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds08.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds08.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds08.ImageIndex = 1
        Me.LbDiamonds08.ImageList = Me.ImgLst1
        Me.LbDiamonds08.Location = New System.Drawing.Point(58, 52)
        Me.LbDiamonds08.Name = "LbDiamonds08"
        Me.LbDiamonds08.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds08.TabIndex = 62
        Me.LbDiamonds08.Text = "8"
        Me.LbDiamonds08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds07
        '
        Me.LbDiamonds07.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds07.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds07.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds07.ImageIndex = 1
        Me.LbDiamonds07.ImageList = Me.ImgLst1
        Me.LbDiamonds07.Location = New System.Drawing.Point(4, 52)
        Me.LbDiamonds07.Name = "LbDiamonds07"
        Me.LbDiamonds07.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds07.TabIndex = 61
        Me.LbDiamonds07.Text = "7"
        Me.LbDiamonds07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbDiamonds07
        '
        Me.TbDiamonds07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds07.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds07.Location = New System.Drawing.Point(58, 72)
        Me.TbDiamonds07.MaxLength = 2
        Me.TbDiamonds07.Multiline = True
        Me.TbDiamonds07.Name = "TbDiamonds07"
        Me.TbDiamonds07.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds07.TabIndex = 56
        Me.TbDiamonds07.Tag = "7"
        Me.TbDiamonds07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds06
        '
        Me.TbDiamonds06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds06.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds06.Location = New System.Drawing.Point(4, 72)
        Me.TbDiamonds06.MaxLength = 2
        Me.TbDiamonds06.Multiline = True
        Me.TbDiamonds06.Name = "TbDiamonds06"
        Me.TbDiamonds06.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds06.TabIndex = 55
        Me.TbDiamonds06.Tag = "6"
        Me.TbDiamonds06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds11
        '
        Me.TbDiamonds11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds11.Location = New System.Drawing.Point(288, 72)
        Me.TbDiamonds11.MaxLength = 2
        Me.TbDiamonds11.Multiline = True
        Me.TbDiamonds11.Name = "TbDiamonds11"
        Me.TbDiamonds11.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds11.TabIndex = 57
        Me.TbDiamonds11.Tag = "11"
        Me.TbDiamonds11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds08
        '
        Me.TbDiamonds08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds08.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds08.Location = New System.Drawing.Point(116, 72)
        Me.TbDiamonds08.MaxLength = 2
        Me.TbDiamonds08.Multiline = True
        Me.TbDiamonds08.Name = "TbDiamonds08"
        Me.TbDiamonds08.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds08.TabIndex = 58
        Me.TbDiamonds08.Tag = "8"
        Me.TbDiamonds08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds09
        '
        Me.TbDiamonds09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds09.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds09.Location = New System.Drawing.Point(175, 72)
        Me.TbDiamonds09.MaxLength = 2
        Me.TbDiamonds09.Multiline = True
        Me.TbDiamonds09.Name = "TbDiamonds09"
        Me.TbDiamonds09.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds09.TabIndex = 59
        Me.TbDiamonds09.Tag = "9"
        Me.TbDiamonds09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds10
        '
        Me.TbDiamonds10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds10.Location = New System.Drawing.Point(233, 72)
        Me.TbDiamonds10.MaxLength = 2
        Me.TbDiamonds10.Multiline = True
        Me.TbDiamonds10.Name = "TbDiamonds10"
        Me.TbDiamonds10.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds10.TabIndex = 60
        Me.TbDiamonds10.Tag = "10"
        Me.TbDiamonds10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbDiamonds06
        '
        Me.LbDiamonds06.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds06.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbDiamonds06.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds06.ImageIndex = 1
        Me.LbDiamonds06.ImageList = Me.ImgLst1
        Me.LbDiamonds06.Location = New System.Drawing.Point(288, 1)
        Me.LbDiamonds06.Name = "LbDiamonds06"
        Me.LbDiamonds06.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds06.TabIndex = 54
        Me.LbDiamonds06.Text = "6"
        Me.LbDiamonds06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds05
        '
        Me.LbDiamonds05.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds05.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbDiamonds05.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds05.ImageIndex = 1
        Me.LbDiamonds05.ImageList = Me.ImgLst1
        Me.LbDiamonds05.Location = New System.Drawing.Point(233, 1)
        Me.LbDiamonds05.Name = "LbDiamonds05"
        Me.LbDiamonds05.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds05.TabIndex = 53
        Me.LbDiamonds05.Text = "5"
        Me.LbDiamonds05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds04
        '
        Me.LbDiamonds04.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds04.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbDiamonds04.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds04.ImageIndex = 1
        Me.LbDiamonds04.ImageList = Me.ImgLst1
        Me.LbDiamonds04.Location = New System.Drawing.Point(175, 1)
        Me.LbDiamonds04.Name = "LbDiamonds04"
        Me.LbDiamonds04.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds04.TabIndex = 52
        Me.LbDiamonds04.Text = "4"
        Me.LbDiamonds04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds03
        '
        Me.LbDiamonds03.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds03.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbDiamonds03.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds03.ImageIndex = 1
        Me.LbDiamonds03.ImageList = Me.ImgLst1
        Me.LbDiamonds03.Location = New System.Drawing.Point(116, 1)
        Me.LbDiamonds03.Name = "LbDiamonds03"
        Me.LbDiamonds03.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds03.TabIndex = 51
        Me.LbDiamonds03.Text = "3"
        Me.LbDiamonds03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds02
        '
        Me.LbDiamonds02.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds02.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbDiamonds02.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds02.ImageIndex = 1
        Me.LbDiamonds02.ImageList = Me.ImgLst1
        Me.LbDiamonds02.Location = New System.Drawing.Point(58, 1)
        Me.LbDiamonds02.Name = "LbDiamonds02"
        Me.LbDiamonds02.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds02.TabIndex = 50
        Me.LbDiamonds02.Text = "2"
        Me.LbDiamonds02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds01
        '
        Me.LbDiamonds01.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds01.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbDiamonds01.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds01.ImageIndex = 1
        Me.LbDiamonds01.ImageList = Me.ImgLst1
        Me.LbDiamonds01.Location = New System.Drawing.Point(4, 1)
        Me.LbDiamonds01.Name = "LbDiamonds01"
        Me.LbDiamonds01.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds01.TabIndex = 49
        Me.LbDiamonds01.Text = "1"
        Me.LbDiamonds01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbDiamonds01
        '
        Me.TbDiamonds01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds01.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds01.Location = New System.Drawing.Point(58, 21)
        Me.TbDiamonds01.MaxLength = 2
        Me.TbDiamonds01.Multiline = True
        Me.TbDiamonds01.Name = "TbDiamonds01"
        Me.TbDiamonds01.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds01.TabIndex = 1
        Me.TbDiamonds01.Tag = "1"
        Me.TbDiamonds01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds00
        '
        Me.TbDiamonds00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds00.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds00.Location = New System.Drawing.Point(4, 21)
        Me.TbDiamonds00.MaxLength = 2
        Me.TbDiamonds00.Multiline = True
        Me.TbDiamonds00.Name = "TbDiamonds00"
        Me.TbDiamonds00.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds00.TabIndex = 0
        Me.TbDiamonds00.Tag = "0"
        Me.TbDiamonds00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds05
        '
        Me.TbDiamonds05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds05.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds05.Location = New System.Drawing.Point(288, 21)
        Me.TbDiamonds05.MaxLength = 2
        Me.TbDiamonds05.Multiline = True
        Me.TbDiamonds05.Name = "TbDiamonds05"
        Me.TbDiamonds05.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds05.TabIndex = 2
        Me.TbDiamonds05.Tag = "5"
        Me.TbDiamonds05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds02
        '
        Me.TbDiamonds02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds02.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds02.Location = New System.Drawing.Point(116, 21)
        Me.TbDiamonds02.MaxLength = 2
        Me.TbDiamonds02.Multiline = True
        Me.TbDiamonds02.Name = "TbDiamonds02"
        Me.TbDiamonds02.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds02.TabIndex = 3
        Me.TbDiamonds02.Tag = "2"
        Me.TbDiamonds02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds03
        '
        Me.TbDiamonds03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds03.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds03.Location = New System.Drawing.Point(175, 21)
        Me.TbDiamonds03.MaxLength = 2
        Me.TbDiamonds03.Multiline = True
        Me.TbDiamonds03.Name = "TbDiamonds03"
        Me.TbDiamonds03.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds03.TabIndex = 4
        Me.TbDiamonds03.Tag = "3"
        Me.TbDiamonds03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds04
        '
        Me.TbDiamonds04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds04.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbDiamonds04.Location = New System.Drawing.Point(233, 21)
        Me.TbDiamonds04.MaxLength = 2
        Me.TbDiamonds04.Multiline = True
        Me.TbDiamonds04.Name = "TbDiamonds04"
        Me.TbDiamonds04.Size = New System.Drawing.Size(42, 30)
        Me.TbDiamonds04.TabIndex = 5
        Me.TbDiamonds04.Tag = "4"
        Me.TbDiamonds04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PnlHearts
        '
        Me.PnlHearts.BackColor = System.Drawing.Color.Transparent
        Me.PnlHearts.Controls.Add(Me.LbHearts30)
        Me.PnlHearts.Controls.Add(Me.LbHearts29)
        Me.PnlHearts.Controls.Add(Me.LbHearts28)
        Me.PnlHearts.Controls.Add(Me.LbHearts27)
        Me.PnlHearts.Controls.Add(Me.LbHearts26)
        Me.PnlHearts.Controls.Add(Me.LbHearts25)
        Me.PnlHearts.Controls.Add(Me.TbHearts25)
        Me.PnlHearts.Controls.Add(Me.TbHearts24)
        Me.PnlHearts.Controls.Add(Me.TbHearts29)
        Me.PnlHearts.Controls.Add(Me.TbHearts26)
        Me.PnlHearts.Controls.Add(Me.TbHearts27)
        Me.PnlHearts.Controls.Add(Me.TbHearts28)
        Me.PnlHearts.Controls.Add(Me.LbHearts24)
        Me.PnlHearts.Controls.Add(Me.LbHearts23)
        Me.PnlHearts.Controls.Add(Me.LbHearts22)
        Me.PnlHearts.Controls.Add(Me.LbHearts21)
        Me.PnlHearts.Controls.Add(Me.LbHearts20)
        Me.PnlHearts.Controls.Add(Me.LbHearts19)
        Me.PnlHearts.Controls.Add(Me.TbHearts19)
        Me.PnlHearts.Controls.Add(Me.TbHearts18)
        Me.PnlHearts.Controls.Add(Me.TbHearts23)
        Me.PnlHearts.Controls.Add(Me.TbHearts20)
        Me.PnlHearts.Controls.Add(Me.TbHearts21)
        Me.PnlHearts.Controls.Add(Me.TbHearts22)
        Me.PnlHearts.Controls.Add(Me.LbHearts18)
        Me.PnlHearts.Controls.Add(Me.LbHearts17)
        Me.PnlHearts.Controls.Add(Me.LbHearts16)
        Me.PnlHearts.Controls.Add(Me.LbHearts15)
        Me.PnlHearts.Controls.Add(Me.LbHearts14)
        Me.PnlHearts.Controls.Add(Me.LbHearts13)
        Me.PnlHearts.Controls.Add(Me.TbHearts13)
        Me.PnlHearts.Controls.Add(Me.TbHearts12)
        Me.PnlHearts.Controls.Add(Me.TbHearts17)
        Me.PnlHearts.Controls.Add(Me.TbHearts14)
        Me.PnlHearts.Controls.Add(Me.TbHearts15)
        Me.PnlHearts.Controls.Add(Me.TbHearts16)
        Me.PnlHearts.Controls.Add(Me.LbHearts12)
        Me.PnlHearts.Controls.Add(Me.LbHearts11)
        Me.PnlHearts.Controls.Add(Me.LbHearts10)
        Me.PnlHearts.Controls.Add(Me.LbHearts09)
        Me.PnlHearts.Controls.Add(Me.LbHearts08)
        Me.PnlHearts.Controls.Add(Me.LbHearts07)
        Me.PnlHearts.Controls.Add(Me.TbHearts07)
        Me.PnlHearts.Controls.Add(Me.TbHearts06)
        Me.PnlHearts.Controls.Add(Me.TbHearts11)
        Me.PnlHearts.Controls.Add(Me.TbHearts08)
        Me.PnlHearts.Controls.Add(Me.TbHearts09)
        Me.PnlHearts.Controls.Add(Me.TbHearts10)
        Me.PnlHearts.Controls.Add(Me.LbHearts06)
        Me.PnlHearts.Controls.Add(Me.LbHearts05)
        Me.PnlHearts.Controls.Add(Me.LbHearts04)
        Me.PnlHearts.Controls.Add(Me.LbHearts03)
        Me.PnlHearts.Controls.Add(Me.LbHearts02)
        Me.PnlHearts.Controls.Add(Me.LbHearts01)
        Me.PnlHearts.Controls.Add(Me.TbHearts01)
        Me.PnlHearts.Controls.Add(Me.TbHearts00)
        Me.PnlHearts.Controls.Add(Me.TbHearts05)
        Me.PnlHearts.Controls.Add(Me.TbHearts02)
        Me.PnlHearts.Controls.Add(Me.TbHearts03)
        Me.PnlHearts.Controls.Add(Me.TbHearts04)
        Me.PnlHearts.ForeColor = System.Drawing.Color.White
        Me.PnlHearts.Location = New System.Drawing.Point(537, 168)
        Me.PnlHearts.Name = "PnlHearts"
        Me.PnlHearts.Size = New System.Drawing.Size(340, 262)
        Me.PnlHearts.TabIndex = 282
        Me.PnlHearts.Tag = "Hearts"
        '
        'LbHearts30
        '
        Me.LbHearts30.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts30.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts30.ForeColor = System.Drawing.Color.White
        Me.LbHearts30.ImageIndex = 3
        Me.LbHearts30.ImageList = Me.ImgLst1
        Me.LbHearts30.Location = New System.Drawing.Point(288, 203)
        Me.LbHearts30.Name = "LbHearts30"
        Me.LbHearts30.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts30.TabIndex = 102
        Me.LbHearts30.Text = "30"
        Me.LbHearts30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts29
        '
        Me.LbHearts29.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts29.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts29.ForeColor = System.Drawing.Color.White
        Me.LbHearts29.ImageIndex = 3
        Me.LbHearts29.ImageList = Me.ImgLst1
        Me.LbHearts29.Location = New System.Drawing.Point(233, 203)
        Me.LbHearts29.Name = "LbHearts29"
        Me.LbHearts29.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts29.TabIndex = 101
        Me.LbHearts29.Text = "29"
        Me.LbHearts29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts28
        '
        Me.LbHearts28.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts28.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts28.ForeColor = System.Drawing.Color.White
        Me.LbHearts28.ImageIndex = 3
        Me.LbHearts28.ImageList = Me.ImgLst1
        Me.LbHearts28.Location = New System.Drawing.Point(175, 203)
        Me.LbHearts28.Name = "LbHearts28"
        Me.LbHearts28.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts28.TabIndex = 100
        Me.LbHearts28.Text = "28"
        Me.LbHearts28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts27
        '
        Me.LbHearts27.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts27.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts27.ForeColor = System.Drawing.Color.White
        Me.LbHearts27.ImageIndex = 3
        Me.LbHearts27.ImageList = Me.ImgLst1
        Me.LbHearts27.Location = New System.Drawing.Point(119, 205)
        Me.LbHearts27.Name = "LbHearts27"
        Me.LbHearts27.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts27.TabIndex = 99
        Me.LbHearts27.Text = "27"
        Me.LbHearts27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts26
        '
        Me.LbHearts26.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts26.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts26.ForeColor = System.Drawing.Color.White
        Me.LbHearts26.ImageIndex = 3
        Me.LbHearts26.ImageList = Me.ImgLst1
        Me.LbHearts26.Location = New System.Drawing.Point(61, 203)
        Me.LbHearts26.Name = "LbHearts26"
        Me.LbHearts26.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts26.TabIndex = 98
        Me.LbHearts26.Text = "26"
        Me.LbHearts26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts25
        '
        Me.LbHearts25.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts25.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts25.ForeColor = System.Drawing.Color.White
        Me.LbHearts25.ImageIndex = 3
        Me.LbHearts25.ImageList = Me.ImgLst1
        Me.LbHearts25.Location = New System.Drawing.Point(4, 203)
        Me.LbHearts25.Name = "LbHearts25"
        Me.LbHearts25.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts25.TabIndex = 97
        Me.LbHearts25.Text = "25"
        Me.LbHearts25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TbHearts25
        '
        Me.TbHearts25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts25.Location = New System.Drawing.Point(61, 227)
        Me.TbHearts25.MaxLength = 2
        Me.TbHearts25.Multiline = True
        Me.TbHearts25.Name = "TbHearts25"
        Me.TbHearts25.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts25.TabIndex = 92
        Me.TbHearts25.Tag = "25"
        Me.TbHearts25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts24
        '
        Me.TbHearts24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts24.Location = New System.Drawing.Point(4, 227)
        Me.TbHearts24.MaxLength = 2
        Me.TbHearts24.Multiline = True
        Me.TbHearts24.Name = "TbHearts24"
        Me.TbHearts24.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts24.TabIndex = 91
        Me.TbHearts24.Tag = "24"
        Me.TbHearts24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts29
        '
        Me.TbHearts29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts29.Location = New System.Drawing.Point(288, 227)
        Me.TbHearts29.MaxLength = 2
        Me.TbHearts29.Multiline = True
        Me.TbHearts29.Name = "TbHearts29"
        Me.TbHearts29.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts29.TabIndex = 93
        Me.TbHearts29.Tag = "29"
        Me.TbHearts29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts26
        '
        Me.TbHearts26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts26.Location = New System.Drawing.Point(119, 227)
        Me.TbHearts26.MaxLength = 2
        Me.TbHearts26.Multiline = True
        Me.TbHearts26.Name = "TbHearts26"
        Me.TbHearts26.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts26.TabIndex = 94
        Me.TbHearts26.Tag = "26"
        Me.TbHearts26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts27
        '
        Me.TbHearts27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts27.Location = New System.Drawing.Point(175, 227)
        Me.TbHearts27.MaxLength = 2
        Me.TbHearts27.Multiline = True
        Me.TbHearts27.Name = "TbHearts27"
        Me.TbHearts27.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts27.TabIndex = 95
        Me.TbHearts27.Tag = "27"
        Me.TbHearts27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts28
        '
        Me.TbHearts28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts28.Location = New System.Drawing.Point(233, 227)
        Me.TbHearts28.MaxLength = 2
        Me.TbHearts28.Multiline = True
        Me.TbHearts28.Name = "TbHearts28"
        Me.TbHearts28.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts28.TabIndex = 96
        Me.TbHearts28.Tag = "28"
        Me.TbHearts28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbHearts24
        '
        Me.LbHearts24.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts24.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts24.ForeColor = System.Drawing.Color.White
        Me.LbHearts24.ImageIndex = 3
        Me.LbHearts24.ImageList = Me.ImgLst1
        Me.LbHearts24.Location = New System.Drawing.Point(288, 156)
        Me.LbHearts24.Name = "LbHearts24"
        Me.LbHearts24.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts24.TabIndex = 90
        Me.LbHearts24.Text = "24"
        Me.LbHearts24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts23
        '
        Me.LbHearts23.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts23.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts23.ForeColor = System.Drawing.Color.White
        Me.LbHearts23.ImageIndex = 3
        Me.LbHearts23.ImageList = Me.ImgLst1
        Me.LbHearts23.Location = New System.Drawing.Point(233, 156)
        Me.LbHearts23.Name = "LbHearts23"
        Me.LbHearts23.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts23.TabIndex = 89
        Me.LbHearts23.Text = "23"
        Me.LbHearts23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts22
        '
        Me.LbHearts22.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts22.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts22.ForeColor = System.Drawing.Color.White
        Me.LbHearts22.ImageIndex = 3
        Me.LbHearts22.ImageList = Me.ImgLst1
        Me.LbHearts22.Location = New System.Drawing.Point(175, 156)
        Me.LbHearts22.Name = "LbHearts22"
        Me.LbHearts22.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts22.TabIndex = 88
        Me.LbHearts22.Text = "22"
        Me.LbHearts22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts21
        '
        Me.LbHearts21.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts21.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts21.ForeColor = System.Drawing.Color.White
        Me.LbHearts21.ImageIndex = 3
        Me.LbHearts21.ImageList = Me.ImgLst1
        Me.LbHearts21.Location = New System.Drawing.Point(119, 156)
        Me.LbHearts21.Name = "LbHearts21"
        Me.LbHearts21.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts21.TabIndex = 87
        Me.LbHearts21.Text = "21"
        Me.LbHearts21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts20
        '
        Me.LbHearts20.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts20.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts20.ForeColor = System.Drawing.Color.White
        Me.LbHearts20.ImageIndex = 3
        Me.LbHearts20.ImageList = Me.ImgLst1
        Me.LbHearts20.Location = New System.Drawing.Point(61, 156)
        Me.LbHearts20.Name = "LbHearts20"
        Me.LbHearts20.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts20.TabIndex = 86
        Me.LbHearts20.Text = "20"
        Me.LbHearts20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts19
        '
        Me.LbHearts19.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts19.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts19.ForeColor = System.Drawing.Color.White
        Me.LbHearts19.ImageIndex = 3
        Me.LbHearts19.ImageList = Me.ImgLst1
        Me.LbHearts19.Location = New System.Drawing.Point(4, 156)
        Me.LbHearts19.Name = "LbHearts19"
        Me.LbHearts19.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts19.TabIndex = 85
        Me.LbHearts19.Text = "19"
        Me.LbHearts19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TbHearts19
        '
        Me.TbHearts19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts19.Location = New System.Drawing.Point(61, 179)
        Me.TbHearts19.MaxLength = 2
        Me.TbHearts19.Multiline = True
        Me.TbHearts19.Name = "TbHearts19"
        Me.TbHearts19.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts19.TabIndex = 80
        Me.TbHearts19.Tag = "19"
        Me.TbHearts19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts18
        '
        Me.TbHearts18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts18.Location = New System.Drawing.Point(4, 179)
        Me.TbHearts18.MaxLength = 2
        Me.TbHearts18.Multiline = True
        Me.TbHearts18.Name = "TbHearts18"
        Me.TbHearts18.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts18.TabIndex = 79
        Me.TbHearts18.Tag = "18"
        Me.TbHearts18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts23
        '
        Me.TbHearts23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts23.Location = New System.Drawing.Point(288, 179)
        Me.TbHearts23.MaxLength = 2
        Me.TbHearts23.Multiline = True
        Me.TbHearts23.Name = "TbHearts23"
        Me.TbHearts23.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts23.TabIndex = 81
        Me.TbHearts23.Tag = "23"
        Me.TbHearts23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts20
        '
        Me.TbHearts20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts20.Location = New System.Drawing.Point(119, 179)
        Me.TbHearts20.MaxLength = 2
        Me.TbHearts20.Multiline = True
        Me.TbHearts20.Name = "TbHearts20"
        Me.TbHearts20.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts20.TabIndex = 82
        Me.TbHearts20.Tag = "20"
        Me.TbHearts20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts21
        '
        Me.TbHearts21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts21.Location = New System.Drawing.Point(175, 179)
        Me.TbHearts21.MaxLength = 2
        Me.TbHearts21.Multiline = True
        Me.TbHearts21.Name = "TbHearts21"
        Me.TbHearts21.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts21.TabIndex = 83
        Me.TbHearts21.Tag = "21"
        Me.TbHearts21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts22
        '
        Me.TbHearts22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts22.Location = New System.Drawing.Point(233, 179)
        Me.TbHearts22.MaxLength = 2
        Me.TbHearts22.Multiline = True
        Me.TbHearts22.Name = "TbHearts22"
        Me.TbHearts22.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts22.TabIndex = 84
        Me.TbHearts22.Tag = "22"
        Me.TbHearts22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbHearts18
        '
        Me.LbHearts18.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts18.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts18.ForeColor = System.Drawing.Color.White
        Me.LbHearts18.ImageIndex = 3
        Me.LbHearts18.ImageList = Me.ImgLst1
        Me.LbHearts18.Location = New System.Drawing.Point(288, 105)
        Me.LbHearts18.Name = "LbHearts18"
        Me.LbHearts18.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts18.TabIndex = 78
        Me.LbHearts18.Text = "18"
        Me.LbHearts18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts17
        '
        Me.LbHearts17.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts17.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts17.ForeColor = System.Drawing.Color.White
        Me.LbHearts17.ImageIndex = 3
        Me.LbHearts17.ImageList = Me.ImgLst1
        Me.LbHearts17.Location = New System.Drawing.Point(233, 105)
        Me.LbHearts17.Name = "LbHearts17"
        Me.LbHearts17.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts17.TabIndex = 77
        Me.LbHearts17.Text = "17"
        Me.LbHearts17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts16
        '
        Me.LbHearts16.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts16.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts16.ForeColor = System.Drawing.Color.White
        Me.LbHearts16.ImageIndex = 3
        Me.LbHearts16.ImageList = Me.ImgLst1
        Me.LbHearts16.Location = New System.Drawing.Point(175, 105)
        Me.LbHearts16.Name = "LbHearts16"
        Me.LbHearts16.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts16.TabIndex = 76
        Me.LbHearts16.Text = "16"
        Me.LbHearts16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts15
        '
        Me.LbHearts15.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts15.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts15.ForeColor = System.Drawing.Color.White
        Me.LbHearts15.ImageIndex = 3
        Me.LbHearts15.ImageList = Me.ImgLst1
        Me.LbHearts15.Location = New System.Drawing.Point(119, 105)
        Me.LbHearts15.Name = "LbHearts15"
        Me.LbHearts15.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts15.TabIndex = 75
        Me.LbHearts15.Text = "15"
        Me.LbHearts15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts14
        '
        Me.LbHearts14.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts14.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts14.ForeColor = System.Drawing.Color.White
        Me.LbHearts14.ImageIndex = 3
        Me.LbHearts14.ImageList = Me.ImgLst1
        Me.LbHearts14.Location = New System.Drawing.Point(61, 105)
        Me.LbHearts14.Name = "LbHearts14"
        Me.LbHearts14.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts14.TabIndex = 74
        Me.LbHearts14.Text = "14"
        Me.LbHearts14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts13
        '
        Me.LbHearts13.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts13.ForeColor = System.Drawing.Color.White
        Me.LbHearts13.ImageIndex = 3
        Me.LbHearts13.ImageList = Me.ImgLst1
        Me.LbHearts13.Location = New System.Drawing.Point(4, 105)
        Me.LbHearts13.Name = "LbHearts13"
        Me.LbHearts13.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts13.TabIndex = 73
        Me.LbHearts13.Text = "13"
        Me.LbHearts13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TbHearts13
        '
        Me.TbHearts13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts13.Location = New System.Drawing.Point(61, 126)
        Me.TbHearts13.MaxLength = 2
        Me.TbHearts13.Multiline = True
        Me.TbHearts13.Name = "TbHearts13"
        Me.TbHearts13.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts13.TabIndex = 68
        Me.TbHearts13.Tag = "13"
        Me.TbHearts13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts12
        '
        Me.TbHearts12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts12.Location = New System.Drawing.Point(4, 126)
        Me.TbHearts12.MaxLength = 2
        Me.TbHearts12.Multiline = True
        Me.TbHearts12.Name = "TbHearts12"
        Me.TbHearts12.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts12.TabIndex = 67
        Me.TbHearts12.Tag = "12"
        Me.TbHearts12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts17
        '
        Me.TbHearts17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts17.Location = New System.Drawing.Point(288, 126)
        Me.TbHearts17.MaxLength = 2
        Me.TbHearts17.Multiline = True
        Me.TbHearts17.Name = "TbHearts17"
        Me.TbHearts17.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts17.TabIndex = 69
        Me.TbHearts17.Tag = "17"
        Me.TbHearts17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts14
        '
        Me.TbHearts14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts14.Location = New System.Drawing.Point(119, 126)
        Me.TbHearts14.MaxLength = 2
        Me.TbHearts14.Multiline = True
        Me.TbHearts14.Name = "TbHearts14"
        Me.TbHearts14.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts14.TabIndex = 70
        Me.TbHearts14.Tag = "14"
        Me.TbHearts14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts15
        '
        Me.TbHearts15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts15.Location = New System.Drawing.Point(175, 126)
        Me.TbHearts15.MaxLength = 2
        Me.TbHearts15.Multiline = True
        Me.TbHearts15.Name = "TbHearts15"
        Me.TbHearts15.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts15.TabIndex = 71
        Me.TbHearts15.Tag = "15"
        Me.TbHearts15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts16
        '
        Me.TbHearts16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts16.Location = New System.Drawing.Point(233, 126)
        Me.TbHearts16.MaxLength = 2
        Me.TbHearts16.Multiline = True
        Me.TbHearts16.Name = "TbHearts16"
        Me.TbHearts16.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts16.TabIndex = 72
        Me.TbHearts16.Tag = "16"
        Me.TbHearts16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbHearts12
        '
        Me.LbHearts12.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts12.ForeColor = System.Drawing.Color.White
        Me.LbHearts12.ImageIndex = 3
        Me.LbHearts12.ImageList = Me.ImgLst1
        Me.LbHearts12.Location = New System.Drawing.Point(288, 52)
        Me.LbHearts12.Name = "LbHearts12"
        Me.LbHearts12.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts12.TabIndex = 66
        Me.LbHearts12.Text = "12"
        Me.LbHearts12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts11
        '
        Me.LbHearts11.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts11.ForeColor = System.Drawing.Color.White
        Me.LbHearts11.ImageIndex = 3
        Me.LbHearts11.ImageList = Me.ImgLst1
        Me.LbHearts11.Location = New System.Drawing.Point(233, 52)
        Me.LbHearts11.Name = "LbHearts11"
        Me.LbHearts11.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts11.TabIndex = 65
        Me.LbHearts11.Text = "11"
    End Sub

End Class
