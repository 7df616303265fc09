' Runs the 120 Digits game window. On load it applies branding, fills the login labels and starts
' the clock, countdown, result and game-option processes; on close or exit it stops them and
' returns to the login form. Printing a bet collects entries from the red and black panels, turns
' the chosen draw-time option into a list of draw ids, posts the sale through ClsAPI_120Digit and
' prints the receipt that PrintBuyReceipt builds. Balance refreshes are paused during a sale
' through Prp_UpdateBalanceInfo. WriteNextDrawLeftTime, WriteCurrentTime and WriteLoginLifeTime
' push the countdown, clock and login state into the labels, and printing is locked in the last
' ten seconds before a draw.
#Region "Libraries"
Imports System.IO
Imports System.Security.Cryptography
Imports Newtonsoft.Json.Linq
Imports System.Diagnostics.Debug
Imports System.Threading
#End Region

Partial Public Class FrmGame_120Digits
    Inherits System.Windows.Forms.Form

#Region "Controls"

    ''' <summary>
    ''' BtnPrint_Click reads this list by index and text. Entries containing "Next " sell blocks of
    ''' five draws, and index 7 and above move the first draw later. After a sale, indexes up to 5
    ''' have their text reset to the next draw time.
    ''' </summary>
    Private WithEvents CbDrawTime As System.Windows.Forms.ComboBox
#End Region

#Region "Class Variables"

#End Region

#Region "Form Events"

    ''' <summary>
    ''' The login labels and balance are filled and the clock is seeded from Timestamp_120Digit
    ''' before the background processes start. GAME_120_DIGITS_LOADED is set last, after every step
    ''' above has run.
    ''' </summary>
    Private Sub FrmGame_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = Title_120Digit

        'This You only place to initialize the Online Logo
        If System.IO.File.Exists("Images/Jlogo.png") Then
            PbLogo.ImageLocation = "Images/Jlogo.png"
            PbLogo.Load()
        End If
        LbPhone.Text = ContactPhone_120Digit
        Lbresulttm.Text = resulttm_120Digit

        ' The PNG is used only when no JPG exists. When both exist the JPG below is the one
        ' loaded.
        If File.Exists("Images/background.png") AndAlso Not File.Exists("Images/background.jpg") Then
            Me.BackgroundImage = Image.FromFile("Images/background.png")
        End If

        If File.Exists("Images/background.jpg") Then
            Me.BackgroundImage = Image.FromFile("Images/background.jpg")
        End If


        ' With DEBUG_MODE at 0 the window stays above other windows and the debug button is
        ' hidden.
        If DEBUG_MODE = 0 Then
            TopMost = True
            BtnDebug.Visible = False
        End If

        ' DEMO_MODE of -1 gives a fixed dialog border and starts Timer1. Any other value makes the
        ' form borderless.
        If DEMO_MODE = -1 Then
            BtnDebug.Visible = False
            Timer1.Enabled = True
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Else
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If

        MRP_120Digit = 1
        UpdateLoginInfo()
        Prp_CurrentTime = GetDateTimeFromUnix(Timestamp_120Digit)
        StartProcessCurrentTime()
        StartProcessNextDrawLeftTime()
        StartProcessGetResultList()
        StartProcessGetGameOptions()

        EnableDisableGames(PnlGamesList)
        GAME_120_DIGITS_LOADED = True
    End Sub

    ''' <summary>
    ''' The stop flags are set first so the clock, countdown and game-option loops can end. If
    ''' logout fails, the handler leaves without showing the login form.
    ''' </summary>
    Private Sub FrmGame_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        Prp_StopNextDrawLeftTime = True
        Prp_StopCurrentTime = True

        DoUntilProcessGetGameOptions = True
        If IsLogin Then
            If Logout() Then
                FrmLogin.Show()
            Else
                Exit Sub
            End If
        End If

        FrmLogin.Show()

    End Sub

#End Region

