Partial Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form
    
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_120Cards))
        Me.LbCard127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard127.Visible = False
        '
        'LbCard126
        '
        Me.LbCard126.BackColor = System.Drawing.Color.White
        Me.LbCard126.ImageKey = "(none)"
        Me.LbCard126.ImageList = Me.ImgLst1
        Me.LbCard126.Location = New System.Drawing.Point(18, 10881)
        Me.LbCard126.Name = "LbCard126"
        Me.LbCard126.Size = New System.Drawing.Size(25, 25)
        Me.LbCard126.TabIndex = 483
        Me.LbCard126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard126.Visible = False
        '
        'LbCard125
        '
        Me.LbCard125.BackColor = System.Drawing.Color.White
        Me.LbCard125.ImageKey = "(none)"
        Me.LbCard125.ImageList = Me.ImgLst1
        Me.LbCard125.Location = New System.Drawing.Point(18, 10788)
        Me.LbCard125.Name = "LbCard125"
        Me.LbCard125.Size = New System.Drawing.Size(25, 25)
        Me.LbCard125.TabIndex = 483
        Me.LbCard125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard125.Visible = False
        '
        'LbCard124
        '
        Me.LbCard124.BackColor = System.Drawing.Color.White
        Me.LbCard124.ImageKey = "(none)"
        Me.LbCard124.ImageList = Me.ImgLst1
        Me.LbCard124.Location = New System.Drawing.Point(18, 10704)
        Me.LbCard124.Name = "LbCard124"
        Me.LbCard124.Size = New System.Drawing.Size(25, 25)
        Me.LbCard124.TabIndex = 483
        Me.LbCard124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard124.Visible = False
        '
        'LbCard123
        '
        Me.LbCard123.BackColor = System.Drawing.Color.White
        Me.LbCard123.ImageKey = "(none)"
        Me.LbCard123.ImageList = Me.ImgLst1
        Me.LbCard123.Location = New System.Drawing.Point(18, 10619)
        Me.LbCard123.Name = "LbCard123"
        Me.LbCard123.Size = New System.Drawing.Size(25, 25)
        Me.LbCard123.TabIndex = 483
        Me.LbCard123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard123.Visible = False
        '
        'LbCard122
        '
        Me.LbCard122.BackColor = System.Drawing.Color.White
        Me.LbCard122.ImageKey = "(none)"
        Me.LbCard122.ImageList = Me.ImgLst1
        Me.LbCard122.Location = New System.Drawing.Point(18, 10531)
        Me.LbCard122.Name = "LbCard122"
        Me.LbCard122.Size = New System.Drawing.Size(25, 25)
        Me.LbCard122.TabIndex = 483
        Me.LbCard122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard122.Visible = False
        '
        'LbCard121
        '
        Me.LbCard121.BackColor = System.Drawing.Color.White
        Me.LbCard121.ImageKey = "(none)"
        Me.LbCard121.ImageList = Me.ImgLst1
        Me.LbCard121.Location = New System.Drawing.Point(18, 10443)
        Me.LbCard121.Name = "LbCard121"
        Me.LbCard121.Size = New System.Drawing.Size(25, 25)
        Me.LbCard121.TabIndex = 483
        Me.LbCard121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard121.Visible = False
        '
        'LbCard120
        '
        Me.LbCard120.BackColor = System.Drawing.Color.White
        Me.LbCard120.ImageKey = "(none)"
        Me.LbCard120.ImageList = Me.ImgLst1
        Me.LbCard120.Location = New System.Drawing.Point(18, 10355)
        Me.LbCard120.Name = "LbCard120"
        Me.LbCard120.Size = New System.Drawing.Size(25, 25)
        Me.LbCard120.TabIndex = 483
        Me.LbCard120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard120.Visible = False
        '
        'LbCard119
        '
        Me.LbCard119.BackColor = System.Drawing.Color.White
        Me.LbCard119.ImageKey = "(none)"
        Me.LbCard119.ImageList = Me.ImgLst1
        Me.LbCard119.Location = New System.Drawing.Point(18, 10268)
        Me.LbCard119.Name = "LbCard119"
        Me.LbCard119.Size = New System.Drawing.Size(25, 25)
        Me.LbCard119.TabIndex = 483
        Me.LbCard119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard119.Visible = False
        '
        'LbCard118
        '
        Me.LbCard118.BackColor = System.Drawing.Color.White
        Me.LbCard118.ImageKey = "(none)"
        Me.LbCard118.ImageList = Me.ImgLst1
        Me.LbCard118.Location = New System.Drawing.Point(18, 10179)
        Me.LbCard118.Name = "LbCard118"
        Me.LbCard118.Size = New System.Drawing.Size(25, 25)
        Me.LbCard118.TabIndex = 483
        Me.LbCard118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard118.Visible = False
        '
        'LbCard117
        '
        Me.LbCard117.BackColor = System.Drawing.Color.White
        Me.LbCard117.ImageKey = "(none)"
        Me.LbCard117.ImageList = Me.ImgLst1
        Me.LbCard117.Location = New System.Drawing.Point(18, 10093)
        Me.LbCard117.Name = "LbCard117"
        Me.LbCard117.Size = New System.Drawing.Size(25, 25)
        Me.LbCard117.TabIndex = 483
        Me.LbCard117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard117.Visible = False
        '
        'LbCard116
        '
        Me.LbCard116.BackColor = System.Drawing.Color.White
        Me.LbCard116.ImageKey = "(none)"
        Me.LbCard116.ImageList = Me.ImgLst1
        Me.LbCard116.Location = New System.Drawing.Point(18, 10008)
        Me.LbCard116.Name = "LbCard116"
        Me.LbCard116.Size = New System.Drawing.Size(25, 25)
        Me.LbCard116.TabIndex = 483
        Me.LbCard116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard116.Visible = False
        '
        'LbCard115
        '
        Me.LbCard115.BackColor = System.Drawing.Color.White
        Me.LbCard115.ImageKey = "(none)"
        Me.LbCard115.ImageList = Me.ImgLst1
        Me.LbCard115.Location = New System.Drawing.Point(18, 9920)
        Me.LbCard115.Name = "LbCard115"
        Me.LbCard115.Size = New System.Drawing.Size(25, 25)
        Me.LbCard115.TabIndex = 483
        Me.LbCard115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard115.Visible = False
        '
        'LbCard114
        '
        Me.LbCard114.BackColor = System.Drawing.Color.White
        Me.LbCard114.ImageKey = "(none)"
        Me.LbCard114.ImageList = Me.ImgLst1
        Me.LbCard114.Location = New System.Drawing.Point(18, 9837)
        Me.LbCard114.Name = "LbCard114"
        Me.LbCard114.Size = New System.Drawing.Size(25, 25)
        Me.LbCard114.TabIndex = 483
        Me.LbCard114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard114.Visible = False
        '
        'LbCard113
        '
        Me.LbCard113.BackColor = System.Drawing.Color.White
        Me.LbCard113.ImageKey = "(none)"
        Me.LbCard113.ImageList = Me.ImgLst1
        Me.LbCard113.Location = New System.Drawing.Point(18, 9753)
        Me.LbCard113.Name = "LbCard113"
        Me.LbCard113.Size = New System.Drawing.Size(25, 25)
        Me.LbCard113.TabIndex = 483
        Me.LbCard113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard113.Visible = False
        '
        'LbCard112
        '
        Me.LbCard112.BackColor = System.Drawing.Color.White
        Me.LbCard112.ImageKey = "(none)"
        Me.LbCard112.ImageList = Me.ImgLst1
        Me.LbCard112.Location = New System.Drawing.Point(18, 9665)
        Me.LbCard112.Name = "LbCard112"
        Me.LbCard112.Size = New System.Drawing.Size(25, 25)
        Me.LbCard112.TabIndex = 483
        Me.LbCard112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard112.Visible = False
        '
        'LbCard111
        '
        Me.LbCard111.BackColor = System.Drawing.Color.White
        Me.LbCard111.ImageKey = "(none)"
        Me.LbCard111.ImageList = Me.ImgLst1
        Me.LbCard111.Location = New System.Drawing.Point(18, 9577)
        Me.LbCard111.Name = "LbCard111"
        Me.LbCard111.Size = New System.Drawing.Size(25, 25)
        Me.LbCard111.TabIndex = 483
        Me.LbCard111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard111.Visible = False
        '
        'LbCard110
        '
        Me.LbCard110.BackColor = System.Drawing.Color.White
        Me.LbCard110.ImageKey = "(none)"
        Me.LbCard110.ImageList = Me.ImgLst1
        Me.LbCard110.Location = New System.Drawing.Point(18, 9490)
        Me.LbCard110.Name = "LbCard110"
        Me.LbCard110.Size = New System.Drawing.Size(25, 25)
        Me.LbCard110.TabIndex = 483
        Me.LbCard110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard110.Visible = False
        '
        'LbCard109
        '
        Me.LbCard109.BackColor = System.Drawing.Color.White
        Me.LbCard109.ImageKey = "(none)"
        Me.LbCard109.ImageList = Me.ImgLst1
        Me.LbCard109.Location = New System.Drawing.Point(18, 9404)
        Me.LbCard109.Name = "LbCard109"
        Me.LbCard109.Size = New System.Drawing.Size(25, 25)
        Me.LbCard109.TabIndex = 483
        Me.LbCard109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard109.Visible = False
        '
        'LbCard108
        '
        Me.LbCard108.BackColor = System.Drawing.Color.White
        Me.LbCard108.ImageKey = "(none)"
        Me.LbCard108.ImageList = Me.ImgLst1
        Me.LbCard108.Location = New System.Drawing.Point(18, 9316)
        Me.LbCard108.Name = "LbCard108"
        Me.LbCard108.Size = New System.Drawing.Size(25, 25)
        Me.LbCard108.TabIndex = 483
        Me.LbCard108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard108.Visible = False
        '
        'LbCard107
        '
        Me.LbCard107.BackColor = System.Drawing.Color.White
        Me.LbCard107.ImageKey = "(none)"
        Me.LbCard107.ImageList = Me.ImgLst1
        Me.LbCard107.Location = New System.Drawing.Point(18, 9228)
        Me.LbCard107.Name = "LbCard107"
        Me.LbCard107.Size = New System.Drawing.Size(25, 25)
        Me.LbCard107.TabIndex = 483
        Me.LbCard107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard107.Visible = False
        '
        'LbCard106
        '
        Me.LbCard106.BackColor = System.Drawing.Color.White
        Me.LbCard106.ImageKey = "(none)"
        Me.LbCard106.ImageList = Me.ImgLst1
        Me.LbCard106.Location = New System.Drawing.Point(18, 9140)
        Me.LbCard106.Name = "LbCard106"
        Me.LbCard106.Size = New System.Drawing.Size(25, 25)
        Me.LbCard106.TabIndex = 483
        Me.LbCard106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard106.Visible = False
        '
        'LbCard105
        '
        Me.LbCard105.BackColor = System.Drawing.Color.White
        Me.LbCard105.ImageKey = "(none)"
        Me.LbCard105.ImageList = Me.ImgLst1
        Me.LbCard105.Location = New System.Drawing.Point(18, 9053)
        Me.LbCard105.Name = "LbCard105"
        Me.LbCard105.Size = New System.Drawing.Size(25, 25)
        Me.LbCard105.TabIndex = 483
        Me.LbCard105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard105.Visible = False
        '
        'LbCard104
        '
        Me.LbCard104.BackColor = System.Drawing.Color.White
        Me.LbCard104.ImageKey = "(none)"
        Me.LbCard104.ImageList = Me.ImgLst1
        Me.LbCard104.Location = New System.Drawing.Point(18, 8968)
        Me.LbCard104.Name = "LbCard104"
        Me.LbCard104.Size = New System.Drawing.Size(25, 25)
        Me.LbCard104.TabIndex = 483
        Me.LbCard104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard104.Visible = False
        '
        'LbCard103
        '
        Me.LbCard103.BackColor = System.Drawing.Color.White
        Me.LbCard103.ImageKey = "(none)"
        Me.LbCard103.ImageList = Me.ImgLst1
        Me.LbCard103.Location = New System.Drawing.Point(18, 8882)
        Me.LbCard103.Name = "LbCard103"
        Me.LbCard103.Size = New System.Drawing.Size(25, 25)
        Me.LbCard103.TabIndex = 483
        Me.LbCard103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard103.Visible = False
        '
        'LbCard102
        '
        Me.LbCard102.BackColor = System.Drawing.Color.White
        Me.LbCard102.ImageKey = "(none)"
        Me.LbCard102.ImageList = Me.ImgLst1
        Me.LbCard102.Location = New System.Drawing.Point(18, 8795)
        Me.LbCard102.Name = "LbCard102"
        Me.LbCard102.Size = New System.Drawing.Size(25, 25)
        Me.LbCard102.TabIndex = 483
        Me.LbCard102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard102.Visible = False
        '
        'LbCard101
        '
        Me.LbCard101.BackColor = System.Drawing.Color.White
        Me.LbCard101.ImageKey = "(none)"
        Me.LbCard101.ImageList = Me.ImgLst1
        Me.LbCard101.Location = New System.Drawing.Point(18, 8709)
        Me.LbCard101.Name = "LbCard101"
        Me.LbCard101.Size = New System.Drawing.Size(25, 25)
        Me.LbCard101.TabIndex = 483
        Me.LbCard101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard101.Visible = False
        '
        'LbCard100
        '
        Me.LbCard100.BackColor = System.Drawing.Color.White
        Me.LbCard100.ImageKey = "(none)"
        Me.LbCard100.ImageList = Me.ImgLst1
        Me.LbCard100.Location = New System.Drawing.Point(18, 8623)
        Me.LbCard100.Name = "LbCard100"
        Me.LbCard100.Size = New System.Drawing.Size(25, 25)
        Me.LbCard100.TabIndex = 483
        Me.LbCard100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard100.Visible = False
        '
        'LbCard99
        '
        Me.LbCard99.BackColor = System.Drawing.Color.White
        Me.LbCard99.ImageKey = "(none)"
        Me.LbCard99.ImageList = Me.ImgLst1
        Me.LbCard99.Location = New System.Drawing.Point(18, 8534)
        Me.LbCard99.Name = "LbCard99"
        Me.LbCard99.Size = New System.Drawing.Size(25, 25)
        Me.LbCard99.TabIndex = 483
        Me.LbCard99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard99.Visible = False
        '
        'LbCard98
        '
        Me.LbCard98.BackColor = System.Drawing.Color.White
        Me.LbCard98.ImageKey = "(none)"
        Me.LbCard98.ImageList = Me.ImgLst1
        Me.LbCard98.Location = New System.Drawing.Point(18, 8451)
        Me.LbCard98.Name = "LbCard98"
        Me.LbCard98.Size = New System.Drawing.Size(25, 25)
        Me.LbCard98.TabIndex = 483
        Me.LbCard98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard98.Visible = False
        '
        'LbCard97
        '
        Me.LbCard97.BackColor = System.Drawing.Color.White
        Me.LbCard97.ImageKey = "(none)"
        Me.LbCard97.ImageList = Me.ImgLst1
        Me.LbCard97.Location = New System.Drawing.Point(18, 8365)
        Me.LbCard97.Name = "LbCard97"
        Me.LbCard97.Size = New System.Drawing.Size(25, 25)
        Me.LbCard97.TabIndex = 483
        Me.LbCard97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard97.Visible = False
        '
        'LbCard96
        '
        Me.LbCard96.BackColor = System.Drawing.Color.White
        Me.LbCard96.ImageKey = "(none)"
        Me.LbCard96.ImageList = Me.ImgLst1
        Me.LbCard96.Location = New System.Drawing.Point(18, 8280)
        Me.LbCard96.Name = "LbCard96"
        Me.LbCard96.Size = New System.Drawing.Size(25, 25)
        Me.LbCard96.TabIndex = 483
        Me.LbCard96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard96.Visible = False
        '
        'LbCard95
        '
        Me.LbCard95.BackColor = System.Drawing.Color.White
        Me.LbCard95.ImageKey = "(none)"
        Me.LbCard95.ImageList = Me.ImgLst1
        Me.LbCard95.Location = New System.Drawing.Point(18, 8194)
        Me.LbCard95.Name = "LbCard95"
        Me.LbCard95.Size = New System.Drawing.Size(25, 25)
        Me.LbCard95.TabIndex = 483
        Me.LbCard95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard95.Visible = False
        '
        'LbCard94
        '
        Me.LbCard94.BackColor = System.Drawing.Color.White
        Me.LbCard94.ImageKey = "(none)"
        Me.LbCard94.ImageList = Me.ImgLst1
        Me.LbCard94.Location = New System.Drawing.Point(18, 8107)
        Me.LbCard94.Name = "LbCard94"
        Me.LbCard94.Size = New System.Drawing.Size(25, 25)
        Me.LbCard94.TabIndex = 483
        Me.LbCard94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard94.Visible = False
        '
        'LbCard93
        '
        Me.LbCard93.BackColor = System.Drawing.Color.White
        Me.LbCard93.ImageKey = "(none)"
        Me.LbCard93.ImageList = Me.ImgLst1
        Me.LbCard93.Location = New System.Drawing.Point(18, 8021)
        Me.LbCard93.Name = "LbCard93"
        Me.LbCard93.Size = New System.Drawing.Size(25, 25)
        Me.LbCard93.TabIndex = 483
        Me.LbCard93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard93.Visible = False
        '
        'LbCard92
        '
        Me.LbCard92.BackColor = System.Drawing.Color.White
        Me.LbCard92.ImageKey = "(none)"
        Me.LbCard92.ImageList = Me.ImgLst1
        Me.LbCard92.Location = New System.Drawing.Point(18, 7937)
        Me.LbCard92.Name = "LbCard92"
        Me.LbCard92.Size = New System.Drawing.Size(25, 25)
        Me.LbCard92.TabIndex = 483
        Me.LbCard92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard92.Visible = False
        '
        'LbCard91
        '
        Me.LbCard91.BackColor = System.Drawing.Color.White
        Me.LbCard91.ImageKey = "(none)"
        Me.LbCard91.ImageList = Me.ImgLst1
        Me.LbCard91.Location = New System.Drawing.Point(18, 7848)
        Me.LbCard91.Name = "LbCard91"
        Me.LbCard91.Size = New System.Drawing.Size(25, 25)
        Me.LbCard91.TabIndex = 483
        Me.LbCard91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard91.Visible = False
        '
        'LbCard90
        '
        Me.LbCard90.BackColor = System.Drawing.Color.White
        Me.LbCard90.ImageKey = "(none)"
        Me.LbCard90.ImageList = Me.ImgLst1
        Me.LbCard90.Location = New System.Drawing.Point(18, 7758)
        Me.LbCard90.Name = "LbCard90"
        Me.LbCard90.Size = New System.Drawing.Size(25, 25)
        Me.LbCard90.TabIndex = 483
        Me.LbCard90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard90.Visible = False
        '
        'LbCard89
        '
        Me.LbCard89.BackColor = System.Drawing.Color.White
        Me.LbCard89.ImageKey = "(none)"
        Me.LbCard89.ImageList = Me.ImgLst1
        Me.LbCard89.Location = New System.Drawing.Point(18, 7670)
        Me.LbCard89.Name = "LbCard89"
        Me.LbCard89.Size = New System.Drawing.Size(25, 25)
        Me.LbCard89.TabIndex = 483
        Me.LbCard89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard89.Visible = False
        '
        'LbCard88
        '
        Me.LbCard88.BackColor = System.Drawing.Color.White
        Me.LbCard88.ImageKey = "(none)"
        Me.LbCard88.ImageList = Me.ImgLst1
        Me.LbCard88.Location = New System.Drawing.Point(18, 7588)
        Me.LbCard88.Name = "LbCard88"
        Me.LbCard88.Size = New System.Drawing.Size(25, 25)
        Me.LbCard88.TabIndex = 483
        Me.LbCard88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard88.Visible = False
        '
        'LbCard87
        '
        Me.LbCard87.BackColor = System.Drawing.Color.White
        Me.LbCard87.ImageKey = "(none)"
        Me.LbCard87.ImageList = Me.ImgLst1
        Me.LbCard87.Location = New System.Drawing.Point(18, 7501)
        Me.LbCard87.Name = "LbCard87"
        Me.LbCard87.Size = New System.Drawing.Size(25, 25)
        Me.LbCard87.TabIndex = 483
        Me.LbCard87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard87.Visible = False
        '
        'LbCard86
        '
        Me.LbCard86.BackColor = System.Drawing.Color.White
        Me.LbCard86.ImageKey = "(none)"
        Me.LbCard86.ImageList = Me.ImgLst1
        Me.LbCard86.Location = New System.Drawing.Point(18, 7414)
        Me.LbCard86.Name = "LbCard86"
        Me.LbCard86.Size = New System.Drawing.Size(25, 25)
        Me.LbCard86.TabIndex = 483
        Me.LbCard86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard86.Visible = False
        '
        'LbCard85
        '
        Me.LbCard85.BackColor = System.Drawing.Color.White
        Me.LbCard85.ImageKey = "(none)"
        Me.LbCard85.ImageList = Me.ImgLst1
        Me.LbCard85.Location = New System.Drawing.Point(18, 7328)
        Me.LbCard85.Name = "LbCard85"
        Me.LbCard85.Size = New System.Drawing.Size(25, 25)
        Me.LbCard85.TabIndex = 483
        Me.LbCard85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard85.Visible = False
        '
        'LbCard84
        '
        Me.LbCard84.BackColor = System.Drawing.Color.White
        Me.LbCard84.ImageKey = "(none)"
        Me.LbCard84.ImageList = Me.ImgLst1
        Me.LbCard84.Location = New System.Drawing.Point(18, 7239)
        Me.LbCard84.Name = "LbCard84"
        Me.LbCard84.Size = New System.Drawing.Size(25, 25)
        Me.LbCard84.TabIndex = 483
        Me.LbCard84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard84.Visible = False
        '
        'LbCard83
        '
        Me.LbCard83.BackColor = System.Drawing.Color.White
        Me.LbCard83.ImageKey = "(none)"
        Me.LbCard83.ImageList = Me.ImgLst1
        Me.LbCard83.Location = New System.Drawing.Point(18, 7155)
        Me.LbCard83.Name = "LbCard83"
        Me.LbCard83.Size = New System.Drawing.Size(25, 25)
        Me.LbCard83.TabIndex = 482
        Me.LbCard83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard83.Visible = False
        '
        'LbCard82
        '
        Me.LbCard82.BackColor = System.Drawing.Color.White
        Me.LbCard82.ImageKey = "(none)"
        Me.LbCard82.ImageList = Me.ImgLst1
        Me.LbCard82.Location = New System.Drawing.Point(18, 7068)
        Me.LbCard82.Name = "LbCard82"
        Me.LbCard82.Size = New System.Drawing.Size(25, 25)
        Me.LbCard82.TabIndex = 482
        Me.LbCard82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard82.Visible = False
        '
        'LbCard81
        '
        Me.LbCard81.BackColor = System.Drawing.Color.White
        Me.LbCard81.ImageKey = "(none)"
        Me.LbCard81.ImageList = Me.ImgLst1
        Me.LbCard81.Location = New System.Drawing.Point(18, 6984)
        Me.LbCard81.Name = "LbCard81"
        Me.LbCard81.Size = New System.Drawing.Size(25, 25)
        Me.LbCard81.TabIndex = 482
        Me.LbCard81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard81.Visible = False
        '
        'LbCard80
        '
        Me.LbCard80.BackColor = System.Drawing.Color.White
        Me.LbCard80.ImageKey = "(none)"
        Me.LbCard80.ImageList = Me.ImgLst1
        Me.LbCard80.Location = New System.Drawing.Point(18, 6896)
        Me.LbCard80.Name = "LbCard80"
        Me.LbCard80.Size = New System.Drawing.Size(25, 25)
        Me.LbCard80.TabIndex = 482
        Me.LbCard80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard80.Visible = False
        '
        'LbCard79
        '
        Me.LbCard79.BackColor = System.Drawing.Color.White
        Me.LbCard79.ImageKey = "(none)"
        Me.LbCard79.ImageList = Me.ImgLst1
        Me.LbCard79.Location = New System.Drawing.Point(18, 6808)
        Me.LbCard79.Name = "LbCard79"
        Me.LbCard79.Size = New System.Drawing.Size(25, 25)
        Me.LbCard79.TabIndex = 482
        Me.LbCard79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard79.Visible = False
        '
        'LbCard78
        '
        Me.LbCard78.BackColor = System.Drawing.Color.White
        Me.LbCard78.ImageKey = "(none)"
        Me.LbCard78.ImageList = Me.ImgLst1
        Me.LbCard78.Location = New System.Drawing.Point(18, 6720)
        Me.LbCard78.Name = "LbCard78"
        Me.LbCard78.Size = New System.Drawing.Size(25, 25)
        Me.LbCard78.TabIndex = 482
        Me.LbCard78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard78.Visible = False
        '
        'LbCard77
        '
        Me.LbCard77.BackColor = System.Drawing.Color.White
        Me.LbCard77.ImageKey = "(none)"
        Me.LbCard77.ImageList = Me.ImgLst1
        Me.LbCard77.Location = New System.Drawing.Point(18, 6634)
        Me.LbCard77.Name = "LbCard77"
        Me.LbCard77.Size = New System.Drawing.Size(25, 25)
        Me.LbCard77.TabIndex = 482
        Me.LbCard77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard77.Visible = False
        '
        'LbCard76
        '
        Me.LbCard76.BackColor = System.Drawing.Color.White
        Me.LbCard76.ImageKey = "(none)"
        Me.LbCard76.ImageList = Me.ImgLst1
        Me.LbCard76.Location = New System.Drawing.Point(18, 6548)
        Me.LbCard76.Name = "LbCard76"
        Me.LbCard76.Size = New System.Drawing.Size(25, 25)
        Me.LbCard76.TabIndex = 482
        Me.LbCard76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard76.Visible = False
        '
        'LbCard75
        '
        Me.LbCard75.BackColor = System.Drawing.Color.White
        Me.LbCard75.ImageKey = "(none)"
        Me.LbCard75.ImageList = Me.ImgLst1
        Me.LbCard75.Location = New System.Drawing.Point(18, 6460)
        Me.LbCard75.Name = "LbCard75"
        Me.LbCard75.Size = New System.Drawing.Size(25, 25)
        Me.LbCard75.TabIndex = 482
        Me.LbCard75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard75.Visible = False
        '
        'LbCard74
        '
        Me.LbCard74.BackColor = System.Drawing.Color.White
        Me.LbCard74.ImageKey = "(none)"
        Me.LbCard74.ImageList = Me.ImgLst1
        Me.LbCard74.Location = New System.Drawing.Point(18, 6376)
        Me.LbCard74.Name = "LbCard74"
        Me.LbCard74.Size = New System.Drawing.Size(25, 25)
        Me.LbCard74.TabIndex = 482
        Me.LbCard74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard74.Visible = False
        '
        'LbCard73
        '
        Me.LbCard73.BackColor = System.Drawing.Color.White
        Me.LbCard73.ImageKey = "(none)"
        Me.LbCard73.ImageList = Me.ImgLst1
        Me.LbCard73.Location = New System.Drawing.Point(18, 6284)
        Me.LbCard73.Name = "LbCard73"
        Me.LbCard73.Size = New System.Drawing.Size(25, 25)
        Me.LbCard73.TabIndex = 482
        Me.LbCard73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard73.Visible = False
        '
        'LbCard72
        '
        Me.LbCard72.BackColor = System.Drawing.Color.White
        Me.LbCard72.ImageKey = "(none)"
        Me.LbCard72.ImageList = Me.ImgLst1
        Me.LbCard72.Location = New System.Drawing.Point(18, 6195)
        Me.LbCard72.Name = "LbCard72"
        Me.LbCard72.Size = New System.Drawing.Size(25, 25)
        Me.LbCard72.TabIndex = 482
        Me.LbCard72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard72.Visible = False
        '
        'LbCard71
        '
        Me.LbCard71.BackColor = System.Drawing.Color.White
        Me.LbCard71.ImageKey = "(none)"
        Me.LbCard71.ImageList = Me.ImgLst1
        Me.LbCard71.Location = New System.Drawing.Point(18, 6109)
        Me.LbCard71.Name = "LbCard71"
        Me.LbCard71.Size = New System.Drawing.Size(25, 25)
        Me.LbCard71.TabIndex = 482
        Me.LbCard71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard71.Visible = False
        '
        'LbCard70
        '
        Me.LbCard70.BackColor = System.Drawing.Color.White
        Me.LbCard70.ImageKey = "(none)"
        Me.LbCard70.ImageList = Me.ImgLst1
        Me.LbCard70.Location = New System.Drawing.Point(18, 6020)
        Me.LbCard70.Name = "LbCard70"
        Me.LbCard70.Size = New System.Drawing.Size(25, 25)
        Me.LbCard70.TabIndex = 482
        Me.LbCard70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard70.Visible = False
        '
        'LbCard69
        '
        Me.LbCard69.BackColor = System.Drawing.Color.White
        Me.LbCard69.ImageKey = "(none)"
        Me.LbCard69.ImageList = Me.ImgLst1
        Me.LbCard69.Location = New System.Drawing.Point(18, 5935)
        Me.LbCard69.Name = "LbCard69"
        Me.LbCard69.Size = New System.Drawing.Size(25, 25)
        Me.LbCard69.TabIndex = 482
        Me.LbCard69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard69.Visible = False
        '
        'LbCard68
        '
        Me.LbCard68.BackColor = System.Drawing.Color.White
        Me.LbCard68.ImageKey = "(none)"
        Me.LbCard68.ImageList = Me.ImgLst1
        Me.LbCard68.Location = New System.Drawing.Point(18, 5846)
        Me.LbCard68.Name = "LbCard68"
        Me.LbCard68.Size = New System.Drawing.Size(25, 25)
        Me.LbCard68.TabIndex = 482
        Me.LbCard68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard68.Visible = False
        '
        'LbCard67
        '
        Me.LbCard67.BackColor = System.Drawing.Color.White
        Me.LbCard67.ImageKey = "(none)"
        Me.LbCard67.ImageList = Me.ImgLst1
        Me.LbCard67.Location = New System.Drawing.Point(18, 5759)
        Me.LbCard67.Name = "LbCard67"
        Me.LbCard67.Size = New System.Drawing.Size(25, 25)
        Me.LbCard67.TabIndex = 482
        Me.LbCard67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard67.Visible = False
        '
        'LbCard66
        '
        Me.LbCard66.BackColor = System.Drawing.Color.White
        Me.LbCard66.ImageKey = "(none)"
        Me.LbCard66.ImageList = Me.ImgLst1
        Me.LbCard66.Location = New System.Drawing.Point(18, 5668)
        Me.LbCard66.Name = "LbCard66"
        Me.LbCard66.Size = New System.Drawing.Size(25, 25)
        Me.LbCard66.TabIndex = 482
        Me.LbCard66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard66.Visible = False
        '
        'LbCard65
        '
        Me.LbCard65.BackColor = System.Drawing.Color.White
        Me.LbCard65.ImageKey = "(none)"
        Me.LbCard65.ImageList = Me.ImgLst1
        Me.LbCard65.Location = New System.Drawing.Point(18, 5583)
        Me.LbCard65.Name = "LbCard65"
        Me.LbCard65.Size = New System.Drawing.Size(25, 25)
        Me.LbCard65.TabIndex = 482
        Me.LbCard65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard65.Visible = False
        '
        'LbCard64
        '
        Me.LbCard64.BackColor = System.Drawing.Color.White
        Me.LbCard64.ImageKey = "(none)"
        Me.LbCard64.ImageList = Me.ImgLst1
        Me.LbCard64.Location = New System.Drawing.Point(18, 5495)
        Me.LbCard64.Name = "LbCard64"
        Me.LbCard64.Size = New System.Drawing.Size(25, 25)
        Me.LbCard64.TabIndex = 482
        Me.LbCard64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard64.Visible = False
        '
        'LbCard63
        '
        Me.LbCard63.BackColor = System.Drawing.Color.White
        Me.LbCard63.ImageKey = "(none)"
        Me.LbCard63.ImageList = Me.ImgLst1
        Me.LbCard63.Location = New System.Drawing.Point(18, 5406)
        Me.LbCard63.Name = "LbCard63"
        Me.LbCard63.Size = New System.Drawing.Size(25, 25)
        Me.LbCard63.TabIndex = 482
        Me.LbCard63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard63.Visible = False
        '
        'LbCard62
        '
        Me.LbCard62.BackColor = System.Drawing.Color.White
        Me.LbCard62.ImageKey = "(none)"
        Me.LbCard62.ImageList = Me.ImgLst1
        Me.LbCard62.Location = New System.Drawing.Point(18, 5319)
        Me.LbCard62.Name = "LbCard62"
        Me.LbCard62.Size = New System.Drawing.Size(25, 25)
        Me.LbCard62.TabIndex = 482
        Me.LbCard62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard62.Visible = False
        '
        'LbCard61
        '
        Me.LbCard61.BackColor = System.Drawing.Color.White
        Me.LbCard61.ImageKey = "(none)"
        Me.LbCard61.ImageList = Me.ImgLst1
        Me.LbCard61.Location = New System.Drawing.Point(18, 5230)
        Me.LbCard61.Name = "LbCard61"
        Me.LbCard61.Size = New System.Drawing.Size(25, 25)
        Me.LbCard61.TabIndex = 482
        Me.LbCard61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard61.Visible = False
        '
        'LbCard60
        '
        Me.LbCard60.BackColor = System.Drawing.Color.White
        Me.LbCard60.ImageKey = "(none)"
        Me.LbCard60.ImageList = Me.ImgLst1
        Me.LbCard60.Location = New System.Drawing.Point(18, 5142)
        Me.LbCard60.Name = "LbCard60"
        Me.LbCard60.Size = New System.Drawing.Size(25, 25)
        Me.LbCard60.TabIndex = 482
        Me.LbCard60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard60.Visible = False
        '
        'LbCard59
        '
        Me.LbCard59.BackColor = System.Drawing.Color.White
        Me.LbCard59.ImageKey = "(none)"
        Me.LbCard59.ImageList = Me.ImgLst1
        Me.LbCard59.Location = New System.Drawing.Point(18, 5056)
        Me.LbCard59.Name = "LbCard59"
        Me.LbCard59.Size = New System.Drawing.Size(25, 25)
        Me.LbCard59.TabIndex = 482
        Me.LbCard59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard59.Visible = False
        '
        'LbCard58
        '
        Me.LbCard58.BackColor = System.Drawing.Color.White
        Me.LbCard58.ImageKey = "(none)"
        Me.LbCard58.ImageList = Me.ImgLst1
        Me.LbCard58.Location = New System.Drawing.Point(18, 4964)
        Me.LbCard58.Name = "LbCard58"
        Me.LbCard58.Size = New System.Drawing.Size(25, 25)
        Me.LbCard58.TabIndex = 482
        Me.LbCard58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard58.Visible = False
        '
        'LbCard57
        '
        Me.LbCard57.BackColor = System.Drawing.Color.White
        Me.LbCard57.ImageKey = "(none)"
        Me.LbCard57.ImageList = Me.ImgLst1
        Me.LbCard57.Location = New System.Drawing.Point(18, 4879)
        Me.LbCard57.Name = "LbCard57"
        Me.LbCard57.Size = New System.Drawing.Size(25, 25)
        Me.LbCard57.TabIndex = 482
        Me.LbCard57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard57.Visible = False
        '
        'LbCard56
        '
        Me.LbCard56.BackColor = System.Drawing.Color.White
        Me.LbCard56.ImageKey = "(none)"
        Me.LbCard56.ImageList = Me.ImgLst1
        Me.LbCard56.Location = New System.Drawing.Point(18, 4791)
        Me.LbCard56.Name = "LbCard56"
        Me.LbCard56.Size = New System.Drawing.Size(25, 25)
        Me.LbCard56.TabIndex = 482
        Me.LbCard56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard56.Visible = False
        '
        'LbCard55
        '
        Me.LbCard55.BackColor = System.Drawing.Color.White
        Me.LbCard55.ImageKey = "(none)"
        Me.LbCard55.ImageList = Me.ImgLst1
        Me.LbCard55.Location = New System.Drawing.Point(18, 4705)
        Me.LbCard55.Name = "LbCard55"
        Me.LbCard55.Size = New System.Drawing.Size(25, 25)
        Me.LbCard55.TabIndex = 482
        Me.LbCard55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard55.Visible = False
        '
        'LbCard54
        '
        Me.LbCard54.BackColor = System.Drawing.Color.White
        Me.LbCard54.ImageKey = "(none)"
        Me.LbCard54.ImageList = Me.ImgLst1
        Me.LbCard54.Location = New System.Drawing.Point(18, 4615)
        Me.LbCard54.Name = "LbCard54"
        Me.LbCard54.Size = New System.Drawing.Size(25, 25)
        Me.LbCard54.TabIndex = 482
        Me.LbCard54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard54.Visible = False
        '
        'LbCard53
        '
        Me.LbCard53.BackColor = System.Drawing.Color.White
        Me.LbCard53.ImageKey = "(none)"
        Me.LbCard53.ImageList = Me.ImgLst1
        Me.LbCard53.Location = New System.Drawing.Point(18, 4527)
        Me.LbCard53.Name = "LbCard53"
        Me.LbCard53.Size = New System.Drawing.Size(25, 25)
        Me.LbCard53.TabIndex = 482
        Me.LbCard53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard53.Visible = False
        '
        'LbCard52
        '
        Me.LbCard52.BackColor = System.Drawing.Color.White
        Me.LbCard52.ImageKey = "(none)"
        Me.LbCard52.ImageList = Me.ImgLst1
        Me.LbCard52.Location = New System.Drawing.Point(18, 4443)
        Me.LbCard52.Name = "LbCard52"
        Me.LbCard52.Size = New System.Drawing.Size(25, 25)
        Me.LbCard52.TabIndex = 482
        Me.LbCard52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard52.Visible = False
        '
        'LbCard51
        '
        Me.LbCard51.BackColor = System.Drawing.Color.White
        Me.LbCard51.ImageKey = "(none)"
        Me.LbCard51.ImageList = Me.ImgLst1
        Me.LbCard51.Location = New System.Drawing.Point(18, 4355)
        Me.LbCard51.Name = "LbCard51"
        Me.LbCard51.Size = New System.Drawing.Size(25, 25)
        Me.LbCard51.TabIndex = 482
        Me.LbCard51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard51.Visible = False
        '
        'LbCard50
        '
        Me.LbCard50.BackColor = System.Drawing.Color.White
        Me.LbCard50.ImageKey = "(none)"
        Me.LbCard50.ImageList = Me.ImgLst1
        Me.LbCard50.Location = New System.Drawing.Point(18, 4267)
        Me.LbCard50.Name = "LbCard50"
        Me.LbCard50.Size = New System.Drawing.Size(25, 25)
        Me.LbCard50.TabIndex = 481
        Me.LbCard50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard50.Visible = False
        '
        'LbCard49
        '
        Me.LbCard49.BackColor = System.Drawing.Color.White
        Me.LbCard49.ImageKey = "(none)"
        Me.LbCard49.ImageList = Me.ImgLst1
        Me.LbCard49.Location = New System.Drawing.Point(18, 4180)
        Me.LbCard49.Name = "LbCard49"
        Me.LbCard49.Size = New System.Drawing.Size(25, 25)
        Me.LbCard49.TabIndex = 481
        Me.LbCard49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard49.Visible = False
        '
        'LbCard48
        '
        Me.LbCard48.BackColor = System.Drawing.Color.White
        Me.LbCard48.ImageKey = "(none)"
        Me.LbCard48.ImageList = Me.ImgLst1
        Me.LbCard48.Location = New System.Drawing.Point(18, 4096)
        Me.LbCard48.Name = "LbCard48"
        Me.LbCard48.Size = New System.Drawing.Size(25, 25)
        Me.LbCard48.TabIndex = 481
        Me.LbCard48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard48.Visible = False
        '
        'LbCard47
        '
        Me.LbCard47.BackColor = System.Drawing.Color.White
        Me.LbCard47.ImageKey = "(none)"
        Me.LbCard47.ImageList = Me.ImgLst1
        Me.LbCard47.Location = New System.Drawing.Point(18, 4009)
        Me.LbCard47.Name = "LbCard47"
        Me.LbCard47.Size = New System.Drawing.Size(25, 25)
        Me.LbCard47.TabIndex = 481
        Me.LbCard47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard47.Visible = False
        '
        'LbCard46
        '
        Me.LbCard46.BackColor = System.Drawing.Color.White
        Me.LbCard46.ImageKey = "(none)"
        Me.LbCard46.ImageList = Me.ImgLst1
        Me.LbCard46.Location = New System.Drawing.Point(18, 3924)
        Me.LbCard46.Name = "LbCard46"
        Me.LbCard46.Size = New System.Drawing.Size(25, 25)
        Me.LbCard46.TabIndex = 481
        Me.LbCard46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard46.Visible = False
        '
        'LbCard45
        '
        Me.LbCard45.BackColor = System.Drawing.Color.White
        Me.LbCard45.ImageKey = "(none)"
        Me.LbCard45.ImageList = Me.ImgLst1
        Me.LbCard45.Location = New System.Drawing.Point(18, 3838)
        Me.LbCard45.Name = "LbCard45"
        Me.LbCard45.Size = New System.Drawing.Size(25, 25)
        Me.LbCard45.TabIndex = 481
        Me.LbCard45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard45.Visible = False
        '
        'LbCard44
        '
        Me.LbCard44.BackColor = System.Drawing.Color.White
        Me.LbCard44.ImageKey = "(none)"
        Me.LbCard44.ImageList = Me.ImgLst1
        Me.LbCard44.Location = New System.Drawing.Point(18, 3760)
        Me.LbCard44.Name = "LbCard44"
        Me.LbCard44.Size = New System.Drawing.Size(25, 25)
        Me.LbCard44.TabIndex = 480
        Me.LbCard44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard44.Visible = False
        '
        'LbCard43
        '
        Me.LbCard43.BackColor = System.Drawing.Color.White
        Me.LbCard43.ImageKey = "(none)"
        Me.LbCard43.ImageList = Me.ImgLst1
        Me.LbCard43.Location = New System.Drawing.Point(18, 3677)
        Me.LbCard43.Name = "LbCard43"
        Me.LbCard43.Size = New System.Drawing.Size(25, 25)
        Me.LbCard43.TabIndex = 479
        Me.LbCard43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard43.Visible = False
        '
        'LbCard42
        '
        Me.LbCard42.BackColor = System.Drawing.Color.White
        Me.LbCard42.ImageKey = "(none)"
        Me.LbCard42.ImageList = Me.ImgLst1
        Me.LbCard42.Location = New System.Drawing.Point(18, 3590)
        Me.LbCard42.Name = "LbCard42"
        Me.LbCard42.Size = New System.Drawing.Size(25, 25)
        Me.LbCard42.TabIndex = 479
        Me.LbCard42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard41
        '
        Me.LbCard41.BackColor = System.Drawing.Color.White
        Me.LbCard41.ImageKey = "(none)"
        Me.LbCard41.ImageList = Me.ImgLst1
        Me.LbCard41.Location = New System.Drawing.Point(18, 3501)
        Me.LbCard41.Name = "LbCard41"
        Me.LbCard41.Size = New System.Drawing.Size(25, 25)
        Me.LbCard41.TabIndex = 478
        Me.LbCard41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard40
        '
        Me.LbCard40.BackColor = System.Drawing.Color.White
        Me.LbCard40.ImageKey = "(none)"
        Me.LbCard40.ImageList = Me.ImgLst1
        Me.LbCard40.Location = New System.Drawing.Point(18, 3415)
        Me.LbCard40.Name = "LbCard40"
        Me.LbCard40.Size = New System.Drawing.Size(25, 25)
        Me.LbCard40.TabIndex = 477
        Me.LbCard40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard39
        '
        Me.LbCard39.BackColor = System.Drawing.Color.White
        Me.LbCard39.ImageKey = "(none)"
        Me.LbCard39.ImageList = Me.ImgLst1
        Me.LbCard39.Location = New System.Drawing.Point(18, 3330)
        Me.LbCard39.Name = "LbCard39"
        Me.LbCard39.Size = New System.Drawing.Size(25, 25)
        Me.LbCard39.TabIndex = 477
        Me.LbCard39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard38
        '
        Me.LbCard38.BackColor = System.Drawing.Color.White
        Me.LbCard38.ImageKey = "(none)"
        Me.LbCard38.ImageList = Me.ImgLst1
        Me.LbCard38.Location = New System.Drawing.Point(18, 3245)
        Me.LbCard38.Name = "LbCard38"
        Me.LbCard38.Size = New System.Drawing.Size(25, 25)
        Me.LbCard38.TabIndex = 477
        Me.LbCard38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard37
        '
        Me.LbCard37.BackColor = System.Drawing.Color.White
        Me.LbCard37.ImageKey = "(none)"
        Me.LbCard37.ImageList = Me.ImgLst1
        Me.LbCard37.Location = New System.Drawing.Point(18, 3156)
        Me.LbCard37.Name = "LbCard37"
        Me.LbCard37.Size = New System.Drawing.Size(25, 25)
        Me.LbCard37.TabIndex = 477
        Me.LbCard37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard36
        '
        Me.LbCard36.BackColor = System.Drawing.Color.White
        Me.LbCard36.ImageKey = "(none)"
        Me.LbCard36.ImageList = Me.ImgLst1
        Me.LbCard36.Location = New System.Drawing.Point(18, 3069)
        Me.LbCard36.Name = "LbCard36"
        Me.LbCard36.Size = New System.Drawing.Size(25, 25)
        Me.LbCard36.TabIndex = 476
        Me.LbCard36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard35
        '
        Me.LbCard35.BackColor = System.Drawing.Color.White
        Me.LbCard35.ImageKey = "(none)"
        Me.LbCard35.ImageList = Me.ImgLst1
        Me.LbCard35.Location = New System.Drawing.Point(18, 2984)
        Me.LbCard35.Name = "LbCard35"
        Me.LbCard35.Size = New System.Drawing.Size(25, 25)
        Me.LbCard35.TabIndex = 476
        Me.LbCard35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard34
        '
        Me.LbCard34.BackColor = System.Drawing.Color.White
        Me.LbCard34.ImageKey = "(none)"
        Me.LbCard34.ImageList = Me.ImgLst1
        Me.LbCard34.Location = New System.Drawing.Point(18, 2898)
        Me.LbCard34.Name = "LbCard34"
        Me.LbCard34.Size = New System.Drawing.Size(25, 25)
        Me.LbCard34.TabIndex = 476
        Me.LbCard34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard33
        '
        Me.LbCard33.BackColor = System.Drawing.Color.White
        Me.LbCard33.ImageKey = "(none)"
        Me.LbCard33.ImageList = Me.ImgLst1
        Me.LbCard33.Location = New System.Drawing.Point(18, 2812)
        Me.LbCard33.Name = "LbCard33"
        Me.LbCard33.Size = New System.Drawing.Size(25, 25)
        Me.LbCard33.TabIndex = 476
        Me.LbCard33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard32
        '
        Me.LbCard32.BackColor = System.Drawing.Color.White
        Me.LbCard32.ImageKey = "(none)"
        Me.LbCard32.ImageList = Me.ImgLst1
        Me.LbCard32.Location = New System.Drawing.Point(18, 2725)
        Me.LbCard32.Name = "LbCard32"
        Me.LbCard32.Size = New System.Drawing.Size(25, 25)
        Me.LbCard32.TabIndex = 476
        Me.LbCard32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard31
        '
        Me.LbCard31.BackColor = System.Drawing.Color.White
        Me.LbCard31.ImageKey = "(none)"
        Me.LbCard31.ImageList = Me.ImgLst1
        Me.LbCard31.Location = New System.Drawing.Point(18, 2637)
        Me.LbCard31.Name = "LbCard31"
        Me.LbCard31.Size = New System.Drawing.Size(25, 25)
        Me.LbCard31.TabIndex = 475
        Me.LbCard31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard30
        '
        Me.LbCard30.BackColor = System.Drawing.Color.White
        Me.LbCard30.ImageKey = "(none)"
        Me.LbCard30.ImageList = Me.ImgLst1
        Me.LbCard30.Location = New System.Drawing.Point(18, 2552)
        Me.LbCard30.Name = "LbCard30"
        Me.LbCard30.Size = New System.Drawing.Size(25, 25)
        Me.LbCard30.TabIndex = 474
        Me.LbCard30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard29
        '
        Me.LbCard29.BackColor = System.Drawing.Color.White
        Me.LbCard29.ImageKey = "(none)"
        Me.LbCard29.ImageList = Me.ImgLst1
        Me.LbCard29.Location = New System.Drawing.Point(18, 2464)
        Me.LbCard29.Name = "LbCard29"
        Me.LbCard29.Size = New System.Drawing.Size(25, 25)
        Me.LbCard29.TabIndex = 473
        Me.LbCard29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard28
        '
        Me.LbCard28.BackColor = System.Drawing.Color.White
        Me.LbCard28.ImageKey = "(none)"
        Me.LbCard28.ImageList = Me.ImgLst1
        Me.LbCard28.Location = New System.Drawing.Point(18, 2378)
        Me.LbCard28.Name = "LbCard28"
        Me.LbCard28.Size = New System.Drawing.Size(25, 25)
        Me.LbCard28.TabIndex = 472
        Me.LbCard28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard27
        '
        Me.LbCard27.BackColor = System.Drawing.Color.White
        Me.LbCard27.ImageKey = "(none)"
        Me.LbCard27.ImageList = Me.ImgLst1
        Me.LbCard27.Location = New System.Drawing.Point(18, 2293)
        Me.LbCard27.Name = "LbCard27"
        Me.LbCard27.Size = New System.Drawing.Size(25, 25)
        Me.LbCard27.TabIndex = 471
        Me.LbCard27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard26
        '
        Me.LbCard26.BackColor = System.Drawing.Color.White
        Me.LbCard26.ImageKey = "(none)"
        Me.LbCard26.ImageList = Me.ImgLst1
        Me.LbCard26.Location = New System.Drawing.Point(18, 2207)
        Me.LbCard26.Name = "LbCard26"
        Me.LbCard26.Size = New System.Drawing.Size(25, 25)
        Me.LbCard26.TabIndex = 470
        Me.LbCard26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard25
        '
        Me.LbCard25.BackColor = System.Drawing.Color.White
        Me.LbCard25.ImageKey = "(none)"
        Me.LbCard25.ImageList = Me.ImgLst1
        Me.LbCard25.Location = New System.Drawing.Point(18, 2123)
        Me.LbCard25.Name = "LbCard25"
        Me.LbCard25.Size = New System.Drawing.Size(25, 25)
        Me.LbCard25.TabIndex = 469
        Me.LbCard25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard24
        '
        Me.LbCard24.BackColor = System.Drawing.Color.White
        Me.LbCard24.ImageKey = "(none)"
        Me.LbCard24.ImageList = Me.ImgLst1
        Me.LbCard24.Location = New System.Drawing.Point(18, 2035)
        Me.LbCard24.Name = "LbCard24"
        Me.LbCard24.Size = New System.Drawing.Size(25, 25)
        Me.LbCard24.TabIndex = 468
        Me.LbCard24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard23
        '
        Me.LbCard23.BackColor = System.Drawing.Color.White
        Me.LbCard23.ImageKey = "(none)"
        Me.LbCard23.ImageList = Me.ImgLst1
        Me.LbCard23.Location = New System.Drawing.Point(18, 1948)
        Me.LbCard23.Name = "LbCard23"
        Me.LbCard23.Size = New System.Drawing.Size(25, 25)
        Me.LbCard23.TabIndex = 467
        Me.LbCard23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard22
        '
        Me.LbCard22.BackColor = System.Drawing.Color.White
        Me.LbCard22.ImageKey = "(none)"
        Me.LbCard22.ImageList = Me.ImgLst1
        Me.LbCard22.Location = New System.Drawing.Point(18, 1862)
        Me.LbCard22.Name = "LbCard22"
        Me.LbCard22.Size = New System.Drawing.Size(25, 25)
        Me.LbCard22.TabIndex = 466
        Me.LbCard22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard21
        '
        Me.LbCard21.BackColor = System.Drawing.Color.White
        Me.LbCard21.ImageKey = "(none)"
        Me.LbCard21.ImageList = Me.ImgLst1
        Me.LbCard21.Location = New System.Drawing.Point(18, 1771)
        Me.LbCard21.Name = "LbCard21"
        Me.LbCard21.Size = New System.Drawing.Size(25, 25)
        Me.LbCard21.TabIndex = 465
        Me.LbCard21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard20
        '
        Me.LbCard20.BackColor = System.Drawing.Color.White
        Me.LbCard20.ImageKey = "(none)"
        Me.LbCard20.ImageList = Me.ImgLst1
        Me.LbCard20.Location = New System.Drawing.Point(18, 1683)
        Me.LbCard20.Name = "LbCard20"
        Me.LbCard20.Size = New System.Drawing.Size(25, 25)
        Me.LbCard20.TabIndex = 464
        Me.LbCard20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard19
        '
        Me.LbCard19.BackColor = System.Drawing.Color.White
        Me.LbCard19.ImageKey = "(none)"
        Me.LbCard19.ImageList = Me.ImgLst1
        Me.LbCard19.Location = New System.Drawing.Point(18, 1596)
        Me.LbCard19.Name = "LbCard19"
        Me.LbCard19.Size = New System.Drawing.Size(25, 25)
        Me.LbCard19.TabIndex = 464
        Me.LbCard19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard18
        '
        Me.LbCard18.BackColor = System.Drawing.Color.White
        Me.LbCard18.ImageKey = "(none)"
        Me.LbCard18.ImageList = Me.ImgLst1
        Me.LbCard18.Location = New System.Drawing.Point(18, 1508)
        Me.LbCard18.Name = "LbCard18"
        Me.LbCard18.Size = New System.Drawing.Size(25, 25)
        Me.LbCard18.TabIndex = 464
        Me.LbCard18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard17
        '
        Me.LbCard17.BackColor = System.Drawing.Color.White
        Me.LbCard17.ImageKey = "(none)"
        Me.LbCard17.ImageList = Me.ImgLst1
        Me.LbCard17.Location = New System.Drawing.Point(18, 1421)
        Me.LbCard17.Name = "LbCard17"
        Me.LbCard17.Size = New System.Drawing.Size(25, 25)
        Me.LbCard17.TabIndex = 463
        Me.LbCard17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard16
        '
        Me.LbCard16.BackColor = System.Drawing.Color.White
        Me.LbCard16.ImageKey = "(none)"
        Me.LbCard16.ImageList = Me.ImgLst1
        Me.LbCard16.Location = New System.Drawing.Point(18, 1336)
        Me.LbCard16.Name = "LbCard16"
        Me.LbCard16.Size = New System.Drawing.Size(25, 25)
        Me.LbCard16.TabIndex = 463
        Me.LbCard16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard15
        '
        Me.LbCard15.BackColor = System.Drawing.Color.White
        Me.LbCard15.ImageKey = "(none)"
        Me.LbCard15.ImageList = Me.ImgLst1
        Me.LbCard15.Location = New System.Drawing.Point(18, 1248)
        Me.LbCard15.Name = "LbCard15"
        Me.LbCard15.Size = New System.Drawing.Size(25, 25)
        Me.LbCard15.TabIndex = 462
        Me.LbCard15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard14
        '
        Me.LbCard14.BackColor = System.Drawing.Color.White
        Me.LbCard14.ImageKey = "(none)"
        Me.LbCard14.ImageList = Me.ImgLst1
        Me.LbCard14.Location = New System.Drawing.Point(18, 1162)
        Me.LbCard14.Name = "LbCard14"
        Me.LbCard14.Size = New System.Drawing.Size(25, 25)
        Me.LbCard14.TabIndex = 461
        Me.LbCard14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard13
        '
        Me.LbCard13.BackColor = System.Drawing.Color.White
        Me.LbCard13.ImageKey = "(none)"
        Me.LbCard13.ImageList = Me.ImgLst1
        Me.LbCard13.Location = New System.Drawing.Point(18, 1076)
        Me.LbCard13.Name = "LbCard13"
        Me.LbCard13.Size = New System.Drawing.Size(25, 25)
        Me.LbCard13.TabIndex = 460
        Me.LbCard13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard12
        '
        Me.LbCard12.BackColor = System.Drawing.Color.White
        Me.LbCard12.ImageKey = "(none)"
        Me.LbCard12.ImageList = Me.ImgLst1
        Me.LbCard12.Location = New System.Drawing.Point(18, 990)
        Me.LbCard12.Name = "LbCard12"
        Me.LbCard12.Size = New System.Drawing.Size(25, 25)
        Me.LbCard12.TabIndex = 459
        Me.LbCard12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard11
        '
        Me.LbCard11.BackColor = System.Drawing.Color.White
        Me.LbCard11.ImageKey = "(none)"
        Me.LbCard11.ImageList = Me.ImgLst1
        Me.LbCard11.Location = New System.Drawing.Point(18, 906)
        Me.LbCard11.Name = "LbCard11"
        Me.LbCard11.Size = New System.Drawing.Size(25, 25)
        Me.LbCard11.TabIndex = 458
        Me.LbCard11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard10
        '
        Me.LbCard10.BackColor = System.Drawing.Color.White
        Me.LbCard10.ImageKey = "(none)"
        Me.LbCard10.ImageList = Me.ImgLst1
        Me.LbCard10.Location = New System.Drawing.Point(18, 823)
        Me.LbCard10.Name = "LbCard10"
        Me.LbCard10.Size = New System.Drawing.Size(25, 25)
        Me.LbCard10.TabIndex = 457
        Me.LbCard10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard9
        '
        Me.LbCard9.BackColor = System.Drawing.Color.White
        Me.LbCard9.ImageKey = "(none)"
        Me.LbCard9.ImageList = Me.ImgLst1
        Me.LbCard9.Location = New System.Drawing.Point(18, 738)
        Me.LbCard9.Name = "LbCard9"
        Me.LbCard9.Size = New System.Drawing.Size(25, 25)
        Me.LbCard9.TabIndex = 457
        Me.LbCard9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard8
        '
        Me.LbCard8.BackColor = System.Drawing.Color.White
        Me.LbCard8.ImageKey = "(none)"
        Me.LbCard8.ImageList = Me.ImgLst1
        Me.LbCard8.Location = New System.Drawing.Point(18, 653)
        Me.LbCard8.Name = "LbCard8"
        Me.LbCard8.Size = New System.Drawing.Size(25, 25)
        Me.LbCard8.TabIndex = 456
        Me.LbCard8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard7
        '
        Me.LbCard7.BackColor = System.Drawing.Color.White
        Me.LbCard7.ImageKey = "(none)"
        Me.LbCard7.ImageList = Me.ImgLst1
        Me.LbCard7.Location = New System.Drawing.Point(18, 567)
        Me.LbCard7.Name = "LbCard7"
        Me.LbCard7.Size = New System.Drawing.Size(25, 25)
        Me.LbCard7.TabIndex = 455
        Me.LbCard7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard6
        '
        Me.LbCard6.BackColor = System.Drawing.Color.White
        Me.LbCard6.ImageKey = "(none)"
        Me.LbCard6.ImageList = Me.ImgLst1
        Me.LbCard6.Location = New System.Drawing.Point(18, 481)
        Me.LbCard6.Name = "LbCard6"
        Me.LbCard6.Size = New System.Drawing.Size(25, 25)
        Me.LbCard6.TabIndex = 454
        Me.LbCard6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard5
        '
        Me.LbCard5.BackColor = System.Drawing.Color.White
        Me.LbCard5.ImageList = Me.ImgLst1
        Me.LbCard5.Location = New System.Drawing.Point(18, 392)
        Me.LbCard5.Name = "LbCard5"
        Me.LbCard5.Size = New System.Drawing.Size(25, 25)
        Me.LbCard5.TabIndex = 454
        Me.LbCard5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard4
        '
        Me.LbCard4.BackColor = System.Drawing.Color.White
        Me.LbCard4.ImageList = Me.ImgLst1
        Me.LbCard4.Location = New System.Drawing.Point(18, 306)
        Me.LbCard4.Name = "LbCard4"
        Me.LbCard4.Size = New System.Drawing.Size(25, 25)
        Me.LbCard4.TabIndex = 453
        Me.LbCard4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard1
        '
        Me.LbCard1.BackColor = System.Drawing.Color.White
        Me.LbCard1.ForeColor = System.Drawing.Color.Black
        Me.LbCard1.ImageKey = "(none)"
        Me.LbCard1.ImageList = Me.ImgLst1
        Me.LbCard1.Location = New System.Drawing.Point(18, 48)
        Me.LbCard1.Name = "LbCard1"
        Me.LbCard1.Size = New System.Drawing.Size(25, 25)
        Me.LbCard1.TabIndex = 451
        Me.LbCard1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbCard2
        '
        Me.LbCard2.BackColor = System.Drawing.Color.White
        Me.LbCard2.ImageList = Me.ImgLst1
        Me.LbCard2.Location = New System.Drawing.Point(18, 134)
        Me.LbCard2.Name = "LbCard2"
        Me.LbCard2.Size = New System.Drawing.Size(25, 25)
        Me.LbCard2.TabIndex = 453
        '
        'LbCard3
        '
        Me.LbCard3.BackColor = System.Drawing.Color.White
        Me.LbCard3.ImageList = Me.ImgLst1
        Me.LbCard3.Location = New System.Drawing.Point(18, 220)
        Me.LbCard3.Name = "LbCard3"
        Me.LbCard3.Size = New System.Drawing.Size(25, 25)
        Me.LbCard3.TabIndex = 452
        Me.LbCard3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbBonus150
        '
        Me.LbBonus150.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus150.Image = CType(resources.GetObject("LbBonus150.Image"), System.Drawing.Image)
        Me.LbBonus150.Location = New System.Drawing.Point(82, 12952)
        Me.LbBonus150.Name = "LbBonus150"
        Me.LbBonus150.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus150.TabIndex = 450
        Me.LbBonus150.Text = "0"
        Me.LbBonus150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus150.Visible = False
        '
        'LbBonus149
        '
        Me.LbBonus149.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus149.Image = CType(resources.GetObject("LbBonus149.Image"), System.Drawing.Image)
        Me.LbBonus149.Location = New System.Drawing.Point(82, 12864)
        Me.LbBonus149.Name = "LbBonus149"
        Me.LbBonus149.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus149.TabIndex = 449
        Me.LbBonus149.Text = "0"
        Me.LbBonus149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus149.Visible = False
        '
        'LbBonus148
        '
        Me.LbBonus148.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus148.Image = CType(resources.GetObject("LbBonus148.Image"), System.Drawing.Image)
        Me.LbBonus148.Location = New System.Drawing.Point(83, 12779)
        Me.LbBonus148.Name = "LbBonus148"
        Me.LbBonus148.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus148.TabIndex = 448
        Me.LbBonus148.Text = "0"
        Me.LbBonus148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus148.Visible = False
        '
        'LbBonus147
        '
        Me.LbBonus147.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus147.Image = CType(resources.GetObject("LbBonus147.Image"), System.Drawing.Image)
        Me.LbBonus147.Location = New System.Drawing.Point(83, 12693)
        Me.LbBonus147.Name = "LbBonus147"
        Me.LbBonus147.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus147.TabIndex = 447
        Me.LbBonus147.Text = "0"
        Me.LbBonus147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus147.Visible = False
        '
        'LbBonus146
        '
        Me.LbBonus146.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus146.Image = CType(resources.GetObject("LbBonus146.Image"), System.Drawing.Image)
        Me.LbBonus146.Location = New System.Drawing.Point(83, 12608)
        Me.LbBonus146.Name = "LbBonus146"
        Me.LbBonus146.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus146.TabIndex = 446
        Me.LbBonus146.Text = "0"
        Me.LbBonus146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus146.Visible = False
        '
        'LbBonus145
        '
        Me.LbBonus145.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus145.Image = CType(resources.GetObject("LbBonus145.Image"), System.Drawing.Image)
        Me.LbBonus145.Location = New System.Drawing.Point(83, 12524)
        Me.LbBonus145.Name = "LbBonus145"
        Me.LbBonus145.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus145.TabIndex = 445
        Me.LbBonus145.Text = "0"
        Me.LbBonus145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus145.Visible = False
        '
        'LbBonus144
        '
        Me.LbBonus144.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus144.Image = CType(resources.GetObject("LbBonus144.Image"), System.Drawing.Image)
        Me.LbBonus144.Location = New System.Drawing.Point(83, 12439)
        Me.LbBonus144.Name = "LbBonus144"
        Me.LbBonus144.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus144.TabIndex = 444
        Me.LbBonus144.Text = "0"
        Me.LbBonus144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus144.Visible = False
        '
        'LbBonus143
        '
        Me.LbBonus143.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus143.Image = CType(resources.GetObject("LbBonus143.Image"), System.Drawing.Image)
        Me.LbBonus143.Location = New System.Drawing.Point(83, 12352)
        Me.LbBonus143.Name = "LbBonus143"
        Me.LbBonus143.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus143.TabIndex = 443
        Me.LbBonus143.Text = "0"
        Me.LbBonus143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus143.Visible = False
        '
        'LbBonus142
        '
        Me.LbBonus142.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus142.Image = CType(resources.GetObject("LbBonus142.Image"), System.Drawing.Image)
        Me.LbBonus142.Location = New System.Drawing.Point(83, 12267)
        Me.LbBonus142.Name = "LbBonus142"
        Me.LbBonus142.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus142.TabIndex = 442
        Me.LbBonus142.Text = "0"
        Me.LbBonus142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus142.Visible = False
        '
        'LbBonus141
        '
        Me.LbBonus141.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus141.Image = CType(resources.GetObject("LbBonus141.Image"), System.Drawing.Image)
        Me.LbBonus141.Location = New System.Drawing.Point(83, 12182)
        Me.LbBonus141.Name = "LbBonus141"
        Me.LbBonus141.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus141.TabIndex = 441
        Me.LbBonus141.Text = "0"
        Me.LbBonus141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus141.Visible = False
        '
        'LbBonus140
        '
        Me.LbBonus140.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class
