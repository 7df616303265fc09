' Runs the Pick3 game screen. Load sets up branding, window mode and defaults, then starts the
' clock, countdown, result and option processes. Bets are entered in digit boxes by hand or by
' quick pick, and printing sends them to ClsAPI_Pick3 before a receipt is printed. Switching games
' disables and hides this form. Exiting raises the Prp_Stop flags and DoUntilProcessGetGameOptions
' for each loaded game, closes those games and returns to FrmLogin.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class FrmGame_Pick3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A draw-time entry whose text contains "Next " buys several draws ahead. Its SelectedIndex k
    ''' sets the draw count to (k+1)*5.
    ''' </summary>
    Private WithEvents CbDrawTime As System.Windows.Forms.ComboBox


    ''' <summary>
    ''' Prp_CurrentTime is seeded from Timestamp_Pick3 before the four processes are started.
    ''' GAME_PICK3_LOADED is set only after every other step has run.
    ''' </summary>
    Private Sub FrmGame_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = Title_Pick3

        ' The relative image paths resolve against the current working directory, so a missing
        ' file leaves the default logo.
        If IO.File.Exists("Images/Jlogo.png") Then PbLogo.ImageLocation = "Images/Jlogo.png" : PbLogo.Load()

        LbPhone.Text = ContactPhone_Pick3
        Lbresulttm.Text = resulttm_Pick3

        If IO.File.Exists("Images/background.png") AndAlso Not IO.File.Exists("Images/background.jpg") Then BackgroundImage = Bitmap.FromFile("Images/background.png")
        ' The jpg wins when both files exist, and the png is not loaded.
        If IO.File.Exists("Images/background.jpg") Then BackgroundImage = Bitmap.FromFile("Images/background.jpg")
        ' Outside debug mode the form stays above other windows and the debug button is hidden.
        If DEBUG_MODE = False Then

            TopMost = True
            BtnDebug.Visible = False

        End If

        ' Demo mode hides the debug button whatever DEBUG_MODE is, turns on Timer1 and keeps a
        ' fixed dialog border. Otherwise the form is borderless.
        If DEMO_MODE = True Then
            BtnDebug.Visible = False
            Timer1.Enabled = True
            FormBorderStyle = FormBorderStyle.FixedDialog
        Else
            FormBorderStyle = FormBorderStyle.None
        End If


        ' MRP_Pick3 is later passed to PrintBuyReceipt as the unit price.
        MRP_Pick3 = 1
        UpdateLoginInfo()

        Prp_CurrentTime = GetDateTimeFromUnix(Timestamp_Pick3)

        StartProcessCurrentTime()
        StartProcessNextDrawLeftTime()
        StartProcessGetResultList()
        StartProcessGetGameOptions()

        ' Pick3 Types
        CbType0002.Text = "ST"
        CbType0305.SelectedIndex = 1
        CbType0608.SelectedIndex = 2
        CbType0911.SelectedIndex = 3
        ' END Pick3 Types

        EnableDisableGames(PnlGamesList)

        GAME_PICK3_LOADED = True

    End Sub

    ''' <summary>
    ''' All three stop flags are raised first. If logout is attempted and returns False, FrmLogin is
    ''' not shown.
    ''' </summary>
    Private Sub FrmGame_Closed(sender As Object, e As EventArgs) Handles Me.Closed

        Prp_StopNextDrawLeftTime = True
        Prp_StopCurrentTime = True
        DoUntilProcessGetGameOptions = True

        If IsLogin = True Then
            If Logout() = True Then
                FrmLogin.Show()
            Else
                Exit Sub
            End If
        End If

        FrmLogin.Show()

    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click

        If MsgBox("Do you want exit?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The button stays disabled during logout and closing, so a second click cannot start the
        ' sequence again.
        BtnExit.Enabled = False

        If IsLogin = True Then
            If Logout() = True Then
                IsLogin = False
                ' Each other game that was loaded gets its processes stopped and is re-enabled
                ' before it is closed.
                If GAME_2DIGIT_LOADED = True Then
                    FrmGame_2Digit.Prp_StopCurrentTime = True
                    FrmGame_2Digit.Prp_StopNextDrawLeftTime = True
                    FrmGame_2Digit.DoUntilProcessGetGameOptions = True
                    ' A game left by a switch is disabled, and Mono closes no disabled form.
                    FrmGame_2Digit.Enabled = True
                    FrmGame_2Digit.Close()
                End If

                If GAME_120_CARDS_LOADED = True Then
                    FrmGame_120Cards.Prp_StopCurrentTime = True
                    FrmGame_120Cards.Prp_StopNextDrawLeftTime = True
                    FrmGame_120Cards.DoUntilProcessGetGameOptions = True
                    FrmGame_120Cards.Enabled = True
                    FrmGame_120Cards.Close()
                End If


                If GAME_120_DIGITS_LOADED = True Then
                    FrmGame_120Digits.Prp_StopCurrentTime = True
                    FrmGame_120Digits.Prp_StopNextDrawLeftTime = True
                    FrmGame_120Digits.DoUntilProcessGetGameOptions = True
                    FrmGame_120Digits.Enabled = True
                    FrmGame_120Digits.Close()
                End If

                If GAME_DICE_LOADED = True Then
                    FrmGame_Dice.Prp_StopCurrentTime = True
                    FrmGame_Dice.Prp_StopNextDrawLeftTime = True
                    FrmGame_Dice.DoUntilProcessGetGameOptions = True
                    FrmGame_Dice.Enabled = True
                    FrmGame_Dice.Close()
                End If

                ' IsLogin is already False here, so the Closed handler shows FrmLogin without
                ' logging out again.
                Me.Close()
            Else
                ' If logout fails, the form stays open and the button works again.
                BtnExit.Enabled = True
                Exit Sub
            End If
        End If

        ' This runs both when no one is logged in and after the logged-in path has called Close.
        Prp_StopNextDrawLeftTime = True
        Prp_StopCurrentTime = True
        DoUntilProcessGetGameOptions = True
        Me.Close()
        BtnExit.Enabled = True

    End Sub

    Private Sub BtnUpdateResult_Click(sender As Object, e As EventArgs) Handles BtnUpdateResult.Click

        Dim Obj As New ClsAPI_Pick3
        Dim ResultLength As Integer

        ' The button is off while the result list is fetched. On success SetResultValues fills the
        ' display from index 0, and on failure the API's last error is shown.
        BtnUpdateResult.Enabled = False

        If Obj.ResultList(Prp_ResultLists) = True Then
            ResultLength = 179
            SetResultValues(Prp_ResultLists, 0)
            If ResultLength < 0 Then ResultLength = 0

        Else
            MsgBox(Obj.GetLastError, MsgBoxStyle.Critical)
        End If

        BtnUpdateResult.Enabled = True

    End Sub

    Private Sub BtnBetDetails_Click(sender As Object, e As EventArgs) Handles BtnBetDetails.Click
        FrmBetDetail.ShowDialog()
    End Sub

    Private Sub BtnResult_Click(sender As Object, e As EventArgs) Handles BtnResult.Click
        FrmResult.ShowDialog()
    End Sub

    Private Sub BtnReport_Click(sender As Object, e As EventArgs) Handles BtnReport.Click
        FrmReport.ShowDialog()
    End Sub

    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click

        BtnPrint.Enabled = False
        Dim iCount As Integer
        Dim TotalTickets As Integer = 0
        Dim Multiple As Integer = 1
        Dim objAPI As New ClsAPI_Pick3
        Dim SaleID As String = Nothing
        Dim ResultCode As Integer = Nothing
        Dim TransID As String = Nothing
        Dim CurrentDateTime As String = Nothing
        Dim TotalPrice As String = Nothing
        Dim CurrentTime As String = Nothing
        Dim Digits As String = Nothing
        ' TotalTickets goes in as 0 together with 5. Its value after this call is what gets scaled
        ' and printed.
        Dim DigitsAndValues As String = GetDigitsAndValues(TotalTickets, 5)
        Dim DigitsAndValuesForAPI As String = GetDigitsAndValuesForAPI()
        Dim TicketNos As String = Nothing

        ' With no receipt text, nothing is sent and the draw-time text is not reset.
        If (DigitsAndValues = "") Then
            MsgBox("Please place your Bet.", MsgBoxStyle.Exclamation)
            BtnPrint.Enabled = True
            Exit Sub
        End If

        If DigitsAndValuesForAPI Is Nothing Then
            MsgBox("Please place your Bet.", MsgBoxStyle.Exclamation)
        Else
            ' Balance updates are paused during the sale and resumed afterwards, whether the sale
            ' succeeds or fails.
            Prp_UpdateBalanceInfo = False

            Dim TimeTominute As Integer
            ' The first ticket number counts 5-minute slots back from 23:59 today. At 20:00 there
            ' are 14340 s left: 14340/300 = 47.8, 180 - 47.8 = 132.2, rounded up to 133.
            Dim DayEndTime As DateTime = New DateTime(Now.Year, Now.Month, Now.Day, 23, 59, 0)
            Dim TimeLeft As TimeSpan = DayEndTime - Now
            ' Days are ignored because the span stays under one day. After 23:59 it turns
            ' negative: at 23:59:30 the value is -30, giving 180.1 and then 181.
            TimeTominute = TimeLeft.Hours * 3600 + TimeLeft.Minutes * 60 + TimeLeft.Seconds
            Dim FirstTicketNo As Integer = CInt(Math.Ceiling(180 - (TimeTominute / 300)))
            If FirstTicketNo < 1 Then FirstTicketNo = 1


            ' Index 0 gives 5 draws and index 1 gives 10. TotalTickets is scaled by the same
            ' factor, so the receipt counts every draw.
            If CbDrawTime.Text.Contains("Next ") Then
                Multiple = (CbDrawTime.SelectedIndex + 1) * 5
                TotalTickets = TotalTickets * ((CbDrawTime.SelectedIndex + 1) * 5)
            End If


            'Advance
            For iCount = 1 To Multiple
                ' Each draw gets one object with consecutive ids, and '#' stands in for double
                ' quotes. With one draw from 133 this yields [{"id":"133"}].
                TicketNos &= "{#id#:#" + FirstTicketNo.ToString + "#},"
                FirstTicketNo += 1

            Next


            ' Multiple is at least 1, so there is always a trailing comma to drop here.
            TicketNos = "[" & TicketNos.Remove(TicketNos.Length - 1, 1).Replace("#", Chr(34)) & "]"

            ' On success, Sale's by-reference outputs supply TransID and SaleID for the receipt.
            If objAPI.Sale("4", DigitsAndValuesForAPI, TicketNos, TransID, SaleID, CurrentDateTime, TotalPrice, False) = True Then
                CurrentTime = Format(Now, "dd-MM-yyyy ")

                ' For advance purchases SaleID goes in the draw-time slot of the receipt.
                ' Otherwise the selected draw time is printed. The total is TotalTickets * 5.
                If CbDrawTime.Text.Contains("Next ") Then
                    PrintBuyReceipt(DigitsAndValues, TransID, Digit_Pick3, TotalTickets, MRP_Pick3, TotalTickets * 5, Format(Now, "hh:mm:ss"), CurrentTime, SaleID, GameMessage)
                Else
                    PrintBuyReceipt(DigitsAndValues, TransID, Digit_Pick3, TotalTickets, MRP_Pick3, TotalTickets * 5, Format(Now, "hh:mm:ss"), CurrentTime, CbDrawTime.Text, GameMessage)
                End If
            Else
                MsgBox("Buy has been failed, " & objAPI.GetLastError, MsgBoxStyle.Exclamation)
            End If

            Prp_UpdateBalanceInfo = True
            UpdateBalanceInformation()
            ClearDigitsValues()

        End If

        ' An index of -1 also passes this test, so the text is reset to the next draw time in
        ' "hh:mm tt" form.
        If (CbDrawTime.SelectedIndex <= 5) Then
            CbDrawTime.Text = Format(Prp_NextDrawTime, "hh:mm tt")
        End If

        BtnPrint.Enabled = True

    End Sub

    Private Function Logout() As Boolean
        Return True
    End Function

    Private Sub UpdateLoginInfo()
        LbAgentId.Text = UserName
        LbAgentName.Text = RetailerName_Pick3
        UpdateBalanceInformation()
    End Sub

    Private Sub BtnStart_Dice_Click(sender As Object, e As EventArgs) Handles BtnStart_Dice.Click

        ' Disabling first and enabling the target after Show means only the visible game takes
        ' input while this one is hidden.
        Me.Enabled = False
        FrmGame_Dice.Show()
        FrmGame_Dice.Focus()
        FrmGame_Dice.Enabled = True
        Me.Hide()

    End Sub

    ''' <summary>
    ''' The other game buttons switch games as BtnStart_Dice does.
    ''' </summary>
    Private Sub BtnStart_Game_Click(sender As Object, e As EventArgs) Handles BtnStart_2Digit.Click, BtnStart_120Cards.Click, BtnStart_120Digits.Click
        ' The CType gives both If branches the common type Form.
        Dim Game As Form = If(sender Is BtnStart_2Digit, FrmGame_2Digit, If(sender Is BtnStart_120Cards, CType(FrmGame_120Cards, Form), FrmGame_120Digits))
        Me.Enabled = False
        Game.Show()
        Game.Focus()
        Game.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        ClearDigitsValues()
    End Sub

    Private Sub FrmGame_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Letter keys and F12 act as shortcuts by raising the matching button click.
        Select Case e.KeyCode
            Case Keys.B
                BtnBetDetails.PerformClick()

            Case Keys.C
                BtnClear.PerformClick()

            Case Keys.L
                BtnLPAll.PerformClick()

            Case Keys.R
                BtnReport.PerformClick()

            Case Keys.X
                BtnExit.PerformClick()

            Case Keys.F12
                BtnPrint.PerformClick()

        End Select
    End Sub

    ''' <summary>
    ''' Quick pick: the Tag reads "first,last,row" and fills the digit boxes first to last with
    ''' random digits 0 to 9. The row "All" fills every box from Tb00 to the last.
    ''' </summary>
    Private Sub BtnLP_Click(sender As Object, e As EventArgs) Handles BtnLP1.Click, BtnLP2.Click, BtnLP3.Click, BtnLP4.Click, BtnLPAll.Click

        ' Example Tag "3,5,2" fills Tb03 to Tb05.
        Dim rnd As New Random
        Dim Tags() As String = CType(sender, Button).Tag.ToString.Split(",")
        Dim First As Integer = CInt(Tags(0))
        Dim Matchs() As Control

        ' For the "All" row the first index from the Tag is ignored.
        If Tags(2) = "All" Then First = 0

        For j As Integer = First To CInt(Tags(1))
            ' Format pads j to two digits (3 gives "Tb03"). The search covers only direct children
            ' of PnlGame, and names with no matching control are skipped.
            Matchs = PnlGame.Controls.Find("Tb" & Format(j, "00"), False)
            If Matchs.Length > 0 Then Matchs(0).Text = rnd.Next(0, 10).ToString
        Next

        ' Totals are recomputed once, after every box is filled.
        CalTotalTickets()

    End Sub

    Private Sub Tb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tb00.KeyPress, Tb02.KeyPress, Tb03.KeyPress, Tb04.KeyPress, Tb05.KeyPress
        ' The flag lets KeyUp recalculate only for keys that went through KeyPress, so arrow keys
        ' trigger no recalculation. Backspace selects all, so the whole entry is deleted.
        Prp_CalDigitValue = True
        Dim Tb As TextBox = sender
        If e.KeyChar = Convert.ToChar(Keys.Back) Then Tb.SelectAll()
        ' Only digits 0 to 9 and control keys reach the box.
        If Char.IsControl(e.KeyChar) = False AndAlso Char.IsDigit(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub Tb_KeyUp(sender As Object, e As KeyEventArgs) Handles Tb00.KeyUp, Tb02.KeyUp, Tb03.KeyUp, Tb04.KeyUp, Tb05.KeyUp
        ' The flag is cleared after one calculation, so each accepted key is counted once.
        If Prp_CalDigitValue Then
            CalDigitValue(sender)
            Prp_CalDigitValue = False
        End If
    End Sub

    Private Sub Tb_LostFocus(sender As Object, e As EventArgs) Handles Tb00.LostFocus, Tb02.LostFocus, Tb03.LostFocus, Tb04.LostFocus, Tb05.LostFocus
        Dim Tb As TextBox = sender
        ' Leaving a box restores its white background.
        Tb.BackColor = Color.White
    End Sub

    Private Sub Tb_TextChanged(sender As Object, e As EventArgs) Handles Tb00.TextChanged, Tb02.TextChanged, Tb03.TextChanged, Tb04.TextChanged, Tb05.TextChanged
        Dim Tb As TextBox = sender
        ' A digit box holds one digit 0 to 9, so 0 stays; anything else is blanked.
        If IsNumeric(Tb.Text) = False Then Tb.Text = ""
    End Sub

    Private Sub TbQtyAll_KeyUp(sender As Object, e As KeyEventArgs) Handles TbQtyAll.KeyUp
        ' TextChanged fires before KeyUp, so the row boxes already hold the copied quantity when
        ' totals are computed.
        CalTotalTickets()
    End Sub

    ''' <summary>
    ''' The quantity for all rows is copied into each row's quantity box.
    ''' </summary>
    Private Sub TbQtyAll_TextChanged(sender As Object, e As EventArgs) Handles TbQtyAll.TextChanged
        ' Each assignment raises that row box's own TextChanged event.
        TbQty012.Text = TbQtyAll.Text
        TbQty345.Text = TbQtyAll.Text
        TbQty678.Text = TbQtyAll.Text
        TbQty91011.Text = TbQtyAll.Text
    End Sub

End Class
