Partial Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_120Cards))
        Me.TbResult1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult1.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult1.ForeColor = System.Drawing.Color.Blue
        Me.TbResult1.Location = New System.Drawing.Point(16, 15)
        Me.TbResult1.MaxLength = 2
        Me.TbResult1.Multiline = True
        Me.TbResult1.Name = "TbResult1"
        Me.TbResult1.ReadOnly = True
        Me.TbResult1.ShortcutsEnabled = False
        Me.TbResult1.Size = New System.Drawing.Size(89, 60)
        Me.TbResult1.TabIndex = 1
        Me.TbResult1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnLP
        '
        Me.BtnLP.FlatAppearance.BorderSize = 0
        Me.BtnLP.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnLP.Image = CType(resources.GetObject("BtnLP.Image"), System.Drawing.Image)
        Me.BtnLP.Location = New System.Drawing.Point(430, 699)
        Me.BtnLP.Name = "BtnLP"
        Me.BtnLP.Size = New System.Drawing.Size(25, 34)
        Me.BtnLP.TabIndex = 275
        Me.BtnLP.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.LbCurrentDraw)
        Me.Panel1.Controls.Add(Me.LbWinRs)
        Me.Panel1.Controls.Add(Me.LbWinLabel)
        Me.Panel1.Controls.Add(Me.LbStardigitRs)
        Me.Panel1.Controls.Add(Me.LbStardigitLabel)
        Me.Panel1.Location = New System.Drawing.Point(1, 136)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(876, 26)
        Me.Panel1.TabIndex = 23
        '
        'LbCurrentDraw
        '
        Me.LbCurrentDraw.AutoSize = True
        Me.LbCurrentDraw.BackColor = System.Drawing.Color.Transparent
        Me.LbCurrentDraw.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbCurrentDraw.Location = New System.Drawing.Point(373, 4)
        Me.LbCurrentDraw.Name = "LbCurrentDraw"
        Me.LbCurrentDraw.Size = New System.Drawing.Size(103, 20)
        Me.LbCurrentDraw.TabIndex = 15
        Me.LbCurrentDraw.Text = "Current Draw"
        '
        'LbWinRs
        '
        Me.LbWinRs.AutoSize = True
        Me.LbWinRs.BackColor = System.Drawing.Color.Transparent
        Me.LbWinRs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbWinRs.ForeColor = System.Drawing.Color.Red
        Me.LbWinRs.Location = New System.Drawing.Point(540, 2)
        Me.LbWinRs.Name = "LbWinRs"
        Me.LbWinRs.Size = New System.Drawing.Size(82, 24)
        Me.LbWinRs.TabIndex = 14
        Me.LbWinRs.Text = "RS. 200"
        '
        'LbWinLabel
        '
        Me.LbWinLabel.AutoSize = True
        Me.LbWinLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbWinLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbWinLabel.ForeColor = System.Drawing.Color.Red
        Me.LbWinLabel.Location = New System.Drawing.Point(488, 2)
        Me.LbWinLabel.Name = "LbWinLabel"
        Me.LbWinLabel.Size = New System.Drawing.Size(61, 24)
        Me.LbWinLabel.TabIndex = 13
        Me.LbWinLabel.Text = "WIN :"
        '
        'LbStardigitRs
        '
        Me.LbStardigitRs.AutoSize = True
        Me.LbStardigitRs.BackColor = System.Drawing.Color.Transparent
        Me.LbStardigitRs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbStardigitRs.ForeColor = System.Drawing.Color.Red
        Me.LbStardigitRs.Location = New System.Drawing.Point(315, 2)
        Me.LbStardigitRs.Name = "LbStardigitRs"
        Me.LbStardigitRs.Size = New System.Drawing.Size(52, 24)
        Me.LbStardigitRs.TabIndex = 12
        Me.LbStardigitRs.Text = "Rs. 2"
        '
        'LbStardigitLabel
        '
        Me.LbStardigitLabel.AutoSize = True
        Me.LbStardigitLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbStardigitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbStardigitLabel.ForeColor = System.Drawing.Color.Red
        Me.LbStardigitLabel.Location = New System.Drawing.Point(11, 2)
        Me.LbStardigitLabel.Name = "LbStardigitLabel"
        Me.LbStardigitLabel.Size = New System.Drawing.Size(297, 24)
        Me.LbStardigitLabel.TabIndex = 11
        Me.LbStardigitLabel.Text = "BHOTAY / PAANA / EETA / CHIRI"
        '
        'BtnLogoDownload
        '
        Me.BtnLogoDownload.FlatAppearance.BorderSize = 0
        Me.BtnLogoDownload.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnLogoDownload.Image = CType(resources.GetObject("BtnLogoDownload.Image"), System.Drawing.Image)
        Me.BtnLogoDownload.Location = New System.Drawing.Point(406, 738)
        Me.BtnLogoDownload.Name = "BtnLogoDownload"
        Me.BtnLogoDownload.Size = New System.Drawing.Size(103, 22)
        Me.BtnLogoDownload.TabIndex = 22
        Me.BtnLogoDownload.UseVisualStyleBackColor = True
        Me.BtnLogoDownload.Visible = False
        '
        'PnlTSN
        '
        Me.PnlTSN.BackgroundImage = CType(resources.GetObject("PnlTSN.BackgroundImage"), System.Drawing.Image)
        Me.PnlTSN.Controls.Add(Me.LbEqual)
        Me.PnlTSN.Controls.Add(Me.LbTicket)
        Me.PnlTSN.Controls.Add(Me.LbX)
        Me.PnlTSN.Controls.Add(Me.Lb200)
        Me.PnlTSN.Controls.Add(Me.LbTSNLabel)
        Me.PnlTSN.Controls.Add(Me.TbTsnResult)
        Me.PnlTSN.Controls.Add(Me.TbTSN)
        Me.PnlTSN.Location = New System.Drawing.Point(515, 699)
        Me.PnlTSN.Name = "PnlTSN"
        Me.PnlTSN.Size = New System.Drawing.Size(491, 40)
        Me.PnlTSN.TabIndex = 20
        '
        'LbEqual
        '
        Me.LbEqual.AutoSize = True
        Me.LbEqual.BackColor = System.Drawing.Color.Transparent
        Me.LbEqual.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbEqual.Location = New System.Drawing.Point(339, 10)
        Me.LbEqual.Name = "LbEqual"
        Me.LbEqual.Size = New System.Drawing.Size(21, 24)
        Me.LbEqual.TabIndex = 6
        Me.LbEqual.Text = "="
        '
        'LbTicket
        '
        Me.LbTicket.BackColor = System.Drawing.Color.AntiqueWhite
        Me.LbTicket.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbTicket.Location = New System.Drawing.Point(271, 8)
        Me.LbTicket.Name = "LbTicket"
        Me.LbTicket.Size = New System.Drawing.Size(62, 22)
        Me.LbTicket.TabIndex = 5
        Me.LbTicket.Text = "0"
        Me.LbTicket.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbX
        '
        Me.LbX.AutoSize = True
        Me.LbX.BackColor = System.Drawing.Color.Transparent
        Me.LbX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbX.Location = New System.Drawing.Point(240, 9)
        Me.LbX.Name = "LbX"
        Me.LbX.Size = New System.Drawing.Size(24, 24)
        Me.LbX.TabIndex = 4
        Me.LbX.Text = "X"
        '
        'Lb200
        '
        Me.Lb200.AutoSize = True
        Me.Lb200.BackColor = System.Drawing.Color.Transparent
        Me.Lb200.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb200.Location = New System.Drawing.Point(192, 9)
        Me.Lb200.Name = "Lb200"
        Me.Lb200.Size = New System.Drawing.Size(49, 24)
        Me.Lb200.TabIndex = 3
        Me.Lb200.Text = "2.00"
        '
        'LbTSNLabel
        '
        Me.LbTSNLabel.AutoSize = True
        Me.LbTSNLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbTSNLabel.Location = New System.Drawing.Point(3, 14)
        Me.LbTSNLabel.Name = "LbTSNLabel"
        Me.LbTSNLabel.Size = New System.Drawing.Size(29, 13)
        Me.LbTSNLabel.TabIndex = 2
        Me.LbTSNLabel.Text = "TSN"
        '
        'TbTsnResult
        '
        Me.TbTsnResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTsnResult.Location = New System.Drawing.Point(362, 7)
        Me.TbTsnResult.Multiline = True
        Me.TbTsnResult.Name = "TbTsnResult"
        Me.TbTsnResult.Size = New System.Drawing.Size(120, 28)
        Me.TbTsnResult.TabIndex = 1
        Me.TbTsnResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTSN
        '
        Me.TbTSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTSN.Location = New System.Drawing.Point(48, 7)
        Me.TbTSN.Name = "TbTSN"
        Me.TbTSN.Size = New System.Drawing.Size(138, 29)
        Me.TbTSN.TabIndex = 0
        Me.TbTSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnExit
        '
        Me.BtnExit.FlatAppearance.BorderSize = 0
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnExit.Image = CType(resources.GetObject("BtnExit.Image"), System.Drawing.Image)
        Me.BtnExit.Location = New System.Drawing.Point(908, 100)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(88, 30)
        Me.BtnExit.TabIndex = 19
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnAnyDesk
        '
        Me.BtnAnyDesk.FlatAppearance.BorderSize = 0
        Me.BtnAnyDesk.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnAnyDesk.Image = CType(resources.GetObject("BtnAnyDesk.Image"), System.Drawing.Image)
        Me.BtnAnyDesk.Location = New System.Drawing.Point(775, 100)
        Me.BtnAnyDesk.Name = "BtnAnyDesk"
        Me.BtnAnyDesk.Size = New System.Drawing.Size(112, 30)
        Me.BtnAnyDesk.TabIndex = 18
        Me.BtnAnyDesk.UseVisualStyleBackColor = True
        '
        'BtnUpdateResult
        '
        Me.BtnUpdateResult.FlatAppearance.BorderSize = 0
        Me.BtnUpdateResult.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnUpdateResult.Image = CType(resources.GetObject("BtnUpdateResult.Image"), System.Drawing.Image)
        Me.BtnUpdateResult.Location = New System.Drawing.Point(648, 100)
        Me.BtnUpdateResult.Name = "BtnUpdateResult"
        Me.BtnUpdateResult.Size = New System.Drawing.Size(112, 30)
        Me.BtnUpdateResult.TabIndex = 17
        Me.BtnUpdateResult.UseVisualStyleBackColor = True
        '
        'BtnReport
        '
        Me.BtnReport.FlatAppearance.BorderSize = 0
        Me.BtnReport.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnReport.Image = CType(resources.GetObject("BtnReport.Image"), System.Drawing.Image)
        Me.BtnReport.Location = New System.Drawing.Point(521, 100)
        Me.BtnReport.Name = "BtnReport"
        Me.BtnReport.Size = New System.Drawing.Size(112, 30)
        Me.BtnReport.TabIndex = 16
        Me.BtnReport.UseVisualStyleBackColor = True
        '
        'BtnResult
        '
        Me.BtnResult.FlatAppearance.BorderSize = 0
        Me.BtnResult.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnResult.Image = CType(resources.GetObject("BtnResult.Image"), System.Drawing.Image)
        Me.BtnResult.Location = New System.Drawing.Point(394, 100)
        Me.BtnResult.Name = "BtnResult"
        Me.BtnResult.Size = New System.Drawing.Size(112, 30)
        Me.BtnResult.TabIndex = 15
        Me.BtnResult.UseVisualStyleBackColor = True
        '
        'BtnPrint
        '
        Me.BtnPrint.FlatAppearance.BorderSize = 0
        Me.BtnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnPrint.Image = CType(resources.GetObject("BtnPrint.Image"), System.Drawing.Image)
        Me.BtnPrint.Location = New System.Drawing.Point(267, 100)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(112, 30)
        Me.BtnPrint.TabIndex = 14
        Me.BtnPrint.UseVisualStyleBackColor = True
        '
        'BtnClear
        '
        Me.BtnClear.FlatAppearance.BorderSize = 0
        Me.BtnClear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnClear.Image = CType(resources.GetObject("BtnClear.Image"), System.Drawing.Image)
        Me.BtnClear.Location = New System.Drawing.Point(140, 100)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(112, 30)
        Me.BtnClear.TabIndex = 13
        Me.BtnClear.UseVisualStyleBackColor = True
        '
        'BtnBetDetails
        '
        Me.BtnBetDetails.FlatAppearance.BorderSize = 0
        Me.BtnBetDetails.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnBetDetails.Image = CType(resources.GetObject("BtnBetDetails.Image"), System.Drawing.Image)
        Me.BtnBetDetails.Location = New System.Drawing.Point(12, 100)
        Me.BtnBetDetails.Name = "BtnBetDetails"
        Me.BtnBetDetails.Size = New System.Drawing.Size(112, 30)
        Me.BtnBetDetails.TabIndex = 12
        Me.BtnBetDetails.UseVisualStyleBackColor = True
        '
        'PbLogo
        '
        Me.PbLogo.BackColor = System.Drawing.Color.Transparent
        Me.PbLogo.Location = New System.Drawing.Point(326, 0)
        Me.PbLogo.Name = "PbLogo"
        Me.PbLogo.Size = New System.Drawing.Size(297, 96)
        Me.PbLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PbLogo.TabIndex = 0
        Me.PbLogo.TabStop = False
        '
        'TbSpades04
        '
        Me.TbSpades04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades04.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades04.Location = New System.Drawing.Point(233, 21)
        Me.TbSpades04.MaxLength = 2
        Me.TbSpades04.Multiline = True
        Me.TbSpades04.Name = "TbSpades04"
        Me.TbSpades04.Size = New System.Drawing.Size(42, 28)
        Me.TbSpades04.TabIndex = 5
        Me.TbSpades04.Tag = "4"
        Me.TbSpades04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades03
        '
        Me.TbSpades03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades03.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades03.Location = New System.Drawing.Point(175, 21)
        Me.TbSpades03.MaxLength = 2
        Me.TbSpades03.Multiline = True
        Me.TbSpades03.Name = "TbSpades03"
        Me.TbSpades03.Size = New System.Drawing.Size(42, 28)
        Me.TbSpades03.TabIndex = 4
        Me.TbSpades03.Tag = "3"
        Me.TbSpades03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades02
        '
        Me.TbSpades02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades02.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades02.Location = New System.Drawing.Point(116, 21)
        Me.TbSpades02.MaxLength = 2
        Me.TbSpades02.Multiline = True
        Me.TbSpades02.Name = "TbSpades02"
        Me.TbSpades02.Size = New System.Drawing.Size(42, 28)
        Me.TbSpades02.TabIndex = 3
        Me.TbSpades02.Tag = "2"
        Me.TbSpades02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades05
        '
        Me.TbSpades05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades05.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades05.Location = New System.Drawing.Point(288, 21)
        Me.TbSpades05.MaxLength = 2
        Me.TbSpades05.Multiline = True
        Me.TbSpades05.Name = "TbSpades05"
        Me.TbSpades05.Size = New System.Drawing.Size(42, 28)
        Me.TbSpades05.TabIndex = 2
        Me.TbSpades05.Tag = "5"
        Me.TbSpades05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades00
        '
        Me.TbSpades00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades00.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades00.Location = New System.Drawing.Point(4, 21)
        Me.TbSpades00.MaxLength = 2
        Me.TbSpades00.Multiline = True
        Me.TbSpades00.Name = "TbSpades00"
        Me.TbSpades00.Size = New System.Drawing.Size(42, 28)
        Me.TbSpades00.TabIndex = 0
        Me.TbSpades00.Tag = "0"
        Me.TbSpades00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades01
        '
        Me.TbSpades01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades01.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades01.Location = New System.Drawing.Point(58, 21)
        Me.TbSpades01.MaxLength = 2
        Me.TbSpades01.Multiline = True
        Me.TbSpades01.Name = "TbSpades01"
        Me.TbSpades01.Size = New System.Drawing.Size(42, 28)
        Me.TbSpades01.TabIndex = 1
        Me.TbSpades01.Tag = "1"
        Me.TbSpades01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb0
        '
        Me.Lb0.BackColor = System.Drawing.Color.Transparent
        Me.Lb0.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb0.ForeColor = System.Drawing.Color.White
        Me.Lb0.ImageKey = "Spades.png"
        Me.Lb0.ImageList = Me.ImgLst1
        Me.Lb0.Location = New System.Drawing.Point(4, 1)
        Me.Lb0.Name = "Lb0"
        Me.Lb0.Size = New System.Drawing.Size(42, 25)
        Me.Lb0.TabIndex = 49
        Me.Lb0.Text = "1"
        Me.Lb0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlSpades
        '
        Me.PnlSpades.BackColor = System.Drawing.Color.Transparent
        Me.PnlSpades.Controls.Add(Me.Lb0)
        Me.PnlSpades.Controls.Add(Me.Lb30)
        Me.PnlSpades.Controls.Add(Me.Lb29)
        Me.PnlSpades.Controls.Add(Me.Lb28)
        Me.PnlSpades.Controls.Add(Me.Lb27)
        Me.PnlSpades.Controls.Add(Me.Lb26)
        Me.PnlSpades.Controls.Add(Me.Lb25)
        Me.PnlSpades.Controls.Add(Me.TbSpades25)
        Me.PnlSpades.Controls.Add(Me.TbSpades24)
        Me.PnlSpades.Controls.Add(Me.TbSpades29)
        Me.PnlSpades.Controls.Add(Me.TbSpades26)
        Me.PnlSpades.Controls.Add(Me.TbSpades27)
        Me.PnlSpades.Controls.Add(Me.TbSpades28)
        Me.PnlSpades.Controls.Add(Me.Lb24)
        Me.PnlSpades.Controls.Add(Me.Lb23)
        Me.PnlSpades.Controls.Add(Me.Lb22)
        Me.PnlSpades.Controls.Add(Me.Lb21)
        Me.PnlSpades.Controls.Add(Me.Lb20)
        Me.PnlSpades.Controls.Add(Me.Lb19)
        Me.PnlSpades.Controls.Add(Me.TbSpades19)
        Me.PnlSpades.Controls.Add(Me.TbSpades18)
        Me.PnlSpades.Controls.Add(Me.TbSpades23)
        Me.PnlSpades.Controls.Add(Me.TbSpades20)
        Me.PnlSpades.Controls.Add(Me.TbSpades21)
        Me.PnlSpades.Controls.Add(Me.TbSpades22)
        Me.PnlSpades.Controls.Add(Me.Lb18)
        Me.PnlSpades.Controls.Add(Me.Lb17)
        Me.PnlSpades.Controls.Add(Me.Lb16)
        Me.PnlSpades.Controls.Add(Me.Lb15)
        Me.PnlSpades.Controls.Add(Me.Lb14)
        Me.PnlSpades.Controls.Add(Me.Lb13)
        Me.PnlSpades.Controls.Add(Me.TbSpades13)
        Me.PnlSpades.Controls.Add(Me.TbSpades12)
        Me.PnlSpades.Controls.Add(Me.TbSpades17)
        Me.PnlSpades.Controls.Add(Me.TbSpades14)
        Me.PnlSpades.Controls.Add(Me.TbSpades15)
        Me.PnlSpades.Controls.Add(Me.TbSpades16)
        Me.PnlSpades.Controls.Add(Me.Lb11)
        Me.PnlSpades.Controls.Add(Me.Lb10)
        Me.PnlSpades.Controls.Add(Me.Lb9)
        Me.PnlSpades.Controls.Add(Me.Lb8)
        Me.PnlSpades.Controls.Add(Me.Lb7)
        Me.PnlSpades.Controls.Add(Me.Lb6)
        Me.PnlSpades.Controls.Add(Me.TbSpades07)
        Me.PnlSpades.Controls.Add(Me.TbSpades06)
        Me.PnlSpades.Controls.Add(Me.TbSpades11)
        Me.PnlSpades.Controls.Add(Me.TbSpades08)
        Me.PnlSpades.Controls.Add(Me.TbSpades09)
        Me.PnlSpades.Controls.Add(Me.TbSpades10)
        Me.PnlSpades.Controls.Add(Me.Lb5)
        Me.PnlSpades.Controls.Add(Me.Lb4)
        Me.PnlSpades.Controls.Add(Me.Lb3)
        Me.PnlSpades.Controls.Add(Me.Lb2)
        Me.PnlSpades.Controls.Add(Me.Lb1)
        Me.PnlSpades.Controls.Add(Me.TbSpades01)
        Me.PnlSpades.Controls.Add(Me.TbSpades00)
        Me.PnlSpades.Controls.Add(Me.TbSpades05)
        Me.PnlSpades.Controls.Add(Me.TbSpades02)
        Me.PnlSpades.Controls.Add(Me.TbSpades03)
        Me.PnlSpades.Controls.Add(Me.TbSpades04)
        Me.PnlSpades.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.PnlSpades.Location = New System.Drawing.Point(8, 168)
        Me.PnlSpades.Name = "PnlSpades"
        Me.PnlSpades.Size = New System.Drawing.Size(340, 262)
        Me.PnlSpades.TabIndex = 280
        Me.PnlSpades.Tag = "Spades"
        '
        'Lb30
        '
        Me.Lb30.BackColor = System.Drawing.Color.Transparent
        Me.Lb30.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb30.ForeColor = System.Drawing.Color.White
        Me.Lb30.ImageKey = "Spades.png"
        Me.Lb30.ImageList = Me.ImgLst1
        Me.Lb30.Location = New System.Drawing.Point(288, 203)
        Me.Lb30.Name = "Lb30"
        Me.Lb30.Size = New System.Drawing.Size(42, 25)
        Me.Lb30.TabIndex = 102
        Me.Lb30.Text = "30"
        Me.Lb30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb29
        '
        Me.Lb29.BackColor = System.Drawing.Color.Transparent
        Me.Lb29.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb29.ForeColor = System.Drawing.Color.White
        Me.Lb29.ImageKey = "Spades.png"
        Me.Lb29.ImageList = Me.ImgLst1
        Me.Lb29.Location = New System.Drawing.Point(233, 203)
        Me.Lb29.Name = "Lb29"
        Me.Lb29.Size = New System.Drawing.Size(42, 25)
        Me.Lb29.TabIndex = 101
        Me.Lb29.Text = "29"
        Me.Lb29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb28
        '
        Me.Lb28.BackColor = System.Drawing.Color.Transparent
        Me.Lb28.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb28.ForeColor = System.Drawing.Color.White
        Me.Lb28.ImageKey = "Spades.png"
        Me.Lb28.ImageList = Me.ImgLst1
        Me.Lb28.Location = New System.Drawing.Point(175, 203)
        Me.Lb28.Name = "Lb28"
        Me.Lb28.Size = New System.Drawing.Size(42, 25)
        Me.Lb28.TabIndex = 100
        Me.Lb28.Text = "28"
        Me.Lb28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb27
        '
        Me.Lb27.BackColor = System.Drawing.Color.Transparent
        Me.Lb27.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb27.ForeColor = System.Drawing.Color.White
        Me.Lb27.ImageKey = "Spades.png"
        Me.Lb27.ImageList = Me.ImgLst1
        Me.Lb27.Location = New System.Drawing.Point(116, 203)
        Me.Lb27.Name = "Lb27"
        Me.Lb27.Size = New System.Drawing.Size(42, 25)
        Me.Lb27.TabIndex = 99
        Me.Lb27.Text = "27"
        Me.Lb27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb26
        '
        Me.Lb26.BackColor = System.Drawing.Color.Transparent
        Me.Lb26.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb26.ForeColor = System.Drawing.Color.White
        Me.Lb26.ImageKey = "Spades.png"
        Me.Lb26.ImageList = Me.ImgLst1
        Me.Lb26.Location = New System.Drawing.Point(58, 203)
        Me.Lb26.Name = "Lb26"
        Me.Lb26.Size = New System.Drawing.Size(42, 25)
        Me.Lb26.TabIndex = 98
        Me.Lb26.Text = "26"
        Me.Lb26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb25
        '
        Me.Lb25.BackColor = System.Drawing.Color.Transparent
        Me.Lb25.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb25.ForeColor = System.Drawing.Color.White
        Me.Lb25.ImageKey = "Spades.png"
        Me.Lb25.ImageList = Me.ImgLst1
        Me.Lb25.Location = New System.Drawing.Point(4, 203)
        Me.Lb25.Name = "Lb25"
        Me.Lb25.Size = New System.Drawing.Size(42, 25)
        Me.Lb25.TabIndex = 97
        Me.Lb25.Text = "25"
        Me.Lb25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbSpades25
        '
        Me.TbSpades25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades25.Location = New System.Drawing.Point(58, 227)
        Me.TbSpades25.MaxLength = 2
        Me.TbSpades25.Multiline = True
        Me.TbSpades25.Name = "TbSpades25"
        Me.TbSpades25.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades25.TabIndex = 92
        Me.TbSpades25.Tag = "25"
        Me.TbSpades25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades24
        '
        Me.TbSpades24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades24.Location = New System.Drawing.Point(4, 227)
        Me.TbSpades24.MaxLength = 2
        Me.TbSpades24.Multiline = True
        Me.TbSpades24.Name = "TbSpades24"
        Me.TbSpades24.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades24.TabIndex = 91
        Me.TbSpades24.Tag = "24"
        Me.TbSpades24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades29
        '
        Me.TbSpades29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades29.Location = New System.Drawing.Point(288, 227)
        Me.TbSpades29.MaxLength = 2
        Me.TbSpades29.Multiline = True
        Me.TbSpades29.Name = "TbSpades29"
        Me.TbSpades29.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades29.TabIndex = 93
        Me.TbSpades29.Tag = "29"
        Me.TbSpades29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades26
        '
        Me.TbSpades26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades26.Location = New System.Drawing.Point(116, 227)
        Me.TbSpades26.MaxLength = 2
        Me.TbSpades26.Multiline = True
        Me.TbSpades26.Name = "TbSpades26"
        Me.TbSpades26.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades26.TabIndex = 94
        Me.TbSpades26.Tag = "26"
        Me.TbSpades26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades27
        '
        Me.TbSpades27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades27.Location = New System.Drawing.Point(175, 227)
        Me.TbSpades27.MaxLength = 2
        Me.TbSpades27.Multiline = True
        Me.TbSpades27.Name = "TbSpades27"
        Me.TbSpades27.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades27.TabIndex = 95
        Me.TbSpades27.Tag = "27"
        Me.TbSpades27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades28
        '
        Me.TbSpades28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades28.Location = New System.Drawing.Point(233, 227)
        Me.TbSpades28.MaxLength = 2
        Me.TbSpades28.Multiline = True
        Me.TbSpades28.Name = "TbSpades28"
        Me.TbSpades28.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades28.TabIndex = 96
        Me.TbSpades28.Tag = "28"
        Me.TbSpades28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb24
        '
        Me.Lb24.BackColor = System.Drawing.Color.Transparent
        Me.Lb24.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb24.ForeColor = System.Drawing.Color.White
        Me.Lb24.ImageKey = "Spades.png"
        Me.Lb24.ImageList = Me.ImgLst1
        Me.Lb24.Location = New System.Drawing.Point(288, 156)
        Me.Lb24.Name = "Lb24"
        Me.Lb24.Size = New System.Drawing.Size(42, 25)
        Me.Lb24.TabIndex = 90
        Me.Lb24.Text = "24"
        Me.Lb24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb23
        '
        Me.Lb23.BackColor = System.Drawing.Color.Transparent
        Me.Lb23.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb23.ForeColor = System.Drawing.Color.White
        Me.Lb23.ImageKey = "Spades.png"
        Me.Lb23.ImageList = Me.ImgLst1
        Me.Lb23.Location = New System.Drawing.Point(233, 156)
        Me.Lb23.Name = "Lb23"
        Me.Lb23.Size = New System.Drawing.Size(42, 25)
        Me.Lb23.TabIndex = 89
        Me.Lb23.Text = "23"
        Me.Lb23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb22
        '
        Me.Lb22.BackColor = System.Drawing.Color.Transparent
        Me.Lb22.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb22.ForeColor = System.Drawing.Color.White
        Me.Lb22.ImageKey = "Spades.png"
        Me.Lb22.ImageList = Me.ImgLst1
        Me.Lb22.Location = New System.Drawing.Point(175, 156)
        Me.Lb22.Name = "Lb22"
        Me.Lb22.Size = New System.Drawing.Size(42, 25)
        Me.Lb22.TabIndex = 88
        Me.Lb22.Text = "22"
        Me.Lb22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb21
        '
        Me.Lb21.BackColor = System.Drawing.Color.Transparent
        Me.Lb21.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb21.ForeColor = System.Drawing.Color.White
        Me.Lb21.ImageKey = "Spades.png"
        Me.Lb21.ImageList = Me.ImgLst1
        Me.Lb21.Location = New System.Drawing.Point(116, 156)
        Me.Lb21.Name = "Lb21"
        Me.Lb21.Size = New System.Drawing.Size(42, 25)
        Me.Lb21.TabIndex = 87
        Me.Lb21.Text = "21"
        Me.Lb21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb20
        '
        Me.Lb20.BackColor = System.Drawing.Color.Transparent
        Me.Lb20.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb20.ForeColor = System.Drawing.Color.White
        Me.Lb20.ImageKey = "Spades.png"
        Me.Lb20.ImageList = Me.ImgLst1
        Me.Lb20.Location = New System.Drawing.Point(58, 156)
        Me.Lb20.Name = "Lb20"
        Me.Lb20.Size = New System.Drawing.Size(42, 25)
        Me.Lb20.TabIndex = 86
        Me.Lb20.Text = "20"
        Me.Lb20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb19
        '
        Me.Lb19.BackColor = System.Drawing.Color.Transparent
        Me.Lb19.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb19.ForeColor = System.Drawing.Color.White
        Me.Lb19.ImageKey = "Spades.png"
        Me.Lb19.ImageList = Me.ImgLst1
        Me.Lb19.Location = New System.Drawing.Point(4, 156)
        Me.Lb19.Name = "Lb19"
        Me.Lb19.Size = New System.Drawing.Size(42, 25)
        Me.Lb19.TabIndex = 85
        Me.Lb19.Text = "19"
        Me.Lb19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbSpades19
        '
        Me.TbSpades19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades19.Location = New System.Drawing.Point(58, 179)
        Me.TbSpades19.MaxLength = 2
        Me.TbSpades19.Multiline = True
        Me.TbSpades19.Name = "TbSpades19"
        Me.TbSpades19.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades19.TabIndex = 80
        Me.TbSpades19.Tag = "19"
        Me.TbSpades19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades18
        '
        Me.TbSpades18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades18.Location = New System.Drawing.Point(4, 179)
        Me.TbSpades18.MaxLength = 2
        Me.TbSpades18.Multiline = True
        Me.TbSpades18.Name = "TbSpades18"
        Me.TbSpades18.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades18.TabIndex = 79
        Me.TbSpades18.Tag = "18"
        Me.TbSpades18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades23
        '
        Me.TbSpades23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades23.Location = New System.Drawing.Point(288, 179)
        Me.TbSpades23.MaxLength = 2
        Me.TbSpades23.Multiline = True
        Me.TbSpades23.Name = "TbSpades23"
        Me.TbSpades23.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades23.TabIndex = 81
        Me.TbSpades23.Tag = "23"
        Me.TbSpades23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades20
        '
        Me.TbSpades20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades20.Location = New System.Drawing.Point(116, 179)
        Me.TbSpades20.MaxLength = 2
        Me.TbSpades20.Multiline = True
        Me.TbSpades20.Name = "TbSpades20"
        Me.TbSpades20.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades20.TabIndex = 82
        Me.TbSpades20.Tag = "20"
        Me.TbSpades20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades21
        '
        Me.TbSpades21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades21.Location = New System.Drawing.Point(175, 179)
        Me.TbSpades21.MaxLength = 2
        Me.TbSpades21.Multiline = True
        Me.TbSpades21.Name = "TbSpades21"
        Me.TbSpades21.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades21.TabIndex = 83
        Me.TbSpades21.Tag = "21"
        Me.TbSpades21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades22
        '
        Me.TbSpades22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades22.Location = New System.Drawing.Point(233, 179)
        Me.TbSpades22.MaxLength = 2
        Me.TbSpades22.Multiline = True
        Me.TbSpades22.Name = "TbSpades22"
        Me.TbSpades22.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades22.TabIndex = 84
        Me.TbSpades22.Tag = "22"
        Me.TbSpades22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb18
        '
        Me.Lb18.BackColor = System.Drawing.Color.Transparent
        Me.Lb18.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb18.ForeColor = System.Drawing.Color.White
        Me.Lb18.ImageKey = "Spades.png"
        Me.Lb18.ImageList = Me.ImgLst1
        Me.Lb18.Location = New System.Drawing.Point(288, 105)
        Me.Lb18.Name = "Lb18"
        Me.Lb18.Size = New System.Drawing.Size(42, 25)
        Me.Lb18.TabIndex = 78
        Me.Lb18.Text = "18"
        Me.Lb18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb17
        '
        Me.Lb17.BackColor = System.Drawing.Color.Transparent
        Me.Lb17.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb17.ForeColor = System.Drawing.Color.White
        Me.Lb17.ImageKey = "Spades.png"
        Me.Lb17.ImageList = Me.ImgLst1
        Me.Lb17.Location = New System.Drawing.Point(233, 105)
        Me.Lb17.Name = "Lb17"
        Me.Lb17.Size = New System.Drawing.Size(42, 25)
        Me.Lb17.TabIndex = 77
        Me.Lb17.Text = "17"
        Me.Lb17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb16
        '
        Me.Lb16.BackColor = System.Drawing.Color.Transparent
        Me.Lb16.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb16.ForeColor = System.Drawing.Color.White
        Me.Lb16.ImageKey = "Spades.png"
        Me.Lb16.ImageList = Me.ImgLst1
        Me.Lb16.Location = New System.Drawing.Point(175, 105)
        Me.Lb16.Name = "Lb16"
        Me.Lb16.Size = New System.Drawing.Size(42, 25)
        Me.Lb16.TabIndex = 76
        Me.Lb16.Text = "16"
        Me.Lb16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb15
        '
        Me.Lb15.BackColor = System.Drawing.Color.Transparent
        Me.Lb15.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb15.ForeColor = System.Drawing.Color.White
        Me.Lb15.ImageKey = "Spades.png"
        Me.Lb15.ImageList = Me.ImgLst1
        Me.Lb15.Location = New System.Drawing.Point(116, 105)
        Me.Lb15.Name = "Lb15"
        Me.Lb15.Size = New System.Drawing.Size(42, 25)
        Me.Lb15.TabIndex = 75
        Me.Lb15.Text = "15"
        Me.Lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb14
        '
        Me.Lb14.BackColor = System.Drawing.Color.Transparent
        Me.Lb14.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb14.ForeColor = System.Drawing.Color.White
        Me.Lb14.ImageKey = "Spades.png"
        Me.Lb14.ImageList = Me.ImgLst1
        Me.Lb14.Location = New System.Drawing.Point(58, 105)
        Me.Lb14.Name = "Lb14"
        Me.Lb14.Size = New System.Drawing.Size(42, 25)
        Me.Lb14.TabIndex = 74
        Me.Lb14.Text = "14"
        Me.Lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb13
        '
        Me.Lb13.BackColor = System.Drawing.Color.Transparent
        Me.Lb13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb13.ForeColor = System.Drawing.Color.White
        Me.Lb13.ImageKey = "Spades.png"
        Me.Lb13.ImageList = Me.ImgLst1
        Me.Lb13.Location = New System.Drawing.Point(4, 105)
        Me.Lb13.Name = "Lb13"
        Me.Lb13.Size = New System.Drawing.Size(42, 25)
        Me.Lb13.TabIndex = 73
        Me.Lb13.Text = "13"
        Me.Lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbSpades13
        '
        Me.TbSpades13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades13.Location = New System.Drawing.Point(58, 126)
        Me.TbSpades13.MaxLength = 2
        Me.TbSpades13.Multiline = True
        Me.TbSpades13.Name = "TbSpades13"
        Me.TbSpades13.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades13.TabIndex = 68
        Me.TbSpades13.Tag = "13"
        Me.TbSpades13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades12
        '
        Me.TbSpades12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades12.Location = New System.Drawing.Point(4, 126)
        Me.TbSpades12.MaxLength = 2
        Me.TbSpades12.Multiline = True
        Me.TbSpades12.Name = "TbSpades12"
        Me.TbSpades12.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades12.TabIndex = 67
        Me.TbSpades12.Tag = "12"
        Me.TbSpades12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades17
        '
        Me.TbSpades17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades17.Location = New System.Drawing.Point(288, 126)
        Me.TbSpades17.MaxLength = 2
        Me.TbSpades17.Multiline = True
        Me.TbSpades17.Name = "TbSpades17"
        Me.TbSpades17.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades17.TabIndex = 69
        Me.TbSpades17.Tag = "17"
        Me.TbSpades17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades14
        '
        Me.TbSpades14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades14.Location = New System.Drawing.Point(116, 126)
        Me.TbSpades14.MaxLength = 2
        Me.TbSpades14.Multiline = True
        Me.TbSpades14.Name = "TbSpades14"
        Me.TbSpades14.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades14.TabIndex = 70
        Me.TbSpades14.Tag = "14"
        Me.TbSpades14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades15
        '
        Me.TbSpades15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades15.Location = New System.Drawing.Point(175, 126)
        Me.TbSpades15.MaxLength = 2
        Me.TbSpades15.Multiline = True
        Me.TbSpades15.Name = "TbSpades15"
        Me.TbSpades15.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades15.TabIndex = 71
        Me.TbSpades15.Tag = "15"
        Me.TbSpades15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades16
        '
        Me.TbSpades16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades16.Location = New System.Drawing.Point(233, 126)
        Me.TbSpades16.MaxLength = 2
        Me.TbSpades16.Multiline = True
        Me.TbSpades16.Name = "TbSpades16"
        Me.TbSpades16.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades16.TabIndex = 72
        Me.TbSpades16.Tag = "16"
        Me.TbSpades16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb11
        '
        Me.Lb11.BackColor = System.Drawing.Color.Transparent
        Me.Lb11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb11.ForeColor = System.Drawing.Color.White
        Me.Lb11.ImageKey = "Spades.png"
        Me.Lb11.ImageList = Me.ImgLst1
        Me.Lb11.Location = New System.Drawing.Point(288, 52)
        Me.Lb11.Name = "Lb11"
        Me.Lb11.Size = New System.Drawing.Size(42, 25)
        Me.Lb11.TabIndex = 66
        Me.Lb11.Text = "12"
        Me.Lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb10
        '
        Me.Lb10.BackColor = System.Drawing.Color.Transparent
        Me.Lb10.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb10.ForeColor = System.Drawing.Color.White
        Me.Lb10.ImageKey = "Spades.png"
        Me.Lb10.ImageList = Me.ImgLst1
        Me.Lb10.Location = New System.Drawing.Point(233, 52)
        Me.Lb10.Name = "Lb10"
        Me.Lb10.Size = New System.Drawing.Size(42, 25)
        Me.Lb10.TabIndex = 65
        Me.Lb10.Text = "11"
        Me.Lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb9
        '
        Me.Lb9.BackColor = System.Drawing.Color.Transparent
        Me.Lb9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb9.ForeColor = System.Drawing.Color.White
        Me.Lb9.ImageKey = "Spades.png"
        Me.Lb9.ImageList = Me.ImgLst1
        Me.Lb9.Location = New System.Drawing.Point(175, 52)
        Me.Lb9.Name = "Lb9"
        Me.Lb9.Size = New System.Drawing.Size(42, 25)
        Me.Lb9.TabIndex = 64
        Me.Lb9.Text = "10"
        Me.Lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb8
        '
        Me.Lb8.BackColor = System.Drawing.Color.Transparent
        Me.Lb8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb8.ForeColor = System.Drawing.Color.White
        Me.Lb8.ImageKey = "Spades.png"
        Me.Lb8.ImageList = Me.ImgLst1
        Me.Lb8.Location = New System.Drawing.Point(116, 52)
        Me.Lb8.Name = "Lb8"
        Me.Lb8.Size = New System.Drawing.Size(42, 25)
        Me.Lb8.TabIndex = 63
        Me.Lb8.Text = "9"
        Me.Lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb7
        '
        Me.Lb7.BackColor = System.Drawing.Color.Transparent
        Me.Lb7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb7.ForeColor = System.Drawing.Color.White
        Me.Lb7.ImageKey = "Spades.png"
        Me.Lb7.ImageList = Me.ImgLst1
        Me.Lb7.Location = New System.Drawing.Point(58, 52)
        Me.Lb7.Name = "Lb7"
        Me.Lb7.Size = New System.Drawing.Size(42, 25)
        Me.Lb7.TabIndex = 62
        Me.Lb7.Text = "8"
        Me.Lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb6
        '
        Me.Lb6.BackColor = System.Drawing.Color.Transparent
        Me.Lb6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb6.ForeColor = System.Drawing.Color.White
        Me.Lb6.ImageKey = "Spades.png"
        Me.Lb6.ImageList = Me.ImgLst1
        Me.Lb6.Location = New System.Drawing.Point(4, 52)
        Me.Lb6.Name = "Lb6"
        Me.Lb6.Size = New System.Drawing.Size(42, 25)
        Me.Lb6.TabIndex = 61
        Me.Lb6.Text = "7"
        Me.Lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbSpades07
        '
        Me.TbSpades07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades07.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades07.Location = New System.Drawing.Point(58, 72)
        Me.TbSpades07.MaxLength = 2
        Me.TbSpades07.Multiline = True
        Me.TbSpades07.Name = "TbSpades07"
        Me.TbSpades07.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades07.TabIndex = 56
        Me.TbSpades07.Tag = "7"
        Me.TbSpades07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades06
        '
        Me.TbSpades06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades06.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades06.Location = New System.Drawing.Point(4, 72)
        Me.TbSpades06.MaxLength = 2
        Me.TbSpades06.Multiline = True
        Me.TbSpades06.Name = "TbSpades06"
        Me.TbSpades06.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades06.TabIndex = 55
        Me.TbSpades06.Tag = "6"
        Me.TbSpades06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades11
        '
        Me.TbSpades11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades11.Location = New System.Drawing.Point(288, 72)
        Me.TbSpades11.MaxLength = 2
        Me.TbSpades11.Multiline = True
        Me.TbSpades11.Name = "TbSpades11"
        Me.TbSpades11.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades11.TabIndex = 57
        Me.TbSpades11.Tag = "11"
        Me.TbSpades11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades08
        '
        Me.TbSpades08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades08.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades08.Location = New System.Drawing.Point(116, 72)
        Me.TbSpades08.MaxLength = 2
        Me.TbSpades08.Multiline = True
        Me.TbSpades08.Name = "TbSpades08"
        Me.TbSpades08.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades08.TabIndex = 58
        Me.TbSpades08.Tag = "8"
        Me.TbSpades08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades09
        '
        Me.TbSpades09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades09.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades09.Location = New System.Drawing.Point(175, 72)
        Me.TbSpades09.MaxLength = 2
        Me.TbSpades09.Multiline = True
        Me.TbSpades09.Name = "TbSpades09"
        Me.TbSpades09.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades09.TabIndex = 59
        Me.TbSpades09.Tag = "9"
        Me.TbSpades09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades10
        '
        Me.TbSpades10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbSpades10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbSpades10.Location = New System.Drawing.Point(233, 72)
        Me.TbSpades10.MaxLength = 2
        Me.TbSpades10.Multiline = True
        Me.TbSpades10.Name = "TbSpades10"
        Me.TbSpades10.Size = New System.Drawing.Size(42, 30)
        Me.TbSpades10.TabIndex = 60
        Me.TbSpades10.Tag = "10"
        Me.TbSpades10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb5
        '
        Me.Lb5.BackColor = System.Drawing.Color.Transparent
        Me.Lb5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb5.ForeColor = System.Drawing.Color.White
        Me.Lb5.ImageKey = "Spades.png"
        Me.Lb5.ImageList = Me.ImgLst1
        Me.Lb5.Location = New System.Drawing.Point(288, 1)
        Me.Lb5.Name = "Lb5"
        Me.Lb5.Size = New System.Drawing.Size(42, 25)
        Me.Lb5.TabIndex = 54
        Me.Lb5.Text = "6"
        Me.Lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb4
        '
        Me.Lb4.BackColor = System.Drawing.Color.Transparent
        Me.Lb4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb4.ForeColor = System.Drawing.Color.White
        Me.Lb4.ImageKey = "Spades.png"
        Me.Lb4.ImageList = Me.ImgLst1
        Me.Lb4.Location = New System.Drawing.Point(233, 1)
        Me.Lb4.Name = "Lb4"
        Me.Lb4.Size = New System.Drawing.Size(42, 25)
        Me.Lb4.TabIndex = 53
        Me.Lb4.Text = "5"
        Me.Lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb3
        '
        Me.Lb3.BackColor = System.Drawing.Color.Transparent
        Me.Lb3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb3.ForeColor = System.Drawing.Color.White
        Me.Lb3.ImageKey = "Spades.png"
        Me.Lb3.ImageList = Me.ImgLst1
        Me.Lb3.Location = New System.Drawing.Point(175, 1)
        Me.Lb3.Name = "Lb3"
        Me.Lb3.Size = New System.Drawing.Size(42, 25)
        Me.Lb3.TabIndex = 52
        Me.Lb3.Text = "4"
        Me.Lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb2
        '
        Me.Lb2.BackColor = System.Drawing.Color.Transparent
        Me.Lb2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb2.ForeColor = System.Drawing.Color.White
        Me.Lb2.ImageKey = "Spades.png"
        Me.Lb2.ImageList = Me.ImgLst1
        Me.Lb2.Location = New System.Drawing.Point(116, 1)
        Me.Lb2.Name = "Lb2"
        Me.Lb2.Size = New System.Drawing.Size(42, 25)
        Me.Lb2.TabIndex = 51
        Me.Lb2.Text = "3"
        Me.Lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb1
        '
        Me.Lb1.BackColor = System.Drawing.Color.Transparent
        Me.Lb1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.Lb1.ForeColor = System.Drawing.Color.White
        Me.Lb1.ImageKey = "Spades.png"
        Me.Lb1.ImageList = Me.ImgLst1
        Me.Lb1.Location = New System.Drawing.Point(58, 1)
        Me.Lb1.Name = "Lb1"
        Me.Lb1.Size = New System.Drawing.Size(42, 25)
        Me.Lb1.TabIndex = 50
        Me.Lb1.Text = "2"
        Me.Lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlDiamonds
        '
        Me.PnlDiamonds.BackColor = System.Drawing.Color.Transparent
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds30)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds29)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds28)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds27)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds26)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds25)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds25)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds24)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds29)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds26)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds27)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds28)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds24)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds23)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds22)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds21)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds20)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds19)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds19)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds18)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds23)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds20)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds21)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds22)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds18)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds17)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds16)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds15)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds14)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds13)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds13)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds12)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds17)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds14)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds15)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds16)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds12)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds11)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds10)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds09)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds08)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds07)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds07)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds06)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds11)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds08)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds09)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds10)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds06)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds05)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds04)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds03)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds02)
        Me.PnlDiamonds.Controls.Add(Me.LbDiamonds01)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds01)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds00)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds05)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds02)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds03)
        Me.PnlDiamonds.Controls.Add(Me.TbDiamonds04)
        Me.PnlDiamonds.Location = New System.Drawing.Point(8, 431)
        Me.PnlDiamonds.Name = "PnlDiamonds"
        Me.PnlDiamonds.Size = New System.Drawing.Size(340, 262)
        Me.PnlDiamonds.TabIndex = 281
        Me.PnlDiamonds.Tag = "Diamonds"
        '
        'LbDiamonds30
        '
        Me.LbDiamonds30.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds30.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds30.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds30.ImageIndex = 1
        Me.LbDiamonds30.ImageList = Me.ImgLst1
        Me.LbDiamonds30.Location = New System.Drawing.Point(288, 203)
        Me.LbDiamonds30.Name = "LbDiamonds30"
        Me.LbDiamonds30.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds30.TabIndex = 102
        Me.LbDiamonds30.Text = "30"
        Me.LbDiamonds30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds29
        '
        Me.LbDiamonds29.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds29.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds29.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds29.ImageIndex = 1
        Me.LbDiamonds29.ImageList = Me.ImgLst1
        Me.LbDiamonds29.Location = New System.Drawing.Point(233, 203)
        Me.LbDiamonds29.Name = "LbDiamonds29"
        Me.LbDiamonds29.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds29.TabIndex = 101
        Me.LbDiamonds29.Text = "29"
        Me.LbDiamonds29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds28
        '
        Me.LbDiamonds28.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds28.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds28.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds28.ImageIndex = 1
        Me.LbDiamonds28.ImageList = Me.ImgLst1
        Me.LbDiamonds28.Location = New System.Drawing.Point(175, 203)
        Me.LbDiamonds28.Name = "LbDiamonds28"
        Me.LbDiamonds28.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds28.TabIndex = 100
        Me.LbDiamonds28.Text = "28"
        Me.LbDiamonds28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds27
        '
        Me.LbDiamonds27.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds27.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds27.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds27.ImageIndex = 1
        Me.LbDiamonds27.ImageList = Me.ImgLst1
        Me.LbDiamonds27.Location = New System.Drawing.Point(116, 203)
        Me.LbDiamonds27.Name = "LbDiamonds27"
        Me.LbDiamonds27.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds27.TabIndex = 99
        Me.LbDiamonds27.Text = "27"
        Me.LbDiamonds27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds26
        '
        Me.LbDiamonds26.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds26.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds26.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds26.ImageIndex = 1
        Me.LbDiamonds26.ImageList = Me.ImgLst1
        Me.LbDiamonds26.Location = New System.Drawing.Point(58, 203)
        Me.LbDiamonds26.Name = "LbDiamonds26"
        Me.LbDiamonds26.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds26.TabIndex = 98
        Me.LbDiamonds26.Text = "26"
        Me.LbDiamonds26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbDiamonds25
        '
        Me.LbDiamonds25.BackColor = System.Drawing.Color.Transparent
        Me.LbDiamonds25.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbDiamonds25.ForeColor = System.Drawing.Color.White
        Me.LbDiamonds25.ImageIndex = 1
        Me.LbDiamonds25.ImageList = Me.ImgLst1
        Me.LbDiamonds25.Location = New System.Drawing.Point(4, 203)
        Me.LbDiamonds25.Name = "LbDiamonds25"
        Me.LbDiamonds25.Size = New System.Drawing.Size(42, 25)
        Me.LbDiamonds25.TabIndex = 97
        Me.LbDiamonds25.Text = "25"
        Me.LbDiamonds25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbDiamonds25
        '
        Me.TbDiamonds25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbDiamonds25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
    End Sub
End Class
