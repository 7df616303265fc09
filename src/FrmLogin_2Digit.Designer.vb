<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogin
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
        Me.PnlDateTimeBorder = New System.Windows.Forms.Panel()
        Me.PnlDateTime = New System.Windows.Forms.Panel()
        Me.LblDate = New System.Windows.Forms.Label()
        Me.LblTime = New System.Windows.Forms.Label()
        Me.LbPinNumber = New System.Windows.Forms.Label()
        Me.TbUserName = New System.Windows.Forms.TextBox()
        Me.LbPassword = New System.Windows.Forms.Label()
        Me.TbPassword = New System.Windows.Forms.TextBox()
        Me.BtnLogin = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.LblError = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PnlDateTimeBorder.SuspendLayout
        Me.PnlDateTime.SuspendLayout
        Me.SuspendLayout
        '
        'PnlDateTimeBorder
        '
        Me.PnlDateTimeBorder.BackColor = System.Drawing.Color.Red
        Me.PnlDateTimeBorder.Controls.Add(Me.PnlDateTime)
        Me.PnlDateTimeBorder.Location = New System.Drawing.Point(637, 12)
        Me.PnlDateTimeBorder.Name = "PnlDateTimeBorder"
        Me.PnlDateTimeBorder.Size = New System.Drawing.Size(375, 200)
        Me.PnlDateTimeBorder.TabIndex = 0
        Me.PnlDateTimeBorder.Visible = false
        '
        'PnlDateTime
        '
        Me.PnlDateTime.BackColor = System.Drawing.Color.SaddleBrown
        Me.PnlDateTime.Controls.Add(Me.LblDate)
        Me.PnlDateTime.Controls.Add(Me.LblTime)
        Me.PnlDateTime.Location = New System.Drawing.Point(12, 12)
        Me.PnlDateTime.Name = "PnlDateTime"
        Me.PnlDateTime.Size = New System.Drawing.Size(351, 176)
        Me.PnlDateTime.TabIndex = 0
        '
        'LblDate
        '
        Me.LblDate.BackColor = System.Drawing.Color.Transparent
        Me.LblDate.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LblDate.ForeColor = System.Drawing.Color.Aqua
        Me.LblDate.Location = New System.Drawing.Point(5, 15)
        Me.LblDate.Name = "LblDate"
        Me.LblDate.Size = New System.Drawing.Size(341, 55)
        Me.LblDate.TabIndex = 0
        Me.LblDate.Text = "MAR  17  2026"
        Me.LblDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTime
        '
        Me.LblTime.BackColor = System.Drawing.Color.Transparent
        Me.LblTime.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LblTime.ForeColor = System.Drawing.Color.White
        Me.LblTime.Location = New System.Drawing.Point(5, 80)
        Me.LblTime.Name = "LblTime"
        Me.LblTime.Size = New System.Drawing.Size(341, 75)
        Me.LblTime.TabIndex = 1
        Me.LblTime.Text = "00:00:00"
        Me.LblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbPinNumber
        '
        Me.LbPinNumber.BackColor = System.Drawing.Color.Transparent
        Me.LbPinNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LbPinNumber.ForeColor = System.Drawing.Color.Black
        Me.LbPinNumber.Location = New System.Drawing.Point(327, 229)
        Me.LbPinNumber.Name = "LbPinNumber"
        Me.LbPinNumber.Size = New System.Drawing.Size(160, 32)
        Me.LbPinNumber.TabIndex = 1
        Me.LbPinNumber.Text = "Pin Number"
        Me.LbPinNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TbUserName
        '
        Me.TbUserName.BackColor = System.Drawing.Color.White
        Me.TbUserName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TbUserName.Location = New System.Drawing.Point(496, 225)
        Me.TbUserName.Name = "TbUserName"
        Me.TbUserName.Size = New System.Drawing.Size(202, 30)
        Me.TbUserName.TabIndex = 0
        Me.TbUserName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbPassword
        '
        Me.LbPassword.BackColor = System.Drawing.Color.Transparent
        Me.LbPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LbPassword.ForeColor = System.Drawing.Color.Black
        Me.LbPassword.Location = New System.Drawing.Point(327, 271)
        Me.LbPassword.Name = "LbPassword"
        Me.LbPassword.Size = New System.Drawing.Size(160, 32)
        Me.LbPassword.TabIndex = 2
        Me.LbPassword.Text = "Password"
        Me.LbPassword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TbPassword
        '
        Me.TbPassword.BackColor = System.Drawing.Color.White
        Me.TbPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TbPassword.Location = New System.Drawing.Point(496, 267)
        Me.TbPassword.Name = "TbPassword"
        Me.TbPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TbPassword.Size = New System.Drawing.Size(202, 30)
        Me.TbPassword.TabIndex = 1
        Me.TbPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnLogin
        '
        Me.BtnLogin.BackColor = System.Drawing.Color.Cyan
        Me.BtnLogin.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.BtnLogin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.BtnLogin.ForeColor = System.Drawing.Color.Black
        Me.BtnLogin.Location = New System.Drawing.Point(392, 338)
        Me.BtnLogin.Name = "BtnLogin"
        Me.BtnLogin.Size = New System.Drawing.Size(105, 35)
        Me.BtnLogin.TabIndex = 2
        Me.BtnLogin.Text = "Login"
        Me.BtnLogin.UseVisualStyleBackColor = false
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.Cyan
        Me.BtnExit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.BtnExit.ForeColor = System.Drawing.Color.Black
        Me.BtnExit.Location = New System.Drawing.Point(528, 338)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(105, 35)
        Me.BtnExit.TabIndex = 3
        Me.BtnExit.Text = "Exit"
        Me.BtnExit.UseVisualStyleBackColor = false
        '
        'LblError
        '
        Me.LblError.BackColor = System.Drawing.Color.Transparent
        Me.LblError.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LblError.ForeColor = System.Drawing.Color.Black
        Me.LblError.Location = New System.Drawing.Point(355, 396)
        Me.LblError.Name = "LblError"
        Me.LblError.Size = New System.Drawing.Size(315, 30)
        Me.LblError.TabIndex = 4
        Me.LblError.Text = "Username or Password Incorrect"
        Me.LblError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblError.Visible = false
        '
        'Timer1
        '
        Me.Timer1.Enabled = true
        Me.Timer1.Interval = 1000
        '
        'FrmLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.LblError)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnLogin)
        Me.Controls.Add(Me.TbPassword)
        Me.Controls.Add(Me.LbPassword)
        Me.Controls.Add(Me.TbUserName)
        Me.Controls.Add(Me.LbPinNumber)
        Me.Controls.Add(Me.PnlDateTimeBorder)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = false
        Me.Name = "FrmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmLogin"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PnlDateTimeBorder.ResumeLayout(false)
        Me.PnlDateTime.ResumeLayout(false)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

    Friend WithEvents PnlDateTimeBorder As Panel
    Friend WithEvents PnlDateTime As Panel
    Friend WithEvents LblDate As Label
    Friend WithEvents LblTime As Label
    Friend WithEvents LbPinNumber As Label
    Friend WithEvents TbUserName As TextBox
    Friend WithEvents LbPassword As Label
    Friend WithEvents TbPassword As TextBox
    Friend WithEvents BtnLogin As Button
    Friend WithEvents BtnExit As Button
    Friend WithEvents LblError As Label
    Friend WithEvents Timer1 As Timer
End Class
