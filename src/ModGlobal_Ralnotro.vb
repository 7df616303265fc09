''' <summary>
''' Game settings and draw state shared across forms. Module members are used without qualification,
''' e.g. Title_Ralnotro in the result form's Load.
''' </summary>
Module ModGlobal_Ralnotro
    Public ManualSetting_Ralnotro As Boolean = False
    Public blockResults_Ralnotro As Boolean = False
    Public auto_claim_Ralnotro As Boolean = False
    Public max_digits_Ralnotro As Integer = 0
    Public win_block_Ralnotro As Integer = 0
    ''' <summary>
    ''' Holds text starting as "0", unlike the Boolean switches above it.
    ''' </summary>
    Public Manual_Result_Added_Ralnotro As String = "0"
    Public ShowDrawAnimation_Ralnotro As Boolean = True
    Public RetailerName_Ralnotro As String
    Public ContactPhone_Ralnotro As String = "55501 00100"
    Public LastResult_Ralnotro As String = ""
    Public LastResultFromServer_Ralnotro As String = ""
    Public DrawTimeReached_Ralnotro As Boolean = False
    Public ResultsCount_Ralnotro As Integer = 0
    Public ServerResultsCount_Ralnotro As Integer = 0
    Public Title_Ralnotro As String = "Northern Deluxe"
    ''' <summary>
    ''' Read-only, with two host names joined by vbNewLine, so the value shows one host per line.
    ''' </summary>
    Public ReadOnly Fallback_URL_Ralnotro As String = "www.draws-primary.example" & vbNewLine & "www.draws-backup.example"

    ''' <summary>
    ''' These switches are Integers rather than Booleans, with 0 and 1 as their starting values.
    ''' </summary>
    Public SHOW_SYSTEM_SALE_ERROR_MESSAGES_FOR_Ralnotro As Integer = 0
    Public SHOW_USER_SALE_ERROR_MESSAGES_FOR_Ralnotro As Integer = 1
    Public NO_ADVANCE_INDIVIDUAL_TIME_Ralnotro As Integer = 1
    Public Digit_Ralnotro As String = "Ralnotro"
    Public LifetimeToken_Ralnotro As String
    ''' <summary>
    ''' The timestamps are unsigned 64-bit, while NextDrawTime_Ralnotro below is a signed Long.
    ''' Moving a negative Long into one of them throws OverflowException.
    ''' </summary>
    Public Timestamp_Ralnotro As UInt64
    Public NextDrawTimeStamp_Ralnotro As UInt64
    Public MRP_Ralnotro As Integer
    Public NextDrawTime_Ralnotro As Long
    Public lock_time_Ralnotro As Integer
    Public OldNextDrawTime_Ralnotro As UInt64
    Public ServerNextDrawTime_Ralnotro As UInt64
    Public WinAmount_Ralnotro As Double = 0
End Module
