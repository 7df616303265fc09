' Declares the controls and a few private state fields of a Windows Forms window, inside a
' designer-marked partial class that is joined with other partial declarations of FrmGame_Pick3 at
' compile time. Every control is a Friend WithEvents field, so any method in the class with a
' matching Handles clause is attached to, and detached from, that control's events whenever the
' field is assigned. The form keeps its own state in four private fields: an enable flag, an array
' of ClsAPI_Pick3.StructResultList entries and two Date values. Methods in the class share these
' fields and read them directly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmGame_Pick3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The WithEvents controls start out as Nothing. Reading a control's property before the field
    ''' is assigned throws a NullReferenceException, and a Handles clause only takes effect once the
    ''' field holds an instance.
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
    ''' <summary>
    ''' PnlTSN is a Panel whose children, such as the labels and text boxes declared below, move and
    ''' hide together with it once they are added to its Controls collection.
    ''' </summary>
    Friend WithEvents PnlTSN As System.Windows.Forms.Panel
    Friend WithEvents LbEqual As System.Windows.Forms.Label
    Friend WithEvents LbTicket As System.Windows.Forms.Label
    Friend WithEvents LbX As System.Windows.Forms.Label
    Friend WithEvents Lb200 As System.Windows.Forms.Label
    Friend WithEvents LbTSNLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' TbTsnResult and TbTSN are separate TextBox fields. Code that writes to one does not change
    ''' the other unless a handler copies the text across.
    ''' </summary>
    Friend WithEvents TbTsnResult As System.Windows.Forms.TextBox
    Friend WithEvents TbTSN As System.Windows.Forms.TextBox
    Friend WithEvents BtnLogoDownload As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LbCurrentDraw As System.Windows.Forms.Label
    Friend WithEvents LbWinRs As System.Windows.Forms.Label
    Friend WithEvents LbWinLabel As System.Windows.Forms.Label
    Friend WithEvents LbStardigitRs As System.Windows.Forms.Label
    Friend WithEvents LbStardigitLabel As System.Windows.Forms.Label
    Friend WithEvents Lbresulttm As System.Windows.Forms.Label
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread. Tick handlers can therefore
    ''' update these labels directly without Invoke, but a long handler blocks repainting and input
    ''' until it returns.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BtnDebug As System.Windows.Forms.Button
    ''' <summary>
    ''' PnlResultPanel is a separate field from PnlResultPanelContainer. Scrolling or clipping only
    ''' comes from nesting if one panel is actually placed inside the other.
    ''' </summary>
    Friend WithEvents PnlResultPanelContainer As System.Windows.Forms.Panel
    Friend WithEvents PnlResultPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' The LbBonus labels are numbered 1 to 29 and are declared in descending order. The numbers
    ''' are part of the field names only, so any loop over them must look them up by name or list
    ''' them one by one.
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
    ''' The result TextBox and LbResultTime Label fields mostly come in pairs that share a number,
    ''' such as TbResult47 with LbResultTime47. The numbers are not contiguous, and some appear only
    ''' once, such as TbResult30 or LbResultTime156.
    ''' </summary>
    Friend WithEvents TbResult30 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult47 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime47 As System.Windows.Forms.Label
    Friend WithEvents TbResult42 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime42 As System.Windows.Forms.Label
    Friend WithEvents TbResult37 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime37 As System.Windows.Forms.Label
    Friend WithEvents TbResult32 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime32 As System.Windows.Forms.Label
    Friend WithEvents TbResult56 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime56 As System.Windows.Forms.Label
    Friend WithEvents TbResult51 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime51 As System.Windows.Forms.Label
    Friend WithEvents TbResult46 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime46 As System.Windows.Forms.Label
    Friend WithEvents TbResult41 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime41 As System.Windows.Forms.Label
    Friend WithEvents TbResult36 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime36 As System.Windows.Forms.Label
    Friend WithEvents TbResult31 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime31 As System.Windows.Forms.Label
    ''' <summary>
    ''' ImgLst1 and ImgLst2 are ImageList components. Controls that refer to one of them take images
    ''' from it by index or key, so reordering its images changes what those controls display.
    ''' </summary>
    Friend WithEvents ImgLst2 As System.Windows.Forms.ImageList
    Friend WithEvents ImgLst1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' PnlGamesList holds several BtnStart_ buttons. Each button has its own field, so each needs
    ''' its own Click handler or a shared handler that lists every button.
    ''' </summary>
    Friend WithEvents PnlGamesList As System.Windows.Forms.Panel
    Friend WithEvents BtnStart_120Digits As System.Windows.Forms.Button
    Friend WithEvents BtnStart_120Cards As System.Windows.Forms.Button
    Friend WithEvents BtnStart_2Digit As System.Windows.Forms.Button
    ''' <summary>
    ''' PnlGame groups the entry controls that follow, so hiding or disabling the panel affects all
    ''' of its children at once.
    ''' </summary>
    Friend WithEvents PnlGame As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' TbQty fields are four TextBox controls. A TextBox returns a String, so any code that treats
    ''' a quantity as a number must parse the text and deal with empty or non-numeric input.
    ''' </summary>
    Friend WithEvents TbQty91011 As System.Windows.Forms.TextBox
    Friend WithEvents TbQty678 As System.Windows.Forms.TextBox
    Friend WithEvents TbQty345 As System.Windows.Forms.TextBox
    Friend WithEvents TbQty012 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' There are four CbType ComboBox fields, including CbType0002 declared further down.
    ''' SelectedIndex is -1 while nothing is selected, and SelectedItem is Nothing in that state.
    ''' </summary>
    Friend WithEvents CbType0911 As System.Windows.Forms.ComboBox
    Friend WithEvents CbType0608 As System.Windows.Forms.ComboBox
    Friend WithEvents CbType0305 As System.Windows.Forms.ComboBox
    Friend WithEvents Lb11 As System.Windows.Forms.Label
    Friend WithEvents Lb10 As System.Windows.Forms.Label
    Friend WithEvents Lb9 As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbered Tb fields shown here use two-digit names, while the matching Lb labels use
    ''' single digits, for example Tb09 and Lb9.
    ''' </summary>
    Friend WithEvents Tb10 As System.Windows.Forms.TextBox
    Friend WithEvents Tb09 As System.Windows.Forms.TextBox
    Friend WithEvents Tb11 As System.Windows.Forms.TextBox
    Friend WithEvents CbType0002 As System.Windows.Forms.ComboBox
    Friend WithEvents Lb0 As System.Windows.Forms.Label
    Friend WithEvents Lb8 As System.Windows.Forms.Label
    Friend WithEvents Lb7 As System.Windows.Forms.Label
    Friend WithEvents Lb6 As System.Windows.Forms.Label
    Friend WithEvents Tb07 As System.Windows.Forms.TextBox
    Friend WithEvents Tb06 As System.Windows.Forms.TextBox
    Friend WithEvents Tb08 As System.Windows.Forms.TextBox
    Friend WithEvents Lb5 As System.Windows.Forms.Label
    Friend WithEvents Lb4 As System.Windows.Forms.Label
    Friend WithEvents Lb3 As System.Windows.Forms.Label
    Friend WithEvents Lb2 As System.Windows.Forms.Label
    Friend WithEvents Lb1 As System.Windows.Forms.Label
    Friend WithEvents Tb01 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The higher-numbered LbBonus, TbResult and LbResultTime fields follow the same naming pattern
    ''' but do not pair up completely. Code that builds control names from numbers must only use
    ''' numbers that exist as fields.
    ''' </summary>
    Friend WithEvents LbBonus157 As System.Windows.Forms.Label
    Friend WithEvents TbResult162 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime162 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime156 As System.Windows.Forms.Label
    Friend WithEvents TbResult160 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime160 As System.Windows.Forms.Label
    Friend WithEvents LbBonus154 As System.Windows.Forms.Label
    Friend WithEvents TbResult159 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime159 As System.Windows.Forms.Label
    Friend WithEvents LbBonus153 As System.Windows.Forms.Label
    Friend WithEvents TbResult158 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime158 As System.Windows.Forms.Label
    Friend WithEvents LbBonus152 As System.Windows.Forms.Label
    Friend WithEvents TbResult157 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime157 As System.Windows.Forms.Label
    Friend WithEvents TbResult155 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime155 As System.Windows.Forms.Label
    Friend WithEvents TbResult154 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime154 As System.Windows.Forms.Label
    Friend WithEvents TbResult153 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime153 As System.Windows.Forms.Label
    Friend WithEvents TbResult152 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime152 As System.Windows.Forms.Label
    ''' <summary>
    ''' LbBonus177 through LbBonus180 line up with TbResult177 through TbResult180. Together with
    ''' LbResultTime, each number in that range has a full set of three controls.
    ''' </summary>
    Friend WithEvents LbBonus177 As System.Windows.Forms.Label
    Friend WithEvents LbBonus180 As System.Windows.Forms.Label
    Friend WithEvents TbResult177 As System.Windows.Forms.TextBox
    Friend WithEvents LbBonus179 As System.Windows.Forms.Label
    Friend WithEvents LbBonus178 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime177 As System.Windows.Forms.Label
    Friend WithEvents TbResult180 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime180 As System.Windows.Forms.Label
    Friend WithEvents TbResult179 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime179 As System.Windows.Forms.Label
    Friend WithEvents TbResult178 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime178 As System.Windows.Forms.Label
    ''' <summary>
    ''' BtnStart_Pick3 and BtnStart_Dice are declared after the other start buttons. The order of
    ''' declaration does not decide the tab order or where they appear on screen.
    ''' </summary>
    Friend WithEvents BtnStart_Pick3 As System.Windows.Forms.Button
    Friend WithEvents BtnStart_Dice As System.Windows.Forms.Button

    ''' <summary>
    ''' TextBoxesEnabled is a Boolean, so it starts as False until some code assigns it.
    ''' </summary>
    Private TextBoxesEnabled As Boolean
    ''' <summary>
    ''' Prp_ResultLists is declared without bounds, so it is Nothing until an array is assigned.
    ''' Reading its Length or indexing it before then throws, which means code reading it should
    ''' check for Nothing first.
    ''' </summary>
    Private Prp_ResultLists() As ClsAPI_Pick3.StructResultList
    ''' <summary>
    ''' Prp_NextDrawTime starts at Date.MinValue, which is 1 January 0001 at midnight. Subtracting
    ''' the current time from it before it is set gives a large negative TimeSpan.
    ''' </summary>
    Private Prp_NextDrawTime As Date
    ''' <summary>
    ''' Prp_CurrentTime also defaults to Date.MinValue. Whatever assigns it decides whether later
    ''' comparisons against Prp_NextDrawTime use local time or server time.
    ''' </summary>
    Private Prp_CurrentTime As Date

End Class
