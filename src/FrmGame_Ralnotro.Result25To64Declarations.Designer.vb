Partial Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    Friend WithEvents TbResult25 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime25 As System.Windows.Forms.Label

    Friend WithEvents TbResult26 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime26 As System.Windows.Forms.Label

    Friend WithEvents TbResult27 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime27 As System.Windows.Forms.Label

    Friend WithEvents TbResult28 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime28 As System.Windows.Forms.Label

    Friend WithEvents TbResult29 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime29 As System.Windows.Forms.Label

    Friend WithEvents TbResult30 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime30 As System.Windows.Forms.Label

    Friend WithEvents TbResult31 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime31 As System.Windows.Forms.Label

    Friend WithEvents TbResult32 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime32 As System.Windows.Forms.Label

    Friend WithEvents TbResult33 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime33 As System.Windows.Forms.Label

    Friend WithEvents TbResult34 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime34 As System.Windows.Forms.Label

    Friend WithEvents TbResult35 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime35 As System.Windows.Forms.Label

    Friend WithEvents TbResult36 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime36 As System.Windows.Forms.Label

    Friend WithEvents TbResult37 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime37 As System.Windows.Forms.Label

    Friend WithEvents TbResult38 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime38 As System.Windows.Forms.Label

    Friend WithEvents TbResult39 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime39 As System.Windows.Forms.Label

    Friend WithEvents TbResult40 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime40 As System.Windows.Forms.Label

    Friend WithEvents TbResult41 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime41 As System.Windows.Forms.Label

    Friend WithEvents TbResult42 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime42 As System.Windows.Forms.Label

    Friend WithEvents TbResult43 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime43 As System.Windows.Forms.Label

    Friend WithEvents TbResult44 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime44 As System.Windows.Forms.Label

    Friend WithEvents TbResult45 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime45 As System.Windows.Forms.Label

    Friend WithEvents TbResult46 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime46 As System.Windows.Forms.Label

    Friend WithEvents TbResult47 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime47 As System.Windows.Forms.Label

    Friend WithEvents TbResult48 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime48 As System.Windows.Forms.Label

    Friend WithEvents TbResult49 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime49 As System.Windows.Forms.Label

    Friend WithEvents TbResult50 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime50 As System.Windows.Forms.Label

    Friend WithEvents TbResult51 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime51 As System.Windows.Forms.Label

    Friend WithEvents TbResult52 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime52 As System.Windows.Forms.Label

    Friend WithEvents TbResult53 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime53 As System.Windows.Forms.Label

    Friend WithEvents TbResult54 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime54 As System.Windows.Forms.Label

    Friend WithEvents TbResult55 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime55 As System.Windows.Forms.Label

    Friend WithEvents TbResult56 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime56 As System.Windows.Forms.Label

    Friend WithEvents TbResult57 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime57 As System.Windows.Forms.Label

    Friend WithEvents TbResult58 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime58 As System.Windows.Forms.Label

    Friend WithEvents TbResult59 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime59 As System.Windows.Forms.Label

    Friend WithEvents TbResult60 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime60 As System.Windows.Forms.Label

    Friend WithEvents TbResult61 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime61 As System.Windows.Forms.Label

    Friend WithEvents TbResult62 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime62 As System.Windows.Forms.Label

    Friend WithEvents TbResult63 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime63 As System.Windows.Forms.Label

    Friend WithEvents TbResult64 As System.Windows.Forms.TextBox

    Friend WithEvents LbResultTime64 As System.Windows.Forms.Label
End Class
