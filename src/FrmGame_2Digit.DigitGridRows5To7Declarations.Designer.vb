Partial Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tb50 As System.Windows.Forms.TextBox
    Friend WithEvents Lb6 As System.Windows.Forms.Label
    Friend WithEvents Lb6069 As System.Windows.Forms.Label
    Friend WithEvents LbE6 As System.Windows.Forms.Label
    Friend WithEvents Lb69 As System.Windows.Forms.Label
    Friend WithEvents Lb68 As System.Windows.Forms.Label
    Friend WithEvents Lb67 As System.Windows.Forms.Label
    Friend WithEvents Lb66 As System.Windows.Forms.Label
    Friend WithEvents Lb65 As System.Windows.Forms.Label
    Friend WithEvents Lb64 As System.Windows.Forms.Label
    Friend WithEvents Lb63 As System.Windows.Forms.Label
    Friend WithEvents Lb62 As System.Windows.Forms.Label
    Friend WithEvents Lb61 As System.Windows.Forms.Label
    Friend WithEvents Lb60 As System.Windows.Forms.Label
    Friend WithEvents Tb6069 As System.Windows.Forms.TextBox
    Friend WithEvents TbE6 As System.Windows.Forms.TextBox
    Friend WithEvents Tb69 As System.Windows.Forms.TextBox
    Friend WithEvents Tb68 As System.Windows.Forms.TextBox
    Friend WithEvents Tb67 As System.Windows.Forms.TextBox
    Friend WithEvents Tb66 As System.Windows.Forms.TextBox
    Friend WithEvents Tb65 As System.Windows.Forms.TextBox
    Friend WithEvents Tb64 As System.Windows.Forms.TextBox
    Friend WithEvents Tb63 As System.Windows.Forms.TextBox
    Friend WithEvents Tb62 As System.Windows.Forms.TextBox
    Friend WithEvents Tb61 As System.Windows.Forms.TextBox
    Friend WithEvents Tb60 As System.Windows.Forms.TextBox
    Friend WithEvents Lb7 As System.Windows.Forms.Label
    Friend WithEvents Lb7079 As System.Windows.Forms.Label
    Friend WithEvents LbE7 As System.Windows.Forms.Label
    Friend WithEvents Lb79 As System.Windows.Forms.Label
    Friend WithEvents Lb78 As System.Windows.Forms.Label
    Friend WithEvents Lb77 As System.Windows.Forms.Label
    Friend WithEvents Lb76 As System.Windows.Forms.Label
    Friend WithEvents Lb75 As System.Windows.Forms.Label
    Friend WithEvents Lb74 As System.Windows.Forms.Label
    Friend WithEvents Lb73 As System.Windows.Forms.Label
    Friend WithEvents Lb72 As System.Windows.Forms.Label
    Friend WithEvents Lb71 As System.Windows.Forms.Label
    Friend WithEvents Lb70 As System.Windows.Forms.Label
    Friend WithEvents Tb7079 As System.Windows.Forms.TextBox
End Class
