' Handles keyboard movement across four suit panels of thirty entry boxes each, plus the form's
' smaller actions: balance display, draw-time selection, result animation, random filling,
' shortcut keys, digit-only input and barcode claims. Each panel's boxes are tagged 0 to 29 as
' five rows of six, so arrows move by 1 or 6 within a panel. At the top and bottom edges they
' cross between Spades and Diamonds or between Hearts and Clubs, and at the row ends they jump to
' a per-row box such as TbSpades0611. Form-level flags link handlers: Prp_UpdateBalanceInfo ties
' the label toggle to UpdateBalanceInformation, CollectAdvanceDrawTime fills CbDrawTime before
' CbDrawTime_TextChanged turns its text into Prp_AdvanceDraw, and Prp_CalDigitValue is cleared
' once CalDigitValue runs on key release.
Partial Public Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Drop-down of draw times, filled by CollectAdvanceDrawTime and read back through its
    ''' TextChanged and SelectedIndexChanged events.
    ''' </summary>
    Private WithEvents CbDrawTime As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Moves to another grid box on arrow release and highlights it orange with its text selected.
    ''' Tag holds the box's index within its panel, and the target name is "Tb" plus the panel Tag
    ''' plus a two-digit index, so tag 14 with Down gives index 20. Up, Down and the row-end Left
    ''' and Right jumps leave through Exit Sub, so the CalDigitValue step at the end runs only after
    ''' ordinary Left or Right moves or other keys.
    ''' </summary>
    Private Sub Tb_KeyUp(sender As Object, e As KeyEventArgs) Handles _
            TbClubs00.KeyUp, TbClubs01.KeyUp, TbClubs02.KeyUp, TbClubs03.KeyUp, TbClubs04.KeyUp, TbClubs05.KeyUp, TbClubs06.KeyUp, TbClubs07.KeyUp, TbClubs08.KeyUp, TbClubs09.KeyUp, TbClubs10.KeyUp,
            TbClubs11.KeyUp, TbClubs12.KeyUp, TbClubs13.KeyUp, TbClubs14.KeyUp, TbClubs15.KeyUp, TbClubs16.KeyUp, TbClubs17.KeyUp, TbClubs18.KeyUp, TbClubs19.KeyUp, TbClubs20.KeyUp,
            TbClubs21.KeyUp, TbClubs22.KeyUp, TbClubs23.KeyUp, TbClubs24.KeyUp, TbClubs25.KeyUp, TbClubs26.KeyUp, TbClubs27.KeyUp, TbClubs28.KeyUp, TbClubs29.KeyUp,
            TbDiamonds00.KeyUp, TbDiamonds01.KeyUp, TbDiamonds02.KeyUp, TbDiamonds03.KeyUp, TbDiamonds04.KeyUp, TbDiamonds05.KeyUp, TbDiamonds06.KeyUp, TbDiamonds07.KeyUp, TbDiamonds08.KeyUp, TbDiamonds09.KeyUp, TbDiamonds10.KeyUp,
            TbDiamonds11.KeyUp, TbDiamonds12.KeyUp, TbDiamonds13.KeyUp, TbDiamonds14.KeyUp, TbDiamonds15.KeyUp, TbDiamonds16.KeyUp, TbDiamonds17.KeyUp, TbDiamonds18.KeyUp, TbDiamonds19.KeyUp, TbDiamonds20.KeyUp,
            TbDiamonds21.KeyUp, TbDiamonds22.KeyUp, TbDiamonds23.KeyUp, TbDiamonds24.KeyUp, TbDiamonds25.KeyUp, TbDiamonds26.KeyUp, TbDiamonds27.KeyUp, TbDiamonds28.KeyUp, TbDiamonds29.KeyUp,
            TbHearts00.KeyUp, TbHearts01.KeyUp, TbHearts02.KeyUp, TbHearts03.KeyUp, TbHearts04.KeyUp, TbHearts05.KeyUp, TbHearts06.KeyUp, TbHearts07.KeyUp, TbHearts08.KeyUp, TbHearts09.KeyUp, TbHearts10.KeyUp,
            TbHearts11.KeyUp, TbHearts12.KeyUp, TbHearts13.KeyUp, TbHearts14.KeyUp, TbHearts15.KeyUp, TbHearts16.KeyUp, TbHearts17.KeyUp, TbHearts18.KeyUp, TbHearts19.KeyUp, TbHearts20.KeyUp,
            TbHearts21.KeyUp, TbHearts22.KeyUp, TbHearts23.KeyUp, TbHearts24.KeyUp, TbHearts25.KeyUp, TbHearts26.KeyUp, TbHearts27.KeyUp, TbHearts28.KeyUp, TbHearts29.KeyUp,
            TbSpades00.KeyUp, TbSpades01.KeyUp, TbSpades02.KeyUp, TbSpades03.KeyUp, TbSpades04.KeyUp, TbSpades05.KeyUp, TbSpades06.KeyUp, TbSpades07.KeyUp, TbSpades08.KeyUp, TbSpades09.KeyUp, TbSpades10.KeyUp,
            TbSpades11.KeyUp, TbSpades12.KeyUp, TbSpades13.KeyUp, TbSpades14.KeyUp, TbSpades15.KeyUp, TbSpades16.KeyUp, TbSpades17.KeyUp, TbSpades18.KeyUp, TbSpades19.KeyUp, TbSpades20.KeyUp,
            TbSpades21.KeyUp, TbSpades22.KeyUp, TbSpades23.KeyUp, TbSpades24.KeyUp, TbSpades25.KeyUp, TbSpades26.KeyUp, TbSpades27.KeyUp, TbSpades28.KeyUp, TbSpades29.KeyUp

        ' Down from the bottom row (tags 24 to 29) crosses into the panel below in the same
        ' column, Spades to Diamonds and Hearts to Clubs, so TbSpades27 goes to TbDiamonds03.
        ' Bottom-row boxes of Diamonds and Clubs match no case, Matchs stays Nothing, and nothing
        ' moves.
        If e.KeyCode = Keys.Down Then
            Dim Tb As TextBox = sender
            Dim Matchnumber As Integer = CInt(Tb.Tag) + 6
            Dim Matchs() As Control = Nothing
            Dim ArrForce() As Integer = {24, 25, 26, 27, 28, 29}

            If Array.IndexOf(ArrForce, CInt(Tb.Tag)) <> -1 Then
                Select Case sender.parent.name.replace("Pnl", "")
                    Case "Spades"
                        Matchs = Controls.Find("TbDiamonds" & Format(Tb.Tag - 24, "00"), True)
                    Case "Hearts"
                        Matchs = Controls.Find("TbClubs" & Format(Tb.Tag - 24, "00"), True)
                End Select
            Else
                ' Searches only the sender's own panel, without recursion, for the box six places
                ' on; tags below 24 plus 6 stay within 0 to 29.
                Matchs = sender.parent.Controls.Find("Tb" & sender.parent.Tag & Format(Matchnumber, "00"), False)
            End If

            ' Find returns an empty array, not Nothing, when no name matches, so both checks are
            ' needed; Nothing covers a panel that matched no case above.
            If Not Matchs Is Nothing Then
                If Matchs.Length > 0 Then
                    Dim _Tb As TextBox = Matchs(0)
                    _Tb.Select()
                    _Tb.SelectAll()
                    _Tb.BackColor = Color.Orange
                End If
            End If
            Exit Sub

        ElseIf e.KeyCode = Keys.Up Then
            Dim Tb As TextBox = sender
            Dim Matchnumber As Integer = CInt(Tb.Tag) - 6
            Dim Matchs() As Control = Nothing
            Dim ArrForce() As Integer = {0, 1, 2, 3, 4, 5}

            ' Up from the top row (tags 0 to 5) crosses into the panel above, adding 24 to keep
            ' the column, so TbClubs02 goes to TbHearts26. Spades and Hearts have no panel above,
            ' and their top rows stay put.
            If Array.IndexOf(ArrForce, CInt(Tb.Tag)) <> -1 Then
                Select Case sender.parent.name.replace("Pnl", "")
                    Case "Diamonds"
                        Matchs = Controls.Find("TbSpades" & Format(Tb.Tag + 24, "00"), True)
                    Case "Clubs"
                        Matchs = Controls.Find("TbHearts" & Format(Tb.Tag + 24, "00"), True)
                End Select
            Else
                ' Unlike Down, this searches the whole form recursively; the panel Tag in the name
                ' still picks the box in the same panel.
                Matchs = Controls.Find("Tb" & sender.parent.Tag & Format(Matchnumber, "00"), True)
            End If

            If Not Matchs Is Nothing Then
                If Matchs.Length > 0 Then
                    Dim _Tb As TextBox = Matchs(0)
                    _Tb.Select()
                    _Tb.SelectAll()
                    _Tb.BackColor = Color.Orange
                End If
            End If
            Exit Sub

        ElseIf e.KeyCode = Keys.Left Then
            Dim Tb As TextBox = sender
            Dim Matchnumber As Integer
            Dim Matchs() As Control = Nothing
            Dim ArrForce() As Integer = {29}
            ' Only first-column tags (0, 6, 12, 18 and 24) match here, and each jumps to its row's
            ' per-row box, named from the panel name without "Pnl"; tag 12 in PnlHearts gives
            ' TbHearts1217.
            Select Case Tb.Tag

                Case 0
                    ' With False, only the form's direct child controls are searched for the
                    ' per-row box.
                    Matchs = Controls.Find("Tb" & sender.parent.name.replace("Pnl", "") & "0005", False)

                Case 6
                    Matchs = Controls.Find("Tb" & sender.parent.name.replace("Pnl", "") & "0611", False)

                Case 12
                    Matchs = Controls.Find("Tb" & sender.parent.name.replace("Pnl", "") & "1217", False)

                Case 18
                    Matchs = Controls.Find("Tb" & sender.parent.name.replace("Pnl", "") & "1823", False)

                Case 24
                    Matchs = Controls.Find("Tb" & sender.parent.name.replace("Pnl", "") & "2429", False)

            End Select

            ' Matchs is set only by a matching case, so Nothing here means an inner column and the
            ' move is one step left within the panel.
            If Not Matchs Is Nothing Then
                If Matchs.Length > 0 Then
                    Dim _Tb As TextBox = Matchs(0)
                    _Tb.Select()
                    _Tb.SelectAll()
                    _Tb.BackColor = Color.Orange
                    _Tb.Focus()
                End If
                ' Leaves even when no per-row box was found, so a first-column box never steps
                ' left within its panel.
                Exit Sub
            Else
                Matchnumber = Tb.Tag - 1
                Matchs = sender.parent.Controls.Find("Tb" & sender.parent.Tag & Format(Matchnumber, "00"), False)
                If Not Matchs Is Nothing Then
                    If Matchs.Length > 0 Then
                        Dim _Tb As TextBox = Matchs(0)
                        _Tb.Select()
                        _Tb.SelectAll()
                        _Tb.BackColor = Color.Orange
                    End If
                End If
            End If

        ElseIf e.KeyCode = Keys.Right Then
            Dim Tb As TextBox = sender
            Dim Matchnumber As Integer = Tb.Tag
            Dim Matchs() As Control = Nothing

            ' Last-column tags (5, 11, 17, 23 and 29) jump to the same row's per-row box, as Left
            ' does; tag 23 in PnlSpades gives TbSpades1823. Unlike Left, this branch selects the
            ' box but does not call Focus.
            Select Case Tb.Tag
                Case 5
                    Matchs = Controls.Find("Tb" & sender.parent.name.replace("Pnl", "") & "0005", False)

                Case 11
                    Matchs = Controls.Find("Tb" & sender.parent.name.replace("Pnl", "") & "0611", False)

                Case 17
                    Matchs = Controls.Find("Tb" & sender.parent.name.replace("Pnl", "") & "1217", False)

                Case 23
                    Matchs = Controls.Find("Tb" & sender.parent.name.replace("Pnl", "") & "1823", False)

                Case 29
                    Matchs = Controls.Find("Tb" & sender.parent.name.replace("Pnl", "") & "2429", False)

            End Select

            If Not Matchs Is Nothing Then
                If Matchs.Length > 0 Then
                    Dim _Tb As TextBox = Matchs(0)
                    _Tb.Select()
                    _Tb.SelectAll()
                    _Tb.BackColor = Color.Orange
                End If
                Exit Sub
            Else
                Matchnumber = Tb.Tag + 1
                Matchs = sender.parent.Controls.Find("Tb" & sender.parent.Tag & Format(Matchnumber, "00"), False)
                If Not Matchs Is Nothing Then
                    If Matchs.Length > 0 Then
                        Dim _Tb As TextBox = Matchs(0)
                        _Tb.Select()
                        _Tb.SelectAll()
                        _Tb.BackColor = Color.Orange
                    End If
                End If
            End If
        End If

        ' Prp_CalDigitValue is a one-shot flag set outside this handler and cleared right after
        ' CalDigitValue runs on the released box.
        If Prp_CalDigitValue Then
            CalDigitValue(sender)
            Prp_CalDigitValue = False
        End If

    End Sub

    ''' <summary>
    ''' Toggles the label between the contact number and the balance with two decimals. The flag
    ''' records which is showing, so UpdateBalanceInformation overwrites the label only while the
    ''' balance is on view.
    ''' </summary>
    Private Sub LbPhone_Click(sender As Object, e As EventArgs) Handles LbPhone.Click
        Dim LbInfo As Label = sender

        If LbInfo.Text = ContactPhone_120Cards Then
            LbInfo.Text = Format(Balance, "0.00")
            Prp_UpdateBalanceInfo = True
        Else
            LbInfo.Text = ContactPhone_120Cards
            Prp_UpdateBalanceInfo = False
        End If

    End Sub

    ''' <summary>
    ''' Does nothing while the label shows the contact number, so a refresh never hides it.
    ''' </summary>
    Public Sub UpdateBalanceInformation()
        If Prp_UpdateBalanceInfo Then LbPhone.Text = Format(Balance, "0.00")
    End Sub

    ''' <summary>
    ''' Shows GameMessage and puts WinAmount_120Cards after an "RS. " prefix.
    ''' </summary>
    Private Sub GetWinAmount()
        Lbresulttm.Text = GameMessage
        LbWinRs.Text = "RS. " & WinAmount_120Cards.ToString
    End Sub

    ''' <summary>
    ''' Lists each draw slot from Prp_NextDrawTime to 11:59 PM today in 6-minute steps, with the six
    ''' "Next N" choices inserted once after the first slot. A next draw at 11:48 PM gives 11:48 PM,
    ''' Next 5 to Next 30, then 11:54 PM; 12:00 AM is past the cutoff.
    ''' </summary>
    Private Sub CollectAdvanceDrawTime()

        ' When the next draw time has already passed, the list and Prp_CollectedAdvanceDrawTime
        ' are left as they are.
        If Prp_NextDrawTime < Now Then Exit Sub

        CbDrawTime.Items.Clear()
        Dim DoOnce As Boolean
        Dim I As Date = Prp_NextDrawTime
        ' The cutoff uses today's date, so a Prp_NextDrawTime on a later day adds no items, though
        ' the text below is still set.
        Dim LastDrawTime As Date = CDate(Format(Now, "dd-MMM-yy") & " 11:59:00 PM")

        While I <= LastDrawTime
            CbDrawTime.Items.Add(Format(I, "hh:mm tt"))
            If DoOnce = False Then
                CbDrawTime.Items.AddRange(New Object() {"Next  5", "Next 10", "Next 15", "Next 20", "Next 25", "Next 30"})
                DoOnce = True
            End If
            I = I.AddMinutes(6)
        End While

        CbDrawTime.Text = Format(Prp_NextDrawTime, "hh:mm tt")
        CbDrawTime.Enabled = True

        Prp_CollectedAdvanceDrawTime = True

    End Sub

    ''' <summary>
    ''' Turns the shown text into Prp_AdvanceDraw: a "Next N" item gives N, and any other text,
    ''' including a single time, gives 1. The strings must match the items added in
    ''' CollectAdvanceDrawTime exactly, including the two spaces in "Next  5". Both events are
    ''' handled, so one pick may run this twice, which only repeats the same assignment.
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
            Prp_AdvanceDraw = 1
        End If

        ' Calls LbTicket_TextChanged directly with Nothing for sender and arguments, so that
        ' handler must not depend on either.
        LbTicket_TextChanged(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Unless the no-animation box is checked, copies the entry of Prp_ResultLists at
    ''' ResultsCount_120Cards into the FrmResultAnim_120Cards default instance and shows it; Refresh
    ''' makes it paint at once.
    ''' </summary>
    Private Sub ShowResultAmimation()
        Dim dateNow As Date = Now

        If CkbNoAnimation.Checked Then Exit Sub

        With FrmResultAnim_120Cards
            .DrawNumber = Prp_ResultLists(ResultsCount_120Cards).datanumber
            .DrawCard = Prp_ResultLists(ResultsCount_120Cards).card
            .DrawTime = Prp_ResultLists(ResultsCount_120Cards).timeslot
            .DrawBonus = Prp_ResultLists(ResultsCount_120Cards).datax
            .Show()
            .Refresh()
        End With

    End Sub

    ''' <summary>
    ''' Drops TopMost so the launched program can appear in front, then tries the 32-bit Program
    ''' Files path and then the 64-bit one. Shell starts the program without waiting and returns its
    ''' process ID. A missing file or any launch exception ends in a message box.
    ''' </summary>
    Private Sub BtnAnyDesk_Click(sender As Object, e As EventArgs) Handles BtnAnyDesk.Click
        Dim ID As Integer

        Try
            TopMost = False
            If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\AnyDesk\AnyDesk.exe") Then
                ID = Shell("C:\Program Files (x86)\AnyDesk\AnyDesk.exe", AppWinStyle.MinimizedFocus, False)
            ElseIf My.Computer.FileSystem.FileExists("C:\Program Files\AnyDesk\AnyDesk.exe") Then
                ID = Shell("C:\Program Files\AnyDesk\AnyDesk.exe", AppWinStyle.MinimizedFocus, False)
            Else
                MsgBox("AnyDesk has not installed or file not found!", vbCritical)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the grid, then writes MRP_120Cards into as many distinct random cells as TbLP asks
    ''' for and recalculates totals. A cell's key is panel*30 + index, from 0 to 119; Hearts (panel
    ''' 2) index 7 is 67. nRecord holds the used keys, so no cell is written twice.
    ''' </summary>
    Private Sub BtnLP_Click(sender As Object, e As EventArgs) Handles BtnLP.Click

        Dim rnd As New Random
        ' Val yields 0 for empty text, so nothing is written, though the grid is still cleared;
        ' only values above 120 are rejected.
        Dim nLP As Integer = Val(TbLP.Text)
        Dim nRecord As New List(Of Integer)
        Dim nIndex As Integer = rnd.Next(0, 30)
        Dim nPanel As Integer = rnd.Next(0, 4)
        Dim Arr_Paanel() As Panel = {PnlSpades, PnlDiamonds, PnlHearts, PnlClubs}

        If nLP > 120 Then
            MsgBox("Please enter number between 1 to 120", vbExclamation)
            Exit Sub
        End If

        Dim Matchs() As Control
        Dim _Tb As TextBox

        ClearDigitsValues()

        ' The first pick is recorded before the loop; each pass writes the current pick and then
        ' draws the next unused one.
        nRecord.Add(nPanel * 30 + nIndex)

        For I = 0 To nLP - 1

            Matchs = Arr_Paanel(nPanel).Controls.Find("Tb" & Arr_Paanel(nPanel).Tag & Format(nIndex, "00"), False)

            If Matchs.Length > 0 Then
                _Tb = Matchs(0)
                _Tb.Text = MRP_120Cards
            End If

            nIndex = rnd.Next(0, 30)
            nPanel = rnd.Next(0, 4)

            ' Redraws until the key is unused; the count guard ends the search once all 120 keys
            ' are taken. With 120 cells asked for, the last cell is written on the final pass, and
            ' the extra key drawn after it is never used.
            While nRecord.IndexOf(nPanel * 30 + nIndex) <> -1 AndAlso nRecord.Count < 120
                nIndex = rnd.Next(0, 30)
                nPanel = rnd.Next(0, 4)
            End While

            nRecord.Add(nPanel * 30 + nIndex)

        Next

        CalTotalTickets()

    End Sub

    ''' <summary>
    ''' Single keys press buttons: B BtnBetDetails, C BtnClear, L BtnLP, R BtnReport, X BtnExit and
    ''' F12 BtnPrint; other keys are ignored here.
    ''' </summary>
    Private Sub FrmGame_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.B
                BtnBetDetails.PerformClick()

            Case Keys.C
                BtnClear.PerformClick()

            Case Keys.L
                BtnLP.PerformClick()

            Case Keys.R
                BtnReport.PerformClick()

            Case Keys.X
                BtnExit.PerformClick()

            Case Keys.F12
                BtnPrint.PerformClick()

        End Select
    End Sub

    ''' <summary>
    ''' Per-row boxes accept only digits and control keys such as Backspace; any other character is
    ''' marked handled so it never reaches the box.
    ''' </summary>
    Private Sub Tb0009_9099_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TbSpades0005.KeyPress, TbSpades0611.KeyPress, TbSpades1217.KeyPress, TbSpades1823.KeyPress, TbSpades2429.KeyPress, TbDiamonds0005.KeyPress, TbDiamonds0611.KeyPress, TbDiamonds1217.KeyPress, TbDiamonds1823.KeyPress, TbDiamonds2429.KeyPress, TbHearts0005.KeyPress, TbHearts0611.KeyPress, TbHearts1217.KeyPress, TbHearts1823.KeyPress, TbHearts2429.KeyPress, TbClubs0005.KeyPress, TbClubs0611.KeyPress, TbClubs1217.KeyPress, TbClubs1823.KeyPress, TbClubs2429.KeyPress
        If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TbE_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then
            'Supress responding to the key-press event.
            e.Handled = True
        End If
    End Sub

    Private Sub TbLP_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TbLP.KeyPress
        If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then
            'Supress responding to the key-press event.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' On Enter, sends the barcode to Claim and shows either the API's last error or the win, then
    ''' prints a claim receipt. Empty text is ignored and fewer than eight characters is rejected,
    ''' while longer text is sent unchanged.
    ''' </summary>
    Private Sub TbTSN_KeyDown(sender As Object, e As KeyEventArgs) Handles TbTSN.KeyDown
        Dim TbInfo As TextBox = sender

        If e.KeyCode = Keys.Enter Then
            If TbInfo.Text = "" Then Exit Sub

            If TbInfo.Text.Length < 8 Then
                MsgBox("Barcode information must be eight digits", vbExclamation)
                Exit Sub
            End If

            Dim mApi As New ClsAPI_120Cards
            Dim TicketMessage As String = Nothing
            Dim GamesMessage As String = Nothing
            Dim WinAmount As String = Nothing

            ' WinAmount starts as Nothing and is shown and printed after a successful Claim, so
            ' both rely on Claim filling it.
            If mApi.Claim(TbInfo.Text, "2", WinAmount) = False Then
                MsgBox(mApi.GetLastError(), vbExclamation)
                Exit Sub
            Else
                MsgBox("Win " & WinAmount, vbInformation)
                PrintClaimReceipt(TbInfo.Text, WinAmount)
            End If

        End If

    End Sub

End Class
