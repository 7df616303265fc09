<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmResultAnim_Dice
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmResultAnim_Dice))
        Me.LbDrawTime = New System.Windows.Forms.Label()
        Me.LbDrawBonus = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LbDrawNum = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PBDice2 = New System.Windows.Forms.PictureBox()
        Me.PBDice1 = New System.Windows.Forms.PictureBox()
        Me.PBDice3 = New System.Windows.Forms.PictureBox()
        Me.PBDice4 = New System.Windows.Forms.PictureBox()
        Me.PBDice5 = New System.Windows.Forms.PictureBox()
        Me.PBDice6 = New System.Windows.Forms.PictureBox()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBDice2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBDice1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBDice3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBDice4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBDice5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBDice6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LbDrawTime
        '
        Me.LbDrawTime.AutoSize = True
        Me.LbDrawTime.BackColor = System.Drawing.Color.Transparent
        Me.LbDrawTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbDrawTime.ForeColor = System.Drawing.Color.Blue
        Me.LbDrawTime.Location = New System.Drawing.Point(292, 93)
        Me.LbDrawTime.Name = "LbDrawTime"
        Me.LbDrawTime.Size = New System.Drawing.Size(393, 54)
        Me.LbDrawTime.TabIndex = 0
        Me.LbDrawTime.Text = "Draw Time : 9:00"
        '
        'LbDrawBonus
        '
        Me.LbDrawBonus.BackColor = System.Drawing.Color.Transparent
        Me.LbDrawBonus.Font = New System.Drawing.Font("Microsoft Sans Serif", 63.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbDrawBonus.ForeColor = System.Drawing.Color.Black
        Me.LbDrawBonus.Image = CType(resources.GetObject("LbDrawBonus.Image"), System.Drawing.Image)
        Me.LbDrawBonus.Location = New System.Drawing.Point(781, 430)
        Me.LbDrawBonus.Name = "LbDrawBonus"
        Me.LbDrawBonus.Size = New System.Drawing.Size(128, 116)
        Me.LbDrawBonus.TabIndex = 5
        Me.LbDrawBonus.Text = "0"
        Me.LbDrawBonus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbDrawBonus.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 34.71429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(390, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(163, 63)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "DICE"
        '
        'LbDrawNum
        '
        Me.LbDrawNum.BackColor = System.Drawing.Color.Transparent
        Me.LbDrawNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 200.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbDrawNum.ForeColor = System.Drawing.Color.Black
        Me.LbDrawNum.Location = New System.Drawing.Point(242, 199)
        Me.LbDrawNum.Name = "LbDrawNum"
        Me.LbDrawNum.Size = New System.Drawing.Size(503, 313)
        Me.LbDrawNum.TabIndex = 1
        Me.LbDrawNum.Text = "00"
        Me.LbDrawNum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(959, 632)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(188, 160)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(557, 448)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 50
        '
        'PBDice2
        '
        Me.PBDice2.BackgroundImage = My.Resources.Resources.MUKUT
        Me.PBDice2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBDice2.Location = New System.Drawing.Point(415, 236)
        Me.PBDice2.Name = "PBDice2"
        Me.PBDice2.Size = New System.Drawing.Size(128, 128)
        Me.PBDice2.TabIndex = 10
        Me.PBDice2.TabStop = False
        Me.PBDice2.Visible = False
        '
        'PBDice1
        '
        Me.PBDice1.BackgroundImage = My.Resources.Resources.CHIRI
        Me.PBDice1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBDice1.Location = New System.Drawing.Point(241, 236)
        Me.PBDice1.Name = "PBDice1"
        Me.PBDice1.Size = New System.Drawing.Size(128, 128)
        Me.PBDice1.TabIndex = 11
        Me.PBDice1.TabStop = False
        Me.PBDice1.Visible = False
        '
        'PBDice3
        '
        Me.PBDice3.BackgroundImage = My.Resources.Resources.VOTAY
        Me.PBDice3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBDice3.Location = New System.Drawing.Point(584, 236)
        Me.PBDice3.Name = "PBDice3"
        Me.PBDice3.Size = New System.Drawing.Size(128, 128)
        Me.PBDice3.TabIndex = 12
        Me.PBDice3.TabStop = False
        Me.PBDice3.Visible = False
        '
        'PBDice4
        '
        Me.PBDice4.BackgroundImage = My.Resources.Resources.ETTA
        Me.PBDice4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBDice4.Location = New System.Drawing.Point(241, 418)
        Me.PBDice4.Name = "PBDice4"
        Me.PBDice4.Size = New System.Drawing.Size(128, 128)
        Me.PBDice4.TabIndex = 13
        Me.PBDice4.TabStop = False
        Me.PBDice4.Visible = False
        '
        'PBDice5
        '
        Me.PBDice5.BackgroundImage = My.Resources.Resources.JHANDI
        Me.PBDice5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBDice5.Location = New System.Drawing.Point(415, 418)
        Me.PBDice5.Name = "PBDice5"
        Me.PBDice5.Size = New System.Drawing.Size(128, 128)
        Me.PBDice5.TabIndex = 14
        Me.PBDice5.TabStop = False
        Me.PBDice5.Visible = False
        '
        'PBDice6
        '
        Me.PBDice6.BackgroundImage = My.Resources.Resources.PANNA
        Me.PBDice6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBDice6.Location = New System.Drawing.Point(584, 418)
        Me.PBDice6.Name = "PBDice6"
        Me.PBDice6.Size = New System.Drawing.Size(128, 128)
        Me.PBDice6.TabIndex = 15
        Me.PBDice6.TabStop = False
        Me.PBDice6.Visible = False
        '
        'Timer3
        '
        '
        'FrmResultAnim_Dice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(959, 632)
        Me.Controls.Add(Me.PBDice6)
        Me.Controls.Add(Me.PBDice5)
        Me.Controls.Add(Me.PBDice4)
        Me.Controls.Add(Me.PBDice3)
        Me.Controls.Add(Me.PBDice2)
        Me.Controls.Add(Me.PBDice1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LbDrawBonus)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LbDrawTime)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LbDrawNum)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmResultAnim_Dice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmResultAnim"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBDice2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBDice1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBDice3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBDice4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBDice5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBDice6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LbDrawTime As System.Windows.Forms.Label
    Friend WithEvents LbDrawBonus As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LbDrawNum As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents PBDice2 As System.Windows.Forms.PictureBox
    Friend WithEvents PBDice1 As System.Windows.Forms.PictureBox
    Friend WithEvents PBDice3 As System.Windows.Forms.PictureBox
    Friend WithEvents PBDice4 As System.Windows.Forms.PictureBox
    Friend WithEvents PBDice5 As System.Windows.Forms.PictureBox
    Friend WithEvents PBDice6 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
End Class
