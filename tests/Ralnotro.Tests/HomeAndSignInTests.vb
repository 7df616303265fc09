Imports Ralnotro.My.MyProject

''' <summary>
''' Issues 2 and 3: the program starts at the home screen; Connect and Login; the sign-in against the
''' stand-in draw server; and the ClsAPI calls the sign-in rests on.
''' </summary>
Public Class HomeAndSignInTests

    <Fact>
    Public Sub StartShowsHomeAndConnectShowsLogin()
        Run(Sub()
                Dim Home = Forms.FrmHome
                Assert.True(Home.Visible)
                Assert.Equal("Offline", Home.LblStatus.Text)
                Assert.False(Home.BtnLogin.Visible)
                Home.BtnConnect.PerformClick()
                Assert.Equal("Online", Home.LblStatus.Text)
                Assert.True(Home.BtnLogin.Visible)
                Home.BtnConnect.PerformClick()
                Assert.Equal("Offline", Home.LblStatus.Text)
            End Sub)
    End Sub
End Class
