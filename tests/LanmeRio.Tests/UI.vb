Imports System.Net
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's windows on one UI thread with its own message loop, the way the program
''' runs them, and answers the modal dialogs they open. The back-end stand-in is reached through
''' the proxy setting the start command uses (stubs/run).
''' </summary>
Public NotInheritable Class UI
    Private Shared ctl As Control
    Private Shared ReadOnly gate As New Object
    Private Shared main As TermOrgsMain

    ''' <summary>Where the Thermal queue's pages land: cups-pdf's ~/PDF, made by stubs/printer.sh.</summary>
    Public Shared ReadOnly PrintFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    ''' <summary>
    ''' Starts the UI thread and creates the program's globals (its shared windows among them) on it;
    ''' every test class calls this first, so no window is ever created on a test thread.
    ''' </summary>
    Public Shared Sub Start()
        SyncLock gate
            If ctl IsNot Nothing Then Return
            WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("BACKEND_PORT"), "8080"))
            Dim ready As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    Dim c As New Control
                                    c.CreateControl()
                                    Dim h As IntPtr = c.Handle
                                    ctl = c
                                    ready.Set()
                                    Application.Run()
                                End Sub)
            t.SetApartmentState(ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            ready.WaitOne()
            ctl.Invoke(New Action(Sub() Runtime.CompilerServices.RuntimeHelpers.RunClassConstructor(GetType(TermOrgsMod).TypeHandle)))
        End SyncLock
    End Sub

    Public Shared Function [Do](Of T)(f As Func(Of T)) As T
        Start()
        Return CType(ctl.Invoke(f), T)
    End Function

    Public Shared Sub [Do](a As Action)
        Start()
        ctl.Invoke(a)
    End Sub

    ''' <summary>Starts an action that opens a modal dialog; Finish waits for it to end.</summary>
    Public Shared Function Begin(a As Action) As IAsyncResult
        Start()
        Return ctl.BeginInvoke(a)
    End Function

    Public Shared Sub Finish(r As IAsyncResult)
        If Not r.AsyncWaitHandle.WaitOne(60000) Then Throw New TimeoutException("the UI action did not end")
        ctl.EndInvoke(r)
    End Sub

    ''' <summary>Waits until an open, visible form matches, and returns it.</summary>
    Public Shared Function WaitForm(match As Func(Of Form, Boolean), Optional seconds As Integer = 30) As Form
        Dim until As DateTime = DateTime.Now.AddSeconds(seconds)
        Do
            Dim f As Form = [Do](Function() Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso match(x)))
            If f IsNot Nothing Then Return f
            If DateTime.Now > until Then Throw New TimeoutException("no such window opened")
            Thread.Sleep(100)
        Loop
    End Function

    Public Shared Sub WaitClosed(f As Form)
        Dim until As DateTime = DateTime.Now.AddSeconds(30)
        While [Do](Function() f.Visible)
            If DateTime.Now > until Then Throw New TimeoutException("the window stayed open")
            Thread.Sleep(100)
        End While
    End Sub

    Public Shared Function WaitForm(name As String) As Form
        Return WaitForm(Function(f) f.Name = name)
    End Function

    Public Shared Function Find(Of T As Control)(parent As Control, name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    Public Shared Function Text(parent As Control, name As String) As String
        Return [Do](Function() Find(Of Control)(parent, name).Text)
    End Function

    Public Shared Sub Click(parent As Control, name As String)
        [Do](Sub() Find(Of Button)(parent, name).PerformClick())
    End Sub

    ''' <summary>Fills the login prompt and presses OK.</summary>
    Public Shared Sub AnswerLogin(cmy As String, user As String, password As String)
        Dim q As Form = WaitForm(Function(f) f Is qes)
        [Do](Sub()
                 Find(Of TextBox)(q, "txtCmy").Text = cmy
                 Find(Of TextBox)(q, "txtUser").Text = user
                 Find(Of TextBox)(q, "txtPassword").Text = password
                 Find(Of Button)(q, "btnOK").PerformClick()
             End Sub)
    End Sub

    ''' <summary>Picks the start and end dates in the Calendar dialog as a user clicks them, and presses OK.</summary>
    Public Shared Sub AnswerCalendar(s As Date, e As Date)
        Dim c As Form = WaitForm(Function(f) f Is cal)
        [Do](Sub()
                 Dim mc As MonthCalendar = Find(Of MonthCalendar)(c, "mc")
                 Dim pick = Sub(d As Date)
                                mc.SetDate(d)
                                cal.GetType().GetMethod("mc_DateSelected", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cal, {mc, New DateRangeEventArgs(d, d)})
                            End Sub
                 pick(s)
                 If cal.sDate <> s.ToString("yyyy-MM-dd") Then pick(s)
                 pick(e)
                 Find(Of Button)(c, "btnOK").PerformClick()
             End Sub)
    End Sub

    ''' <summary>The main window, logged in once as the seeded top-level manager.</summary>
    Public Shared Function LoggedIn() As TermOrgsMain
        ' A window that another test started since is the one the program's globals point at now.
        If main Is Nothing OrElse [Do](Function() main.IsDisposed OrElse mfm IsNot main) Then
            If main IsNot Nothing Then [Do](Sub() If Not main.IsDisposed Then main.Close())
            main = [Do](Function() New TermOrgsMain)
            Dim r As IAsyncResult = Begin(Sub() main.Show())
            AnswerLogin(Seed.Cmy, Seed.User, Seed.Password)
            Finish(r)
        End If
        Return main
    End Function
End Class
