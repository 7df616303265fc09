' Wraps the 2-digit game's server calls on top of the inherited API class. Each method sends a GET
' through CallAPI with game_id=1 and the terminal session id, parses the reply as JSON, and
' continues only if Validate_API_Response accepts it. GetGameOptions copies game settings into the
' shared Ralnotro globals. ResultList fills a fixed 150-slot list for today's date and advances
' the shared next-draw time. Result builds a growing array for a caller-given date. Failures
' return False, and the message for the caller goes in Prp_LastError.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class ClsAPI_2Digit
    Inherits Ralnotro.ClsAPI
    ''' <summary>
    ''' Base URL that each method appends its endpoint name to; it is set once in the constructor.
    ''' </summary>
    Private ReadOnly API_DOMAIN As String

    Public Sub New()
        API_DOMAIN = "https://draws.example/game_api/"
    End Sub


#Region "GameOptions"
    ''' <summary>
    ''' Loads the current game options and returns True only when every required key is present and
    ''' converts; the values go straight into shared globals rather than being returned.
    ''' </summary>
    Function GetGameOptions() As Boolean

        Try
            Dim method As String = "getGameOptions"
            Dim params As String = "game_id=1&ret_id=" & TerminalSessID
            Dim apiResponse As String = CallAPI(API_DOMAIN & method, ClsAPI.HTTP_Methods.GET_Method, params)
            Dim obj As JObject = JObject.Parse(apiResponse)
            obj = JObject.Parse(apiResponse)
            ' The validation outcome is also kept in API_Reponse_Valid, so it can be read after
            ' the call.
            API_Reponse_Valid = Validate_API_Response(apiResponse, obj)
            If API_Reponse_Valid Then
                ' Required keys are checked one at a time in this order, and the first missing key
                ' stops the method with its own error code. Globals assigned before that point
                ' keep their new values.
                If obj.SelectToken("ticket_number") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000100"
                    Return False
                End If
                ' JToken converts implicitly to each target type. A value that cannot convert
                ' throws and ends in the general catch below.
                Ralnotro.LastResultFromServer_2Digit = obj.SelectToken("ticket_number")

                If obj.SelectToken("manual_set") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000200"
                    Return False
                End If
                ' Each flag is reset to False first, so only the exact string "1" turns it on; "0"
                ' or any other value leaves it off.
                Ralnotro.ManualSetting_2Digit = False
                If obj.SelectToken("manual_set") = "1" Then Ralnotro.ManualSetting_2Digit = True

                'Show animation if result is not be set manually
                Ralnotro.ShowDrawAnimation_2Digit = Not (Ralnotro.ManualSetting_2Digit)
                If obj.SelectToken("block") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000300"
                    Return False
                End If
                Ralnotro.blockResults_2Digit = False
                If obj.SelectToken("block") = "1" Then Ralnotro.blockResults_2Digit = True

                If obj.SelectToken("auto_claim") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000400"
                    Return False
                End If
                Ralnotro.auto_claim = False
                If obj.SelectToken("auto_claim") = "1" Then Ralnotro.auto_claim = True

                If obj.SelectToken("prize_value") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000500"
                    Return False
                End If
                Ralnotro.WinAmount_2Digit = obj.SelectToken("prize_value")

                If obj.SelectToken("next_draw_time_ut") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000600"
                    Return False
                End If


                If obj.SelectToken("next_draw_time_ut") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000700"
                    Return False
                End If
                Ralnotro.ServerNextDrawTime_2Digit = obj.SelectToken("next_draw_time_ut")
                ' manual_result_added is not checked for presence, so a missing key leaves
                ' Manual_Result_Added_2Digit as Nothing.
                Ralnotro.Manual_Result_Added_2Digit = obj.SelectToken("manual_result_added")

                If obj.SelectToken("result_count") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000900"
                    Return False
                End If
                Ralnotro.ServerResultsCount_2Digit = obj.SelectToken("result_count")

                If obj.SelectToken("lock_time") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00001000"
                    Return False
                End If
                ' A lock_time of 0 falls back to 10: "0" gives 10 and "25" gives 25. A non-numeric
                ' value throws into the catch.
                Ralnotro.lock_time = If(CInt(obj.SelectToken("lock_time")) = 0, 10, CInt(obj.SelectToken("lock_time")))

                If obj.SelectToken("max_digits") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00001100"
                    Return False
                End If
                Ralnotro.max_digits = obj.SelectToken("max_digits")


                If obj.SelectToken("win_block") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00001200"
                    Return False
                End If
                Ralnotro.win_block = obj.SelectToken("win_block")

                ' Prints the local count beside the server count so that a mismatch is visible.
                If DEBUG_MODE Then
                    Debug.Print("Manual Setting " & Ralnotro.ManualSetting_2Digit.ToString())
                    Debug.Print("Current Results Count " & Ralnotro.ResultsCount_2Digit.ToString())
                    Debug.Print("Server Results Count " & Ralnotro.ServerResultsCount_2Digit.ToString() & vbNewLine)
                End If

                Return True
            End If
            ' Reached only when validation fails, and Prp_LastError is not set at this point.
            Return False
        Catch ex As JsonReaderException
            Prp_LastError = "Login failed, Error Code CAEE:80000100"
            Return False
        Catch ex As Exception
            Prp_LastError = "Login failed due to error!"
            Return False
        End Try
    End Function
#End Region

#Region "Results List"
    ''' <summary>
    ''' Fetches today's results into ResultLists and refreshes the shared next-draw time and result
    ''' count; it returns True only when the server sent at least one entry.
    ''' </summary>
    Function ResultList(ByRef ResultLists() As StructResultList) As Boolean
        ResultList = False
        Const key = "YOUR_API_KEY"
        Const salt = "YOUR_API_SALT"
        Dim X As Object

        Try
            Dim method As String = "getResultbydate"
            ' The date comes from local time, so "today" is the terminal's own calendar day.
            Dim params As String = "game_id=1&ret_id=" & TerminalSessID & "&todatee=" & Format(Now, "yyyy-MM-dd")

            Dim apiResponse As String = CallAPI(API_DOMAIN & method, ClsAPI.HTTP_Methods.GET_Method, params)
            Dim obj As JObject = JObject.Parse(apiResponse)
            API_Reponse_Valid = Validate_API_Response(apiResponse, obj)

            If Not API_Reponse_Valid Then
                If Prp_LastError = "" Then Prp_LastError = "Getting results failed, Error Code CARL:00000100"
                Return False
            End If

            ' Seconds since the Unix epoch in UTC, with the fraction rounded by CULng.
            Dim currentUT As ULong = CULng((DateTime.UtcNow - New DateTime(1970, 1, 1, 0, 0, 0)).TotalSeconds)
            NextDrawTime_2Digit = obj.SelectToken("next_draw_ut")

            ' A next draw already in the past is pushed to the next 360-second boundary after now.
            ' With next 1000 and now 1500, ceiling(500/360) is 2, so the result is 1000+720=1720.
            ' A time equal to now is left as it is.
            If currentUT > NextDrawTime_2Digit Then
                NextDrawTime_2Digit = NextDrawTime_2Digit + Math.Ceiling((currentUT - NextDrawTime_2Digit) / (6 * 60)) * (6 * 60)
            End If

            ' Both shared draw-time globals end up holding the same adjusted value.
            OldNextDrawTime_2Digit = NextDrawTime_2Digit
            ResultsCount_2Digit = obj.SelectToken("result_count")

            ' If data is missing, SelectToken returns Nothing and the ToString call throws into
            ' the catch.
            Dim arrOrg As JArray = JArray.Parse(obj.SelectToken("data").ToString())
            ' An empty data array skips everything below and returns False without changing
            ' ResultLists or Prp_LastError.
            If arrOrg.Count > 0 Then
                Dim i As Integer = 0
                ResultLists = Nothing
                ' The list is replaced with 150 blank slots, indexes 0 to 149. A 151st entry
                ' throws and the whole call fails through the catch, while unused slots stay
                ' blank.
                ReDim ResultLists(149)

                ' X is declared as Object, so the SelectToken calls on it are late bound.
                For Each X In arrOrg
                    Dim Remainder As Integer
                    Remainder = i Mod 2
                    ' Rows alternate blue for even and red for odd positions, and every entry is
                    ' counted, including failed ones.
                    If Remainder = 0 Then
                        ResultLists(i).color = "blue"
                    Else
                        ResultLists(i).color = "red"
                    End If
                    If X.SelectToken("gamesession") IsNot Nothing Then
                        ResultLists(i).timeslot = CStr(X.SelectToken("gamesession"))
                    End If
                    ' And evaluates both sides, so an entry missing status or message throws and
                    ' aborts the whole list. Only the first object of each entry's inner data
                    ' array is read.
                    If X.SelectToken("status").ToString = "1" And X.SelectToken("message").ToString = "success" Then
                        ' A multiple of "1" is not stored, which leaves datax at its default;
                        ' empty values for the other fields are skipped the same way.
                        If X.SelectToken("data").Item(0).SelectToken("multiple") <> "1" Then ResultLists(i).datax = CStr(X.SelectToken("data").Item(0).SelectToken("multiple"))
                        If X.SelectToken("data").Item(0).SelectToken("1") <> "" Then ResultLists(i).datanumber = CStr(X.SelectToken("data").Item(0).SelectToken("1"))
                        If X.SelectToken("data").Item(0).SelectToken("double_result") <> "" Then ResultLists(i).double_result = CStr(X.SelectToken("data").Item(0).SelectToken("double_result"))
                        If X.SelectToken("data").Item(0).SelectToken("third_result") <> "" Then ResultLists(i).third_result = CStr(X.SelectToken("data").Item(0).SelectToken("third_result"))
                        If X.SelectToken("data").Item(0).SelectToken("fourth_result") <> "" Then ResultLists(i).fourth_result = CStr(X.SelectToken("data").Item(0).SelectToken("fourth_result"))

                    End If
                    i += 1
                Next
                ' With a non-empty data array this is always True, because ResultLists was just
                ' given 150 slots.
                If Not (ResultLists Is Nothing) Then
                    If ResultLists.Length > 0 Then Return True
                End If
            End If
        Catch ex As Exception
            ResultList = False
            Prp_LastError = "Failed to send result list request! " & ex.Message
            Debug.Print(Prp_LastError)
        End Try
    End Function
#End Region

#Region "Result"
    ''' <summary>
    ''' Fetches results for strdate into an array sized to the kept entries; it returns True when at
    ''' least one entry is kept.
    ''' </summary>
    Function Result(strdate As String, ByRef ResultApiResponse() As StructResult) As Boolean
        Result = False
        Const key = "YOUR_API_KEY"
        Const salt = "YOUR_API_SALT"
        Dim x As Object

        Try

            Dim method As String = "getResultbydate"
            ' strdate is appended to the query as given, unlike ResultList, which formats Now
            ' itself.
            Dim params As String = "game_id=1&ret_id=" & TerminalSessID & "&todatee=" & strdate

            Dim apiResponse As String = CallAPI(API_DOMAIN & method, ClsAPI.HTTP_Methods.GET_Method, params)
            Dim obj As JObject = JObject.Parse(apiResponse)
            API_Reponse_Valid = Validate_API_Response(apiResponse, obj)

            If Not API_Reponse_Valid Then
                If Prp_LastError = "" Then Prp_LastError = "Getting results failed, Error Code CARL:00000100"
                Return False
            End If
            Dim arrOrg As JArray = JArray.Parse(obj.SelectToken("data").ToString())
            If arrOrg.Count > 0 Then
                Dim i As Integer = 0
                ' The output is reset here, so if every entry is skipped it comes back as Nothing
                ' and the method returns False.
                ResultApiResponse = Nothing
                For Each x In arrOrg
                    ' An entry is skipped only when status is "0" and message is not "success";
                    ' status "2" with message "error" is still kept.
                    If x.SelectToken("status").ToString = "0" And x.SelectToken("message").ToString <> "success" Then
                    Else

                        ' The array grows by one slot per kept entry. ReDim (0) makes the first
                        ' slot, and later ReDim Preserve to the current length adds one, with i
                        ' reset to the new last index. With two kept entries the length goes from
                        ' 1 to 2, and i is 1 before the increment.
                        If i = 0 Then
                            ReDim ResultApiResponse(0)
                        ElseIf i <> 0 Then
                            ReDim Preserve ResultApiResponse(ResultApiResponse.Length)
                            i = ResultApiResponse.Length - 1
                        End If
                        ' gamesession is read without a presence check.
                        ResultApiResponse(i).TimeStamp = x.SelectToken("gamesession")
                        ' Unlike ResultList, a multiple of "1" is written as Bonus "0" and missing
                        ' extra results become empty strings, so every kept slot has these fields
                        ' set.
                        If x.SelectToken("data").Item(0).SelectToken("multiple") <> "1" Then
                            ResultApiResponse(i).Bonus = x.SelectToken("data").Item(0).SelectToken("multiple")
                        Else
                            ResultApiResponse(i).Bonus = "0"
                        End If
                        If x.SelectToken("data").Item(0).SelectToken("1") <> "" Then
                            ResultApiResponse(i).ResultVal = x.SelectToken("data").Item(0).SelectToken("1")
                        End If
                        If x.SelectToken("data").Item(0).SelectToken("double_result") <> "" Then
                            ResultApiResponse(i).double_result = x.SelectToken("data").Item(0).SelectToken("double_result")
                        Else
                            ResultApiResponse(i).double_result = ""
                        End If
                        If x.SelectToken("data").Item(0).SelectToken("third_result") <> "" Then
                            ResultApiResponse(i).third_result = x.SelectToken("data").Item(0).SelectToken("third_result")
                        Else
                            ResultApiResponse(i).third_result = ""
                        End If
                        If x.SelectToken("data").Item(0).SelectToken("fourth_result") <> "" Then
                            ResultApiResponse(i).fourth_result = x.SelectToken("data").Item(0).SelectToken("fourth_result")
                        Else
                            ResultApiResponse(i).fourth_result = ""
                        End If

                        i += 1
                    End If

                Next
                If Not (ResultApiResponse Is Nothing) Then
                    If ResultApiResponse.Length > 0 Then Return True
                End If
            End If
        Catch ex As Exception
            Result = False
            Prp_LastError = "Failed to send result list request! " & ex.Message
            Debug.Print(Prp_LastError)
        End Try
    End Function
#End Region
End Class
