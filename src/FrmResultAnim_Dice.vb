' Shows a dice draw result. Load puts a face image for each comma-separated number of DrawNumber
' into PbDice1, PbDice2 and so on, fills the labels and starts a worker thread. That thread posts
' ShowResultAnimation to the UI thread, which rolls random label numbers until AnimationTime
' reaches 3500 ms and then aborts the thread. Meanwhile Timer1 enables Timer3, which turns
' PictureBox2, and then Timer2, which slides it, reveals the dice in pairs and closes the form.
Option Strict Off
Option Explicit On
Imports System.Threading


Public Class FrmResultAnim_Dice

    ''' <summary>
    ''' Copy of PictureBox2's image taken on each Timer3 tick as the rotation source; the previous
    ''' copy is disposed first.
    ''' </summary>
    Private CatImg As Bitmap
    Public DrawNumber As String
    Public DrawTime As Date
    Public DrawBonus As Integer
    ''' <summary>
    ''' Milliseconds counted by the worker thread; ShowResultAnimation aborts the thread at 3500,
    ''' before the loop's own 9000 limit.
    ''' </summary>
    Private AnimationTime As Integer = 0
    ''' <summary>
    ''' Timer1 tick count; equality tests start Timer3 at 1 and Timer2 at 4, so each fires once.
    ''' </summary>
    Private AnimationTimeForTimer As Integer = 0
    Private AnimationThread As Thread

    Private Sub FrmResultAnim_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer = 1

        Dim pbp As PictureBox
        Dim imgs As Image() = {My.Resources.CHIRI, My.Resources.MUKUT, My.Resources.VOTAY, My.Resources.ETTA, My.Resources.JHANDI, My.Resources.PANNA}

        ' Each value must be 1 to 6 to index imgs, and each value needs a matching PbDice control,
        ' or GetValue throws.
        For Each c As String In DrawNumber.Split(","c)
            Dim m As Integer = CInt(c)

            pbp = CType(Me.Controls.Find("PbDice" & i.ToString, True).GetValue(0), PictureBox)
            pbp.BackgroundImage = CType(imgs.GetValue(m - 1), Image)
            i += 1
        Next

        Me.Text = Title_Dice

        If DEBUG_MODE = 0 Then
            TopMost = True
        End If

        ' hh is the 12-hour clock without AM/PM, so 14:05 shows as 02:05.
        LbDrawTime.Text = "Draw Time : " & Format(DrawTime, "hh:mm")
        If DrawBonus = 0 Then DrawBonus = 1 ' fix
        LbDrawBonus.Text = CStr(DrawBonus)

        PictureBox2.Parent = PictureBox1

        StartProcessShowResultAnimation()

    End Sub

    Private Delegate Sub ShowResultAnimationDelegate(ByVal DrawNumber As String, ByVal DrawTime As Date, ByVal DrawBonus As Integer)

    Private Sub ProcessShowResultAnimation()

        While AnimationTime < 9000

            Try
                ' BeginInvoke queues the call without waiting; once the form's handle is gone it
                ' throws InvalidOperationException, which ends the loop.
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

    Public Sub ShowResultAnimation(ByVal DrawNumber As String, ByVal DrawTime As Date, ByVal DrawBonus As Integer)


        Me.Refresh()


        If Val(LbDrawNum.Text) >= 99 Then
            LbDrawNum.Text = "00"
        End If
        If Val(LbDrawBonus.Text) >= 9 Then
            LbDrawBonus.Text = CStr(0)
        End If

        ' Rnd is in [0,1), so floor(Rnd*99)+1 gives 1 to 99, shown as two digits; the bonus gives
        ' 1 to 9.
        Me.LbDrawNum.Text = (CInt(Math.Floor(Rnd() * 99&)) + 1).ToString("D2")
        Me.LbDrawBonus.Text = CStr(CInt(Math.Floor(Rnd() * 9&)) + 1)

        Me.Refresh()

        If AnimationTime >= 3500 Then
            Me.Refresh()
            Try
                ' AnimationTime is written by the worker and read here on the UI thread; any
                ' exception from Abort is swallowed.
                AnimationThread.Abort()
            Catch ex As Exception

            End Try

        End If


    End Sub

    Private Sub FrmResultAnim_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Try
                AnimationThread.Abort()
            Catch ex As Exception

            End Try
            Me.Close()
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' enable pic

        AnimationTimeForTimer += 1

        If AnimationTimeForTimer = 4 Then
            Timer2.Enabled = True
        End If

        If AnimationTimeForTimer = 1 Then
            Timer3.Enabled = True
        End If

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If PictureBox2.Left = 321 Then
        Else
            PictureBox2.Left = PictureBox2.Left + 16
        End If

        ' Top falls 16 per tick from 160, so the pairs appear on the ticks that see Top at -32,
        ' -112 and -192.
        If PictureBox2.Top < -20 Then
            PBDice1.Visible = True
            PBDice4.Visible = True
        End If
        If PictureBox2.Top < -100 Then
            PBDice2.Visible = True
            PBDice5.Visible = True
        End If
        If PictureBox2.Top < -180 Then
            PBDice3.Visible = True
            PBDice6.Visible = True
        End If


        ' Top starts at 160 and falls 16 per tick: 160 - 38 * 16 = -448. The UI thread then blocks
        ' for 4 s before closing. Where the form's font scales the layout (Mono), the start moves
        ' off that step, so the test is "at or past".
        If PictureBox2.Top <= -448 Then
            Timer2.Enabled = False
            Me.Refresh()
            ' The UI thread handles no input during these 4 s, so the final frame stays on screen.
            Thread.Sleep(4000)
            ' Under Mono a modal dialog opened meanwhile (Bet Details, Result, Report) disables this
            ' window, and Close leaves a disabled form open.
            Me.Enabled = True
            Me.Close()
        Else
            PictureBox2.Top = PictureBox2.Top - 16
        End If
    End Sub
    Private Function RotateImage(ByVal img As Image, ByVal angle As Single) As Bitmap
        Dim bmp As New Bitmap(img.Width, img.Height)
        ' Mono's libgdiplus gives a new Bitmap 0 dpi, which SetResolution refuses; such a copy keeps
        ' the resolution it has.
        If img.HorizontalResolution > 0 Then bmp.SetResolution(img.HorizontalResolution, img.VerticalResolution)

        ' Declared As Graphics, so these calls are early-bound.
        Using gr As Graphics = Graphics.FromImage(bmp)
            ' Translating to the centre, rotating, then translating back turns the image about its
            ' centre; the output keeps the source size, so corners that swing out are clipped.
            gr.TranslateTransform(img.Width \ 2, img.Height \ 2)
            gr.RotateTransform(angle)
            gr.TranslateTransform(-img.Width \ 2, -img.Height \ 2)
            gr.DrawImage(img, New PointF(0.0F, 0.0F))
        End Using

        Return bmp
    End Function

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        If AnimationTimeForTimer >= 1 Then
            ' Each turn starts from the last result, so the angle grows by 1 degree per tick;
            ' PictureBox2 must already hold an image.
            Dim oldImg As Image = PictureBox2.Image
            If CatImg IsNot Nothing Then CatImg.Dispose()
            CatImg = New Bitmap(oldImg)
            PictureBox2.Image = RotateImage(CatImg, 1)
            oldImg.Dispose()
        End If
    End Sub
End Class
