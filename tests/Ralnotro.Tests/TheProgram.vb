Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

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
    ''' retailer is signed in already; the sign-in opens FrmGame_Ralnotro.
    ''' </summary>
    Public Sub SignIn()
        If Run(Function() Ralnotro.IsLogin) Then Exit Sub
        Run(Sub()
                Dim Forms = Ralnotro.My.MyProject.Forms
                If Forms.FrmHome.BtnConnect.Text = "Connect" Then Click(Forms.FrmHome.BtnConnect)
                Click(Forms.FrmHome.BtnLogin)
                Forms.FrmLogin.TbUserName.Text = "1001"
                Forms.FrmLogin.TbPassword.Text = "pass1001"
                Click(Forms.FrmLogin.BtnLogin)
            End Sub)
    End Sub

    Public Function LastMessage() As String
        SyncLock Messages
            Return Messages.LastOrDefault
        End SyncLock
    End Function
End Module
