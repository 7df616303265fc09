Partial Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame_2Digit))
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_71)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime93)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_55)
        Me.PnlResultPanel.Controls.Add(Me.TbResult117)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_71)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime117)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_69)
        Me.PnlResultPanel.Controls.Add(Me.TbResult112)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_65)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime112)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_69)
        Me.PnlResultPanel.Controls.Add(Me.TbResult107)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_58)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime107)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_67)
        Me.PnlResultPanel.Controls.Add(Me.TbResult102)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_67)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime102)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_63)
        Me.PnlResultPanel.Controls.Add(Me.TbResult97)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_66)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime97)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_64)
        Me.PnlResultPanel.Controls.Add(Me.TbResult92)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_66)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime92)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_50)
        Me.PnlResultPanel.Controls.Add(Me.TbResult116)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_64)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime116)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_60)
        Me.PnlResultPanel.Controls.Add(Me.TbResult111)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_62)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime111)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_53)
        Me.PnlResultPanel.Controls.Add(Me.TbResult106)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_62)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime106)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_58)
        Me.PnlResultPanel.Controls.Add(Me.TbResult101)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_61)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime101)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_45)
        Me.PnlResultPanel.Controls.Add(Me.TbResult96)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_61)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime96)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_59)
        Me.PnlResultPanel.Controls.Add(Me.TbResult91)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_55)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime91)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_59)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus90)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_48)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus89)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_57)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus88)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_57)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus87)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_53)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus86)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_56)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus85)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_40)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus84)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_56)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus83)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_54)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus82)
        Me.PnlResultPanel.Controls.Add(Me.Label83LbThirdResult_50)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus81)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_54)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus80)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_43)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus79)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_52)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus78)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_48)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus77)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_52)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus76)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_51)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus75)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_45)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus74)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_51)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus73)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_49)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus72)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_49)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus71)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_43)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus70)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_47)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus69)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_47)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus68)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_38)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus67)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_46)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus66)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_44)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus65)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_46)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus64)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_44)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus63)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_40)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus62)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_42)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus61)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_42)
        Me.PnlResultPanel.Controls.Add(Me.TbResult90)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_38)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime90)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_41)
        Me.PnlResultPanel.Controls.Add(Me.TbResult85)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_41)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime85)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_39)
        Me.PnlResultPanel.Controls.Add(Me.TbResult80)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_39)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime80)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_37)
        Me.PnlResultPanel.Controls.Add(Me.TbResult75)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_37)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime75)
        Me.PnlResultPanel.Controls.Add(Me.LbFourthResult_36)
        Me.PnlResultPanel.Controls.Add(Me.LbThirdResult_36)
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
        Me.PnlResultPanel.Controls.Add(Me.TbResult1)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime1)
        Me.PnlResultPanel.Location = New System.Drawing.Point(0, 0)
        Me.PnlResultPanel.Name = "PnlResultPanel"
        Me.PnlResultPanel.Size = New System.Drawing.Size(334, 2600)
        Me.PnlResultPanel.TabIndex = 283
        '
        'LbBonus150
        '
        Me.LbBonus150.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus150.Image = CType(resources.GetObject("LbBonus150.Image"), System.Drawing.Image)
        Me.LbBonus150.Location = New System.Drawing.Point(313, 2554)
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
        Me.LbBonus149.Location = New System.Drawing.Point(247, 2553)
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
        Me.LbBonus148.Location = New System.Drawing.Point(181, 2553)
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
        Me.LbBonus147.Location = New System.Drawing.Point(115, 2553)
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
        Me.LbBonus146.Location = New System.Drawing.Point(48, 2553)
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
        Me.LbBonus145.Location = New System.Drawing.Point(313, 2467)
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
        Me.LbBonus144.Location = New System.Drawing.Point(247, 2467)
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
        Me.LbBonus143.Location = New System.Drawing.Point(181, 2467)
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
        Me.LbBonus142.Location = New System.Drawing.Point(115, 2467)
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
        Me.LbBonus141.Location = New System.Drawing.Point(48, 2467)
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
        Me.LbBonus140.Image = CType(resources.GetObject("LbBonus140.Image"), System.Drawing.Image)
        Me.LbBonus140.Location = New System.Drawing.Point(312, 2381)
        Me.LbBonus140.Name = "LbBonus140"
        Me.LbBonus140.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus140.TabIndex = 440
        Me.LbBonus140.Text = "0"
        Me.LbBonus140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus140.Visible = False
        '
        'LbBonus139
        '
        Me.LbBonus139.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus139.Image = CType(resources.GetObject("LbBonus139.Image"), System.Drawing.Image)
        Me.LbBonus139.Location = New System.Drawing.Point(246, 2381)
        Me.LbBonus139.Name = "LbBonus139"
        Me.LbBonus139.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus139.TabIndex = 439
        Me.LbBonus139.Text = "0"
        Me.LbBonus139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus139.Visible = False
        '
        'LbBonus138
        '
        Me.LbBonus138.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus138.Image = CType(resources.GetObject("LbBonus138.Image"), System.Drawing.Image)
        Me.LbBonus138.Location = New System.Drawing.Point(180, 2381)
        Me.LbBonus138.Name = "LbBonus138"
        Me.LbBonus138.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus138.TabIndex = 438
        Me.LbBonus138.Text = "0"
        Me.LbBonus138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus138.Visible = False
        '
        'LbBonus137
        '
        Me.LbBonus137.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus137.Image = CType(resources.GetObject("LbBonus137.Image"), System.Drawing.Image)
        Me.LbBonus137.Location = New System.Drawing.Point(114, 2381)
        Me.LbBonus137.Name = "LbBonus137"
        Me.LbBonus137.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus137.TabIndex = 437
        Me.LbBonus137.Text = "0"
        Me.LbBonus137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus137.Visible = False
        '
        'LbBonus136
        '
        Me.LbBonus136.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus136.Image = CType(resources.GetObject("LbBonus136.Image"), System.Drawing.Image)
        Me.LbBonus136.Location = New System.Drawing.Point(47, 2381)
        Me.LbBonus136.Name = "LbBonus136"
        Me.LbBonus136.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus136.TabIndex = 436
        Me.LbBonus136.Text = "0"
        Me.LbBonus136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus136.Visible = False
        '
        'LbBonus135
        '
        Me.LbBonus135.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus135.Image = CType(resources.GetObject("LbBonus135.Image"), System.Drawing.Image)
        Me.LbBonus135.Location = New System.Drawing.Point(313, 2295)
        Me.LbBonus135.Name = "LbBonus135"
        Me.LbBonus135.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus135.TabIndex = 435
        Me.LbBonus135.Text = "0"
        Me.LbBonus135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus135.Visible = False
        '
        'LbBonus134
        '
        Me.LbBonus134.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus134.Image = CType(resources.GetObject("LbBonus134.Image"), System.Drawing.Image)
        Me.LbBonus134.Location = New System.Drawing.Point(247, 2295)
        Me.LbBonus134.Name = "LbBonus134"
        Me.LbBonus134.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus134.TabIndex = 434
        Me.LbBonus134.Text = "0"
        Me.LbBonus134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus134.Visible = False
        '
        'LbBonus133
        '
        Me.LbBonus133.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus133.Image = CType(resources.GetObject("LbBonus133.Image"), System.Drawing.Image)
        Me.LbBonus133.Location = New System.Drawing.Point(181, 2295)
        Me.LbBonus133.Name = "LbBonus133"
        Me.LbBonus133.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus133.TabIndex = 433
        Me.LbBonus133.Text = "0"
        Me.LbBonus133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus133.Visible = False
        '
        'LbBonus132
        '
        Me.LbBonus132.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus132.Image = CType(resources.GetObject("LbBonus132.Image"), System.Drawing.Image)
        Me.LbBonus132.Location = New System.Drawing.Point(115, 2295)
        Me.LbBonus132.Name = "LbBonus132"
        Me.LbBonus132.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus132.TabIndex = 432
        Me.LbBonus132.Text = "0"
        Me.LbBonus132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus132.Visible = False
        '
        'LbBonus131
        '
        Me.LbBonus131.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus131.Image = CType(resources.GetObject("LbBonus131.Image"), System.Drawing.Image)
        Me.LbBonus131.Location = New System.Drawing.Point(48, 2295)
        Me.LbBonus131.Name = "LbBonus131"
        Me.LbBonus131.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus131.TabIndex = 431
        Me.LbBonus131.Text = "0"
        Me.LbBonus131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus131.Visible = False
        '
        'LbBonus130
        '
        Me.LbBonus130.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus130.Image = CType(resources.GetObject("LbBonus130.Image"), System.Drawing.Image)
        Me.LbBonus130.Location = New System.Drawing.Point(312, 2209)
        Me.LbBonus130.Name = "LbBonus130"
        Me.LbBonus130.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus130.TabIndex = 430
        Me.LbBonus130.Text = "0"
        Me.LbBonus130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus130.Visible = False
        '
        'LbBonus129
        '
        Me.LbBonus129.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus129.Image = CType(resources.GetObject("LbBonus129.Image"), System.Drawing.Image)
        Me.LbBonus129.Location = New System.Drawing.Point(246, 2209)
        Me.LbBonus129.Name = "LbBonus129"
        Me.LbBonus129.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus129.TabIndex = 429
        Me.LbBonus129.Text = "0"
        Me.LbBonus129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus129.Visible = False
        '
        'LbBonus128
        '
        Me.LbBonus128.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus128.Image = CType(resources.GetObject("LbBonus128.Image"), System.Drawing.Image)
        Me.LbBonus128.Location = New System.Drawing.Point(180, 2209)
        Me.LbBonus128.Name = "LbBonus128"
        Me.LbBonus128.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus128.TabIndex = 428
        Me.LbBonus128.Text = "0"
        Me.LbBonus128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus128.Visible = False
        '
        'LbBonus127
        '
        Me.LbBonus127.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus127.Image = CType(resources.GetObject("LbBonus127.Image"), System.Drawing.Image)
        Me.LbBonus127.Location = New System.Drawing.Point(114, 2209)
        Me.LbBonus127.Name = "LbBonus127"
        Me.LbBonus127.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus127.TabIndex = 427
        Me.LbBonus127.Text = "0"
        Me.LbBonus127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus127.Visible = False
        '
        'LbBonus126
        '
        Me.LbBonus126.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus126.Image = CType(resources.GetObject("LbBonus126.Image"), System.Drawing.Image)
        Me.LbBonus126.Location = New System.Drawing.Point(47, 2209)
        Me.LbBonus126.Name = "LbBonus126"
        Me.LbBonus126.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus126.TabIndex = 426
        Me.LbBonus126.Text = "0"
        Me.LbBonus126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus126.Visible = False
        '
        'LbBonus125
        '
        Me.LbBonus125.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus125.Image = CType(resources.GetObject("LbBonus125.Image"), System.Drawing.Image)
        Me.LbBonus125.Location = New System.Drawing.Point(312, 2122)
        Me.LbBonus125.Name = "LbBonus125"
        Me.LbBonus125.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus125.TabIndex = 425
        Me.LbBonus125.Text = "0"
        Me.LbBonus125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus125.Visible = False
        '
        'LbBonus124
        '
        Me.LbBonus124.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus124.Image = CType(resources.GetObject("LbBonus124.Image"), System.Drawing.Image)
        Me.LbBonus124.Location = New System.Drawing.Point(246, 2122)
        Me.LbBonus124.Name = "LbBonus124"
        Me.LbBonus124.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus124.TabIndex = 424
        Me.LbBonus124.Text = "0"
        Me.LbBonus124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus124.Visible = False
        '
        'LbBonus123
        '
        Me.LbBonus123.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus123.Image = CType(resources.GetObject("LbBonus123.Image"), System.Drawing.Image)
        Me.LbBonus123.Location = New System.Drawing.Point(180, 2122)
        Me.LbBonus123.Name = "LbBonus123"
        Me.LbBonus123.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus123.TabIndex = 423
        Me.LbBonus123.Text = "0"
        Me.LbBonus123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus123.Visible = False
        '
        'LbBonus122
        '
        Me.LbBonus122.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus122.Image = CType(resources.GetObject("LbBonus122.Image"), System.Drawing.Image)
        Me.LbBonus122.Location = New System.Drawing.Point(114, 2122)
        Me.LbBonus122.Name = "LbBonus122"
        Me.LbBonus122.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus122.TabIndex = 422
        Me.LbBonus122.Text = "0"
        Me.LbBonus122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus122.Visible = False
        '
        'LbBonus121
        '
        Me.LbBonus121.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus121.Image = CType(resources.GetObject("LbBonus121.Image"), System.Drawing.Image)
        Me.LbBonus121.Location = New System.Drawing.Point(47, 2122)
        Me.LbBonus121.Name = "LbBonus121"
        Me.LbBonus121.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus121.TabIndex = 421
        Me.LbBonus121.Text = "0"
        Me.LbBonus121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus121.Visible = False
        '
        'TbResult150
        '
        Me.TbResult150.BackColor = System.Drawing.Color.White
        Me.TbResult150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult150.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult150.ForeColor = System.Drawing.Color.Blue
        Me.TbResult150.Location = New System.Drawing.Point(274, 2514)
        Me.TbResult150.MaxLength = 2
        Me.TbResult150.Multiline = True
        Me.TbResult150.Name = "TbResult150"
        Me.TbResult150.ReadOnly = True
        Me.TbResult150.ShortcutsEnabled = False
        Me.TbResult150.Size = New System.Drawing.Size(60, 60)
        Me.TbResult150.TabIndex = 420
        Me.TbResult150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime150
        '
        Me.LbResultTime150.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime150.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime150.ForeColor = System.Drawing.Color.White
        Me.LbResultTime150.Location = New System.Drawing.Point(274, 2577)
        Me.LbResultTime150.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime150.Name = "LbResultTime150"
        Me.LbResultTime150.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime150.TabIndex = 419
        Me.LbResultTime150.Text = "0:00"
        Me.LbResultTime150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult145
        '
        Me.TbResult145.BackColor = System.Drawing.Color.White
        Me.TbResult145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult145.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult145.ForeColor = System.Drawing.Color.Blue
        Me.TbResult145.Location = New System.Drawing.Point(274, 2428)
        Me.TbResult145.MaxLength = 2
        Me.TbResult145.Multiline = True
        Me.TbResult145.Name = "TbResult145"
        Me.TbResult145.ReadOnly = True
        Me.TbResult145.ShortcutsEnabled = False
        Me.TbResult145.Size = New System.Drawing.Size(60, 60)
        Me.TbResult145.TabIndex = 418
        Me.TbResult145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime145
        '
        Me.LbResultTime145.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime145.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime145.ForeColor = System.Drawing.Color.White
        Me.LbResultTime145.Location = New System.Drawing.Point(274, 2491)
        Me.LbResultTime145.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime145.Name = "LbResultTime145"
        Me.LbResultTime145.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime145.TabIndex = 417
        Me.LbResultTime145.Text = "0:00"
        Me.LbResultTime145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult140
        '
        Me.TbResult140.BackColor = System.Drawing.Color.White
        Me.TbResult140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult140.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult140.ForeColor = System.Drawing.Color.Red
        Me.TbResult140.Location = New System.Drawing.Point(274, 2342)
        Me.TbResult140.MaxLength = 2
        Me.TbResult140.Multiline = True
        Me.TbResult140.Name = "TbResult140"
        Me.TbResult140.ReadOnly = True
        Me.TbResult140.ShortcutsEnabled = False
        Me.TbResult140.Size = New System.Drawing.Size(60, 60)
        Me.TbResult140.TabIndex = 416
        Me.TbResult140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime140
        '
        Me.LbResultTime140.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime140.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime140.ForeColor = System.Drawing.Color.White
        Me.LbResultTime140.Location = New System.Drawing.Point(274, 2405)
        Me.LbResultTime140.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime140.Name = "LbResultTime140"
        Me.LbResultTime140.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime140.TabIndex = 415
        Me.LbResultTime140.Text = "0:00"
        Me.LbResultTime140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult135
        '
        Me.TbResult135.BackColor = System.Drawing.Color.White
        Me.TbResult135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult135.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult135.ForeColor = System.Drawing.Color.Blue
        Me.TbResult135.Location = New System.Drawing.Point(274, 2256)
        Me.TbResult135.MaxLength = 2
        Me.TbResult135.Multiline = True
        Me.TbResult135.Name = "TbResult135"
        Me.TbResult135.ReadOnly = True
        Me.TbResult135.ShortcutsEnabled = False
        Me.TbResult135.Size = New System.Drawing.Size(60, 60)
        Me.TbResult135.TabIndex = 414
        Me.TbResult135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime135
        '
        Me.LbResultTime135.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime135.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime135.ForeColor = System.Drawing.Color.White
        Me.LbResultTime135.Location = New System.Drawing.Point(274, 2319)
        Me.LbResultTime135.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime135.Name = "LbResultTime135"
        Me.LbResultTime135.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime135.TabIndex = 413
        Me.LbResultTime135.Text = "0:00"
        Me.LbResultTime135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult130
        '
        Me.TbResult130.BackColor = System.Drawing.Color.White
        Me.TbResult130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult130.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult130.ForeColor = System.Drawing.Color.Red
        Me.TbResult130.Location = New System.Drawing.Point(274, 2170)
        Me.TbResult130.MaxLength = 2
        Me.TbResult130.Multiline = True
        Me.TbResult130.Name = "TbResult130"
        Me.TbResult130.ReadOnly = True
        Me.TbResult130.ShortcutsEnabled = False
        Me.TbResult130.Size = New System.Drawing.Size(60, 60)
        Me.TbResult130.TabIndex = 412
        Me.TbResult130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime130
        '
        Me.LbResultTime130.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime130.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime130.ForeColor = System.Drawing.Color.White
        Me.LbResultTime130.Location = New System.Drawing.Point(274, 2233)
        Me.LbResultTime130.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime130.Name = "LbResultTime130"
        Me.LbResultTime130.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime130.TabIndex = 411
        Me.LbResultTime130.Text = "0:00"
        Me.LbResultTime130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult125
        '
        Me.TbResult125.BackColor = System.Drawing.Color.White
        Me.TbResult125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult125.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult125.ForeColor = System.Drawing.Color.Blue
        Me.TbResult125.Location = New System.Drawing.Point(274, 2084)
        Me.TbResult125.MaxLength = 2
        Me.TbResult125.Multiline = True
        Me.TbResult125.Name = "TbResult125"
        Me.TbResult125.ReadOnly = True
        Me.TbResult125.ShortcutsEnabled = False
        Me.TbResult125.Size = New System.Drawing.Size(60, 60)
        Me.TbResult125.TabIndex = 410
        Me.TbResult125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime125
        '
        Me.LbResultTime125.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime125.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime125.ForeColor = System.Drawing.Color.White
        Me.LbResultTime125.Location = New System.Drawing.Point(274, 2147)
        Me.LbResultTime125.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime125.Name = "LbResultTime125"
        Me.LbResultTime125.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime125.TabIndex = 409
        Me.LbResultTime125.Text = "0:00"
        Me.LbResultTime125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult149
        '
        Me.TbResult149.BackColor = System.Drawing.Color.White
        Me.TbResult149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult149.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult149.ForeColor = System.Drawing.Color.Blue
        Me.TbResult149.Location = New System.Drawing.Point(208, 2514)
        Me.TbResult149.MaxLength = 2
        Me.TbResult149.Multiline = True
        Me.TbResult149.Name = "TbResult149"
        Me.TbResult149.ReadOnly = True
        Me.TbResult149.ShortcutsEnabled = False
        Me.TbResult149.Size = New System.Drawing.Size(60, 60)
        Me.TbResult149.TabIndex = 408
        Me.TbResult149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime149
        '
        Me.LbResultTime149.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime149.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime149.ForeColor = System.Drawing.Color.White
        Me.LbResultTime149.Location = New System.Drawing.Point(208, 2577)
        Me.LbResultTime149.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime149.Name = "LbResultTime149"
        Me.LbResultTime149.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime149.TabIndex = 407
        Me.LbResultTime149.Text = "0:00"
        Me.LbResultTime149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult144
        '
        Me.TbResult144.BackColor = System.Drawing.Color.White
        Me.TbResult144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult144.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult144.ForeColor = System.Drawing.Color.Red
        Me.TbResult144.Location = New System.Drawing.Point(208, 2428)
        Me.TbResult144.MaxLength = 2
        Me.TbResult144.Multiline = True
        Me.TbResult144.Name = "TbResult144"
        Me.TbResult144.ReadOnly = True
        Me.TbResult144.ShortcutsEnabled = False
        Me.TbResult144.Size = New System.Drawing.Size(60, 60)
        Me.TbResult144.TabIndex = 406
        Me.TbResult144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime144
        '
        Me.LbResultTime144.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime144.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime144.ForeColor = System.Drawing.Color.White
        Me.LbResultTime144.Location = New System.Drawing.Point(208, 2491)
        Me.LbResultTime144.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime144.Name = "LbResultTime144"
        Me.LbResultTime144.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime144.TabIndex = 405
        Me.LbResultTime144.Text = "0:00"
        Me.LbResultTime144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult139
        '
        Me.TbResult139.BackColor = System.Drawing.Color.White
        Me.TbResult139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult139.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult139.ForeColor = System.Drawing.Color.Blue
        Me.TbResult139.Location = New System.Drawing.Point(208, 2342)
        Me.TbResult139.MaxLength = 2
        Me.TbResult139.Multiline = True
        Me.TbResult139.Name = "TbResult139"
        Me.TbResult139.ReadOnly = True
        Me.TbResult139.ShortcutsEnabled = False
        Me.TbResult139.Size = New System.Drawing.Size(60, 60)
        Me.TbResult139.TabIndex = 404
        Me.TbResult139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime139
        '
        Me.LbResultTime139.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime139.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime139.ForeColor = System.Drawing.Color.White
        Me.LbResultTime139.Location = New System.Drawing.Point(208, 2405)
        Me.LbResultTime139.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime139.Name = "LbResultTime139"
        Me.LbResultTime139.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime139.TabIndex = 403
        Me.LbResultTime139.Text = "0:00"
        Me.LbResultTime139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult134
        '
        Me.TbResult134.BackColor = System.Drawing.Color.White
        Me.TbResult134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult134.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult134.ForeColor = System.Drawing.Color.Red
        Me.TbResult134.Location = New System.Drawing.Point(208, 2256)
        Me.TbResult134.MaxLength = 2
        Me.TbResult134.Multiline = True
        Me.TbResult134.Name = "TbResult134"
        Me.TbResult134.ReadOnly = True
        Me.TbResult134.ShortcutsEnabled = False
        Me.TbResult134.Size = New System.Drawing.Size(60, 60)
        Me.TbResult134.TabIndex = 402
        Me.TbResult134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime134
        '
        Me.LbResultTime134.BackColor = System.Drawing.Color.Maroon
        Me.LbResultTime134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime134.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub
End Class
