Partial Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    Friend WithEvents TbHearts20 As TextBox
    Friend WithEvents TbHearts21 As TextBox
    Friend WithEvents TbHearts22 As TextBox
    Friend WithEvents LbHearts18 As Label
    Friend WithEvents LbHearts17 As Label
    Friend WithEvents LbHearts16 As Label
    Friend WithEvents LbHearts15 As Label
    Friend WithEvents LbHearts14 As Label
    Friend WithEvents LbHearts13 As Label
    Friend WithEvents TbHearts13 As TextBox
    Friend WithEvents TbHearts12 As TextBox
    Friend WithEvents TbHearts17 As TextBox
    Friend WithEvents TbHearts14 As TextBox
    Friend WithEvents TbHearts15 As TextBox
    Friend WithEvents TbHearts16 As TextBox
    Friend WithEvents LbHearts12 As Label
    Friend WithEvents LbHearts11 As Label
    Friend WithEvents LbHearts10 As Label
    Friend WithEvents LbHearts09 As Label
    Friend WithEvents LbHearts08 As Label
    Friend WithEvents LbHearts07 As Label
    Friend WithEvents TbHearts07 As TextBox
    Friend WithEvents TbHearts06 As TextBox
    Friend WithEvents TbHearts11 As TextBox
    Friend WithEvents TbHearts08 As TextBox
    Friend WithEvents TbHearts09 As TextBox
    Friend WithEvents TbHearts10 As TextBox
    Friend WithEvents LbHearts06 As Label
    Friend WithEvents LbHearts05 As Label
    Friend WithEvents LbHearts04 As Label
    Friend WithEvents LbHearts03 As Label
    Friend WithEvents LbHearts02 As Label
    Friend WithEvents LbHearts01 As Label
    Friend WithEvents TbHearts01 As TextBox
    Friend WithEvents TbHearts00 As TextBox
    Friend WithEvents TbHearts05 As TextBox
    Friend WithEvents TbHearts02 As TextBox
    Friend WithEvents TbHearts03 As TextBox
End Class
