''' <summary>
''' Holds shared settings and state for the 120-number game: title, contact and fallback server
''' text, the stake written into picked boxes, the default win amount, draw timestamps and result
''' counters.
''' </summary>
Module ModGlobal_120Digit

    Public Title_120Digit As String = "Jackpot 1.0"
    Public resulttm_120Digit As String
    ''' <summary>
    ''' The two server names are joined by vbCrLf so they appear on separate lines.
    ''' </summary>
    Public ReadOnly Fallback_URL_120Digit As String = "www.draw-portal.example" & vbCrLf & "www.draw-backup.example"

    Public Digit_120Digit As String = "120 DIGIT"
    Public Timestamp_120Digit As ULong
    Public RetailerName_120Digit As String
    Public WinAmount_120Digit As Double = 200.0
    Public LifetimeToken_120Digit As String

    Public NextDrawTimeStamp_120Digit As ULong
    ''' <summary>
    ''' Lucky Pick writes this value into each box it picks.
    ''' </summary>
    Public MRP_120Digit As Integer

    Public NextDrawTime_120Digit As ULong
    Public OldNextDrawTime_120Digit As ULong
    Public ServerNextDrawTime_120Digit As ULong
    Public ManualSetting_120Digit As Boolean = False
    Public Manual_Result_Added_120Digit As String = "0"
    Public ShowDrawAnimation_120Digit As Boolean = True


    Public ContactPhone_120Digit As String = "55500 01234"
    Public LastResult_120Digit As String = ""
    Public LastResultFromServer_120Digit As String = ""
    Public DrawTimeReached_120Digit As Boolean = False
    Public ResultsCount_120Digit As Integer = 0
    Public ServerResultsCount_120Digit As Integer = 0


End Module
