''' <summary>
''' Runs a dice betting screen. The load handler starts threads that tick the clock, count down to
''' the next draw (only while ShowDrawAnimation_Dice is set), poll for new results and request game
''' options, each looping until its flag is set. The threads never write to controls themselves;
''' they post through BeginInvoke to WriteNextDrawLeftTime and WriteCurrentTime. Those methods lock
''' betting in the last ten seconds, redraw the result grid and rebuild the draw-time list after
''' each result. A buy packs the six bet boxes and a run of seven-minute slot ids into JSON-style
''' strings for the API class and can print a receipt. Exiting sets every stop flag, here and, when
''' logged in, on each other loaded game screen, before closing.
''' </summary>
Public Class FrmGame_Dice
    ''' <summary>
    ''' Ends both the countdown loop and the result-polling loop, including the result loop's inner
    ''' wait at 0:00, so one assignment stops both threads.
    ''' </summary>
    Public Prp_StopNextDrawLeftTime As Boolean = False
    ''' <summary>
    ''' Ends the clock loop in ProcessCurrentTime. It is public so the same shutdown sequence used
    ''' below on the other game screens can be applied to this one.
    ''' </summary>
    Public Prp_StopCurrentTime As Boolean = False
    Private Prp_CalDigitValue As Boolean = False
    ''' <summary>
    ''' Ends the game-options loop. Like the two flags above, it is set before Close so the thread
    ''' finishes on its next check.
    ''' </summary>
    Public DoUntilProcessGetGameOptions As Boolean = False

    ' Real Delegates
    Private Delegate Sub WriteNextDrawLeftTimeDelegate(ByVal TimeLeft As String, ByVal SetResultValue As Boolean)
    Private Delegate Sub WriteCurrentTimeDelegate(ByVal CurrentTime As String)
    Private Delegate Sub WriteLoginLifeTimeDelegate(ByVal DoLogout As Boolean)
    Private Delegate Sub GetResultListDelegate()
    Private Delegate Sub GetGameOptionsDelegate()

    ' Declaration of Global Variables
    Dim TextBoxesEnabled As Boolean
    ''' <summary>
    ''' Filled by the API on the polling thread and read on the UI thread by SetResultValues and
    ''' ShowResultAnimation. Entries run from 0 to ResultsCount_Dice.
    ''' </summary>
    Private Prp_ResultLists() As ClsAPI.StructResultList
    ''' <summary>
    ''' False only until the polling thread's first pass, which fetches results without animation.
    ''' </summary>
    Private Prp_FirstTime As Boolean = False
    ''' <summary>
    ''' Updated from NextDrawTime_Dice by the countdown and polling threads. CollectAdvanceDrawTime
    ''' starts the draw-time list here.
    ''' </summary>
    Private Prp_NextDrawTime As DateTime
    ''' <summary>
    ''' The time of day of this DateTime is the time left. For example, 00:06:59 means six minutes
    ''' 59 seconds. The default value reads 00:00:00, so the countdown thread's first pass loads the
    ''' real next draw.
    ''' </summary>
    Private Prp_NextDrawLeftTime As DateTime
    ''' <summary>
    ''' Seeded from the server timestamp on load, then replaced by the local Date.Now once a second
    ''' by the clock thread. The countdown subtracts it from the next draw time.
    ''' </summary>
    Private Prp_CurrentTime As DateTime
    Private ReadOnly Prp_DigitMatrix(10, 10) As Integer
    ''' <summary>
    ''' While False, UpdateBalanceInformation leaves the balance label as it is. It is cleared
    ''' during a buy and set again when the sale succeeds.
    ''' </summary>
    Private Prp_UpdateBalanceInfo As Boolean = True
    ''' <summary>
    ''' Holds 5 to 30 when a "Next N" entry is chosen, otherwise 1. PrintBuyReceipt picks its
    ''' multi-draw layout when this is above 1.
    ''' </summary>
    Private Prp_AdvanceDraw As Integer = 1
    ''' <summary>
    ''' Decides whether the next result write shows the animation. When a write skips the animation,
    ''' it sets this to True for the following one.
    ''' </summary>
    Private Prp_ShowResultAnimation As Boolean = False
    ''' <summary>
    ''' Cleared on every result write, so the draw-time list is rebuilt once per draw.
    ''' </summary>
    Private Prp_CollectedAdvanceDrawTime As Boolean = False
    Private Prp_UpComingResultTextBox As New TextBox
    Private Prp_UpComingResultTimeLabel As New Label

    Private Sub FrmGame_Dice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Title_Dice

        ' Outside debug mode the screen stays on top and the debug redraw button is hidden.
        If DEBUG_MODE = 0 Then
            Me.TopMost = True
            BtnDebug.Visible = False
        End If

        ' This is the amount BtnLP writes into each chosen box and the MRP printed on receipts.
        MRP_Dice = 10
        UpdateLoginInfo()

        ' The clock starts from the server timestamp. The clock thread replaces it with local time
        ' after its first one-second sleep.
        Prp_CurrentTime = GetDateTimeFromUnix(Timestamp_Dice)
        StartProcessCurrentTime()

        StartProcessNextDrawLeftTime()

        ' These threads start after the countdown thread. The result thread's first pass fetches
        ' the list and posts it with animation turned off.
        StartProcessGetResultList()
        StartProcessGetGameOptions()

        EnableDisableGames(PnlGamesList)

        ' Marks this screen as loaded, the same kind of flag the exit handler checks for the other
        ' game screens.
        GAME_DICE_LOADED = True

        PbMute.BackColor = Color.FromArgb(255, 64, 64, 64)
        PbExit.BackColor = Color.FromArgb(255, 64, 64, 64)
        LblTotal.BackColor = Color.FromArgb(255, 35, 33, 55)
        PbChip10.BackColor = Color.FromArgb(255, 21, 19, 41)
        LblTime.BackColor = Color.FromArgb(255, 21, 16, 48)
        LblTimeLeft.BackColor = Color.FromArgb(255, 17, 13, 38)
        LbDrawTimeLabel.BackColor = Color.FromArgb(255, 9, 7, 23)
    End Sub

    ' Back to the sign-in, as every other game's close does; the exits set the stop flags before
    ' closing.
    Private Sub FrmGame_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed
        FrmLogin.Show()
    End Sub

    Private Sub PbExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PbExit.Click
        If MsgBox("Do you want exit?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return

        ' Disabled so a second click cannot start the shutdown again while it runs.
        PbExit.Enabled = False

        ' Only a logged-in exit clears the login and closes the other loaded game screens. Each
        ' one gets its three stop flags first so its threads end rather than keep posting to a
        ' closed form.
        If IsLogin Then
            IsLogin = False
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
            If GAME_120_DIGITS_LOADED Then
                FrmGame_120Digits.Prp_StopCurrentTime = True
                FrmGame_120Digits.Prp_StopNextDrawLeftTime = True
                FrmGame_120Digits.DoUntilProcessGetGameOptions = True
                FrmGame_120Digits.Enabled = True
                FrmGame_120Digits.Close()
            End If
            If GAME_PICK3_LOADED Then
                FrmGame_Pick3.Prp_StopCurrentTime = True
                FrmGame_Pick3.Prp_StopNextDrawLeftTime = True
                FrmGame_Pick3.DoUntilProcessGetGameOptions = True
                FrmGame_Pick3.Enabled = True
                FrmGame_Pick3.Close()
            End If
            Me.Close()
        End If

        ' These stop this screen's countdown, result, clock and options threads. Threads created
        ' with New Thread are foreground threads, so the process keeps running until these loops
        ' end.
        Prp_StopNextDrawLeftTime = True
        Prp_StopCurrentTime = True
        DoUntilProcessGetGameOptions = True
        Me.Close()
    End Sub

    Private Sub PbBetDetails_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PbBetDetails.Click
        FrmBetDetail.ShowDialog()
    End Sub

    Private Sub PbResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PbResult.Click
        FrmResult.ShowDialog()
    End Sub

    Private Sub PbReport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PbReport.Click
        FrmReport.ShowDialog()
    End Sub

    Private Sub PbBuy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PbBuy.Click
        ' The internet check returns before the buy button is disabled, so no re-enable is needed
        ' on that path.
        Dim cAPI As New ClsAPI_Dice()

        If NoInternet Then
            MsgBox("Check your Internet", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Application.ProductName)
            Return
        End If

        ' Re-enabled at the end on every path past the internet check, whether the sale succeeds,
        ' fails or has no bet.
        PbBuy.Enabled = False

        Dim k As Integer
        Dim TotalQty As Integer = 1
        Dim AdvanceQty As Integer = 1
        Dim random As String = Nothing
        Dim DrawDate As String = Nothing
        Dim TargetDrawTime As String = Nothing
        Dim selectedTime As String = Nothing
        ' TotalQty is passed ByRef and replaced by the sum of the six boxes. For example, Chiri 10
        ' and Etta 20 give 30.
        Dim SelectedDigitsAndValues As String = GetDigitsAndValues(TotalQty)
        ' This string is always a bracketed payload, even with every box empty. The emptiness test
        ' below therefore depends on the display string, which is empty only when all six boxes
        ' are empty.
        Dim SelectedDigitsAndValuesForAPI As String = GetDigitsAndValuesForAPI()
        Dim Detail As String = Nothing

        If SelectedDigitsAndValues = "" Or SelectedDigitsAndValuesForAPI = "" Then
            MsgBox("Please place your Bet.", MsgBoxStyle.Exclamation)
        Else
            Prp_UpdateBalanceInfo = False
            Dim second1 As Integer

            ' second1 is the number of seconds from now until 23:54 today.
            Dim endTime1 As DateTime = New DateTime(Now.Year, Now.Month, Now.Day, 23, 54, 0)

            Dim diff1 As TimeSpan = endTime1.Subtract(Now())
            second1 = diff1.Hours * 3600 + diff1.Minutes * 60 + diff1.Seconds

            ' Each slot is 420 seconds (seven minutes). At 23:41:00, second1 is 780, 780/420 is
            ' 1.857, 128 − 1.857 = 126.14, rounded up to slot 127. At 23:40:00 the quotient is
            ' exactly 2, giving 126.
            Dim tempDrawTime As Integer = Math.Ceiling(128 - (second1 / 420))
            ' An id of zero or below, which happens when 128 or more slot lengths remain before
            ' 23:54, is raised to 1.
            If tempDrawTime < 1 Then tempDrawTime = 1
            ' In the draw list, index 0 is the next draw, indexes 1 to 6 are the "Next N" entries,
            ' and index 7 onward are later slots. Index 7 adds 1 and index 9 adds 3.
            If CbDrawTime.SelectedIndex >= 7 Then tempDrawTime += CbDrawTime.SelectedIndex - 6

            ' ''''''''''''''''''''''This is for NEXT N buy''''''''''''''''''''
            If CbDrawTime.Text.Contains("Next ") Then
                ' The "Next N" entries sit at indexes 1 to 6, so index × 5 gives 5 to 30 draws.
                ' For "Next 15" (index 3), 15 ids are sent and a box total of 30 becomes a
                ' quantity of 450.
                AdvanceQty = CbDrawTime.SelectedIndex * 5
                TotalQty = TotalQty * (CbDrawTime.SelectedIndex * 5)
            End If

            Dim ToBuyDrawTime As Integer = tempDrawTime
            ' Consecutive slot ids starting at tempDrawTime. AdvanceQty is at least 1, so the
            ' trailing-comma removal below always has text to work on.
            For k = 1 To AdvanceQty
                selectedTime &= "{#id#:#" & ToBuyDrawTime.ToString & "#},"
                ToBuyDrawTime += 1
            Next

            ' The trailing comma is dropped and # becomes a double quote. For example,
            ' [{"id":"126"},{"id":"127"}].
            selectedTime = "[" & selectedTime.Remove(selectedTime.Length - 1, 1).Replace("#", Chr(34)) & "]"

            ' Only the return value decides the branch. On success the balance label is unlocked
            ' and refreshed and the boxes are cleared before the optional print.
            If cAPI.Sale("5", SelectedDigitsAndValuesForAPI, selectedTime, random, Detail, DrawDate, TargetDrawTime, False) Then
                Prp_UpdateBalanceInfo = True
                UpdateBalanceInformation()

                ClearDigitsValues()

                ' The date text, with a trailing space, becomes the receipt's DrawDate. The
                ' arguments below map by position: random is the barcode, Detail is the slot text
                ' and GameMessage is the URL. The quantity is also passed as the total amount.
                TargetDrawTime = Format(Now, "dd-MM-yyyy ")

                If ChkPrintTicket.Checked Then
                    PrintBuyReceipt(SelectedDigitsAndValues, random, Digit_Dice, TotalQty.ToString, MRP_Dice, TotalQty.ToString, Format(Now, "hh:mm:ss"), TargetDrawTime, Detail, GameMessage)
                End If

            Else

                MsgBox("Buy has been failed, " & cAPI.GetLastError, MsgBoxStyle.Exclamation)

            End If
        End If

        ' This runs after printing, so the receipt still used the multi-draw Prp_AdvanceDraw.
        ' Setting a time text here makes CbDrawTime_TextChanged set it back to 1.
        If CbDrawTime.Text.Contains("Next ") Then
            CbDrawTime.Text = Format(Prp_NextDrawTime, "hh:mm tt")
        End If
        PbBuy.Enabled = True

    End Sub

    ''' <summary>
    ''' Shows the user name and refreshes the balance. At load, Prp_UpdateBalanceInfo is still True,
    ''' so the balance is written.
    ''' </summary>
    Private Sub UpdateLoginInfo()
        LblTerminal.Text = UserName
        UpdateBalanceInformation()
    End Sub

    ''' <summary>
    ''' Used by WriteNextDrawLeftTime to lock all six bet boxes in the last ten seconds and unlock
    ''' them afterwards.
    ''' </summary>
    Private Sub EnableDisableTextBoxes(ByVal Enable As Boolean)
        TxtChiriBet.Enabled = Enable
        TxtMukutBet.Enabled = Enable
        TxtVotayBet.Enabled = Enable
        TxtEttaBet.Enabled = Enable
        TxtJhandiBet.Enabled = Enable
        TxtPannaBet.Enabled = Enable
    End Sub


    ''' <summary>
    ''' Returns the receipt lines and sends them to FrmPrint. Values is the comma-separated display
    ''' list from GetDigitsAndValues, one receipt line per entry.
    ''' </summary>
    Public Function PrintBuyReceipt(ByVal Values As String,
                                    ByVal Barcode As String,
                                    ByVal Digit As String,
                                    ByVal Qty As Integer,
                                    ByVal MRP As Double,
                                    ByVal TotalAmt As Double,
                                    ByVal drawTimeStamp As String,
                                    Optional ByVal DrawDate As String = Nothing,
                                    Optional ByVal DrawTimeSlot As String = Nothing,
                                    Optional ByVal URL As String = Nothing) As String()
        ' The single-draw layout uses five fixed header entries, indexes 0 to 4. The multi-draw
        ' branch resizes the buffer from scratch.
        Dim PrintBuffer(4) As String
        Dim indent As String = "    "
        indent = ""

        Dim ValuesListArray() As String

        ValuesListArray = Split(Values, ",")

        ' Receipts fall back to Fallback_URL_Dice when no message is passed.
        If URL Is Nothing Then URL = Fallback_URL_Dice

        ' In the multi-draw layout, Barcode and DrawTimeSlot are comma lists paired by position.
        ' DrawTimeSlot needs at least as many entries as Barcode.
        If Prp_AdvanceDraw > 1 Then
            Dim BarcodeListArray() As String = Barcode.Split(",")
            Dim timeSlotArray() As String = DrawTimeSlot.Split(",")
            ReDim PrintBuffer(0 + 1)
            PrintBuffer(0) = "Jackpot : " & UserName

            ' Grows the buffer by the barcode count so each "slot : barcode" line follows the
            ' header.
            ReDim Preserve PrintBuffer(PrintBuffer.Length + BarcodeListArray.Length - 1)

            For i = 0 To BarcodeListArray.Length - 1
                PrintBuffer(i + 1) = timeSlotArray(i) & " : " & BarcodeListArray(i)
            Next

            ' Adds three entries at the end for the digit line, the first slot's draw line and a
            ' rule.
            ReDim Preserve PrintBuffer(PrintBuffer.Length + 2)
            PrintBuffer(PrintBuffer.Length - 3) = Digit
            PrintBuffer(PrintBuffer.Length - 2) = DrawDate & " Draw " & timeSlotArray(0)
            PrintBuffer(PrintBuffer.Length - 1) = "--------------------------------------------------"

            ' The new entries take the last Values-count positions: index Length − count + i.
            ReDim Preserve PrintBuffer(PrintBuffer.Length + ValuesListArray.Length - 1)
            For i = 0 To ValuesListArray.Length - 1
                PrintBuffer(PrintBuffer.Length - 1 - ValuesListArray.Length + (i + 1)) = ValuesListArray(i)
            Next

            ' Adds four entries at the end: a rule, the quantity and total, the time stamp and the
            ' URL.
            ReDim Preserve PrintBuffer(PrintBuffer.Length + 3)
            PrintBuffer(PrintBuffer.Length - 3 - 1) = "--------------------------------------------------"
            PrintBuffer(PrintBuffer.Length - 2 - 1) = ("Qty : " & Qty.ToString & " Total : " & TotalAmt.ToString)
            PrintBuffer(PrintBuffer.Length - 1 - 1) = drawTimeStamp

            ' A URL containing a space is split over two lines by adding one entry. Only the parts
            ' before and after the first space are printed.
            If URL.Contains(" ") Then
                Dim URLArray() As String = URL.Split(" ")
                ReDim Preserve PrintBuffer(PrintBuffer.Length)
                PrintBuffer(PrintBuffer.Length - 1 - 1) = indent & URLArray(0)
                PrintBuffer(PrintBuffer.Length - 1) = indent & URLArray(1)
            Else
                PrintBuffer(PrintBuffer.Length - 1) = indent & URL
            End If
        Else
            PrintBuffer(0) = "Jackpot : " & UserName
            PrintBuffer(1) = "Barcode : " & Barcode
            PrintBuffer(2) = Digit
            PrintBuffer(3) = DrawDate & " Draw " & DrawTimeSlot
            PrintBuffer(4) = "--------------------------------------------------"


            ' Grows the buffer by the number of values. For two values the buffer has 7 entries,
            ' with the values at indexes 5 and 6.
            ReDim Preserve PrintBuffer(PrintBuffer.Length + ValuesListArray.Length - 1)
            For i = 5 To PrintBuffer.Length - 1
                PrintBuffer(i) = indent & ValuesListArray(i - 5)
            Next

            ' Adds four entries at the end: a rule, the total, the time and the URL. With two
            ' values the buffer now holds 11 entries, or 12 after a URL split.
            ReDim Preserve PrintBuffer(PrintBuffer.Length + 3)
            PrintBuffer(PrintBuffer.Length - 3 - 1) = indent & "--------------------------------------------------"
            PrintBuffer(PrintBuffer.Length - 2 - 1) = indent & ("Total : " & TotalAmt.ToString)
            ' A stamp without a colon is read as Unix seconds and shown as a clock time. The buy
            ' handler already passes "hh:mm:ss", so the stamp is kept as given.
            If Not drawTimeStamp.Contains(":") Then drawTimeStamp = Format(GetDateTimeFromUnix(CULng(drawTimeStamp)), "hh:mm:ss")
            PrintBuffer(PrintBuffer.Length - 1 - 1) = indent & (drawTimeStamp)

            If URL.Contains(" ") Then
                Dim URLArray() As String = URL.Split(" ")
                ReDim Preserve PrintBuffer(PrintBuffer.Length)
                PrintBuffer(PrintBuffer.Length - 1 - 1) = indent & URLArray(0)
                PrintBuffer(PrintBuffer.Length - 1) = indent & URLArray(1)
            Else
                PrintBuffer(PrintBuffer.Length - 1) = indent & URL
            End If
        End If

        ' Lines are printed at size 8 bold by calling the print form's button handler directly,
        ' with no dialog.
        FrmPrint.Intializaton(PrintBuffer, 8, FontStyle.Bold)
        FrmPrint.BtnPrint_Click(Nothing, Nothing)

        Return PrintBuffer
    End Function


    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke. The countdown thread calls it once a second, and
    ''' GetResultList calls it with SetResultValue True when results arrive.
    ''' </summary>
    Private Sub WriteNextDrawLeftTime(ByVal TimeLeft As String, ByVal SetResultValue As Boolean)
        Try
            LblTimeLeft.Text = TimeLeft

            ' Under ten seconds left (0:00:00 to 0:00:09) buying and the bet boxes are locked. Any
            ' later tick unlocks them.
            If Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second < 10 Then
                PbBuy.Enabled = False
                EnableDisableTextBoxes(False)
            Else
                PbBuy.Enabled = True
                If TextBoxesEnabled = False Then EnableDisableTextBoxes(True)
            End If

            ' Result writes redraw the grid. The first write after the screen starts, or after a
            ' skipped animation, only arms the animation for the next result. Hidden screens never
            ' animate.
            If SetResultValue Then
                GetWinAmount()
                SetResultValues(Prp_ResultLists)
                Prp_CollectedAdvanceDrawTime = False
                If Prp_ShowResultAnimation And Me.Visible Then
                    ShowResultAnimation()
                Else
                    Prp_ShowResultAnimation = True
                End If
            End If

            ' Retried on each tick until CollectAdvanceDrawTime succeeds. It returns without
            ' setting the flag while the next draw time is in the past.
            If Not Prp_CollectedAdvanceDrawTime Then CollectAdvanceDrawTime()

        Catch ex As Exception
            ' Failures here are swallowed so a bad tick does not end the posting from the worker
            ' threads. They are printed only in debug mode.
            If DEBUG_MODE <> 0 Then Debug.Print("Failed to process WNDLT " & ex.Message)
        End Try
    End Sub

    Private Sub WriteCurrentTime(ByVal CurrentTime As String)    'Subroutine to write Sent Time
        LblTime.Text = CurrentTime
    End Sub

    Private Sub ProcessNextDrawLeftTime()    'Thread to calculate and show NextDrawLeftTime
        ' With draw animation off, no countdown runs, and the result thread's 0:00 checks keep
        ' seeing the default 0:00:00.
        If ShowDrawAnimation_Dice = False Then Return

        Dim cAPI As New ClsAPI_Dice

        Try
            Dim TotalSecDiff As Long

            While Not Prp_StopNextDrawLeftTime

                ' Posts the current countdown before sleeping, so the label shows each value for
                ' about one second.
                Me.BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "m:ss"), False)
                Threading.Thread.Sleep(1000)
                ' A screen closed during the sleep is not written to again.
                If Prp_StopNextDrawLeftTime Then Exit While

                ' At 0:00:00 the countdown is reloaded from the next draw time instead of being
                ' decremented.
                If Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second = 0 Then

                    If NextDrawTime_Dice <> 0 Then
                        Prp_NextDrawTime = GetDateTimeFromUnix(NextDrawTime_Dice)
                        ' The difference uses the clock thread's latest Prp_CurrentTime. If it is
                        ' under one second the loop repeats, staying at 0:00 and reposting each
                        ' second until the server's next draw time moves ahead.
                        TotalSecDiff = (Prp_NextDrawTime - Prp_CurrentTime).TotalSeconds
                        If TotalSecDiff < 1 Then Continue While
                        ' Adding the gap to a zero countdown gives the new remaining time. For
                        ' example, 419 seconds becomes 0:06:59, which is then decremented once on
                        ' this same pass.
                        Prp_NextDrawLeftTime = Prp_NextDrawLeftTime.AddSeconds(TotalSecDiff)
                        Me.BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "m:ss"), False)
                    Else
                        Continue While
                    End If

                End If

                Prp_NextDrawLeftTime = Prp_NextDrawLeftTime.AddSeconds(-1)

            End While
        Catch ex As Exception
            ' Any exception ends the countdown thread after a message box shown from the worker
            ' thread.
            MsgBox("Failed to process next draw time, " & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub ProcessCurrentTime()    'Thread to update the current time (Sent or Local)
        Try
            While Not Prp_StopCurrentTime
                ' Shows local time, not the server seed. Prp_CurrentTime becomes local time after
                ' the first sleep.
                Me.BeginInvoke(New WriteCurrentTimeDelegate(AddressOf WriteCurrentTime), Format(Date.Now, "hh:mm:ss tt"))

                Threading.Thread.Sleep(1000)
                Prp_CurrentTime = Date.Now
            End While
        Catch ex As Exception
            MsgBox("Failed to process current time. " & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub ProcessGetResultList()

        Dim cAPI As New ClsAPI_Dice

        Try

            ' Shares the countdown stop flag, so the screen's exit ends this thread as well.
            While Not Prp_StopNextDrawLeftTime

                If Prp_FirstTime = False Then

                    Prp_ShowResultAnimation = False
                    GetResultList()
                    Prp_FirstTime = True

                Else

                    If Not ManualSetting_Dice Then

                        ' Outside manual mode, a difference between local and server result counts
                        ' means a new result exists. It animates only when fetched with under a
                        ' minute left but not at 0:00 exactly.
                        If ResultsCount_Dice <> 0 And ServerResultsCount_Dice <> 0 And ResultsCount_Dice <> ServerResultsCount_Dice Then
                            If Prp_FirstTime And Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second > 0 Then Prp_ShowResultAnimation = True Else Prp_ShowResultAnimation = False

                            ' A failed fetch restarts the loop at once, skipping the one-second
                            ' sleep at the bottom.
                            If Not GetResultList() Then
                                Continue While
                            End If
                        End If

                        ' At 0:00 this waits until the local and server result counts differ and
                        ' both are nonzero, or the screen is closed; the counts are set outside
                        ' this loop. Only then is the new result fetched, with animation.
                        If Prp_FirstTime And Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second = 0 Then
                            While ResultsCount_Dice <> 0 And ServerResultsCount_Dice <> 0 And ResultsCount_Dice = ServerResultsCount_Dice And Not Prp_StopNextDrawLeftTime
                                Threading.Thread.Sleep(1000)
                            End While
                            Prp_ShowResultAnimation = True

                            If Not GetResultList() Then
                                Continue While
                            End If
                        End If

                    Else

                        ' In manual mode, at 0:00 the next draw moves forward in whole 420-second
                        ' steps to the first step at or after now. For example, a draw at 1000
                        ' with now at 1900 gives ceil(900/420) = 3 steps and a new draw at 2260.
                        If Prp_FirstTime And Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second = 0 Then
                            Dim RTimestamp As ULong
                            RTimestamp = (Date.UtcNow - New DateTime(1970, 1, 1, 0, 0, 0)).TotalSeconds
                            NextDrawTime_Dice += Math.Ceiling((RTimestamp - NextDrawTime_Dice) / 420) * 420
                            Prp_NextDrawTime = GetDateTimeFromUnix(NextDrawTime_Dice)

                            Prp_ShowResultAnimation = False
                            ' The fetch at the draw moment in manual mode is posted without
                            ' animation. The count check below animates any later difference.
                            GetResultList()
                        End If

                        If ResultsCount_Dice <> 0 And ServerResultsCount_Dice <> 0 And ResultsCount_Dice <> ServerResultsCount_Dice Then
                            Prp_ShowResultAnimation = True

                            If Not GetResultList() Then
                                Continue While
                            End If
                        End If
                        ' Manual mode polls about every 4.6 seconds: this sleep plus the one
                        ' below.
                        Threading.Thread.Sleep(3600)

                    End If

                End If
                Threading.Thread.Sleep(1000)
            End While

        Catch ex As Exception

            ' Any exception ends the polling thread with only a debug print, so results stop
            ' updating until the screen is reloaded.
            Debug.Print("Failed to get results, " & ex.Message)

        End Try
    End Sub

    Private Sub ProcessGetGameOptions()
        Dim cAPI As New ClsAPI_Dice

        Try

            ' Requests game options once a second until the exit flag is set. The return value is
            ' not used here.
            Do Until DoUntilProcessGetGameOptions
                Dim x = cAPI.GetGameOptions()
                Threading.Thread.Sleep(1000)
            Loop

        Catch ex As Exception
            MsgBox("Failed to get results, " & ex.Message & Erl(), MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub StartProcessNextDrawLeftTime()
        ' The stop flag is cleared before the thread starts so a screen started again after a stop
        ' keeps counting.
        Prp_StopNextDrawLeftTime = False

        Dim trdNextDrawLeftTime As New Threading.Thread(AddressOf ProcessNextDrawLeftTime)
        trdNextDrawLeftTime.Start()
    End Sub

    Private Sub StartProcessCurrentTime()
        Prp_StopCurrentTime = False

        Dim trdCurrentTime As New Threading.Thread(AddressOf ProcessCurrentTime)
        trdCurrentTime.Start()
    End Sub


    ''' <summary>
    ''' This thread has no flag reset of its own. It runs while Prp_StopNextDrawLeftTime is False,
    ''' which StartProcessNextDrawLeftTime clears first during load.
    ''' </summary>
    Private Sub StartProcessGetResultList()
        Dim trdGetResultList As New Threading.Thread(AddressOf ProcessGetResultList)
        trdGetResultList.Start()
    End Sub

    Private Sub StartProcessGetGameOptions()
        Dim trdGetGameOptions As New Threading.Thread(AddressOf ProcessGetGameOptions)
        trdGetGameOptions.Start()
    End Sub

    ''' <summary>
    ''' Called on the polling thread. On success it posts a result write to the UI thread and
    ''' returns True. On failure it posts nothing and returns False so the caller can retry.
    ''' </summary>
    Private Function GetResultList(Optional ByVal setNextDrawOnly As Boolean = False) As Boolean

        ' Posts a result write from the list already held, without calling the API.
        If setNextDrawOnly Then
            Me.BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "m:ss"), True)
            Return True
        Else
            Dim cAPI As New ClsAPI_Dice

            If cAPI.ResultList(Prp_ResultLists) Then

                Me.BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "m:ss"), True)

                Return True
            End If

            Return False

        End If
    End Function

    ''' <summary>
    ''' Each result takes three grid rows: row r×3 shows the slot time, r×3+1 the face images, and
    ''' r×3+2 the repeat counts. Only results not yet in the grid are added.
    ''' </summary>
    Private Sub SetResultValues(ByVal ResultLists() As ClsAPI.StructResultList, Optional ByVal Start As Integer = 0)

        Dim TotalresultRows As Integer
        ' This counts the missing rows. With ResultsCount_Dice 4 (five results) and nine rows
        ' (three results), (5 − 3) × 3 = 6 rows are added.
        TotalresultRows = (ResultsCount_Dice + 1 - DgvResult_Dice.Rows.Count / 3) * 3

        Try
            ' Returns without drawing when there is no list, the count is −1, or the grid already
            ' holds every result.
            If ResultLists Is Nothing Or ResultsCount_Dice = -1 Or TotalresultRows = 0 Then
                Return
            ElseIf DgvResult_Dice.Rows.Count = 0 Then
                TotalresultRows = 0
                DgvResult_Dice.Rows.Insert(0, (ResultsCount_Dice + 1) * 3)
            Else
                ' Otherwise drawing starts at the first result not yet shown, and the new rows are
                ' appended at the end.
                Start = DgvResult_Dice.Rows.Count / 3
                DgvResult_Dice.Rows.Insert(DgvResult_Dice.Rows.Count, TotalresultRows)
            End If

            Dim r As Integer
            Dim componentImages(5) As Image
            Dim componentTexts() As String = {"C", "M", "V", "E", "J", "P"}
            Dim colorImages() As Image = {My.Resources.CHIRI_min_16x16, My.Resources.MUKUT_min_16x16,
                                          My.Resources.VOTAY_min_16x16, My.Resources.ETTA_min_16x16,
                                          My.Resources.JHANDI_min_16x16, My.Resources.PANNA_min_16x16}

            For r = Start To ResultsCount_Dice
                ' Stops at the first entry without numbers, leaving its rows blank.
                If ResultLists(r).datanumber = Nothing Then Exit For
                Dim g As Graphics
                Dim sf As New StringFormat()
                Dim bmp As New Bitmap(260, 32)
                sf.LineAlignment = StringAlignment.Center
                g = Graphics.FromImage(bmp)
                g.Clear(Color.MidnightBlue)
                g.DrawString(ResultLists(r).timeslot, New Font("Microsoft Sans Serif", 10, FontStyle.Bold), Brushes.White, New PointF(100, 15), sf)

                DgvResult_Dice.Item(0, (r + r + r)).Value = bmp
                Dim i As Integer = 0
                Dim oldNumber(5) As Integer

                ' datanumber is a comma list of faces 1 to 6, with up to six entries. A face
                ' outside 1 to 6 throws and is reported by the catch below. oldNumber counts how
                ' often each face appears.
                For Each number As Integer In ResultLists(r).datanumber.Split(",")
                    If i = 0 Then oldNumber = Nothing : ReDim oldNumber(5)
                    oldNumber(number - 1) += 1
                    componentImages(i) = colorImages(number - 1)
                    i += 1
                Next


                Dim n() As Image
                i = 0
                ReDim n(5)
                Dim m As String = Nothing
                Dim temp As New List(Of Integer)
                For Each number As Integer In ResultLists(r).datanumber.Split(",")
                    Dim bmp2 As New Bitmap(32, 32)
                    g = Graphics.FromImage(bmp2)

                    ' Only the first tile of a repeated face shows its count on red; all other
                    ' tiles are gray X. For "2,2,5,1,2,6" the first 2 shows 3 and the other five
                    ' tiles show X.
                    If oldNumber(number - 1) > 1 And temp.IndexOf(number - 1) = -1 Then
                        g.Clear(Color.Red)
                        m = CStr(oldNumber(number - 1))
                        g.DrawString(m, New Font("Microsoft Sans Serif", 22, FontStyle.Bold), Brushes.White, New PointF(0, -3.75))

                    Else
                        g.Clear(Color.LightGray)
                        m = "X"
                        g.DrawString(m, New Font("Microsoft Sans Serif", 22, FontStyle.Bold), Brushes.White, New PointF(0, -3.75))

                    End If

                    n(i) = bmp2

                    temp.Add(number - 1)
                    i += 1
                Next

                DgvResult_Dice.Item(0, (r + r + (r + 1))).Value = MergeImages(componentImages, 16, Control.DefaultBackColor, 3, True)
                DgvResult_Dice.Item(0, (r + r + (r + 1))).Style.BackColor = Control.DefaultBackColor

                DgvResult_Dice.Item(0, (r + r + (r + 2))).Value = MergeImages(n, 16, Color.DarkGray, 0, False)
                DgvResult_Dice.Item(0, (r + r + (r + 2))).Style.BackColor = Color.DarkGray

            Next

            ' Scrolls to the newest result.
            DgvResult_Dice.FirstDisplayedScrollingRowIndex = DgvResult_Dice.Rows.Count - 1
        Catch ex As Exception
            MsgBox("Failed to process Results " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ' Gets digits that was entered in candle textboxes.
    Private Function GetDigitsAndValues(Optional ByRef TotalQty As Integer = 0, Optional ByVal QtyMultiply As Integer = 1) As String
        ' Empty boxes are left out. Chiri 10 and Etta 20 give "♣ CHIRI : 10,♦ ETTA : 20" with
        ' TotalQty 30. Val counts an empty box as 0.
        Dim TempStr As String = ""

        If TxtChiriBet.Text <> "" Then TempStr &= "♣ CHIRI : " & TxtChiriBet.Text & ","
        If TxtMukutBet.Text <> "" Then TempStr &= "ש MUKUT : " & TxtMukutBet.Text & ","
        If TxtVotayBet.Text <> "" Then TempStr &= "♠ VOTAY : " & TxtVotayBet.Text & ","
        If TxtEttaBet.Text <> "" Then TempStr &= "♦ ETTA : " & TxtEttaBet.Text & ","
        If TxtJhandiBet.Text <> "" Then TempStr &= "◄ JHANDI : " & TxtJhandiBet.Text & ","
        If TxtPannaBet.Text <> "" Then TempStr &= "♥ PANNA : " & TxtPannaBet.Text & ","

        TotalQty = (Val(TxtChiriBet.Text) + Val(TxtMukutBet.Text) +
                    Val(TxtVotayBet.Text) + Val(TxtEttaBet.Text) +
                    Val(TxtJhandiBet.Text) + Val(TxtPannaBet.Text))

        If TempStr = "" Then Return ""

        Return TempStr.Remove(TempStr.Length - 1, 1)

    End Function

    Private Function GetDigitsAndValuesForAPI() As String

        ' All six keys are always sent, with empty values for empty boxes. For example,
        ' [{"dice_bet":"C:10,M:,V:,E:20,J:,P:","value":"1"}].
        Dim TempStr = "{#dice_bet#:#C:" & TxtChiriBet.Text & ",M:" & TxtMukutBet.Text & ",V:" & TxtVotayBet.Text & ",E:" & TxtEttaBet.Text & ",J:" & TxtJhandiBet.Text & ",P:" & TxtPannaBet.Text & "#,#value#:#1#}"
        If TempStr.Length > 0 Then
            Return "[" + TempStr.Replace("#", Chr(34)) + "]"
        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Clearing the boxes does not go through KeyUp, so the total label is reset here directly.
    ''' </summary>
    Private Sub ClearDigitsValues()
        TxtChiriBet.Text = ""
        TxtMukutBet.Text = ""
        TxtVotayBet.Text = ""
        TxtEttaBet.Text = ""
        TxtJhandiBet.Text = ""
        TxtPannaBet.Text = ""

        LblTotal.Text = "Total: 00"
    End Sub

    Private Sub BetBoxes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtChiriBet.TextChanged, TxtVotayBet.TextChanged, TxtMukutBet.TextChanged,
            TxtEttaBet.TextChanged, TxtJhandiBet.TextChanged, TxtPannaBet.TextChanged

        Dim cr = DirectCast(sender, TextBox)

        ' Any text whose leading number is below 1, such as 0, a negative or a non-numeric start,
        ' is blanked. Text like "5abc" stays because Val reads it as 5.
        If Val(cr.Text) < 1 Then cr.Text = ""
    End Sub

    Private Sub BetBoxes_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtChiriBet.KeyUp, TxtVotayBet.KeyUp, TxtMukutBet.KeyUp,
            TxtEttaBet.KeyUp, TxtJhandiBet.KeyUp, TxtPannaBet.KeyUp

        ' The total follows key releases. Code that fills boxes, such as BtnLP, calls
        ' CalTotalTickets itself.
        CalTotalTickets()
    End Sub

    Public Sub UpdateBalanceInformation()
        If Prp_UpdateBalanceInfo Then
            ' Shows Balance with two decimals, only while the buy handler has not locked the
            ' label.
            LblBalance.Text = Format(Balance, "0.00")
        End If
    End Sub

    Private Sub GetWinAmount()

    End Sub

    Private Sub CollectAdvanceDrawTime()
        ' A past draw leaves the list untouched and Prp_CollectedAdvanceDrawTime False, so the
        ' next tick tries again.
        If Prp_NextDrawTime < Now Then
            Return
        End If

        CbDrawTime.Items.Clear()

        Dim Need_To_Add_Next_N As Boolean
        Dim i As DateTime = Prp_NextDrawTime
        Dim LastDrawTime As DateTime = CDate(Format(Now, "dd-MMM-yy") & " 11:59:59 PM")
        ' Lists every seven-minute slot from the next draw until 11:59:59 PM today, with the six
        ' "Next N" entries right after the first. A next draw at 11:40 PM gives 11:40, Next 5 to
        ' Next 30, 11:47 and 11:54. PbBuy_Click depends on this index layout.
        While i <= LastDrawTime
            CbDrawTime.Items.Add(Format(i, "hh:mm tt"))
            If Not Need_To_Add_Next_N Then
                CbDrawTime.Items.AddRange(New Object() {"Next  5", "Next 10", "Next 15", "Next 20", "Next 25", "Next 30"})
                Need_To_Add_Next_N = True
            End If
            i = i.AddMinutes(7)
        End While
        ' Selects the next draw, which makes CbDrawTime_TextChanged set Prp_AdvanceDraw to 1.
        CbDrawTime.Text = Format(Prp_NextDrawTime, "hh:mm tt")
        CbDrawTime.Enabled = True

        Prp_CollectedAdvanceDrawTime = True
    End Sub

    Private Sub CbDrawTime_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CbDrawTime.TextChanged
        ' Texts must match the list entries exactly, including the two spaces in "Next  5". Any
        ' other text, such as a time, means a single draw.
        If CbDrawTime.Text = "Next  5" Then Prp_AdvanceDraw = 5 : Return
        If CbDrawTime.Text = "Next 10" Then Prp_AdvanceDraw = 10 : Return
        If CbDrawTime.Text = "Next 15" Then Prp_AdvanceDraw = 15 : Return
        If CbDrawTime.Text = "Next 20" Then Prp_AdvanceDraw = 20 : Return
        If CbDrawTime.Text = "Next 25" Then Prp_AdvanceDraw = 25 : Return
        If CbDrawTime.Text = "Next 30" Then Prp_AdvanceDraw = 30 : Return
        Prp_AdvanceDraw = 1
    End Sub

    Private Sub CalTotalTickets()
        ' Sums the six boxes with Val, so empty boxes count as 0.
        LblTotal.Text = "Total: " & (Val(TxtChiriBet.Text) + Val(TxtMukutBet.Text) + Val(TxtVotayBet.Text) +
                                     Val(TxtEttaBet.Text) + Val(TxtJhandiBet.Text) + Val(TxtPannaBet.Text)).ToString
    End Sub

    Private Sub ShowResultAnimation()
        ' The animation uses the newest entry, index ResultsCount_Dice. Its slot text must parse
        ' as a date and its datax value as an integer.
        FrmResultAnim_Dice.DrawNumber = Prp_ResultLists(ResultsCount_Dice).datanumber
        FrmResultAnim_Dice.DrawTime = CDate(Prp_ResultLists(ResultsCount_Dice).timeslot)
        FrmResultAnim_Dice.DrawBonus = CInt(Prp_ResultLists(ResultsCount_Dice).datax)
        FrmResultAnim_Dice.Show()
        ' Refresh paints the animation form at once, before the UI thread handles other work.
        FrmResultAnim_Dice.Refresh()
    End Sub

    Private Sub BtnLP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnLP.Click
        Dim r As New Random()
        Dim bet_total As Integer = CInt(Val(TbLP.Text))
        Dim cr As TextBox
        Dim diceSboxes As New List(Of String)
        Dim nControl() As Control
        Dim diceValuesToAssign As New List(Of Integer)
        ' This is the first random box; later picks avoid boxes already chosen.
        Dim Value As Integer = r.Next(0, 6)

        'Erase all the Bet
        If bet_total > 6 Then
            MsgBox("Please enter number between 1 to 6", MsgBoxStyle.Exclamation)
            Return
        Else
            ClearDigitsValues()
        End If

        diceSboxes.Add("TxtChiriBet")
        diceSboxes.Add("TxtMukutBet")
        diceSboxes.Add("TxtVotayBet")
        diceSboxes.Add("TxtEttaBet")
        diceSboxes.Add("TxtJhandiBet")
        diceSboxes.Add("TxtPannaBet")

        For i = 1 To bet_total
            ' The search includes child containers, so boxes inside panels are found by name.
            nControl = Me.Controls.Find(diceSboxes(Value), True)
            If nControl.Length > 0 Then
                cr = CType(nControl(0), TextBox)
                cr.Text = CStr(MRP_Dice)
                diceValuesToAssign.Add(Value)
            End If

            Value = r.Next(0, 6)

            ' A new box is drawn until an unused one is found, while fewer than six have been
            ' filled. For example, 3 puts MRP_Dice (10) into three different boxes for a total of
            ' 30.
            If diceValuesToAssign.Count <> 6 Then
                While diceValuesToAssign.IndexOf(Value) <> -1
                    Value = r.Next(0, 6)
                End While
            End If


        Next
        CalTotalTickets()

    End Sub

    Private Sub FrmGame_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' B, C, R, X and F12 call the button handlers directly, so X still asks for confirmation
        ' and F12 runs the full buy path.
        Select Case e.KeyCode
            Case Keys.B : PbBetDetails_Click(PbBetDetails, EventArgs.Empty)
            Case Keys.C : PbClear_Click(PbClear, EventArgs.Empty)
            Case Keys.R : PbReport_Click(PbReport, EventArgs.Empty)
            Case Keys.X : PbExit_Click(PbExit, EventArgs.Empty)
            Case Keys.F12 : PbBuy_Click(PbBuy, EventArgs.Empty)
        End Select
    End Sub
    Private Sub BtnDebug_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnDebug.Click
        ' Redraws the grid from the list held. SetResultValues adds nothing when the grid is
        ' already up to date.
        SetResultValues(Prp_ResultLists)
    End Sub

    Private Sub PbClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PbClear.Click
        ClearDigitsValues()
    End Sub

    Private Sub BtnStart_2Digit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStart_2Digit.Click
        ' This screen is disabled and hidden while another game is shown. The exit handler
        ' re-enables such screens before closing them.
        Me.Enabled = False
        FrmGame_2Digit.Show()
        FrmGame_2Digit.Focus()
        FrmGame_2Digit.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnStart_DICE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStart_Dice.Click
        ' Brings this screen back and hides the 120 Cards screen if it is loaded.
        Me.Enabled = True
        Me.Show()
        Me.Focus()

        If GAME_120_CARDS_LOADED = True Then FrmGame_120Cards.Hide()

    End Sub

    Private Sub BtnStart_120Cards_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnStart_120Cards.Click
        Me.Enabled = False
        FrmGame_120Cards.Show()
        FrmGame_120Cards.Focus()
        FrmGame_120Cards.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnStart_120Digit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnStart_120Digits.Click
        Me.Enabled = False
        FrmGame_120Digits.Show()
        FrmGame_120Digits.Focus()
        FrmGame_120Digits.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnStart_Pick3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStart_Pick3.Click
        Me.Enabled = False
        FrmGame_Pick3.Show()
        FrmGame_Pick3.Focus()
        FrmGame_Pick3.Enabled = True
        Me.Hide()
    End Sub

    Private Sub TbTSN_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbTSN.KeyDown
        Dim nTxt As TextBox = CType(sender, TextBox)
        ' Enter submits the barcode. An empty box is ignored, and under eight characters is
        ' rejected before any API call.
        If e.KeyCode = Keys.Enter Then
            If nTxt.Text = "" Then Exit Sub
            If nTxt.Text.Length < 8 Then MsgBox("Barcode information must be eight digits", MsgBoxStyle.Exclamation) : Exit Sub
            Dim cAPI As New ClsAPI_Dice
            Dim Prize As String = Nothing

            ' Claims the barcode. On failure the API's last error is shown and nothing is printed.
            ' On success the prize is shown and a claim receipt printed.
            If Not cAPI.Claim(nTxt.Text, "1", Prize) Then
                MsgBox(cAPI.GetLastError, MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            MsgBox("Win " + Prize, MsgBoxStyle.Information)
            PrintClaimReceipt(nTxt.Text, Prize)
        End If

    End Sub

    Private Sub TbTSN_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbTSN.KeyPress
        ' Only backspace (8) and the digits 0 to 9 (codes 48 to 57) reach the barcode box.
        If Asc(e.KeyChar) = 8 Then Return
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
    End Sub
End Class
