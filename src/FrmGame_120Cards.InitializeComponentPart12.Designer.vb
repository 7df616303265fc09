Partial Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_120Cards))
        '
        'TbClubs1823
        '
        Me.TbClubs1823.Multiline = True
        Me.TbClubs1823.Name = "TbClubs1823"
        Me.TbClubs1823.Size = New System.Drawing.Size(63, 30)
        Me.TbClubs1823.TabIndex = 301
        Me.TbClubs1823.Tag = "clubs,18,23"
        Me.TbClubs1823.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds1823
        '
        Me.TbDiamonds1823.BackColor = System.Drawing.Color.Gold
        Me.TbDiamonds1823.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbDiamonds1823.Location = New System.Drawing.Point(369, 607)
        Me.TbDiamonds1823.MaxLength = 2
        Me.TbDiamonds1823.Multiline = True
        Me.TbDiamonds1823.Name = "TbDiamonds1823"
        Me.TbDiamonds1823.Size = New System.Drawing.Size(63, 30)
        Me.TbDiamonds1823.TabIndex = 300
        Me.TbDiamonds1823.Tag = "diamonds,18,23"
        Me.TbDiamonds1823.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs1217
        '
        Me.TbClubs1217.BackColor = System.Drawing.Color.Gold
        Me.TbClubs1217.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbClubs1217.Location = New System.Drawing.Point(456, 557)
        Me.TbClubs1217.MaxLength = 2
        Me.TbClubs1217.Multiline = True
        Me.TbClubs1217.Name = "TbClubs1217"
        Me.TbClubs1217.Size = New System.Drawing.Size(63, 30)
        Me.TbClubs1217.TabIndex = 299
        Me.TbClubs1217.Tag = "clubs,12,17"
        Me.TbClubs1217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds1217
        '
        Me.TbDiamonds1217.BackColor = System.Drawing.Color.Gold
        Me.TbDiamonds1217.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbDiamonds1217.Location = New System.Drawing.Point(369, 557)
        Me.TbDiamonds1217.MaxLength = 2
        Me.TbDiamonds1217.Multiline = True
        Me.TbDiamonds1217.Name = "TbDiamonds1217"
        Me.TbDiamonds1217.Size = New System.Drawing.Size(63, 30)
        Me.TbDiamonds1217.TabIndex = 298
        Me.TbDiamonds1217.Tag = "diamonds,12,17"
        Me.TbDiamonds1217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs0611
        '
        Me.TbClubs0611.BackColor = System.Drawing.Color.Gold
        Me.TbClubs0611.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbClubs0611.Location = New System.Drawing.Point(456, 505)
        Me.TbClubs0611.MaxLength = 2
        Me.TbClubs0611.Multiline = True
        Me.TbClubs0611.Name = "TbClubs0611"
        Me.TbClubs0611.Size = New System.Drawing.Size(63, 30)
        Me.TbClubs0611.TabIndex = 297
        Me.TbClubs0611.Tag = "clubs,6,11"
        Me.TbClubs0611.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds0611
        '
        Me.TbDiamonds0611.BackColor = System.Drawing.Color.Gold
        Me.TbDiamonds0611.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbDiamonds0611.Location = New System.Drawing.Point(369, 505)
        Me.TbDiamonds0611.MaxLength = 2
        Me.TbDiamonds0611.Multiline = True
        Me.TbDiamonds0611.Name = "TbDiamonds0611"
        Me.TbDiamonds0611.Size = New System.Drawing.Size(63, 30)
        Me.TbDiamonds0611.TabIndex = 296
        Me.TbDiamonds0611.Tag = "diamonds,6,11"
        Me.TbDiamonds0611.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs0005
        '
        Me.TbClubs0005.BackColor = System.Drawing.Color.Gold
        Me.TbClubs0005.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbClubs0005.Location = New System.Drawing.Point(456, 451)
        Me.TbClubs0005.MaxLength = 2
        Me.TbClubs0005.Multiline = True
        Me.TbClubs0005.Name = "TbClubs0005"
        Me.TbClubs0005.Size = New System.Drawing.Size(63, 30)
        Me.TbClubs0005.TabIndex = 295
        Me.TbClubs0005.Tag = "clubs,0,5"
        Me.TbClubs0005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds0005
        '
        Me.TbDiamonds0005.BackColor = System.Drawing.Color.Gold
        Me.TbDiamonds0005.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbDiamonds0005.Location = New System.Drawing.Point(369, 450)
        Me.TbDiamonds0005.MaxLength = 2
        Me.TbDiamonds0005.Multiline = True
        Me.TbDiamonds0005.Name = "TbDiamonds0005"
        Me.TbDiamonds0005.Size = New System.Drawing.Size(63, 30)
        Me.TbDiamonds0005.TabIndex = 294
        Me.TbDiamonds0005.Tag = "diamonds,0,5"
        Me.TbDiamonds0005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label122.Location = New System.Drawing.Point(0, 428)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(883, 2)
        Me.Label122.TabIndex = 304
        Me.Label122.Text = "Label122"
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label123.Location = New System.Drawing.Point(443, 161)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(2, 535)
        Me.Label123.TabIndex = 305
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
        'TbLP
        '
        Me.TbLP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbLP.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbLP.Location = New System.Drawing.Point(461, 699)
        Me.TbLP.MaxLength = 3
        Me.TbLP.Name = "TbLP"
        Me.TbLP.Size = New System.Drawing.Size(49, 34)
        Me.TbLP.TabIndex = 307
        Me.TbLP.Tag = ""
        Me.TbLP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PnlGamesList
        '
        Me.PnlGamesList.BackColor = System.Drawing.Color.Transparent
        Me.PnlGamesList.Controls.Add(Me.BtnStart_Dice)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_Pick3)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_120Digits)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_120Cards)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_2Digit)
        Me.PnlGamesList.Location = New System.Drawing.Point(9, 703)
        Me.PnlGamesList.Name = "PnlGamesList"
        Me.PnlGamesList.Size = New System.Drawing.Size(338, 58)
        Me.PnlGamesList.TabIndex = 309
        '
        'BtnStart_Dice
        '
        Me.BtnStart_Dice.FlatAppearance.BorderSize = 0
        Me.BtnStart_Dice.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_Dice.Image = CType(resources.GetObject("BtnStart_Dice.Image"), System.Drawing.Image)
        Me.BtnStart_Dice.Location = New System.Drawing.Point(113, 28)
        Me.BtnStart_Dice.Name = "BtnStart_Dice"
        Me.BtnStart_Dice.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_Dice.TabIndex = 314
        Me.BtnStart_Dice.UseVisualStyleBackColor = True
        Me.BtnStart_Dice.Visible = False
        '
        'BtnStart_Pick3
        '
        Me.BtnStart_Pick3.FlatAppearance.BorderSize = 0
        Me.BtnStart_Pick3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_Pick3.Image = CType(resources.GetObject("BtnStart_Pick3.Image"), System.Drawing.Image)
        Me.BtnStart_Pick3.Location = New System.Drawing.Point(4, 28)
        Me.BtnStart_Pick3.Name = "BtnStart_Pick3"
        Me.BtnStart_Pick3.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_Pick3.TabIndex = 313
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
        'FrmGame_120Cards
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.PnlGamesList)
        Me.Controls.Add(Me.TbLP)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.PnlResultPanelContainer)
        Me.Controls.Add(Me.TbClubs2429)
        Me.Controls.Add(Me.TbDiamonds2429)
        Me.Controls.Add(Me.TbClubs1823)
        Me.Controls.Add(Me.TbDiamonds1823)
        Me.Controls.Add(Me.TbClubs1217)
        Me.Controls.Add(Me.TbDiamonds1217)
        Me.Controls.Add(Me.TbClubs0611)
        Me.Controls.Add(Me.TbDiamonds0611)
        Me.Controls.Add(Me.TbClubs0005)
        Me.Controls.Add(Me.TbDiamonds0005)
        Me.Controls.Add(Me.TbHearts2429)
        Me.Controls.Add(Me.TbSpades2429)
        Me.Controls.Add(Me.TbHearts1823)
        Me.Controls.Add(Me.TbSpades1823)
        Me.Controls.Add(Me.TbHearts1217)
        Me.Controls.Add(Me.TbSpades1217)
        Me.Controls.Add(Me.TbHearts0611)
        Me.Controls.Add(Me.TbSpades0611)
        Me.Controls.Add(Me.TbHearts0005)
        Me.Controls.Add(Me.TbSpades0005)
        Me.Controls.Add(Me.PnlHearts)
        Me.Controls.Add(Me.PnlDiamonds)
        Me.Controls.Add(Me.PnlSpades)
        Me.Controls.Add(Me.BtnDebug)
        Me.Controls.Add(Me.Lbresulttm)
        Me.Controls.Add(Me.BtnLP)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BtnLogoDownload)
        Me.Controls.Add(Me.PnlTSN)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnAnyDesk)
        Me.Controls.Add(Me.BtnUpdateResult)
        Me.Controls.Add(Me.BtnReport)
        Me.Controls.Add(Me.BtnResult)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnBetDetails)
        Me.Controls.Add(Me.CbDrawTime)
        Me.Controls.Add(Me.LbAgentName)
        Me.Controls.Add(Me.LbAgentId)
        Me.Controls.Add(Me.LbAgentIdLabel)
        Me.Controls.Add(Me.LbDrawTimeLabel)
        Me.Controls.Add(Me.LbTime)
        Me.Controls.Add(Me.LbTimeLeft)
        Me.Controls.Add(Me.LbTimeLeftLabel)
        Me.Controls.Add(Me.LbPhone)
        Me.Controls.Add(Me.CkbNoAnimation)
        Me.Controls.Add(Me.lbNoAnimation)
        Me.Controls.Add(Me.PbLogo)
        Me.Controls.Add(Me.PnlClubs)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.071428!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FrmGame_120Cards"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmGame"
        Me.PnlResultPanelContainer.ResumeLayout(False)
        Me.PnlResultPanel.ResumeLayout(False)
        Me.PnlResultPanel.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PnlTSN.ResumeLayout(False)
        Me.PnlTSN.PerformLayout()
        CType(Me.PbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSpades.ResumeLayout(False)
        Me.PnlSpades.PerformLayout()
        Me.PnlDiamonds.ResumeLayout(False)
        Me.PnlDiamonds.PerformLayout()
        Me.PnlHearts.ResumeLayout(False)
        Me.PnlHearts.PerformLayout()
        Me.PnlClubs.ResumeLayout(False)
        Me.PnlClubs.PerformLayout()
        Me.PnlGamesList.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
