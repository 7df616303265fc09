Imports System.Text.RegularExpressions
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: TestCollectionOrderer("Ralnotro.Tests.DrawnTicketLast", "Ralnotro.Tests")>

''' <summary>
''' Runs the test classes in the order they come, the shared screens' last: the first sign-in sells
''' the ticket of DrawnTicket, and its draw (one every five minutes) then mostly takes place while
''' the other classes run.
''' </summary>
Public Class DrawnTicketLast
    Implements ITestCollectionOrderer

    Public Function OrderTestCollections(Collections As IEnumerable(Of Abstractions.ITestCollection)) As IEnumerable(Of Abstractions.ITestCollection) Implements ITestCollectionOrderer.OrderTestCollections
        Return Collections.OrderBy(Function(C) C.DisplayName.EndsWith(".SharedScreensTests"))
    End Function
End Class

''' <summary>
''' Starts Ralnotro once for all tests, as its own start does (My.Application, FrmHome as main form),
''' on a UI thread of its own, pointed at the stand-in draw server (DRAWSERVER_URL, by default
''' http://127.0.0.1:8123). Tests act on the forms through Run; message boxes are closed as they
''' open and their texts kept in Messages.
''' </summary>
Public Module TheProgram
    Public ReadOnly Messages As New List(Of String)
    Private Home As Form

    Private Sub Start()
        If Home IsNot Nothing Then Exit Sub
        Dim Url As String = If(Environment.GetEnvironmentVariable("DRAWSERVER_URL"), "http://127.0.0.1:8123")
        Ralnotro.My.MySettings.Default("API_Host") = Url
        Dim UI As New Thread(Sub() Ralnotro.My.MyApplication.Main(New String() {}))
        UI.SetApartmentState(ApartmentState.STA)
        UI.IsBackground = True
        UI.Start()
        For i As Integer = 1 To 600
            Thread.Sleep(100)
            Home = Application.OpenForms.OfType(Of Ralnotro.FrmHome).FirstOrDefault
            If Home IsNot Nothing AndAlso Home.IsHandleCreated Then Exit For
        Next
        Home.Invoke(Sub()
                        Dim Closer As New System.Windows.Forms.Timer With {.Interval = 100}
                        AddHandler Closer.Tick, Sub() CloseMessageBoxes()
                        Closer.Start()
                    End Sub)
    End Sub

    Private Sub CloseMessageBoxes()
        For Each Box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name = "MessageBoxForm").ToList
            Dim Text As String = String.Join(" ", Box.GetType.GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                                                     Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(Box))))
            SyncLock Messages
                Messages.Add(Text)
            End SyncLock
            Box.Close()
        Next
    End Sub

    ''' <summary>Runs Action on the program's UI thread and waits for it.</summary>
    Public Sub Run(Action As Action)
        Start()
        Home.Invoke(Action)
    End Sub

    Public Function Run(Of T)(Func As Func(Of T)) As T
        Start()
        Return CType(Home.Invoke(Func), T)
    End Function

    ''' <summary>Lets the UI thread work (timers, painting) for Milliseconds.</summary>
    Public Sub Pump(Milliseconds As Integer)
        Thread.Sleep(Milliseconds)
        Run(Sub() Application.DoEvents())
    End Sub

    ''' <summary>
    ''' Clicks a control as PerformClick does, also on a form that is hidden at that moment (PerformClick
    ''' then does nothing); the control's Click handlers run as the program joined them.
    ''' </summary>
    Public Sub Click(Target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Signs retailer 1001 in through the home screen and FrmLogin, as a person would, unless a
    ''' retailer is signed in already; the sign-in opens FrmGame_Ralnotro. Once signed in, it sells
    ''' the ticket DrawnTicket returns, when not sold yet.
    ''' </summary>
    Public Sub SignIn()
        If Not Run(Function() Ralnotro.IsLogin) Then
            Run(Sub()
                    Dim Forms = Ralnotro.My.MyProject.Forms
                    If Forms.FrmHome.BtnConnect.Text = "Connect" Then Click(Forms.FrmHome.BtnConnect)
                    Click(Forms.FrmHome.BtnLogin)
                    Forms.FrmLogin.TbUserName.Text = "1001"
                    Forms.FrmLogin.TbPassword.Text = "pass1001"
                    Click(Forms.FrmLogin.BtnLogin)
                End Sub)
        End If
        If Drawn Is Nothing AndAlso Run(Function() Ralnotro.IsLogin) Then SellDrawnTicket()
    End Sub

    Private Drawn As String, DrawnAt As Date

    ''' <summary>
    ''' A Ralnotro ticket on every number of a draw (12:04 AM, then every five minutes), once that
    ''' draw has taken place: it has won and can no longer be cancelled. The first sign-in sells it
    ''' for the next draw, so that the draw mostly takes place while other tests run.
    ''' </summary>
    Public Function DrawnTicket() As String
        SignIn()
        If Drawn Is Nothing Then Assert.Equal("", SellDrawnTicket())
        ' The screens learn of a draw up to 10 seconds after it.
        If DrawnAt.AddSeconds(12) > Now Then Thread.Sleep(DrawnAt.AddSeconds(12) - Now)
        Return Drawn
    End Function

    ''' <summary>
    ''' Waits while a draw's animation shows (FrmResultAnim_*, full screen over the game screens), as
    ''' a person waits for it to end before opening a dialog.
    ''' </summary>
    Public Sub AfterDrawAnimations()
        For i = 1 To 150
            If Not Run(Function() Application.OpenForms.Cast(Of Form).Any(Function(F) F.GetType.Name.ToLower.StartsWith("frmresultanim"))) Then Exit Sub
            Thread.Sleep(200)
        Next
    End Sub

    ''' <summary>Sells the ticket of DrawnTicket; returns the sale's error, "" once sold.</summary>
    Private Function SellDrawnTicket() As String
        Dim Draw As Integer = 1
        While Today.AddMinutes(4 + 5 * (Draw - 1)) < Now.AddSeconds(10) : Draw += 1 : End While
        Dim Api As Ralnotro.ClsAPI = New Ralnotro.ClsAPI_Ralnotro
        Dim Barcode As String = Nothing, Times As String = Nothing, Day As String = Nothing, Time As String = Nothing
        Dim Bet As String = "[" & String.Join(",", Enumerable.Range(0, 100).Select(Function(N) "{""title"":""" & N.ToString("00") & """,""value"":""1""}")) & "]"
        If Not Api.Sale("1", Bet, "[{""id"":""" & Draw & """}]", Barcode, Times, Day, Time) Then Return Api.GetLastError
        Drawn = Barcode
        DrawnAt = Today.AddMinutes(4 + 5 * (Draw - 1))
        Return ""
    End Function

    ''' <summary>
    ''' Runs Print on the program's thread and returns the text of the PDF that CUPS makes of the job.
    ''' Other programs on this machine print to ~/PDF too: it is the first PDF that appears after the
    ''' call and matches Mark (a pattern of the job's own text, such as its barcode, taken once Print
    ''' has run); "" if none comes within 20 seconds.
    ''' </summary>
    Public Function Printed(Print As Action, Mark As Func(Of String)) As String
        Dim Folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim Pdfs = Function() If(IO.Directory.Exists(Folder), IO.Directory.GetFiles(Folder, "*.pdf"), {})
        Dim Before As New HashSet(Of String)(Pdfs()), Read As New HashSet(Of String)
        Run(Print)
        Dim Pattern As String = Mark()
        For i = 1 To 100
            Thread.Sleep(200)
            ' A PDF is read once CUPS has done writing it (a part written yields no text yet).
            For Each Pdf In Pdfs().Where(Function(F) Not Before.Contains(F) AndAlso Not Read.Contains(F) AndAlso IO.File.GetLastWriteTime(F) < Now.AddMilliseconds(-500))
                Dim P = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & Pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
                Dim Text As String = P.StandardOutput.ReadToEnd
                P.WaitForExit()
                If Text.Trim = "" Then Continue For
                If Regex.IsMatch(Text, Pattern) Then Return Text
                Read.Add(Pdf)
            Next
        Next
        Return ""
    End Function

    ''' <summary>Raises a control's event (OnClick, OnKeyDown, OnCellClick, ...) as a user's action does.</summary>
    Public Sub Raise(Target As Object, Method As String, e As EventArgs)
        Target.GetType.GetMethod(Method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType}, Nothing).Invoke(Target, {e})
    End Sub

    Public Function Call_(Target As Object, Method As String, ParamArray Args() As Object) As Object
        Return Target.GetType.GetMethod(Method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, Args)
    End Function

    Public Function Field(Target As Object, Name As String) As Reflection.FieldInfo
        Return Target.GetType.GetField(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
    End Function

    Public Function C(F As Form, Name As String) As Control
        Return F.Controls.Find(Name, True)(0)
    End Function

    ''' <summary>Waits, letting the UI thread work, until Condition holds; fails after Seconds.</summary>
    Public Sub WaitFor(Condition As Func(Of Boolean), Optional Seconds As Integer = 20)
        For i = 1 To Seconds * 5
            If Run(Condition) Then Exit Sub
            Pump(200)
        Next
        Assert.True(Run(Condition))
    End Sub

    ''' <summary>Types Value into a box as a person does: KeyPress, the text, KeyUp.</summary>
    Public Sub Type(Box As Control, Value As String)
        Raise(Box, "OnKeyPress", New KeyPressEventArgs(Value(0)))
        Box.Text = Value
        Raise(Box, "OnKeyUp", New KeyEventArgs(Keys.D0))
    End Sub

    Public Sub Key(F As Form, K As Keys)
        Raise(F, "OnKeyDown", New KeyEventArgs(K))
    End Sub

    Public Function Printed(Print As Action, Mark As String) As String
        Return Printed(Print, Function() Mark)
    End Function

    ''' <summary>
    ''' True once the animation has closed and the program's thread answers within a second, asked for
    ''' up to 25 seconds (the animation lasts 15).
    ''' </summary>
    Public Function ClosesInTime(Anim As Form) As Boolean
        Dim Clock = Diagnostics.Stopwatch.StartNew
        While Clock.Elapsed.TotalSeconds < 25
            Dim Closed = Threading.Tasks.Task.Run(Function() Run(Function() Anim.IsDisposed))
            If Closed.Wait(1000) AndAlso Closed.Result Then Return True
            Threading.Thread.Sleep(200)
        End While
        Return False
    End Function

    Public Function LastMessage() As String
        SyncLock Messages
            Return Messages.LastOrDefault
        End SyncLock
    End Function
End Module
