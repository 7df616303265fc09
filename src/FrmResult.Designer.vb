<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmResult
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmResult))
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LbGoResponse = New System.Windows.Forms.Label()
        Me.BtnGo = New System.Windows.Forms.Button()
        Me.CbGameName = New System.Windows.Forms.ComboBox()
        Me.LbGameName = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.DgvResult_120Cards = New System.Windows.Forms.DataGridView()
        Me.DateTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Card = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Result = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bonus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DtpDate = New System.Windows.Forms.DateTimePicker()
        Me.DgvResult_2Digit = New System.Windows.Forms.DataGridView()
        Me.CbGame = New System.Windows.Forms.ComboBox()
        Me.ImgLst1 = New System.Windows.Forms.ImageList(Me.components)
        Me.DgvResult_120Digits = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DgvResult_Pick3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DgvResult_Dice = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.double_result = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DgvResult_120Cards, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgvResult_2Digit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgvResult_120Digits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgvResult_Pick3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgvResult_Dice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LbGoResponse
        '
        Me.LbGoResponse.AutoSize = True
        Me.LbGoResponse.BackColor = System.Drawing.Color.Transparent
        Me.LbGoResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbGoResponse.Location = New System.Drawing.Point(13, 569)
        Me.LbGoResponse.Name = "LbGoResponse"
        Me.LbGoResponse.Size = New System.Drawing.Size(92, 16)
        Me.LbGoResponse.TabIndex = 6
        Me.LbGoResponse.Text = "Go Response"
        '
        'BtnGo
        '
        Me.BtnGo.BackColor = System.Drawing.Color.Yellow
        Me.BtnGo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.BtnGo.ForeColor = System.Drawing.Color.Black
        Me.BtnGo.Location = New System.Drawing.Point(350, 6)
        Me.BtnGo.Name = "BtnGo"
        Me.BtnGo.Size = New System.Drawing.Size(75, 34)
        Me.BtnGo.TabIndex = 5
        Me.BtnGo.Text = "Show"
        Me.BtnGo.UseVisualStyleBackColor = False
        '
        'CbGameName
        '
        Me.CbGameName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbGameName.FormattingEnabled = True
        Me.CbGameName.Location = New System.Drawing.Point(621, 560)
        Me.CbGameName.Name = "CbGameName"
        Me.CbGameName.Size = New System.Drawing.Size(134, 32)
        Me.CbGameName.TabIndex = 4
        Me.CbGameName.Visible = False
        '
        'LbGameName
        '
        Me.LbGameName.AutoSize = True
        Me.LbGameName.BackColor = System.Drawing.Color.Transparent
        Me.LbGameName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbGameName.Location = New System.Drawing.Point(491, 566)
        Me.LbGameName.Name = "LbGameName"
        Me.LbGameName.Size = New System.Drawing.Size(117, 24)
        Me.LbGameName.TabIndex = 8
        Me.LbGameName.Text = "Game Name"
        Me.LbGameName.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(156, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 24)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Date"
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.Red
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.92857!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClose.ForeColor = System.Drawing.Color.White
        Me.BtnClose.Location = New System.Drawing.Point(770, 559)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(75, 34)
        Me.BtnClose.TabIndex = 11
        Me.BtnClose.Text = "Close"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'DgvResult_120Cards
        '
        Me.DgvResult_120Cards.AllowUserToAddRows = False
        Me.DgvResult_120Cards.AllowUserToDeleteRows = False
        Me.DgvResult_120Cards.AllowUserToResizeColumns = False
        Me.DgvResult_120Cards.AllowUserToResizeRows = False
        Me.DgvResult_120Cards.BackgroundColor = System.Drawing.Color.LightGreen
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvResult_120Cards.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DgvResult_120Cards.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvResult_120Cards.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateTime, Me.Card, Me.Result, Me.Bonus})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvResult_120Cards.DefaultCellStyle = DataGridViewCellStyle9
        Me.DgvResult_120Cards.Location = New System.Drawing.Point(16, 44)
        Me.DgvResult_120Cards.Name = "DgvResult_120Cards"
        Me.DgvResult_120Cards.ReadOnly = True
        Me.DgvResult_120Cards.RowHeadersVisible = False
        Me.DgvResult_120Cards.Size = New System.Drawing.Size(829, 508)
        Me.DgvResult_120Cards.TabIndex = 12
        Me.DgvResult_120Cards.Visible = False
        '
        'DateTime
        '
        Me.DateTime.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DateTime.HeaderText = "Time"
        Me.DateTime.Name = "DateTime"
        Me.DateTime.ReadOnly = True
        '
        'Card
        '
        Me.Card.HeaderText = "Card"
        Me.Card.Name = "Card"
        Me.Card.ReadOnly = True
        Me.Card.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Card.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Result
        '
        Me.Result.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Result.HeaderText = "Result"
        Me.Result.Name = "Result"
        Me.Result.ReadOnly = True
        '
        'Bonus
        '
        Me.Bonus.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Bonus.HeaderText = "Bonus"
        Me.Bonus.Name = "Bonus"
        Me.Bonus.ReadOnly = True
        '
        'DtpDate
        '
        Me.DtpDate.CustomFormat = "yyyy-MM-dd"
        Me.DtpDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpDate.Location = New System.Drawing.Point(210, 6)
        Me.DtpDate.Name = "DtpDate"
        Me.DtpDate.Size = New System.Drawing.Size(134, 29)
        Me.DtpDate.TabIndex = 23
        '
        'DgvResult_2Digit
        '
        Me.DgvResult_2Digit.AllowUserToAddRows = False
        Me.DgvResult_2Digit.AllowUserToDeleteRows = False
        Me.DgvResult_2Digit.BackgroundColor = System.Drawing.Color.LightGreen
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvResult_2Digit.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DgvResult_2Digit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvResult_2Digit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.double_result})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvResult_2Digit.DefaultCellStyle = DataGridViewCellStyle11
        Me.DgvResult_2Digit.Location = New System.Drawing.Point(16, 44)
        Me.DgvResult_2Digit.Name = "DgvResult_2Digit"
        Me.DgvResult_2Digit.ReadOnly = True
        Me.DgvResult_2Digit.RowHeadersVisible = False
        Me.DgvResult_2Digit.Size = New System.Drawing.Size(829, 508)
        Me.DgvResult_2Digit.TabIndex = 24
        '
        'CbGame
        '
        Me.CbGame.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbGame.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.CbGame.FormattingEnabled = True
        Me.CbGame.Items.AddRange(New Object() {"2Digit", "120Cards", "120Digits", "Pick3", "Dice"})
        Me.CbGame.Location = New System.Drawing.Point(16, 6)
        Me.CbGame.Name = "CbGame"
        Me.CbGame.Size = New System.Drawing.Size(134, 32)
        Me.CbGame.TabIndex = 25
        '
        'ImgLst1
        '
        Me.ImgLst1.ImageStream = CType(resources.GetObject("ImgLst1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgLst1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImgLst1.Images.SetKeyName(0, "Spades.png")
        Me.ImgLst1.Images.SetKeyName(1, "Diamonds.png")
        Me.ImgLst1.Images.SetKeyName(2, "Clubs.png")
        Me.ImgLst1.Images.SetKeyName(3, "Hearts.png")
        '
        'DgvResult_120Digits
        '
        Me.DgvResult_120Digits.AllowUserToAddRows = False
        Me.DgvResult_120Digits.AllowUserToDeleteRows = False
        Me.DgvResult_120Digits.AllowUserToResizeColumns = False
        Me.DgvResult_120Digits.AllowUserToResizeRows = False
        Me.DgvResult_120Digits.BackgroundColor = System.Drawing.Color.LightGreen
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvResult_120Digits.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DgvResult_120Digits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvResult_120Digits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvResult_120Digits.DefaultCellStyle = DataGridViewCellStyle13
        Me.DgvResult_120Digits.Location = New System.Drawing.Point(16, 44)
        Me.DgvResult_120Digits.Name = "DgvResult_120Digits"
        Me.DgvResult_120Digits.ReadOnly = True
        Me.DgvResult_120Digits.RowHeadersVisible = False
        Me.DgvResult_120Digits.Size = New System.Drawing.Size(829, 508)
        Me.DgvResult_120Digits.TabIndex = 26
        Me.DgvResult_120Digits.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "Color"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.HeaderText = "Result"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.HeaderText = "Bonus"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DgvResult_Pick3
        '
        Me.DgvResult_Pick3.AllowUserToAddRows = False
        Me.DgvResult_Pick3.AllowUserToDeleteRows = False
        Me.DgvResult_Pick3.AllowUserToResizeColumns = False
        Me.DgvResult_Pick3.AllowUserToResizeRows = False
        Me.DgvResult_Pick3.BackgroundColor = System.Drawing.Color.LightGreen
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvResult_Pick3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DgvResult_Pick3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvResult_Pick3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvResult_Pick3.DefaultCellStyle = DataGridViewCellStyle15
        Me.DgvResult_Pick3.Location = New System.Drawing.Point(16, 44)
        Me.DgvResult_Pick3.Name = "DgvResult_Pick3"
        Me.DgvResult_Pick3.ReadOnly = True
        Me.DgvResult_Pick3.RowHeadersVisible = False
        Me.DgvResult_Pick3.Size = New System.Drawing.Size(829, 508)
        Me.DgvResult_Pick3.TabIndex = 27
        Me.DgvResult_Pick3.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn9.HeaderText = "Result"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.HeaderText = "Bonus"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DgvResult_Dice
        '
        Me.DgvResult_Dice.AllowUserToAddRows = False
        Me.DgvResult_Dice.AllowUserToDeleteRows = False
        Me.DgvResult_Dice.AllowUserToResizeColumns = False
        Me.DgvResult_Dice.AllowUserToResizeRows = False
        Me.DgvResult_Dice.BackgroundColor = System.Drawing.Color.LightGreen
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvResult_Dice.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DgvResult_Dice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvResult_Dice.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn11})
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvResult_Dice.DefaultCellStyle = DataGridViewCellStyle17
        Me.DgvResult_Dice.Location = New System.Drawing.Point(16, 44)
        Me.DgvResult_Dice.Name = "DgvResult_Dice"
        Me.DgvResult_Dice.ReadOnly = True
        Me.DgvResult_Dice.RowHeadersVisible = False
        Me.DgvResult_Dice.RowTemplate.Height = 32
        Me.DgvResult_Dice.Size = New System.Drawing.Size(829, 508)
        Me.DgvResult_Dice.TabIndex = 28
        Me.DgvResult_Dice.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn11.HeaderText = "Result"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.HeaderText = "Result"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.HeaderText = "Bonus"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'double_result
        '
        Me.double_result.HeaderText = "Double Result"
        Me.double_result.Name = "double_result"
        Me.double_result.ReadOnly = True
        Me.double_result.Width = 250
        '
        'FrmResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(860, 598)
        Me.Controls.Add(Me.DgvResult_Dice)
        Me.Controls.Add(Me.DgvResult_Pick3)
        Me.Controls.Add(Me.DgvResult_120Digits)
        Me.Controls.Add(Me.CbGame)
        Me.Controls.Add(Me.DtpDate)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LbGameName)
        Me.Controls.Add(Me.LbGoResponse)
        Me.Controls.Add(Me.BtnGo)
        Me.Controls.Add(Me.CbGameName)
        Me.Controls.Add(Me.DgvResult_120Cards)
        Me.Controls.Add(Me.DgvResult_2Digit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmResult"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FrmResult"
        CType(Me.DgvResult_120Cards, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgvResult_2Digit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgvResult_120Digits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgvResult_Pick3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgvResult_Dice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LbGoResponse As System.Windows.Forms.Label
    Friend WithEvents BtnGo As System.Windows.Forms.Button
    Friend WithEvents CbGameName As ComboBox
    Friend WithEvents LbGameName As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents BtnClose As Button
    Friend WithEvents DgvResult_120Cards As DataGridView
    Friend WithEvents DtpDate As DateTimePicker
    Friend WithEvents DateTime As DataGridViewTextBoxColumn
    Friend WithEvents Card As DataGridViewImageColumn
    Friend WithEvents Result As DataGridViewTextBoxColumn
    Friend WithEvents Bonus As DataGridViewTextBoxColumn
    Friend WithEvents DgvResult_2Digit As DataGridView
    Friend WithEvents CbGame As ComboBox
    Friend WithEvents ImgLst1 As ImageList
    Friend WithEvents DgvResult_120Digits As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DgvResult_Pick3 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DgvResult_Dice As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents double_result As DataGridViewTextBoxColumn
End Class
