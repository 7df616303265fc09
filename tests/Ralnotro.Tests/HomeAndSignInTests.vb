Imports Ralnotro.My.MyProject

''' <summary>
''' The program starts at the home screen; Connect and Login; the sign-in against the
''' stand-in draw server; and the ClsAPI calls the sign-in rests on.
''' </summary>
Public Class HomeAndSignInTests

    <Fact>
    Public Sub StartShowsHomeAndConnectShowsLogin()
        Run(Sub()
                Dim Home = Forms.FrmHome
                ' The first form the start opened is the home screen (other tests may have left it).
                Assert.Same(Home, Application.OpenForms(0))
                Home.Show()
                ' Another test may have left the screen connected, so one click on Disconnect
                ' brings it back to Offline and the checks below start from that state.
                If Home.BtnConnect.Text = "Disconnect" Then Click(Home.BtnConnect)
                Assert.Equal("Offline", Home.LblStatus.Text)
                Assert.False(Home.BtnLogin.Visible)
                Click(Home.BtnConnect)
                Assert.Equal("Online", Home.LblStatus.Text)
                Assert.True(Home.BtnLogin.Visible)
                ' A second click turns the connection off again, so Connect toggles between the
                ' two states and the test ends with the screen Offline.
                Click(Home.BtnConnect)
                Assert.Equal("Offline", Home.LblStatus.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordShowsTheServersMessageAndExitGoesHome()
        Run(Sub()
                Forms.FrmHome.Show()
                ' Connect is clicked only while the button still offers Connect, because a click
                ' while online disconnects and hides the Login button.
                If Forms.FrmHome.BtnConnect.Text = "Connect" Then Click(Forms.FrmHome.BtnConnect)
                Click(Forms.FrmHome.BtnLogin)
                Dim Login = Forms.FrmLogin
                Assert.True(Login.Visible)
                Assert.False(Forms.FrmHome.Visible)
                Login.TbUserName.Text = "1002"
                Login.TbPassword.Text = "wrong"
                ' With a wrong password the sign-in must fail: the error label shows the server's
                ' message word for word and the login flag stays false.
                Click(Login.BtnLogin)
                Assert.True(Login.LblError.Visible)
                Assert.Equal("Invalid username or password", Login.LblError.Text)
                Assert.False(Ralnotro.IsLogin)
                ' Exit reverses the Login button: the login form goes away and the home screen
                ' shows again.
                Click(Login.BtnExit)
                Assert.True(Forms.FrmHome.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub SignInOpensRalnotroAndKeepsTheRetailersId()
        Run(Sub()
                Forms.FrmHome.Show()
                If Forms.FrmHome.BtnConnect.Text = "Connect" Then Click(Forms.FrmHome.BtnConnect)
                Click(Forms.FrmHome.BtnLogin)
                Forms.FrmLogin.TbUserName.Text = "1001"
                Forms.FrmLogin.TbPassword.Text = "pass1001"
                Click(Forms.FrmLogin.BtnLogin)
                ' A correct password sets the login flag, opens the first game screen, writes the
                ' user id to a file and fills the retailer name and a non-zero timestamp.
                Assert.True(Ralnotro.IsLogin)
                Assert.True(Forms.FrmGame_Ralnotro.Visible)
                Assert.Equal("1001", IO.File.ReadAllText("C:\Users\Public\Jackpot\user_id.txt"))
                Assert.Equal("Ram Lottery Centre", Ralnotro.RetailerName_Ralnotro)
                Assert.NotEqual(0UL, Ralnotro.Timestamp_2Digit)
            End Sub)
    End Sub

    <Fact>
    Public Sub CallApiReachesTheStandInAndValidatesItsAnswers()
        Dim Api As New Ralnotro.ClsAPI
        ' CallAPI returns the raw body, which is parsed here and passed to Validate_API_Response
        ' together with its text.
        Dim Refused As String = Api.CallAPI("https://draws.example/game_api/login", Ralnotro.ClsAPI.HTTP_Methods.POST_Method, "username=1001&password=x")
        ' A refused sign-in fails validation and leaves the server's own message in GetLastError.
        Assert.False(Api.Validate_API_Response(Refused, Newtonsoft.Json.Linq.JObject.Parse(Refused)))
        Assert.Equal("Invalid username or password", Api.GetLastError)

        Dim Accepted As String = Api.CallAPI("https://draws.example/game_api/login", Ralnotro.ClsAPI.HTTP_Methods.POST_Method, "username=1001&password=pass1001")
        Assert.True(Api.Validate_API_Response(Accepted, Newtonsoft.Json.Linq.JObject.Parse(Accepted)))

        ' No status at all is refused with the check's own code.
        Assert.False(Api.Validate_API_Response("{}", New Newtonsoft.Json.Linq.JObject))
        ' This code comes from the validator itself: an empty object has no status and no server
        ' message to keep.
        Assert.Equal("System Error, Error Code CAVAR:00000100", Api.GetLastError)
    End Sub

    <Fact>
    Public Sub LoginWithoutTheServerFailsAndMarksNoInternet()
        Dim Api As New Ralnotro.ClsAPI
        Dim Saved As String = Ralnotro.My.MySettings.Default.API_Host
        ' The host setting is pointed at an address where the connection is expected to fail, so
        ' Login returns false, reports the server as unreachable and sets the shared NoInternet
        ' flag.
        Ralnotro.My.MySettings.Default("API_Host") = "http://127.0.0.1:9"
        Try
            Assert.False(Api.Login("1001", "pass1001"))
            Assert.StartsWith("Server not reachable!", Api.GetLastError)
            Assert.True(Ralnotro.NoInternet)
        Finally
            ' The setting and the flag are shared program state, and restoring both in Finally
            ' keeps later tests off this host even when an assertion fails.
            Ralnotro.My.MySettings.Default("API_Host") = Saved
            Ralnotro.NoInternet = False
        End Try
    End Sub
End Class
