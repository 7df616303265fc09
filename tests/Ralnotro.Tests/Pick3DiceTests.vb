Imports System.Reflection
Imports Ralnotro
Imports Ralnotro.My.MyProject

''' <summary>
''' Issue 7: the Pick 3 and Dice screens, reached from the first game after the sign-in, against the
''' stand-in draw server (retailer 1001); and the rules they rest on: draw ids from the clock, the row
''' quantity and the bet JSON.
''' </summary>
Public Class Pick3DiceTests

    ''' <summary>Raises a control's event (OnClick, OnKeyPress, ...) as a user's action does.</summary>
    Private Shared Sub Raise(Target As Object, Method As String, e As EventArgs)
        Target.GetType.GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {e})
    End Sub

    Private Shared Function Call_(Target As Object, Method As String, ParamArray Args() As Object) As Object
        Return Target.GetType.GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, Args)
    End Function

    Private Shared Sub WaitFor(Condition As Func(Of Boolean), Optional Seconds As Integer = 20)
        For i = 1 To Seconds * 5
            If Run(Condition) Then Exit Sub
            Pump(200)
        Next
        Assert.True(Run(Condition))
    End Sub

    ''' <summary>Signs in when needed and opens the game with the first game's button.</summary>
    Private Shared Function Open(Of T As Form)(Button As Func(Of Button)) As T
        Run(Sub()
                If IsLogin Then Exit Sub
                If Not Forms.FrmLogin.Visible Then
                    If Forms.FrmHome.LblStatus.Text <> "Online" Then Raise(Forms.FrmHome.BtnConnect, "OnClick", EventArgs.Empty)
                    Raise(Forms.FrmHome.BtnLogin, "OnClick", EventArgs.Empty)
                End If
                Forms.FrmLogin.TbUserName.Text = "1001"
                Forms.FrmLogin.TbPassword.Text = "pass1001"
                Raise(Forms.FrmLogin.BtnLogin, "OnClick", EventArgs.Empty)
            End Sub)
        Run(Sub() Raise(Button(), "OnClick", EventArgs.Empty))
        Dim Game As T = Run(Function() Application.OpenForms.OfType(Of T).First)
        WaitFor(Function() Game.Visible AndAlso Game.Controls.Find("CbDrawTime", True)(0).Enabled)
        Return Game
    End Function

    Private Shared Function Pick3() As FrmGame_Pick3
        Return Open(Of FrmGame_Pick3)(Function() Forms.FrmGame_Ralnotro.BtnStart_Pick3)
    End Function

    Private Shared Function Dice() As FrmGame_Dice
        Return Open(Of FrmGame_Dice)(Function() Forms.FrmGame_Ralnotro.BtnStart_Dice)
    End Function

    ''' <summary>Clicks a button that opens a dialog, and closes the dialog once it shows.</summary>
    Private Shared Sub Opens(Of T As Form)(Button As Control)
        Run(Sub() Button.BeginInvoke(Sub() Raise(Button, "OnClick", EventArgs.Empty)))
        WaitFor(Function() Application.OpenForms.OfType(Of T).Any(Function(f) f.Visible))
        Run(Sub() Application.OpenForms.OfType(Of T).First.Close())
    End Sub

    ''' <summary>Waits until the countdown is past the last seconds before a draw, when buying is locked.</summary>
    Private Shared Sub Unlocked(TimeLeft As Label)
        WaitFor(Function() TimeLeft.Text.Split(":"c).Aggregate(0, Function(Sum, Part) Sum * 60 + CInt(Part)) > 15, 30)
    End Sub

    Private Shared Function Receipt() As String
        Return Run(Function() String.Join("|", Forms.FrmPrint.LsbBill.Items.Cast(Of String)))
    End Function

    ''' <summary>The stand-in's record of the retailer's tickets of a game today.</summary>
    Private Shared Function Tickets(GameId As String) As String
        Using Client As New Net.WebClient
            Return Client.DownloadString(If(Environment.GetEnvironmentVariable("DRAWSERVER_URL"), "http://127.0.0.1:8123") &
                                         "/service_api/get_today_transaction?usersss=1001&type=All%20Bets&game_id=" & GameId & "&todatee=" & Format(Now, "yyyy-MM-dd"))
        End Using
    End Function

    <Fact>
    Public Sub Pick3OpensWithClockCountdownAndResults()
        Dim F = Pick3()
        Run(Sub()
                Assert.Matches("^\d\d:\d\d:\d\d [AP]M$", F.LbTime.Text)
                Assert.NotEqual("00:00:00", F.LbTimeLeft.Text)
                Assert.Equal("09:04 AM", F.LbResultTime1.Text)
                Assert.Equal("11:59 PM", F.LbResultTime180.Text)
                F.LbResultTime180.Text = ""
                F.BtnUpdateResult.PerformClick()
                Assert.Equal("11:59 PM", F.LbResultTime180.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Pick3BetsTypesQuantitiesAndQuickPicks()
        Dim F = Pick3()
        Run(Sub()
                Call_(F, "ClearDigitsValues")
                F.TbQtyAll.Text = "1"
                F.CbType0002.SelectedIndex = 2
                ' 0 is a digit like any other; a letter is refused.
                Dim Zero As New KeyPressEventArgs("0"c), Letter As New KeyPressEventArgs("a"c)
                Raise(F.Tb00, "OnKeyPress", Zero)
                Raise(F.Tb00, "OnKeyPress", Letter)
                Assert.False(Zero.Handled)
                Assert.True(Letter.Handled)
                F.Tb00.Text = "0" : F.Tb01.Text = "4" : F.Tb02.Text = "x"
                Assert.Equal("", F.Tb02.Text)
                F.Tb02.Text = "7"
                F.TbQty012.Text = "2"
                Raise(F.Tb02, "OnKeyPress", New KeyPressEventArgs("7"c))
                Raise(F.Tb02, "OnKeyUp", New KeyEventArgs(Keys.D7))
                Assert.Equal("2", F.LbTicket.Text)
                F.BtnLP2.PerformClick()
                Assert.Matches("^\d\d\d$", F.Tb03.Text & F.Tb04.Text & F.Tb05.Text)
                Assert.Equal("047", F.Tb00.Text & F.Tb01.Text & F.Tb02.Text)
                Assert.Equal("3", F.LbTicket.Text)
                Raise(F, "OnKeyDown", New KeyEventArgs(Keys.L))
                Assert.Matches("^\d{12}$", String.Join("", Enumerable.Range(0, 12).Select(Function(i) F.PnlGame.Controls("Tb" & i.ToString("00")).Text)))
                Assert.Equal("5", F.LbTicket.Text)
                Assert.StartsWith("FP ", CStr(Call_(F, "GetDigitsAndValues", 0, 1)))
            End Sub)
    End Sub

    <Fact>
    Public Sub Pick3BuyPrintsReceiptForTheNextDraw()
        Dim F = Pick3()
        Unlocked(F.LbTimeLeft)
        Dim Before As Double = Balance
        Run(Sub()
                Call_(F, "ClearDigitsValues")
                F.BtnPrint.PerformClick()
                Assert.Equal("Please place your Bet.", LastMessage.Trim)
                F.BtnLP1.PerformClick()
                F.TbQty012.Text = "3"
                F.BtnPrint.PerformClick()
            End Sub)
        ' Draw ids count 5-minute slots back from draw 180 at 23:59: outside 09:04..23:59 none is open.
        Dim Left As TimeSpan = Today.AddHours(23).AddMinutes(59) - Now
        Dim Id As Integer = Math.Ceiling(180 - (Left.Hours * 3600 + Left.Minutes * 60 + Left.Seconds) / 300)
        If Id < 1 OrElse Id > 180 Then
            Assert.Equal("Buy has been failed, Invalid draw " & Id, LastMessage.Trim)
        Else
            Dim Barcode As String = Receipt.Split("|"c)(1).Replace("Barcode : ", "")
            Assert.Contains("""barcode"":""" & Barcode & """", Tickets("4"))
            Assert.Contains("""time"":""" & Run(Function() F.Controls.Find("CbDrawTime", True)(0).Text) & """", Tickets("4"))
            Assert.Contains("Qty : 3 Total : 15", Receipt)
            Assert.Equal(Before - 15, Balance)
            Assert.Equal(Format(Balance, "0.00"), Run(Function() F.LbPhone.Text))
        End If
    End Sub

    <Fact>
    Public Sub Pick3BetJsonAndRowQuantityRule()
        Dim F = Pick3()
        Unlocked(F.LbTimeLeft)
        Run(Sub()
                Call_(F, "ClearDigitsValues")
                F.Tb00.Text = "1" : F.Tb01.Text = "0" : F.Tb02.Text = "9" : F.TbQty012.Text = "12"
                F.CbType0002.SelectedIndex = 3
                Assert.Equal("[{""title"":""109"",""value"":""12"",""pick3_type"":""BP""}]", CStr(Call_(F, "GetDigitsAndValuesForAPI")))
                F.TbQty012.Text = ""
                Assert.Equal("-1", CStr(Call_(F, "GetDigitsAndValuesForAPI")))
                F.BtnPrint.PerformClick()
                Assert.StartsWith("Buy has been failed", LastMessage)
            End Sub)
    End Sub

    <Fact>
    Public Sub Pick3DialogsSwitchToDiceAndExit()
        Dim F = Pick3()
        Opens(Of FrmBetDetail)(F.BtnBetDetails)
        Opens(Of FrmResult)(F.BtnResult)
        Opens(Of FrmReport)(F.BtnReport)
        Run(Sub() F.BtnStart_Dice.PerformClick())
        WaitFor(Function() Forms.FrmGame_Dice.Visible AndAlso Not F.Visible)
        Run(Sub() Forms.FrmGame_Dice.BtnStart_Pick3.PerformClick())
        WaitFor(Function() F.Visible AndAlso Not Forms.FrmGame_Dice.Visible)
        Run(Sub() F.BtnExit.PerformClick())
        WaitFor(Function() Forms.FrmLogin.Visible AndAlso Not IsLogin AndAlso F.IsDisposed)
    End Sub

    <Fact>
    Public Sub DiceOpensWithClockCountdownAndFacesGrid()
        Dim D = Dice()
        Run(Sub()
                Assert.Matches("^\d\d:\d\d:\d\d [AP]M$", D.LblTime.Text)
                Assert.Matches("^\d+:\d\d$", D.LblTimeLeft.Text)
                Assert.Equal((ResultsCount_Dice + 1) * 3, D.DgvResult_Dice.Rows.Count)
                If D.DgvResult_Dice.Rows.Count > 0 Then Assert.IsType(Of Drawing.Bitmap)(D.DgvResult_Dice.Item(0, 1).Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub DiceBetsQuickPickClearBuyClaimAndExit()
        Dim D = Dice()
        Unlocked(D.LblTimeLeft)
        Dim Before As Double = Balance
        Run(Sub()
                D.TbLP.Text = "4"
                D.BtnLP.PerformClick()
                Assert.Equal("Total: 40", D.LblTotal.Text)
                Raise(D, "OnKeyDown", New KeyEventArgs(Keys.C))
                Assert.Equal("Total: 00", D.LblTotal.Text)
                D.TxtChiriBet.Text = "0"
                Assert.Equal("", D.TxtChiriBet.Text)
                D.TxtChiriBet.Text = "10" : D.TxtPannaBet.Text = "5"
                Raise(D.PbBuy, "OnClick", EventArgs.Empty)
            End Sub)
        Assert.Equal(Before - 15, Balance)
        Assert.Contains("|♣ CHIRI : 10|♥ PANNA : 5|", Receipt)
        Dim Barcode As String = Receipt.Split("|"c)(1).Replace("Barcode : ", "")
        Run(Sub()
                D.TbTSN.Text = Barcode
                Raise(D.TbTSN, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.Equal("Result not declared yet", LastMessage.Trim)
            End Sub)
        Opens(Of FrmBetDetail)(D.PbBetDetails)
        Opens(Of FrmResult)(D.PbResult)
        Opens(Of FrmReport)(D.PbReport)
        Run(Sub() Raise(D.PbExit, "OnClick", EventArgs.Empty))
        WaitFor(Function() Not IsLogin AndAlso D.IsDisposed)
    End Sub

    <Fact>
    Public Sub DiceDrawAnimationShowsTheSixFacesAndCloses()
        Dim D = Dice()
        WaitFor(Function() ResultsCount_Dice < 0 OrElse LastResultFromServer_Dice <> "", 5)
        Dim Faces As String = LastResultFromServer_Dice
        Run(Sub()
                If ResultsCount_Dice >= 0 Then
                    Call_(D, "ShowResultAnimation")
                Else ' before the day's first draw (09:05): a draw as ShowResultAnimation hands it over
                    Faces = "2,2,5,1,2,6"
                    Forms.FrmResultAnim_Dice.DrawNumber = Faces
                    Forms.FrmResultAnim_Dice.Show()
                End If
            End Sub)
        Dim A As FrmResultAnim_Dice = Run(Function() Application.OpenForms.OfType(Of FrmResultAnim_Dice).First)
        Run(Sub()
                Assert.Equal(Faces, A.DrawNumber)
                Assert.All(Enumerable.Range(1, 6), Sub(i) Assert.NotNull(A.Controls.Find("PbDice" & i, True)(0).BackgroundImage))
            End Sub)
        WaitFor(Function() A.IsDisposed, 30)
    End Sub
End Class
