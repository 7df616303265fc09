Imports System.Threading

''' <summary>
''' Shows a spinning draw for about 9.5 seconds, then the real number, colour and bonus, and closes
''' itself.
''' </summary>
Public Class FrmResultAnim_120Digits

    Private Delegate Sub ShowResultAnimationDelegate(ByVal DrawNumber As Integer, ByVal DrawTime As Date, ByVal DrawBonus As Integer)

    Public DrawNumber As Integer
    Public DrawColor As Color
    Public DrawTime As Date
    Public DrawBonus As Integer

    Public RandomCard As Integer
    Dim AnimationTime As Integer = 0
    Dim ResultShown As Boolean

    Dim AnimationThread As Thread

    Private Sub FrmResultAnim_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Me.Text = Title_120Digit
        If DEBUG_MODE = 0 Then
            TopMost = True
        End If
        LbDrawTime.Text = "Draw Time : " & Format(DrawTime, "HH:mm")
        ' A bonus of 0 is shown as 1, so the multiplier is never displayed as zero.
        If DrawBonus = 0 Then DrawBonus = 1
        LbDrawBonus.Text = DrawBonus
        StartProcessShowResultAnimation()

    End Sub

    Private Sub ProcessShowResultAnimation()

        ' 15000 / 100 gives up to 150 ticks of 100 ms. The result screen closes the form around
        ' tick 95, so the remaining ticks are usually not reached.
        While AnimationTime < ANIMATION_DURATION_MS
            ' The worker thread cannot touch controls directly, so each frame is marshalled to the
            ' UI thread.
            Try
                Me.BeginInvoke(New ShowResultAnimationDelegate(AddressOf ShowResultAnimation), New Object() {DrawNumber, DrawTime, DrawBonus})
            Catch ex As InvalidOperationException
                Exit While
            End Try
            AnimationTime += ANIMATION_REFRESH_MS
            Thread.Sleep(ANIMATION_REFRESH_MS)
        End While

    End Sub

    Private Sub StartProcessShowResultAnimation()

        AnimationThread = New Thread(AddressOf ProcessShowResultAnimation)
        AnimationThread.Start()

    End Sub

    Public Sub ShowResultAnimation(ByVal DrawNumber As Integer, ByVal DrawTime As Date,
                                   ByVal DrawBonus As Integer)
        ' Frames still queued when the form closed reach here after it (Mono runs them); each would hold
        ' the screen five seconds more. DoEvents below runs those queued meanwhile: once the result
        ' shows, they do nothing.
        If IsDisposed OrElse ResultShown Then Exit Sub
        Me.Refresh()

        If Val(LbDrawNum.Text) >= 60 Then LbDrawNum.Text = "00"

        If Val(LbDrawBonus.Text) >= 9 Then LbDrawBonus.Text = 0

        LbDrawNum.Text = (CInt(Math.Ceiling(Rnd() * 60)) + 1).ToString("D2")
        ' During the spin, even numbers show black and odd numbers red. The final colour comes
        ' from DrawColor instead.
        If Val(LbDrawNum.Text) Mod 2 = 0 Then
            LbDrawNum.ForeColor = Color.Black
            PbDrawColor.BackColor = Color.Black
        Else
            LbDrawNum.ForeColor = Color.Red
            PbDrawColor.BackColor = Color.Red

        End If
        LbDrawBonus.Text = CInt(Math.Ceiling(Rnd() * 9)) + 1
        Me.Refresh()

        ' At 9500 ms the spinning values are replaced by the real result.
        If AnimationTime >= 9500 Then
            ResultShown = True

            LbDrawNum.Text = DrawNumber.ToString("D2")
            LbDrawBonus.Text = DrawBonus.ToString
            PbDrawColor.BackColor = DrawColor

            Me.Refresh()
            ' Mono paints only from the message loop, so without this the drawn number never shows
            ' before the wait.
            Application.DoEvents()
            ' Holds the final result on screen for five seconds before closing.
            Thread.Sleep(5000)
            Try
                ' Errors from stopping the worker are ignored so the form closes either way.
                AnimationThread.Abort()
            Catch ex As Exception
            End Try
            ' Under Mono a modal dialog opened meanwhile (Bet Details, Result, Report) disables this
            ' window, and Close leaves a disabled form open.
            Me.Enabled = True
            Me.Close()
        End If

    End Sub

    Private Sub FrmResultAnim_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Escape ends the animation early and closes the form without waiting for the result hold.
        If e.KeyCode = Keys.Escape Then
            Try
                AnimationThread.Abort()
            Catch ex As Exception
            End Try
            Me.Close()
        End If

    End Sub

End Class
