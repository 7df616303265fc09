Partial Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_120Cards))
        Me.PnlResultPanelContainer.Location = New System.Drawing.Point(883, 136)
        Me.PnlResultPanelContainer.Name = "PnlResultPanelContainer"
        Me.PnlResultPanelContainer.Size = New System.Drawing.Size(141, 557)
        Me.PnlResultPanelContainer.TabIndex = 16
        '
        'PnlResultPanel
        '
        Me.PnlResultPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlResultPanel.BackColor = System.Drawing.SystemColors.Control
        Me.PnlResultPanel.BackgroundImage = CType(resources.GetObject("PnlResultPanel.BackgroundImage"), System.Drawing.Image)
        Me.PnlResultPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlResultPanel.Controls.Add(Me.LbCard128)
        Me.PnlResultPanel.Controls.Add(Me.LbCard150)
        Me.PnlResultPanel.Controls.Add(Me.LbCard149)
        Me.PnlResultPanel.Controls.Add(Me.LbCard148)
        Me.PnlResultPanel.Controls.Add(Me.LbCard147)
        Me.PnlResultPanel.Controls.Add(Me.LbCard146)
        Me.PnlResultPanel.Controls.Add(Me.LbCard145)
        Me.PnlResultPanel.Controls.Add(Me.LbCard144)
        Me.PnlResultPanel.Controls.Add(Me.LbCard143)
        Me.PnlResultPanel.Controls.Add(Me.LbCard142)
        Me.PnlResultPanel.Controls.Add(Me.LbCard141)
        Me.PnlResultPanel.Controls.Add(Me.LbCard140)
        Me.PnlResultPanel.Controls.Add(Me.LbCard139)
        Me.PnlResultPanel.Controls.Add(Me.LbCard138)
        Me.PnlResultPanel.Controls.Add(Me.LbCard137)
        Me.PnlResultPanel.Controls.Add(Me.LbCard136)
        Me.PnlResultPanel.Controls.Add(Me.LbCard135)
        Me.PnlResultPanel.Controls.Add(Me.LbCard134)
        Me.PnlResultPanel.Controls.Add(Me.LbCard133)
        Me.PnlResultPanel.Controls.Add(Me.LbCard132)
        Me.PnlResultPanel.Controls.Add(Me.LbCard131)
        Me.PnlResultPanel.Controls.Add(Me.LbCard130)
        Me.PnlResultPanel.Controls.Add(Me.LbCard129)
        Me.PnlResultPanel.Controls.Add(Me.LbCard127)
        Me.PnlResultPanel.Controls.Add(Me.LbCard126)
        Me.PnlResultPanel.Controls.Add(Me.LbCard125)
        Me.PnlResultPanel.Controls.Add(Me.LbCard124)
        Me.PnlResultPanel.Controls.Add(Me.LbCard123)
        Me.PnlResultPanel.Controls.Add(Me.LbCard122)
        Me.PnlResultPanel.Controls.Add(Me.LbCard121)
        Me.PnlResultPanel.Controls.Add(Me.LbCard120)
        Me.PnlResultPanel.Controls.Add(Me.LbCard119)
        Me.PnlResultPanel.Controls.Add(Me.LbCard118)
        Me.PnlResultPanel.Controls.Add(Me.LbCard117)
        Me.PnlResultPanel.Controls.Add(Me.LbCard116)
        Me.PnlResultPanel.Controls.Add(Me.LbCard115)
        Me.PnlResultPanel.Controls.Add(Me.LbCard114)
        Me.PnlResultPanel.Controls.Add(Me.LbCard113)
        Me.PnlResultPanel.Controls.Add(Me.LbCard112)
        Me.PnlResultPanel.Controls.Add(Me.LbCard111)
        Me.PnlResultPanel.Controls.Add(Me.LbCard110)
        Me.PnlResultPanel.Controls.Add(Me.LbCard109)
        Me.PnlResultPanel.Controls.Add(Me.LbCard108)
        Me.PnlResultPanel.Controls.Add(Me.LbCard107)
        Me.PnlResultPanel.Controls.Add(Me.LbCard106)
        Me.PnlResultPanel.Controls.Add(Me.LbCard105)
        Me.PnlResultPanel.Controls.Add(Me.LbCard104)
        Me.PnlResultPanel.Controls.Add(Me.LbCard103)
        Me.PnlResultPanel.Controls.Add(Me.LbCard102)
        Me.PnlResultPanel.Controls.Add(Me.LbCard101)
        Me.PnlResultPanel.Controls.Add(Me.LbCard100)
        Me.PnlResultPanel.Controls.Add(Me.LbCard99)
        Me.PnlResultPanel.Controls.Add(Me.LbCard98)
        Me.PnlResultPanel.Controls.Add(Me.LbCard97)
        Me.PnlResultPanel.Controls.Add(Me.LbCard96)
        Me.PnlResultPanel.Controls.Add(Me.LbCard95)
        Me.PnlResultPanel.Controls.Add(Me.LbCard94)
        Me.PnlResultPanel.Controls.Add(Me.LbCard93)
        Me.PnlResultPanel.Controls.Add(Me.LbCard92)
        Me.PnlResultPanel.Controls.Add(Me.LbCard91)
        Me.PnlResultPanel.Controls.Add(Me.LbCard90)
        Me.PnlResultPanel.Controls.Add(Me.LbCard89)
        Me.PnlResultPanel.Controls.Add(Me.LbCard88)
        Me.PnlResultPanel.Controls.Add(Me.LbCard87)
        Me.PnlResultPanel.Controls.Add(Me.LbCard86)
        Me.PnlResultPanel.Controls.Add(Me.LbCard85)
        Me.PnlResultPanel.Controls.Add(Me.LbCard84)
        Me.PnlResultPanel.Controls.Add(Me.LbCard83)
        Me.PnlResultPanel.Controls.Add(Me.LbCard82)
        Me.PnlResultPanel.Controls.Add(Me.LbCard81)
        Me.PnlResultPanel.Controls.Add(Me.LbCard80)
        Me.PnlResultPanel.Controls.Add(Me.LbCard79)
        Me.PnlResultPanel.Controls.Add(Me.LbCard78)
        Me.PnlResultPanel.Controls.Add(Me.LbCard77)
        Me.PnlResultPanel.Controls.Add(Me.LbCard76)
        Me.PnlResultPanel.Controls.Add(Me.LbCard75)
        Me.PnlResultPanel.Controls.Add(Me.LbCard74)
        Me.PnlResultPanel.Controls.Add(Me.LbCard73)
        Me.PnlResultPanel.Controls.Add(Me.LbCard72)
        Me.PnlResultPanel.Controls.Add(Me.LbCard71)
        Me.PnlResultPanel.Controls.Add(Me.LbCard70)
        Me.PnlResultPanel.Controls.Add(Me.LbCard69)
        Me.PnlResultPanel.Controls.Add(Me.LbCard68)
        Me.PnlResultPanel.Controls.Add(Me.LbCard67)
        Me.PnlResultPanel.Controls.Add(Me.LbCard66)
        Me.PnlResultPanel.Controls.Add(Me.LbCard65)
        Me.PnlResultPanel.Controls.Add(Me.LbCard64)
        Me.PnlResultPanel.Controls.Add(Me.LbCard63)
        Me.PnlResultPanel.Controls.Add(Me.LbCard62)
        Me.PnlResultPanel.Controls.Add(Me.LbCard61)
        Me.PnlResultPanel.Controls.Add(Me.LbCard60)
        Me.PnlResultPanel.Controls.Add(Me.LbCard59)
        Me.PnlResultPanel.Controls.Add(Me.LbCard58)
        Me.PnlResultPanel.Controls.Add(Me.LbCard57)
        Me.PnlResultPanel.Controls.Add(Me.LbCard56)
        Me.PnlResultPanel.Controls.Add(Me.LbCard55)
        Me.PnlResultPanel.Controls.Add(Me.LbCard54)
        Me.PnlResultPanel.Controls.Add(Me.LbCard53)
        Me.PnlResultPanel.Controls.Add(Me.LbCard52)
        Me.PnlResultPanel.Controls.Add(Me.LbCard51)
        Me.PnlResultPanel.Controls.Add(Me.LbCard50)
        Me.PnlResultPanel.Controls.Add(Me.LbCard49)
        Me.PnlResultPanel.Controls.Add(Me.LbCard48)
        Me.PnlResultPanel.Controls.Add(Me.LbCard47)
        Me.PnlResultPanel.Controls.Add(Me.LbCard46)
        Me.PnlResultPanel.Controls.Add(Me.LbCard45)
        Me.PnlResultPanel.Controls.Add(Me.LbCard44)
        Me.PnlResultPanel.Controls.Add(Me.LbCard43)
        Me.PnlResultPanel.Controls.Add(Me.LbCard42)
        Me.PnlResultPanel.Controls.Add(Me.LbCard41)
        Me.PnlResultPanel.Controls.Add(Me.LbCard40)
        Me.PnlResultPanel.Controls.Add(Me.LbCard39)
        Me.PnlResultPanel.Controls.Add(Me.LbCard38)
        Me.PnlResultPanel.Controls.Add(Me.LbCard37)
        Me.PnlResultPanel.Controls.Add(Me.LbCard36)
        Me.PnlResultPanel.Controls.Add(Me.LbCard35)
        Me.PnlResultPanel.Controls.Add(Me.LbCard34)
        Me.PnlResultPanel.Controls.Add(Me.LbCard33)
        Me.PnlResultPanel.Controls.Add(Me.LbCard32)
        Me.PnlResultPanel.Controls.Add(Me.LbCard31)
        Me.PnlResultPanel.Controls.Add(Me.LbCard30)
        Me.PnlResultPanel.Controls.Add(Me.LbCard29)
        Me.PnlResultPanel.Controls.Add(Me.LbCard28)
        Me.PnlResultPanel.Controls.Add(Me.LbCard27)
        Me.PnlResultPanel.Controls.Add(Me.LbCard26)
        Me.PnlResultPanel.Controls.Add(Me.LbCard25)
        Me.PnlResultPanel.Controls.Add(Me.LbCard24)
        Me.PnlResultPanel.Controls.Add(Me.LbCard23)
        Me.PnlResultPanel.Controls.Add(Me.LbCard22)
        Me.PnlResultPanel.Controls.Add(Me.LbCard21)
        Me.PnlResultPanel.Controls.Add(Me.LbCard20)
        Me.PnlResultPanel.Controls.Add(Me.LbCard19)
        Me.PnlResultPanel.Controls.Add(Me.LbCard18)
        Me.PnlResultPanel.Controls.Add(Me.LbCard17)
        Me.PnlResultPanel.Controls.Add(Me.LbCard16)
        Me.PnlResultPanel.Controls.Add(Me.LbCard15)
        Me.PnlResultPanel.Controls.Add(Me.LbCard14)
        Me.PnlResultPanel.Controls.Add(Me.LbCard13)
        Me.PnlResultPanel.Controls.Add(Me.LbCard12)
        Me.PnlResultPanel.Controls.Add(Me.LbCard11)
        Me.PnlResultPanel.Controls.Add(Me.LbCard10)
        Me.PnlResultPanel.Controls.Add(Me.LbCard9)
        Me.PnlResultPanel.Controls.Add(Me.LbCard8)
        Me.PnlResultPanel.Controls.Add(Me.LbCard7)
        Me.PnlResultPanel.Controls.Add(Me.LbCard6)
        Me.PnlResultPanel.Controls.Add(Me.LbCard5)
        Me.PnlResultPanel.Controls.Add(Me.LbCard4)
        Me.PnlResultPanel.Controls.Add(Me.LbCard1)
        Me.PnlResultPanel.Controls.Add(Me.LbCard2)
        Me.PnlResultPanel.Controls.Add(Me.LbCard3)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus150)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus149)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus148)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus147)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus146)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus145)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus144)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus143)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus142)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus141)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus140)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus139)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus138)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus137)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus136)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus135)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus134)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus133)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus132)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus131)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus130)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus129)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus128)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus127)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus126)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus125)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus124)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus123)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus122)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus121)
        Me.PnlResultPanel.Controls.Add(Me.TbResult150)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime150)
        Me.PnlResultPanel.Controls.Add(Me.TbResult145)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime145)
        Me.PnlResultPanel.Controls.Add(Me.TbResult140)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime140)
        Me.PnlResultPanel.Controls.Add(Me.TbResult135)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime135)
        Me.PnlResultPanel.Controls.Add(Me.TbResult130)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime130)
        Me.PnlResultPanel.Controls.Add(Me.TbResult125)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime125)
        Me.PnlResultPanel.Controls.Add(Me.TbResult149)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime149)
        Me.PnlResultPanel.Controls.Add(Me.TbResult144)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime144)
        Me.PnlResultPanel.Controls.Add(Me.TbResult139)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime139)
        Me.PnlResultPanel.Controls.Add(Me.TbResult134)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime134)
        Me.PnlResultPanel.Controls.Add(Me.TbResult129)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime129)
        Me.PnlResultPanel.Controls.Add(Me.TbResult124)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime124)
        Me.PnlResultPanel.Controls.Add(Me.TbResult148)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime148)
        Me.PnlResultPanel.Controls.Add(Me.TbResult143)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime143)
        Me.PnlResultPanel.Controls.Add(Me.TbResult138)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime138)
        Me.PnlResultPanel.Controls.Add(Me.TbResult133)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime133)
        Me.PnlResultPanel.Controls.Add(Me.TbResult128)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime128)
        Me.PnlResultPanel.Controls.Add(Me.TbResult123)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime123)
        Me.PnlResultPanel.Controls.Add(Me.TbResult147)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime147)
        Me.PnlResultPanel.Controls.Add(Me.TbResult142)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime142)
        Me.PnlResultPanel.Controls.Add(Me.TbResult137)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime137)
        Me.PnlResultPanel.Controls.Add(Me.TbResult132)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime132)
        Me.PnlResultPanel.Controls.Add(Me.TbResult127)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime127)
        Me.PnlResultPanel.Controls.Add(Me.TbResult122)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime122)
        Me.PnlResultPanel.Controls.Add(Me.TbResult146)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime146)
        Me.PnlResultPanel.Controls.Add(Me.TbResult141)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime141)
        Me.PnlResultPanel.Controls.Add(Me.TbResult136)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime136)
        Me.PnlResultPanel.Controls.Add(Me.TbResult131)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime131)
        Me.PnlResultPanel.Controls.Add(Me.TbResult126)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime126)
        Me.PnlResultPanel.Controls.Add(Me.TbResult121)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime121)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus120)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus119)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus118)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus117)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus116)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus115)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus114)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus113)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus112)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus111)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus110)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus109)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus108)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus107)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus106)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus105)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus104)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus103)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus102)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus101)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus100)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus99)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus98)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus97)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus96)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus95)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus94)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus93)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus92)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus91)
        Me.PnlResultPanel.Controls.Add(Me.TbResult120)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime120)
        Me.PnlResultPanel.Controls.Add(Me.TbResult115)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime115)
        Me.PnlResultPanel.Controls.Add(Me.TbResult110)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime110)
        Me.PnlResultPanel.Controls.Add(Me.TbResult105)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime105)
        Me.PnlResultPanel.Controls.Add(Me.TbResult100)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime100)
        Me.PnlResultPanel.Controls.Add(Me.TbResult95)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime95)
        Me.PnlResultPanel.Controls.Add(Me.TbResult119)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime119)
        Me.PnlResultPanel.Controls.Add(Me.TbResult114)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime114)
        Me.PnlResultPanel.Controls.Add(Me.TbResult109)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime109)
        Me.PnlResultPanel.Controls.Add(Me.TbResult104)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime104)
        Me.PnlResultPanel.Controls.Add(Me.TbResult99)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime99)
        Me.PnlResultPanel.Controls.Add(Me.TbResult94)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime94)
        Me.PnlResultPanel.Controls.Add(Me.TbResult118)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime118)
        Me.PnlResultPanel.Controls.Add(Me.TbResult113)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime113)
        Me.PnlResultPanel.Controls.Add(Me.TbResult108)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime108)
        Me.PnlResultPanel.Controls.Add(Me.TbResult103)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime103)
        Me.PnlResultPanel.Controls.Add(Me.TbResult98)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime98)
        Me.PnlResultPanel.Controls.Add(Me.TbResult93)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime93)
        Me.PnlResultPanel.Controls.Add(Me.TbResult117)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime117)
        Me.PnlResultPanel.Controls.Add(Me.TbResult112)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime112)
        Me.PnlResultPanel.Controls.Add(Me.TbResult107)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime107)
        Me.PnlResultPanel.Controls.Add(Me.TbResult102)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime102)
        Me.PnlResultPanel.Controls.Add(Me.TbResult97)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime97)
        Me.PnlResultPanel.Controls.Add(Me.TbResult92)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime92)
        Me.PnlResultPanel.Controls.Add(Me.TbResult116)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime116)
        Me.PnlResultPanel.Controls.Add(Me.TbResult111)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime111)
        Me.PnlResultPanel.Controls.Add(Me.TbResult106)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime106)
        Me.PnlResultPanel.Controls.Add(Me.TbResult101)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime101)
        Me.PnlResultPanel.Controls.Add(Me.TbResult96)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime96)
        Me.PnlResultPanel.Controls.Add(Me.TbResult91)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime91)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus90)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus89)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus88)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus87)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus86)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus85)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus84)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus83)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus82)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus81)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus80)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus79)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus78)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus77)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus76)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus75)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus74)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus73)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus72)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus71)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus70)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus69)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus68)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus67)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus66)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus65)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus64)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus63)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus62)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus61)
        Me.PnlResultPanel.Controls.Add(Me.TbResult90)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime90)
        Me.PnlResultPanel.Controls.Add(Me.TbResult85)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime85)
        Me.PnlResultPanel.Controls.Add(Me.TbResult80)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime80)
        Me.PnlResultPanel.Controls.Add(Me.TbResult75)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime75)
        Me.PnlResultPanel.Controls.Add(Me.TbResult70)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime70)
        Me.PnlResultPanel.Controls.Add(Me.TbResult65)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime65)
        Me.PnlResultPanel.Controls.Add(Me.TbResult89)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime89)
        Me.PnlResultPanel.Controls.Add(Me.TbResult84)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime84)
        Me.PnlResultPanel.Controls.Add(Me.TbResult79)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime79)
        Me.PnlResultPanel.Controls.Add(Me.TbResult74)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime74)
        Me.PnlResultPanel.Controls.Add(Me.TbResult69)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime69)
        Me.PnlResultPanel.Controls.Add(Me.TbResult64)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime64)
        Me.PnlResultPanel.Controls.Add(Me.TbResult88)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime88)
        Me.PnlResultPanel.Controls.Add(Me.TbResult83)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime83)
        Me.PnlResultPanel.Controls.Add(Me.TbResult78)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime78)
        Me.PnlResultPanel.Controls.Add(Me.TbResult73)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime73)
        Me.PnlResultPanel.Controls.Add(Me.TbResult68)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime68)
        Me.PnlResultPanel.Controls.Add(Me.TbResult63)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime63)
        Me.PnlResultPanel.Controls.Add(Me.TbResult87)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime87)
        Me.PnlResultPanel.Controls.Add(Me.TbResult82)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime82)
        Me.PnlResultPanel.Controls.Add(Me.TbResult77)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime77)
        Me.PnlResultPanel.Controls.Add(Me.TbResult72)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime72)
        Me.PnlResultPanel.Controls.Add(Me.TbResult67)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime67)
        Me.PnlResultPanel.Controls.Add(Me.TbResult62)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime62)
        Me.PnlResultPanel.Controls.Add(Me.TbResult86)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime86)
        Me.PnlResultPanel.Controls.Add(Me.TbResult81)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime81)
        Me.PnlResultPanel.Controls.Add(Me.TbResult76)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime76)
        Me.PnlResultPanel.Controls.Add(Me.TbResult71)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime71)
        Me.PnlResultPanel.Controls.Add(Me.TbResult66)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime66)
        Me.PnlResultPanel.Controls.Add(Me.TbResult61)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime61)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus60)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus59)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus58)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus57)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus56)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus55)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus54)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus53)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus52)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus51)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus50)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus49)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus48)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus47)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus46)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus45)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus44)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus43)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus42)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus41)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus40)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus39)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus38)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus37)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus36)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus35)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus34)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus33)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus32)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus31)
        Me.PnlResultPanel.Controls.Add(Me.TbResult60)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime60)
        Me.PnlResultPanel.Controls.Add(Me.TbResult55)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime55)
        Me.PnlResultPanel.Controls.Add(Me.TbResult50)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime50)
        Me.PnlResultPanel.Controls.Add(Me.TbResult45)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime45)
        Me.PnlResultPanel.Controls.Add(Me.TbResult40)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime40)
        Me.PnlResultPanel.Controls.Add(Me.TbResult35)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime35)
        Me.PnlResultPanel.Controls.Add(Me.TbResult59)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime59)
        Me.PnlResultPanel.Controls.Add(Me.TbResult54)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime54)
        Me.PnlResultPanel.Controls.Add(Me.TbResult49)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime49)
        Me.PnlResultPanel.Controls.Add(Me.TbResult44)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime44)
        Me.PnlResultPanel.Controls.Add(Me.TbResult39)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime39)
        Me.PnlResultPanel.Controls.Add(Me.TbResult34)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime34)
        Me.PnlResultPanel.Controls.Add(Me.TbResult58)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime58)
        Me.PnlResultPanel.Controls.Add(Me.TbResult53)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime53)
        Me.PnlResultPanel.Controls.Add(Me.TbResult48)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime48)
        Me.PnlResultPanel.Controls.Add(Me.TbResult43)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime43)
        Me.PnlResultPanel.Controls.Add(Me.TbResult38)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime38)
        Me.PnlResultPanel.Controls.Add(Me.TbResult33)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime33)
        Me.PnlResultPanel.Controls.Add(Me.TbResult57)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime57)
        Me.PnlResultPanel.Controls.Add(Me.TbResult52)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime52)
        Me.PnlResultPanel.Controls.Add(Me.TbResult47)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime47)
        Me.PnlResultPanel.Controls.Add(Me.TbResult42)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime42)
        Me.PnlResultPanel.Controls.Add(Me.TbResult37)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime37)
        Me.PnlResultPanel.Controls.Add(Me.TbResult32)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime32)
        Me.PnlResultPanel.Controls.Add(Me.TbResult56)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime56)
        Me.PnlResultPanel.Controls.Add(Me.TbResult51)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime51)
        Me.PnlResultPanel.Controls.Add(Me.TbResult46)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime46)
        Me.PnlResultPanel.Controls.Add(Me.TbResult41)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime41)
        Me.PnlResultPanel.Controls.Add(Me.TbResult36)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime36)
        Me.PnlResultPanel.Controls.Add(Me.TbResult31)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime31)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus30)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus29)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus28)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus27)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus26)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus25)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus24)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus23)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus22)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus21)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus20)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus19)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus18)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus17)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus16)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus15)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus14)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus13)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus12)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus11)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus10)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus9)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus8)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus7)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus6)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus5)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus4)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus3)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus2)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus1)
        Me.PnlResultPanel.Controls.Add(Me.TbResult30)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime30)
        Me.PnlResultPanel.Controls.Add(Me.TbResult25)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime25)
        Me.PnlResultPanel.Controls.Add(Me.TbResult20)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime20)
        Me.PnlResultPanel.Controls.Add(Me.TbResult15)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime15)
        Me.PnlResultPanel.Controls.Add(Me.TbResult10)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime10)
        Me.PnlResultPanel.Controls.Add(Me.TbResult5)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime5)
        Me.PnlResultPanel.Controls.Add(Me.TbResult29)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime29)
        Me.PnlResultPanel.Controls.Add(Me.TbResult24)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime24)
        Me.PnlResultPanel.Controls.Add(Me.TbResult19)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime19)
        Me.PnlResultPanel.Controls.Add(Me.TbResult14)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime14)
        Me.PnlResultPanel.Controls.Add(Me.TbResult9)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime9)
        Me.PnlResultPanel.Controls.Add(Me.TbResult4)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime4)
        Me.PnlResultPanel.Controls.Add(Me.TbResult28)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime28)
        Me.PnlResultPanel.Controls.Add(Me.TbResult23)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime23)
        Me.PnlResultPanel.Controls.Add(Me.TbResult18)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime18)
        Me.PnlResultPanel.Controls.Add(Me.TbResult13)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime13)
        Me.PnlResultPanel.Controls.Add(Me.TbResult8)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime8)
        Me.PnlResultPanel.Controls.Add(Me.TbResult3)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime3)
        Me.PnlResultPanel.Controls.Add(Me.TbResult27)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime27)
        Me.PnlResultPanel.Controls.Add(Me.TbResult22)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime22)
        Me.PnlResultPanel.Controls.Add(Me.TbResult17)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime17)
        Me.PnlResultPanel.Controls.Add(Me.TbResult12)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime12)
        Me.PnlResultPanel.Controls.Add(Me.TbResult7)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime7)
        Me.PnlResultPanel.Controls.Add(Me.TbResult2)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime2)
        Me.PnlResultPanel.Controls.Add(Me.TbResult26)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime26)
        Me.PnlResultPanel.Controls.Add(Me.TbResult21)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime21)
        Me.PnlResultPanel.Controls.Add(Me.TbResult16)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime16)
        Me.PnlResultPanel.Controls.Add(Me.TbResult11)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime11)
        Me.PnlResultPanel.Controls.Add(Me.TbResult6)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime6)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime1)
        Me.PnlResultPanel.Controls.Add(Me.TbResult1)
        Me.PnlResultPanel.Location = New System.Drawing.Point(0, 0)
        Me.PnlResultPanel.Name = "PnlResultPanel"
        Me.PnlResultPanel.Size = New System.Drawing.Size(120, 13010)
        Me.PnlResultPanel.TabIndex = 283
        '
        'LbCard128
        '
        Me.LbCard128.BackColor = System.Drawing.Color.White
        Me.LbCard128.ImageKey = "(none)"
        Me.LbCard128.ImageList = Me.ImgLst1
        Me.LbCard128.Location = New System.Drawing.Point(18, 11054)
        Me.LbCard128.Name = "LbCard128"
        Me.LbCard128.Size = New System.Drawing.Size(25, 25)
        Me.LbCard128.TabIndex = 484
        Me.LbCard128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard128.Visible = False
        '
        'ImgLst1
        '
        Me.ImgLst1.ImageStream = CType(resources.GetObject("ImgLst1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgLst1.TransparentColor = System.Drawing.SystemColors.ButtonFace
        Me.ImgLst1.Images.SetKeyName(0, "Spades.png")
        Me.ImgLst1.Images.SetKeyName(1, "Diamonds.png")
        Me.ImgLst1.Images.SetKeyName(2, "Clubs.png")
        Me.ImgLst1.Images.SetKeyName(3, "Hearts.png")
        '
        'LbCard150
        '
        Me.LbCard150.BackColor = System.Drawing.Color.White
        Me.LbCard150.ImageKey = "(none)"
        Me.LbCard150.ImageList = Me.ImgLst1
        Me.LbCard150.Location = New System.Drawing.Point(18, 12947)
        Me.LbCard150.Name = "LbCard150"
        Me.LbCard150.Size = New System.Drawing.Size(25, 25)
        Me.LbCard150.TabIndex = 483
        Me.LbCard150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard150.Visible = False
        '
        'LbCard149
        '
        Me.LbCard149.BackColor = System.Drawing.Color.White
        Me.LbCard149.ImageKey = "(none)"
        Me.LbCard149.ImageList = Me.ImgLst1
        Me.LbCard149.Location = New System.Drawing.Point(18, 12859)
        Me.LbCard149.Name = "LbCard149"
        Me.LbCard149.Size = New System.Drawing.Size(25, 25)
        Me.LbCard149.TabIndex = 483
        Me.LbCard149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard149.Visible = False
        '
        'LbCard148
        '
        Me.LbCard148.BackColor = System.Drawing.Color.White
        Me.LbCard148.ImageKey = "(none)"
        Me.LbCard148.ImageList = Me.ImgLst1
        Me.LbCard148.Location = New System.Drawing.Point(18, 12773)
        Me.LbCard148.Name = "LbCard148"
        Me.LbCard148.Size = New System.Drawing.Size(25, 25)
        Me.LbCard148.TabIndex = 483
        Me.LbCard148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard148.Visible = False
        '
        'LbCard147
        '
        Me.LbCard147.BackColor = System.Drawing.Color.White
        Me.LbCard147.ImageKey = "(none)"
        Me.LbCard147.ImageList = Me.ImgLst1
        Me.LbCard147.Location = New System.Drawing.Point(18, 12686)
        Me.LbCard147.Name = "LbCard147"
        Me.LbCard147.Size = New System.Drawing.Size(25, 25)
        Me.LbCard147.TabIndex = 483
        Me.LbCard147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard147.Visible = False
        '
        'LbCard146
        '
        Me.LbCard146.BackColor = System.Drawing.Color.White
        Me.LbCard146.ImageKey = "(none)"
        Me.LbCard146.ImageList = Me.ImgLst1
        Me.LbCard146.Location = New System.Drawing.Point(18, 12602)
        Me.LbCard146.Name = "LbCard146"
        Me.LbCard146.Size = New System.Drawing.Size(25, 25)
        Me.LbCard146.TabIndex = 483
        Me.LbCard146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard146.Visible = False
        '
        'LbCard145
        '
        Me.LbCard145.BackColor = System.Drawing.Color.White
        Me.LbCard145.ImageKey = "(none)"
        Me.LbCard145.ImageList = Me.ImgLst1
        Me.LbCard145.Location = New System.Drawing.Point(18, 12518)
        Me.LbCard145.Name = "LbCard145"
        Me.LbCard145.Size = New System.Drawing.Size(25, 25)
        Me.LbCard145.TabIndex = 483
        Me.LbCard145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard145.Visible = False
        '
        'LbCard144
        '
        Me.LbCard144.BackColor = System.Drawing.Color.White
        Me.LbCard144.ImageKey = "(none)"
        Me.LbCard144.ImageList = Me.ImgLst1
        Me.LbCard144.Location = New System.Drawing.Point(18, 12434)
        Me.LbCard144.Name = "LbCard144"
        Me.LbCard144.Size = New System.Drawing.Size(25, 25)
        Me.LbCard144.TabIndex = 483
        Me.LbCard144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard144.Visible = False
        '
        'LbCard143
        '
        Me.LbCard143.BackColor = System.Drawing.Color.White
        Me.LbCard143.ImageKey = "(none)"
        Me.LbCard143.ImageList = Me.ImgLst1
        Me.LbCard143.Location = New System.Drawing.Point(18, 12346)
        Me.LbCard143.Name = "LbCard143"
        Me.LbCard143.Size = New System.Drawing.Size(25, 25)
        Me.LbCard143.TabIndex = 483
        Me.LbCard143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard143.Visible = False
        '
        'LbCard142
        '
        Me.LbCard142.BackColor = System.Drawing.Color.White
        Me.LbCard142.ImageKey = "(none)"
        Me.LbCard142.ImageList = Me.ImgLst1
        Me.LbCard142.Location = New System.Drawing.Point(18, 12262)
        Me.LbCard142.Name = "LbCard142"
        Me.LbCard142.Size = New System.Drawing.Size(25, 25)
        Me.LbCard142.TabIndex = 483
        Me.LbCard142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard142.Visible = False
        '
        'LbCard141
        '
        Me.LbCard141.BackColor = System.Drawing.Color.White
        Me.LbCard141.ImageKey = "(none)"
        Me.LbCard141.ImageList = Me.ImgLst1
        Me.LbCard141.Location = New System.Drawing.Point(18, 12176)
        Me.LbCard141.Name = "LbCard141"
        Me.LbCard141.Size = New System.Drawing.Size(25, 25)
        Me.LbCard141.TabIndex = 483
        Me.LbCard141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard141.Visible = False
        '
        'LbCard140
        '
        Me.LbCard140.BackColor = System.Drawing.Color.White
        Me.LbCard140.ImageKey = "(none)"
        Me.LbCard140.ImageList = Me.ImgLst1
        Me.LbCard140.Location = New System.Drawing.Point(18, 12090)
        Me.LbCard140.Name = "LbCard140"
        Me.LbCard140.Size = New System.Drawing.Size(25, 25)
        Me.LbCard140.TabIndex = 483
        Me.LbCard140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard140.Visible = False
        '
        'LbCard139
        '
        Me.LbCard139.BackColor = System.Drawing.Color.White
        Me.LbCard139.ImageKey = "(none)"
        Me.LbCard139.ImageList = Me.ImgLst1
        Me.LbCard139.Location = New System.Drawing.Point(18, 12005)
        Me.LbCard139.Name = "LbCard139"
        Me.LbCard139.Size = New System.Drawing.Size(25, 25)
        Me.LbCard139.TabIndex = 483
        Me.LbCard139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard139.Visible = False
        '
        'LbCard138
        '
        Me.LbCard138.BackColor = System.Drawing.Color.White
        Me.LbCard138.ImageKey = "(none)"
        Me.LbCard138.ImageList = Me.ImgLst1
        Me.LbCard138.Location = New System.Drawing.Point(18, 11918)
        Me.LbCard138.Name = "LbCard138"
        Me.LbCard138.Size = New System.Drawing.Size(25, 25)
        Me.LbCard138.TabIndex = 483
        Me.LbCard138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard138.Visible = False
        '
        'LbCard137
        '
        Me.LbCard137.BackColor = System.Drawing.Color.White
        Me.LbCard137.ImageKey = "(none)"
        Me.LbCard137.ImageList = Me.ImgLst1
        Me.LbCard137.Location = New System.Drawing.Point(18, 11827)
        Me.LbCard137.Name = "LbCard137"
        Me.LbCard137.Size = New System.Drawing.Size(25, 25)
        Me.LbCard137.TabIndex = 483
        Me.LbCard137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard137.Visible = False
        '
        'LbCard136
        '
        Me.LbCard136.BackColor = System.Drawing.Color.White
        Me.LbCard136.ImageKey = "(none)"
        Me.LbCard136.ImageList = Me.ImgLst1
        Me.LbCard136.Location = New System.Drawing.Point(18, 11740)
        Me.LbCard136.Name = "LbCard136"
        Me.LbCard136.Size = New System.Drawing.Size(25, 25)
        Me.LbCard136.TabIndex = 483
        Me.LbCard136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard136.Visible = False
        '
        'LbCard135
        '
        Me.LbCard135.BackColor = System.Drawing.Color.White
        Me.LbCard135.ImageKey = "(none)"
        Me.LbCard135.ImageList = Me.ImgLst1
        Me.LbCard135.Location = New System.Drawing.Point(18, 11655)
        Me.LbCard135.Name = "LbCard135"
        Me.LbCard135.Size = New System.Drawing.Size(25, 25)
        Me.LbCard135.TabIndex = 483
        Me.LbCard135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard135.Visible = False
        '
        'LbCard134
        '
        Me.LbCard134.BackColor = System.Drawing.Color.White
        Me.LbCard134.ImageKey = "(none)"
        Me.LbCard134.ImageList = Me.ImgLst1
        Me.LbCard134.Location = New System.Drawing.Point(18, 11567)
        Me.LbCard134.Name = "LbCard134"
        Me.LbCard134.Size = New System.Drawing.Size(25, 25)
        Me.LbCard134.TabIndex = 483
        Me.LbCard134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard134.Visible = False
        '
        'LbCard133
        '
        Me.LbCard133.BackColor = System.Drawing.Color.White
        Me.LbCard133.ImageKey = "(none)"
        Me.LbCard133.ImageList = Me.ImgLst1
        Me.LbCard133.Location = New System.Drawing.Point(18, 11480)
        Me.LbCard133.Name = "LbCard133"
        Me.LbCard133.Size = New System.Drawing.Size(25, 25)
        Me.LbCard133.TabIndex = 483
        Me.LbCard133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard133.Visible = False
        '
        'LbCard132
        '
        Me.LbCard132.BackColor = System.Drawing.Color.White
        Me.LbCard132.ImageKey = "(none)"
        Me.LbCard132.ImageList = Me.ImgLst1
        Me.LbCard132.Location = New System.Drawing.Point(18, 11395)
        Me.LbCard132.Name = "LbCard132"
        Me.LbCard132.Size = New System.Drawing.Size(25, 25)
        Me.LbCard132.TabIndex = 483
        Me.LbCard132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard132.Visible = False
        '
        'LbCard131
        '
        Me.LbCard131.BackColor = System.Drawing.Color.White
        Me.LbCard131.ImageKey = "(none)"
        Me.LbCard131.ImageList = Me.ImgLst1
        Me.LbCard131.Location = New System.Drawing.Point(18, 11310)
        Me.LbCard131.Name = "LbCard131"
        Me.LbCard131.Size = New System.Drawing.Size(25, 25)
        Me.LbCard131.TabIndex = 483
        Me.LbCard131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard131.Visible = False
        '
        'LbCard130
        '
        Me.LbCard130.BackColor = System.Drawing.Color.White
        Me.LbCard130.ImageKey = "(none)"
        Me.LbCard130.ImageList = Me.ImgLst1
        Me.LbCard130.Location = New System.Drawing.Point(18, 11225)
        Me.LbCard130.Name = "LbCard130"
        Me.LbCard130.Size = New System.Drawing.Size(25, 25)
        Me.LbCard130.TabIndex = 483
        Me.LbCard130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard130.Visible = False
        '
        'LbCard129
        '
        Me.LbCard129.BackColor = System.Drawing.Color.White
        Me.LbCard129.ImageKey = "(none)"
        Me.LbCard129.ImageList = Me.ImgLst1
        Me.LbCard129.Location = New System.Drawing.Point(18, 11141)
        Me.LbCard129.Name = "LbCard129"
        Me.LbCard129.Size = New System.Drawing.Size(25, 25)
        Me.LbCard129.TabIndex = 483
        Me.LbCard129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbCard129.Visible = False
        '
        'LbCard127
        '
        Me.LbCard127.BackColor = System.Drawing.Color.White
        Me.LbCard127.ImageKey = "(none)"
        Me.LbCard127.ImageList = Me.ImgLst1
        Me.LbCard127.Location = New System.Drawing.Point(18, 10969)
        Me.LbCard127.Name = "LbCard127"
        Me.LbCard127.Size = New System.Drawing.Size(25, 25)
        Me.LbCard127.TabIndex = 483
        '
    End Sub
End Class
