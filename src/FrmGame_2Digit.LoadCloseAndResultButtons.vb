' Sets up the 2-digit game form when it loads, tears it down when it closes, and handles its
' toolbar buttons. Loading applies the title, logo, contact phone and background, then applies the
' debug and demo display settings. It then starts the countdown, clock, result-list and
' game-option processes and finally marks the form as loaded. Closing raises this form's stop
' flags and, for a logged-in user, logs out, then stops and closes every other game form whose
' loaded flag is set. It then returns to the login form. The exit button confirms first, raises
' the same flags and closes the form, which runs the Closed handler.
Imports System.Management
Imports System.IO
Partial Public Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Labels for the third and fourth result rows, numbered by suffix; the third-row label with
    ''' suffix 50 is declared as Label83LbThirdResult_50, not LbThirdResult_50.
    ''' </summary>
    Friend WithEvents LbFourthResult_64 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_66 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_50 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_64 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_60 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_62 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_53 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_62 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_58 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_61 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_45 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_61 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_59 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_55 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_59 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_48 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_57 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_57 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_53 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_56 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_40 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_56 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_54 As System.Windows.Forms.Label
    Friend WithEvents Label83LbThirdResult_50 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_54 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_43 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_52 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_48 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_52 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_51 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_45 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_51 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_49 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_49 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_43 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_47 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_47 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_38 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_46 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_44 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_46 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_44 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_40 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_42 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_42 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_38 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_41 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_41 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_39 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_39 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_37 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_37 As System.Windows.Forms.Label
    Friend WithEvents LbFourthResult_36 As System.Windows.Forms.Label
    Friend WithEvents LbThirdResult_36 As System.Windows.Forms.Label

    Private Sub FrmGame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Title_2Digit
        ' Relative paths are resolved against the process's current working directory, not the
        ' executable's folder, so the logo and backgrounds appear only when that directory holds
        ' an Images folder.
        If File.Exists("Images/Jlogo.png") Then
            PbLogo.ImageLocation = "Images/Jlogo.png"
            ' Load reads the image synchronously, so the logo is final before the form is shown.
            PbLogo.Load()
        End If
        LbPhone.Text = ContactPhone_2Digit
        If IO.File.Exists("Images/background.png") AndAlso Not IO.File.Exists("Images/background.jpg") Then
            ' Image.FromFile keeps the file open for as long as the image lives, so a background
            ' file in use cannot be replaced while the form shows it.
            Me.BackgroundImage = Image.FromFile("Images/background.png")
        End If
        ' When both files exist the jpg background is the one used, and the png is not loaded.
        If IO.File.Exists("Images/background.jpg") Then
            Me.BackgroundImage = Image.FromFile("Images/background.jpg")
        End If
        '----Debug mode----
        If DEBUG_MODE = 0 Then
            Me.TopMost = True
            BtnDebug.Visible = False
        End If

        ' In Visual Basic the numeric value of True is -1, so this branch runs when DEMO_MODE
        ' holds True. Demo mode hides the debug button even when debug mode is on, starts Timer1
        ' and gives the form a fixed dialog border; otherwise the form is borderless.
        If DEMO_MODE = -1 Then
            BtnDebug.Visible = False
            Timer1.Enabled = True
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Else
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If
        '------------------
        MRP_2Digit = 1
        Call UpdateLoginInfo()
        '-----Prp------
        Prp_CurrentTime = ModHelpers.GetDateTimeFromUnix(Timestamp_2Digit)
        Call StartProcessNextDrawLeftTime()
        Call StartProcessCurrentTime()
        Call StartProcessGetResultList()
        Call StartProcessGetGameOptions()
        '--------------
        Call ModHelpers.EnableDisableGames(Me.PnlGamesList)
        ' The flag is set only after every load step has run; the Closed handler below uses the
        ' matching flags of the other game forms to decide which of them to close.
        GAME_2DIGIT_LOADED = True
    End Sub

    Private Sub FrmGame_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' The stop flags are raised on every close, whether or not a user is logged in.
        Prp_StopNextDrawLeftTime = True
        Prp_StopCurrentTime = True
        DoUntilProcessGetGameOptions = True
        If IsLogin Then
            ' Only a successful logout clears IsLogin and closes the other game forms; each one
            ' has its own stop flags raised before its Close call.
            If Logout() = True Then
                IsLogin = False
                If GAME_120_CARDS_LOADED Then
                    FrmGame_120Cards.Prp_StopCurrentTime = True
                    FrmGame_120Cards.Prp_StopNextDrawLeftTime = True
                    FrmGame_120Cards.DoUntilProcessGetGameOptions = True
                    ' A game left by a switch is disabled, and Mono closes no disabled form.
                    FrmGame_120Cards.Enabled = True
                    FrmGame_120Cards.Close()
                End If
                If GAME_120_DIGITS_LOADED = True Then
                    FrmGame_120Digits.Prp_StopCurrentTime = True
                    FrmGame_120Digits.Prp_StopNextDrawLeftTime = True
                    FrmGame_120Digits.DoUntilProcessGetGameOptions = True
                    FrmGame_120Digits.Enabled = True
                    FrmGame_120Digits.Close()
                End If
                If GAME_PICK3_LOADED = True Then
                    FrmGame_Pick3.Prp_StopCurrentTime = True
                    FrmGame_Pick3.Prp_StopNextDrawLeftTime = True
                    FrmGame_Pick3.DoUntilProcessGetGameOptions = True
                    FrmGame_Pick3.Enabled = True
                    FrmGame_Pick3.Close()
                End If
                If GAME_DICE_LOADED = True Then
                    FrmGame_Dice.Prp_StopCurrentTime = True
                    FrmGame_Dice.Prp_StopNextDrawLeftTime = True
                    FrmGame_Dice.DoUntilProcessGetGameOptions = True
                    FrmGame_Dice.Enabled = True
                    FrmGame_Dice.Close()
                End If
                ' Reached only after a successful logout, once the other loaded game forms have
                ' been closed.
                Me.Close()
            Else
                ' When logout fails, the exit button is enabled again and the handler returns
                ' without showing the login form.
                BtnExit.Enabled = True
                Exit Sub
            End If
        End If

        ' Reached when no user was logged in, or after a successful logout.
        FrmLogin.Show()
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        ' Answering No leaves the form and its processes untouched.
        If MsgBox("Do you want exit?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.No Then
            Exit Sub
        End If
        ' The button is disabled so a second click cannot start another close while the Closed
        ' handler is logging out.
        BtnExit.Enabled = False
        Prp_StopNextDrawLeftTime = True
        Prp_StopCurrentTime = True
        DoUntilProcessGetGameOptions = True
        ' Close raises the Closed handler, which does the logout and closes the other game forms;
        ' the button is re-enabled only after that returns, whether or not logout succeeded.
        Me.Close()
        BtnExit.Enabled = True
    End Sub

    Private Sub BtnUpdateResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateResult.Click
        ' A new API object is created on each click, so GetLastError reports only this request.
        Dim Prp_API As New ClsAPI_2Digit
        Dim lCounter As Integer
        ' The button stays disabled for the whole request, so repeated clicks cannot start
        ' overlapping requests.
        BtnUpdateResult.Enabled = False
        ' Only when ResultList returns True is Prp_ResultLists passed to SetResultValues with a
        ' starting value of 0; on False the API's last error is shown and the labels are not
        ' updated.
        If Prp_API.ResultList(Prp_ResultLists) Then
            lCounter = 179
            Call SetResultValues(Prp_ResultLists, 0)
            If lCounter < 0 Then
                lCounter = 0
            End If
        Else
            MsgBox(Prp_API.GetLastError, MsgBoxStyle.Critical)
        End If
        BtnUpdateResult.Enabled = True
    End Sub

    Private Sub BtnBetDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBetDetails.Click
        ' The default form instance is shown modally, so this form waits until the bet detail
        ' window closes; the same holds for the result and report buttons below.
        FrmBetDetail.ShowDialog()
    End Sub

    Private Sub BtnResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResult.Click
        FrmResult.ShowDialog()
    End Sub

    Private Sub BtnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReport.Click
        FrmReport.ShowDialog()
    End Sub
End Class
