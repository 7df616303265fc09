''' <summary>
''' A login screen that pre-fills the user name from a text file in a fixed public folder and picks
''' a background image. It lays its controls out scaled from a 1024x768 design, redoing this on
''' every resize, and runs a date/time clock. Clicking login calls ClsAPI_2Digit.Login and records
''' the outcome in IsLogin, which is declared outside this class. On success it keeps the password,
''' saves the user name back to the file, shows FrmGame_Ralnotro and hides itself. Closing the form
''' shows FrmHome instead. DEBUG_MODE decides whether the form stays on top and whether the user
''' name can be edited.
''' </summary>
Public Class FrmLogin

    ' Design resolution (the size the form was designed at)
    Private Const LOGIN_DESIGN_WIDTH As Integer = 1024
    ''' <summary>
    ''' These sizes are the divisors for all scaling. For example, a 1280x960 client area gives
    ''' scaleX = scaleY = 1.25.
    ''' </summary>
    Private Const LOGIN_DESIGN_HEIGHT As Integer = 768

    Private Sub FrmLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Title_2Digit
        If DEBUG_MODE = 0 Then
            Me.TopMost = True
        End If

        ' This must run before the next line, because the lock test reads the user name that it
        ' fills in.
        GetLoginUserId()
        If TbUserName.Text <> "" And DEBUG_MODE = 0 Then TbUserName.Enabled = False

        ' Relative paths resolve against the process's current directory, not necessarily the
        ' executable's folder.
        If System.IO.File.Exists("Images/Hbackground.png") AndAlso Not System.IO.File.Exists("Images/Hbackground.jpg") Then
            Me.BackgroundImage = System.Drawing.Image.FromFile("Images/Hbackground.png")
            Me.BackgroundImageLayout = ImageLayout.Stretch
        End If

        ' When both files exist the JPG is the background, and the PNG is not loaded.
        If System.IO.File.Exists("Images/Hbackground.jpg") Then
            Me.BackgroundImage = System.Drawing.Image.FromFile("Images/Hbackground.jpg")
            Me.BackgroundImageLayout = ImageLayout.Stretch
        End If

        ' The first fill happens here because the timer changes the labels only when it ticks.
        UpdateDateTime()
        LoginPositionControls()
    End Sub

    Private Sub FrmLogin_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        LoginPositionControls()
    End Sub

    Private Sub LoginPositionControls()
        ' A zero-sized client area, as when the form is minimized, skips layout so the controls
        ' keep their last bounds.
        If ClientSize.Width = 0 OrElse ClientSize.Height = 0 Then Exit Sub

        Dim scaleX As Single = ClientSize.Width / CSng(LOGIN_DESIGN_WIDTH)
        Dim scaleY As Single = ClientSize.Height / CSng(LOGIN_DESIGN_HEIGHT)
        ' Fonts follow the tighter axis so text fits both ways. At 1280x768, scaleX is 1.25 and
        ' scaleY is 1.0, so fontScale is 1.0.
        Dim fontScale As Single = Math.Min(scaleX, scaleY)

        ' Scaled control dimensions (base values = current Designer values)
        Dim lw As Integer = CInt(160 * scaleX)   ' label width
        Dim tw As Integer = CInt(202 * scaleX)   ' textbox width
        Dim lh As Integer = CInt(32 * scaleY)   ' label height
        Dim th As Integer = CInt(30 * scaleY)   ' textbox height
        Dim gap As Integer = CInt(9 * scaleX)   ' gap between label and textbox

        Dim bw As Integer = CInt(105 * scaleX)   ' button width
        Dim bh As Integer = CInt(35 * scaleY)   ' button height
        Dim bGap As Integer = CInt(31 * scaleX)   ' gap between the two buttons
        Dim lbW As Integer = CInt(315 * scaleX)   ' error label width
        Dim lbH As Integer = CInt(30 * scaleY)    ' error label height

        ' Center of the form horizontally
        Dim centerX As Integer = ClientSize.Width \ 2

        ' Vertical positions
        Dim blockHeight As Integer = CInt(201 * scaleY)
        ' At design size, blockTop = (768 - 201) \ 2 = 283.
        Dim blockTop As Integer = (ClientSize.Height - blockHeight) \ 2   ' centered vertically

        ' Offsets from blockTop
        Dim y0 As Integer = blockTop
        ' Each label sits 4 design pixels lower than its textbox (y1 vs y0, y3 vs y2) to line up
        ' their text. y4 is the button row and y5 the error label.
        Dim y1 As Integer = blockTop + CInt(4 * scaleY)
        Dim y2 As Integer = blockTop + CInt(42 * scaleY)
        Dim y3 As Integer = blockTop + CInt(46 * scaleY)
        Dim y4 As Integer = blockTop + CInt(113 * scaleY)
        Dim y5 As Integer = blockTop + CInt(171 * scaleY)

        ' Centre the whole label+gap+textbox group horizontally
        Dim rowW As Integer = lw + gap + tw
        ' At design size rowW = 160 + 9 + 202 = 371 and centerX = 512, so lx = 512 - 185 = 327 and
        ' tx = 327 + 160 + 9 = 496.
        Dim lx As Integer = centerX - rowW \ 2   ' label left edge
        Dim tx As Integer = lx + lw + gap           ' textbox left edge

        ' Suspend layout while repositioning
        Me.SuspendLayout()

        ' Label + TextBox rows
        LbPinNumber.SetBounds(lx, y1, lw, lh)
        TbUserName.SetBounds(tx, y0, tw, th)
        LbPassword.SetBounds(lx, y3, lw, lh)
        TbPassword.SetBounds(tx, y2, tw, th)

        ' Buttons row
        Dim btnLx As Integer = centerX - (bw * 2 + bGap) \ 2
        BtnLogin.SetBounds(btnLx, y4, bw, bh)
        BtnExit.SetBounds(btnLx + bw + bGap, y4, bw, bh)

        ' Error label
        LblError.SetBounds(centerX - lbW \ 2, y5, lbW, lbH)

        ' DateTime panel (top-right corner)
        PnlDateTimeBorder.SetBounds(CInt(636 * scaleX), CInt(55 * scaleY),
                                    CInt(375 * scaleX), CInt(200 * scaleY))
        PnlDateTime.SetBounds(CInt(12 * scaleX), CInt(12 * scaleY),
                              CInt(351 * scaleX), CInt(176 * scaleY))
        LblDate.SetBounds(CInt(5 * scaleX), CInt(15 * scaleY),
                          CInt(341 * scaleX), CInt(55 * scaleY))
        LblTime.SetBounds(CInt(5 * scaleX), CInt(80 * scaleY),
                          CInt(341 * scaleX), CInt(75 * scaleY))

        ' Scale fonts proportionally — never shrink below 5
        ScaleFont(LbPinNumber, New System.Drawing.Font("Microsoft Sans Serif", Math.Max(5, 14 * fontScale), System.Drawing.FontStyle.Bold))
        ScaleFont(LbPassword, New System.Drawing.Font("Microsoft Sans Serif", Math.Max(5, 14 * fontScale), System.Drawing.FontStyle.Bold))
        ScaleFont(TbUserName, New System.Drawing.Font("Microsoft Sans Serif", Math.Max(5, 13 * fontScale), System.Drawing.FontStyle.Regular))
        ScaleFont(TbPassword, New System.Drawing.Font("Microsoft Sans Serif", Math.Max(5, 13 * fontScale), System.Drawing.FontStyle.Regular))
        ScaleFont(BtnLogin, New System.Drawing.Font("Microsoft Sans Serif", Math.Max(5, 13 * fontScale), System.Drawing.FontStyle.Regular))
        ScaleFont(BtnExit, New System.Drawing.Font("Microsoft Sans Serif", Math.Max(5, 13 * fontScale), System.Drawing.FontStyle.Regular))
        ScaleFont(LblError, New System.Drawing.Font("Microsoft Sans Serif", Math.Max(5, 12 * fontScale), System.Drawing.FontStyle.Regular))
        ScaleFont(LblDate, New System.Drawing.Font("Arial", Math.Max(5, 18 * fontScale), System.Drawing.FontStyle.Bold))
        ScaleFont(LblTime, New System.Drawing.Font("Arial", Math.Max(5, 28 * fontScale), System.Drawing.FontStyle.Regular))

        ' False skips an immediate layout pass, since every bound has already been set explicitly.
        Me.ResumeLayout(False)

        ' Repaint the decorative dot-border around PnlDateTimeBorder
        PnlDateTimeBorder.Invalidate()
    End Sub

    ''' <summary>
    ''' Every layout pass creates fresh Font objects, so the replaced one is disposed. It is kept
    ''' alive when it is the parent's font, which the control was inheriting, or
    ''' Control.DefaultFont, because other controls still use those.
    ''' </summary>
    Private Sub ScaleFont(ctrl As Control, newFont As System.Drawing.Font)
        Dim oldFont As System.Drawing.Font = ctrl.Font
        Dim inheritedFont As Boolean = ctrl.Parent IsNot Nothing AndAlso oldFont Is ctrl.Parent.Font
        ctrl.Font = newFont
        If Not inheritedFont AndAlso oldFont IsNot Control.DefaultFont Then oldFont.Dispose()
    End Sub

    Private Sub UpdateDateTime()
        ' The month is the culture's abbreviated name, upper-cased, followed by a two-digit day
        ' and a four-digit year, each separated by two spaces.
        LblDate.Text = Format(Now, "MMM").ToUpper & "  " & Format(Now, "dd") & "  " & Format(Now, "yyyy")
        ' HH gives a 24-hour clock.
        LblTime.Text = Format(Now, "HH:mm:ss")
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        UpdateDateTime()
    End Sub

    ' Paint gold dots around the PnlDateTimeBorder border
    Private Sub PnlDateTimeBorder_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PnlDateTimeBorder.Paint
        Dim g As System.Drawing.Graphics = e.Graphics
        Dim brush As New System.Drawing.SolidBrush(System.Drawing.Color.Gold)
        Dim sz As Integer = 8    ' dot diameter
        Dim gap As Integer = 14  ' spacing between dots
        Dim inset As Integer = 2 ' inset from each edge

        ' Top and bottom edges
        Dim x As Integer = inset
        ' For a 375-wide panel, x runs 2, 16, … up to 352 (the last x with x + 8 <= 373), giving
        ' 26 dots on the top and 26 on the bottom.
        While x + sz <= PnlDateTimeBorder.Width - inset
            g.FillEllipse(brush, x, inset, sz, sz)
            g.FillEllipse(brush, x, PnlDateTimeBorder.Height - inset - sz, sz, sz)
            x += gap
        End While

        ' Left and right edges
        Dim y As Integer = inset + gap
        While y + sz <= PnlDateTimeBorder.Height - inset - gap
            g.FillEllipse(brush, inset, y, sz, sz)
            g.FillEllipse(brush, PnlDateTimeBorder.Width - inset - sz, y, sz, sz)
            y += gap
        End While

        brush.Dispose()
    End Sub

    Private Sub BtnLogin_Click(sender As Object, e As EventArgs) Handles BtnLogin.Click

        Dim api As New ClsAPI_2Digit()
        ' This check comes before the button is disabled, so an early exit leaves the form
        ' unchanged.
        If NoInternet Then
            MsgBox("Check your Internet", vbExclamation, Application.ProductName)
            Exit Sub
        End If

        ' The button is disabled during the Login call and enabled again below on both the success
        ' and failure paths.
        BtnLogin.Enabled = False
        LblError.Visible = False

        IsLogin = api.Login(TbUserName.Text, TbPassword.Text)

        If IsLogin Then

            ' The password is stored only after a successful login.
            Password = TbPassword.Text

            SaveLoginUserId()
            If DEBUG_MODE = 0 Then TbUserName.Enabled = False
            FrmGame_Ralnotro.Show()
            FrmGame_Ralnotro.Enabled = True
            ' Hiding rather than closing means the Closed handler does not fire, so FrmHome is not
            ' shown here.
            Me.Hide()
        Else
            LblError.Text = api.GetLastError
            LblError.Visible = True
        End If
        BtnLogin.Enabled = True
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        ' Closing raises Closed, which shows FrmHome.
        Me.Close()
    End Sub

    Private Sub FrmLogin_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        FrmHome.Show()
    End Sub

    ''' <summary>
    ''' Nothing is filled in unless both the folder and the file exist. The whole file content
    ''' becomes the user name, and focus moves to the password box.
    ''' </summary>
    Private Sub GetLoginUserId()
        Dim folderPath As String = "C:\Users\Public\Jackpot"
        Dim userFile As String = "C:\Users\Public\Jackpot\user_id.txt"

        If My.Computer.FileSystem.DirectoryExists(folderPath) Then
            If My.Computer.FileSystem.FileExists(userFile) Then
                Dim userId As String = My.Computer.FileSystem.ReadAllText(userFile)
                TbUserName.Text = userId
                ' With DEBUG_MODE 1, the password is pre-filled with the same text as the user
                ' name.
                If DEBUG_MODE = 1 Then TbPassword.Text = userId
                TbPassword.Select()
            End If
        End If

    End Sub

    Private Sub SaveLoginUserId()
        Dim folderPath As String = "C:\Users\Public\Jackpot"
        Dim userFile As String = "C:\Users\Public\Jackpot\user_id.txt"

        ' The folder is checked again after creation so nothing is written if creating it failed
        ' silently. WriteAllText with False overwrites any earlier name.
        If Not My.Computer.FileSystem.DirectoryExists(folderPath) Then
            My.Computer.FileSystem.CreateDirectory(folderPath)
        End If

        If My.Computer.FileSystem.DirectoryExists(folderPath) Then
            My.Computer.FileSystem.WriteAllText(userFile, TbUserName.Text, False)
        End If
    End Sub

    Private Sub TbPassword_KeyDown(sender As Object, e As KeyEventArgs) Handles TbPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in the password box goes through the same click handler, including the
            ' internet check.
            BtnLogin.PerformClick()
        End If
    End Sub

    Private Sub TbUserName_KeyDown(sender As Object, e As KeyEventArgs) Handles TbUserName.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in the user name box only moves focus and never submits.
            TbPassword.Select()
        End If
    End Sub

    Private Sub TbUserName_TextChanged(sender As Object, e As EventArgs) Handles TbUserName.TextChanged
        ' Editing either field hides a stale error. This also runs when GetLoginUserId fills in
        ' the text.
        LblError.Visible = False
    End Sub

    Private Sub TbPassword_TextChanged(sender As Object, e As EventArgs) Handles TbPassword.TextChanged
        LblError.Visible = False
    End Sub

End Class
