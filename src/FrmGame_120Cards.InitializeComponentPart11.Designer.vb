Partial Public Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.LbHearts11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LbHearts10.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts10.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts10.ForeColor = System.Drawing.Color.White
        Me.LbHearts10.ImageIndex = 3
        Me.LbHearts10.ImageList = Me.ImgLst1
        Me.LbHearts10.Location = New System.Drawing.Point(175, 52)
        Me.LbHearts10.Name = "LbHearts10"
        Me.LbHearts10.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts10.TabIndex = 64
        Me.LbHearts10.Text = "10"
        Me.LbHearts10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts09
        '
        Me.LbHearts09.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts09.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts09.ForeColor = System.Drawing.Color.White
        Me.LbHearts09.ImageIndex = 3
        Me.LbHearts09.ImageList = Me.ImgLst1
        Me.LbHearts09.Location = New System.Drawing.Point(119, 52)
        Me.LbHearts09.Name = "LbHearts09"
        Me.LbHearts09.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts09.TabIndex = 63
        Me.LbHearts09.Text = "9"
        Me.LbHearts09.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts08
        '
        Me.LbHearts08.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts08.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts08.ForeColor = System.Drawing.Color.White
        Me.LbHearts08.ImageIndex = 3
        Me.LbHearts08.ImageList = Me.ImgLst1
        Me.LbHearts08.Location = New System.Drawing.Point(61, 54)
        Me.LbHearts08.Name = "LbHearts08"
        Me.LbHearts08.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts08.TabIndex = 62
        Me.LbHearts08.Text = "8"
        Me.LbHearts08.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts07
        '
        Me.LbHearts07.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts07.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts07.ForeColor = System.Drawing.Color.White
        Me.LbHearts07.ImageIndex = 3
        Me.LbHearts07.ImageList = Me.ImgLst1
        Me.LbHearts07.Location = New System.Drawing.Point(4, 52)
        Me.LbHearts07.Name = "LbHearts07"
        Me.LbHearts07.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts07.TabIndex = 61
        Me.LbHearts07.Text = "7"
        Me.LbHearts07.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TbHearts07
        '
        Me.TbHearts07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts07.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts07.Location = New System.Drawing.Point(61, 74)
        Me.TbHearts07.MaxLength = 2
        Me.TbHearts07.Multiline = True
        Me.TbHearts07.Name = "TbHearts07"
        Me.TbHearts07.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts07.TabIndex = 56
        Me.TbHearts07.Tag = "7"
        Me.TbHearts07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts06
        '
        Me.TbHearts06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts06.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts06.Location = New System.Drawing.Point(4, 74)
        Me.TbHearts06.MaxLength = 2
        Me.TbHearts06.Multiline = True
        Me.TbHearts06.Name = "TbHearts06"
        Me.TbHearts06.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts06.TabIndex = 55
        Me.TbHearts06.Tag = "6"
        Me.TbHearts06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts11
        '
        Me.TbHearts11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts11.Location = New System.Drawing.Point(288, 72)
        Me.TbHearts11.MaxLength = 2
        Me.TbHearts11.Multiline = True
        Me.TbHearts11.Name = "TbHearts11"
        Me.TbHearts11.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts11.TabIndex = 57
        Me.TbHearts11.Tag = "11"
        Me.TbHearts11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts08
        '
        Me.TbHearts08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts08.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts08.Location = New System.Drawing.Point(119, 74)
        Me.TbHearts08.MaxLength = 2
        Me.TbHearts08.Multiline = True
        Me.TbHearts08.Name = "TbHearts08"
        Me.TbHearts08.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts08.TabIndex = 58
        Me.TbHearts08.Tag = "8"
        Me.TbHearts08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts09
        '
        Me.TbHearts09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts09.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts09.Location = New System.Drawing.Point(175, 72)
        Me.TbHearts09.MaxLength = 2
        Me.TbHearts09.Multiline = True
        Me.TbHearts09.Name = "TbHearts09"
        Me.TbHearts09.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts09.TabIndex = 59
        Me.TbHearts09.Tag = "9"
        Me.TbHearts09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts10
        '
        Me.TbHearts10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts10.Location = New System.Drawing.Point(233, 72)
        Me.TbHearts10.MaxLength = 2
        Me.TbHearts10.Multiline = True
        Me.TbHearts10.Name = "TbHearts10"
        Me.TbHearts10.Size = New System.Drawing.Size(42, 30)
        Me.TbHearts10.TabIndex = 60
        Me.TbHearts10.Tag = "10"
        Me.TbHearts10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbHearts06
        '
        Me.LbHearts06.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts06.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts06.ForeColor = System.Drawing.Color.White
        Me.LbHearts06.ImageIndex = 3
        Me.LbHearts06.ImageList = Me.ImgLst1
        Me.LbHearts06.Location = New System.Drawing.Point(288, 2)
        Me.LbHearts06.Name = "LbHearts06"
        Me.LbHearts06.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts06.TabIndex = 54
        Me.LbHearts06.Text = "6"
        Me.LbHearts06.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts05
        '
        Me.LbHearts05.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts05.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts05.ForeColor = System.Drawing.Color.White
        Me.LbHearts05.ImageIndex = 3
        Me.LbHearts05.ImageList = Me.ImgLst1
        Me.LbHearts05.Location = New System.Drawing.Point(233, 2)
        Me.LbHearts05.Name = "LbHearts05"
        Me.LbHearts05.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts05.TabIndex = 53
        Me.LbHearts05.Text = "5"
        Me.LbHearts05.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts04
        '
        Me.LbHearts04.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts04.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts04.ForeColor = System.Drawing.Color.White
        Me.LbHearts04.ImageIndex = 3
        Me.LbHearts04.ImageList = Me.ImgLst1
        Me.LbHearts04.Location = New System.Drawing.Point(175, 2)
        Me.LbHearts04.Name = "LbHearts04"
        Me.LbHearts04.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts04.TabIndex = 52
        Me.LbHearts04.Text = "4"
        Me.LbHearts04.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts03
        '
        Me.LbHearts03.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts03.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts03.ForeColor = System.Drawing.Color.White
        Me.LbHearts03.ImageIndex = 3
        Me.LbHearts03.ImageList = Me.ImgLst1
        Me.LbHearts03.Location = New System.Drawing.Point(119, 2)
        Me.LbHearts03.Name = "LbHearts03"
        Me.LbHearts03.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts03.TabIndex = 51
        Me.LbHearts03.Text = "3"
        Me.LbHearts03.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts02
        '
        Me.LbHearts02.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts02.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts02.ForeColor = System.Drawing.Color.White
        Me.LbHearts02.ImageIndex = 3
        Me.LbHearts02.ImageList = Me.ImgLst1
        Me.LbHearts02.Location = New System.Drawing.Point(61, 2)
        Me.LbHearts02.Name = "LbHearts02"
        Me.LbHearts02.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts02.TabIndex = 50
        Me.LbHearts02.Text = "2"
        Me.LbHearts02.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LbHearts01
        '
        Me.LbHearts01.BackColor = System.Drawing.Color.Transparent
        Me.LbHearts01.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.28571!)
        Me.LbHearts01.ForeColor = System.Drawing.Color.White
        Me.LbHearts01.ImageKey = "Hearts.png"
        Me.LbHearts01.ImageList = Me.ImgLst1
        Me.LbHearts01.Location = New System.Drawing.Point(4, 2)
        Me.LbHearts01.Name = "LbHearts01"
        Me.LbHearts01.Size = New System.Drawing.Size(42, 25)
        Me.LbHearts01.TabIndex = 49
        Me.LbHearts01.Text = "1"
        Me.LbHearts01.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TbHearts01
        '
        Me.TbHearts01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts01.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts01.Location = New System.Drawing.Point(61, 21)
        Me.TbHearts01.MaxLength = 2
        Me.TbHearts01.Multiline = True
        Me.TbHearts01.Name = "TbHearts01"
        Me.TbHearts01.Size = New System.Drawing.Size(42, 28)
        Me.TbHearts01.TabIndex = 1
        Me.TbHearts01.Tag = "1"
        Me.TbHearts01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts00
        '
        Me.TbHearts00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts00.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts00.Location = New System.Drawing.Point(4, 21)
        Me.TbHearts00.MaxLength = 2
        Me.TbHearts00.Multiline = True
        Me.TbHearts00.Name = "TbHearts00"
        Me.TbHearts00.Size = New System.Drawing.Size(42, 28)
        Me.TbHearts00.TabIndex = 0
        Me.TbHearts00.Tag = "0"
        Me.TbHearts00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts05
        '
        Me.TbHearts05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts05.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts05.Location = New System.Drawing.Point(288, 21)
        Me.TbHearts05.MaxLength = 2
        Me.TbHearts05.Multiline = True
        Me.TbHearts05.Name = "TbHearts05"
        Me.TbHearts05.Size = New System.Drawing.Size(42, 28)
        Me.TbHearts05.TabIndex = 2
        Me.TbHearts05.Tag = "5"
        Me.TbHearts05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts02
        '
        Me.TbHearts02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts02.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts02.Location = New System.Drawing.Point(119, 21)
        Me.TbHearts02.MaxLength = 2
        Me.TbHearts02.Multiline = True
        Me.TbHearts02.Name = "TbHearts02"
        Me.TbHearts02.Size = New System.Drawing.Size(42, 28)
        Me.TbHearts02.TabIndex = 3
        Me.TbHearts02.Tag = "2"
        Me.TbHearts02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts03
        '
        Me.TbHearts03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts03.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts03.Location = New System.Drawing.Point(175, 21)
        Me.TbHearts03.MaxLength = 2
        Me.TbHearts03.Multiline = True
        Me.TbHearts03.Name = "TbHearts03"
        Me.TbHearts03.Size = New System.Drawing.Size(42, 28)
        Me.TbHearts03.TabIndex = 4
        Me.TbHearts03.Tag = "3"
        Me.TbHearts03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts04
        '
        Me.TbHearts04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHearts04.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbHearts04.Location = New System.Drawing.Point(233, 21)
        Me.TbHearts04.MaxLength = 2
        Me.TbHearts04.Multiline = True
        Me.TbHearts04.Name = "TbHearts04"
        Me.TbHearts04.Size = New System.Drawing.Size(42, 28)
        Me.TbHearts04.TabIndex = 5
        Me.TbHearts04.Tag = "4"
        Me.TbHearts04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PnlClubs
        '
        Me.PnlClubs.BackColor = System.Drawing.Color.Transparent
        Me.PnlClubs.Controls.Add(Me.LbClubs30)
        Me.PnlClubs.Controls.Add(Me.LbClubs29)
        Me.PnlClubs.Controls.Add(Me.LbClubs28)
        Me.PnlClubs.Controls.Add(Me.LbClubs27)
        Me.PnlClubs.Controls.Add(Me.LbClubs26)
        Me.PnlClubs.Controls.Add(Me.LbClubs25)
        Me.PnlClubs.Controls.Add(Me.TbClubs25)
        Me.PnlClubs.Controls.Add(Me.TbClubs24)
        Me.PnlClubs.Controls.Add(Me.TbClubs29)
        Me.PnlClubs.Controls.Add(Me.TbClubs26)
        Me.PnlClubs.Controls.Add(Me.TbClubs27)
        Me.PnlClubs.Controls.Add(Me.TbClubs28)
        Me.PnlClubs.Controls.Add(Me.LbClubs24)
        Me.PnlClubs.Controls.Add(Me.LbClubs23)
        Me.PnlClubs.Controls.Add(Me.LbClubs22)
        Me.PnlClubs.Controls.Add(Me.LbClubs21)
        Me.PnlClubs.Controls.Add(Me.LbClubs20)
        Me.PnlClubs.Controls.Add(Me.LbClubs19)
        Me.PnlClubs.Controls.Add(Me.TbClubs19)
        Me.PnlClubs.Controls.Add(Me.TbClubs18)
        Me.PnlClubs.Controls.Add(Me.TbClubs23)
        Me.PnlClubs.Controls.Add(Me.TbClubs20)
        Me.PnlClubs.Controls.Add(Me.TbClubs21)
        Me.PnlClubs.Controls.Add(Me.TbClubs22)
        Me.PnlClubs.Controls.Add(Me.LbClubs18)
        Me.PnlClubs.Controls.Add(Me.LbClubs17)
        Me.PnlClubs.Controls.Add(Me.LbClubs16)
        Me.PnlClubs.Controls.Add(Me.LbClubs15)
        Me.PnlClubs.Controls.Add(Me.LbClubs14)
        Me.PnlClubs.Controls.Add(Me.LbClubs13)
        Me.PnlClubs.Controls.Add(Me.TbClubs13)
        Me.PnlClubs.Controls.Add(Me.TbClubs12)
        Me.PnlClubs.Controls.Add(Me.TbClubs17)
        Me.PnlClubs.Controls.Add(Me.TbClubs14)
        Me.PnlClubs.Controls.Add(Me.TbClubs15)
        Me.PnlClubs.Controls.Add(Me.TbClubs16)
        Me.PnlClubs.Controls.Add(Me.LbClubs12)
        Me.PnlClubs.Controls.Add(Me.LbClubs11)
        Me.PnlClubs.Controls.Add(Me.LbClubs10)
        Me.PnlClubs.Controls.Add(Me.LbClubs09)
        Me.PnlClubs.Controls.Add(Me.LbClubs08)
        Me.PnlClubs.Controls.Add(Me.LbClubs07)
        Me.PnlClubs.Controls.Add(Me.TbClubs07)
        Me.PnlClubs.Controls.Add(Me.TbClubs06)
        Me.PnlClubs.Controls.Add(Me.TbClubs11)
        Me.PnlClubs.Controls.Add(Me.TbClubs08)
        Me.PnlClubs.Controls.Add(Me.TbClubs09)
        Me.PnlClubs.Controls.Add(Me.TbClubs10)
        Me.PnlClubs.Controls.Add(Me.LbClubs06)
        Me.PnlClubs.Controls.Add(Me.LbClubs05)
        Me.PnlClubs.Controls.Add(Me.LbClubs04)
        Me.PnlClubs.Controls.Add(Me.LbClubs03)
        Me.PnlClubs.Controls.Add(Me.LbClubs02)
        Me.PnlClubs.Controls.Add(Me.LbClubs01)
        Me.PnlClubs.Controls.Add(Me.TbClubs01)
        Me.PnlClubs.Controls.Add(Me.TbClubs00)
        Me.PnlClubs.Controls.Add(Me.TbClubs05)
        Me.PnlClubs.Controls.Add(Me.TbClubs02)
        Me.PnlClubs.Controls.Add(Me.TbClubs03)
        Me.PnlClubs.Controls.Add(Me.TbClubs04)
        Me.PnlClubs.Location = New System.Drawing.Point(537, 431)
        Me.PnlClubs.Name = "PnlClubs"
        Me.PnlClubs.Size = New System.Drawing.Size(340, 262)
        Me.PnlClubs.TabIndex = 283
        Me.PnlClubs.Tag = "Clubs"
        '
        'LbClubs30
        '
        Me.LbClubs30.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs30.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs30.ForeColor = System.Drawing.Color.White
        Me.LbClubs30.ImageIndex = 2
        Me.LbClubs30.ImageList = Me.ImgLst1
        Me.LbClubs30.Location = New System.Drawing.Point(288, 203)
        Me.LbClubs30.Name = "LbClubs30"
        Me.LbClubs30.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs30.TabIndex = 102
        Me.LbClubs30.Text = "30"
        Me.LbClubs30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs29
        '
        Me.LbClubs29.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs29.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs29.ForeColor = System.Drawing.Color.White
        Me.LbClubs29.ImageIndex = 2
        Me.LbClubs29.ImageList = Me.ImgLst1
        Me.LbClubs29.Location = New System.Drawing.Point(233, 203)
        Me.LbClubs29.Name = "LbClubs29"
        Me.LbClubs29.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs29.TabIndex = 101
        Me.LbClubs29.Text = "29"
        Me.LbClubs29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs28
        '
        Me.LbClubs28.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs28.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs28.ForeColor = System.Drawing.Color.White
        Me.LbClubs28.ImageIndex = 2
        Me.LbClubs28.ImageList = Me.ImgLst1
        Me.LbClubs28.Location = New System.Drawing.Point(175, 203)
        Me.LbClubs28.Name = "LbClubs28"
        Me.LbClubs28.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs28.TabIndex = 100
        Me.LbClubs28.Text = "28"
        Me.LbClubs28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs27
        '
        Me.LbClubs27.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs27.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs27.ForeColor = System.Drawing.Color.White
        Me.LbClubs27.ImageIndex = 2
        Me.LbClubs27.ImageList = Me.ImgLst1
        Me.LbClubs27.Location = New System.Drawing.Point(116, 203)
        Me.LbClubs27.Name = "LbClubs27"
        Me.LbClubs27.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs27.TabIndex = 99
        Me.LbClubs27.Text = "27"
        Me.LbClubs27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs26
        '
        Me.LbClubs26.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs26.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs26.ForeColor = System.Drawing.Color.White
        Me.LbClubs26.ImageIndex = 2
        Me.LbClubs26.ImageList = Me.ImgLst1
        Me.LbClubs26.Location = New System.Drawing.Point(58, 203)
        Me.LbClubs26.Name = "LbClubs26"
        Me.LbClubs26.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs26.TabIndex = 98
        Me.LbClubs26.Text = "26"
        Me.LbClubs26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs25
        '
        Me.LbClubs25.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs25.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs25.ForeColor = System.Drawing.Color.White
        Me.LbClubs25.ImageIndex = 2
        Me.LbClubs25.ImageList = Me.ImgLst1
        Me.LbClubs25.Location = New System.Drawing.Point(4, 203)
        Me.LbClubs25.Name = "LbClubs25"
        Me.LbClubs25.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs25.TabIndex = 97
        Me.LbClubs25.Text = "25"
        Me.LbClubs25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbClubs25
        '
        Me.TbClubs25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs25.Location = New System.Drawing.Point(58, 227)
        Me.TbClubs25.MaxLength = 2
        Me.TbClubs25.Multiline = True
        Me.TbClubs25.Name = "TbClubs25"
        Me.TbClubs25.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs25.TabIndex = 92
        Me.TbClubs25.Tag = "25"
        Me.TbClubs25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs24
        '
        Me.TbClubs24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs24.Location = New System.Drawing.Point(4, 227)
        Me.TbClubs24.MaxLength = 2
        Me.TbClubs24.Multiline = True
        Me.TbClubs24.Name = "TbClubs24"
        Me.TbClubs24.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs24.TabIndex = 91
        Me.TbClubs24.Tag = "24"
        Me.TbClubs24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs29
        '
        Me.TbClubs29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs29.Location = New System.Drawing.Point(288, 227)
        Me.TbClubs29.MaxLength = 2
        Me.TbClubs29.Multiline = True
        Me.TbClubs29.Name = "TbClubs29"
        Me.TbClubs29.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs29.TabIndex = 93
        Me.TbClubs29.Tag = "29"
        Me.TbClubs29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs26
        '
        Me.TbClubs26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs26.Location = New System.Drawing.Point(116, 227)
        Me.TbClubs26.MaxLength = 2
        Me.TbClubs26.Multiline = True
        Me.TbClubs26.Name = "TbClubs26"
        Me.TbClubs26.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs26.TabIndex = 94
        Me.TbClubs26.Tag = "26"
        Me.TbClubs26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs27
        '
        Me.TbClubs27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs27.Location = New System.Drawing.Point(175, 227)
        Me.TbClubs27.MaxLength = 2
        Me.TbClubs27.Multiline = True
        Me.TbClubs27.Name = "TbClubs27"
        Me.TbClubs27.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs27.TabIndex = 95
        Me.TbClubs27.Tag = "27"
        Me.TbClubs27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs28
        '
        Me.TbClubs28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs28.Location = New System.Drawing.Point(233, 227)
        Me.TbClubs28.MaxLength = 2
        Me.TbClubs28.Multiline = True
        Me.TbClubs28.Name = "TbClubs28"
        Me.TbClubs28.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs28.TabIndex = 96
        Me.TbClubs28.Tag = "28"
        Me.TbClubs28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbClubs24
        '
        Me.LbClubs24.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs24.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs24.ForeColor = System.Drawing.Color.White
        Me.LbClubs24.ImageIndex = 2
        Me.LbClubs24.ImageList = Me.ImgLst1
        Me.LbClubs24.Location = New System.Drawing.Point(288, 156)
        Me.LbClubs24.Name = "LbClubs24"
        Me.LbClubs24.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs24.TabIndex = 90
        Me.LbClubs24.Text = "24"
        Me.LbClubs24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs23
        '
        Me.LbClubs23.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs23.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs23.ForeColor = System.Drawing.Color.White
        Me.LbClubs23.ImageIndex = 2
        Me.LbClubs23.ImageList = Me.ImgLst1
        Me.LbClubs23.Location = New System.Drawing.Point(233, 156)
        Me.LbClubs23.Name = "LbClubs23"
        Me.LbClubs23.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs23.TabIndex = 89
        Me.LbClubs23.Text = "23"
        Me.LbClubs23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs22
        '
        Me.LbClubs22.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs22.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs22.ForeColor = System.Drawing.Color.White
        Me.LbClubs22.ImageIndex = 2
        Me.LbClubs22.ImageList = Me.ImgLst1
        Me.LbClubs22.Location = New System.Drawing.Point(175, 156)
        Me.LbClubs22.Name = "LbClubs22"
        Me.LbClubs22.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs22.TabIndex = 88
        Me.LbClubs22.Text = "22"
        Me.LbClubs22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs21
        '
        Me.LbClubs21.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs21.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs21.ForeColor = System.Drawing.Color.White
        Me.LbClubs21.ImageIndex = 2
        Me.LbClubs21.ImageList = Me.ImgLst1
        Me.LbClubs21.Location = New System.Drawing.Point(116, 156)
        Me.LbClubs21.Name = "LbClubs21"
        Me.LbClubs21.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs21.TabIndex = 87
        Me.LbClubs21.Text = "21"
        Me.LbClubs21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs20
        '
        Me.LbClubs20.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs20.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs20.ForeColor = System.Drawing.Color.White
        Me.LbClubs20.ImageIndex = 2
        Me.LbClubs20.ImageList = Me.ImgLst1
        Me.LbClubs20.Location = New System.Drawing.Point(58, 156)
        Me.LbClubs20.Name = "LbClubs20"
        Me.LbClubs20.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs20.TabIndex = 86
        Me.LbClubs20.Text = "20"
        Me.LbClubs20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs19
        '
        Me.LbClubs19.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs19.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs19.ForeColor = System.Drawing.Color.White
        Me.LbClubs19.ImageIndex = 2
        Me.LbClubs19.ImageList = Me.ImgLst1
        Me.LbClubs19.Location = New System.Drawing.Point(4, 156)
        Me.LbClubs19.Name = "LbClubs19"
        Me.LbClubs19.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs19.TabIndex = 85
        Me.LbClubs19.Text = "19"
        Me.LbClubs19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbClubs19
        '
        Me.TbClubs19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs19.Location = New System.Drawing.Point(58, 179)
        Me.TbClubs19.MaxLength = 2
        Me.TbClubs19.Multiline = True
        Me.TbClubs19.Name = "TbClubs19"
        Me.TbClubs19.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs19.TabIndex = 80
        Me.TbClubs19.Tag = "19"
        Me.TbClubs19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs18
        '
        Me.TbClubs18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs18.Location = New System.Drawing.Point(4, 179)
        Me.TbClubs18.MaxLength = 2
        Me.TbClubs18.Multiline = True
        Me.TbClubs18.Name = "TbClubs18"
        Me.TbClubs18.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs18.TabIndex = 79
        Me.TbClubs18.Tag = "18"
        Me.TbClubs18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs23
        '
        Me.TbClubs23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs23.Location = New System.Drawing.Point(288, 179)
        Me.TbClubs23.MaxLength = 2
        Me.TbClubs23.Multiline = True
        Me.TbClubs23.Name = "TbClubs23"
        Me.TbClubs23.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs23.TabIndex = 81
        Me.TbClubs23.Tag = "23"
        Me.TbClubs23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs20
        '
        Me.TbClubs20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs20.Location = New System.Drawing.Point(116, 179)
        Me.TbClubs20.MaxLength = 2
        Me.TbClubs20.Multiline = True
        Me.TbClubs20.Name = "TbClubs20"
        Me.TbClubs20.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs20.TabIndex = 82
        Me.TbClubs20.Tag = "20"
        Me.TbClubs20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs21
        '
        Me.TbClubs21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs21.Location = New System.Drawing.Point(175, 179)
        Me.TbClubs21.MaxLength = 2
        Me.TbClubs21.Multiline = True
        Me.TbClubs21.Name = "TbClubs21"
        Me.TbClubs21.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs21.TabIndex = 83
        Me.TbClubs21.Tag = "21"
        Me.TbClubs21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs22
        '
        Me.TbClubs22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs22.Location = New System.Drawing.Point(233, 179)
        Me.TbClubs22.MaxLength = 2
        Me.TbClubs22.Multiline = True
        Me.TbClubs22.Name = "TbClubs22"
        Me.TbClubs22.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs22.TabIndex = 84
        Me.TbClubs22.Tag = "22"
        Me.TbClubs22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbClubs18
        '
        Me.LbClubs18.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs18.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs18.ForeColor = System.Drawing.Color.White
        Me.LbClubs18.ImageIndex = 2
        Me.LbClubs18.ImageList = Me.ImgLst1
        Me.LbClubs18.Location = New System.Drawing.Point(288, 105)
        Me.LbClubs18.Name = "LbClubs18"
        Me.LbClubs18.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs18.TabIndex = 78
        Me.LbClubs18.Text = "18"
        Me.LbClubs18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs17
        '
        Me.LbClubs17.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs17.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs17.ForeColor = System.Drawing.Color.White
        Me.LbClubs17.ImageIndex = 2
        Me.LbClubs17.ImageList = Me.ImgLst1
        Me.LbClubs17.Location = New System.Drawing.Point(233, 105)
        Me.LbClubs17.Name = "LbClubs17"
        Me.LbClubs17.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs17.TabIndex = 77
        Me.LbClubs17.Text = "17"
        Me.LbClubs17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs16
        '
        Me.LbClubs16.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs16.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs16.ForeColor = System.Drawing.Color.White
        Me.LbClubs16.ImageIndex = 2
        Me.LbClubs16.ImageList = Me.ImgLst1
        Me.LbClubs16.Location = New System.Drawing.Point(175, 105)
        Me.LbClubs16.Name = "LbClubs16"
        Me.LbClubs16.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs16.TabIndex = 76
        Me.LbClubs16.Text = "16"
        Me.LbClubs16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs15
        '
        Me.LbClubs15.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs15.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs15.ForeColor = System.Drawing.Color.White
        Me.LbClubs15.ImageIndex = 2
        Me.LbClubs15.ImageList = Me.ImgLst1
        Me.LbClubs15.Location = New System.Drawing.Point(116, 105)
        Me.LbClubs15.Name = "LbClubs15"
        Me.LbClubs15.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs15.TabIndex = 75
        Me.LbClubs15.Text = "15"
        Me.LbClubs15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs14
        '
        Me.LbClubs14.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs14.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs14.ForeColor = System.Drawing.Color.White
        Me.LbClubs14.ImageIndex = 2
        Me.LbClubs14.ImageList = Me.ImgLst1
        Me.LbClubs14.Location = New System.Drawing.Point(58, 105)
        Me.LbClubs14.Name = "LbClubs14"
        Me.LbClubs14.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs14.TabIndex = 74
        Me.LbClubs14.Text = "14"
        Me.LbClubs14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs13
        '
        Me.LbClubs13.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs13.ForeColor = System.Drawing.Color.White
        Me.LbClubs13.ImageIndex = 2
        Me.LbClubs13.ImageList = Me.ImgLst1
        Me.LbClubs13.Location = New System.Drawing.Point(4, 105)
        Me.LbClubs13.Name = "LbClubs13"
        Me.LbClubs13.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs13.TabIndex = 73
        Me.LbClubs13.Text = "13"
        Me.LbClubs13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbClubs13
        '
        Me.TbClubs13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs13.Location = New System.Drawing.Point(58, 126)
        Me.TbClubs13.MaxLength = 2
        Me.TbClubs13.Multiline = True
        Me.TbClubs13.Name = "TbClubs13"
        Me.TbClubs13.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs13.TabIndex = 68
        Me.TbClubs13.Tag = "13"
        Me.TbClubs13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs12
        '
        Me.TbClubs12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs12.Location = New System.Drawing.Point(4, 126)
        Me.TbClubs12.MaxLength = 2
        Me.TbClubs12.Multiline = True
        Me.TbClubs12.Name = "TbClubs12"
        Me.TbClubs12.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs12.TabIndex = 67
        Me.TbClubs12.Tag = "12"
        Me.TbClubs12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs17
        '
        Me.TbClubs17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs17.Location = New System.Drawing.Point(288, 126)
        Me.TbClubs17.MaxLength = 2
        Me.TbClubs17.Multiline = True
        Me.TbClubs17.Name = "TbClubs17"
        Me.TbClubs17.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs17.TabIndex = 69
        Me.TbClubs17.Tag = "17"
        Me.TbClubs17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs14
        '
        Me.TbClubs14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs14.Location = New System.Drawing.Point(116, 126)
        Me.TbClubs14.MaxLength = 2
        Me.TbClubs14.Multiline = True
        Me.TbClubs14.Name = "TbClubs14"
        Me.TbClubs14.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs14.TabIndex = 70
        Me.TbClubs14.Tag = "14"
        Me.TbClubs14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs15
        '
        Me.TbClubs15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs15.Location = New System.Drawing.Point(175, 126)
        Me.TbClubs15.MaxLength = 2
        Me.TbClubs15.Multiline = True
        Me.TbClubs15.Name = "TbClubs15"
        Me.TbClubs15.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs15.TabIndex = 71
        Me.TbClubs15.Tag = "15"
        Me.TbClubs15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs16
        '
        Me.TbClubs16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs16.Location = New System.Drawing.Point(233, 126)
        Me.TbClubs16.MaxLength = 2
        Me.TbClubs16.Multiline = True
        Me.TbClubs16.Name = "TbClubs16"
        Me.TbClubs16.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs16.TabIndex = 72
        Me.TbClubs16.Tag = "16"
        Me.TbClubs16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbClubs12
        '
        Me.LbClubs12.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs12.ForeColor = System.Drawing.Color.White
        Me.LbClubs12.ImageIndex = 2
        Me.LbClubs12.ImageList = Me.ImgLst1
        Me.LbClubs12.Location = New System.Drawing.Point(288, 52)
        Me.LbClubs12.Name = "LbClubs12"
        Me.LbClubs12.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs12.TabIndex = 66
        Me.LbClubs12.Text = "12"
        Me.LbClubs12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs11
        '
        Me.LbClubs11.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs11.ForeColor = System.Drawing.Color.White
        Me.LbClubs11.ImageIndex = 2
        Me.LbClubs11.ImageList = Me.ImgLst1
        Me.LbClubs11.Location = New System.Drawing.Point(233, 52)
        Me.LbClubs11.Name = "LbClubs11"
        Me.LbClubs11.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs11.TabIndex = 65
        Me.LbClubs11.Text = "11"
        Me.LbClubs11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs10
        '
        Me.LbClubs10.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs10.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs10.ForeColor = System.Drawing.Color.White
        Me.LbClubs10.ImageIndex = 2
        Me.LbClubs10.ImageList = Me.ImgLst1
        Me.LbClubs10.Location = New System.Drawing.Point(175, 52)
        Me.LbClubs10.Name = "LbClubs10"
        Me.LbClubs10.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs10.TabIndex = 64
        Me.LbClubs10.Text = "10"
        Me.LbClubs10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs09
        '
        Me.LbClubs09.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs09.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs09.ForeColor = System.Drawing.Color.White
        Me.LbClubs09.ImageIndex = 2
        Me.LbClubs09.ImageList = Me.ImgLst1
        Me.LbClubs09.Location = New System.Drawing.Point(116, 52)
        Me.LbClubs09.Name = "LbClubs09"
        Me.LbClubs09.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs09.TabIndex = 63
        Me.LbClubs09.Text = "9"
        Me.LbClubs09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs08
        '
        Me.LbClubs08.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs08.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs08.ForeColor = System.Drawing.Color.White
        Me.LbClubs08.ImageIndex = 2
        Me.LbClubs08.ImageList = Me.ImgLst1
        Me.LbClubs08.Location = New System.Drawing.Point(58, 52)
        Me.LbClubs08.Name = "LbClubs08"
        Me.LbClubs08.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs08.TabIndex = 62
        Me.LbClubs08.Text = "8"
        Me.LbClubs08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs07
        '
        Me.LbClubs07.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs07.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs07.ForeColor = System.Drawing.Color.White
        Me.LbClubs07.ImageIndex = 2
        Me.LbClubs07.ImageList = Me.ImgLst1
        Me.LbClubs07.Location = New System.Drawing.Point(4, 52)
        Me.LbClubs07.Name = "LbClubs07"
        Me.LbClubs07.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs07.TabIndex = 61
        Me.LbClubs07.Text = "7"
        Me.LbClubs07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbClubs07
        '
        Me.TbClubs07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs07.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs07.Location = New System.Drawing.Point(58, 72)
        Me.TbClubs07.MaxLength = 2
        Me.TbClubs07.Multiline = True
        Me.TbClubs07.Name = "TbClubs07"
        Me.TbClubs07.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs07.TabIndex = 56
        Me.TbClubs07.Tag = "7"
        Me.TbClubs07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs06
        '
        Me.TbClubs06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs06.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs06.Location = New System.Drawing.Point(4, 72)
        Me.TbClubs06.MaxLength = 2
        Me.TbClubs06.Multiline = True
        Me.TbClubs06.Name = "TbClubs06"
        Me.TbClubs06.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs06.TabIndex = 55
        Me.TbClubs06.Tag = "6"
        Me.TbClubs06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs11
        '
        Me.TbClubs11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs11.Location = New System.Drawing.Point(288, 72)
        Me.TbClubs11.MaxLength = 2
        Me.TbClubs11.Multiline = True
        Me.TbClubs11.Name = "TbClubs11"
        Me.TbClubs11.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs11.TabIndex = 57
        Me.TbClubs11.Tag = "11"
        Me.TbClubs11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs08
        '
        Me.TbClubs08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs08.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs08.Location = New System.Drawing.Point(116, 72)
        Me.TbClubs08.MaxLength = 2
        Me.TbClubs08.Multiline = True
        Me.TbClubs08.Name = "TbClubs08"
        Me.TbClubs08.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs08.TabIndex = 58
        Me.TbClubs08.Tag = "8"
        Me.TbClubs08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs09
        '
        Me.TbClubs09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs09.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs09.Location = New System.Drawing.Point(174, 72)
        Me.TbClubs09.MaxLength = 2
        Me.TbClubs09.Multiline = True
        Me.TbClubs09.Name = "TbClubs09"
        Me.TbClubs09.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs09.TabIndex = 59
        Me.TbClubs09.Tag = "9"
        Me.TbClubs09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs10
        '
        Me.TbClubs10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs10.Location = New System.Drawing.Point(233, 72)
        Me.TbClubs10.MaxLength = 2
        Me.TbClubs10.Multiline = True
        Me.TbClubs10.Name = "TbClubs10"
        Me.TbClubs10.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs10.TabIndex = 60
        Me.TbClubs10.Tag = "10"
        Me.TbClubs10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbClubs06
        '
        Me.LbClubs06.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs06.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs06.ForeColor = System.Drawing.Color.White
        Me.LbClubs06.ImageIndex = 2
        Me.LbClubs06.ImageList = Me.ImgLst1
        Me.LbClubs06.Location = New System.Drawing.Point(288, 1)
        Me.LbClubs06.Name = "LbClubs06"
        Me.LbClubs06.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs06.TabIndex = 54
        Me.LbClubs06.Text = "6"
        Me.LbClubs06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs05
        '
        Me.LbClubs05.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs05.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs05.ForeColor = System.Drawing.Color.White
        Me.LbClubs05.ImageIndex = 2
        Me.LbClubs05.ImageList = Me.ImgLst1
        Me.LbClubs05.Location = New System.Drawing.Point(233, 1)
        Me.LbClubs05.Name = "LbClubs05"
        Me.LbClubs05.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs05.TabIndex = 53
        Me.LbClubs05.Text = "5"
        Me.LbClubs05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs04
        '
        Me.LbClubs04.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs04.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs04.ForeColor = System.Drawing.Color.White
        Me.LbClubs04.ImageIndex = 2
        Me.LbClubs04.ImageList = Me.ImgLst1
        Me.LbClubs04.Location = New System.Drawing.Point(175, 1)
        Me.LbClubs04.Name = "LbClubs04"
        Me.LbClubs04.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs04.TabIndex = 52
        Me.LbClubs04.Text = "4"
        Me.LbClubs04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs03
        '
        Me.LbClubs03.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs03.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs03.ForeColor = System.Drawing.Color.White
        Me.LbClubs03.ImageIndex = 2
        Me.LbClubs03.ImageList = Me.ImgLst1
        Me.LbClubs03.Location = New System.Drawing.Point(116, 1)
        Me.LbClubs03.Name = "LbClubs03"
        Me.LbClubs03.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs03.TabIndex = 51
        Me.LbClubs03.Text = "3"
        Me.LbClubs03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs02
        '
        Me.LbClubs02.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs02.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs02.ForeColor = System.Drawing.Color.White
        Me.LbClubs02.ImageIndex = 2
        Me.LbClubs02.ImageList = Me.ImgLst1
        Me.LbClubs02.Location = New System.Drawing.Point(58, 2)
        Me.LbClubs02.Name = "LbClubs02"
        Me.LbClubs02.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs02.TabIndex = 50
        Me.LbClubs02.Text = "2"
        Me.LbClubs02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbClubs01
        '
        Me.LbClubs01.BackColor = System.Drawing.Color.Transparent
        Me.LbClubs01.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.LbClubs01.ForeColor = System.Drawing.Color.White
        Me.LbClubs01.ImageIndex = 2
        Me.LbClubs01.ImageList = Me.ImgLst1
        Me.LbClubs01.Location = New System.Drawing.Point(4, 1)
        Me.LbClubs01.Name = "LbClubs01"
        Me.LbClubs01.Size = New System.Drawing.Size(42, 25)
        Me.LbClubs01.TabIndex = 49
        Me.LbClubs01.Text = "1"
        Me.LbClubs01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbClubs01
        '
        Me.TbClubs01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs01.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs01.Location = New System.Drawing.Point(58, 21)
        Me.TbClubs01.MaxLength = 2
        Me.TbClubs01.Multiline = True
        Me.TbClubs01.Name = "TbClubs01"
        Me.TbClubs01.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs01.TabIndex = 1
        Me.TbClubs01.Tag = "1"
        Me.TbClubs01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs00
        '
        Me.TbClubs00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs00.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs00.Location = New System.Drawing.Point(4, 21)
        Me.TbClubs00.MaxLength = 2
        Me.TbClubs00.Multiline = True
        Me.TbClubs00.Name = "TbClubs00"
        Me.TbClubs00.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs00.TabIndex = 0
        Me.TbClubs00.Tag = "0"
        Me.TbClubs00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs05
        '
        Me.TbClubs05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs05.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs05.Location = New System.Drawing.Point(288, 21)
        Me.TbClubs05.MaxLength = 2
        Me.TbClubs05.Multiline = True
        Me.TbClubs05.Name = "TbClubs05"
        Me.TbClubs05.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs05.TabIndex = 2
        Me.TbClubs05.Tag = "5"
        Me.TbClubs05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs02
        '
        Me.TbClubs02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs02.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs02.Location = New System.Drawing.Point(116, 21)
        Me.TbClubs02.MaxLength = 2
        Me.TbClubs02.Multiline = True
        Me.TbClubs02.Name = "TbClubs02"
        Me.TbClubs02.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs02.TabIndex = 3
        Me.TbClubs02.Tag = "2"
        Me.TbClubs02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs03
        '
        Me.TbClubs03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs03.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs03.Location = New System.Drawing.Point(175, 21)
        Me.TbClubs03.MaxLength = 2
        Me.TbClubs03.Multiline = True
        Me.TbClubs03.Name = "TbClubs03"
        Me.TbClubs03.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs03.TabIndex = 4
        Me.TbClubs03.Tag = "3"
        Me.TbClubs03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs04
        '
        Me.TbClubs04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbClubs04.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!)
        Me.TbClubs04.Location = New System.Drawing.Point(233, 21)
        Me.TbClubs04.MaxLength = 2
        Me.TbClubs04.Multiline = True
        Me.TbClubs04.Name = "TbClubs04"
        Me.TbClubs04.Size = New System.Drawing.Size(42, 30)
        Me.TbClubs04.TabIndex = 5
        Me.TbClubs04.Tag = "4"
        Me.TbClubs04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades0005
        '
        Me.TbSpades0005.BackColor = System.Drawing.Color.Gold
        Me.TbSpades0005.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbSpades0005.Location = New System.Drawing.Point(369, 187)
        Me.TbSpades0005.MaxLength = 2
        Me.TbSpades0005.Multiline = True
        Me.TbSpades0005.Name = "TbSpades0005"
        Me.TbSpades0005.Size = New System.Drawing.Size(63, 30)
        Me.TbSpades0005.TabIndex = 284
        Me.TbSpades0005.Tag = "spades,0,5"
        Me.TbSpades0005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts0005
        '
        Me.TbHearts0005.BackColor = System.Drawing.Color.Gold
        Me.TbHearts0005.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbHearts0005.Location = New System.Drawing.Point(456, 187)
        Me.TbHearts0005.MaxLength = 2
        Me.TbHearts0005.Multiline = True
        Me.TbHearts0005.Name = "TbHearts0005"
        Me.TbHearts0005.Size = New System.Drawing.Size(63, 30)
        Me.TbHearts0005.TabIndex = 285
        Me.TbHearts0005.Tag = "hearts,0,5"
        Me.TbHearts0005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts0611
        '
        Me.TbHearts0611.BackColor = System.Drawing.Color.Gold
        Me.TbHearts0611.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbHearts0611.Location = New System.Drawing.Point(456, 241)
        Me.TbHearts0611.MaxLength = 2
        Me.TbHearts0611.Multiline = True
        Me.TbHearts0611.Name = "TbHearts0611"
        Me.TbHearts0611.Size = New System.Drawing.Size(63, 30)
        Me.TbHearts0611.TabIndex = 287
        Me.TbHearts0611.Tag = "hearts,6,11"
        Me.TbHearts0611.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades0611
        '
        Me.TbSpades0611.BackColor = System.Drawing.Color.Gold
        Me.TbSpades0611.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbSpades0611.Location = New System.Drawing.Point(369, 241)
        Me.TbSpades0611.MaxLength = 2
        Me.TbSpades0611.Multiline = True
        Me.TbSpades0611.Name = "TbSpades0611"
        Me.TbSpades0611.Size = New System.Drawing.Size(63, 30)
        Me.TbSpades0611.TabIndex = 286
        Me.TbSpades0611.Tag = "spades,6,11"
        Me.TbSpades0611.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts1217
        '
        Me.TbHearts1217.BackColor = System.Drawing.Color.Gold
        Me.TbHearts1217.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbHearts1217.Location = New System.Drawing.Point(456, 294)
        Me.TbHearts1217.MaxLength = 2
        Me.TbHearts1217.Multiline = True
        Me.TbHearts1217.Name = "TbHearts1217"
        Me.TbHearts1217.Size = New System.Drawing.Size(63, 30)
        Me.TbHearts1217.TabIndex = 289
        Me.TbHearts1217.Tag = "hearts,12,17"
        Me.TbHearts1217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades1217
        '
        Me.TbSpades1217.BackColor = System.Drawing.Color.Gold
        Me.TbSpades1217.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbSpades1217.Location = New System.Drawing.Point(369, 294)
        Me.TbSpades1217.MaxLength = 2
        Me.TbSpades1217.Multiline = True
        Me.TbSpades1217.Name = "TbSpades1217"
        Me.TbSpades1217.Size = New System.Drawing.Size(63, 30)
        Me.TbSpades1217.TabIndex = 288
        Me.TbSpades1217.Tag = "spades,12,17"
        Me.TbSpades1217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts2429
        '
        Me.TbHearts2429.BackColor = System.Drawing.Color.Gold
        Me.TbHearts2429.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbHearts2429.Location = New System.Drawing.Point(456, 395)
        Me.TbHearts2429.MaxLength = 2
        Me.TbHearts2429.Multiline = True
        Me.TbHearts2429.Name = "TbHearts2429"
        Me.TbHearts2429.Size = New System.Drawing.Size(63, 30)
        Me.TbHearts2429.TabIndex = 293
        Me.TbHearts2429.Tag = "hearts,24,29"
        Me.TbHearts2429.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades2429
        '
        Me.TbSpades2429.BackColor = System.Drawing.Color.Gold
        Me.TbSpades2429.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbSpades2429.Location = New System.Drawing.Point(369, 395)
        Me.TbSpades2429.MaxLength = 2
        Me.TbSpades2429.Multiline = True
        Me.TbSpades2429.Name = "TbSpades2429"
        Me.TbSpades2429.Size = New System.Drawing.Size(63, 30)
        Me.TbSpades2429.TabIndex = 292
        Me.TbSpades2429.Tag = "spades,24,29"
        Me.TbSpades2429.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbHearts1823
        '
        Me.TbHearts1823.BackColor = System.Drawing.Color.Gold
        Me.TbHearts1823.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbHearts1823.Location = New System.Drawing.Point(456, 343)
        Me.TbHearts1823.MaxLength = 2
        Me.TbHearts1823.Multiline = True
        Me.TbHearts1823.Name = "TbHearts1823"
        Me.TbHearts1823.Size = New System.Drawing.Size(63, 30)
        Me.TbHearts1823.TabIndex = 291
        Me.TbHearts1823.Tag = "hearts,18,23"
        Me.TbHearts1823.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbSpades1823
        '
        Me.TbSpades1823.BackColor = System.Drawing.Color.Gold
        Me.TbSpades1823.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbSpades1823.Location = New System.Drawing.Point(369, 343)
        Me.TbSpades1823.MaxLength = 2
        Me.TbSpades1823.Multiline = True
        Me.TbSpades1823.Name = "TbSpades1823"
        Me.TbSpades1823.Size = New System.Drawing.Size(63, 30)
        Me.TbSpades1823.TabIndex = 290
        Me.TbSpades1823.Tag = "spades,18,23"
        Me.TbSpades1823.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs2429
        '
        Me.TbClubs2429.BackColor = System.Drawing.Color.Gold
        Me.TbClubs2429.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbClubs2429.Location = New System.Drawing.Point(456, 658)
        Me.TbClubs2429.MaxLength = 2
        Me.TbClubs2429.Multiline = True
        Me.TbClubs2429.Name = "TbClubs2429"
        Me.TbClubs2429.Size = New System.Drawing.Size(63, 30)
        Me.TbClubs2429.TabIndex = 303
        Me.TbClubs2429.Tag = "clubs,24,29"
        Me.TbClubs2429.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbDiamonds2429
        '
        Me.TbDiamonds2429.BackColor = System.Drawing.Color.Gold
        Me.TbDiamonds2429.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbDiamonds2429.Location = New System.Drawing.Point(369, 658)
        Me.TbDiamonds2429.MaxLength = 2
        Me.TbDiamonds2429.Multiline = True
        Me.TbDiamonds2429.Name = "TbDiamonds2429"
        Me.TbDiamonds2429.Size = New System.Drawing.Size(63, 30)
        Me.TbDiamonds2429.TabIndex = 302
        Me.TbDiamonds2429.Tag = "diamonds,24,29"
        Me.TbDiamonds2429.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbClubs1823
        '
        Me.TbClubs1823.BackColor = System.Drawing.Color.Gold
        Me.TbClubs1823.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbClubs1823.Location = New System.Drawing.Point(456, 607)
        Me.TbClubs1823.MaxLength = 2
    End Sub


End Class
