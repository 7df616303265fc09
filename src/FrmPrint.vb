' Shows receipt lines in a list box, lets the user pick a printer and a paper size, and prints the
' lines as plain monospaced text or, when CalledFrom is "DJL", as a laid-out ticket with a fixed
' prize table and an optional QR image. Intializaton fills LsbBill and the printer and paper combo
' boxes and stores the font settings. BtnPrint_Click then calls PrintReceipt, which attaches the
' page handler chosen by CalledFrom and either previews or prints. Both page handlers read LsbBill
' at print time, so the list's contents decide the output.
Imports System.Drawing.Printing
Imports System.Management

Public Class FrmPrint

    Private prp_FontSize As Integer = 8
    ''' <summary>
    ''' Together with prp_TextY, this is the top-left origin of the plain-text block; neither is
    ''' changed in this class, so the text starts at 0,0.
    ''' </summary>
    Private prp_TextX As Integer = 0
    Private prp_TextY As Integer = 0
    Private prp_FontStyle As FontStyle
    ''' <summary>
    ''' Filled in WMI enumeration order, one slot per printer found, whether or not the printer is
    ''' shown in CbPrinters.
    ''' </summary>
    Private prp_PrinterLists() As STRUC_PRINTER_LISTS
    ''' <summary>
    ''' Keeps the collection from the most recent printer query.
    ''' </summary>
    Private prp_moReturn As ManagementObjectCollection

    ''' <summary>
    ''' Nothing selects the plain receipt handler and "DJL" selects the ticket layout; PrintReceipt
    ''' attaches no page handler for any other value.
    ''' </summary>
    Public CalledFrom As String = Nothing  ' Flag to Indicate how this Form was called, Need to handle this for difference type Receipts.
    Public prp_QRCodeImage As Image = Nothing ' Variable to hold Qr Image , Used along with Receipt Print if Parameter is true

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ' Sets the Qr code Image
    Public Sub SetQRCodeImage(qrCode As Image)
        prp_QRCodeImage = qrCode
    End Sub
    Private Sub FrmPrint_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = ModGlobal_2Digit.Title_2Digit
    End Sub

    ''' <summary>
    ''' Replaces the list contents with PrintLines, reloads printers and paper sizes, then records
    ''' the font used by the plain-text handler.
    ''' </summary>
    Public Sub Intializaton(PrintLines() As String, Optional _FontSize As Integer = 8, Optional _FontStyle As FontStyle = FontStyle.Regular)

        Try
            LsbBill.Items.Clear()

            LsbBill.Items.AddRange(PrintLines)

            ' Printers must be loaded first, because selecting index 0 sets CbPrinters.Text, and
            ' the paper sizes are read for that printer; with no printers the text is empty and
            ' the paper list stays cleared.
            PrinterCollection(CbPrinters)
            PinterPaperSizeCollection(CbPrinters.Text, CbPaperSizes)

            ' An exception in the steps above skips these assignments, so the previous font values
            ' stay in effect.
            prp_FontSize = _FontSize

            prp_FontStyle = _FontStyle
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Queries WMI for installed printers and lists their names; when ChkUSB is checked, only
    ''' printers whose port name starts with "USB" are added.
    ''' </summary>
    Private Sub PrinterCollection(prnListBox As ComboBox)

        Dim objMOC As ManagementObjectCollection
        Dim objMOS As ManagementObjectSearcher
        Dim objMO As ManagementObject
        Dim Name As String
        Dim Port As String
        Dim Driver As String
        Dim idxPrint As Integer

        Try
            objMOS = New System.Management.ManagementObjectSearcher("Select * from Win32_Printer")
            objMOC = objMOS.Get

            prnListBox.Items.Clear()

            If objMOC IsNot Nothing Then
                prp_moReturn = objMOC

                ' With zero printers this becomes an empty array, and the loop below does not run.
                ReDim prp_PrinterLists(objMOC.Count - 1)

                idxPrint = 0

                For Each objMO In objMOC
                    Name = CType(objMO.Item("Name"), String)
                    Port = CType(objMO.Item("PortName"), String)
                    Driver = CType(objMO.Item("DriverName"), String)
                    ' idxPrint advances for every printer, so slots for skipped printers stay
                    ' empty. For example, with three printers where only the second is on USB, the
                    ' combo box holds one name while the array entry sits at index 1.
                    If ChkUSB.Checked Then

                        If Port.StartsWith("USB") Then
                            prp_PrinterLists(idxPrint).Name = Name
                            prp_PrinterLists(idxPrint).Port = Port
                            prp_PrinterLists(idxPrint).Driver = Driver
                            prnListBox.Items.Add(Name)
                        End If
                    Else
                        prp_PrinterLists(idxPrint).Name = Name
                        prp_PrinterLists(idxPrint).Port = Port
                        prp_PrinterLists(idxPrint).Driver = Driver
                        prnListBox.Items.Add(Name)

                    End If

                    idxPrint = idxPrint + 1

                Next

                ' Preselecting the first entry sets the combo box text that Intializaton passes on
                ' to the paper-size lookup.
                If prnListBox.Items.Count > 0 Then
                    prnListBox.SelectedIndex = 0

                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Lists every paper size the named printer reports, in the text form given by
    ''' PaperSize.ToString, so SetDefaultPageSize can match entries by that same text.
    ''' </summary>
    Private Sub PinterPaperSizeCollection(PrinterName As String, ColList As ComboBox)

        Try

            ColList.Items.Clear()
            If String.IsNullOrEmpty(PrinterName) Then
                Return
            End If

            Dim pSetting As New PrinterSettings

            With pSetting
                .PrinterName = PrinterName

                With ColList
                    For Each PaperSize As PaperSize In pSetting.PaperSizes
                        .Items.Add(PaperSize.ToString)
                    Next
                    ' The printer's default size is appended last and then selected, so it is the
                    ' preselected entry even if it also appears earlier in the list.
                    .Items.Add(pSetting.DefaultPageSettings.PaperSize.ToString)
                    If .Items.Count > 0 Then
                        .SelectedIndex = .Items.Count - 1
                    End If
                End With
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub

    ''' <summary>
    ''' Returns True when the default paper size already has the given text, or when a listed size
    ''' with that text is found and assigned. It returns False when nothing matches or an error
    ''' occurs. The change is made on a new local PrinterSettings object.
    ''' </summary>
    Private Function SetDefaultPageSize(PrinterName As String, PaperSize As String) As Boolean

        Dim ret As Boolean = False
        Try

            If Not String.IsNullOrEmpty(PrinterName) Or
                Not String.IsNullOrEmpty(PaperSize) Then

                Dim pSetting As New PrinterSettings

                With pSetting
                    .PrinterName = PrinterName

                    If .DefaultPageSettings.PaperSize.ToString = PaperSize Then
                        ret = True
                    Else
                        For Each PSp As PaperSize In .PaperSizes
                            If PSp.ToString = PaperSize Then
                                .DefaultPageSettings.PaperSize = PSp
                                ret = True
                                Exit For
                            End If
                        Next
                    End If
                End With

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        Return ret

    End Function

    ''' <summary>
    ''' Prints through PrintPageHandler only, with no preview and no choice by CalledFrom.
    ''' </summary>
    Private Sub PrintReceipt_OLD(Optional PrinterName As String = Nothing)

        Try

            Dim objPrintSet As New PrinterSettings
            With objPrintSet
                If Not String.IsNullOrEmpty(PrinterName) Then
                    .PrinterName = PrinterName
                End If

                With .DefaultPageSettings
                    With .Margins
                        .Top = 0
                        .Bottom = 0
                        .Left = 0
                        .Right = 0
                    End With
                End With
            End With

            Dim pdocPrint As New PrintDocument

            pdocPrint.PrinterSettings = objPrintSet
            pdocPrint.DocumentName = "Invoice"

            AddHandler pdocPrint.PrintPage, AddressOf PrintPageHandler

            pdocPrint.Print()

            RemoveHandler pdocPrint.PrintPage, AddressOf PrintPageHandler
            pdocPrint.Dispose()


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
    ''' <summary>
    ''' Builds zero-margin settings and an "Invoice" document, attaches the handler matching
    ''' CalledFrom, prints or previews, then detaches the handler and disposes the document. With no
    ''' name passed, as from BtnPrint_Click, PrinterSettings keeps the printer it starts with.
    ''' </summary>
    Private Sub PrintReceipt(Optional PrinterName As String = Nothing)

        Try

            Dim objPrintSet As New PrinterSettings
            With objPrintSet
                If Not String.IsNullOrEmpty(PrinterName) Then
                    .PrinterName = PrinterName
                End If

                With .DefaultPageSettings
                    With .Margins
                        .Top = 0
                        .Bottom = 0
                        .Left = 0
                        .Right = 0
                    End With
                End With
            End With

            Dim pdocPrint As New PrintDocument

            pdocPrint.PrinterSettings = objPrintSet
            pdocPrint.DocumentName = "Invoice"

            If CalledFrom Is Nothing Then ' Normal Receipt , Should be called from Different Function if other type of 
                AddHandler pdocPrint.PrintPage, AddressOf PrintPageHandler
            ElseIf CalledFrom = "DJL" Then
                AddHandler pdocPrint.PrintPage, AddressOf PrintPageHandler_DJL ' Daily Jackpot Receipt
            End If

            ' When both flags equal 1, a modal preview is shown instead of printing.
            If DEBUG_MODE = 1 And DJL_PRINT_DEBUG_MODE = 1 Then
                Dim ppPrint As New PrintPreviewDialog

                ppPrint.Document = pdocPrint
                ppPrint.Width = 600
                ppPrint.Height = 800
                ppPrint.StartPosition = FormStartPosition.CenterScreen
                ppPrint.ShowDialog()
                ppPrint.Dispose()
            Else
                pdocPrint.Print()
            End If

            ' Detaches the same handler that was attached above, chosen by the same test.
            If CalledFrom Is Nothing Then ' Normal Receipt , Should be called from Different Function if other type of 
                RemoveHandler pdocPrint.PrintPage, AddressOf PrintPageHandler
            ElseIf CalledFrom = "DJL" Then
                RemoveHandler pdocPrint.PrintPage, AddressOf PrintPageHandler_DJL ' Daily Jackpot Receipt
            End If

            pdocPrint.Dispose()


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub PrintPageHandler_DJL(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        With e.Graphics

            ' Mono's printing places text in points whatever the PageUnit, so the lines and the QR
            ' image are laid out in points too, at three quarters so that 8 tickets fit an A4 page.
            .PageUnit = GraphicsUnit.Point
            .ScaleTransform(0.75F, 0.75F)

            ' Set Font Definitions 

            Dim FontFam As New FontFamily("Courier New")

            Dim FontHead1 As New Font(FontFam, 11, FontStyle.Bold)
            Dim FontHead2 As New Font(FontFam, 8, FontStyle.Regular)
            Dim FontHead3 As New Font(FontFam, 6, FontStyle.Regular)
            Dim FontHead4 As New Font(FontFam, 7, FontStyle.Regular)
            Dim FontHead5 As New Font(FontFam, 8, FontStyle.Regular)
            Dim FontPrizehead As New Font(FontFam, 16, FontStyle.Bold)
            Dim FontNum As New Font(FontFam, 14, FontStyle.Bold)
            Dim FontRules As New Font(FontFam, 7, FontStyle.Regular)
            Dim FontTable As New Font(FontFam, 7, FontStyle.Bold)
            Dim FontTable2 As New Font(FontFam, 8, FontStyle.Regular)
            Dim FontBottom1 As New Font(FontFam, 8, FontStyle.Regular)


            ' Set Brush Colors and Pen

            Dim pBorder As New Pen(Color.Black, 1)
            Dim pTable As New Pen(Color.Black, 1)
            Dim sBrush As New SolidBrush(Color.Black)

            ' String Formats
            Dim sF As New StringFormat
            ' NoClip: Mono's printing drops text laid out in a rectangle otherwise.
            With sF
                .Alignment = StringAlignment.Center
                .LineAlignment = StringAlignment.Center
                .FormatFlags = StringFormatFlags.NoClip
            End With


            Dim sf2 As New StringFormat
            With sf2
                .Alignment = StringAlignment.Near
                .LineAlignment = StringAlignment.Center
                .FormatFlags = StringFormatFlags.NoClip
            End With

            ' Start Printing from here

            ' Obtain Data in List 

            Dim LineList As New List(Of String)

            For Each obj In LsbBill.Items
                LineList.Add(obj.ToString())
            Next

            If LineList.Count() < 10 Then
                DisposeAll(FontHead1, FontHead2, FontHead3, FontHead4, FontHead5, FontPrizehead, FontNum, FontRules, FontTable, FontTable2, FontBottom1, pBorder, pTable, sBrush, sF, sf2, FontFam)
                Return
            End If

            ' TotYAxis is the running vertical offset down the page.
            Dim TotYAxis As Integer = 0
            ' After the 0.75 scale, 384 units come to 288 points, or four inches.
            Dim PageWidth As Integer = 384

            ' Line no  0 , Hsp
            .DrawString(LineList(0), FontHead1, sBrush, New RectangleF(0, TotYAxis, PageWidth, 25), sf2)
            ' Trace: the title band is at 0, the second line at 40, the header rule at 80, and the
            ' header row spans 80 to 115. "Frist Prize" then sits at 125, the prize title at 145,
            ' and the numbers begin from 205.
            TotYAxis += 40

            ' Line no 1 HSplink
            .DrawString(LineList(1), FontHead1, sBrush, 5, TotYAxis)
            TotYAxis += 40

            ' Line No 2, Hsp Last Line 
            .DrawLine(pBorder, 0, TotYAxis, PageWidth, TotYAxis)

            Dim TableLineHeight As Integer = 35

            ' 384 / 3 = 128 units per cell in the three-column header row.
            Dim hspUnit As Integer = PageWidth / 3

            .DrawLine(pBorder, hspUnit, TotYAxis, hspUnit, TotYAxis + TableLineHeight)
            .DrawLine(pBorder, hspUnit * 2, TotYAxis, hspUnit * 2, TotYAxis + TableLineHeight)

            .DrawString(LineList(2), FontHead4, sBrush, New RectangleF(0, TotYAxis, hspUnit, TableLineHeight), sF)
            .DrawString(LineList(3), FontHead2, sBrush, New RectangleF(hspUnit, TotYAxis, hspUnit, TableLineHeight), sF)
            .DrawString(LineList(4), FontHead3, sBrush, New RectangleF(hspUnit * 2, TotYAxis, hspUnit, TableLineHeight), sF)

            TotYAxis += TableLineHeight

            ' Line No 3 Hsp Last Line End
            .DrawLine(pBorder, 0, TotYAxis, PageWidth, TotYAxis)

            TotYAxis += 10

            .DrawString("Frist Prize", FontHead5, sBrush, 10, TotYAxis)
            TotYAxis += 20

            .DrawString(LineList(5), FontPrizehead, sBrush, 15, TotYAxis)
            TotYAxis += 60


            ' Pass 2 
            Dim FNumList() As String = LineList(6).Split(",")
            For Each strNO As Object In FNumList
                Dim num As String = strNO.Trim

                TotYAxis += 30
                .DrawString(num, FontNum, sBrush, New RectangleF(0, TotYAxis, PageWidth, 30), sF)

                TotYAxis += 28

                .DrawLine(pTable, 20, TotYAxis, PageWidth - 20, TotYAxis)

            Next

            TotYAxis += 40

            .DrawString("1 M.R.P 6/-", FontRules, sBrush, 15, TotYAxis)
            TotYAxis += 20

            .DrawString("2 Details of Price.", FontRules, sBrush, 15, TotYAxis)

            TotYAxis += 35

            ' Start Table 
            Dim YAxis As Integer = TotYAxis
            ' The table is a header row plus six data rows at 30 units each, 210 units tall.
            ' Column 1 spans x 5 to 60 and column 2 spans x 60 to 190.
            Dim RowHeight As Integer = 30
            Dim X1 As Integer = 5
            Dim Width1 As Integer = 55

            Dim X2 As Integer = 60
            Dim Width2 As Integer = 130

            ' First Row Rank And Prize
            .DrawRectangle(pTable, New Rectangle(X1, YAxis, Width1, RowHeight))
            .DrawString("Rank", FontTable, sBrush, New Rectangle(X1, YAxis, Width1, RowHeight), sF)

            .DrawRectangle(pTable, New Rectangle(X2, YAxis, Width2, RowHeight))
            .DrawString("PRIZE", FontTable, sBrush, New Rectangle(X2, YAxis, Width2, RowHeight), sF)

            YAxis += RowHeight

            ' All other 6 Rows 
            Dim RowData1() As String = {"1", "C", "2", "3", "4", "5"}
            ' Paired by index with RowData1; the loop's 0 To 5 range matches the six entries in
            ' each array.
            Dim RowData2() As String = {"10000", "1000", "9000", "500", "300", "140"}

            For idx As Integer = 0 To 5

                .DrawRectangle(pTable, New Rectangle(X1, YAxis, Width1, RowHeight))
                .DrawString(RowData1(idx), FontTable2, sBrush, New Rectangle(X1, YAxis, Width1, RowHeight), sF)

                .DrawRectangle(pTable, New Rectangle(X2, YAxis, Width2, RowHeight))
                .DrawString(RowData2(idx), FontTable2, sBrush, New Rectangle(X2, YAxis, Width2, RowHeight), sF)

                YAxis += RowHeight

            Next

            ' Draw Qr Code here

            If prp_QRCodeImage IsNot Nothing Then
                ' Draw Qr Code here 
                Dim qrWidth As Integer = 150
                ' The QR code is placed right of the table, at x 210 to 360 within the 384-unit
                ' width. Its 150-unit height fits inside the table's 210 units, so it stays
                ' clear of the text that follows.
                Dim qrX As Integer = 210
                ' The top edge sits 20 units below the table's top, so the image spans 20 to 170
                ' of the table's 210 units.
                .DrawImage(prp_QRCodeImage, qrX, TotYAxis + 20, qrWidth, qrWidth)

            End If

            ' YAxis now equals the table top plus 210, so the footer begins 220 units below the
            ' table's top edge, whether or not a QR image was drawn.
            TotYAxis = YAxis + 10
            .DrawString(LineList(7), FontBottom1, sBrush, New RectangleF(0, TotYAxis, PageWidth, 25), sF)

            TotYAxis += 30

            .DrawString(LineList(8), FontRules, sBrush, New RectangleF(0, TotYAxis, PageWidth, 20), sf2)

            TotYAxis += 25

            .DrawString(LineList(9), FontRules, sBrush, New RectangleF(0, TotYAxis, PageWidth, 20), sf2)
            TotYAxis += 25

            TotYAxis += 40

            ' The closing rule comes 65 units below the last footer line and stops 20 units short
            ' of the right edge.
            .DrawLine(pTable, 0, TotYAxis, PageWidth - 20, TotYAxis)

            DisposeAll(FontHead1, FontHead2, FontHead3, FontHead4, FontHead5, FontPrizehead, FontNum, FontRules, FontTable, FontTable2, FontBottom1, pBorder, pTable, sBrush, sF, sf2, FontFam)

        End With


    End Sub

    ''' <summary>
    ''' Joins every list item with a newline and draws the result as a single string in Courier New
    ''' at the stored size and style.
    ''' </summary>
    Private Sub PrintPageHandler(ByVal sender As Object, ByVal args As System.Drawing.Printing.PrintPageEventArgs)

        Dim fpr As New Font("Courier New", prp_FontSize)
        ' Builds a styled copy of fpr; both fonts are disposed once the string is drawn.
        Dim fS As New Font(fpr, prp_FontStyle)
        Dim Sb As New Text.StringBuilder
        For Each itm In LsbBill.Items
            Sb.Append(itm & vbNewLine)
        Next


        args.Graphics.DrawString(Sb.ToString, fS, Brushes.Black, prp_TextX, prp_TextY)
        DisposeAll(fS, fpr)

    End Sub

    ''' <summary>
    ''' Disposes each non-null argument in order, so callers can release fonts, pens, brushes and
    ''' formats in a single call.
    ''' </summary>
    Private Sub DisposeAll(ParamArray items() As IDisposable)
        For Each itm As IDisposable In items
            If itm IsNot Nothing Then itm.Dispose()
        Next
    End Sub

    Public Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click

        Try

            ' Printing starts only when the list holds at least one line; an empty list does
            ' nothing.
            If LsbBill IsNot Nothing Then
                If LsbBill.Items.Count > 0 Then
                    PrintReceipt()
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub

End Class
