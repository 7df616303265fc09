' Stand-in for the draw server (draws.example, draws-service.example, game-server.example,
' api.lottery.example), which can't be had here. A plain HttpListener on 127.0.0.1 that answers only
' the calls the program's ClsAPI_* classes make, from what it keeps in memory while it runs: the
' retailers of retailers.txt (id,password,name,balance) and their balances, the tickets it sold, their
' claims and cancels. It draws each game's results as the draw times pass, one result per slot, from a
' seeded random generator, on the slot scheme each game's form computes.
' Start: dotnet run --project stubs/DrawServer -- <port> [seed]
Imports System.Collections.Specialized
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Web
Imports Newtonsoft.Json.Linq

Module DrawServer

    ''' <summary>A game: its draw times in a day (slot k is Times(k - 1)), the price of one unit of
    ''' stake, the prize per unit on a win and the range of its drawn number.</summary>
    Class Game
        Public Name, Id, Pad As String, Index, Lo, Hi As Integer, Price, Prize As Double, Times() As TimeSpan
        Function DrawTime(Day As Date, Slot As Integer) As Date
            Return Day.Date + Times(Slot - 1)
        End Function
    End Class

    Class Retailer
        Public Id, Pass, Name As String, Balance As Double
    End Class

    ''' <summary>A DJL ticket on offer for one of the day's draws (slot 1, 2, 3 = 1, 6, 8 PM).</summary>
    Class Offer
        Public Id, Slot, Series As Integer, Number, Text, SoldIn As String
    End Class

    Class Ticket
        Public Barcode, GameId As String, Game As Game, Seller As Retailer, Bets As JArray, Offers As List(Of Offer)
        Public Slots As List(Of Integer), Day, Sold As Date, Cost, ClaimedAmount As Double, Claimed, Cancelled As Boolean
    End Class

    ' Slot k of n falls (n - k) steps before the day's last draw, as the forms count it.
    Function Scheme(Slots As Integer, Every As Integer, H As Integer, M As Integer) As TimeSpan()
        Return Enumerable.Range(1, Slots).Select(Function(k) New TimeSpan(H, M, 0) - TimeSpan.FromSeconds((Slots - k) * Every)).ToArray
    End Function

    Function NewGame(Name As String, Id As String, Index As Integer, Times() As TimeSpan, Price As Double, Prize As Double, Lo As Integer, Hi As Integer, Pad As String) As Game
        Return New Game With {.Name = Name, .Id = Id, .Index = Index, .Times = Times, .Price = Price, .Prize = Prize, .Lo = Lo, .Hi = Hi, .Pad = Pad}
    End Function

    ReadOnly TwoDigit As Game = NewGame("2Digit", "1", 1, Scheme(150, 360, 23, 59), 2, 180, 0, 99, "00")
    ReadOnly Cards120 As Game = NewGame("120Cards", "2", 2, Scheme(150, 360, 23, 57), 2, 200, 1, 120, "00")
    ReadOnly Digits120 As Game = NewGame("120Digits", "3", 3, Scheme(150, 360, 23, 57), 2, 200, 1, 120, "00")
    ReadOnly Pick3 As Game = NewGame("Pick3", "4", 4, Scheme(180, 300, 23, 59), 5, 4500, 0, 999, "000")
    ReadOnly Dice As Game = NewGame("Dice", "5", 5, Scheme(128, 420, 23, 54), 1, 1, 1, 6, "0")
    ReadOnly RalnotroGame As Game = NewGame("Ralnotro", "1", 6, Scheme(288, 300, 23, 59), 2, 180, 0, 99, "00")
    ReadOnly DJL As Game = NewGame("DJL", "6", 7, {New TimeSpan(13, 0, 0), New TimeSpan(18, 0, 0), New TimeSpan(20, 0, 0)}, 0, 0, 0, 99999, "00000")
    ReadOnly ByNumber() As Game = {Nothing, TwoDigit, Cards120, Digits120, Pick3, Dice}
    ' DJL: a ticket costs 30 (series 5) or 60 (series 10); the prizes of the two ranks, and of a series
    ' 10 ("super") ticket.
    ReadOnly DJLHours() As String = {"1", "6", "8"}
    ReadOnly DJLRanks() As String = {"1st (all 5 digits)", "2nd (last 2 digits)"}
    ReadOnly DJLPrize() As Double = {1000, 50}, DJLSuperPrize() As Double = {2000, 100}
    Const Discount As Double = 0.05 ' the retailer's discount on net sales, in the report

    ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    ReadOnly Retailers As New Dictionary(Of String, Retailer)
    ReadOnly Tickets As New Dictionary(Of String, Ticket)
    ReadOnly Results As New Dictionary(Of String, JObject)
    ReadOnly Offers As New Dictionary(Of Date, List(Of Offer))
    Dim Seed As Integer, Rnd As Random, NextOfferId As Integer = 1001

    Sub Main(Args As String())
        If Args.Length < 1 Then
            Console.WriteLine("Stand-in draw server. Usage: DrawServer <port> [seed]")
            Environment.Exit(2)
        End If
        Seed = If(Args.Length > 1, CInt(Args(1)), 20240601)
        Rnd = New Random(Seed)
        For Each Line In File.ReadAllLines(Path.Combine(AppContext.BaseDirectory, "retailers.txt"))
            If Line.Trim = "" OrElse Line.StartsWith("#") Then Continue For
            Dim F = Line.Split(","c)
            Retailers(F(0).Trim) = New Retailer With {.Id = F(0).Trim, .Pass = F(1).Trim, .Name = F(2).Trim, .Balance = Double.Parse(F(3), Inv)}
        Next
        Dim Listener As New HttpListener
        Listener.Prefixes.Add("http://127.0.0.1:" & CInt(Args(0)) & "/")
        Listener.Start()
        Console.WriteLine("Stand-in draw server (not the real one) on http://127.0.0.1:" & Args(0) & "/, seed " & Seed & ", " & Retailers.Count & " retailers")
        Do
            Dim C = Listener.GetContext()
            Dim Answer As JToken, Code As Integer = 200
            Try
                Dim P = HttpUtility.ParseQueryString(C.Request.Url.Query)
                If C.Request.HasEntityBody Then P.Add(HttpUtility.ParseQueryString(New StreamReader(C.Request.InputStream).ReadToEnd))
                Dim Parts = C.Request.Url.AbsolutePath.Trim("/"c).Split("/"c)
                Answer = If(Parts.Length = 2, Handle(Parts(0), Parts(1), P), Nothing)
                If Answer Is Nothing Then Code = 404 : Answer = Refuse("Unknown call " & C.Request.Url.AbsolutePath)
            Catch ex As Exception
                Answer = Refuse("Bad request: " & ex.Message)
            End Try
            If Not C.Request.Url.AbsolutePath.Contains("getGameOptions") AndAlso Not C.Request.Url.AbsolutePath.Contains("getResultbydate") Then
                Console.WriteLine(Now.ToString("HH:mm:ss") & " " & C.Request.HttpMethod & " " & C.Request.Url.PathAndQuery & " -> " & Answer.ToString(Newtonsoft.Json.Formatting.None))
            End If
            Try
                Dim Bytes = Encoding.UTF8.GetBytes(Answer.ToString(Newtonsoft.Json.Formatting.None))
                C.Response.StatusCode = Code
                C.Response.ContentType = "application/json"
                C.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
                C.Response.Close()
            Catch ex As Exception ' the caller went away
            End Try
        Loop
    End Sub

    ''' <summary>The answer to one call (prefix/name), or Nothing for a call the program does not make.
    ''' On service_api game 1 is Ralnotro; elsewhere the game_id numbers the games.</summary>
    Function Handle(Prefix As String, Name As String, P As NameValueCollection) As JToken
        Dim Id As Integer, G As Game = Nothing
        If Prefix = "service_api" AndAlso P("game_id") = "1" Then
            G = RalnotroGame
        ElseIf Integer.TryParse(P("game_id"), Id) AndAlso Id >= 1 AndAlso Id <= 5 Then
            G = ByNumber(Id)
        End If
        Select Case Prefix & "/" & Name
            Case "game_api/login" : Return Login(P("username"), P("password"))
            Case "game_api/getGameOptions", "terminal_api/getGameOptions", "service_api/getGameOptions"
                Return If(G Is Nothing, Refuse("Unknown game"), Options(G))
            Case "game_api/getResultbydate", "terminal_api/getResultbydate", "service_api/getResultbydate"
                Return If(G Is Nothing, Refuse("Unknown game"), ResultList(G, ParseDay(P("todatee"))))
            Case "game_api/sale", "service_api/sale" : Return Sale(P, G)
            Case "game_api/claim", "api/claim_ticket" : Return Claim(P("barcode"), P("ret_id"))
            Case "service_api/claim_ticket" : Return Claim(P("id"), P("usersss"))
            Case "game_api/report" : Return Report(P)
            Case "service_api/get_today_transaction" : Return New JArray(Transactions(P))
            Case "service_api/get_bet_details" : Return BetDetails(P("barcode"))
            Case "service_api/cancle_ticket" : Return New JArray(Cancel(P("ord_id")))
            Case "api/getResultbydate" : Return ResultList(DJL, ParseDay(P("todatee")))
            Case "api/check_user.php"
                Dim R = Find(P("jset_terminal"))
                If R Is Nothing Then Return DJLRefuse("Unknown terminal")
                Return New JObject From {{"status", "success"}, {"sessuserid", R.Id}, {"balance", R.Balance}}
            Case "api/prize_details.php" : Return PrizeDetails()
            Case "api/dashboard.php" : Return If(Find(P("ret_id")) Is Nothing, DJLRefuse("Invalid session"), Dashboard())
            Case "api/sale.php" : Return DJLSale(P("ret_id"), P("cartvals"))
            Case "api/statement.php" : Return Statement(P("ret_id"), ParseDay(P("date")))
        End Select
        Return Nothing
    End Function

    Function Ok(ParamArray KV() As Object) As JObject
        Dim O As New JObject From {{"status", "1"}, {"message", "success"}}
        For i = 0 To KV.Length - 1 Step 2
            O(CStr(KV(i))) = JToken.FromObject(KV(i + 1))
        Next
        Return O
    End Function

    Function Refuse(Message As String) As JObject
        Return New JObject From {{"status", "0"}, {"message", Message}}
    End Function

    Function DJLRefuse(Message As String) As JObject
        Return New JObject From {{"status", "failure"}, {"message", Message}}
    End Function

    Function Find(Id As String) As Retailer
        Return If(Id IsNot Nothing AndAlso Retailers.ContainsKey(Id), Retailers(Id), Nothing)
    End Function

    Function ParseDay(Text As String) As Date
        Dim D As Date
        If Date.TryParseExact(Text, {"yyyy-MM-dd", "dd-MM-yyyy"}, Inv, DateTimeStyles.None, D) Then Return D
        Return Date.Parse(Text, Inv)
    End Function

    Function Hm(D As Date) As String
        Return D.ToString("hh:mm tt", Inv)
    End Function

    Function Unix(D As Date) As Long
        Return New DateTimeOffset(D).ToUnixTimeSeconds
    End Function

    ' A seed for one draw or one day's DJL offers: a hash of the run's seed and the given numbers.
    Function Mix(ParamArray X() As Long) As Integer
        Return BitConverter.ToInt32(System.Security.Cryptography.SHA256.HashData(Encoding.UTF8.GetBytes(Seed & "|" & String.Join("|", X))), 0)
    End Function

    ''' <summary>The result of a slot once its time has passed (Nothing before), drawn the first time it
    ''' is asked for and kept.</summary>
    Function Result(G As Game, Day As Date, Slot As Integer) As JObject
        If G.DrawTime(Day, Slot) > Now Then Return Nothing
        Dim Key = G.Name & Day.ToString("yyyyMMdd") & "/" & Slot
        If Results.ContainsKey(Key) Then Return Results(Key)
        Dim R As New Random(Mix(G.Index, Day.Ticks \ TimeSpan.TicksPerDay, Slot))
        Dim Res As New JObject
        If G Is Dice Then
            Res("1") = String.Join(",", Enumerable.Range(0, 6).Select(Function(i) R.Next(1, 7)))
        ElseIf G Is DJL Then
            Dim Shown = OffersOf(Day).Where(Function(o) o.Slot = Slot).ToList
            Res("1") = Shown(R.Next(Shown.Count)).Number
        Else
            Dim N = R.Next(G.Lo, G.Hi + 1)
            Res("1") = N.ToString(G.Pad)
            If G Is Cards120 Then Res("ticket_card") = {"spades", "diamonds", "hearts", "clubs"}((N - 1) \ 30)
            If G Is Digits120 Then Res("color") = If(N <= 60, "red", "black")
            If G Is TwoDigit OrElse G Is RalnotroGame Then
                ' Now and then a second, third or fourth number also wins.
                Res("double_result") = If(R.Next(10) = 0, R.Next(100).ToString("00"), "")
                Res("third_result") = If(R.Next(20) = 0, R.Next(100).ToString("00"), "")
                Res("fourth_result") = If(R.Next(50) = 0, R.Next(100).ToString("00"), "")
            End If
        End If
        ' One draw in ten multiplies its wins by 2 to 5.
        Res("multiple") = If(G Is DJL OrElse R.Next(10) > 0, 1, R.Next(2, 6)).ToString
        Results(Key) = Res
        Return Res
    End Function

    Function Drawn(G As Game) As Integer
        Return G.Times.Count(Function(T) Today + T <= Now)
    End Function

    Function NextDraw(G As Game) As Date
        Dim D = Drawn(G)
        Return If(D < G.Times.Length, G.DrawTime(Today, D + 1), G.DrawTime(Today.AddDays(1), 1))
    End Function

    Function Options(G As Game) As JObject
        Dim D = Drawn(G)
        Return Ok("ticket_number", If(D > 0, CStr(Result(G, Today, D)("1")), ""), "manual_set", "0", "block", "0", "auto_claim", "0",
                  "prize_value", G.Prize, "next_draw_time_ut", Unix(NextDraw(G)), "manual_result_added", "0", "result_count", D - 1,
                  "lock_time", "10", "max_digits", "500", "win_block", "0")
    End Function

    ''' <summary>Every slot of the day: drawn ones with their result, the others with status 0.
    ''' result_count is the index of today's last drawn slot (-1 before the first).</summary>
    Function ResultList(G As Game, Day As Date) As JObject
        If Day > Today Then Return Refuse("No result found for " & Format(Day, "yyyy-MM-dd"))
        Dim Data As New JArray
        For Slot = 1 To G.Times.Length
            Dim Res = Result(G, Day, Slot)
            Data.Add(New JObject From {{"gamesession", Hm(G.DrawTime(Day, Slot))}, {"status", If(Res Is Nothing, "0", "1")},
                                       {"message", If(Res Is Nothing, "not drawn yet", "success")}, {"data", If(Res Is Nothing, New JArray, New JArray(Res))}})
        Next
        Return Ok("next_draw_ut", Unix(NextDraw(G)), "result_count", Drawn(G) - 1, "data", Data)
    End Function

    Function Login(User As String, Pass As String) As JObject
        Dim R = Find(User)
        If R Is Nothing OrElse R.Pass <> Pass Then Return Refuse("Invalid username or password")
        Return Ok("ret_id", R.Id, "username", R.Id, "retailer_name", R.Name, "email", R.Id, "balance", R.Balance,
                  "game_message", "Good luck from " & R.Name, "timestamp", Unix(Now))
    End Function

    ''' <summary>The stake of the bets: the sum of their values (Dice: of the six symbols' stakes in
    ''' dice_bet "C:10,M:,V:,E:,J:,P:5") times the game's price.</summary>
    Function Stake(G As Game, Bets As JArray) As Double
        For Each Bet In Bets
            If G Is Dice Then
                For Each Part In CStr(Bet("dice_bet")).Split(","c)
                    Stake += Val(Part.Substring(2))
                Next
            Else
                Stake += Val(CStr(Bet("value")))
            End If
        Next
        Return Stake * G.Price
    End Function

    Function NewTicket(R As Retailer, G As Game, GameId As String, Slots As List(Of Integer), Cost As Double) As Ticket
        Dim T As New Ticket With {.Seller = R, .Game = G, .GameId = GameId, .Slots = Slots, .Day = Today, .Sold = Now, .Cost = Cost}
        Do
            T.Barcode = (1000000000L + Rnd.Next(0, 999999999)).ToString
        Loop While Tickets.ContainsKey(T.Barcode)
        Tickets(T.Barcode) = T
        R.Balance -= Cost
        Return T
    End Function

    Function Sale(P As NameValueCollection, G As Game) As JObject
        Dim R = Find(P("ret_id"))
        If R Is Nothing Then Return Refuse("Invalid session, please log in again")
        If G Is Nothing Then Return Refuse("Unknown game")
        Dim Bets = JArray.Parse(P("bets"))
        Dim Slots = JArray.Parse(P("draws")).Select(Function(D) CInt(CStr(D("id")))).ToList
        For Each Slot In Slots
            If Slot < 1 OrElse Slot > G.Times.Length Then Return Refuse("Invalid draw " & Slot)
            If G.DrawTime(Today, Slot) <= Now Then Return Refuse("Draw " & Hm(G.DrawTime(Today, Slot)) & " is closed")
        Next
        Dim Cost = Stake(G, Bets) * Slots.Count
        If Cost <= 0 Then Return Refuse("Please place your bet")
        If Cost > R.Balance Then Return Refuse("Insufficient balance")
        Dim T = NewTicket(R, G, P("game_id"), Slots, Cost)
        T.Bets = Bets
        Return Ok("barcode", T.Barcode, "draw_times", String.Join(",", Slots.Select(Function(S) Hm(G.DrawTime(T.Day, S)))),
                  "draw_date", T.Day.ToString("dd-MM-yyyy"), "sale_time", T.Sold.ToString("yyyy-MM-dd HH:mm:ss"), "balance", R.Balance)
    End Function

    ''' <summary>The win of a ticket in its drawn slots; Pending tells whether one is still to come.
    ''' Each bet wins value x prize x multiple for each drawn number equal to its title (Dice: a symbol
    ''' on two or more of the six dice wins stake x count); a DJL ticket wins its rank's prize.</summary>
    Function Win(T As Ticket, ByRef Pending As Boolean) As Double
        Pending = False
        Dim Total As Double
        For Each Slot In T.Slots
            Dim Res = Result(T.Game, T.Day, Slot)
            If Res Is Nothing Then Pending = True : Continue For
            Dim Multiple = Val(CStr(Res("multiple"))), Number = CStr(Res("1"))
            If T.Game Is DJL Then
                For Each O In T.Offers.Where(Function(X) X.Slot = Slot)
                    Dim Rank = If(O.Number = Number, 0, If(O.Number.EndsWith(Number.Substring(3)), 1, -1))
                    If Rank >= 0 Then Total += If(O.Series = 10, DJLSuperPrize(Rank), DJLPrize(Rank))
                Next
            ElseIf T.Game Is Dice Then
                Dim Faces = Number.Split(","c)
                For Each Bet In T.Bets
                    For Each Part In CStr(Bet("dice_bet")).Split(","c)
                        Dim Count = Faces.Count(Function(F) CInt(F) = "CMVEJP".IndexOf(Part(0)) + 1)
                        If Count >= 2 Then Total += Val(Part.Substring(2)) * Count * T.Game.Prize * Multiple
                    Next
                Next
            Else
                Dim Numbers = {"1", "double_result", "third_result", "fourth_result"}.Select(Function(K) CStr(Res(K))).Where(Function(V) V <> "")
                For Each Bet In T.Bets
                    Total += Val(CStr(Bet("value"))) * T.Game.Prize * Multiple * Numbers.Count(Function(V) Val(V) = Val(CStr(Bet("title"))))
                Next
            End If
        Next
        Return Total
    End Function

    Function Claim(Barcode As String, RetId As String) As JObject
        Dim R = Find(RetId), Pending As Boolean
        If R Is Nothing Then Return Refuse("Invalid session, please log in again")
        If Barcode Is Nothing OrElse Not Tickets.ContainsKey(Barcode) Then Return Refuse("Invalid barcode")
        Dim T = Tickets(Barcode), Amount = Win(T, Pending)
        If T.Cancelled Then Return Refuse("Ticket was cancelled")
        If T.Claimed Then Return Refuse("Ticket already claimed")
        If Pending Then Return Refuse("Result not declared yet")
        If Amount = 0 Then Return Refuse("No win on this ticket")
        T.Claimed = True
        T.ClaimedAmount = Amount
        R.Balance += Amount
        Return New JObject From {{"status", "1"}, {"message", "Ticket claimed"}, {"points", Amount}}
    End Function

    Function Cancel(Barcode As String) As JObject
        If Barcode Is Nothing OrElse Not Tickets.ContainsKey(Barcode) Then Return Refuse("Invalid barcode")
        Dim T = Tickets(Barcode)
        If T.Cancelled Then Return Refuse("Ticket already cancelled")
        If T.Claimed OrElse T.Game.DrawTime(T.Day, T.Slots.Min) <= Now Then Return Refuse("Time is over, the draw has taken place")
        T.Cancelled = True
        T.Seller.Balance += T.Cost
        If T.Offers IsNot Nothing Then T.Offers.ForEach(Sub(O) O.SoldIn = Nothing)
        Return New JObject From {{"status", "1"}, {"message", "Ticket cancelled"}}
    End Function

    Function Report(P As NameValueCollection) As JObject
        Dim R = Find(P("ret_id"))
        If R Is Nothing Then Return Refuse("Invalid session, please log in again")
        Dim From = ParseDay(P("fromdate")), Till = ParseDay(P("todate"))
        Dim Mine = Tickets.Values.Where(Function(T) T.Seller Is R AndAlso T.GameId = P("game_id") AndAlso T.Day >= From AndAlso T.Day <= Till).ToList
        Dim Play = Mine.Sum(Function(T) T.Cost), Cancelled = Mine.Where(Function(T) T.Cancelled).Sum(Function(T) T.Cost)
        Return Ok("playpoints", Play, "cancelpoints", Cancelled, "claimpoints", Mine.Sum(Function(T) T.ClaimedAmount),
                  "commission", Math.Round((Play - Cancelled) * Discount, 2))
    End Function

    ''' <summary>The retailer's tickets of a game and day, of one kind: All Bets (not cancelled),
    ''' Winning Bets, Claimed Bets, Cancelled Bets.</summary>
    Function Transactions(P As NameValueCollection) As JObject
        Dim R = Find(P("usersss")), Day = ParseDay(P("todatee")), Pending As Boolean
        If R Is Nothing Then Return Refuse("Invalid session, please log in again")
        Dim Data As New JArray
        For Each T In Tickets.Values.Where(Function(X) X.Seller Is R AndAlso X.GameId = P("game_id") AndAlso X.Day = Day)
            Dim Won = Win(T, Pending)
            Select Case P("type")
                Case "Winning Bets" : If T.Cancelled OrElse Won = 0 Then Continue For
                Case "Claimed Bets" : If Not T.Claimed Then Continue For
                Case "Cancelled Bets" : If Not T.Cancelled Then Continue For
                Case Else : If T.Cancelled Then Continue For
            End Select
            Data.Add(New JObject From {{"time", Hm(T.Game.DrawTime(T.Day, T.Slots.Min))}, {"barcode", T.Barcode}, {"point", T.Cost},
                                       {"status", If(T.Claimed, "Y", "N")}, {"claimed_amount", T.ClaimedAmount}})
        Next
        Return Ok("data", Data)
    End Function

    ''' <summary>A sold ticket for a reprint: its bets as "title-value,..." (Dice: the stakes, then
    ''' "-" and the ticket's cost).</summary>
    Function BetDetails(Barcode As String) As JObject
        If Barcode Is Nothing OrElse Not Tickets.ContainsKey(Barcode) Then Return Refuse("Invalid barcode")
        Dim T = Tickets(Barcode), Bets As String
        If T.Game Is DJL Then
            Bets = String.Join(",", T.Offers.Select(Function(O) O.Number & "-1"))
        ElseIf T.Game Is Dice Then
            Bets = CStr(T.Bets(0)("dice_bet")).Replace(",", " ") & "-" & T.Cost
        Else
            Bets = String.Join(",", T.Bets.Select(Function(B) CStr(B("title")) & "-" & CStr(B("value"))))
        End If
        Return Ok("DrawDate", T.Day.ToString("dd-MM-yyyy"), "TicketPrintTime", T.Sold.ToString("hh:mm:ss"), "data", Bets)
    End Function

    ''' <summary>The day's DJL tickets on offer: ten per draw and series, made the first time the day is
    ''' asked for.</summary>
    Function OffersOf(Day As Date) As List(Of Offer)
        If Offers.ContainsKey(Day.Date) Then Return Offers(Day.Date)
        Dim R As New Random(Mix(DJL.Index, Day.Ticks \ TimeSpan.TicksPerDay)), List As New List(Of Offer)
        For Slot = 1 To 3
            For Each Series In {5, 10}
                For i = 1 To 10
                    Dim Number As String
                    Do
                        Number = R.Next(0, 100000).ToString("00000")
                    Loop While List.Exists(Function(O) O.Number = Number)
                    List.Add(New Offer With {.Id = NextOfferId, .Slot = Slot, .Series = Series, .Number = Number,
                                             .Text = "DJ" & DJLHours(Slot - 1) & "-" & Series & " " & Number})
                    NextOfferId += 1
                Next
            Next
        Next
        Offers(Day.Date) = List
        Return List
    End Function

    Function Dashboard() As JObject
        Dim D As New JObject From {{"status", "success"}, {"displaydate", Today.ToString("dd-MM-yyyy")}}
        For Each O In OffersOf(Today)
            Dim Draw = DJLHours(O.Slot - 1), Series = O.Series.ToString
            If D(Draw) Is Nothing Then D(Draw) = New JObject
            If D(Draw)(Series) Is Nothing Then D(Draw)(Series) = New JObject
            D(Draw)(Series)(O.Id.ToString) = New JObject From {{"id", O.Id.ToString}, {"ticket", O.Text}, {"datest", Today.ToString("dd-MM-yyyy")},
                                                              {"purchasestatus", If(O.SoldIn Is Nothing, "AVL", "PBDS")}}
        Next
        Return D
    End Function

    Function PrizeDetails() As JObject
        Dim Data As New JArray
        For i = 0 To DJLRanks.Length - 1
            Data.Add(New JObject From {{"id", (i + 1).ToString}, {"rank", DJLRanks(i)}, {"prize", DJLPrize(i).ToString}, {"super_ticket_prize", DJLSuperPrize(i).ToString}, {"super_ticket_data", "series 10"}})
        Next
        Return New JObject From {{"status", "success"}, {"data", Data}}
    End Function

    Function DJLSale(RetId As String, Ids As String) As JObject
        Dim R = Find(RetId)
        If R Is Nothing Then Return DJLRefuse("Invalid session")
        Dim Cart As New List(Of Offer), Failed As String = Nothing
        For Each Id In (If(Ids, "")).Split(","c)
            Dim O = OffersOf(Today).Find(Function(X) X.Id.ToString = Id.Trim)
            If O Is Nothing Then
                Failed = "Unknown ticket " & Id
            ElseIf O.SoldIn IsNot Nothing OrElse Cart.Contains(O) Then
                Failed = "Ticket " & O.Text & " is already sold"
            ElseIf DJL.DrawTime(Today, O.Slot) <= Now Then
                Failed = "Draw " & Hm(DJL.DrawTime(Today, O.Slot)) & " is closed"
            End If
            If Failed IsNot Nothing Then Exit For
            Cart.Add(O)
        Next
        Dim Cost = Cart.Sum(Function(O) O.Series * 6)
        If Failed Is Nothing AndAlso Cost > R.Balance Then Failed = "Low balance"
        If Failed IsNot Nothing Then
            Return New JObject From {{"status", "success"}, {"sale", New JObject From {{"status", "failed"}, {"sale_status_failed_reason", Failed}}}}
        End If
        Dim T = NewTicket(R, DJL, DJL.Id, Cart.Select(Function(O) O.Slot).Distinct.ToList, Cost)
        T.Offers = Cart
        Cart.ForEach(Sub(O) O.SoldIn = T.Barcode)
        Return New JObject From {{"status", "success"}, {"sale", New JObject From {{"status", "success"}, {"balance", R.Balance}, {"barcode", T.Barcode}}}}
    End Function

    Function Statement(RetId As String, Day As Date) As JObject
        Dim R = Find(RetId)
        If R Is Nothing Then Return DJLRefuse("Invalid session")
        Dim List As New JArray
        For Each T In Tickets.Values.Where(Function(X) X.Seller Is R AndAlso X.Game Is DJL AndAlso X.Day = Day AndAlso Not X.Cancelled)
            For Each O In T.Offers
                List.Add(New JObject From {{"ticket", O.Text}, {"time", DJLHours(O.Slot - 1) & ":PM"}, {"series", O.Series.ToString}, {"amount", (O.Series * 6).ToString}})
            Next
        Next
        Return New JObject From {{"status", "success"}, {"data", If(List.Count = 0, CType("No Data", JToken), New JObject From {{"transactions", List}})}}
    End Function

End Module
