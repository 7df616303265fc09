Partial Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tb09 As System.Windows.Forms.TextBox
    Friend WithEvents TbE0 As System.Windows.Forms.TextBox
    Friend WithEvents Tb0009 As System.Windows.Forms.TextBox
    Friend WithEvents Lb00 As System.Windows.Forms.Label
    Friend WithEvents Lb01 As System.Windows.Forms.Label
    Friend WithEvents Lb02 As System.Windows.Forms.Label
    Friend WithEvents Lb03 As System.Windows.Forms.Label
    Friend WithEvents Lb04 As System.Windows.Forms.Label
    Friend WithEvents Lb05 As System.Windows.Forms.Label
    Friend WithEvents Lb06 As System.Windows.Forms.Label
    Friend WithEvents Lb07 As System.Windows.Forms.Label
    Friend WithEvents Lb08 As System.Windows.Forms.Label
    Friend WithEvents Lb09 As System.Windows.Forms.Label
    Friend WithEvents LbE0 As System.Windows.Forms.Label
    Friend WithEvents Lb0009 As System.Windows.Forms.Label
    Friend WithEvents Lb0 As System.Windows.Forms.Label
    Friend WithEvents Lb1 As System.Windows.Forms.Label
    Friend WithEvents Lb1019 As System.Windows.Forms.Label
    Friend WithEvents LbE1 As System.Windows.Forms.Label
    Friend WithEvents Lb19 As System.Windows.Forms.Label
    Friend WithEvents Lb18 As System.Windows.Forms.Label
    Friend WithEvents Lb17 As System.Windows.Forms.Label
    Friend WithEvents Lb16 As System.Windows.Forms.Label
    Friend WithEvents Lb15 As System.Windows.Forms.Label
    Friend WithEvents Lb14 As System.Windows.Forms.Label
    Friend WithEvents Lb13 As System.Windows.Forms.Label
    Friend WithEvents Lb12 As System.Windows.Forms.Label
    Friend WithEvents Lb11 As System.Windows.Forms.Label
    Friend WithEvents Lb10 As System.Windows.Forms.Label
    Friend WithEvents Tb1019 As System.Windows.Forms.TextBox
    Friend WithEvents TbE1 As System.Windows.Forms.TextBox
    Friend WithEvents Tb19 As System.Windows.Forms.TextBox
    Friend WithEvents Tb18 As System.Windows.Forms.TextBox
    Friend WithEvents Tb17 As System.Windows.Forms.TextBox
    Friend WithEvents Tb16 As System.Windows.Forms.TextBox
    Friend WithEvents Tb15 As System.Windows.Forms.TextBox
    Friend WithEvents Tb14 As System.Windows.Forms.TextBox
    Friend WithEvents Tb13 As System.Windows.Forms.TextBox
    Friend WithEvents Tb12 As System.Windows.Forms.TextBox
    Friend WithEvents Tb11 As System.Windows.Forms.TextBox
End Class
