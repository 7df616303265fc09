Partial Class FrmGame_120Digits
    Inherits System.Windows.Forms.Form

    Friend WithEvents TbBlack26 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack27 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack28 As System.Windows.Forms.TextBox
    Friend WithEvents Lb83 As System.Windows.Forms.Label
    Friend WithEvents Lb82 As System.Windows.Forms.Label
    Friend WithEvents Lb81 As System.Windows.Forms.Label
    Friend WithEvents Lb80 As System.Windows.Forms.Label
    Friend WithEvents Lb79 As System.Windows.Forms.Label
    Friend WithEvents Lb78 As System.Windows.Forms.Label
    Friend WithEvents TbBlack19 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack18 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack23 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack20 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack21 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack22 As System.Windows.Forms.TextBox
    Friend WithEvents Lb77 As System.Windows.Forms.Label
    Friend WithEvents Lb76 As System.Windows.Forms.Label
    Friend WithEvents Lb75 As System.Windows.Forms.Label
    Friend WithEvents Lb74 As System.Windows.Forms.Label
    Friend WithEvents Lb73 As System.Windows.Forms.Label
    Friend WithEvents Lb72 As System.Windows.Forms.Label
    Friend WithEvents TbBlack13 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack12 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack17 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack14 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack15 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack16 As System.Windows.Forms.TextBox
    Friend WithEvents Lb71 As System.Windows.Forms.Label
    Friend WithEvents Lb70 As System.Windows.Forms.Label
    Friend WithEvents Lb69 As System.Windows.Forms.Label
    Friend WithEvents Lb68 As System.Windows.Forms.Label
    Friend WithEvents Lb67 As System.Windows.Forms.Label
    Friend WithEvents Lb66 As System.Windows.Forms.Label
    Friend WithEvents TbBlack07 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack06 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack11 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack08 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack09 As System.Windows.Forms.TextBox
End Class
