<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGame_Dice
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_Dice))
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblTerminal = New System.Windows.Forms.Label()
        Me.ChkPrintTicket = New System.Windows.Forms.CheckBox()
        Me.LblTotal = New System.Windows.Forms.Label()
        Me.PnlHorSep = New System.Windows.Forms.Panel()
        Me.PnlVerSep1 = New System.Windows.Forms.Panel()
        Me.PnlVerSep2 = New System.Windows.Forms.Panel()
        Me.LblBalance = New System.Windows.Forms.Label()
        Me.PnlOrangeVerBar = New System.Windows.Forms.Panel()
        Me.CbDrawTime = New System.Windows.Forms.ComboBox()
        Me.LbDrawTimeLabel = New System.Windows.Forms.Label()
        Me.TxtChiriBet = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TxtMukutBet = New System.Windows.Forms.TextBox()
        Me.TxtVotayBet = New System.Windows.Forms.TextBox()
        Me.TxtEttaBet = New System.Windows.Forms.TextBox()
        Me.TxtJhandiBet = New System.Windows.Forms.TextBox()
        Me.TxtPannaBet = New System.Windows.Forms.TextBox()
        Me.LblTimeLeft = New System.Windows.Forms.Label()
        Me.LblTime = New System.Windows.Forms.Label()
        Me.PnlGamesList = New System.Windows.Forms.Panel()
        Me.BtnStart_Dice = New System.Windows.Forms.Button()
        Me.BtnStart_Pick3 = New System.Windows.Forms.Button()
        Me.BtnStart_120Digits = New System.Windows.Forms.Button()
        Me.BtnStart_120Cards = New System.Windows.Forms.Button()
        Me.BtnStart_2Digit = New System.Windows.Forms.Button()
        Me.BtnDebug = New System.Windows.Forms.Button()
        Me.TbLP = New System.Windows.Forms.TextBox()
        Me.BtnLP = New System.Windows.Forms.Button()
        Me.PbExit = New System.Windows.Forms.PictureBox()
        Me.PbChip10 = New System.Windows.Forms.PictureBox()
        Me.PbResult = New System.Windows.Forms.PictureBox()
        Me.PbReport = New System.Windows.Forms.PictureBox()
        Me.PbBetDetails = New System.Windows.Forms.PictureBox()
        Me.PbClear = New System.Windows.Forms.PictureBox()
        Me.PbBuy = New System.Windows.Forms.PictureBox()
        Me.PbMute = New System.Windows.Forms.PictureBox()
        Me.PbBg = New System.Windows.Forms.PictureBox()
        Me.DgvResult_Dice = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.PnlTSN = New System.Windows.Forms.Panel()
        Me.LbTSNLabel = New System.Windows.Forms.Label()
        Me.TbTSN = New System.Windows.Forms.TextBox()
        Me.PnlGamesList.SuspendLayout()
        CType(Me.PbExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbChip10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbBetDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbClear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbBuy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbMute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbBg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgvResult_Dice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlTSN.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblTerminal
        '
        Me.LblTerminal.BackColor = System.Drawing.Color.DarkOrange
        Me.LblTerminal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTerminal.ForeColor = System.Drawing.Color.White
        Me.LblTerminal.Location = New System.Drawing.Point(12, 9)
        Me.LblTerminal.Name = "LblTerminal"
        Me.LblTerminal.Size = New System.Drawing.Size(122, 29)
        Me.LblTerminal.TabIndex = 0
        Me.LblTerminal.Text = "52080007"
        Me.LblTerminal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChkPrintTicket
        '
        Me.ChkPrintTicket.AutoSize = True
        Me.ChkPrintTicket.BackColor = System.Drawing.Color.DarkOrange
        Me.ChkPrintTicket.Checked = True
        Me.ChkPrintTicket.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkPrintTicket.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkPrintTicket.ForeColor = System.Drawing.Color.White
        Me.ChkPrintTicket.Location = New System.Drawing.Point(151, 9)
        Me.ChkPrintTicket.Name = "ChkPrintTicket"
        Me.ChkPrintTicket.Padding = New System.Windows.Forms.Padding(8, 4, 4, 4)
        Me.ChkPrintTicket.Size = New System.Drawing.Size(144, 29)
        Me.ChkPrintTicket.TabIndex = 1
        Me.ChkPrintTicket.Text = "PRINT TICKET"
        Me.ChkPrintTicket.UseVisualStyleBackColor = False
        '
        'LblTotal
        '
        Me.LblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotal.ForeColor = System.Drawing.Color.White
        Me.LblTotal.Location = New System.Drawing.Point(325, 619)
        Me.LblTotal.Name = "LblTotal"
        Me.LblTotal.Size = New System.Drawing.Size(144, 23)
        Me.LblTotal.TabIndex = 9
        Me.LblTotal.Text = "Total: 00"
        Me.LblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlHorSep
        '
        Me.PnlHorSep.BackColor = System.Drawing.Color.Black
        Me.PnlHorSep.Location = New System.Drawing.Point(60, 420)
        Me.PnlHorSep.Name = "PnlHorSep"
        Me.PnlHorSep.Size = New System.Drawing.Size(675, 2)
        Me.PnlHorSep.TabIndex = 18
        '
        'PnlVerSep1
        '
        Me.PnlVerSep1.BackColor = System.Drawing.Color.Black
        Me.PnlVerSep1.Location = New System.Drawing.Point(281, 221)
        Me.PnlVerSep1.Name = "PnlVerSep1"
        Me.PnlVerSep1.Size = New System.Drawing.Size(3, 385)
        Me.PnlVerSep1.TabIndex = 19
        '
        'PnlVerSep2
        '
        Me.PnlVerSep2.BackColor = System.Drawing.Color.Black
        Me.PnlVerSep2.Location = New System.Drawing.Point(520, 221)
        Me.PnlVerSep2.Name = "PnlVerSep2"
        Me.PnlVerSep2.Size = New System.Drawing.Size(3, 385)
        Me.PnlVerSep2.TabIndex = 20
        '
        'LblBalance
        '
        Me.LblBalance.BackColor = System.Drawing.Color.DarkOrange
        Me.LblBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBalance.ForeColor = System.Drawing.Color.White
        Me.LblBalance.Location = New System.Drawing.Point(714, 12)
        Me.LblBalance.Name = "LblBalance"
        Me.LblBalance.Size = New System.Drawing.Size(105, 29)
        Me.LblBalance.TabIndex = 27
        Me.LblBalance.Text = "1000"
        Me.LblBalance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlOrangeVerBar
        '
        Me.PnlOrangeVerBar.BackColor = System.Drawing.Color.DarkOrange
        Me.PnlOrangeVerBar.Location = New System.Drawing.Point(798, 88)
        Me.PnlOrangeVerBar.Name = "PnlOrangeVerBar"
        Me.PnlOrangeVerBar.Size = New System.Drawing.Size(8, 611)
        Me.PnlOrangeVerBar.TabIndex = 29
        '
        'CbDrawTime
        '
        Me.CbDrawTime.BackColor = System.Drawing.Color.DarkOrange
        Me.CbDrawTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbDrawTime.Enabled = False
        Me.CbDrawTime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CbDrawTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbDrawTime.ForeColor = System.Drawing.Color.White
        Me.CbDrawTime.FormattingEnabled = True
        Me.CbDrawTime.IntegralHeight = False
        Me.CbDrawTime.ItemHeight = 29
        Me.CbDrawTime.Location = New System.Drawing.Point(540, 12)
        Me.CbDrawTime.Name = "CbDrawTime"
        Me.CbDrawTime.Size = New System.Drawing.Size(146, 37)
        Me.CbDrawTime.TabIndex = 30
        '
        'LbDrawTimeLabel
        '
        Me.LbDrawTimeLabel.AutoSize = True
        Me.LbDrawTimeLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbDrawTimeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbDrawTimeLabel.ForeColor = System.Drawing.Color.White
        Me.LbDrawTimeLabel.Location = New System.Drawing.Point(442, 25)
        Me.LbDrawTimeLabel.Name = "LbDrawTimeLabel"
        Me.LbDrawTimeLabel.Size = New System.Drawing.Size(92, 24)
        Me.LbDrawTimeLabel.TabIndex = 31
        Me.LbDrawTimeLabel.Text = "Dr. Time :"
        '
        'TxtChiriBet
        '
        Me.TxtChiriBet.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.92857!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtChiriBet.Location = New System.Drawing.Point(140, 387)
        Me.TxtChiriBet.MaxLength = 4
        Me.TxtChiriBet.Name = "TxtChiriBet"
        Me.TxtChiriBet.Size = New System.Drawing.Size(65, 27)
        Me.TxtChiriBet.TabIndex = 77
        Me.TxtChiriBet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(19, 19)
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'TxtMukutBet
        '
        Me.TxtMukutBet.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.92857!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMukutBet.Location = New System.Drawing.Point(361, 387)
        Me.TxtMukutBet.MaxLength = 4
        Me.TxtMukutBet.Name = "TxtMukutBet"
        Me.TxtMukutBet.Size = New System.Drawing.Size(65, 27)
        Me.TxtMukutBet.TabIndex = 79
        Me.TxtMukutBet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtVotayBet
        '
        Me.TxtVotayBet.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.92857!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVotayBet.Location = New System.Drawing.Point(590, 387)
        Me.TxtVotayBet.MaxLength = 4
        Me.TxtVotayBet.Name = "TxtVotayBet"
        Me.TxtVotayBet.Size = New System.Drawing.Size(65, 27)
        Me.TxtVotayBet.TabIndex = 80
        Me.TxtVotayBet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtEttaBet
        '
        Me.TxtEttaBet.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.92857!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEttaBet.Location = New System.Drawing.Point(140, 576)
        Me.TxtEttaBet.MaxLength = 4
        Me.TxtEttaBet.Name = "TxtEttaBet"
        Me.TxtEttaBet.Size = New System.Drawing.Size(65, 27)
        Me.TxtEttaBet.TabIndex = 81
        Me.TxtEttaBet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtJhandiBet
        '
        Me.TxtJhandiBet.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.92857!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtJhandiBet.Location = New System.Drawing.Point(361, 576)
        Me.TxtJhandiBet.MaxLength = 4
        Me.TxtJhandiBet.Name = "TxtJhandiBet"
        Me.TxtJhandiBet.Size = New System.Drawing.Size(65, 27)
        Me.TxtJhandiBet.TabIndex = 82
        Me.TxtJhandiBet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPannaBet
        '
        Me.TxtPannaBet.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.92857!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPannaBet.Location = New System.Drawing.Point(590, 576)
        Me.TxtPannaBet.MaxLength = 4
        Me.TxtPannaBet.Name = "TxtPannaBet"
        Me.TxtPannaBet.Size = New System.Drawing.Size(65, 27)
        Me.TxtPannaBet.TabIndex = 83
        Me.TxtPannaBet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTimeLeft
        '
        Me.LblTimeLeft.BackColor = System.Drawing.Color.White
        Me.LblTimeLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeLeft.ForeColor = System.Drawing.Color.White
        Me.LblTimeLeft.Location = New System.Drawing.Point(357, 122)
        Me.LblTimeLeft.Name = "LblTimeLeft"
        Me.LblTimeLeft.Size = New System.Drawing.Size(89, 54)
        Me.LblTimeLeft.TabIndex = 85
        Me.LblTimeLeft.Text = "7:00"
        Me.LblTimeLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTime
        '
        Me.LblTime.BackColor = System.Drawing.SystemColors.Control
        Me.LblTime.Font = New System.Drawing.Font("Microsoft Tai Le", 16.71428!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTime.ForeColor = System.Drawing.Color.White
        Me.LblTime.Location = New System.Drawing.Point(540, 122)
        Me.LblTime.Name = "LblTime"
        Me.LblTime.Size = New System.Drawing.Size(179, 54)
        Me.LblTime.TabIndex = 86
        Me.LblTime.Text = "01:03:03 AM"
        Me.LblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlGamesList
        '
        Me.PnlGamesList.BackColor = System.Drawing.Color.DimGray
        Me.PnlGamesList.Controls.Add(Me.BtnStart_Dice)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_Pick3)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_120Digits)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_120Cards)
        Me.PnlGamesList.Controls.Add(Me.BtnStart_2Digit)
        Me.PnlGamesList.Controls.Add(Me.BtnDebug)
        Me.PnlGamesList.Location = New System.Drawing.Point(12, 692)
        Me.PnlGamesList.Name = "PnlGamesList"
        Me.PnlGamesList.Size = New System.Drawing.Size(330, 60)
        Me.PnlGamesList.TabIndex = 284
        Me.PnlGamesList.Tag = "Diamonds"
        '
        'BtnStart_Dice
        '
        Me.BtnStart_Dice.FlatAppearance.BorderSize = 0
        Me.BtnStart_Dice.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart_Dice.Image = CType(resources.GetObject("BtnStart_Dice.Image"), System.Drawing.Image)
        Me.BtnStart_Dice.Location = New System.Drawing.Point(114, 32)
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
        Me.BtnStart_Pick3.Location = New System.Drawing.Point(5, 32)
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
        Me.BtnStart_120Digits.Location = New System.Drawing.Point(223, 5)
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
        Me.BtnStart_120Cards.Location = New System.Drawing.Point(114, 5)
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
        Me.BtnStart_2Digit.Location = New System.Drawing.Point(5, 5)
        Me.BtnStart_2Digit.Name = "BtnStart_2Digit"
        Me.BtnStart_2Digit.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart_2Digit.TabIndex = 280
        Me.BtnStart_2Digit.UseVisualStyleBackColor = True
        '
        'BtnDebug
        '
        Me.BtnDebug.Location = New System.Drawing.Point(223, 32)
        Me.BtnDebug.Name = "BtnDebug"
        Me.BtnDebug.Size = New System.Drawing.Size(103, 22)
        Me.BtnDebug.TabIndex = 84
        Me.BtnDebug.Text = "Debug"
        Me.BtnDebug.UseVisualStyleBackColor = True
        '
        'TbLP
        '
        Me.TbLP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbLP.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbLP.Location = New System.Drawing.Point(763, 553)
        Me.TbLP.MaxLength = 1
        Me.TbLP.Name = "TbLP"
        Me.TbLP.Size = New System.Drawing.Size(30, 34)
        Me.TbLP.TabIndex = 286
        Me.TbLP.Tag = ""
        Me.TbLP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnLP
        '
        Me.BtnLP.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnLP.FlatAppearance.BorderSize = 0
        Me.BtnLP.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnLP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.071428!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLP.ForeColor = System.Drawing.Color.LightCoral
        Me.BtnLP.Location = New System.Drawing.Point(763, 602)
        Me.BtnLP.Name = "BtnLP"
        Me.BtnLP.Size = New System.Drawing.Size(30, 40)
        Me.BtnLP.TabIndex = 285
        Me.BtnLP.Text = "LP"
        Me.BtnLP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnLP.UseVisualStyleBackColor = False
        '
        'PbExit
        '
        Me.PbExit.BackColor = System.Drawing.Color.Transparent
        Me.PbExit.BackgroundImage = CType(resources.GetObject("PbExit.BackgroundImage"), System.Drawing.Image)
        Me.PbExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PbExit.Location = New System.Drawing.Point(949, 12)
        Me.PbExit.Name = "PbExit"
        Me.PbExit.Size = New System.Drawing.Size(51, 52)
        Me.PbExit.TabIndex = 6
        Me.PbExit.TabStop = False
        '
        'PbChip10
        '
        Me.PbChip10.BackgroundImage = CType(resources.GetObject("PbChip10.BackgroundImage"), System.Drawing.Image)
        Me.PbChip10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PbChip10.Location = New System.Drawing.Point(738, 122)
        Me.PbChip10.Name = "PbChip10"
        Me.PbChip10.Size = New System.Drawing.Size(54, 54)
        Me.PbChip10.TabIndex = 17
        Me.PbChip10.TabStop = False
        '
        'PbResult
        '
        Me.PbResult.BackgroundImage = CType(resources.GetObject("PbResult.BackgroundImage"), System.Drawing.Image)
        Me.PbResult.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PbResult.Location = New System.Drawing.Point(703, 692)
        Me.PbResult.Name = "PbResult"
        Me.PbResult.Size = New System.Drawing.Size(89, 34)
        Me.PbResult.TabIndex = 13
        Me.PbResult.TabStop = False
        '
        'PbReport
        '
        Me.PbReport.BackgroundImage = CType(resources.GetObject("PbReport.BackgroundImage"), System.Drawing.Image)
        Me.PbReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PbReport.Location = New System.Drawing.Point(617, 692)
        Me.PbReport.Name = "PbReport"
        Me.PbReport.Size = New System.Drawing.Size(89, 34)
        Me.PbReport.TabIndex = 12
        Me.PbReport.TabStop = False
        '
        'PbBetDetails
        '
        Me.PbBetDetails.BackgroundImage = CType(resources.GetObject("PbBetDetails.BackgroundImage"), System.Drawing.Image)
        Me.PbBetDetails.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PbBetDetails.Location = New System.Drawing.Point(533, 692)
        Me.PbBetDetails.Name = "PbBetDetails"
        Me.PbBetDetails.Size = New System.Drawing.Size(89, 34)
        Me.PbBetDetails.TabIndex = 11
        Me.PbBetDetails.TabStop = False
        '
        'PbClear
        '
        Me.PbClear.BackgroundImage = CType(resources.GetObject("PbClear.BackgroundImage"), System.Drawing.Image)
        Me.PbClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PbClear.Location = New System.Drawing.Point(448, 692)
        Me.PbClear.Name = "PbClear"
        Me.PbClear.Size = New System.Drawing.Size(89, 34)
        Me.PbClear.TabIndex = 10
        Me.PbClear.TabStop = False
        '
        'PbBuy
        '
        Me.PbBuy.BackgroundImage = CType(resources.GetObject("PbBuy.BackgroundImage"), System.Drawing.Image)
        Me.PbBuy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PbBuy.Location = New System.Drawing.Point(359, 692)
        Me.PbBuy.Name = "PbBuy"
        Me.PbBuy.Size = New System.Drawing.Size(89, 34)
        Me.PbBuy.TabIndex = 8
        Me.PbBuy.TabStop = False
        '
        'PbMute
        '
        Me.PbMute.BackColor = System.Drawing.Color.Transparent
        Me.PbMute.BackgroundImage = CType(resources.GetObject("PbMute.BackgroundImage"), System.Drawing.Image)
        Me.PbMute.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PbMute.Location = New System.Drawing.Point(871, 12)
        Me.PbMute.Name = "PbMute"
        Me.PbMute.Size = New System.Drawing.Size(51, 52)
        Me.PbMute.TabIndex = 5
        Me.PbMute.TabStop = False
        '
        'PbBg
        '
        Me.PbBg.Image = CType(resources.GetObject("PbBg.Image"), System.Drawing.Image)
        Me.PbBg.Location = New System.Drawing.Point(0, 0)
        Me.PbBg.Name = "PbBg"
        Me.PbBg.Size = New System.Drawing.Size(1024, 768)
        Me.PbBg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbBg.TabIndex = 0
        Me.PbBg.TabStop = False
        '
        'DgvResult_Dice
        '
        Me.DgvResult_Dice.AllowUserToAddRows = False
        Me.DgvResult_Dice.AllowUserToDeleteRows = False
        Me.DgvResult_Dice.AllowUserToResizeColumns = False
        Me.DgvResult_Dice.AllowUserToResizeRows = False
        Me.DgvResult_Dice.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle64.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle64.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle64.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle64.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle64.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvResult_Dice.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle64
        Me.DgvResult_Dice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvResult_Dice.ColumnHeadersVisible = False
        Me.DgvResult_Dice.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11})
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle65.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle65.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle65.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle65.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle65.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvResult_Dice.DefaultCellStyle = DataGridViewCellStyle65
        Me.DgvResult_Dice.Location = New System.Drawing.Point(806, 87)
        Me.DgvResult_Dice.Name = "DgvResult_Dice"
        Me.DgvResult_Dice.ReadOnly = True
        Me.DgvResult_Dice.RowHeadersVisible = False
        Me.DgvResult_Dice.RowTemplate.Height = 32
        Me.DgvResult_Dice.Size = New System.Drawing.Size(216, 612)
        Me.DgvResult_Dice.TabIndex = 287
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn11.FillWeight = 159.3909!
        Me.DataGridViewTextBoxColumn11.HeaderText = "Result"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'PnlTSN
        '
        Me.PnlTSN.BackgroundImage = CType(resources.GetObject("PnlTSN.BackgroundImage"), System.Drawing.Image)
        Me.PnlTSN.Controls.Add(Me.LbTSNLabel)
        Me.PnlTSN.Controls.Add(Me.TbTSN)
        Me.PnlTSN.Location = New System.Drawing.Point(806, 710)
        Me.PnlTSN.Name = "PnlTSN"
        Me.PnlTSN.Size = New System.Drawing.Size(212, 44)
        Me.PnlTSN.TabIndex = 288
        '
        'LbTSNLabel
        '
        Me.LbTSNLabel.AutoSize = True
        Me.LbTSNLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbTSNLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbTSNLabel.Location = New System.Drawing.Point(7, 14)
        Me.LbTSNLabel.Name = "LbTSNLabel"
        Me.LbTSNLabel.Size = New System.Drawing.Size(39, 17)
        Me.LbTSNLabel.TabIndex = 2
        Me.LbTSNLabel.Text = "TSN"
        '
        'TbTSN
        '
        Me.TbTSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTSN.Location = New System.Drawing.Point(50, 8)
        Me.TbTSN.Name = "TbTSN"
        Me.TbTSN.Size = New System.Drawing.Size(154, 29)
        Me.TbTSN.TabIndex = 0
        Me.TbTSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FrmGame_Dice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.PnlTSN)
        Me.Controls.Add(Me.DgvResult_Dice)
        Me.Controls.Add(Me.TbLP)
        Me.Controls.Add(Me.BtnLP)
        Me.Controls.Add(Me.PnlGamesList)
        Me.Controls.Add(Me.PbExit)
        Me.Controls.Add(Me.LblTime)
        Me.Controls.Add(Me.LblTimeLeft)
        Me.Controls.Add(Me.TxtPannaBet)
        Me.Controls.Add(Me.TxtJhandiBet)
        Me.Controls.Add(Me.TxtEttaBet)
        Me.Controls.Add(Me.TxtVotayBet)
        Me.Controls.Add(Me.TxtMukutBet)
        Me.Controls.Add(Me.TxtChiriBet)
        Me.Controls.Add(Me.LbDrawTimeLabel)
        Me.Controls.Add(Me.CbDrawTime)
        Me.Controls.Add(Me.PnlOrangeVerBar)
        Me.Controls.Add(Me.LblBalance)
        Me.Controls.Add(Me.PnlVerSep2)
        Me.Controls.Add(Me.PnlVerSep1)
        Me.Controls.Add(Me.PnlHorSep)
        Me.Controls.Add(Me.PbChip10)
        Me.Controls.Add(Me.PbResult)
        Me.Controls.Add(Me.PbReport)
        Me.Controls.Add(Me.PbBetDetails)
        Me.Controls.Add(Me.PbClear)
        Me.Controls.Add(Me.LblTotal)
        Me.Controls.Add(Me.PbBuy)
        Me.Controls.Add(Me.PbMute)
        Me.Controls.Add(Me.ChkPrintTicket)
        Me.Controls.Add(Me.LblTerminal)
        Me.Controls.Add(Me.PbBg)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FrmGame_Dice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PnlGamesList.ResumeLayout(False)
        CType(Me.PbExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbChip10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbBetDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbClear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbBuy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbMute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbBg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgvResult_Dice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlTSN.ResumeLayout(False)
        Me.PnlTSN.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTerminal As System.Windows.Forms.Label
    Friend WithEvents ChkPrintTicket As System.Windows.Forms.CheckBox
    Friend WithEvents PbMute As System.Windows.Forms.PictureBox
    Friend WithEvents PbExit As System.Windows.Forms.PictureBox
    Friend WithEvents PbBuy As System.Windows.Forms.PictureBox
    Friend WithEvents LblTotal As System.Windows.Forms.Label
    Friend WithEvents PbClear As System.Windows.Forms.PictureBox
    Friend WithEvents PbBetDetails As System.Windows.Forms.PictureBox
    Friend WithEvents PbReport As System.Windows.Forms.PictureBox
    Friend WithEvents PbResult As System.Windows.Forms.PictureBox
    Friend WithEvents PbChip10 As System.Windows.Forms.PictureBox
    Friend WithEvents PnlHorSep As System.Windows.Forms.Panel
    Friend WithEvents PnlVerSep1 As System.Windows.Forms.Panel
    Friend WithEvents PnlVerSep2 As System.Windows.Forms.Panel
    Friend WithEvents LblBalance As System.Windows.Forms.Label
    Friend WithEvents PnlOrangeVerBar As System.Windows.Forms.Panel
    Private WithEvents CbDrawTime As System.Windows.Forms.ComboBox
    Friend WithEvents LbDrawTimeLabel As System.Windows.Forms.Label
    Friend WithEvents TxtChiriBet As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TxtMukutBet As System.Windows.Forms.TextBox
    Friend WithEvents TxtVotayBet As System.Windows.Forms.TextBox
    Friend WithEvents TxtEttaBet As System.Windows.Forms.TextBox
    Friend WithEvents TxtJhandiBet As System.Windows.Forms.TextBox
    Friend WithEvents TxtPannaBet As System.Windows.Forms.TextBox
    Friend WithEvents LblTimeLeft As System.Windows.Forms.Label
    Friend WithEvents LblTime As System.Windows.Forms.Label
    Friend WithEvents PbBg As System.Windows.Forms.PictureBox
    Friend WithEvents PnlGamesList As System.Windows.Forms.Panel
    Friend WithEvents BtnStart_Dice As System.Windows.Forms.Button
    Friend WithEvents BtnStart_Pick3 As System.Windows.Forms.Button
    Friend WithEvents BtnStart_120Digits As System.Windows.Forms.Button
    Friend WithEvents BtnStart_120Cards As System.Windows.Forms.Button
    Friend WithEvents BtnStart_2Digit As System.Windows.Forms.Button
    Friend WithEvents BtnDebug As System.Windows.Forms.Button
    Friend WithEvents TbLP As System.Windows.Forms.TextBox
    Friend WithEvents BtnLP As System.Windows.Forms.Button
    Friend WithEvents DgvResult_Dice As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents PnlTSN As System.Windows.Forms.Panel
    Friend WithEvents LbTSNLabel As System.Windows.Forms.Label
    Friend WithEvents TbTSN As System.Windows.Forms.TextBox
End Class
