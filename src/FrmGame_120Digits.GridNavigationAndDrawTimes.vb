' Handles keyboard navigation across two grids of digit boxes, Black and Red, each numbered 00–59
' in rows of six, and across the range box that each row has in each colour. It also holds the
' draw-time and stake-total logic. Arrow keys on a digit box move an orange highlight within its
' panel, wrap between the top and bottom rows, and at a row's edge cross into the other colour or
' onto the row's range box. Arrow keys on a range box move to a neighbouring range box or into the
' grid. CollectAdvanceDrawTime fills the draw-time list, whose selection sets Prp_AdvanceDraw,
' which LbTicket_TextChanged multiplies into the stake total. The phone label toggles with the
' balance, and Prp_UpdateBalanceInfo tells UpdateBalanceInformation whether to refresh it.
Partial Public Class FrmGame_120Digits
    Inherits System.Windows.Forms.Form

#Region"Properties"
#End Region

#Region "Events Area"
    ''' <summary>
    ''' Handles the twenty range boxes, one per colour for each six-number row. The sender's Tag is
    ''' read as three comma-separated parts: a lower-case colour, then the row's first and last
    ''' number. The Left and Right branches index b(0) directly, so the name they build must match
    ''' an existing TextBox.
    ''' </summary>
    Private Sub Gold_Boxes_KeyUp(sender As System.Object, e As KeyEventArgs) Handles _
        TbRed0005.KeyUp, TbBlack0005.KeyUp, TbBlack0611.KeyUp, TbRed0611.KeyUp,
        TbBlack1217.KeyUp, TbRed1217.KeyUp, TbBlack2429.KeyUp, TbRed2429.KeyUp,
        TbBlack1823.KeyUp, TbRed1823.KeyUp, TbBlack5459.KeyUp, TbRed5459.KeyUp,
        TbBlack4853.KeyUp, TbRed4853.KeyUp, TbBlack4247.KeyUp, TbRed4247.KeyUp,
        TbBlack3641.KeyUp, TbRed3641.KeyUp, TbBlack3035.KeyUp, TbRed3035.KeyUp

        ' SetHorizontalValue runs on every key-up, arrow or not, before any move.
        SetHorizontalValue(sender)
        If e.KeyCode = Keys.Left Then
            Dim words As String() = sender.tag.split(",")
            Dim b() As Control
            If words(0) = "black" Then
                ' Left from a black range box goes to the red range box of the same row, e.g.
                ' TbBlack0611 → TbRed0611.
                Dim replace As String = sender.name.replace("Black", "Red")
                b = Controls.Find(replace, True)
                With CType(b(0), TextBox)
                    .Select()
                    .SelectAll()
                    .BackColor = Color.Orange
                    .Focus()
                End With
            End If
            If words(0) = "red" Then
                ' Left from a red range box enters the red grid at the row's last number, e.g.
                ' words(2) "05" gives TbRed05. CInt followed by "D2" pads the number, so "5" also
                ' yields "05".
                Dim txtBoxName As String = "Tb" & StrConv(words(0), VbStrConv.ProperCase) & CInt(words(2).ToString()).ToString("D2")
                b = Controls.Find(txtBoxName, True)
                With CType(b(0), TextBox)
                    .Select()
                    .SelectAll()
                    .BackColor = Color.Orange
                    .Focus()
                End With
            End If
        End If
        If e.KeyCode = Keys.Right Then
            Dim words As String() = sender.tag.split(",")
            Dim b() As Control
            If words(0) = "red" Then
                ' Right mirrors the black Left case, e.g. TbRed0611 → TbBlack0611.
                Dim replace As String = sender.name.replace("Red", "Black")
                b = Controls.Find(replace, True)
                With CType(b(0), TextBox)
                    .Select()
                    .SelectAll()
                    .BackColor = Color.Orange
                    .Focus()
                End With
            End If
            If words(0) = "black" Then
                ' Right from a black range box enters the black grid at the row's first number,
                ' e.g. first number 06 → TbBlack06.
                Dim txtBoxName As String = "Tb" & StrConv(words(0), VbStrConv.ProperCase) & CInt(words(1).ToString()).ToString("D2")
                b = Controls.Find(txtBoxName, True)
                With CType(b(0), TextBox)
                    .Select()
                    .SelectAll()
                    .BackColor = Color.Orange
                    .Focus()
                End With
            End If
        End If
        If e.KeyCode = Keys.Down Then
            Dim words As String() = sender.tag.split(",")

            Dim Txtboxname As String = Nothing
            Dim checkArray() As Integer = {24, 25, 26, 27, 28, 29}

            ' Down from the last row (ending 59) wraps to the first: 54 and 59 each minus 54 give
            ' TbRed0005 or TbBlack0005.
            If Val(words(2)) = 59 Then
                If words(0) = "red" Then Txtboxname = "TbRed" & Format(Val(words(1)) - 54, "00") & Format(Val(words(2)) - 54, "00")
                If words(0) = "black" Then Txtboxname = "TbBlack" & Format(Val(words(1)) - 54, "00") & Format(Val(words(2)) - 54, "00")
            Else
                ' Other rows step down by six at both ends, e.g. black 06–11 → TbBlack1217.
                Txtboxname = "Tb" & StrConv(words(0), VbStrConv.ProperCase) & CInt((CDbl(words(1)) + 6).ToString()).ToString("D2") & CInt((CDbl(words(2)) + 6).ToString()).ToString("D2")
            End If

            ' Only the wrap branch can leave the name unset, when the colour part is neither "red"
            ' nor "black". In this comparison VB treats Nothing as an empty string.
            If Txtboxname = Nothing Then Exit Sub

            If Val(CInt((CDbl(words(2)) + 6).ToString()).ToString("D2")) > 30 Then
            End If
            Dim b() As Control = Controls.Find(Txtboxname, True)

            ' When no control has that name, the handler ends without moving the highlight.
            If b.Length = 0 Then Exit Sub

            With CType(b(0), TextBox)
                .Select()
                .SelectAll()
                .BackColor = Color.Orange
                .Focus()
            End With
        End If

        If e.KeyCode = Keys.Up Then
            Dim words As String() = sender.tag.split(",")

            Dim Txtboxname As String = Nothing

            ' Up mirrors Down: the first row (ending 05) wraps to 54–59, e.g. TbRed0005 →
            ' TbRed5459, and other rows step up by six.
            If Val(words(2)) = 5 Then
                If words(0) = "red" Then Txtboxname = "TbRed" & Format(Val(words(1)) + 54, "00") & Format(Val(words(2)) + 54, "00")
                If words(0) = "black" Then Txtboxname = "TbBlack" & Format(Val(words(1)) + 54, "00") & Format(Val(words(2)) + 54, "00")
            Else
                Txtboxname = "Tb" & StrConv(words(0), VbStrConv.ProperCase) & CInt((CDbl(words(1)) - 6).ToString()).ToString("D2") & CInt((CDbl(words(2)) - 6).ToString()).ToString("D2")
            End If

            If Txtboxname = Nothing Then Exit Sub

            If Val(CInt((CDbl(words(2)) - 6).ToString()).ToString("D2")) < 0 Then
            End If
            Dim b() As Control = Controls.Find(Txtboxname, True)

            If b.Length = 0 Then Exit Sub

            With CType(b(0), TextBox)
                .Select()
                .SelectAll()
                .BackColor = Color.Orange
                .Focus()
            End With
        End If
    End Sub
    ''' <summary>
    ''' Stake total is the unit price times the tickets times the advance draws, e.g. 2 × 10 × 3 =
    ''' 60. Val returns 0 for non-numeric text; Prp_AdvanceDraw is set by CbDrawTime_TextChanged.
    ''' </summary>
    Private Sub LbTicket_TextChanged(sender As System.Object, e As EventArgs) Handles LbTicket.TextChanged
        TbTsnResult.Text = (Val(Lb200.Text) * Val(LbTicket.Text) * Prp_AdvanceDraw).ToString()
    End Sub
    ''' <summary>
    ''' Handles the 120 digit boxes. Each box's Tag is its number and its parent panel's Tag is the
    ''' colour, so "Tb" + panel Tag + two-digit number rebuilds a sibling's name. Up and Down only
    ''' select and colour the target; only the Left edge case also calls Focus.
    ''' </summary>
    Private Sub Tb_KeyUp(sender As System.Object, e As KeyEventArgs) Handles _
                                            TbBlack00.KeyUp, TbBlack01.KeyUp, TbBlack02.KeyUp, TbBlack03.KeyUp, TbBlack04.KeyUp, TbBlack05.KeyUp, TbBlack06.KeyUp, TbBlack07.KeyUp, TbBlack08.KeyUp, TbBlack09.KeyUp,
                                            TbBlack10.KeyUp, TbBlack11.KeyUp, TbBlack12.KeyUp, TbBlack13.KeyUp, TbBlack14.KeyUp, TbBlack15.KeyUp, TbBlack16.KeyUp, TbBlack17.KeyUp, TbBlack18.KeyUp, TbBlack19.KeyUp,
                                            TbBlack20.KeyUp, TbBlack21.KeyUp, TbBlack22.KeyUp, TbBlack23.KeyUp, TbBlack24.KeyUp, TbBlack25.KeyUp, TbBlack26.KeyUp, TbBlack27.KeyUp, TbBlack28.KeyUp, TbBlack29.KeyUp,
                                            TbBlack30.KeyUp, TbBlack31.KeyUp, TbBlack32.KeyUp, TbBlack33.KeyUp, TbBlack34.KeyUp, TbBlack35.KeyUp, TbBlack36.KeyUp, TbBlack37.KeyUp, TbBlack38.KeyUp, TbBlack39.KeyUp,
                                            TbBlack40.KeyUp, TbBlack41.KeyUp, TbBlack42.KeyUp, TbBlack43.KeyUp, TbBlack44.KeyUp, TbBlack45.KeyUp, TbBlack46.KeyUp, TbBlack47.KeyUp, TbBlack48.KeyUp, TbBlack49.KeyUp,
                                            TbBlack50.KeyUp, TbBlack51.KeyUp, TbBlack52.KeyUp, TbBlack53.KeyUp, TbBlack54.KeyUp, TbBlack55.KeyUp, TbBlack56.KeyUp, TbBlack57.KeyUp, TbBlack58.KeyUp, TbBlack59.KeyUp,
                                            TbRed00.KeyUp, TbRed01.KeyUp, TbRed02.KeyUp, TbRed03.KeyUp, TbRed04.KeyUp, TbRed05.KeyUp, TbRed06.KeyUp, TbRed07.KeyUp, TbRed08.KeyUp, TbRed09.KeyUp,
                                            TbRed10.KeyUp, TbRed11.KeyUp, TbRed12.KeyUp, TbRed13.KeyUp, TbRed14.KeyUp, TbRed15.KeyUp, TbRed16.KeyUp, TbRed17.KeyUp, TbRed18.KeyUp, TbRed19.KeyUp,
                                            TbRed20.KeyUp, TbRed21.KeyUp, TbRed22.KeyUp, TbRed23.KeyUp, TbRed24.KeyUp, TbRed25.KeyUp, TbRed26.KeyUp, TbRed27.KeyUp, TbRed28.KeyUp, TbRed29.KeyUp,
                                            TbRed30.KeyUp, TbRed31.KeyUp, TbRed32.KeyUp, TbRed33.KeyUp, TbRed34.KeyUp, TbRed35.KeyUp, TbRed36.KeyUp, TbRed37.KeyUp, TbRed38.KeyUp, TbRed39.KeyUp,
                                            TbRed40.KeyUp, TbRed41.KeyUp, TbRed42.KeyUp, TbRed43.KeyUp, TbRed44.KeyUp, TbRed45.KeyUp, TbRed46.KeyUp, TbRed47.KeyUp, TbRed48.KeyUp, TbRed49.KeyUp,
                                            TbRed50.KeyUp, TbRed51.KeyUp, TbRed52.KeyUp, TbRed53.KeyUp, TbRed54.KeyUp, TbRed55.KeyUp, TbRed56.KeyUp, TbRed57.KeyUp, TbRed58.KeyUp, TbRed59.KeyUp

        If e.KeyCode = Keys.Down Then
            Dim tb As TextBox = CType(sender, TextBox)

            ' tb.Tag is converted implicitly to a number here, so it must hold a numeric value.
            Dim toTag As Integer = tb.Tag + 6

            Dim b() As Control = Nothing
            Dim checkArray() As Integer = {54, 55, 56, 57, 58, 59}

            ' Bottom-row boxes 54–59 wrap to the top row, taking the colour from the panel name
            ' with "Pnl" removed, e.g. 57 → …03.
            If Array.IndexOf(checkArray, CType(tb.Tag, Integer)) <> (-1) Then
                b = Controls.Find("Tb" + sender.parent.name.replace("Pnl", "") + Format(tb.Tag - 54, "00"), True)
            Else
                ' Other boxes look six ahead only among the panel's direct children, e.g. 10 → 16.
                b = sender.parent.Controls.Find("Tb" + sender.parent.Tag + Format((toTag), "00"), False)
            End If

            If b IsNot Nothing Then
                If b.Length > 0 Then
                    With CType(b(0), TextBox)
                        .Select()
                        .SelectAll()
                        .BackColor = Color.Orange
                    End With
                End If
            End If

        ElseIf e.KeyCode = Keys.Up Then
            Dim tb As TextBox = CType(sender, TextBox)
            Dim toTag As Integer = tb.Tag - 6

            Dim b() As Control = Nothing
            Dim checkArray() As Integer = {0, 1, 2, 3, 4, 5}

            ' Top-row boxes 00–05 wrap to 54–59, e.g. 02 → 56. Other boxes go six back, searched
            ' across the whole form.
            If Array.IndexOf(checkArray, CType(tb.Tag, Integer)) <> (-1) Then
                b = Controls.Find("Tb" + sender.parent.name.replace("Pnl", "") + Format(tb.Tag + 54, "00"), True)
            Else
                b = Controls.Find("Tb" + sender.parent.Tag + Format((toTag), "00"), True)
            End If
            If b IsNot Nothing Then
                If b.Length > 0 Then
                    With CType(b(0), TextBox)
                        .Select()
                        .SelectAll()
                        .BackColor = Color.Orange
                    End With
                End If
            End If

        Else
            If e.KeyCode = Keys.Left Then

                Dim tb As TextBox = CType(sender, TextBox)
                Dim nextTag As Integer
                Dim b() As Control = Nothing
                Dim tag As String = Format(CInt(tb.Tag) + 5, "00")
                b = Controls.Find("Tb" + sender.parent.Tag + tag, True)

                ' A first-column box (Tag a multiple of six) leaves its panel. In Red it goes to
                ' the previous Black number, e.g. Red 06 → TbBlack05, and Red 00 wraps to
                ' TbBlack59. In Black it goes to its row's range box, e.g. 06 gives "0611" and
                ' TbBlack0611.
                If (tb.Tag Mod 6) = 0 Then
                    tag = Format(CInt(tb.Tag), "00") + Format(CInt(tb.Tag) + 5, "00")
                    If sender.parent.Tag = "Red" Then
                        If tb.Tag = 0 Then
                            b = Controls.Find("TbBlack59", True)
                        Else
                            b = Controls.Find("TbBlack" + Format(CInt(tb.Tag - 1), "00"), True)
                        End If
                    Else
                        b = Controls.Find("Tb" + sender.parent.Tag + tag, True)
                    End If
                    If b IsNot Nothing Then
                        If b.Length > 0 Then
                            With CType(b(0), TextBox)
                                .Select()
                                .SelectAll()
                                .BackColor = Color.Orange
                                .Focus()
                            End With
                            ' A successful edge move exits here, which skips both the in-panel
                            ' step and the digit-value update further down.
                            Exit Sub
                        End If
                    End If
                End If

                ' Otherwise the highlight steps one left within the panel, e.g. 14 → 13.
                nextTag = tb.Tag - 1
                b = sender.parent.Controls.Find("Tb" + sender.parent.Tag + Format(nextTag, "00"), False)
                If b IsNot Nothing Then
                    If b.Length > 0 Then
                        With CType(b(0), TextBox)
                            .Select()
                            .SelectAll()

                            .BackColor = Color.Orange
                        End With
                    End If
                End If
            End If
            If e.KeyCode = Keys.Right Then
                Dim tb As TextBox = CType(sender, TextBox)
                Dim nextTag As Integer = tb.Tag
                Dim b() As Control = Nothing
                Dim tag As String = Format((CInt(tb.Tag) + 1), "00")
                ' For boxes outside the last column, this form-wide lookup of the next number
                ' (e.g. 14 → 15) is the one that gets used.
                b = Controls.Find("Tb" + sender.parent.Tag + tag, True)

                ' A last-column box (Tag mod 6 = 5) leaves its panel. Black goes to the next Red
                ' number, e.g. Black 05 → TbRed06, and 59 wraps to TbRed00. Red goes to its row's
                ' range box, e.g. 11 gives "0611" and TbRed0611.
                If (tb.Tag Mod 6) = 5 Then
                    tag = Format(CInt(tb.Tag) - 5, "00") + Format(CInt(tb.Tag), "00")
                    If sender.parent.Tag = "Black" Then
                        If tb.Tag = 59 Then
                            b = Controls.Find("TbRed00", True)
                        Else
                            b = Controls.Find("TbRed" + Format(CInt(tb.Tag + 1), "00"), True)
                        End If
                    Else
                        b = Controls.Find("Tb" + sender.parent.Tag + tag, True)
                    End If
                End If
                If b IsNot Nothing Then
                    If b.Length > 0 Then
                        With CType(b(0), TextBox)
                            .Select()
                            .SelectAll()

                            .BackColor = Color.Orange
                        End With
                        ' Any target found ends the handler here, before the digit-value update.
                        Exit Sub
                    End If
                End If

                ' Reached only when the lookup above found nothing; it retries among the panel's
                ' direct children.
                nextTag = tb.Tag + 1
                b = sender.parent.Controls.Find("Tb" + sender.parent.Tag + Format(nextTag, "00"), False)
                If b IsNot Nothing Then
                    If b.Length > 0 Then
                        With CType(b(0), TextBox)
                            .Select()
                            .SelectAll()
                            .BackColor = Color.Orange
                        End With
                    End If
                End If
            End If

            ' Reached for keys other than Up and Down, unless a Left or Right move exited above.
            ' Prp_CalDigitValue works as a one-shot flag: it is cleared after CalDigitValue runs,
            ' so later key-ups skip this until it is set again. The parentheses around sender pass
            ' it as an expression, so even a ByRef parameter cannot replace it.
            If Prp_CalDigitValue Then
                CalDigitValue((sender))
                Prp_CalDigitValue = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clicking toggles the label between the contact phone and the balance to two decimals, e.g.
    ''' 1234.5 → "1234.50". Prp_UpdateBalanceInfo records which of the two is shown.
    ''' </summary>
    Private Sub LbPhone_Click(sender As System.Object, e As EventArgs) Handles LbPhone.Click
        Dim lb As Label = CType(sender, Label)
        If lb.Text = ContactPhone_120Digit Then
            lb.Text = Format(Balance, "0.00")
            Prp_UpdateBalanceInfo = True
        Else
            lb.Text = ContactPhone_120Digit
            Prp_UpdateBalanceInfo = False
        End If
    End Sub
#End Region

#Region "Function and Routine"
    ''' <summary>
    ''' Refreshes the label only while it shows the balance, so a displayed phone number stays.
    ''' </summary>
    Sub UpdateBalanceInformation()
        If Prp_UpdateBalanceInfo Then LbPhone.Text = Format(Balance, "0.00")
    End Sub
    Private Sub GetWinAmount()
        ' Copies the shared game message and win amount into the result labels, with "RS. " before
        ' the amount.
        Lbresulttm.Text = GameMessage
        LbWinRs.Text = "RS. " + WinAmount_120Digit.ToString()
    End Sub
    Private Sub CollectAdvanceDrawTime()
        ' Rebuilds the list only while the next draw time is not in the past; otherwise the
        ' existing items and flags are kept.
        If Prp_NextDrawTime >= Now Then

            CbDrawTime.Items.Clear()
            Dim flag As Boolean
            Dim fromDate As Date = Prp_NextDrawTime
            ' The list ends at 11:59 PM today, built by formatting Now as a date and parsing it
            ' back with CDate.
            Dim toDate As Date = CDate(Format(Now, "dd-MMM-yy") & " 11:59:00 PM")
            ' Times run every six minutes from the next draw, and the six "Next N" entries go in
            ' once, right after the first time. E.g. a next draw at 11:42 PM gives 11:42 PM, Next
            ' 5 … Next 30, 11:48 PM, 11:54 PM; 12:00 AM falls past the end.
            Do Until fromDate > toDate
                CbDrawTime.Items.Add(Format(fromDate, "hh:mm tt"))
                If Not flag Then
                    CbDrawTime.Items.AddRange({"Next  5", "Next 10", "Next 15", "Next 20", "Next 25", "Next 30"})
                    flag = True
                End If
                fromDate = fromDate.AddMinutes(1 * 6)
            Loop
            ' Setting the text fires CbDrawTime_TextChanged, which sets Prp_AdvanceDraw to 1 for a
            ' plain time and recomputes the total.
            CbDrawTime.Text = Format(Prp_NextDrawTime, "hh:mm tt")
            CbDrawTime.Enabled = True
            Prp_CollectedAdvanceDrawTime = True
        End If
    End Sub
    ''' <summary>
    ''' The draws the total and the receipt count: the "Next N" entries (two spaces in "Next  5"),
    ''' one for a draw time. Mono raises no TextChanged on a drop-down list: SelectedIndexChanged too.
    ''' </summary>
    Private Sub CbDrawTime_TextChanged(sender As Object, e As EventArgs) Handles CbDrawTime.TextChanged, CbDrawTime.SelectedIndexChanged
        If CbDrawTime.Text = "Next  5" Then
            Prp_AdvanceDraw = 5
        ElseIf CbDrawTime.Text = "Next 10" Then
            Prp_AdvanceDraw = 10
        ElseIf CbDrawTime.Text = "Next 15" Then
            Prp_AdvanceDraw = 15
        ElseIf CbDrawTime.Text = "Next 20" Then
            Prp_AdvanceDraw = 20
        ElseIf CbDrawTime.Text = "Next 25" Then
            Prp_AdvanceDraw = 25
        ElseIf CbDrawTime.Text = "Next 30" Then
            Prp_AdvanceDraw = 30
        Else
            ' Any draw time, or any other text, counts as a single draw.
            Prp_AdvanceDraw = 1
        End If
        ' The stake handler reads neither argument, so calling it with Nothing simply recomputes
        ' TbTsnResult.
        LbTicket_TextChanged(Nothing, Nothing)
    End Sub
    Private Sub ShowResultAmimation()
        ' A checked CkbNoAnimation skips the animation entirely.
        If CkbNoAnimation.Checked Then Exit Sub
        ' The result at index ResultsCount_120Digit supplies the number, colour name, time slot
        ' and bonus to the form's default instance. That instance is then shown, and Refresh
        ' repaints it at once.
        FrmResultAnim_120Digits.DrawNumber = Prp_ResultLists(ResultsCount_120Digit).datanumber
        FrmResultAnim_120Digits.DrawColor = Color.FromName(Prp_ResultLists(ResultsCount_120Digit).color)
        FrmResultAnim_120Digits.DrawTime = Prp_ResultLists(ResultsCount_120Digit).timeslot
        FrmResultAnim_120Digits.DrawBonus = Prp_ResultLists(ResultsCount_120Digit).datax
        FrmResultAnim_120Digits.Show()
        FrmResultAnim_120Digits.Refresh()
    End Sub
    Private Sub BtnAnyDesk_Click(sender As Object, e As EventArgs) Handles BtnAnyDesk.Click
        Try
            ' Clearing TopMost keeps this form from covering the program being launched.
            TopMost = False
            ' The "Program Files (x86)" path is tried before "Program Files". The program starts
            ' minimized with focus, and a missing file or any launch exception is reported in a
            ' critical message box.
            If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\AnyDesk\AnyDesk.exe") Then
                Dim a = Shell("C:\Program Files (x86)\AnyDesk\AnyDesk.exe", AppWinStyle.MinimizedFocus)
            ElseIf My.Computer.FileSystem.FileExists("C:\Program Files\AnyDesk\AnyDesk.exe") Then
                Dim a = Shell("C:\Program Files\AnyDesk\AnyDesk.exe", AppWinStyle.MinimizedFocus)
            Else
                MsgBox("AnyDesk has not installed or file not found!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region
End Class
