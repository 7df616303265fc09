' Lists one day's bet tickets for the selected game and lets the operator reprint, claim or cancel
' a ticket from the grid. On load the game combo is set from whichever game window is visible, and
' BetDetail then fetches the data. The sixth game entry uses the DJL statement API and fills a
' second grid; every other entry uses the barcode API and fills the main grid through the shared
' Response field. Clicking a button column in the main grid sends that row's barcode (column 1) to
' the reprint, claim or cancel routine, and a successful claim or cancel reloads the list.
' Changing the game, bet type, draw time or date also reloads the list.
Imports System.Text.RegularExpressions

Public Class FrmBetDetail
    ''' <summary>
    ''' Barcode rows shared by BetDetail, CancelTicket and FillDataGrid. It stays Nothing until
    ''' first assigned, and FillDataGrid treats that as no data.
    ''' </summary>
    Private Response() As ClsAPI.StructBarcode

    Private Sub FrmBetDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Text = Title_120Cards
        ' Outside debug mode the form stays above the game windows it is opened from.
        If DEBUG_MODE = 0 Then
            Me.TopMost = True
        End If
        DgvBetDetail.Rows.Clear()
        AddTypeOfBets()
        DgvBetDetail.ForeColor = Color.Black

        ' Combo order is fixed: 0 Ralnotro, 1 120 Cards, 2 120 Digits, 3 Pick3, 4 Dice, 5 DJL.
        ' Later checks overwrite earlier ones, so the last visible game in this order wins. The
        ' load flags keep unloaded game forms from being touched. Setting Text to an item's text
        ' selects that entry, and BetDetail reads it through SelectedIndex.
        If FrmGame_Ralnotro.Visible Then CbGame.Text = CbGame.Items(0)
        If GAME_120_CARDS_LOADED Then If FrmGame_120Cards.Visible Then CbGame.Text = CbGame.Items(1)
        If GAME_120_DIGITS_LOADED Then If FrmGame_120Digits.Visible Then CbGame.Text = CbGame.Items(2)
        If GAME_PICK3_LOADED Then If FrmGame_Pick3.Visible Then CbGame.Text = CbGame.Items(3)
        If GAME_DICE_LOADED Then If FrmGame_Dice.Visible Then CbGame.Text = CbGame.Items(4)
        If GAME_DJL_LOADED Then If FrmGame_DJL.Visible Then CbGame.Text = CbGame.Items(5)

        ' The DJL grid needs at least five columns, 0 to 4, which FillDataGrid_DJL and
        ' AddDJLRowsByDraw write to.
        For i = 0 To 4
            DgvBetDetail_DJL.Columns.Item(i).DefaultCellStyle.ForeColor = Color.Black
        Next
        BetDetail()
    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the combo only once, so reloads keep the current selection. BetDetail casts
    ''' SelectedIndex back to TypeOfBets. That matches only while the enum values run 0, 1, 2… in
    ''' the order GetValues returns them. Underscores become spaces for display only.
    ''' </summary>
    Private Sub AddTypeOfBets()
        If CbBetTypes.Items.Count = 0 Then
            ' Adding Types of bets
            For Each TypeOfBets As ClsAPI.TypeOfBets In [Enum].GetValues(GetType(ClsAPI.TypeOfBets))
                CbBetTypes.Items.Add([TypeOfBets].ToString.Replace("_", " "))
            Next
            CbBetTypes.Text = CbBetTypes.Items(0)
        End If
    End Sub

    ''' <summary>
    ''' Builds 366 entries, from 365 days ago through today, oldest first, each shown as day,
    ''' abbreviated month and two-digit year.
    ''' </summary>
    Private Sub CollectDates()
        Dim Date_Renamed As Date = Now.AddDays(-365)
        CbDate.Items.Clear()
        For i = 0 To 365
            CbDate.Items.Add(Format(Date_Renamed, "dd-MMM-yy"))
            Date_Renamed = Date_Renamed.AddDays(1)
        Next
    End Sub

    Private Sub BetDetail()
        ' Index 5 is DJL. When no draw time has been chosen yet, the first entry is selected,
        ' which FillDataGrid_DJL treats as show all rows. Exit Sub keeps the barcode path below
        ' from running.
        If CbGame.SelectedIndex = 5 Then
            'DJL
            If CbDJLDrawTimes.SelectedIndex = -1 Then CbDJLDrawTimes.Text = CbDJLDrawTimes.Items(0)
            BetDetail_DJL()
            LbDJLTotal.Visible = True
            CbBetTypes.Visible = False
            CbDJLDrawTimes.Visible = True
            Exit Sub
        End If

        ' Restores the controls the DJL branch hid or showed, so switching back from DJL leaves
        ' the main grid usable.
        LbDJLTotal.Visible = False
        CbBetTypes.Visible = True
        CbDJLDrawTimes.Visible = False


        Dim APIBetDetailRalnotro = New ClsAPI_Ralnotro
        Dim TempDate As String

        CbBetTypes.Enabled = True
        DgvBetDetail.Visible = True
        DgvBetDetail_DJL.Visible = False
        LbMsg.Text = "Loading.."
        DgvBetDetail.Rows.Clear()

        ' Column 4 is Print, 5 Claim, 6 Cancel and 7 Claimed. Type 2 shows the Claimed column,
        ' type 3 hides all four, and the others hide Claim when auto_claim_Ralnotro is set.
        Select Case CbBetTypes.SelectedIndex
            Case 2
                DgvBetDetail.Columns.Item(5).Visible = False
                DgvBetDetail.Columns.Item(6).Visible = False
                DgvBetDetail.Columns.Item(7).Visible = True
            Case 3
                DgvBetDetail.Columns.Item(4).Visible = False
                DgvBetDetail.Columns.Item(5).Visible = False
                DgvBetDetail.Columns.Item(6).Visible = False
                DgvBetDetail.Columns.Item(7).Visible = False
            Case Else
                ' With auto_claim_Ralnotro set, the Claim button column is hidden because there is
                ' nothing to claim by hand.
                DgvBetDetail.Columns.Item(5).Visible = Not (auto_claim_Ralnotro)
                DgvBetDetail.Columns.Item(6).Visible = True
                DgvBetDetail.Columns.Item(7).Visible = False
        End Select

        TempDate = (DtpDate.Value).ToShortDateString
        TempDate = TempDate & " 12:00:00 AM"
        TempDate = (CDate(TempDate)).ToShortDateString


        ' The game id sent is the combo index plus one, so the first entry is "1". The date is
        ' sent as the picker's displayed text. On success the shared Response field is read by
        ' FillDataGrid.
        If Not APIBetDetailRalnotro.Barcode(CType(CbBetTypes.SelectedIndex, ClsAPI.TypeOfBets), (CbGame.SelectedIndex + 1).ToString, DtpDate.Text, Response) Then
            ' "No Data" is treated as an empty day: the label is updated with no dialog. Any other
            ' error shows both a dialog and the label text.
            If APIBetDetailRalnotro.GetLastError = "No Data" Then
                DgvBetDetail.Rows.Clear()
                LbMsg.Text = "No Bet Details Found"
            Else
                MsgBox("Retrieving Bet Details Failed! " & APIBetDetailRalnotro.GetLastError, vbExclamation)
                LbMsg.Text = APIBetDetailRalnotro.GetLastError
            End If
        Else
            FillDataGrid()
            LbMsg.Text = ""
        End If
    End Sub

    Private Sub BetDetail_DJL()
        Dim APIBetDetailDJL As New ClsAPI_DJL
        Dim TempDate As String
        ' A local array that shadows the Response field, so DJL statements never touch the barcode
        ' rows used by cancel and FillDataGrid.
        Dim Response() As ClsAPI_DJL.StructStatement = {}
        DgvBetDetail_DJL.Visible = True
        CbBetTypes.Enabled = False
        DgvBetDetail.Visible = False
        LbMsg.Text = "Loading.."
        DgvBetDetail_DJL.Rows.Clear()

        IIf(DJL_sessuserid = Nothing, APIBetDetailDJL.CheckUser, DJL_sessuserid)
        TempDate = (DtpDate.Value).ToShortDateString
        TempDate = TempDate & " 12:00:00 AM"
        TempDate = (CDate(TempDate)).ToShortDateString

        ' Uses the same "No Data" convention as the barcode path: an empty statement only updates
        ' the label.
        If Not APIBetDetailDJL.Statement(DtpDate.Text, Response) Then
            If APIBetDetailDJL.GetLastError = "No Data" Then
                DgvBetDetail_DJL.Rows.Clear()
                LbMsg.Text = "No Bet Details Found"
            Else
                MsgBox("Retrieving Bet Details Failed! " & APIBetDetailDJL.GetLastError, vbExclamation)
                LbMsg.Text = APIBetDetailDJL.GetLastError
            End If
        Else
            FillDataGrid_DJL(Response)
            LbMsg.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Fetches the ticket's bet text by barcode and hands it to the matching game form's
    ''' PrintBuyReceipt. It returns early, with a dialog, when the grid is empty or the barcode is
    ''' blank.
    ''' </summary>
    Private Sub RePrintTicket(Barcode As String)
        Dim APIRePrint = New ClsAPI_Ralnotro
        Dim TotalAmount As Integer
        Dim NoOfBets As Integer
        Dim Bets As String = Nothing
        Dim ClaimedText As String = Nothing
        Dim BarcodeID As String = Nothing
        Dim Date_Renamed As String = Nothing
        Dim TokenNo As String = Nothing

        LbMsg.Text = ""

        Try
            If DgvBetDetail.Rows.Count = 0 Then
                MsgBox("No bets found!", vbExclamation)
                Exit Sub
            End If

            If Barcode = "" Then
                MsgBox("Barcode Id cannot empty!", vbExclamation)
                Exit Sub
            Else
                If Not APIRePrint.RePrintTicket(Barcode, (CbGame.SelectedIndex + 1).ToString, BarcodeID, Date_Renamed, Bets) Then
                    MsgBox("RePrint Failed! " & APIRePrint.GetLastError, vbExclamation)
                    LbMsg.Text = APIRePrint.GetLastError
                Else
                    ' Bets is a comma-separated list of "value-count" entries. NoOfBets sums the
                    ' counts: "12-3,45-2" gives 5. A missing "-" or a non-numeric count throws,
                    ' and the Catch below handles it.
                    Dim Points = Bets.Split(",")

                    NoOfBets = 0

                    For Each Bet In Points
                        Dim tempBetSplit = Bet.Split("-")
                        NoOfBets = NoOfBets + CInt(tempBetSplit(1))
                    Next
                    ' Column 0 of the first selected row, which FillDataGrid fills with the ticket
                    ' time. With no row selected this throws and ends in the Catch.
                    ClaimedText = DgvBetDetail.SelectedRows(0).Cells(0).Value.ToString
                    If CbGame.SelectedIndex = 0 Then         ' 2 Digit
                        ' Only this branch uses the summed counts: with "12-3,45-2" the count is 5
                        ' and the amount is 10. The other games below use the number of entries
                        ' instead, so three entries give a count of "3" and an amount of 6.
                        FrmGame_2Digit.PrintBuyReceipt(Bets, Barcode, ModGlobal_2Digit.Digit_2Digit, NoOfBets.ToString, TotalAmount, NoOfBets * 2, Date_Renamed, BarcodeID, ClaimedText, GameMessage)
                    End If
                    If CbGame.SelectedIndex = 1 Then         ' 120 Cards
                        FrmGame_120Cards.PrintBuyReceipt(Bets, Barcode, ModGlobal_120Cards.Digit_120Cards, Points.Length.ToString, TotalAmount, Points.Length * 2, Date_Renamed, BarcodeID, ClaimedText, GameMessage)
                    End If
                    If CbGame.SelectedIndex = 2 Then         ' 120 Digits
                        FrmGame_120Digits.PrintBuyReceipt(Bets, Barcode, ModGlobal_120Digit.Digit_120Digit, Points.Length.ToString, TotalAmount, Points.Length * 2, Date_Renamed, BarcodeID, ClaimedText, GameMessage)
                    End If
                    If CbGame.SelectedIndex = 3 Then         ' PICK3
                        FrmGame_Pick3.PrintBuyReceipt(Bets, Barcode, ModGlobal_Pick3.Digit_Pick3, Points.Length.ToString, TotalAmount, Points.Length * 2, Date_Renamed, BarcodeID, ClaimedText, GameMessage)
                    End If
                    If CbGame.SelectedIndex = 4 Then         ' DICE
                        ' For Dice the text before the first "-" holds letter codes, and the part
                        ' after it is passed as the amount. Each code is swapped for a suit symbol
                        ' and name, the count is fixed at "1", and the ticket prints as one bet.
                        Dim temp2() As String = Bets.Split("-")
                        temp2(0) = temp2(0).Replace("C:", "♣ CHIRI : ")
                        temp2(0) = temp2(0).Replace("M:", "ש MUKUT : ")
                        temp2(0) = temp2(0).Replace("V:", "♠ VOTAY : ")
                        temp2(0) = temp2(0).Replace("E:", "♦ ETTA : ")
                        temp2(0) = temp2(0).Replace("J:", "◄ JHANDI : ")
                        temp2(0) = temp2(0).Replace("P:", "♥ PANNA : ")
                        FrmGame_Dice.PrintBuyReceipt(temp2(0), Barcode, ModGlobal_Dice.Digit_Dice, "1", TotalAmount, temp2(1), Date_Renamed, BarcodeID, ClaimedText, GameMessage)
                    End If
                    If CbGame.SelectedIndex = 5 Then         ' DJL

                    End If
                End If
            End If
        Catch ex As Exception
            ' Any failure in the steps above, including having no selected row, ends here with the
            ' exception message.
            MsgBox("Select an item! " & ex.Message, vbExclamation)
        End Try

    End Sub


    Private Sub BtnView_Click(sender As Object, e As EventArgs) Handles BtnView.Click
        ' BetDetail can show a MsgBox, which keeps processing messages. Disabling the button stops
        ' a second click from starting another load meanwhile.
        BtnView.Enabled = False
        BetDetail()
        BtnView.Enabled = True
    End Sub

    Private Sub BtnRePrint_Click(sender As Object, e As EventArgs) Handles BtnRePrint.Click
        BtnRePrint.Enabled = False
        BtnRePrint.Enabled = True
    End Sub

    ''' <summary>
    ''' Cancels the ticket, prints a receipt, shows a summary and reloads the list. Each guard below
    ''' exits before the API is called.
    ''' </summary>
    Private Sub CancelTicket(Barcode As String)
        Dim APICancelTicketRalnotro = New ClsAPI_Ralnotro
        LbMsg.Text = ""
        Try
            If DgvBetDetail.Rows.Count = 0 Then
                MsgBox("No bets found!", vbExclamation)
                Exit Sub
            End If

            ' Builds a deadline from today's date plus the row's time in column 0, whatever day
            ' the picker shows. With a cell of "14:30" and a clock of 15:00, CompareTo is negative
            ' and the cancel is refused. A time CDate cannot parse throws into the Catch.
            Dim temp1 As Date = CDate(Format(Now, "yyyy-MM-dd ") & DgvBetDetail.SelectedRows.Item(0).Cells.Item(0).Value.ToString)
            If temp1.CompareTo(Now) < 0 Then
                LbMsg.Text = "Time is over!"
                MsgBox("Time is over!", vbExclamation)
                Exit Sub
            End If

            If Barcode = "" Then
                MsgBox("BarcodeId cannot empty!", vbExclamation)
                Exit Sub
            Else
                ' The shared Response field is passed along with the barcode, game id (index plus
                ' one) and bet type.
                If Not APICancelTicketRalnotro.Cancel(Barcode, (CbGame.SelectedIndex + 1).ToString, CType(CbBetTypes.SelectedIndex, ClsAPI.TypeOfBets), Response) Then

                    MsgBox(APICancelTicketRalnotro.GetLastError, vbExclamation)
                    LbMsg.Text = APICancelTicketRalnotro.GetLastError
                Else
                    ' Column 2 holds the ticket's Point value, used as the cancelled amount on
                    ' both the receipt and the dialog.
                    ModHelpers.PrintClaimReceipt(Barcode, DgvBetDetail.SelectedRows(0).Cells(2).Value.ToString)
                    Dim TempStr As String = "Ticket has been cancelled successfully." + vbNewLine + vbNewLine + "---------------------------------------------------------" + vbNewLine + "Terminal Id : " & UserName + vbNewLine + vbNewLine + "Barcode No. : " & Barcode & vbNewLine & "Cancelled Amt. : " & DgvBetDetail.SelectedRows(0).Cells(2).Value.ToString & vbNewLine & "Cancelled Time : " & Format(Now, "yyyy-MM-dd HH:mm:ss") + vbNewLine + "---------------------------------------------------------"
                    MsgBox(TempStr, vbInformation)
                    ' Reloads so the cancelled ticket's new state shows in the grid.
                    BetDetail()
                End If
            End If
        Catch ex As Exception
            MsgBox("Select an item! " & ex.Message, vbExclamation)
        End Try
    End Sub

    Private Sub ClaimTicket(Barcode As String)
        Dim APIClaimTicketRalnotro = New ClsAPI_Ralnotro
        Dim ClaimedAmt As String = Nothing
        Dim ClaimedId As String = Nothing
        LbMsg.Text = ""
        Try
            If DgvBetDetail.Rows.Count = 0 Then
                MsgBox("No bets found!", vbExclamation)
                Exit Sub
            End If

            ' Column 3 is the Status value from FillDataGrid, and "Y" marks a claimed ticket. That
            ' check happens here, before any API call.
            If DgvBetDetail.SelectedRows(0).Cells(3).Value.ToString = "Y" Then
                LbMsg.Text = "Already Claimed!"
                MsgBox("Already Claimed!", vbInformation)
                Exit Sub
            End If

            If Barcode = "" Then
                MsgBox("BarcodeId cannot be empty!", vbExclamation)
                Exit Sub
            Else
                If Not APIClaimTicketRalnotro.Claim(Barcode, (CbGame.SelectedIndex + 1).ToString, ClaimedId) Then
                    MsgBox(APIClaimTicketRalnotro.GetLastError, vbExclamation)
                    LbMsg.Text = APIClaimTicketRalnotro.GetLastError
                Else
                    ' ClaimedId is filled by Claim. It is shown after "Win" and printed as the
                    ' receipt's second argument before the list reloads.
                    MsgBox("Win " & ClaimedId, vbInformation)
                    ModHelpers.PrintClaimReceipt(Barcode, ClaimedId)
                    BetDetail()
                End If
            End If
        Catch ex As Exception
            MsgBox("Select an item! " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub


    Private Sub DgvBetDetail_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgvBetDetail.CellClick
        ' Column 1 holds the barcode. RowIndex -1 is the header row, which is skipped.
        If e.ColumnIndex = 1 And e.RowIndex <> -1 Then
            LbMsg.Text = DgvBetDetail(e.ColumnIndex, e.RowIndex).Value
        End If
    End Sub

    ''' <summary>
    ''' Inserts Response.Length blank rows starting at LBound, which is 0, then fills them by index,
    ''' so grid row i matches Response(i). Columns 4 to 6 are button columns and are left as they
    ''' are. It returns False for Nothing or an empty array, leaving the grid cleared.
    ''' </summary>
    Private Function FillDataGrid() As Boolean
        DgvBetDetail.Rows.Clear()

        If Response Is Nothing Then Return False


        If Response.Length > 0 Then
            DgvBetDetail.Rows.Insert(LBound(Response), Response.Length)

            For i = LBound(Response) To UBound(Response)
                DgvBetDetail(0, i).Value = Response(i).Time
                DgvBetDetail(1, i).Value = Response(i).Barcode
                DgvBetDetail(2, i).Value = Response(i).Point
                DgvBetDetail(3, i).Value = Response(i).Status
                DgvBetDetail(7, i).Value = Response(i).ClaimedAmount
            Next
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Draw-time index 0 shows every statement row. Any other index passes each row to
    ''' AddDJLRowsByDraw, which fills matching rows and hides the rest. The total is shown in
    ''' LbDJLTotal.
    ''' </summary>
    Private Function FillDataGrid_DJL(Response() As ClsAPI_DJL.StructStatement) As Boolean
        Dim SlNo As Integer = 1
        Dim Total As Integer = 0
        DgvBetDetail_DJL.Rows.Clear()

        If Response Is Nothing Then Return False

        If Response.Length > 0 Then
            DgvBetDetail_DJL.Rows.Insert(LBound(Response), Response.Length)

            For i = LBound(Response) To UBound(Response)
                If CbDJLDrawTimes.SelectedIndex = 0 Then
                    DgvBetDetail_DJL(0, i).Value = SlNo.ToString
                    DgvBetDetail_DJL(1, i).Value = Response(i).tikcet
                    DgvBetDetail_DJL(2, i).Value = Response(i).time
                    DgvBetDetail_DJL(3, i).Value = Response(i).series
                    DgvBetDetail_DJL(4, i).Value = Response(i).amount
                    ' Adds the first run of digits in the amount text, so "150.00" adds 150. Text
                    ' with no digits adds nothing.
                    Dim m As Match = Regex.Match(Response(i).amount, "\d+")
                    If m.Success Then
                        Total = Total + Integer.Parse(m.Value)
                    End If
                Else
                    ' Takes the first digits of the draw-time text, and CInt then ToString drops
                    ' leading zeros, so "07 PM" becomes "7". AddDJLRowsByDraw then looks for
                    ' "7:PM".
                    Dim DrawTimeRegEx As Match = Regex.Match(CbDJLDrawTimes.Text, "\d+")
                    Total = Total + AddDJLRowsByDraw(SlNo.ToString, CInt(DrawTimeRegEx.Value).ToString, DgvBetDetail_DJL, i, Response(i))
                End If
                ' Serial numbers count every statement row, hidden ones included, so under a draw
                ' filter the visible serials can skip numbers.
                SlNo += 1
            Next
            LbDJLTotal.Text = "Total: " + Total.ToString
            DgvBetDetail_DJL.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' A row is hidden rather than removed, so grid row indices stay aligned with the statement
    ''' array. The return value is the row's amount when shown and 0 when hidden, so the caller's
    ''' total covers visible rows only.
    ''' </summary>
    Public Function AddDJLRowsByDraw(Sl As String, DrawTime As String, dgv As DataGridView, Row As Integer, Response As ClsAPI_DJL.StructStatement) As Integer
        Dim _Total As Integer = 0
        If Response.time.Contains(DrawTime + ":PM") Then
            dgv(0, Row).Value = Sl
            dgv(1, Row).Value = Response.tikcet
            dgv(2, Row).Value = Response.time
            dgv(3, Row).Value = Response.series
            dgv(4, Row).Value = Response.amount
            Dim m As Match = Regex.Match(Response.amount, "\d+")
            If m.Success Then
                _Total = _Total + Integer.Parse(m.Value)
            End If
        Else
            dgv.Rows(Row).Visible = False
        End If
        Return _Total
    End Function

    Private Sub DgvBetDetail_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgvBetDetail.CellContentClick
        ' Only the Print (4), Claim (5) and Cancel (6) button columns act. Each receives the
        ' barcode from column 1 of the clicked row.
        If e.ColumnIndex = 4 Or e.ColumnIndex = 5 Or e.ColumnIndex = 6 Then
            Dim Barcode As String = DgvBetDetail(1, e.RowIndex).Value
            Select Case e.ColumnIndex
                Case 4
                    RePrintTicket(Barcode)
                Case 5
                    ClaimTicket(Barcode)
                Case 6
                    CancelTicket(Barcode)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' One handler serves the game, bet-type and draw-time combos, and disables View while the list
    ''' reloads.
    ''' </summary>
    Private Sub CbBetTypes_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CbBetTypes.SelectionChangeCommitted, CbGame.SelectionChangeCommitted, CbDJLDrawTimes.SelectionChangeCommitted
        BtnView.Enabled = False
        BetDetail()
        BtnView.Enabled = True
    End Sub


    Private Sub DtpDate_ValueChanged(sender As Object, e As EventArgs) Handles DtpDate.ValueChanged
        ' A date change reuses the combo handler. That handler ignores its sender, so passing Me
        ' is enough.
        CbBetTypes_SelectionChangeCommitted(Me, e)
    End Sub

End Class
