Imports System.Reflection
Imports Ralnotro.My.MyProject

''' <summary>
''' The screens every game opens (Result, Report, Bet Details) against the stand-in draw
''' server, and the receipts they print through FrmPrint to the CUPS PDF printer.
''' </summary>
Public Class SharedScreensTests
    ' Per list position of FrmBetDetail.CbGame (Ralnotro, 120 Cards, 120 Digits, Pick 3, Dice): the
    ' day's last draw, open for sale until it, and one bet.
    Private Shared ReadOnly LastDraw() As String = {"288", "150", "150", "180", "128"}
    Private Shared ReadOnly Bets() As String = {"[{""title"":""12"",""value"":""5""}]", "[{""title"":""7"",""value"":""2""}]",
        "[{""title"":""9"",""value"":""2""}]", "[{""title"":""123"",""value"":""1""}]", "[{""dice_bet"":""C:10,M:,V:,E:,J:,P:5""}]"}

    Private Shared Function Sell(Game As Integer, Draw As String, Optional Bet As String = Nothing) As String
        Dim Api As Ralnotro.ClsAPI = If(Game = 0, New Ralnotro.ClsAPI_Ralnotro, New Ralnotro.ClsAPI)
        Dim Barcode As String = Nothing, Times As String = Nothing, Day As String = Nothing, Time As String = Nothing
        Assert.True(Api.Sale((Game + 1).ToString, If(Bet, Bets(Game)), "[{""id"":""" & Draw & """}]", Barcode, Times, Day, Time), Api.GetLastError)
        Return Barcode
    End Function

    ''' <summary>Clicks Button as a person does; the dialog it opens runs its own loop, so this does not wait for it.</summary>
    Private Shared Sub Open(Button As Func(Of Control))
        AfterDrawAnimations()
        Run(Sub() Forms.FrmHome.BeginInvoke(Sub() Click(Button())))
        Pump(1000)
    End Sub

    ''' <summary>Picks an item of a list as a person does (its SelectionChangeCommitted reloads the screen).</summary>
    Private Shared Sub Pick(Box As ComboBox, Index As Integer)
        Box.SelectedIndex = Index
        Raise(Box, "OnSelectionChangeCommitted", EventArgs.Empty)
    End Sub

    Private Shared Function RowOf(Barcode As String) As Integer
        Return Forms.FrmBetDetail.DgvBetDetail.Rows.Cast(Of DataGridViewRow).First(Function(R) CStr(R.Cells(1).Value) = Barcode).Index
    End Function

    ''' <summary>Selects the ticket's row of Bet Details and clicks its button: 4 Print, 5 Claim, 6 Cancel.</summary>
    Private Shared Sub ClickCell(Barcode As String, Column As Integer)
        Dim Row As Integer = RowOf(Barcode)
        Forms.FrmBetDetail.DgvBetDetail.Rows(Row).Selected = True
        Raise(Forms.FrmBetDetail.DgvBetDetail, "OnCellContentClick", New DataGridViewCellEventArgs(Column, Row))
    End Sub

    ''' <summary>Opens Bet Details from the Ralnotro screen on the game at Index of its list, all bets.</summary>
    Private Shared Sub OpenBetDetails(Index As Integer)
        SignIn()
        Open(Function() Forms.FrmGame_Ralnotro.BtnPurchaseDetails)
        Run(Sub()
                Forms.FrmBetDetail.CbBetTypes.SelectedIndex = 0
                Pick(Forms.FrmBetDetail.CbGame, Index)
            End Sub)
    End Sub

    ''' <summary>
    ''' Brings the 2 Digit screen to the front with the Ralnotro screen's button, as a person switching
    ''' games does. The program shows one game at a time and the screens a game opens ask which one
    ''' shows: a game screen an earlier test left showing is put away first.
    ''' </summary>
    Private Shared Sub Start2Digit()
        SignIn()
        Run(Sub()
                For Each Screen In Application.OpenForms.Cast(Of Form).Where(Function(F) F.Name.StartsWith("FrmGame_") AndAlso F.Visible).ToList
                    Screen.Hide()
                Next
                Click(Forms.FrmGame_Ralnotro.BtnStart_2Digit)
            End Sub)
    End Sub

    <Fact>
    Public Sub ResultShowsTheDaysResultsOfEveryGame()
        Dim Day As Date = Today.AddDays(-1), Api2Digit() As Ralnotro.ClsAPI.StructResult = Nothing
        Start2Digit()
        Assert.True(New Ralnotro.ClsAPI_2Digit().Result(Day.ToString("yyyy-MM-dd"), Api2Digit))
        Open(Function() Forms.FrmGame_2Digit.BtnResult)
        Run(Sub()
                Dim F = Forms.FrmResult
                Dim Grids() As DataGridView = {F.DgvResult_2Digit, F.DgvResult_120Cards, F.DgvResult_120Digits, F.DgvResult_Pick3, F.DgvResult_Dice}
                ' A day's draws: 2 Digit and the 120s every six minutes, Pick 3 every five, Dice every seven.
                Dim Draws() As Integer = {150, 150, 150, 180, 128}
                Assert.Equal("2Digit", F.CbGame.Text)
                F.DtpDate.Value = Day
                For Game = 0 To 4
                    F.CbGame.SelectedIndex = Game
                    Click(F.BtnGo)
                    Assert.Equal("", F.LbGoResponse.Text)
                    Assert.True(Grids(Game).Visible)
                    Assert.Equal(Draws(Game), Grids(Game).Rows.Count)
                Next
                ' The 2 Digit "Double Result" column holds each draw's double result.
                Assert.Equal(Api2Digit.Select(Function(R) R.double_result), F.DgvResult_2Digit.Rows.Cast(Of DataGridViewRow).Select(Function(R) CStr(R.Cells(3).Value)))
                Click(F.BtnClose)
            End Sub)
    End Sub

    <Fact>
    Public Sub ResultOfADayWithoutDrawsShowsTheApisMessage()
        Start2Digit()
        Open(Function() Forms.FrmGame_2Digit.BtnResult)
        Dim Api As New Ralnotro.ClsAPI_2Digit
        Assert.False(Api.Result(Today.AddDays(1).ToString("yyyy-MM-dd"), Nothing))
        Run(Sub()
                Forms.FrmResult.CbGame.SelectedIndex = 0
                Forms.FrmResult.DtpDate.Value = Today.AddDays(1)
                Click(Forms.FrmResult.BtnGo)
                Assert.NotEqual("", Api.GetLastError)
                Assert.Equal(Api.GetLastError, Forms.FrmResult.LbGoResponse.Text)
                Assert.Equal(0, Forms.FrmResult.DgvResult_2Digit.Rows.Count)
                Click(Forms.FrmResult.BtnClose)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReportShowsEachGamesTotalsAndPrintsThem()
        Start2Digit()
        Sell(4, LastDraw(4))
        Open(Function() Forms.FrmGame_2Digit.BtnReport)
        Dim Lines() As String = Run(Function()
                                        Click(Forms.FrmReport.BtnOK)
                                        Return Forms.FrmReport.TbReport.Lines
                                    End Function)
        Dim Value = Function(Name As String) CDbl(Lines.First(Function(L) L.StartsWith(Name & " ")).Split(":"c).Last)
        Dim Games() As String = {"2Digit", "120 Cards", "120 Digits", "Pick3", "Dice"}, Balance As Double = 0
        For Game = 0 To 4
            Dim Totals() As Ralnotro.ClsAPI.StructReport = Nothing
            Dim Day As String = Today.ToString("yyyy-MM-dd")
            Assert.True(New Ralnotro.ClsAPI().Report((Game + 1).ToString, Day, Day, Totals))
            Assert.Equal(Totals(0).playpoints, Value(Games(Game) & " SL"))
            Assert.Equal(Totals(0).cancelpoints, Value(Games(Game) & " CLD"))
            Assert.Equal(Totals(0).claimpoints, Value(Games(Game) & " Payout"))
            Assert.Equal(Totals(0).playpoints - Totals(0).cancelpoints, Value(Games(Game) & " NETSL"), 2)
            Balance += Value(Games(Game) & " NETSL") - Value(Games(Game) & " Payout")
        Next
        Assert.True(Value("Dice SL") > 0)
        Assert.Equal(Balance, Value("Operator Balance"), 2)
        Assert.Equal(Balance - Value("Retailer Discount"), Value("Net To Pay"), 2)

        Dim NetToPay As String = "Net To Pay +: +" & Format(Value("Net To Pay"), "0.00")
        Dim Pdf As String = Printed(Sub() Click(Forms.FrmReport.BtnPrint), NetToPay)
        Assert.Contains("REPORT", Pdf)
        Assert.Matches(NetToPay, Pdf)
        Run(Sub() Click(Forms.FrmReport.BtnClose))
    End Sub

    <Fact>
    Public Sub AFailedReportShowsItsMessage()
        Start2Digit()
        Open(Function() Forms.FrmGame_2Digit.BtnReport)
        Run(Sub()
                Dim Session As String = Ralnotro.TerminalSessID
                Ralnotro.TerminalSessID = "0"
                Try
                    Click(Forms.FrmReport.BtnOK)
                Finally
                    Ralnotro.TerminalSessID = Session
                End Try
                Assert.Equal("", Forms.FrmReport.TbReport.Text)
                Click(Forms.FrmReport.BtnClose)
            End Sub)
        Assert.StartsWith("Report Failed! Invalid session, please log in again", LastMessage())
    End Sub

    <Fact>
    Public Sub BetDetailsListEachGamesTicketsAndReprintThem()
        SignIn()
        Dim Barcodes() As String = Enumerable.Range(0, 5).Select(Function(Game) Sell(Game, LastDraw(Game))).ToArray
        OpenBetDetails(0)
        For Game = 0 To 4
            Dim G As Integer = Game
            Run(Sub() Pick(Forms.FrmBetDetail.CbGame, G))
            Assert.Contains(Barcodes(G), Printed(Sub() ClickCell(Barcodes(G), 4), Barcodes(G)))
        Next
        Run(Sub() Click(Forms.FrmBetDetail.BtnClose))
    End Sub

    <Fact>
    Public Sub BetDetailsOfDJLUseItsOwnList()
        OpenBetDetails(5)
        Run(Sub()
                Forms.FrmBetDetail.DtpDate.Value = Today.AddDays(-1)
                Assert.True(Forms.FrmBetDetail.DgvBetDetail_DJL.Visible)
                Assert.False(Forms.FrmBetDetail.CbBetTypes.Visible)
                Assert.Equal("No Bet Details Found", Forms.FrmBetDetail.LbMsg.Text)
                Forms.FrmBetDetail.DtpDate.Value = Today
                Click(Forms.FrmBetDetail.BtnClose)
            End Sub)
    End Sub

    <Fact>
    Public Sub CancelBeforeTheDrawPrintsAReceiptAndListsTheTicketAsCancelled()
        SignIn()
        Dim Barcode As String = Sell(0, LastDraw(0))
        OpenBetDetails(0)
        Assert.Contains(Barcode, Printed(Sub() ClickCell(Barcode, 6), Barcode))
        Assert.StartsWith("Ticket has been cancelled successfully.", LastMessage())
        Run(Sub()
                Pick(Forms.FrmBetDetail.CbBetTypes, 3)
                Assert.Equal(Barcode, Forms.FrmBetDetail.DgvBetDetail(1, RowOf(Barcode)).Value)
                Click(Forms.FrmBetDetail.BtnClose)
            End Sub)
    End Sub

    <Fact>
    Public Sub CancelIsRefusedOnceTheDrawHasTakenPlace()
        Dim Barcode As String = DrawnTicket()
        OpenBetDetails(0)
        Run(Sub()
                ClickCell(Barcode, 6)
                Assert.Equal("Time is over!", Forms.FrmBetDetail.LbMsg.Text)
                Click(Forms.FrmBetDetail.BtnClose)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClaimPaysAWinOnceAndPrintsTheClaimReceipt()
        Dim Barcode As String = DrawnTicket()
        OpenBetDetails(0)
        Dim Receipt As String = Printed(Sub() ClickCell(Barcode, 5), Barcode)
        Assert.Contains("CLAIM RECEIPT", Receipt)
        Assert.Contains(Barcode, Receipt)
        Assert.Contains(Messages, Function(M) M.StartsWith("Win "))
        ' Now claimed ("Y"): a second claim is refused without asking the server.
        Run(Sub()
                Assert.Equal("Y", Forms.FrmBetDetail.DgvBetDetail(3, RowOf(Barcode)).Value)
                ClickCell(Barcode, 5)
                Assert.Equal("Already Claimed!", Forms.FrmBetDetail.LbMsg.Text)
                Click(Forms.FrmBetDetail.BtnClose)
            End Sub)
    End Sub
End Class
