Partial Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tb85 As System.Windows.Forms.TextBox
    Friend WithEvents Tb84 As System.Windows.Forms.TextBox
    Friend WithEvents Tb83 As System.Windows.Forms.TextBox
    Friend WithEvents Tb82 As System.Windows.Forms.TextBox
    Friend WithEvents Tb81 As System.Windows.Forms.TextBox
    Friend WithEvents Tb80 As System.Windows.Forms.TextBox
    Friend WithEvents Lb9 As System.Windows.Forms.Label
    Friend WithEvents Lb9099 As System.Windows.Forms.Label
    Friend WithEvents LbE9 As System.Windows.Forms.Label
    Friend WithEvents Lb99 As System.Windows.Forms.Label
    Friend WithEvents Lb98 As System.Windows.Forms.Label
    Friend WithEvents Lb97 As System.Windows.Forms.Label
    Friend WithEvents Lb96 As System.Windows.Forms.Label
    Friend WithEvents Lb95 As System.Windows.Forms.Label
    Friend WithEvents Lb94 As System.Windows.Forms.Label
    Friend WithEvents Lb93 As System.Windows.Forms.Label
    Friend WithEvents Lb92 As System.Windows.Forms.Label
    Friend WithEvents Lb91 As System.Windows.Forms.Label
    Friend WithEvents Lb90 As System.Windows.Forms.Label
    Friend WithEvents Tb9099 As System.Windows.Forms.TextBox
    Friend WithEvents TbE9 As System.Windows.Forms.TextBox
    Friend WithEvents Tb99 As System.Windows.Forms.TextBox
    Friend WithEvents Tb98 As System.Windows.Forms.TextBox
    Friend WithEvents Tb97 As System.Windows.Forms.TextBox
    Friend WithEvents Tb96 As System.Windows.Forms.TextBox
    Friend WithEvents Tb95 As System.Windows.Forms.TextBox
    Friend WithEvents Tb94 As System.Windows.Forms.TextBox
    Friend WithEvents Tb93 As System.Windows.Forms.TextBox
    Friend WithEvents Tb92 As System.Windows.Forms.TextBox
    Friend WithEvents Tb91 As System.Windows.Forms.TextBox
End Class
