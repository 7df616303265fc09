' Declares the controls and a few private fields of a Windows Forms window: labels, buttons, text
' boxes, panels, a picture box, a check box and a timer. Every control field is Friend and
' WithEvents, so other code in the assembly can reach it, and any method with a matching Handles
' clause is wired to its events automatically when the field is assigned. Beside the controls, the
' class holds an array of ClsAPI_120Digit.StructResultList values and two DateTime values, all
' private to the class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmGame_120Digits
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigning a new control to a WithEvents field detaches Handles-bound methods from the old
    ''' instance and attaches them to the new one, so a control replaced at runtime keeps its event
    ''' wiring.
    ''' </summary>
    Friend WithEvents PbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lbNoAnimation As System.Windows.Forms.Label
    Friend WithEvents CkbNoAnimation As System.Windows.Forms.CheckBox
    Friend WithEvents LbPhone As System.Windows.Forms.Label
    Friend WithEvents LbTimeLeftLabel As System.Windows.Forms.Label
    Friend WithEvents LbTimeLeft As System.Windows.Forms.Label
    Friend WithEvents LbTime As System.Windows.Forms.Label
    Friend WithEvents LbDrawTimeLabel As System.Windows.Forms.Label
    Friend WithEvents LbAgentIdLabel As System.Windows.Forms.Label
    Friend WithEvents LbAgentId As System.Windows.Forms.Label
    Friend WithEvents LbAgentName As System.Windows.Forms.Label
    Friend WithEvents BtnBetDetails As System.Windows.Forms.Button
    Friend WithEvents BtnClear As System.Windows.Forms.Button
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents BtnResult As System.Windows.Forms.Button
    Friend WithEvents BtnReport As System.Windows.Forms.Button
    Friend WithEvents BtnUpdateResult As System.Windows.Forms.Button
    Friend WithEvents BtnAnyDesk As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents PnlTSN As System.Windows.Forms.Panel
    Friend WithEvents LbEqual As System.Windows.Forms.Label
    Friend WithEvents LbTicket As System.Windows.Forms.Label
    Friend WithEvents LbX As System.Windows.Forms.Label
    Friend WithEvents Lb200 As System.Windows.Forms.Label
    Friend WithEvents LbTSNLabel As System.Windows.Forms.Label
    Friend WithEvents TbTsnResult As System.Windows.Forms.TextBox
    Friend WithEvents TbTSN As System.Windows.Forms.TextBox
    Friend WithEvents BtnLogoDownload As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LbCurrentDraw As System.Windows.Forms.Label
    Friend WithEvents LbWinRs As System.Windows.Forms.Label
    Friend WithEvents LbWinLabel As System.Windows.Forms.Label
    Friend WithEvents LbStardigitRs As System.Windows.Forms.Label
    Friend WithEvents LbStardigitLabel As System.Windows.Forms.Label
    Friend WithEvents BtnLP As System.Windows.Forms.Button
    Friend WithEvents Lbresulttm As System.Windows.Forms.Label
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the thread that owns the form, so its handlers
    ''' can update these controls directly without Invoke; it stays idle until Enabled is set to
    ''' True or Start is called.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BtnDebug As System.Windows.Forms.Button
    Friend WithEvents PnlResultPanelContainer As System.Windows.Forms.Panel
    Friend WithEvents PnlResultPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' Twenty-nine labels, numbered 1 through 29 but declared from 29 down to 1, so the declaration
    ''' order is no guide to their numbering.
    ''' </summary>
    Friend WithEvents LbBonus29 As System.Windows.Forms.Label
    Friend WithEvents LbBonus28 As System.Windows.Forms.Label
    Friend WithEvents LbBonus27 As System.Windows.Forms.Label
    Friend WithEvents LbBonus26 As System.Windows.Forms.Label
    Friend WithEvents LbBonus25 As System.Windows.Forms.Label
    Friend WithEvents LbBonus24 As System.Windows.Forms.Label
    Friend WithEvents LbBonus23 As System.Windows.Forms.Label
    Friend WithEvents LbBonus22 As System.Windows.Forms.Label
    Friend WithEvents LbBonus21 As System.Windows.Forms.Label
    Friend WithEvents LbBonus20 As System.Windows.Forms.Label
    Friend WithEvents LbBonus19 As System.Windows.Forms.Label
    Friend WithEvents LbBonus18 As System.Windows.Forms.Label
    Friend WithEvents LbBonus17 As System.Windows.Forms.Label
    Friend WithEvents LbBonus16 As System.Windows.Forms.Label
    Friend WithEvents LbBonus15 As System.Windows.Forms.Label
    Friend WithEvents LbBonus14 As System.Windows.Forms.Label
    Friend WithEvents LbBonus13 As System.Windows.Forms.Label
    Friend WithEvents LbBonus12 As System.Windows.Forms.Label
    Friend WithEvents LbBonus11 As System.Windows.Forms.Label
    Friend WithEvents LbBonus10 As System.Windows.Forms.Label
    Friend WithEvents LbBonus9 As System.Windows.Forms.Label
    Friend WithEvents LbBonus8 As System.Windows.Forms.Label
    Friend WithEvents LbBonus7 As System.Windows.Forms.Label
    Friend WithEvents LbBonus6 As System.Windows.Forms.Label
    Friend WithEvents LbBonus5 As System.Windows.Forms.Label
    Friend WithEvents LbBonus4 As System.Windows.Forms.Label
    Friend WithEvents LbBonus3 As System.Windows.Forms.Label
    Friend WithEvents LbBonus2 As System.Windows.Forms.Label
    Friend WithEvents LbBonus1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Four text boxes numbered 32 to 35, declared with 35 first and then 32, 33 and 34.
    ''' </summary>
    Friend WithEvents TbBlack35 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack32 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack33 As System.Windows.Forms.TextBox
    Friend WithEvents TbBlack34 As System.Windows.Forms.TextBox
    Friend WithEvents LblBlack As System.Windows.Forms.Label
    Friend WithEvents PnlGamesList As System.Windows.Forms.Panel
    ''' <summary>
    ''' Five start buttons, one for each game name suffix; the first suffix, 120Digits, matches this
    ''' form's own class name.
    ''' </summary>
    Friend WithEvents BtnStart_120Digits As System.Windows.Forms.Button
    Friend WithEvents BtnStart_120Cards As System.Windows.Forms.Button
    Friend WithEvents BtnStart_2Digit As System.Windows.Forms.Button
    Friend WithEvents BtnStart_Pick3 As System.Windows.Forms.Button
    Friend WithEvents BtnStart_Dice As System.Windows.Forms.Button

    ''' <summary>
    ''' A class-level Dim is Private. With no bounds given, the array is Nothing until it is
    ''' assigned, so reading Length or looping over it first throws a NullReferenceException; ReDim
    ''' or assigning a returned array gives it its size.
    ''' </summary>
    Dim Prp_ResultLists() As ClsAPI_120Digit.StructResultList

#Region "  Properties  "

    ''' <summary>
    ''' Despite the region name, these are plain private fields, not properties. A DateTime field
    ''' starts as DateTime.MinValue, so a comparison or subtraction done before it is set uses that
    ''' earliest date instead of failing.
    ''' </summary>
    Dim Prp_NextDrawTime As DateTime
    Dim Prp_CurrentTime As DateTime
#End Region
End Class
