Partial Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tb65 As System.Windows.Forms.TextBox
    Friend WithEvents Tb66 As System.Windows.Forms.TextBox
    Friend WithEvents Tb67 As System.Windows.Forms.TextBox
    Friend WithEvents Tb68 As System.Windows.Forms.TextBox
    Friend WithEvents Tb69 As System.Windows.Forms.TextBox
    Friend WithEvents Tb70 As System.Windows.Forms.TextBox
    Friend WithEvents Tb71 As System.Windows.Forms.TextBox
    Friend WithEvents Tb72 As System.Windows.Forms.TextBox
    Friend WithEvents Tb73 As System.Windows.Forms.TextBox
    Friend WithEvents Tb74 As System.Windows.Forms.TextBox
    Friend WithEvents Tb75 As System.Windows.Forms.TextBox
    Friend WithEvents Tb76 As System.Windows.Forms.TextBox
    Friend WithEvents Tb77 As System.Windows.Forms.TextBox
    Friend WithEvents Tb78 As System.Windows.Forms.TextBox
    Friend WithEvents Tb79 As System.Windows.Forms.TextBox
    Friend WithEvents Tb80 As System.Windows.Forms.TextBox
    Friend WithEvents Tb81 As System.Windows.Forms.TextBox
    Friend WithEvents Tb82 As System.Windows.Forms.TextBox
    Friend WithEvents Tb83 As System.Windows.Forms.TextBox
    Friend WithEvents Tb84 As System.Windows.Forms.TextBox

End Class
