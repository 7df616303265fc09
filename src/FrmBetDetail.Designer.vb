<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBetDetail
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBetDetail))
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DgvBetDetail = New System.Windows.Forms.DataGridView()
        Me.Time = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Barcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Point = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Win = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Print = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Claim = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Cancel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.IsClaimed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CbDate = New System.Windows.Forms.ComboBox()
        Me.BtnView = New System.Windows.Forms.Button()
        Me.LbMsg = New System.Windows.Forms.Label()
        Me.BtnRePrint = New System.Windows.Forms.Button()
        Me.BtnTktCancel = New System.Windows.Forms.Button()
        Me.BtnTktClaim = New System.Windows.Forms.Button()
        Me.BtnRefreshFromServer = New System.Windows.Forms.Button()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.CbBetTypes = New System.Windows.Forms.ComboBox()
        Me.CbGame = New System.Windows.Forms.ComboBox()
        Me.DtpDate = New System.Windows.Forms.DateTimePicker()
        Me.DgvBetDetail_DJL = New System.Windows.Forms.DataGridView()
        Me.DataGridViewSlColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CbDJLDrawTimes = New System.Windows.Forms.ComboBox()
        Me.LbDJLTotal = New System.Windows.Forms.Label()
        CType(Me.DgvBetDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgvBetDetail_DJL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DgvBetDetail
        '
        Me.DgvBetDetail.AllowUserToAddRows = False
        Me.DgvBetDetail.AllowUserToDeleteRows = False
        Me.DgvBetDetail.AllowUserToResizeColumns = False
        Me.DgvBetDetail.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvBetDetail.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DgvBetDetail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvBetDetail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Time, Me.Barcode, Me.Point, Me.Win, Me.Print, Me.Claim, Me.Cancel, Me.IsClaimed})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvBetDetail.DefaultCellStyle = DataGridViewCellStyle2
        Me.DgvBetDetail.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.DgvBetDetail.Location = New System.Drawing.Point(2, 42)
        Me.DgvBetDetail.MultiSelect = False
        Me.DgvBetDetail.Name = "DgvBetDetail"
        Me.DgvBetDetail.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvBetDetail.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DgvBetDetail.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DgvBetDetail.RowsDefaultCellStyle = DataGridViewCellStyle4
        ' Taller than the default 22 px, so the 12 pt row text fits whole: Mono draws no text whose line would be clipped.
        Me.DgvBetDetail.RowTemplate.Height = 26
        Me.DgvBetDetail.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgvBetDetail.Size = New System.Drawing.Size(863, 498)
        Me.DgvBetDetail.TabIndex = 0
        '
        'Time
        '
        Me.Time.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time.DefaultCellStyle = DataGridViewCellStyle5
        Me.Time.HeaderText = "Time"
        Me.Time.Name = "Time"
        Me.Time.ReadOnly = True
        Me.Time.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Barcode
        '
        Me.Barcode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barcode.DefaultCellStyle = DataGridViewCellStyle6
        Me.Barcode.HeaderText = "Barcode"
        Me.Barcode.Name = "Barcode"
        Me.Barcode.ReadOnly = True
        '
        'Point
        '
        Me.Point.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Point.DefaultCellStyle = DataGridViewCellStyle7
        Me.Point.HeaderText = "Point"
        Me.Point.Name = "Point"
        Me.Point.ReadOnly = True
        '
        'Win
        '
        Me.Win.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Win.DefaultCellStyle = DataGridViewCellStyle8
        Me.Win.HeaderText = "Win"
        Me.Win.Name = "Win"
        Me.Win.ReadOnly = True
        '
        'Print
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Green
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Print.DefaultCellStyle = DataGridViewCellStyle9
        Me.Print.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Print.HeaderText = "Print"
        Me.Print.Name = "Print"
        Me.Print.ReadOnly = True
        Me.Print.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Print.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Print.Text = "Print"
        Me.Print.UseColumnTextForButtonValue = True
        '
        'Claim
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Blue
        Me.Claim.DefaultCellStyle = DataGridViewCellStyle10
        Me.Claim.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Claim.HeaderText = "Claim"
        Me.Claim.Name = "Claim"
        Me.Claim.ReadOnly = True
        Me.Claim.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Claim.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Claim.Text = "Claim"
        Me.Claim.UseColumnTextForButtonValue = True
        '
        'Cancel
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Cancel.DefaultCellStyle = DataGridViewCellStyle11
        Me.Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Cancel.HeaderText = "Cancel"
        Me.Cancel.Name = "Cancel"
        Me.Cancel.ReadOnly = True
        Me.Cancel.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Cancel.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseColumnTextForButtonValue = True
        '
        'IsClaimed
        '
        Me.IsClaimed.HeaderText = "Claimed"
        Me.IsClaimed.Name = "IsClaimed"
        Me.IsClaimed.ReadOnly = True
        '
        'CbDate
        '
        Me.CbDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbDate.FormattingEnabled = True
        Me.CbDate.Location = New System.Drawing.Point(163, 156)
        Me.CbDate.Name = "CbDate"
        Me.CbDate.Size = New System.Drawing.Size(134, 32)
        Me.CbDate.TabIndex = 1
        Me.CbDate.Text = "08-May-2022"
        Me.CbDate.Visible = False
        '
        'BtnView
        '
        Me.BtnView.BackColor = System.Drawing.Color.Yellow
        Me.BtnView.FlatAppearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.BtnView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnView.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.ForeColor = System.Drawing.Color.Black
        Me.BtnView.Location = New System.Drawing.Point(358, 253)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(91, 31)
        Me.BtnView.TabIndex = 2
        Me.BtnView.Text = "View"
        Me.BtnView.UseVisualStyleBackColor = False
        Me.BtnView.Visible = False
        '
        'LbMsg
        '
        Me.LbMsg.AutoSize = True
        Me.LbMsg.BackColor = System.Drawing.Color.Transparent
        Me.LbMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbMsg.ForeColor = System.Drawing.Color.Black
        Me.LbMsg.Location = New System.Drawing.Point(455, 14)
        Me.LbMsg.Name = "LbMsg"
        Me.LbMsg.Size = New System.Drawing.Size(65, 16)
        Me.LbMsg.TabIndex = 3
        Me.LbMsg.Text = "Message"
        '
        'BtnRePrint
        '
        Me.BtnRePrint.BackColor = System.Drawing.Color.LimeGreen
        Me.BtnRePrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRePrint.FlatAppearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.BtnRePrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRePrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRePrint.ForeColor = System.Drawing.Color.Black
        Me.BtnRePrint.Location = New System.Drawing.Point(46, 415)
        Me.BtnRePrint.Name = "BtnRePrint"
        Me.BtnRePrint.Size = New System.Drawing.Size(89, 31)
        Me.BtnRePrint.TabIndex = 4
        Me.BtnRePrint.Text = "Reprint"
        Me.BtnRePrint.UseVisualStyleBackColor = False
        Me.BtnRePrint.Visible = False
        '
        'BtnTktCancel
        '
        Me.BtnTktCancel.BackColor = System.Drawing.Color.LimeGreen
        Me.BtnTktCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnTktCancel.FlatAppearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.BtnTktCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTktCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTktCancel.ForeColor = System.Drawing.Color.Black
        Me.BtnTktCancel.Location = New System.Drawing.Point(141, 415)
        Me.BtnTktCancel.Name = "BtnTktCancel"
        Me.BtnTktCancel.Size = New System.Drawing.Size(89, 31)
        Me.BtnTktCancel.TabIndex = 5
        Me.BtnTktCancel.Text = "Cancel"
        Me.BtnTktCancel.UseVisualStyleBackColor = False
        Me.BtnTktCancel.Visible = False
        '
        'BtnTktClaim
        '
        Me.BtnTktClaim.BackColor = System.Drawing.Color.LimeGreen
        Me.BtnTktClaim.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnTktClaim.FlatAppearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.BtnTktClaim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTktClaim.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTktClaim.ForeColor = System.Drawing.Color.Black
        Me.BtnTktClaim.Location = New System.Drawing.Point(236, 415)
        Me.BtnTktClaim.Name = "BtnTktClaim"
        Me.BtnTktClaim.Size = New System.Drawing.Size(89, 31)
        Me.BtnTktClaim.TabIndex = 6
        Me.BtnTktClaim.Text = "Claim"
        Me.BtnTktClaim.UseVisualStyleBackColor = False
        Me.BtnTktClaim.Visible = False
        '
        'BtnRefreshFromServer
        '
        Me.BtnRefreshFromServer.BackColor = System.Drawing.SystemColors.Control
        Me.BtnRefreshFromServer.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRefreshFromServer.FlatAppearance.BorderSize = 0
        Me.BtnRefreshFromServer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnRefreshFromServer.Image = CType(resources.GetObject("BtnRefreshFromServer.Image"), System.Drawing.Image)
        Me.BtnRefreshFromServer.Location = New System.Drawing.Point(2, 546)
        Me.BtnRefreshFromServer.Name = "BtnRefreshFromServer"
        Me.BtnRefreshFromServer.Size = New System.Drawing.Size(155, 29)
        Me.BtnRefreshFromServer.TabIndex = 7
        Me.BtnRefreshFromServer.UseVisualStyleBackColor = False
        Me.BtnRefreshFromServer.Visible = False
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.SystemColors.Control
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnClose.FlatAppearance.BorderSize = 0
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnClose.Image = CType(resources.GetObject("BtnClose.Image"), System.Drawing.Image)
        Me.BtnClose.Location = New System.Drawing.Point(775, 5)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(89, 31)
        Me.BtnClose.TabIndex = 8
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'CbBetTypes
        '
        Me.CbBetTypes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbBetTypes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbBetTypes.FormattingEnabled = True
        Me.CbBetTypes.Location = New System.Drawing.Point(294, 5)
        Me.CbBetTypes.Name = "CbBetTypes"
        Me.CbBetTypes.Size = New System.Drawing.Size(155, 32)
        Me.CbBetTypes.TabIndex = 9
        '
        'CbGame
        '
        Me.CbGame.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbGame.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.CbGame.FormattingEnabled = True
        Me.CbGame.Items.AddRange(New Object() {"Ralnotro", "120Cards", "120Digits", "Pick3", "Dice", "DJL"})
        Me.CbGame.Location = New System.Drawing.Point(1, 5)
        Me.CbGame.Name = "CbGame"
        Me.CbGame.Size = New System.Drawing.Size(134, 32)
        Me.CbGame.TabIndex = 10
        '
        'DtpDate
        '
        Me.DtpDate.CustomFormat = "yyyy-MM-dd"
        Me.DtpDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.DtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpDate.Location = New System.Drawing.Point(141, 5)
        Me.DtpDate.Name = "DtpDate"
        Me.DtpDate.Size = New System.Drawing.Size(147, 29)
        Me.DtpDate.TabIndex = 23
        '
        'DgvBetDetail_DJL
        '
        Me.DgvBetDetail_DJL.AllowUserToAddRows = False
        Me.DgvBetDetail_DJL.AllowUserToDeleteRows = False
        Me.DgvBetDetail_DJL.AllowUserToResizeColumns = False
        Me.DgvBetDetail_DJL.AllowUserToResizeRows = False
        Me.DgvBetDetail_DJL.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvBetDetail_DJL.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DgvBetDetail_DJL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvBetDetail_DJL.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewSlColumn, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvBetDetail_DJL.DefaultCellStyle = DataGridViewCellStyle13
        Me.DgvBetDetail_DJL.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.DgvBetDetail_DJL.Location = New System.Drawing.Point(2, 42)
        Me.DgvBetDetail_DJL.MultiSelect = False
        Me.DgvBetDetail_DJL.Name = "DgvBetDetail_DJL"
        Me.DgvBetDetail_DJL.ReadOnly = True
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvBetDetail_DJL.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DgvBetDetail_DJL.RowHeadersVisible = False
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DgvBetDetail_DJL.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.DgvBetDetail_DJL.RowTemplate.Height = 26
        Me.DgvBetDetail_DJL.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgvBetDetail_DJL.Size = New System.Drawing.Size(863, 498)
        Me.DgvBetDetail_DJL.TabIndex = 24
        Me.DgvBetDetail_DJL.Visible = False
        '
        'DataGridViewSlColumn
        '
        Me.DataGridViewSlColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.DataGridViewSlColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewSlColumn.FillWeight = 28.34722!
        Me.DataGridViewSlColumn.HeaderText = "SL"
        Me.DataGridViewSlColumn.Name = "DataGridViewSlColumn"
        Me.DataGridViewSlColumn.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn1.FillWeight = 229.5945!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Ticket"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn2.FillWeight = 27.33314!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn3.FillWeight = 55.27389!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Series"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn4.FillWeight = 111.7524!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'CbDJLDrawTimes
        '
        Me.CbDJLDrawTimes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbDJLDrawTimes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbDJLDrawTimes.FormattingEnabled = True
        Me.CbDJLDrawTimes.Items.AddRange(New Object() {"All", "01:00 PM", "06:00 PM", "08:00 PM"})
        Me.CbDJLDrawTimes.Location = New System.Drawing.Point(294, 5)
        Me.CbDJLDrawTimes.Name = "CbDJLDrawTimes"
        Me.CbDJLDrawTimes.Size = New System.Drawing.Size(155, 32)
        Me.CbDJLDrawTimes.TabIndex = 25
        Me.CbDJLDrawTimes.Visible = False
        '
        'LbDJLTotal
        '
        Me.LbDJLTotal.AutoSize = True
        Me.LbDJLTotal.BackColor = System.Drawing.Color.Transparent
        Me.LbDJLTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbDJLTotal.ForeColor = System.Drawing.Color.Black
        Me.LbDJLTotal.Location = New System.Drawing.Point(12, 552)
        Me.LbDJLTotal.Name = "LbDJLTotal"
        Me.LbDJLTotal.Size = New System.Drawing.Size(0, 20)
        Me.LbDJLTotal.TabIndex = 26
        Me.LbDJLTotal.Visible = False
        '
        'FrmBetDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGreen
        Me.ClientSize = New System.Drawing.Size(867, 581)
        Me.Controls.Add(Me.LbDJLTotal)
        Me.Controls.Add(Me.CbDJLDrawTimes)
        Me.Controls.Add(Me.DgvBetDetail_DJL)
        Me.Controls.Add(Me.DtpDate)
        Me.Controls.Add(Me.CbGame)
        Me.Controls.Add(Me.CbBetTypes)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.BtnRefreshFromServer)
        Me.Controls.Add(Me.BtnTktClaim)
        Me.Controls.Add(Me.BtnTktCancel)
        Me.Controls.Add(Me.BtnRePrint)
        Me.Controls.Add(Me.LbMsg)
        Me.Controls.Add(Me.BtnView)
        Me.Controls.Add(Me.CbDate)
        Me.Controls.Add(Me.DgvBetDetail)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmBetDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FrmBetDetail"
        CType(Me.DgvBetDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgvBetDetail_DJL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DgvBetDetail As System.Windows.Forms.DataGridView
    Friend WithEvents CbDate As System.Windows.Forms.ComboBox
    Friend WithEvents BtnView As System.Windows.Forms.Button
    Friend WithEvents LbMsg As System.Windows.Forms.Label
    Friend WithEvents BtnTktCancel As System.Windows.Forms.Button
    Friend WithEvents BtnTktClaim As System.Windows.Forms.Button
    Friend WithEvents BtnRefreshFromServer As System.Windows.Forms.Button
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents CbBetTypes As System.Windows.Forms.ComboBox
    Friend WithEvents BtnRePrint As System.Windows.Forms.Button
    Friend WithEvents CbGame As System.Windows.Forms.ComboBox
    Friend WithEvents DtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Point As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Win As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Print As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Claim As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Cancel As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents IsClaimed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DgvBetDetail_DJL As System.Windows.Forms.DataGridView
    Friend WithEvents CbDJLDrawTimes As System.Windows.Forms.ComboBox
    Friend WithEvents LbDJLTotal As System.Windows.Forms.Label
    Friend WithEvents DataGridViewSlColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
