' Prints purchase receipts, runs the Pick3 screen's worker loops, draws the result panel and reads
' the twelve-box digit grid. Four threads started by the Start methods loop once a second. The
' clock and countdown loops hand their text to WriteCurrentTime and WriteNextDrawLeftTime through
' BeginInvoke. The result loop calls GetResultList, which posts WriteNextDrawLeftTime with
' SetResultValue True, so results, win amount and draw-time choices are redrawn on the UI thread.
' The loops share Prp_NextDrawLeftTime, Prp_CurrentTime and the stop flags, while
' GetDigitsAndValues and GetDigitsAndValuesForAPI turn the same filled rows into receipt text, a
' ticket total or a JSON array.
Imports System.Threading
Imports Newtonsoft.Json

Imports ThoughtWorks.QRCode.Codec

Partial Public Class FrmGame_Pick3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the receipt lines, hands them to FrmPrint, prints at once and returns them. Values is
    ''' split on ";" and laid out two parts per line in Res, which always gets one slot more than
    ''' the lines it fills; that last slot is never printed. Example: "A 123-2;B 456-1;C 789-3;"
    ''' splits into four parts, cnt is 2, Res(0) is "A 123-2  B 456-1  ", Res(1) is "C 789-3    "
    ''' and Res(2) stays unused.
    ''' </summary>
    Public Function PrintBuyReceipt(Values As String, Barcode As String, Digit As String, Qty As Integer, MRP As Double, TotalAmt As Double, drawTimeStamp As String, Optional DrawDate As String = Nothing, Optional DrawTimeSlot As String = Nothing, Optional URL As String = Nothing) As String()
        Dim LinePrefix As String = "    "
        LinePrefix = ""

        Dim Vals() As String = Split(Values, ";")
        Dim extraln As Integer = 0
        ' cnt ends as the part count halved and rounded up: five parts give 2 remainder 1, so 3.
        Dim cnt As Integer = Math.DivRem(Vals.Length, 2, extraln)

        If extraln > 0 Then cnt += 1


        Dim Res(cnt) As String
        Dim dcnt As Integer = 0
        ' With one or two parts everything goes on the first line, and the second slot gets two
        ' spaces as filler.
        If Vals.Length <= 2 Then

            For i = LBound(Vals) To UBound(Vals)
                Res(dcnt) += Vals(i) & "  "
            Next
            dcnt += 1
            Res(dcnt) += "  "
        Else

            ' rdcnt is the line being filled and dcnt counts parts already on it; at two, the next
            ' part starts a new line.
            Dim rdcnt As Integer = 0
            For i = LBound(Vals) To UBound(Vals)

                If dcnt = 2 Then
                    dcnt = 0
                    rdcnt += 1
                End If
                If dcnt <= 1 Then
                    Res(rdcnt) += Vals(i) & "  "
                    dcnt += 1
                End If

            Next

        End If

        If URL Is Nothing Then URL = Fallback_URL_Pick3

        Dim PrintBuffer(4) As String
        ' For advance draws, Barcode and DrawTimeSlot are comma-separated lists matched by
        ' position, one "slot : barcode" line per barcode, so DrawTimeSlot needs at least as many
        ' entries as Barcode.
        If Prp_AdvanceDraw > 1 Then
            Dim DrawDateSplit() As String = Barcode.Split(",")
            Dim DrawTimeSlotSplit() As String = DrawTimeSlot.Split(",")
            ReDim PrintBuffer(1)
            PrintBuffer(0) = "Jackpot : " & UserName
            ' ReDim (1) gave two slots; adding the barcode list's upper bound gives n+1 slots for
            ' n barcodes, so slots 1 to n hold the pairs. Three barcodes: upper bound 1+2=3, four
            ' slots.
            ReDim Preserve PrintBuffer(UBound(PrintBuffer) + UBound(DrawDateSplit))
            For i As Integer = 0 To UBound(DrawDateSplit)
                PrintBuffer(i + 1) = DrawTimeSlotSplit(i) & " : " & DrawDateSplit(i)
            Next


            ' Length+2 as the new upper bound adds three slots, filled from the end with Digit,
            ' the date with the first time slot, and a rule.
            ReDim Preserve PrintBuffer(PrintBuffer.Length + 2)
            PrintBuffer(PrintBuffer.Length - 3) = Digit
            PrintBuffer(PrintBuffer.Length - 2) = DrawDate & " Draw " & DrawTimeSlotSplit(0)
            PrintBuffer(PrintBuffer.Length - 1) = "--------------------------------------------------"
            ' Adds Res.Length-1 slots, and the index works out to the old length plus eachline, so
            ' Res(0) up to its second-to-last slot follow the rule in order. Old length 7 and
            ' three Res slots give upper bound 8; eachline 0 lands at 8-3+0+2=7.
            ReDim Preserve PrintBuffer(PrintBuffer.Length + Res.Length - 2)
            For eachline As Integer = 0 To UBound(Res) - 1
                PrintBuffer(UBound(PrintBuffer) - Res.Length + eachline + 2) = Res(eachline)
            Next

            ' Four more slots: rule, quantity and total, the timestamp exactly as passed (not
            ' converted in this branch), and the URL.
            ReDim Preserve PrintBuffer(PrintBuffer.Length + 3)
            PrintBuffer(UBound(PrintBuffer) - 3) = "--------------------------------------------------"
            PrintBuffer(UBound(PrintBuffer) - 2) = "Qty : " & Qty.ToString & " Total : " & TotalAmt.ToString
            PrintBuffer(UBound(PrintBuffer) - 1) = drawTimeStamp

            PrintBuffer(UBound(PrintBuffer)) = URL


        Else

            PrintBuffer(0) = "Jackpot : " & UserName
            PrintBuffer(1) = "Barcode : " & Barcode
            PrintBuffer(2) = Digit
            PrintBuffer(3) = DrawDate & " Draw " & DrawTimeSlot
            PrintBuffer(4) = "--------------------------------------------------"
            ' Slots 5 up to 4+Res.Length take every Res slot, filler included.
            ReDim Preserve PrintBuffer(PrintBuffer.Length + Res.Length - 1)
            For eachline As Integer = 5 To UBound(PrintBuffer)
                PrintBuffer(eachline) = LinePrefix & Res(eachline - 5)
            Next
            ' Only three slots are added but four are written from the end, so the first write
            ' replaces the last Res slot, the filler, with the rule.
            ReDim Preserve PrintBuffer(PrintBuffer.Length + 2)
            PrintBuffer(UBound(PrintBuffer) - 3) = LinePrefix & "--------------------------------------------------"
            PrintBuffer(UBound(PrintBuffer) - 2) = LinePrefix & "Qty : " & Qty.ToString & " Total : " & TotalAmt.ToString

            ' A timestamp without ":" is taken as Unix seconds and shown as 12-hour time with no
            ' AM/PM marker.
            If drawTimeStamp.Contains(":") = False Then
                drawTimeStamp = Format(GetDateTimeFromUnix(drawTimeStamp), "hh:mm:ss")
            End If
            PrintBuffer(UBound(PrintBuffer) - 1) = LinePrefix & drawTimeStamp

            PrintBuffer(UBound(PrintBuffer)) = LinePrefix & URL

        End If

        FrmPrint.Intializaton(PrintBuffer, 8, FontStyle.Bold)
        ' Calling the print button's handler directly, with no sender or arguments, prints the
        ' buffer without any user action.
        FrmPrint.BtnPrint_Click(Nothing, Nothing)

        Return PrintBuffer

    End Function
    ''' <summary>
    ''' Runs on the UI thread through the delegate. Under ten seconds left, printing and the digit
    ''' boxes are locked; TextBoxesEnabled keeps the twelve boxes from being re-enabled on every
    ''' tick.
    ''' </summary>
    Private Sub WriteNextDrawLeftTime(TimeLeft As String, SetResultValue As Boolean)

        Try
            LbTimeLeft.Text = TimeLeft

            If Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second < 10 Then
                BtnPrint.Enabled = False
                EnableDisableTextBoxes(False)
            Else
                BtnPrint.Enabled = True
                If TextBoxesEnabled = False Then EnableDisableTextBoxes(True)
            End If


            ' On a result refresh, clearing Prp_CollectedAdvanceDrawTime makes the check below
            ' rebuild the draw-time list. A refresh that finds Prp_ShowResultAnimation False shows
            ' no animation and only re-arms it for the next one.
            If SetResultValue = True Then
                GetWinAmount()
                SetResultValues(Prp_ResultLists)
                Prp_CollectedAdvanceDrawTime = False

                If Prp_ShowResultAnimation = True And Me.Visible Then
                    ShowResultAmimation()
                Else
                    Prp_ShowResultAnimation = True
                End If
            End If
            ' Retried every tick, since CollectAdvanceDrawTime leaves the flag False while the
            ' next draw time is already past.
            If Prp_CollectedAdvanceDrawTime = False Then CollectAdvanceDrawTime()

        Catch ex As Exception
            ' Errors are swallowed here and printed only in DEBUG_MODE.
            If DEBUG_MODE Then Debug.Print("Failed to process WNDLT " & ex.Message)
        End Try

    End Sub
    Private Sub WriteCurrentTime(CurrentTime As String)
        LbTime.Text = CurrentTime
    End Sub
    ''' <summary>
    ''' Refreshes the agent labels and balance and resets Prp_CurrentTime from the server timestamp;
    ''' DoLogout closes the form.
    ''' </summary>
    Private Sub WriteLoginLifeTime(DoLogout As Boolean)
        LbAgentId.Text = UserName
        UpdateBalanceInformation()
        LbAgentName.Text = RetailerName_Pick3
        Prp_CurrentTime = GetDateTimeFromUnix(Timestamp_Pick3)
        If DoLogout Then Me.Close()
    End Sub

    ''' <summary>
    ''' Countdown thread. Prp_NextDrawLeftTime is a DateTime whose hour, minute and second are the
    ''' time left; each pass posts it, sleeps a second, then takes one second off. Nothing runs when
    ''' ShowDrawAnimation_Pick3 is False.
    ''' </summary>
    Private Sub ProcessNextDrawLeftTime()
        If ShowDrawAnimation_Pick3 = False Then Exit Sub
        Dim TotalSeconds As Long
        Dim Obj As New ClsAPI_Pick3
        Try
            While Prp_StopNextDrawLeftTime = False
                Me.BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), False)
                Thread.Sleep(1000)
                ' A screen closed during the sleep is not written to again.
                If Prp_StopNextDrawLeftTime Then Exit While
                ' At zero the countdown restarts from the server's next draw time minus
                ' Prp_CurrentTime. Next draw 10:06:00 and current time 10:00:01 give 359 s, so
                ' 00:05:59 is posted and the same pass drops it to 00:05:58. While
                ' NextDrawTime_Pick3 is 0 or the difference is under a second, Continue While
                ' skips the decrement, holding zero and rechecking each second.
                If Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second = 0 Then
                    If NextDrawTime_Pick3 <> 0 Then
                        Prp_NextDrawTime = GetDateTimeFromUnix(NextDrawTime_Pick3)
                        TotalSeconds = (Prp_NextDrawTime - Prp_CurrentTime).TotalSeconds
                        If TotalSeconds = NextDrawTime_Pick3 Then
                            Debug.Print(TotalSeconds)
                            TotalSeconds = (Prp_NextDrawTime - Prp_CurrentTime).TotalSeconds
                        End If
                        If TotalSeconds >= 1 Then
                            Prp_NextDrawLeftTime = Prp_NextDrawLeftTime.AddSeconds(TotalSeconds)
                            Me.BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), False)
                        Else
                            Continue While
                        End If
                    Else
                        Continue While
                    End If

                End If
                Prp_NextDrawLeftTime = Prp_NextDrawLeftTime.AddSeconds(-1)

            End While
        Catch ex As Exception
            ' Any exception ends the loop, and the countdown stays frozen until
            ' StartProcessNextDrawLeftTime runs again.
            MsgBox("Failed to process next draw time, " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Clock thread: posts local time each second and keeps Prp_CurrentTime, which the countdown
    ''' restart subtracts from, at Now.
    ''' </summary>
    Private Sub ProcessCurrentTime()
        Try
            While Prp_StopCurrentTime = False
                Me.BeginInvoke(New WriteCurrentTimeDelegate(AddressOf WriteCurrentTime), Format(Now, "hh:mm:ss tt"))
                Thread.Sleep(1000)
                Prp_CurrentTime = Now

            End While
        Catch ex As Exception
            MsgBox("Failed to process current time. " & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Result polling thread, stopped by the same flag as the countdown. The first pass loads
    ''' results with animation off; later passes refetch when local and server result counts are
    ''' both nonzero and differ, or when the countdown reads zero.
    ''' </summary>
    Private Sub ProcessGetResultList()
        Dim Obj As New ClsAPI_Pick3
        Try
            While Prp_StopNextDrawLeftTime = False

                If Prp_FirstTime = 0 Then
                    Prp_ShowResultAnimation = False
                    GetResultList()
                    Prp_FirstTime = True
                Else
                    If ManualSetting_Pick3 = False Then
                        If ResultsCount_Pick3 <> 0 And ServerResultsCount_Pick3 <> 0 Then
                            If ResultsCount_Pick3 <> ServerResultsCount_Pick3 Then
                                If Prp_FirstTime And Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second > 0 Then
                                    Prp_ShowResultAnimation = True
                                Else
                                    Prp_ShowResultAnimation = False
                                End If

                                Prp_ShowResultAnimation = True
                                ' A failed fetch goes straight to the next pass, skipping the
                                ' one-second pause at the loop's end.
                                If GetResultList() = False Then Continue While
                            End If
                        End If
                        If Prp_FirstTime = True And Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second = 0 Then
                            ' Waits 3.6 seconds before fetching. While the countdown holds at
                            ' zero, this fetch repeats on every pass.
                            Thread.Sleep(3600)
                            Prp_ShowResultAnimation = True
                            If GetResultList() = False Then Continue While
                        End If
                    Else
                        If Prp_FirstTime = True And Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second = 0 Then
                            ' In manual setting, NextDrawTime_Pick3 moves ahead by whole
                            ' 360-second steps to the first step at or after now. Next draw 1000
                            ' and now 1500: 500/360 is 1.39, rounded up to 2, giving 1720.
                            Dim TimeNow As ULong = (DateTime.UtcNow - New DateTime(1970, 1, 1, 0, 0, 0)).TotalSeconds
                            NextDrawTime_Pick3 += Math.Ceiling((TimeNow - NextDrawTime_Pick3) / 360) * 360
                            Prp_NextDrawTime = GetDateTimeFromUnix(NextDrawTime_Pick3)
                            Prp_ShowResultAnimation = True
                            GetResultList()
                        End If
                    End If

                End If
                Thread.Sleep(1000)
            End While
        Catch ex As Exception
            Debug.Print("Failed to get results, " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Polls GetGameOptions once a second until DoUntilProcessGetGameOptions is True; its result is
    ''' discarded.
    ''' </summary>
    Private Sub ProcessGetGameOptions()
        Dim obj As New ClsAPI_Pick3
        Try
            While DoUntilProcessGetGameOptions = False

                Dim result As Boolean = obj.GetGameOptions
                Thread.Sleep(1000)

            End While
        Catch ex As Exception
            MsgBox("Failed to get results, " & ex.Message & Erl(), MsgBoxStyle.Critical)

        End Try

    End Sub
    ''' <summary>
    ''' New threads are foreground by default, so the process stays alive until each loop ends
    ''' through its flag. The countdown and clock starters clear their stop flags first.
    ''' </summary>
    Private Sub StartProcessNextDrawLeftTime()

        Prp_StopNextDrawLeftTime = False
        Dim myThread As System.Threading.Thread
        myThread = New System.Threading.Thread(AddressOf ProcessNextDrawLeftTime)
        myThread.Start()

    End Sub
    Private Sub StartProcessCurrentTime()

        Prp_StopCurrentTime = False
        Dim myThread As System.Threading.Thread
        myThread = New System.Threading.Thread(AddressOf ProcessCurrentTime)
        myThread.Start()

    End Sub
    ''' <summary>
    ''' Unlike the countdown and clock starters, this one and StartProcessGetGameOptions leave their
    ''' loop flags as they are, so a flag already set ends the loop at once.
    ''' </summary>
    Private Sub StartProcessGetResultList()
        Dim myThread As System.Threading.Thread
        myThread = New System.Threading.Thread(AddressOf ProcessGetResultList)
        myThread.Start()
    End Sub
    Private Sub StartProcessGetGameOptions()
        Dim myThread As System.Threading.Thread
        myThread = New System.Threading.Thread(AddressOf ProcessGetGameOptions)
        myThread.Start()

    End Sub

    ''' <summary>
    ''' With setNextDrawOnly, redraws from the current Prp_ResultLists without fetching. Otherwise
    ''' it asks ClsAPI_Pick3.ResultList with Prp_ResultLists and posts a redraw only on success;
    ''' False lets the polling loop retry.
    ''' </summary>
    Private Function GetResultList(Optional ByVal setNextDrawOnly As Boolean = False) As Boolean
        If setNextDrawOnly Then
            Me.BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), True)
            Return True
        End If

        Dim ObjAPIPick3 As New ClsAPI_Pick3
        If ObjAPIPick3.ResultList(Prp_ResultLists) Then
            Me.BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), True)
            Return True
        Else
            Return False

        End If

    End Function
    ''' <summary>
    ''' Entry Start is drawn into the controls numbered 1, the next entry into those numbered 2, and
    ''' so on; a control that Find does not return is skipped.
    ''' </summary>
    Private Sub SetResultValues(ResultLists() As ClsAPI_Pick3.StructResultList, Optional ByVal Start As Integer = 0)
        Dim jx As Integer = 0
        Dim i As Integer = Start
        Dim obj As Object
        Try


            If ResultLists Is Nothing Then Exit Sub

            Dim ScrollToControl As Control = Nothing
            While i <= UBound(ResultLists)


                Dim TbName As String = "TbResult" & (jx + 1).ToString
                Dim LbTimeName As String = "LbResultTime" & (jx + 1).ToString
                Dim obj1() As Control = PnlResultPanel.Controls.Find(TbName, False)
                Dim Obj2() As Control = PnlResultPanel.Controls.Find(LbTimeName, False)
                If obj1 IsNot Nothing Then
                    If UBound(obj1) > -1 Then
                        Dim Tb As TextBox
                        Tb = obj1(0)
                        ' A number is shown three digits wide, 7 as "007", and stored in
                        ' LastResult_Pick3, which after the walk holds the last one shown. An
                        ' entry equal to Nothing shows blank, and the first such slot's time label
                        ' becomes the scroll target.
                        If ResultLists(i).datanumber > -1 Then
                            If ResultLists(i).datanumber <> Nothing Then
                                Tb.Text = Format(Convert.ToInt32(ResultLists(i).datanumber), "000")
                                LastResult_Pick3 = ResultLists(i).datanumber
                            Else
                                Tb.Text = ""
                                If ScrollToControl Is Nothing Then ScrollToControl = Obj2(0)
                            End If
                            If ResultLists(i).color <> Nothing Then
                                Tb.ForeColor = Color.FromName(ResultLists(i).color)

                            Else

                                ' Tb1 is the same box as Tb, so with no color given the box
                                ' alternates: black becomes red, any other color becomes black.
                                obj = "TbResult" & (jx + 1).ToString
                                obj1 = PnlResultPanel.Controls.Find(obj, False)
                                If Not obj1 Is Nothing Then
                                    If UBound(obj1) > -1 Then
                                        Dim Tb1 As TextBox
                                        Tb1 = obj1(0)
                                        If Tb1.ForeColor = Color.Black Then
                                            Tb.ForeColor = Color.Red
                                        Else
                                            Tb.ForeColor = Color.Black
                                        End If
                                    End If
                                End If

                            End If
                        End If

                    End If

                End If

                If Not Obj2 Is Nothing Then
                    If UBound(Obj2) > -1 Then
                        Dim Lb As Label
                        Lb = Obj2(0)
                        ' An empty timeslot leaves the label's previous text and visibility
                        ' untouched.
                        If ResultLists(i).timeslot <> "" Then
                            Lb.Text = ResultLists(i).timeslot
                            Lb.Visible = True
                        End If
                    End If
                End If


                TbName = "LbBonus" & (jx + 1).ToString
                obj1 = PnlResultPanel.Controls.Find(TbName, False)
                If obj1 IsNot Nothing Then
                    If UBound(obj1) > -1 Then
                        Dim Lb As Label
                        Lb = obj1(0)

                        ' The bonus shows only when datax is nonempty and nonzero; otherwise the
                        ' label is reset to 0 and hidden.
                        If ResultLists(i).datax <> "" AndAlso ResultLists(i).datax <> 0 Then
                            Lb.Text = ResultLists(i).datax
                            Lb.Visible = True
                        Else
                            Lb.Text = 0
                            Lb.Visible = False
                        End If

                    End If

                End If


                jx = jx + 1
                i = i + 1
            End While
            ' Mono takes the control's place in PnlResultPanel for its place in the view, which holds
            ' only with the view at the top. A hidden screen scrolls once it is shown again.
            If Not Visible Then Exit Sub
            PnlResultPanelContainer.AutoScrollPosition = New Point(0, 0)
            ' With no blank result, ScrollToControl is still Nothing when passed here.
            PnlResultPanelContainer.ScrollControlIntoView(ScrollToControl)
        Catch ex As Exception
            MsgBox("Failed to process Results " & ex.Message, MsgBoxStyle.Critical)

        End Try

    End Sub

    ''' <summary>
    ''' Each time the form is shown, results are redrawn from the cached list without a fetch.
    ''' </summary>
    Private Sub FrmGame_Pick3_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then SetResultValues(Prp_ResultLists)
    End Sub


    ''' <summary>
    ''' Tb00 to Tb11 form four rows of three, and a row counts once all three boxes hold text. Its
    ''' quantity box is found by joining the three boxes' Tag values, so tags 3, 4 and 5 give
    ''' TbQty345. Each complete row appends "&lt;type&gt; &lt;digits&gt;-&lt;qty&gt;;", such as
    ''' "&lt;type&gt; 123-2;", and adds Val of the quantity to TotalQty, which is ByRef and
    ''' accumulates onto the caller's starting value; a blank quantity adds 0.
    ''' </summary>
    Private Function GetDigitsAndValues(Optional ByRef TotalQty As Integer = 0, Optional ByVal QtyMultiply As Integer = 1) As String

        Dim rcnt As Integer = 0
        Dim GetVals As String = ""
        Dim SameValue As String = ""

        Dim Tag As String = ""
        Dim obj() As Control

        Dim Tb As TextBox = Nothing

        Dim j As Integer = 0


        Do
            ' Each row starts afresh, so digits of a row left incomplete never join the next row's.
            If j Mod 3 = 0 Then
                SameValue = ""
                Tag = ""
                rcnt = 0
            End If
            obj = PnlGame.Controls.Find("Tb" & Format(j, "00"), False)
            If obj.Length > 0 Then
                Dim TbDigit As TextBox = obj(0)

                If TbDigit.Text <> "" Then
                    ' This test admits every index from 0 to 11.
                    If j = 0 Or j = 3 Or j = 6 Or j = 9 Or j Mod 3 <> 0 Then
                        SameValue &= TbDigit.Text
                        Tag += TbDigit.Tag
                        rcnt += 1
                    End If

                    If rcnt = 3 Then

                        obj = PnlGame.Controls.Find("TbQty" & Tag, False)
                        If obj.Length > 0 Then
                            Tb = obj(0)
                            ' The row's type comes from its last box's Tag through GetPick3Type.
                            GetVals &= GetPick3Type(TbDigit) & " " & SameValue & "-" & Tb.Text & ";"
                            TotalQty += 1 * Val(Tb.Text)
                            Tag = ""
                        End If
                        SameValue = ""
                        rcnt = 0
                    End If
                End If
            End If

            j += 1
        Loop Until j > 11

        Return GetVals


    End Function
    ''' <summary>
    ''' Tags 0–2, 3–5, 6–8 and 9–11 select the four type combos by row; any other tag gives "".
    ''' </summary>
    Private Function GetPick3Type(ByVal TxtBox As TextBox) As String
        If TxtBox.Tag = 0 Or TxtBox.Tag = 1 Or TxtBox.Tag = 2 Then
            Return CbType0002.Text
        ElseIf TxtBox.Tag = 3 Or TxtBox.Tag = 4 Or TxtBox.Tag = 5 Then
            Return CbType0305.Text
        ElseIf TxtBox.Tag = 6 Or TxtBox.Tag = 7 Or TxtBox.Tag = 8 Then
            Return CbType0608.Text
        ElseIf TxtBox.Tag = 9 Or TxtBox.Tag = 10 Or TxtBox.Tag = 11 Then
            Return CbType0911.Text
        Else

            Return ""
        End If
    End Function

    ''' <summary>
    ''' Walks the rows like GetDigitsAndValues but builds JSON objects. Any complete row with a
    ''' blank or zero quantity makes the whole call return "-1", and no complete rows give "".
    ''' Objects are written with # where a double quote belongs, and the final Replace swaps them,
    ''' after the trailing comma is dropped:
    ''' [{"title":"123","value":"05","pick3_type":"&lt;type&gt;"}].
    ''' </summary>
    Private Function GetDigitsAndValuesForAPI() As String

        Dim qty As Integer = 1
        Dim rcnt As Integer = 0
        Dim GetVals As String = ""
        Dim SameValue As String = ""

        Dim Tag As String = ""
        Dim obj() As Control

        Dim Tb As TextBox = Nothing

        Dim j As Integer = 0


        Do
            ' Each row starts afresh, so digits of a row left incomplete never join the next row's.
            If j Mod 3 = 0 Then
                SameValue = ""
                Tag = ""
                rcnt = 0
            End If
            obj = PnlGame.Controls.Find("Tb" & Format(j, "00"), False)
            If obj.Length > 0 Then
                Dim TbDigit As TextBox = obj(0)
                If TbDigit.Text <> "" Then
                    If j = 0 Or j = 3 Or j = 6 Or j = 9 Or j Mod 3 <> 0 Then
                        SameValue &= TbDigit.Text
                        Tag += TbDigit.Tag
                        rcnt += 1
                    End If
                    If rcnt = 3 Then
                        obj = PnlGame.Controls.Find("TbQty" & Tag, False)
                        If obj.Length > 0 Then
                            Tb = obj(0)
                            If Val(Tb.Text) = 0 Then
                                Return "-1"
                            End If
                            qty = Val(Tb.Text)
                            ' D2 pads to two digits: 5 becomes "05", 12 stays "12".
                            GetVals &= "{#title#:#" & SameValue & "#,#value#:#" & qty.ToString("D2") & "#,#pick3_type#:#" & GetPick3Type(TbDigit) & "#},"
                            Tag = ""
                        End If
                        SameValue = ""
                        rcnt = 0
                    End If


                End If
            End If
            j += 1
        Loop Until j > 11

        If GetVals.Length > 0 Then
            Return "[" & GetVals.Remove(GetVals.Length - 1, 1).Replace("#", """") & "]"
        Else
            Return ""
        End If

    End Function
    ''' <summary>
    ''' Zeroes the 4×3 Prp_DigitMatrix and empties the quantity boxes, all twelve digit boxes and
    ''' the ticket label; an empty label also lets CalTotalTickets count again after it stopped at
    ''' 4.
    ''' </summary>
    Private Sub ClearDigitsValues()

        Dim obj As Object
        Dim obja() As Integer = {5, 611, 1217, 1823, 2429, 3035, 3641, 4247, 4853, 5459}
        For j = 0 To 3

            For jx As Integer = 0 To 2

                Prp_DigitMatrix(j, jx) = 0
            Next
        Next


        TbQty012.Text = ""
        TbQty345.Text = ""
        TbQty678.Text = ""
        TbQty91011.Text = ""

        For j = 0 To 11
            obj = PnlGame.Controls.Find("Tb" & Format(j, "00"), False)
            If obj.Length > 0 Then
                Dim Tb As TextBox = obj(0)
                Tb.Text = ""

            End If
        Next
        LbTicket.Text = ""


    End Sub

    ''' <summary>
    ''' A ticket label reading 4 blocks any recount. With AddToToal and a label below 4 the count
    ''' starts from the label, otherwise from 0. Label 2 and rows with quantities 1 and 3 give 6
    ''' with the flag and 4 without, and at 4 the next call returns early.
    ''' </summary>
    Private Sub CalTotalTickets(Optional ByVal AddToToal As Boolean = False)
        Dim Qty As Integer = 0
        If Val(LbTicket.Text) = 4 Then Exit Sub

        If Val(LbTicket.Text) < 4 And AddToToal Then
            Qty = Val(LbTicket.Text)
        End If

        GetDigitsAndValues(Qty)
        LbTicket.Text = Qty.ToString

    End Sub



    ''' <summary>
    ''' Both handlers ignore the box passed in and only recount tickets.
    ''' </summary>
    Private Sub CalDigitValue(ByVal Tb As TextBox)

        CalTotalTickets()
        Exit Sub

    End Sub

    Private Sub SetVerticalValue(Tb As TextBox)
        CalTotalTickets()

        Exit Sub

    End Sub

    ''' <summary>
    ''' Worker threads pass these to BeginInvoke so their text is applied on the UI thread.
    ''' </summary>
    Private Delegate Sub WriteNextDrawLeftTimeDelegate(ByVal TimeLeft As String, ByVal SetResultValue As Boolean)
    Private Delegate Sub WriteCurrentTimeDelegate(ByVal CurrentTime As String)

    Public Sub UpdateBalanceInformation()
        ' Balance is shown with two decimals, only while Prp_UpdateBalanceInfo is set.
        If Prp_UpdateBalanceInfo Then LbPhone.Text = Format(Balance, "0.00")
    End Sub

    ''' <summary>
    ''' Covers only the twelve digit boxes, not the quantity boxes; TextBoxesEnabled records the
    ''' state for WriteNextDrawLeftTime.
    ''' </summary>
    Private Sub EnableDisableTextBoxes(ByVal Enable As Boolean)
        Dim obj() As Control

        TextBoxesEnabled = Enable
        For j = 0 To 11
            obj = PnlGame.Controls.Find("Tb" & Format(j, "00"), False)
            If obj.Length > 0 Then obj(0).Enabled = Enable
        Next
    End Sub

    Private Sub GetWinAmount()
        Lbresulttm.Text = GameMessage
        LbWinRs.Text = "RS. " & WinAmount_Pick3.ToString
    End Sub

    Private Sub CollectAdvanceDrawTime()

        ' Leaving early keeps Prp_CollectedAdvanceDrawTime False, so the next tick tries again.
        If Prp_NextDrawTime < Now Then Exit Sub

        CbDrawTime.Items.Clear()
        ' The "Next N" entries come first, so BtnPrint_Click reads index 0 as 5 draws and index 5
        ' as 30. Only the next draw follows: BtnPrint_Click sells the clock's draw for any other
        ' entry.
        CbDrawTime.Items.AddRange(New Object() {"Next  5", "Next 10", "Next 15", "Next 20", "Next 25", "Next 30"})
        CbDrawTime.Items.Add(Format(Prp_NextDrawTime, "hh:mm tt"))

        ' The upcoming draw is selected by default.
        CbDrawTime.Text = Format(Prp_NextDrawTime, "hh:mm tt")
        CbDrawTime.Enabled = True

        ' Later ticks skip the rebuild until a result refresh clears this flag.
        Prp_CollectedAdvanceDrawTime = True

    End Sub

    Private Sub ShowResultAmimation()

        ' Reads the entry at index ResultsCount_Pick3, so Prp_ResultLists must have more entries
        ' than that count; Refresh paints the animation form at once.
        If CkbNoAnimation.Checked Then Exit Sub

        With FrmResultAnim_120Digits
            .DrawNumber = Prp_ResultLists(ResultsCount_Pick3).datanumber
            .DrawColor = Color.FromName(Prp_ResultLists(ResultsCount_Pick3).color)
            .DrawTime = Prp_ResultLists(ResultsCount_Pick3).timeslot
            .DrawBonus = Prp_ResultLists(ResultsCount_Pick3).datax
            .Show()
            .Refresh()
        End With

    End Sub

End Class
