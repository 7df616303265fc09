Partial Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    Friend WithEvents TbE7 As TextBox
    Friend WithEvents Tb79 As TextBox
    Friend WithEvents Tb78 As TextBox
    Friend WithEvents Tb77 As TextBox
    Friend WithEvents Tb76 As TextBox
    Friend WithEvents Tb75 As TextBox
    Friend WithEvents Tb74 As TextBox
    Friend WithEvents Tb73 As TextBox
    Friend WithEvents Tb72 As TextBox
    Friend WithEvents Tb71 As TextBox
    Friend WithEvents Tb70 As TextBox
    Friend WithEvents Lb8 As Label
    Friend WithEvents Lb8089 As Label
    Friend WithEvents LbE8 As Label
    Friend WithEvents Lb89 As Label
    Friend WithEvents Lb88 As Label
    Friend WithEvents Lb87 As Label
    Friend WithEvents Lb86 As Label
    Friend WithEvents Lb85 As Label
    Friend WithEvents Lb84 As Label
    Friend WithEvents Lb83 As Label
    Friend WithEvents Lb82 As Label
    Friend WithEvents Lb81 As Label
    Friend WithEvents Lb80 As Label
    Friend WithEvents Tb8089 As TextBox
    Friend WithEvents TbE8 As TextBox
    Friend WithEvents Tb89 As TextBox
    Friend WithEvents Tb88 As TextBox
    Friend WithEvents Tb87 As TextBox
    Friend WithEvents Tb86 As TextBox
End Class
