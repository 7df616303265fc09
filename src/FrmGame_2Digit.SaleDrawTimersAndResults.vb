' Runs the selling, draw-countdown and result-display side of a two-digit betting form.
' BtnPrint_Click turns the entered bets into a JSON list of draw slot ids, submits the sale
' through ClsAPI_2Digit and prints a receipt with PrintBuyReceipt. The Start methods launch worker
' threads that tick the clock, count down to the next draw, poll for results and poll game
' options. These threads post screen updates back to the form through BeginInvoke on
' WriteNextDrawLeftTime and WriteCurrentTime. Prp_NextDrawLeftTime, Prp_CurrentTime and
' Prp_ResultLists are shared between the threads without locks, and a zero countdown is the signal
' that the result loop acts on.
Imports System.Threading

Partial Public Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    Friend WithEvents LbTimeLeft As Label
    Friend WithEvents LbTime As Label
    Friend WithEvents LbAgentId As Label
    Friend WithEvents LbAgentName As Label
    Friend WithEvents BtnPrint As Button

    ''' <summary>
    ''' Holds the state last applied by EnableDisableTextBoxes, so WriteNextDrawLeftTime searches
    ''' the controls again only when the boxes are actually disabled.
    ''' </summary>
    Dim TextBoxesEnabled As Boolean
    ''' <summary>
    ''' Filled on a worker thread by API.ResultList in GetResultList and drawn on the UI thread by
    ''' SetResultValues, both after each fetch and whenever the form becomes visible.
    ''' </summary>
    Private Prp_ResultLists() As ClsAPI.StructResultList
    Private Prp_NextDrawTime As Date
    ''' <summary>
    ''' Used only as a countdown: only its hour, minute and second parts are read, it loses one
    ''' second per tick, and 00:00:00 means the draw is due.
    ''' </summary>
    Private Prp_NextDrawLeftTime As Date
    ''' <summary>
    ''' Refreshed once a second by ProcessCurrentTime and used to measure how far away the next draw
    ''' is.
    ''' </summary>
    Private Prp_CurrentTime As Date

    ''' <summary>
    ''' Validates the ticket, builds the draw list, sells through the API and then prints a receipt
    ''' or shows the error the settings allow.
    ''' </summary>
    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        Dim API As New ClsAPI_2Digit
        Dim i As Integer
        If NoInternet Then
            MsgBox("Check your Internet", MsgBoxStyle.Exclamation, Application.ProductName)
            Exit Sub
        End If
        ' A win_block value of 1 stops the sale without any message.
        If win_block = 1 Then
            Exit Sub
        End If

        ' Keeps a second click from sending the same sale again while this one is running.
        BtnPrint.Enabled = False
        Dim loops As Integer = 1
        Dim SaleBarcode As String = Nothing
        Dim Winamount As String = Nothing
        Dim sale_time As String = Nothing
        Dim receipt_date As String = Nothing
        Dim receipt_time As String = Nothing
        Dim IsSaleMaxed As Boolean
        Dim Value As String = Nothing
        Dim total_amount As Integer
        Dim value_amount As Integer
        Dim values_for_api As String = Nothing
        Dim multi_draw_json As String = Nothing

        ' The returned text is the bet list printed on the receipt, and the "Max over" marker
        ' stops the sale.
        Value = GetDigitsAndValues(total_amount, 1, value_amount, True)

        If Value = "Max over" Then
            MsgBox("Max over", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        values_for_api = GetDigitsAndValuesForAPI()
        Dim multi_draw_error As String = Nothing

        ' An empty API string means no bet was entered.
        If values_for_api = "" Then
            MsgBox("Please place your Bet.", MsgBoxStyle.Exclamation)
        Else
            ' Held False while the sale runs and set True again only after a successful sale, just
            ' before the balance is refreshed.
            Prp_UpdateBalanceInfo = False
            If value_amount > 90 Then
                MsgBox("Not Allowed!", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' Draws are counted in 360-second steps back from 23:59. At 12:00:00 there are 43140
            ' seconds left, 43140/360 = 119.83, and 150 - 119.83 rounds up to slot 31.
            Dim DayEndTime As New Date(Now.Year, Now.Month, Now.Day, 23, 59, 0)
            Dim TimeLeft As TimeSpan = DayEndTime - Now
            Dim secondsBeforeEnd As Integer = TimeLeft.Hours * 3600 + TimeLeft.Minutes * 60 + TimeLeft.Seconds
            Dim TimeSlot As Integer = Math.Ceiling(150 - (secondsBeforeEnd / 360))
            ' A negative result appears before 08:59. The check below still forces slot 1 for
            ' every sale before 09:05, including the short window where the formula gives 0.
            If TimeSlot < 0 Then TimeSlot = 1
            ' Choices from index 7 onward move the sale to a later draw: index 7 adds 1 and index
            ' 9 adds 3.
            If CbDrawTime.SelectedIndex >= 7 Then TimeSlot += CbDrawTime.SelectedIndex - 6

            If Now < New Date(Now.Year, Now.Month, Now.Day, 9, 5, 0) Then
                TimeSlot = 1
            End If

            ' A "Next" choice buys SelectedIndex*5 draws in a row and multiplies the total to
            ' match. For example, index 2 buys 10 draws at ten times the amount.
            If CbDrawTime.Text.Contains("Next ") Then
                loops = CbDrawTime.SelectedIndex * 5
                total_amount = total_amount * (CbDrawTime.SelectedIndex * 5)
            End If

            For i = 1 To loops
                multi_draw_json = multi_draw_json & "{#id#:#" & TimeSlot.ToString & "#},"
                TimeSlot += 1
            Next
            ' Drops the trailing comma, swaps every '#' for a quote and wraps the list in
            ' brackets.
            multi_draw_json = "[" & multi_draw_json.Remove(multi_draw_json.Length - 1, 1).Replace("#", Chr(34)) & "]"

            ' The call returns the barcode, sale time, win amount, receipt date and the maxed flag
            ' through its later arguments.
            If API.Sale("1", values_for_api, multi_draw_json, SaleBarcode, sale_time, Winamount, receipt_date, IsSaleMaxed) Then
                Prp_UpdateBalanceInfo = True
                UpdateBalanceInformation()
                ClearDigitsValues()
                receipt_time = Format(Now, "dd-MM-yyyy ")
                ' In order, PrintBuyReceipt receives the current date as DrawDate, the API's
                ' sale_time as DrawTimeSlot, GameMessage as URL, total_amount as Qty and twice
                ' total_amount as TotalAmt.
                PrintBuyReceipt(Value, SaleBarcode, Digit_2Digit, total_amount.ToString, MRP_2Digit, (total_amount * 2).ToString, Format(Now, "hh:mm:ss"), receipt_time, sale_time, GameMessage)
            Else
                ' The system setting shows every failure with the API error. Otherwise the user
                ' setting shows only failures where the sale was maxed.
                If SHOW_SYSTEM_SALE_ERROR_MESSAGES_FOR_2Digit = 1 Then
                    MsgBox("Buy has been failed, " & API.GetLastError, MsgBoxStyle.Critical)
                ElseIf SHOW_USER_SALE_ERROR_MESSAGES_FOR_2Digit = 1 And IsSaleMaxed Then
                    MsgBox(API.GetLastError, MsgBoxStyle.Exclamation)
                End If
            End If
        End If

        ' After a multi-draw sale, the combo goes back to showing the next draw's time.
        If CbDrawTime.Text.Contains("Next ") Then
            CbDrawTime.Text = Format(Prp_NextDrawTime, "hh:mm tt")
        End If

        BtnPrint.Enabled = True
    End Sub

    ''' <summary>
    ''' Always returns True and changes no state.
    ''' </summary>
    Private Function Logout() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Shows the user name and retailer name, then refreshes the balance.
    ''' </summary>
    Private Sub UpdateLoginInfo()
        LbAgentId.Text = UserName
        LbAgentName.Text = RetailerName_2Digit
        UpdateBalanceInformation()

    End Sub

    ''' <summary>
    ''' Finds the bet boxes by name: single cells Tb00 to Tb99, the TbE0 to TbE9 boxes, and row
    ''' boxes such as Tb3039 for i = 3. Any name with no matching control is skipped.
    ''' </summary>
    Private Sub EnableDisableTextBoxes(ByVal Enable As Boolean)
        Dim tb As TextBox
        Dim cs() As Control

        TextBoxesEnabled = Enable
        For i As Integer = 0 To 99
            cs = Controls.Find("Tb" & Format(i, "00"), False)
            If cs.Length > 0 Then
                tb = DirectCast(cs(0), TextBox)
                tb.Enabled = Enable
            End If
        Next

        For i As Integer = 0 To 9
            cs = Controls.Find("TbE" & i.ToString, False)
            If cs.Length > 0 Then
                tb = DirectCast(cs(0), TextBox)
                tb.Enabled = Enable
            End If

            cs = Controls.Find("Tb" & Format(i * 10, "00") & Format(i * 10 + 9, "00"), False)
            If cs.Length > 0 Then
                tb = DirectCast(cs(0), TextBox)
                tb.Enabled = Enable
            End If
        Next
    End Sub

    ''' <summary>
    ''' Lays out the receipt lines, sends them to FrmPrint, prints them and returns the lines.
    ''' </summary>
    Public Function PrintBuyReceipt(ByVal Values As String, ByVal Barcode As String, ByVal Digit As String, ByVal Qty As Integer, ByVal MRP As Double, ByVal TotalAmt As Double, ByVal drawTimeStamp As String, Optional ByVal DrawDate As String = Nothing, Optional ByVal DrawTimeSlot As String = Nothing, Optional ByVal URL As String = Nothing) As String()
        Dim ReceiptMsgs(4) As String
        Dim SpaceText As String
        SpaceText = "    "
        ' The second assignment leaves SpaceText empty, so the padding adds nothing.
        SpaceText = ""
        Dim remainder As Integer = 0

        Dim AllDigits() As String = Split(Values, ";")

        Dim QRcodeStringsLength As Integer = 0
        ' Bets are grouped four to a row, and each row gets a second spacer string. Six bets make
        ' 2 rows, which needs 4 strings.
        QRcodeStringsLength = Math.DivRem(AllDigits.Length, 4, remainder)
        If remainder > 0 Then QRcodeStringsLength = QRcodeStringsLength + 1
        Dim QRcodeStrings((QRcodeStringsLength * 2) - 1) As String

        Dim i As Integer = 0

        ' With four bets or fewer, every bet goes into row 0 and a spacer goes into string 1.
        If AllDigits.Length <= 4 Then
            For Index As Integer = LBound(AllDigits) To UBound(AllDigits)
                QRcodeStrings(i) = QRcodeStrings(i) & AllDigits(Index) & "  "
            Next
            i = i + 1
            QRcodeStrings(i) = QRcodeStrings(i) & "  "
        Else
            ' Index is moved forward by hand so each pass takes four bets, and the For step
            ' supplies the fourth increment. With six bets, row 0 gets bets 0 to 3, spacer 1 is
            ' added, row 2 gets bets 4 and 5, and spacer 3 ends the loop.
            For Index As Integer = LBound(AllDigits) To UBound(AllDigits)
                QRcodeStrings(i) = QRcodeStrings(i) & AllDigits(Index) & "  "
                Index = Index + 1
                If Index > UBound(AllDigits) Then
                    i = i + 1
                    QRcodeStrings(i) = QRcodeStrings(i) & "  "
                    Exit For
                End If

                QRcodeStrings(i) = QRcodeStrings(i) & AllDigits(Index) & "  "
                Index = Index + 1
                If Index > UBound(AllDigits) Then
                    i = i + 1
                    QRcodeStrings(i) = QRcodeStrings(i) & "  "
                    Exit For
                End If

                QRcodeStrings(i) = QRcodeStrings(i) & AllDigits(Index) & "  "
                Index = Index + 1
                If Index > UBound(AllDigits) Then
                    i = i + 1
                    QRcodeStrings(i) = QRcodeStrings(i) & "  "
                    Exit For
                End If

                QRcodeStrings(i) = QRcodeStrings(i) & AllDigits(Index) & "  "
                i = i + 1
                QRcodeStrings(i) = QRcodeStrings(i) & "  "
                i = i + 1
            Next
        End If

        ' Uses the game's fallback URL when none is given.
        If URL Is Nothing Then
            URL = Fallback_URL_2Digit
        End If

        ' A multi-draw sale gives comma-separated barcodes, which are paired by position with the
        ' comma-separated draw times.
        Dim all_ids() As String = Barcode.Split(",")
        Dim all_times() As String = DrawTimeSlot.Split(",")

        ' Multi-draw layout: the header, then one "time : barcode" line per draw, then the digit,
        ' date and divider. With 3 barcodes these fill indices 0 to 6.
        If all_ids.Length > 1 Then
            ReDim ReceiptMsgs(1)

            ReceiptMsgs(0) = "Jackpot : " & UserName
            ReDim Preserve ReceiptMsgs(UBound(ReceiptMsgs) + UBound(all_ids))

            For Index As Integer = 0 To UBound(all_ids)
                ReceiptMsgs(Index + 1) = all_times(Index) & " : " & all_ids(Index)
            Next
            ReDim Preserve ReceiptMsgs(UBound(ReceiptMsgs) + 3)
            ReceiptMsgs(UBound(ReceiptMsgs) - 2) = Digit
            ReceiptMsgs(UBound(ReceiptMsgs) - 1) = DrawDate & " Draw " & all_times(0)
            ReceiptMsgs(UBound(ReceiptMsgs)) = "--------------------------------------------------"

            ' Grows the array by one less than the QR string count, so the final spacer string is
            ' not copied. With 2 QR strings, only the bet row lands at index 7.
            ReDim Preserve ReceiptMsgs(ReceiptMsgs.Length + QRcodeStrings.Length - 2)
            For Index As Integer = 0 To UBound(QRcodeStrings) - 1
                ReceiptMsgs(UBound(ReceiptMsgs) - QRcodeStrings.Length + (Index + 2)) = QRcodeStrings(Index)
            Next
            ' Length + 3 adds four slots, which is exactly enough for the divider, totals, time
            ' stamp and URL.
            ReDim Preserve ReceiptMsgs(ReceiptMsgs.Length + 3)
            ReceiptMsgs(UBound(ReceiptMsgs) - 3) = "--------------------------------------------------"
            ReceiptMsgs(UBound(ReceiptMsgs) - 2) = "Qty : " & Qty.ToString & " Total : " & TotalAmt.ToString
            ReceiptMsgs(UBound(ReceiptMsgs) - 1) = drawTimeStamp
            ReceiptMsgs(UBound(ReceiptMsgs)) = URL
        Else
            ' Single-draw layout: five fixed header lines, with the QR strings starting at index
            ' 5.
            ReceiptMsgs(0) = "Jackpot : " & UserName
            ReceiptMsgs(1) = "Barcode : " & Barcode
            ReceiptMsgs(2) = Digit
            ReceiptMsgs(3) = DrawDate & " Draw " & DrawTimeSlot
            ReceiptMsgs(4) = "--------------------------------------------------"

            ReDim Preserve ReceiptMsgs(UBound(ReceiptMsgs) + UBound(QRcodeStrings) + 1)
            For i = 5 To UBound(ReceiptMsgs)
                ReceiptMsgs(i) = SpaceText & QRcodeStrings(i - 5)
            Next
            ' Only three slots are added for four footer lines, so the divider takes the last QR
            ' slot, which holds the trailing spacer.
            ReDim Preserve ReceiptMsgs(UBound(ReceiptMsgs) + 3)
            ReceiptMsgs(UBound(ReceiptMsgs) - 3) = SpaceText & "--------------------------------------------------"
            ReceiptMsgs(UBound(ReceiptMsgs) - 2) = SpaceText & "Qty : " & Qty.ToString & " Total : " & TotalAmt.ToString
            ' A stamp with no colon is treated as a Unix time and shown as hh:mm:ss.
            If Not drawTimeStamp.Contains(":") Then
                drawTimeStamp = Format(GetDateTimeFromUnix(drawTimeStamp), "hh:mm:ss")
            End If

            ReceiptMsgs(UBound(ReceiptMsgs) - 1) = SpaceText & drawTimeStamp
            ReceiptMsgs(UBound(ReceiptMsgs)) = SpaceText & URL
        End If
        ' Hands the lines to FrmPrint and starts printing by calling its click handler directly.
        FrmPrint.Intializaton(ReceiptMsgs, 8, FontStyle.Bold)
        FrmPrint.BtnPrint_Click(Nothing, Nothing)
        Return ReceiptMsgs
    End Function

    ''' <summary>
    ''' Runs on the UI thread. It shows the countdown and locks betting during the last lock_time
    ''' seconds of the final minute. With lock_time = 10, the lock applies at 00:00:09.
    ''' </summary>
    Private Sub WriteNextDrawLeftTime(ByVal TimeLeft As String, ByVal SetResultValue As Boolean)
        Try
            LbTimeLeft.Text = TimeLeft
            If Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second < lock_time Then
                BtnPrint.Enabled = False
                EnableDisableTextBoxes(False)
            Else
                BtnPrint.Enabled = True
                If Not TextBoxesEnabled Then
                    EnableDisableTextBoxes(True)
                End If
            End If

            ' Called this way after a result fetch. It works out the win amount, redraws the
            ' results and reopens advance-draw collection.
            If SetResultValue Then
                GetWinAmount()
                SetResultValues(Prp_ResultLists)

                Prp_CollectedAdvanceDrawTime = False
                ' Plays the animation only when it is wanted and the form is visible. Otherwise it
                ' sets the flag so the next result animates.
                If Prp_ShowResultAnimation And Me.Visible Then
                    ShowResultAnimation()
                Else
                    Prp_ShowResultAnimation = True
                End If
            End If
            ' Collects advance draw times once per reset and clears the per-draw max_digits_draw
            ' counters along with it.
            If Not Prp_CollectedAdvanceDrawTime Then
                CollectAdvanceDrawTime()
                For i As Integer = 0 To max_digits_draw.Length - 1
                    max_digits_draw(i) = 0
                Next
            End If
        Catch ex As Exception
            ' Errors are dropped here, and in debug mode they are also printed.
            If DEBUG_MODE Then Debug.Print("Failed to process WNDLT " & ex.Message)
        End Try
    End Sub

    Private Sub WriteCurrentTime(ByVal CurrentTime As String)
        LbTime.Text = CurrentTime
    End Sub
    ''' <summary>
    ''' Worker loop that posts the countdown every second and then subtracts a second. At zero, it
    ''' reloads the countdown from NextDrawTime_2Digit.
    ''' </summary>
    Private Sub ProcessNextDrawLeftTime()
        Dim API As New ClsAPI_2Digit
        Try
            Dim secondsLeft As Long
            While Not Prp_StopNextDrawLeftTime
                BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), False)
                If Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second = 0 Then
                    If NextDrawTime_2Digit Then
                        Prp_NextDrawTime = GetDateTimeFromUnix(NextDrawTime_2Digit)
                        secondsLeft = (Prp_NextDrawTime - Prp_CurrentTime).TotalSeconds
                        ' While the stored draw time is not yet in the future, the loop goes round
                        ' again at once without sleeping. It keeps doing so until
                        ' ProcessGetResultList moves NextDrawTime_2Digit forward.
                        If secondsLeft < 1 Then
                            Continue While
                        End If
                        ' Adds the seconds to a zeroed countdown, so 300 seconds left becomes
                        ' 00:05:00.
                        Prp_NextDrawLeftTime = Prp_NextDrawLeftTime.AddSeconds(secondsLeft)
                        BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), False)
                    Else
                        Continue While
                    End If
                End If
                Prp_NextDrawLeftTime = Prp_NextDrawLeftTime.AddSeconds(-1)
                Thread.Sleep(1000)
            End While

        Catch ex As Exception
            MsgBox("Failed to process next draw time, " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Posts the formatted clock every second and then records the current time for the countdown
    ''' math.
    ''' </summary>
    Private Sub ProcessCurrentTime()
        Try
            While Not Prp_StopCurrentTime
                BeginInvoke(New WriteCurrentTimeDelegate(AddressOf WriteCurrentTime), Format(Now, "hh:mm:ss tt"))
                Thread.Sleep(1000)
                Prp_CurrentTime = Now
            End While

        Catch ex As Exception
            MsgBox("Failed to process current time. " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' The first pass fetches results with the animation off. After that, the loop runs about every
    ''' 700 ms and refetches when the local and server result counts differ.
    ''' </summary>
    Private Sub ProcessGetResultList()
        Dim ServerTimestamp As ULong
        Try
            While Not Prp_StopNextDrawLeftTime
                If Not Prp_FirstTime Then
                    Prp_ShowResultAnimation = False
                    GetResultList()
                    Prp_FirstTime = True
                    Thread.Sleep(0)
                Else
                    If Prp_FirstTime And Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second = 0 Then
                        ' Seconds since 1970, taken from this machine's UTC clock.
                        ServerTimestamp = (Date.UtcNow - New DateTime(1970, 1, 1, 0, 0, 0)).TotalSeconds
                        ' Moves the draw time up to the first 360-second step at or after now.
                        ' With a draw time of 1000 and now at 1100, ceil(100/360) = 1, which gives
                        ' 1360.
                        NextDrawTime_2Digit = NextDrawTime_2Digit + Math.Ceiling((ServerTimestamp - NextDrawTime_2Digit) / 360) * 360
                        Prp_NextDrawTime = GetDateTimeFromUnix(NextDrawTime_2Digit)

                        Prp_CollectedAdvanceDrawTime = False
                        BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), False)
                    End If
                    If Not ManualSetting_2Digit Then
                        If ResultsCount_2Digit <> 0 And ServerResultsCount_2Digit <> 0 And ServerResultsCount_2Digit <> ResultsCount_2Digit Then
                            ' When new results arrive, the animation plays only while the
                            ' countdown is inside its last minute and not at zero.
                            If Prp_FirstTime And Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second > 0 Then
                                Prp_ShowResultAnimation = True
                            Else
                                Prp_ShowResultAnimation = False
                            End If
                        End If
                    End If
                End If
                If ResultsCount_2Digit <> 0 And ServerResultsCount_2Digit <> 0 And ServerResultsCount_2Digit <> ResultsCount_2Digit Then
                    Prp_ShowResultAnimation = True
                    ' A failed fetch retries at once, skipping the 700 ms pause.
                    If Not GetResultList() Then Continue While
                End If
                Thread.Sleep(700)

            End While
        Catch ex As Exception
            ' Because the loop sits inside the Try, any exception ends this thread after a
            ' one-second pause.
            Debug.Print("Failed to get results, " & ex.Message)
            Thread.Sleep(1000)
        End Try
    End Sub

    ''' <summary>
    ''' Polls game options every 10 seconds and warns when blockResults_2Digit is set, until
    ''' DoUntilProcessGetGameOptions becomes True.
    ''' </summary>
    Private Sub ProcessGetGameOptions()
        Dim API As New ClsAPI_2Digit
        Try
            While Not DoUntilProcessGetGameOptions
                Dim Res = API.GetGameOptions()
                If blockResults_2Digit Then
                    MsgBox("Result server is down", MsgBoxStyle.Exclamation)
                End If
                Thread.Sleep(10000)
            End While

        Catch ex As Exception
            MsgBox("Failed to get results, " & ex.Message & Erl(), MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Each Start method creates a new thread. Only this method and StartProcessCurrentTime reset a
    ''' stop flag, and the result loop also stops on Prp_StopNextDrawLeftTime.
    ''' </summary>
    Private Sub StartProcessNextDrawLeftTime()
        Prp_StopNextDrawLeftTime = False
        Dim th As New Thread(AddressOf ProcessNextDrawLeftTime)
        th.Start()
    End Sub

    Private Sub StartProcessCurrentTime()
        Prp_StopCurrentTime = False
        Dim th As New Thread(AddressOf ProcessCurrentTime)
        th.Start()
    End Sub

    Private Sub StartProcessGetResultList()
        Dim th As New Thread(AddressOf ProcessGetResultList)
        th.Start()
    End Sub

    Private Sub StartProcessGetGameOptions()
        Dim th As New Thread(AddressOf ProcessGetGameOptions)
        th.Start()
    End Sub

    ''' <summary>
    ''' Fetches results into Prp_ResultLists and, on success, asks the UI thread to redraw them.
    ''' With setNextDrawOnly, it skips the fetch and only redraws.
    ''' </summary>
    Private Function GetResultList(Optional setNextDrawOnly As Boolean = False) As Boolean
        If setNextDrawOnly Then
            BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), True)
            Return True
        End If
        Dim API As New ClsAPI_2Digit
        If API.ResultList(Prp_ResultLists) Then
            BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), True)
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Writes result entry lp into the controls numbered c+1, with c starting at 0, so Start = 2
    ''' puts entry 2 into TbResult1. It stops at the end of the list.
    ''' </summary>
    Private Sub SetResultValues(ByVal ResultLists() As ClsAPI.StructResultList, Optional ByVal Start As Integer = 0)
        Dim c As Integer = 0
        Dim lp As Integer = Start

        Try

            If ResultLists Is Nothing Then Exit Sub

            Dim tb As TextBox
            Dim lb As Label
            Dim cs() As Control

            Dim TextBoxName As String
            Dim LabelName As String
            Dim ControlToMoveResultLastDraw As Control = Nothing
            While lp <= UBound(ResultLists)

                TextBoxName = "TbResult" & (c + 1).ToString
                LabelName = "LbResultTime" & (c + 1).ToString

                cs = PnlResultPanel.Controls.Find(TextBoxName, False)
                Dim cs_lb() As Control = PnlResultPanel.Controls.Find(LabelName, False)

                If cs IsNot Nothing Then
                    If UBound(cs) > -1 Then
                        tb = DirectCast(cs(0), TextBox)

                        ' Entries whose number is negative leave the text box as it is.
                        If CDbl(ResultLists(lp).datanumber) > -1 Then
                            If ResultLists(lp).datanumber <> Nothing Then
                                tb.Text = Format(Convert.ToInt32(ResultLists(lp).datanumber), "00")
                                LastResult_2Digit = ResultLists(lp).datanumber
                            Else
                                tb.Text = ""
                                ' The first entry with no number marks its time label as the spot
                                ' to scroll to.
                                If ControlToMoveResultLastDraw Is Nothing Then ControlToMoveResultLastDraw = cs_lb(0)
                            End If
                            If ResultLists(lp).color <> Nothing Then
                                tb.ForeColor = Color.FromName(ResultLists(lp).color)
                            Else
                                ' This finds the same box again, so each call switches its colour
                                ' between blue and red.
                                cs = PnlResultPanel.Controls.Find("TbResult" & (c + 1).ToString, False)
                                If cs IsNot Nothing Then
                                    If UBound(cs) > -1 Then
                                        Dim tempTb As TextBox = DirectCast(cs(0), TextBox)
                                        If tempTb.ForeColor = Color.Blue Then
                                            tb.ForeColor = Color.Red
                                        Else
                                            tb.ForeColor = Color.Blue
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                If cs_lb IsNot Nothing Then
                    If UBound(cs_lb) > -1 Then
                        lb = DirectCast(cs_lb(0), Label)
                        If ResultLists(lp).timeslot <> "" Then
                            lb.Text = ResultLists(lp).timeslot
                            lb.Visible = True
                        End If
                    End If
                End If

                LabelName = "LbBonus" & (c + 1).ToString

                cs = PnlResultPanel.Controls.Find(LabelName, False)

                If cs IsNot Nothing Then
                    If UBound(cs) > -1 Then
                        lb = DirectCast(cs(0), Label)
                        ' Places the bonus label in one of five repeating columns.
                        lb.Left = GetMappedValue5Columns(c + 1)
                        If ResultLists(lp).datax <> "" Then
                            lb.Text = ResultLists(lp).datax
                            ' Reverses the double-bonus look: it moves the label 36 right,
                            ' restores the normal image and sets black text.
                            If lb.Image.Tag = "dobule_bonus" Then
                                lb.Left = lb.Left + 36
                                lb.Image = My.Resources.game_bonus
                                lb.ForeColor = Color.Black
                            End If
                            lb.Visible = True
                        ElseIf ResultLists(lp).double_result <> "" Then
                            lb.Text = ResultLists(lp).double_result
                            lb.Visible = True
                            lb.Left = lb.Left - 36
                            lb.ForeColor = Color.White
                            lb.Image = My.Resources.double_bonus
                            lb.Image.Tag = "dobule_bonus"
                        Else
                            ' With no bonus of either kind, the label is set to 0 and hidden.
                            lb.Text = 0
                            lb.Visible = False
                        End If

                    End If
                End If

                ' Third and fourth result labels are set only when a value is present and are
                ' never hidden here.
                If ResultLists(lp).third_result <> "" Then
                    LabelName = "LbThirdResult_" & (c + 1).ToString
                    cs = PnlResultPanel.Controls.Find(LabelName, False)
                    If cs IsNot Nothing Then
                        If UBound(cs) > -1 Then
                            lb = DirectCast(cs(0), Label)
                            lb.Text = ResultLists(lp).third_result
                            lb.Visible = True
                        End If
                    End If

                End If

                If ResultLists(lp).fourth_result <> "" Then
                    LabelName = "LbFourthResult_" & (c + 1).ToString
                    cs = PnlResultPanel.Controls.Find(LabelName, False)
                    If cs IsNot Nothing Then
                        If UBound(cs) > -1 Then
                            lb = DirectCast(cs(0), Label)
                            lb.Text = ResultLists(lp).fourth_result
                            lb.Visible = True
                        End If
                    End If

                End If


                c = c + 1
                lp = lp + 1
            End While

            ' Mono takes the control's place in PnlResultPanel for its place in the view, which holds
            ' only with the view at the top. A hidden screen scrolls once it is shown again.
            If Not Visible Then Exit Sub
            PnlResultPanelContainer.AutoScrollPosition = New Point(0, 0)
            PnlResultPanelContainer.ScrollControlIntoView(ControlToMoveResultLastDraw)
        Catch ex As Exception
            MsgBox("Failed to process Results " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Redraws the cached results when the form is shown again, so the scroll step at the end of
    ''' SetResultValues runs while the form is visible.
    ''' </summary>
    Private Sub FrmGame_2Digit_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then SetResultValues(Prp_ResultLists)
    End Sub
    ''' <summary>
    ''' Left positions for five columns that repeat every five items: 1 and 6 map to 47, and 7 maps
    ''' to 114. Values of i below 1 give a negative remainder and fall through to 0.
    ''' </summary>
    Private Function GetMappedValue5Columns(ByVal i As Integer) As Integer
        Select Case (i - 1) Mod 5
            Case 0
                Return 47
            Case 1
                Return 114
            Case 2
                Return 180
            Case 3
                Return 246
            Case 4
                Return 312
        End Select
        Return 0
    End Function


End Class
