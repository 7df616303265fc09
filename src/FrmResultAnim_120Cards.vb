#Region " CLASS DESCRIPTION "
' CLASS             : FrmResultAnim               
' DESCRIPTION       : This screen will show result after each draw.
#End Region

''' <summary>
''' Borderless result screen that shows random values for about 9.5 seconds, then the real draw for
''' 5 seconds, then closes.
''' </summary>
Public Class FrmResultAnim_120Cards

    Public DrawNumber As Integer
    Public DrawCard As String
    Public DrawTime As Date
    Public DrawBonus As Integer
    Public RandomCard As Integer
    Private AnimationTime As Integer = 0
    Private ResultShown As Boolean
    Private AnimationThread As Threading.Thread

    Private Delegate Sub ShowResultAnimationDelegate(ByVal DrawNumber As Integer, ByVal DrawCard As String, ByVal DrawTime As Date, ByVal DrawBonus As Integer)

#Region " CLASS CONSTRUCTOR "

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

#End Region


    Private Sub FrmResultAnim_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.Text = Title_120Cards
        ' The screen is kept on top only when DEBUG_MODE is 0.
        If DEBUG_MODE = 0 Then
            Me.TopMost = True
        End If
        LbDrawTime.Text = "Draw Time : " & Format(DrawTime, "HH:mm")
        ' A bonus of 0 is shown as 1.
        If DrawBonus = 0 Then
            DrawBonus = 1
        End If
        LbDrawBonus.Text = DrawBonus
        StartProcessShowResultAnimation()

    End Sub

    Private Sub ProcessShowResultAnimation()
        ' A frame is posted every 100 ms, and the real result appears once 9500 ms have been
        ' counted.
        Do While AnimationTime < ANIMATION_DURATION_MS
            ' BeginInvoke runs the update on the UI thread without making this worker wait for it.
            Try
                Me.BeginInvoke(New ShowResultAnimationDelegate(AddressOf Me.ShowResultAnimation), New Object() {DrawNumber, DrawCard, DrawTime, DrawBonus})
            Catch ex As InvalidOperationException
                Exit Do
            End Try
            AnimationTime += ANIMATION_REFRESH_MS
            Threading.Thread.Sleep(ANIMATION_REFRESH_MS)
        Loop
    End Sub

    Private Sub StartProcessShowResultAnimation()
        AnimationThread = New Threading.Thread(AddressOf ProcessShowResultAnimation)
        AnimationThread.Start()
    End Sub

    Public Sub ShowResultAnimation(ByVal DrawNumber As Integer, ByVal DrawCard As String, ByVal DrawTime As Date, ByVal DrawBonus As Integer)
        ' Frames still queued when the form closed reach here after it (Mono runs them); each would hold
        ' the screen five seconds more. DoEvents below runs those queued meanwhile: once the result
        ' shows, they do nothing.
        If IsDisposed OrElse ResultShown Then Exit Sub
        Me.Refresh()

        If Val(LbDrawNum.Text) >= 99 Then
            LbDrawNum.Text = "00"
        End If

        If Val(LbDrawBonus.Text) >= 9 Then
            LbDrawBonus.Text = 0
        End If

        ' Gives 1 to 100; for example Rnd() = 0.5 gives Ceiling(49.5) + 1 = 51.
        LbDrawNum.Text = (CInt(Math.Ceiling(Rnd() * 99)) + 1).ToString("D2")

        ' Picks one of the first four ImgLst2 images, index 0 to 3.
        Dim iCard As Integer = CInt(Math.Floor(Rnd() * 4))
        While iCard = RandomCard ' We don't want to show up the same images more than once in a row, so we randomly select a new one as long as we get a duplicate.
            iCard = CInt(Math.Floor(Rnd() * 4))
        End While

        PbDrawCard.Image = FrmGame_120Cards.ImgLst2.Images(iCard)
        RandomCard = iCard

        ' Gives 1 to 10.
        LbDrawBonus.Text = CStr(CInt(Math.Ceiling(Rnd() * 9)) + 1)
        Me.Refresh()

        If AnimationTime < 9500 Then
        Else
            ResultShown = True
            LbDrawNum.Text = DrawNumber.ToString("D2")
            ' The image key is the proper-cased card name plus ".png".
            PbDrawCard.Image = FrmGame_120Cards.ImgLst2.Images(StrConv(DrawCard, VbStrConv.ProperCase) & ".png")
            LbDrawBonus.Text = DrawBonus.ToString
            Me.Refresh()
            ' Mono paints only from the message loop, so without this the drawn number never shows
            ' before the wait.
            Application.DoEvents()
            ' This pause blocks the UI thread, holding the result on screen for 5 seconds.
            System.Threading.Thread.Sleep(5000)
            ' Any exception from Abort is ignored, so Close always runs.
            Try
                AnimationThread.Abort()
            Catch ex As Exception

            End Try
            ' Under Mono a modal dialog opened meanwhile (Bet Details, Result, Report) disables this
            ' window, and Close leaves a disabled form open.
            Me.Enabled = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Escape ends the animation early.
    ''' </summary>
    Private Sub FrmResultAnim_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            Try
                AnimationThread.Abort()
            Catch ex As Exception

            End Try
            Me.Close()
        End If
    End Sub

End Class
