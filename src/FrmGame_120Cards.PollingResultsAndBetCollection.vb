' Runs the game screen's background work and its bet-entry helpers. Worker threads count down to
' the next draw, tick the clock, poll for new results and request game options once a second, and
' they pass each screen write back to the UI thread through BeginInvoke. The countdown and
' result-polling threads share Prp_StopNextDrawLeftTime, Prp_NextDrawLeftTime and
' NextDrawTime_120Cards. When the countdown reaches zero, the poller fetches results, or in manual
' mode moves the draw time forward, and the countdown restarts from the gap between that draw time
' and the clock thread's Prp_CurrentTime. Stored results are drawn into numbered rows of the
' results panel, and the bet helpers read, total and clear the thirty quantity boxes of each suit
' panel.
Option Explicit On
Imports System.Math
Imports System.Threading
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports Newtonsoft.Json
Imports System.Media
Imports System.ComponentModel

Partial Public Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on its own thread until Prp_StopNextDrawLeftTime is set: it shows the countdown, waits
    ''' a second, then steps it down by one second. At 00:00:00 it is refilled from
    ''' NextDrawTime_120Cards. While that value is zero, or the draw time is not yet ahead of
    ''' Prp_CurrentTime, Continue Do skips the decrement, so the screen keeps showing 00:00:00 and
    ''' the check repeats a second later.
    ''' </summary>
    Private Sub ProcessNextDrawLeftTime()

        ' With the draw animation setting off, the thread ends at once and no countdown is shown.
        If ShowDrawAnimation_120Cards = False Then Exit Sub

        Dim ClsAPI As New ClsAPI_120Cards

        Try
            Do Until Prp_StopNextDrawLeftTime = True
                '=============update on form
                BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), False)
                Thread.Sleep(1000)
                ' A screen closed during the sleep is not written to again.
                If Prp_StopNextDrawLeftTime Then Exit Do

                If Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second = 0 Then
                    If NextDrawTime_120Cards = 0 Then Continue Do

                    ' The Unix draw time becomes a DateTime so it can be subtracted from the clock
                    ' thread's last reading.
                    Prp_NextDrawTime = ModHelpers.GetDateTimeFromUnix(NextDrawTime_120Cards)

                    Dim RemainingSeconds As Long = CLng((Prp_NextDrawTime - Prp_CurrentTime).TotalSeconds)

                    If RemainingSeconds = NextDrawTime_120Cards Then
                        Debug.Print(CStr(RemainingSeconds))
                        RemainingSeconds = CLng((Prp_NextDrawTime - Prp_CurrentTime).TotalSeconds)
                    End If

                    If RemainingSeconds < 1 Then Continue Do

                    ' The countdown is a time-of-day value sitting at midnight here, so adding the
                    ' gap sets it directly. A gap of 360 seconds gives 00:06:00, which is written
                    ' at once and then stepped to 00:05:59 below.
                    Prp_NextDrawLeftTime = Prp_NextDrawLeftTime.AddSeconds(RemainingSeconds)

                    BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), False)
                End If
                Prp_NextDrawLeftTime = Prp_NextDrawLeftTime.AddSeconds(-1)

            Loop
        Catch ex As Exception
            ' Any failure ends the countdown thread after the message, and nothing here restarts
            ' it.
            MsgBox("Failed to process next draw time, " & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
    ''' <summary>
    ''' Updates the clock label once a second and stores the time in Prp_CurrentTime, which the
    ''' countdown thread uses to measure the gap to the next draw. The label text comes from Now
    ''' before the sleep, while Prp_CurrentTime is read after it.
    ''' </summary>
    Private Sub ProcessCurrentTime()

        Try
            Do Until Prp_StopCurrentTime = True
                '=============update on form
                BeginInvoke(New WriteCurrentTimeDelegate(AddressOf WriteCurrentTime), Format(Now, "hh:mm:ss tt"))
                Thread.Sleep(1000)
                Prp_CurrentTime = Now

            Loop
        Catch ex As Exception
            MsgBox("Failed to process current time. " & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Polls for new results once a second on its own thread. It stops on the countdown's flag,
    ''' Prp_StopNextDrawLeftTime, and nothing here clears that flag, so a flag left set from an
    ''' earlier stop ends this loop at once unless StartProcessNextDrawLeftTime has reset it.
    ''' </summary>
    Private Sub ProcessGetResultList()

        Dim ClsAPI As New ClsAPI_120Cards
        Dim CallBackResult As Boolean
        Try
            Do Until Prp_StopNextDrawLeftTime = True

                ' Prp_FirstTime is False only before the first pass. The first load fetches the
                ' list without animation, then sets the flag so later passes take the branches
                ' below.
                If Prp_FirstTime = False Then
                    '=============
                    '=============get rid of animation on first loading
                    '=============
                    Prp_ShowResultAnimation = False
                    CallBackResult = GetResultList(False)
                    '=============
                    '=============get rid of animation on first loading
                    '=============

                    Prp_FirstTime = True
                Else


                    If Not ManualSetting_120Cards Then
                        ' A difference between the local and server result counts is taken as new
                        ' results to fetch. If either count is zero, the comparison is skipped.
                        If ResultsCount_120Cards <> 0 And ServerResultsCount_120Cards <> 0 Then
                            If Not ResultsCount_120Cards = ServerResultsCount_120Cards Then


                                If Prp_FirstTime = True And Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second > 0 Then
                                    Prp_ShowResultAnimation = True
                                Else
                                    Prp_ShowResultAnimation = False
                                End If
                                Prp_ShowResultAnimation = True

                                CallBackResult = GetResultList(False)

                                ' Continue Do skips the one-second sleep at the end of the loop,
                                ' so a failed fetch is tried again straight away.
                                If CallBackResult = False Then Continue Do
                            End If
                        End If

                        If Prp_FirstTime = True And Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second = 0 Then
                            ' At 00:00:00 it waits 3.6 seconds before fetching. Meanwhile the
                            ' countdown thread holds the screen at zero until
                            ' NextDrawTime_120Cards gives a later draw.
                            Thread.Sleep(3600)
                            Prp_ShowResultAnimation = True

                            CallBackResult = GetResultList(False)
                            If CallBackResult = False Then Continue Do
                        End If
                    Else
                        If Prp_FirstTime = True And Prp_NextDrawLeftTime.Hour = 0 And Prp_NextDrawLeftTime.Minute = 0 And Prp_NextDrawLeftTime.Second = 0 Then

                            ' Seconds since the Unix epoch, measured from UTC.
                            Dim CurrentDate As ULong = CULng((DateTime.UtcNow - New DateTime(1970, 1, 1, 0, 0, 0)).TotalSeconds)

                            ' Moves the draw time forward in whole 360-second steps to the first
                            ' step at or after now. With a draw time of 1000 and now at 1500, 500
                            ' / 360 rounds up to 2, so the new draw time is 1720.
                            NextDrawTime_120Cards = CULng(NextDrawTime_120Cards + Ceiling((CurrentDate - NextDrawTime_120Cards) / 360) * 360)

                            Prp_NextDrawTime = ModHelpers.GetDateTimeFromUnix(NextDrawTime_120Cards)

                            Prp_ShowResultAnimation = False

                            ' True only rewrites the countdown on screen; no results are requested
                            ' from the API.
                            CallBackResult = GetResultList(True)
                        End If

                        If ResultsCount_120Cards <> 0 And ServerResultsCount_120Cards <> 0 Then
                            If Not ResultsCount_120Cards = ServerResultsCount_120Cards Then


                                Prp_ShowResultAnimation = True

                                CallBackResult = GetResultList(False)

                                If CallBackResult = False Then Continue Do
                            End If
                        End If
                    End If

                End If


                ' Sets the pace for every pass that a failed fetch has not cut short.
                Thread.Sleep(1000)
            Loop
        Catch ex As Exception
            Debug.Print("Failed to get results, " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Asks the API for game options every second until DoUntilProcessGetGameOptions is set. The
    ''' returned flag is stored but never checked.
    ''' </summary>
    Private Sub ProcessGetGameOptions()

        Dim ClsAPI As New ClsAPI_120Cards
        Dim CallBackResult As Boolean
        Try
            Do Until DoUntilProcessGetGameOptions = True
                CallBackResult = ClsAPI.GetGameOptions()
                Thread.Sleep(1000)
            Loop
        Catch ex As Exception
            MsgBox("Failed to get results, " & ex.Message & Erl(), MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the stop flag before starting, so a countdown stopped earlier can run again. The
    ''' result poller also stops on this same flag.
    ''' </summary>
    Private Sub StartProcessNextDrawLeftTime()


        Prp_StopNextDrawLeftTime = False
        ' Threads made this way are foreground threads, so the process stays alive until their
        ' loops see their stop flags.
        Dim ClsThread As New Thread(AddressOf ProcessNextDrawLeftTime)
        ClsThread.Start()

    End Sub
    Private Sub StartProcessCurrentTime()

        Prp_StopCurrentTime = False
        Dim ClsThread As New Thread(AddressOf ProcessCurrentTime)
        ClsThread.Start()

    End Sub
    ''' <summary>
    ''' Unlike the countdown and clock starters, this one clears no flag before starting.
    ''' </summary>
    Private Sub StartProcessGetResultList()


        Dim ClsThread As New Thread(AddressOf ProcessGetResultList)
        ClsThread.Start()

    End Sub

    Private Sub StartProcessGetGameOptions()


        Dim ClsThread As New Thread(AddressOf ProcessGetGameOptions)
        ClsThread.Start()

    End Sub

    ''' <summary>
    ''' Returns True once the countdown has been rewritten on screen. With setNextDrawOnly the API
    ''' is not called at all. Otherwise the countdown is rewritten only after ClsAPI.ResultList
    ''' reports success for Prp_ResultLists, and False is returned on failure.
    ''' </summary>
    Private Function GetResultList(Optional ByVal setNextDrawOnly As Boolean = False) As Boolean

        If setNextDrawOnly Then
            BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), True)
            Return True
        Else
            Dim ClsAPI As New ClsAPI_120Cards

            Dim Result As Boolean = ClsAPI.ResultList(Prp_ResultLists)

            If Result = True Then
                BeginInvoke(New WriteNextDrawLeftTimeDelegate(AddressOf WriteNextDrawLeftTime), Format(Prp_NextDrawLeftTime, "HH:mm:ss"), True)

                Return True
            Else
                Return False
            End If
        End If


    End Function
    ''' <summary>
    ''' Fills the results panel row by row: entry Start goes to row 1 (TbResult1, LbResultTime1,
    ''' LbBonus1, LbCard1), the next entry to row 2, and so on. A field whose control is not found
    ''' is skipped. The first entry with no number marks the row whose time label the view scrolls
    ''' to.
    ''' </summary>
    Private Sub SetResultValues(ByVal ResultLists() As ClsAPI_120Cards.StructResultList, Optional ByVal Start As Integer = 0)

        Try
            Dim RowCount As Integer = 0



            If ResultLists Is Nothing Then Exit Sub

            Dim ScrollToControl As Control = Nothing

            For i = Start To UBound(ResultLists) Step 1

                Dim DNumber, DTime, DCard As String
                DNumber = "TbResult" + (RowCount + 1).ToString
                DTime = "LbResultTime" + (RowCount + 1).ToString


                Dim FindControl() As Control = Me.PnlResultPanel.Controls.Find(DNumber, False)
                Dim FindControl_Time() As Control = Me.PnlResultPanel.Controls.Find(DTime, False)
                Dim TbFound As TextBox
                Dim LbTimeFound As Label


                ' Controls.Find returns an empty array when nothing matches, so UBound > -1 is the
                ' test that actually finds the control.
                If Not FindControl Is Nothing Then
                    If UBound(FindControl) > -1 Then
                        TbFound = CType(FindControl(0), TextBox)

                        If CDbl(ResultLists(i).datanumber) > -1 Then


                            If ResultLists(i).datanumber <> Nothing Then
                                TbFound.Text = Format(Convert.ToInt32(ResultLists(i).datanumber), "00")

                                ' LastResult_120Cards ends up holding the number of the last
                                ' numbered entry in the list.
                                LastResult_120Cards = ResultLists(i).datanumber
                            Else
                                TbFound.Text = ""
                                If ScrollToControl Is Nothing Then
                                    ScrollToControl = FindControl_Time(0)
                                End If
                            End If

                            If ResultLists(i).color <> Nothing Then
                                TbFound.ForeColor = Color.FromName(ResultLists(i).color)
                            Else
                                Dim strTBName As String = "TbResult" + (RowCount + 1).ToString
                                Dim FindControlTb() As Control = Me.PnlResultPanel.Controls.Find(strTBName, False)
                                If Not FindControlTb Is Nothing Then
                                    If UBound(FindControlTb) > -1 Then
                                        Dim TbFoundPast As TextBox = CType(FindControlTb(0), TextBox)
                                        If TbFoundPast.ForeColor = Color.Blue Then

                                            TbFound.ForeColor = Color.Red
                                        Else
                                            TbFound.ForeColor = Color.Blue

                                        End If

                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                If Not FindControl_Time Is Nothing Then
                    If UBound(FindControl_Time) > -1 Then
                        LbTimeFound = CType(FindControl_Time(0), Label)

                        ' An empty timeslot leaves the label's earlier text and visibility
                        ' unchanged.
                        If ResultLists(i).timeslot <> "" Then


                            LbTimeFound.Text = ResultLists(i).timeslot
                            LbTimeFound.Visible = True

                        End If
                    End If
                End If

                '==============for bonus
                DTime = "LbBonus" + (RowCount + 1).ToString
                FindControl = Me.PnlResultPanel.Controls.Find(DTime, False)


                If Not FindControl Is Nothing Then
                    If UBound(FindControl) > -1 Then
                        Dim LbBonusFound As Label = CType(FindControl(0), Label)

                        ' The bonus shows only when datax is present and not zero. Otherwise the
                        ' label is reset to 0 and hidden, so a row reused for a new list drops an
                        ' old bonus.
                        If ResultLists(i).datax <> "" AndAlso Not CDbl(ResultLists(i).datax) = 0 Then

                            LbBonusFound.Text = ResultLists(i).datax
                            LbBonusFound.Visible = True
                        Else
                            LbBonusFound.Text = CStr(0)
                            LbBonusFound.Visible = False
                        End If
                    End If
                End If
                '==============for bonus
                '=============FOR CARD
                DCard = "LbCard" + (RowCount + 1).ToString
                FindControl = Me.PnlResultPanel.Controls.Find(DCard, False)


                If Not FindControl Is Nothing Then
                    If UBound(FindControl) > -1 Then
                        Dim LbCardFound As Label = CType(FindControl(0), Label)

                        If ResultLists(i).card <> "" Then

                            ' The card name selects an image by key, so spades becomes Spades.png.
                            LbCardFound.ImageKey = StrConv(ResultLists(i).card, VbStrConv.ProperCase) + ".png"

                            LbCardFound.Visible = True
                        Else
                            LbCardFound.Visible = False
                        End If
                    End If
                End If
                '=============

                RowCount += 1
            Next

            ' Mono takes the control's place in PnlResultPanel for its place in the view, which holds
            ' only with the view at the top. A hidden screen scrolls once it is shown again.
            If Not Visible Then Exit Sub
            PnlResultPanelContainer.AutoScrollPosition = New Point(0, 0)
            PnlResultPanelContainer.ScrollControlIntoView(ScrollToControl)


        Catch ex As Exception
            MsgBox("Failed to process Results " & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Redraws the stored results each time the screen becomes visible, which also performs the
    ''' scroll that was skipped while it was hidden.
    ''' </summary>
    Private Sub FrmGame_120Cards_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then SetResultValues(Prp_ResultLists)
    End Sub


    ''' <summary>
    ''' Builds bet text for one suit panel and adds its quantities to TotalQty by reference without
    ''' resetting it, so several calls can share one running total. The panel's Tag must be one of
    ''' the four suit keys, since it picks both the symbol and the box names Tb&lt;Tag&gt;00 to
    ''' Tb&lt;Tag&gt;29.
    ''' </summary>
    Private Function GetDigitsAndValues(Optional ByRef TotalQty As Integer = 0, Optional ByVal QtyMultiply As Integer = 1, Optional ByVal CardPanel As Panel = Nothing) As String
        Dim strInsertValue As String = ""


        Dim FoundTextBox() As Control
        Dim CardColor As New Collection
        With CardColor
            .Add("♠", "Spades")
            .Add("♦", "Diamonds")
            .Add("♥", "Hearts")
            .Add("♣", "Clubs")

        End With

        For i = 0 To 29 Step 1


            FoundTextBox = CardPanel.Controls.Find("Tb" + CardPanel.Tag + Format(i, "00"), False)


            If FoundTextBox.Length > 0 Then
                With CType(FoundTextBox(0), TextBox)
                    ' Val reads only the leading number, so blank or non-numeric boxes count as 0
                    ' and are skipped.
                    If Val(.Text) > 0 Then


                        ' Box i stands for number i + 1, and its quantity is scaled by
                        ' QtyMultiply. A 3 in TbSpades04 with QtyMultiply 2 gives "♠ 05-6;" and
                        ' adds 6 to TotalQty.
                        strInsertValue += CardColor(CardPanel.Tag) + " " + Format(i + 1, "00") + "-" + (Val(.Text) * QtyMultiply).ToString + ";"

                        TotalQty = CInt(TotalQty + Val(.Text) * QtyMultiply)
                    End If
                End With
            End If
        Next

        Return strInsertValue
    End Function

    ''' <summary>
    ''' Builds one #-delimited fragment per filled box, each ending in a comma. Titles run on across
    ''' panels in steps of 30 per index, so box 04 on panel index 1 gets title 35. The value is the
    ''' box text as typed, and the card is the lower-cased Tag.
    ''' </summary>
    Private Function GetDigitsAndValuesForAPI(ByVal CardPanelIndex As Integer, ByVal CardPanel As Panel) As String
        Dim strInsertValue As String = ""


        Dim FoundTextBox() As Control


        For i = 0 To 29 Step 1


            FoundTextBox = CardPanel.Controls.Find("Tb" + CardPanel.Tag + Format(i, "00"), False)

            If FoundTextBox.Length > 0 Then
                With CType(FoundTextBox(0), TextBox)
                    If Val(.Text) > 0 Then


                        strInsertValue += "{#title#:#" + Format(i + 1 + CardPanelIndex * 30, "00") + "#,#value#:#" + .Text + "#,#card#:#" + CardPanel.Tag.ToLower + "#},"

                    End If


                End With

            End If
        Next

        If strInsertValue.Length > 0 Then
            Return strInsertValue
        Else
            Return ""
        End If


    End Function

    ''' <summary>
    ''' Resets every bet input: the four suit matrices at indices 0 to 4 by 0 to 5, the extra boxes
    ''' named from FromGame, the thirty boxes of each panel, and the ticket count.
    ''' </summary>
    Private Sub ClearDigitsValues()
        Dim ClearPanel() As Panel = {PnlSpades, PnlDiamonds, PnlHearts, PnlClubs}
        Dim FromGame() As Integer = {5, 611, 1217, 1823, 2429}

        For i = 0 To 4 Step 1
            For j = 0 To 5 Step 1
                Prp_Spades_DigitMatrix(i, j) = 0
                Prp_Diamonds_DigitMatrix(i, j) = 0
                Prp_Hearts_DigitMatrix(i, j) = 0
                Prp_Clubs_DigitMatrix(i, j) = 0

            Next
        Next

        Dim FoundTextBox() As Control
        For i = 0 To UBound(ClearPanel) Step 1
            For Each Item In FromGame
                ' These boxes are searched among the form's own top-level controls, not inside the
                ' panel. For a panel tagged Spades, 5 becomes TbSpades0005.
                FoundTextBox = Me.Controls.Find("Tb" + ClearPanel(i).Tag + (CType(Item, Integer).ToString("D4")), False)


                If FoundTextBox.Length > 0 Then
                    With CType(FoundTextBox(0), TextBox)
                        .Text = ""

                    End With
                End If
            Next


            For k = 0 To 29 Step 1
                FoundTextBox = ClearPanel(i).Controls.Find("Tb" + ClearPanel(i).Tag + Format(k, "00"), False)


                If FoundTextBox.Length > 0 Then
                    With CType(FoundTextBox(0), TextBox)
                        .Text = ""

                    End With
                End If


            Next
        Next

        LbTicket.Text = ""


    End Sub


    ''' <summary>
    ''' Counts tickets as the sum of all box quantities on the four suit panels, passing one total
    ''' through each call and ignoring the returned text. A 2 in a spades box and a 3 in a clubs box
    ''' show 5.
    ''' </summary>
    Private Sub CalTotalTickets()

        Dim QtyTotal As Integer

        GetDigitsAndValues(QtyTotal, 1, PnlSpades)
        GetDigitsAndValues(QtyTotal, 1, PnlDiamonds)
        GetDigitsAndValues(QtyTotal, 1, PnlHearts)
        GetDigitsAndValues(QtyTotal, 1, PnlClubs)

        LbTicket.Text = QtyTotal.ToString

    End Sub


End Class
