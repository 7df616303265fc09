' Handles the 120 Cards game window's control events: digit-only entry in TbTSN, colour resets for
' the bet boxes when they lose focus, a debug button that runs the result animation form with
' fixed values, and buttons that move to another game window. Each switch disables this form,
' hides whichever game windows their GAME_*_LOADED flags mark as loaded, then shows, focuses and
' enables the target before hiding this form. Timer1's tick only raises a demo notice.
Partial Public Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form

    Private Delegate Sub GetGameOptionsDelegate()
    Private Delegate Sub GetResultListDelegate()
    Private Delegate Sub WriteCurrentTimeDelegate(ByVal CurrentTime As String)
    Private Delegate Sub WriteLoginLifeTimeDelegate(ByVal DoLogout As Boolean)
    Private Delegate Sub WriteNextDrawLeftTimeDelegate(ByVal TimeLeft As String, SetResultValue As Boolean)


#Region " CONTROL EVENT HANDLERS SUBROUTINES  "

    ''' <summary>
    ''' MsgBox is modal, so the UI thread waits on each notice until the user dismisses it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        MsgBox("This is a Demo Only!", MsgBoxStyle.Exclamation)

    End Sub

    Private Sub TbTSN_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbTSN.KeyPress


        ' Key code 8 is Backspace, which is let through so typed digits can still be deleted.
        If Not (Asc(e.KeyChar) = 8) Then

            ' Codes 48 to 57 are the characters 0 to 9, so '5' (53) reaches the box while 'a' (97)
            ' is marked Handled and dropped.
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.Handled = True
            End If

        End If


    End Sub


    Private Sub BtnDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDebug.Click

        ' The result form's public fields are set before Show because its Load handler reads
        ' DrawTime and DrawBonus for the labels and starts the animation with these values; at the
        ' end of the animation "diamonds" is proper-cased into the image key "Diamonds.png".
        FrmResultAnim_120Cards.DrawNumber = 9
        FrmResultAnim_120Cards.DrawCard = "diamonds"
        FrmResultAnim_120Cards.DrawTime = Now()
        FrmResultAnim_120Cards.DrawBonus = 5

        FrmResultAnim_120Cards.Show()

        FrmResultAnim_120Cards.Refresh()

    End Sub

    Private Sub CkbNoAnimation_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Tb_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TbSpades00.LostFocus, TbSpades01.LostFocus, TbSpades02.LostFocus, TbSpades03.LostFocus, TbSpades04.LostFocus, TbSpades05.LostFocus, TbSpades06.LostFocus, TbSpades07.LostFocus, TbSpades08.LostFocus, TbSpades09.LostFocus, TbSpades10.LostFocus, TbSpades11.LostFocus, TbSpades12.LostFocus, TbSpades13.LostFocus, _
    TbSpades14.LostFocus, TbSpades15.LostFocus, TbSpades16.LostFocus, TbSpades17.LostFocus, TbSpades18.LostFocus, TbSpades19.LostFocus, TbSpades20.LostFocus, TbSpades21.LostFocus, TbSpades22.LostFocus, TbSpades23.LostFocus, TbSpades24.LostFocus, TbSpades25.LostFocus, TbSpades26.LostFocus, TbSpades27.LostFocus, _
    TbSpades28.LostFocus, TbSpades29.LostFocus, TbDiamonds00.LostFocus, TbDiamonds01.LostFocus, TbDiamonds02.LostFocus, TbDiamonds03.LostFocus, TbDiamonds04.LostFocus, TbDiamonds05.LostFocus, TbDiamonds06.LostFocus, TbDiamonds07.LostFocus, TbDiamonds08.LostFocus, TbDiamonds09.LostFocus, TbDiamonds10.LostFocus, TbDiamonds11.LostFocus, TbDiamonds12.LostFocus, TbDiamonds13.LostFocus, _
    TbDiamonds14.LostFocus, TbDiamonds15.LostFocus, TbDiamonds16.LostFocus, TbDiamonds17.LostFocus, TbDiamonds18.LostFocus, TbDiamonds19.LostFocus, TbDiamonds20.LostFocus, TbDiamonds21.LostFocus, TbDiamonds22.LostFocus, TbDiamonds23.LostFocus, TbDiamonds24.LostFocus, TbDiamonds25.LostFocus, TbDiamonds26.LostFocus, TbDiamonds27.LostFocus, TbDiamonds28.LostFocus, TbDiamonds29.LostFocus, TbHearts00.LostFocus, TbHearts01.LostFocus, _
    TbHearts02.LostFocus, TbHearts03.LostFocus, TbHearts04.LostFocus, TbHearts05.LostFocus, TbHearts06.LostFocus, TbHearts07.LostFocus, TbHearts08.LostFocus, TbHearts09.LostFocus, TbHearts10.LostFocus, TbHearts11.LostFocus, TbHearts12.LostFocus, TbHearts13.LostFocus, TbHearts14.LostFocus, TbHearts15.LostFocus, TbHearts16.LostFocus, TbHearts17.LostFocus, _
    TbHearts18.LostFocus, TbHearts19.LostFocus, TbHearts20.LostFocus, TbHearts21.LostFocus, TbHearts22.LostFocus, TbHearts23.LostFocus, TbHearts24.LostFocus, TbHearts25.LostFocus, TbHearts26.LostFocus, TbHearts27.LostFocus, TbHearts28.LostFocus, TbHearts29.LostFocus, TbClubs00.LostFocus, TbClubs01.LostFocus, TbClubs02.LostFocus, TbClubs03.LostFocus, TbClubs04.LostFocus, _
    TbClubs05.LostFocus, TbClubs06.LostFocus, TbClubs07.LostFocus, TbClubs08.LostFocus, TbClubs09.LostFocus, TbClubs10.LostFocus, TbClubs11.LostFocus, TbClubs12.LostFocus, TbClubs13.LostFocus, TbClubs14.LostFocus, TbClubs15.LostFocus, TbClubs16.LostFocus, TbClubs17.LostFocus, TbClubs18.LostFocus, TbClubs19.LostFocus, TbClubs20.LostFocus, TbClubs21.LostFocus, TbClubs22.LostFocus, _
    TbClubs23.LostFocus, TbClubs24.LostFocus, TbClubs25.LostFocus, TbClubs26.LostFocus, TbClubs27.LostFocus, TbClubs28.LostFocus, TbClubs29.LostFocus

        ' All 120 suit boxes (00 to 29 for each of the four suits) share this handler, and the
        ' cast assumes that every wired sender is a TextBox.
        Dim tb As TextBox = CType(sender, TextBox)
        tb.BackColor = System.Drawing.Color.White

    End Sub

    Private Sub Gold_Boxes_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        TbSpades0005.LostFocus, TbSpades0611.LostFocus, TbSpades1217.LostFocus, TbSpades1823.LostFocus, TbSpades2429.LostFocus, TbDiamonds0005.LostFocus, TbDiamonds0611.LostFocus, TbDiamonds1217.LostFocus, _
        TbDiamonds1823.LostFocus, TbDiamonds2429.LostFocus, TbHearts0005.LostFocus, TbHearts0611.LostFocus, TbHearts1217.LostFocus, TbHearts1823.LostFocus, TbHearts2429.LostFocus, TbClubs0005.LostFocus, TbClubs0611.LostFocus, _
        TbClubs1217.LostFocus, TbClubs1823.LostFocus, TbClubs2429.LostFocus

        ' The twenty gold boxes, five per suit, go back to gold rather than white when they lose
        ' focus.
        Dim tb As TextBox = CType(sender, TextBox)
        tb.BackColor = System.Drawing.Color.Gold

    End Sub

    Private Sub BtnStart_2Digit_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Me.Enabled = False
        FrmGame_2Digit.Show()
        FrmGame_2Digit.Focus()
        FrmGame_2Digit.Enabled = True
        Me.Hide()

    End Sub

    Private Sub BtnStart_120Cards_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_120Cards.Click

        ' Re-enables and shows this form, which undoes the Enabled = False that the other switch
        ' buttons set before they hide it.
        Me.Enabled = True
        Me.Show()
        Me.Focus()
        ' Reading a default form instance in VB creates that instance, so the flag check avoids
        ' building the 2-digit window only to hide it.
        If GAME_2DIGIT_LOADED Then
            FrmGame_2Digit.Hide()
        End If

    End Sub

    Private Sub BtnStart_120Digit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_120Digits.Click

        ' Disabling this form first means it ignores further clicks while the switch is in
        ' progress.
        Me.Enabled = False
        FrmGame_120Digits.Show()
        FrmGame_120Digits.Focus()
        FrmGame_120Digits.Enabled = True
        ' The same flag checks run for each game window, so only windows that already exist are
        ' hidden.
        If GAME_2DIGIT_LOADED Then
            FrmGame_2Digit.Hide()
        End If
        If GAME_120_CARDS_LOADED Then
            Me.Hide()
        End If
        If GAME_PICK3_LOADED Then
            FrmGame_Pick3.Hide()
        End If
        Me.Hide()

    End Sub

    Private Sub BtnStart_2Digit_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_2Digit.Click

        Me.Enabled = False
        ' Every loaded game window is hidden first, including the target, so only the target
        ' remains visible once it is shown again below.
        If GAME_2DIGIT_LOADED Then
            FrmGame_2Digit.Hide()
        End If
        If GAME_120_CARDS_LOADED Then
            Me.Hide()
        End If
        If GAME_PICK3_LOADED Then
            FrmGame_Pick3.Hide()
        End If
        FrmGame_2Digit.Show()
        FrmGame_2Digit.Focus()
        FrmGame_2Digit.Enabled = True
        Me.Hide()

    End Sub

    Private Sub BtnStart_Pick3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_Pick3.Click

        Me.Enabled = False
        ' This follows the same hide-all-then-show order as the 2-digit switch, with Pick3 as the
        ' target.
        If GAME_2DIGIT_LOADED Then
            FrmGame_2Digit.Hide()
        End If
        If GAME_120_CARDS_LOADED Then
            Me.Hide()
        End If
        If GAME_PICK3_LOADED Then
            FrmGame_Pick3.Hide()
        End If
        FrmGame_Pick3.Show()
        FrmGame_Pick3.Focus()
        FrmGame_Pick3.Enabled = True
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Only this form is hidden here, and any other loaded game window keeps its current
    ''' visibility.
    ''' </summary>
    Private Sub BtnStart_Dice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_Dice.Click

        Me.Enabled = False
        FrmGame_Dice.Show()
        FrmGame_Dice.Focus()
        FrmGame_Dice.Enabled = True
        Me.Hide()

    End Sub


#End Region




End Class
