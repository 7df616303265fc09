Imports System.Reflection
Imports Ralnotro
Imports Ralnotro.My.MyProject

''' <summary>
''' The Ralnotro screen the sign-in opens, against the stand-in draw server
''' (retailer 1001); and the rules it rests on: draw ids from the clock, the "Not Allowed!" and
''' "Max over" limits, the bulk boxes' sums. Sales need a draw still open: before 09:05 the screen
''' always sells draw 1 (12:04 AM), which has passed, and the refusal is checked instead.
''' </summary>
Public Class RalnotroTests

    ''' <summary>Signs in when needed and brings the screen to the front, clock and results running.</summary>
    Private Shared Function Game() As FrmGame_Ralnotro
        SignIn()
        Dim G As FrmGame_Ralnotro = Run(Function() Forms.FrmGame_Ralnotro)
        Run(Sub() Click(G.BtnStart_Ralnotro))
        WaitFor(Function() G.Visible AndAlso G.LbTime.Text.EndsWith("M") AndAlso G.PnlResultPanel.Controls("TbResult" & (ResultsCount_Ralnotro + 1)).Text <> "")
        Return G
    End Function

    Private Shared Function SaleOpen() As Boolean
        Return Now >= Today.AddHours(9).AddMinutes(5)
    End Function

    Private Shared Function Receipt() As String
        Return Run(Function() String.Join("|", Forms.FrmPrint.LsbBill.Items.Cast(Of String)))
    End Function

    ''' <summary>The seconds the countdown shows to the next draw.</summary>
    Private Shared Function SecondsLeft(G As FrmGame_Ralnotro) As Integer
        Return G.LbTimeLeft.Text.Split(":"c).Aggregate(0, Function(Sum, Part) Sum * 60 + CInt(Part))
    End Function

    ''' <summary>Clears the grid, bets Number on Box and buys (F6) once buying is not locked before a draw.</summary>
    Private Shared Function Buy(G As FrmGame_Ralnotro, Box As TextBox, Number As String) As String
        WaitFor(Function() SecondsLeft(G) > 15, 30)
        Run(Sub()
                Key(G, Keys.F5)
                Type(Box, Number)
                Key(G, Keys.F6)
            End Sub)
        Return Receipt()
    End Function

    ''' <summary>The number of draws on a receipt's draw line ("dd-MM-yyyy Draw 01:04 PM,01:09 PM").</summary>
    Private Shared Function DrawsOf(Lines As String) As Integer
        Return Lines.Split("|"c).First(Function(L) L.Contains(" Draw ")).Split(","c).Length
    End Function

    <Fact>
    Public Sub ScreenOpensWithClockCountdownResultsAgentAndBalance()
        ' The screen shows the balance it opens with (and after its own sales, not other games'): a
        ' screen open already is brought to the front and left by its Exit; the sign-in opens it anew.
        Dim Open As FrmGame_Ralnotro = Run(Function() Application.OpenForms.OfType(Of FrmGame_Ralnotro).FirstOrDefault)
        If Open IsNot Nothing Then
            Run(Sub()
                    Click(Open.BtnStart_Ralnotro)
                    Click(Open.BtnExit)
                End Sub)
            WaitFor(Function() Open.IsDisposed AndAlso Not IsLogin)
        End If
        Dim G = Game()
        Run(Sub()
                Assert.Matches("^\d\d:\d\d:\d\d [AP]M$", G.LbTime.Text)
                Assert.NotEqual("00:00:00", G.LbTimeLeft.Text)
                Assert.Matches("^NR\d\d$", G.PnlResultPanel.Controls("TbResult" & (ResultsCount_Ralnotro + 1)).Text)
                Assert.Equal("1001", G.LbAgentId.Text)
                Assert.Equal("Ram Lottery Centre", G.LbAgentName.Text)
                Assert.Equal(Format(Balance, "0.00"), G.LbPhone.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CellsLuckyPickAndClearKeepTheTicketTotal()
        Dim G = Game()
        Run(Sub()
                Key(G, Keys.F5)
                Type(G.Tb00, "5")
                Type(G.Tb57, "3")
                Assert.Equal("8", G.LbTicket.Text)
                G.TbLP.Text = "6"
                Key(G, Keys.L)
                Assert.Equal("6", G.LbTicket.Text)
                Assert.Equal(6, Enumerable.Range(0, 100).Count(Function(i) G.Controls.Find("Tb" & i.ToString("00"), True)(0).Text = "1"))
                Key(G, Keys.F5)
                Assert.Equal("", G.LbTicket.Text & G.Tb00.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub BulkBoxesAddToTheCellsTheyCover()
        Dim G = Game()
        Run(Sub()
                Key(G, Keys.F5)
                Type(G.Tb00, "5")
                G.Tb0009.Text = "2"    ' ALL A of row 0: each cell of the row, + 2
                G.TbAllB1.Text = "1"   ' ALL B of column 1: each cell of the column, + 1 + its row's ALL A
                G.TbAllC2.Text = "4"   ' ALL C 2: the cells of row 2 become 4
                Assert.Equal({"7", "3", "2", "1", "4", "4", "1"}, {G.Tb00.Text, G.Tb01.Text, G.Tb09.Text, G.Tb11.Text, G.Tb21.Text, G.Tb29.Text, G.Tb91.Text})
                Assert.Equal("74", G.LbTicket.Text)
                Key(G, Keys.F5)
            End Sub)
    End Sub

    <Fact>
    Public Sub UpcomingListChoosesTheDrawsAndCurrentGoesBack()
        Dim G = Game()
        Run(Sub()
                Click(G.BtnUpcoming)
                Assert.True(G.CbDrawTime.Visible)
                Assert.Equal({"NEXT 5", "NEXT 10", "NEXT 20", "NEXT 30", "ALL Draw"}, G.CbDrawTime.Items.Cast(Of String).Take(5))
                G.CbDrawTime.SelectedIndex = 0
                Raise(G.CbDrawTime, "OnSelectionChangeCommitted", EventArgs.Empty)
                G.CbDrawTime.DroppedDown = False
            End Sub)
        Dim Lines As String = Buy(G, G.Tb13, "1")
        If Not SaleOpen() Then Return
        Assert.Equal(5, DrawsOf(Lines))
        Run(Sub() Click(G.BtnCurrent))
        Assert.Equal(1, DrawsOf(Buy(G, G.Tb13, "1")))
    End Sub

    <Fact>
    Public Sub TheDrawSoldIsTheNextFiveMinuteDrawOrDraw1Before0905()
        Dim G = Game()
        Run(Sub() Click(G.BtnCurrent))
        Dim Lines As String = Buy(G, G.Tb88, "1")
        If SaleOpen() Then
            Dim Draw1 As Date = Today.AddMinutes(4)
            Assert.Contains(" Draw " & Format(Draw1.AddMinutes(5 * Math.Ceiling((Now - Draw1).TotalMinutes / 5)), "hh:mm tt"), Lines)
        Else
            Assert.Equal("Draw 12:04 AM is closed", LastMessage.Trim)
        End If
    End Sub

    <Fact>
    Public Sub BuyPrintsTheReceiptLowersTheBalanceAndLastReceiptReprintsIt()
        Dim G = Game()
        Run(Sub() Click(G.BtnCurrent))
        Dim Before As Double = Run(Function() Balance)
        Dim Lines As String = Buy(G, G.Tb42, "3")
        If Not SaleOpen() Then Return
        Assert.Contains("Barcode : " & SaleBarcode, Lines)
        Assert.Contains("NR42-3", Lines)
        Assert.Equal(Before - 6, Run(Function() Balance))
        Assert.Equal(Format(Balance, "0.00"), Run(Function() G.LbPhone.Text))
        Run(Sub() Click(G.BtnLastReceipt))
        Assert.Equal("Barcode : " & SaleBarcode, Receipt())
    End Sub

    <Fact>
    Public Sub NoInternetMoreThanNinetyNumbersAndANumberOverItsMaximumStopTheBuy()
        Dim G = Game()
        WaitFor(Function() G.BtnPrint.Enabled)
        Run(Sub()
                Key(G, Keys.F5)
                Type(G.Tb07, "1")
                NoInternet = True
                Key(G, Keys.F6)
                NoInternet = False
                Assert.StartsWith("Check your Internet", LastMessage)
                G.TbLP.Text = "91"
                Key(G, Keys.L)
                Key(G, Keys.F6)
                Assert.Equal("Not Allowed!", LastMessage.Trim)
                Key(G, Keys.F5)
                Type(G.Tb07, (max_digits_Ralnotro + 1).ToString)
                Key(G, Keys.F6)
                Assert.Equal("Max over", LastMessage.Trim)
                Key(G, Keys.F5)
            End Sub)
    End Sub

    <Fact>
    Public Sub CancelPrintsTheCancelReceiptOrShowsTheRefusal()
        Dim G = Game()
        Run(Sub()
                G.TbBarcode.Text = "123"
                Key(G, Keys.F9)
            End Sub)
        Assert.Contains("Invalid barcode", LastMessage)
        Buy(G, G.Tb64, "1")
        If Not SaleOpen() Then Return
        Run(Sub()
                G.TbBarcode.Text = SaleBarcode
                Key(G, Keys.F9)
            End Sub)
        Assert.Contains("CANCEL RECEIPT", Receipt())
        Assert.Contains(SaleBarcode, Receipt())
        Using Client As New Net.WebClient
            Assert.Contains(SaleBarcode, Client.DownloadString(If(Environment.GetEnvironmentVariable("DRAWSERVER_URL"), "http://127.0.0.1:8123") &
                            "/service_api/get_today_transaction?game_id=1&usersss=1001&type=Cancelled%20Bets&todatee=" & Format(Now, "yyyy-MM-dd")))
        End Using
    End Sub

    <Fact>
    Public Sub PurchaseDetailsHeeraStonesAndThePhoneLabel()
        Dim G = Game()
        AfterDrawAnimations()
        Run(Sub() G.BeginInvoke(Sub() Click(G.BtnPurchaseDetails)))
        WaitFor(Function() Application.OpenForms.OfType(Of FrmBetDetail).Any(Function(f) f.Visible))
        Run(Sub()
                Application.OpenForms.OfType(Of FrmBetDetail).First.Close()
                Click(G.BtnHeeraStones)
                Assert.Contains("MINOR Stones Product codes", LastMessage)
                Click(G.LbPhone)
                Assert.Equal(ContactPhone_Ralnotro, G.LbPhone.Text)
                Click(G.LbPhone)
                Assert.Equal(Format(Balance, "0.00"), G.LbPhone.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ANewResultFillsThePanelAndTheDrawAnimationShowsIt()
        Dim G = Game()
        ' The animation shown is this test's alone: that of an earlier draw has closed, and no draw
        ' comes before it shows the number (the screen learns of a draw up to 10 seconds late).
        WaitFor(Function() Not Application.OpenForms.OfType(Of FrmResultAnim_Ralnotro).Any AndAlso SecondsLeft(G) > 25, 60)
        ' After a draw the server counts one result more than the screen, which fetches the list again.
        Run(Sub()
                G.PnlResultPanel.Controls("TbResult" & (ResultsCount_Ralnotro + 1)).Text = ""
                ResultsCount_Ralnotro -= 1
            End Sub)
        WaitFor(Function() Application.OpenForms.OfType(Of FrmResultAnim_Ralnotro).Any(Function(f) f.Visible))
        Dim Anim As FrmResultAnim_Ralnotro = Run(Function() Application.OpenForms.OfType(Of FrmResultAnim_Ralnotro).First)
        Dim Last As String = Run(Function() G.PnlResultPanel.Controls("TbResult" & (ResultsCount_Ralnotro + 1)).Text)
        Assert.Matches("^NR\d\d$", Last)
        WaitFor(Function() Anim.IsDisposed, 30)
        Assert.Equal(Last.Substring(2), Run(Function() Anim.LbDrawNum.Text))
    End Sub

    <Fact>
    Public Sub GameButtonsOpenTheirGamesAndRalnotroComesBack()
        Dim G = Game()
        Run(Sub() Assert.True(G.PnlGamesList.Controls.Cast(Of Control).All(Function(B) B.Visible)))
        For Each Name In {"2Digit", "120Cards", "120Digits", "Pick3", "Dice", "DJL"}
            Run(Sub() Click(G.PnlGamesList.Controls("BtnStart_" & Name)))
            Dim Other As Form = Run(Function() Application.OpenForms.Cast(Of Form).First(Function(f) f.Name = "FrmGame_" & Name))
            WaitFor(Function() Other.Visible AndAlso Not G.Visible)
            Run(Sub()
                    Other.Hide()
                    Click(G.BtnStart_Ralnotro)
                End Sub)
            WaitFor(Function() G.Visible AndAlso G.Enabled)
        Next
    End Sub

    ''' <summary>
    ''' Frames that queue up while the program is busy and run once the drawn number shows do nothing:
    ''' each waited five seconds inside the one before, and held the program minutes.
    ''' </summary>
    <Fact>
    Public Sub DrawAnimationClosesWhenFramesQueueUpBehindTheResult()
        Dim Anim As Form = Run(Function()
                                   Dim A = Forms.FrmResultAnim_Ralnotro
                                   A.DrawNumber = 42
                                   A.DrawTime = Now
                                   A.Show()
                                   Field(A, "AnimationTime").SetValue(A, 9000)
                                   Threading.Thread.Sleep(2000) ' busy: about 20 frames queue up
                                   Return A
                               End Function)
        Assert.True(ClosesInTime(Anim))
        ' The program answers at once after it too, not five seconds later for each frame queued.
        For i = 1 To 3
            Threading.Thread.Sleep(1000)
            Assert.True(Threading.Tasks.Task.Run(Function() Run(Function() True)).Wait(1000))
        Next
    End Sub

    ''' <summary>Whether the newest result's row shows in the results panel's view.</summary>
    Private Shared Function NewestShows(G As FrmGame_Ralnotro) As Boolean
        Dim Newest As Control = G.PnlResultPanel.Controls("TbResult" & (ResultsCount_Ralnotro + 1))
        Dim Y As Integer = G.PnlResultPanel.Top + Newest.Top
        Return Y >= 0 AndAlso Y + Newest.Height <= G.PnlResultPanelContainer.ClientSize.Height
    End Function

    <Fact>
    Public Sub ThePanelShowsTheNewestResultAfterADrawWhileTheScreenWasHidden()
        Dim G = Game()
        Run(Sub() Click(G.BtnStart_Dice))
        Dim Dice As Form = Run(Function() Application.OpenForms.OfType(Of FrmGame_Dice).First)
        WaitFor(Function() Dice.Visible AndAlso Not G.Visible)
        ' A draw fills the panel again: here while the screen is hidden, then once it shows again.
        Dim Draw As Action = Sub() Call_(G, "SetResultValues", Field(G, "Prp_ResultLists").GetValue(G), 0)
        Run(Draw)
        Run(Sub()
                Dice.Hide()
                Click(G.BtnStart_Ralnotro)
            End Sub)
        WaitFor(Function() G.Visible)
        Assert.True(Run(Function() NewestShows(G)))
        Run(Draw)
        Assert.True(Run(Function() NewestShows(G)))
    End Sub

    <Fact>
    Public Sub ExitAsksThenGoesBackToTheSignIn()
        Dim G = Game()
        Run(Sub() Click(G.BtnExit))
        Assert.Contains("Do you want exit?", LastMessage)
        WaitFor(Function() G.IsDisposed AndAlso Forms.FrmLogin.Visible AndAlso Not IsLogin)
    End Sub
End Class
