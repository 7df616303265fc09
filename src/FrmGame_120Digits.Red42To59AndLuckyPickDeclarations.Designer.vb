Partial Class FrmGame_120Digits
    Inherits System.Windows.Forms.Form

    Friend WithEvents TbRed3035 As System.Windows.Forms.TextBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents ImgLst2 As System.Windows.Forms.ImageList
    Friend WithEvents TbLP As System.Windows.Forms.TextBox
    Friend WithEvents Lb59 As System.Windows.Forms.Label
    Friend WithEvents Lb58 As System.Windows.Forms.Label
    Friend WithEvents Lb57 As System.Windows.Forms.Label
    Friend WithEvents Lb56 As System.Windows.Forms.Label
    Friend WithEvents Lb55 As System.Windows.Forms.Label
    Friend WithEvents Lb54 As System.Windows.Forms.Label
    Friend WithEvents TbRed55 As System.Windows.Forms.TextBox
    Friend WithEvents TbRed54 As System.Windows.Forms.TextBox
    Friend WithEvents TbRed59 As System.Windows.Forms.TextBox
    Friend WithEvents TbRed56 As System.Windows.Forms.TextBox
    Friend WithEvents TbRed57 As System.Windows.Forms.TextBox
    Friend WithEvents TbRed58 As System.Windows.Forms.TextBox
    Friend WithEvents Lb53 As System.Windows.Forms.Label
    Friend WithEvents Lb52 As System.Windows.Forms.Label
    Friend WithEvents Lb51 As System.Windows.Forms.Label
    Friend WithEvents Lb50 As System.Windows.Forms.Label
    Friend WithEvents Lb49 As System.Windows.Forms.Label
    Friend WithEvents Lb48 As System.Windows.Forms.Label
    Friend WithEvents TbRed49 As System.Windows.Forms.TextBox
    Friend WithEvents TbRed48 As System.Windows.Forms.TextBox
    Friend WithEvents TbRed53 As System.Windows.Forms.TextBox
    Friend WithEvents TbRed50 As System.Windows.Forms.TextBox
    Friend WithEvents TbRed51 As System.Windows.Forms.TextBox
    Friend WithEvents TbRed52 As System.Windows.Forms.TextBox
    Friend WithEvents Lb47 As System.Windows.Forms.Label
    Friend WithEvents Lb46 As System.Windows.Forms.Label
    Friend WithEvents Lb45 As System.Windows.Forms.Label
    Friend WithEvents Lb44 As System.Windows.Forms.Label
    Friend WithEvents Lb43 As System.Windows.Forms.Label
    Friend WithEvents Lb42 As System.Windows.Forms.Label
    Friend WithEvents TbRed43 As System.Windows.Forms.TextBox
    Friend WithEvents TbRed42 As System.Windows.Forms.TextBox
    Friend WithEvents TbRed47 As System.Windows.Forms.TextBox
    Friend WithEvents TbRed44 As System.Windows.Forms.TextBox
    Friend WithEvents TbRed45 As System.Windows.Forms.TextBox
    Friend WithEvents TbRed46 As System.Windows.Forms.TextBox
    Friend WithEvents Lb41 As System.Windows.Forms.Label
    Friend WithEvents Lb40 As System.Windows.Forms.Label
End Class
