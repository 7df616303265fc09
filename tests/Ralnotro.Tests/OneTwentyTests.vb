Imports System.Reflection
Imports Ralnotro
Imports Ralnotro.My.MyProject

''' <summary>
''' The 120 Cards and 120 Digits screens, reached from the first game after the sign-in,
''' against the stand-in draw server (retailer 1001); and the rules they rest on: draw ids from the
''' clock, bet titles per suit or colour, the row sums.
''' </summary>
Public Class OneTwentyTests

    ''' <summary>
    ''' Walks the control tree depth-first, each child's descendants before the child itself, so
    ''' cells nested in panels are found too.
    ''' </summary>
    Private Shared Function All(Parent As Control) As IEnumerable(Of Control)
        Return Parent.Controls.Cast(Of Control).SelectMany(Function(X) All(X).Concat({X}))
    End Function

    ''' <summary>The 120 bet cells (30 per suit, 60 per colour).</summary>
    Private Shared Function Cells(F As Form) As IEnumerable(Of Control)
        ' The pattern takes exactly two digits after the suit or colour, which leaves out
        ' four-digit row boxes such as TbSpades0005; 4 suits × 30 or 2 colours × 60 gives the 120
        ' cells.
        Return All(F).Where(Function(X) Text.RegularExpressions.Regex.IsMatch(X.Name, "^Tb(Spades|Diamonds|Hearts|Clubs|Red|Black)\d\d$"))
    End Function

    Private Shared Function Anim(Game As String) As Form
        ' Only a visible animation form counts, so a hidden one does not end a wait early.
        Return Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(X) X.GetType.Name = "FrmResultAnim_" & Game AndAlso X.Visible)
    End Function

    ''' <summary>Signs in when needed and opens the game ("120Cards", "120Digits") with the first game's button.</summary>
    Private Shared Function Open(Game As String) As Form
        ' SignIn comes first because the game buttons sit on the first game's screen, which opens
        ' only after a sign-in.
        SignIn()
        Run(Sub() Raise(C(Forms.FrmGame_Ralnotro, "BtnStart_" & Game), "OnClick", EventArgs.Empty))
        ' The first open form whose type name is FrmGame_ plus the game name is taken as the
        ' screen.
        Dim F As Form = Run(Function() Application.OpenForms.Cast(Of Form).First(Function(X) X.GetType.Name = "FrmGame_" & Game))
        ' The draw-time box is only used once it is enabled, which is when the screen has its draw
        ' times.
        WaitFor(Function() F.Visible AndAlso C(F, "CbDrawTime").Enabled)
        ' After the day's last draw the list is empty.
        Run(Sub() CType(C(F, "CbDrawTime"), ComboBox).SelectedIndex = Math.Min(0, CType(C(F, "CbDrawTime"), ComboBox).Items.Count - 1))
        Return F
    End Function

    ''' <summary>The draw id the screens sell first: 6-minute slots counted back from draw 150 at 23:57.</summary>
    Private Shared Function NextId() As Integer
        ' Left is the time until 23:57 today, and each 360 seconds back is one draw earlier.
        Dim Left As TimeSpan = Today.AddHours(23).AddMinutes(57) - Now
        ' At 23:50:30 Left is 390 s, and 150 - 390/360 = 148.92 rounds up to 149. After 23:57 Left
        ' is negative and the id passes 150. Just after midnight the result falls below 1, and Max
        ' lifts it to 1.
        Return Math.Max(1, CInt(Math.Ceiling(150 - (Left.Hours * 3600 + Left.Minutes * 60 + Left.Seconds) / 360)))
    End Function

    ''' <summary>Waits until the countdown is past the last seconds before a draw, when buying is locked.</summary>
    Private Shared Sub Unlocked(F As Form)
        ' The fold reads h:m:s as seconds, so 00:01:05 gives (0×60+1)×60+5 = 65; the test goes on
        ' once more than 15 seconds remain.
        WaitFor(Function() C(F, "LbTimeLeft").Text.Split(":"c).Aggregate(0, Function(Sum, Part) Sum * 60 + CInt(Part)) > 15, 30)
    End Sub

    Private Shared Function Receipt() As String()
        ' Each receipt line is one list-box item; the tests read item 1 as the barcode, 3 as the
        ' draw line and 5 as the first bet.
        Return Run(Function() Forms.FrmPrint.LsbBill.Items.Cast(Of String).ToArray)
    End Function

    ''' <summary>Does Act (a click or key that opens a dialog) and closes the dialog once it shows.</summary>
    Private Shared Sub Opens(Of T As Form)(F As Form, Act As Action)
        AfterDrawAnimations()
        ' BeginInvoke queues Act, because a modal dialog run inline would block here until closed,
        ' and the close below could then never run.
        Run(Sub() F.BeginInvoke(Act))
        WaitFor(Function() Application.OpenForms.OfType(Of T).Any(Function(X) X.Visible))
        Run(Sub() Application.OpenForms.OfType(Of T).First.Close())
    End Sub

    <Theory, InlineData("120Cards"), InlineData("120Digits")>
    Public Sub OpensWithClockCountdownAndTheDaysResults(Game As String)
        Dim F = Open(Game)
        WaitFor(Function() C(F, "LbTimeLeft").Text <> "00:00:00")
        Run(Sub()
                ' Slot 1 is 09:03 AM and slot 150 is 11:57 PM: 149 gaps of 6 minutes are 894
                ' minutes, 14 h 54 min after 09:03.
                Assert.Matches("^\d\d:\d\d:\d\d [AP]M$", C(F, "LbTime").Text)
                Assert.Equal("09:03 AM", C(F, "LbResultTime1").Text)
                Assert.Equal("11:57 PM", C(F, "LbResultTime150").Text)
                ' Prp_ResultLists has one entry per slot, 150 in all, even before the draws
                ' happen; entries are read through Object by late binding.
                Dim List As Array = Field(F, "Prp_ResultLists").GetValue(F)
                Assert.Equal(150, List.Length)
                For i = 0 To 149
                    Dim R As Object = List(i), Tb As Control = C(F, "TbResult" & (i + 1))
                    ' A slot whose draw has not come yet has an empty datanumber and an empty box;
                    ' otherwise 7 shows as 07, in the colour the entry names.
                    If R.datanumber = "" Then Assert.Equal("", Tb.Text) : Continue For
                    Assert.Equal(CInt(R.datanumber).ToString("00"), Tb.Text)
                    Assert.Equal(Drawing.Color.FromName(R.color), Tb.ForeColor)
                    If Game = "120Cards" Then
                        ' Diamonds and hearts are red, spades and clubs black; the slot shows the suit's image.
                        Assert.Equal(If(R.card = "diamonds" Or R.card = "hearts", "red", "black"), R.color)
                        ' The image key is the card name with a capital first letter plus .png, so
                        ' hearts gives Hearts.png.
                        Assert.Equal(StrConv(R.card, VbStrConv.ProperCase) & ".png", CType(C(F, "LbCard" & (i + 1)), Label).ImageKey)
                    End If
                Next
            End Sub)
    End Sub

    <Theory, InlineData("120Cards", "TbSpades"), InlineData("120Digits", "TbRed")>
    Public Sub BetsInCellsAndRowBoxesLuckyPickAndClear(Game As String, Cell As String)
        Dim F = Open(Game)
        Run(Sub()
                ' Key C is pressed first so cells from an earlier test do not change the counts
                ' below.
                Raise(F, "OnKeyDown", New KeyEventArgs(Keys.C))
                Dim Letter As New KeyPressEventArgs("a"c)
                ' A letter keypress comes back Handled, so the cell accepts digits only.
                Raise(C(F, Cell & "00"), "OnKeyPress", Letter)
                Assert.True(Letter.Handled)
                Type(C(F, Cell & "00"), "5")
                Assert.Equal("5", C(F, "LbTicket").Text)
                ' A row box adds its value to what each cell of its row holds.
                Type(C(F, Cell & "0005"), "2")
                ' The row box covers cells 00 to 05, so cell 00 goes from 5 to 7 and the five
                ' empty cells become 2.
                Assert.Equal("7 2 2 2 2 2", String.Join(" ", Enumerable.Range(0, 6).Select(Function(i) C(F, Cell & i.ToString("00")).Text)))
                ' The ticket is 7 + 5 × 2 = 17 units, and at 2 a unit the total box shows 34.
                Assert.Equal("17", C(F, "LbTicket").Text)
                Assert.Equal("34", C(F, "TbTsnResult").Text)
                ' A lucky pick of 10 puts 1 in ten cells and drops the earlier bets, since the
                ' ticket falls from 17 to exactly 10.
                C(F, "TbLP").Text = "10"
                Raise(F, "OnKeyDown", New KeyEventArgs(Keys.L))
                Assert.Equal(10, Cells(F).Count(Function(X) X.Text = "1"))
                Assert.Equal("10", C(F, "LbTicket").Text)
                ' 120, every cell, is counted too.
                C(F, "TbLP").Text = "120"
                Raise(F, "OnKeyDown", New KeyEventArgs(Keys.L))
                Assert.Equal(120, Cells(F).Count(Function(X) X.Text = "1"))
                Assert.Equal("120", C(F, "LbTicket").Text)
                ' Clear empties every cell and blanks the ticket label instead of showing 0.
                CType(C(F, "BtnClear"), Button).PerformClick()
                Assert.Empty(Cells(F).Where(Function(X) X.Text <> ""))
                Assert.Equal("", C(F, "LbTicket").Text)
            End Sub)
    End Sub

    <Theory, InlineData("120Cards", "TbSpades", "♠ 01-2"), InlineData("120Digits", "TbRed", "R01-2")>
    Public Sub BuyPrintsTheReceiptOfTheNextDraw(Game As String, Cell As String, Bet As String)
        Dim F = Open(Game)
        Unlocked(F)
        ' The balance is read before the sale, and 2 units at 2 each must take exactly 4.
        Dim Before As Double = Balance
        Run(Sub()
                CType(C(F, "BtnClear"), Button).PerformClick()
                ' With every cell empty, Print refuses with a message and sells nothing.
                CType(C(F, "BtnPrint"), Button).PerformClick()
                Assert.Equal("Please place your Bet.", LastMessage.Trim)
                Type(C(F, Cell & "00"), "2")
                Raise(F, "OnKeyDown", New KeyEventArgs(Keys.F12))
            End Sub)
        ' After 23:57 NextId passes 150 and the sale is refused with that id in the message, so
        ' the test stops there.
        If NextId() > 150 Then
            Assert.Equal("Buy has been failed, Invalid draw " & NextId(), LastMessage.Trim)
            Exit Sub
        End If
        ' The id sold is the next draw, the first time of the draw list.
        Assert.Equal(Format(Now, "dd-MM-yyyy ") & " Draw " & Run(Function() CType(C(F, "CbDrawTime"), ComboBox).Items(0)), Receipt(3))
        ' SaleBarcode must equal the printed barcode, so the sale keeps the barcode it printed.
        Assert.Equal("Barcode : " & SaleBarcode, Receipt(1))
        Assert.Contains(Bet, Receipt(5))
        Assert.Contains("Qty : 2 Total : 4", Receipt)
        Assert.Equal(Before - 4, Balance)
        ' After a sale the phone label shows the new balance with two decimals, and the sold cell
        ' is emptied.
        Assert.Equal(Format(Balance, "0.00"), Run(Function() C(F, "LbPhone").Text))
        Assert.Equal("", Run(Function() C(F, Cell & "00").Text))
    End Sub

    <Theory, InlineData("120Cards", "TbClubs"), InlineData("120Digits", "TbBlack")>
    Public Sub DrawChoiceSellsTheNextFiveOrALaterDraw(Game As String, Cell As String)
        Dim F = Open(Game)
        ' The day's last draws leave no later choice.
        If NextId() + 8 > 150 Then Exit Sub
        Unlocked(F)
        Dim Box As ComboBox = Run(Function() CType(C(F, "CbDrawTime"), ComboBox))
        Dim Before As Double = Balance, Later As String = Nothing
        Run(Sub()
                ' Item 0 is the next draw and items 1 to 6 cover 5 to 30 draws in steps of 5.
                Assert.Equal("Next  5|Next 10|Next 15|Next 20|Next 25|Next 30", String.Join("|", Box.Items.Cast(Of String).Skip(1).Take(6)))
                Type(C(F, Cell & "00"), "1")
                Box.SelectedIndex = 1
                ' With Next 5 chosen, one unit at 2 over five draws makes 10 in the Cards total
                ' box.
                If Game = "120Cards" Then Assert.Equal("10", C(F, "TbTsnResult").Text)
                CType(C(F, "BtnPrint"), Button).PerformClick()
            End Sub)
        ' One unit at 2 in each of five draws.
        Assert.Equal(Before - 10, Balance)
        Run(Sub()
                Type(C(F, Cell & "00"), "1")
                ' Item 8 is a single draw time, and the receipt then names that time instead of a
                ' Next choice.
                Box.SelectedIndex = 8
                Later = Box.Text
                CType(C(F, "BtnPrint"), Button).PerformClick()
            End Sub)
        Assert.EndsWith(" Draw " & Later, Receipt(3))
    End Sub

    <Fact>
    Public Sub DigitsTotalAndReceiptCountEveryDrawSold()
        Dim F = Open("120Digits")
        ' Next 10 needs ten more draws in the day, so the test stops when fewer are left.
        If NextId() + 10 > 150 Then Exit Sub
        Unlocked(F)
        Dim Box As ComboBox = Run(Function() CType(C(F, "CbDrawTime"), ComboBox))
        Dim Before As Double = Balance
        Run(Sub()
                CType(C(F, "BtnClear"), Button).PerformClick()
                Type(C(F, "TbRed00"), "1")
                Box.SelectedIndex = 2
                Assert.Equal("Next 10", Box.Text)
                ' One unit over 10 draws at 2 each makes 20, and the receipt counts 10 units.
                Assert.Equal("20", C(F, "TbTsnResult").Text)
                CType(C(F, "BtnPrint"), Button).PerformClick()
            End Sub)
        Assert.Equal(Before - 20, Balance)
        Assert.Contains("Qty : 10 Total : 20", Receipt)
        ' The sale puts the box back on the next draw: one draw again.
        Run(Sub()
                Type(C(F, "TbRed00"), "1")
                ' One unit for one draw costs 2 again, so the balance falls by 22 in all.
                Assert.Equal("2", C(F, "TbTsnResult").Text)
                CType(C(F, "BtnPrint"), Button).PerformClick()
            End Sub)
        Assert.Equal(Before - 22, Balance)
        Assert.Contains("Qty : 1 Total : 2", Receipt)
    End Sub

    <Theory, InlineData("120Cards"), InlineData("120Digits")>
    Public Sub ClaimByBarcodeChecksItAndShowsTheRefusal(Game As String)
        Dim F = Open(Game)
        Run(Sub()
                Dim Tsn = C(F, "TbTSN"), Letter As New KeyPressEventArgs("x"c)
                ' The barcode box takes digits only, and a letter comes back Handled.
                Raise(Tsn, "OnKeyPress", Letter)
                Assert.True(Letter.Handled)
                Tsn.Text = "1234"
                Raise(Tsn, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                ' Enter with fewer than eight digits is refused by the length check.
                Assert.Equal("Barcode information must be eight digits", LastMessage.Trim)
                Tsn.Text = "99999999"
                Raise(Tsn, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                ' An eight-digit barcode that was never sold is refused as invalid.
                Assert.Equal("Invalid barcode", LastMessage.Trim)
            End Sub)
    End Sub

    <Theory, InlineData("120Cards"), InlineData("120Digits")>
    Public Sub UpdateResultDialogsPhoneLabelAndKeys(Game As String)
        Dim F = Open(Game)
        Run(Sub()
                C(F, "LbResultTime150").Text = ""
                ' Blanking the last slot's time and pressing Update Result fills the label again.
                CType(C(F, "BtnUpdateResult"), Button).PerformClick()
                Assert.Equal("11:57 PM", C(F, "LbResultTime150").Text)
                ' The label shows the contact phone or the balance, in turn.
                Dim Phone = C(F, "LbPhone"), Shown As New List(Of String)
                ' Each click on the phone label swaps balance and contact phone, so two clicks
                ' show both; they are compared sorted because the starting one may differ.
                For i = 1 To 2
                    Raise(Phone, "OnClick", EventArgs.Empty)
                    Shown.Add(Phone.Text)
                Next
                Assert.Equal({Format(Balance, "0.00"), If(Game = "120Cards", ContactPhone_120Cards, ContactPhone_120Digit)}.OrderBy(Function(S) S), Shown.OrderBy(Function(S) S))
            End Sub)
        ' The B and R keys and the Result button each open a dialog, and Opens closes it before
        ' the next one.
        Opens(Of FrmBetDetail)(F, Sub() Raise(F, "OnKeyDown", New KeyEventArgs(Keys.B)))
        Opens(Of FrmReport)(F, Sub() Raise(F, "OnKeyDown", New KeyEventArgs(Keys.R)))
        Opens(Of FrmResult)(F, Sub() CType(C(F, "BtnResult"), Button).PerformClick())
    End Sub

    <Theory, InlineData("120Cards"), InlineData("120Digits")>
    Public Sub NewResultsFillTheSlotsAndTheDrawIsAnimated(Game As String)
        Dim F = Open(Game)
        ' An animation from an earlier draw is waited out first, so the one checked below is the
        ' one this test starts.
        WaitFor(Function() Anim(Game) Is Nothing, 30)
        Run(Sub()
                C(F, "TbResult1").Text = ""
                ' The animation flag is forced on through reflection before GetResultList reloads
                ' the results, and slot 1 is blanked to see it refilled.
                Field(F, "Prp_ShowResultAnimation").SetValue(F, True)
                Call_(F, "GetResultList", False)
            End Sub)
        ' The count is used below as the index of the newest entry, so below 0 no draw has
        ' happened today.
        Dim Count As Integer = If(Game = "120Cards", ResultsCount_120Cards, ResultsCount_120Digit)
        If Count < 0 Then
            ' Before the day's first draw there is no draw to show.
            Pump(2000)
            Assert.Null(Run(Function() Anim(Game)))
            Exit Sub
        End If
        WaitFor(Function() Anim(Game) IsNot Nothing)
        Dim A As Form = Run(Function() Anim(Game))
        Run(Sub()
                Dim Last As Object = CType(Field(F, "Prp_ResultLists").GetValue(F), Array)(Count)
                Assert.NotEqual("", C(F, "TbResult1").Text)
                ' The animation shows the newest entry: its number, its time as 24-hour HH:mm, and
                ' its card or colour.
                Assert.Equal(CInt(Last.datanumber), CObj(A).DrawNumber)
                Assert.Equal("Draw Time : " & Format(CDate(Last.timeslot), "HH:mm"), C(A, "LbDrawTime").Text)
                If Game = "120Cards" Then Assert.Equal(Last.card, CObj(A).DrawCard) Else Assert.Equal(Drawing.Color.FromName(Last.color), CObj(A).DrawColor)
            End Sub)
        ' The animation disposes itself, and the wait keeps it from running into the next test.
        WaitFor(Function() A.IsDisposed, 30)
    End Sub

    <Fact>
    Public Sub SwitchBetweenTheGamesAndExitToTheSignIn()
        Dim Cards = Open("120Cards")
        ' Each game screen has start buttons for the others; opening Digits from Cards hides
        ' Cards.
        Run(Sub() CType(C(Cards, "BtnStart_120Digits"), Button).PerformClick())
        Dim Digits As FrmGame_120Digits = Run(Function() Application.OpenForms.OfType(Of FrmGame_120Digits).First)
        WaitFor(Function() Digits.Visible AndAlso Not Cards.Visible)
        ' Leaving 120 Digits for another game hides 120 Cards too, were it showing.
        Run(Sub()
                Cards.Show()
                Digits.BtnStart_Pick3.PerformClick()
            End Sub)
        WaitFor(Function() Forms.FrmGame_Pick3.Visible AndAlso Not Cards.Visible AndAlso Not Digits.Visible)
        ' OnClick is raised on Digits' own start button, bringing Digits back and hiding Pick 3.
        Run(Sub() Raise(Digits.BtnStart_120Digits, "OnClick", EventArgs.Empty))
        WaitFor(Function() Digits.Visible AndAlso Not Forms.FrmGame_Pick3.Visible)
        ' X is Exit: it signs out, closes every game open and goes back to the sign-in.
        Run(Sub() Raise(Digits, "OnKeyDown", New KeyEventArgs(Keys.X)))
        ' Exit first asks for confirmation, and the prompt's text is what LastMessage holds.
        Assert.Equal("Do you want exit?", LastMessage.Trim)
        WaitFor(Function() Forms.FrmLogin.Visible AndAlso Not IsLogin AndAlso Cards.IsDisposed AndAlso Digits.IsDisposed)
    End Sub

    <Fact>
    Public Sub BetTitlesRunOnAcrossSuitsAndColours()
        Dim Cards As FrmGame_120Cards = Open("120Cards")
        Run(Sub()
                Cards.TbHearts04.Text = "3"
                ' Quotes are written as #; hearts has suit index 2, so cell 04 is title 2 × 30 + 4
                ' + 1 = 65.
                Assert.Equal("{#title#:#65#,#value#:#3#,#card#:#hearts#},", Call_(Cards, "GetDigitsAndValuesForAPI", 2, Cards.PnlHearts))
                ' On the receipt the number counts within the suit, 4 + 1 = 05.
                Assert.Equal("♥ 05-3;", Call_(Cards, "GetDigitsAndValues", 0, 1, Cards.PnlHearts))
                Cards.TbHearts04.Text = ""
            End Sub)
        Dim Digits As FrmGame_120Digits = Open("120Digits")
        Run(Sub()
                Digits.TbBlack04.Text = "3"
                ' Black has colour index 1 with 60 cells a colour, so 1 × 60 + 4 + 1 = 65 again,
                ' while the receipt shows B05-3.
                Assert.Equal("{#title#:#65#,#value#:#3#,#card#:#black#},", Call_(Digits, "GetDigitsAndValuesForAPI", 1, Digits.PnlBlack))
                Assert.Equal("B05-3;", Call_(Digits, "GetDigitsAndValues", 0, 1, Digits.PnlBlack))
                Digits.TbBlack04.Text = ""
            End Sub)
    End Sub

End Class
