''' <summary>
''' Holds shared state for the 2 Digit game as public module fields: title and contact text, prize,
''' manual-result flags, draw times, last results and result counts, plus a read-only fallback host.
''' Its fields follow the same naming pattern as the Pick3 values that ClsAPI_Pick3 writes, with
''' draw times held as ULong.
''' </summary>
Module ModGlobal_DJL

    Public Title_DJL As String = "Jackpot 1.0"

    Public Timestamp_DJL As ULong

    Public WinAmount_DJL As Double = 0

    Public Digit_DJL As String = "2 Digit"

    Public ManualSetting_DJL As Boolean = False

    Public Manual_Result_Added_DJL As String = "0"

    Public ShowDrawAnimation_DJL As Boolean = True

    Public ContactPhone_DJL As String = "00000 00000"

    Public RetailerName_DJL As String

    Public LifetimeToken_DJL As String

    Public NextDrawTimeStamp_DJL As ULong

    Public MRP_DJL As Integer

    Public NextDrawTime_DJL As ULong

    Public OldNextDrawTime_DJL As ULong

    Public LastResult_DJL As String = ""

    Public LastResultFromServer_DJL As String = ""

    Public DrawTimeReached_DJL As Boolean = False

    Public ServerNextDrawTime_DJL As ULong

    ''' <summary>
    ''' Fall back URL in case the ACL server is not available due to cloud related issue
    ''' </summary>
    ''' <remarks></remarks>
    Public ReadOnly Fallback_URL_DJL As String = "www.fallback.example"

    Public ResultsCount_DJL As Integer = 0

    Public ServerResultsCount_DJL As Integer = 0

End Module
