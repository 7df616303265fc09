''' <summary>
''' Holds the 120 Cards game's shared state as public fields that any form can read: session
''' timestamps, retailer name and token, current, earlier and server next-draw times, display
''' strings, payout amount, manual-result settings, and result counters.
''' </summary>
Module ModGlobal_120Cards

    Public resulttm_120Cards As String
    Public Timestamp_120Cards As ULong
    Public RetailerName_120Cards As String
    Public LifetimeToken_120Cards As String
    Public NextDrawTimeStamp_120Cards As ULong
    Public MRP_120Cards As Integer
    Public NextDrawTime_120Cards As ULong
    Public OldNextDrawTime_120Cards As ULong
    Public ServerNextDrawTime_120Cards As ULong

    Public Title_120Cards As String = "Jackpot 1.0"
    Public Digit_120Cards As String = "120 CARDS"
    Public WinAmount_120Cards As Double = 200

    Public ManualSetting_120Cards As Boolean = False
    Public Manual_Result_Added_120Cards As String = "0"
    ''' <summary>
    ''' The two host names are joined by a carriage return and line feed, so the value displays as
    ''' two lines.
    ''' </summary>
    Public ReadOnly Fallback_URL_120Cards As String = "www.primary-draws.example" & Chr(13) & Chr(10) & "www.backup-draws.example"
    Public ShowDrawAnimation_120Cards As Boolean = True

    Public ContactPhone_120Cards As String = "70123 45678"

    Public LastResult_120Cards As String = ""
    Public LastResultFromServer_120Cards As String = ""
    Public DrawTimeReached_120Cards As Boolean = False
    Public ResultsCount_120Cards As Integer = 0
    Public ServerResultsCount_120Cards As Integer = 0

End Module
