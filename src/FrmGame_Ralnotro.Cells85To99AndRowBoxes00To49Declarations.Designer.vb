Partial Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tb85 As System.Windows.Forms.TextBox
    Friend WithEvents Tb86 As System.Windows.Forms.TextBox
    Friend WithEvents Tb87 As System.Windows.Forms.TextBox
    Friend WithEvents Tb88 As System.Windows.Forms.TextBox
    Friend WithEvents Tb89 As System.Windows.Forms.TextBox
    Friend WithEvents Tb90 As System.Windows.Forms.TextBox
    Friend WithEvents Tb91 As System.Windows.Forms.TextBox
    Friend WithEvents Tb92 As System.Windows.Forms.TextBox
    Friend WithEvents Tb93 As System.Windows.Forms.TextBox
    Friend WithEvents Tb94 As System.Windows.Forms.TextBox
    Friend WithEvents Tb95 As System.Windows.Forms.TextBox
    Friend WithEvents Tb96 As System.Windows.Forms.TextBox
    Friend WithEvents Tb97 As System.Windows.Forms.TextBox
    Friend WithEvents Tb98 As System.Windows.Forms.TextBox
    Friend WithEvents Tb99 As System.Windows.Forms.TextBox
    Friend WithEvents Tb0009 As System.Windows.Forms.TextBox
    Friend WithEvents Tb1019 As System.Windows.Forms.TextBox
    Friend WithEvents Tb2029 As System.Windows.Forms.TextBox
    Friend WithEvents Tb3039 As System.Windows.Forms.TextBox
    Friend WithEvents Tb4049 As System.Windows.Forms.TextBox
End Class
