Partial Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'PnlGamesList
        '
        Me.PnlGamesList.BackColor = System.Drawing.Color.Transparent
        Me.PnlGamesList.Controls.Add(Me.BtnStart_2Digit)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_DJL)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_Dice)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_Pick3)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_120Digits)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_120Cards)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_Ralnotro)
        Me.PnlGamesList.Location = New System.Drawing.Point(10, 722)
        Me.PnlGamesList.Name = "PnlGamesList"
        Me.PnlGamesList.Size = New System.Drawing.Size(500, 35)
        Me.PnlGamesList.TabIndex = 720
        Me.PnlGamesList.Visible = False
        '
        'BtnStart_2Digit
        '
        Me.BtnStart_2Digit.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnStart_2Digit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStart_2Digit.ForeColor = System.Drawing.Color.White
        Me.BtnStart_2Digit.Location = New System.Drawing.Point(0, 2)
        Me.BtnStart_2Digit.Name = "BtnStart_2Digit"
        Me.BtnStart_2Digit.Size = New System.Drawing.Size(70, 28)
        Me.BtnStart_2Digit.TabIndex = 0
        Me.BtnStart_2Digit.Text = "2Digit"
        Me.BtnStart_2Digit.UseVisualStyleBackColor = False
        '
        'BtnStart_DJL
        '
        Me.BtnStart_DJL.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnStart_DJL.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStart_DJL.ForeColor = System.Drawing.Color.White
        Me.BtnStart_DJL.Location = New System.Drawing.Point(76, 2)
        Me.BtnStart_DJL.Name = "BtnStart_DJL"
        Me.BtnStart_DJL.Size = New System.Drawing.Size(60, 28)
        Me.BtnStart_DJL.TabIndex = 1
        Me.BtnStart_DJL.Text = "DJL"
        Me.BtnStart_DJL.UseVisualStyleBackColor = False
        '
        'BtnStart_Dice
        '
        Me.BtnStart_Dice.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnStart_Dice.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStart_Dice.ForeColor = System.Drawing.Color.White
        Me.BtnStart_Dice.Location = New System.Drawing.Point(142, 2)
        Me.BtnStart_Dice.Name = "BtnStart_Dice"
        Me.BtnStart_Dice.Size = New System.Drawing.Size(60, 28)
        Me.BtnStart_Dice.TabIndex = 2
        Me.BtnStart_Dice.Text = "Dice"
        Me.BtnStart_Dice.UseVisualStyleBackColor = False
        '
        'BtnStart_Pick3
        '
        Me.BtnStart_Pick3.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnStart_Pick3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStart_Pick3.ForeColor = System.Drawing.Color.White
        Me.BtnStart_Pick3.Location = New System.Drawing.Point(208, 2)
        Me.BtnStart_Pick3.Name = "BtnStart_Pick3"
        Me.BtnStart_Pick3.Size = New System.Drawing.Size(60, 28)
        Me.BtnStart_Pick3.TabIndex = 3
        Me.BtnStart_Pick3.Text = "Pick3"
        Me.BtnStart_Pick3.UseVisualStyleBackColor = False
        '
        'BtnStart_120Digits
        '
        Me.BtnStart_120Digits.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnStart_120Digits.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStart_120Digits.ForeColor = System.Drawing.Color.White
        Me.BtnStart_120Digits.Location = New System.Drawing.Point(274, 2)
        Me.BtnStart_120Digits.Name = "BtnStart_120Digits"
        Me.BtnStart_120Digits.Size = New System.Drawing.Size(70, 28)
        Me.BtnStart_120Digits.TabIndex = 4
        Me.BtnStart_120Digits.Text = "120Digits"
        Me.BtnStart_120Digits.UseVisualStyleBackColor = False
        '
        'BtnStart_120Cards
        '
        Me.BtnStart_120Cards.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnStart_120Cards.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStart_120Cards.ForeColor = System.Drawing.Color.White
        Me.BtnStart_120Cards.Location = New System.Drawing.Point(350, 2)
        Me.BtnStart_120Cards.Name = "BtnStart_120Cards"
        Me.BtnStart_120Cards.Size = New System.Drawing.Size(70, 28)
        Me.BtnStart_120Cards.TabIndex = 5
        Me.BtnStart_120Cards.Text = "120Cards"
        Me.BtnStart_120Cards.UseVisualStyleBackColor = False
        '
        'BtnStart_Ralnotro
        '
        Me.BtnStart_Ralnotro.BackColor = System.Drawing.Color.DarkOrange
        Me.BtnStart_Ralnotro.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStart_Ralnotro.ForeColor = System.Drawing.Color.White
        Me.BtnStart_Ralnotro.Location = New System.Drawing.Point(426, 2)
        Me.BtnStart_Ralnotro.Name = "BtnStart_Ralnotro"
        Me.BtnStart_Ralnotro.Size = New System.Drawing.Size(72, 28)
        Me.BtnStart_Ralnotro.TabIndex = 6
        Me.BtnStart_Ralnotro.Text = "Ralnotro"
        Me.BtnStart_Ralnotro.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'FrmGame_Ralnotro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(RALNOTRO_DESIGN_WIDTH, RALNOTRO_DESIGN_HEIGHT)
        Me.Controls.Add(Me.CbDrawTime)
        Me.Controls.Add(Me.Tb01)
        Me.Controls.Add(Me.LbTitle)
        Me.Controls.Add(Me.CkbPrintTicket)
        Me.Controls.Add(Me.CkbAC)
        Me.Controls.Add(Me.CkbNoAnimation)
        Me.Controls.Add(Me.LbPhone)
        Me.Controls.Add(Me.LbDate)
        Me.Controls.Add(Me.LbAgentId)
        Me.Controls.Add(Me.LbTime)
        Me.Controls.Add(Me.PbLogo)
        Me.Controls.Add(Me.LbGameTimeLabel)
        Me.Controls.Add(Me.LbTimeLeftLabel)
        Me.Controls.Add(Me.LbGameTime)
        Me.Controls.Add(Me.LbTimeLeft)
        Me.Controls.Add(Me.LbAgentIdLabel)
        Me.Controls.Add(Me.LbAgentName)
        Me.Controls.Add(Me.LbWinRs)
        Me.Controls.Add(Me.Lbresulttm)
        Me.Controls.Add(Me.PbStoneDoor)
        Me.Controls.Add(Me.PnlStoneMsgPanel)
        Me.Controls.Add(Me.BtnStone)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnCancelReceipt)
        Me.Controls.Add(Me.BtnLastReceipt)
        Me.Controls.Add(Me.PnlResultPanelContainer)
        Me.Controls.Add(Me.LbAllBLabel)
        Me.Controls.Add(Me.LbAllB1)
        Me.Controls.Add(Me.LbAllB2)
        Me.Controls.Add(Me.LbAllB3)
        Me.Controls.Add(Me.LbAllB4)
        Me.Controls.Add(Me.LbAllB5)
        Me.Controls.Add(Me.LbAllB6)
        Me.Controls.Add(Me.LbAllB7)
        Me.Controls.Add(Me.LbAllB8)
        Me.Controls.Add(Me.LbAllB9)
        Me.Controls.Add(Me.LbAllCLabel)
        Me.Controls.Add(Me.LbAllC1)
        Me.Controls.Add(Me.LbAllC2)
        Me.Controls.Add(Me.LbAllC3)
        Me.Controls.Add(Me.LbAllC4)
        Me.Controls.Add(Me.LbAllC5)
        Me.Controls.Add(Me.LbAllC6)
        Me.Controls.Add(Me.LbAllC7)
        Me.Controls.Add(Me.LbAllC8)
        Me.Controls.Add(Me.LbAllC9)
        Me.Controls.Add(Me.Lb00)
        Me.Controls.Add(Me.Lb01)
        Me.Controls.Add(Me.Lb02)
        Me.Controls.Add(Me.Lb03)
        Me.Controls.Add(Me.Lb04)
        Me.Controls.Add(Me.Lb05)
        Me.Controls.Add(Me.Lb06)
        Me.Controls.Add(Me.Lb07)
        Me.Controls.Add(Me.Lb08)
        Me.Controls.Add(Me.Lb09)
        Me.Controls.Add(Me.Lb10)
        Me.Controls.Add(Me.Lb11)
        Me.Controls.Add(Me.Lb12)
        Me.Controls.Add(Me.Lb13)
        Me.Controls.Add(Me.Lb14)
        Me.Controls.Add(Me.Lb15)
        Me.Controls.Add(Me.Lb16)
        Me.Controls.Add(Me.Lb17)
        Me.Controls.Add(Me.Lb18)
        Me.Controls.Add(Me.Lb19)
        Me.Controls.Add(Me.Lb20)
        Me.Controls.Add(Me.Lb21)
        Me.Controls.Add(Me.Lb22)
        Me.Controls.Add(Me.Lb23)
        Me.Controls.Add(Me.Lb24)
        Me.Controls.Add(Me.Lb25)
        Me.Controls.Add(Me.Lb26)
        Me.Controls.Add(Me.Lb27)
        Me.Controls.Add(Me.Lb28)
        Me.Controls.Add(Me.Lb29)
        Me.Controls.Add(Me.Lb30)
        Me.Controls.Add(Me.Lb31)
        Me.Controls.Add(Me.Lb32)
        Me.Controls.Add(Me.Lb33)
        Me.Controls.Add(Me.Lb34)
        Me.Controls.Add(Me.Lb35)
        Me.Controls.Add(Me.Lb36)
        Me.Controls.Add(Me.Lb37)
        Me.Controls.Add(Me.Lb38)
        Me.Controls.Add(Me.Lb39)
        Me.Controls.Add(Me.Lb40)
        Me.Controls.Add(Me.Lb41)
        Me.Controls.Add(Me.Lb42)
        Me.Controls.Add(Me.Lb43)
        Me.Controls.Add(Me.Lb44)
        Me.Controls.Add(Me.Lb45)
        Me.Controls.Add(Me.Lb46)
        Me.Controls.Add(Me.Lb47)
        Me.Controls.Add(Me.Lb48)
        Me.Controls.Add(Me.Lb49)
        Me.Controls.Add(Me.Lb50)
        Me.Controls.Add(Me.Lb51)
        Me.Controls.Add(Me.Lb52)
        Me.Controls.Add(Me.Lb53)
        Me.Controls.Add(Me.Lb54)
        Me.Controls.Add(Me.Lb55)
        Me.Controls.Add(Me.Lb56)
        Me.Controls.Add(Me.Lb57)
        Me.Controls.Add(Me.Lb58)
        Me.Controls.Add(Me.Lb59)
        Me.Controls.Add(Me.Lb60)
        Me.Controls.Add(Me.Lb61)
        Me.Controls.Add(Me.Lb62)
        Me.Controls.Add(Me.Lb63)
        Me.Controls.Add(Me.Lb64)
        Me.Controls.Add(Me.Lb65)
        Me.Controls.Add(Me.Lb66)
        Me.Controls.Add(Me.Lb67)
        Me.Controls.Add(Me.Lb68)
        Me.Controls.Add(Me.Lb69)
        Me.Controls.Add(Me.Lb70)
        Me.Controls.Add(Me.Lb71)
        Me.Controls.Add(Me.Lb72)
        Me.Controls.Add(Me.Lb73)
        Me.Controls.Add(Me.Lb74)
        Me.Controls.Add(Me.Lb75)
        Me.Controls.Add(Me.Lb76)
        Me.Controls.Add(Me.Lb77)
        Me.Controls.Add(Me.Lb78)
        Me.Controls.Add(Me.Lb79)
        Me.Controls.Add(Me.Lb80)
        Me.Controls.Add(Me.Lb81)
        Me.Controls.Add(Me.Lb82)
        Me.Controls.Add(Me.Lb83)
        Me.Controls.Add(Me.Lb84)
        Me.Controls.Add(Me.Lb85)
        Me.Controls.Add(Me.Lb86)
        Me.Controls.Add(Me.Lb87)
        Me.Controls.Add(Me.Lb88)
        Me.Controls.Add(Me.Lb89)
        Me.Controls.Add(Me.Lb90)
        Me.Controls.Add(Me.Lb91)
        Me.Controls.Add(Me.Lb92)
        Me.Controls.Add(Me.Lb93)
        Me.Controls.Add(Me.Lb94)
        Me.Controls.Add(Me.Lb95)
        Me.Controls.Add(Me.Lb96)
        Me.Controls.Add(Me.Lb97)
        Me.Controls.Add(Me.Lb98)
        Me.Controls.Add(Me.Lb99)
        Me.Controls.Add(Me.Tb02)
        Me.Controls.Add(Me.Tb03)
        Me.Controls.Add(Me.Tb04)
        Me.Controls.Add(Me.Tb05)
        Me.Controls.Add(Me.Tb06)
        Me.Controls.Add(Me.Tb07)
        Me.Controls.Add(Me.Tb08)
        Me.Controls.Add(Me.Tb09)
        Me.Controls.Add(Me.Tb10)
        Me.Controls.Add(Me.Tb11)
        Me.Controls.Add(Me.Tb12)
        Me.Controls.Add(Me.Tb13)
        Me.Controls.Add(Me.Tb14)
        Me.Controls.Add(Me.Tb15)
        Me.Controls.Add(Me.Tb16)
        Me.Controls.Add(Me.Tb17)
        Me.Controls.Add(Me.Tb18)
        Me.Controls.Add(Me.Tb19)
        Me.Controls.Add(Me.Tb20)
        Me.Controls.Add(Me.Tb21)
        Me.Controls.Add(Me.Tb22)
        Me.Controls.Add(Me.Tb23)
        Me.Controls.Add(Me.Tb24)
        Me.Controls.Add(Me.Tb25)
        Me.Controls.Add(Me.Tb26)
        Me.Controls.Add(Me.Tb27)
        Me.Controls.Add(Me.Tb28)
        Me.Controls.Add(Me.Tb29)
        Me.Controls.Add(Me.Tb30)
        Me.Controls.Add(Me.Tb31)
        Me.Controls.Add(Me.Tb32)
        Me.Controls.Add(Me.Tb33)
        Me.Controls.Add(Me.Tb34)
        Me.Controls.Add(Me.Tb35)
        Me.Controls.Add(Me.Tb36)
        Me.Controls.Add(Me.Tb37)
        Me.Controls.Add(Me.Tb38)
        Me.Controls.Add(Me.Tb39)
        Me.Controls.Add(Me.Tb40)
        Me.Controls.Add(Me.Tb41)
        Me.Controls.Add(Me.Tb42)
        Me.Controls.Add(Me.Tb43)
        Me.Controls.Add(Me.Tb44)
        Me.Controls.Add(Me.Tb45)
        Me.Controls.Add(Me.Tb46)
        Me.Controls.Add(Me.Tb47)
        Me.Controls.Add(Me.Tb48)
        Me.Controls.Add(Me.Tb49)
        Me.Controls.Add(Me.Tb50)
        Me.Controls.Add(Me.Tb51)
        Me.Controls.Add(Me.Tb52)
        Me.Controls.Add(Me.Tb53)
        Me.Controls.Add(Me.Tb54)
        Me.Controls.Add(Me.Tb55)
        Me.Controls.Add(Me.Tb56)
        Me.Controls.Add(Me.Tb57)
        Me.Controls.Add(Me.Tb58)
        Me.Controls.Add(Me.Tb59)
        Me.Controls.Add(Me.Tb60)
        Me.Controls.Add(Me.Tb61)
        Me.Controls.Add(Me.Tb62)
        Me.Controls.Add(Me.Tb63)
        Me.Controls.Add(Me.Tb64)
        Me.Controls.Add(Me.Tb65)
        Me.Controls.Add(Me.Tb66)
        Me.Controls.Add(Me.Tb67)
        Me.Controls.Add(Me.Tb68)
        Me.Controls.Add(Me.Tb69)
        Me.Controls.Add(Me.Tb70)
        Me.Controls.Add(Me.Tb71)
        Me.Controls.Add(Me.Tb72)
        Me.Controls.Add(Me.Tb73)
        Me.Controls.Add(Me.Tb74)
        Me.Controls.Add(Me.Tb75)
        Me.Controls.Add(Me.Tb76)
        Me.Controls.Add(Me.Tb77)
        Me.Controls.Add(Me.Tb78)
        Me.Controls.Add(Me.Tb79)
        Me.Controls.Add(Me.Tb80)
        Me.Controls.Add(Me.Tb81)
        Me.Controls.Add(Me.Tb82)
        Me.Controls.Add(Me.Tb83)
        Me.Controls.Add(Me.Tb84)
        Me.Controls.Add(Me.Tb85)
        Me.Controls.Add(Me.Tb86)
        Me.Controls.Add(Me.Tb87)
        Me.Controls.Add(Me.Tb88)
        Me.Controls.Add(Me.Tb89)
        Me.Controls.Add(Me.Tb90)
        Me.Controls.Add(Me.Tb91)
        Me.Controls.Add(Me.Tb92)
        Me.Controls.Add(Me.Tb93)
        Me.Controls.Add(Me.Tb94)
        Me.Controls.Add(Me.Tb95)
        Me.Controls.Add(Me.Tb96)
        Me.Controls.Add(Me.Tb97)
        Me.Controls.Add(Me.Tb98)
        Me.Controls.Add(Me.Tb99)
        Me.Controls.Add(Me.Lb0009)
        Me.Controls.Add(Me.Lb1019)
        Me.Controls.Add(Me.Lb2029)
        Me.Controls.Add(Me.Lb3039)
        Me.Controls.Add(Me.Lb4049)
        Me.Controls.Add(Me.Lb5059)
        Me.Controls.Add(Me.Lb6069)
        Me.Controls.Add(Me.Lb7079)
        Me.Controls.Add(Me.Lb8089)
        Me.Controls.Add(Me.Lb9099)
        Me.Controls.Add(Me.Tb0009)
        Me.Controls.Add(Me.Tb1019)
        Me.Controls.Add(Me.Tb2029)
        Me.Controls.Add(Me.Tb3039)
        Me.Controls.Add(Me.Tb4049)
        Me.Controls.Add(Me.Tb5059)
        Me.Controls.Add(Me.Tb6069)
        Me.Controls.Add(Me.Tb7079)
        Me.Controls.Add(Me.Tb8089)
        Me.Controls.Add(Me.Tb9099)
        Me.Controls.Add(Me.TbAllB0)
        Me.Controls.Add(Me.TbAllB1)
        Me.Controls.Add(Me.TbAllB2)
        Me.Controls.Add(Me.TbAllB3)
        Me.Controls.Add(Me.TbAllB4)
        Me.Controls.Add(Me.TbAllB5)
        Me.Controls.Add(Me.TbAllB6)
        Me.Controls.Add(Me.TbAllB7)
        Me.Controls.Add(Me.TbAllB8)
        Me.Controls.Add(Me.TbAllB9)
        Me.Controls.Add(Me.TbAllC0)
        Me.Controls.Add(Me.TbAllC1)
        Me.Controls.Add(Me.TbAllC2)
        Me.Controls.Add(Me.TbAllC3)
        Me.Controls.Add(Me.TbAllC4)
        Me.Controls.Add(Me.TbAllC5)
        Me.Controls.Add(Me.TbAllC6)
        Me.Controls.Add(Me.TbAllC7)
        Me.Controls.Add(Me.TbAllC8)
        Me.Controls.Add(Me.TbAllC9)
        Me.Controls.Add(Me.BtnHeeraStones)
        Me.Controls.Add(Me.LbBarcodeF8)
        Me.Controls.Add(Me.LbBarcodeCaption)
        Me.Controls.Add(Me.TbBarcode)
        Me.Controls.Add(Me.BtnLP)
        Me.Controls.Add(Me.TbLP)
        Me.Controls.Add(Me.BtnCurrent)
        Me.Controls.Add(Me.BtnUpcoming)
        Me.Controls.Add(Me.LbTicket)
        Me.Controls.Add(Me.TbTsnResult)
        Me.Controls.Add(Me.BtnChangePassword)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnPurchaseDetails)
        Me.Controls.Add(Me.BtnBetDetails)
        Me.Controls.Add(Me.BtnDebug)
        Me.Controls.Add(Me.PnlGamesList)
        Me.Controls.Add(Me.PnlMainGrid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FrmGame_Ralnotro"
        Me.Text = "Ralnotro"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbStoneDoor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlStoneMsgPanel.ResumeLayout(False)
        Me.PnlStoneMsgPanel.PerformLayout()
        Me.PnlResultPanelContainer.ResumeLayout(False)
        Me.PnlResultPanel.ResumeLayout(False)
        Me.PnlResultPanel.PerformLayout()
        Me.PnlMainGrid.ResumeLayout(False)
        Me.PnlMainGrid.PerformLayout()
        Me.PnlGamesList.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
