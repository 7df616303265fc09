Imports System.Threading
Imports System.Threading.Timer
Public Class FrmResultAnim_DJL

    Public DrawNumber As Integer

    Public DrawTime As Date

    Public DrawBonus As Integer

    Private AnimationTime As Integer = 0
    Private AnimationThread As Thread

    Private Sub FrmResultAnim_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Title_DJL
        If DEBUG_MODE = 0 Then TopMost = True
        LbDrawTime.Text = "Draw Time : " & Format(DrawTime, "hh:mm")
        If DrawBonus = 0 Then DrawBonus = 1
        LbDrawBonus.Text = DrawBonus
        StartProcessShowResultAnimation()
    End Sub

    Private Sub ProcessShowResultAnimation()
        While AnimationTime < ANIMATION_DURATION_MS
            Try
                Me.BeginInvoke(New ShowResultAnimationDelegate(AddressOf ShowResultAnimation), DrawNumber, DrawTime, DrawBonus)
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

    Private Delegate Sub ShowResultAnimationDelegate(DrawNumber As Integer, DrawTime As Date, DrawBonus As Integer) 'delegate fuction

    Public Sub ShowResultAnimation(DrawNumber As Integer, DrawTime As Date, DrawBonus As Integer)
        ' Frames still queued when the form closed reach here after it (Mono runs them); each would hold
        ' the screen five seconds more.
        If IsDisposed Then Exit Sub
        Me.Refresh()
        If Val(LbDrawNum.Text) >= 99 Then LbDrawNum.Text = "00"
        If Val(LbDrawBonus.Text) >= 9 Then LbDrawBonus.Text = 0

        LbDrawNum.Text = (CType(Math.Floor(Rnd() * 99), Integer) + 1).ToString("D2") 'generate random number and increment by 1, display 2 digit number with leading zeros
        LbDrawBonus.Text = CType(Math.Floor(Rnd() * 9), Integer) + 1 'generate random number and increment by 1 to make it grater than zero
        Me.Refresh()

        If AnimationTime >= 9500 Then
            LbDrawNum.Text = DrawNumber.ToString("D2") 'display 2 digit number with leading zeros
            LbDrawBonus.Text = DrawBonus.ToString()
            Me.Refresh()
            ' Under Mono, Refresh of the form paints none of its labels and a paint reaches the
            ' screen only with the next one, so the result labels are painted here, before the wait.
            LbDrawNum.Refresh()
            LbDrawBonus.Refresh()
            LbDrawTime.Refresh()

            System.Threading.Thread.Sleep(5000)

            Try
                AnimationThread.Abort()
            Catch ex As System.Exception
            End Try

            ' Under Mono a modal dialog opened meanwhile (Bet Details, Result, Report) disables this
            ' window, and Close leaves a disabled form open.
            Me.Enabled = True
            Me.Close()
        End If

    End Sub

    Private Sub FrmResultAnim_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Try
                AnimationThread.Abort()
            Catch ex As System.Exception
            End Try
            Me.Close()
        End If
    End Sub

End Class
