''' <summary>
''' Module members are shared, so every form in this process reads and writes this one copy of the
''' state.
''' </summary>
Module ModGlobal_Dice
    Public Title_Dice As String = "Jackpot 1.0"
    ''' <summary>
    ''' Both hosts live in one string, separated by a line break, and ReadOnly stops reassignment at
    ''' run time.
    ''' </summary>
    Public ReadOnly Fallback_URL_Dice As String = "www.primary-server.example" & vbNewLine & "www.backup-server.example" 'Fallback URLs

    ''Api Variables
    Public Timestamp_Dice As ULong
    Public RetailerName_Dice As String
    Public LifetimeToken_Dice As String
    Public NextDrawTimeStamp_Dice As ULong
    Public MRP_Dice As Integer
    'Global Variables
    Public Digit_Dice As String = "Dice"
    Public WinAmount_Dice As Double = 0
    Public ManualSetting_Dice As Boolean = False
    Public Manual_Result_Added_Dice As String = "0"
    Public ShowDrawAnimation_Dice As Boolean = True
    Public ContactPhone_Dice As String = "55501 23456"
    Public LastResult_Dice As String = "" 'For stopping animations from running again and again
    Public LastResultFromServer_Dice As String = "" 'For Multi-Pc-Sync
    Public NextDrawTime_Dice As ULong
    Public OldNextDrawTime_Dice As ULong
    Public ServerNextDrawTime_Dice As ULong
    Public DrawTimeReached_Dice As Boolean = False 'Check if time has come for the Timer_TimeReached 
    Public ResultsCount_Dice As Integer = 0 'For Multi-Pc-Sync
    Public ServerResultsCount_Dice As Integer = 0 'For Multi-Pc-Sync
End Module
