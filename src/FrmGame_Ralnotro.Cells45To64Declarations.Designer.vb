Partial Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tb45 As System.Windows.Forms.TextBox
    Friend WithEvents Tb46 As System.Windows.Forms.TextBox
    Friend WithEvents Tb47 As System.Windows.Forms.TextBox
    Friend WithEvents Tb48 As System.Windows.Forms.TextBox
    Friend WithEvents Tb49 As System.Windows.Forms.TextBox
    Friend WithEvents Tb50 As System.Windows.Forms.TextBox
    Friend WithEvents Tb51 As System.Windows.Forms.TextBox
    Friend WithEvents Tb52 As System.Windows.Forms.TextBox
    Friend WithEvents Tb53 As System.Windows.Forms.TextBox
    Friend WithEvents Tb54 As System.Windows.Forms.TextBox
    Friend WithEvents Tb55 As System.Windows.Forms.TextBox
    Friend WithEvents Tb56 As System.Windows.Forms.TextBox
    Friend WithEvents Tb57 As System.Windows.Forms.TextBox
    Friend WithEvents Tb58 As System.Windows.Forms.TextBox
    Friend WithEvents Tb59 As System.Windows.Forms.TextBox
    Friend WithEvents Tb60 As System.Windows.Forms.TextBox
    Friend WithEvents Tb61 As System.Windows.Forms.TextBox
    Friend WithEvents Tb62 As System.Windows.Forms.TextBox
    Friend WithEvents Tb63 As System.Windows.Forms.TextBox
    Friend WithEvents Tb64 As System.Windows.Forms.TextBox
End Class
