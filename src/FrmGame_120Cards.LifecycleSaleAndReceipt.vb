' Runs the 120 cards game form from load to close and sells tickets from it. On load it applies
' branding, the debug and demo modes and starts the background processes for the clock, the draw
' countdown, the result list and the game options. Closing or exiting sets their stop flags and
' returns to the login form. Print collects bets from four suit panels, builds JSON arrays of draw
' ids and bet fragments, calls the sale API and hands the receipt lines from PrintBuyReceipt to
' FrmPrint. The Write* callbacks refresh labels and the Print button from the shared countdown and
' login state.
Option Explicit On

Imports ThoughtWorks.QRCode.Codec

Partial Public Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

#Region "form default function"

    Private Sub FrmGame_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.Text = Title_120Cards

        Dim LogoPath As String = "Images/Jlogo.png"

        If System.IO.File.Exists(LogoPath) Then
            PbLogo.ImageLocation = LogoPath
            PbLogo.Load()
        End If
        LbPhone.Text = ContactPhone_120Cards
        Lbresulttm.Text = resulttm_120Cards

        If System.IO.File.Exists("Images/background.png") AndAlso Not System.IO.File.Exists("Images/background.jpg") Then
            Me.BackgroundImage = System.Drawing.Image.FromFile("Images/background.png")
        End If


        ' If both files exist the jpg wins, and the png is not loaded.
        If System.IO.File.Exists("Images/background.jpg") Then
            Me.BackgroundImage = System.Drawing.Image.FromFile("Images/background.jpg")
        End If

        ' A zero debug mode pins the form on top and hides the debug button.
        If DEBUG_MODE = 0 Then

            Me.TopMost = True
            BtnDebug.Visible = False

        End If

        ' Demo mode starts Timer1 and keeps a fixed dialog border; otherwise the form is
        ' borderless.
        If DEMO_MODE = -1 Then
            BtnDebug.Visible = False
            Me.Timer1.Enabled = True
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Else

            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        End If

        ' MRP starts at 1 and is later passed to PrintBuyReceipt as the MRP argument.
        MRP_120Cards = 1 '' Default value.
        UpdateLoginInfo()

        ' The clock is seeded from the login timestamp before the current-time process starts, so
        ' that process begins from this value.
        Prp_CurrentTime = GetDateTimeFromUnix(Timestamp_120Cards)
        StartProcessCurrentTime()
        StartProcessNextDrawLeftTime()
        StartProcessGetResultList()
        StartProcessGetGameOptions()


        EnableDisableGames(PnlGamesList)

        ' Other game forms read flags like this one; BtnExit here checks the other games' flags to
        ' decide which forms to shut down.
        GAME_120_CARDS_LOADED = True

    End Sub

    Private Sub FrmGame_Closed(sender As Object, e As System.EventArgs) Handles Me.Closed

        ' These flags ask the background processes started in Load to stop; they are set before
        ' the login form is shown again.
        Prp_StopNextDrawLeftTime = True
        Prp_StopCurrentTime = True
        DoUntilProcessGetGameOptions = True

        If IsLogin Then
            If Logout() Then
                FrmLogin.Show()
            Else
                Exit Sub
            End If
        Else
            FrmLogin.Show()
        End If

    End Sub

    Private Sub BtnExit_Click(sender As System.Object, e As System.EventArgs) Handles BtnExit.Click

        If MsgBox("Do you want exit?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub

        ' Disabling the button blocks a second click while logout and the closing of the other
        ' forms run.
        BtnExit.Enabled = False

        If IsLogin Then

            If Logout() Then
                IsLogin = False
                If GAME_2DIGIT_LOADED Then
                    FrmGame_2Digit.Prp_StopCurrentTime = True
                    FrmGame_2Digit.Prp_StopNextDrawLeftTime = True
                    FrmGame_2Digit.DoUntilProcessGetGameOptions = True
                    ' A game left by a switch is disabled, and Mono closes no disabled form.
                    FrmGame_2Digit.Enabled = True
                    FrmGame_2Digit.Close()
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

                If GAME_DICE_LOADED Then
                    FrmGame_Dice.Prp_StopCurrentTime = True
                    FrmGame_Dice.Prp_StopNextDrawLeftTime = True
                    FrmGame_Dice.DoUntilProcessGetGameOptions = True
                    FrmGame_Dice.Enabled = True
                    FrmGame_Dice.Close()
                End If

                ' Closing this form also runs FrmGame_Closed, which sets the stop flags again and
                ' shows the login form.
                Me.Close()
            Else
                BtnExit.Enabled = True
                Exit Sub
            End If

        Else

            Prp_StopNextDrawLeftTime = True
            Prp_StopCurrentTime = True
            DoUntilProcessGetGameOptions = True
            Me.Close()

        End If

        BtnExit.Enabled = True

    End Sub

    Private Sub BtnUpdateResult_Click(sender As Object, e As System.EventArgs) Handles BtnUpdateResult.Click

        Dim api As New ClsAPI_120Cards

        BtnUpdateResult.Enabled = False

        ' On success the refreshed Prp_ResultLists is drawn from index 0; on failure the API's
        ' last error is shown.
        If api.ResultList(Prp_ResultLists) Then
            Dim renew As Integer = 179
            SetResultValues(Prp_ResultLists, 0)

            If renew < 0 Then
                renew = 0
            End If
        Else
            MsgBox(api.GetLastError, MsgBoxStyle.Critical)
        End If

        BtnUpdateResult.Enabled = True

    End Sub

    Private Sub BtnBetDetails_Click(sender As System.Object, e As System.EventArgs) Handles BtnBetDetails.Click

        Call FrmBetDetail.ShowDialog()

    End Sub

    Private Sub BtnResult_Click(sender As System.Object, e As System.EventArgs) Handles BtnResult.Click

        Call FrmResult.ShowDialog()

    End Sub

    Private Sub BtnReport_Click(sender As System.Object, e As System.EventArgs) Handles BtnReport.Click

        Call FrmReport.ShowDialog()

    End Sub

    Private Sub BtnPrint_Click(sender As System.Object, e As System.EventArgs) Handles BtnPrint.Click

        If NoInternet Then
            MsgBox("Check your Internet", MsgBoxStyle.Exclamation, System.Windows.Forms.Application.ProductName)
            Exit Sub
        End If

        BtnPrint.Enabled = False

        Dim i As Integer
        Dim Qty() As Integer = Nothing
        Dim DrawCount As Integer = 1
        Dim api As New ClsAPI_120Cards
        Dim mtype As String = Nothing
        Dim DPQty As Integer = 0
        Dim BarCd As String = Nothing
        Dim digit As String = Nothing
        Dim SalesNo As String = Nothing
        Dim DateTime As String = Nothing
        Dim BarType As String = Nothing
        Dim DrawsID As String = Nothing

        ' The position in this array is passed as idx to GetDigitsAndValuesForAPI, so the order
        ' Spades, Diamonds, Hearts, Clubs is part of the request.
        Dim PnlList() As Panel = New Panel() {PnlSpades, PnlDiamonds, PnlHearts, PnlClubs}


        Dim Values() As String = Nothing
        Dim Barcodes() As String = Nothing
        Dim DigitsAPI As String = Nothing


        For idx As Integer = 0 To UBound(PnlList)
            mtype = ""
            DPQty = 0

            ' A panel with a bet yields a display value and its quantity; a panel without one
            ' yields "" and adds nothing.
            mtype = GetDigitsAndValues(DPQty, 1, PnlList(idx))
            If Not mtype = "" Then
                If Qty Is Nothing Then
                    ReDim Qty(0)
                Else
                    ReDim Preserve Qty(UBound(Qty) + 1)
                End If

                Qty(UBound(Qty)) = DPQty

                If Values Is Nothing Then
                    ReDim Values(0)
                Else
                    ReDim Preserve Values(UBound(Values) + 1)
                End If

                Values(UBound(Values)) = mtype

            End If

            ' The API fragment is collected separately from the display value; Barcodes staying
            ' Nothing is what counts as no bet.
            mtype = GetDigitsAndValuesForAPI(idx, PnlList(idx))

            If Not mtype = "" Then
                If Barcodes Is Nothing Then
                    ReDim Barcodes(0)
                Else
                    ReDim Preserve Barcodes(UBound(Barcodes) + 1)
                End If

                Barcodes(UBound(Barcodes)) = mtype

            End If

        Next

        ' The balance flag stays off during the sale and is switched back on whether the sale succeeds
        ' or fails; a Print with no bet leaves it as it is.
        If Barcodes Is Nothing Then
            MsgBox("Please place your Bet.", MsgBoxStyle.Exclamation)
        Else
            Prp_UpdateBalanceInfo = False

            Dim calSecond As Integer

            ' calSecond is the number of seconds left until 23:57 today, and it is negative after
            ' that time.
            Dim today As Date = New Date(Now.Year, Now.Month, Now.Day, 23, 57, 0)
            Dim dt As TimeSpan = today - Now
            calSecond = (dt.Hours * 60 * 60) + (dt.Minutes * 60) + dt.Seconds

            ' Counts 6-minute steps back from 150 at 23:57; at 09:57 calSecond is 50400, 50400/360
            ' is 140, so NxtMin is 10.
            Dim NxtMin As Integer = Math.Ceiling(150 - (calSecond / 360))

            ' Early in the day the formula can go to zero or below, so the draw id is held at 1.
            If NxtMin < 1 Then NxtMin = 1

            ' Entries from index 7 upward move the first draw forward by SelectedIndex - 6, so
            ' index 7 starts one draw later.
            If Not CbDrawTime.SelectedIndex < 7 Then
                NxtMin += CbDrawTime.SelectedIndex - 6
            End If

            If CbDrawTime.Text.Contains("Next ") Then
                ' "Next" entries buy several consecutive draws: index 2 gives 10 draws.
                DrawCount = CbDrawTime.SelectedIndex * 5
            End If


            Dim vls As String, barval As String, SendBrcode As String

            For i = 1 To DrawCount
                ' Each draw id gets its own entry, with '#' standing in for the double quote until
                ' the replacement below.
                DrawsID += "{#id#:#" & NxtMin.ToString & "#},"
                NxtMin += 1
            Next

            ' Drops the trailing comma, swaps '#' for quotes and wraps the list: NxtMin 10 with
            ' two draws gives [{"id":"10"},{"id":"11"}].
            DrawsID = "[" & DrawsID.Remove(DrawsID.Length - 1, 1).Replace("#", Chr(34)) & "]"

            vls = Nothing : barval = Nothing : SendBrcode = Nothing

            ' vls, barval and SendBrcode collect each bet's quantity, its display value and its
            ' API fragment.
            For idx As Integer = 0 To UBound(Values)
                vls += Qty(idx)
                barval += Values(idx)
                SendBrcode += Barcodes(idx)
            Next

            If CbDrawTime.Text.Contains("Next ") Then
                ' For multi-draw purchases the quantity is scaled by the same SelectedIndex * 5
                ' draw count used for DrawsID.
                vls = vls * (CbDrawTime.SelectedIndex * 5)
            End If

            ' The fragments get the same treatment as DrawsID: the trailing comma is removed and
            ' '#' becomes a quote.
            SendBrcode = "[" & SendBrcode.Remove(SendBrcode.Length - 1, 1).Replace("#", Chr(34)) & "]"

            If api.Sale("2", SendBrcode, DrawsID, BarCd, BarType, digit, SalesNo, False) Then

                DateTime = Format(Now, "dd-MM-yyyy ")

                ' The receipt uses BarCd and BarType as they stand after the Sale call, and twice
                ' the quantity as the total.
                PrintBuyReceipt(barval, BarCd, Digit_120Cards, _
                                CInt(vls.ToString), MRP_120Cards, (vls * 2).ToString, _
                                Format(Now, "hh:mm:ss"), DateTime, BarType, GameMessage)

            Else
                MsgBox("Buy has been failed, " & api.GetLastError, MsgBoxStyle.Exclamation)
            End If

            ' Runs after both success and failure, so the balance is refreshed and the panels are
            ' cleared either way.
            Prp_UpdateBalanceInfo = True
            UpdateBalanceInformation()
            ClearDigitsValues()

        End If

        ' For indexes up to 5 the combo box text is reset to the next draw time.
        If CbDrawTime.SelectedIndex <= 5 Then CbDrawTime.Text = Format(Prp_NextDrawTime, "hh:mm tt")

        BtnPrint.Enabled = True

    End Sub

#End Region

#Region "FrmGame Custom Functions"

    Private Function Logout() As Boolean

        ' Always returns True, so every logout branch in this form goes on to close or show the
        ' login form.
        Return True

    End Function

    Private Sub UpdateLoginInfo()

        LbAgentId.Text = UserName
        LbAgentName.Text = RetailerName_120Cards
        UpdateBalanceInformation()

    End Sub

    Public Function PrintBuyReceipt(Values As String, Barcode As String, Digit As String, Qty As Integer, MRP As Double, TotalAmt As Double, drawTimeStamp As String, Optional DrawDate As String = Nothing, Optional DrawTimeSlot As String = Nothing, Optional URL As String = Nothing) As String()

        Dim retStr(4) As String
        Dim emptystr As String = "    "
        ' emptystr ends up empty, so the prefixes it adds to the standard receipt lines add
        ' nothing.
        emptystr = ""

        Dim SplValue() As String = Split(Values, ";")
        Dim rest As Integer = 0
        ' The ';'-separated values are packed three per line, so NewValue needs ceil(count/3)
        ' slots plus one spare.
        Dim idx As Integer = Math.DivRem(SplValue.Length, 3, rest)

        If rest > 0 Then idx += 1
        Dim NewValue(idx) As String

        Dim cnt As Integer = 0

        If SplValue.Length <= 3 Then
            For cidx As Integer = LBound(SplValue) To UBound(SplValue)
                NewValue(cnt) += SplValue(cidx) & "  "
            Next

            cnt += 1
            NewValue(cnt) += "  "
        Else
            For cidx As Integer = LBound(SplValue) To UBound(SplValue)
                NewValue(cnt) += SplValue(cidx) & "  "
                cidx += 1
                If cidx > UBound(SplValue) Then
                    cnt += 1
                    NewValue(cnt) += "  "

                    Exit For

                Else
                    NewValue(cnt) += SplValue(cidx) & "  "

                    cidx += 1
                    If cidx > UBound(SplValue) Then
                        cnt += 1
                        NewValue(cnt) += "  "

                        Exit For

                    End If
                    NewValue(cnt) += SplValue(cidx) & "  "
                End If

                cnt += 1

            Next
        End If

        If URL Is Nothing Then URL = Fallback_URL_120Cards

        ' In advance-draw mode Barcode and DrawTimeSlot are comma lists matched by position, and
        ' each pair gets its own line.
        If Prp_AdvanceDraw > 1 Then
            Dim drawsbarcode() As String = Barcode.Split(",")
            Dim drawstoadvance() As String = DrawTimeSlot.Split(",")

            ReDim retStr(1)

            retStr(0) = "Jackpot : " & UserName

            ReDim Preserve retStr(UBound(retStr) + UBound(drawsbarcode))

            For av As Integer = 0 To UBound(drawsbarcode)
                retStr(av + 1) = drawstoadvance(av) & " : " & drawsbarcode(av)
            Next

            ReDim Preserve retStr(UBound(retStr) + 3)

            retStr(UBound(retStr) - 2) = Digit
            retStr(UBound(retStr) - 1) = DrawDate & " Draw " & drawstoadvance(0)
            retStr(UBound(retStr) - 0) = "--------------------------------------------------"

            ' Adds NewValue.Length - 1 slots, so the loop below copies all grouped value lines
            ' except the last slot.
            ReDim Preserve retStr(retStr.Length + NewValue.Length - 2)

            For kn As Integer = 0 To UBound(NewValue) - 1
                retStr(UBound(retStr) - NewValue.Length + (kn + 2)) = NewValue(kn)
            Next

            ' Adds four slots for the closing separator, the quantity and total, the timestamp and
            ' the URL.
            ReDim Preserve retStr(retStr.Length + 3)

            retStr(UBound(retStr) - 3) = "--------------------------------------------------"
            retStr(UBound(retStr) - 2) = "Qty : " & Qty.ToString & " Total : " & TotalAmt.ToString
            retStr(UBound(retStr) - 1) = drawTimeStamp
            retStr(UBound(retStr) - 0) = URL

        Else

            retStr(0) = "Jackpot : " & UserName
            retStr(1) = "Barcode : " & Barcode
            retStr(2) = Digit
            retStr(3) = DrawDate & " Draw " & DrawTimeSlot
            retStr(4) = "--------------------------------------------------"

            ' Five header lines are followed by every slot of NewValue, written at indexes 5 and
            ' up.
            ReDim Preserve retStr(UBound(retStr) + UBound(NewValue) + 1)

            For idx = 5 To UBound(retStr)
                retStr(idx) = emptystr & NewValue(idx - 5)
            Next

            ReDim Preserve retStr(UBound(retStr) + 3)

            retStr(UBound(retStr) - 3) = emptystr & "--------------------------------------------------"
            retStr(UBound(retStr) - 2) = emptystr & "Qty : " & Qty.ToString & " Total : " & TotalAmt.ToString

            ' A stamp without ':' is read as Unix seconds and formatted as time of day; only the
            ' standard layout does this.
            If Not drawTimeStamp.Contains(":") Then
                drawTimeStamp = Format(GetDateTimeFromUnix(CULng(drawTimeStamp)), "hh:mm:ss")
            End If
            retStr(UBound(retStr) - 1) = emptystr & drawTimeStamp
            retStr(UBound(retStr) - 0) = emptystr & URL
        End If

        ' The lines are printed at size 8 in bold by calling FrmPrint's print handler directly,
        ' and the same array is returned.
        Call FrmPrint.Intializaton(retStr, 8, FontStyle.Bold)
        Call FrmPrint.BtnPrint_Click(Nothing, Nothing)

        PrintBuyReceipt = retStr

    End Function

    ' Update next draw time left
    Private Sub WriteNextDrawLeftTime(TimeLeft As String, SetResultValue As Boolean)

        Try


            LbTimeLeft.Text = TimeLeft

            ' Print is disabled for the final ten seconds before a draw and enabled again after
            ' that.
            If Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second < 10 Then
                BtnPrint.Enabled = False
            Else
                BtnPrint.Enabled = True
            End If

            ' After a draw the results are refreshed and the advance draw times are marked stale
            ' so they are collected again below.
            If SetResultValue Then
                GetWinAmount()
                SetResultValues(Prp_ResultLists, 0)
                Prp_CollectedAdvanceDrawTime = False

                ' When the form is hidden or animation is off, no animation plays, but the flag is
                ' set so the next draw shows one.
                If Prp_ShowResultAnimation And Me.Visible Then
                    ShowResultAmimation()
                Else
                    Prp_ShowResultAnimation = True
                End If

            End If

            If Prp_CollectedAdvanceDrawTime = False Then
                CollectAdvanceDrawTime()
            End If
        Catch Exp As Exception
            ' Errors in the countdown update are swallowed and only printed in debug mode.
            If DEBUG_MODE Then Debug.Print("Failed to process WNDLT " & Exp.Message)
        End Try

    End Sub

    ' Update current time
    Private Sub WriteCurrentTime(CurrentTime As String)
        LbTime.Text = CurrentTime
    End Sub

    ' Update login timeout timer
    Private Sub WriteLoginLifeTime(DoLogout As Boolean)

        LbAgentId.Text = UserName
        UpdateBalanceInformation()
        LbAgentName.Text = RetailerName_120Cards

        ' Each login-lifetime tick re-reads the clock from the latest timestamp.
        Prp_CurrentTime = GetDateTimeFromUnix(Timestamp_120Cards)

        If DoLogout Then
            ' Closing here runs FrmGame_Closed, which stops the processes and returns to the login
            ' form.
            Me.Close()
        End If

    End Sub

#End Region

End Class
