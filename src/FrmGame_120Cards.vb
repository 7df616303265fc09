' Declares the controls and a few state fields of a Windows Forms window as one part of a partial
' class. Each Friend field is declared WithEvents, so code in the assembly can reach the control
' and methods of this class can bind its events with Handles clauses. The last three private
' fields hold an array of result lists typed by ClsAPI_120Cards and two Date values for the next
' draw and the current time. None of these fields is assigned here, so each starts as Nothing or
' Date.MinValue.
Imports System.ComponentModel
Imports System.Drawing.Text
Imports System.Runtime.InteropServices
Imports Ralnotro.ClsGlobal
Imports Newtonsoft.Json

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lbNoAnimation As System.Windows.Forms.Label
    Friend WithEvents CkbNoAnimation As System.Windows.Forms.CheckBox
    Friend WithEvents LbPhone As Label
    Friend WithEvents LbTimeLeftLabel As Label
    Friend WithEvents LbTimeLeft As Label
    Friend WithEvents LbTime As Label
    Friend WithEvents LbDrawTimeLabel As Label
    Friend WithEvents LbAgentIdLabel As Label
    Friend WithEvents LbAgentId As Label
    Friend WithEvents LbAgentName As Label
    Friend WithEvents BtnBetDetails As Button
    Friend WithEvents BtnClear As Button
    Friend WithEvents BtnPrint As Button
    Friend WithEvents BtnResult As Button
    Friend WithEvents BtnReport As Button
    Friend WithEvents BtnUpdateResult As Button
    Friend WithEvents BtnAnyDesk As Button
    Friend WithEvents BtnExit As Button
    Friend WithEvents PnlTSN As Panel
    Friend WithEvents LbEqual As Label
    Friend WithEvents LbTicket As Label
    Friend WithEvents LbX As Label
    Friend WithEvents Lb200 As Label
    Friend WithEvents LbTSNLabel As Label
    Friend WithEvents TbTsnResult As TextBox
    Friend WithEvents TbTSN As TextBox
    Friend WithEvents BtnLogoDownload As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LbCurrentDraw As Label
    Friend WithEvents LbWinRs As Label
    Friend WithEvents LbWinLabel As Label
    Friend WithEvents LbStardigitRs As Label
    Friend WithEvents LbStardigitLabel As Label
    Friend WithEvents BtnLP As Button
    Friend WithEvents Lbresulttm As Label
    ''' <summary>
    ''' A Timer raises Tick only while Enabled, and declaring it WithEvents lets a Handles clause on
    ''' a method of this class receive those ticks.
    ''' </summary>
    Friend WithEvents Timer1 As Timer
    Friend WithEvents BtnDebug As Button
    Friend WithEvents PnlResultPanelContainer As Panel
    Friend WithEvents PnlResultPanel As Panel
    ''' <summary>
    ''' The bonus labels run from LbBonus29 down to LbBonus2, which makes 28 fields with no LbBonus1
    ''' among them, so a label name built from an index exists here only for 2 through 29.
    ''' </summary>
    Friend WithEvents LbBonus29 As Label
    Friend WithEvents LbBonus28 As Label
    Friend WithEvents LbBonus27 As Label
    Friend WithEvents LbBonus26 As Label
    Friend WithEvents LbBonus25 As Label
    Friend WithEvents LbBonus24 As Label
    Friend WithEvents LbBonus23 As Label
    Friend WithEvents LbBonus22 As Label
    Friend WithEvents LbBonus21 As Label
    Friend WithEvents LbBonus20 As Label
    Friend WithEvents LbBonus19 As Label
    Friend WithEvents LbBonus18 As Label
    Friend WithEvents LbBonus17 As Label
    Friend WithEvents LbBonus16 As Label
    Friend WithEvents LbBonus15 As Label
    Friend WithEvents LbBonus14 As Label
    Friend WithEvents LbBonus13 As Label
    Friend WithEvents LbBonus12 As Label
    Friend WithEvents LbBonus11 As Label
    Friend WithEvents LbBonus10 As Label
    Friend WithEvents LbBonus9 As Label
    Friend WithEvents LbBonus8 As Label
    Friend WithEvents LbBonus7 As Label
    Friend WithEvents LbBonus6 As Label
    Friend WithEvents LbBonus5 As Label
    Friend WithEvents LbBonus4 As Label
    Friend WithEvents LbBonus3 As Label
    Friend WithEvents LbBonus2 As Label
    ''' <summary>
    ''' These ten card labels are not numbered in sequence: they are 128, 131, and 143 through 150.
    ''' </summary>
    Friend WithEvents LbCard131 As Label
    Friend WithEvents LbCard147 As Label
    Friend WithEvents LbCard146 As Label
    Friend WithEvents LbCard145 As Label
    Friend WithEvents LbCard144 As Label
    Friend WithEvents LbCard143 As Label
    Friend WithEvents LbCard150 As Label
    Friend WithEvents LbCard149 As Label
    Friend WithEvents LbCard148 As Label
    Friend WithEvents LbCard128 As Label
    Friend WithEvents ImgLst2 As ImageList
    Friend WithEvents TbLP As TextBox
    Friend WithEvents PnlGamesList As Panel
    ''' <summary>
    ''' Five start buttons follow, each named by a game suffix after BtnStart_.
    ''' </summary>
    Friend WithEvents BtnStart_120Digits As Button
    Friend WithEvents BtnStart_120Cards As Button
    Friend WithEvents BtnStart_2Digit As Button
    Friend WithEvents BtnStart_Pick3 As Button
    Friend WithEvents BtnStart_Dice As Button

    ''' <summary>
    ''' The array is declared without bounds, so it is Nothing until one is assigned, and reading
    ''' its Length or an element before then throws NullReferenceException.
    ''' </summary>
    Private Prp_ResultLists() As ClsAPI_120Cards.StructResultList


    ''' <summary>
    ''' Date is a value type, so this holds Date.MinValue until it is set. If neither this nor
    ''' Prp_CurrentTime has been assigned, subtracting one from the other gives TimeSpan.Zero.
    ''' </summary>
    Private Prp_NextDrawTime As Date

    Private Prp_CurrentTime As Date

End Class