#Region "Button Events"

    ''' <summary>
    ''' Exit Button
    ''' </summary>
    Private Sub BtnExit_Click(sender As System.Object, e As System.EventArgs) Handles BtnExit.Click
        If MsgBox("Do you want exit?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub
        ' Disabling the button blocks a second click while logout and closing run. It is
        ' re-enabled if logout fails.
        BtnExit.Enabled = False
        If IsLogin Then
            If Logout() Then
                IsLogin = False
                ' Each other game window that was loaded gets its own stop flags set before it is
                ' closed, so its background loops end too.
                If GAME_2DIGIT_LOADED Then
                    FrmGame_2Digit.Prp_StopCurrentTime = True
                    FrmGame_2Digit.Prp_StopNextDrawLeftTime = True
                    FrmGame_2Digit.DoUntilProcessGetGameOptions = True
                    ' A game left by a switch is disabled, and Mono closes no disabled form.
                    FrmGame_2Digit.Enabled = True
                    FrmGame_2Digit.Close()
                End If
                If GAME_120_CARDS_LOADED Then
                    FrmGame_120Cards.Prp_StopCurrentTime = True
                    FrmGame_120Cards.Prp_StopNextDrawLeftTime = True
                    FrmGame_120Cards.DoUntilProcessGetGameOptions = True
                    FrmGame_120Cards.Enabled = True
                    FrmGame_120Cards.Close()
                End If
                If GAME_PICK3_LOADED Then
                    FrmGame_Pick3.Prp_StopCurrentTime = True
                    FrmGame_Pick3.Prp_StopNextDrawLeftTime = True
                    FrmGame_Pick3.DoUntilProcessGetGameOptions = True
                    FrmGame_Pick3.Enabled = True
                    FrmGame_Pick3.Close()
                End If
                If GAME_DICE_LOADED Then
                    FrmGame_Dice.Prp_StopCurrentTime = True
                    FrmGame_Dice.Prp_StopNextDrawLeftTime = True
                    FrmGame_Dice.DoUntilProcessGetGameOptions = True
                    FrmGame_Dice.Enabled = True
                    FrmGame_Dice.Close()
                End If
                Me.Close()
            Else
                BtnExit.Enabled = True
                Exit Sub
            End If
        End If
        ' When no one is logged in, only this window's loops are stopped before it closes.
        Prp_StopNextDrawLeftTime = True
        Prp_StopCurrentTime = True

        DoUntilProcessGetGameOptions = True
        Me.Close()
        BtnExit.Enabled = True
    End Sub

    Private Sub BtnUpdateResult_Click(sender As System.Object, e As System.EventArgs) Handles BtnUpdateResult.Click
        Dim Clsapi As New ClsAPI_120Digit
        BtnUpdateResult.Enabled = False
        ' On success the fetched list is drawn starting at index 0. On failure the API's last
        ' error is shown. The button is re-enabled in both cases.
        If Clsapi.ResultList(Prp_ResultLists) Then
            Dim ResultLists_Length As Integer
            ResultLists_Length = 179
            SetResultValues(Prp_ResultLists, 0)

            If ResultLists_Length < 0 Then ResultLists_Length = 0
        Else
            MsgBox(Clsapi.GetLastError, MsgBoxStyle.Critical)
        End If

        BtnUpdateResult.Enabled = True
    End Sub

    Private Sub BtnBetDetails_Click(sender As System.Object, e As System.EventArgs) Handles BtnBetDetails.Click
        FrmBetDetail.ShowDialog()
    End Sub

    Private Sub BtnResult_Click(sender As System.Object, e As System.EventArgs) Handles BtnResult.Click
        FrmResult.ShowDialog()
    End Sub

    Private Sub BtnReport_Click(sender As System.Object, e As System.EventArgs) Handles BtnReport.Click
        FrmReport.ShowDialog()
    End Sub

    Private Sub BtnPrint_Click(sender As System.Object, e As System.EventArgs) Handles BtnPrint.Click
        BtnPrint.Enabled = False
        Dim DigitsValuesArr() As Integer
        Dim DrawNumber As Integer = 1
        Dim Clsapi As New ClsAPI_120Digit
        Dim GetPrintedDigitsValues As String
        Dim OneDigitValue As Integer
        Dim ResultValue As String
        Dim BarcodeText As String, BarcodeNo As String
        Dim TimeStamp As String
        Dim DrawDate As String = Nothing
        Dim TimeSlot As String
        Dim PostDigits As String
        Dim PnlCheck() As Panel = {PnlRed, PnlBlack}
        Dim DigitsValues() As String = Nothing
        Dim PostDigitsValues() As String = Nothing
        Dim TotalQuantity As String
        Dim TotalAmt As String

        ' Each panel yields two strings. The first is the receipt text, with the value left in
        ' OneDigitValue; these are kept side by side in DigitsValues and DigitsValuesArr. The
        ' second is the API fragment, kept in PostDigitsValues. Each array grows by one only for a
        ' non-empty result, so a panel with no bet adds nothing.
        For i = 0 To UBound(PnlCheck)

            GetPrintedDigitsValues = ""
            OneDigitValue = 0
            GetPrintedDigitsValues = GetDigitsAndValues(OneDigitValue, 1, PnlCheck(i))
            If GetPrintedDigitsValues <> "" Then
                If DigitsValuesArr Is Nothing Then ReDim DigitsValuesArr(0) Else ReDim Preserve DigitsValuesArr(UBound(DigitsValuesArr) + 1)
                DigitsValuesArr(UBound(DigitsValuesArr)) = OneDigitValue

                If DigitsValues Is Nothing Then ReDim DigitsValues(0) Else ReDim Preserve DigitsValues(UBound(DigitsValues) + 1)
                DigitsValues(UBound(DigitsValues)) = GetPrintedDigitsValues
            End If

            GetPrintedDigitsValues = GetDigitsAndValuesForAPI(i, PnlCheck(i))
            If GetPrintedDigitsValues <> "" Then
                If PostDigitsValues Is Nothing Then ReDim PostDigitsValues(0) Else ReDim Preserve PostDigitsValues(UBound(PostDigitsValues) + 1)
                PostDigitsValues(UBound(PostDigitsValues)) = GetPrintedDigitsValues
            End If
        Next

        If PostDigitsValues Is Nothing Then
            MsgBox("Please place your Bet.", MsgBoxStyle.Exclamation)
        Else
            ' Balance refreshes stay off until the sale is finished and are switched back on
            ' afterwards.
            Prp_UpdateBalanceInfo = False
            Dim DrawTimeRemain As Integer
            ' Draws are counted in 360-second steps back from 23:57 today. The first draw to sell
            ' is 150 minus the remaining steps, rounded up. At 12:00:00 the remaining time is
            ' 43020 s; 43020/360 = 119.5, and 150 - 119.5 = 30.5, which rounds up to draw 31. At
            ' 09:00:00 the result is 0.5, giving draw 1.
            Dim DrawTimeOffSet As New DateTime(Now.Year, Now.Month, Now.Day, 23, 57, 0)
            Dim TimeSpan As TimeSpan = DrawTimeOffSet - Now
            DrawTimeRemain = TimeSpan.Hours * 3600 + TimeSpan.Minutes * 60 + TimeSpan.Seconds
            Dim DrawTime As Integer = CInt(Math.Ceiling(150 - (DrawTimeRemain / 360)))
            ' A result of 0 or below is replaced with 1.
            If DrawTime <= 0 Then DrawTime = 1
            ' From index 7 the list holds the later draw times; index 7 is one draw after the next.
            If CbDrawTime.SelectedIndex >= 7 Then DrawTime += CbDrawTime.SelectedIndex - 6

            If CbDrawTime.Text.Contains("Next ") Then
                ' The "Next" choices sell blocks of five draws. Index 1 gives 5 consecutive draws,
                ' and index 3 gives 15.
                DrawNumber = CbDrawTime.SelectedIndex * 5
            End If

            ' Each draw id becomes a {#id#:#N#} object. Below, the # marks become double quotes
            ' and the trailing comma is dropped. So draw 31 with DrawNumber 1 gives [{"id":"31"}],
            ' and DrawNumber 5 gives ids 31 to 35.
            For i = 1 To DrawNumber
                PostDigits = PostDigits & "{#id#:#" & DrawTime.ToString & "#}" & ","
                DrawTime += 1
            Next


            PostDigits = "[" & PostDigits.Remove(PostDigits.Length - 1, 1).Replace("#", Chr(34)) & "]"
            TimeStamp = Nothing
            TotalQuantity = Nothing
            TotalAmt = Nothing
            ' The loop walks DigitsValues by index and reads DigitsValuesArr and PostDigitsValues
            ' at the same index. Quantities are summed, receipt text is joined into TimeStamp, and
            ' API fragments are joined into ResultValue.
            For i = 0 To UBound(DigitsValues)
                TotalQuantity = TotalQuantity + DigitsValuesArr(i)
                TimeStamp = TimeStamp + DigitsValues(i)
                ResultValue = ResultValue + PostDigitsValues(i)
            Next
            ' The receipt counts every draw sold, as 120 Cards' does.
            TotalQuantity = TotalQuantity * Prp_AdvanceDraw

            ' As with PostDigits, the last character is dropped and # is turned into quotes to
            ' form a JSON array.
            ResultValue = "[" & ResultValue.Remove(ResultValue.Length - 1, 1).Replace("#", Chr(34)) & "]"

            If Not Clsapi.Sale("3", ResultValue, PostDigits, BarcodeNo, TotalAmt, DrawDate, BarcodeText, False) Then
                MsgBox("Buy has been failed, " & Clsapi.GetLastError, MsgBoxStyle.Exclamation)
            Else
                TimeSlot = Format(Now(), "dd-MM-yyyy ")
                ' By position, the joined receipt text fills Values and today's date fills
                ' DrawDate. The TotalAmt string passed through Sale fills DrawTimeSlot, and
                ' GameMessage fills URL. The printed total is the draw-adjusted quantity times 2.
                PrintBuyReceipt(TimeStamp, BarcodeNo, Digit_120Digit, CInt(TotalQuantity.ToString()), MRP_120Digit, CDbl((TotalQuantity * 2).ToString()), Format(Now(), "hh:mm:ss"), TimeSlot, TotalAmt, GameMessage)
            End If

            Prp_UpdateBalanceInfo = True
            UpdateBalanceInformation()
            ClearDigitsValues()
        End If

        ' For the first six choices, the combo shows the next draw time again after each print
        ' attempt.
        If CbDrawTime.SelectedIndex <= 5 Then CbDrawTime.Text = Format(Prp_NextDrawTime, "hh:mm tt")

        BtnPrint.Enabled = True
    End Sub

#End Region

#Region "Procedures and Functions"

    ''' <summary>
    ''' Procedures and Functions
    ''' </summary>
    Private Function Logout() As Boolean
        ' Logout always reports success, so the logout branches in the close and exit handlers
        ' always take their success path.
        Return True
    End Function

    Private Sub UpdateLoginInfo()
        LbAgentId.Text = UserName
        LbAgentName.Text = RetailerName_120Digit
        UpdateBalanceInformation()
    End Sub

    ''' <summary>
    ''' Make sure to return Buy Message as Successful Buy and also you need to set
    ''' Barcode and drawing date and time everytime.
    ''' </summary>
    Function PrintBuyReceipt(ByVal Values As String, Barcode As String, Digit As String, Qty As Integer, MRP As Double, TotalAmt As Double, ByVal drawTimeStamp As String, Optional ByVal DrawDate As String = Nothing, Optional ByVal DrawTimeSlot As String = Nothing, Optional ByVal URL As String = Nothing) As String()
        ' Content starts with five slots. These are used as they are for a single draw and rebuilt
        ' for advance draws. Every line is later handed to FrmPrint and also returned.
        Dim Content(4) As String
        Dim tab As String = "    "

        '//Removement of tab character @ Format 8 Characters
        tab = ""
        ' Values split on ";" are laid out three per line. FormatValue gets ceil(n/3) + 1 slots.
        ' For example, "A;B;C;" splits into four items, the last one empty, so ValueFormat is 2
        ' and there are slots 0 to 2. A, B and C go into slot 0, the empty item into slot 1, and "
        ' " filler into slot 2.
        Dim ValueSplited() As String = Split(Values, ";")
        Dim ValuesRest As Integer = 0
        Dim ValueFormat As Integer = System.Math.DivRem(ValueSplited.Length, 3, ValuesRest)
        If ValuesRest > 0 Then ValueFormat = ValueFormat + 1
        Dim FormatValue(ValueFormat) As String
        Dim FormatValueCtr As Integer = 0
        If ValueSplited.Length <= 3 Then
            For i = LBound(ValueSplited) To UBound(ValueSplited)
                FormatValue(FormatValueCtr) += ValueSplited(i) & "  "
            Next
            FormatValueCtr += 1
            FormatValue(FormatValueCtr) += "  "
        Else
            ' The body advances i itself to take three items per pass, and Next adds one more.
            ' When the items run out, the loop writes "  " into the next slot and exits.
            For i = LBound(ValueSplited) To UBound(ValueSplited)
                FormatValue(FormatValueCtr) += ValueSplited(i) & "  "
                i += 1
                If i > UBound(ValueSplited) Then
                    FormatValueCtr = FormatValueCtr + 1
                    FormatValue(FormatValueCtr) += "  "
                    Exit For
                End If
                FormatValue(FormatValueCtr) += ValueSplited(i) & "  "
                i += 1
                If i > UBound(ValueSplited) Then
                    FormatValueCtr = FormatValueCtr + 1
                    FormatValue(FormatValueCtr) += "  "
                    Exit For
                End If
                FormatValue(FormatValueCtr) += ValueSplited(i) & "  "
                FormatValueCtr = FormatValueCtr + 1
            Next
        End If
        If URL Is Nothing Then URL = Fallback_URL_120Digit

        ' For advance draws, Barcode and DrawTimeSlot are comma-separated lists read by the same
        ' index, one line per draw. DrawTimeSlot therefore needs at least as many entries as
        ' Barcode.
        If Prp_AdvanceDraw > 1 Then
            Dim BarcodeSplited() As String = Barcode.Split(",")
            Dim drawDateTimeSplited() As String = DrawTimeSlot.Split(",")

            ReDim Content(1)
            Content(0) = "Jackpot : " & UserName

            ' With k barcodes UBound is k-1, so Content grows from 0..1 to 0..k, and slots 1..k
            ' take the draw lines.
            ReDim Preserve Content(0 To UBound(Content) + UBound(BarcodeSplited))

            For i As Integer = 0 To UBound(BarcodeSplited)
                Content(i + 1) = (drawDateTimeSplited(i) & " : " & BarcodeSplited(i))
            Next

            ReDim Preserve Content(0 To UBound(Content) + 3)
            Content(UBound(Content) - 2) = Digit
            Content(UBound(Content) - 1) = DrawDate & " Draw " & drawDateTimeSplited(0)
            Content(UBound(Content) - 0) = "--------------------------------------------------"

            ' An upper bound of Length + FL - 2 adds FL - 1 slots. The loop fills them with
            ' FormatValue(0) to FormatValue(FL-2), so the last grouped slot, which is filler or
            ' empty in the traced cases, is not printed.
            ReDim Preserve Content(0 To Content.Length + FormatValue.Length - 2)
            For i As Integer = 0 To UBound(FormatValue) - 1
                Content(UBound(Content) - FormatValue.Length + (i + 2)) = FormatValue(i)
            Next


            ' Using Length rather than UBound here adds four slots: divider, totals, time and URL.
            ReDim Preserve Content(0 To Content.Length + 3)
            Content(UBound(Content) - 3) = "--------------------------------------------------"
            Content(UBound(Content) - 2) = "Qty : " & Qty.ToString & " Total : " & TotalAmt.ToString
            Content(UBound(Content) - 1) = drawTimeStamp
            Content(UBound(Content)) = URL
        Else

            Content(0) = "Jackpot : " & UserName
            Content(1) = "Barcode : " & Barcode
            Content(2) = Digit
            Content(3) = DrawDate & " Draw " & DrawTimeSlot
            Content(4) = "--------------------------------------------------"
            ' Here all FL grouped lines take slots 5..4+FL. The resize below adds only three
            ' slots, so the divider at UBound-3 lands on the last grouped slot.
            ReDim Preserve Content(0 To UBound(Content) + UBound(FormatValue) + 1)

            For i As Integer = 5 To UBound(Content)
                Content(i) = tab & FormatValue(i - 5)
            Next

            ReDim Preserve Content(0 To UBound(Content) + 3)
            Content(UBound(Content) - 3) = tab & "--------------------------------------------------"
            Content(UBound(Content) - 2) = tab & "Qty : " & Qty.ToString & " Total : " & TotalAmt.ToString

            ' A value with no colon is treated as a Unix timestamp and formatted as hh:mm:ss.
            ' BtnPrint_Click already passes a formatted time.
            If Not drawTimeStamp.Contains(":") Then drawTimeStamp = Format(GetDateTimeFromUnix(drawTimeStamp), "hh:mm:ss")
            Content(UBound(Content) - 1) = tab & drawTimeStamp
            Content(UBound(Content)) = tab & URL
        End If

        ' The lines are printed at once through FrmPrint at size 8 bold.
        FrmPrint.Intializaton(Content, 8, FontStyle.Bold)
        FrmPrint.BtnPrint_Click(Nothing, Nothing)
        Return Content
    End Function

    Private Sub WriteNextDrawLeftTime(ByVal TimeLeft As String, SetResultValue As Boolean)
        Try
            LbTimeLeft.Text = TimeLeft

            ' Printing is locked while fewer than ten seconds remain before the next draw, so no
            ' sale can be sent in that window.
            If Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second < 10 Then
                BtnPrint.Enabled = False
            Else
                BtnPrint.Enabled = True
            End If

            ' A true SetResultValue means a draw has just passed. The win amount is fetched,
            ' results are redrawn from 0, and advance draw times are marked for collection below.
            If SetResultValue Then
                GetWinAmount()
                SetResultValues(Prp_ResultLists, 0)
                Prp_CollectedAdvanceDrawTime = False

                ' The animation plays only when the window is visible and the flag is set.
                ' Otherwise the flag is only set, so the next draw can animate.
                If Prp_ShowResultAnimation And Visible Then
                    ShowResultAmimation()
                Else
                    Prp_ShowResultAnimation = True
                End If
            End If
            If Not Prp_CollectedAdvanceDrawTime Then CollectAdvanceDrawTime()
        Catch ex As Exception
            ' Errors are swallowed so that a failed refresh does not stop the countdown. They are
            ' printed only when DEBUG_MODE is nonzero.
            If DEBUG_MODE Then Print("Failed to process WNDLT " & ex.Message)
        End Try
    End Sub

    Private Sub WriteCurrentTime(ByVal CurrentTime As String)
        LbTime.Text = CurrentTime
    End Sub

    ''' <summary>
    ''' Re-reads the login details, balance and server time. DoLogout closes the form, which runs
    ''' FrmGame_Closed to stop the loops and show the login form.
    ''' </summary>
    Private Sub WriteLoginLifeTime(ByVal DoLogout As Boolean)
        LbAgentId.Text = UserName
        UpdateBalanceInformation()
        LbAgentName.Text = RetailerName_120Digit
        Prp_CurrentTime = GetDateTimeFromUnix(Timestamp_120Digit)
        If DoLogout Then
            Me.Close()
        End If
    End Sub
#End Region

End Class
