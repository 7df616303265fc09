Imports System.Reflection
Imports Ralnotro
Imports Ralnotro.My.MyProject

''' <summary>
''' The 2 Digit screen, reached from the first game after the sign-in, against the stand-in
''' draw server (retailer 1001); and the rules it rests on: draw ids from the clock, max_digits, the
''' sums of cells, column and row boxes.
''' </summary>
Public Class TwoDigitTests

    ''' <summary>Signs in when needed and opens the screen with the first game's 2Digit button.</summary>
    Private Shared Function Open() As FrmGame_2Digit
        ' Every test starts here: after the sign-in, the 2Digit button is clicked and the test
        ' waits for the draw combo to be ready. Index 0 then sells only the next draw, and Clear
        ' empties all cells, so no bet is left over from an earlier test.
        SignIn()
        Run(Sub() Raise(Forms.FrmGame_Ralnotro.BtnStart_2Digit, "OnClick", EventArgs.Empty))
        Dim F As FrmGame_2Digit = Run(Function() Application.OpenForms.OfType(Of FrmGame_2Digit).First)
        WaitFor(Function() F.Visible AndAlso C(F, "CbDrawTime").Enabled)
        Run(Sub()
                CType(C(F, "CbDrawTime"), ComboBox).SelectedIndex = 0
                F.BtnClear.PerformClick()
            End Sub)
        Return F
    End Function

    ''' <summary>Waits until buying is open (not in the seconds before a draw) with time for a test.</summary>
    Private Shared Sub Unlocked(F As FrmGame_2Digit)
        ' The Aggregate folds hh:mm:ss into seconds, so "00:05:31" gives (0*60+5)*60+31 = 331,
        ' which passes the 30-second floor. The wait allows 45 seconds, enough to get past a
        ' draw's locked window.
        WaitFor(Function() F.BtnPrint.Enabled AndAlso F.LbTimeLeft.Text.Split(":"c).Aggregate(0, Function(Sum, Part) Sum * 60 + CInt(Part)) > 30, 45)
    End Sub

    ''' <summary>
    ''' The tests read receipt lines by index: 1 is the barcode, 3 is the date and draw line, and 5
    ''' is the first number bet.
    ''' </summary>
    Private Shared Function Receipt() As String()
        Return Run(Function() Forms.FrmPrint.LsbBill.Items.Cast(Of String).ToArray)
    End Function

    ''' <summary>Does Act (a click or key that opens a dialog) and closes the dialog once it shows.</summary>
    Private Shared Sub Opens(Of T As Form)(F As Form, Act As Action)
        ' BeginInvoke queues the action, so a modal dialog it shows cannot hold up the test. The
        ' test then waits for a visible instance of T and closes it.
        Run(Sub() F.BeginInvoke(Act))
        WaitFor(Function() Application.OpenForms.OfType(Of T).Any(Function(X) X.Visible))
        Run(Sub() Application.OpenForms.OfType(Of T).First.Close())
    End Sub

    <Fact>
    Public Sub OpensWithClockCountdownResultsAndPrize()
        ' Until the countdown leaves 00:00:00, the draw data has not been loaded, so the labels
        ' checked below would not be filled yet.
        Dim F = Open()
        WaitFor(Function() F.LbTimeLeft.Text <> "00:00:00")
        Run(Sub()
                Assert.Matches("^\d\d:\d\d:\d\d [AP]M$", F.LbTime.Text)
                Assert.Equal("RS. 180", F.LbWinRs.Text)
                Assert.Equal("1001", F.LbAgentId.Text)
                Assert.Equal("09:05 AM", C(F, "LbResultTime1").Text)
                Assert.Equal("11:59 PM", C(F, "LbResultTime150").Text)
                Dim List As ClsAPI.StructResultList() = Field(F, "Prp_ResultLists").GetValue(F)
                Assert.Equal(150, List.Length)
                For i = 0 To 149
                    If List(i).datanumber = "" Then Continue For
                    ' A slot's text is its result padded to two digits, so datanumber "7" shows as
                    ' "07". Slots with no result yet are skipped above.
                    Assert.Equal(CInt(List(i).datanumber).ToString("00"), C(F, "TbResult" & (i + 1)).Text)
                    If List(i).datax <> "" Then Assert.Equal(List(i).datax, C(F, "LbBonus" & (i + 1)).Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub BetsInCellsColumnAndRowBoxesLuckyPickAndClear()
        Dim F = Open()
        Run(Sub()
                ' Setting Handled marks a non-digit key as rejected in a cell.
                Dim Letter As New KeyPressEventArgs("a"c)
                Raise(F.Tb05, "OnKeyPress", Letter)
                Assert.True(Letter.Handled)
                ' Three units on 05 make a ticket of 3 and a total of 6, at 2 per unit.
                Type(F.Tb05, "3")
                Assert.Equal("3", F.LbTicket.Text)
                Assert.Equal("6", F.TbTsnResult.Text)
                ' A column box adds to each cell of its column, a row box to each of its row.
                Type(F.TbE5, "2")
                ' Column box 5 adds 2 to each of the ten cells of column 5, so 05 becomes 3+2 = 5,
                ' and 15 and 95 become 2.
                Assert.Equal("5 2 2", F.Tb05.Text & " " & F.Tb15.Text & " " & F.Tb95.Text)
                Type(F.Tb0009, "4")
                ' Row box 0 adds 4 to the ten cells of row 0: 05 becomes 5+4 = 9 and 00 becomes 4,
                ' while 15 stays 2. The ticket is 3 + 2*10 + 4*10 = 63, and the total is 63*2 =
                ' 126.
                Assert.Equal("9 4 2", F.Tb05.Text & " " & F.Tb00.Text & " " & F.Tb15.Text)
                Assert.Equal("63", F.LbTicket.Text)
                Assert.Equal("126", F.TbTsnResult.Text)
                F.TbLP.Text = "10"
                F.BtnLP.PerformClick()
                ' A lucky pick of 10 puts one unit on ten different cells, so exactly ten cells
                ' read "1".
                Assert.Equal(10, Enumerable.Range(0, 100).Count(Function(i) C(F, "Tb" & i.ToString("00")).Text = "1"))
                Assert.Equal("10", F.LbTicket.Text)
                ' The C key empties all 100 cells and the ticket count.
                Key(F, Keys.C)
                Assert.Empty(Enumerable.Range(0, 100).Where(Function(i) C(F, "Tb" & i.ToString("00")).Text <> ""))
                Assert.Equal("", F.LbTicket.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DrawChoiceSellsTheNextFiveDraws()
        Dim F = Open()
        ' Near the day's end the draw list cannot hold five more draws, so the test stops there.
        If Now.TimeOfDay > New TimeSpan(23, 25, 0) Then Exit Sub
        Unlocked(F)
        Dim Box As ComboBox = Run(Function() CType(C(F, "CbDrawTime"), ComboBox))
        Dim Before As Double = Balance, First As String = Nothing
        Run(Sub()
                First = Box.Items(0)
                ' Item 0 is the next draw's time, and the items after it are the multi-draw
                ' choices. "Next  5" keeps its double space.
                Assert.Equal("Next  5|Next 10|Next 15|Next 20|Next 25|Next 30", String.Join("|", Box.Items.Cast(Of String).Skip(1)))
                Type(F.Tb07, "1")
                ' Index 1 (Next 5) sells the same cell in five draws: 1 unit * 2 * 5 = 10.
                Box.SelectedIndex = 1
                Assert.Equal("10", F.TbTsnResult.Text)
                F.BtnPrint.PerformClick()
            End Sub)
        ' One unit at 2 in each of five draws, six minutes apart from the next one.
        Assert.Equal(Before - 10, Balance)
        ' If the first draw is 10:05 AM, the receipt ends with 10:05 AM,10:11 AM,10:17 AM,10:23
        ' AM,10:29 AM.
        Dim Times = Enumerable.Range(0, 5).Select(Function(i) Format(CDate(First).AddMinutes(6 * i), "hh:mm tt"))
        Assert.EndsWith(" Draw " & String.Join(",", Times), Receipt(3))
        ' After the sale, the combo shows the single next draw again.
        Assert.Equal(First, Run(Function() Box.Text))
    End Sub

    <Fact>
    Public Sub BuyPrintsTheReceiptOrShowsTheRefusal()
        Dim F = Open()
        Unlocked(F)
        Dim Before As Double = Balance, Bar As String = SaleBarcode
        Run(Sub()
                ' The flag is set only around the F12 buy, so just that one attempt sees no
                ' connection.
                NoInternet = True
                Key(F, Keys.F12)
                NoInternet = False
                Assert.Equal("Check your Internet", LastMessage.Trim)
                ' win_block refuses without a message.
                Type(F.Tb02, "2")
                win_block = 1
                Key(F, Keys.F12)
                win_block = 0
                ' The barcode is unchanged, so the blocked attempt made no sale. The next F12 buys
                ' the 2 units on 02.
                Assert.Equal(Bar, SaleBarcode)
                Key(F, Keys.F12)
            End Sub)
        ' From 23:59 there is no later draw in the day, so the receipt checks are skipped.
        If Now.TimeOfDay >= New TimeSpan(23, 59, 0) Then Exit Sub
        ' The draw id comes from the clock: it is the next draw, the first of the draw list.
        Assert.Equal(Format(Now, "dd-MM-yyyy ") & " Draw " & Run(Function() CType(C(F, "CbDrawTime"), ComboBox).Items(0)), Receipt(3))
        Assert.Equal("Barcode : " & SaleBarcode, Receipt(1))
        Assert.Equal("02-2", Receipt(5).Trim)
        ' Two units at 2 each make a total of 4, which is also what leaves the balance.
        Assert.Contains("Qty : 2 Total : 4", Receipt)
        Assert.Equal(Before - 4, Balance)
        ' A completed sale empties the cells it sold.
        Assert.Equal("", Run(Function() F.Tb02.Text))
        Run(Sub()
                ' A lucky pick of 91 cells is expected to be refused at print with "Not Allowed!".
                F.TbLP.Text = "91"
                F.BtnLP.PerformClick()
                F.BtnPrint.PerformClick()
                Assert.Equal("Not Allowed!", LastMessage.Trim)
                F.BtnClear.PerformClick()
            End Sub)
        Unlocked(F)
        Run(Sub()
                ' One unit more than max_digits on a single number is refused as "Max over".
                Type(F.Tb03, (max_digits + 1).ToString)
                F.BtnPrint.PerformClick()
                Assert.Equal("Max over", LastMessage.Trim)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClaimByBarcodeShowsTheRefusal()
        Dim F = Open()
        Run(Sub()
                Dim Letter As New KeyPressEventArgs("x"c)
                ' The barcode box rejects letters. Enter checks the length first ("1234" fails
                ' that check), and only eight-digit codes get as far as the lookup that answers
                ' "Invalid barcode".
                Raise(F.TbTSN, "OnKeyPress", Letter)
                Assert.True(Letter.Handled)
                F.TbTSN.Text = "1234"
                Raise(F.TbTSN, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.Equal("Barcode information must be eight digits", LastMessage.Trim)
                F.TbTSN.Text = "99999999"
                Raise(F.TbTSN, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.Equal("Invalid barcode", LastMessage.Trim)
            End Sub)
    End Sub

    <Fact>
    Public Sub UpdateResultDialogsPhoneLabelAnyDeskAndKeys()
        Dim F = Open()
        Run(Sub()
                ' The last slot's time is blanked so that the update button is seen to refill it.
                C(F, "LbResultTime150").Text = ""
                CType(C(F, "BtnUpdateResult"), Button).PerformClick()
                Assert.Equal("11:59 PM", C(F, "LbResultTime150").Text)
                ' The label shows the contact phone or the balance, in turn.
                Dim Shown As New List(Of String)
                ' Two clicks show both texts in turn. Both lists are compared sorted, so the text
                ' shown first does not matter.
                For i = 1 To 2
                    Raise(F.LbPhone, "OnClick", EventArgs.Empty)
                    Shown.Add(F.LbPhone.Text)
                Next
                Assert.Equal({Format(Balance, "0.00"), ContactPhone_2Digit}.OrderBy(Function(S) S), Shown.OrderBy(Function(S) S))
                Raise(F.BtnAnyDesk, "OnClick", EventArgs.Empty)
                Assert.Equal("AnyDesk has not installed or file not found!", LastMessage.Trim)
                ' The L key runs a lucky pick with the count in TbLP, so 5 cells make a ticket of
                ' 5.
                F.TbLP.Text = "5"
                Key(F, Keys.L)
                Assert.Equal("5", F.LbTicket.Text)
            End Sub)
        ' The B and R keys and the Result button each open their own dialog, which is closed again
        ' at once.
        Opens(Of FrmBetDetail)(F, Sub() Key(F, Keys.B))
        Opens(Of FrmReport)(F, Sub() Key(F, Keys.R))
        Opens(Of FrmResult)(F, Sub() CType(C(F, "BtnResult"), Button).PerformClick())
    End Sub

    <Fact>
    Public Sub NewResultsFillTheSlotsAndTheDrawIsAnimated()
        Dim F = Open()
        Dim Anim = Function() Application.OpenForms.OfType(Of FrmResultAnim_2Digit).FirstOrDefault(Function(X) X.Visible)
        ' Any animation still running from a recent draw must close first, so the one checked
        ' below is the one started here.
        WaitFor(Function() Anim() Is Nothing, 30)
        Run(Sub()
                ' Slot 1 is emptied, and reloading with the animation flag set must refill it.
                C(F, "TbResult1").Text = ""
                Field(F, "Prp_ShowResultAnimation").SetValue(F, True)
                Call_(F, "GetResultList", False)
            End Sub)
        ' A negative count means the day has no draw yet.
        If ResultsCount_2Digit < 0 Then
            ' Before the day's first draw there is no draw to show.
            Pump(2000)
            Assert.Null(Run(Anim))
            Exit Sub
        End If
        WaitFor(Function() Anim() IsNot Nothing)
        Dim A As FrmResultAnim_2Digit = Run(Anim)
        Run(Sub()
                ' The count indexes the latest draw in the list, which is the one the animation
                ' must show.
                Dim Last = CType(Field(F, "Prp_ResultLists").GetValue(F), ClsAPI.StructResultList())(ResultsCount_2Digit)
                Assert.NotEqual("", C(F, "TbResult1").Text)
                Assert.Equal(CInt(Last.datanumber), A.DrawNumber)
                Assert.Equal("Draw Time : " & Format(CDate(Last.timeslot), "hh:mm"), A.LbDrawTime.Text)
            End Sub)
        ' The draw ends on its result and closes.
        WaitFor(Function() A.IsDisposed, 25)
        ' Once the animation closes, its number label holds the draw's number in two digits.
        Assert.Equal(A.DrawNumber.ToString("00"), A.LbDrawNum.Text)
    End Sub

    <Fact>
    Public Sub SwitchToAnotherGameAndBackThenExitToTheSignIn()
        Dim F = Open()
        ' Switching games hides one game screen and shows the other, so both forms stay alive
        ' until Exit.
        Run(Sub() F.BtnStart_120Cards.PerformClick())
        Dim Cards As FrmGame_120Cards = Run(Function() Application.OpenForms.OfType(Of FrmGame_120Cards).First)
        WaitFor(Function() Cards.Visible AndAlso Not F.Visible)
        Run(Sub() Cards.BtnStart_2Digit.PerformClick())
        WaitFor(Function() F.Visible AndAlso F.Enabled AndAlso Not Cards.Visible)
        ' X is Exit: it signs out, closes the games open (120 Cards too) and goes back to the sign-in.
        Run(Sub() Key(F, Keys.X))
        Assert.Equal("Do you want exit?", LastMessage.Trim)
        WaitFor(Function() Forms.FrmLogin.Visible AndAlso Not IsLogin AndAlso F.IsDisposed AndAlso Cards.IsDisposed)
    End Sub

    <Fact>
    Public Sub ThirdAndFourthResultsReachEverySlot()
        Dim F = Open()
        Run(Sub()
                ' Results 0 to 99 and then 0 to 49 fill all 150 slots, each with third 07 and
                ' fourth 08.
                Dim List(149) As ClsAPI.StructResultList
                For i = 0 To 149
                    List(i).datanumber = (i Mod 100).ToString
                    List(i).third_result = "07"
                    List(i).fourth_result = "08"
                Next
                Call_(F, "SetResultValues", List, 0)
                ' The first, a middle and the last slot are checked.
                For Each i In {1, 25, 50, 150}
                    Assert.True(C(F, "LbThirdResult_" & i).Visible, "third " & i)
                    Assert.Equal("07 08", C(F, "LbThirdResult_" & i).Text & " " & C(F, "LbFourthResult_" & i).Text)
                Next
                ' The labels are hidden and the real results are reloaded, so the test leaves the
                ' screen as it found it.
                For i = 1 To 150
                    C(F, "LbThirdResult_" & i).Visible = False
                    C(F, "LbFourthResult_" & i).Visible = False
                Next
                CType(C(F, "BtnUpdateResult"), Button).PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub MaxDigitsCountsWhatTheDrawHasSold()
        Dim F = Open()
        Run(Sub()
                ' The array holds the units of each number already sold in the draw. The test
                ' changes it in place and restores it at the end.
                Dim Sold As Integer() = Field(F, "max_digits_draw").GetValue(F)
                Dim Saved = Sold(7)
                F.Tb07.Text = "1"
                Sold(7) = max_digits - 1
                ' With one unit left for 07, the first counted call fits and fills it. The second
                ' is over.
                Assert.Equal("07-1;", Call_(F, "GetDigitsAndValues", 0, 1, 0, True))
                Assert.Equal("Max over", Call_(F, "GetDigitsAndValues", 0, 1, 0, True))
                ' A refused buy takes back what it counted for the numbers before the one over.
                Dim Saved3 = Sold(3)
                F.Tb03.Text = "2"
                ' 03 is counted before 07 fails, so the refusal must undo the 2 units it added to
                ' 03.
                Assert.Equal("Max over", Call_(F, "GetDigitsAndValues", 0, 1, 0, True))
                Assert.Equal(Saved3, Sold(3))
                F.Tb03.Text = ""
                ' Totals alone count no sale.
                Assert.Equal("07-2;", Call_(F, "GetDigitsAndValues", 0, 2, 0, False))
                ' The API form lists each filled cell as a title and value pair in JSON.
                Assert.Equal("[{""title"":""07"",""value"":""1""}]", Call_(F, "GetDigitsAndValuesForAPI"))
                Sold(7) = Saved
                F.BtnClear.PerformClick()
            End Sub)
    End Sub

End Class
