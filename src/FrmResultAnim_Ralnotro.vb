' Shows a full-screen draw result in which five labels spin through random numbers and then settle
' on the values a caller puts in the public fields before the form loads. Load scales the designed
' layout to the screen and starts a worker thread. The worker posts ShowResultAnimation to the UI
' thread once per refresh interval while adding to AnimationTime. The call that finds
' AnimationTime at 9500 or more writes the real values, holds them for five seconds and closes the
' form. ResultShown and IsDisposed make later queued calls return at once, and Escape stops the
' thread and closes early.
Imports System.Drawing.Drawing2D
Imports System.Threading

Public Class FrmResultAnim_Ralnotro
    Public DrawNumber As Integer
    Public DoubleResult As String, ThirdResult As String, FourthResult As String
    Public DrawTime As Date
    Public DrawBonus As Integer
    ''' <summary>
    ''' Milliseconds counted on the worker thread, one refresh interval per posted tick;
    ''' ShowResultAnimation reads it to decide when to show the real result.
    ''' </summary>
    Dim AnimationTime As Integer = 0
    Dim ResultShown As Boolean
    Dim AnimationThread As Thread
    ''' <summary>
    ''' Size of the layout the fonts and positions were designed for; ScaleControls divides the
    ''' client size by these to get its factors.
    ''' </summary>
    Const DesignW As Double = 959
    Const DesignH As Double = 632

    Private Sub FrmResultAnim_Ralnotro_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Title_Ralnotro
        If (DEBUG_MODE = 0) Then TopMost = True
        Bounds = Screen.PrimaryScreen.Bounds
        ScaleControls()
        LbDrawTime.Text = "Draw Time : " + Format(DrawTime, "hh:mm")
        ' Centred again once its final text is set, since ScaleControls centred it using whatever
        ' width it had before this text.
        LbDrawTime.Location = New Point((ClientSize.Width - LbDrawTime.Width) \ 2, LbDrawTime.Top)
        ' A bonus of 0 is stored back as 1, so the final value shown later is 1 as well.
        If DrawBonus = 0 Then DrawBonus = 1
        LbDrawBonus.Text = DrawBonus
        StartProcessShowResultAnimation()
    End Sub

    Private Sub ScaleControls()
        Dim ScaleX As Double = ClientSize.Width / DesignW
        Dim ScaleY As Double = ClientSize.Height / DesignH
        ' The smaller factor keeps text and boxes within both axes. For example, on a 1920x1080
        ' client ScaleX is about 2.00 and ScaleY about 1.71, so sizes grow by 1.71 and the draw
        ' number's font becomes about 342 points, while vertical offsets still use ScaleY.
        Dim ScaleCombined As Double = Math.Min(ScaleX, ScaleY)
        Label1.Font = New Font("Microsoft Sans Serif", CSng(34.71429 * ScaleCombined), FontStyle.Bold)
        Label1.Location = New Point((ClientSize.Width - Label1.Width) \ 2, CInt(21 * ScaleY))
        LbDrawTime.Font = New Font("Microsoft Sans Serif", CSng(30 * ScaleCombined), FontStyle.Bold)
        LbDrawTime.Location = New Point((ClientSize.Width - LbDrawTime.Width) \ 2, CInt(93 * ScaleY))
        Dim numW As Integer = CInt(503 * ScaleCombined)
        ' A little taller than the designer's 302, so the 200 pt line fits whole: Mono draws no text
        ' whose line would be clipped.
        Dim numH As Integer = CInt(320 * ScaleCombined)
        LbDrawNum.Font = New Font("Microsoft Sans Serif", CSng(200 * ScaleCombined), FontStyle.Bold)
        LbDrawNum.Size = New Size(numW, numH)
        ' At a factor of 1.71 the box is about 860 by 547 px, and it sits at the exact centre of
        ' the client area.
        LbDrawNum.Location = New Point((ClientSize.Width - numW) \ 2, (ClientSize.Height - numH) \ 2)
        Dim bonusW As Integer = CInt(128 * ScaleCombined)
        Dim bonusH As Integer = CInt(116 * ScaleCombined)
        LbDrawBonus.Font = New Font("Microsoft Sans Serif", CSng(63 * ScaleCombined), FontStyle.Bold)
        LbDrawBonus.Size = New Size(bonusW, bonusH)
        ' Placed 20 design pixels to the right of the number box and centred on its height.
        LbDrawBonus.Location = New Point(LbDrawNum.Right + CInt(20 * ScaleX), LbDrawNum.Top + (LbDrawNum.Height - bonusH) \ 2)
        ' Clipping the label to an ellipse of its own size makes the bonus show as an oval.
        Dim path As New GraphicsPath()
        path.AddEllipse(0, 0, bonusW, bonusH)
        LbDrawBonus.Region = New Region(path)
    End Sub

    ''' <summary>
    ''' Matches ShowResultAnimation's parameters so BeginInvoke can pass the values across to the UI
    ''' thread.
    ''' </summary>
    Private Delegate Sub ShowResultAnimationDelegate(ByVal DrawNumber As Integer, ByVal DoubleResult As String, ByVal ThirdResult As String, ByVal FourthResult As String, ByVal DrawTime As Date, ByVal DrawBonus As Integer)

    Private Sub ProcessShowResultAnimation()
        While (AnimationTime < ANIMATION_DURATION_MS)
            Try
                ' BeginInvoke only queues the call and returns, so this loop keeps its own pace.
                ' It throws InvalidOperationException once the form's window is gone, which ends
                ' the loop.
                BeginInvoke(New ShowResultAnimationDelegate(AddressOf ShowResultAnimation), DrawNumber, DoubleResult, ThirdResult, FourthResult, DrawTime, DrawBonus)
            Catch ex As InvalidOperationException
                Exit While
            End Try
            ' The counter moves by the interval, not by measured time, so slow UI calls do not
            ' shorten the animation.
            AnimationTime += ANIMATION_REFRESH_MS
            Thread.Sleep(ANIMATION_REFRESH_MS)
        End While
    End Sub

    Private Sub StartProcessShowResultAnimation()
        AnimationThread = New Thread(AddressOf ProcessShowResultAnimation)
        AnimationThread.Start()
    End Sub

    Public Sub ShowResultAnimation(ByVal DrawNumber As Integer, ByVal DoubleResult As String, ByVal ThirdResult As String, ByVal FourthResult As String, ByVal DrawTime As Date, ByVal DrawBonus As Integer)
        ' Windows drops the ticks still queued when the form closes; Mono runs them, and each would
        ' wait five more seconds. DoEvents below runs those queued meanwhile: once the result shows,
        ' they do nothing.
        If IsDisposed OrElse ResultShown Then Exit Sub
        Refresh()
        If Val(LbDrawNum.Text) >= 99 Then LbDrawNum.Text = "00"
        If Val(LbDrawBonus.Text) >= 9 Then LbDrawBonus.Text = 0
        ' Values run from 1 to 99. D2 pads single digits, e.g. 7 becomes "07".
        LbDrawNum.Text = (CInt(Math.Floor(Rnd() * 99)) + 1).ToString("D2")
        LbDrawDoubleResult.Text = (CInt(Math.Floor(Rnd() * 99)) + 1).ToString("D2")
        LbDrawThirdResult.Text = (CInt(Math.Floor(Rnd() * 99)) + 1).ToString("D2")
        LbDrawFourthResult.Text = (CInt(Math.Floor(Rnd() * 99)) + 1).ToString("D2")
        ' Rnd() is below 1, so this gives 1 to 9.
        LbDrawBonus.Text = CInt(Math.Floor(Rnd() * 9)) + 1
        Refresh()
        ' AnimationTime is read when the queued call runs, not when it was posted, so this can
        ' fire on a tick posted just before the counter reached 9500.
        If AnimationTime >= 9500 Then
            ResultShown = True
            LbDrawNum.Text = DrawNumber.ToString("D2")
            ' "X" is shown as it is, and a null or empty value leaves the last random number in
            ' place. Any other text goes through CInt, so it must be numeric.
            If DoubleResult = "X" Then LbDrawDoubleResult.Text = "X" Else If Not String.IsNullOrEmpty(DoubleResult) Then LbDrawDoubleResult.Text = CInt(DoubleResult).ToString("D2")
            If ThirdResult = "X" Then LbDrawThirdResult.Text = "X" Else If Not String.IsNullOrEmpty(ThirdResult) Then LbDrawThirdResult.Text = CInt(ThirdResult).ToString("D2")
            If FourthResult = "X" Then LbDrawFourthResult.Text = "X" Else If Not String.IsNullOrEmpty(FourthResult) Then LbDrawFourthResult.Text = CInt(FourthResult).ToString("D2")
            LbDrawBonus.Text = DrawBonus.ToString
            Refresh()
            ' Mono paints only from the message loop, so without this the drawn number never shows
            ' before the wait.
            Application.DoEvents()
            ' Sleeping on the UI thread keeps the result on screen for five seconds, but no input
            ' or painting is handled during that time.
            Thread.Sleep(5000)
            Try
                ' Stops the worker so it posts no more ticks; any error from the abort is ignored.
                AnimationThread.Abort()
            Catch ex As Exception
            End Try
            ' Under Mono a modal dialog opened meanwhile (Bet Details, Result, Report) disables this
            ' window, and Close leaves a disabled form open.
            Enabled = True
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Escape stops the worker and closes the form, whether or not the result has been shown.
    ''' </summary>
    Private Sub FrmResultAnim_Ralnotro_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Try
                AnimationThread.Abort()
            Catch ex As Exception
            End Try
            Close()
        End If
    End Sub
End Class
