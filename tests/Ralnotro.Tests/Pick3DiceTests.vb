Imports System.Reflection
Imports Ralnotro
Imports Ralnotro.My.MyProject

''' <summary>
''' The Pick 3 and Dice screens, opened from the first game after the sign-in, against the
''' stand-in draw server; and the rules they rest on: draw ids from the clock, the row quantity and the
''' bet JSON.
''' </summary>
Public Class Pick3DiceTests

    ''' <summary>Signs in when needed and opens the game with the first game's button, once it has
    ''' its results and draw times.</summary>
    Private Shared Function Open(Of T As Form)(Button As Func(Of Button)) As T
        SignIn()
        Run(Sub() Click(Button()))
        Dim Game As T = Run(Function() Application.OpenForms.OfType(Of T).First)
        ' The screen is ready once it is visible and its draw-time box, found by name anywhere in
        ' the control tree, is enabled.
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
        ' The click is queued with BeginInvoke, so a modal dialog cannot block this call and the
        ' wait and close below can run.
        Run(Sub() Button.BeginInvoke(Sub() Click(Button)))
        WaitFor(Function() Application.OpenForms.OfType(Of T).Any(Function(f) f.Visible))
        Run(Sub() Application.OpenForms.OfType(Of T).First.Close())
    End Sub

    ''' <summary>Waits out the last seconds before a draw, when buying is locked.</summary>
    Private Shared Sub Unlocked(TimeLeft As Label)
        ' The fold reads any colon-separated countdown as seconds: the Dice form's 5:30 gives
        ' 5×60+30 = 330, and Pick 3's 00:01:05 gives 65.
        WaitFor(Function() TimeLeft.Text.Split(":"c).Aggregate(0, Function(Sum, Part) Sum * 60 + CInt(Part)) > 15, 30)
    End Sub

    Private Shared Function Receipt() As String
        ' Lines are joined with |, so callers split on | and take item 1 for the barcode and item
        ' 3 for the draw line.
        Return Run(Function() String.Join("|", Forms.FrmPrint.LsbBill.Items.Cast(Of String)))
    End Function

    <Fact>
    Public Sub Pick3OpensWithClockCountdownAndResults()
        Dim F = Pick3()
        Run(Sub()
                Assert.Matches("^\d\d:\d\d:\d\d [AP]M$", F.LbTime.Text)
                Assert.NotEqual("00:00:00", F.LbTimeLeft.Text)
                ' There are 180 slots, from 09:04 AM to 11:59 PM: 179 gaps of 5 minutes are 895
                ' minutes, 14 h 55 min.
                Assert.Equal("09:04 AM", F.LbResultTime1.Text)
                Assert.Equal("11:59 PM", F.LbResultTime180.Text)
                Assert.Matches("^\d\d\d$", F.TbResult1.Text)
                F.TbResult1.Text = ""
                ' Update Result must refill the blanked first slot with a three-digit result.
                F.BtnUpdateResult.PerformClick()
                Assert.Matches("^\d\d\d$", F.TbResult1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Pick3BetsTypesQuantitiesAndQuickPicks()
        Dim F = Pick3()
        Run(Sub()
                ' ClearDigitsValues is called through reflection so that earlier bets do not
                ' change the ticket counts below.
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
                ' Text set directly is checked as well: a letter leaves the box empty, not only a
                ' letter keypress.
                Assert.Equal("", F.Tb02.Text)
                F.Tb02.Text = "7"
                F.TbQty012.Text = "2"
                Raise(F.Tb02, "OnKeyPress", New KeyPressEventArgs("7"c))
                Raise(F.Tb02, "OnKeyUp", New KeyEventArgs(Keys.D7))
                ' Row 012 (cells 00 to 02) with quantity 2 makes a ticket of 2 after the key
                ' events.
                Assert.Equal("2", F.LbTicket.Text)
                ' BtnLP2 fills the second row with random digits and leaves the first row as
                ' typed, and the ticket rises from 2 to 3.
                F.BtnLP2.PerformClick()
                Assert.Matches("^\d\d\d$", F.Tb03.Text & F.Tb04.Text & F.Tb05.Text)
                Assert.Equal("047", F.Tb00.Text & F.Tb01.Text & F.Tb02.Text)
                Assert.Equal("3", F.LbTicket.Text)
                ' Key L fills all four rows, 12 digits; a ticket of 5 matches 2 for the first row
                ' plus 1 for each of the other three.
                Raise(F, "OnKeyDown", New KeyEventArgs(Keys.L))
                Assert.Matches("^\d{12}$", String.Join("", Enumerable.Range(0, 12).Select(Function(i) F.PnlGame.Controls("Tb" & i.ToString("00")).Text)))
                Assert.Equal("5", F.LbTicket.Text)
                ' Type index 2 of the first row shows as FP on the receipt line.
                Assert.StartsWith("FP ", CStr(Call_(F, "GetDigitsAndValues", 0, 1)))
            End Sub)
    End Sub

    <Fact>
    Public Sub Pick3BuyPrintsReceiptForTheDrawOfTheClock()
        Dim F = Pick3()
        Unlocked(F.LbTimeLeft)
        Dim Before As Double = Balance
        Run(Sub()
                Call_(F, "ClearDigitsValues")
                F.BtnPrint.PerformClick()
                Assert.Equal("Please place your Bet.", LastMessage.Trim)
                ' BtnLP1 fills one row; quantity 3 at 5 each gives the 15 checked below.
                F.BtnLP1.PerformClick()
                F.TbQty012.Text = "3"
                F.BtnPrint.PerformClick()
            End Sub)
        Assert.Contains("Qty : 3 Total : 15", Receipt)
        Assert.Equal(Before - 15, Balance)
        Assert.Equal(Format(Balance, "0.00"), Run(Function() F.LbPhone.Text))
        ' The draw id counted from the clock is the draw the countdown runs to.
        Dim Barcode As String = Receipt.Split("|"c)(1).Replace("Barcode : ", "")
        Using Client As New Net.WebClient
            Dim Sold As String = Client.DownloadString(Environment.GetEnvironmentVariable("DRAWSERVER_URL") &
                "/service_api/get_today_transaction?usersss=1001&type=All%20Bets&game_id=4&todatee=" & Format(Now, "yyyy-MM-dd"))
            Assert.Contains("{""time"":""" & Run(Function() F.Controls.Find("CbDrawTime", True)(0).Text) & """,""barcode"":""" & Barcode & """", Sold)
        End Using
    End Sub

    <Fact>
    Public Sub Pick3EveryDrawTimeOfTheListIsTheDrawSold()
        Dim F = Pick3()
        Unlocked(F.LbTimeLeft)
        Dim Box As ComboBox = Run(Function() CType(F.Controls.Find("CbDrawTime", True)(0), ComboBox))
        ' Only single draw times are tried, since the Next entries each stand for several draws.
        For Each Time As String In Run(Function() Box.Items.Cast(Of String).Where(Function(S) Not S.Contains("Next ")).ToList)
            Run(Sub()
                    Call_(F, "ClearDigitsValues")
                    Box.Text = Time
                    F.BtnLP1.PerformClick()
                    F.TbQty012.Text = "1"
                    F.BtnPrint.PerformClick()
                End Sub)
            ' Each sale must print its chosen time on the draw line and be stored under that time
            ' with its barcode.
            Assert.EndsWith(" Draw " & Time, Receipt.Split("|"c)(3))
            Using Client As New Net.WebClient
                Assert.Contains("{""time"":""" & Time & """,""barcode"":""" & SaleBarcode & """", Client.DownloadString(Environment.GetEnvironmentVariable("DRAWSERVER_URL") &
                    "/service_api/get_today_transaction?usersss=1001&type=All%20Bets&game_id=4&todatee=" & Format(Now, "yyyy-MM-dd")))
            End Using
        Next
    End Sub

    <Fact>
    Public Sub Pick3BetJsonAndRowQuantityRule()
        Dim F = Pick3()
        Unlocked(F.LbTimeLeft)
        Run(Sub()
                Call_(F, "ClearDigitsValues")
                F.Tb00.Text = "1" : F.Tb01.Text = "0" : F.Tb02.Text = "9" : F.TbQty012.Text = "12"
                F.CbType0002.SelectedIndex = 3
                ' Type index 3 sends BP, and quantity 12 goes as 12.
                Assert.Equal("[{""title"":""109"",""value"":""12"",""pick3_type"":""BP""}]", CStr(Call_(F, "GetDigitsAndValuesForAPI")))
                ' A complete row without a quantity spoils the whole bet.
                F.TbQty012.Text = ""
                ' -1 marks a complete row without a quantity, and Print then refuses the whole
                ' sale.
                Assert.Equal("-1", CStr(Call_(F, "GetDigitsAndValuesForAPI")))
                F.BtnPrint.PerformClick()
                Assert.StartsWith("Buy has been failed", LastMessage)
                ' A row left incomplete is left out; the rows after it are still bet.
                F.Tb00.Text = "1" : F.Tb01.Text = "0" : F.Tb02.Text = "" : F.Tb03.Text = "2" : F.Tb04.Text = "3" : F.Tb05.Text = "4" : F.TbQty345.Text = "3"
                ' Quantity 3 is sent padded as 03, while the receipt form below shows 3.
                Assert.Equal("[{""title"":""234"",""value"":""03"",""pick3_type"":""" & F.CbType0305.Text & """}]", CStr(Call_(F, "GetDigitsAndValuesForAPI")))
                Assert.Equal(F.CbType0305.Text & " 234-3;", CStr(Call_(F, "GetDigitsAndValues", 0, 1)))
            End Sub)
    End Sub

    <Fact>
    Public Sub Pick3DialogsSwitchToDiceAndExit()
        Dim F = Pick3()
        ' Each dialog is opened and closed in turn, so only one is open at a time.
        Opens(Of FrmBetDetail)(F.BtnBetDetails)
        Opens(Of FrmResult)(F.BtnResult)
        Opens(Of FrmReport)(F.BtnReport)
        ' Each game's start button hides the current screen; going back shows the same Pick 3 form
        ' F again.
        Run(Sub() F.BtnStart_Dice.PerformClick())
        WaitFor(Function() Forms.FrmGame_Dice.Visible AndAlso Not F.Visible)
        Run(Sub() Forms.FrmGame_Dice.BtnStart_Pick3.PerformClick())
        WaitFor(Function() F.Visible AndAlso Not Forms.FrmGame_Dice.Visible)
        Run(Sub() F.BtnExit.PerformClick())
        ' Exit signs out, disposes the screen and shows the sign-in form.
        WaitFor(Function() Forms.FrmLogin.Visible AndAlso Not IsLogin AndAlso F.IsDisposed)
    End Sub

    <Fact>
    Public Sub DiceOpensWithClockCountdownAndFacesGrid()
        Dim D = Dice()
        Run(Sub()
                Assert.Matches("^\d\d:\d\d:\d\d [AP]M$", D.LblTime.Text)
                Assert.Matches("^\d+:\d\d$", D.LblTimeLeft.Text)
                ' The grid has three rows per result; the count is the newest index, so count 4
                ' means 5 results and 15 rows.
                Assert.Equal((ResultsCount_Dice + 1) * 3, D.DgvResult_Dice.Rows.Count)
                ' Faces are shown as images, so row 1 cell 0 holds a bitmap.
                Assert.IsType(Of Drawing.Bitmap)(D.DgvResult_Dice.Item(0, 1).Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub DiceBetsQuickPickClearBuyClaimAndExit()
        Dim D = Dice()
        Unlocked(D.LblTimeLeft)
        Dim Before As Double = Balance
        Run(Sub()
                D.TbLP.Text = "4"
                ' A quick pick of 4 makes a total of 40.
                D.BtnLP.PerformClick()
                Assert.Equal("Total: 40", D.LblTotal.Text)
                Raise(D, "OnKeyDown", New KeyEventArgs(Keys.C))
                ' Key C clears the bets, and the total shows with two digits, 00.
                Assert.Equal("Total: 00", D.LblTotal.Text)
                D.TxtChiriBet.Text = "0"
                ' 0 is refused in the bet box: the text is emptied at once.
                Assert.Equal("", D.TxtChiriBet.Text)
                D.TxtChiriBet.Text = "10" : D.TxtPannaBet.Text = "5"
                ' Chiri 10 and Panna 5 cost 15 together, printed on the receipt with their suit
                ' symbols.
                Click(D.PbBuy)
            End Sub)
        Assert.Equal(Before - 15, Balance)
        Assert.Contains("|♣ CHIRI : 10|♥ PANNA : 5|", Receipt)
        Dim Barcode As String = Receipt.Split("|"c)(1).Replace("Barcode : ", "")
        Run(Sub()
                ' Claiming the barcode just sold is refused because its draw has no result yet.
                D.TbTSN.Text = Barcode
                Raise(D.TbTSN, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.Equal("Result not declared yet", LastMessage.Trim)
            End Sub)
        Opens(Of FrmBetDetail)(D.PbBetDetails)
        Opens(Of FrmResult)(D.PbResult)
        Opens(Of FrmReport)(D.PbReport)
        Run(Sub() Click(D.PbExit))
        ' The Exit image signs out and disposes the screen.
        WaitFor(Function() Not IsLogin AndAlso D.IsDisposed)
    End Sub

    <Fact>
    Public Sub DiceExitReturnsToTheSignInAndANewLoginOpensRalnotro()
        Dim D = Dice()
        Run(Sub() Raise(D, "OnKeyDown", New KeyEventArgs(Keys.X)))
        Assert.Equal("Do you want exit?", LastMessage.Trim)
        WaitFor(Function() Forms.FrmLogin.Visible AndAlso Not IsLogin AndAlso D.IsDisposed)
        ' A new sign-in after Exit must open the first game screen again.
        SignIn()
        WaitFor(Function() Forms.FrmGame_Ralnotro.Visible AndAlso Not Forms.FrmLogin.Visible)
    End Sub

    <Fact>
    Public Sub DiceDrawAnimationShowsTheSixFacesAndCloses()
        Dim D = Dice()
        ' The animation shows the last dice result, so the test waits until one is known.
        WaitFor(Function() LastResultFromServer_Dice <> "", 5)
        Run(Sub() Call_(D, "ShowResultAnimation"))
        Dim A As FrmResultAnim_Dice = Run(Function() Application.OpenForms.OfType(Of FrmResultAnim_Dice).First)
        Run(Sub()
                ' DrawNumber matches the last result, and each of the six dice boxes has a face
                ' image.
                Assert.Equal(LastResultFromServer_Dice, A.DrawNumber)
                Assert.All(Enumerable.Range(1, 6), Sub(i) Assert.NotNull(A.Controls.Find("PbDice" & i, True)(0).BackgroundImage))
            End Sub)
        ' Left alone, the animation closes and disposes itself.
        WaitFor(Function() A.IsDisposed, 30)
        ' Closed while its frames still come, the animation stops them and the program goes on.
        Run(Sub() Call_(D, "ShowResultAnimation"))
        Dim B As FrmResultAnim_Dice = Run(Function() Application.OpenForms.OfType(Of FrmResultAnim_Dice).First)
        ' Close comes while frames still run; a second later the form must be disposed and the
        ' Dice screen still showing.
        Run(Sub() B.Close())
        Threading.Thread.Sleep(1000)
        Run(Sub() Assert.True(B.IsDisposed AndAlso D.Visible))
    End Sub
End Class
