' Animates a two-digit draw result on a form: random numbers cycle in the labels, then the real
' values appear. The caller sets the public draw fields before the form loads. Load fills the
' static labels and starts a worker thread. The worker repeatedly posts ShowResultAnimation to the
' UI thread with BeginInvoke and adds ANIMATION_REFRESH_MS to the shared AnimationTime counter
' each step. Once that counter reaches 9500, the UI call shows the real result, holds it for five
' seconds, stops the worker and closes the form. Escape aborts and closes early.
Imports System.Threading

Public Class FrmResultAnim_2Digit
    ''' <summary>
    ''' These public draw values are read in Load and by the worker, so they must be set before the
    ''' form is shown.
    ''' </summary>
    Public DrawNumber As Integer
    Public DoubleResult As String
    Public ThirdResult As String
    Public FourthResult As String
    Public DrawTime As Date
    Public DrawBonus As Integer
    ''' <summary>
    ''' Elapsed animation time in milliseconds. Only the worker thread writes it, and the UI thread
    ''' reads it to decide when to reveal the result.
    ''' </summary>
    Dim AnimationTime As Integer = 0
    ''' <summary>
    ''' Set once the real result is displayed, so that later queued frames return without redrawing.
    ''' </summary>
    Dim ResultShown As Boolean
    Dim AnimationThread As Threading.Thread
    ''' <summary>
    ''' Matches ShowResultAnimation's signature so the worker can marshal the call onto the UI
    ''' thread.
    ''' </summary>
    Private Delegate Sub ShowResultAnimationDelegate(ByVal DrawNumber As Integer, ByVal DoubleResult As String, ByVal ThirdResult As String, ByVal FourthResult As String, ByVal DrawTime As Date, ByVal DrawBonus As Integer)

    Private Sub FrmResultAnim_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = Title_2Digit
        If DEBUG_MODE = 0 Then Me.TopMost = True
        LbDrawTime.Text = "Draw Time : " + Format(DrawTime, "hh:mm")
        ' A bonus of zero is displayed and passed on as 1.
        If DrawBonus = 0 Then DrawBonus = 1
        LbDrawBonus.Text = DrawBonus
        StartProcessShowResultAnimation() 'Animation Thread
    End Sub

    Private Sub ProcessShowResultAnimation()
        While AnimationTime < ANIMATION_DURATION_MS
            Try
                ' BeginInvoke queues the frame without waiting, so the worker keeps its own
                ' timing. Each frame reads AnimationTime when it runs, not when it was queued.
                Me.BeginInvoke(New ShowResultAnimationDelegate(AddressOf ShowResultAnimation), DrawNumber, DoubleResult, ThirdResult, FourthResult, DrawTime, DrawBonus)
            Catch ex As InvalidOperationException
                Exit While
            End Try
            AnimationTime += ANIMATION_REFRESH_MS
            Threading.Thread.Sleep(ANIMATION_REFRESH_MS)
        End While
    End Sub

    Private Sub StartProcessShowResultAnimation()
        AnimationThread = New Threading.Thread(AddressOf ProcessShowResultAnimation)
        AnimationThread.Start()
    End Sub

    Public Sub ShowResultAnimation(ByVal DrawNumber As Integer, ByVal DoubleResult As String, ByVal ThirdResult As String, ByVal FourthResult As String, ByVal DrawTime As Date, ByVal DrawBonus As Integer)
        ' Mono still runs the frames queued before Close (Windows drops them with the window), and
        ' DoEvents below runs those queued meanwhile: once the result shows, they do nothing.
        If IsDisposed OrElse ResultShown Then Exit Sub
        Me.Refresh()
        If Val(LbDrawNum.Text) >= 99 Then
            LbDrawNum.Text = "00"
        End If
        If Val(LbDrawBonus.Text) >= 9 Then
            LbDrawBonus.Text = 0
        End If
        ' Example: Rnd 0.5 gives Floor(49.5) = 49, plus 1 is "50".
        LbDrawNum.Text = (CInt(Math.Floor(Rnd() * 99)) + 1).ToString("D2")
        LbDrawDoubleResult.Text = (CInt(Math.Floor(Rnd() * 99)) + 1).ToString("D2")
        LbDrawThirdResult.Text = (CInt(Math.Floor(Rnd() * 99)) + 1).ToString("D2")
        LbDrawFourthResult.Text = (CInt(Math.Floor(Rnd() * 99)) + 1).ToString("D2")
        ' The bonus scrambles over 1 to 9. Example: Rnd 0.5 gives Floor(4.5) = 4, plus 1 is 5.
        LbDrawBonus.Text = CInt(Math.Floor(Rnd() * 9)) + 1
        Me.Refresh()
        ' The reveal is triggered by the worker's accumulated time rather than a frame count.
        If AnimationTime >= 9500 Then
            ResultShown = True
            ' D2 pads single digits, so a draw number of 7 shows as "07".
            LbDrawNum.Text = DrawNumber.ToString("D2")
            ' An "X" is shown as it stands. Any other non-empty text goes through CInt, so "5"
            ' becomes "05".
            If DoubleResult = "X" Then
                LbDrawDoubleResult.Text = DoubleResult
            Else
                If Not (String.IsNullOrEmpty(DoubleResult)) Then
                    LbDrawDoubleResult.Text = CInt(DoubleResult).ToString("D2")
                End If
            End If

            If ThirdResult = "X" Then
                LbDrawThirdResult.Text = ThirdResult
            Else
                If Not (String.IsNullOrEmpty(ThirdResult)) Then
                    LbDrawThirdResult.Text = CInt(ThirdResult).ToString("D2")
                End If
            End If

            If FourthResult = "X" Then
                LbDrawFourthResult.Text = FourthResult
            Else
                If Not (String.IsNullOrEmpty(FourthResult)) Then
                    LbDrawFourthResult.Text = CInt(FourthResult).ToString("D2")
                End If
            End If
            LbDrawBonus.Text = DrawBonus.ToString()
            Me.Refresh()
            ' Mono paints only from the message loop, so without this the drawn number never shows
            ' before the wait.
            Application.DoEvents()
            ' This blocks the UI thread for five seconds so the result stays on screen before
            ' closing.
            System.Threading.Thread.Sleep(5000)
            Try
                ' Any failure from Abort is swallowed so that the close still happens.
                AnimationThread.Abort()
            Catch ex As Exception

            End Try
            ' Under Mono a modal dialog opened meanwhile (Bet Details, Result, Report) disables this
            ' window, and Close leaves a disabled form open.
            Me.Enabled = True
            Me.Close()
        End If
    End Sub

    Private Sub FrmResultAnim_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape lets the user dismiss the animation before the reveal.
        If e.KeyCode = Keys.Escape Then
            Try
                AnimationThread.Abort()
            Catch ex As Exception

            End Try

            Me.Close()
        End If

    End Sub
End Class
