''' <summary>
''' Asks an API for five per-game summaries over a chosen date range and lays them out as a
''' fixed-width text receipt in TbReport. BtnOK_Click fills the box, and BtnPrint_Click prints
''' whatever text the box holds, so printing only has content after a successful OK. Both Load and
''' OK clear the box first, so a report from an earlier run cannot be printed after a failed one.
''' Each figure line pairs a padded label with a value right-aligned to eight characters.
''' </summary>
Public Class FrmReport

    Private Sub FrmReport_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = Title_2Digit
        ' The window stays above other windows only when DEBUG_MODE is 0; any other value leaves
        ' normal stacking.
        If DEBUG_MODE = 0 Then
            Me.TopMost = True
        End If
        TbReport.Text = ""
    End Sub
    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills both combo boxes with the same 366 strings in yyyy-MM-dd form, one per day, from a
    ''' year before now through today, oldest first. Items are appended, so a second call would add
    ''' the whole list again.
    ''' </summary>
    Private Sub CollectDates()
        Dim dt As DateTime = Now.AddDays(-365)
        For i As Integer = 0 To 365
            CbFromDate.Items.Add(Format(dt, "yyyy-MM-dd"))
            CbToDate.Items.Add(Format(dt, "yyyy-MM-dd"))
            dt = dt.AddDays(1)
        Next
    End Sub

    Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles BtnOK.Click
        Dim api As New ClsAPI
        Dim fromdate As DateTime
        Dim sFromDate As String
        Dim todate As DateTime
        Dim sToDate As String
        ' Each request fills a one-element array, and only element 0 is read afterward. The game
        ' codes "1" to "5" pair with these arrays in the order of the calls below.
        Dim s2Digit(0) As Ralnotro.ClsAPI.StructReport
        Dim s120Cards(0) As Ralnotro.ClsAPI.StructReport
        Dim s120Digits(0) As Ralnotro.ClsAPI.StructReport
        Dim sPick3(0) As Ralnotro.ClsAPI.StructReport
        Dim sDice(0) As Ralnotro.ClsAPI.StructReport
        Dim Bar As String = "--------------------------------"
        Dim intWidth As Integer
        ' RSet right-aligns every value column to eight characters. For example, 1234.5 formats to
        ' "1234.50" and is padded to " 1234.50", while a longer text such as "123456.00" keeps
        ' only its leftmost eight characters.
        intWidth = 8
        TbReport.Text = ""
        Dim dt As DateTime
        If IsDate(DtpFromDate.Value) Then
            dt = DtpFromDate.Value
            ' Only the calendar date survives, because ToShortDateString drops the appended time
            ' again. fromdate ends up at midnight of the chosen day, and sFromDate holds just the
            ' yyyy-MM-dd text sent to the API.
            dt = CDate(dt.ToShortDateString & " 12:00:00 AM")
            fromdate = CDate(dt.ToShortDateString)
            sFromDate = Format(fromdate, "yyyy-MM-dd")
        Else
            MsgBox("Invalid From Date!", vbExclamation)
            Exit Sub
        End If
        If IsDate(DtpToDate.Value) Then
            dt = DtpToDate.Value
            ' The end-of-day time is dropped here as well, so the upper bound sent is only the
            ' date text, and the API decides whether that day is included.
            dt = CDate(dt.ToShortDateString & " 11:59:59 PM")
            todate = CDate(dt.ToShortDateString)
            sToDate = Format(todate, "yyyy-MM-dd")
        Else
            MsgBox("Invalid To Date!", vbExclamation)
            Exit Sub
        End If

        ' All five requests run before any status is checked, so a failure in one does not stop
        ' the rest. The message shown below comes from api.GetLastError after the fifth call.
        Dim status1 As Boolean = api.Report("1", sFromDate, sToDate, s2Digit)
        Dim status2 As Boolean = api.Report("2", sFromDate, sToDate, s120Cards)
        Dim status3 As Boolean = api.Report("3", sFromDate, sToDate, s120Digits)
        Dim status4 As Boolean = api.Report("4", sFromDate, sToDate, sPick3)
        Dim status5 As Boolean = api.Report("5", sFromDate, sToDate, sDice)

        ' The summary is built only when all five requests succeed. On any failure the box stays
        ' empty from the clear above, the failure's message is shown, and Print then refuses.
        If status1 And status2 And status3 And status4 And status5 Then
            TbReport.Text = "JACKPOT" & vbCrLf & vbCrLf
            TbReport.AppendText("Agent Id: " & UserName & vbCrLf)
            TbReport.AppendText("Date    : " & Format(Now, "yyyy-MM-dd") & " " & Format(Now, "hh:mm tt") & vbCrLf & vbCrLf)
            TbReport.AppendText("REPORT" & vbCrLf)
            ' The header shows the picker values in short-date form, which follows the machine's
            ' culture, unlike the fixed yyyy-MM-dd strings sent to the API.
            TbReport.AppendText("From " & DtpFromDate.Value.ToShortDateString & " To " & DtpToDate.Value.ToShortDateString & vbCrLf)
            TbReport.AppendText(Bar & vbCrLf)
            TbReport.AppendText("2Digit SL         : " & RSet(Format(s2Digit(0).playpoints, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("120 Cards SL      : " & RSet(Format(s120Cards(0).playpoints, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("120 Digits SL     : " & RSet(Format(s120Digits(0).playpoints, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("Pick3 SL          : " & RSet(Format(sPick3(0).playpoints, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("Dice SL           : " & RSet(Format(sDice(0).playpoints, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText(Bar & vbCrLf)
            TbReport.AppendText("2Digit CLD        : " & RSet(Format(s2Digit(0).cancelpoints, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("120 Cards CLD     : " & RSet(Format(s120Cards(0).cancelpoints, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("120 Digits CLD    : " & RSet(Format(s120Digits(0).cancelpoints, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("Pick3 CLD         : " & RSet(Format(sPick3(0).cancelpoints, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("Dice CLD          : " & RSet(Format(sDice(0).cancelpoints, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText(Bar & vbCrLf)

            ' Net sale per game is played points minus cancelled points; for example, 100 played
            ' and 10 cancelled gives 90.
            Dim net2Dsl As Double = s2Digit(0).playpoints - s2Digit(0).cancelpoints
            Dim net120cardsl As Double = s120Cards(0).playpoints - s120Cards(0).cancelpoints
            Dim net120digitsl As Double = s120Digits(0).playpoints - s120Digits(0).cancelpoints
            Dim netpick3sl As Double = sPick3(0).playpoints - sPick3(0).cancelpoints
            Dim netdicesl As Double = sDice(0).playpoints - sDice(0).cancelpoints

            TbReport.AppendText("2Digit NETSL      : " & RSet(Format(net2Dsl, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("120 Cards NETSL   : " & RSet(Format(net120cardsl, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("120 Digits NETSL  : " & RSet(Format(net120digitsl, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("Pick3 NETSL       : " & RSet(Format(netpick3sl, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("Dice NETSL        : " & RSet(Format(netdicesl, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText(Bar & vbCrLf)

            TbReport.AppendText("2Digit Payout     : " & RSet(Format(s2Digit(0).claimpoints, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("120 Cards Payout  : " & RSet(Format(s120Cards(0).claimpoints, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("120 Digits Payout : " & RSet(Format(s120Digits(0).claimpoints, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("Pick3 Payout      : " & RSet(Format(sPick3(0).claimpoints, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("Dice Payout       : " & RSet(Format(sDice(0).claimpoints, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText(Bar & vbCrLf)

            ' Profit per game subtracts payouts from net sale, so 90 net with 50 paid out gives
            ' 40. The operator balance below is the sum of these five profits.
            Dim net2dprofit As Double = net2Dsl - s2Digit(0).claimpoints
            Dim net120cardprofit As Double = net120cardsl - s120Cards(0).claimpoints
            Dim net120digitprofit As Double = net120digitsl - s120Digits(0).claimpoints
            Dim netpick3profit As Double = netpick3sl - sPick3(0).claimpoints
            Dim netdiceprofit As Double = netdicesl - sDice(0).claimpoints
            TbReport.AppendText("Operator Balance  : " & RSet(Format(net2dprofit + net120cardprofit + net120digitprofit + netpick3profit + netdiceprofit, "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText(Bar & vbCrLf)

            ' Retailer discount is the sum of each game's Commission, and the two incentive lines
            ' after it are printed as fixed zeros.
            TbReport.AppendText("Retailer Discount : " & RSet(Format((s2Digit(0).Commission + s120Cards(0).Commission + s120Digits(0).Commission + sPick3(0).Commission + sDice(0).Commission), "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("Sale Incentive    : " & RSet(Format((0), "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText("Payout Incentive  : " & RSet(Format((0), "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText(Bar & vbCrLf)

            ' Total profit shows the same commission sum as the discount line, since both
            ' incentives are zero.
            TbReport.AppendText("Total Profit      : " & RSet(Format(((s2Digit(0).Commission + s120Cards(0).Commission + s120Digits(0).Commission + sPick3(0).Commission + sDice(0).Commission)), "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText(Bar & vbCrLf)

            ' Net to pay is the operator balance minus the commission sum. With a balance of 40
            ' and a commission of 5, the line reads 35.00, and a negative result prints with a
            ' leading minus inside the eight-character column.
            TbReport.AppendText("Net To Pay        : " & RSet(Format(((net2dprofit + net120cardprofit + net120digitprofit + netpick3profit + netdiceprofit) - ((s2Digit(0).Commission + s120Cards(0).Commission + s120Digits(0).Commission + sPick3(0).Commission + sDice(0).Commission))), "0.00"), intWidth) & vbCrLf)
            TbReport.AppendText(Bar & vbCrLf)
        Else
            MsgBox("Report Failed! " & api.GetLastError, vbExclamation)
        End If
    End Sub

    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        If TbReport.Text = "" Then
            MsgBox("No Report to Print", vbExclamation)
            Exit Sub
        End If
        ' The text is split back into lines on CRLF, the separator every AppendText used, so each
        ' report row becomes one print line. FrmPrint is then set up with the lines, 7 and bold,
        ' and its print handler is called directly with no sender or event arguments.
        Dim lines() = Split(TbReport.Text, vbCrLf)
        FrmPrint.Intializaton(lines, 7, FontStyle.Bold)
        FrmPrint.BtnPrint_Click(Nothing, Nothing)
    End Sub
End Class
