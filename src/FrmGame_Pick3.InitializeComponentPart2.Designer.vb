Partial Class FrmGame_Pick3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_Pick3))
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
        Me.PnlResultPanel.Size = New System.Drawing.Size(125, 15625)
        Me.PnlResultPanel.TabIndex = 283
        '
        'LbBonus177
        '
        Me.LbBonus177.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus177.Image = CType(resources.GetObject("LbBonus177.Image"), System.Drawing.Image)
        Me.LbBonus177.Location = New System.Drawing.Point(82, 15312)
        Me.LbBonus177.Name = "LbBonus177"
        Me.LbBonus177.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus177.TabIndex = 495
        Me.LbBonus177.Text = "0"
        Me.LbBonus177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus177.Visible = False
        '
        'LbBonus173
        '
        Me.LbBonus173.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus173.Image = CType(resources.GetObject("LbBonus173.Image"), System.Drawing.Image)
        Me.LbBonus173.Location = New System.Drawing.Point(82, 14968)
        Me.LbBonus173.Name = "LbBonus173"
        Me.LbBonus173.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus173.TabIndex = 483
        Me.LbBonus173.Text = "0"
        Me.LbBonus173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus173.Visible = False
        '
        'LbBonus180
        '
        Me.LbBonus180.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus180.Image = CType(resources.GetObject("LbBonus180.Image"), System.Drawing.Image)
        Me.LbBonus180.Location = New System.Drawing.Point(83, 15571)
        Me.LbBonus180.Name = "LbBonus180"
        Me.LbBonus180.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus180.TabIndex = 492
        Me.LbBonus180.Text = "0"
        Me.LbBonus180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus180.Visible = False
        '
        'LbBonus171
        '
        Me.LbBonus171.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus171.Image = CType(resources.GetObject("LbBonus171.Image"), System.Drawing.Image)
        Me.LbBonus171.Location = New System.Drawing.Point(82, 14790)
        Me.LbBonus171.Name = "LbBonus171"
        Me.LbBonus171.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus171.TabIndex = 468
        Me.LbBonus171.Text = "0"
        Me.LbBonus171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus171.Visible = False
        '
        'TbResult177
        '
        Me.TbResult177.BackColor = System.Drawing.Color.White
        Me.TbResult177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult177.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult177.ForeColor = System.Drawing.Color.Blue
        Me.TbResult177.Location = New System.Drawing.Point(16, 15274)
        Me.TbResult177.MaxLength = 3
        Me.TbResult177.Multiline = True
        Me.TbResult177.Name = "TbResult177"
        Me.TbResult177.ReadOnly = True
        Me.TbResult177.ShortcutsEnabled = False
        Me.TbResult177.Size = New System.Drawing.Size(89, 60)
        Me.TbResult177.TabIndex = 494
        Me.TbResult177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus179
        '
        Me.LbBonus179.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus179.Image = CType(resources.GetObject("LbBonus179.Image"), System.Drawing.Image)
        Me.LbBonus179.Location = New System.Drawing.Point(83, 15486)
        Me.LbBonus179.Name = "LbBonus179"
        Me.LbBonus179.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus179.TabIndex = 491
        Me.LbBonus179.Text = "0"
        Me.LbBonus179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus179.Visible = False
        '
        'LbBonus172
        '
        Me.LbBonus172.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus172.Image = CType(resources.GetObject("LbBonus172.Image"), System.Drawing.Image)
        Me.LbBonus172.Location = New System.Drawing.Point(83, 14878)
        Me.LbBonus172.Name = "LbBonus172"
        Me.LbBonus172.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus172.TabIndex = 480
        Me.LbBonus172.Text = "0"
        Me.LbBonus172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus172.Visible = False
        '
        'LbBonus178
        '
        Me.LbBonus178.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus178.Image = CType(resources.GetObject("LbBonus178.Image"), System.Drawing.Image)
        Me.LbBonus178.Location = New System.Drawing.Point(83, 15400)
        Me.LbBonus178.Name = "LbBonus178"
        Me.LbBonus178.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus178.TabIndex = 490
        Me.LbBonus178.Text = "0"
        Me.LbBonus178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus178.Visible = False
        '
        'LbBonus166
        '
        Me.LbBonus166.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus166.Image = CType(resources.GetObject("LbBonus166.Image"), System.Drawing.Image)
        Me.LbBonus166.Location = New System.Drawing.Point(82, 14353)
        Me.LbBonus166.Name = "LbBonus166"
        Me.LbBonus166.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus166.TabIndex = 468
        Me.LbBonus166.Text = "0"
        Me.LbBonus166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus166.Visible = False
        '
        'LbResultTime177
        '
        Me.LbResultTime177.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime177.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime177.ForeColor = System.Drawing.Color.White
        Me.LbResultTime177.Location = New System.Drawing.Point(16, 15337)
        Me.LbResultTime177.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime177.Name = "LbResultTime177"
        Me.LbResultTime177.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime177.TabIndex = 493
        Me.LbResultTime177.Text = "0:00"
        Me.LbResultTime177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbBonus176
        '
        Me.LbBonus176.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus176.Image = CType(resources.GetObject("LbBonus176.Image"), System.Drawing.Image)
        Me.LbBonus176.Location = New System.Drawing.Point(83, 15227)
        Me.LbBonus176.Name = "LbBonus176"
        Me.LbBonus176.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus176.TabIndex = 479
        Me.LbBonus176.Text = "0"
        Me.LbBonus176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus176.Visible = False
        '
        'TbResult180
        '
        Me.TbResult180.BackColor = System.Drawing.Color.White
        Me.TbResult180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult180.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult180.ForeColor = System.Drawing.Color.Blue
        Me.TbResult180.Location = New System.Drawing.Point(16, 15533)
        Me.TbResult180.MaxLength = 3
        Me.TbResult180.Multiline = True
        Me.TbResult180.Name = "TbResult180"
        Me.TbResult180.ReadOnly = True
        Me.TbResult180.ShortcutsEnabled = False
        Me.TbResult180.Size = New System.Drawing.Size(89, 60)
        Me.TbResult180.TabIndex = 489
        Me.TbResult180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus170
        '
        Me.LbBonus170.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus170.Image = CType(resources.GetObject("LbBonus170.Image"), System.Drawing.Image)
        Me.LbBonus170.Location = New System.Drawing.Point(83, 14700)
        Me.LbBonus170.Name = "LbBonus170"
        Me.LbBonus170.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus170.TabIndex = 465
        Me.LbBonus170.Text = "0"
        Me.LbBonus170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus170.Visible = False
        '
        'LbResultTime180
        '
        Me.LbResultTime180.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime180.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime180.ForeColor = System.Drawing.Color.White
        Me.LbResultTime180.Location = New System.Drawing.Point(16, 15596)
        Me.LbResultTime180.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime180.Name = "LbResultTime180"
        Me.LbResultTime180.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime180.TabIndex = 488
        Me.LbResultTime180.Text = "0:00"
        Me.LbResultTime180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult173
        '
        Me.TbResult173.BackColor = System.Drawing.Color.White
        Me.TbResult173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult173.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult173.ForeColor = System.Drawing.Color.Blue
        Me.TbResult173.Location = New System.Drawing.Point(16, 14930)
        Me.TbResult173.MaxLength = 3
        Me.TbResult173.Multiline = True
        Me.TbResult173.Name = "TbResult173"
        Me.TbResult173.ReadOnly = True
        Me.TbResult173.ShortcutsEnabled = False
        Me.TbResult173.Size = New System.Drawing.Size(89, 60)
        Me.TbResult173.TabIndex = 482
        Me.TbResult173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult179
        '
        Me.TbResult179.BackColor = System.Drawing.Color.White
        Me.TbResult179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult179.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult179.ForeColor = System.Drawing.Color.Red
        Me.TbResult179.Location = New System.Drawing.Point(16, 15448)
        Me.TbResult179.MaxLength = 3
        Me.TbResult179.Multiline = True
        Me.TbResult179.Name = "TbResult179"
        Me.TbResult179.ReadOnly = True
        Me.TbResult179.ShortcutsEnabled = False
        Me.TbResult179.Size = New System.Drawing.Size(89, 60)
        Me.TbResult179.TabIndex = 487
        Me.TbResult179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus175
        '
        Me.LbBonus175.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus175.Image = CType(resources.GetObject("LbBonus175.Image"), System.Drawing.Image)
        Me.LbBonus175.Location = New System.Drawing.Point(83, 15142)
        Me.LbBonus175.Name = "LbBonus175"
        Me.LbBonus175.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus175.TabIndex = 478
        Me.LbBonus175.Text = "0"
        Me.LbBonus175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus175.Visible = False
        '
        'LbResultTime179
        '
        Me.LbResultTime179.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime179.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime179.ForeColor = System.Drawing.Color.White
        Me.LbResultTime179.Location = New System.Drawing.Point(16, 15511)
        Me.LbResultTime179.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime179.Name = "LbResultTime179"
        Me.LbResultTime179.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime179.TabIndex = 486
        Me.LbResultTime179.Text = "0:00"
        Me.LbResultTime179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbBonus161
        '
        Me.LbBonus161.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus161.Image = CType(resources.GetObject("LbBonus161.Image"), System.Drawing.Image)
        Me.LbBonus161.Location = New System.Drawing.Point(82, 13914)
        Me.LbBonus161.Name = "LbBonus161"
        Me.LbBonus161.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus161.TabIndex = 468
        Me.LbBonus161.Text = "0"
        Me.LbBonus161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus161.Visible = False
        '
        'TbResult178
        '
        Me.TbResult178.BackColor = System.Drawing.Color.White
        Me.TbResult178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult178.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult178.ForeColor = System.Drawing.Color.Blue
        Me.TbResult178.Location = New System.Drawing.Point(16, 15362)
        Me.TbResult178.MaxLength = 3
        Me.TbResult178.Multiline = True
        Me.TbResult178.Name = "TbResult178"
        Me.TbResult178.ReadOnly = True
        Me.TbResult178.ShortcutsEnabled = False
        Me.TbResult178.Size = New System.Drawing.Size(89, 60)
        Me.TbResult178.TabIndex = 485
        Me.TbResult178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus174
        '
        Me.LbBonus174.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus174.Image = CType(resources.GetObject("LbBonus174.Image"), System.Drawing.Image)
        Me.LbBonus174.Location = New System.Drawing.Point(83, 15056)
        Me.LbBonus174.Name = "LbBonus174"
        Me.LbBonus174.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus174.TabIndex = 477
        Me.LbBonus174.Text = "0"
        Me.LbBonus174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus174.Visible = False
        '
        'LbResultTime178
        '
        Me.LbResultTime178.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime178.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime178.ForeColor = System.Drawing.Color.White
        Me.LbResultTime178.Location = New System.Drawing.Point(16, 15425)
        Me.LbResultTime178.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime178.Name = "LbResultTime178"
        Me.LbResultTime178.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime178.TabIndex = 484
        Me.LbResultTime178.Text = "0:00"
        Me.LbResultTime178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult171
        '
        Me.TbResult171.BackColor = System.Drawing.Color.White
        Me.TbResult171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult171.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult171.ForeColor = System.Drawing.Color.Blue
        Me.TbResult171.Location = New System.Drawing.Point(16, 14752)
        Me.TbResult171.MaxLength = 3
        Me.TbResult171.Multiline = True
        Me.TbResult171.Name = "TbResult171"
        Me.TbResult171.ReadOnly = True
        Me.TbResult171.ShortcutsEnabled = False
        Me.TbResult171.Size = New System.Drawing.Size(89, 60)
        Me.TbResult171.TabIndex = 467
        Me.TbResult171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime173
        '
        Me.LbResultTime173.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime173.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime173.ForeColor = System.Drawing.Color.White
        Me.LbResultTime173.Location = New System.Drawing.Point(16, 14993)
        Me.LbResultTime173.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime173.Name = "LbResultTime173"
        Me.LbResultTime173.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime173.TabIndex = 481
        Me.LbResultTime173.Text = "0:00"
        Me.LbResultTime173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbBonus165
        '
        Me.LbBonus165.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus165.Image = CType(resources.GetObject("LbBonus165.Image"), System.Drawing.Image)
        Me.LbBonus165.Location = New System.Drawing.Point(83, 14263)
        Me.LbBonus165.Name = "LbBonus165"
        Me.LbBonus165.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus165.TabIndex = 465
        Me.LbBonus165.Text = "0"
        Me.LbBonus165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus165.Visible = False
        '
        'TbResult176
        '
        Me.TbResult176.BackColor = System.Drawing.Color.White
        Me.TbResult176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult176.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult176.ForeColor = System.Drawing.Color.Blue
        Me.TbResult176.Location = New System.Drawing.Point(16, 15189)
        Me.TbResult176.MaxLength = 3
        Me.TbResult176.Multiline = True
        Me.TbResult176.Name = "TbResult176"
        Me.TbResult176.ReadOnly = True
        Me.TbResult176.ShortcutsEnabled = False
        Me.TbResult176.Size = New System.Drawing.Size(89, 60)
        Me.TbResult176.TabIndex = 474
        Me.TbResult176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime171
        '
        Me.LbResultTime171.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime171.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime171.ForeColor = System.Drawing.Color.White
        Me.LbResultTime171.Location = New System.Drawing.Point(16, 14815)
        Me.LbResultTime171.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime171.Name = "LbResultTime171"
        Me.LbResultTime171.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime171.TabIndex = 466
        Me.LbResultTime171.Text = "0:00"
        Me.LbResultTime171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime176
        '
        Me.LbResultTime176.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime176.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime176.ForeColor = System.Drawing.Color.White
        Me.LbResultTime176.Location = New System.Drawing.Point(16, 15252)
        Me.LbResultTime176.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime176.Name = "LbResultTime176"
        Me.LbResultTime176.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime176.TabIndex = 473
        Me.LbResultTime176.Text = "0:00"
        Me.LbResultTime176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbBonus156
        '
        Me.LbBonus156.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus156.Image = CType(resources.GetObject("LbBonus156.Image"), System.Drawing.Image)
        Me.LbBonus156.Location = New System.Drawing.Point(82, 13479)
        Me.LbBonus156.Name = "LbBonus156"
        Me.LbBonus156.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus156.TabIndex = 468
        Me.LbBonus156.Text = "0"
        Me.LbBonus156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus156.Visible = False
        '
        'TbResult175
        '
        Me.TbResult175.BackColor = System.Drawing.Color.White
        Me.TbResult175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult175.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult175.ForeColor = System.Drawing.Color.Red
        Me.TbResult175.Location = New System.Drawing.Point(16, 15104)
        Me.TbResult175.MaxLength = 3
        Me.TbResult175.Multiline = True
        Me.TbResult175.Name = "TbResult175"
        Me.TbResult175.ReadOnly = True
        Me.TbResult175.ShortcutsEnabled = False
        Me.TbResult175.Size = New System.Drawing.Size(89, 60)
        Me.TbResult175.TabIndex = 472
        Me.TbResult175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus169
        '
        Me.LbBonus169.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus169.Image = CType(resources.GetObject("LbBonus169.Image"), System.Drawing.Image)
        Me.LbBonus169.Location = New System.Drawing.Point(83, 14612)
        Me.LbBonus169.Name = "LbBonus169"
        Me.LbBonus169.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus169.TabIndex = 464
        Me.LbBonus169.Text = "0"
        Me.LbBonus169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus169.Visible = False
        '
        'LbResultTime175
        '
        Me.LbResultTime175.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime175.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime175.ForeColor = System.Drawing.Color.White
        Me.LbResultTime175.Location = New System.Drawing.Point(16, 15167)
        Me.LbResultTime175.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime175.Name = "LbResultTime175"
        Me.LbResultTime175.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime175.TabIndex = 471
        Me.LbResultTime175.Text = "0:00"
        Me.LbResultTime175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult166
        '
        Me.TbResult166.BackColor = System.Drawing.Color.White
        Me.TbResult166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult166.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult166.ForeColor = System.Drawing.Color.Blue
        Me.TbResult166.Location = New System.Drawing.Point(16, 14315)
        Me.TbResult166.MaxLength = 3
        Me.TbResult166.Multiline = True
        Me.TbResult166.Name = "TbResult166"
        Me.TbResult166.ReadOnly = True
        Me.TbResult166.ShortcutsEnabled = False
        Me.TbResult166.Size = New System.Drawing.Size(89, 60)
        Me.TbResult166.TabIndex = 467
        Me.TbResult166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult174
        '
        Me.TbResult174.BackColor = System.Drawing.Color.White
        Me.TbResult174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult174.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult174.ForeColor = System.Drawing.Color.Blue
        Me.TbResult174.Location = New System.Drawing.Point(16, 15018)
        Me.TbResult174.MaxLength = 3
        Me.TbResult174.Multiline = True
        Me.TbResult174.Name = "TbResult174"
        Me.TbResult174.ReadOnly = True
        Me.TbResult174.ShortcutsEnabled = False
        Me.TbResult174.Size = New System.Drawing.Size(89, 60)
        Me.TbResult174.TabIndex = 470
        Me.TbResult174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus168
        '
        Me.LbBonus168.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus168.Image = CType(resources.GetObject("LbBonus168.Image"), System.Drawing.Image)
        Me.LbBonus168.Location = New System.Drawing.Point(83, 14527)
        Me.LbBonus168.Name = "LbBonus168"
        Me.LbBonus168.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus168.TabIndex = 463
        Me.LbBonus168.Text = "0"
        Me.LbBonus168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus168.Visible = False
        '
        'LbResultTime174
        '
        Me.LbResultTime174.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime174.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime174.ForeColor = System.Drawing.Color.White
        Me.LbResultTime174.Location = New System.Drawing.Point(16, 15081)
        Me.LbResultTime174.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime174.Name = "LbResultTime174"
        Me.LbResultTime174.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime174.TabIndex = 469
        Me.LbResultTime174.Text = "0:00"
        Me.LbResultTime174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbBonus160
        '
        Me.LbBonus160.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus160.Image = CType(resources.GetObject("LbBonus160.Image"), System.Drawing.Image)
        Me.LbBonus160.Location = New System.Drawing.Point(83, 13824)
        Me.LbBonus160.Name = "LbBonus160"
        Me.LbBonus160.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus160.TabIndex = 465
        Me.LbBonus160.Text = "0"
        Me.LbBonus160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus160.Visible = False
        '
        'TbResult172
        '
        Me.TbResult172.BackColor = System.Drawing.Color.White
        Me.TbResult172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult172.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult172.ForeColor = System.Drawing.Color.Blue
        Me.TbResult172.Location = New System.Drawing.Point(16, 14840)
        Me.TbResult172.MaxLength = 3
        Me.TbResult172.Multiline = True
        Me.TbResult172.Name = "TbResult172"
        Me.TbResult172.ReadOnly = True
        Me.TbResult172.ShortcutsEnabled = False
        Me.TbResult172.Size = New System.Drawing.Size(89, 60)
        Me.TbResult172.TabIndex = 476
        Me.TbResult172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus167
        '
        Me.LbBonus167.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus167.Image = CType(resources.GetObject("LbBonus167.Image"), System.Drawing.Image)
        Me.LbBonus167.Location = New System.Drawing.Point(83, 14441)
        Me.LbBonus167.Name = "LbBonus167"
        Me.LbBonus167.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus167.TabIndex = 462
        Me.LbBonus167.Text = "0"
        Me.LbBonus167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus167.Visible = False
        '
        'LbResultTime172
        '
        Me.LbResultTime172.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime172.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime172.ForeColor = System.Drawing.Color.White
        Me.LbResultTime172.Location = New System.Drawing.Point(16, 14903)
        Me.LbResultTime172.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime172.Name = "LbResultTime172"
        Me.LbResultTime172.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime172.TabIndex = 475
        Me.LbResultTime172.Text = "0:00"
        Me.LbResultTime172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime166
        '
        Me.LbResultTime166.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime166.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime166.ForeColor = System.Drawing.Color.White
        Me.LbResultTime166.Location = New System.Drawing.Point(16, 14378)
        Me.LbResultTime166.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime166.Name = "LbResultTime166"
        Me.LbResultTime166.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime166.TabIndex = 466
        Me.LbResultTime166.Text = "0:00"
        Me.LbResultTime166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult170
        '
        Me.TbResult170.BackColor = System.Drawing.Color.White
        Me.TbResult170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult170.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult170.ForeColor = System.Drawing.Color.Blue
        Me.TbResult170.Location = New System.Drawing.Point(16, 14662)
        Me.TbResult170.MaxLength = 3
        Me.TbResult170.Multiline = True
        Me.TbResult170.Name = "TbResult170"
        Me.TbResult170.ReadOnly = True
        Me.TbResult170.ShortcutsEnabled = False
        Me.TbResult170.Size = New System.Drawing.Size(89, 60)
        Me.TbResult170.TabIndex = 461
        Me.TbResult170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus151
        '
        Me.LbBonus151.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus151.Image = CType(resources.GetObject("LbBonus151.Image"), System.Drawing.Image)
        Me.LbBonus151.Location = New System.Drawing.Point(82, 13042)
        Me.LbBonus151.Name = "LbBonus151"
        Me.LbBonus151.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus151.TabIndex = 453
        Me.LbBonus151.Text = "0"
        Me.LbBonus151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus151.Visible = False
        '
        'LbResultTime170
        '
        Me.LbResultTime170.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime170.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime170.ForeColor = System.Drawing.Color.White
        Me.LbResultTime170.Location = New System.Drawing.Point(16, 14725)
        Me.LbResultTime170.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime170.Name = "LbResultTime170"
        Me.LbResultTime170.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime170.TabIndex = 460
        Me.LbResultTime170.Text = "0:00"
        Me.LbResultTime170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbBonus164
        '
        Me.LbBonus164.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus164.Image = CType(resources.GetObject("LbBonus164.Image"), System.Drawing.Image)
        Me.LbBonus164.Location = New System.Drawing.Point(83, 14175)
        Me.LbBonus164.Name = "LbBonus164"
        Me.LbBonus164.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus164.TabIndex = 464
        Me.LbBonus164.Text = "0"
        Me.LbBonus164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus164.Visible = False
        '
        'TbResult169
        '
        Me.TbResult169.BackColor = System.Drawing.Color.White
        Me.TbResult169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult169.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult169.ForeColor = System.Drawing.Color.Blue
        Me.TbResult169.Location = New System.Drawing.Point(16, 14574)
        Me.TbResult169.MaxLength = 3
        Me.TbResult169.Multiline = True
        Me.TbResult169.Name = "TbResult169"
        Me.TbResult169.ReadOnly = True
        Me.TbResult169.ShortcutsEnabled = False
        Me.TbResult169.Size = New System.Drawing.Size(89, 60)
        Me.TbResult169.TabIndex = 459
        Me.TbResult169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult161
        '
        Me.TbResult161.BackColor = System.Drawing.Color.White
        Me.TbResult161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult161.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult161.ForeColor = System.Drawing.Color.Blue
        Me.TbResult161.Location = New System.Drawing.Point(16, 13876)
        Me.TbResult161.MaxLength = 3
        Me.TbResult161.Multiline = True
        Me.TbResult161.Name = "TbResult161"
        Me.TbResult161.ReadOnly = True
        Me.TbResult161.ShortcutsEnabled = False
        Me.TbResult161.Size = New System.Drawing.Size(89, 60)
        Me.TbResult161.TabIndex = 467
        Me.TbResult161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime169
        '
        Me.LbResultTime169.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime169.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime169.ForeColor = System.Drawing.Color.White
        Me.LbResultTime169.Location = New System.Drawing.Point(16, 14637)
        Me.LbResultTime169.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime169.Name = "LbResultTime169"
        Me.LbResultTime169.Size = New System.Drawing.Size(89, 20)
        Me.LbResultTime169.TabIndex = 458
        Me.LbResultTime169.Text = "0:00"
        Me.LbResultTime169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbBonus163
        '
        Me.LbBonus163.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus163.Image = CType(resources.GetObject("LbBonus163.Image"), System.Drawing.Image)
        Me.LbBonus163.Location = New System.Drawing.Point(83, 14090)
        Me.LbBonus163.Name = "LbBonus163"
        Me.LbBonus163.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus163.TabIndex = 463
        Me.LbBonus163.Text = "0"
        Me.LbBonus163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus163.Visible = False
        '
        'TbResult168
        '
        Me.TbResult168.BackColor = System.Drawing.Color.White
        Me.TbResult168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult168.Font = New System.Drawing.Font("Arial", 23.78571!, System.Drawing.FontStyle.Bold)
        Me.TbResult168.ForeColor = System.Drawing.Color.Red
        Me.TbResult168.Location = New System.Drawing.Point(16, 14489)
        Me.TbResult168.MaxLength = 3
        Me.TbResult168.Multiline = True
        Me.TbResult168.Name = "TbResult168"
        Me.TbResult168.ReadOnly = True
        Me.TbResult168.ShortcutsEnabled = False
        Me.TbResult168.Size = New System.Drawing.Size(89, 60)
        Me.TbResult168.TabIndex = 457
    End Sub

End Class
