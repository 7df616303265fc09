''' <summary>
''' Helpers every game screen shares: time conversion, the game buttons, the claim and cancel
''' receipts and the merged result images.
''' </summary>
Module ModHelpers

    ''' <summary>
    ''' Seconds since 1970-01-01 UTC, as the server sends them, in the terminal's local time.
    ''' </summary>
    Public Function GetDateTimeFromUnix(ByVal UnixTime As ULong) As Date
        Return New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc).AddSeconds(UnixTime).ToLocalTime
    End Function

    ''' <summary>
    ''' Every game of the terminal can be played by a signed-in retailer, so the games panel and each
    ''' of its game buttons are shown and enabled.
    ''' </summary>
    Public Sub EnableDisableGames(ByVal GamesList As Panel)
        GamesList.Visible = True
        For Each ctrl As Control In GamesList.Controls
            If ctrl.Name.StartsWith("BtnStart_") Then
                ctrl.Visible = True
                ctrl.Enabled = True
            End If
        Next
    End Sub

    Public Sub PrintClaimReceipt(ByVal Barcode As String, ByVal Amount As String)
        Dim Lines() As String = {Title_2Digit, "CLAIM RECEIPT", "Agent Id : " & UserName, "Barcode  : " & Barcode,
                                 "Win Amt  : " & Amount, "Date     : " & Format(Now, "dd-MM-yyyy hh:mm:ss tt")}
        FrmPrint.Intializaton(Lines, 8, FontStyle.Bold)
        FrmPrint.BtnPrint_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Cancels the ticket on the server (Ralnotro's service, game 1) and prints its cancel receipt; a
    ''' refusal is shown instead.
    ''' </summary>
    Public Sub PrintCancelReceipt(ByVal Barcode As String, ByVal Game As String)
        Dim Api As New ClsAPI_Ralnotro
        Dim Response() As ClsAPI.StructBarcode = Nothing
        If Not Api.Cancel(Barcode, "1", ClsAPI.TypeOfBets.All_Bets, Response) Then
            MsgBox(Api.GetLastError, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim Lines() As String = {Title_2Digit, "CANCEL RECEIPT", "Game     : " & Game, "Agent Id : " & UserName,
                                 "Barcode  : " & Barcode, "Date     : " & Format(Now, "dd-MM-yyyy hh:mm:ss tt")}
        FrmPrint.Intializaton(Lines, 8, FontStyle.Bold)
        FrmPrint.BtnPrint_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Puts the images side by side, each scaled to Size x Size, Spacing pixels apart on BackColor;
    ''' Border draws a frame round each. Missing images leave their place blank.
    ''' </summary>
    Public Function MergeImages(ByVal Images() As Image, ByVal Size As Integer, ByVal BackColor As Color, ByVal Spacing As Integer, ByVal Border As Boolean) As Image
        Dim Count As Integer = Images.Length
        Dim Merged As New Bitmap(Math.Max(1, Count * Size + (Count - 1) * Spacing), Size)
        Using g As Graphics = Graphics.FromImage(Merged)
            g.Clear(BackColor)
            For i As Integer = 0 To Count - 1
                Dim x As Integer = i * (Size + Spacing)
                If Images(i) IsNot Nothing Then g.DrawImage(Images(i), x, 0, Size, Size)
                If Border Then g.DrawRectangle(Pens.Gray, x, 0, Size - 1, Size - 1)
            Next
        End Using
        Return Merged
    End Function

    ''' <summary>
    ''' The kiosk hides Windows' taskbar; there is no taskbar to hide here, so this does nothing.
    ''' </summary>
    Public Sub SetTaskbarVisibility(ByVal Visible As Boolean)
    End Sub

End Module
