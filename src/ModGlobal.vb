''' <summary>
''' Shared state of the whole terminal: run modes, the signed-in retailer and which games are open.
''' The sign-in (ClsAPI.Login) fills the retailer's values.
''' </summary>
Module ModGlobal
    Public DEBUG_MODE As Integer = 0
    Public DEMO_MODE As Boolean = False
    Public DJL_PRINT_DEBUG_MODE As Integer = 0

    ''' <summary>
    ''' The kiosk switch to 1024x768 needs Windows' display calls, so it is off here.
    ''' </summary>
    Public ResoultionChangeNeeded As Boolean = False
    Public ResoultionChanged As Boolean = False

    Public AppBuildNumber As String = "0"
    Public AppRevision As String = "0"

    Public UserName As String = ""
    Public Password As String = ""
    Public IsLogin As Boolean = False
    Public Balance As Double = 0
    Public TerminalSessID As String = ""
    Public NoInternet As Boolean = False
    Public DJL_sessuserid As String = Nothing
    Public RetEmail As String = ""
    Public SaleBarcode As String = ""
    Public GameMessage As String = ""

    Public GAME_2DIGIT_LOADED As Boolean = False
    Public GAME_120_CARDS_LOADED As Boolean = False
    Public GAME_120_DIGITS_LOADED As Boolean = False
    Public GAME_PICK3_LOADED As Boolean = False
    Public GAME_DICE_LOADED As Boolean = False
    Public GAME_DJL_LOADED As Boolean = False
    Public GAME_RALNOTRO_LOADED As Boolean = False

    Public ANIMATION_DURATION_MS As Integer = 15000
    Public ANIMATION_REFRESH_MS As Integer = 100
End Module
