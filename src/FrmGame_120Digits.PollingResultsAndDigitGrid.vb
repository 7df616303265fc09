' Runs the game form's background loops and its number-entry grid. Each Start method launches one
' foreground thread. These threads count the next draw down, tick the clock, poll results and poll
' game options once a second, and they hand UI writes to the form thread through BeginInvoke. The
' countdown and result threads share Prp_StopNextDrawLeftTime, Prp_NextDrawLeftTime and
' Prp_CurrentTime, and the result thread acts when the countdown sits at 00:00:00. SetResultValues
' copies fetched results into named slot controls. The red and black panels hold boxes named from
' their Tag and an index 00 to 59, and the totals label is rebuilt by summing both panels.
#Region "Imports"

Imports Newtonsoft.Json.Linq

#End Region

Partial Public Class FrmGame_120Digits
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the thread from StartProcessNextDrawLeftTime. The time of day of
    ''' Prp_NextDrawLeftTime serves as the countdown and drops one second per pass. At 00:00:00 it
    ''' is reloaded as the draw time minus Prp_CurrentTime. Example: a draw at 10:06:00 with the
    ''' current time at 10:02:30 gives 210 seconds, which becomes 00:03:30.
    ''' </summary>
    Private Sub ProcessNextDrawLeftTime()

        ' With the animation flag off, the loop never starts and this thread writes no countdown.
        If ShowDrawAnimation_120Digit = False Then Exit Sub

        Dim ObjAPI As New ClsAPI_120Digit

        Try

            While Prp_StopNextDrawLeftTime = False

                ' BeginInvoke queues the repaint on the UI thread without waiting; the text is
                ' formatted here. The form's Closed handler sets the stop flag, which ends the loop.
                ' "HH" gives a 24-hour count, unlike the clock's "hh:mm:ss tt".
                Me.BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), False)

                ' Each pass takes at least one second, so the countdown advances by passes rather
                ' than by reading the clock.
                Threading.Thread.Sleep(1000)
                ' A screen closed during the sleep is not written to again.
                If Prp_StopNextDrawLeftTime Then Exit While

                ' The draw time is only re-derived when the countdown has reached exactly zero.
                If Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second = 0 Then

                    If NextDrawTime_120Digit <> 0 Then

                        Prp_NextDrawTime = GetDateTimeFromUnix(NextDrawTime_120Digit)

                        ' TotalSeconds is a Double, and assigning it to a Long rounds it to whole
                        ' seconds.
                        Dim Differences As Long = (Prp_NextDrawTime - Prp_CurrentTime).TotalSeconds

                        ' The second subtraction reads Prp_CurrentTime again, which
                        ' ProcessCurrentTime updates each second, so it can differ from the first
                        ' read.
                        If Differences = NextDrawTime_120Digit Then

                            Debug.Print(Differences)

                            Differences = (Prp_NextDrawTime - Prp_CurrentTime).TotalSeconds

                        End If

                        ' When the draw time is now or already past, Continue While skips the
                        ' decrement, so the countdown stays at zero and the reload is tried again
                        ' after the next one-second sleep.
                        If Differences < 1 Then Continue While

                        ' Adding to a zero countdown gives the remaining time. A difference of a
                        ' day or more wraps, because only the time of day is formatted.
                        Prp_NextDrawLeftTime = Prp_NextDrawLeftTime.AddSeconds(Differences)

                        ' Written at once so the reloaded value shows without waiting for the next
                        ' pass.
                        Me.BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), False)

                    Else

                        ' A zero NextDrawTime_120Digit means no draw time is known yet, so the
                        ' countdown is held at zero.
                        Continue While

                    End If

                End If

                ' Execution also falls through here after a reload. In the 210-second example, the
                ' count becomes 00:03:29, and the next pass writes that value right away.
                Prp_NextDrawLeftTime = Prp_NextDrawLeftTime.AddSeconds(-1)

            End While


        Catch ex As Exception

            ' Any exception ends this thread; nothing here restarts it.
            MsgBox("Failed to process next draw time, " & ex.Message, MsgBoxStyle.Critical)

        End Try

    End Sub

    ''' <summary>
    ''' Writes the clock in 12-hour form each second. Prp_CurrentTime is stored after the sleep, and
    ''' the countdown loop subtracts it from the draw time.
    ''' </summary>
    Private Sub ProcessCurrentTime()

        Try

            While Prp_StopCurrentTime = False

                Me.BeginInvoke(New WriteCurrentTimeDelegate(AddressOf WriteCurrentTime), Format(Now(), "hh:mm:ss tt"))
                Threading.Thread.Sleep(1000)
                Prp_CurrentTime = Now()

            End While

        Catch ex As Exception

            MsgBox("Failed to process current time. " & ex.Message, MsgBoxStyle.Critical)

        End Try

    End Sub

    ''' <summary>
    ''' Its loop ends on the same stop flag as the countdown, so both stop together. The first pass
    ''' fetches results without animation. After that, ManualSetting_120Digit chooses between two
    ''' modes. In one, a new fetch follows a count mismatch or a zero countdown. In the other, the
    ''' draw time is moved forward locally and the countdown is refreshed.
    ''' </summary>
    Private Sub ProcessGetResultList()

        Dim ObjAPI As New ClsAPI_120Digit

        Try

            While Prp_StopNextDrawLeftTime = False

                If DEBUG_MODE <> False Then

                End If

                ' Prp_FirstTime False means no fetch has been made yet. The fetch result is not
                ' checked, so a failed first fetch still marks the first fetch as done.
                If Prp_FirstTime = False Then

                    Prp_ShowResultAnimation = False

                    GetResultList()

                    Prp_FirstTime = True

                Else

                    If ManualSetting_120Digit = False Then

                        ' Both counts must be non-zero before a mismatch counts as new results. A
                        ' zero count is treated as not yet known.
                        If ResultsCount_120Digit <> 0 And ServerResultsCount_120Digit <> 0 And ResultsCount_120Digit <> ServerResultsCount_120Digit Then

                            If Prp_FirstTime = True And Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second > 0 Then

                                Prp_ShowResultAnimation = True

                            Else

                                Prp_ShowResultAnimation = False

                            End If

                            Prp_ShowResultAnimation = True

                            ' Continue While goes back to the loop test and skips the one-second
                            ' sleep, so a failed fetch is retried with no pause.
                            If GetResultList() = False Then

                                Continue While

                            End If

                        End If


                        ' The countdown thread holds zero until a new draw time arrives, so this
                        ' branch can fire on more than one pass. Sleep(3600) is 3.6 seconds.
                        If Prp_FirstTime = True And Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second = 0 Then

                            Threading.Thread.Sleep(3600)

                            Prp_ShowResultAnimation = True

                            If GetResultList() = False Then

                                Continue While

                            End If

                        End If

                    Else

                        ' Moves NextDrawTime_120Digit forward in whole 360-second steps to the
                        ' first step at or after now in Unix seconds. Example: a draw time of 1000
                        ' with now at 1750 gives a difference of 750, and 750/360 rounded up is 3,
                        ' so the new time is 1000 + 1080 = 2080. With now at 1720, the result is
                        ' exactly 1720.
                        If Prp_FirstTime = True And Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second = 0 Then

                            Dim d As ULong

                            d = (DateTime.UtcNow - New Date(1970, 1, 1, 0, 0, 0)).TotalSeconds

                            NextDrawTime_120Digit += Math.Ceiling((d - NextDrawTime_120Digit) / 360) * 360

                            Prp_NextDrawTime = GetDateTimeFromUnix(NextDrawTime_120Digit)

                            Prp_ShowResultAnimation = False
                            ' Only refreshes the countdown label without calling the API. The
                            ' countdown thread picks up the moved draw time when it next reloads
                            ' at zero.
                            GetResultList(True)

                        End If


                        ' Manual mode still fetches, with animation, when the local and server
                        ' counts differ.
                        If ResultsCount_120Digit <> 0 And ServerResultsCount_120Digit <> 0 And ResultsCount_120Digit <> ServerResultsCount_120Digit Then

                            Prp_ShowResultAnimation = True

                            If GetResultList() = False Then

                                Continue While

                            End If

                        End If

                    End If


                End If


                ' Paces the polling at about one pass per second whenever no fetch fails.
                Threading.Thread.Sleep(1000)

            End While

        Catch ex As Exception

            ' An exception ends the polling thread and is only printed to the debug output.
            Debug.Print("Failed to get results, " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Calls GetGameOptions once a second until DoUntilProcessGetGameOptions becomes True.
    ''' </summary>
    Private Sub ProcessGetGameOptions()

        Dim ObjAPI As New ClsAPI_120Digit

        Try


            While DoUntilProcessGetGameOptions = False

                ObjAPI.GetGameOptions()

                Threading.Thread.Sleep(1000)

            End While

        Catch ex As Exception

            MsgBox("Failed to get results, " & ex.Message & Erl(), MsgBoxStyle.Critical)


        End Try

    End Sub

    ''' <summary>
    ''' The flag is cleared before the thread starts, so a countdown stopped earlier can run again.
    ''' New threads are foreground threads, so a running loop keeps the process alive until its stop
    ''' flag is set.
    ''' </summary>
    Private Sub StartProcessNextDrawLeftTime()

        Prp_StopNextDrawLeftTime = False

        Dim Process As New Threading.Thread(AddressOf ProcessNextDrawLeftTime)
        Process.Start()

    End Sub

    Private Sub StartProcessCurrentTime()

        Prp_StopCurrentTime = False

        Dim Process As New Threading.Thread(AddressOf ProcessCurrentTime)
        Process.Start()

    End Sub

    ''' <summary>
    ''' Does not clear Prp_StopNextDrawLeftTime. If the flag is still True, the polling loop exits
    ''' at once, so StartProcessNextDrawLeftTime has to run first.
    ''' </summary>
    Private Sub StartProcessGetResultList()

        Dim Process As New Threading.Thread(AddressOf ProcessGetResultList)
        Process.Start()

    End Sub

    Private Sub StartProcessGetGameOptions()

        Dim Process As New Threading.Thread(AddressOf ProcessGetGameOptions)
        Process.Start()

    End Sub
    ''' <summary>
    ''' With setNextDrawOnly, it only queues a countdown repaint and reports success without calling
    ''' the API. Otherwise ResultList is given Prp_ResultLists, and only on success is the same
    ''' repaint queued, with True as the second argument where the countdown loop passes False. The
    ''' return value lets callers retry.
    ''' </summary>
    Private Function GetResultList(Optional ByVal setNextDrawOnly As Boolean = False) As Boolean

        If setNextDrawOnly Then

            Me.BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), True)

            Return True

        End If

        Dim ObjApp As New ClsAPI_120Digit

        If ObjApp.ResultList(Prp_ResultLists) = True Then

            Me.BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), True)

            Return True

        Else

            Return False

        End If

    End Function


    ''' <summary>
    ''' Entry j goes into slot i+1, starting from entry Start. Example: with Start 2, entry 2 fills
    ''' TbResult1, LbResultTime1 and LbBonus1. A slot whose control is not found directly in
    ''' PnlResultPanel is skipped. The method touches controls, so it has to run on the form thread.
    ''' </summary>
    Private Sub SetResultValues(ByVal ResultLists() As ClsAPI_120Digit.StructResultList, Optional ByVal Start As Integer = 0)

        Dim i As Integer = 0
        Dim j As Integer = Start

        Try

            ' With no list, the method returns and the slots keep their old contents.
            If ResultLists Is Nothing Then Exit Sub

            If UBound(ResultLists) < i Then

            End If

            ' Becomes the time label of the first entry with an empty number, and the panel
            ' scrolls to it at the end.
            Dim LastTextbox As Control = Nothing

            While j <= UBound(ResultLists)

                Dim TbName As String = "TbResult" & (i + 1).ToString
                Dim LbName As String = "LbResultTime" & (i + 1).ToString

                Dim BtnControls() As Control = PnlResultPanel.Controls.Find(TbName, False)
                Dim LbControls() As Control = PnlResultPanel.Controls.Find(LbName, False)

                If Not BtnControls Is Nothing Then

                    If UBound(BtnControls) > -1 Then

                        Dim TbResult As TextBox = BtnControls(0)

                        ' Entries below zero leave the number box untouched, but their time and
                        ' bonus are still written.
                        If ResultLists(j).datanumber > -1 Then

                            If ResultLists(j).datanumber <> Nothing Then

                                ' The number is padded to two digits, so 7 shows as "07".
                                ' LastResult_120Digit ends as the last non-empty number in walk
                                ' order.
                                TbResult.Text = Format(Convert.ToInt32(ResultLists(j).datanumber), "00")
                                LastResult_120Digit = ResultLists(j).datanumber

                            Else

                                TbResult.Text = ""

                                If LastTextbox Is Nothing Then

                                    LastTextbox = LbControls(0)

                                End If

                            End If

                            ' Color.FromName maps a color name to a Color without throwing on an
                            ' unknown name.
                            If ResultLists(j).color <> Nothing Then

                                TbResult.ForeColor = Color.FromName(ResultLists(j).color)

                            Else

                                ' This name is the same as TbName, so the lookup finds TbResult
                                ' itself. With no color given, the box toggles: black becomes red,
                                ' and any other color becomes black.
                                Dim TbName2 As Object = "TbResult" & (i + 1).ToString
                                Dim ControlArray() As Control = PnlResultPanel.Controls.Find(TbName2, False)

                                If Not ControlArray Is Nothing Then

                                    If UBound(ControlArray) > -1 Then

                                        Dim TbResult2 As TextBox = ControlArray(0)

                                        If TbResult2.ForeColor = Color.Black Then
                                            TbResult.ForeColor = Color.Red
                                        Else
                                            TbResult.ForeColor = Color.Black
                                        End If

                                    End If

                                End If

                            End If

                        End If

                    End If

                End If

                If Not LbControls Is Nothing Then

                    If UBound(LbControls) > -1 Then

                        Dim LbResult As Label = LbControls(0)

                        ' An empty timeslot leaves the label's previous text and visibility as
                        ' they were.
                        If ResultLists(j).timeslot <> "" Then

                            LbResult.Text = ResultLists(j).timeslot

                            LbResult.Visible = True

                        End If

                    End If

                End If

                LbName = "LbBonus" & (i + 1).ToString

                BtnControls = PnlResultPanel.Controls.Find(LbName, False)

                If Not BtnControls Is Nothing Then

                    If UBound(BtnControls) > -1 Then

                        Dim LbBonus As Label = BtnControls(0)

                        ' The empty-string test comes first, and AndAlso short-circuits, so "" is
                        ' never compared with 0. A zero or empty bonus hides the label and sets
                        ' its text to "0".
                        If ResultLists(j).datax <> "" AndAlso ResultLists(j).datax <> 0 Then

                            LbBonus.Text = ResultLists(j).datax

                            LbBonus.Visible = True

                        Else

                            LbBonus.Text = 0

                            LbBonus.Visible = False

                        End If

                    End If

                End If

                ' i and j advance together, so slot i+1 always pairs with entry Start+i.
                i += 1
                j += 1

            End While

            ' Mono takes the control's place in PnlResultPanel for its place in the view, which holds
            ' only with the view at the top. A hidden screen scrolls once it is shown again.
            If Not Visible Then Exit Sub
            PnlResultPanelContainer.AutoScrollPosition = New Point(0, 0)
            PnlResultPanelContainer.ScrollControlIntoView(LastTextbox)

        Catch ex As Exception

            ' Slots written before the failure keep their new values.
            MsgBox("Failed to process Results " & ex.Message, MsgBoxStyle.Critical)

        End Try

    End Sub

    ''' <summary>
    ''' Refills the slots each time the form is shown, because SetResultValues skips the scroll
    ''' while the form is hidden.
    ''' </summary>
    Private Sub FrmGame_120Digits_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then SetResultValues(Prp_ResultLists)
    End Sub

    ''' <summary>
    ''' Scans boxes Tb{Tag}00 to Tb{Tag}59. For each positive value it appends the first letter of
    ''' the Tag, the one-based two-digit number, a dash and the quantity times the multiplier, then
    ''' a semicolon. Example: Tag "Red" with TbRed04 holding "3" and a multiplier of 2 gives
    ''' "R05-6;" and adds 6. TotalQty is ByRef and never reset, so a caller can sum across panels.
    ''' </summary>
    Private Function GetDigitsAndValues(Optional ByRef TotalQty As Integer = 0, Optional ByVal QtyMultiply As Integer = 1, Optional ByVal NumberPanel As Panel = Nothing) As String

        Dim Digits As String = ""
        Dim Controls() As Control

        For i As Integer = 0 To 59

            Controls = NumberPanel.Controls.Find("Tb" + NumberPanel.Tag + Format(i, "00"), False)

            If Controls.Length > 0 Then

                Dim Tb As TextBox = Controls(0)

                If Val(Tb.Text) > 0 Then

                    Digits += NumberPanel.Tag.Substring(0, 1) + Format(i + 1, "00") + "-" + (Val(Tb.Text) * QtyMultiply).ToString + ";"
                    TotalQty += Val(Tb.Text) * QtyMultiply

                End If

            End If

        Next

        Return Digits

    End Function

    ''' <summary>
    ''' Builds one item per positive box, using # in place of quotes. The title is the one-based
    ''' index plus 60 times CardPanelIndex. Example: card index 1 with box 04 holding "2" gives
    ''' {#title#:#65#,#value#:#2#,#card#:#red#},. The value is the raw box text, and every item,
    ''' including the last, ends with a comma.
    ''' </summary>
    Private Function GetDigitsAndValuesForAPI(ByVal CardPanelIndex As Integer, ByVal CardPanel As Panel) As String

        Dim Digits As String = ""
        Dim Controls() As Control

        For i As Integer = 0 To 59

            Controls = CardPanel.Controls.Find("Tb" + CardPanel.Tag + Format(i, "00"), False)

            If Controls.Length > 0 Then

                Dim Tb As TextBox = Controls(0)

                If Val(Tb.Text) > 0 Then Digits += "{#title#:#" + Format(i + 1 + CardPanelIndex * 60, "00") + "#,#value#:#" + Tb.Text + "#,#card#:#" + CardPanel.Tag.ToLower() + "#},"

            End If

        Next

        If Digits.Length > 0 Then

            Return Digits

        Else

            Return ""

        End If

    End Function

    ''' <summary>
    ''' Zeroes both 10 by 6 matrices, then clears each panel's range boxes and its 60 number boxes,
    ''' and finally the ticket total.
    ''' </summary>
    Private Sub ClearDigitsValues()

        Dim Panels() As Panel = {PnlRed, PnlBlack}

        ' Each value joins a range's start and end. Formatted as "D4", 5 becomes "0005" and 611
        ' becomes "0611", which matches names such as TbRed0611. These are looked up directly on
        ' the form, not inside the panel.
        Dim indexes() As Integer = {5, 611, 1217, 1823, 2429, 3035, 3641, 4247, 4853, 5459}

        Dim Digit As TextBox
        Dim Controls() As Control

        For i As Integer = 0 To 9

            For j As Integer = 0 To 5

                Prp_Red_DigitMatrix(i, j) = 0
                Prp_Black_DigitMatrix(i, j) = 0

            Next

        Next

        For i As Integer = 0 To UBound(Panels)

            'Clear All Digit Values
            For Each index As Object In indexes

                Controls = Me.Controls.Find("Tb" + Panels(i).Tag + (CType(index.ToString, Integer)).ToString("D4"), False)

                If Controls.Length > 0 Then

                    Digit = Controls(0)

                    Digit.Text = ""

                End If

            Next

            'Clear All Number Values
            For j As Integer = 0 To 59

                Controls = Panels(i).Controls.Find("Tb" + Panels(i).Tag + Format(j, "00"), False)

                If Controls.Length > 0 Then

                    Dim Tb As TextBox = Controls(0)

                    Tb.Text = ""

                End If

            Next

        Next

        LbTicket.Text = ""

    End Sub

    ''' <summary>
    ''' Both panels add into the same ByRef total, and the digit strings are discarded.
    ''' </summary>
    Private Sub CalTotalTickets()

        Dim TotalQty As Integer = 0

        GetDigitsAndValues(TotalQty, 1, PnlRed)
        GetDigitsAndValues(TotalQty, 1, PnlBlack)

        LbTicket.Text = TotalQty.ToString

    End Sub

    Private Sub CalDigitValue(ByVal Tb As TextBox)

        ' The box's Tag holds its index from 0 to 59, which maps to row Tag\6 and column Tag mod
        ' 6. Example: Tag 17 gives X = (17 - 5)/6 = 2 and Y = 5. Subtracting the remainder first
        ' makes the division exact.
        Dim X As Integer = (Tb.Tag - Tb.Tag Mod 6) / 6       'in digit_matrix
        Dim Y As Integer = Tb.Tag Mod 6                       'in digit_matrix

        ' The parent panel's Tag chooses which matrix gets the value.
        If Tb.Parent.Tag = "Red" Then
            Prp_Red_DigitMatrix(X, Y) = CType(Val(Tb.Text), Integer)
        End If

        If Tb.Parent.Tag = "Black" Then
            Prp_Black_DigitMatrix(X, Y) = CType(Val(Tb.Text), Integer)
        End If

        CalTotalTickets()

    End Sub

    ''' <summary>
    ''' Only recomputes the ticket total, and the box argument is not used.
    ''' </summary>
    Private Sub SetVerticalValue(ByVal Tb As TextBox)

        CalTotalTickets()

    End Sub

    ''' <summary>
    ''' Tb.Tag holds "color,from,to", for example "red,6,11". The row comes from the end index, (11
    ''' - 5)/6 = 1, and the column is i mod 6. Each box TbRed06 to TbRed11, searched through all
    ''' child controls, is set to its matrix value plus this box's value. Example: if matrix(1,2) is
    ''' 3 and this box holds "4", TbRed08 becomes "7".
    ''' </summary>
    Private Sub SetHorizontalValue(ByVal Tb As TextBox)

        Dim xColor() As String = Tb.Tag.split(",")

        For i As Integer = xColor(1) To xColor(2)

            Dim Control() As Control = Me.Controls.Find("Tb" + StrConv(xColor(0), VbStrConv.ProperCase) + Format(i, "00"), True)

            If Control.Length > 0 Then

                Dim Y As Integer = (xColor(2) - (xColor(2) Mod 6)) / 6       'in digit_matrix
                Dim X As Integer = i Mod 6                       'in digit_matrix

                Dim Tb1 As TextBox = Control(0)

                ' ProperCase builds the name "Red", but this test needs the Tag to hold lowercase
                ' "red" or "black".
                If xColor(0) = "red" Then
                    Tb1.Text = (Prp_Red_DigitMatrix(Y, X) + Val(Tb.Text)).ToString
                End If

                If xColor(0) = "black" Then
                    Tb1.Text = (Prp_Black_DigitMatrix(Y, X) + Val(Tb.Text)).ToString
                End If

            End If

        Next

        CalTotalTickets()

    End Sub

    ''' <summary>
    ''' Recomputes the total on every key release, then moves focus with the arrow keys. Up and Down
    ''' go to TbE with the Tag minus or plus one. Left and Right take the target's index from the
    ''' tables below using the Tag, so those keys need a Tag from 0 to 9. If no control is found,
    ''' focus stays where it is.
    ''' </summary>
    Private Sub TbE_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        SetVerticalValue(sender)

        If e.KeyCode = Keys.Down Then

            Dim Tb As TextBox = sender

            Dim Index As Integer = Tb.Tag + 1

            ' The index is not padded, so a Tag of 4 leads to "TbE5".
            Dim Control() As Control = Me.Controls.Find("TbE" + CType(Index, String), False)

            If Not Control Is Nothing Then

                If Control.Length > 0 Then

                    Dim _Tb As TextBox = Control(0)

                    _Tb.Select()

                End If

            End If

        End If

        If e.KeyCode = Keys.Up Then

            Dim Tb As TextBox = sender

            Dim Index As Integer = Tb.Tag - 1

            Dim Control() As Control = Me.Controls.Find("TbE" + CType(Index, String), False)

            If Not Control Is Nothing Then

                If Control.Length > 0 Then

                    Dim _Tb As TextBox = Control(0)

                    _Tb.Select()

                End If

            End If

        End If

        Dim indexesh() As Integer = {9, 19, 29, 39, 49, 59, 69, 79, 89, 99}

        If e.KeyCode = Keys.Left Then

            Dim Tb As TextBox = sender

            ' Example: a Tag of 2 picks 29, which is looked up as "Tb29".
            Dim Index As Integer = indexesh(Tb.Tag)

            Dim Control() As Control = Me.Controls.Find("Tb" + Format(Index, "00"), False)

            If Not Control Is Nothing Then

                If Control.Length > 0 Then

                    Dim _Tb As TextBox = Control(0)

                    _Tb.Select()

                End If

            End If

        End If

        Dim indexesh0 As Integer() = {9, 1019, 2029, 3039, 4049, 5059, 6069, 7079, 8089, 9099}
        If e.KeyCode = Keys.Right Then

            Dim Tb As TextBox = sender

            ' Example: a Tag of 1 picks 1019, which is formatted to four digits as "Tb1019".
            Dim Index As Integer = indexesh0(Tb.Tag)

            Dim Control() As Control = Me.Controls.Find("Tb" + Format(Index, "0000"), False)

            If Not Control Is Nothing Then

                If Control.Length > 0 Then

                    Dim _Tb As TextBox = Control(0)

                    _Tb.Select()

                End If

            End If

        End If

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click

        ClearDigitsValues()

    End Sub

    Private Sub Tb_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        TbRed04.TextChanged, TbRed03.TextChanged, TbRed02.TextChanged, TbRed05.TextChanged, TbRed00.TextChanged, TbRed01.TextChanged, _
        TbRed25.TextChanged, TbRed24.TextChanged, TbRed29.TextChanged, TbRed26.TextChanged, TbRed27.TextChanged, TbRed28.TextChanged, _
        TbRed19.TextChanged, TbRed18.TextChanged, TbRed23.TextChanged, TbRed20.TextChanged, TbRed21.TextChanged, TbRed22.TextChanged, _
        TbRed13.TextChanged, TbRed12.TextChanged, TbRed17.TextChanged, TbRed14.TextChanged, TbRed15.TextChanged, TbRed16.TextChanged, _
        TbRed07.TextChanged, TbRed06.TextChanged, TbRed11.TextChanged, TbRed08.TextChanged, TbRed09.TextChanged, TbRed10.TextChanged, _
        TbBlack25.TextChanged, TbBlack24.TextChanged, TbBlack29.TextChanged, TbBlack26.TextChanged, TbBlack27.TextChanged, TbBlack28.TextChanged, _
        TbBlack19.TextChanged, TbBlack18.TextChanged, TbBlack23.TextChanged, TbBlack20.TextChanged, TbBlack21.TextChanged, TbBlack22.TextChanged, _
        TbBlack13.TextChanged, TbBlack12.TextChanged, TbBlack17.TextChanged, TbBlack14.TextChanged, TbBlack15.TextChanged, TbBlack16.TextChanged, _
        TbBlack07.TextChanged, TbBlack06.TextChanged, TbBlack11.TextChanged, TbBlack08.TextChanged, TbBlack09.TextChanged, TbBlack10.TextChanged, _
        TbBlack01.TextChanged, TbBlack00.TextChanged, TbBlack05.TextChanged, TbBlack02.TextChanged, TbBlack03.TextChanged, TbBlack04.TextChanged, _
        TbRed0005.TextChanged, TbBlack0005.TextChanged, TbBlack0611.TextChanged, TbRed0611.TextChanged, TbBlack1217.TextChanged, TbRed1217.TextChanged, _
        TbBlack2429.TextChanged, TbRed2429.TextChanged, TbBlack1823.TextChanged, TbRed1823.TextChanged, TbBlack5459.TextChanged, TbRed5459.TextChanged, _
        TbBlack4853.TextChanged, TbRed4853.TextChanged, TbBlack4247.TextChanged, TbRed4247.TextChanged, TbBlack3641.TextChanged, TbRed3641.TextChanged, _
        TbBlack3035.TextChanged, TbRed3035.TextChanged, _
        TbRed55.TextChanged, TbRed54.TextChanged, TbRed59.TextChanged, TbRed56.TextChanged, TbRed57.TextChanged, TbRed58.TextChanged, _
        TbRed49.TextChanged, TbRed48.TextChanged, TbRed53.TextChanged, TbRed50.TextChanged, TbRed51.TextChanged, TbRed52.TextChanged, _
        TbRed43.TextChanged, TbRed42.TextChanged, TbRed47.TextChanged, TbRed44.TextChanged, TbRed45.TextChanged, TbRed46.TextChanged, _
        TbRed37.TextChanged, TbRed36.TextChanged, TbRed41.TextChanged, TbRed38.TextChanged, TbRed39.TextChanged, TbRed40.TextChanged, _
        TbRed31.TextChanged, TbRed30.TextChanged, TbRed35.TextChanged, TbRed32.TextChanged, TbRed33.TextChanged, TbRed34.TextChanged, _
        TbBlack55.TextChanged, TbBlack54.TextChanged, TbBlack59.TextChanged, TbBlack56.TextChanged, TbBlack57.TextChanged, TbBlack58.TextChanged, _
        TbBlack49.TextChanged, TbBlack48.TextChanged, TbBlack53.TextChanged, TbBlack50.TextChanged, TbBlack51.TextChanged, TbBlack52.TextChanged, _
        TbBlack43.TextChanged, TbBlack42.TextChanged, TbBlack47.TextChanged, TbBlack44.TextChanged, TbBlack45.TextChanged, TbBlack46.TextChanged, _
        TbBlack37.TextChanged, TbBlack36.TextChanged, TbBlack41.TextChanged, TbBlack38.TextChanged, TbBlack39.TextChanged, TbBlack40.TextChanged, _
        TbBlack31.TextChanged, TbBlack30.TextChanged, TbBlack35.TextChanged, TbBlack32.TextChanged, TbBlack33.TextChanged, TbBlack34.TextChanged

        ' Val reads only a leading number, so empty, zero and non-numeric text all fall below 1
        ' and are cleared.
        Dim Tb As TextBox = sender

        If Val(Tb.Text) < 1 Then Tb.Text = ""

    End Sub

    Private Sub Tb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        TbRed04.KeyPress, TbRed03.KeyPress, TbRed02.KeyPress, TbRed05.KeyPress, TbRed00.KeyPress, TbRed01.KeyPress, _
        TbRed25.KeyPress, TbRed24.KeyPress, TbRed29.KeyPress, TbRed26.KeyPress, TbRed27.KeyPress, TbRed28.KeyPress, _
        TbRed19.KeyPress, TbRed18.KeyPress, TbRed23.KeyPress, TbRed20.KeyPress, TbRed21.KeyPress, TbRed22.KeyPress, _
        TbRed13.KeyPress, TbRed12.KeyPress, TbRed17.KeyPress, TbRed14.KeyPress, TbRed15.KeyPress, TbRed16.KeyPress, _
        TbRed07.KeyPress, TbRed06.KeyPress, TbRed11.KeyPress, TbRed08.KeyPress, TbRed09.KeyPress, TbRed10.KeyPress, _
        TbBlack25.KeyPress, TbBlack24.KeyPress, TbBlack29.KeyPress, TbBlack26.KeyPress, TbBlack27.KeyPress, TbBlack28.KeyPress, _
        TbBlack19.KeyPress, TbBlack18.KeyPress, TbBlack23.KeyPress, TbBlack20.KeyPress, TbBlack21.KeyPress, TbBlack22.KeyPress, _
        TbBlack13.KeyPress, TbBlack12.KeyPress, TbBlack17.KeyPress, TbBlack14.KeyPress, TbBlack15.KeyPress, TbBlack16.KeyPress, _
        TbBlack07.KeyPress, TbBlack06.KeyPress, TbBlack11.KeyPress, TbBlack08.KeyPress, TbBlack09.KeyPress, TbBlack10.KeyPress, _
        TbBlack01.KeyPress, TbBlack00.KeyPress, TbBlack05.KeyPress, TbBlack02.KeyPress, TbBlack03.KeyPress, TbBlack04.KeyPress, _
        TbRed55.KeyPress, TbRed54.KeyPress, TbRed59.KeyPress, TbRed56.KeyPress, TbRed57.KeyPress, TbRed58.KeyPress, _
        TbRed49.KeyPress, TbRed48.KeyPress, TbRed53.KeyPress, TbRed50.KeyPress, TbRed51.KeyPress, TbRed52.KeyPress, _
        TbRed43.KeyPress, TbRed42.KeyPress, TbRed47.KeyPress, TbRed44.KeyPress, TbRed45.KeyPress, TbRed46.KeyPress, _
        TbRed37.KeyPress, TbRed36.KeyPress, TbRed41.KeyPress, TbRed38.KeyPress, TbRed39.KeyPress, TbRed40.KeyPress, _
        TbRed31.KeyPress, TbRed30.KeyPress, TbRed35.KeyPress, TbRed32.KeyPress, TbRed33.KeyPress, TbRed34.KeyPress, _
        TbBlack55.KeyPress, TbBlack54.KeyPress, TbBlack59.KeyPress, TbBlack56.KeyPress, TbBlack57.KeyPress, TbBlack58.KeyPress, _
        TbBlack49.KeyPress, TbBlack48.KeyPress, TbBlack53.KeyPress, TbBlack50.KeyPress, TbBlack51.KeyPress, TbBlack52.KeyPress, _
        TbBlack43.KeyPress, TbBlack42.KeyPress, TbBlack47.KeyPress, TbBlack44.KeyPress, TbBlack45.KeyPress, TbBlack46.KeyPress, _
        TbBlack37.KeyPress, TbBlack36.KeyPress, TbBlack41.KeyPress, TbBlack38.KeyPress, TbBlack39.KeyPress, TbBlack40.KeyPress, _
        TbBlack31.KeyPress, TbBlack30.KeyPress, TbBlack35.KeyPress, TbBlack32.KeyPress, TbBlack33.KeyPress, TbBlack34.KeyPress

        ' Set on every key, before the key is filtered.
        Prp_CalDigitValue = True

        Dim Tb As TextBox = sender

        ' Backspace first selects the whole entry, so the key then deletes all of it rather than
        ' one digit.
        If e.KeyChar = Convert.ToChar(8) Then Tb.SelectAll()

        ' Only digits and control keys reach the box, and every other key is swallowed.
        If Char.IsControl(e.KeyChar) = False AndAlso Char.IsDigit(e.KeyChar) = False Then

            e.Handled = True

        End If

    End Sub

End Class
