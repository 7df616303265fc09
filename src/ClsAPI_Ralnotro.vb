Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class ClsAPI_Ralnotro
    Inherits ClsAPI

    ''' <summary>
    ''' Base address of the game service. Each method appends its endpoint name to it and passes the
    ''' query string to CallAPI separately.
    ''' </summary>
    Private ReadOnly API_DOMAIN As String = "http://game-server.example/service_api/"
    ''' <summary>
    ''' Requests the options for game 1 for this terminal and copies each field into the shared
    ''' *_Ralnotro state. Each required field is checked in a fixed order. The first one missing
    ''' sets its own error code and returns False, so fields read before it are already overwritten.
    ''' True is returned only when every checked field is present.
    ''' </summary>
    Public Function GetGameOptions() As Boolean
        Try
            Dim getGameOption As String = "getGameOptions"
            Dim APIArgument As String = "game_id=" & "1" & "&ret_id=" & TerminalSessID
            Dim ApiRequest As String
            ApiRequest = CallAPI(API_DOMAIN & getGameOption, HTTP_Methods.GET_Method, APIArgument)
            ' A body that is not JSON raises JsonReaderException here. The first Catch handles it
            ' and returns False. The same body is parsed again on the next line with the same
            ' result.
            Dim jObj As JObject = JObject.Parse(ApiRequest)
            jObj = JObject.Parse(ApiRequest)

            ' The validity flag is kept in shared state as well as driving the branch below. An
            ' invalid response returns False without touching any option fields.
            API_Reponse_Valid = Validate_API_Response(ApiRequest, jObj)
            If API_Reponse_Valid = True Then
                If jObj.SelectToken("ticket_number") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000100"
                    Return False
                End If
                LastResultFromServer_Ralnotro = jObj.SelectToken("ticket_number")
                ' Only presence is required here. manual_set is then compared as text: only "1"
                ' turns manual mode on, and values such as "0" or "true" leave it False.
                If jObj.SelectToken("manual_set") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000200"
                    Return False
                End If
                ManualSetting_Ralnotro = False
                If jObj.SelectToken("manual_set") = "1" Then
                    ManualSetting_Ralnotro = True
                End If
                ' The draw animation is shown exactly when manual setting is off.
                ShowDrawAnimation_Ralnotro = (Not ManualSetting_Ralnotro)
                If jObj.SelectToken("block") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000300"
                    Return False
                End If
                ' The flag is reset before the comparison, so a previous True does not survive a
                ' response whose block value is not "1".
                blockResults_Ralnotro = False
                If jObj.SelectToken("block") = "1" Then
                    blockResults_Ralnotro = True
                End If

                If jObj.SelectToken("auto_claim") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000400"
                    Return False
                End If
                auto_claim_Ralnotro = False
                If jObj.SelectToken("auto_claim") = "1" Then
                    auto_claim_Ralnotro = True
                End If

                If jObj.SelectToken("prize_value") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000500"
                    Return False
                End If
                WinAmount_Ralnotro = jObj.SelectToken("prize_value")


                If jObj.SelectToken("next_draw_time_ut") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000600"
                    Return False
                End If
                ServerNextDrawTime_Ralnotro = jObj.SelectToken("next_draw_time_ut")

                ' Unlike its neighbours, manual_result_added is read without a presence check, so
                ' a missing token does not fail the call.
                Manual_Result_Added_Ralnotro = jObj.SelectToken("manual_result_added")

                If jObj.SelectToken("result_count") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000900"
                    Return False
                End If
                ServerResultsCount_Ralnotro = jObj.SelectToken("result_count")

                If jObj.SelectToken("lock_time") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00001000"
                    Return False
                End If
                ' A lock time of zero is replaced by 10. For example, "0" gives 10 and "25" gives
                ' 25. A non-numeric value makes CInt throw, which the general Catch turns into a
                ' False result.
                lock_time_Ralnotro = If(CInt(jObj.SelectToken("lock_time")) = 0, 10, CInt(jObj.SelectToken("lock_time")))

                If jObj.SelectToken("max_digits") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00001100"
                    Return False
                End If
                max_digits_Ralnotro = jObj.SelectToken("max_digits")

                If jObj.SelectToken("win_block") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00001200"
                    Return False
                End If
                win_block_Ralnotro = jObj.SelectToken("win_block")

                If DEBUG_MODE Then
                    System.Diagnostics.Debug.Print("Manual Setting " & ManualSetting_Ralnotro.ToString)
                    ' ResultsCount_Ralnotro is filled by ResultList, not by this response. These
                    ' prints therefore compare the locally loaded count with the server's count.
                    System.Diagnostics.Debug.Print("Current Results Count " & ResultsCount_Ralnotro.ToString)
                    System.Diagnostics.Debug.Print("Server Results Count " & ServerResultsCount_Ralnotro.ToString & vbNewLine)
                End If

                Return True
            Else
                Return False
            End If
        Catch jexp As JsonReaderException
            Prp_LastError = "Login failed, Error Code CAEE:80000100"
            Return False
        Catch expIO As System.Exception
            Prp_LastError = "Login failed due to error!"
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Fetches today's results and works out the next draw time. It then fills ResultLists with one
    ''' entry per returned item, in server order. The result is True only when at least one item was
    ''' processed.
    ''' </summary>
    Public Function ResultList(ByRef ResultLists() As StructResultList) As Boolean
        ' s has no declared type, so the SelectToken calls on it inside the loop are late-bound.
        Dim s
        ResultList = False

        Try
            Dim getResultbydate As String = "getResultbydate"
            ' todatee is the local date, for example "2024-03-05" in yyyy-MM-dd form.
            Dim APIArgument As String = "game_id=" & "1" & "&ret_id=" & TerminalSessID & "&todatee=" & Format(Now(), "yyyy-MM-dd")
            Dim ApiRequest As String
            ApiRequest = CallAPI(API_DOMAIN & getResultbydate, HTTP_Methods.GET_Method, APIArgument)
            Dim jObj As JObject = JObject.Parse(ApiRequest)
            API_Reponse_Valid = Validate_API_Response(ApiRequest, jObj)

            If API_Reponse_Valid = False Then
                ' An error text already present in Prp_LastError is kept. The generic code is used
                ' only when it is empty.
                If Prp_LastError = "" Then
                    Prp_LastError = "Getting results failed, Error Code CARL:00000100"
                End If
                Return False
            End If

            Dim utcTime As UInt64
            ' Seconds since the Unix epoch, computed from UTC. TotalSeconds is a Double and is
            ' rounded when stored in the UInt64.
            utcTime = (DateTime.UtcNow - New DateTime(1970, 1, 1, 0, 0, 0)).TotalSeconds()

            NextDrawTime_Ralnotro = jObj.SelectToken("next_draw_ut")


            ' When the server's next draw time is already past, it is moved forward in whole
            ' 300-second steps to the first slot at or after now. Example: next_draw_ut 1000 and
            ' now 1700 gives a gap of 700. 700 / 300 = 2.33, whose ceiling is 3, so the next draw
            ' becomes 1000 + 900 = 1900.
            If utcTime > NextDrawTime_Ralnotro Then 'that is pending draw issues!
                NextDrawTime_Ralnotro = NextDrawTime_Ralnotro + (Math.Ceiling((utcTime - NextDrawTime_Ralnotro) / 300) * 300)
            End If
            OldNextDrawTime_Ralnotro = NextDrawTime_Ralnotro

            ResultsCount_Ralnotro = jObj.SelectToken("result_count")


            ' The data token is re-parsed from its text into an array. If data is missing,
            ' ToString on Nothing throws and the Catch returns False.
            Dim array As JArray = JArray.Parse(jObj.SelectToken("data").ToString)

            ' With an empty array, the caller's ResultLists is left untouched and the function
            ' keeps its initial False.
            If array.Count > 0 Then
                Dim i As Integer = 0
                ResultLists = Nothing
                ' The array always has 288 slots whatever array.Count is. Slots past the last item
                ' keep default values. A 289th item raises an index exception, which the Catch
                ' turns into False.
                ReDim ResultLists(0 To 288 - 1)


                For Each s In array
                    Dim j As Integer = 0
                    j = i Mod 2

                    ' Colours alternate by position: index 0 is blue, 1 red, 2 blue, and so on.
                    If j = 0 Then ResultLists(i).color = "blue" Else ResultLists(i).color = "red"

                    If s.SelectToken("gamesession") IsNot Nothing Then ResultLists(i).timeslot = s.SelectToken("gamesession")


                    ' And evaluates both sides. A missing status or message therefore throws
                    ' rather than skipping the entry. Entries that are not successful keep only
                    ' their colour and timeslot.
                    If s.SelectToken("status").ToString = "1" And s.SelectToken("message").ToString = "success" Then


                        ' Only the first element of the entry's data is read. The multiplier is
                        ' copied only when it is not "1", and the remaining result fields are
                        ' copied only when they are non-empty.
                        If s.SelectToken("data").Item(0).SelectToken("multiple") <> "1" Then ResultLists(i).datax = s.SelectToken("data").Item(0).SelectToken("multiple")
                        If s.SelectToken("data").Item(0).SelectToken("1") <> "" Then ResultLists(i).datanumber = s.SelectToken("data").Item(0).SelectToken("1")
                        If s.SelectToken("data").Item(0).SelectToken("double_result") <> "" Then ResultLists(i).double_result = s.SelectToken("data").Item(0).SelectToken("double_result")
                        If s.SelectToken("data").Item(0).SelectToken("third_result") <> "" Then ResultLists(i).third_result = s.SelectToken("data").Item(0).SelectToken("third_result")
                        If s.SelectToken("data").Item(0).SelectToken("fourth_result") <> "" Then ResultLists(i).fourth_result = s.SelectToken("data").Item(0).SelectToken("fourth_result")

                    End If
                    ' i advances for every item, including unsuccessful ones, so each slot matches
                    ' the item's position in the server list.
                    i = i + 1
                Next
                ' After the loop the array is non-null with 288 entries, so reaching this point
                ' always yields True.
                If ResultLists IsNot Nothing Then
                    If ResultLists.Length > 0 Then
                        ResultList = True
                    End If
                End If
            End If

        Catch ex As Exception
            ResultList = False
            Prp_LastError = "Failed to send result list request! " & ex.Message
            Debug.Print(Prp_LastError)
        End Try
    End Function

    ''' <summary>
    ''' Fetches today's transactions of one bet type for this terminal. It validates the first
    ''' object of the returned array and hands its data list to FillStructBarcodeFromApiResponse.
    ''' That function's result becomes the return value.
    ''' </summary>
    Public Function Barcode(TypeOfBet As TypeOfBets, Game_ID As String, GetDate As String, ByRef BarcodeApiResponse() As StructBarcode) As Boolean
        Barcode = False
        Dim primaryKey As String = "<API_KEY>"
        Dim secondaryKey As String = "<API_SECRET>"

        Try
            Dim strAPI As String = "get_today_transaction"
            ' The bet type is sent as its enum member name, with each underscore replaced by a
            ' space.
            Dim APIArgument As String = "game_id=" & Game_ID & "&todatee=" & GetDate & "&usersss=" & TerminalSessID & "&type=" & TypeOfBet.ToString.Replace("_", " ")
            Dim ApiRequest As String
            ApiRequest = CallAPI(API_DOMAIN & strAPI, HTTP_Methods.GET_Method, APIArgument)
            Dim Jarr As JArray = JArray.Parse(ApiRequest)

            ' Only the first element is used. An empty top-level array throws here and the Catch
            ' returns False.
            Dim jObj As JObject = JObject.Parse(Jarr(0).ToString)

            API_Reponse_Valid = Validate_API_Response(ApiRequest, jObj)

            If API_Reponse_Valid = False Then
                If Prp_LastError = "" Then
                    Prp_LastError = "Getting results failed, Error Code CAB:00000100"
                End If
                Return False
            End If
            Dim array As JArray = JArray.Parse(jObj.SelectToken("data").ToString)
            If array.Count > 0 Then
                ' The fill routine receives the constant 1 and the bet type name. Whatever it
                ' returns is passed back unchanged.
                Barcode = FillStructBarcodeFromApiResponse(array, BarcodeApiResponse, 1, TypeOfBet.ToString)
            Else
                Prp_LastError = "No Data"
                Return False
            End If

        Catch exJson As JsonReaderException
            Prp_LastError = "System Error, Error Code CAB:80000100"
        Catch ex As Exception
            Barcode = False
            Prp_LastError = "Failed to send sale request! " & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Looks up a ticket by barcode and returns its draw date, print time and data text through the
    ''' optional ByRef parameters. Callers that omit them still get the pass/fail result and
    ''' Prp_LastError.
    ''' </summary>
    Public Function RePrintTicket(Barcode As String, Game_ID As String, Optional ByRef DrawDate As String = Nothing, Optional ByRef TicketPrintTime As String = Nothing, Optional ByRef Values As String = Nothing) As Boolean
        RePrintTicket = False
        Dim apiKey As String = "<API_KEY>"
        Dim secretKey As String = "<API_SECRET>"

        Try
            Dim strAPI As String = "get_bet_details"
            Dim APIArgument As String = "game_id=" & Game_ID & "&barcode=" & Barcode
            Dim ApiRequest As String
            ApiRequest = CallAPI(API_DOMAIN & strAPI, HTTP_Methods.GET_Method, APIArgument)
            Dim jObj As JObject = JObject.Parse(ApiRequest)
            API_Reponse_Valid = Validate_API_Response(ApiRequest, jObj)

            If API_Reponse_Valid = False Then
                ' On an invalid response the server's own message becomes the error text when one
                ' is present.
                If jObj.SelectToken("message") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAPT:00000100"
                    Return False
                Else
                    Prp_LastError = jObj.SelectToken("message")
                    Return False
                End If
            End If

            ' The outputs are filled one by one, so a later missing field can return False after
            ' DrawDate or TicketPrintTime has already been written.
            If jObj.SelectToken("DrawDate") Is Nothing Then
                Prp_LastError = "System Error, Error Code CAPT:00000200"
                Return False
            End If
            DrawDate = jObj.SelectToken("DrawDate")


            If jObj.SelectToken("TicketPrintTime") Is Nothing Then
                Prp_LastError = "System Error, Error Code CAPT:00000300"
                Return False
            End If
            TicketPrintTime = jObj.SelectToken("TicketPrintTime")



            If jObj.SelectToken("data") Is Nothing Then
                Prp_LastError = "System Error, Error Code CAPT:00000400"
                Return False
            End If
            Values = jObj.SelectToken("data")


            ' Neither Catch below assigns the result, so any exception returns the initial False.
            Return True
        Catch exJson As JsonReaderException
            Prp_LastError = "System Error, Error Code CAC:80000100"
        Catch exio As Exception
            Prp_LastError = "PrintTicket failed due to error! " & exio.Message
        End Try
    End Function

    ''' <summary>
    ''' Claims a winning ticket for this terminal. Unlike the other calls it skips
    ''' Validate_API_Response and reads status and message directly.
    ''' </summary>
    Public Function Claim(Barcode As String, Game_ID As String, Optional ByRef WonPoints As String = Nothing) As Boolean
        Claim = False
        Dim apiKey As String = "<API_KEY>"
        Dim secretKey As String = "<API_SECRET>"

        Dim strAPI As String = "claim_ticket"
        Dim APIArgument As String = "game_id=" & Game_ID & "&id=" & Barcode & "&usersss=" & TerminalSessID


        Try
            Dim ApiRequest As String = CallAPI(API_DOMAIN & strAPI, HTTP_Methods.GET_Method, APIArgument)
            Dim Jobj As JObject = JObject.Parse(ApiRequest)

            If Jobj.SelectToken("status") Is Nothing Then
                Prp_LastError = "System Error, Error Code CAC:0000100"
                Return False
            End If

            If Jobj.SelectToken("message") Is Nothing Then
                Prp_LastError = "System Error, Error Code CAC:0000200"
                Return False
            Else
                ' The server message is stored before status is examined. Prp_LastError therefore
                ' holds it even after a successful claim.
                Prp_LastError = Jobj.SelectToken("message")
            End If

            ' Status "0" fails with the server message. "1" requires points and credits them. Any
            ' other value sets a generic code and falls through to the initial False.
            Select Case Jobj.SelectToken("status").ToString
                Case "0"
                    Return False
                Case "1"
                    If Jobj.SelectToken("points") Is Nothing Then
                        Prp_LastError = "System Error, Error Code CAC:0000300"
                        Return False
                    End If
                    WonPoints = Jobj.SelectToken("points")
                    ' The local balance is raised by the claimed points. For example, Balance 100
                    ' with points "25.5" becomes 125.5. A non-numeric value throws after WonPoints
                    ' has already been set, and the general Catch returns False.
                    Balance = Balance + CDbl(Jobj.SelectToken("points"))

                    Return True

                Case Else
                    Prp_LastError = "System Error, Error Code CAC:0000400"
            End Select


        Catch exJson As JsonReaderException
            Prp_LastError = "System Error, Error Code CAC:80000100"
        Catch ex As Exception
            Prp_LastError = "Cancel failed due to error! " & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Cancels a ticket by order id. The response is an array, and only its first object is read.
    ''' Success depends solely on status being "1".
    ''' </summary>
    Public Function Cancel(Barcode As String, Game_ID As String, TypeOfBets As ClsAPI.TypeOfBets, ByRef BarcodeApiResponse() As ClsAPI.StructBarcode) As Boolean
        Cancel = False
        Dim apiKey As String = "<API_KEY>"
        Dim secretKey As String = "<API_SECRET>"


        Dim strAPI As String = "cancle_ticket"
        Dim APIArgument As String = "game_id=" & Game_ID & "&ord_id=" & Barcode


        Try
            Dim ApiRequest As String = CallAPI(API_DOMAIN & strAPI, HTTP_Methods.GET_Method, APIArgument)
            Dim jarr As JArray = JArray.Parse(ApiRequest)
            ' An empty array throws here and is handled by the general Catch, giving False.
            Dim jobj As JObject = JObject.Parse(jarr(0).ToString)

            If jobj.SelectToken("status") Is Nothing Then
                Prp_LastError = "System Error, Error Code CACN:0000100"
                Return False
            End If

            If jobj.SelectToken("message") Is Nothing Then
                Prp_LastError = "System Error, Error Code CACN:0000200"
                Return False
            Else
                ' As in Claim, the server message stays in Prp_LastError for both success and
                ' failure.
                Prp_LastError = jobj.SelectToken("message")
            End If

            ' Only "1" counts as cancelled. "0" keeps the server message, while other values
            ' replace it with a generic code.
            Select Case jobj.SelectToken("status").ToString
                Case "0"
                    Return False
                Case "1"
                    Return True
                Case Else
                    Prp_LastError = "System Error, Error Code CACN:0000300"
                    Return False
            End Select

        Catch exJson As JsonReaderException
            Prp_LastError = "System Error, Error Code CAC:80000100"
        Catch ex As Exception
            Prp_LastError = "Cancel failed due to error! " & ex.Message
        End Try
    End Function


End Class
