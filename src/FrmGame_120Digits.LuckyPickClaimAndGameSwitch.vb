' Runs the 120-number betting form's Lucky Pick, its keyboard shortcuts, its digit-only input
' filters, barcode claims and the switch between game forms. Stakes go into 120 text boxes, 60 on
' a red panel and 60 on a black panel, each found by a name built from "Tb", the panel's Tag and a
' two-digit index. Lucky Pick clears all stakes, writes the shared MRP_120Digit value into the
' chosen boxes, then calls CalTotalTickets. Pressing Enter in the barcode box sends a claim
' through ClsAPI_120Digit and prints a receipt if it succeeds. Each game button hides the other
' game forms whose loaded flags are set, shows its target form and hides this one.
Option Strict Off
Option Explicit On

Partial Public Class FrmGame_120Digits
    Inherits System.Windows.Forms.Form

    Private Delegate Sub WriteCurrentTimeDelegate(ByVal CurrentTime As String)
    Private Delegate Sub WriteLoginLifeTimeDelegate(ByVal DoLogout As Boolean)
    Private Delegate Sub WriteNextDrawLeftTimeDelegate(ByVal TimeLeft As String, ByVal SetResultValue As Boolean)

    Private Delegate Sub GetResultListDelegate()
    Private Delegate Sub GetGameOptionsDelegate()

    ''' <summary>
    ''' Picks TbLP's count of distinct random boxes across both panels and stakes MRP_120Digit on
    ''' each; a count of exactly 120 fills every box directly instead of drawing at random.
    ''' </summary>
    Private Sub BtnLP_Click(sender As System.Object, e As System.EventArgs) Handles BtnLP.Click
        Dim Tb As TextBox
        Dim ColorPanel As Object
        Dim TextField() As Control

        Dim RandomClass As New Random

        ' Val turns an empty or non-numeric entry into 0, and 0 passes the check below, so the
        ' form is cleared and nothing is filled.
        Dim TickNum As Integer = Val(TbLP.Text)
        Dim List As New List(Of Integer)

        ' Next's upper bound is exclusive, so RandomNum is 0 to 59 and RandomBox is 0 or 1, an
        ' index into ColorPanals.
        Dim RandomNum As Integer = RandomClass.Next(0, 60)
        Dim RandomBox As Integer = RandomClass.Next(0, 2)

        Dim ColorPanals() As Panel = New Panel() {PnlRed, PnlBlack}


        ' Only the upper bound is checked here.
        If TickNum > 120 Then
            MsgBox("Please enter number between 1 to 120", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Clearing first stops stakes from an earlier pick staying next to the new ones.
        ClearDigitsValues()

        If TickNum = 120 Then

            For Each ColorPanel In ColorPanals

                For K = 0 To TickNum - 1

                    ' ColorPanel is typed Object, so Controls and Tag are late-bound, which Option
                    ' Strict Off allows; Find with False searches direct children only, and a
                    ' missing name leaves that box unfilled without any message.
                    TextField = ColorPanel.Controls.Find("Tb" + ColorPanel.Tag + Format(K, "00"), False)

                    If TextField.Length > 0 Then
                        Tb = TextField(0)
                        Tb.Text = MRP_120Digit
                    End If

                Next K

            Next ColorPanel

            CalTotalTickets()

        Else

            ' Each slot is encoded as RandomBox * 60 + RandomNum, a unique value from 0 to 119;
            ' for example, black (index 1) number 07 gives 67.
            List.Add(RandomBox * 60 + RandomNum)

            ' Generate Random Bet with Number of TickNum
            For K = 0 To TickNum - 1

                ' Each pass fills the slot drawn before it, then draws the slot for the next pass.
                TextField = ColorPanals(RandomBox).Controls.Find("Tb" + ColorPanals(RandomBox).Tag + Format(RandomNum, "00"), False)

                If TextField.Length > 0 Then
                    Tb = TextField(0)
                    Tb.Text = MRP_120Digit
                End If

                RandomNum = RandomClass.Next(0, 60)
                RandomBox = RandomClass.Next(0, 2)

                ' Redraws until it finds a slot not yet in List; this ends because TickNum is at
                ' most 119 on this path, so a free slot always remains.
                While List.IndexOf(RandomBox * 60 + RandomNum) <> -1
                    RandomNum = RandomClass.Next(0, 60)
                    RandomBox = RandomClass.Next(0, 2)
                End While

                ' On the last pass this records a slot that is never filled, so exactly TickNum
                ' boxes receive the stake.
                List.Add(RandomBox * 60 + RandomNum)

            Next K

            CalTotalTickets()

        End If

    End Sub

    ''' <summary>
    ''' Maps single keys to the form's buttons; PerformClick runs the same handler as a mouse click,
    ''' so L runs the Lucky Pick above.
    ''' </summary>
    Private Sub FrmGame_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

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
    ''' Lets only digits and control keys such as Backspace into the range boxes; any other typed
    ''' character is discarded by setting Handled.
    ''' </summary>
    Private Sub Tb0009_9099_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbRed0005.KeyPress, TbRed0611.KeyPress, TbRed1217.KeyPress, TbRed1823.KeyPress, TbRed2429.KeyPress, TbRed3035.KeyPress, TbRed3641.KeyPress, TbRed4247.KeyPress, TbRed4853.KeyPress, TbRed5459.KeyPress, TbBlack0005.KeyPress, TbBlack0611.KeyPress, TbBlack1217.KeyPress, TbBlack1823.KeyPress, TbBlack2429.KeyPress, TbBlack3035.KeyPress, TbBlack3641.KeyPress, TbBlack4247.KeyPress, TbBlack4853.KeyPress, TbBlack5459.KeyPress

        If Not Char.IsControl(e.KeyChar) AndAlso
            Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If

    End Sub

    Private Sub TbE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)


        If Not Char.IsControl(e.KeyChar) AndAlso
            Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If

    End Sub

    Private Sub TbLP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbLP.KeyPress

        If Not Char.IsControl(e.KeyChar) AndAlso
            Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Submits a claim when Enter is pressed; an empty box is ignored silently, and a box with
    ''' fewer than eight characters is rejected with a message.
    ''' </summary>
    Private Sub TbTSN_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TbTSN.KeyDown
        Dim Tb As TextBox = sender
        If e.KeyCode = Keys.Enter Then
            If Tb.Text = "" Then
                Exit Sub
            End If
            ' Only the minimum length is checked, so entries longer than eight characters are sent
            ' as they are.
            If Tb.Text.Length < 8 Then
                MsgBox("Barcode information must be eight digits", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Dim API As New ClsAPI_120Digit
            Dim Result As String = Nothing
            Dim DrawResult As String = Nothing
            Dim Win As String = Nothing

            ' If Claim returns False, GetLastError supplies the message shown; if it succeeds, Win
            ' is shown and passed to PrintClaimReceipt together with the barcode.
            If Not API.Claim(Tb.Text, "3", Win) Then
                MsgBox(API.GetLastError, MsgBoxStyle.Exclamation)
            Else
                MsgBox("Win " & Win, MsgBoxStyle.Information)
                PrintClaimReceipt(Tb.Text, Win)
            End If
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Every tick shows the demo notice.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        MsgBox("This is a Demo Only!", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub TbTSN_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbTSN.KeyPress

        ' Code 8 is Backspace and 48 to 57 are the ASCII digits 0 to 9, so every other character
        ' is blocked.
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.Handled = True
            End If
        End If

    End Sub

    Private Sub BtnDebug_Click(sender As System.Object, e As System.EventArgs) Handles BtnDebug.Click

        Dim Print As String

        Print = "Ticket has been cancelled successfully." & vbCrLf & vbCrLf & _
                "---------------------------------------------------------" & vbCrLf & _
                "Terminal Id : " & UserName & vbCrLf & vbCrLf & _
                "Barcode No. : " & UserName & vbCrLf & _
                "Cancelled Amt. : " & UserName & vbCrLf & _
                "Cancelled Time : " & UserName & vbCrLf & _
                "---------------------------------------------------------"

        ' These fields must be set before Show, because the animation form's Load reads DrawTime
        ' and DrawBonus into its labels and starts the animation thread; a DrawBonus of 0 is
        ' turned into 1 there.
        FrmResultAnim_120Digits.DrawNumber = 9
        FrmResultAnim_120Digits.DrawColor = Color.Red
        FrmResultAnim_120Digits.DrawTime = Now()
        FrmResultAnim_120Digits.DrawBonus = 5
        FrmResultAnim_120Digits.Show()
        FrmResultAnim_120Digits.Refresh()

    End Sub

    Private Sub CkbNoAnimation_CheckedChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Leaving any of the 120 number boxes resets its background to white.
    ''' </summary>
    Private Sub Tb_LostFocus(sender As Object, e As System.EventArgs) Handles _
        TbRed00.LostFocus, TbRed01.LostFocus, TbRed02.LostFocus, TbRed03.LostFocus, TbRed04.LostFocus, TbRed05.LostFocus, TbRed06.LostFocus, TbRed07.LostFocus, TbRed08.LostFocus, TbRed09.LostFocus, TbRed10.LostFocus, TbRed11.LostFocus, TbRed12.LostFocus, TbRed13.LostFocus, TbRed14.LostFocus,
         TbRed15.LostFocus, TbRed16.LostFocus, TbRed17.LostFocus, TbRed18.LostFocus, TbRed19.LostFocus, TbRed20.LostFocus, TbRed21.LostFocus, TbRed22.LostFocus, TbRed23.LostFocus, TbRed24.LostFocus, TbRed25.LostFocus, TbRed26.LostFocus, TbRed27.LostFocus, TbRed28.LostFocus, TbRed29.LostFocus,
        TbBlack00.LostFocus, TbBlack01.LostFocus, TbBlack02.LostFocus, TbBlack03.LostFocus, TbBlack04.LostFocus, TbBlack05.LostFocus, TbBlack06.LostFocus, TbBlack07.LostFocus, TbBlack08.LostFocus, TbBlack09.LostFocus, TbBlack10.LostFocus, TbBlack11.LostFocus, TbBlack12.LostFocus, TbBlack13.LostFocus, TbBlack14.LostFocus,
         TbBlack15.LostFocus, TbBlack16.LostFocus, TbBlack17.LostFocus, TbBlack18.LostFocus, TbBlack19.LostFocus, TbBlack20.LostFocus, TbBlack21.LostFocus, TbBlack22.LostFocus, TbBlack23.LostFocus, TbBlack24.LostFocus, TbBlack25.LostFocus, TbBlack26.LostFocus, TbBlack27.LostFocus, TbBlack28.LostFocus, TbBlack29.LostFocus,
         TbRed30.LostFocus, TbRed31.LostFocus, TbRed32.LostFocus, TbRed33.LostFocus, TbRed34.LostFocus, TbRed35.LostFocus, TbRed36.LostFocus, TbRed37.LostFocus, TbRed38.LostFocus, TbRed39.LostFocus, TbRed40.LostFocus, TbRed41.LostFocus, TbRed42.LostFocus, TbRed43.LostFocus, TbRed44.LostFocus,
         TbRed45.LostFocus, TbRed46.LostFocus, TbRed47.LostFocus, TbRed48.LostFocus, TbRed49.LostFocus, TbRed50.LostFocus, TbRed51.LostFocus, TbRed52.LostFocus, TbRed53.LostFocus, TbRed54.LostFocus, TbRed55.LostFocus, TbRed56.LostFocus, TbRed57.LostFocus, TbRed58.LostFocus, TbRed59.LostFocus,
         TbBlack30.LostFocus, TbBlack31.LostFocus, TbBlack32.LostFocus, TbBlack33.LostFocus, TbBlack34.LostFocus, TbBlack35.LostFocus, TbBlack36.LostFocus, TbBlack37.LostFocus, TbBlack38.LostFocus, TbBlack39.LostFocus, TbBlack40.LostFocus, TbBlack41.LostFocus, TbBlack42.LostFocus, TbBlack43.LostFocus, TbBlack44.LostFocus,
         TbBlack45.LostFocus, TbBlack46.LostFocus, TbBlack47.LostFocus, TbBlack48.LostFocus, TbBlack49.LostFocus, TbBlack50.LostFocus, TbBlack51.LostFocus, TbBlack52.LostFocus, TbBlack53.LostFocus, TbBlack54.LostFocus, TbBlack55.LostFocus, TbBlack56.LostFocus, TbBlack57.LostFocus, TbBlack58.LostFocus, TbBlack59.LostFocus

        Dim Tb As TextBox = CType(sender, TextBox)
        Tb.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' Leaving a range box resets its background to gold, the colour that sets these boxes apart
    ''' from the single-number boxes.
    ''' </summary>
    Private Sub Gold_Boxes_LostFocus(sender As Object, e As System.EventArgs) Handles _
        TbRed0005.LostFocus, TbRed0611.LostFocus, TbRed1217.LostFocus, TbRed2429.LostFocus, TbRed1823.LostFocus, TbRed5459.LostFocus, TbRed4853.LostFocus, TbRed4247.LostFocus, TbRed3641.LostFocus, TbRed3035.LostFocus, TbBlack0005.LostFocus, TbBlack0611.LostFocus, TbBlack1217.LostFocus, TbBlack2429.LostFocus, TbBlack1823.LostFocus, TbBlack5459.LostFocus, TbBlack4853.LostFocus, TbBlack4247.LostFocus, TbBlack3641.LostFocus, TbBlack3035.LostFocus

        Dim Tb As TextBox = CType(sender, TextBox)
        Tb.BackColor = Color.Gold

    End Sub

    Private Sub BtnStart_2Digit_Click(sender As System.Object, e As System.EventArgs)
        Me.Enabled = False
        FrmGame_2Digit.Show()
        FrmGame_2Digit.Focus()
        FrmGame_2Digit.Enabled = True
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Brings this form back to the front and hides whichever other game forms are marked as
    ''' loaded.
    ''' </summary>
    Private Sub BtnStart_120Digit_Click(sender As System.Object, e As System.EventArgs) Handles BtnStart_120Digits.Click

        Me.Enabled = True
        Me.Show()
        Me.Focus()
        ' The loaded flags keep VB from creating a default form instance just so that it can be
        ' hidden.
        If GAME_2DIGIT_LOADED = True Then
            FrmGame_2Digit.Hide()
        End If
        If GAME_120_CARDS_LOADED = True Then
            FrmGame_120Cards.Hide()
        End If
        If GAME_PICK3_LOADED = True Then
            FrmGame_Pick3.Hide()
        End If
    End Sub

    ''' <summary>
    ''' This form is disabled first so that it can take no input while the other game forms are
    ''' hidden and the 2-digit form is shown.
    ''' </summary>
    Private Sub BtnStart_2Digit_Click_1(sender As System.Object, e As System.EventArgs) Handles BtnStart_2Digit.Click
        Me.Enabled = False
        If GAME_2DIGIT_LOADED = True Then
            FrmGame_2Digit.Hide()
        End If
        If GAME_120_CARDS_LOADED = True Then
            FrmGame_120Cards.Hide()
        End If
        If GAME_PICK3_LOADED = True Then
            FrmGame_Pick3.Hide()
        End If
        FrmGame_2Digit.Show()
        FrmGame_2Digit.Focus()
        FrmGame_2Digit.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnStart_120Cards_Click(sender As System.Object, e As System.EventArgs) Handles BtnStart_120Cards.Click
        Me.Enabled = False
        If GAME_2DIGIT_LOADED = True Then
            FrmGame_2Digit.Hide()
        End If
        If GAME_120_CARDS_LOADED = True Then
            FrmGame_120Cards.Hide()
        End If
        If GAME_PICK3_LOADED = True Then
            FrmGame_Pick3.Hide()
        End If
        FrmGame_120Cards.Show()
        FrmGame_120Cards.Focus()
        FrmGame_120Cards.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnStart_Pick3_Click(sender As System.Object, e As System.EventArgs) Handles BtnStart_Pick3.Click
        Me.Enabled = False
        If GAME_2DIGIT_LOADED = True Then
            FrmGame_2Digit.Hide()
        End If
        If GAME_120_CARDS_LOADED = True Then
            FrmGame_120Cards.Hide()
        End If
        If GAME_PICK3_LOADED = True Then
            FrmGame_Pick3.Hide()
        End If
        FrmGame_Pick3.Show()
        FrmGame_Pick3.Focus()
        FrmGame_Pick3.Enabled = True
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Unlike the switches above, this one checks no loaded flags and hides only this form before
    ''' showing the dice form.
    ''' </summary>
    Private Sub BtnStart_Dice_Click(sender As System.Object, e As System.EventArgs) Handles BtnStart_Dice.Click
        Me.Enabled = False
        FrmGame_Dice.Show()
        FrmGame_Dice.Focus()
        FrmGame_Dice.Enabled = True
        Me.Hide()
    End Sub

End Class
