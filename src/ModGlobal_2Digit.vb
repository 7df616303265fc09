''' <summary>
''' Shared state for the 2-digit game, held as public module fields. ClsAPI_2Digit assigns fields
''' with these names, such as draw times, result counts and game option flags. The values stay
''' readable across the program between calls.
''' </summary>
Module ModGlobal_2Digit
    Public NextDrawTime_2Digit As Long
    Public ResultsCount_2Digit As Integer
    Public OldNextDrawTime_2Digit As ULong
    Public ShowDrawAnimation_2Digit As Boolean
    Public DrawAnimationAt_2Digit As Date
    Public LastResultFromServer_2Digit As String
    Public LastPRResultGenerated_2Digit As String
    Public NumberPRResultGenerated_2Digit As Integer
    Public ManualSetting_2Digit As Boolean
    Public blockResults_2Digit As Boolean
    Public auto_claim As Boolean
    Public WinAmount_2Digit As Double
    Public ServerNextDrawTime_2Digit As ULong
    Public ServerResultsCount_2Digit As Integer
    Public Manual_Result_Added_2Digit As String
    Public lock_time As Integer
    Public win_block As Integer
    Public max_digits As Integer

End Module
