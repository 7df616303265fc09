''' <summary>
''' Holds global settings and mutable state for the two-digit game as public module fields that any
''' code can read or change. FrmResultAnim_2Digit, for example, uses Title_2Digit as its window
''' caption. Integer fields set to 0 or 1 act as on/off switches. Fallback_URL_2Digit is the only
''' read-only field, and it joins two host names with a newline.
''' </summary>
Module ModGlobal_2Digit
    Public Title_2Digit As String = "Jackpot 1.0"

    Public ReadOnly Fallback_URL_2Digit As String = "www.fallback-one.example" & vbNewLine & "www.fallback-two.example"

    Public SHOW_SYSTEM_SALE_ERROR_MESSAGES_FOR_2Digit As Integer = 0
    Public SHOW_USER_SALE_ERROR_MESSAGES_FOR_2Digit As Integer = 1
    Public NO_ADVANCE_INDIVIDUAL_TIME_2Digit As Integer = 1

    Public Digit_2Digit As String = "2 Digit"
    Public Timestamp_2Digit As UInt64
    Public ManualSetting_2Digit As Boolean = False
    Public blockResults_2Digit As Boolean = False

    Public auto_claim As Boolean = False
    Public max_digits As Integer = 0
    Public win_block As Integer = 0
    Public RetailerName_2Digit As String
    Public LifetimeToken_2Digit As String
    Public Manual_Result_Added_2Digit As String = "0"
    Public ShowDrawAnimation_2Digit As Boolean = True

    Public ContactPhone_2Digit As String = "90000 00000"
    Public NextDrawTimeStamp_2Digit As UInt64
    Public MRP_2Digit As Integer
    Public NextDrawTime_2Digit As Long
    Public WinAmount_2Digit As Double = 0

    Public LastResult_2Digit As String = ""
    Public LastResultFromServer_2Digit As String = ""
    Public DrawTimeReached_2Digit As Boolean = False
    Public ResultsCount_2Digit As Integer = 0

    Public ServerResultsCount_2Digit As Integer = 0

    Public lock_time As Integer
    Public OldNextDrawTime_2Digit As UInt64

    Public ServerNextDrawTime_2Digit As UInt64
End Module
