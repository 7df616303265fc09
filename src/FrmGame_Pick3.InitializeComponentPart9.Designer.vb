Partial Class FrmGame_Pick3
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.Lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb10.Visible = False
        Me.Lb9.BackColor = System.Drawing.Color.Transparent
        Me.Lb9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb9.ForeColor = System.Drawing.Color.White
        Me.Lb9.ImageKey = "(none)"
        Me.Lb9.Location = New System.Drawing.Point(250, 328)
        Me.Lb9.Name = "Lb9"
        Me.Lb9.Size = New System.Drawing.Size(64, 15)
        Me.Lb9.TabIndex = 368
        Me.Lb9.Text = "10"
        Me.Lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb9.Visible = False
        Me.Tb10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb10.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb10.Location = New System.Drawing.Point(338, 346)
        Me.Tb10.MaxLength = 1
        Me.Tb10.Multiline = True
        Me.Tb10.Name = "Tb10"
        Me.Tb10.Size = New System.Drawing.Size(64, 64)
        Me.Tb10.TabIndex = 366
        Me.Tb10.Tag = "10"
        Me.Tb10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tb09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb09.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb09.Location = New System.Drawing.Point(250, 346)
        Me.Tb09.MaxLength = 1
        Me.Tb09.Multiline = True
        Me.Tb09.Name = "Tb09"
        Me.Tb09.Size = New System.Drawing.Size(64, 64)
        Me.Tb09.TabIndex = 365
        Me.Tb09.Tag = "9"
        Me.Tb09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tb11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb11.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb11.Location = New System.Drawing.Point(426, 346)
        Me.Tb11.MaxLength = 1
        Me.Tb11.Multiline = True
        Me.Tb11.Name = "Tb11"
        Me.Tb11.Size = New System.Drawing.Size(64, 64)
        Me.Tb11.TabIndex = 367
        Me.Tb11.Tag = "11"
        Me.Tb11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CbType0002.BackColor = System.Drawing.Color.Gold
        Me.CbType0002.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbType0002.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CbType0002.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.85714!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbType0002.FormattingEnabled = True
        Me.CbType0002.ItemHeight = 55
        Me.CbType0002.Items.AddRange(New Object() {"ST", "BX", "FP", "BP"})
        Me.CbType0002.Location = New System.Drawing.Point(112, 69)
        Me.CbType0002.Name = "CbType0002"
        Me.CbType0002.Size = New System.Drawing.Size(103, 63)
        Me.CbType0002.TabIndex = 364
        Me.Lb0.BackColor = System.Drawing.Color.Transparent
        Me.Lb0.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb0.ForeColor = System.Drawing.Color.White
        Me.Lb0.ImageKey = "(none)"
        Me.Lb0.Location = New System.Drawing.Point(250, 51)
        Me.Lb0.Name = "Lb0"
        Me.Lb0.Size = New System.Drawing.Size(64, 15)
        Me.Lb0.TabIndex = 352
        Me.Lb0.Text = "1"
        Me.Lb0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb0.Visible = False
        Me.Lb8.BackColor = System.Drawing.Color.Transparent
        Me.Lb8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb8.ForeColor = System.Drawing.Color.White
        Me.Lb8.ImageKey = "(none)"
        Me.Lb8.Location = New System.Drawing.Point(426, 233)
        Me.Lb8.Name = "Lb8"
        Me.Lb8.Size = New System.Drawing.Size(64, 15)
        Me.Lb8.TabIndex = 363
        Me.Lb8.Text = "9"
        Me.Lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb8.Visible = False
        Me.Lb7.BackColor = System.Drawing.Color.Transparent
        Me.Lb7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb7.ForeColor = System.Drawing.Color.White
        Me.Lb7.ImageKey = "(none)"
        Me.Lb7.Location = New System.Drawing.Point(337, 233)
        Me.Lb7.Name = "Lb7"
        Me.Lb7.Size = New System.Drawing.Size(64, 15)
        Me.Lb7.TabIndex = 362
        Me.Lb7.Text = "8"
        Me.Lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb7.Visible = False
        Me.Lb6.BackColor = System.Drawing.Color.Transparent
        Me.Lb6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb6.ForeColor = System.Drawing.Color.White
        Me.Lb6.ImageKey = "(none)"
        Me.Lb6.Location = New System.Drawing.Point(250, 233)
        Me.Lb6.Name = "Lb6"
        Me.Lb6.Size = New System.Drawing.Size(64, 15)
        Me.Lb6.TabIndex = 361
        Me.Lb6.Text = "7"
        Me.Lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb6.Visible = False
        Me.Tb07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb07.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb07.Location = New System.Drawing.Point(338, 251)
        Me.Tb07.MaxLength = 1
        Me.Tb07.Multiline = True
        Me.Tb07.Name = "Tb07"
        Me.Tb07.Size = New System.Drawing.Size(64, 64)
        Me.Tb07.TabIndex = 359
        Me.Tb07.Tag = "7"
        Me.Tb07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tb06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb06.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb06.Location = New System.Drawing.Point(250, 251)
        Me.Tb06.MaxLength = 1
        Me.Tb06.Multiline = True
        Me.Tb06.Name = "Tb06"
        Me.Tb06.Size = New System.Drawing.Size(64, 64)
        Me.Tb06.TabIndex = 358
        Me.Tb06.Tag = "6"
        Me.Tb06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tb08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb08.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb08.Location = New System.Drawing.Point(426, 251)
        Me.Tb08.MaxLength = 1
        Me.Tb08.Multiline = True
        Me.Tb08.Name = "Tb08"
        Me.Tb08.Size = New System.Drawing.Size(64, 64)
        Me.Tb08.TabIndex = 360
        Me.Tb08.Tag = "8"
        Me.Tb08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lb5.BackColor = System.Drawing.Color.Transparent
        Me.Lb5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb5.ForeColor = System.Drawing.Color.White
        Me.Lb5.ImageKey = "(none)"
        Me.Lb5.Location = New System.Drawing.Point(426, 142)
        Me.Lb5.Name = "Lb5"
        Me.Lb5.Size = New System.Drawing.Size(64, 15)
        Me.Lb5.TabIndex = 357
        Me.Lb5.Text = "6"
        Me.Lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb5.Visible = False
        Me.Lb4.BackColor = System.Drawing.Color.Transparent
        Me.Lb4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb4.ForeColor = System.Drawing.Color.White
        Me.Lb4.ImageKey = "(none)"
        Me.Lb4.Location = New System.Drawing.Point(338, 142)
        Me.Lb4.Name = "Lb4"
        Me.Lb4.Size = New System.Drawing.Size(64, 15)
        Me.Lb4.TabIndex = 356
        Me.Lb4.Text = "5"
        Me.Lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb4.Visible = False
        Me.Lb3.BackColor = System.Drawing.Color.Transparent
        Me.Lb3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb3.ForeColor = System.Drawing.Color.White
        Me.Lb3.ImageKey = "(none)"
        Me.Lb3.Location = New System.Drawing.Point(250, 142)
        Me.Lb3.Name = "Lb3"
        Me.Lb3.Size = New System.Drawing.Size(64, 15)
        Me.Lb3.TabIndex = 355
        Me.Lb3.Text = "4"
        Me.Lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb3.Visible = False
        Me.Lb2.BackColor = System.Drawing.Color.Transparent
        Me.Lb2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb2.ForeColor = System.Drawing.Color.White
        Me.Lb2.ImageKey = "(none)"
        Me.Lb2.Location = New System.Drawing.Point(427, 51)
        Me.Lb2.Name = "Lb2"
        Me.Lb2.Size = New System.Drawing.Size(64, 15)
        Me.Lb2.TabIndex = 354
        Me.Lb2.Text = "3"
        Me.Lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb2.Visible = False
        Me.Lb1.BackColor = System.Drawing.Color.Transparent
        Me.Lb1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb1.ForeColor = System.Drawing.Color.White
        Me.Lb1.ImageKey = "(none)"
        Me.Lb1.Location = New System.Drawing.Point(338, 51)
        Me.Lb1.Name = "Lb1"
        Me.Lb1.Size = New System.Drawing.Size(64, 15)
        Me.Lb1.TabIndex = 353
        Me.Lb1.Text = "2"
        Me.Lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb1.Visible = False
        Me.Tb01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb01.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb01.Location = New System.Drawing.Point(338, 69)
        Me.Tb01.MaxLength = 1
        Me.Tb01.Multiline = True
        Me.Tb01.Name = "Tb01"
        Me.Tb01.Size = New System.Drawing.Size(64, 64)
        Me.Tb01.TabIndex = 347
        Me.Tb01.Tag = "1"
        Me.Tb01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tb00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb00.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb00.Location = New System.Drawing.Point(250, 69)
        Me.Tb00.MaxLength = 1
        Me.Tb00.Multiline = True
        Me.Tb00.Name = "Tb00"
        Me.Tb00.ShortcutsEnabled = False
        Me.Tb00.Size = New System.Drawing.Size(64, 64)
        Me.Tb00.TabIndex = 346
        Me.Tb00.Tag = "0"
        Me.Tb00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tb05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb05.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb05.Location = New System.Drawing.Point(426, 160)
        Me.Tb05.MaxLength = 1
        Me.Tb05.Multiline = True
        Me.Tb05.Name = "Tb05"
        Me.Tb05.Size = New System.Drawing.Size(64, 64)
        Me.Tb05.TabIndex = 348
        Me.Tb05.Tag = "5"
        Me.Tb05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tb02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb02.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb02.Location = New System.Drawing.Point(426, 69)
        Me.Tb02.MaxLength = 1
        Me.Tb02.Multiline = True
        Me.Tb02.Name = "Tb02"
        Me.Tb02.Size = New System.Drawing.Size(64, 64)
        Me.Tb02.TabIndex = 349
        Me.Tb02.Tag = "2"
        Me.Tb02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tb03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb03.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb03.Location = New System.Drawing.Point(250, 160)
        Me.Tb03.MaxLength = 1
        Me.Tb03.Multiline = True
        Me.Tb03.Name = "Tb03"
        Me.Tb03.Size = New System.Drawing.Size(64, 64)
        Me.Tb03.TabIndex = 350
        Me.Tb03.Tag = "3"
        Me.Tb03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tb04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb04.Font = New System.Drawing.Font("Arial", 21.85714!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb04.Location = New System.Drawing.Point(338, 160)
        Me.Tb04.MaxLength = 1
        Me.Tb04.Multiline = True
        Me.Tb04.Name = "Tb04"
        Me.Tb04.Size = New System.Drawing.Size(64, 64)
        Me.Tb04.TabIndex = 351
        Me.Tb04.Tag = "4"
        Me.Tb04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.PnlGame)
        Me.Controls.Add(Me.PnlGamesList)
        Me.Controls.Add(Me.PnlResultPanelContainer)
        Me.Controls.Add(Me.BtnDebug)
        Me.Controls.Add(Me.Lbresulttm)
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
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.071428!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FrmGame_Pick3"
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
        Me.PnlGamesList.ResumeLayout(False)
        Me.PnlGame.ResumeLayout(False)
        Me.PnlGame.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
