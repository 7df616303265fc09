' Drives a ticket-sale screen for three daily draws (1 PM, 6 PM and 8 PM). On load it fills a
' draw-time combo and downloads the available tickets as JSON through ClsAPI_DJL. It then places
' the chosen draw's series-5 tickets in one grid and splits its series-10 tickets across two
' grids. The seller ticks rows in the Buy column, which moves running ticket counters; printing
' collects the ticked rows, sells them through the API, prints a receipt with a QR code, marks the
' sold tickets in the cached JSON and removes their rows. A background thread writes the clock
' label every second, while a form timer counts down to the next draw and then fetches results.
' Changing the draw rebuilds the grids from the cached JSON, so TicketData must be loaded before
' that handler is armed.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Threading
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Ralnotro.ClsAPI_DJL

Public Class FrmGame_DJL
    ''' <summary>
    ''' Cached ticket JSON keyed by draw ("1", "6", "8"), then series ("5", "10"), then ticket ID;
    ''' each ticket holds purchasestatus, ticket, datest and id. Only Load fills it, so a sale marks
    ''' sold tickets in place rather than reloading.
    ''' </summary>
    Dim TicketData As JObject

    ''' <summary>
    ''' Running totals shown on LbTicket: each ticked series-5 row adds 5 and each ticked series-10
    ''' row adds 10. A clear, a draw change and a successful sale all reset them.
    ''' </summary>
    Dim TotalTickets_5 As Integer = 0
    Dim TotalTickets_10 As Integer = 0

    Dim TextBoxesEnabled As Boolean
    ''' <summary>
    ''' Filled by API.ResultList when the countdown reaches zero, and read by ShowResultAnimation.
    ''' </summary>
    Dim Prp_ResultLists() As ClsAPI.StructResultList
    ''' <summary>
    ''' Filled by API.GetPrizeDetails during Load and shown by LoadPrizeDetails.
    ''' </summary>
    Dim Prize_Details() As ClsAPI_DJL.StructPrizeDetails
    Dim Prp_FirstTime As Boolean = False
    ''' <summary>
    ''' Public so other code can stop the clock thread; once True, ProcessCurrentTime leaves its
    ''' loop.
    ''' </summary>
    Public Prp_StopCurrentTime As Boolean = False
    Dim Prp_CalDigitValue As Boolean = False

    ''' <summary>
    ''' The moment the countdown runs to; StartCountdown sets it and each TimerTimeLeft tick
    ''' subtracts the current time from it.
    ''' </summary>
    Dim TargetDrawTime As Date
    ''' <summary>
    ''' Ticks once a second on the UI thread; StartCountdown starts it and the tick handler stops it
    ''' once the target has passed.
    ''' </summary>
    Dim WithEvents TimerTimeLeft As New System.Windows.Forms.Timer With {.Interval = 1000}
    Dim Prp_NextDrawTime, Prp_NextDrawLeftTime, Prp_CurrentTime As Date
    Private Delegate Sub WriteCurrentTimeDelegate(ByVal CurrentTime As String)
    ReadOnly Prp_DigitMatrix(10, 10) As Integer
    ''' <summary>
    ''' When True, UpdateBalanceInformation writes the balance into LbPhone instead of the phone
    ''' number; LbPhone_Click toggles it and a successful sale sets it.
    ''' </summary>
    Dim Prp_UpdateBalanceInfo As Boolean = False
    ''' <summary>
    ''' Multiplier in the TSN total; nothing in this form changes it from 1.
    ''' </summary>
    Dim Prp_AdvanceDraw As Integer = 1
    Private Prp_ShowResultAnimation As Boolean = False
    ''' <summary>
    ''' Stays False until CollectAdvanceDrawTime finishes, so the combo events raised while the
    ''' combo is first filled do not try to rebuild grids before TicketData exists.
    ''' </summary>
    Dim Prp_CollectedAdvanceDrawTime As Boolean = False

    ''' <summary>
    ''' Order matters here: the draw combo must be filled before LoadTicketsData, which reads
    ''' CbDrawTime.Text to choose the draw, and the combo's change handler is armed only at that
    ''' point.
    ''' </summary>
    Private Sub FrmGame_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim API As New ClsAPI_DJL
        Dim currentDateTime As Date = DateTime.Now
        Me.Text = Title_DJL
        If System.IO.File.Exists("Images/Jlogo.png") Then
            Me.PbLogo.ImageLocation = "Images/Jlogo.png"
            Me.PbLogo.Load()
        End If
        Me.LbPhone.Text = ContactPhone_DJL

        If System.IO.File.Exists("Images/background.png") AndAlso Not System.IO.File.Exists("Images/background.jpg") Then
            Me.BackgroundImage = Image.FromFile("Images/background.png")
        End If
        ' A JPG wins when both exist, and the PNG is not loaded. Image.FromFile keeps the file
        ' locked while the image is in use.
        If System.IO.File.Exists("Images/background.jpg") Then
            Me.BackgroundImage = Image.FromFile("Images/background.jpg")
        End If

        ' With DEBUG_MODE 0 the form stays above other windows and the debug button is hidden.
        If DEBUG_MODE = 0 Then
            Me.TopMost = True
            Me.BtnDebug.Visible = False
        End If

        ' When DEMO_MODE is -1 the form gets a fixed dialog border, the debug button is hidden and
        ' Timer1 starts; otherwise the form is borderless.
        If DEMO_MODE = -1 Then
            Me.BtnDebug.Visible = False
            Timer1.Enabled = True
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Else
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        End If


        ' MRP_DJL is the value BtnLP writes into each box it picks.
        MRP_DJL = 1
        UpdateLoginInfo()
        ' Seeds Prp_CurrentTime from the login timestamp; the clock thread overwrites it with the
        ' local time every second.
        Prp_CurrentTime = GetDateTimeFromUnix(Timestamp_DJL)
        StartProcessCurrentTime()

        EnableDisableGames(PnlGamesList)
        GAME_DJL_LOADED = True
        Me.CollectAdvanceDrawTime()

        IIf(DJL_sessuserid = Nothing, API.CheckUser, DJL_sessuserid)

        LoadTicketsData(API)

        API.GetPrizeDetails(Prize_Details)
        LoadPrizeDetails()

        Dim currentDate As Date
        Dim parsedDate As Date
        ' API.displayDate arrives as day-month-year and is shown as year-month-day; when it is
        ' empty, today's local date is shown.
        If API.displayDate <> "" Then
            parsedDate = Date.ParseExact(API.displayDate, "dd-MM-yyyy", CultureInfo.InvariantCulture)
            LbCurrentDate.Text = parsedDate.ToString("yyyy-MM-dd")
        Else
            LbCurrentDate.Text = Date.Today.ToString("yyyy-MM-dd")
        End If

        ' Each draw button is disabled once its hour has passed: at 18:30, for example, 1 PM and 6
        ' PM are off and only 8 PM stays enabled.
        If currentDateTime.TimeOfDay > New TimeSpan(13, 0, 0) Then
            Me.Btn1PM.Enabled = False
        End If
        If currentDateTime.TimeOfDay > New TimeSpan(18, 0, 0) Then
            Me.Btn6PM.Enabled = False
        End If
        If currentDateTime.TimeOfDay > New TimeSpan(20, 0, 0) Then
            Me.Btn8PM.Enabled = False
        End If


        ' Setting the hint raises TextChanged, but "Search" has six characters, above the
        ' five-character cap in HandleSearchInput, so no filter is applied.
        SetPlaceholder(TxtDgvSeries5Search, "Search")
        SetPlaceholder(TxtDgvSeries10Search, "Search")

        currentDate = Date.Now

        ' Counts down to the next draw of the day; after 20:00 the rollover flag makes the 8 PM
        ' call target 1 PM on the next day.
        If currentDate.TimeOfDay < New TimeSpan(13, 0, 0) Then
            StartCountdown(13, 0)
        ElseIf currentDate.TimeOfDay < New TimeSpan(18, 0, 0) Then
            StartCountdown(18, 0)
        ElseIf currentDate.TimeOfDay < New TimeSpan(20, 0, 0) Then
            StartCountdown(20, 0)
        Else
            StartCountdown(20, 0, True)
        End If
    End Sub

    ''' <summary>
    ''' Downloads the tickets once and fills the grids only for the draw named by the combo text;
    ''' any other text, or a failed download, leaves the grids unfilled.
    ''' </summary>
    Private Sub LoadTicketsData(API As ClsAPI_DJL)
        If API.GetTickets(TicketData) Then
            Dim RowIndex = 0
            If CbDrawTime.Text = "01:00 PM" Then
                LoadTicketsDataFromTime("1", "5")
                LoadTicketsDataFromTime("1", "10")
            End If
            If CbDrawTime.Text = "06:00 PM" Then
                LoadTicketsDataFromTime("6", "5")
                LoadTicketsDataFromTime("6", "10")
            End If
            If CbDrawTime.Text = "08:00 PM" Then
                LoadTicketsDataFromTime("8", "5")
                LoadTicketsDataFromTime("8", "10")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Marks the box as showing the hint. RemovePlaceholder recognises the hint by its text alone,
    ''' which works because KeyPress admits only digits, so the user cannot type it.
    ''' </summary>
    Private Sub SetPlaceholder(txt As TextBox, placeholder As String)
        txt.Text = placeholder
        txt.ForeColor = Color.DarkGray
    End Sub

    Private Sub RemovePlaceholder(txt As TextBox, placeholder As String)
        If txt.Text = placeholder Then
            txt.Text = ""
            txt.ForeColor = Color.Black
        End If
    End Sub

    ' Restore placeholder when focus is lost
    Private Sub RestorePlaceholder(txt As TextBox, placeholder As String)
        ' Text made only of spaces also counts as empty and brings the hint back.
        If txt.Text.Trim().Length = 0 Then
            SetPlaceholder(txt, placeholder)
        End If
    End Sub

    ''' <summary>
    ''' Setting Handled drops the keystroke, so typed input is limited to digits plus control keys
    ''' such as Backspace.
    ''' </summary>
    Private Sub EnforceNumericOnly(e As KeyPressEventArgs)
        ' Allow control keys (Backspace, Delete, etc.)
        If Char.IsControl(e.KeyChar) Then Return

        ' Only allow digits
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ' Handle entering focus
    Private Sub TxtSearch_GotFocus(sender As Object, e As EventArgs) Handles TxtDgvSeries10Search.GotFocus, TxtDgvSeries5Search.GotFocus
        Dim txt = DirectCast(sender, TextBox)
        RemovePlaceholder(txt, "Search")
    End Sub

    Private Sub TxtSearch_LostFocus(sender As Object, e As EventArgs) Handles TxtDgvSeries10Search.LostFocus, TxtDgvSeries5Search.LostFocus
        Dim txt = DirectCast(sender, TextBox)
        RestorePlaceholder(txt, "Search")
    End Sub

    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDgvSeries10Search.KeyPress, TxtDgvSeries5Search.KeyPress
        EnforceNumericOnly(e)
    End Sub

    ''' <summary>
    ''' Fills one series of one draw. Rows are added for every ticket in the JSON, but tickets whose
    ''' purchasestatus is "PBDS" are skipped without advancing RowIndex, so unused rows stay at the
    ''' end with no Tag and cannot be ticked.
    ''' </summary>
    Private Sub LoadTicketsDataFromTime(Time As String, Series As String)
        Dim RowIndex = 0
        Dim Total10Tickets As Integer = 0
        Dim SeriesForeColor As Color = Color.Black
        ' Row colours by draw: green for 1 PM, khaki for 6 PM, and white text on red for 8 PM.
        Dim SeriesBackColor As Color = Color.FromArgb(59, 192, 3)
        Dim ticketsToken As JToken
        Select Case Time
            Case "6"
                SeriesBackColor = Color.Khaki
            Case "8"
                SeriesForeColor = Color.White
                SeriesBackColor = Color.FromArgb(254, 0, 2)
        End Select
        ' A dotted path such as "6.10" selects the 6 PM draw's series-10 tickets; when the path is
        ' missing, that series' grid is left untouched.
        ticketsToken = TicketData.SelectToken(Time & "." & Series)
        If ticketsToken Is Nothing Then Return
        If Series = "5" Then
            DgvSeries5.Rows.Clear()
            If CType(ticketsToken, JContainer).Count > 0 Then DgvSeries5.Rows.Add(CType(ticketsToken, JContainer).Count)
        ElseIf Series = "10" Then
            ' Each grid gets half the tickets, rounded up: 7 tickets give 4 rows in both grids.
            ' Tickets 0–3 go to the first grid and tickets 4–6 fill rows 0–2 of the second, so its
            ' last row stays empty.
            Total10Tickets = CType(ticketsToken, JContainer).Count
            Total10Tickets = Math.Ceiling(Total10Tickets / 2)
            DgvSeries10_1.Rows.Clear()
            DgvSeries10_2.Rows.Clear()
            If Total10Tickets > 0 Then
                DgvSeries10_1.Rows.Add(Total10Tickets)
                DgvSeries10_2.Rows.Add(Total10Tickets)
            End If
        End If


        ' Each child is a property named by the ticket ID; First is its value object, which holds
        ' the fields read below.
        For Each ticket In ticketsToken
            If ticket.First.SelectToken("purchasestatus").ToString = "PBDS" Then
                Continue For
            End If
            ' The ticket text is split on spaces, and ApplyTicket shows the first two parts.
            Dim ticketData = ticket.First.SelectToken("ticket").ToString().Split(" ")
            Dim DrawDate = ticket.First.SelectToken("datest").ToString
            Dim ticketID = ticket.First.SelectToken("id").ToString
            If Series = "5" Then
                ApplyTicket(DgvSeries5, RowIndex, SeriesForeColor, SeriesBackColor, ticketID, ticketData, DrawDate)
            ElseIf Series = "10" Then
                If RowIndex < Total10Tickets Then
                    ApplyTicket(DgvSeries10_1, RowIndex, SeriesForeColor, SeriesBackColor, ticketID, ticketData, DrawDate)
                Else
                    ApplyTicket(DgvSeries10_2, RowIndex - Total10Tickets, SeriesForeColor, SeriesBackColor, ticketID, ticketData, DrawDate)
                End If
            End If
            RowIndex += 1
        Next
    End Sub

    ''' <summary>
    ''' Writes one ticket into a row. Column 0 shows the first token up to any hyphen and keeps
    ''' "id|date" in its Tag, column 1 shows the second token, and the Buy column is painted gray.
    ''' GetCartValueForAPI later splits that Tag on "|", and CellClick lets only rows with a Tag be
    ''' ticked.
    ''' </summary>
    Private Sub ApplyTicket(dgv As DataGridView, rowIndex As Integer, foreColor As Color, backColor As Color, id As String, ticketData() As String, ticketDate As String)
        dgv.Item(0, rowIndex).Style.ForeColor = foreColor
        dgv.Item(0, rowIndex).Style.BackColor = backColor
        dgv.Item(0, rowIndex).Tag = id & "|" & ticketDate
        dgv.Item(0, rowIndex).Value = ticketData(0).Split("-")(0)
        dgv.Item(1, rowIndex).Style.BackColor = Color.White
        dgv.Item(1, rowIndex).Value = ticketData(1)
        dgv.Item(2, rowIndex).Style.BackColor = Color.DarkGray
    End Sub

    Private Sub TxtDgvSeries5Search_TextChanged(sender As Object, e As EventArgs) Handles TxtDgvSeries5Search.TextChanged
        HandleSearchInput(TxtDgvSeries5Search, DgvSeries5)
    End Sub

    ''' <summary>
    ''' Both halves of series 10 share one search box, so each half is filtered with the same text.
    ''' </summary>
    Private Sub TxtDgvSeries10Search_TextChanged(sender As Object, e As EventArgs) Handles TxtDgvSeries10Search.TextChanged
        HandleSearchInput(TxtDgvSeries10Search, DgvSeries10_1)
        HandleSearchInput(TxtDgvSeries10Search, DgvSeries10_2)
    End Sub

    ''' <summary>
    ''' Filtering starts at three characters and stops past five. Typing "12" leaves the grid as it
    ''' was, "123" filters it, and a six-digit entry keeps the previous filter. Empty text shows
    ''' every row again.
    ''' </summary>
    Private Sub HandleSearchInput(txt As TextBox, dgv As DataGridView)
        Dim searchValue As String = txt.Text.Trim()

        If txt.ForeColor = Color.LightGray AndAlso searchValue = "Search" Then
            ClearFilter(dgv)
            Return
        End If

        If searchValue.Length = 0 Then
            ClearFilter(dgv)
            Return
        End If

        If searchValue.Length <= 2 Then Return
        If searchValue.Length > 5 Then Return

        FilterTickets(dgv, searchValue)
    End Sub

    ''' <summary>
    ''' Case-insensitive substring match on column 1 only; rows with no value there, such as the
    ''' empty rows at the end, are hidden by any filter.
    ''' </summary>
    Private Sub FilterTickets(dgv As DataGridView, searchValue As String)
        For Each row As DataGridViewRow In dgv.Rows
            If row.Cells(1).Value IsNot Nothing AndAlso row.Cells(1).Value.ToString().IndexOf(searchValue, StringComparison.OrdinalIgnoreCase) >= 0 Then
                row.Visible = True
            Else
                row.Visible = False
            End If
        Next
    End Sub

    Private Sub ClearFilter(dgv As DataGridView)
        For Each row As DataGridViewRow In dgv.Rows
            row.Visible = True
        Next
    End Sub

    ''' <summary>
    ''' Sizes the prize list at 34 pixels per entry, plus 6 in debug mode and minus 6 otherwise, so
    ''' three prizes give 108 or 96. Reading through Object binds rank and prize late.
    ''' </summary>
    Private Sub LoadPrizeDetails()
        If Prize_Details Is Nothing Then Return
        If Prize_Details.Length <= 0 Then Return
        If DEBUG_MODE = 1 Then
            LvPrizeDetails.Height = (34 * Prize_Details.Length) + 6
        Else
            LvPrizeDetails.Height = (34 * Prize_Details.Length) - 6
        End If
        For Each pd As Object In Prize_Details
            Dim li As New ListViewItem With {.Text = pd.rank.ToString}
            li.SubItems.Add(pd.prize)
            LvPrizeDetails.Items.Add(li)
        Next
    End Sub

    ''' <summary>
    ''' Raising the stop flag ends the clock thread's loop within about a second. Logout here always
    ''' returns True, so the login form is shown.
    ''' </summary>
    Private Sub FrmGame_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        Prp_StopCurrentTime = True
        If IsLogin Then
            If Logout() Then
                FrmLogin.Show()
            Else
                Return
            End If
        End If
        FrmLogin.Show()

    End Sub

    ''' <summary>
    ''' The button is disabled to block a second click while closing runs. When logged in, every
    ''' other game form that was loaded has its stop flags raised and is closed before this one;
    ''' this form's Closed handler then shows the login form.
    ''' </summary>
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        If MsgBox("Do you want exit?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then Return
        BtnExit.Enabled = False
        If IsLogin Then
            If Logout() Then
                IsLogin = False
                If GAME_120_CARDS_LOADED Then
                    FrmGame_120Cards.Prp_StopCurrentTime = True
                    FrmGame_120Cards.Prp_StopNextDrawLeftTime = True
                    FrmGame_120Cards.DoUntilProcessGetGameOptions = True
                    ' A game left by a switch is disabled, and Mono closes no disabled form.
                    FrmGame_120Cards.Enabled = True
                    FrmGame_120Cards.Close()
                End If
                If GAME_120_DIGITS_LOADED Then
                    FrmGame_120Digits.Prp_StopCurrentTime = True
                    FrmGame_120Digits.Prp_StopNextDrawLeftTime = True
                    FrmGame_120Digits.DoUntilProcessGetGameOptions = True
                    FrmGame_120Digits.Enabled = True
                    FrmGame_120Digits.Close()
                End If
                If GAME_PICK3_LOADED Then
                    FrmGame_Pick3.Prp_StopCurrentTime = True
                    FrmGame_Pick3.Prp_StopNextDrawLeftTime = True
                    FrmGame_Pick3.DoUntilProcessGetGameOptions = True
                    FrmGame_Pick3.Enabled = True
                    FrmGame_Pick3.Close()
                End If
                If GAME_DICE_LOADED Then
                    FrmGame_Dice.Prp_StopCurrentTime = True
                    FrmGame_Dice.Prp_StopNextDrawLeftTime = True
                    FrmGame_Dice.DoUntilProcessGetGameOptions = True
                    FrmGame_Dice.Enabled = True
                    FrmGame_Dice.Close()
                End If
                Me.Close()
            Else
                BtnExit.Enabled = True
                Return
            End If
        End If
        Prp_StopCurrentTime = True
        Me.Close()
        BtnExit.Enabled = True
    End Sub


    Private Sub BtnBetDetails_Click(sender As Object, e As EventArgs) Handles BtnBetDetails.Click
        FrmBetDetail.ShowDialog()
    End Sub

    Private Sub BtnResult_Click(sender As Object, e As EventArgs) Handles BtnResult.Click
        FrmResult.ShowDialog()
    End Sub

    Private Sub BtnReport_Click(sender As Object, e As EventArgs) Handles BtnReport.Click
        FrmReport.ShowDialog()
    End Sub

    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        Dim API As New ClsAPI_DJL
        Dim Numbers, totalTickets, PurchaseDrawTime, DrawTime, TicketID, IDs As String
        Dim DgvSeries5SaleData As New Dictionary(Of Integer, Integer)
        Dim DgvSeries10_1_SaleData As New Dictionary(Of Integer, Integer)
        Dim DgvSeries10_2_SaleData As New Dictionary(Of Integer, Integer)
        Dim ticketDate As String
        If NoInternet Then
            MsgBox("Check your Internet", MsgBoxStyle.Exclamation, Application.ProductName)
            Return
        End If
        BtnPrint.Enabled = False

        ' Call function with references
        totalTickets = GetCartValueForAPI(Numbers, IDs, DgvSeries5SaleData, DgvSeries10_1_SaleData, DgvSeries10_2_SaleData, ticketDate)
        Dim NumbersAPI As String = Nothing
        ' GetCartValueForAPI returns an empty string when no row is ticked; otherwise it returns
        ' the total cost as text, which PrintBuyReceipt receives as a number.
        If totalTickets = "" Then
            MsgBox("Please place your Bet.", MsgBoxStyle.Exclamation)
            BtnPrint.Enabled = True
            Return
        End If
        ' Reset so that the balance label switches to the balance only after a sale succeeds.
        Prp_UpdateBalanceInfo = False


        ' IDs is the comma-separated list of ticked ticket IDs, with no trailing comma.
        If API.Sale(IDs) Then
            Prp_UpdateBalanceInfo = True
            UpdateBalanceInformation()
            ' The receipt's date field is the date held in the Tag of the last ticked row.
            TicketID = ticketDate
            Dim totalCards As Integer = DgvSeries5SaleData.Count
            Dim total10_1Cards As Integer = DgvSeries10_1_SaleData.Count
            Dim total10_2Cards As Integer = DgvSeries10_2_SaleData.Count

            ' The receipt is printed before the grids change.
            PrintBuyReceipt(Numbers, totalTickets, Format(Now(), "hh:mm:ss"), TicketID, CbDrawTime.Text)

            Dim CBTextToDraw As String = Nothing
            ' Maps the combo label to the draw key used in TicketData.
            If CbDrawTime.Text = "01:00 PM" Then
                CBTextToDraw = "1"
            End If
            If CbDrawTime.Text = "06:00 PM" Then
                CBTextToDraw = "6"
            End If
            If CbDrawTime.Text = "08:00 PM" Then
                CBTextToDraw = "8"
            End If

            ' Remove the tickets from DGV
            Dim tickets() As String = IDs.Split(",")

            ' Initialize dynamic arrays
            Dim dgvSeries5Rows() As DataGridViewRow = {}
            Dim dgvSeries10_1Rows() As DataGridViewRow = {}
            Dim dgvSeries10_2Rows() As DataGridViewRow = {}

            ' Each sold ID is traced back to its row through the three dictionaries, which map
            ' ticket ID to row index. It is also marked "PBDS" in the cached JSON, so a later draw
            ' change rebuilds the grids without it.
            If UBound(tickets) >= 0 Then
                For ticket_no = 0 To UBound(tickets)

                    ' Handle DgvSeries5SaleData
                    If DgvSeries5SaleData.ContainsKey(CInt(tickets(ticket_no))) Then
                        ReDim Preserve dgvSeries5Rows(UBound(dgvSeries5Rows) + 1)
                        dgvSeries5Rows(UBound(dgvSeries5Rows)) = DgvSeries5.Rows(DgvSeries5SaleData.Item(CInt(tickets(ticket_no))))
                        TicketData(CBTextToDraw)("5")(tickets(ticket_no))("purchasestatus").Replace("PBDS")
                    End If

                    ' Handle DgvSeries10_1_SaleData
                    If DgvSeries10_1_SaleData.ContainsKey(CInt(tickets(ticket_no))) Then
                        ReDim Preserve dgvSeries10_1Rows(UBound(dgvSeries10_1Rows) + 1)
                        dgvSeries10_1Rows(UBound(dgvSeries10_1Rows)) = DgvSeries10_1.Rows(DgvSeries10_1_SaleData.Item(CInt(tickets(ticket_no))))
                        TicketData(CBTextToDraw)("10")(tickets(ticket_no))("purchasestatus").Replace("PBDS")
                    End If

                    ' Handle DgvSeries10_2_SaleData
                    If DgvSeries10_2_SaleData.ContainsKey(CInt(tickets(ticket_no))) Then
                        ReDim Preserve dgvSeries10_2Rows(UBound(dgvSeries10_2Rows) + 1)
                        dgvSeries10_2Rows(UBound(dgvSeries10_2Rows)) = DgvSeries10_2.Rows(DgvSeries10_2_SaleData.Item(CInt(tickets(ticket_no))))
                        TicketData(CBTextToDraw)("10")(tickets(ticket_no))("purchasestatus").Replace("PBDS")
                    End If
                Next
            End If

            ' Remove the rows from the dynamic array after the loop
            If UBound(dgvSeries5Rows) >= 0 Then
                For ticket_no = 0 To UBound(dgvSeries5Rows)
                    DgvSeries5.Rows.Remove(dgvSeries5Rows(ticket_no))
                Next
            End If

            If UBound(dgvSeries10_1Rows) >= 0 Then
                For ticket_no = 0 To UBound(dgvSeries10_1Rows)
                    DgvSeries10_1.Rows.Remove(dgvSeries10_1Rows(ticket_no))
                Next
            End If

            If UBound(dgvSeries10_2Rows) >= 0 Then
                For ticket_no = 0 To UBound(dgvSeries10_2Rows)
                    DgvSeries10_2.Rows.Remove(dgvSeries10_2Rows(ticket_no))
                Next
            End If


            ' The counters are reset because the ticked rows are gone; setting LbTicket also
            ' recomputes the TSN total.
            DgvSeries5.ClearSelection()
            DgvSeries10_1.ClearSelection()
            DgvSeries10_2.ClearSelection()
            TotalTickets_5 = 0
            TotalTickets_10 = 0
            LbTicket.Text = 0
        Else
            ' On failure the rows and ticks stay as they were, so the seller can try again.
            MsgBox("Buy has been failed, " & API.GetLastError, MsgBoxStyle.Exclamation)
        End If
        BtnPrint.Enabled = True
    End Sub

    ''' <summary>
    ''' Always reports success; callers treat False as a reason to keep the form open.
    ''' </summary>
    Private Function Logout() As Boolean
        Return True
    End Function

    Private Sub UpdateLoginInfo()
        LbAgentId.Text = UserName
        LbAgentName.Text = RetailerName_DJL
        UpdateBalanceInformation()
    End Sub

    ''' <summary>
    ''' Enables or disables the bet boxes by name: Tb00–Tb99, TbE0–TbE9 and range boxes such as
    ''' Tb2029 when i is 2. Only direct children of the form are searched, and names that are not
    ''' found are skipped.
    ''' </summary>
    Private Sub EnableDisableTextBoxes(Enable As Boolean)
        Dim TextBox As TextBox
        TextBoxesEnabled = Enable
        For i = 0 To 99
            Dim ctrls = Me.Controls.Find("Tb" & Format(i, "00"), False)
            If ctrls.Length > 0 Then
                TextBox = DirectCast(ctrls(0), TextBox)
                TextBox.Enabled = Enable
            End If
        Next

        For i = 0 To 9
            Dim ctrls = Me.Controls.Find("TbE" & i.ToString, False)
            If ctrls.Length > 0 Then
                TextBox = DirectCast(ctrls(0), TextBox)
                TextBox.Enabled = Enable
            End If
            ctrls = Me.Controls.Find("Tb" & Format(i * 10, "00") & Format(i * 10 + 9, "00"), False)
            If ctrls.Length > 0 Then
                TextBox = DirectCast(ctrls(0), TextBox)
                TextBox.Enabled = Enable
            End If
        Next

    End Sub

    ''' <summary>
    ''' Encodes the text in byte mode at four pixels per module with error-correction level M. On an
    ''' error it shows a message and returns Nothing, and the caller then prints without a QR image.
    ''' </summary>
    Private Function GenerateQRCodeImage(url As String) As Image
        Try
            Dim encoder As New ThoughtWorks.QRCode.Codec.QRCodeEncoder
            encoder.QRCodeEncodeMode = ThoughtWorks.QRCode.Codec.QRCodeEncoder.ENCODE_MODE.BYTE
            encoder.QRCodeScale = 4
            encoder.QRCodeVersion = 0
            encoder.QRCodeErrorCorrect = ThoughtWorks.QRCode.Codec.QRCodeEncoder.ERROR_CORRECTION.M
            ' Generate QR code image
            Return encoder.Encode(url)
        Catch ex As Exception
            MsgBox("Error generating QR code: " & ex.Message, MsgBoxStyle.Critical)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Builds the QR text and the receipt lines, hands them to FrmPrint and triggers its print
    ''' click directly. CalledFrom is set only while the print runs, and the QR image is disposed
    ''' once printing returns.
    ''' </summary>
    Public Function PrintBuyReceipt(Numbers As String, TotalAmt As Double, drawTimeStamp As String, DrawDate As String, DrawTimeSlot As String, Optional URL As String = Nothing) As Boolean
        ' Commas in Numbers become line breaks, so each sold ticket sits on its own line of the QR
        ' text.
        Dim QRCodeText As String = $"ID: {TerminalSessID}" & vbCrLf &
                           $"Date: {DrawDate} Draw: {DrawTimeSlot}" & vbCrLf &
                           $"Ticket: {Numbers.Replace(",", vbCrLf)}" & vbCrLf &
                           $"Total: {TotalAmt}"

        If URL Is Nothing Then
            URL = Fallback_URL_DJL
        End If
        Dim qrImage As Image = GenerateQRCodeImage(QRCodeText)

        If Not qrImage Is Nothing Then
            FrmPrint.SetQRCodeImage(qrImage)
        End If
        ' DrawTimeSlot is a combo label such as "06:00 PM"; parsing it and formatting it again
        ' gives the same "hh:mm tt" text.
        Dim drawDateTime As DateTime = DateTime.Parse(DrawTimeSlot)
        Dim TimeSlot As String = drawDateTime.ToString("hh:mm tt")
        Dim currentDateTime As DateTime = DateTime.Now
        Dim formattedDateTime As String = currentDateTime.ToString("dd-MM-yyyy hh:mm tt")
        ' Names the session on the receipt: 1 PM gives "Morning", 6 PM "Day" and 8 PM "Night"; any
        ' other label leaves the line empty.
        Dim Line4 As String = ""
        If DrawTimeSlot = "01:00 PM" Then
            Line4 = "Morning"
        End If
        If DrawTimeSlot = "06:00 PM" Then
            Line4 = "Day"
        End If
        If DrawTimeSlot = "08:00 PM" Then
            Line4 = "Night"
        End If
        Dim PrintLines As List(Of String) = New List(Of String)() From {
            "Jackpot : " & UserName,
            "DEAR SUPER",
            Line4,
            TimeSlot,
            DrawDate,
            "₹ " & 10000,
            Numbers,
            "Barcode " & SaleBarcode,
            "Total : " & TotalAmt,
            "Printed : " & formattedDateTime
            }

        FrmPrint.CalledFrom = "DJL"
        FrmPrint.Intializaton(PrintLines.ToArray, 10, FontStyle.Bold)
        FrmPrint.BtnPrint_Click(Nothing, Nothing)
        If Not qrImage Is Nothing Then
            qrImage.Dispose()
        End If
        FrmPrint.CalledFrom = Nothing
        Return True
    End Function

    Private Sub WriteCurrentTime(CurrentTime As String)
        LbTime.Text = CurrentTime
    End Sub

    ''' <summary>
    ''' Runs on its own thread and so must not touch controls directly; each update is posted to the
    ''' UI thread through BeginInvoke. The stop flag is checked once a second, so the thread ends
    ''' within about a second of Prp_StopCurrentTime becoming True.
    ''' </summary>
    Private Sub ProcessCurrentTime()
        Try
            Do Until Prp_StopCurrentTime
                BeginInvoke(New WriteCurrentTimeDelegate(AddressOf WriteCurrentTime), {Format(Now, "hh:mm:ss tt")})
                Thread.Sleep(1000)
                Prp_CurrentTime = Now
            Loop
        Catch ex As Exception
            MsgBox("Failed to process current time. " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Starts the clock thread; nothing joins it, so only the stop flag ends it.
    ''' </summary>
    Private Sub StartProcessCurrentTime()
        Dim Stop_Current_Time As Object = False
        Dim CurrentTimeThread As New Thread(AddressOf ProcessCurrentTime)
        CurrentTimeThread.Start()
    End Sub

    ''' <summary>
    ''' Walks the grids in order (series 5, then 10_1, then 10_2) and collects every row ticked with
    ''' "√". For each row it appends the ticket ID to IDs and "number X5" or "number X10" to the
    ''' cart text, and maps the ID to its row index. Series-5 rows add 30 and series-10 rows add 60,
    ''' so two series-5 rows and one series-10 row return "120".
    ''' </summary>
    Private Function GetCartValueForAPI(ByRef Numbers As String, ByRef IDs As String, ByRef DgvSeries5SaleData As Dictionary(Of Integer, Integer),
                                        ByRef DgvSeries10_1_SaleData As Dictionary(Of Integer, Integer), ByRef DgvSeries10_2_SaleData As Dictionary(Of Integer, Integer),
                                        ByRef ticketDate As String) As String
        ' Define variables
        Dim TempValue As String = ""
        Dim TempValue10 As String = ""
        Dim TotalCost As Double = 0

        ' Process DgvSeries5
        For i As Integer = 0 To DgvSeries5.RowCount - 1
            If DgvSeries5.Item(2, i).Value = "√" Then
                Dim dgv_values As String() = DgvSeries5.Item(0, i).Tag.Split("|")
                ' Overwritten for each ticked row, so the date of the last ticked row wins.
                ticketDate = dgv_values(1)
                IDs &= dgv_values(0) & ","
                TempValue += DgvSeries5.Item(0, i).Value + " " + DgvSeries5.Item(1, i).Value + " X5,"
                DgvSeries5SaleData.Add(CInt(dgv_values(0)), i)
                TotalCost += 30
            End If
        Next

        ' Process DgvSeries10_1
        For i As Integer = 0 To DgvSeries10_1.RowCount - 1
            If DgvSeries10_1.Item(2, i).Value = "√" Then
                Dim dgv_values As String() = DgvSeries10_1.Item(0, i).Tag.Split("|")
                ticketDate = dgv_values(1)
                IDs &= dgv_values(0) & ","
                TempValue10 += DgvSeries10_1.Item(0, i).Value + " " + DgvSeries10_1.Item(1, i).Value + " X10,"
                DgvSeries10_1_SaleData.Add(CInt(dgv_values(0)), i)
                TotalCost += 60
            End If
        Next

        ' Process DgvSeries10_2
        For i As Integer = 0 To DgvSeries10_2.RowCount - 1
            If DgvSeries10_2.Item(2, i).Value = "√" Then
                Dim dgv_values As String() = DgvSeries10_2.Item(0, i).Tag.Split("|")
                ticketDate = dgv_values(1)
                IDs &= dgv_values(0) & ","
                TempValue10 += DgvSeries10_2.Item(0, i).Value + " " + DgvSeries10_2.Item(1, i).Value + " X10,"
                DgvSeries10_2_SaleData.Add(CInt(dgv_values(0)), i)
                TotalCost += 60
            End If
        Next

        ' Combine values
        Numbers = TempValue & TempValue10

        If Numbers = "" Then
            Return ""
        Else
            Numbers = Numbers.Remove(Numbers.Length - 1, 1)
            IDs = IDs.Remove(IDs.Length - 1, 1)
            Return TotalCost.ToString
        End If
    End Function

    ''' <summary>
    ''' Changing LbTicket's text raises LbTicket_TextChanged, which recomputes the TSN total.
    ''' </summary>
    Private Sub CalTotalTickets()
        LbTicket.Text = (TotalTickets_5 + TotalTickets_10).ToString
    End Sub

    ''' <summary>
    ''' Clears only the ticks and counters; rows, filters and search text stay as they are.
    ''' </summary>
    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        ' Reset Series 5 selections
        For i As Integer = 0 To DgvSeries5.RowCount - 1
            If DgvSeries5.Item(2, i).Value = "√" Then
                DgvSeries5.Item(2, i).Value = ""
            End If
        Next

        ' Reset Series 10_1 selections
        For i As Integer = 0 To DgvSeries10_1.RowCount - 1
            If DgvSeries10_1.Item(2, i).Value = "√" Then
                DgvSeries10_1.Item(2, i).Value = ""
            End If
        Next

        ' Reset Series 10_2 selections
        For i As Integer = 0 To DgvSeries10_2.RowCount - 1
            If DgvSeries10_2.Item(2, i).Value = "√" Then
                DgvSeries10_2.Item(2, i).Value = ""
            End If
        Next

        ' Clear grid selections for all panels
        DgvSeries5.ClearSelection()
        DgvSeries10_1.ClearSelection()
        DgvSeries10_2.ClearSelection()

        ' Reset total tickets count
        TotalTickets_5 = 0
        TotalTickets_10 = 0
        LbTicket.Text = 0
    End Sub

    Private Sub LbTicket_TextChanged(sender As Object, e As EventArgs) Handles LbTicket.TextChanged
        ' Example: with Lb200 reading 2 and LbTicket reading 15, the result is 2 × 15 × 1 = 30.
        ' Val turns non-numeric text into 0.
        TbTsnResult.Text = (Val(Lb200.Text) * Val(LbTicket.Text) * Prp_AdvanceDraw).ToString  'Ticket Cost * Total Tickets * Advance Draw = Tsn Result
    End Sub

    ''' <summary>
    ''' Each click swaps the label between the phone number and the balance, and the flag keeps
    ''' UpdateBalanceInformation in step with what is shown.
    ''' </summary>
    Private Sub LbPhone_Click(sender As Object, e As EventArgs) Handles LbPhone.Click
        Dim lb = DirectCast(sender, Label)
        If lb.Text = ContactPhone_DJL Then
            lb.Text = Format(Balance, "0.00")
            Prp_UpdateBalanceInfo = True
        Else
            lb.Text = ContactPhone_DJL
            Prp_UpdateBalanceInfo = False
        End If
    End Sub
    Public Sub UpdateBalanceInformation()
        If Prp_UpdateBalanceInfo Then
            LbPhone.Text = Format(Balance, "0.00")
        End If
    End Sub
    ''' <summary>
    ''' Fills the combo with the three draw labels and selects the first one still ahead: at 15:30
    ''' it picks "06:00 PM". After 20:00 none is ahead, so it falls back to "01:00 PM".
    ''' </summary>
    Private Sub CollectAdvanceDrawTime()
        Dim today = Date.Today
        Dim defaultDrawTimes As Date() = {
            today.AddHours(13),  ' 01:00 PM
            today.AddHours(18),  ' 06:00 PM
            today.AddHours(20)   ' 08:00 PM
        }

        CbDrawTime.Items.Clear()

        ' Add all time values formatted as strings first
        For Each t In defaultDrawTimes
            CbDrawTime.Items.Add(t.ToString("hh:mm tt"))
        Next

        ' Select the next available time
        Dim selectedTime As Date? = Nothing
        For Each t In defaultDrawTimes
            If Now < t Then
                selectedTime = t
                Exit For
            End If
        Next

        ' Set the selected time or use the first one as fallback
        If selectedTime.HasValue Then
            CbDrawTime.Text = selectedTime.Value.ToString("hh:mm tt")
        Else
            CbDrawTime.Text = defaultDrawTimes(0).ToString("hh:mm tt")
        End If

        CbDrawTime.Enabled = True
        ' Set only after the text has been chosen, so the change handler ignores the selection
        ' made above.
        Prp_CollectedAdvanceDrawTime = True
        LbCurrentDraw.Text = "Current Draw " & CbDrawTime.Text
    End Sub

    ' Mono raises no TextChanged when a DropDownList's selection changes, only SelectedIndexChanged.
    Private Sub CbDrawTime_TextChanged(sender As Object, e As EventArgs) Handles CbDrawTime.TextChanged, CbDrawTime.SelectedIndexChanged
        ' Ignored until CollectAdvanceDrawTime has finished, so TicketData is never read while the
        ' combo is first filled.
        If Not Prp_CollectedAdvanceDrawTime Then Return
        DgvSeries5.Rows.Clear()
        DgvSeries10_1.Rows.Clear()
        DgvSeries10_2.Rows.Clear()
        ' The ticks went with the old rows.
        TotalTickets_5 = 0
        TotalTickets_10 = 0
        LbTicket.Text = 0
        If CbDrawTime.Text = "01:00 PM" Then
            LoadTicketsDataFromTime("1", "5")
            LoadTicketsDataFromTime("1", "10")
        End If
        If CbDrawTime.Text = "06:00 PM" Then
            LoadTicketsDataFromTime("6", "5")
            LoadTicketsDataFromTime("6", "10")
        End If
        If CbDrawTime.Text = "08:00 PM" Then
            LoadTicketsDataFromTime("8", "5")
            LoadTicketsDataFromTime("8", "10")
        End If

        LbCurrentDraw.Text = "Current Draw " & CbDrawTime.Text

    End Sub
    ''' <summary>
    ''' Unless the no-animation box is checked, shows the animation form with the entry at
    ''' ResultsCount_DJL from the list that ResultList has just filled.
    ''' </summary>
    Private Sub ShowResultAnimation()
        Dim StartTime As Date = Now
        If CkbNoAnimation.Checked = True Then
            Return
        End If
        FrmResultAnim_DJL.DrawNumber = Prp_ResultLists(ResultsCount_DJL).datanumber
        FrmResultAnim_DJL.DrawTime = Prp_ResultLists(ResultsCount_DJL).timeslot
        FrmResultAnim_DJL.DrawBonus = Prp_ResultLists(ResultsCount_DJL).datax
        FrmResultAnim_DJL.Show()
        FrmResultAnim_DJL.Refresh()
    End Sub


    Private Sub BtnAnyDesk_Click(sender As Object, e As EventArgs) Handles BtnAnyDesk.Click
        Try
            ' Dropping TopMost lets the launched program appear above this form; it is not
            ' restored afterwards.
            Me.TopMost = False

            ' Check if AnyDesk.exe exists at the specified path
            If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\AnyDesk\AnyDesk.exe") Then
                Shell("C:\Program Files (x86)\AnyDesk\AnyDesk.exe")
            ElseIf My.Computer.FileSystem.FileExists("C:\Program Files\AnyDesk\AnyDesk.exe") Then
                Shell("C:\Program Files\AnyDesk\AnyDesk.exe")
            Else
                MsgBox("AnyDesk has not installed or file not found!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Writes MRP_DJL into TbLP.Text random, distinct boxes among Tb00–Tb99. Digits also records a
    ''' number drawn after the last fill, so 99 fills end with all 100 values taken; 100 fills would
    ''' need a 101st distinct value, and the While loop would never end. A value of 0 or less fills
    ''' nothing.
    ''' </summary>
    Private Sub BtnLP_Click(sender As Object, e As EventArgs) Handles BtnLP.Click
        Dim ctrls As Control()
        Dim Random As New Random
        Dim TbBack As TextBox
        Dim filledNumbers As Integer = Val(TbLP.Text)
        Dim Digits As New List(Of Integer)
        Dim Bursted_Number As Integer = Random.Next(0, 100)
        If filledNumbers > 99 Then
            MsgBox("Please enter number between 1 to 99", MsgBoxStyle.Exclamation)
            Return
        End If
        Digits.Add(Bursted_Number)
        For i = 0 To filledNumbers - 1
            ctrls = Me.Controls.Find("Tb" & Format(Bursted_Number, "00"), False)
            If ctrls.Length > 0 Then
                TbBack = DirectCast(ctrls(0), TextBox)
                TbBack.Text = MRP_DJL
            End If
            Bursted_Number = Random.Next(0, 100)
            While Not (Digits.IndexOf(Bursted_Number) = -1)
                Bursted_Number = Random.Next(0, 100)
            End While
            Digits.Add(Bursted_Number)

        Next i

        ' Refreshes LbTicket; this method does not change the counters.
        CalTotalTickets()
    End Sub

    ''' <summary>
    ''' Single-key shortcuts; PerformClick does nothing on a disabled button, so F12 cannot print
    ''' while BtnPrint is off.
    ''' </summary>
    Private Sub FrmGame_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                BtnBetDetails.PerformClick()
            Case Keys.C
                BtnClear.PerformClick()
            Case Keys.L
                BtnLP.PerformClick()
            Case Keys.R
                BtnReport.PerformClick()
            Case Keys.X
                BtnExit.PerformClick()
            Case Keys.F12
                BtnPrint.PerformClick()
        End Select
    End Sub

    Private Sub BtnDebug_Click(sender As Object, e As EventArgs) Handles BtnDebug.Click
        LoadTicketsDataFromTime("6", "5")
    End Sub

    Private Sub BtnStart_DJL_Click(sender As Object, e As EventArgs)
        Me.Enabled = True
        Me.Show()
        Me.Focus()
        If GAME_120_CARDS_LOADED Then FrmGame_120Cards.Hide()
    End Sub
    ''' <summary>
    ''' Switching games disables and hides this form and shows the other one; BtnExit re-enables
    ''' such forms before closing them.
    ''' </summary>
    Private Sub BtnStart_120Cards_Click(sender As Object, e As EventArgs) Handles BtnStart_120Cards.Click
        Me.Enabled = False
        FrmGame_120Cards.Show()
        FrmGame_120Cards.Focus()
        FrmGame_120Cards.Enabled = True
        Me.Hide()
    End Sub
    Private Sub BtnStart_120Digit_Click(sender As Object, e As EventArgs) Handles BtnStart_120Digits.Click
        Me.Enabled = False
        FrmGame_120Digits.Show()
        FrmGame_120Digits.Focus()
        FrmGame_120Digits.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnStart_Pick3_Click(sender As Object, e As EventArgs) Handles BtnStart_Pick3.Click
        Me.Enabled = False
        FrmGame_Pick3.Show()
        FrmGame_Pick3.Focus()
        FrmGame_Pick3.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnStart_Dice_Click(sender As Object, e As EventArgs) Handles BtnStart_Dice.Click
        Me.Enabled = False
        FrmGame_Dice.Show()
        FrmGame_Dice.Focus()
        FrmGame_Dice.Enabled = True
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Toggles the tick and moves the matching counter by 5 or 10, chosen by the grid's Tag. And
    ''' and AndAlso share one precedence level and group left to right, so the Tag is read only
    ''' after the column and row checks pass. Ticking two series-5 rows and one series-10 row shows
    ''' 20.
    ''' </summary>
    Private Sub DgvSeries_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgvSeries5.CellClick, DgvSeries10_1.CellClick, DgvSeries10_2.CellClick
        ' Only the Buy column toggles; RowIndex -1 is the header row. A row without a ticket (its Tag
        ' is empty) is not ticked.
        If e.ColumnIndex = 2 And e.RowIndex <> -1 AndAlso sender.Item(0, e.RowIndex).Tag IsNot Nothing Then
            If sender.Item(e.ColumnIndex, e.RowIndex).value = "√" Then
                sender.Item(e.ColumnIndex, e.RowIndex).value = ""
                sender.ClearSelection()
                ' The nonzero check stops the counter from going below zero.
                If sender.tag = 5 And TotalTickets_5 <> 0 Then
                    TotalTickets_5 -= 5
                End If
                If sender.tag = 10 And TotalTickets_10 <> 0 Then
                    TotalTickets_10 -= 10
                End If
            Else
                sender.Item(e.ColumnIndex, e.RowIndex).value = "√"
                If sender.tag = 5 Then
                    TotalTickets_5 += 5
                End If
                If sender.tag = 10 Then
                    TotalTickets_10 += 10
                End If
            End If
        End If
        CalTotalTickets()
    End Sub

    Private Sub BtnStart_2Digit_Click_1(sender As Object, e As EventArgs) Handles BtnStart_2Digit.Click
        Me.Enabled = False
        If GAME_2DIGIT_LOADED Then FrmGame_2Digit.Hide()
        If GAME_120_CARDS_LOADED Then FrmGame_120Cards.Hide()
        If GAME_PICK3_LOADED Then FrmGame_Pick3.Hide()
        FrmGame_2Digit.Show()
        FrmGame_2Digit.Focus()
        FrmGame_2Digit.Enabled = True
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The countdown restarts on every click. Changing the combo text rebuilds the grids through
    ''' its handler and drops any ticks, so the label check skips that rebuild when this draw is
    ''' already current.
    ''' </summary>
    Private Sub Btn1PM_Click(sender As Object, e As EventArgs) Handles Btn1PM.Click
        StartCountdown(13, 0)
        If LbCurrentDraw.Text = "Current Draw 01:00 PM" Then Exit Sub
        CbDrawTime.Text = "01:00 PM"
    End Sub

    Private Sub Btn6PM_Click(sender As Object, e As EventArgs) Handles Btn6PM.Click
        StartCountdown(18, 0)
        If LbCurrentDraw.Text = "Current Draw 06:00 PM" Then Exit Sub
        CbDrawTime.Text = "06:00 PM"
    End Sub

    Private Sub Btn8PM_Click(sender As Object, e As EventArgs) Handles Btn8PM.Click
        ' Passing True makes a click after 20:00 count down to 1 PM on the next day.
        StartCountdown(20, 0, True)
        If LbCurrentDraw.Text = "Current Draw 8:00 PM" Then Exit Sub
        CbDrawTime.Text = "08:00 PM"
    End Sub

    ''' <summary>
    ''' Accepts only Backspace (code 8) and the digits 0–9 (codes 48–57).
    ''' </summary>
    Private Sub TbTSN_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TbTSN.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' On Enter, a barcode of at least eight characters is sent to API.Claim. On success the
    ''' returned prize ID is shown and a claim receipt is printed; on failure the API's last error
    ''' is shown and nothing is printed.
    ''' </summary>
    Private Sub TbTSN_KeyDown(sender As Object, e As KeyEventArgs) Handles TbTSN.KeyDown
        Dim TextBox As TextBox
        TextBox = CType(sender, TextBox)
        If e.KeyCode = Keys.Enter Then
            If TextBox.Text = "" Then
                Exit Sub
            End If
            If TextBox.Text.Length < 8 Then
                MsgBox("Barcode information must be eight digits", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Dim API As New ClsAPI_DJL
            Dim PrizeID As String = Nothing
            If Not API.Claim(TextBox.Text, "6", PrizeID) Then
                MsgBox(API.GetLastError, MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            MsgBox("Win " & PrizeID, MsgBoxStyle.Information)
            PrintClaimReceipt(TextBox.Text, PrizeID)
        End If
    End Sub

    ''' <summary>
    ''' Targets today at the given time and moves to the next day when that time has passed. At
    ''' 14:00, StartCountdown(13, 0) targets 13:00 tomorrow; at 21:00, StartCountdown(20, 0, True)
    ''' also targets 13:00 tomorrow instead of 20:00.
    ''' </summary>
    Private Sub StartCountdown(targetHour As Integer, targetMinute As Integer, Optional rolloverToNextDay1PM As Boolean = False)
        Dim nowTime = Date.Now
        TargetDrawTime = New Date(nowTime.Year, nowTime.Month, nowTime.Day, targetHour, targetMinute, 0)

        If TargetDrawTime <= nowTime Then
            If rolloverToNextDay1PM Then
                ' After 8 PM, set to next day 1:00 PM
                TargetDrawTime = New Date(nowTime.Year, nowTime.Month, nowTime.Day, 13, 0, 0).AddDays(1)
            Else
                ' Regular move to next day
                TargetDrawTime = TargetDrawTime.AddDays(1)
            End If
        End If

        TimerTimeLeft.Start()
    End Sub

    ''' <summary>
    ''' Runs every second. Once the target passes it shows zeros, stops itself and, while the form
    ''' is visible, fetches results and plays the animation; it stays stopped until StartCountdown
    ''' runs again.
    ''' </summary>
    Private Sub TimerTimeLeft_Tick(sender As Object, e As EventArgs) Handles TimerTimeLeft.Tick
        Dim remaining = TargetDrawTime - Date.Now

        If remaining.TotalSeconds <= 0 Then
            LbTimeLeft.Text = "00:00:00"
            TimerTimeLeft.Stop()
            ' The draw has passed: its result is played, as the other games do.
            Dim API As New ClsAPI_DJL
            If Me.Visible AndAlso API.ResultList(Prp_ResultLists) Then ShowResultAnimation()
        Else
            ' Each part is padded to two digits: 2 h 5 min 9 s shows 02:05:09.
            LbTimeLeft.Text = $"{remaining.Hours:D2}:{remaining.Minutes:D2}:{remaining.Seconds:D2}"
        End If

        ' Printing is off from 19:45 onward and on before then; this check runs only while the
        ' timer is ticking and replaces the button's state on every tick.
        If DateTime.Now.TimeOfDay > New TimeSpan(19, 45, 0) Then
            Me.BtnPrint.Enabled = False
        Else
            Me.BtnPrint.Enabled = True
        End If

    End Sub
End Class
