Partial Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    Friend WithEvents TbE3 As System.Windows.Forms.TextBox
    Friend WithEvents Tb39 As System.Windows.Forms.TextBox
    Friend WithEvents Tb38 As System.Windows.Forms.TextBox
    Friend WithEvents Tb37 As System.Windows.Forms.TextBox
    Friend WithEvents Tb36 As System.Windows.Forms.TextBox
    Friend WithEvents Tb35 As System.Windows.Forms.TextBox
    Friend WithEvents Tb34 As System.Windows.Forms.TextBox
    Friend WithEvents Tb33 As System.Windows.Forms.TextBox
    Friend WithEvents Tb32 As System.Windows.Forms.TextBox
    Friend WithEvents Tb31 As System.Windows.Forms.TextBox
    Friend WithEvents Tb30 As System.Windows.Forms.TextBox
    Friend WithEvents Lb4 As System.Windows.Forms.Label
    Friend WithEvents Lb4049 As System.Windows.Forms.Label
    Friend WithEvents LbE4 As System.Windows.Forms.Label
    Friend WithEvents Lb49 As System.Windows.Forms.Label
    Friend WithEvents Lb48 As System.Windows.Forms.Label
    Friend WithEvents Lb47 As System.Windows.Forms.Label
    Friend WithEvents Lb46 As System.Windows.Forms.Label
    Friend WithEvents Lb45 As System.Windows.Forms.Label
    Friend WithEvents Lb44 As System.Windows.Forms.Label
    Friend WithEvents Lb43 As System.Windows.Forms.Label
    Friend WithEvents Lb42 As System.Windows.Forms.Label
    Friend WithEvents Lb41 As System.Windows.Forms.Label
    Friend WithEvents Lb40 As System.Windows.Forms.Label
    Friend WithEvents Tb4049 As System.Windows.Forms.TextBox
    Friend WithEvents TbE4 As System.Windows.Forms.TextBox
    Friend WithEvents Tb49 As System.Windows.Forms.TextBox
    Friend WithEvents Tb48 As System.Windows.Forms.TextBox
    Friend WithEvents Tb47 As System.Windows.Forms.TextBox
    Friend WithEvents Tb46 As System.Windows.Forms.TextBox
End Class
