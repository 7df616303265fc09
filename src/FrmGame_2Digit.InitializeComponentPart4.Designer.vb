Partial Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_2Digit))
        Me.Tb83.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb83.Location = New System.Drawing.Point(179, 608)
        Me.Tb83.MaxLength = 2
        Me.Tb83.Name = "Tb83"
        Me.Tb83.Size = New System.Drawing.Size(44, 34)
        Me.Tb83.TabIndex = 102
        Me.Tb83.Tag = "83"
        Me.Tb83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb82
        '
        Me.Tb82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb82.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb82.Location = New System.Drawing.Point(129, 608)
        Me.Tb82.MaxLength = 2
        Me.Tb82.Name = "Tb82"
        Me.Tb82.Size = New System.Drawing.Size(44, 34)
        Me.Tb82.TabIndex = 101
        Me.Tb82.Tag = "82"
        Me.Tb82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb81
        '
        Me.Tb81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb81.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb81.Location = New System.Drawing.Point(79, 608)
        Me.Tb81.MaxLength = 2
        Me.Tb81.Name = "Tb81"
        Me.Tb81.Size = New System.Drawing.Size(44, 34)
        Me.Tb81.TabIndex = 100
        Me.Tb81.Tag = "81"
        Me.Tb81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb80
        '
        Me.Tb80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb80.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb80.Location = New System.Drawing.Point(29, 608)
        Me.Tb80.MaxLength = 2
        Me.Tb80.Name = "Tb80"
        Me.Tb80.Size = New System.Drawing.Size(44, 34)
        Me.Tb80.TabIndex = 99
        Me.Tb80.Tag = "80"
        Me.Tb80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb9
        '
        Me.Lb9.AutoSize = True
        Me.Lb9.BackColor = System.Drawing.Color.Transparent
        Me.Lb9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb9.Location = New System.Drawing.Point(7, 665)
        Me.Lb9.Name = "Lb9"
        Me.Lb9.Size = New System.Drawing.Size(20, 24)
        Me.Lb9.TabIndex = 273
        Me.Lb9.Text = "9"
        '
        'Lb9099
        '
        Me.Lb9099.AutoSize = True
        Me.Lb9099.BackColor = System.Drawing.Color.Transparent
        Me.Lb9099.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb9099.Location = New System.Drawing.Point(577, 640)
        Me.Lb9099.Name = "Lb9099"
        Me.Lb9099.Size = New System.Drawing.Size(56, 24)
        Me.Lb9099.TabIndex = 272
        Me.Lb9099.Text = "90-99"
        '
        'LbE9
        '
        Me.LbE9.AutoSize = True
        Me.LbE9.BackColor = System.Drawing.Color.Transparent
        Me.LbE9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbE9.Location = New System.Drawing.Point(537, 640)
        Me.LbE9.Name = "LbE9"
        Me.LbE9.Size = New System.Drawing.Size(33, 24)
        Me.LbE9.TabIndex = 271
        Me.LbE9.Text = "E9"
        '
        'Lb99
        '
        Me.Lb99.AutoSize = True
        Me.Lb99.BackColor = System.Drawing.Color.Transparent
        Me.Lb99.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb99.Location = New System.Drawing.Point(487, 640)
        Me.Lb99.Name = "Lb99"
        Me.Lb99.Size = New System.Drawing.Size(30, 24)
        Me.Lb99.TabIndex = 270
        Me.Lb99.Text = "99"
        '
        'Lb98
        '
        Me.Lb98.AutoSize = True
        Me.Lb98.BackColor = System.Drawing.Color.Transparent
        Me.Lb98.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb98.Location = New System.Drawing.Point(437, 640)
        Me.Lb98.Name = "Lb98"
        Me.Lb98.Size = New System.Drawing.Size(30, 24)
        Me.Lb98.TabIndex = 269
        Me.Lb98.Text = "98"
        '
        'Lb97
        '
        Me.Lb97.AutoSize = True
        Me.Lb97.BackColor = System.Drawing.Color.Transparent
        Me.Lb97.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb97.Location = New System.Drawing.Point(388, 640)
        Me.Lb97.Name = "Lb97"
        Me.Lb97.Size = New System.Drawing.Size(30, 24)
        Me.Lb97.TabIndex = 268
        Me.Lb97.Text = "97"
        '
        'Lb96
        '
        Me.Lb96.AutoSize = True
        Me.Lb96.BackColor = System.Drawing.Color.Transparent
        Me.Lb96.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb96.Location = New System.Drawing.Point(338, 640)
        Me.Lb96.Name = "Lb96"
        Me.Lb96.Size = New System.Drawing.Size(30, 24)
        Me.Lb96.TabIndex = 267
        Me.Lb96.Text = "96"
        '
        'Lb95
        '
        Me.Lb95.AutoSize = True
        Me.Lb95.BackColor = System.Drawing.Color.Transparent
        Me.Lb95.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb95.Location = New System.Drawing.Point(288, 640)
        Me.Lb95.Name = "Lb95"
        Me.Lb95.Size = New System.Drawing.Size(30, 24)
        Me.Lb95.TabIndex = 266
        Me.Lb95.Text = "95"
        '
        'Lb94
        '
        Me.Lb94.AutoSize = True
        Me.Lb94.BackColor = System.Drawing.Color.Transparent
        Me.Lb94.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb94.Location = New System.Drawing.Point(238, 640)
        Me.Lb94.Name = "Lb94"
        Me.Lb94.Size = New System.Drawing.Size(30, 24)
        Me.Lb94.TabIndex = 265
        Me.Lb94.Text = "94"
        '
        'Lb93
        '
        Me.Lb93.AutoSize = True
        Me.Lb93.BackColor = System.Drawing.Color.Transparent
        Me.Lb93.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb93.Location = New System.Drawing.Point(187, 640)
        Me.Lb93.Name = "Lb93"
        Me.Lb93.Size = New System.Drawing.Size(30, 24)
        Me.Lb93.TabIndex = 264
        Me.Lb93.Text = "93"
        '
        'Lb92
        '
        Me.Lb92.AutoSize = True
        Me.Lb92.BackColor = System.Drawing.Color.Transparent
        Me.Lb92.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb92.Location = New System.Drawing.Point(138, 640)
        Me.Lb92.Name = "Lb92"
        Me.Lb92.Size = New System.Drawing.Size(30, 24)
        Me.Lb92.TabIndex = 263
        Me.Lb92.Text = "92"
        '
        'Lb91
        '
        Me.Lb91.AutoSize = True
        Me.Lb91.BackColor = System.Drawing.Color.Transparent
        Me.Lb91.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb91.Location = New System.Drawing.Point(88, 640)
        Me.Lb91.Name = "Lb91"
        Me.Lb91.Size = New System.Drawing.Size(30, 24)
        Me.Lb91.TabIndex = 262
        Me.Lb91.Text = "91"
        '
        'Lb90
        '
        Me.Lb90.AutoSize = True
        Me.Lb90.BackColor = System.Drawing.Color.Transparent
        Me.Lb90.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb90.Location = New System.Drawing.Point(37, 640)
        Me.Lb90.Name = "Lb90"
        Me.Lb90.Size = New System.Drawing.Size(30, 24)
        Me.Lb90.TabIndex = 261
        Me.Lb90.Text = "90"
        '
        'Tb9099
        '
        Me.Tb9099.BackColor = System.Drawing.Color.Cyan
        Me.Tb9099.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb9099.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb9099.Location = New System.Drawing.Point(579, 661)
        Me.Tb9099.MaxLength = 2
        Me.Tb9099.Name = "Tb9099"
        Me.Tb9099.Size = New System.Drawing.Size(44, 34)
        Me.Tb9099.TabIndex = 122
        Me.Tb9099.Tag = "9099"
        Me.Tb9099.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbE9
        '
        Me.TbE9.BackColor = System.Drawing.Color.Pink
        Me.TbE9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbE9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbE9.Location = New System.Drawing.Point(529, 661)
        Me.TbE9.MaxLength = 2
        Me.TbE9.Name = "TbE9"
        Me.TbE9.Size = New System.Drawing.Size(44, 34)
        Me.TbE9.TabIndex = 121
        Me.TbE9.Tag = "9"
        Me.TbE9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb99
        '
        Me.Tb99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb99.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb99.Location = New System.Drawing.Point(479, 661)
        Me.Tb99.MaxLength = 2
        Me.Tb99.Name = "Tb99"
        Me.Tb99.Size = New System.Drawing.Size(44, 34)
        Me.Tb99.TabIndex = 120
        Me.Tb99.Tag = "99"
        Me.Tb99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb98
        '
        Me.Tb98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb98.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb98.Location = New System.Drawing.Point(429, 661)
        Me.Tb98.MaxLength = 2
        Me.Tb98.Name = "Tb98"
        Me.Tb98.Size = New System.Drawing.Size(44, 34)
        Me.Tb98.TabIndex = 119
        Me.Tb98.Tag = "98"
        Me.Tb98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb97
        '
        Me.Tb97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb97.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb97.Location = New System.Drawing.Point(379, 661)
        Me.Tb97.MaxLength = 2
        Me.Tb97.Name = "Tb97"
        Me.Tb97.Size = New System.Drawing.Size(44, 34)
        Me.Tb97.TabIndex = 118
        Me.Tb97.Tag = "97"
        Me.Tb97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb96
        '
        Me.Tb96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb96.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb96.Location = New System.Drawing.Point(329, 661)
        Me.Tb96.MaxLength = 2
        Me.Tb96.Name = "Tb96"
        Me.Tb96.Size = New System.Drawing.Size(44, 34)
        Me.Tb96.TabIndex = 117
        Me.Tb96.Tag = "96"
        Me.Tb96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb95
        '
        Me.Tb95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb95.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb95.Location = New System.Drawing.Point(279, 661)
        Me.Tb95.MaxLength = 2
        Me.Tb95.Name = "Tb95"
        Me.Tb95.Size = New System.Drawing.Size(44, 34)
        Me.Tb95.TabIndex = 116
        Me.Tb95.Tag = "95"
        Me.Tb95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb94
        '
        Me.Tb94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb94.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb94.Location = New System.Drawing.Point(229, 661)
        Me.Tb94.MaxLength = 2
        Me.Tb94.Name = "Tb94"
        Me.Tb94.Size = New System.Drawing.Size(44, 34)
        Me.Tb94.TabIndex = 115
        Me.Tb94.Tag = "94"
        Me.Tb94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb93
        '
        Me.Tb93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb93.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb93.Location = New System.Drawing.Point(179, 661)
        Me.Tb93.MaxLength = 2
        Me.Tb93.Name = "Tb93"
        Me.Tb93.Size = New System.Drawing.Size(44, 34)
        Me.Tb93.TabIndex = 114
        Me.Tb93.Tag = "93"
        Me.Tb93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb92
        '
        Me.Tb92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb92.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb92.Location = New System.Drawing.Point(129, 661)
        Me.Tb92.MaxLength = 2
        Me.Tb92.Name = "Tb92"
        Me.Tb92.Size = New System.Drawing.Size(44, 34)
        Me.Tb92.TabIndex = 113
        Me.Tb92.Tag = "92"
        Me.Tb92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb91
        '
        Me.Tb91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb91.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb91.Location = New System.Drawing.Point(79, 661)
        Me.Tb91.MaxLength = 2
        Me.Tb91.Name = "Tb91"
        Me.Tb91.Size = New System.Drawing.Size(44, 34)
        Me.Tb91.TabIndex = 112
        Me.Tb91.Tag = "91"
        Me.Tb91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb90
        '
        Me.Tb90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb90.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb90.Location = New System.Drawing.Point(29, 661)
        Me.Tb90.MaxLength = 2
        Me.Tb90.Name = "Tb90"
        Me.Tb90.Size = New System.Drawing.Size(44, 34)
        Me.Tb90.TabIndex = 111
        Me.Tb90.Tag = "90"
        Me.Tb90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbLP
        '
        Me.TbLP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbLP.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbLP.Location = New System.Drawing.Point(628, 608)
        Me.TbLP.MaxLength = 2
        Me.TbLP.Name = "TbLP"
        Me.TbLP.Size = New System.Drawing.Size(30, 34)
        Me.TbLP.TabIndex = 276
        Me.TbLP.Tag = ""
        Me.TbLP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbresulttm
        '
        Me.Lbresulttm.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Lbresulttm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbresulttm.ForeColor = System.Drawing.SystemColors.Window
        Me.Lbresulttm.Location = New System.Drawing.Point(515, 740)
        Me.Lbresulttm.Name = "Lbresulttm"
        Me.Lbresulttm.Size = New System.Drawing.Size(491, 19)
        Me.Lbresulttm.TabIndex = 277
        Me.Lbresulttm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 18000
        '
        'BtnDebug
        '
        Me.BtnDebug.Location = New System.Drawing.Point(352, 30)
        Me.BtnDebug.Name = "BtnDebug"
        Me.BtnDebug.Size = New System.Drawing.Size(90, 23)
        Me.BtnDebug.TabIndex = 278
        Me.BtnDebug.Text = "Debug"
        Me.BtnDebug.UseVisualStyleBackColor = True
        '
        'PnlResultPanelContainer
        '
        Me.PnlResultPanelContainer.AutoScroll = True
        Me.PnlResultPanelContainer.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PnlResultPanelContainer.Controls.Add(Me.PnlResultPanel)
        Me.PnlResultPanelContainer.Location = New System.Drawing.Point(662, 136)
        Me.PnlResultPanelContainer.Name = "PnlResultPanelContainer"
        Me.PnlResultPanelContainer.Size = New System.Drawing.Size(357, 561)
        Me.PnlResultPanelContainer.TabIndex = 16
        '
        'PnlGamesList
        '
        Me.PnlGamesList.BackColor = System.Drawing.Color.Transparent
        Me.PnlGamesList.Controls.Add(Me.BtnStart_DJL)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_Dice)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_Pick3)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_120Digits)
        Me.PnlGamesList.Controls.Add(Me.BtnDebug)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_120Cards)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_2Digit)
        Me.PnlGamesList.Controls.Add(Me.BtnLogoDownload)
        Me.PnlGamesList.Location = New System.Drawing.Point(0, 701)
        Me.PnlGamesList.Name = "PnlGamesList"
        Me.PnlGamesList.Size = New System.Drawing.Size(512, 60)
        Me.PnlGamesList.TabIndex = 282
        Me.PnlGamesList.Tag = "Diamonds"
        '
        'BtnStart_DJL
        '
        Me.BtnStart_DJL.FlatAppearance.BorderSize = 0
        Me.BtnStart_DJL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_DJL.Image = CType(resources.GetObject("BtnStart_DJL.Image"), System.Drawing.Image)
        Me.BtnStart_DJL.Location = New System.Drawing.Point(121, 31)
        Me.BtnStart_DJL.Name = "BtnStart_DJL"
        Me.BtnStart_DJL.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_DJL.TabIndex = 285
        Me.BtnStart_DJL.UseVisualStyleBackColor = True
        Me.BtnStart_DJL.Visible = False
        '
        'BtnStart_Dice
        '
        Me.BtnStart_Dice.FlatAppearance.BorderSize = 0
        Me.BtnStart_Dice.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_Dice.Image = CType(resources.GetObject("BtnStart_Dice.Image"), System.Drawing.Image)
        Me.BtnStart_Dice.Location = New System.Drawing.Point(12, 31)
        Me.BtnStart_Dice.Name = "BtnStart_Dice"
        Me.BtnStart_Dice.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_Dice.TabIndex = 284
        Me.BtnStart_Dice.UseVisualStyleBackColor = True
        Me.BtnStart_Dice.Visible = False
        '
        'BtnStart_Pick3
        '
        Me.BtnStart_Pick3.FlatAppearance.BorderSize = 0
        Me.BtnStart_Pick3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_Pick3.Image = CType(resources.GetObject("BtnStart_Pick3.Image"), System.Drawing.Image)
        Me.BtnStart_Pick3.Location = New System.Drawing.Point(339, 3)
        Me.BtnStart_Pick3.Name = "BtnStart_Pick3"
        Me.BtnStart_Pick3.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_Pick3.TabIndex = 283
        Me.BtnStart_Pick3.UseVisualStyleBackColor = True
        Me.BtnStart_Pick3.Visible = False
        '
        'BtnStart_120Digits
        '
        Me.BtnStart_120Digits.FlatAppearance.BorderSize = 0
        Me.BtnStart_120Digits.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_120Digits.Image = CType(resources.GetObject("BtnStart_120Digits.Image"), System.Drawing.Image)
        Me.BtnStart_120Digits.Location = New System.Drawing.Point(230, 3)
        Me.BtnStart_120Digits.Name = "BtnStart_120Digits"
        Me.BtnStart_120Digits.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_120Digits.TabIndex = 282
        Me.BtnStart_120Digits.UseVisualStyleBackColor = True
        Me.BtnStart_120Digits.Visible = False
        '
        'BtnStart_120Cards
        '
        Me.BtnStart_120Cards.FlatAppearance.BorderSize = 0
        Me.BtnStart_120Cards.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_120Cards.Image = CType(resources.GetObject("BtnStart_120Cards.Image"), System.Drawing.Image)
        Me.BtnStart_120Cards.Location = New System.Drawing.Point(121, 3)
        Me.BtnStart_120Cards.Name = "BtnStart_120Cards"
        Me.BtnStart_120Cards.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_120Cards.TabIndex = 281
        Me.BtnStart_120Cards.UseVisualStyleBackColor = True
        Me.BtnStart_120Cards.Visible = False
        '
        'BtnStart_2Digit
        '
        Me.BtnStart_2Digit.FlatAppearance.BorderSize = 0
        Me.BtnStart_2Digit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_2Digit.Image = CType(resources.GetObject("BtnStart_2Digit.Image"), System.Drawing.Image)
        Me.BtnStart_2Digit.Location = New System.Drawing.Point(12, 3)
        Me.BtnStart_2Digit.Name = "BtnStart_2Digit"
        Me.BtnStart_2Digit.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_2Digit.TabIndex = 280
        Me.BtnStart_2Digit.UseVisualStyleBackColor = True
        '
        'BtnLogoDownload
        '
        Me.BtnLogoDownload.FlatAppearance.BorderSize = 0
        Me.BtnLogoDownload.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnLogoDownload.Image = CType(resources.GetObject("BtnLogoDownload.Image"), System.Drawing.Image)
        Me.BtnLogoDownload.Location = New System.Drawing.Point(230, 31)
        Me.BtnLogoDownload.Name = "BtnLogoDownload"
        Me.BtnLogoDownload.Size = New System.Drawing.Size(103, 22)
        Me.BtnLogoDownload.TabIndex = 22
        Me.BtnLogoDownload.UseVisualStyleBackColor = True
        Me.BtnLogoDownload.Visible = False
        '
        'BtnLP
        '
        Me.BtnLP.FlatAppearance.BorderSize = 0
        Me.BtnLP.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnLP.Image = CType(resources.GetObject("BtnLP.Image"), System.Drawing.Image)
        Me.BtnLP.Location = New System.Drawing.Point(631, 653)
        Me.BtnLP.Name = "BtnLP"
        Me.BtnLP.Size = New System.Drawing.Size(25, 40)
        Me.BtnLP.TabIndex = 275
        Me.BtnLP.UseVisualStyleBackColor = True
        '
        'PnlResultPanel
        '
        Me.PnlResultPanel.BackColor = System.Drawing.SystemColors.Control
        Me.PnlResultPanel.BackgroundImage = CType(resources.GetObject("PnlResultPanel.BackgroundImage"), System.Drawing.Image)
        Me.PnlResultPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlResultPanel.Controls.Add(Me.Label2)
        Me.PnlResultPanel.Controls.Add(Me.Label1)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_180)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_35)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_175)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_5)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_178)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_30)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_170)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus150)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_180)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_33)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_173)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_3)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_178)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_25)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_165)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus149)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_179)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_35)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_179)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_5)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_175)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_28)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_177)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus148)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_168)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_33)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_177)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_3)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_173)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_20)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_176)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus147)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_160)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_34)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_176)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_4)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_174)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_30)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_170)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus146)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_174)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_34)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_163)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_4)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_172)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_23)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_172)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus145)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_168)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_32)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_171)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_2)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_155)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_28)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_171)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus144)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_169)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_32)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_165)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_2)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_169)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_31)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_158)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_1)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_167)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_15)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_163)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus143)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_167)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_31)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_150)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_1)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_166)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_29)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_164)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus142)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_166)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_25)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_160)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus141)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_164)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_29)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_153)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus140)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_162)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_18)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_158)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus139)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_162)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_27)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_161)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus138)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_145)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_23)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_161)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus137)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_159)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_27)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_155)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus136)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_159)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_26)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_148)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus135)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_157)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_10)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_153)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus134)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_157)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_26)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_156)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus133)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_154)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_24)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_156)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus132)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_140)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_20)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_154)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus131)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_150)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_24)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_152)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus130)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_143)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_13)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_152)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus129)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_148)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_22)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_151)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus128)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_145)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_18)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_151)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus127)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_149)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_22)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_135)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus126)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_149)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_21)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_143)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus125)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_147)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_15)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_138)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus124)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_147)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_21)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_144)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus123)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_146)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_19)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_130)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus122)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_146)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_19)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_144)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus121)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_140)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_17)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_142)
        Me.PnlResultPanel.Controls.Add(Me.TbResult150)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_133)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_13)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_142)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime150)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_138)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_17)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_141)
        Me.PnlResultPanel.Controls.Add(Me.TbResult145)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_139)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_8)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_141)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime145)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_125)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_16)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_139)
        Me.PnlResultPanel.Controls.Add(Me.TbResult140)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_135)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_14)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_137)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime140)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_128)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_16)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_137)
        Me.PnlResultPanel.Controls.Add(Me.TbResult135)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_133)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_10)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_136)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime135)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_120)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_14)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_136)
        Me.PnlResultPanel.Controls.Add(Me.TbResult130)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_134)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_12)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_130)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime130)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_134)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_8)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_123)
        Me.PnlResultPanel.Controls.Add(Me.TbResult125)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_132)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_12)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_128)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime125)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_132)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_11)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_131)
        Me.PnlResultPanel.Controls.Add(Me.TbResult149)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_115)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_9)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_131)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime149)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_129)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_11)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_125)
        Me.PnlResultPanel.Controls.Add(Me.TbResult144)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_129)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_9)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_118)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime144)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_127)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_7)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_127)
        Me.PnlResultPanel.Controls.Add(Me.TbResult139)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_123)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_7)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_126)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime139)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_110)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_6)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_126)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_6)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_124)
        Me.PnlResultPanel.Controls.Add(Me.TbResult134)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_120)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime134)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_124)
        Me.PnlResultPanel.Controls.Add(Me.TbResult129)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_113)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime129)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_122)
        Me.PnlResultPanel.Controls.Add(Me.TbResult124)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_118)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime124)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_122)
        Me.PnlResultPanel.Controls.Add(Me.TbResult148)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_121)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime148)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_115)
        Me.PnlResultPanel.Controls.Add(Me.TbResult143)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_121)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime143)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_119)
        Me.PnlResultPanel.Controls.Add(Me.TbResult138)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_105)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime138)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_119)
        Me.PnlResultPanel.Controls.Add(Me.TbResult133)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_113)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime133)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_117)
        Me.PnlResultPanel.Controls.Add(Me.TbResult128)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_108)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime128)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_117)
        Me.PnlResultPanel.Controls.Add(Me.TbResult123)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_116)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime123)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_114)
        Me.PnlResultPanel.Controls.Add(Me.TbResult147)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_116)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime147)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_100)
        Me.PnlResultPanel.Controls.Add(Me.TbResult142)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_114)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime142)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_110)
        Me.PnlResultPanel.Controls.Add(Me.TbResult137)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_112)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime137)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_103)
        Me.PnlResultPanel.Controls.Add(Me.TbResult132)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_112)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime132)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_108)
        Me.PnlResultPanel.Controls.Add(Me.TbResult127)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_111)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime127)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_95)
        Me.PnlResultPanel.Controls.Add(Me.TbResult122)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_111)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime122)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_109)
        Me.PnlResultPanel.Controls.Add(Me.TbResult146)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_105)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime146)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_109)
        Me.PnlResultPanel.Controls.Add(Me.TbResult141)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_98)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime141)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_107)
        Me.PnlResultPanel.Controls.Add(Me.TbResult136)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_107)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime136)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_103)
        Me.PnlResultPanel.Controls.Add(Me.TbResult131)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_106)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime131)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_90)
        Me.PnlResultPanel.Controls.Add(Me.TbResult126)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_106)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime126)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_104)
        Me.PnlResultPanel.Controls.Add(Me.TbResult121)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_100)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime121)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_104)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus120)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_93)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus119)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_102)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus118)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_98)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus117)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_102)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus116)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_101)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus115)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_85)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus114)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_101)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus113)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_99)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus112)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_95)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus111)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_99)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus110)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_88)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus109)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_97)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus108)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_93)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus107)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_97)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus106)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_96)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus105)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_94)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus104)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_96)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus103)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_80)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus102)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_94)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus101)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_90)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus100)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_92)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus99)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_83)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus98)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_92)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus97)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_88)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus96)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_91)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus95)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_85)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus94)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_91)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus93)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_89)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus92)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_75)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus91)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_89)
        Me.PnlResultPanel.Controls.Add(Me.TbResult120)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_83)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime120)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_87)
        Me.PnlResultPanel.Controls.Add(Me.TbResult115)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_78)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime115)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_87)
        Me.PnlResultPanel.Controls.Add(Me.TbResult110)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_86)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime110)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_84)
        Me.PnlResultPanel.Controls.Add(Me.TbResult105)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_86)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime105)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_70)
        Me.PnlResultPanel.Controls.Add(Me.TbResult100)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_84)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime100)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_80)
        Me.PnlResultPanel.Controls.Add(Me.TbResult95)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_82)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime95)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_73)
        Me.PnlResultPanel.Controls.Add(Me.TbResult119)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_82)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime119)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_78)
        Me.PnlResultPanel.Controls.Add(Me.TbResult114)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_81)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime114)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_65)
        Me.PnlResultPanel.Controls.Add(Me.TbResult109)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_81)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime109)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_79)
        Me.PnlResultPanel.Controls.Add(Me.TbResult104)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_75)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime104)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_79)
        Me.PnlResultPanel.Controls.Add(Me.TbResult99)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_68)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime99)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_77)
        Me.PnlResultPanel.Controls.Add(Me.TbResult94)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_73)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime94)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_77)
        Me.PnlResultPanel.Controls.Add(Me.TbResult118)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_76)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime118)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_74)
        Me.PnlResultPanel.Controls.Add(Me.TbResult113)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_76)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime113)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_60)
        Me.PnlResultPanel.Controls.Add(Me.TbResult108)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_74)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime108)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_70)
        Me.PnlResultPanel.Controls.Add(Me.TbResult103)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_72)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime103)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_63)
        Me.PnlResultPanel.Controls.Add(Me.TbResult98)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_72)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime98)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_68)
        Me.PnlResultPanel.Controls.Add(Me.TbResult93)
    End Sub
End Class
