Partial Public Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        '
        'LbFourthResult_33
        '
        Me.LbFourthResult_33.Location = New System.Drawing.Point(144, 535)
        Me.LbFourthResult_33.Name = "LbFourthResult_33"
        Me.LbFourthResult_33.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_33.TabIndex = 328
        Me.LbFourthResult_33.Text = "0"
        Me.LbFourthResult_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_33.Visible = False
        '
        'LbFourthResult_25
        '
        Me.LbFourthResult_25.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_25.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_25.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_25.Location = New System.Drawing.Point(276, 365)
        Me.LbFourthResult_25.Name = "LbFourthResult_25"
        Me.LbFourthResult_25.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_25.TabIndex = 350
        Me.LbFourthResult_25.Text = "0"
        Me.LbFourthResult_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_25.Visible = False
        '
        'LbThirdResult_35
        '
        Me.LbThirdResult_35.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_35.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_35.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_35.Location = New System.Drawing.Point(312, 535)
        Me.LbThirdResult_35.Name = "LbThirdResult_35"
        Me.LbThirdResult_35.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_35.TabIndex = 340
        Me.LbThirdResult_35.Text = "0"
        Me.LbThirdResult_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_35.Visible = False
        '
        'LbFourthResult_28
        '
        Me.LbFourthResult_28.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_28.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_28.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_28.Location = New System.Drawing.Point(144, 451)
        Me.LbFourthResult_28.Name = "LbFourthResult_28"
        Me.LbFourthResult_28.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_28.TabIndex = 330
        Me.LbFourthResult_28.Text = "0"
        Me.LbFourthResult_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_28.Visible = False
        '
        'LbThirdResult_33
        '
        Me.LbThirdResult_33.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_33.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_33.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_33.Location = New System.Drawing.Point(180, 535)
        Me.LbThirdResult_33.Name = "LbThirdResult_33"
        Me.LbThirdResult_33.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_33.TabIndex = 313
        Me.LbThirdResult_33.Text = "0"
        Me.LbThirdResult_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_33.Visible = False
        '
        'LbFourthResult_20
        '
        Me.LbFourthResult_20.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_20.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_20.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_20.Location = New System.Drawing.Point(276, 279)
        Me.LbFourthResult_20.Name = "LbFourthResult_20"
        Me.LbFourthResult_20.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_20.TabIndex = 351
        Me.LbFourthResult_20.Text = "0"
        Me.LbFourthResult_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_20.Visible = False
        '
        'LbFourthResult_34
        '
        Me.LbFourthResult_34.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_34.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_34.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_34.Location = New System.Drawing.Point(210, 535)
        Me.LbFourthResult_34.Name = "LbFourthResult_34"
        Me.LbFourthResult_34.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_34.TabIndex = 359
        Me.LbFourthResult_34.Text = "0"
        Me.LbFourthResult_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_34.Visible = False
        '
        'LbThirdResult_30
        '
        Me.LbThirdResult_30.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_30.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_30.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_30.Location = New System.Drawing.Point(312, 451)
        Me.LbThirdResult_30.Name = "LbThirdResult_30"
        Me.LbThirdResult_30.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_30.TabIndex = 342
        Me.LbThirdResult_30.Text = "0"
        Me.LbThirdResult_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_30.Visible = False
        '
        'LbThirdResult_34
        '
        Me.LbThirdResult_34.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_34.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_34.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_34.Location = New System.Drawing.Point(246, 535)
        Me.LbThirdResult_34.Name = "LbThirdResult_34"
        Me.LbThirdResult_34.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_34.TabIndex = 348
        Me.LbThirdResult_34.Text = "0"
        Me.LbThirdResult_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_34.Visible = False
        '
        'LbFourthResult_23
        '
        Me.LbFourthResult_23.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_23.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_23.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_23.Location = New System.Drawing.Point(144, 365)
        Me.LbFourthResult_23.Name = "LbFourthResult_23"
        Me.LbFourthResult_23.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_23.TabIndex = 329
        Me.LbFourthResult_23.Text = "0"
        Me.LbFourthResult_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_23.Visible = False
        '
        'LbFourthResult_32
        '
        Me.LbFourthResult_32.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_32.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_32.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_32.Location = New System.Drawing.Point(78, 535)
        Me.LbFourthResult_32.Name = "LbFourthResult_32"
        Me.LbFourthResult_32.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_32.TabIndex = 333
        Me.LbFourthResult_32.Text = "0"
        Me.LbFourthResult_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_32.Visible = False
        '
        'LbThirdResult_28
        '
        Me.LbThirdResult_28.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_28.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_28.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_28.Location = New System.Drawing.Point(180, 451)
        Me.LbThirdResult_28.Name = "LbThirdResult_28"
        Me.LbThirdResult_28.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_28.TabIndex = 316
        Me.LbThirdResult_28.Text = "0"
        Me.LbThirdResult_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_28.Visible = False
        '
        'LbThirdResult_32
        '
        Me.LbThirdResult_32.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_32.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_32.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_32.Location = New System.Drawing.Point(114, 535)
        Me.LbThirdResult_32.Name = "LbThirdResult_32"
        Me.LbThirdResult_32.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_32.TabIndex = 321
        Me.LbThirdResult_32.Text = "0"
        Me.LbThirdResult_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_32.Visible = False
        '
        'LbFourthResult_31
        '
        Me.LbFourthResult_31.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_31.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_31.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_31.Location = New System.Drawing.Point(11, 535)
        Me.LbFourthResult_31.Name = "LbFourthResult_31"
        Me.LbFourthResult_31.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_31.TabIndex = 309
        Me.LbFourthResult_31.Text = "0"
        Me.LbFourthResult_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_31.Visible = False
        '
        'LbFourthResult_15
        '
        Me.LbFourthResult_15.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_15.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_15.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_15.Location = New System.Drawing.Point(276, 193)
        Me.LbFourthResult_15.Name = "LbFourthResult_15"
        Me.LbFourthResult_15.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_15.TabIndex = 353
        Me.LbFourthResult_15.Text = "0"
        Me.LbFourthResult_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_15.Visible = False
        '
        'LbThirdResult_31
        '
        Me.LbThirdResult_31.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_31.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_31.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_31.Location = New System.Drawing.Point(47, 535)
        Me.LbThirdResult_31.Name = "LbThirdResult_31"
        Me.LbThirdResult_31.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_31.TabIndex = 303
        Me.LbThirdResult_31.Text = "0"
        Me.LbThirdResult_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_31.Visible = False
        '
        'LbFourthResult_29
        '
        Me.LbFourthResult_29.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_29.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_29.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_29.Location = New System.Drawing.Point(210, 451)
        Me.LbFourthResult_29.Name = "LbFourthResult_29"
        Me.LbFourthResult_29.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_29.TabIndex = 356
        Me.LbFourthResult_29.Text = "0"
        Me.LbFourthResult_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_29.Visible = False
        '
        'LbThirdResult_25
        '
        Me.LbThirdResult_25.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_25.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_25.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_25.Location = New System.Drawing.Point(312, 365)
        Me.LbThirdResult_25.Name = "LbThirdResult_25"
        Me.LbThirdResult_25.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_25.TabIndex = 339
        Me.LbThirdResult_25.Text = "0"
        Me.LbThirdResult_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_25.Visible = False
        '
        'LbThirdResult_29
        '
        Me.LbThirdResult_29.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_29.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_29.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_29.Location = New System.Drawing.Point(246, 451)
        Me.LbThirdResult_29.Name = "LbThirdResult_29"
        Me.LbThirdResult_29.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_29.TabIndex = 346
        Me.LbThirdResult_29.Text = "0"
        Me.LbThirdResult_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_29.Visible = False
        '
        'LbFourthResult_18
        '
        Me.LbFourthResult_18.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_18.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_18.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_18.Location = New System.Drawing.Point(144, 279)
        Me.LbFourthResult_18.Name = "LbFourthResult_18"
        Me.LbFourthResult_18.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_18.TabIndex = 327
        Me.LbFourthResult_18.Text = "0"
        Me.LbFourthResult_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_18.Visible = False
        '
        'LbFourthResult_27
        '
        Me.LbFourthResult_27.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_27.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_27.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_27.Location = New System.Drawing.Point(78, 451)
        Me.LbFourthResult_27.Name = "LbFourthResult_27"
        Me.LbFourthResult_27.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_27.TabIndex = 336
        Me.LbFourthResult_27.Text = "0"
        Me.LbFourthResult_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_27.Visible = False
        '
        'LbThirdResult_23
        '
        Me.LbThirdResult_23.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_23.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_23.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_23.Location = New System.Drawing.Point(180, 365)
        Me.LbThirdResult_23.Name = "LbThirdResult_23"
        Me.LbThirdResult_23.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_23.TabIndex = 317
        Me.LbThirdResult_23.Text = "0"
        Me.LbThirdResult_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_23.Visible = False
        '
        'LbThirdResult_27
        '
        Me.LbThirdResult_27.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_27.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_27.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_27.Location = New System.Drawing.Point(114, 451)
        Me.LbThirdResult_27.Name = "LbThirdResult_27"
        Me.LbThirdResult_27.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_27.TabIndex = 324
        Me.LbThirdResult_27.Text = "0"
        Me.LbThirdResult_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_27.Visible = False
        '
        'LbFourthResult_26
        '
        Me.LbFourthResult_26.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_26.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_26.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_26.Location = New System.Drawing.Point(11, 451)
        Me.LbFourthResult_26.Name = "LbFourthResult_26"
        Me.LbFourthResult_26.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_26.TabIndex = 308
        Me.LbFourthResult_26.Text = "0"
        Me.LbFourthResult_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_26.Visible = False
        '
        'LbFourthResult_10
        '
        Me.LbFourthResult_10.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_10.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_10.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_10.Location = New System.Drawing.Point(276, 105)
        Me.LbFourthResult_10.Name = "LbFourthResult_10"
        Me.LbFourthResult_10.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_10.TabIndex = 354
        Me.LbFourthResult_10.Text = "0"
        Me.LbFourthResult_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_10.Visible = False
        '
        'LbThirdResult_26
        '
        Me.LbThirdResult_26.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_26.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_26.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_26.Location = New System.Drawing.Point(47, 451)
        Me.LbThirdResult_26.Name = "LbThirdResult_26"
        Me.LbThirdResult_26.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_26.TabIndex = 302
        Me.LbThirdResult_26.Text = "0"
        Me.LbThirdResult_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_26.Visible = False
        '
        'LbFourthResult_24
        '
        Me.LbFourthResult_24.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_24.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_24.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_24.Location = New System.Drawing.Point(210, 365)
        Me.LbFourthResult_24.Name = "LbFourthResult_24"
        Me.LbFourthResult_24.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_24.TabIndex = 358
        Me.LbFourthResult_24.Text = "0"
        Me.LbFourthResult_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_24.Visible = False
        '
        'LbThirdResult_20
        '
        Me.LbThirdResult_20.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_20.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_20.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_20.Location = New System.Drawing.Point(312, 279)
        Me.LbThirdResult_20.Name = "LbThirdResult_20"
        Me.LbThirdResult_20.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_20.TabIndex = 338
        Me.LbThirdResult_20.Text = "0"
        Me.LbThirdResult_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_20.Visible = False
        '
        'LbThirdResult_24
        '
        Me.LbThirdResult_24.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_24.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_24.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_24.Location = New System.Drawing.Point(246, 365)
        Me.LbThirdResult_24.Name = "LbThirdResult_24"
        Me.LbThirdResult_24.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_24.TabIndex = 345
        Me.LbThirdResult_24.Text = "0"
        Me.LbThirdResult_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_24.Visible = False
        '
        'LbFourthResult_13
        '
        Me.LbFourthResult_13.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_13.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_13.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_13.Location = New System.Drawing.Point(144, 193)
        Me.LbFourthResult_13.Name = "LbFourthResult_13"
        Me.LbFourthResult_13.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_13.TabIndex = 325
        Me.LbFourthResult_13.Text = "0"
        Me.LbFourthResult_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_13.Visible = False
        '
        'LbFourthResult_22
        '
        Me.LbFourthResult_22.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_22.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_22.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_22.Location = New System.Drawing.Point(78, 365)
        Me.LbFourthResult_22.Name = "LbFourthResult_22"
        Me.LbFourthResult_22.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_22.TabIndex = 334
        Me.LbFourthResult_22.Text = "0"
        Me.LbFourthResult_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_22.Visible = False
        '
        'LbThirdResult_18
        '
        Me.LbThirdResult_18.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_18.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_18.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_18.Location = New System.Drawing.Point(180, 279)
        Me.LbThirdResult_18.Name = "LbThirdResult_18"
        Me.LbThirdResult_18.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_18.TabIndex = 315
        Me.LbThirdResult_18.Text = "0"
        Me.LbThirdResult_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_18.Visible = False
        '
        'LbThirdResult_22
        '
        Me.LbThirdResult_22.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_22.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_22.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_22.Location = New System.Drawing.Point(114, 365)
        Me.LbThirdResult_22.Name = "LbThirdResult_22"
        Me.LbThirdResult_22.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_22.TabIndex = 322
        Me.LbThirdResult_22.Text = "0"
        Me.LbThirdResult_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_22.Visible = False
        '
        'LbFourthResult_21
        '
        Me.LbFourthResult_21.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_21.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_21.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_21.Location = New System.Drawing.Point(11, 365)
        Me.LbFourthResult_21.Name = "LbFourthResult_21"
        Me.LbFourthResult_21.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_21.TabIndex = 311
        Me.LbFourthResult_21.Text = "0"
        Me.LbFourthResult_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_21.Visible = False
        '
        'LbThirdResult_15
        '
        Me.LbThirdResult_15.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_15.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_15.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_15.Location = New System.Drawing.Point(312, 193)
        Me.LbThirdResult_15.Name = "LbThirdResult_15"
        Me.LbThirdResult_15.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_15.TabIndex = 341
        Me.LbThirdResult_15.Text = "0"
        Me.LbThirdResult_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_15.Visible = False
        '
        'LbThirdResult_21
        '
        Me.LbThirdResult_21.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_21.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_21.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_21.Location = New System.Drawing.Point(47, 365)
        Me.LbThirdResult_21.Name = "LbThirdResult_21"
        Me.LbThirdResult_21.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_21.TabIndex = 306
        Me.LbThirdResult_21.Text = "0"
        Me.LbThirdResult_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_21.Visible = False
        '
        'LbFourthResult_19
        '
        Me.LbFourthResult_19.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_19.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_19.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_19.Location = New System.Drawing.Point(210, 279)
        Me.LbFourthResult_19.Name = "LbFourthResult_19"
        Me.LbFourthResult_19.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_19.TabIndex = 360
        Me.LbFourthResult_19.Text = "0"
        Me.LbFourthResult_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_19.Visible = False
        '
        'LbThirdResult_19
        '
        Me.LbThirdResult_19.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_19.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_19.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_19.Location = New System.Drawing.Point(246, 279)
        Me.LbThirdResult_19.Name = "LbThirdResult_19"
        Me.LbThirdResult_19.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_19.TabIndex = 344
        Me.LbThirdResult_19.Text = "0"
        Me.LbThirdResult_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_19.Visible = False
        '
        'LbFourthResult_17
        '
        Me.LbFourthResult_17.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_17.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_17.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_17.Location = New System.Drawing.Point(78, 279)
        Me.LbFourthResult_17.Name = "LbFourthResult_17"
        Me.LbFourthResult_17.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_17.TabIndex = 332
        Me.LbFourthResult_17.Text = "0"
        Me.LbFourthResult_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_17.Visible = False
        '
        'LbThirdResult_13
        '
        Me.LbThirdResult_13.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_13.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_13.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_13.Location = New System.Drawing.Point(180, 193)
        Me.LbThirdResult_13.Name = "LbThirdResult_13"
        Me.LbThirdResult_13.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_13.TabIndex = 318
        Me.LbThirdResult_13.Text = "0"
        Me.LbThirdResult_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_13.Visible = False
        '
        'LbThirdResult_17
        '
        Me.LbThirdResult_17.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_17.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_17.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_17.Location = New System.Drawing.Point(114, 279)
        Me.LbThirdResult_17.Name = "LbThirdResult_17"
        Me.LbThirdResult_17.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_17.TabIndex = 319
        Me.LbThirdResult_17.Text = "0"
        Me.LbThirdResult_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_17.Visible = False
        '
        'LbFourthResult_8
        '
        Me.LbFourthResult_8.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_8.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_8.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_8.Location = New System.Drawing.Point(144, 105)
        Me.LbFourthResult_8.Name = "LbFourthResult_8"
        Me.LbFourthResult_8.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_8.TabIndex = 326
        Me.LbFourthResult_8.Text = "0"
        Me.LbFourthResult_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_8.Visible = False
        '
        'LbFourthResult_16
        '
        Me.LbFourthResult_16.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_16.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_16.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_16.Location = New System.Drawing.Point(11, 279)
        Me.LbFourthResult_16.Name = "LbFourthResult_16"
        Me.LbFourthResult_16.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_16.TabIndex = 312
        Me.LbFourthResult_16.Text = "0"
        Me.LbFourthResult_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_16.Visible = False
        '
        'LbFourthResult_14
        '
        Me.LbFourthResult_14.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_14.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_14.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_14.Location = New System.Drawing.Point(210, 193)
        Me.LbFourthResult_14.Name = "LbFourthResult_14"
        Me.LbFourthResult_14.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_14.TabIndex = 357
        Me.LbFourthResult_14.Text = "0"
        Me.LbFourthResult_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_14.Visible = False
        '
        'LbThirdResult_16
        '
        Me.LbThirdResult_16.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_16.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_16.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_16.Location = New System.Drawing.Point(47, 279)
        Me.LbThirdResult_16.Name = "LbThirdResult_16"
        Me.LbThirdResult_16.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_16.TabIndex = 305
        Me.LbThirdResult_16.Text = "0"
        Me.LbThirdResult_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_16.Visible = False
        '
        'LbThirdResult_10
        '
        Me.LbThirdResult_10.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_10.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_10.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_10.Location = New System.Drawing.Point(312, 105)
        Me.LbThirdResult_10.Name = "LbThirdResult_10"
        Me.LbThirdResult_10.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_10.TabIndex = 337
        Me.LbThirdResult_10.Text = "0"
        Me.LbThirdResult_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_10.Visible = False
        '
        'LbThirdResult_14
        '
        Me.LbThirdResult_14.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_14.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_14.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_14.Location = New System.Drawing.Point(246, 193)
        Me.LbThirdResult_14.Name = "LbThirdResult_14"
        Me.LbThirdResult_14.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_14.TabIndex = 343
        Me.LbThirdResult_14.Text = "0"
        Me.LbThirdResult_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_14.Visible = False
        '
        'LbFourthResult_12
        '
        Me.LbFourthResult_12.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_12.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_12.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_12.Location = New System.Drawing.Point(78, 193)
        Me.LbFourthResult_12.Name = "LbFourthResult_12"
        Me.LbFourthResult_12.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_12.TabIndex = 335
        Me.LbFourthResult_12.Text = "0"
        Me.LbFourthResult_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_12.Visible = False
        '
        'LbThirdResult_8
        '
        Me.LbThirdResult_8.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_8.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_8.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_8.Location = New System.Drawing.Point(180, 105)
        Me.LbThirdResult_8.Name = "LbThirdResult_8"
        Me.LbThirdResult_8.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_8.TabIndex = 314
        Me.LbThirdResult_8.Text = "0"
        Me.LbThirdResult_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_8.Visible = False
        '
        'LbThirdResult_12
        '
        Me.LbThirdResult_12.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_12.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_12.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_12.Location = New System.Drawing.Point(114, 193)
        Me.LbThirdResult_12.Name = "LbThirdResult_12"
        Me.LbThirdResult_12.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_12.TabIndex = 323
        Me.LbThirdResult_12.Text = "0"
        Me.LbThirdResult_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_12.Visible = False
        '
        'LbFourthResult_11
        '
        Me.LbFourthResult_11.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_11.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_11.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_11.Location = New System.Drawing.Point(11, 193)
        Me.LbFourthResult_11.Name = "LbFourthResult_11"
        Me.LbFourthResult_11.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_11.TabIndex = 307
        Me.LbFourthResult_11.Text = "0"
        Me.LbFourthResult_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_11.Visible = False
        '
        'LbFourthResult_9
        '
        Me.LbFourthResult_9.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_9.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_9.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_9.Location = New System.Drawing.Point(210, 105)
        Me.LbFourthResult_9.Name = "LbFourthResult_9"
        Me.LbFourthResult_9.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_9.TabIndex = 355
        Me.LbFourthResult_9.Text = "0"
        Me.LbFourthResult_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_9.Visible = False
        '
        'LbThirdResult_11
        '
        Me.LbThirdResult_11.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_11.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_11.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_11.Location = New System.Drawing.Point(47, 193)
        Me.LbThirdResult_11.Name = "LbThirdResult_11"
        Me.LbThirdResult_11.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_11.TabIndex = 304
        Me.LbThirdResult_11.Text = "0"
        Me.LbThirdResult_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_11.Visible = False
        '
        'LbThirdResult_9
        '
        Me.LbThirdResult_9.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_9.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_9.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_9.Location = New System.Drawing.Point(246, 105)
        Me.LbThirdResult_9.Name = "LbThirdResult_9"
        Me.LbThirdResult_9.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_9.TabIndex = 347
        Me.LbThirdResult_9.Text = "0"
        Me.LbThirdResult_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_9.Visible = False
        '
        'LbFourthResult_7
        '
        Me.LbFourthResult_7.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_7.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_7.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_7.Location = New System.Drawing.Point(78, 105)
        Me.LbFourthResult_7.Name = "LbFourthResult_7"
        Me.LbFourthResult_7.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_7.TabIndex = 331
        Me.LbFourthResult_7.Text = "0"
        Me.LbFourthResult_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_7.Visible = False
        '
        'LbThirdResult_7
        '
        Me.LbThirdResult_7.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_7.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_7.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_7.Location = New System.Drawing.Point(114, 105)
        Me.LbThirdResult_7.Name = "LbThirdResult_7"
        Me.LbThirdResult_7.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_7.TabIndex = 320
        Me.LbThirdResult_7.Text = "0"
        Me.LbThirdResult_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_7.Visible = False
        '
        'LbFourthResult_6
        '
        Me.LbFourthResult_6.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_6.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_6.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_6.Location = New System.Drawing.Point(11, 105)
        Me.LbFourthResult_6.Name = "LbFourthResult_6"
        Me.LbFourthResult_6.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_6.TabIndex = 310
        Me.LbFourthResult_6.Text = "0"
        Me.LbFourthResult_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_6.Visible = False
        '
        'LbThirdResult_6
        '
        Me.LbThirdResult_6.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_6.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_6.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_6.Location = New System.Drawing.Point(47, 105)
        Me.LbThirdResult_6.Name = "LbThirdResult_6"
        Me.LbThirdResult_6.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_6.TabIndex = 301
        Me.LbThirdResult_6.Text = "0"
        Me.LbThirdResult_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_6.Visible = False
        '
        'LbFourthResult_180
        '
        Me.LbFourthResult_180.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_180.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_180.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_180.Location = New System.Drawing.Point(276, 3032)
        Me.LbFourthResult_180.Name = "LbFourthResult_180"
        Me.LbFourthResult_180.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_180.TabIndex = 551
        Me.LbFourthResult_180.Text = "0"
        Me.LbFourthResult_180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_180.Visible = False
        '
        'LbFourthResult_175
        '
        Me.LbFourthResult_175.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_175.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_175.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_175.Location = New System.Drawing.Point(276, 2946)
        Me.LbFourthResult_175.Name = "LbFourthResult_175"
        Me.LbFourthResult_175.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_175.TabIndex = 547
        Me.LbFourthResult_175.Text = "0"
        Me.LbFourthResult_175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_175.Visible = False
        '
        'LbFourthResult_178
        '
        Me.LbFourthResult_178.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_178.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_178.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_178.Location = New System.Drawing.Point(144, 3032)
        Me.LbFourthResult_178.Name = "LbFourthResult_178"
        Me.LbFourthResult_178.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_178.TabIndex = 435
        Me.LbFourthResult_178.Text = "0"
        Me.LbFourthResult_178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_178.Visible = False
        '
        'LbFourthResult_170
        '
        Me.LbFourthResult_170.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_170.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_170.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_170.Location = New System.Drawing.Point(276, 2862)
        Me.LbFourthResult_170.Name = "LbFourthResult_170"
        Me.LbFourthResult_170.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_170.TabIndex = 545
        Me.LbFourthResult_170.Text = "0"
        Me.LbFourthResult_170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_170.Visible = False
        '
        'LbThirdResult_180
        '
        Me.LbThirdResult_180.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_180.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_180.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_180.Location = New System.Drawing.Point(312, 3032)
        Me.LbThirdResult_180.Name = "LbThirdResult_180"
        Me.LbThirdResult_180.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_180.TabIndex = 476
        Me.LbThirdResult_180.Text = "0"
        Me.LbThirdResult_180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_180.Visible = False
        '
        'LbFourthResult_173
        '
        Me.LbFourthResult_173.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_173.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_173.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_173.Location = New System.Drawing.Point(144, 2946)
        Me.LbFourthResult_173.Name = "LbFourthResult_173"
        Me.LbFourthResult_173.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_173.TabIndex = 432
        Me.LbFourthResult_173.Text = "0"
        Me.LbFourthResult_173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_173.Visible = False
        '
        'LbThirdResult_178
        '
        Me.LbThirdResult_178.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_178.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_178.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_178.Location = New System.Drawing.Point(180, 3032)
        Me.LbThirdResult_178.Name = "LbThirdResult_178"
        Me.LbThirdResult_178.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_178.TabIndex = 384
        Me.LbThirdResult_178.Text = "0"
        Me.LbThirdResult_178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_178.Visible = False
        '
        'LbFourthResult_165
        '
        Me.LbFourthResult_165.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_165.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_165.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_165.Location = New System.Drawing.Point(276, 2775)
        Me.LbFourthResult_165.Name = "LbFourthResult_165"
        Me.LbFourthResult_165.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_165.TabIndex = 540
        Me.LbFourthResult_165.Text = "0"
        Me.LbFourthResult_165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_165.Visible = False
        '
        'LbFourthResult_179
        '
        Me.LbFourthResult_179.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_179.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_179.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_179.Location = New System.Drawing.Point(210, 3032)
        Me.LbFourthResult_179.Name = "LbFourthResult_179"
        Me.LbFourthResult_179.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_179.TabIndex = 580
        Me.LbFourthResult_179.Text = "0"
        Me.LbFourthResult_179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_179.Visible = False
        '
        'LbThirdResult_179
        '
        Me.LbThirdResult_179.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_179.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_179.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_179.Location = New System.Drawing.Point(246, 3032)
        Me.LbThirdResult_179.Name = "LbThirdResult_179"
        Me.LbThirdResult_179.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_179.TabIndex = 509
        Me.LbThirdResult_179.Text = "0"
        Me.LbThirdResult_179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_179.Visible = False
        '
        'LbThirdResult_175
        '
        Me.LbThirdResult_175.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_175.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_175.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_175.Location = New System.Drawing.Point(312, 2946)
        Me.LbThirdResult_175.Name = "LbThirdResult_175"
        Me.LbThirdResult_175.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_175.TabIndex = 495
        Me.LbThirdResult_175.Text = "0"
        Me.LbThirdResult_175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_175.Visible = False
        '
        'LbFourthResult_177
        '
        Me.LbFourthResult_177.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_177.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_177.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_177.Location = New System.Drawing.Point(78, 3032)
        Me.LbFourthResult_177.Name = "LbFourthResult_177"
        Me.LbFourthResult_177.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_177.TabIndex = 466
        Me.LbFourthResult_177.Text = "0"
        Me.LbFourthResult_177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_177.Visible = False
        '
        'LbFourthResult_168
        '
        Me.LbFourthResult_168.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_168.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_168.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_168.Location = New System.Drawing.Point(144, 2862)
        Me.LbFourthResult_168.Name = "LbFourthResult_168"
        Me.LbFourthResult_168.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_168.TabIndex = 425
        Me.LbFourthResult_168.Text = "0"
        Me.LbFourthResult_168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_168.Visible = False
        '
        'LbThirdResult_177
        '
        Me.LbThirdResult_177.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_177.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_177.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_177.Location = New System.Drawing.Point(114, 3032)
        Me.LbThirdResult_177.Name = "LbThirdResult_177"
        Me.LbThirdResult_177.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_177.TabIndex = 393
        Me.LbThirdResult_177.Text = "0"
        Me.LbThirdResult_177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_177.Visible = False
        '
        'LbThirdResult_173
        '
        Me.LbThirdResult_173.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_173.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_173.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_173.Location = New System.Drawing.Point(180, 2946)
        Me.LbThirdResult_173.Name = "LbThirdResult_173"
        Me.LbThirdResult_173.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_173.TabIndex = 383
        Me.LbThirdResult_173.Text = "0"
        Me.LbThirdResult_173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_173.Visible = False
        '
        'LbFourthResult_176
        '
        Me.LbFourthResult_176.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_176.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_176.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_176.Location = New System.Drawing.Point(11, 3032)
        Me.LbFourthResult_176.Name = "LbFourthResult_176"
        Me.LbFourthResult_176.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_176.TabIndex = 347
        Me.LbFourthResult_176.Text = "0"
        Me.LbFourthResult_176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_176.Visible = False
        '
        'LbFourthResult_160
        '
        Me.LbFourthResult_160.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_160.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_160.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_160.Location = New System.Drawing.Point(276, 2686)
        Me.LbFourthResult_160.Name = "LbFourthResult_160"
        Me.LbFourthResult_160.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_160.TabIndex = 559
        Me.LbFourthResult_160.Text = "0"
        Me.LbFourthResult_160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_160.Visible = False
        '
        'LbThirdResult_176
        '
        Me.LbThirdResult_176.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_176.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_176.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_176.Location = New System.Drawing.Point(47, 3032)
        Me.LbThirdResult_176.Name = "LbThirdResult_176"
        Me.LbThirdResult_176.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_176.TabIndex = 327
        Me.LbThirdResult_176.Text = "0"
        Me.LbThirdResult_176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_176.Visible = False
        '
        'LbFourthResult_174
        '
        Me.LbFourthResult_174.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_174.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_174.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_174.Location = New System.Drawing.Point(210, 2946)
        Me.LbFourthResult_174.Name = "LbFourthResult_174"
        Me.LbFourthResult_174.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_174.TabIndex = 575
        Me.LbFourthResult_174.Text = "0"
        Me.LbFourthResult_174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_174.Visible = False
        '
        'LbThirdResult_170
        '
        Me.LbThirdResult_170.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_170.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_170.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_170.Location = New System.Drawing.Point(312, 2862)
        Me.LbThirdResult_170.Name = "LbThirdResult_170"
        Me.LbThirdResult_170.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_170.TabIndex = 494
        Me.LbThirdResult_170.Text = "0"
        Me.LbThirdResult_170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_170.Visible = False
        '
        'LbThirdResult_174
        '
        Me.LbThirdResult_174.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_174.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_174.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_174.Location = New System.Drawing.Point(246, 2946)
        Me.LbThirdResult_174.Name = "LbThirdResult_174"
        Me.LbThirdResult_174.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_174.TabIndex = 510
        Me.LbThirdResult_174.Text = "0"
        Me.LbThirdResult_174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_174.Visible = False
        '
        'LbFourthResult_163
        '
        Me.LbFourthResult_163.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_163.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_163.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_163.Location = New System.Drawing.Point(144, 2775)
        Me.LbFourthResult_163.Name = "LbFourthResult_163"
        Me.LbFourthResult_163.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_163.TabIndex = 438
        Me.LbFourthResult_163.Text = "0"
        Me.LbFourthResult_163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_163.Visible = False
        '
        'LbFourthResult_172
        '
        Me.LbFourthResult_172.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_172.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_172.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_172.Location = New System.Drawing.Point(78, 2946)
        Me.LbFourthResult_172.Name = "LbFourthResult_172"
        Me.LbFourthResult_172.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_172.TabIndex = 453
        Me.LbFourthResult_172.Text = "0"
        Me.LbFourthResult_172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_172.Visible = False
        '
        'LbThirdResult_172
        '
        Me.LbThirdResult_172.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_172.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_172.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_172.Location = New System.Drawing.Point(114, 2946)
        Me.LbThirdResult_172.Name = "LbThirdResult_172"
        Me.LbThirdResult_172.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_172.TabIndex = 401
        Me.LbThirdResult_172.Text = "0"
        Me.LbThirdResult_172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_172.Visible = False
        '
        'LbThirdResult_168
        '
        Me.LbThirdResult_168.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_168.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_168.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_168.Location = New System.Drawing.Point(180, 2862)
        Me.LbThirdResult_168.Name = "LbThirdResult_168"
        Me.LbThirdResult_168.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_168.TabIndex = 381
        Me.LbThirdResult_168.Text = "0"
        Me.LbThirdResult_168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_168.Visible = False
        '
        'LbFourthResult_171
        '
        Me.LbFourthResult_171.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_171.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_171.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_171.Location = New System.Drawing.Point(11, 2946)
        Me.LbFourthResult_171.Name = "LbFourthResult_171"
        Me.LbFourthResult_171.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_171.TabIndex = 354
        Me.LbFourthResult_171.Text = "0"
        Me.LbFourthResult_171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_171.Visible = False
        '
        'LbFourthResult_155
        '
        Me.LbFourthResult_155.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_155.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_155.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_155.Location = New System.Drawing.Point(276, 2602)
        Me.LbFourthResult_155.Name = "LbFourthResult_155"
        Me.LbFourthResult_155.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_155.TabIndex = 546
        Me.LbFourthResult_155.Text = "0"
        Me.LbFourthResult_155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_155.Visible = False
        '
        'LbThirdResult_171
        '
        Me.LbThirdResult_171.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_171.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_171.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_171.Location = New System.Drawing.Point(47, 2946)
        Me.LbThirdResult_171.Name = "LbThirdResult_171"
        Me.LbThirdResult_171.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_171.TabIndex = 302
        Me.LbThirdResult_171.Text = "0"
        Me.LbThirdResult_171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_171.Visible = False
        '
        'LbFourthResult_169
        '
        Me.LbFourthResult_169.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_169.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_169.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_169.Location = New System.Drawing.Point(210, 2862)
        Me.LbFourthResult_169.Name = "LbFourthResult_169"
        Me.LbFourthResult_169.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_169.TabIndex = 574
        Me.LbFourthResult_169.Text = "0"
        Me.LbFourthResult_169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_169.Visible = False
        '
        'LbThirdResult_165
        '
        Me.LbThirdResult_165.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_165.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_165.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_165.Location = New System.Drawing.Point(312, 2775)
        Me.LbThirdResult_165.Name = "LbThirdResult_165"
        Me.LbThirdResult_165.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_165.TabIndex = 483
        Me.LbThirdResult_165.Text = "0"
        Me.LbThirdResult_165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_165.Visible = False
        '
        'LbThirdResult_169
        '
        Me.LbThirdResult_169.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_169.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_169.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_169.Location = New System.Drawing.Point(246, 2862)
        Me.LbThirdResult_169.Name = "LbThirdResult_169"
        Me.LbThirdResult_169.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_169.TabIndex = 532
        Me.LbThirdResult_169.Text = "0"
        Me.LbThirdResult_169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_169.Visible = False
        '
        'LbFourthResult_158
        '
        Me.LbFourthResult_158.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_158.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_158.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_158.Location = New System.Drawing.Point(144, 2686)
        Me.LbFourthResult_158.Name = "LbFourthResult_158"
        Me.LbFourthResult_158.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_158.TabIndex = 441
        Me.LbFourthResult_158.Text = "0"
        Me.LbFourthResult_158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_158.Visible = False
        '
        'LbFourthResult_167
        '
        Me.LbFourthResult_167.BackColor = System.Drawing.Color.Transparent
        Me.LbFourthResult_167.ForeColor = System.Drawing.Color.White
        Me.LbFourthResult_167.Image = Global.Ralnotro.My.Resources.Resources.fourth_result
        Me.LbFourthResult_167.Location = New System.Drawing.Point(78, 2862)
        Me.LbFourthResult_167.Name = "LbFourthResult_167"
        Me.LbFourthResult_167.Size = New System.Drawing.Size(20, 20)
        Me.LbFourthResult_167.TabIndex = 449
        Me.LbFourthResult_167.Text = "0"
        Me.LbFourthResult_167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbFourthResult_167.Visible = False
        '
        'LbThirdResult_163
        '
        Me.LbThirdResult_163.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_163.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_163.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_163.Location = New System.Drawing.Point(180, 2775)
        Me.LbThirdResult_163.Name = "LbThirdResult_163"
        Me.LbThirdResult_163.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_163.TabIndex = 387
        Me.LbThirdResult_163.Text = "0"
        Me.LbThirdResult_163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_163.Visible = False
        '
        'LbThirdResult_167
        '
        Me.LbThirdResult_167.BackColor = System.Drawing.Color.Transparent
        Me.LbThirdResult_167.ForeColor = System.Drawing.Color.White
        Me.LbThirdResult_167.Image = Global.Ralnotro.My.Resources.Resources.third_result
        Me.LbThirdResult_167.Location = New System.Drawing.Point(114, 2862)
        Me.LbThirdResult_167.Name = "LbThirdResult_167"
        Me.LbThirdResult_167.Size = New System.Drawing.Size(20, 20)
        Me.LbThirdResult_167.TabIndex = 392
        Me.LbThirdResult_167.Text = "0"
        Me.LbThirdResult_167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbThirdResult_167.Visible = False

    End Sub

#End Region

End Class
