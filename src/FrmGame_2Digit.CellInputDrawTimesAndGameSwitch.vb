' Runs the two-digit game screen, a 10 by 10 grid of number boxes Tb00 to Tb99 plus the boxes at
' the left (Tb0009 to Tb9099) and right (TbE0 to TbE9) of each row, and moves the caret between
' them with the arrow keys using each grid box's Tag as its cell number. A KeyPress in a grid box
' sets Prp_CalDigitValue and the following KeyUp consumes it, so CalDigitValue runs once per typed
' key with the new text in place. CbDrawTime sets the Prp_AdvanceDraw multiplier, which
' LbTicket_TextChanged combines with Lb200 and LbTicket to fill TbTsnResult. Other handlers claim
' a ticket by barcode, fill random cells, show result animations, toggle the phone label to the
' balance, and hand control to the other game forms.
Partial Public Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When checked, ShowResultAnimation returns before it fills or shows the animation form.
    ''' </summary>
    Friend WithEvents CkbNoAnimation As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Shows either ContactPhone_2Digit or the balance; LbPhone_Click switches between the two and
    ''' sets whether UpdateBalanceInformation may rewrite it.
    ''' </summary>
    Friend WithEvents LbPhone As System.Windows.Forms.Label
    Friend WithEvents BtnBetDetails As System.Windows.Forms.Button
    Friend WithEvents BtnClear As System.Windows.Forms.Button
    Friend WithEvents BtnReport As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents Lb200 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds Val(Lb200) × Val(LbTicket) × Prp_AdvanceDraw, recomputed whenever the ticket count or
    ''' the draw choice changes.
    ''' </summary>
    Friend WithEvents TbTsnResult As System.Windows.Forms.TextBox
    Friend WithEvents LbWinRs As System.Windows.Forms.Label
    Private Delegate Sub GetGameOptionsDelegate()
    Private Delegate Sub GetResultListDelegate()
    Private Delegate Sub WriteCurrentTimeDelegate(ByVal CurrentTime As String)
    Private Delegate Sub WriteLoginLifeTimeDelegate(ByVal DoLogout As Boolean)
    Private Delegate Sub WriteNextDrawLeftTimeDelegate(ByVal TimeLeft As String, ByVal SetResultValue As Boolean)

    Private Sub Tb00_99_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tb00.KeyPress, Tb01.KeyPress, Tb02.KeyPress, Tb03.KeyPress, Tb04.KeyPress, Tb05.KeyPress, Tb06.KeyPress, Tb07.KeyPress, Tb08.KeyPress, Tb09.KeyPress, _
    Tb10.KeyPress, Tb11.KeyPress, Tb12.KeyPress, Tb13.KeyPress, Tb14.KeyPress, Tb15.KeyPress, Tb16.KeyPress, Tb17.KeyPress, Tb18.KeyPress, Tb19.KeyPress, _
    Tb20.KeyPress, Tb21.KeyPress, Tb22.KeyPress, Tb23.KeyPress, Tb24.KeyPress, Tb25.KeyPress, Tb26.KeyPress, Tb27.KeyPress, Tb28.KeyPress, Tb29.KeyPress, _
    Tb30.KeyPress, Tb31.KeyPress, Tb32.KeyPress, Tb33.KeyPress, Tb34.KeyPress, Tb35.KeyPress, Tb36.KeyPress, Tb37.KeyPress, Tb38.KeyPress, Tb39.KeyPress, _
    Tb40.KeyPress, Tb41.KeyPress, Tb42.KeyPress, Tb43.KeyPress, Tb44.KeyPress, Tb45.KeyPress, Tb46.KeyPress, Tb47.KeyPress, Tb48.KeyPress, Tb49.KeyPress, _
    Tb50.KeyPress, Tb51.KeyPress, Tb52.KeyPress, Tb53.KeyPress, Tb54.KeyPress, Tb55.KeyPress, Tb56.KeyPress, Tb57.KeyPress, Tb58.KeyPress, Tb59.KeyPress, _
    Tb60.KeyPress, Tb61.KeyPress, Tb62.KeyPress, Tb63.KeyPress, Tb64.KeyPress, Tb65.KeyPress, Tb66.KeyPress, Tb67.KeyPress, Tb68.KeyPress, Tb69.KeyPress, _
    Tb70.KeyPress, Tb71.KeyPress, Tb72.KeyPress, Tb73.KeyPress, Tb74.KeyPress, Tb75.KeyPress, Tb76.KeyPress, Tb77.KeyPress, Tb78.KeyPress, Tb79.KeyPress, _
    Tb80.KeyPress, Tb81.KeyPress, Tb82.KeyPress, Tb83.KeyPress, Tb84.KeyPress, Tb85.KeyPress, Tb86.KeyPress, Tb87.KeyPress, Tb88.KeyPress, Tb89.KeyPress, _
    Tb90.KeyPress, Tb91.KeyPress, Tb92.KeyPress, Tb93.KeyPress, Tb94.KeyPress, Tb95.KeyPress, Tb96.KeyPress, Tb97.KeyPress, Tb98.KeyPress, Tb99.KeyPress
        ' The flag is set before the key is filtered, so a rejected key still makes the next KeyUp
        ' recalculate. Arrow keys raise no KeyPress, so moving around the grid never recalculates.
        Prp_CalDigitValue = True
        Dim TbInp As TextBox = sender
        ' Backspace (char 8) first selects the whole entry, so the default backspace handling
        ' clears the cell instead of removing one digit.
        If e.KeyChar = Convert.ToChar(8I) Then TbInp.SelectAll()
        ' Control characters such as backspace pass through; letters, spaces and punctuation are
        ' swallowed, so a cell only ever gains digits from typing.
        If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub LbTicket_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbTicket.TextChanged
        ' Val gives 0 for empty or non-numeric text, so a blank label makes the result 0. Example:
        ' Lb200 "2", LbTicket "15" and "Next  5" chosen give 2 × 15 × 5 = 150.
        TbTsnResult.Text = (Val(Lb200.Text) * Val(LbTicket.Text) * Prp_AdvanceDraw).ToString()
    End Sub

    Private Sub Tb_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tb00.KeyUp, Tb01.KeyUp, Tb02.KeyUp, Tb03.KeyUp, Tb04.KeyUp, Tb05.KeyUp, Tb06.KeyUp, Tb07.KeyUp, Tb08.KeyUp, Tb09.KeyUp, _
    Tb10.KeyUp, Tb11.KeyUp, Tb12.KeyUp, Tb13.KeyUp, Tb14.KeyUp, Tb15.KeyUp, Tb16.KeyUp, Tb17.KeyUp, Tb18.KeyUp, Tb19.KeyUp, _
    Tb20.KeyUp, Tb21.KeyUp, Tb22.KeyUp, Tb23.KeyUp, Tb24.KeyUp, Tb25.KeyUp, Tb26.KeyUp, Tb27.KeyUp, Tb28.KeyUp, Tb29.KeyUp, _
    Tb30.KeyUp, Tb31.KeyUp, Tb32.KeyUp, Tb33.KeyUp, Tb34.KeyUp, Tb35.KeyUp, Tb36.KeyUp, Tb37.KeyUp, Tb38.KeyUp, Tb39.KeyUp, _
    Tb40.KeyUp, Tb41.KeyUp, Tb42.KeyUp, Tb43.KeyUp, Tb44.KeyUp, Tb45.KeyUp, Tb46.KeyUp, Tb47.KeyUp, Tb48.KeyUp, Tb49.KeyUp, _
    Tb50.KeyUp, Tb51.KeyUp, Tb52.KeyUp, Tb53.KeyUp, Tb54.KeyUp, Tb55.KeyUp, Tb56.KeyUp, Tb57.KeyUp, Tb58.KeyUp, Tb59.KeyUp, _
    Tb60.KeyUp, Tb61.KeyUp, Tb62.KeyUp, Tb63.KeyUp, Tb64.KeyUp, Tb65.KeyUp, Tb66.KeyUp, Tb67.KeyUp, Tb68.KeyUp, Tb69.KeyUp, _
    Tb70.KeyUp, Tb71.KeyUp, Tb72.KeyUp, Tb73.KeyUp, Tb74.KeyUp, Tb75.KeyUp, Tb76.KeyUp, Tb77.KeyUp, Tb78.KeyUp, Tb79.KeyUp, _
    Tb80.KeyUp, Tb81.KeyUp, Tb82.KeyUp, Tb83.KeyUp, Tb84.KeyUp, Tb85.KeyUp, Tb86.KeyUp, Tb87.KeyUp, Tb88.KeyUp, Tb89.KeyUp, _
    Tb90.KeyUp, Tb91.KeyUp, Tb92.KeyUp, Tb93.KeyUp, Tb94.KeyUp, Tb95.KeyUp, Tb96.KeyUp, Tb97.KeyUp, Tb98.KeyUp, Tb99.KeyUp
        ' KeyUp comes after the TextBox has applied the key, so CalDigitValue sees the updated
        ' text; clearing the flag stops a second KeyUp from recalculating again.
        If Prp_CalDigitValue Then
            CalDigitValue(sender)
            Prp_CalDigitValue = False
        End If
    End Sub

    Private Sub Tb_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tb00.KeyDown, Tb01.KeyDown, Tb02.KeyDown, Tb03.KeyDown, Tb04.KeyDown, Tb05.KeyDown, Tb06.KeyDown, Tb07.KeyDown, Tb08.KeyDown, Tb09.KeyDown, _
        Tb10.KeyDown, Tb11.KeyDown, Tb12.KeyDown, Tb13.KeyDown, Tb14.KeyDown, Tb15.KeyDown, Tb16.KeyDown, Tb17.KeyDown, Tb18.KeyDown, Tb19.KeyDown, _
        Tb20.KeyDown, Tb21.KeyDown, Tb22.KeyDown, Tb23.KeyDown, Tb24.KeyDown, Tb25.KeyDown, Tb26.KeyDown, Tb27.KeyDown, Tb28.KeyDown, Tb29.KeyDown, _
        Tb30.KeyDown, Tb31.KeyDown, Tb32.KeyDown, Tb33.KeyDown, Tb34.KeyDown, Tb35.KeyDown, Tb36.KeyDown, Tb37.KeyDown, Tb38.KeyDown, Tb39.KeyDown, _
        Tb40.KeyDown, Tb41.KeyDown, Tb42.KeyDown, Tb43.KeyDown, Tb44.KeyDown, Tb45.KeyDown, Tb46.KeyDown, Tb47.KeyDown, Tb48.KeyDown, Tb49.KeyDown, _
        Tb50.KeyDown, Tb51.KeyDown, Tb52.KeyDown, Tb53.KeyDown, Tb54.KeyDown, Tb55.KeyDown, Tb56.KeyDown, Tb57.KeyDown, Tb58.KeyDown, Tb59.KeyDown, _
        Tb60.KeyDown, Tb61.KeyDown, Tb62.KeyDown, Tb63.KeyDown, Tb64.KeyDown, Tb65.KeyDown, Tb66.KeyDown, Tb67.KeyDown, Tb68.KeyDown, Tb69.KeyDown, _
        Tb70.KeyDown, Tb71.KeyDown, Tb72.KeyDown, Tb73.KeyDown, Tb74.KeyDown, Tb75.KeyDown, Tb76.KeyDown, Tb77.KeyDown, Tb78.KeyDown, Tb79.KeyDown, _
        Tb80.KeyDown, Tb81.KeyDown, Tb82.KeyDown, Tb83.KeyDown, Tb84.KeyDown, Tb85.KeyDown, Tb86.KeyDown, Tb87.KeyDown, Tb88.KeyDown, Tb89.KeyDown, _
        Tb90.KeyDown, Tb91.KeyDown, Tb92.KeyDown, Tb93.KeyDown, Tb94.KeyDown, Tb95.KeyDown, Tb96.KeyDown, Tb97.KeyDown, Tb98.KeyDown, Tb99.KeyDown
        ' Down adds 10 to the Tag, which must hold the cell number 0–99, and wraps from the bottom
        ' row to the top: Tag 95 gives 105, then 5, so Tb05 is selected.
        If e.KeyCode = Keys.Down Then
            Dim TbInp As TextBox = CType(sender, System.Windows.Forms.TextBox)
            Dim Inp As Integer = TbInp.Tag + 10
            If Inp >= 100 Then Inp = Inp - 100
            ' Controls.Find with searchAllChildren False looks only at the form's direct children,
            ' so the grid boxes must sit directly on the form for navigation to find them.
            Dim TBArry As Control() = Me.Controls.Find("Tb" & Format(Inp, "00"), False)
            If Not TBArry Is Nothing Then
                If TBArry.Length > 0 Then
                    Dim TBx As TextBox = CType(TBArry(0), TextBox)
                    TBx.Select()
                    TBx.SelectAll()
                    ' Orange marks the cell that just received focus; Tb00_99_LostFocus turns it
                    ' white again when focus moves on.
                    TBx.BackColor = Color.Orange
                End If
            End If
        End If
        If e.KeyCode = Keys.Up Then
            Dim TbInp As TextBox = CType(sender, System.Windows.Forms.TextBox)
            ' Up subtracts 10 and wraps from the top row to the bottom: Tag 3 gives -7, then 93,
            ' so Tb93 is selected.
            Dim Inp As Integer = TbInp.Tag - 10
            If Inp < 0 Then Inp = Inp + 100
            Dim TBArry As Control() = Me.Controls.Find("Tb" & Format(Inp, "00"), False)
            If Not TBArry Is Nothing Then
                If TBArry.Length > 0 Then
                    Dim TBx As TextBox = CType(TBArry(0), TextBox)
                    TBx.Select()
                    TBx.SelectAll()
                    TBx.BackColor = Color.Orange
                End If
            End If
        End If
        If e.KeyCode = Keys.Left Then
            Dim TbInp As TextBox = CType(sender, System.Windows.Forms.TextBox)
            Dim Inp As Integer
            Dim TBArry As Control()
            ' Index i holds the number in the name of the box left of row i; index 0 holds 9 so
            ' that the four-digit format below yields "Tb0009".
            Dim TBx2() As Integer = {9, 1019, 2029, 3039, 4049, 5059, 6069, 7079, 8089, 9099}
            Select Case TbInp.Tag
                ' Only the first column jumps out of the grid to the row's left box, and that box
                ' is not coloured orange.
                Case Is = 0, 10, 20, 30, 40, 50, 60, 70, 80, 90
                    ' The row index is the first character of the two-digit Tag: Tag 30 formats as
                    ' "30", gives "3", picks 3039 and selects Tb3039.
                    Inp = TBx2(Val(Mid(Format(Val(TbInp.Tag), "00"), 1, 1)))
                    TBArry = Me.Controls.Find("Tb" & Format(Inp, "0000"), False)
                    If Not TBArry Is Nothing Then
                        If TBArry.Length > 0 Then
                            Dim TBx As TextBox = CType(TBArry(0), TextBox)
                            TBx.Select()
                            TBx.SelectAll()
                        End If
                    End If
                Case Else
                    ' Any other cell moves one column left within its row, for example Tag 47
                    ' selects Tb46.
                    Inp = TbInp.Tag - 1
                    TBArry = Me.Controls.Find("Tb" & Format(Inp, "00"), False)
                    If Not TBArry Is Nothing Then
                        If TBArry.Length > 0 Then
                            Dim TBx As TextBox = CType(TBArry(0), TextBox)
                            TBx.Select()
                            TBx.SelectAll()
                            TBx.BackColor = Color.Orange
                        End If
                    End If
            End Select
        End If
        If e.KeyCode = Keys.Right Then
            Dim TbInp As TextBox = sender
            Dim Inp As Integer = CType(TbInp.Tag, Integer)
            Dim TBArry As Control()
            Select Case TbInp.Tag
                ' From the last column the caret goes to the row's right box: Tag 59 formats as
                ' "59", its first character is "5", so TbE5 is selected.
                Case Is = 9, 19, 29, 39, 49, 59, 69, 79, 89, 99
                    TBArry = Me.Controls.Find("TbE" & Mid(Format(Inp, "00"), 1, 1), False)
                    If Not TBArry Is Nothing Then
                        If TBArry.Length > 0 Then
                            Dim TBx As TextBox = CType(TBArry(0), TextBox)
                            TBx.Select()
                            TBx.SelectAll()
                        End If
                    End If
                Case Else
                    ' Other cells move one column right, for example Tag 42 selects Tb43.
                    Inp = TbInp.Tag + 1
                    TBArry = Me.Controls.Find("Tb" & Format(Inp, "00"), False)
                    If Not TBArry Is Nothing Then
                        If TBArry.Length > 0 Then
                            Dim TBx As TextBox = CType(TBArry(0), TextBox)
                            TBx.Select()
                            TBx.SelectAll()
                            TBx.BackColor = Color.Orange
                        End If
                    End If
            End Select
        End If
    End Sub

    Private Sub Tb_KeyDown_OBSL(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tb00.KeyDown, Tb01.KeyDown, Tb02.KeyDown, Tb03.KeyDown, Tb04.KeyDown, Tb05.KeyDown, Tb06.KeyDown, Tb07.KeyDown, Tb08.KeyDown, Tb09.KeyDown, _
        Tb10.KeyDown, Tb11.KeyDown, Tb12.KeyDown, Tb13.KeyDown, Tb14.KeyDown, Tb15.KeyDown, Tb16.KeyDown, Tb17.KeyDown, Tb18.KeyDown, Tb19.KeyDown, _
        Tb20.KeyDown, Tb21.KeyDown, Tb22.KeyDown, Tb23.KeyDown, Tb24.KeyDown, Tb25.KeyDown, Tb26.KeyDown, Tb27.KeyDown, Tb28.KeyDown, Tb29.KeyDown, _
        Tb30.KeyDown, Tb31.KeyDown, Tb32.KeyDown, Tb33.KeyDown, Tb34.KeyDown, Tb35.KeyDown, Tb36.KeyDown, Tb37.KeyDown, Tb38.KeyDown, Tb39.KeyDown, _
        Tb40.KeyDown, Tb41.KeyDown, Tb42.KeyDown, Tb43.KeyDown, Tb44.KeyDown, Tb45.KeyDown, Tb46.KeyDown, Tb47.KeyDown, Tb48.KeyDown, Tb49.KeyDown, _
        Tb50.KeyDown, Tb51.KeyDown, Tb52.KeyDown, Tb53.KeyDown, Tb54.KeyDown, Tb55.KeyDown, Tb56.KeyDown, Tb57.KeyDown, Tb58.KeyDown, Tb59.KeyDown, _
        Tb60.KeyDown, Tb61.KeyDown, Tb62.KeyDown, Tb63.KeyDown, Tb64.KeyDown, Tb65.KeyDown, Tb66.KeyDown, Tb67.KeyDown, Tb68.KeyDown, Tb69.KeyDown, _
        Tb70.KeyDown, Tb71.KeyDown, Tb72.KeyDown, Tb73.KeyDown, Tb74.KeyDown, Tb75.KeyDown, Tb76.KeyDown, Tb77.KeyDown, Tb78.KeyDown, Tb79.KeyDown, _
        Tb80.KeyDown, Tb81.KeyDown, Tb82.KeyDown, Tb83.KeyDown, Tb84.KeyDown, Tb85.KeyDown, Tb86.KeyDown, Tb87.KeyDown, Tb88.KeyDown, Tb89.KeyDown, _
        Tb90.KeyDown, Tb91.KeyDown, Tb92.KeyDown, Tb93.KeyDown, Tb94.KeyDown, Tb95.KeyDown, Tb96.KeyDown, Tb97.KeyDown, Tb98.KeyDown, Tb99.KeyDown

        Dim TbInp As TextBox = CType(sender, System.Windows.Forms.TextBox)
    End Sub

    Private Sub LbPhone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbPhone.Click
        Dim LbPhone As Label = CType(sender, Label)
        ' First click replaces the phone number with the balance to two decimals and lets
        ' UpdateBalanceInformation keep it current; the next click restores the phone number and
        ' stops those updates. The local LbPhone is the clicked label from sender.
        If LbPhone.Text = ContactPhone_2Digit Then
            LbPhone.Text = Format(Balance, "0.00")
            Prp_UpdateBalanceInfo = True
        Else
            LbPhone.Text = ContactPhone_2Digit
            Prp_UpdateBalanceInfo = False
        End If
    End Sub

    Public Sub UpdateBalanceInformation()
        ' Writes only while the balance view is active, so the phone number is not overwritten.
        If Prp_UpdateBalanceInfo Then
            LbPhone.Text = Format(Balance, "0.00")
        End If
    End Sub

    Private Sub GetWinAmount()
        ' Copies the last game message and the winning amount, prefixed with "RS. ", into their
        ' labels.
        Lbresulttm.Text = GameMessage
        LbWinRs.Text = "RS. " & WinAmount_2Digit.ToString
    End Sub

    Private Sub CollectAdvanceDrawTime()
        ' Returns once the next draw has passed, leaving the list unchanged and
        ' Prp_CollectedAdvanceDrawTime not set by this call.
        If Prp_NextDrawTime < Now Then Exit Sub
        CbDrawTime.Items.Clear()
        Dim DAcitve As Boolean
        Dim Tmp As Date = Prp_NextDrawTime
        ' Today's date is formatted and joined with 11:59 PM, and the text is then parsed back
        ' into a Date with the current culture's rules.
        Dim LastSlotTime As Date = CType(Format(Now, "dd-MMM-yy") & " 11:59:00 PM", Date)
        If NO_ADVANCE_INDIVIDUAL_TIME_2Digit = 0 Then
            ' One slot every 6 minutes up to LastSlotTime. From 11:42 PM this yields 11:42, 11:48
            ' and 11:54 PM, since 12:00 AM exceeds LastSlotTime. If the next draw falls after
            ' LastSlotTime, no slot is added and only the Text set below shows it.
            While Tmp <= LastSlotTime
                CbDrawTime.Items.Add(Format(Tmp, "hh:mm tt"))
                ' DAcitve puts the six "Next N" options right after the first slot only, so the
                ' list reads: next draw, Next 5 to Next 30, then the later slots.
                If Not DAcitve Then
                    CbDrawTime.Items.AddRange(New Object() {"Next  5", "Next 10", "Next 15", "Next 20", "Next 25", "Next 30"})
                    DAcitve = True
                End If
                Tmp = Tmp.AddMinutes(6)
            End While
        Else
            ' With individual advance times turned off by a nonzero setting, only the next draw
            ' and the "Next N" options are offered.
            CbDrawTime.Items.Add(Format(Tmp, "hh:mm tt"))
            If Not DAcitve Then
                CbDrawTime.Items.AddRange(New Object() {"Next  5", "Next 10", "Next 15", "Next 20", "Next 25", "Next 30"})
                DAcitve = True
            End If
        End If
        ' Setting Text raises CbDrawTime_TextChanged, and since a time matches no "Next" item,
        ' Prp_AdvanceDraw is reset to 1 each time the list is rebuilt.
        CbDrawTime.Text = Format(Prp_NextDrawTime, "hh:mm tt")
        CbDrawTime.Enabled = True

        Prp_CollectedAdvanceDrawTime = True
    End Sub

    Private Sub CbDrawTime_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CbDrawTime.TextChanged, CbDrawTime.SelectedIndexChanged
        ' The comparisons are exact, so "Next  5" needs its two spaces to match the list item. Any
        ' other text, including a chosen time slot, counts as a single draw.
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
        ' Calls the ticket handler directly so that TbTsnResult uses the new multiplier; that
        ' handler does not read its arguments.
        LbTicket_TextChanged(Nothing, Nothing)
    End Sub

    Private Sub ShowResultAnimation()
        If blockResults_2Digit Then Exit Sub
        Dim StartTime As Date = Now

        If CkbNoAnimation.Checked Then Exit Sub

        ' Reads the result entry at index ResultsCount_2Digit; an empty double, third or fourth
        ' result is shown as "X".
        FrmResultAnim_2Digit.DrawNumber = CInt(Prp_ResultLists(ResultsCount_2Digit).datanumber)
        FrmResultAnim_2Digit.DoubleResult = IIf(Prp_ResultLists(ResultsCount_2Digit).double_result = "", "X", Prp_ResultLists(ResultsCount_2Digit).double_result)
        FrmResultAnim_2Digit.ThirdResult = IIf(Prp_ResultLists(ResultsCount_2Digit).third_result = "", "X", Prp_ResultLists(ResultsCount_2Digit).third_result)
        FrmResultAnim_2Digit.FourthResult = IIf(Prp_ResultLists(ResultsCount_2Digit).fourth_result = "", "X", Prp_ResultLists(ResultsCount_2Digit).fourth_result)
        FrmResultAnim_2Digit.DrawTime = Prp_ResultLists(ResultsCount_2Digit).timeslot
        FrmResultAnim_2Digit.DrawBonus = Prp_ResultLists(ResultsCount_2Digit).datax
        ' Refresh paints the animation form at once instead of waiting for the message loop.
        FrmResultAnim_2Digit.Show()
        FrmResultAnim_2Digit.Refresh()
    End Sub

    Private Sub BtnAnyDesk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnyDesk.Click
        Try
            ' Clearing TopMost lets the launched program's window appear in front of this form.
            Me.TopMost = False
            Dim AnyDeskPath As String = "C:\Program Files (x86)\AnyDesk\AnyDesk.exe"
            ' Tries the x86 Program Files path first, then the plain Program Files path, and shows
            ' a message when neither file exists; any launch exception is reported instead of
            ' being thrown.
            If My.Computer.FileSystem.FileExists(AnyDeskPath) Then
                Dim OpnFrm As Integer = Shell(AnyDeskPath, AppWinStyle.MinimizedFocus)
            Else
                Dim AnyDeskPath2 As String = "C:\Program Files\AnyDesk\AnyDesk.exe"
                If My.Computer.FileSystem.FileExists(AnyDeskPath2) Then
                    Dim OpnFrm As Integer = Shell(AnyDeskPath2, AppWinStyle.MinimizedFocus)
                Else
                    MsgBox("AnyDesk has not installed or file not found!", MsgBoxStyle.Critical)
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub BtnLP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnLP.Click
        Dim Randnum As New Random()
        ' Val makes empty input 0, which clears the grid and fills nothing.
        Dim inpval As Integer = Val(TbLP.Text)
        Dim listnum As New List(Of Integer)
        Dim RandNo As Integer = Randnum.Next(0, 100)
        Dim TbInp As TextBox
        Dim TBArry As Control()
        ' The cap at 99 keeps the search for an unused number finite: after k passes listnum holds
        ' 1 + k numbers, so with 99 cells the last new number is drawn when 99 of the 100 are used
        ' and one remains.
        If inpval > 99 Then
            MsgBox("Please enter number between 1 to 99", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The grid is cleared first, so the pick replaces earlier entries instead of adding to
        ' them.
        ClearDigitsValues()
        listnum.Add(RandNo)

        ' Each pass writes MRP_2Digit into the cell for the current number, then draws a number
        ' not yet in listnum, so no cell is picked twice.
        For i As Integer = 0 To inpval - 1
            TBArry = Me.Controls.Find("Tb" & Format(RandNo, "00"), False)
            If TBArry.Length > 0 Then
                TbInp = CType(TBArry(0), TextBox)
                TbInp.Text = MRP_2Digit
            End If
            RandNo = Randnum.Next(0, 100)
            While listnum.IndexOf(RandNo) <> -1
                RandNo = Randnum.Next(0, 100)
            End While
            listnum.Add(RandNo)
        Next
        ' Totals are recomputed only once, after all chosen cells are filled.
        CalTotalTickets()
    End Sub

    ''' <summary>
    ''' Single keys act as shortcuts; PerformClick runs each button's Click handler as though it had
    ''' been clicked.
    ''' </summary>
    Private Sub FrmGame_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.B : BtnBetDetails.PerformClick()
            Case Keys.C : BtnClear.PerformClick()
            Case Keys.L : BtnLP.PerformClick()
            Case Keys.R : BtnReport.PerformClick()
            Case Keys.X : BtnExit.PerformClick()
            Case Keys.F12 : BtnPrint.PerformClick()
        End Select
    End Sub

    ''' <summary>
    ''' The row boxes accept digits and control characters only, the same rule as the grid cells but
    ''' without the select-on-backspace step.
    ''' </summary>
    Private Sub Tb0009_9099_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tb0009.KeyPress, Tb1019.KeyPress, Tb2029.KeyPress, Tb3039.KeyPress, Tb4049.KeyPress, Tb5059.KeyPress, Tb6069.KeyPress, Tb7079.KeyPress, Tb8089.KeyPress, Tb9099.KeyPress
        If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    Private Sub TbE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbE0.KeyPress, TbE1.KeyPress, TbE2.KeyPress, TbE3.KeyPress, TbE4.KeyPress, TbE5.KeyPress, TbE6.KeyPress, TbE7.KeyPress, TbE8.KeyPress, TbE9.KeyPress
        If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TbLP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbLP.KeyPress
        If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    Private Sub TbTSN_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbTSN.KeyDown
        Dim TbInp As TextBox = CType(sender, System.Windows.Forms.TextBox)
        If e.KeyCode = Keys.Enter Then
            If TbInp.Text = "" Then Exit Sub
            ' Empty input on Enter is ignored and fewer than eight characters are refused; longer
            ' input is passed on unchanged.
            If TbInp.Text.Length < 8 Then
                MsgBox("Barcode information must be eight digits", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Dim TicketClick As New ClsAPI_2Digit
            Dim RetCode As String = Nothing
            Dim Winningamt As String = Nothing
            Dim Results As String = Nothing
            ' On failure the API object's GetLastError text is shown; on success the Results text
            ' is displayed and then passed with the barcode to PrintClaimReceipt.
            If Not TicketClick.Claim(TbInp.Text, "1", Results) Then
                MsgBox(TicketClick.GetLastError, MsgBoxStyle.Exclamation)
                Exit Sub
            Else
                MsgBox("Win " & Results, MsgBoxStyle.Information)
                Call PrintClaimReceipt(TbInp.Text, Results)
            End If
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        MsgBox("This is a Demo Only!", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub TbTSN_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbTSN.KeyPress
        ' Backspace passes, but any other character outside '0' to '9' is dropped here, including
        ' control keys such as Ctrl+V (char 22), which the grid filters let through.
        If Asc(e.KeyChar) = 8 Then Exit Sub
        If Asc(e.KeyChar) < Asc("0") Or Asc(e.KeyChar) > Asc("9") Then e.Handled = True
    End Sub

    Private Sub BtnDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDebug.Click
        ' Shows the animation form with a fixed draw number and bonus, taking its time slot from
        ' the entry after ResultsCount_2Digit, so the list needs an entry at that index.
        FrmResultAnim_2Digit.DrawNumber = 9
        FrmResultAnim_2Digit.DrawTime = Prp_ResultLists(ResultsCount_2Digit + 1).timeslot
        FrmResultAnim_2Digit.DrawBonus = 5
        FrmResultAnim_2Digit.DoubleResult = "X"
        FrmResultAnim_2Digit.DoubleResult = 25
        FrmResultAnim_2Digit.ThirdResult = IIf(Prp_ResultLists(ResultsCount_2Digit).third_result = "", "X", Prp_ResultLists(ResultsCount_2Digit).third_result)
        FrmResultAnim_2Digit.FourthResult = IIf(Prp_ResultLists(ResultsCount_2Digit).fourth_result = "", "X", Prp_ResultLists(ResultsCount_2Digit).fourth_result)
        FrmResultAnim_2Digit.Show()
        FrmResultAnim_2Digit.Refresh()
    End Sub

    Private Sub CkbNoAnimation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkbNoAnimation.CheckedChanged

    End Sub

    Private Sub Tb00_99_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tb00.LostFocus, Tb01.LostFocus, Tb02.LostFocus, Tb03.LostFocus, Tb04.LostFocus, Tb05.LostFocus, Tb06.LostFocus, Tb07.LostFocus, Tb08.LostFocus, Tb09.LostFocus, _
        Tb10.LostFocus, Tb11.LostFocus, Tb12.LostFocus, Tb13.LostFocus, Tb14.LostFocus, Tb15.LostFocus, Tb16.LostFocus, Tb17.LostFocus, Tb18.LostFocus, Tb19.LostFocus, _
        Tb20.LostFocus, Tb21.LostFocus, Tb22.LostFocus, Tb23.LostFocus, Tb24.LostFocus, Tb25.LostFocus, Tb26.LostFocus, Tb27.LostFocus, Tb28.LostFocus, Tb29.LostFocus, _
        Tb30.LostFocus, Tb31.LostFocus, Tb32.LostFocus, Tb33.LostFocus, Tb34.LostFocus, Tb35.LostFocus, Tb36.LostFocus, Tb37.LostFocus, Tb38.LostFocus, Tb39.LostFocus, _
        Tb40.LostFocus, Tb41.LostFocus, Tb42.LostFocus, Tb43.LostFocus, Tb44.LostFocus, Tb45.LostFocus, Tb46.LostFocus, Tb47.LostFocus, Tb48.LostFocus, Tb49.LostFocus, _
        Tb50.LostFocus, Tb51.LostFocus, Tb52.LostFocus, Tb53.LostFocus, Tb54.LostFocus, Tb55.LostFocus, Tb56.LostFocus, Tb57.LostFocus, Tb58.LostFocus, Tb59.LostFocus, _
        Tb60.LostFocus, Tb61.LostFocus, Tb62.LostFocus, Tb63.LostFocus, Tb64.LostFocus, Tb65.LostFocus, Tb66.LostFocus, Tb67.LostFocus, Tb68.LostFocus, Tb69.LostFocus, _
        Tb70.LostFocus, Tb71.LostFocus, Tb72.LostFocus, Tb73.LostFocus, Tb74.LostFocus, Tb75.LostFocus, Tb76.LostFocus, Tb77.LostFocus, Tb78.LostFocus, Tb79.LostFocus, _
        Tb80.LostFocus, Tb81.LostFocus, Tb82.LostFocus, Tb83.LostFocus, Tb84.LostFocus, Tb85.LostFocus, Tb86.LostFocus, Tb87.LostFocus, Tb88.LostFocus, Tb89.LostFocus, _
        Tb90.LostFocus, Tb91.LostFocus, Tb92.LostFocus, Tb93.LostFocus, Tb94.LostFocus, Tb95.LostFocus, Tb96.LostFocus, Tb97.LostFocus, Tb98.LostFocus, Tb99.LostFocus
        Dim TbInp As TextBox = CType(sender, System.Windows.Forms.TextBox)
        ' Returns the cell to white once focus leaves, ending the orange highlight set by
        ' arrow-key navigation.
        TbInp.BackColor = Color.White
    End Sub

    Private Sub BtnStart_2Digit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Re-enables and shows this form, then hides the 120-cards form only when
        ' GAME_120_CARDS_LOADED is set, so its default instance is referenced only when that flag
        ' says it was loaded.
        Me.Enabled = True
        Me.Show()
        Me.Focus()
        If GAME_120_CARDS_LOADED Then FrmGame_120Cards.Hide()
    End Sub

    Private Sub BtnStart_120Cards_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_120Cards.Click
        ' Switching games disables this form first so it takes no input during the hand-over, then
        ' shows, focuses and enables the target form, and hides this form last.
        Me.Enabled = False
        FrmGame_120Cards.Show()
        FrmGame_120Cards.Focus()
        FrmGame_120Cards.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnStart_120Digit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_120Digits.Click
        ' Same hand-over order as the 120-cards switch, with the 120-digits form as the target.
        Me.Enabled = False
        FrmGame_120Digits.Show()
        FrmGame_120Digits.Focus()
        FrmGame_120Digits.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnStart_Pick3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_Pick3.Click
        ' Same hand-over order, with the Pick3 form as the target.
        Me.Enabled = False
        FrmGame_Pick3.Show()
        FrmGame_Pick3.Focus()
        FrmGame_Pick3.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnStart_Dice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_Dice.Click
        ' Same hand-over order, with the Dice form as the target.
        Me.Enabled = False
        FrmGame_Dice.Show()
        FrmGame_Dice.Focus()
        FrmGame_Dice.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnStart_DJL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_DJL.Click
        ' Same hand-over order, with the DJL form as the target.
        Me.Enabled = False
        FrmGame_DJL.Show()
        FrmGame_DJL.Focus()
        FrmGame_DJL.Enabled = True
        Me.Hide()
    End Sub


End Class
