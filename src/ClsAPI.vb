Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Base of every game's client for the draw server: the HTTP call, the check of the server's answer,
''' and the calls all games share (sign-in, sale, claim, report). A call that fails returns False and
''' leaves the reason in Prp_LastError.
''' </summary>
Public Class ClsAPI

    Public Enum HTTP_Methods
        GET_Method
        POST_Method
    End Enum

    ''' <summary>
    ''' The bet lists of the Bet Details screen; the name, with "_" shown as " ", is sent as the type.
    ''' </summary>
    Public Enum TypeOfBets
        All_Bets = 0
        Winning_Bets = 1
        Claimed_Bets = 2
        Cancelled_Bets = 3
    End Enum

    Public Structure StructResultList
        Dim color As String
        Dim timeslot As String
        Dim datax As String
        Dim datanumber As String
        Dim double_result As String
        Dim third_result As String
        Dim fourth_result As String
    End Structure

    Public Structure StructResult
        Dim TimeStamp As String
        Dim ResultVal As String
        Dim Bonus As String
        Dim ResultColor As String
        Dim double_result As String
        Dim third_result As String
        Dim fourth_result As String
    End Structure

    Public Structure StructBarcode
        Dim Time As String
        Dim Barcode As String
        Dim Point As String
        ''' <summary>"Y" once the ticket is claimed.</summary>
        Dim Status As String
        Dim ClaimedAmount As String
    End Structure

    Public Structure StructReport
        Dim playpoints As Double
        Dim cancelpoints As Double
        Dim claimpoints As Double
        Dim Commission As Double
    End Structure

    Public Structure StructGameList
        Dim GameID As String
        Dim GameName As String
    End Structure

    Private ReadOnly API_DOMAIN As String = "https://draws.example/game_api/"

    Public Prp_LastError As String = ""
    Public API_Reponse_Valid As Boolean = False

    Public ReadOnly Property GetLastError As String
        Get
            Return Prp_LastError
        End Get
    End Property

    ''' <summary>
    ''' Sends Params to URL, as its query (GET) or as a form body (POST), and returns the answer's
    ''' text; "" when the server can't be reached. My.Settings.API_Host, when set, replaces the
    ''' scheme and host of URL.
    ''' </summary>
    Public Function CallAPI(ByVal URL As String, ByVal Method As HTTP_Methods, ByVal Params As String) As String
        Prp_LastError = ""
        If My.Settings.API_Host <> "" Then
            URL = My.Settings.API_Host.TrimEnd("/"c) & New Uri(URL).PathAndQuery
        End If
        Try
            Using Client As New System.Net.WebClient
                Client.Encoding = System.Text.Encoding.UTF8
                If Method = HTTP_Methods.GET_Method Then
                    CallAPI = Client.DownloadString(URL & "?" & Params)
                Else
                    Client.Headers(System.Net.HttpRequestHeader.ContentType) = "application/x-www-form-urlencoded"
                    CallAPI = Client.UploadString(URL, Params)
                End If
            End Using
            NoInternet = False
        Catch ex As System.Net.WebException
            NoInternet = (ex.Response Is Nothing)
            Prp_LastError = "Server not reachable! " & ex.Message
            CallAPI = ""
        End Try
    End Function

    ''' <summary>
    ''' True when the call went through and the answer's status is "1" or "success"; otherwise the
    ''' server's message (or an error code) is left in Prp_LastError.
    ''' </summary>
    Public Function Validate_API_Response(ByVal Response As String, ByVal JSON As JObject) As Boolean
        If Prp_LastError <> "" Then Return False
        If JSON Is Nothing OrElse JSON.SelectToken("status") Is Nothing Then
            Prp_LastError = "System Error, Error Code CAVAR:00000100"
            Return False
        End If
        Select Case JSON.SelectToken("status").ToString.ToLower
            Case "1", "success"
                Return True
            Case Else
                If JSON.SelectToken("message") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAVAR:00000200"
                Else
                    Prp_LastError = JSON.SelectToken("message").ToString
                End If
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Fills one StructBarcode per ticket of the server's list (time, barcode, points, status,
    ''' claimed amount). Returns False on an empty list.
    ''' </summary>
    Public Function FillStructBarcodeFromApiResponse(ByVal Tickets As JArray, ByRef BarcodeApiResponse() As StructBarcode, ByVal Version As Integer, ByVal TypeOfBet As String) As Boolean
        If Tickets.Count = 0 Then
            Prp_LastError = "No Data"
            Return False
        End If
        ReDim BarcodeApiResponse(Tickets.Count - 1)
        For i As Integer = 0 To Tickets.Count - 1
            BarcodeApiResponse(i).Time = CStr(Tickets(i).SelectToken("time"))
            BarcodeApiResponse(i).Barcode = CStr(Tickets(i).SelectToken("barcode"))
            BarcodeApiResponse(i).Point = CStr(Tickets(i).SelectToken("point"))
            BarcodeApiResponse(i).Status = CStr(Tickets(i).SelectToken("status"))
            BarcodeApiResponse(i).ClaimedAmount = CStr(Tickets(i).SelectToken("claimed_amount"))
        Next
        Return True
    End Function

    ''' <summary>
    ''' Signs the retailer in and keeps what the games read of the sign-in: the terminal session,
    ''' the retailer's name and balance, the server's clock and the receipt message.
    ''' </summary>
    Public Function Login(ByVal User As String, ByVal Pass As String) As Boolean
        Try
            Dim Response As String = CallAPI(API_DOMAIN & "login", HTTP_Methods.POST_Method,
                                             "username=" & Uri.EscapeDataString(User) & "&password=" & Uri.EscapeDataString(Pass))
            Dim JSON As JObject = JObject.Parse(Response)
            API_Reponse_Valid = Validate_API_Response(Response, JSON)
            If Not API_Reponse_Valid Then Return False

            TerminalSessID = CStr(JSON.SelectToken("ret_id"))
            UserName = CStr(JSON.SelectToken("username"))
            Balance = CDbl(JSON.SelectToken("balance"))
            GameMessage = CStr(JSON.SelectToken("game_message"))
            RetEmail = CStr(JSON.SelectToken("email"))

            Dim Name As String = CStr(JSON.SelectToken("retailer_name"))
            RetailerName_2Digit = Name : RetailerName_120Cards = Name : RetailerName_120Digit = Name
            RetailerName_Pick3 = Name : RetailerName_Dice = Name : RetailerName_DJL = Name : RetailerName_Ralnotro = Name

            Dim ServerTime As ULong = CULng(JSON.SelectToken("timestamp"))
            Timestamp_2Digit = ServerTime : Timestamp_120Cards = ServerTime : Timestamp_120Digit = ServerTime
            Timestamp_Pick3 = ServerTime : Timestamp_Dice = ServerTime : Timestamp_DJL = ServerTime : Timestamp_Ralnotro = ServerTime
            Return True
        Catch ex As JsonReaderException
            If Prp_LastError = "" Then Prp_LastError = "Login failed, Error Code CALG:80000100"
            Return False
        Catch ex As Exception
            Prp_LastError = "Login failed due to error! " & ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sells the bets (a JSON list) for the draws (a JSON list of draw ids). Gives back the barcode
    ''' (also kept in SaleBarcode), the draw times, the draw date and the sale time; SaleMaxed is
    ''' True when the server refused the bets themselves (a limit), whose message is then shown.
    ''' </summary>
    Public Function Sale(ByVal Game_ID As String, ByVal Bets As String, ByVal Draws As String, ByRef Barcode As String, ByRef DrawTimes As String,
                         ByRef DrawDate As String, ByRef SaleTime As String, Optional ByRef SaleMaxed As Boolean = False) As Boolean
        SaleMaxed = False
        Try
            ' Ralnotro sells on its own server, where game 1 is Ralnotro rather than 2 Digit.
            Dim Domain As String = If(TypeOf Me Is ClsAPI_Ralnotro, "http://game-server.example/service_api/", API_DOMAIN)
            Dim Response As String = CallAPI(Domain & "sale", HTTP_Methods.POST_Method,
                                             "game_id=" & Game_ID & "&ret_id=" & TerminalSessID & "&bets=" & Uri.EscapeDataString(Bets) & "&draws=" & Uri.EscapeDataString(Draws))
            Dim JSON As JObject = JObject.Parse(Response)
            API_Reponse_Valid = Validate_API_Response(Response, JSON)
            If Not API_Reponse_Valid Then
                SaleMaxed = (JSON.SelectToken("status") IsNot Nothing)
                Return False
            End If
            Barcode = CStr(JSON.SelectToken("barcode"))
            DrawTimes = CStr(JSON.SelectToken("draw_times"))
            DrawDate = CStr(JSON.SelectToken("draw_date"))
            SaleTime = CStr(JSON.SelectToken("sale_time"))
            Balance = CDbl(JSON.SelectToken("balance"))
            SaleBarcode = Barcode
            Return True
        Catch ex As JsonReaderException
            If Prp_LastError = "" Then Prp_LastError = "System Error, Error Code CAS:80000100"
            Return False
        Catch ex As Exception
            Prp_LastError = "Failed to send sale request! " & ex.Message
            Return False
        End Try
    End Function

    Public Function Claim(ByVal Barcode As String, ByVal Game_ID As String, Optional ByRef WonPoints As String = Nothing) As Boolean
        Try
            Dim Response As String = CallAPI(API_DOMAIN & "claim", HTTP_Methods.GET_Method,
                                             "game_id=" & Game_ID & "&barcode=" & Uri.EscapeDataString(Barcode) & "&ret_id=" & TerminalSessID)
            Dim JSON As JObject = JObject.Parse(Response)
            API_Reponse_Valid = Validate_API_Response(Response, JSON)
            If Not API_Reponse_Valid Then Return False
            WonPoints = CStr(JSON.SelectToken("points"))
            Balance = Balance + CDbl(WonPoints)
            Return True
        Catch ex As JsonReaderException
            If Prp_LastError = "" Then Prp_LastError = "System Error, Error Code CAC:80000100"
            Return False
        Catch ex As Exception
            Prp_LastError = "Claim failed due to error! " & ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The retailer's totals of one game from FromDate to ToDate (yyyy-MM-dd), in Report(0).
    ''' </summary>
    Public Function Report(ByVal Game_ID As String, ByVal FromDate As String, ByVal ToDate As String, ByRef ReportApiResponse() As StructReport) As Boolean
        Try
            Dim Response As String = CallAPI(API_DOMAIN & "report", HTTP_Methods.GET_Method,
                                             "game_id=" & Game_ID & "&ret_id=" & TerminalSessID & "&fromdate=" & FromDate & "&todate=" & ToDate)
            Dim JSON As JObject = JObject.Parse(Response)
            API_Reponse_Valid = Validate_API_Response(Response, JSON)
            If Not API_Reponse_Valid Then Return False
            ReDim ReportApiResponse(0)
            ReportApiResponse(0).playpoints = CDbl(JSON.SelectToken("playpoints"))
            ReportApiResponse(0).cancelpoints = CDbl(JSON.SelectToken("cancelpoints"))
            ReportApiResponse(0).claimpoints = CDbl(JSON.SelectToken("claimpoints"))
            ReportApiResponse(0).Commission = CDbl(JSON.SelectToken("commission"))
            Return True
        Catch ex As JsonReaderException
            If Prp_LastError = "" Then Prp_LastError = "System Error, Error Code CARP:80000100"
            Return False
        Catch ex As Exception
            Prp_LastError = "Report failed due to error! " & ex.Message
            Return False
        End Try
    End Function

End Class
