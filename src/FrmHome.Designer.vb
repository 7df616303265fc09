<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHome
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmHome))
        Me.pbLogo = New System.Windows.Forms.PictureBox()
        Me.LblStatus = New System.Windows.Forms.Label()
        Me.LblConnected = New System.Windows.Forms.Label()
        Me.BtnConnect = New System.Windows.Forms.Button()
        Me.BtnLogin = New System.Windows.Forms.Button()
        Me.BtnSystem = New System.Windows.Forms.Button()
        Me.BtnReboot = New System.Windows.Forms.Button()
        Me.BtnPowerOff = New System.Windows.Forms.Button()
        Me.LblVer = New System.Windows.Forms.Label()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbLogo
        '
        Me.pbLogo.BackColor = System.Drawing.Color.Transparent
        Me.pbLogo.Location = New System.Drawing.Point(307, 30)
        Me.pbLogo.Name = "pbLogo"
        Me.pbLogo.Size = New System.Drawing.Size(410, 135)
        Me.pbLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbLogo.TabIndex = 0
        Me.pbLogo.TabStop = False
        '
        'LblStatus
        '
        Me.LblStatus.AutoSize = True
        Me.LblStatus.BackColor = System.Drawing.Color.Transparent
        Me.LblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 28.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStatus.ForeColor = System.Drawing.Color.Red
        Me.LblStatus.Location = New System.Drawing.Point(855, 15)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(156, 52)
        Me.LblStatus.TabIndex = 1
        Me.LblStatus.Text = "Offline"
        '
        'LblConnected
        '
        Me.LblConnected.AutoSize = True
        Me.LblConnected.BackColor = System.Drawing.Color.Transparent
        Me.LblConnected.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConnected.ForeColor = System.Drawing.Color.Red
        Me.LblConnected.Location = New System.Drawing.Point(400, 355)
        Me.LblConnected.Name = "LblConnected"
        Me.LblConnected.Size = New System.Drawing.Size(260, 44)
        Me.LblConnected.TabIndex = 2
        Me.LblConnected.Text = "Connected...."
        Me.LblConnected.Visible = False
        '
        'BtnConnect
        '
        Me.BtnConnect.BackColor = System.Drawing.Color.HotPink
        Me.BtnConnect.FlatAppearance.BorderSize = 0
        Me.BtnConnect.FlatAppearance.MouseDownBackColor = System.Drawing.Color.HotPink
        Me.BtnConnect.FlatAppearance.MouseOverBackColor = System.Drawing.Color.HotPink
        Me.BtnConnect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnConnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnConnect.ForeColor = System.Drawing.Color.Black
        Me.BtnConnect.Location = New System.Drawing.Point(20, 660)
        Me.BtnConnect.Name = "BtnConnect"
        Me.BtnConnect.Size = New System.Drawing.Size(220, 75)
        Me.BtnConnect.TabIndex = 3
        Me.BtnConnect.Text = "Connect"
        Me.BtnConnect.UseVisualStyleBackColor = False
        '
        'BtnLogin
        '
        Me.BtnLogin.BackColor = System.Drawing.Color.HotPink
        Me.BtnLogin.FlatAppearance.BorderSize = 0
        Me.BtnLogin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.HotPink
        Me.BtnLogin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.HotPink
        Me.BtnLogin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLogin.ForeColor = System.Drawing.Color.Black
        Me.BtnLogin.Location = New System.Drawing.Point(260, 660)
        Me.BtnLogin.Name = "BtnLogin"
        Me.BtnLogin.Size = New System.Drawing.Size(160, 75)
        Me.BtnLogin.TabIndex = 4
        Me.BtnLogin.Text = "Login"
        Me.BtnLogin.UseVisualStyleBackColor = False
        Me.BtnLogin.Visible = False
        '
        'BtnSystem
        '
        Me.BtnSystem.BackColor = System.Drawing.Color.HotPink
        Me.BtnSystem.FlatAppearance.BorderSize = 0
        Me.BtnSystem.FlatAppearance.MouseDownBackColor = System.Drawing.Color.HotPink
        Me.BtnSystem.FlatAppearance.MouseOverBackColor = System.Drawing.Color.HotPink
        Me.BtnSystem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSystem.ForeColor = System.Drawing.Color.Black
        Me.BtnSystem.Location = New System.Drawing.Point(440, 660)
        Me.BtnSystem.Name = "BtnSystem"
        Me.BtnSystem.Size = New System.Drawing.Size(170, 75)
        Me.BtnSystem.TabIndex = 5
        Me.BtnSystem.Text = "System"
        Me.BtnSystem.UseVisualStyleBackColor = False
        '
        'BtnReboot
        '
        Me.BtnReboot.BackColor = System.Drawing.Color.HotPink
        Me.BtnReboot.FlatAppearance.BorderSize = 0
        Me.BtnReboot.FlatAppearance.MouseDownBackColor = System.Drawing.Color.HotPink
        Me.BtnReboot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.HotPink
        Me.BtnReboot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnReboot.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReboot.ForeColor = System.Drawing.Color.Black
        Me.BtnReboot.Location = New System.Drawing.Point(650, 660)
        Me.BtnReboot.Name = "BtnReboot"
        Me.BtnReboot.Size = New System.Drawing.Size(170, 75)
        Me.BtnReboot.TabIndex = 6
        Me.BtnReboot.Text = "Reboot"
        Me.BtnReboot.UseVisualStyleBackColor = False
        '
        'BtnPowerOff
        '
        Me.BtnPowerOff.BackColor = System.Drawing.Color.HotPink
        Me.BtnPowerOff.FlatAppearance.BorderSize = 0
        Me.BtnPowerOff.FlatAppearance.MouseDownBackColor = System.Drawing.Color.HotPink
        Me.BtnPowerOff.FlatAppearance.MouseOverBackColor = System.Drawing.Color.HotPink
        Me.BtnPowerOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPowerOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPowerOff.ForeColor = System.Drawing.Color.Black
        Me.BtnPowerOff.Location = New System.Drawing.Point(840, 660)
        Me.BtnPowerOff.Name = "BtnPowerOff"
        Me.BtnPowerOff.Size = New System.Drawing.Size(200, 75)
        Me.BtnPowerOff.TabIndex = 7
        Me.BtnPowerOff.Text = "Power Off"
        Me.BtnPowerOff.UseVisualStyleBackColor = False
        '
        'LblVer
        '
        Me.LblVer.AutoSize = True
        Me.LblVer.BackColor = System.Drawing.Color.Transparent
        Me.LblVer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVer.ForeColor = System.Drawing.Color.White
        Me.LblVer.Location = New System.Drawing.Point(460, 745)
        Me.LblVer.Name = "LblVer"
        Me.LblVer.Size = New System.Drawing.Size(42, 20)
        Me.LblVer.TabIndex = 8
        Me.LblVer.Text = "v1.0"
        '
        'FrmHome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.HotPink
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.LblVer)
        Me.Controls.Add(Me.BtnPowerOff)
        Me.Controls.Add(Me.BtnReboot)
        Me.Controls.Add(Me.BtnSystem)
        Me.Controls.Add(Me.BtnLogin)
        Me.Controls.Add(Me.BtnConnect)
        Me.Controls.Add(Me.LblConnected)
        Me.Controls.Add(Me.LblStatus)
        Me.Controls.Add(Me.pbLogo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmHome"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmMain"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents LblStatus As System.Windows.Forms.Label
    Friend WithEvents LblConnected As System.Windows.Forms.Label
    Friend WithEvents BtnConnect As System.Windows.Forms.Button
    Friend WithEvents BtnLogin As System.Windows.Forms.Button
    Friend WithEvents BtnSystem As System.Windows.Forms.Button
    Friend WithEvents BtnReboot As System.Windows.Forms.Button
    Friend WithEvents BtnPowerOff As System.Windows.Forms.Button
    Friend WithEvents LblVer As System.Windows.Forms.Label
End Class
