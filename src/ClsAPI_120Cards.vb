' Wraps three GET requests to a draw service for one game. Each request is built from the base
' address set in the constructor plus a method name and a query string, parsed with Json.NET, and
' checked by the inherited Validate_API_Response before any field is read. GetGameOptions copies
' session settings into shared inherited fields. ResultList and Result both query results by date:
' the first fetches today's results into a fixed array of StructResultList, the second fetches a
' caller-given date into a growing array of StructResult. On failure each returns False, and their
' catch blocks record a message in Prp_LastError instead of rethrowing.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Security.Cryptography
Public Class ClsAPI_120Cards
    Inherits ClsAPI
    ''' <summary>
    ''' One row filled by ResultList. Only timeslot, datax, datanumber, card and color are assigned
    ''' there.
    ''' </summary>
    Public Structure StructResultList
        Public TimeStamp As ULong
        Public Value As Integer
        Public Bonus As Integer
        Public color As String
        Public card As String
        Public datax As String
        Public timeslot As String
        Public datanumber As String
    End Structure
    ''' <summary>
    ''' One kept draw filled by Result. Every field holds the text form of a JSON token.
    ''' </summary>
    Public Structure StructResult
        Public ResultCard As String
        Public ResultVal As String
        Public TimeStamp As String
        Public Bonus As String
    End Structure
    Private ReadOnly API_DOMAIN As String
    Public Sub New()
        API_DOMAIN = "http://draws-service.example/game_api/"
    End Sub
    ''' <summary>
    ''' Returns True only when validation passes and every required key is present.
    ''' </summary>
    Public Function GetGameOptions() As Boolean
        Dim methodName As String = "getGameOptions"
        Try

            ' TerminalSessID comes from the base class, so the options are tied to the current
            ' terminal session.
            Dim arguments As String = "game_id=2&ret_id=" & TerminalSessID
            Dim Response As String = CallAPI(API_DOMAIN & methodName, HTTP_Methods.GET_Method, arguments)
            Dim API_JSON As JObject = JObject.Parse(Response)
            API_JSON = JObject.Parse(Response)
            ' The outcome is stored in the inherited API_Reponse_Valid field, so later code sees
            ' the result of the most recent call.
            API_Reponse_Valid = Validate_API_Response(Response, API_JSON)
            If API_Reponse_Valid = True Then
                ' Keys are checked in order, and the first missing one returns with its own error
                ' code. Values copied before that point stay in the shared fields.
                If API_JSON.SelectToken("ticket_number") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000100"
                    Return False
                Else
                    LastResultFromServer_120Cards = API_JSON.SelectToken("ticket_number")
                End If
                If API_JSON.SelectToken("manual_set") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000200"
                    Return False
                Else
                    ManualSetting_120Cards = False
                    ' Only the exact value "1" turns manual mode on. Any other value, such as "0",
                    ' leaves it off and the draw animation on.
                    If API_JSON.SelectToken("manual_set") = "1" Then ManualSetting_120Cards = True
                    ShowDrawAnimation_120Cards = Not ManualSetting_120Cards
                End If
                If API_JSON.SelectToken("prize_value") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000300"
                    Return False
                Else
                End If
                If API_JSON.SelectToken("next_draw_time_ut") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000400"
                    Return False
                Else
                End If
                If API_JSON.SelectToken("next_draw_time_ut") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000500"
                    Return False
                Else
                    ServerNextDrawTime_120Cards = API_JSON.SelectToken("next_draw_time_ut")

                End If
                ' Read without a presence check, unlike the keys around it.
                Manual_Result_Added_120Cards = API_JSON.SelectToken("manual_result_added")
                If API_JSON.SelectToken("result_count") Is Nothing Then
                    Prp_LastError = "System Error, Error Code CAGGO:00000700"
                    Return False
                Else
                    ServerResultsCount_120Cards = API_JSON.SelectToken("result_count")
                End If
                Return True
            Else
                Return False
            End If
        Catch ex As JsonReaderException
            Prp_LastError = "Login failed, Error Code CAEE:80000100"
            Return False
        Catch ex As Exception
            Prp_LastError = "Login failed due to error!"
            Return False
        End Try
    End Function
    Public Function ResultList(ByRef ResultLists() As StructResultList) As Boolean
        Try
            Dim methodName As String = "getResultbydate"
            ' The date comes from the local clock, not UTC.
            Dim arguments As String = "game_id=2&todatee=" & Format(Now, "yyyy-MM-dd")
            Dim Response As String = CallAPI(API_DOMAIN & methodName, HTTP_Methods.GET_Method, arguments)
            Dim API_JSON As JObject = JObject.Parse(Response)
            API_Reponse_Valid = Validate_API_Response(Response, API_JSON)
            If API_Reponse_Valid = False Then
                If Prp_LastError = "" Then Prp_LastError = "Getting results failed, Error Code CARL:00000100"
                Return False
            Else
                ' Seconds since the Unix epoch in UTC, converted to ULong for comparison with the
                ' server's draw time.
                Dim Timestamp As ULong = (DateTime.UtcNow - New DateTime(1970, 1, 1, 0, 0, 0)).TotalSeconds
                NextDrawTime_120Cards = API_JSON.SelectToken("next_draw_ut")
                ' If the server's next draw is already past, it is advanced by whole 360-second
                ' steps to the first slot not before now. Example: next_draw_ut 1000 and now 1500
                ' gives a difference of 500, 500/360 = 1.39, ceiling 2, so the next draw becomes
                ' 1000 + 720 = 1720.
                If Timestamp > NextDrawTime_120Cards Then
                    NextDrawTime_120Cards = NextDrawTime_120Cards + (Math.Ceiling((Timestamp - NextDrawTime_120Cards) / 360) * 360)
                End If
                OldNextDrawTime_120Cards = NextDrawTime_120Cards
                ResultsCount_120Cards = API_JSON.SelectToken("result_count")
                Dim arrs As JArray = JArray.Parse(API_JSON.SelectToken("data").ToString)
                Dim obj As Object
                If arrs.Count > 0 Then
                    Dim i As Integer = 0
                    ResultLists = Nothing
                    ' Always allocates 150 slots (0 to 149), whatever the entry count. Slots past
                    ' the last entry keep default Nothing fields.
                    ReDim ResultLists(149)
                    For Each obj In arrs
                        ' i advances for every entry, so an entry failing the status check still
                        ' takes a slot, holding only its timeslot.
                        If obj.SelectToken("gamesession") IsNot Nothing Then ResultLists(i).timeslot = obj.SelectToken("gamesession")
                        If obj.SelectToken("status").ToString() = "1" And obj.SelectToken("message").ToString() = "success" Then
                            ' A multiple of "1" leaves datax unset.
                            If obj.SelectToken("data").Item(0).SelectToken("multiple") <> "1" Then ResultLists(i).datax = obj.SelectToken("data").Item(0).SelectToken("multiple")
                            If obj.SelectToken("data").Item(0).SelectToken("1") <> "" Then
                                ResultLists(i).datanumber = obj.SelectToken("data").Item(0).SelectToken("1")
                                ResultLists(i).card = obj.SelectToken("data").Item(0).SelectToken("ticket_card")
                            End If
                        End If
                        ' Colour follows the suit. Any other or empty card, including unset slots,
                        ' gets black.
                        If ResultLists(i).card = "diamonds" Or ResultLists(i).card = "hearts" Then
                            ResultLists(i).color = "red"
                        Else
                            ResultLists(i).color = "black"
                        End If
                        i += 1
                    Next
                    ' Reached only with a non-empty data array. If data is empty, the method falls
                    ' through and returns False without setting Prp_LastError.
                    If ResultLists IsNot Nothing Then
                        If ResultLists.Length > 0 Then
                            Return True
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception, including a missing key that leaves SelectToken returning Nothing,
            ' ends here with False.
            ResultList = False
            Prp_LastError = "Failed to send result list request! " & ex.Message
            Debug.Print(Prp_LastError)
        End Try
    End Function
    Public Function Result(strdate As String, ByRef ResultApiResponse() As StructResult) As Boolean
        Try
            Dim methodName As String = "getResultbydate"
            ' strdate is passed unchanged, so the caller must supply the format the service
            ' expects.
            Dim arguments As String = "game_id=2&todatee=" & strdate
            Dim Response As String = CallAPI(API_DOMAIN & methodName, HTTP_Methods.GET_Method, arguments)
            Dim API_JSON As JObject = JObject.Parse(Response)
            API_Reponse_Valid = Validate_API_Response(Response, API_JSON)
            If API_Reponse_Valid = False Then
                If Prp_LastError = "" Then Prp_LastError = "Getting results failed, Error Code CARL:00000100"
                Return False
            Else
                Dim arrs As JArray = JArray.Parse(API_JSON.SelectToken("data").ToString)
                Dim obj As Object
                If arrs.Count > 0 Then
                    Dim i As Integer = 0
                    ResultApiResponse = Nothing
                    For Each obj In arrs
                        ' An entry is skipped only when status is "0" and message is not
                        ' "success". Any other combination is kept.
                        If obj.SelectToken("status").ToString() = "0" And obj.SelectToken("message").ToString() <> "success" Then
                        Else
                            ' The first kept entry creates a one-element array. Each later one
                            ' grows the array by one and resets i to its last index, so i always
                            ' points at the new slot.
                            If i = 0 Then
                                ReDim ResultApiResponse(0)
                            ElseIf i <> 0 Then
                                ReDim Preserve ResultApiResponse(ResultApiResponse.Length)
                                i = ResultApiResponse.Length - 1
                            End If
                            ResultApiResponse(i).TimeStamp = obj.SelectToken("gamesession")
                            ' A multiple of "1" is stored as "0". Any other value is copied as the
                            ' bonus.
                            If obj.SelectToken("data").Item(0).SelectToken("multiple") <> "1" Then
                                ResultApiResponse(i).Bonus = obj.SelectToken("data").Item(0).SelectToken("multiple")
                            Else
                                ResultApiResponse(i).Bonus = "0"
                            End If

                            ' Card and value are copied only when non-empty and otherwise stay
                            ' Nothing.
                            If obj.SelectToken("data").Item(0).SelectToken("ticket_card") <> "" Then ResultApiResponse(i).ResultCard = obj.SelectToken("data").Item(0).SelectToken("ticket_card")
                            If obj.SelectToken("data").Item(0).SelectToken("1") <> "" Then ResultApiResponse(i).ResultVal = obj.SelectToken("data").Item(0).SelectToken("1")
                            i += 1
                        End If
                    Next
                    ' True only if at least one entry was kept. If all were skipped, the array
                    ' stays Nothing and the method returns False without setting Prp_LastError.
                    If ResultApiResponse IsNot Nothing Then
                        If ResultApiResponse.Length > 0 Then
                            Return True
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Result = False
            Prp_LastError = "Failed to send result list request! " & ex.Message
            Debug.Print(Prp_LastError)
        End Try
    End Function
End Class
