Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Security.Cryptography

''' <summary>
''' Wraps three GET calls to the terminal API for game_id 4: the current game options, today's
''' result list and the results for a chosen date. Each method builds a query string, sends it
''' through the inherited CallAPI, parses the reply with Newtonsoft JObject and passes it to
''' Validate_API_Response before reading any field. GetGameOptions and ResultList write module-level
''' Pick3 values such as the last result, manual flag, prize, draw times and counts, while Result
''' fills only the caller's array. On failure the methods set Prp_LastError and return False instead
''' of throwing.
''' </summary>
Public Class ClsAPI_Pick3

    Inherits ClsAPI


    ''' <summary>
    ''' Endpoint names are appended directly to this string, so it must keep its trailing slash.
    ''' </summary>
    Private ReadOnly API_DOMAIN As String = "https://draws.example/terminal_api/" 'Terminal API, over HTTPS as the 2 Digit and Dice games reach this host

    Public Function GetGameOptions() As Boolean


        Try


            Dim API_Name As String = "getGameOptions"
            ' ret_id carries TerminalSessID, so the session value must be set before this call.
            Dim api_paramters As String = "game_id=4&ret_id=" & TerminalSessID
            Dim API_Response As String = CallAPI(API_DOMAIN & API_Name, HTTP_Methods.GET_Method, api_paramters)

            Dim JResponse As JObject = JObject.Parse(API_Response)

            JResponse = JObject.Parse(API_Response)
            API_Reponse_Valid = Validate_API_Response(API_Response, JResponse)

            If API_Reponse_Valid Then

                ' Each required field is checked in turn, and the method stops with its own error
                ' code at the first missing one. Values read before that point stay written to the
                ' globals, so a reply missing manual_set still updates LastResultFromServer_Pick3.
                If JResponse.SelectToken("ticket_number") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000100"
                    Return False
                End If

                LastResultFromServer_Pick3 = JResponse.SelectToken("ticket_number")

                If JResponse.SelectToken("manual_set") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000200"
                    Return False
                End If

                ManualSetting_Pick3 = False
                ' Only the string "1" turns manual mode on, and the draw animation is shown only
                ' when manual mode is off.
                If JResponse.SelectToken("manual_set") = "1" Then ManualSetting_Pick3 = True
                ShowDrawAnimation_Pick3 = Not ManualSetting_Pick3

                If JResponse.SelectToken("prize_value") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000300"
                    Return False
                End If
                WinAmount_Pick3 = JResponse.SelectToken("prize_value")

                If JResponse.SelectToken("next_draw_time_ut") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000400"
                    Return False
                End If

                If JResponse.SelectToken("next_draw_time_ut") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000500"
                    Return False
                End If

                ServerNextDrawTime_Pick3 = JResponse.SelectToken("next_draw_time_ut")
                ' Unlike the fields around it, manual_result_added is read without a presence
                ' check.
                Manual_Result_Added_Pick3 = JResponse.SelectToken("manual_result_added")

                If JResponse.SelectToken("result_count") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000700"
                    Return False
                End If

                ServerResultsCount_Pick3 = JResponse.SelectToken("result_count")
                If DEBUG_MODE Then
                End If

                Return True

            Else
                Return False
            End If
        Catch jex As JsonReaderException
            Prp_LastError = "Login failed, Error Code CAEE:80000100"
            Return False
        Catch ex As Exception
            Prp_LastError = "Login failed due to error!"
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns True only when the day's data array has at least one entry. An invalid reply, an
    ''' empty array or an exception leaves the result False, and only the invalid and exception
    ''' paths set an error message.
    ''' </summary>
    Public Function ResultList(ByRef ResultLists() As StructResultList) As Boolean
        ResultList = False
        Dim key As String = "YOUR_API_KEY"
        Dim IV As String = "YOUR_API_IV"

        Try


            Dim API_Name As String = "getResultbydate"
            ' The date comes from the local clock in yyyy-MM-dd form, so it asks for today's
            ' results.
            Dim api_paramters As String = "game_id=4&todatee=" & Format(Date.Now, "yyyy-MM-dd")

            Dim API_Response As String = CallAPI(API_DOMAIN & API_Name, HTTP_Methods.GET_Method, api_paramters)

            Dim JResponse As JObject = JObject.Parse(API_Response)

            API_Reponse_Valid = Validate_API_Response(API_Response, JResponse)

            If Not API_Reponse_Valid Then
                If Prp_LastError = "" Then Prp_LastError = "Getting results failed, Error Code CARL:00000100"
                Return False
            End If
            ' Seconds since the Unix epoch in UTC, rounded to a whole number by the conversion to
            ' UInt64.
            Dim CurrentTimeStampUnix As UInt64 = (DateTime.UtcNow - New DateTime(1970, 1, 1, 0, 0, 0)).TotalSeconds
            NextDrawTime_Pick3 = JResponse.SelectToken("next_draw_ut")
            If (CurrentTimeStampUnix > NextDrawTime_Pick3) Then 'In case server time stamp is less than current time then roll forward instead of setting it to zero
                ' A stale draw time is moved forward in whole 300-second steps to the first slot
                ' at or after now. With now at 1001 and next_draw_ut at 700, the difference is
                ' 301, 301/300 rounds up to 2, and the result is 700 + 600 = 1300.
                NextDrawTime_Pick3 = NextDrawTime_Pick3 + (Math.Ceiling((CurrentTimeStampUnix - NextDrawTime_Pick3) / 300) * 300)
            End If
            OldNextDrawTime_Pick3 = NextDrawTime_Pick3
            ResultsCount_Pick3 = JResponse.SelectToken("result_count")
            ' If data is absent, the ToString call throws and the catch below returns False.
            Dim JData As JArray = JArray.Parse(JResponse.SelectToken("data").ToString)

            If JData.Count > 0 Then
                Dim i As Integer = 0
                ResultLists = Nothing
                ' The array has 180 slots (0 to 179). A day with more entries goes out of range,
                ' which the catch turns into a False result.
                ReDim ResultLists(179) 'store all results in a day

                For Each item As Object In JData
                    ' Rows alternate colour by position: even indexes are black and odd indexes
                    ' are red.
                    Dim J As Integer = i Mod 2
                    Select Case J
                        Case 0
                            ResultLists(i).color = "black"
                        Case Else
                            ResultLists(i).color = "red"
                    End Select

                    If (item.SelectToken("gamesession")) IsNot Nothing Then ResultLists(i).timeslot = item.SelectToken("gamesession")

                    ' Only entries with status "1" and message "success" get a multiplier and a
                    ' number. Other rows keep just their colour and time slot.
                    If item.SelectToken("status").ToString = "1" And item.SelectToken("message").ToString = "success" Then
                        ' A multiplier of "1" is not stored, so datax stays Nothing for plain
                        ' results.
                        If item.SelectToken("data").Item(0).SelectToken("multiple") <> "1" Then ResultLists(i).datax = item.SelectToken("data").Item(0).SelectToken("multiple")
                        If item.SelectToken("data").Item(0).SelectToken("1") <> "" Then
                            ResultLists(i).datanumber = item.SelectToken("data").Item(0).SelectToken("1")
                        End If
                    End If
                    i += 1
                Next

                If Not ResultLists Is Nothing Then
                    If ResultLists.Length > 0 Then Return True
                End If
            End If

        Catch eX As Exception
            ResultList = False
            Prp_LastError = "Failed to send result list request! " & eX.Message
            System.Diagnostics.Debug.Print(Prp_LastError)
        End Try
    End Function

    ''' <summary>
    ''' ResultList fills only color, timeslot, datax and datanumber. TimeStamp, Value and Bonus keep
    ''' their default values.
    ''' </summary>
    Structure StructResultList
        Dim TimeStamp As UInt64
        Dim Value As Integer
        Dim Bonus As Integer
        Dim color As String
        Dim datax As String 'data multiple for pick 3
        Dim timeslot As String
        Dim datanumber As String 'number win
    End Structure

    ''' <summary>
    ''' strdate is placed into the query unchanged, so the caller must give it in the format the
    ''' server expects, such as the yyyy-MM-dd form ResultList sends.
    ''' </summary>
    Public Function Result(ByVal strdate As String, ByRef ResultApiResponse() As StructResult) As Boolean
        Result = False

        Dim key As String = "YOUR_API_KEY"
        Dim IV As String = "YOUR_API_IV"

        Try
            Dim API_Name As String = "getResultbydate"

            Dim api_paramters As String = "game_id=4&todatee=" & strdate

            Dim API_Response As String = CallAPI(API_DOMAIN & API_Name, HTTP_Methods.GET_Method, api_paramters)

            Dim JResponse As JObject = JObject.Parse(API_Response)

            API_Reponse_Valid = Validate_API_Response(API_Response, JResponse)

            If Not API_Reponse_Valid Then
                If Prp_LastError = "" Then Prp_LastError = "Getting results failed, Error Code CARL:00000100"
                Return False
            End If

            Dim JData As JArray = JArray.Parse(JResponse.SelectToken("data").ToString)

            If JData.Count > 0 Then
                Dim i As Integer = 0
                ResultApiResponse = Nothing

                For Each item As Object In JData
                    ' An entry is skipped only when status is "0" and the message is not
                    ' "success". Any other combination is stored.
                    If item.SelectToken("status").ToString = "0" And item.SelectToken("message").ToString <> "success" Then
                    Else

                        ' The array grows by one element for each stored entry, and i is reset to
                        ' the new last index, so entries fill it in order with no gaps.
                        If i = 0 Then
                            ReDim ResultApiResponse(0)
                        ElseIf i <> 0 Then
                            ReDim Preserve ResultApiResponse(ResultApiResponse.Length)
                            i = ResultApiResponse.Length - 1
                        End If

                        ResultApiResponse(i).TimeStamp = item.SelectToken("gamesession")

                        If item.SelectToken("data").Item(0).SelectToken("multiple") <> "1" Then
                            ResultApiResponse(i).Bonus = item.SelectToken("data").Item(0).SelectToken("multiple")
                        Else
                            ' A multiplier of "1" is recorded as bonus "0"; any other value is
                            ' copied as it is.
                            ResultApiResponse(i).Bonus = "0"
                        End If

                        If item.SelectToken("data").Item(0).SelectToken("1") <> "" Then
                            ResultApiResponse(i).ResultVal = item.SelectToken("data").Item(0).SelectToken("1")
                        End If

                        i += 1
                    End If
                Next

                If Not ResultApiResponse Is Nothing Then
                    If ResultApiResponse.Length > 0 Then Return True
                End If
            End If

        Catch eX As Exception
            Result = False
            Prp_LastError = "Failed to send result list request! " & eX.Message
            System.Diagnostics.Debug.Print(Prp_LastError)
        End Try
    End Function

    Structure StructResult
        Dim ResultVal As String
        Dim TimeStamp As String
        Dim Bonus As String
    End Structure

End Class
