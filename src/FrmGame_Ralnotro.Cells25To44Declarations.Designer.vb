Partial Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tb25 As System.Windows.Forms.TextBox
    Friend WithEvents Tb26 As System.Windows.Forms.TextBox
    Friend WithEvents Tb27 As System.Windows.Forms.TextBox
    Friend WithEvents Tb28 As System.Windows.Forms.TextBox
    Friend WithEvents Tb29 As System.Windows.Forms.TextBox
    Friend WithEvents Tb30 As System.Windows.Forms.TextBox
    Friend WithEvents Tb31 As System.Windows.Forms.TextBox
    Friend WithEvents Tb32 As System.Windows.Forms.TextBox
    Friend WithEvents Tb33 As System.Windows.Forms.TextBox
    Friend WithEvents Tb34 As System.Windows.Forms.TextBox
    Friend WithEvents Tb35 As System.Windows.Forms.TextBox
    Friend WithEvents Tb36 As System.Windows.Forms.TextBox
    Friend WithEvents Tb37 As System.Windows.Forms.TextBox
    Friend WithEvents Tb38 As System.Windows.Forms.TextBox
    Friend WithEvents Tb39 As System.Windows.Forms.TextBox
    Friend WithEvents Tb40 As System.Windows.Forms.TextBox
    Friend WithEvents Tb41 As System.Windows.Forms.TextBox
    Friend WithEvents Tb42 As System.Windows.Forms.TextBox
    Friend WithEvents Tb43 As System.Windows.Forms.TextBox
    Friend WithEvents Tb44 As System.Windows.Forms.TextBox
End Class
