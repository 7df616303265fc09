<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGame_DJL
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_DJL))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PbLogo = New System.Windows.Forms.PictureBox()
        Me.lbNoAnimation = New System.Windows.Forms.Label()
        Me.CkbNoAnimation = New System.Windows.Forms.CheckBox()
        Me.LbPhone = New System.Windows.Forms.Label()
        Me.LbTimeLeftLabel = New System.Windows.Forms.Label()
        Me.LbTimeLeft = New System.Windows.Forms.Label()
        Me.LbTime = New System.Windows.Forms.Label()
        Me.LbDrawTimeLabel = New System.Windows.Forms.Label()
        Me.LbAgentIdLabel = New System.Windows.Forms.Label()
        Me.LbAgentId = New System.Windows.Forms.Label()
        Me.LbAgentName = New System.Windows.Forms.Label()
        Me.CbDrawTime = New System.Windows.Forms.ComboBox()
        Me.BtnBetDetails = New System.Windows.Forms.Button()
        Me.BtnClear = New System.Windows.Forms.Button()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.BtnResult = New System.Windows.Forms.Button()
        Me.BtnReport = New System.Windows.Forms.Button()
        Me.BtnUpdateResult = New System.Windows.Forms.Button()
        Me.BtnAnyDesk = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.PnlTSN = New System.Windows.Forms.Panel()
        Me.LbEqual = New System.Windows.Forms.Label()
        Me.LbTicket = New System.Windows.Forms.Label()
        Me.LbX = New System.Windows.Forms.Label()
        Me.Lb200 = New System.Windows.Forms.Label()
        Me.LbTSNLabel = New System.Windows.Forms.Label()
        Me.TbTsnResult = New System.Windows.Forms.TextBox()
        Me.TbTSN = New System.Windows.Forms.TextBox()
        Me.BtnLogoDownload = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Btn8PM = New System.Windows.Forms.Button()
        Me.Btn6PM = New System.Windows.Forms.Button()
        Me.Btn1PM = New System.Windows.Forms.Button()
        Me.LbCurrentDate = New System.Windows.Forms.Label()
        Me.LbCurrentDraw = New System.Windows.Forms.Label()
        Me.LbWinRs = New System.Windows.Forms.Label()
        Me.LbWinLabel = New System.Windows.Forms.Label()
        Me.BtnLP = New System.Windows.Forms.Button()
        Me.TbLP = New System.Windows.Forms.TextBox()
        Me.Lbresulttm = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BtnDebug = New System.Windows.Forms.Button()
        Me.PnlGamesList = New System.Windows.Forms.Panel()
        Me.BtnStart_Dice = New System.Windows.Forms.Button()
        Me.BtnStart_Pick3 = New System.Windows.Forms.Button()
        Me.BtnStart_120Digits = New System.Windows.Forms.Button()
        Me.BtnStart_120Cards = New System.Windows.Forms.Button()
        Me.BtnStart_2Digit = New System.Windows.Forms.Button()
        Me.PnlResultPanelContainer = New System.Windows.Forms.Panel()
        Me.LvPrizeDetails = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TxtDgvSeries10Search = New System.Windows.Forms.TextBox()
        Me.TxtDgvSeries5Search = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PnlSeries5 = New System.Windows.Forms.Panel()
        Me.DgvSeries5 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PnlSeries10_1 = New System.Windows.Forms.Panel()
        Me.DgvSeries10_1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PnlSeries10_2 = New System.Windows.Forms.Panel()
        Me.DgvSeries10_2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.PbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlTSN.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PnlGamesList.SuspendLayout()
        Me.PnlResultPanelContainer.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PnlSeries5.SuspendLayout()
        CType(Me.DgvSeries5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSeries10_1.SuspendLayout()
        CType(Me.DgvSeries10_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSeries10_2.SuspendLayout()
        CType(Me.DgvSeries10_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'lbNoAnimation
        '
        Me.lbNoAnimation.AutoSize = True
        Me.lbNoAnimation.BackColor = System.Drawing.Color.Transparent
        Me.lbNoAnimation.Location = New System.Drawing.Point(12, 9)
        Me.lbNoAnimation.Name = "lbNoAnimation"
        Me.lbNoAnimation.Size = New System.Drawing.Size(70, 13)
        Me.lbNoAnimation.TabIndex = 1
        Me.lbNoAnimation.Text = "No Animation"
        '
        'CkbNoAnimation
        '
        Me.CkbNoAnimation.AutoSize = True
        Me.CkbNoAnimation.Location = New System.Drawing.Point(93, 12)
        Me.CkbNoAnimation.Name = "CkbNoAnimation"
        Me.CkbNoAnimation.Size = New System.Drawing.Size(15, 14)
        Me.CkbNoAnimation.TabIndex = 2
        Me.CkbNoAnimation.UseVisualStyleBackColor = True
        '
        'LbPhone
        '
        Me.LbPhone.AutoSize = True
        Me.LbPhone.BackColor = System.Drawing.Color.Transparent
        Me.LbPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbPhone.Location = New System.Drawing.Point(12, 37)
        Me.LbPhone.Name = "LbPhone"
        Me.LbPhone.Size = New System.Drawing.Size(115, 24)
        Me.LbPhone.TabIndex = 3
        Me.LbPhone.Text = "90000 00000"
        '
        'LbTimeLeftLabel
        '
        Me.LbTimeLeftLabel.AutoSize = True
        Me.LbTimeLeftLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbTimeLeftLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbTimeLeftLabel.Location = New System.Drawing.Point(3, 58)
        Me.LbTimeLeftLabel.Name = "LbTimeLeftLabel"
        Me.LbTimeLeftLabel.Size = New System.Drawing.Size(136, 29)
        Me.LbTimeLeftLabel.TabIndex = 4
        Me.LbTimeLeftLabel.Text = "Time Left:"
        '
        'LbTimeLeft
        '
        Me.LbTimeLeft.AutoSize = True
        Me.LbTimeLeft.BackColor = System.Drawing.Color.Transparent
        Me.LbTimeLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbTimeLeft.Location = New System.Drawing.Point(125, 46)
        Me.LbTimeLeft.Name = "LbTimeLeft"
        Me.LbTimeLeft.Size = New System.Drawing.Size(213, 54)
        Me.LbTimeLeft.TabIndex = 5
        Me.LbTimeLeft.Text = "01:03:03"
        '
        'LbTime
        '
        Me.LbTime.AutoSize = True
        Me.LbTime.BackColor = System.Drawing.Color.Transparent
        Me.LbTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.07143!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbTime.Location = New System.Drawing.Point(621, 60)
        Me.LbTime.Name = "LbTime"
        Me.LbTime.Size = New System.Drawing.Size(157, 30)
        Me.LbTime.TabIndex = 6
        Me.LbTime.Text = "01:03:03 AM"
        '
        'LbDrawTimeLabel
        '
        Me.LbDrawTimeLabel.AutoSize = True
        Me.LbDrawTimeLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbDrawTimeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbDrawTimeLabel.Location = New System.Drawing.Point(785, 66)
        Me.LbDrawTimeLabel.Name = "LbDrawTimeLabel"
        Me.LbDrawTimeLabel.Size = New System.Drawing.Size(92, 24)
        Me.LbDrawTimeLabel.TabIndex = 7
        Me.LbDrawTimeLabel.Text = "Dr. Time :"
        '
        'LbAgentIdLabel
        '
        Me.LbAgentIdLabel.AutoSize = True
        Me.LbAgentIdLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbAgentIdLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAgentIdLabel.Location = New System.Drawing.Point(785, 9)
        Me.LbAgentIdLabel.Name = "LbAgentIdLabel"
        Me.LbAgentIdLabel.Size = New System.Drawing.Size(108, 24)
        Me.LbAgentIdLabel.TabIndex = 8
        Me.LbAgentIdLabel.Text = "AGENT ID :"
        '
        'LbAgentId
        '
        Me.LbAgentId.AutoSize = True
        Me.LbAgentId.BackColor = System.Drawing.Color.Transparent
        Me.LbAgentId.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAgentId.Location = New System.Drawing.Point(882, 9)
        Me.LbAgentId.Name = "LbAgentId"
        Me.LbAgentId.Size = New System.Drawing.Size(70, 24)
        Me.LbAgentId.TabIndex = 9
        Me.LbAgentId.Text = "100000"
        '
        'LbAgentName
        '
        Me.LbAgentName.AutoSize = True
        Me.LbAgentName.BackColor = System.Drawing.Color.Transparent
        Me.LbAgentName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAgentName.Location = New System.Drawing.Point(785, 29)
        Me.LbAgentName.Name = "LbAgentName"
        Me.LbAgentName.Size = New System.Drawing.Size(91, 24)
        Me.LbAgentName.TabIndex = 10
        Me.LbAgentName.Text = "ABCD123"
        '
        'CbDrawTime
        '
        Me.CbDrawTime.BackColor = System.Drawing.Color.MediumSlateBlue
        Me.CbDrawTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbDrawTime.Enabled = False
        Me.CbDrawTime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CbDrawTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbDrawTime.ForeColor = System.Drawing.Color.White
        Me.CbDrawTime.FormattingEnabled = True
        Me.CbDrawTime.IntegralHeight = False
        Me.CbDrawTime.ItemHeight = 29
        Me.CbDrawTime.Location = New System.Drawing.Point(873, 59)
        Me.CbDrawTime.Name = "CbDrawTime"
        Me.CbDrawTime.Size = New System.Drawing.Size(146, 37)
        Me.CbDrawTime.TabIndex = 11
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
        Me.LbTicket.Size = New System.Drawing.Size(62, 19)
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
        Me.Lb200.Text = "6.00"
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
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Btn8PM)
        Me.Panel1.Controls.Add(Me.Btn6PM)
        Me.Panel1.Controls.Add(Me.Btn1PM)
        Me.Panel1.Controls.Add(Me.LbCurrentDate)
        Me.Panel1.Controls.Add(Me.LbCurrentDraw)
        Me.Panel1.Controls.Add(Me.LbWinRs)
        Me.Panel1.Controls.Add(Me.LbWinLabel)
        Me.Panel1.Location = New System.Drawing.Point(1, 136)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1025, 26)
        Me.Panel1.TabIndex = 23
        '
        'Btn8PM
        '
        Me.Btn8PM.FlatAppearance.BorderSize = 0
        Me.Btn8PM.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn8PM.Image = CType(resources.GetObject("Btn8PM.Image"), System.Drawing.Image)
        Me.Btn8PM.Location = New System.Drawing.Point(385, 1)
        Me.Btn8PM.Name = "Btn8PM"
        Me.Btn8PM.Size = New System.Drawing.Size(73, 23)
        Me.Btn8PM.TabIndex = 293
        Me.Btn8PM.UseVisualStyleBackColor = True
        '
        'Btn6PM
        '
        Me.Btn6PM.FlatAppearance.BorderSize = 0
        Me.Btn6PM.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn6PM.Image = CType(resources.GetObject("Btn6PM.Image"), System.Drawing.Image)
        Me.Btn6PM.Location = New System.Drawing.Point(295, 1)
        Me.Btn6PM.Name = "Btn6PM"
        Me.Btn6PM.Size = New System.Drawing.Size(73, 23)
        Me.Btn6PM.TabIndex = 292
        Me.Btn6PM.UseVisualStyleBackColor = True
        '
        'Btn1PM
        '
        Me.Btn1PM.FlatAppearance.BorderSize = 0
        Me.Btn1PM.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn1PM.Image = CType(resources.GetObject("Btn1PM.Image"), System.Drawing.Image)
        Me.Btn1PM.Location = New System.Drawing.Point(205, 1)
        Me.Btn1PM.Name = "Btn1PM"
        Me.Btn1PM.Size = New System.Drawing.Size(73, 23)
        Me.Btn1PM.TabIndex = 291
        Me.Btn1PM.UseVisualStyleBackColor = True
        '
        'LbCurrentDate
        '
        Me.LbCurrentDate.BackColor = System.Drawing.Color.Transparent
        Me.LbCurrentDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.07143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbCurrentDate.Location = New System.Drawing.Point(797, -2)
        Me.LbCurrentDate.Name = "LbCurrentDate"
        Me.LbCurrentDate.Size = New System.Drawing.Size(222, 28)
        Me.LbCurrentDate.TabIndex = 290
        Me.LbCurrentDate.Text = "2025/11/21"
        Me.LbCurrentDate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbCurrentDraw
        '
        Me.LbCurrentDraw.AutoSize = True
        Me.LbCurrentDraw.BackColor = System.Drawing.Color.Transparent
        Me.LbCurrentDraw.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbCurrentDraw.Location = New System.Drawing.Point(3, 3)
        Me.LbCurrentDraw.Name = "LbCurrentDraw"
        Me.LbCurrentDraw.Size = New System.Drawing.Size(115, 20)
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
        Me.LbWinRs.Size = New System.Drawing.Size(98, 24)
        Me.LbWinRs.TabIndex = 14
        Me.LbWinRs.Text = "RS 10000"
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
        Me.BtnLP.Visible = False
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
        Me.TbLP.Visible = False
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
        Me.Lbresulttm.Text = "www.lottery.example"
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
        'PnlGamesList
        '
        Me.PnlGamesList.BackColor = System.Drawing.Color.Transparent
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
        'PnlResultPanelContainer
        '
        Me.PnlResultPanelContainer.AutoScroll = True
        Me.PnlResultPanelContainer.BackColor = System.Drawing.Color.Tomato
        Me.PnlResultPanelContainer.Controls.Add(Me.LvPrizeDetails)
        Me.PnlResultPanelContainer.Location = New System.Drawing.Point(743, 190)
        Me.PnlResultPanelContainer.Name = "PnlResultPanelContainer"
        Me.PnlResultPanelContainer.Size = New System.Drawing.Size(276, 505)
        Me.PnlResultPanelContainer.TabIndex = 16
        '
        'LvPrizeDetails
        '
        Me.LvPrizeDetails.BackColor = System.Drawing.Color.Tomato
        Me.LvPrizeDetails.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LvPrizeDetails.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.LvPrizeDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LvPrizeDetails.ForeColor = System.Drawing.Color.White
        Me.LvPrizeDetails.GridLines = True
        Me.LvPrizeDetails.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.LvPrizeDetails.HideSelection = False
        Me.LvPrizeDetails.Location = New System.Drawing.Point(2, 2)
        Me.LvPrizeDetails.Name = "LvPrizeDetails"
        Me.LvPrizeDetails.Size = New System.Drawing.Size(272, 176)
        Me.LvPrizeDetails.TabIndex = 0
        Me.LvPrizeDetails.UseCompatibleStateImageBehavior = False
        Me.LvPrizeDetails.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Rank"
        Me.ColumnHeader1.Width = 120
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Prize Amount"
        Me.ColumnHeader2.Width = 150
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.TxtDgvSeries10Search)
        Me.Panel2.Controls.Add(Me.TxtDgvSeries5Search)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Location = New System.Drawing.Point(1, 162)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1022, 26)
        Me.Panel2.TabIndex = 283
        '
        'TxtDgvSeries10Search
        '
        Me.TxtDgvSeries10Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDgvSeries10Search.Location = New System.Drawing.Point(348, 1)
        Me.TxtDgvSeries10Search.Multiline = True
        Me.TxtDgvSeries10Search.Name = "TxtDgvSeries10Search"
        Me.TxtDgvSeries10Search.Size = New System.Drawing.Size(130, 24)
        Me.TxtDgvSeries10Search.TabIndex = 15
        '
        'TxtDgvSeries5Search
        '
        Me.TxtDgvSeries5Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDgvSeries5Search.Location = New System.Drawing.Point(110, 1)
        Me.TxtDgvSeries5Search.Multiline = True
        Me.TxtDgvSeries5Search.Name = "TxtDgvSeries5Search"
        Me.TxtDgvSeries5Search.Size = New System.Drawing.Size(130, 24)
        Me.TxtDgvSeries5Search.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Gold
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(249, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 24)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "10 Series"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(662, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(185, 24)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Dear Jackpot Lottery"
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Gold
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(11, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 24)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "5 Series"
        '
        'PnlSeries5
        '
        Me.PnlSeries5.AutoScroll = True
        Me.PnlSeries5.BackColor = System.Drawing.SystemColors.Control
        Me.PnlSeries5.Controls.Add(Me.DgvSeries5)
        Me.PnlSeries5.Location = New System.Drawing.Point(8, 194)
        Me.PnlSeries5.Name = "PnlSeries5"
        Me.PnlSeries5.Size = New System.Drawing.Size(234, 507)
        Me.PnlSeries5.TabIndex = 287
        '
        'DgvSeries5
        '
        Me.DgvSeries5.AllowUserToAddRows = False
        Me.DgvSeries5.AllowUserToDeleteRows = False
        Me.DgvSeries5.AllowUserToResizeColumns = False
        Me.DgvSeries5.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvSeries5.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DgvSeries5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvSeries5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn11, Me.Column1})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Times New Roman", 16.07143!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvSeries5.DefaultCellStyle = DataGridViewCellStyle2
        Me.DgvSeries5.Location = New System.Drawing.Point(3, 3)
        Me.DgvSeries5.MultiSelect = False
        Me.DgvSeries5.Name = "DgvSeries5"
        Me.DgvSeries5.ReadOnly = True
        Me.DgvSeries5.RowHeadersVisible = False
        Me.DgvSeries5.RowTemplate.Height = 32
        Me.DgvSeries5.Size = New System.Drawing.Size(228, 498)
        Me.DgvSeries5.TabIndex = 29
        Me.DgvSeries5.Tag = "5"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn8.FillWeight = 98.47717!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn8.Width = 65
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn11.FillWeight = 101.5229!
        Me.DataGridViewTextBoxColumn11.HeaderText = "Number"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn11.Width = 90
        '
        'Column1
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.GrayText
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI Symbol", 14.14286!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Lime
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.GrayText
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Lime
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column1.HeaderText = "Buy"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 40
        '
        'PnlSeries10_1
        '
        Me.PnlSeries10_1.AutoScroll = True
        Me.PnlSeries10_1.BackColor = System.Drawing.SystemColors.Control
        Me.PnlSeries10_1.Controls.Add(Me.DgvSeries10_1)
        Me.PnlSeries10_1.Location = New System.Drawing.Point(248, 194)
        Me.PnlSeries10_1.Name = "PnlSeries10_1"
        Me.PnlSeries10_1.Size = New System.Drawing.Size(234, 507)
        Me.PnlSeries10_1.TabIndex = 288
        '
        'DgvSeries10_1
        '
        Me.DgvSeries10_1.AllowUserToAddRows = False
        Me.DgvSeries10_1.AllowUserToDeleteRows = False
        Me.DgvSeries10_1.AllowUserToResizeColumns = False
        Me.DgvSeries10_1.AllowUserToResizeRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvSeries10_1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DgvSeries10_1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvSeries10_1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Column2})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Times New Roman", 16.07143!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvSeries10_1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DgvSeries10_1.Location = New System.Drawing.Point(3, 3)
        Me.DgvSeries10_1.MultiSelect = False
        Me.DgvSeries10_1.Name = "DgvSeries10_1"
        Me.DgvSeries10_1.ReadOnly = True
        Me.DgvSeries10_1.RowHeadersVisible = False
        Me.DgvSeries10_1.RowTemplate.Height = 32
        Me.DgvSeries10_1.Size = New System.Drawing.Size(228, 498)
        Me.DgvSeries10_1.TabIndex = 29
        Me.DgvSeries10_1.Tag = "10"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn1.FillWeight = 98.47717!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.Width = 65
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn2.FillWeight = 101.5229!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Number"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.Width = 90
        '
        'Column2
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.GrayText
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI Symbol", 14.14286!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Lime
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.GrayText
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Lime
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column2.HeaderText = "Buy"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 40
        '
        'PnlSeries10_2
        '
        Me.PnlSeries10_2.AutoScroll = True
        Me.PnlSeries10_2.BackColor = System.Drawing.SystemColors.Control
        Me.PnlSeries10_2.Controls.Add(Me.DgvSeries10_2)
        Me.PnlSeries10_2.Location = New System.Drawing.Point(493, 194)
        Me.PnlSeries10_2.Name = "PnlSeries10_2"
        Me.PnlSeries10_2.Size = New System.Drawing.Size(234, 507)
        Me.PnlSeries10_2.TabIndex = 289
        '
        'DgvSeries10_2
        '
        Me.DgvSeries10_2.AllowUserToAddRows = False
        Me.DgvSeries10_2.AllowUserToDeleteRows = False
        Me.DgvSeries10_2.AllowUserToResizeColumns = False
        Me.DgvSeries10_2.AllowUserToResizeRows = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvSeries10_2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DgvSeries10_2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvSeries10_2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 16.07143!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvSeries10_2.DefaultCellStyle = DataGridViewCellStyle8
        Me.DgvSeries10_2.Location = New System.Drawing.Point(3, 3)
        Me.DgvSeries10_2.MultiSelect = False
        Me.DgvSeries10_2.Name = "DgvSeries10_2"
        Me.DgvSeries10_2.ReadOnly = True
        Me.DgvSeries10_2.RowHeadersVisible = False
        Me.DgvSeries10_2.RowTemplate.Height = 32
        Me.DgvSeries10_2.Size = New System.Drawing.Size(228, 498)
        Me.DgvSeries10_2.TabIndex = 29
        Me.DgvSeries10_2.Tag = "10"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn3.FillWeight = 98.47717!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.Width = 65
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn4.FillWeight = 101.5229!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Number"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.Width = 90
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.GrayText
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI Symbol", 14.14286!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Lime
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.GrayText
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Lime
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn5.HeaderText = "Buy"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 40
        '
        'FrmGame_DJL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.PnlSeries10_2)
        Me.Controls.Add(Me.PnlSeries10_1)
        Me.Controls.Add(Me.PnlSeries5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PnlGamesList)
        Me.Controls.Add(Me.Lbresulttm)
        Me.Controls.Add(Me.TbLP)
        Me.Controls.Add(Me.BtnLP)
        Me.Controls.Add(Me.PnlResultPanelContainer)
        Me.Controls.Add(Me.Panel1)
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
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FrmGame_DJL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmGame"
        CType(Me.PbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlTSN.ResumeLayout(False)
        Me.PnlTSN.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PnlGamesList.ResumeLayout(False)
        Me.PnlResultPanelContainer.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.PnlSeries5.ResumeLayout(False)
        CType(Me.DgvSeries5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSeries10_1.ResumeLayout(False)
        CType(Me.DgvSeries10_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSeries10_2.ResumeLayout(False)
        CType(Me.DgvSeries10_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PbLogo As PictureBox
    Friend WithEvents lbNoAnimation As Label
    Friend WithEvents CkbNoAnimation As CheckBox
    Friend WithEvents LbPhone As Label
    Friend WithEvents LbTimeLeftLabel As Label
    Friend WithEvents LbTimeLeft As Label
    Friend WithEvents LbTime As Label
    Friend WithEvents LbDrawTimeLabel As Label
    Friend WithEvents LbAgentIdLabel As Label
    Friend WithEvents LbAgentId As Label
    Friend WithEvents LbAgentName As Label
    Friend WithEvents BtnBetDetails As Button
    Friend WithEvents BtnClear As Button
    Friend WithEvents BtnPrint As Button
    Friend WithEvents BtnResult As Button
    Friend WithEvents BtnReport As Button
    Friend WithEvents BtnUpdateResult As Button
    Friend WithEvents BtnAnyDesk As Button
    Friend WithEvents BtnExit As Button
    Friend WithEvents PnlTSN As Panel
    Friend WithEvents LbEqual As Label
    Friend WithEvents LbTicket As Label
    Friend WithEvents LbX As Label
    Friend WithEvents Lb200 As Label
    Friend WithEvents LbTSNLabel As Label
    Friend WithEvents TbTsnResult As TextBox
    Friend WithEvents TbTSN As TextBox
    Friend WithEvents BtnLogoDownload As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LbCurrentDraw As Label
    Friend WithEvents LbWinRs As Label
    Friend WithEvents LbWinLabel As Label
    Friend WithEvents BtnLP As Button
    Friend WithEvents TbLP As TextBox
    Friend WithEvents Lbresulttm As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents BtnDebug As Button
    Private WithEvents CbDrawTime As ComboBox
    Friend WithEvents PnlGamesList As Panel
    Friend WithEvents BtnStart_120Cards As Button
    Friend WithEvents BtnStart_2Digit As Button
    Friend WithEvents BtnStart_120Digits As Button
    Friend WithEvents BtnStart_Pick3 As Button
    Friend WithEvents BtnStart_Dice As Button
    Friend WithEvents PnlResultPanelContainer As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label4 As Label
    Private WithEvents Label5 As Label
    Friend WithEvents PnlSeries5 As Panel
    Friend WithEvents DgvSeries5 As DataGridView
    Private WithEvents Label1 As Label
    Friend WithEvents PnlSeries10_1 As Panel
    Friend WithEvents DgvSeries10_1 As DataGridView
    Friend WithEvents PnlSeries10_2 As Panel
    Friend WithEvents DgvSeries10_2 As DataGridView
    Friend WithEvents LvPrizeDetails As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents LbCurrentDate As Label
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Btn1PM As Button
    Friend WithEvents Btn8PM As Button
    Friend WithEvents Btn6PM As Button
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents TxtDgvSeries10Search As TextBox
    Friend WithEvents TxtDgvSeries5Search As TextBox
End Class
