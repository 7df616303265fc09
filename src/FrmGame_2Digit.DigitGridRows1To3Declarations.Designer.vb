Partial Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tb10 As System.Windows.Forms.TextBox
    Friend WithEvents Lb2 As System.Windows.Forms.Label
    Friend WithEvents Lb2029 As System.Windows.Forms.Label
    Friend WithEvents LbE2 As System.Windows.Forms.Label
    Friend WithEvents Lb29 As System.Windows.Forms.Label
    Friend WithEvents Lb28 As System.Windows.Forms.Label
    Friend WithEvents Lb27 As System.Windows.Forms.Label
    Friend WithEvents Lb26 As System.Windows.Forms.Label
    Friend WithEvents Lb25 As System.Windows.Forms.Label
    Friend WithEvents Lb24 As System.Windows.Forms.Label
    Friend WithEvents Lb23 As System.Windows.Forms.Label
    Friend WithEvents Lb22 As System.Windows.Forms.Label
    Friend WithEvents Lb21 As System.Windows.Forms.Label
    Friend WithEvents Lb20 As System.Windows.Forms.Label
    Friend WithEvents Tb2029 As System.Windows.Forms.TextBox
    Friend WithEvents TbE2 As System.Windows.Forms.TextBox
    Friend WithEvents Tb29 As System.Windows.Forms.TextBox
    Friend WithEvents Tb28 As System.Windows.Forms.TextBox
    Friend WithEvents Tb27 As System.Windows.Forms.TextBox
    Friend WithEvents Tb26 As System.Windows.Forms.TextBox
    Friend WithEvents Tb25 As System.Windows.Forms.TextBox
    Friend WithEvents Tb24 As System.Windows.Forms.TextBox
    Friend WithEvents Tb23 As System.Windows.Forms.TextBox
    Friend WithEvents Tb22 As System.Windows.Forms.TextBox
    Friend WithEvents Tb21 As System.Windows.Forms.TextBox
    Friend WithEvents Tb20 As System.Windows.Forms.TextBox
    Friend WithEvents Lb3 As System.Windows.Forms.Label
    Friend WithEvents Lb3039 As System.Windows.Forms.Label
    Friend WithEvents LbE3 As System.Windows.Forms.Label
    Friend WithEvents Lb39 As System.Windows.Forms.Label
    Friend WithEvents Lb38 As System.Windows.Forms.Label
    Friend WithEvents Lb37 As System.Windows.Forms.Label
    Friend WithEvents Lb36 As System.Windows.Forms.Label
    Friend WithEvents Lb35 As System.Windows.Forms.Label
    Friend WithEvents Lb34 As System.Windows.Forms.Label
    Friend WithEvents Lb33 As System.Windows.Forms.Label
    Friend WithEvents Lb32 As System.Windows.Forms.Label
    Friend WithEvents Lb31 As System.Windows.Forms.Label
    Friend WithEvents Lb30 As System.Windows.Forms.Label
    Friend WithEvents Tb3039 As System.Windows.Forms.TextBox

End Class
