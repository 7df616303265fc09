Partial Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tb45 As System.Windows.Forms.TextBox
    Friend WithEvents Tb44 As System.Windows.Forms.TextBox
    Friend WithEvents Tb43 As System.Windows.Forms.TextBox
    Friend WithEvents Tb42 As System.Windows.Forms.TextBox
    Friend WithEvents Tb41 As System.Windows.Forms.TextBox
    Friend WithEvents Tb40 As System.Windows.Forms.TextBox
    Friend WithEvents Lb5 As System.Windows.Forms.Label
    Friend WithEvents Lb5059 As System.Windows.Forms.Label
    Friend WithEvents LbE5 As System.Windows.Forms.Label
    Friend WithEvents Lb59 As System.Windows.Forms.Label
    Friend WithEvents Lb58 As System.Windows.Forms.Label
    Friend WithEvents Lb57 As System.Windows.Forms.Label
    Friend WithEvents Lb56 As System.Windows.Forms.Label
    Friend WithEvents Lb55 As System.Windows.Forms.Label
    Friend WithEvents Lb54 As System.Windows.Forms.Label
    Friend WithEvents Lb53 As System.Windows.Forms.Label
    Friend WithEvents Lb52 As System.Windows.Forms.Label
    Friend WithEvents Lb51 As System.Windows.Forms.Label
    Friend WithEvents Lb50 As System.Windows.Forms.Label
    Friend WithEvents Tb5059 As System.Windows.Forms.TextBox
    Friend WithEvents TbE5 As System.Windows.Forms.TextBox
    Friend WithEvents Tb59 As System.Windows.Forms.TextBox
    Friend WithEvents Tb58 As System.Windows.Forms.TextBox
    Friend WithEvents Tb57 As System.Windows.Forms.TextBox
    Friend WithEvents Tb56 As System.Windows.Forms.TextBox
    Friend WithEvents Tb55 As System.Windows.Forms.TextBox
    Friend WithEvents Tb54 As System.Windows.Forms.TextBox
    Friend WithEvents Tb53 As System.Windows.Forms.TextBox
    Friend WithEvents Tb52 As System.Windows.Forms.TextBox
    Friend WithEvents Tb51 As System.Windows.Forms.TextBox
End Class
