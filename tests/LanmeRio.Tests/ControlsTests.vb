Imports System.Reflection
Imports System.Threading

''' <summary>
''' The outside controls where the program uses them: the calendar of the Qax dialog, the ticket
''' barcode and the idle-time reader of the main window.
''' </summary>
Public Class ControlsTests

    Public Sub New()
        UI.Start()
    End Sub

    ''' <summary>Sends a left click at p to c the way the message loop hands it over: button down, then up.</summary>
    Private Shared Sub ClickAt(c As Control, p As Point)
        ' WndProc is protected on Control, so it is reached by reflection; going through it lets
        ' the control's own message handling raise MouseDown, MouseUp and MouseClick, the last
        ' being what MonthGrid reacts to.
        Dim wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' The lParam packs the client point as y in the high 16 bits and x in the low 16: the
        ' point (25, 100) becomes (100 << 16) Or 25 = 6553625.
        Dim lp As New IntPtr((p.Y << 16) Or p.X)
        ' &H201 is WM_LBUTTONDOWN; wParam 1 marks the left button as held.
        wndProc.Invoke(c, {Message.Create(c.Handle, &H201, New IntPtr(1), lp)})
        ' &H202 is WM_LBUTTONUP; MouseClick is raised only for an up that follows a down on the
        ' same control, so both are sent.
        wndProc.Invoke(c, {Message.Create(c.Handle, &H202, IntPtr.Zero, lp)})
    End Sub

    ''' <summary>Clicks day d on the calendar shown in Qax, which must show d's month.</summary>
    Private Shared Sub PickDay(q As Qax, d As Date)
        UI.Do(Sub()
                  Dim rc As Rosnet.rosCalendar = q.Controls.OfType(Of Rosnet.rosCalendar)().Single(Function(c) c.Visible)
                  ' The day grid: a row of day names, then six weeks starting on the culture's first day.
                  Dim grid As Control = rc.Controls.Cast(Of Control)().Single(Function(c) c.GetType().Name = "MonthGrid")
                  Dim first As New Date(d.Year, d.Month, 1)
                  ' lead is the number of previous-month days shown before the 1st, the same sum
                  ' as in MonthGrid.FirstShown: a 1st on Wednesday (3) with Monday (1) as first
                  ' day gives (7 + 3 - 1) Mod 7 = 2.
                  Dim lead As Integer = (7 + first.DayOfWeek - Globalization.CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek) Mod 7
                  ' With lead 2 the 10th is cell 11: column 11 Mod 7 = 4, in week 11 \ 7 = 1.
                  Dim i As Integer = lead + d.Day - 1
                  Dim w As Integer = grid.Width \ 7, h As Integer = grid.Height \ 7
                  ' Aims at the cell's centre, one row below the day names, so OnMouseClick's
                  ' integer division finds the same cell; if d's month is not the one shown, a day
                  ' of another month is clicked.
                  ClickAt(grid, New Point((i Mod 7) * w + w \ 2, (1 + i \ 7) * h + h \ 2))
              End Sub)
    End Sub

    Private Shared Function NextMonthButton(q As Qax) As Button
        Return q.Controls.OfType(Of Rosnet.rosCalendar)().Single(Function(c) c.Visible).Controls.OfType(Of Button)().Single(Function(b) b.Text = ">")
    End Function

    <Fact>
    Public Sub OneDatePresetAnswersTheClickedDay()
        Dim q As Qax = UI.Do(Function() New Qax With {.dateFormat = "yyyy-MM-dd"})
        Dim ok As Boolean
        Dim r As IAsyncResult = UI.Begin(Sub() ok = q.Answer("PICK THE REPORT DAY", Qax.Presets.oneDate, "REPORT"))
        UI.WaitForm(Function(f) f Is q)
        ' Day 10 exists in every month, and the calendar starts on today's month, so no paging is
        ' needed before PickDay.
        Dim d As New Date(Date.Today.Year, Date.Today.Month, 10)
        PickDay(q, d)
        UI.Click(q, "Buttons1")
        UI.Finish(r)
        Assert.True(ok)
        Assert.Equal(d.ToString("yyyy-MM-dd"), q.sDate)
    End Sub

    <Fact>
    Public Sub TwoDatesPresetAnswersStartAndEndAcrossMonths()
        Dim q As Qax = UI.Do(Function() New Qax With {.dateFormat = "dd.MM.yyyy"})
        Dim ok As Boolean
        Dim r As IAsyncResult = UI.Begin(Sub() ok = q.Answer("FROM|TO", Qax.Presets.twoDatesOK))
        UI.WaitForm(Function(f) f Is q)
        Dim s As New Date(Date.Today.Year, Date.Today.Month, 3)
        ' e is the 17th of next month, so the ">" click below must bring its month into view
        ' before PickDay(q, e).
        Dim e As Date = s.AddMonths(1).AddDays(14)
        PickDay(q, s)
        UI.Do(Sub() NextMonthButton(q).PerformClick())
        PickDay(q, e)
        UI.Click(q, "Buttons1")
        UI.Finish(r)
        Assert.True(ok)
        Assert.Equal(s.ToString("dd.MM.yyyy"), q.sDate)
        Assert.Equal(e.ToString("dd.MM.yyyy"), q.eDate)
    End Sub

    <Fact>
    Public Sub CancelOnTheDatePresetAnswersFalse()
        Dim q As Qax = UI.Do(Function() New Qax With {.dateFormat = "yyyy-MM-dd"})
        ' ok starts True, so the assertion below passes only if Answer returned False.
        Dim ok As Boolean = True
        Dim r As IAsyncResult = UI.Begin(Sub() ok = q.Answer("PICK A DAY", Qax.Presets.oneDate))
        UI.WaitForm(Function(f) f Is q)
        Assert.Equal("CANCEL", UI.Text(q, "Buttons2"))
        PickDay(q, New Date(Date.Today.Year, Date.Today.Month, 1))
        UI.Click(q, "Buttons2")
        UI.Finish(r)
        Assert.False(ok)
    End Sub

    <Fact>
    Public Sub TicketBarcodeReadsAsCode128OfTheSerial()
        Dim gen As MethodInfo = GetType(Reports).GetMethod("GenerateBarCode", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim img As Image = CType(gen.Invoke(New Reports, {"100107"}), Image)
        Assert.NotNull(img)
        ' Decode returns Nothing when it finds no barcode in the bitmap, hence the NotNull check
        ' before format and text are compared.
        Dim res As ZXing.Result = New ZXing.BarcodeReader().Decode(CType(img, Bitmap))
        Assert.NotNull(res)
        Assert.Equal(ZXing.BarcodeFormat.CODE_128, res.BarcodeFormat)
        Assert.Equal("100107", res.Text)
    End Sub

    <Fact>
    Public Sub InactiveTimeGrowsAndFallsBackAfterMouseInput()
        Dim m As TermOrgsMain = UI.LoggedIn()
        Dim idle = Function() CInt(UI.Text(m, "labInactive"))
        Dim until As DateTime = DateTime.Now.AddSeconds(10)
        ' At least 3 seconds of idle time leaves room for a measurable drop once the mouse moves.
        While idle() < 3
            If DateTime.Now > until Then Throw New TimeoutException("labInactive did not grow")
            Thread.Sleep(200)
        End While
        Dim before As Integer = idle()
        ' The user moves the mouse over the main window: the X server sends the motion to the program.
        UI.Do(Sub()
                  m.Activate()
                  Cursor.Position = m.PointToScreen(New Point(40, 40))
                  Cursor.Position = m.PointToScreen(New Point(60, 70))
              End Sub)
        until = DateTime.Now.AddSeconds(5)
        While idle() >= before
            If DateTime.Now > until Then Throw New TimeoutException("labInactive did not fall back after mouse input")
            Thread.Sleep(200)
        End While
    End Sub

End Class
