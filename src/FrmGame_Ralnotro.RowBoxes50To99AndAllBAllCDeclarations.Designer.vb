Partial Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tb5059 As System.Windows.Forms.TextBox
    Friend WithEvents Tb6069 As System.Windows.Forms.TextBox
    Friend WithEvents Tb7079 As System.Windows.Forms.TextBox
    Friend WithEvents Tb8089 As System.Windows.Forms.TextBox
    Friend WithEvents Tb9099 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllB0 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllB1 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllB2 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllB3 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllB4 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllB5 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllB6 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllB7 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllB8 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllB9 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllC0 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllC1 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllC2 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllC3 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllC4 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllC5 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllC6 As System.Windows.Forms.TextBox
End Class
