<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrint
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrint))
        Me.LbPortlbl = New System.Windows.Forms.Label()
        Me.LbDriverName = New System.Windows.Forms.Label()
        Me.LbDriverlbl = New System.Windows.Forms.Label()
        Me.ChkUSB = New System.Windows.Forms.CheckBox()
        Me.LbPort = New System.Windows.Forms.Label()
        Me.LbPaperSizes = New System.Windows.Forms.Label()
        Me.CbPaperSizes = New System.Windows.Forms.ComboBox()
        Me.LbHeader = New System.Windows.Forms.Label()
        Me.LsbBill = New System.Windows.Forms.ListBox()
        Me.PbLogo = New System.Windows.Forms.PictureBox()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.LbSelPrinterLbl = New System.Windows.Forms.Label()
        Me.CbPrinters = New System.Windows.Forms.ComboBox()
        Me.BtnCancel = New System.Windows.Forms.Button()
        CType(Me.PbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LbPortlbl
        '
        Me.LbPortlbl.AutoSize = True
        Me.LbPortlbl.Location = New System.Drawing.Point(306, 107)
        Me.LbPortlbl.Name = "LbPortlbl"
        Me.LbPortlbl.Size = New System.Drawing.Size(32, 13)
        Me.LbPortlbl.TabIndex = 34
        Me.LbPortlbl.Text = "Port :"
        '
        'LbDriverName
        '
        Me.LbDriverName.AutoSize = True
        Me.LbDriverName.Location = New System.Drawing.Point(380, 84)
        Me.LbDriverName.Name = "LbDriverName"
        Me.LbDriverName.Size = New System.Drawing.Size(66, 13)
        Me.LbDriverName.TabIndex = 33
        Me.LbDriverName.Text = "Driver Name"
        Me.LbDriverName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LbDriverlbl
        '
        Me.LbDriverlbl.AutoSize = True
        Me.LbDriverlbl.Location = New System.Drawing.Point(305, 84)
        Me.LbDriverlbl.Name = "LbDriverlbl"
        Me.LbDriverlbl.Size = New System.Drawing.Size(41, 13)
        Me.LbDriverlbl.TabIndex = 32
        Me.LbDriverlbl.Text = "Driver :"
        '
        'ChkUSB
        '
        Me.ChkUSB.AutoSize = True
        Me.ChkUSB.Location = New System.Drawing.Point(618, 133)
        Me.ChkUSB.Name = "ChkUSB"
        Me.ChkUSB.Size = New System.Drawing.Size(72, 17)
        Me.ChkUSB.TabIndex = 31
        Me.ChkUSB.Text = "USB Only"
        Me.ChkUSB.UseVisualStyleBackColor = True
        '
        'LbPort
        '
        Me.LbPort.AutoSize = True
        Me.LbPort.Location = New System.Drawing.Point(380, 107)
        Me.LbPort.Name = "LbPort"
        Me.LbPort.Size = New System.Drawing.Size(26, 13)
        Me.LbPort.TabIndex = 30
        Me.LbPort.Text = "Port"
        Me.LbPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LbPaperSizes
        '
        Me.LbPaperSizes.AutoSize = True
        Me.LbPaperSizes.Location = New System.Drawing.Point(302, 176)
        Me.LbPaperSizes.Name = "LbPaperSizes"
        Me.LbPaperSizes.Size = New System.Drawing.Size(58, 13)
        Me.LbPaperSizes.TabIndex = 29
        Me.LbPaperSizes.Text = "Paper Size"
        '
        'CbPaperSizes
        '
        Me.CbPaperSizes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbPaperSizes.FormattingEnabled = True
        Me.CbPaperSizes.Location = New System.Drawing.Point(305, 192)
        Me.CbPaperSizes.Name = "CbPaperSizes"
        Me.CbPaperSizes.Size = New System.Drawing.Size(386, 21)
        Me.CbPaperSizes.TabIndex = 28
        '
        'LbHeader
        '
        Me.LbHeader.AutoSize = True
        Me.LbHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbHeader.Location = New System.Drawing.Point(118, 34)
        Me.LbHeader.Name = "LbHeader"
        Me.LbHeader.Size = New System.Drawing.Size(67, 15)
        Me.LbHeader.TabIndex = 27
        Me.LbHeader.Text = "JACKPOT"
        '
        'LsbBill
        '
        Me.LsbBill.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LsbBill.FormattingEnabled = True
        Me.LsbBill.ItemHeight = 16
        Me.LsbBill.Location = New System.Drawing.Point(12, 88)
        Me.LsbBill.Name = "LsbBill"
        Me.LsbBill.Size = New System.Drawing.Size(287, 308)
        Me.LsbBill.TabIndex = 26
        '
        'PbLogo
        '
        Me.PbLogo.Image = CType(resources.GetObject("PbLogo.Image"), System.Drawing.Image)
        Me.PbLogo.Location = New System.Drawing.Point(12, 24)
        Me.PbLogo.Name = "PbLogo"
        Me.PbLogo.Size = New System.Drawing.Size(100, 37)
        Me.PbLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbLogo.TabIndex = 25
        Me.PbLogo.TabStop = False
        '
        'BtnPrint
        '
        Me.BtnPrint.Location = New System.Drawing.Point(447, 362)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(125, 34)
        Me.BtnPrint.TabIndex = 24
        Me.BtnPrint.Text = "Print"
        Me.BtnPrint.UseVisualStyleBackColor = True
        '
        'LbSelPrinterLbl
        '
        Me.LbSelPrinterLbl.AutoSize = True
        Me.LbSelPrinterLbl.Location = New System.Drawing.Point(301, 133)
        Me.LbSelPrinterLbl.Name = "LbSelPrinterLbl"
        Me.LbSelPrinterLbl.Size = New System.Drawing.Size(70, 13)
        Me.LbSelPrinterLbl.TabIndex = 23
        Me.LbSelPrinterLbl.Text = "Select Printer"
        '
        'CbPrinters
        '
        Me.CbPrinters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbPrinters.FormattingEnabled = True
        Me.CbPrinters.Location = New System.Drawing.Point(304, 152)
        Me.CbPrinters.Name = "CbPrinters"
        Me.CbPrinters.Size = New System.Drawing.Size(386, 21)
        Me.CbPrinters.TabIndex = 22
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(578, 362)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(125, 34)
        Me.BtnCancel.TabIndex = 35
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'FrmPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(709, 411)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.LbPortlbl)
        Me.Controls.Add(Me.LbDriverName)
        Me.Controls.Add(Me.LbDriverlbl)
        Me.Controls.Add(Me.ChkUSB)
        Me.Controls.Add(Me.LbPort)
        Me.Controls.Add(Me.LbPaperSizes)
        Me.Controls.Add(Me.CbPaperSizes)
        Me.Controls.Add(Me.LbHeader)
        Me.Controls.Add(Me.LsbBill)
        Me.Controls.Add(Me.PbLogo)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.LbSelPrinterLbl)
        Me.Controls.Add(Me.CbPrinters)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmPrint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FrmPrint"
        CType(Me.PbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LbPortlbl As System.Windows.Forms.Label
    Friend WithEvents LbDriverName As System.Windows.Forms.Label
    Friend WithEvents LbDriverlbl As System.Windows.Forms.Label
    Friend WithEvents ChkUSB As System.Windows.Forms.CheckBox
    Friend WithEvents LbPort As System.Windows.Forms.Label
    Friend WithEvents LbPaperSizes As System.Windows.Forms.Label
    Friend WithEvents CbPaperSizes As System.Windows.Forms.ComboBox
    Friend WithEvents LbHeader As System.Windows.Forms.Label
    Friend WithEvents LsbBill As System.Windows.Forms.ListBox
    Friend WithEvents PbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents LbSelPrinterLbl As System.Windows.Forms.Label
    Friend WithEvents CbPrinters As System.Windows.Forms.ComboBox
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
End Class
