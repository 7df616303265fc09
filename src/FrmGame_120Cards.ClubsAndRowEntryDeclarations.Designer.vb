Partial Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    Friend WithEvents LbClubs10 As System.Windows.Forms.Label
    Friend WithEvents LbClubs09 As System.Windows.Forms.Label
    Friend WithEvents LbClubs08 As System.Windows.Forms.Label
    Friend WithEvents LbClubs07 As System.Windows.Forms.Label
    Friend WithEvents TbClubs07 As System.Windows.Forms.TextBox
    Friend WithEvents TbClubs06 As System.Windows.Forms.TextBox
    Friend WithEvents TbClubs11 As System.Windows.Forms.TextBox
    Friend WithEvents TbClubs08 As System.Windows.Forms.TextBox
    Friend WithEvents TbClubs09 As System.Windows.Forms.TextBox
    Friend WithEvents TbClubs10 As System.Windows.Forms.TextBox
    Friend WithEvents LbClubs06 As System.Windows.Forms.Label
    Friend WithEvents LbClubs05 As System.Windows.Forms.Label
    Friend WithEvents LbClubs04 As System.Windows.Forms.Label
    Friend WithEvents LbClubs03 As System.Windows.Forms.Label
    Friend WithEvents LbClubs02 As System.Windows.Forms.Label
    Friend WithEvents LbClubs01 As System.Windows.Forms.Label
    Friend WithEvents TbClubs01 As System.Windows.Forms.TextBox
    Friend WithEvents TbClubs00 As System.Windows.Forms.TextBox
    Friend WithEvents TbClubs05 As System.Windows.Forms.TextBox
    Friend WithEvents TbClubs02 As System.Windows.Forms.TextBox
    Friend WithEvents TbClubs03 As System.Windows.Forms.TextBox
    Friend WithEvents TbClubs04 As System.Windows.Forms.TextBox
    Friend WithEvents TbSpades0005 As System.Windows.Forms.TextBox
    Friend WithEvents TbHearts0005 As System.Windows.Forms.TextBox
    Friend WithEvents TbHearts0611 As System.Windows.Forms.TextBox
    Friend WithEvents TbSpades0611 As System.Windows.Forms.TextBox
    Friend WithEvents TbHearts1217 As System.Windows.Forms.TextBox
    Friend WithEvents TbSpades1217 As System.Windows.Forms.TextBox
    Friend WithEvents TbHearts2429 As System.Windows.Forms.TextBox
    Friend WithEvents TbSpades2429 As System.Windows.Forms.TextBox
    Friend WithEvents TbHearts1823 As System.Windows.Forms.TextBox
    Friend WithEvents TbSpades1823 As System.Windows.Forms.TextBox
    Friend WithEvents TbClubs2429 As System.Windows.Forms.TextBox
    Friend WithEvents TbDiamonds2429 As System.Windows.Forms.TextBox
End Class
