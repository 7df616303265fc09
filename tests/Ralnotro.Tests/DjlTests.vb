Imports System.Reflection
Imports Ralnotro.My.MyProject

''' <summary>
''' The DJL (Jackpot tickets) screen, opened with the Ralnotro screen's DJL button, against
''' the stand-in draw server; then the rules it rests on (search, the draw cut-off). Ticket
''' prices are checked in the tick and buy tests (6 a ticket: 30 a series-5 row, 60 a series-10 row).
''' </summary>
Public Class DjlTests

    ''' <summary>Signs in and brings the DJL screen up from the Ralnotro screen unless it is shown.</summary>
    Private Shared Function Djl() As Ralnotro.FrmGame_DJL
        SignIn()
        ' The DJL button is clicked only while the screen is hidden, so a test that follows
        ' another reuses the default form instance that is already open.
        Run(Sub() If Not Forms.FrmGame_DJL.Visible Then Click(Forms.FrmGame_Ralnotro.BtnStart_DJL))
        Pump(300)
        Return Run(Function()
                       ' Clear is pressed on every call, so the ticket count and amount start from
                       ' zero whatever an earlier test ticked, as the assertions on LbTicket and
                       ' TbTsnResult expect.
                       Forms.FrmGame_DJL.BtnClear.PerformClick()
                       Return Forms.FrmGame_DJL
                   End Function)
    End Function

    ''' <summary>Clicks the Buy cell of a row, as a person does.</summary>
    Private Shared Sub Tick(Grid As DataGridView, Row As Integer)
        ' Column 2 is the Buy cell, and the click goes through the grid's protected OnCellClick,
        ' so the form's own handlers update the count and the amount.
        Raise(Grid, "OnCellClick", New DataGridViewCellEventArgs(2, Row))
    End Sub

    ''' <summary>The first row that holds a ticket (sold tickets leave empty rows at the bottom).</summary>
    Private Shared Function FirstTicket(Grid As DataGridView) As Integer
        ' A ticket row is told by a Tag on its first cell; First throws if the grid holds no
        ' ticket, and that fails the calling test.
        Return Grid.Rows.Cast(Of DataGridViewRow).First(Function(R) R.Cells(0).Tag IsNot Nothing).Index
    End Function

    Private Shared Function Shown(Grid As DataGridView) As List(Of String)
        ' Column 1 holds the ticket number, and only the rows the search leaves visible are
        ' returned, in grid order.
        Return Grid.Rows.Cast(Of DataGridViewRow).Where(Function(R) R.Visible).Select(Function(R) CStr(R.Cells(1).Value)).ToList
    End Function

    Private Shared Function DrawCombo(F As Ralnotro.FrmGame_DJL) As ComboBox
        ' The draw combo box is read from its private backing field by reflection; if that field
        ' is renamed, GetField gives Nothing and GetValue then throws.
        Return CType(GetType(Ralnotro.FrmGame_DJL).GetField("_CbDrawTime", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F), ComboBox)
    End Function

    ''' <summary>Opens a dialog with Button (on a later turn of the UI thread, as it is modal) and returns it.</summary>
    Private Shared Function Dialog(Button As Button) As Form
        AfterDrawAnimations()
        ' The forms open before the click are kept so that the new dialog can be picked out
        ' afterwards.
        Dim Before = Run(Function() Application.OpenForms.Cast(Of Form).ToList)
        Run(Sub() Button.BeginInvoke(Sub() Button.PerformClick()))
        ' This wait gives the queued click time to show the dialog before the open forms are
        ' compared again.
        Pump(1500)
        ' The first visible form that was not open before is taken; First throws if no dialog
        ' appeared.
        Return Run(Function() Application.OpenForms.Cast(Of Form).Except(Before).First(Function(F) F.Visible))
    End Function

    ''' <summary>Opens the draw's animation as ShowResultAnimation does at a draw.</summary>
    Private Shared Function Animation() As Form
        Return Run(Function()
                       ' The draw number and the 13:00 time are fixed inputs for the animation to
                       ' show; 13 is one of the draw hours the opening test accepts.
                       Forms.FrmResultAnim_DJL.DrawNumber = 12345
                       Forms.FrmResultAnim_DJL.DrawTime = Today.AddHours(13)
                       Forms.FrmResultAnim_DJL.Show()
                       Forms.FrmResultAnim_DJL.Refresh()
                       Return Forms.FrmResultAnim_DJL
                   End Function)
    End Function

    <Fact>
    Public Sub OpensWithTheDrawsTicketsPrizesAndClock()
        Dim F = Djl()
        Pump(1200)
        Run(Sub()
                Assert.Equal("1001", Ralnotro.DJL_sessuserid)
                Assert.Equal("Current Draw " & DrawCombo(F).Text, F.LbCurrentDraw.Text)
                ' The ticket code starts with DJ and then the draw's hour digit: for a combo text
                ' of "01:00 PM", Substring(1, 1) is "1", so the code must start with "DJ1".
                Assert.StartsWith("DJ" & DrawCombo(F).Text.Substring(1, 1), CStr(F.DgvSeries5.Item(0, FirstTicket(F.DgvSeries5)).Value))
                Assert.Matches("^\d{5}$", CStr(F.DgvSeries10_1.Item(1, FirstTicket(F.DgvSeries10_1)).Value))
                Assert.Equal({"1st (all 5 digits)", "2nd (last 2 digits)"}, F.LvPrizeDetails.Items.Cast(Of ListViewItem).Select(Function(I) I.Text))
                ' The clock label must parse to a time within 3 seconds of Now, either way.
                Assert.InRange((Now - Date.Parse(F.LbTime.Text)).TotalSeconds, -3, 3)
                ' TargetDrawTime is a private field read by reflection, and its hour must be one
                ' of the three draws.
                Dim Target = CDate(GetType(Ralnotro.FrmGame_DJL).GetField("TargetDrawTime", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F))
                Assert.Contains(Target.Hour, {13, 18, 20})
                ' Target minus Now must match the countdown: a 18:00 target read at 17:30:00
                ' should show 00:30:00, give or take 3 seconds.
                Assert.InRange((Target - Now - TimeSpan.Parse(F.LbTimeLeft.Text)).TotalSeconds, -3, 3)
            End Sub)
    End Sub

    <Fact>
    Public Sub TickingAndSearchFollowTheCountAndAmount()
        Dim F = Djl()
        Run(Sub()
                Dim Row5 = FirstTicket(F.DgvSeries5)
                Tick(F.DgvSeries5, Row5)
                Tick(F.DgvSeries10_1, FirstTicket(F.DgvSeries10_1))
                ' One series-5 row and one series-10 row make 5 + 10 = 15 tickets, and at 6 a
                ' ticket that is 30 + 60 = 90.
                Assert.Equal("15", F.LbTicket.Text)
                Assert.Equal("90", F.TbTsnResult.Text)
                ' A second click on the same Buy cell unticks it, which leaves the series-10 row
                ' alone: 10 tickets, 60.
                Tick(F.DgvSeries5, Row5)
                Assert.Equal("10", F.LbTicket.Text)
                Assert.Equal("60", F.TbTsnResult.Text)
                Dim Number = CStr(F.DgvSeries5.Item(1, Row5).Value)
                ' Typing the whole number must leave that row as the only visible one.
                F.TxtDgvSeries5Search.Text = Number
                Assert.Equal({Number}, Shown(F.DgvSeries5))
                F.TxtDgvSeries5Search.Text = ""
            End Sub)
    End Sub

    <Fact>
    Public Sub DrawChoiceReloadsTheGrids()
        Dim F = Djl()
        Run(Sub()
                Dim Combo = DrawCombo(F), Was = Combo.Text
                Tick(F.DgvSeries5, FirstTicket(F.DgvSeries5))
                ' Setting the combo text alone switches the draw; the label and the grids follow
                ' without a button click.
                Combo.Text = "06:00 PM"
                Assert.Equal("Current Draw 06:00 PM", F.LbCurrentDraw.Text)
                ' The ticks went with the rows of the other draw.
                Assert.Equal("0", F.LbTicket.Text)
                Assert.StartsWith("DJ6", CStr(F.DgvSeries5.Item(0, FirstTicket(F.DgvSeries5)).Value))
                ' The draw buttons of past draws are disabled (see the cut-off test).
                If F.Btn8PM.Enabled Then
                    F.Btn8PM.PerformClick()
                    Assert.Equal("08:00 PM", Combo.Text)
                    Assert.StartsWith("DJ8", CStr(F.DgvSeries10_2.Item(0, FirstTicket(F.DgvSeries10_2)).Value))
                End If
                ' The starting draw is put back so that later tests find the grids as they were.
                Combo.Text = Was
            End Sub)
    End Sub

    <Fact>
    Public Sub BuyingSellsTheTickedTicketsAndPrintsTheTicket()
        Dim F = Djl()
        ' Selling stops at 19:45 (see the cut-off test).
        If Now.TimeOfDay > New TimeSpan(19, 44, 0) Then Exit Sub
        ' F12 with nothing ticked buys nothing and only asks for a bet.
        Run(Sub() Raise(F, "OnKeyDown", New KeyEventArgs(Keys.F12)))
        Assert.Contains("Please place your Bet.", LastMessage())
        Dim Balance As Double, Rows As Integer
        ' The ticket's PDF is the one that holds its barcode: with 8 tickets too, it is printed on the page.
        Dim Pdf As String = Printed(Sub()
                Call New Ralnotro.ClsAPI_DJL().CheckUser()
                ' The balance is taken after CheckUser as the base the sale's cost is subtracted
                ' from.
                Balance = Ralnotro.Balance
                Rows = F.DgvSeries5.RowCount
                ' Seven series-5 rows (7 × 30 = 210) and one series-10 row (60) make 270, which is
                ' checked against both the balance and the printed total.
                For R = 0 To 6
                    Tick(F.DgvSeries5, FirstTicket(F.DgvSeries5) + R)
                Next
                Tick(F.DgvSeries10_2, FirstTicket(F.DgvSeries10_2))
                Raise(F, "OnKeyDown", New KeyEventArgs(Keys.F12))
                Assert.Equal(Balance - 270, Ralnotro.Balance)
                ' The seven sold rows leave the series-5 grid, so its row count falls by 7.
                Assert.Equal(Rows - 7, F.DgvSeries5.RowCount)
                Assert.Equal("0", F.LbTicket.Text)
                Dim Lines = Forms.FrmPrint.LsbBill.Items.Cast(Of Object).Select(Function(L) CStr(L)).ToList
                Assert.Equal({"Jackpot : 1001", "DEAR SUPER"}, Lines.Take(2))
                ' Skipping the first seven bill lines, the eighth and ninth must hold the sale's
                ' barcode and the total.
                Assert.Equal({"Barcode " & Ralnotro.SaleBarcode, "Total : 270"}, Lines.Skip(7).Take(2))
            End Sub, Function() Ralnotro.SaleBarcode)
        Assert.Contains("Jackpot : 1001", Pdf)
        ' Shown again, the draw keeps empty rows for the tickets sold; ticking one buys nothing.
        Run(Sub()
                Dim Combo = DrawCombo(F), Was = Combo.Text
                Combo.Text = If(Was = "06:00 PM", "08:00 PM", "06:00 PM")
                Combo.Text = Was
                ' RowCount - 1 is the bottom row, where the rows of the sold tickets sit empty
                ' after the reload.
                Tick(F.DgvSeries5, F.DgvSeries5.RowCount - 1)
                Assert.Equal("0", F.LbTicket.Text)
                Raise(F, "OnKeyDown", New KeyEventArgs(Keys.F12))
            End Sub)
        Assert.Contains("Please place your Bet.", LastMessage())
    End Sub

    <Fact>
    Public Sub ClaimShowsTheRefusal()
        Dim F = Djl()
        For Each Barcode In {"1234", "99999999"}
            Run(Sub()
                    F.TbTSN.Text = Barcode
                    Raise(F.TbTSN, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                End Sub)
            ' "1234" is refused for its length, short of eight digits; "99999999" has eight digits
            ' and is refused as an invalid barcode.
            Assert.Contains(If(Barcode.Length < 8, "must be eight digits", "Invalid barcode"), LastMessage())
        Next
    End Sub

    <Fact>
    Public Sub BetDetailsResultReportClearAndBalance()
        Dim F = Djl()
        Dim Statement() As Ralnotro.ClsAPI_DJL.StructStatement = {}
        ' Today's statement is fetched first, so the bet detail grid can then be checked against
        ' it ticket by ticket.
        Run(Sub() Call New Ralnotro.ClsAPI_DJL().Statement(Today.ToString("yyyy-MM-dd"), Statement))
        Dim Details = CType(Dialog(F.BtnBetDetails), Ralnotro.FrmBetDetail)
        Run(Sub()
                Assert.Equal("DJL", Details.CbGame.Text)
                Assert.True(Details.DgvBetDetail_DJL.Visible)
                ' Column 1 of the detail grid must list the statement's tikcet values in the same
                ' order.
                Assert.Equal(Statement.Select(Function(S) S.tikcet), Details.DgvBetDetail_DJL.Rows.Cast(Of DataGridViewRow).Select(Function(R) CStr(R.Cells(1).Value)))
                Details.Close()
            End Sub)
        ' Result and Report only have to open a dialog, and each one is closed right away.
        For Each Button In {F.BtnResult, F.BtnReport}
            Dim Shown = Dialog(Button)
            Run(Sub() Shown.Close())
        Next
        Run(Sub()
                Tick(F.DgvSeries5, FirstTicket(F.DgvSeries5))
                F.BtnClear.PerformClick()
                Assert.Equal("0", F.LbTicket.Text)
                ' √ marks a ticked Buy cell, and after Clear no series-5 row may keep it.
                Assert.DoesNotContain(F.DgvSeries5.Rows.Cast(Of DataGridViewRow), Function(R) CStr(R.Cells(2).Value) = "√")
                Dim Texts As New List(Of String)
                ' After two clicks, the two texts read must include the balance in 0.00 form
                ' (1234.5 shows as "1234.50") and the contact phone, in either order.
                For i = 1 To 2
                    Click(F.LbPhone)
                    Texts.Add(F.LbPhone.Text)
                Next
                Assert.Contains(Format(Ralnotro.Balance, "0.00"), Texts)
                Assert.Contains(Ralnotro.ContactPhone_DJL, Texts)
            End Sub)
    End Sub

    <Fact>
    Public Sub SwitchingGamesAndExitGoBackToTheSignIn()
        Dim F = Djl()
        Run(Sub() F.BtnStart_2Digit.PerformClick())
        Pump(500)
        Run(Sub()
                ' Starting the 2 Digit game hides the DJL screen, and that game's DJL button
                ' brings the same form back.
                Assert.False(F.Visible)
                Assert.True(Forms.FrmGame_2Digit.Visible)
                Click(Forms.FrmGame_2Digit.BtnStart_DJL)
                Assert.True(F.Visible)
                F.BtnExit.PerformClick()
            End Sub)
        ' Exit asks for confirmation; the checks below expect the form to be disposed, the user
        ' signed out and the login shown.
        Assert.Contains("Do you want exit?", LastMessage())
        Run(Sub()
                Assert.True(F.IsDisposed)
                Assert.False(Ralnotro.IsLogin)
                Assert.True(Forms.FrmLogin.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub SearchFiltersOnThreeToFiveDigitsOfTheNumber()
        Dim F = Djl()
        Run(Sub()
                Dim Box = F.TxtDgvSeries5Search, All = F.DgvSeries5.RowCount
                Dim Number = CStr(F.DgvSeries5.Item(1, FirstTicket(F.DgvSeries5)).Value), Part = Number.Substring(1, 3)
                ' Two digits are below the three-digit minimum, so no filter applies and every row
                ' stays visible.
                Box.Text = Number.Substring(0, 2)
                Assert.Equal(All, Shown(F.DgvSeries5).Count)
                ' Digits two to four of the number form a three-digit part; that number must stay
                ' visible, and every visible number must contain the part.
                Box.Text = Part
                Assert.Contains(Number, Shown(F.DgvSeries5))
                Assert.All(Shown(F.DgvSeries5), Sub(N) Assert.Contains(Part, N))
                Dim Filtered = Shown(F.DgvSeries5)
                ' Six digits are above the five-digit maximum, so the filter from the previous
                ' text is kept.
                Box.Text = Number & "0"
                Assert.Equal(Filtered, Shown(F.DgvSeries5))
                Box.Text = ""
                Assert.Equal(All, Shown(F.DgvSeries5).Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub SellingStopsAt1945AndPastDrawsAreClosed()
        Dim F = Djl()
        Pump(1200)
        Run(Sub()
                Dim T = Now.TimeOfDay
                ' Print stays enabled up to and including 19:45:00.
                Assert.Equal(T <= New TimeSpan(19, 45, 0), F.BtnPrint.Enabled)
                ' Each draw button stays enabled until its own hour, so at 17:00, for example, 1
                ' PM is off while 6 PM and 8 PM are on.
                Assert.Equal({T <= New TimeSpan(13, 0, 0), T <= New TimeSpan(18, 0, 0), T <= New TimeSpan(20, 0, 0)},
                             {F.Btn1PM.Enabled, F.Btn6PM.Enabled, F.Btn8PM.Enabled})
            End Sub)
    End Sub

    ''' <summary>The frames queued after the animation's close held the program four minutes.</summary>
    <Fact>
    Public Sub DrawAnimationClosesAndTheProgramAnswers()
        Djl()
        Assert.True(ClosesInTime(Animation()))
    End Sub

    ''' <summary>A draw that ends while a dialog is open closes too (under Mono the dialog disables it).</summary>
    <Fact>
    Public Sub DrawAnimationEndingUnderADialogCloses()
        Dim F = Djl()
        Dim Anim = Animation()
        ' The Result dialog is opened through BeginInvoke, so it is up and modal while the
        ' animation is waited on.
        Run(Sub() F.BtnResult.BeginInvoke(Sub() F.BtnResult.PerformClick()))
        Dim Closes = ClosesInTime(Anim)
        ' FrmResult is closed before the assertion, so a failure does not leave a modal dialog
        ' open for the next test.
        Run(Sub() Forms.FrmResult.Close())
        Assert.True(Closes)
    End Sub
End Class
