' Sets up the game form and runs its sale flow. On first load it lays out the controls, then
' applies branding, mode-dependent window style and login info, and starts the background timers.
' Closing the form, whether through the exit button or directly, sets the same stop flags for
' those processes and returns to the login form. The print button checks the bet, works out which
' five-minute draw slots to buy, sends them through the game API and prints a receipt. A helper
' toggles every bet-entry text box by name.
Imports System.Windows
Imports System.Threading
Imports System.IO

Partial Public Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    Private Sub FrmGame_Ralnotro_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Layout setup runs once per form instance. Original bounds are saved before the resize
        ' pass so that scaling has a base to work from.
        If Not _nabBoundsInitialized Then
            InitResultLayout()
            NabSaveOriginalBounds(Me)
            _nabBoundsInitialized = True
            NabResizeAllControls()
            InitVideoPlayer()
            ' Mono stacks Tb01, added just after the hidden CbDrawTime, under PnlMainGrid.
            Tb01.BringToFront()
        End If
        Text = Title_Ralnotro
        If IO.File.Exists("Images/Online.png") Then
            PbLogo.ImageLocation = "Images/Online.png"
            PbLogo.Load()
        End If
        LbPhone.Text = ContactPhone_Ralnotro
        If IO.File.Exists("Images/stone_door.png") Then
            PbStoneDoor.ImageLocation = "Images/stone_door.png"
            PbStoneDoor.Load()
        End If
        ' With debug mode off, the form stays above other windows and the debug button is hidden.
        If DEBUG_MODE = 0 Then
            TopMost = True
            BtnDebug.Visible = False
        End If
        ' Demo mode (-1) keeps a fixed dialog border and runs Timer1. Every other mode shows the
        ' form borderless.
        If DEMO_MODE = -1 Then
            BtnDebug.Visible = False
            Timer1.Enabled = True
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Else
            FormBorderStyle = FormBorderStyle.None
        End If
        MRP_Ralnotro = 1
        LbDate.Text = DateTime.Now.ToString("dd-MMM-yyyy")
        UpdateLoginInfo()


        ' Current time is seeded from the stored Unix timestamp before the background processes
        ' start.
        Prp_CurrentTime = GetDateTimeFromUnix(Timestamp_Ralnotro)
        StartProcessNextDrawLeftTime()
        StartProcessCurrentTime()
        StartProcessGetResultList()
        StartProcessGetGameOptions()
        EnableDisableGames(PnlGamesList)

        GAME_RALNOTRO_LOADED = True
    End Sub

    Private Sub FrmGame_Ralnotro_Closed(sender As Object, e As System.EventArgs) Handles Me.Closed

        ' These three flags are also set by BtnExit before Close, so both ways of closing stop the
        ' same processes.
        Prp_StopNextDrawLeftTime = True
        Prp_StopCurrentTime = True
        DoUntilProcessGetGameOptions = True

        ' Logout in this class always returns True, so a logged-in user is marked logged out and
        ' the Else branch does not run.
        If IsLogin Then
            If Logout() Then
                IsLogin = False
                Me.Close()
            Else
                BtnExit.Enabled = True
                Return
            End If
        End If

        FrmLogin.Show()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As System.EventArgs) Handles BtnExit.Click
        If MsgBox("Do you want exit?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub
        BtnExit.Enabled = False
        Prp_StopNextDrawLeftTime = True
        Prp_StopCurrentTime = True
        DoUntilProcessGetGameOptions = True
        Me.Close()
        BtnExit.Enabled = True
    End Sub

    Private Sub BtnBetDetails_Click(sender As Object, e As System.EventArgs) Handles BtnBetDetails.Click
        FrmBetDetail.ShowDialog()
    End Sub

    Private Sub BtnPrint_Click(sender As Object, e As System.EventArgs) Handles BtnPrint.Click
        Dim GameApi As New ClsAPI_Ralnotro
        Dim TotalAmount, MaxQuantity, NumberOfOrder As Integer
        Dim MultiOPT As Boolean
        Dim ResId, DrawTimeText, ResCreated_at, TxnStatus, BetTrxId, TimesDraw As String
        MultiOPT = Nothing

        If NoInternet = True Then
            MsgBox("Check your Internet", MsgBoxStyle.Exclamation, System.Windows.Forms.Application.ProductName)
            Exit Sub
        End If
        If win_block_Ralnotro = 1 Then Exit Sub

        BtnPrint.Enabled = False

        NumberOfOrder = 1
        ResId = Nothing
        DrawTimeText = Nothing
        ResCreated_at = Nothing
        TxnStatus = Nothing
        BetTrxId = Nothing
        TimesDraw = Nothing

        ' The returned text lists the amounts per digit for the receipt. The sentinel "Max over"
        ' means a limit was exceeded.
        Dim AmountsForDigits As String = GetDigitsAndValues(TotalAmount, 1, MaxQuantity, True)

        If AmountsForDigits = "Max over" Then
            MsgBox("Max over", MsgBoxStyle.Exclamation)
            BtnPrint.Enabled = True
            Exit Sub
        End If

        Dim BetString As String = GetDigitsAndValuesForAPI()
        Dim ErrorTxt As String = Nothing
        If BetString = "" Then
            MsgBox("Please place your Bet.", MsgBoxStyle.Exclamation)
            BtnPrint.Enabled = True
            Exit Sub
        End If
        ' Balance refresh stays off from here and is switched back on only after a successful
        ' sale.
        Prp_UpdateBalanceInfo = False
        If MaxQuantity > 90 Then
            MsgBox("Not Allowed!", MsgBoxStyle.Exclamation)
            BtnPrint.Enabled = True
            Exit Sub
        End If

        ' The day is treated as 288 five-minute draws ending at 23:59. At 12:00 SecondsLeft is
        ' 43140, and 288 - 143.8 rounds up to draw 145.
        Dim TargetTime As Date = New Date(Now.Year, Now.Month, Now.Day, 23, 59, 0)
        Dim DiffTime As TimeSpan = TargetTime - Now
        Dim SecondsLeft As Integer = DiffTime.Hours * 3600 + DiffTime.Minutes * 60 + DiffTime.Seconds
        Dim Counter As Integer = Math.Ceiling(288 - (SecondsLeft / 300))

        If Counter < 0 Then
            Counter = 1
        End If
        ' Draw-time indices 0–4 keep the current draw. Higher indices move forward one slot each,
        ' so index 7 adds 2.
        If CbDrawTime.Enabled = True Then
            If Not CbDrawTime.SelectedIndex < 5 Then
                Dim DrawNumberGlobal As Integer = (CbDrawTime.SelectedIndex - 5)
                Counter = Counter + DrawNumberGlobal
            End If
        End If
        ' Any sale before 09:05 targets draw 1.
        If DateTime.Now < New DateTime(Now.Year, Now.Month, Now.Day, 9, 5, 0) Then
            Counter = 1
        End If
        ' A value of -1 buys every remaining draw, so Counter 145 gives 144 orders. A value above
        ' 1 is an explicit count, and anything else means one draw.
        If Prp_AdvanceDraw = -1 Then
            NumberOfOrder = Math.Max(1, (288 - Counter) + 1)
        ElseIf Prp_AdvanceDraw > 1 Then
            NumberOfOrder = Prp_AdvanceDraw
        Else
            NumberOfOrder = 1
        End If

        ' The amount is charged once per draw bought.
        If NumberOfOrder > 1 Then
            TotalAmount = TotalAmount * NumberOfOrder
        End If

        ' Draw ids are consecutive, starting at the computed slot.
        For i As Integer = 1 To NumberOfOrder
            TimesDraw &= ("{#id#:#" & Counter.ToString & "#},")
            Counter = Counter + 1
        Next

        ' The trailing comma is dropped and # becomes a double quote. Counter 145 with two orders
        ' yields [{"id":"145"},{"id":"146"}].
        TimesDraw = "[" & TimesDraw.Remove((TimesDraw.Length - 1), 1).Replace("#", Chr(34)) & "]"

        ' On success, ResId, ResCreated_at and the other ByRef outputs feed the receipt. On
        ' failure, which message appears depends on the two sale-error settings, and the
        ' user-level message is shown only when MultiOPT comes back True.
        If GameApi.Sale("1", BetString, TimesDraw, ResId, ResCreated_at, TxnStatus, BetTrxId, MultiOPT) Then
            Prp_UpdateBalanceInfo = True
            UpdateBalanceInformation()
            ClearDigitsValues()

            DrawTimeText = Format(Now, "dd-MM-yyyy ")

            ' The value passed after MRP is twice TotalAmount.
            PrintBuyReceipt(AmountsForDigits, ResId, Digit_Ralnotro, TotalAmount.ToString, MRP_Ralnotro, (TotalAmount * 2).ToString, Format(Now, "hh:mm:ss"), DrawTimeText, ResCreated_at, GameMessage)

        Else
            If SHOW_SYSTEM_SALE_ERROR_MESSAGES_FOR_Ralnotro = 1 Then
                MsgBox("Buy has been failed, " & GameApi.GetLastError, MsgBoxStyle.Critical)
            ElseIf SHOW_USER_SALE_ERROR_MESSAGES_FOR_Ralnotro = 1 And MultiOPT = True Then
                MsgBox(GameApi.GetLastError, MsgBoxStyle.Exclamation)
            End If
        End If

        ' The button is re-enabled on both success and failure.
        BtnPrint.Enabled = True
    End Sub

    Private Function Logout() As Boolean
        Return True
    End Function

    Private Sub UpdateLoginInfo()
        LbAgentId.Text = UserName
        LbAgentName.Text = RetailerName_Ralnotro
        UpdateBalanceInformation()
    End Sub

    ''' <summary>
    ''' The requested state is recorded in TextBoxesEnabled so other code can read it.
    ''' </summary>
    Private Sub EnableDisableTextBoxes(Enable As Boolean)

        TextBoxesEnabled = Enable
        ' Controls.Find with True also searches inside panels (Tb00 sits in PnlMainGrid); a
        ' missing name is skipped.
        For i As Integer = 0 To 99 Step 1
            Dim Controls As Control() = Me.Controls.Find("Tb" & Format(i, "00"), True)
            If Controls.Length > 0 Then
                ' DirectCast throws if a control with a matching name is not a TextBox.
                Dim TextBox As TextBox = DirectCast(Controls(0), TextBox)
                TextBox.Enabled = Enable
            End If
        Next

        ' The per-row boxes are named from the row's first and last cell, for example i = 2 gives
        ' "Tb2029". These, and the TbE boxes, are looked up only among the form's direct controls.
        For i As Integer = 0 To 9 Step 1
            Dim EControls As Control() = Me.Controls.Find("TbE" & i.ToString, False)
            If EControls.Length > 0 Then
                Dim TextBox As TextBox = DirectCast(EControls(0), TextBox)
                TextBox.Enabled = Enable
            End If
            Dim RowControls As Control() = Me.Controls.Find("Tb" & Format((i * 10), "00") & Format(((i * 10) + 9), "00"), False)
            If RowControls.Length > 0 Then
                Dim TextBox As TextBox = DirectCast(RowControls(0), TextBox)
                TextBox.Enabled = Enable
            End If
        Next

        ' The TbAllB and TbAllC boxes for digits 0–9 are also searched only at the top level of
        ' the form.
        For i As Integer = 0 To 9
            Dim AllBControls As Control() = Me.Controls.Find("TbAllB" & i.ToString, False)
            If AllBControls.Length > 0 Then
                Dim TextBox As TextBox = DirectCast(AllBControls(0), TextBox)
                TextBox.Enabled = Enable
            End If

            Dim AllCControls As Control() = Me.Controls.Find("TbAllC" & i.ToString, False)
            If AllCControls.Length > 0 Then
                Dim TextBox As TextBox = DirectCast(AllCControls(0), TextBox)
                TextBox.Enabled = Enable
            End If
        Next

    End Sub

End Class
