' Draws the game screen's clocks and draw countdown, pulls and shows draw results, reads the
' hundred number boxes into ticket strings, and prints buy receipts. Four background threads loop
' on sleeps and hand every control update to the UI thread through BeginInvoke. They share state
' held on the form: the countdown in Prp_NextDrawLeftTime, the clock in Prp_CurrentTime, the draw
' time in NextDrawTime_Ralnotro, the fetched results in Prp_ResultLists, and the per-number totals
' in max_digits_draw_nb that GetDigitsAndValues checks. When the countdown hits zero, the result
' thread moves the draw time forward and the countdown thread reloads from it.
Imports System.Threading
Imports Newtonsoft.Json
Imports System.Drawing.Printing
Imports System.Threading.Thread
Imports System.Management

Partial Public Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

#Region "Properties"

#End Region

    ''' <summary>
    ''' Builds the receipt as an array of lines, sends it to FrmPrint and prints it at once through
    ''' the print button's handler, then returns the same lines. Values is the "NRxx-qty;" text from
    ''' GetDigitsAndValues, whose trailing ";" gives Split an empty last entry.
    ''' </summary>
    Public Function PrintBuyReceipt(ByVal Values As String, ByVal Barcode As String, ByVal Digit As String, ByVal Qty As Integer, ByVal MRP As Double, ByVal TotalAmt As Double, ByVal drawTimeStamp As String, Optional ByVal DrawDate As String = Nothing, Optional ByVal DrawTimeSlot As String = Nothing, Optional ByVal URL As String = Nothing) As String()
        Dim PrintArr(4) As String
        Dim masterdigits As String = ""
        Dim LineBreak() As String = Split(Values, ";")
        Dim LineBreakRemainder As Integer = 0
        ' Four entries go on each printed line, so the line count is the ceiling. For 6 entries
        ' DivRem gives 1 rem 2, so 2 lines, and MasterArr gets 4 slots because each line is
        ' followed by a spacer slot.
        Dim LineBreakRounds As Integer = System.Math.DivRem(LineBreak.Length, 4, LineBreakRemainder)
        If LineBreakRemainder > 0 Then LineBreakRounds += 1
        Dim MasterArr(LineBreakRounds * 2 - 1) As String
        Dim LineBreakLastNull As Integer = 0
        ' With four or fewer entries, everything goes on MasterArr(0) and MasterArr(1) holds the
        ' single spacer.
        If LineBreak.Length <= 4 Then
            For i = LBound(LineBreak) To UBound(LineBreak)
                MasterArr(LineBreakLastNull) &= LineBreak(i) & "  "
            Next
            LineBreakLastNull += 1
            MasterArr(LineBreakLastNull) &= "  "
        Else
            'LineBreak.Length > 4
            For x = LBound(LineBreak) To UBound(LineBreak)
                ' The body moves x forward three times and Next adds the fourth step, so each pass
                ' takes up to four entries. For 6 entries, pass one fills slot 0 with entries 0 to
                ' 3 and slot 1 with a spacer. Pass two puts entries 4 and 5 in slot 2, runs off
                ' the end and writes the spacer in slot 3.
                MasterArr(LineBreakLastNull) &= LineBreak(x) & "  "
                x += 1
                If x > UBound(LineBreak) Then
                    LineBreakLastNull += 1
                    MasterArr(LineBreakLastNull) &= "  "
                    Exit For
                End If
                MasterArr(LineBreakLastNull) &= LineBreak(x) & "  "
                x += 1
                If x > UBound(LineBreak) Then
                    LineBreakLastNull += 1
                    MasterArr(LineBreakLastNull) &= "  "
                    Exit For
                End If
                MasterArr(LineBreakLastNull) &= LineBreak(x) & "  "
                x += 1
                If x > UBound(LineBreak) Then
                    LineBreakLastNull += 1
                    MasterArr(LineBreakLastNull) &= "  "
                    Exit For
                End If
                MasterArr(LineBreakLastNull) &= LineBreak(x) & "  "
                LineBreakLastNull += 1
                MasterArr(LineBreakLastNull) &= "  "
                LineBreakLastNull += 1
            Next
            'Finished
        End If

        ' Only the last line of the receipt shows the URL.
        If URL Is Nothing Then URL = Fallback_URL_Ralnotro

        ' Each barcode is paired with the time slot at the same position, so DrawTimeSlot must
        ' have at least as many comma-separated entries as Barcode.
        Dim barcodes As String() = Barcode.Split(","), drawTimeSlots As String() = DrawTimeSlot.Split(",")
        If barcodes.Length > 1 Then
            'Consolidate barcodes
            ReDim PrintArr(1)
            PrintArr(0) = "Ralnotro : " & UserName
            ' For n barcodes the array grows to indices 0 to n: the header, then one "slot :
            ' barcode" line each.
            ReDim Preserve PrintArr(UBound(PrintArr) + UBound(barcodes))
            For i As Integer = 0 To UBound(barcodes)
                PrintArr(i + 1) = drawTimeSlots(i) & " : " & barcodes(i)
            Next

            ReDim Preserve PrintArr(UBound(PrintArr) + 3)
            PrintArr(UBound(PrintArr) - 2) = Digit
            PrintArr(UBound(PrintArr) - 1) = DrawDate & " Draw " & drawTimeSlots(0)
            PrintArr(UBound(PrintArr)) = "--------------------------------------------------"
            ' The array grows by MasterArr.Length - 1, so the loop below copies every MasterArr
            ' slot but the last spacer. For n=2 and 4 slots, slots 0 to 2 land at indices 6 to 8.
            ReDim Preserve PrintArr(PrintArr.Length + MasterArr.Length - 2) 'Combine into one array
            For i As Integer = 0 To UBound(MasterArr) - 1
                PrintArr(UBound(PrintArr) - MasterArr.Length + (i + 2)) = MasterArr(i)
            Next
            ' This adds four slots, for the closing dashes, the totals, the time stamp and the
            ' URL. For n=2 and 4 MasterArr slots they are indices 9 to 12.
            ReDim Preserve PrintArr(PrintArr.Length + 3)
            PrintArr(UBound(PrintArr) - 3) = "--------------------------------------------------"
            PrintArr(UBound(PrintArr) - 2) = "Qty : " & Qty.ToString & " Total : " & TotalAmt.ToString
            PrintArr(UBound(PrintArr) - 1) = drawTimeStamp
            PrintArr(UBound(PrintArr)) = URL
        Else
            'Normal single barcode receipt
            PrintArr(0) = "Ralnotro : " & UserName
            PrintArr(1) = "Barcode : " & Barcode
            PrintArr(2) = Digit
            PrintArr(3) = DrawDate & " Draw " & DrawTimeSlot
            PrintArr(4) = "--------------------------------------------------"
            ' PrintArr grows from 5 lines to 5 + MasterArr.Length, and the loop copies every
            ' MasterArr slot starting at index 5.
            ReDim Preserve PrintArr(UBound(PrintArr) + UBound(MasterArr) + 1) 'Add the size of second array to first array
            For LoopArr2 = 5 To UBound(PrintArr)
                PrintArr(LoopArr2) = masterdigits & MasterArr(LoopArr2 - 5)
            Next
            ReDim Preserve PrintArr(UBound(PrintArr) + 3)
            ' The array grew by three, so UBound - 3 is the slot that held MasterArr's last
            ' spacer. The dashes replace it, which gives the same layout as the multi-barcode
            ' branch.
            PrintArr(UBound(PrintArr) - 3) = masterdigits & "--------------------------------------------------"
            PrintArr(UBound(PrintArr) - 2) = masterdigits & "Qty : " & Qty.ToString & " Total : " & TotalAmt.ToString
            ' A stamp with no colon is read as Unix seconds and shown in 12-hour form. The
            ' multi-barcode branch prints the stamp as given.
            If Not drawTimeStamp.Contains(":") Then
                drawTimeStamp = Format(GetDateTimeFromUnix(drawTimeStamp), "hh:mm:ss")
            End If
            PrintArr(UBound(PrintArr) - 1) = masterdigits & drawTimeStamp
            PrintArr(UBound(PrintArr)) = masterdigits & URL
        End If

        FrmPrint.Intializaton(PrintArr, 8, FontStyle.Bold)
        FrmPrint.BtnPrint_Click(Nothing, Nothing)


        Return PrintArr

    End Function

    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke. SetResultValue True means fresh results are in
    ''' Prp_ResultLists and should be drawn.
    ''' </summary>
    Private Sub WriteNextDrawLeftTime(ByVal TimeLeft As String, ByVal SetResultValue As Boolean)
        Try
            LbTimeLeft.Text = TimeLeft

            ' Locking only happens in the final minute: inputs and printing are off while fewer
            ' than lock_time_Ralnotro seconds remain, so a value of 60 or more locks the whole
            ' last minute and no more.
            If Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second < lock_time_Ralnotro Then
                BtnPrint.Enabled = False
                EnableDisableTextBoxes(False)
            Else
                BtnPrint.Enabled = True
                If TextBoxesEnabled = False Then EnableDisableTextBoxes(True)
            End If

            If SetResultValue Then
                GetWinAmount()
                SetResultValues(Prp_ResultLists)
                Prp_CollectedAdvanceDrawTime = False

                ' When the result thread clears Prp_ShowResultAnimation for the first load, the
                ' animation is skipped once and the flag is set back for later draws.
                If Prp_ShowResultAnimation And Me.Visible Then
                    ShowResultAnimation()
                Else
                    Prp_ShowResultAnimation = True
                End If
            End If
            ' While Prp_CollectedAdvanceDrawTime is False, the advance draw times are fetched and
            ' every per-number total is zeroed. That starts a new count against
            ' max_digits_Ralnotro for the next draw.
            If Prp_CollectedAdvanceDrawTime = False Then
                CollectAdvanceDrawTime()

                For ZeroMaxArr As Integer = 0 To max_digits_draw_nb.Length - 1
                    max_digits_draw_nb(ZeroMaxArr) = 0
                Next
            End If
        Catch ex As Exception
            ' A failure here is only written to the debug output, and the countdown keeps running.
            If DEBUG_MODE Then Debug.Print("Failed to process WNDLT " & ex.Message)
        End Try
    End Sub

    Private Sub WriteCurrentTime(ByVal CurrentTime As String)
        LbTime.Text = CurrentTime
    End Sub

    ''' <summary>
    ''' Ticks the countdown once a second on its own thread and posts each value to the label.
    ''' Prp_NextDrawLeftTime is a DateTime whose time of day is the time left.
    ''' </summary>
    Private Sub ProcessNextDrawLeftTime() 'Compare the time and do animation
        Dim Api As New ClsAPI_Ralnotro
        Try
            Do Until Prp_StopNextDrawLeftTime
                BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), False)
                ' At 00:00:00 the countdown reloads from the gap between NextDrawTime_Ralnotro and
                ' the clock thread's Prp_CurrentTime. For a draw 300 s ahead it becomes 00:05:00,
                ' then the decrement below shows 00:04:59.
                If Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second = 0 Then
                    If NextDrawTime_Ralnotro <> 0 Then
                        Prp_NextDrawTime = GetDateTimeFromUnix(NextDrawTime_Ralnotro)
                        Dim TotalSeconds As Long = (Prp_NextDrawTime - Prp_CurrentTime).TotalSeconds
                        ' Until the result thread moves NextDrawTime_Ralnotro past the current
                        ' time, the loop goes round again at once, with no decrement and no sleep.
                        If TotalSeconds < 1 Then Continue Do
                        Prp_NextDrawLeftTime = Prp_NextDrawLeftTime.AddSeconds(TotalSeconds)
                        BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), False)
                    Else
                        Continue Do
                    End If
                End If
                Prp_NextDrawLeftTime = Prp_NextDrawLeftTime.AddSeconds(-1)
                Sleep(1000)
            Loop
        Catch ex As Exception
            MsgBox("Failed to process next draw time, " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ProcessCurrentTime() 'Write the time
        Try
            Do Until Prp_StopCurrentTime
                BeginInvoke(New WriteCurrentTimeDelegate(AddressOf WriteCurrentTime), Format(Now, "hh:mm:ss tt"))
                Sleep(1000)
                ' Prp_CurrentTime is updated after each sleep, and ProcessNextDrawLeftTime uses it
                ' to measure the time left to the next draw.
                Prp_CurrentTime = Now
            Loop
        Catch ex As Exception
            MsgBox("Failed to process current time. " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Runs until Prp_StopNextDrawLeftTime is set. On the first pass it loads results with no
    ''' animation. After that it moves the draw time at zero and fetches again when the server's
    ''' result count differs from the local one.
    ''' </summary>
    Private Sub ProcessGetResultList()

        Try
            While Prp_StopNextDrawLeftTime = False
                If Not Prp_FirstTime Then
                    Prp_ShowResultAnimation = False
                    GetResultList(False)
                    Prp_FirstTime = True
                    Sleep(0)
                Else
                    ' This test passes on every 700 ms pass while the countdown reads zero, and
                    ' the countdown thread then picks up the new draw time.
                    If Prp_FirstTime And Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second = 0 Then
                        '---------------UPDATE Ralnotro----------------------'
                        Dim sec As ULong = (DateTime.UtcNow - (New DateTime(1970, 1, 1, 0, 0, 0))).TotalSeconds 'Current DateTime
                        ' Moves the draw time forward to the first 300-second boundary at or after
                        ' now. With the draw at 1000 and now at 1250, ceil(250/300) = 1 gives
                        ' 1300. If now equals the draw time exactly, it stays the same.
                        NextDrawTime_Ralnotro += Math.Ceiling((sec - NextDrawTime_Ralnotro) / 300) * 300
                        Prp_NextDrawTime = GetDateTimeFromUnix(NextDrawTime_Ralnotro) 'Update next draw time from unix time
                        Prp_CollectedAdvanceDrawTime = False
                        BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), False)
                        '---------------UPDATE Ralnotro----------------------'

                    End If
                End If


                ' A count of zero on either side is read as not yet known and does not trigger a
                ' fetch.
                If Not ResultsCount_Ralnotro = 0 And Not ServerResultsCount_Ralnotro = 0 And Not ServerResultsCount_Ralnotro = ResultsCount_Ralnotro Then
                    Prp_ShowResultAnimation = True
                    If GetResultList() = False Then
                        ' A failed fetch skips the 700 ms sleep, so the fetch is retried at once.
                        Continue While
                    End If
                End If

                Sleep(700)
            End While
        Catch ex As Exception
            ' An exception leaves the While, so this thread stops polling for results after the
            ' pause.
            Debug.Print("Failed to get results, " & ex.Message)
            Sleep(1000)
        End Try
    End Sub

    ''' <summary>
    ''' Polls the game options every 10 s. The call's result is not used, and the block flag it may
    ''' set raises a modal box that holds this thread until it is dismissed.
    ''' </summary>
    Private Sub ProcessGetGameOptions()
        Dim Api As New ClsAPI_Ralnotro
        Try
            Do Until DoUntilProcessGetGameOptions
                Dim Result As Boolean = Api.GetGameOptions
                If blockResults_Ralnotro Then MsgBox("Result server is down", MsgBoxStyle.Exclamation)
                Sleep(10000)
            Loop
        Catch ex As Exception
            MsgBox("Failed to get results, " & ex.Message & Erl(), MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' The stop flag is cleared before the thread starts. ProcessGetResultList also loops on this
    ''' flag, so this reset lets that loop run too.
    ''' </summary>
    Private Sub StartProcessNextDrawLeftTime()
        Prp_StopNextDrawLeftTime = False
        Dim NTSThread As New Threading.Thread(AddressOf ProcessNextDrawLeftTime)
        NTSThread.Start()
    End Sub

    Private Sub StartProcessCurrentTime()
        Prp_StopCurrentTime = False
        Dim CTSThread As New Threading.Thread(AddressOf ProcessCurrentTime)
        CTSThread.Start()
    End Sub

    ''' <summary>
    ''' Unlike the two timer starters, this starter and the next reset no flag before starting their
    ''' thread.
    ''' </summary>
    Private Sub StartProcessGetResultList()
        Dim GRLThread As New Threading.Thread(AddressOf ProcessGetResultList)
        GRLThread.Start()
    End Sub

    Private Sub StartProcessGetGameOptions()
        Dim GOThread As New Threading.Thread(AddressOf ProcessGetGameOptions)
        GOThread.Start()
    End Sub

    Private Function GetResultList(Optional ByVal setNextDrawOnly As Boolean = False) As Boolean
        ' True only redraws the results already in Prp_ResultLists. False asks the API first and
        ' returns False on failure, so the caller can retry.
        If setNextDrawOnly = True Then
            BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), True)
            Return True
        Else
            Dim Api As New ClsAPI_Ralnotro
            If Api.ResultList(Prp_ResultLists) Then
                BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), True)
                Return True
            Else
                Return False
            End If
        End If
    End Function

    ''' <summary>
    ''' Entry i goes to the labels numbered PnlLoop + 1, so the labels always count from 1 whatever
    ''' Start is. Only direct children of PnlResultPanel are searched.
    ''' </summary>
    Private Sub SetResultValues(ByVal ResultLists() As ClsAPI.StructResultList, Optional ByVal Start As Integer = 0)
        Dim PnlLoop As Integer = 0
        Dim i As Integer = Start
        Try
            If ResultLists Is Nothing Then Exit Sub
            Dim ResultPanel As Control = Nothing
            While i <= UBound(ResultLists)
                Dim TextResults As String = "TbResult" & (PnlLoop + 1).ToString, Timeslots As String = "LbResultTime" & (PnlLoop + 1).ToString
                Dim LabelsResult() As Control = PnlResultPanel.Controls.Find(TextResults, False)
                Dim LabelsTimeslots() As Control = PnlResultPanel.Controls.Find(Timeslots, False)
                If LabelsResult IsNot Nothing Then
                    If UBound(LabelsResult) > -1 Then
                        Dim LbResult As Label = LabelsResult(0)
                        ' A set number shows as "NR" plus two digits, so 7 shows as "NR07".
                        ' LastResult_Ralnotro ends as the last set number in list order.
                        If ResultLists(i).datanumber > -1 Then
                            If Not ResultLists(i).datanumber = Nothing Then
                                LbResult.Text = "NR" & Format(Convert.ToInt32(ResultLists(i).datanumber), "00")
                                LastResult_Ralnotro = ResultLists(i).datanumber
                            Else
                                LbResult.Text = ""
                                ' The time label of the first entry with no number is kept as the
                                ' scroll target. If every entry has a number the target stays
                                ' Nothing.
                                If ResultPanel Is Nothing Then
                                    ResultPanel = LabelsTimeslots(0)
                                End If
                            End If
                        End If
                    End If
                End If

                If LabelsTimeslots IsNot Nothing Then
                    If UBound(LabelsTimeslots) > -1 Then
                        Dim LbTimeslots As Label = LabelsTimeslots(0)
                        If Not ResultLists(i).timeslot = "" Then
                            LbTimeslots.Text = ResultLists(i).timeslot
                            LbTimeslots.Visible = True
                        End If
                    End If
                End If

                Dim LabelsBonus() As Control = PnlResultPanel.Controls.Find("LbBonus" & (PnlLoop + 1).ToString, False)
                If Not LabelsBonus Is Nothing AndAlso LabelsBonus.Length > 0 Then
                    Dim LbBonus As Label = LabelsBonus(0)
                    ' datax takes priority over double_result, and each shows in its own colours.
                    ' If both are empty the bonus label is hidden.
                    If Not ResultLists(i).datax = "" Then 'Datax is Bonus now
                        LbBonus.Text = ResultLists(i).datax
                        LbBonus.BackColor = Drawing.Color.Orange
                        LbBonus.ForeColor = Drawing.Color.Black
                        LbBonus.Visible = True
                    ElseIf Not ResultLists(i).double_result = "" Then 'Double Result
                        LbBonus.Text = ResultLists(i).double_result
                        LbBonus.BackColor = Drawing.Color.Gold
                        LbBonus.ForeColor = Drawing.Color.DarkRed
                        LbBonus.Visible = True
                    Else
                        LbBonus.Visible = False
                    End If
                End If
                PnlLoop += 1
                i += 1
            End While
            ' Mono takes the control's place in PnlResultPanel for its place in the view, which holds
            ' only with the view at the top. A hidden screen scrolls once it is shown again.
            If Not Visible Then Exit Sub
            PnlResultPanelContainer.AutoScrollPosition = New Point(0, 0)
            PnlResultPanelContainer.ScrollControlIntoView(ResultPanel)
        Catch ex As Exception
            MsgBox("Failed to process Results " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Together with the early exit in SetResultValues, this redraws the results and does the
    ''' scroll when the screen is shown again.
    ''' </summary>
    Private Sub FrmGame_Ralnotro_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then SetResultValues(Prp_ResultLists)
    End Sub
#Region "Digits and Values"

    ''' <summary>
    ''' Reads Tb00 to Tb99 anywhere on the form and builds "NRxx-qty;" for each box with a positive
    ''' value. TotalQty and InputsFilled are ByRef and add onto what the caller passes in.
    ''' CalledFromBuy also adds each raw entry to max_digits_draw_nb.
    ''' </summary>
    Private Function GetDigitsAndValues(Optional ByRef TotalQty As Integer = 0, Optional ByVal QtyMultiply As Integer = 1, Optional ByRef InputsFilled As Integer = 0, Optional ByVal CalledFromBuy As Boolean = False) As String
        Dim strValues As String = ""
        Dim TextBoxes() As Control

        For num = 0 To 99
            TextBoxes = Me.Controls.Find("Tb" & Format(num, "00"), True)

            If TextBoxes.Length > 0 Then
                Dim TextBox As TextBox = TextBoxes(0)

                If Val(TextBox.Text) > 0 Then
                    ' With Tb07 = "3" and QtyMultiply 2, this appends "NR07-6;" and adds 6 to
                    ' TotalQty. Val reads the leading number of the text, so an empty box reads as
                    ' 0 and is skipped.
                    strValues &= "NR" & Format(num, "00") & "-" & (Val(TextBox.Text) * QtyMultiply).ToString & ";"
                    TotalQty += Val(TextBox.Text) * QtyMultiply
                    InputsFilled += 1
                    If CalledFromBuy Then
                        ' The cap is checked on the raw entry, not the multiplied quantity.
                        ' Returning "Max over" stops at this number and takes back the totals
                        ' added for earlier numbers in this call; TotalQty and InputsFilled stay
                        ' added.
                        If max_digits_draw_nb(num) + Val(TextBox.Text) > max_digits_Ralnotro Then
                            For prevNum As Integer = 0 To num - 1
                                Dim prev() As Control = Me.Controls.Find("Tb" & Format(prevNum, "00"), True)
                                If prev.Length > 0 AndAlso Val(CType(prev(0), TextBox).Text) > 0 Then
                                    max_digits_draw_nb(prevNum) -= Val(CType(prev(0), TextBox).Text)
                                End If
                            Next
                            Return "Max over"
                        Else
                            max_digits_draw_nb(num) += Val(TextBox.Text)
                        End If
                    End If
                End If
            End If
        Next

        Return strValues
    End Function

    ''' <summary>
    ''' Builds a JSON array of the filled boxes, using # as a quote mark that becomes a real quote
    ''' at the end. The title comes from the box's Tag and the value is the raw text, not
    ''' multiplied. With Tag 5 and text "2" the item is {"title":"05","value":"2"}.
    ''' </summary>
    Private Function GetDigitsAndValuesForAPI() As String
        Dim strValues As String = "", TextBoxes() As Control
        '[{#title#:#00#,#value#:#1#},{#title#:#01#,#value#:#1#}]

        For num = 0 To 99
            TextBoxes = Me.Controls.Find("Tb" & Format(num, "00"), True)

            If TextBoxes.Length > 0 Then
                Dim TextBox As TextBox = TextBoxes(0)

                If Val(TextBox.Text) > 0 Then
                    strValues &= "{#title#:#" & CInt(TextBox.Tag).ToString("D2") & "#,#value#:#" & TextBox.Text & "#},"
                End If
            End If
        Next

        If strValues.Length > 0 Then
            ' Removes the trailing comma before wrapping in brackets. An empty string means no box
            ' was filled.
            Return "[" & strValues.Remove(strValues.Length - 1, 1).Replace("#", Chr(34)) & "]"
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Zeroes the 10×10 digit matrix and empties every input on the screen and the ticket label.
    ''' The TbAllB and TbAllC boxes are searched among the form's direct controls only.
    ''' </summary>
    Private Sub ClearDigitsValues()
        For Tensdigit As Integer = 0 To 9
            For Unitdigit As Integer = 0 To 9
                Prp_DigitMatrix(Tensdigit, Unitdigit) = 0
            Next
        Next

        Dim TextBoxes() As Control

        For num = 0 To 99
            TextBoxes = Me.Controls.Find("Tb" & Format(num, "00"), True)

            If TextBoxes.Length > 0 Then
                Dim TextBox As TextBox = TextBoxes(0)
                TextBox.Text = ""
            End If
        Next

        Tb0009.Text = ""
        Tb1019.Text = ""
        Tb2029.Text = ""
        Tb3039.Text = ""
        Tb4049.Text = ""
        Tb5059.Text = ""
        Tb6069.Text = ""
        Tb7079.Text = ""
        Tb8089.Text = ""
        Tb9099.Text = ""

        For PanelAmountLoop = 0 To 9
            Dim PanelAmountTextBox() As Control = Me.Controls.Find("TbAllB" & PanelAmountLoop.ToString, False)
            If PanelAmountTextBox.Length > 0 Then
                Dim TbAmount As TextBox = PanelAmountTextBox(0)
                TbAmount.Text = ""
            End If
        Next

        For decimalLoop = 0 To 9
            Dim Tbdecimal() As Control = Me.Controls.Find("TbAllC" & decimalLoop.ToString, False)
            If Tbdecimal.Length > 0 Then
                Dim TbAmount As TextBox = Tbdecimal(0)
                TbAmount.Text = ""
            End If
        Next

        LbTicket.Text = ""

    End Sub
    ''' <summary>
    ''' The running total goes into GetDigitsAndValues' first parameter, TotalQty, so the label
    ''' shows the sum of quantities, not the number of filled boxes.
    ''' </summary>
    Private Sub CalTotalTickets()
        Dim iInputs As Integer = 0
        GetDigitsAndValues(iInputs)
        LbTicket.Text = iInputs.ToString

    End Sub

#End Region

End Class
