''' <summary>
''' Checks the main window's login and that a user setting survives from one program start to the
''' next. The in-process tests build TermOrgsMain, show it through UI.Begin, then answer or cancel
''' the qes prompt and read labels and lists. The settings test instead runs LanmeRio.exe twice,
''' each time in a new AppDomain. StartOnce hands the job and text to that domain as domain data,
''' AtTheLogin runs there first and leaves a watcher thread behind, and the program's entry point
''' then runs until that watcher cancels the login. The domain is unloaded before the next start, so
''' the read comes from a separate load of the settings.
''' </summary>
Public Class StartTests

    Public Sub New()
        ' xUnit builds a new instance for every test, so UI.Start runs before each test in this
        ' class.
        UI.Start()
    End Sub

    <Fact>
    Public Sub LoginShowsTheCommunityOnTheMainWindow()
        Dim m As TermOrgsMain = UI.LoggedIn()
        Assert.Equal("ACME", UI.Text(m, "labCommunity"))
        Assert.Equal("ALL", UI.Text(m, "labOrganization"))
        Assert.Equal(New String() {"LAGOS", "ABUJA"}, UI.Do(Function() m.lstGrp.Items.Cast(Of String).ToArray()))
        Assert.Contains("ALPHA BAR", UI.Do(Function() m.lstVen.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()))
        Assert.Equal(New String() {"AQU", "ASC", "MEA"}, UI.Do(Function() m.lstTid.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()))
        Dim tom As ListViewItem = UI.Do(Function() m.lstAvailableTellers.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = "TOM"))
        Assert.Equal("YES", tom.SubItems(3).Text)
        Assert.Equal("ALPHA BAR", tom.SubItems(5).Text)
    End Sub

    <Fact>
    Public Sub WrongPasswordShowsTheAnswerAndAsksAgain()
        Dim m As TermOrgsMain = UI.Do(Function() New TermOrgsMain)
        Dim r As IAsyncResult = UI.Begin(Sub() m.Show())
        UI.AnswerLogin(Seed.Cmy, Seed.User, "wrong")
        ' The second qes prompt is told apart from the first by its title no longer being the
        ' initial request, so the wait only ends once the program has answered the wrong password.
        Dim again As Form = UI.WaitForm(Function(f) f Is qes AndAlso UI.Find(Of Label)(f, "labTitle").Text <> "ENTER COMMUNITY, USER AND PASSWORD")
        Assert.DoesNotContain("success", UI.Text(again, "labTitle"))
        UI.AnswerLogin(Seed.Cmy, Seed.User, Seed.Password)
        UI.Finish(r)
        Assert.Equal("ACME", UI.Text(m, "labCommunity"))
        UI.Do(Sub() m.Close())
    End Sub

    ''' <summary>
    ''' Starts the program (LanmeRio.exe, with its own configuration file) in a domain of its own;
    ''' when its login asks, the settings job given by "job" runs there and the login is cancelled,
    ''' which ends that start. Returns the domain's "text" afterwards.
    ''' </summary>
    Private Shared Function StartOnce(job As String, text As String) As String
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Dim d As AppDomain = AppDomain.CreateDomain("LanmeRio", Nothing, New AppDomainSetup With {.ApplicationBase = dir, .ConfigurationFile = Path.Combine(dir, "LanmeRio.exe.config")})
        Try
            d.SetData("job", job)
            d.SetData("text", text)
            ' AtTheLogin must run inside the new domain before ExecuteAssembly, because
            ' ExecuteAssembly does not return until the program's entry point does, and only the
            ' watcher's cancel ends it.
            d.DoCallBack(AddressOf AtTheLogin)
            d.ExecuteAssembly(Path.Combine(dir, "LanmeRio.exe"))
            ' Only the "read" job writes "text" back, so a "save" start returns the value it was
            ' given.
            Return CStr(d.GetData("text"))
        Finally
            AppDomain.Unload(d)
        End Try
    End Function

    ''' <summary>In the program's domain: waits for its login prompt, saves or reads messageText, cancels.</summary>
    Public Shared Sub AtTheLogin()
        ' The watcher needs its own thread because ExecuteAssembly runs the program on the calling
        ' thread; IsBackground keeps the watcher from holding the process open.
        Dim t As New Threading.Thread(
            Sub()
                Dim q As Form = Nothing
                While q Is Nothing
                    Threading.Thread.Sleep(100)
                    q = Application.OpenForms.OfType(Of Question)().FirstOrDefault(Function(f) f.Visible)
                End While
                Dim domain As AppDomain = AppDomain.CurrentDomain
                If CStr(domain.GetData("job")) = "save" Then
                    Global.LanmeRio.My.MySettings.Default.messageText = CStr(domain.GetData("text"))
                    Global.LanmeRio.My.MySettings.Default.Save()
                Else
                    domain.SetData("text", Global.LanmeRio.My.MySettings.Default.messageText)
                End If
                ' Cancel is clicked through Invoke so the click runs on the thread that owns the
                ' prompt.
                q.Invoke(New Action(Sub() UI.Find(Of Button)(q, "btnCancel").PerformClick()))
            End Sub)
        t.IsBackground = True
        t.Start()
    End Sub

    <Fact>
    Public Sub SettingsSavedInOneStartAreReadInTheNext()
        Dim text As String = "SAVED " & Guid.NewGuid().ToString("N")
        StartOnce("save", text)
        Assert.Equal(text, StartOnce("read", ""))
    End Sub

    <Fact>
    Public Sub CancelAtTheLoginClosesTheMainWindow()
        Dim m As TermOrgsMain = UI.Do(Function() New TermOrgsMain)
        Dim r As IAsyncResult = UI.Begin(Sub() m.Show())
        UI.Click(UI.WaitForm(Function(f) f Is qes), "btnCancel")
        UI.Finish(r)
        Assert.True(UI.Do(Function() m.IsDisposed OrElse Not m.Visible))
    End Sub

End Class
