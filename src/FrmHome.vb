' Runs the home screen. On load it may switch the primary display to 1024x768, applies logo and
' background images, keeps the form on top and hides the taskbar outside debug mode, deletes a
' leftover old executable, and starts in the disconnected state. Each control's load-time bounds
' and font size are captured once, and every resize rescales them from those originals against the
' 1024x768 design size. The connect button toggles between two label and button states, and the
' login button hands off to the login form. The exit buttons undo the resolution change and the
' taskbar hiding before quitting, using the screen size saved at load.
Imports System.IO
Public Class FrmHome
    ''' <summary>
    ''' Primary screen size before the resolution switch. It is written only when the switch is
    ''' attempted and read back by the exit buttons.
    ''' </summary>
    Dim OldWidth As UInteger
    Dim OldHeight As UInteger
    Dim ResolutionChanger As New JACKPOT.ResolutionChanger
    Dim IsConnected As Boolean = False

    ' Home page design resolution
    Const HOME_DESIGN_WIDTH As Integer = 1024
    Const HOME_DESIGN_HEIGHT As Integer = 768

    Private Sub FrmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim RsolutionChangeNotice As String = String.Empty
        ' The switch happens only outside debug mode and when the shared flag asks for it.
        ' Otherwise the form runs at the current resolution.
        If DEBUG_MODE = 0 And ResoultionChangeNeeded = True Then
            If (ResolutionChanger.IsDisplayModeSupported(HOME_DESIGN_WIDTH, HOME_DESIGN_HEIGHT, RsolutionChangeNotice) = True) Then
                ' The current size is captured before SetResolution so the exit handlers can
                ' restore it.
                OldHeight = Screen.PrimaryScreen.Bounds.Height
                OldWidth = Screen.PrimaryScreen.Bounds.Width
                ResoultionChanged = ResolutionChanger.SetResolution(HOME_DESIGN_WIDTH, HOME_DESIGN_HEIGHT)
            Else
                ' An unsupported mode is fatal: after the message, End stops the application at
                ' once and the rest of the load is skipped.
                MessageBox.Show("The mode '1024x768' is not supported", Title_2Digit, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End
            End If
        End If

        If DEMO_MODE = True Then
            Title_2Digit = "Jackpot " & "1.0" & " - DEMO ONLY"
        End If

        Me.Text = Title_2Digit

        ' Home logo and backgroundimage
        If File.Exists("Images/Jlogo.png") Then
            pbLogo.ImageLocation = "Images/Jlogo.png"
            pbLogo.Load()
        End If
        If File.Exists("Images/Hbackground.png") AndAlso Not File.Exists("Images/Hbackground.jpg") Then
            Me.BackgroundImage = Image.FromFile("Images/Hbackground.png")
            Me.BackgroundImageLayout = ImageLayout.Stretch
        End If
        ' If both files exist the JPG background wins, and the PNG is not loaded.
        If File.Exists("Images/Hbackground.jpg") Then
            Me.BackgroundImage = Image.FromFile("Images/Hbackground.jpg")
            Me.BackgroundImageLayout = ImageLayout.Stretch
        End If

        ' Show or hide taskbar depending on DEBUG_MODE
        If DEBUG_MODE = 0 Then
            ' Do not set form active when debug is ON
            Me.TopMost = True
            SetTaskbarVisibility(False)
        End If

        'If the OLD executable file exists it will be deleted.
        If File.Exists(Application.StartupPath & Path.DirectorySeparatorChar & "Ralnotro_OLD.exe") Then
            ' Deletion errors, such as the file still being locked, are only printed to debug
            ' output, so startup continues.
            Try
                File.Delete(Application.StartupPath & Path.DirectorySeparatorChar & "Ralnotro_OLD.exe")
            Catch ex As Exception
                Debug.Print(ex.ToString)
            End Try
        End If

        LblVer.Text = "v1.0." & ModGlobal.AppBuildNumber & "." & ModGlobal.AppRevision
        SetDisconnectedState()

        ' Originals must be recorded before any scaling. The flag also makes Resize events raised
        ' before this point return without scaling.
        If Not _homeBoundsInitialized Then
            HomeSaveOriginalBounds(Me)
            _homeBoundsInitialized = True
            HomeResizeAllControls()
        End If

    End Sub

    ''' <summary>
    ''' Load-time bounds and font sizes, keyed by control. Every resize scales from these rather
    ''' than from current values, so rounding never builds up over repeated resizes.
    ''' </summary>
    Private _homeOrigBounds As New Dictionary(Of Control, Rectangle)
    Private _homeOrigFontSizes As New Dictionary(Of Control, Single)
    Private _homeBoundsInitialized As Boolean = False

    Private Sub FrmHome_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        HomeResizeAllControls()
    End Sub

    Private Sub HomeSaveOriginalBounds(container As Control)
        For Each ctrl As Control In container.Controls
            ' Only the first capture is kept, so a repeated call cannot overwrite originals with
            ' already scaled values.
            If Not _homeOrigBounds.ContainsKey(ctrl) Then
                _homeOrigBounds(ctrl) = ctrl.Bounds
                _homeOrigFontSizes(ctrl) = ctrl.Font.Size
            End If
            If ctrl.HasChildren Then HomeSaveOriginalBounds(ctrl)
        Next
    End Sub

    Private Sub HomeScaleControls(container As Control, scaleX As Single, scaleY As Single)
        ' Fonts use the smaller axis factor so text keeps pace with the less-stretched axis. At
        ' 1280x768, scaleX is 1.25 and scaleY is 1.0, so a control at left 100 with width 200
        ' becomes left 125 with width 250, while its 10pt font stays 10pt.
        Dim uniformScale As Single = Math.Min(scaleX, scaleY)

        For Each ctrl As Control In container.Controls
            If _homeOrigBounds.ContainsKey(ctrl) Then
                Dim orig As Rectangle = _homeOrigBounds(ctrl)

                ' Scale the control's bounds
                ctrl.SetBounds(
                    CInt(orig.Left * scaleX),
                    CInt(orig.Top * scaleY),
                    CInt(orig.Width * scaleX),
                    CInt(orig.Height * scaleY)
                )

                ' Scale font size
                If _homeOrigFontSizes.ContainsKey(ctrl) Then
                    Dim origFontSize As Single = _homeOrigFontSizes(ctrl)
                    ' Font size has a floor of 5 points: an 8pt font at scale 0.5 would be 4 and
                    ' is raised to 5.
                    Dim newFontSize As Single = Math.Max(5.0F, origFontSize * uniformScale)
                    ' Font creation or disposal failures are swallowed, so one control cannot stop
                    ' the rest from being scaled.
                    Try
                        Dim oldFont As Font = ctrl.Font
                        ctrl.Font = New Font(oldFont.FontFamily, newFontSize, oldFont.Style)
                        ' A font inherited from the parent is still in use there and is kept.
                        If oldFont IsNot container.Font Then oldFont.Dispose()
                    Catch
                    End Try
                End If
            End If
            ' Children are scaled with the same factors against their own stored bounds, which are
            ' relative to their parent.
            If ctrl.HasChildren Then HomeScaleControls(ctrl, scaleX, scaleY)
        Next
    End Sub

    Private Sub HomeResizeAllControls()
        If Not _homeBoundsInitialized Then Exit Sub
        ' A minimized form reports a zero client area; scaling then would collapse every control.
        If ClientSize.Width = 0 OrElse ClientSize.Height = 0 Then Exit Sub
        Dim scaleX As Single = ClientSize.Width / CSng(HOME_DESIGN_WIDTH)
        Dim scaleY As Single = ClientSize.Height / CSng(HOME_DESIGN_HEIGHT)
        ' Layout is suspended so the many SetBounds calls do not each trigger layout, and
        ' ResumeLayout(False) skips forcing an immediate pass.
        SuspendLayout()
        HomeScaleControls(Me, scaleX, scaleY)
        ResumeLayout(False)
    End Sub

    ' ==========================================
    ' DUMMY STATUS FUNCTIONS
    ' ==========================================
    Private Sub SetConnectedState()
        ' Only the flag and the controls change here. Login becomes visible only in this state.
        IsConnected = True
        LblStatus.Text = "Online"
        LblStatus.ForeColor = Color.Lime
        LblConnected.Visible = True
        BtnConnect.Text = "Disconnect"
        BtnLogin.Visible = True
    End Sub

    Private Sub SetDisconnectedState()
        IsConnected = False
        LblStatus.Text = "Offline"
        LblStatus.ForeColor = Color.Red
        LblConnected.Visible = False
        BtnConnect.Text = "Connect"
        BtnLogin.Visible = False
    End Sub

    ' ==========================================
    ' BUTTON EVENTS
    ' ==========================================
    Private Sub BtnConnect_Click(sender As Object, e As EventArgs) Handles BtnConnect.Click
        ' IsConnected alone decides which state to switch to.
        If IsConnected Then
            SetDisconnectedState()
            Exit Sub
        Else
            SetConnectedState()
            Exit Sub
        End If
    End Sub

    Private Sub BtnLogin_Click(sender As Object, e As EventArgs) Handles BtnLogin.Click
        ' The home form is hidden, not closed, so it stays alive with its state.
        FrmLogin.Show()
        Me.Hide()
    End Sub

    Private Sub BtnSystem_Click(sender As Object, e As EventArgs) Handles BtnSystem.Click

    End Sub

    Private Sub BtnReboot_Click(sender As Object, e As EventArgs) Handles BtnReboot.Click
        ' Restores the size saved at load only when the switch was recorded as done. The power-off
        ' button repeats these same steps.
        If ResoultionChanged = True Then
            ResolutionChanger.SetResolution(OldWidth, OldHeight)
        End If

        If DEBUG_MODE = 0 Then
            ' The taskbar is shown again under the same DEBUG_MODE check that hid it at load.
            SetTaskbarVisibility(True)
        End If
        Application.Exit()
    End Sub

    Private Sub BtnPowerOff_Click(sender As Object, e As EventArgs) Handles BtnPowerOff.Click
        If ResoultionChanged = True Then
            ResolutionChanger.SetResolution(OldWidth, OldHeight)
        End If

        If DEBUG_MODE = 0 Then
            SetTaskbarVisibility(True)
        End If
        Application.Exit()
    End Sub

End Class
