''' <summary>
''' Shared state for the Pick 3 game, used by its forms.
''' </summary>
Module ModGlobal_Pick3

    Public resulttm_Pick3 As String
    Public Timestamp_Pick3 As ULong
    Public RetailerName_Pick3 As String
    Public MRP_Pick3 As Integer
    ''' <summary>
    ''' Draw times are kept as ULong, the type ModHelpers.GetDateTimeFromUnix takes to turn the
    ''' server's seconds into a local Date.
    ''' </summary>
    Public NextDrawTime_Pick3 As ULong
    Public OldNextDrawTime_Pick3 As ULong
    Public ServerNextDrawTime_Pick3 As ULong

    Public Title_Pick3 As String = "Jackpot 1.0"
    Public Digit_Pick3 As String = "PICK 3"

    Public ManualSetting_Pick3 As Boolean = False
    ''' <summary>
    ''' Held as text with "0" as its start value, not as a Boolean like ManualSetting_Pick3.
    ''' </summary>
    Public Manual_Result_Added_Pick3 As String = "0"
    ''' <summary>
    ''' The two entries are joined by CR LF, so a multi-line text box shows one per line.
    ''' </summary>
    Public ReadOnly Fallback_URL_Pick3 As String = "www.primary-draws.example" & Chr(13) & Chr(10) & "www.backup-draws.example"
    Public ShowDrawAnimation_Pick3 As Boolean = True

    Public ContactPhone_Pick3 As String = "70123 45678"

    Public LastResult_Pick3 As String = ""
    Public LastResultFromServer_Pick3 As String = ""
    Public ResultsCount_Pick3 As Integer = 0
    Public ServerResultsCount_Pick3 As Integer = 0
    Public WinAmount_Pick3 As Double = 0

End Module
