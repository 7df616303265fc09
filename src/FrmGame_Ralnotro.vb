' Declares the fields of a Windows Forms window: text boxes, labels, buttons, a combo box, a
' panel, a timer and a color dialog, plus a flag, three date values and two size constants. The
' class is Partial, so the compiler merges these fields with any other Partial declaration of
' FrmGame_Ralnotro into a single form type that can use all of them.
Imports ClsAPI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so any method declared with Handles on it is
    ''' attached to whatever control the field holds. Assigning a new control to the field moves
    ''' those handlers to the new control, and setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents Tb05 As System.Windows.Forms.TextBox
    Friend WithEvents Tb06 As System.Windows.Forms.TextBox
    Friend WithEvents Tb07 As System.Windows.Forms.TextBox
    Friend WithEvents Tb08 As System.Windows.Forms.TextBox
    Friend WithEvents Tb09 As System.Windows.Forms.TextBox
    Friend WithEvents Tb10 As System.Windows.Forms.TextBox
    Friend WithEvents Tb11 As System.Windows.Forms.TextBox
    Friend WithEvents Tb12 As System.Windows.Forms.TextBox
    Friend WithEvents Tb13 As System.Windows.Forms.TextBox
    Friend WithEvents Tb14 As System.Windows.Forms.TextBox
    Friend WithEvents Tb15 As System.Windows.Forms.TextBox
    Friend WithEvents Tb16 As System.Windows.Forms.TextBox
    Friend WithEvents Tb17 As System.Windows.Forms.TextBox
    Friend WithEvents Tb18 As System.Windows.Forms.TextBox
    Friend WithEvents Tb19 As System.Windows.Forms.TextBox
    Friend WithEvents Tb20 As System.Windows.Forms.TextBox
    Friend WithEvents Tb21 As System.Windows.Forms.TextBox
    Friend WithEvents Tb22 As System.Windows.Forms.TextBox
    Friend WithEvents Tb23 As System.Windows.Forms.TextBox
    Friend WithEvents Tb24 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllC7 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllC8 As System.Windows.Forms.TextBox
    Friend WithEvents TbAllC9 As System.Windows.Forms.TextBox
    Friend WithEvents TbLP As System.Windows.Forms.TextBox
    Friend WithEvents TbBarcode As System.Windows.Forms.TextBox
    Friend WithEvents TbTsnResult As System.Windows.Forms.TextBox
    Friend WithEvents LbTicket As System.Windows.Forms.Label
    Friend WithEvents BtnHeeraStones As System.Windows.Forms.Button
    Friend WithEvents BtnLP As System.Windows.Forms.Button
    Friend WithEvents BtnCurrent As System.Windows.Forms.Button
    Friend WithEvents BtnUpcoming As System.Windows.Forms.Button
    Friend WithEvents CbDrawTime As System.Windows.Forms.ComboBox
    Friend WithEvents BtnChangePassword As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnPurchaseDetails As System.Windows.Forms.Button
    Friend WithEvents BtnBetDetails As System.Windows.Forms.Button
    Friend WithEvents BtnDebug As System.Windows.Forms.Button
    Friend WithEvents PnlGamesList As System.Windows.Forms.Panel
    Friend WithEvents BtnStart_2Digit As System.Windows.Forms.Button
    Friend WithEvents BtnStart_DJL As System.Windows.Forms.Button
    Friend WithEvents BtnStart_Dice As System.Windows.Forms.Button
    Friend WithEvents BtnStart_Pick3 As System.Windows.Forms.Button
    Friend WithEvents BtnStart_120Digits As System.Windows.Forms.Button
    Friend WithEvents BtnStart_120Cards As System.Windows.Forms.Button
    Friend WithEvents BtnStart_Ralnotro As System.Windows.Forms.Button
    Friend WithEvents LbBarcodeF8 As System.Windows.Forms.Label
    Friend WithEvents LbBarcodeCaption As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can read and change
    ''' these controls directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog

    ''' <summary>
    ''' Starts as False, the Boolean default, until code assigns it.
    ''' </summary>
    Private TextBoxesEnabled As Boolean


    ''' <summary>
    ''' Date is a value type, so these fields are never Nothing; until assigned they hold
    ''' Date.MinValue.
    ''' </summary>
    Private Prp_NextDrawTime As Date
    Private Prp_NextDrawLeftTime As Date
    Private Prp_CurrentTime As Date




#Region "-- Resizable --"
    ''' <summary>
    ''' As Const values these are fixed at compile time, use no storage on each form instance, and
    ''' being Private are reachable only inside FrmGame_Ralnotro.
    ''' </summary>
    Private Const RALNOTRO_DESIGN_WIDTH As Integer = 1366
    Private Const RALNOTRO_DESIGN_HEIGHT As Integer = 800

#End Region

End Class
