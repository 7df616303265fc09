' Lays out the game form and keeps it proportional. It records each control's design-time bounds
' and font size, then on every resize rescales them from the client size against the design
' dimensions. It also builds the 288-slot result grid, plays a looping video over the PbStoneDoor
' area when a video file exists, and passes the current draw to the result-animation form.
' NabResizeAllControls re-syncs the video host after each scaling pass so that it keeps covering
' the rescaled PbStoneDoor.
Imports System.Runtime.InteropServices
Imports Newtonsoft.Json.Linq
Imports System.IO
Imports Newtonsoft.Json

Imports System.Net.Sockets
Imports System.Threading.Thread
Imports ThoughtWorks.QRCode.Codec
Imports ThoughtWorks.QRCode.Codec.Data
Imports System.Drawing
Imports System.ComponentModel
Partial Public Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    Private Delegate Sub GetGameOptionsDelegate()

    Private Delegate Sub GetResultListDelegate()

    Private Delegate Sub WriteNextDrawLeftTimeDelegate(ByVal TimeLeft As String, ByVal SetResultValue As Boolean)

    Private Delegate Sub WriteCurrentTimeDelegate(ByVal CurrentTime As String)

    Private Delegate Sub WriteLoginLifeTimeDelegate(ByVal DoLogout As Boolean)
    ''' <summary>
    ''' Draw results read by ShowResultAnimation, indexed by ResultsCount_Ralnotro.
    ''' </summary>
    Private Prp_ResultLists() As ClsAPI.StructResultList
    Private _videoHost As WMPAxHost
    ''' <summary>
    ''' Fonts created by scaling, keyed by control, so the next pass can dispose the one it
    ''' replaces. Fonts that controls started with are never put here, so they are never disposed
    ''' here.
    ''' </summary>
    Private _nabScaledFonts As New System.Collections.Generic.Dictionary(Of Control, Font)()

    ''' <summary>
    ''' Records bounds and font size only the first time a control is seen, so calling this again
    ''' keeps the design values and only adds controls that are new.
    ''' </summary>
    Private Sub NabSaveOriginalBounds(ByVal container As Control)
        For Each ctrl As Control In container.Controls
            If Not _nabOrigBounds.ContainsKey(ctrl) Then
                _nabOrigBounds(ctrl) = ctrl.Bounds
                _nabOrigFontSizes(ctrl) = ctrl.Font.Size
            End If
            If ctrl.HasChildren Then NabSaveOriginalBounds(ctrl)
        Next
    End Sub

    Private Sub NabScaleControls(ByVal container As Control, ByVal scaleX As Single, ByVal scaleY As Single)
        ' Fonts use the smaller axis so text still fits when the aspect ratio changes. For
        ' example, scaleX 2 and scaleY 1.5 give 1.5, so a 12pt font becomes 18pt.
        Dim fontScale As Single = Math.Min(scaleX, scaleY)
        For Each ctrl As Control In container.Controls
            If _nabOrigBounds.ContainsKey(ctrl) Then
                Dim orig As Rectangle = _nabOrigBounds(ctrl)
                ' Scaling always starts from the stored originals, not the current bounds, so
                ' repeated resizes do not build up rounding drift.
                ctrl.SetBounds(CInt(orig.Left * scaleX), CInt(orig.Top * scaleY), CInt(orig.Width * scaleX), CInt(orig.Height * scaleY))

                If _nabOrigFontSizes.ContainsKey(ctrl) Then
                    Dim origSize As Single = _nabOrigFontSizes(ctrl)
                    ' A 5pt floor keeps text readable. For example, a 3pt original at scale 1.2
                    ' gives 3.6, which is raised to 5.
                    Dim newSize As Single = Math.Max(5.0F, origSize * fontScale)

                    Try
                        Dim oldFont As Font = Nothing
                        _nabScaledFonts.TryGetValue(ctrl, oldFont)
                        ' The family is always Times New Roman whatever the original font was;
                        ' only the style is carried over.
                        ctrl.Font = New Font("Times New Roman", newSize, ctrl.Font.Style)
                        _nabScaledFonts(ctrl) = ctrl.Font
                        ' The replaced font is disposed only after the control has switched to the
                        ' new one.
                        If oldFont IsNot Nothing Then oldFont.Dispose()
                    Catch
                    End Try
                End If
            End If

            If ctrl.HasChildren Then NabScaleControls(ctrl, scaleX, scaleY)
        Next
    End Sub

    Private Sub NabResizeAllControls()
        ' Runs only after the original bounds have been recorded. A zero client size, such as a
        ' minimized form, would give a zero scale and collapse every control.
        If Not _nabBoundsInitialized Then Exit Sub
        If Me.ClientSize.Width = 0 OrElse Me.ClientSize.Height = 0 Then Exit Sub

        Dim scaleX As Single = Me.ClientSize.Width / CSng(RALNOTRO_DESIGN_WIDTH)
        Dim scaleY As Single = Me.ClientSize.Height / CSng(RALNOTRO_DESIGN_HEIGHT)

        Me.SuspendLayout()
        NabScaleControls(Me, scaleX, scaleY)
        ' False skips an immediate layout pass, because every bound was set explicitly above.
        Me.ResumeLayout(False)

        UpdateVideoPlayerBounds()
    End Sub

    Private Sub FrmGame_Ralnotro_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        NabResizeAllControls()
    End Sub

    Private Sub InitResultLayout()
        Dim fontBig As New Font("Times New Roman", 14, FontStyle.Bold)
        Dim fontSmall As New Font("Times New Roman", 9, FontStyle.Bold)

        PnlResultPanel.BackColor = Color.White

        ' 288 slots are placed two per row, giving 144 rows. For example, num 6 gives row 2, col
        ' 1, timeX 251, resX 368 and y 92.
        For num As Integer = 1 To 288
            Dim row As Integer = (num - 1) \ 2
            Dim col As Integer = (num - 1) Mod 2

            Dim timeX As Integer = col * 251
            Dim resX As Integer = timeX + 115 + 2
            Dim y As Integer = row * 46

            'Label1: LbResultTime1-288
            Dim timeName As String = "LbResultTime" & num
            Dim lbTime As System.Windows.Forms.Label
            ' Existing controls are found by name and reused, so running this again does not
            ' duplicate the labels.
            Dim existing1() As System.Windows.Forms.Control = PnlResultPanel.Controls.Find(timeName, False)
            If existing1 IsNot Nothing AndAlso existing1.Length > 0 Then
                lbTime = CType(existing1(0), System.Windows.Forms.Label)
            Else
                lbTime = New System.Windows.Forms.Label()
                lbTime.Name = timeName
                PnlResultPanel.Controls.Add(lbTime)
            End If
            lbTime.Location = New System.Drawing.Point(timeX, y)
            lbTime.Size = New System.Drawing.Size(115, 44)
            lbTime.BackColor = Color.Red
            lbTime.ForeColor = Color.Black
            lbTime.Font = fontBig
            lbTime.TextAlign = ContentAlignment.MiddleCenter
            lbTime.Visible = False

            'Label2: TbResult1-288
            Dim resName As String = "TbResult" & num
            Dim tbRes As System.Windows.Forms.Label
            Dim existing2() As System.Windows.Forms.Control = PnlResultPanel.Controls.Find(resName, False)
            If existing2 IsNot Nothing AndAlso existing2.Length > 0 Then
                ' A control with this name that is not a Label is removed and replaced, because
                ' the code below needs a Label.
                If TypeOf existing2(0) Is System.Windows.Forms.Label Then
                    tbRes = CType(existing2(0), System.Windows.Forms.Label)
                Else
                    PnlResultPanel.Controls.Remove(existing2(0))
                    tbRes = New System.Windows.Forms.Label()
                    tbRes.Name = resName
                    PnlResultPanel.Controls.Add(tbRes)
                End If
            Else
                tbRes = New System.Windows.Forms.Label()
                tbRes.Name = resName
                PnlResultPanel.Controls.Add(tbRes)
            End If
            tbRes.Location = New System.Drawing.Point(resX, y)
            tbRes.Size = New System.Drawing.Size(132, 44)
            tbRes.BackColor = Color.DarkRed
            tbRes.ForeColor = Color.White
            tbRes.Font = fontBig
            tbRes.TextAlign = ContentAlignment.MiddleCenter

            'Label3: LbBonus1-288
            Dim bonusName As String = "LbBonus" & num
            Dim lbBonus As System.Windows.Forms.Label
            Dim existing3() As System.Windows.Forms.Control = PnlResultPanel.Controls.Find(bonusName, False)
            If existing3 IsNot Nothing AndAlso existing3.Length > 0 Then
                lbBonus = CType(existing3(0), System.Windows.Forms.Label)
            Else
                lbBonus = New System.Windows.Forms.Label()
                lbBonus.Name = bonusName
                PnlResultPanel.Controls.Add(lbBonus)
            End If
            ' The bonus badge sits in the top-right corner of the result label: 36px wide, ending
            ' at resX + 132. BringToFront keeps it above that label.
            lbBonus.Location = New System.Drawing.Point(resX + 132 - 36, y)
            lbBonus.Size = New System.Drawing.Size(36, 18)
            lbBonus.BackColor = Color.Orange
            lbBonus.ForeColor = Color.Black
            lbBonus.Font = fontSmall
            lbBonus.TextAlign = ContentAlignment.MiddleCenter
            lbBonus.Text = ""
            lbBonus.Visible = False
            lbBonus.BringToFront()
        Next

        Dim rowCount As Integer = 144
        ' 144 rows at 46px, plus 2, gives 6626px. The width of 500 matches the right edge of
        ' column 1: 251 + 117 + 132.
        PnlResultPanel.Size = New Size(500, rowCount * 46 + 2)
    End Sub

    Private Sub InitVideoPlayer()
        Try
            Dim videoPath As String = Path.Combine(Path.Combine(Application.StartupPath, "Videos"), "main.mp4")
            ' Without the video file, nothing is created and PbStoneDoor stays visible.
            If Not File.Exists(videoPath) Then Exit Sub

            _videoHost = New WMPAxHost()
            CType(_videoHost, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.Controls.Add(_videoHost)
            ' BeginInit and EndInit around adding the host let AxHost create the ActiveX control,
            ' which runs AttachInterfaces before PlayLooping uses the player.
            CType(_videoHost, System.ComponentModel.ISupportInitialize).EndInit()

            _videoHost.PlayLooping(videoPath)

            ' PbStoneDoor is hidden but still supplies the bounds that the video host copies.
            PbStoneDoor.Visible = False
            UpdateVideoPlayerBounds()
        Catch ex As Exception
            ' A failure only writes to debug output, and the form carries on without video.
            Debug.Print("Video player init failed: " & ex.Message)
        End Try
    End Sub

    Private Sub UpdateVideoPlayerBounds()
        If _videoHost Is Nothing Then Exit Sub
        _videoHost.SetBounds(PbStoneDoor.Left, PbStoneDoor.Top, PbStoneDoor.Width, PbStoneDoor.Height)
        _videoHost.BringToFront()
    End Sub

    Private Sub ShowResultAnimation()
        ' Nothing is shown if results are blocked or the user turned animations off.
        If blockResults_Ralnotro Then Exit Sub
        If CkbNoAnimation.Checked Then Exit Sub

        FrmResultAnim_Ralnotro.DrawNumber = CInt(Prp_ResultLists(ResultsCount_Ralnotro).datanumber)
        ' An empty double, third or fourth result is passed to the animation form as "X".
        FrmResultAnim_Ralnotro.DoubleResult = IIf(Prp_ResultLists(ResultsCount_Ralnotro).double_result = "", "X", Prp_ResultLists(ResultsCount_Ralnotro).double_result)
        FrmResultAnim_Ralnotro.ThirdResult = IIf(Prp_ResultLists(ResultsCount_Ralnotro).third_result = "", "X", Prp_ResultLists(ResultsCount_Ralnotro).third_result)
        FrmResultAnim_Ralnotro.FourthResult = IIf(Prp_ResultLists(ResultsCount_Ralnotro).fourth_result = "", "X", Prp_ResultLists(ResultsCount_Ralnotro).fourth_result)
        FrmResultAnim_Ralnotro.DrawTime = Prp_ResultLists(ResultsCount_Ralnotro).timeslot
        FrmResultAnim_Ralnotro.DrawBonus = CInt(Prp_ResultLists(ResultsCount_Ralnotro).datax)
        FrmResultAnim_Ralnotro.Show()
        ' Refresh paints the form right after Show rather than waiting for the message loop.
        FrmResultAnim_Ralnotro.Refresh()
    End Sub

End Class

''' <summary>
''' Hosts an ActiveX control through AxHost, using the class ID passed to the base constructor, and
''' drives it by late binding through an Object reference.
''' </summary>
Friend Class WMPAxHost
    Inherits System.Windows.Forms.AxHost
    Private _player As Object
    Public Sub New()
        MyBase.New("{6BF52A52-394A-11D3-B153-00C04F79FAA6}")
    End Sub
    Protected Overrides Sub AttachInterfaces()
        Try
            ' If getting the control object fails, _player stays Nothing, so PlayLooping silently
            ' does nothing.
            _player = Me.GetOcx()
        Catch
        End Try
    End Sub
    Public Sub PlayLooping(ByVal url As String)
        If _player Is Nothing Then Exit Sub
        ' Member calls on _player are late-bound and resolved at run time. Loop mode is set before
        ' URL is assigned, so the loop setting is already in place before the file is loaded.
        _player.uiMode = "none"
        _player.stretchToFit = True
        _player.settings.setMode("loop", True)
        _player.URL = url
    End Sub
End Class
