' Calls a remote game server's JSON API for a terminal: it reads game options and draw results,
' sells and claims tickets, checks the user, and fetches prize tables, statements and dashboard
' data. Each method builds a query or form string, sends it through the inherited CallAPI, parses
' the reply with Newtonsoft JObject, and checks the status before copying fields into shared state
' such as Balance, DJL_sessuserid and the *_DJL draw values. Failures set Prp_LastError and return
' False. CheckUser has to succeed first, because Sale, Statement and Claim send the DJL_sessuserid
' it stores.
Imports System.Security.Cryptography
Imports Newtonsoft.Json.Linq

Public Class ClsAPI_DJL
    Inherits ClsAPI

    ''' <summary>
    ''' Declared without a type, so it is an Object. GetTickets fills it from the dashboard reply's
    ''' displaydate when that key is present.
    ''' </summary>
    Public displayDate = ""

    ' An array of this structures is returned by GetPrizeDetails function
    Public Structure StructPrizeDetails
        ''' <summary>
        ''' Typed Integer but assigned from the JSON text, so a non-numeric id throws and
        ''' GetPrizeDetails returns False through its Catch.
        ''' </summary>
        Dim id As Integer
        Dim rank As String
        Dim prize As String
        Dim super_ticket_prize As String
        Dim super_ticket_data As String
    End Structure

    ' An array of this structures is returned by Statement function
    Public Structure StructStatement
        ''' <summary>
        ''' Holds the JSON ticket field; the member name is spelled as shown, so callers must use it
        ''' that way.
        ''' </summary>
        Dim tikcet As String
        Dim time As String
        Dim series As String
        Dim amount As String
    End Structure

    ''' <summary>
    ''' Each request URL is this prefix followed by a method name such as getGameOptions or
    ''' sale.php.
    ''' </summary>
    Private ReadOnly API_DOMAIN As String = "http://api.lottery.example/api/"
    ''' <summary>
    ''' Sent with AppID in every form-encoded POST request in this class.
    ''' </summary>
    Private ReadOnly Token As String = "YOUR_API_TOKEN"
    Private ReadOnly AppID As String = "YOUR_APP_ID"

    ' Verifies status and other responses.
    Public Overloads Function Validate_API_Response(JSON As Newtonsoft.Json.Linq.JObject) As Boolean
        Try
            If Not Prp_LastError = "" Then
                MsgBox(Prp_LastError, MsgBoxStyle.Critical, Application.ProductName)
                Return False
            End If

            ' SelectToken returns Nothing for a missing key, so ToString raises here and the
            ' general Catch handles it.
            If JSON.SelectToken("status").ToString.ToLower = "failure" Then
                Prp_LastError = JSON.SelectToken("message")
                Return False
            ElseIf JSON.SelectToken("status").ToString.ToLower = "success" Then
                Return True
            End If

            Prp_LastError = "System Error, Error Code CADVAR:00000100"
            Return False
        Catch ex As Newtonsoft.Json.JsonReaderException
            Prp_LastError = "failed, Error Code CADVAR:80000100"
            Return False
        Catch ex As Exception
            Prp_LastError = "failed, Error Code CADVAR:80000200"
            Return False
        End Try
    End Function


    ' Returns api values that are needed everytime the draw starts
    Public Function GetGameOptions() As Boolean
        Try

            Dim strMethod = "getGameOptions"
            ' The request always asks for game 1 and identifies the terminal by TerminalSessID;
            ' the base CallAPI sends it as a GET.
            Dim strRequestParameters = "game_id=1&ret_id=" & TerminalSessID

            Dim strResponse = CallAPI(API_DOMAIN + strMethod, HTTP_Methods.GET_Method, strRequestParameters)
            Dim JSON As Newtonsoft.Json.Linq.JObject
            JSON = Newtonsoft.Json.Linq.JObject.Parse(strResponse)

            JSON = Newtonsoft.Json.Linq.JObject.Parse(strResponse)
            ' Uses the two-argument Validate_API_Response from the base class, not the
            ' JObject-only overload above.
            API_Reponse_Valid = Validate_API_Response(strResponse, JSON)
            If API_Reponse_Valid Then

                ' Every required key is checked for presence before it is converted. The first
                ' missing one stops the method with its own CAGGO code, so a caller can tell which
                ' field the server left out.
                If JSON.SelectToken("ticket_number") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000100"
                    Return False
                Else
                    LastResultFromServer_DJL = JSON.SelectToken("ticket_number")
                End If

                If JSON.SelectToken("manual_set") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000200"
                    Return False
                Else
                    ' Only the exact value "1" turns manual setting on. The draw animation is then
                    ' always the opposite of the manual flag.
                    ManualSetting_DJL = False
                    If JSON.SelectToken("manual_set") = "1" Then ManualSetting_DJL = True
                    ShowDrawAnimation_DJL = Not ManualSetting_DJL
                End If

                If JSON.SelectToken("prize_value") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000300"
                    Return False
                Else
                    WinAmount_DJL = CDbl(JSON.SelectToken("prize_value"))
                End If

                If JSON.SelectToken("next_draw_time_ut") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000400"
                    Return False
                End If

                If JSON.SelectToken("next_draw_time_ut") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000500"
                    Return False
                Else
                    ServerNextDrawTime_DJL = CULng(JSON.SelectToken("next_draw_time_ut"))
                End If

                ' This key is not checked for presence. CStr of a missing token yields Nothing, so
                ' the field is cleared rather than causing an error.
                Manual_Result_Added_DJL = CStr(JSON.SelectToken("manual_result_added"))

                If JSON.SelectToken("result_count") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000700"
                    Return False
                Else
                    ServerResultsCount_DJL = CInt(JSON.SelectToken("result_count"))
                End If
                ' Debug output compares the local ResultsCount_DJL with the server's count.
                If DEBUG_MODE Then Debug.Print("Manual Setting " + ManualSetting_DJL.ToString)
                If DEBUG_MODE Then Debug.Print("Current Results Count " + ResultsCount_DJL.ToString)
                If DEBUG_MODE Then Debug.Print("Server Results Count " + ServerResultsCount_DJL.ToString + vbCrLf)


                Return True

            Else
                Return False
            End If
        Catch ex As Newtonsoft.Json.JsonReaderException
            Prp_LastError = "Login failed, Error Code CAEE:80000100"
            Return False
        Catch ex As Exception
            Prp_LastError = "Login failed due to error!"
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fetches today's results for game 1, fixes the next draw time, and fills up to 150 display
    ''' rows. The rows alternate colours and carry the session label, multiplier and result number.
    ''' It returns True only when the data array is non-empty and parsing reaches the end.
    ''' </summary>
    Public Function ResultList(ByRef ResultLists() As StructResultList) As Boolean
        ResultList = False
        Dim strAppID = "YOUR_APP_ID"
        Dim strToken = "YOUR_API_TOKEN"

        Try
            Dim strMethod As String
            Dim strRequestParameters As String

            'Insert Any Additional Filter Parameters that are needed in the next line
            strMethod = "getResultbydate"
            ' The date is formatted from the local clock as yyyy-MM-dd, so the server is asked for
            ' the terminal's current calendar day.
            strRequestParameters = "game_id=1&todatee=" & Format(Now, "yyyy-MM-dd")

            Dim strResultResponse = CallAPI(API_DOMAIN + strMethod, HTTP_Methods.GET_Method, strRequestParameters)
            Dim JSON As Newtonsoft.Json.Linq.JObject
            JSON = Newtonsoft.Json.Linq.JObject.Parse(strResultResponse)

            API_Reponse_Valid = Validate_API_Response(strResultResponse, JSON)
            If Not API_Reponse_Valid Then
                ' A message set by the validator is kept; this generic code is used only when none
                ' was recorded.
                If Prp_LastError = "" Then Prp_LastError = "Getting results failed, Error Code CARL:00000100"
                Return False

            End If

            ' Current Unix time in whole seconds, taken from UTC so it matches the server's *_ut
            ' timestamps.
            Dim epoch As ULong = CULng((DateTime.UtcNow - New DateTime(1970, 1, 1, 0, 0, 0)).TotalSeconds)

            NextDrawTime_DJL = CULng(JSON.SelectToken("next_draw_ut"))
            ' A draw time already in the past is moved forward in 360-second steps to the first
            ' slot at or after now. Example: next_draw_ut 1000 and epoch 1500 give a gap of 500;
            ' 500/360 rounds up to 2, so the result is 1000+720=1720. The subtraction runs only
            ' when epoch is larger, so the unsigned difference cannot go below zero.
            If epoch > NextDrawTime_DJL Then
                NextDrawTime_DJL = NextDrawTime_DJL + Math.Ceiling((epoch - NextDrawTime_DJL) / 360) * 360
            End If
            ' Saves a copy of the corrected time, so later code can notice when NextDrawTime_DJL
            ' changes.
            OldNextDrawTime_DJL = NextDrawTime_DJL

            ResultsCount_DJL = CInt(JSON.SelectToken("result_count"))

            Dim jArray = Newtonsoft.Json.Linq.JArray.Parse(JSON.SelectToken("data").ToString)
            If jArray.Count > 0 Then
                Dim count As Integer = 0
                Dim JSON_Child As Object

                ' The caller's array is replaced only when the server returned at least one
                ' result. On an empty list it is left as it was and the method returns False
                ' without setting an error.
                ResultLists = Nothing
                ' Fixed at 150 slots (indexes 0 to 149). A 151st result raises an exception, which
                ' the Catch turns into False with the exception message.
                ReDim ResultLists(149)
                For Each JSON_Child In jArray

                    ' Even rows are blue and odd rows are red, counted from the first returned
                    ' result.
                    Select Case count Mod 2
                        Case 0
                            ResultLists(count).color = "blue"
                        Case Else
                            ResultLists(count).color = "red"
                    End Select


                    If Not JSON_Child.SelectToken("gamesession") Is Nothing Then
                        ResultLists(count).timeslot = CStr(JSON_Child.SelectToken("gamesession"))
                    End If

                    ' Only results the server marks with status "1" and message "success" get a
                    ' multiplier and number; other rows keep just their colour and timeslot.
                    If JSON_Child.SelectToken("status").ToString = "1" And JSON_Child.SelectToken("message").ToString = "success" Then
                        ' A multiplier of "1" is treated as no bonus, so datax stays unset for
                        ' those rows.
                        If Not JSON_Child.SelectToken("data").Item(0).SelectToken("multiple") = "1" Then
                            ResultLists(count).datax = CStr(JSON_Child.SelectToken("data").Item(0).SelectToken("multiple"))
                        End If

                        If Not JSON_Child.SelectToken("data").Item(0).SelectToken("1") = "" Then
                            ResultLists(count).datanumber = CStr(JSON_Child.SelectToken("data").Item(0).SelectToken("1"))
                        End If

                    End If

                    count += 1
                Next
                ' After the ReDim the array is never Nothing and has 150 slots, so completing the
                ' loop always yields True.
                If Not ResultLists Is Nothing Then
                    If ResultLists.Length > 0 Then ResultList = True
                End If

            End If

        Catch ex As Exception
            ResultList = False
            Prp_LastError = "Failed to send result list request! " & ex.Message
            Debug.Print(Prp_LastError)
        End Try


    End Function

    Public Function Sale(ByVal Ids As String) As Boolean
        Dim strMethod As String
        Dim strRequestParameters As String = ""

        Try
            ' Cleared first so that any failure leaves SaleBarcode empty and never shows a barcode
            ' from an earlier sale.
            SaleBarcode = ""
            strMethod = "sale.php"
            ' The values are concatenated without URL encoding. Ids goes in as cartvals exactly as
            ' the caller formatted it.
            strRequestParameters = "appid=" + AppID + "&token=" + Token + "&sessuserid=" + DJL_sessuserid + "&cartvals=" + Ids + "&ret_id=" + TerminalSessID

            Dim strResponse = CallAPI(API_DOMAIN + strMethod, HTTP_Methods.POST_Method, strRequestParameters)
            Dim JSON As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.Linq.JObject.Parse(strResponse)

            API_Reponse_Valid = Validate_API_Response(JSON)
            If API_Reponse_Valid Then
                ' The outcome is nested under sale. Success updates the shared Balance and the
                ' barcode together, before returning True.
                If JSON.SelectToken("sale.status") = "success" Then
                    Balance = CDbl(JSON.SelectToken("sale.balance"))
                    SaleBarcode = CStr(JSON.SelectToken("sale.barcode"))
                    Return True
                ElseIf JSON.SelectToken("sale.status") = "failed" Then
                    ' The server's "Low balance" reason is turned into the shorter "No Balance"
                    ' message; other reasons are passed through unchanged.
                    If JSON.SelectToken("sale.sale_status_failed_reason") = "Low balance" Then
                        Prp_LastError = "No Balance"
                        Return False
                    End If
                    Prp_LastError = CStr(JSON.SelectToken("sale.sale_status_failed_reason"))
                    Return False
                Else
                    ' A sale status that is neither success nor failed returns False and leaves
                    ' Prp_LastError unchanged.
                    Return False
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            Sale = False
            Prp_LastError = "Failed to send sale request! " & ex.Message
            Debug.Print(Prp_LastError)
        End Try
    End Function

    ''' <summary>
    ''' Identifies the terminal by RetEmail and stores the session user id and balance that later
    ''' calls depend on.
    ''' </summary>
    Public Function CheckUser() As Boolean
        Dim strMethod As String
        Dim strRequestParameters As String = ""

        Try
            strMethod = "check_user.php"
            strRequestParameters = "appid=" + AppID + "&token=" + Token + "&jset_terminal=" + RetEmail

            Dim strResponse = CallAPI(API_DOMAIN + strMethod, HTTP_Methods.POST_Method, strRequestParameters)
            Dim JSON As Newtonsoft.Json.Linq.JObject


            JSON = Newtonsoft.Json.Linq.JObject.Parse(strResponse)

            API_Reponse_Valid = Validate_API_Response(JSON)
            If API_Reponse_Valid Then

                If JSON.SelectToken("sessuserid") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CACU:00000100"
                    Return False
                Else
                    ' Stored before the balance check, so a reply without balance still replaces
                    ' the session id even though the method returns False.
                    DJL_sessuserid = CStr(JSON.SelectToken("sessuserid"))
                End If

                If JSON.SelectToken("balance") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CACU:00000200"
                    Return False
                Else
                    Balance = CDbl(JSON.SelectToken("balance"))
                End If

                If DEBUG_MODE Then Debug.Print("DJL_sessuserid " + DJL_sessuserid)

                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            CheckUser = False
            Prp_LastError = "Failed to send check user request! " & ex.Message
            Debug.Print(Prp_LastError)
        End Try
    End Function


    ''' <summary>
    ''' Loads the prize table into PrizeDetails, sized to the server's data array. It returns True
    ''' whenever data is present, even if the array is empty; in that case the caller's array is
    ''' left untouched.
    ''' </summary>
    Public Function GetPrizeDetails(ByRef PrizeDetails() As StructPrizeDetails) As Boolean
        Dim strMethod As String

        Dim strRequestParameters As String = ""
        Try

            strMethod = "prize_details.php"
            strRequestParameters = "appid=" + AppID + "&token=" + Token
            Dim strResponse = CallAPI(API_DOMAIN + strMethod, HTTP_Methods.POST_Method, strRequestParameters)
            Dim JSON As Newtonsoft.Json.Linq.JObject

            JSON = Newtonsoft.Json.Linq.JObject.Parse(strResponse)

            API_Reponse_Valid = Validate_API_Response(JSON)
            If API_Reponse_Valid Then

                If JSON.SelectToken("data") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGPD:00000100"
                    Return False
                Else
                    Dim jArray = Newtonsoft.Json.Linq.JArray.Parse(JSON.SelectToken("data").ToString)

                    If jArray.Count > 0 Then
                        Dim JSON_Child = Nothing

                        ' Upper bound is Count-1, so the array length equals the number of JSON
                        ' entries.
                        ReDim PrizeDetails(jArray.Count - 1)

                        For Each JSON_Child In jArray
                            ' IndexOf finds the child's position in the same JArray, so element i
                            ' of the output matches element i of the JSON.
                            PrizeDetails(jArray.IndexOf(JSON_Child)).id = JSON_Child.SelectToken("id").ToString
                            PrizeDetails(jArray.IndexOf(JSON_Child)).rank = JSON_Child.SelectToken("rank").ToString
                            PrizeDetails(jArray.IndexOf(JSON_Child)).prize = JSON_Child.SelectToken("prize").ToString
                            PrizeDetails(jArray.IndexOf(JSON_Child)).super_ticket_prize = JSON_Child.SelectToken("super_ticket_prize").ToString
                            PrizeDetails(jArray.IndexOf(JSON_Child)).super_ticket_data = JSON_Child.SelectToken("super_ticket_data").ToString
                        Next

                    End If

                    If Not PrizeDetails Is Nothing Then
                        If PrizeDetails.Length > 0 Then GetPrizeDetails = True
                    End If

                    If DEBUG_MODE Then Debug.Print("Prize Details " + PrizeDetails.ToString)
                    ' Returns True here even when the Length check above did not run, as long as
                    ' data existed.
                    Return True
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            GetPrizeDetails = False
            Prp_LastError = "Failed to send get prize details request! " & ex.Message
            Debug.Print(Prp_LastError)
        End Try
    End Function

    ''' <summary>
    ''' GetDate goes to the server as given; the method does not format or check it. The reply's
    ''' data is either the text "No Data" or an object whose transactions array is copied into
    ''' StatementData.
    ''' </summary>
    Public Function Statement(ByVal GetDate As String, ByRef StatementData() As StructStatement) As Boolean
        Dim strMethod As String

        Dim strRequestParameters As String = ""
        Try

            strMethod = "statement.php"
            strRequestParameters = "appid=" + AppID + "&token=" + Token + "&sessuserid=" + DJL_sessuserid + "&date=" + GetDate + "&ret_id=" + TerminalSessID
            Dim strResponse = CallAPI(API_DOMAIN + strMethod, HTTP_Methods.POST_Method, strRequestParameters)
            Dim JSON As Newtonsoft.Json.Linq.JObject
            JSON = Newtonsoft.Json.Linq.JObject.Parse(strResponse)
            API_Reponse_Valid = Validate_API_Response(JSON)

            If API_Reponse_Valid Then

                If JSON.SelectToken("data") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CA_DJL_S:00000100"
                    Return False
                Else
                    ' The server signals an empty statement with this literal string instead of an
                    ' empty array, so it is reported as an error and returns False.
                    If JSON.SelectToken("data").ToString = "No Data" Then
                        Prp_LastError = "No Data"
                        Return False
                    End If
                    Dim jArray = Newtonsoft.Json.Linq.JArray.Parse(JSON.SelectToken("data.transactions").ToString)
                    If jArray.Count > 0 Then
                        Dim JSON_Child As Object

                        ' Reset before resizing so the result holds only this reply's
                        ' transactions.
                        StatementData = Nothing
                        ReDim StatementData(jArray.Count - 1)

                        For Each JSON_Child In jArray
                            StatementData(jArray.IndexOf(JSON_Child)).tikcet = JSON_Child.SelectToken("ticket").ToString
                            StatementData(jArray.IndexOf(JSON_Child)).time = JSON_Child.SelectToken("time").ToString
                            StatementData(jArray.IndexOf(JSON_Child)).series = JSON_Child.SelectToken("series").ToString
                            StatementData(jArray.IndexOf(JSON_Child)).amount = JSON_Child.SelectToken("amount").ToString
                        Next

                    End If

                    If Not StatementData Is Nothing Then
                        If StatementData.Length > 0 Then Statement = True
                    End If

                    ' Prints the function's own return variable, which is True at this point only
                    ' if rows were filled.
                    If DEBUG_MODE Then Debug.Print("Statement Details " + Statement.ToString)
                    Return True
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            Statement = False
            ' Reuses the prize details wording, so this text alone does not show which request
            ' failed.
            Prp_LastError = "Failed to send get prize details request! " & ex.Message
            Debug.Print(Prp_LastError)
        End Try
    End Function

    ''' <summary>
    ''' Returns the whole parsed dashboard reply through TicketData for the caller to read. The
    ''' reply's status is not checked, and any response that parses as JSON gives True.
    ''' </summary>
    Public Function GetTickets(ByRef TicketData As Newtonsoft.Json.Linq.JObject) As Boolean
        Dim strMethod As String
        GetTickets = False
        Dim strRequestParameters As String = ""
        Try
            strMethod = "dashboard.php"
            strRequestParameters = "appid=" + AppID + "&token=" + Token + "&ret_id=" + TerminalSessID
            Dim strResponse = CallAPI(API_DOMAIN + strMethod, HTTP_Methods.POST_Method, strRequestParameters)
            TicketData = Newtonsoft.Json.Linq.JObject.Parse(strResponse)
            ' Set directly instead of calling Validate_API_Response, so a pending Prp_LastError is
            ' not shown here.
            API_Reponse_Valid = True
            If Not TicketData.SelectToken("displaydate") Is Nothing Then
                displayDate = TicketData.SelectToken("displaydate").ToString
            End If
            If Not API_Reponse_Valid Then
                If Prp_LastError = "" Then Prp_LastError = "Getting results failed, Error Code CAGT:00000100"
                Return False

            End If
            Return True
        Catch ex As Exception
            GetTickets = False
            Prp_LastError = "Failed to send result list request! " & ex.Message
            Debug.Print(Prp_LastError)
        End Try
    End Function

    ''' <summary>
    ''' Uses the same result endpoint as ResultList but for a caller-supplied date. Kept results are
    ''' packed into a growing array with no fixed cap, and each entry holds a session label, bonus
    ''' and result value.
    ''' </summary>
    Public Function Result(ByVal strdate As String, ByRef ResultApiResponse() As StructResult) As Boolean
        Result = False

        Dim strAppID = "YOUR_APP_ID"
        Dim strToken = "YOUR_API_TOKEN"


        Try
            Dim strMethod As String
            Dim strRequestParameters As String

            'Insert Any Additional Filter Parameters that are needed in the next line
            strMethod = "getResultbydate"
            strRequestParameters = "game_id=1&todatee=" + strdate

            Dim strResultResponse = CallAPI(API_DOMAIN + strMethod, HTTP_Methods.GET_Method, strRequestParameters)
            Dim JSON As Newtonsoft.Json.Linq.JObject
            JSON = Newtonsoft.Json.Linq.JObject.Parse(strResultResponse)

            API_Reponse_Valid = Validate_API_Response(strResultResponse, JSON)
            If Not API_Reponse_Valid Then
                If Prp_LastError = "" Then Prp_LastError = "Getting results failed, Error Code CARL:00000100"
                Return False


            End If

            Dim jArray = Newtonsoft.Json.Linq.JArray.Parse(JSON.SelectToken("data").ToString)
            If jArray.Count > 0 Then
                Dim count As Integer = 0
                Dim JSON_Child As Object
                ' Cleared before the loop, so a date whose entries are all skipped returns Nothing
                ' and False.
                ResultApiResponse = Nothing


                For Each JSON_Child In jArray
                    ' An entry is skipped only when status is "0" and message is not "success";
                    ' every other combination is kept.
                    If JSON_Child.SelectToken("status").ToString = "0" And JSON_Child.SelectToken("message").ToString <> "success" Then

                    Else
                        ' Growth trace: the first kept entry creates index 0 and count becomes 1.
                        ' The second runs ReDim Preserve to Length 1, giving two slots, and count
                        ' resets to 1. The third grows to three slots and writes at 2. count
                        ' always ends up pointing at the newest slot.
                        If count = 0 Then ReDim ResultApiResponse(0)
                        If count <> 0 Then
                            ReDim Preserve ResultApiResponse(ResultApiResponse.Length)
                            count = ResultApiResponse.Length - 1
                        End If

                        ResultApiResponse(count).TimeStamp = CStr(JSON_Child.SelectToken("gamesession"))

                        If Not JSON_Child.SelectToken("data").Item(0).SelectToken("multiple") = "1" Then
                            ResultApiResponse(count).Bonus = CStr(JSON_Child.SelectToken("data").Item(0).SelectToken("multiple"))
                        Else
                            ' A multiplier of "1" is stored as Bonus "0", so every kept entry has
                            ' a bonus value, unlike ResultList.
                            ResultApiResponse(count).Bonus = "0"
                        End If

                        If Not JSON_Child.SelectToken("data").Item(0).SelectToken("1") = "" Then
                            ResultApiResponse(count).ResultVal = CStr(JSON_Child.SelectToken("data").Item(0).SelectToken("1"))
                        End If

                        count += 1
                    End If
                Next
                If Not ResultApiResponse Is Nothing Then
                    If ResultApiResponse.Length > 0 Then Result = True
                End If

            End If

        Catch ex As Exception
            Result = False
            Prp_LastError = "Failed to send result list request! " & ex.Message
            Debug.Print(Prp_LastError)
        End Try


    End Function


    ''' <summary>
    ''' Claims a ticket by barcode for the given game. A status of 1 adds the awarded points to
    ''' Balance and returns them through WonPoints. The server message is copied into Prp_LastError
    ''' whatever the outcome.
    ''' </summary>
    Public Function Claim(ByVal Barcode As String, ByVal Game_ID As String, Optional ByRef WonPoints As String = Nothing) As Boolean
        Claim = False

        Dim strMethod As String = "claim_ticket"
        ' Built before the Try, from the session id stored by CheckUser, so the claim runs under
        ' whatever session is current at call time.
        Dim strRequestParameters As String = "appid=" + AppID + "&token=" + Token + "&game_id=" + Game_ID + "&sessuserid=" + DJL_sessuserid + "&barcode=" + Barcode + "&ret_id=" + TerminalSessID

        Dim JSON As Newtonsoft.Json.Linq.JObject
        Dim strResponse As String
        Try


            strResponse = CallAPI(API_DOMAIN + strMethod, HTTP_Methods.POST_Method, strRequestParameters)
            JSON = Newtonsoft.Json.Linq.JObject.Parse(strResponse)

            If JSON.SelectToken("status") Is Nothing Then
                Prp_LastError = "System Error, Error Code CAC:0000100"
                Return False
            End If

            If JSON.SelectToken("message") Is Nothing Then
                Prp_LastError = "System Error, Error Code CAC:0000200"
                Return False
            Else
                ' Set before status is read, so even on success Prp_LastError holds the server
                ' message, for example a win notice, until something overwrites it.
                Prp_LastError = CStr(JSON.SelectToken("message"))
            End If

            ' Status is compared as exact text: "0" is a refused claim, "1" is accepted, and
            ' anything else gets code 0000400.
            If JSON.SelectToken("status").ToString = "0" Then
                Return False

            ElseIf JSON.SelectToken("status").ToString = "1" Then
                If JSON.SelectToken("points") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAC:0000300"
                    Return False
                Else
                    WonPoints = CStr(JSON.SelectToken("points"))
                    ' Points are added to the local balance instead of being read back from the
                    ' server, so Balance stays in step only if the server deducts nothing else.
                    Balance += CDbl(JSON.SelectToken("points"))
                End If

                Return True
            Else
                Prp_LastError = "System Error, Error Code CAC:0000400"
                Return False
            End If

        Catch ex As Newtonsoft.Json.JsonReaderException
            ' Raised when the reply is not valid JSON, kept apart from other errors by its
            ' 80000100 code.
            Prp_LastError = "System Error, Error Code CAC:80000100"
            Return False
        Catch ex As Exception
            Prp_LastError = "Cancel failed due to error! " & ex.Message
            Return False
        End Try

    End Function


End Class
