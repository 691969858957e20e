Imports System.Reflection
Imports System.Xml.Linq
Imports OfficeOpenXml

''' <summary>
''' The windows the main window opens (other than the teller manager): export, message centre,
''' terminal reset, users and passwords, account transfers and exchange rates.
''' </summary>
Public Class WindowsTests

    ''' <summary>
    ''' xUnit builds a fresh instance of the class for each test, so the UI thread and the program's
    ''' globals exist before any test body runs. Start returns at once on every call after the
    ''' first.
    ''' </summary>
    Public Sub New()
        UI.Start()
    End Sub

    ''' <summary>
    ''' Every date the tests pick in the calendar and every date they expect in exported data
    ''' derives from this one value, fixed once when the type initialises. The picks and the
    ''' expectations therefore agree within a run.
    ''' </summary>
    Private Shared ReadOnly Today As Date = Date.Today

    ''' <summary>
    ''' Runs a test on the logged-in main window with nothing selected; afterwards closes the windows
    ''' it left open, clears the selection and closes the main window(s), so the next test logs in afresh.
    ''' </summary>
    Private Shared Sub WithMain(body As Action(Of TermOrgsMain))
        ' LoggedIn returns the cached main window, or logs in again if that window was disposed or
        ' the globals now point at another one.
        Dim m As TermOrgsMain = UI.LoggedIn()
        ' Reset should bring the organisation label back to ALL. If it shows anything else, the
        ' window is closed, and LoggedIn then finds it disposed and logs in a new one.
        UI.Click(m, "btnReset")
        If UI.Text(m, "labOrganization") <> "ALL" Then
            UI.Do(Sub() m.Close())
            m = UI.LoggedIn()
        End If
        ' The Finally runs even when an assertion fails, so no dialog is left visible. WaitForm
        ' returns the last visible match, so a leftover dialog could otherwise be picked up by the
        ' next test.
        Try
            body(m)
        Finally
            UI.Do(Sub()
                      ' ToList copies the forms first, because closing a form removes it from
                      ' Application.OpenForms while it is being enumerated. Main windows are
                      ' skipped here so their reset button can still be pressed afterwards.
                      For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso Not TypeOf x Is TermOrgsMain).ToList()
                          f.Close()
                      Next
                      ' The selection is cleared before the main windows close, on the same UI
                      ' call.
                      m.btnReset.PerformClick()
                      ' This closes every main window, including the extra ones that LogInAs
                      ' opens. Closing a shown, modeless form disposes it, so the next LoggedIn
                      ' sees the cached window disposed and logs in afresh.
                      For Each f As Form In Application.OpenForms.OfType(Of TermOrgsMain)().ToList()
                          f.Close()
                      Next
                  End Sub)
        End Try
    End Sub

    ''' <summary>A second main window logged in as another manager (its globals replace the admin's).</summary>
    Private Shared Function LogInAs(user As String, password As String) As TermOrgsMain
        ' The window is built on the UI thread. Show is only posted there, because showing it
        ' opens the modal login prompt and blocks the UI call until that prompt is answered from
        ' this test thread.
        Dim m As TermOrgsMain = UI.Do(Function() New TermOrgsMain)
        Dim r As IAsyncResult = UI.Begin(Sub() m.Show())
        UI.AnswerLogin(Seed.Cmy, user, password)
        ' Finish waits for Show to return once the prompt closes, and rethrows anything Show
        ' threw.
        UI.Finish(r)
        Return m
    End Function

    ''' <summary>
    ''' The click and the wait are two separate UI calls. WaitForm keeps polling for up to 30
    ''' seconds until a visible form of type T appears, and returns the last one in the open list.
    ''' </summary>
    Private Shared Function Open(Of T As Form)(m As TermOrgsMain, button As String) As T
        UI.Click(m, button)
        Return CType(UI.WaitForm(Function(f) TypeOf f Is T), T)
    End Function

    ''' <summary>Clicks a control the way the mouse does (lists, check boxes, pictures).</summary>
    Private Shared Sub ClickOn(c As Control)
        ' Control.OnClick is protected, so reflection is used to raise a control's Click handlers
        ' on controls without PerformClick. For a check box this also flips Checked when AutoCheck
        ' is on. Callers run this inside UI.Do, on the UI thread.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Sub PickListItem(lst As ListBox, text As String)
        UI.Do(Sub()
                  ' Setting the selection first means the Click handlers raised next read the
                  ' chosen entry.
                  lst.SelectedItem = text
                  ClickOn(lst)
              End Sub)
    End Sub

    Private Shared Sub PickRow(lst As ListView, text As String, Optional column As Integer = 0)
        UI.Do(Sub()
                  ' Clearing first leaves exactly one selected row in a multi-select list, so
                  ' handlers that read SelectedItems(0) get this row.
                  lst.SelectedItems.Clear()
                  ' First throws if no row has this text in the given column, which fails the test
                  ' at this point. With column 1, for example, "2002" is matched against each
                  ' row's second field.
                  lst.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(column).Text = text).Selected = True
                  ClickOn(lst)
              End Sub)
    End Sub

    ''' <summary>Presses a button that opens a modal dialog, runs answer while it is up, and waits.</summary>
    Private Shared Sub Modal(c As Control, button As String, answer As Action)
        ' The click is only posted, so the modal dialog it opens can be answered from this thread
        ' while the UI thread is blocked inside the click.
        Dim r As IAsyncResult = UI.Begin(Sub() UI.Find(Of Button)(c, button).PerformClick())
        Try
            answer()
        Catch ex As TimeoutException When r.IsCompleted
            UI.Finish(r)    ' the action ended without the dialog: its own error, if it had one
            Throw
        End Try
        ' This waits up to 60 seconds for the dialog's button handler to return, and surfaces any
        ' exception it raised.
        UI.Finish(r)
    End Sub

    ''' <summary>Answers the Question dialog (OK or Cancel) and returns the text it showed.</summary>
    Private Shared Function AnswerQuestion(ok As Boolean) As String
        ' This matches by identity on the same shared form instance that AnswerLogin waits for.
        Dim q As Form = UI.WaitForm(Function(f) f Is qes)
        ' The title is read before the button is pressed, because pressing it may close the form.
        Dim t As String = UI.Text(q, "labTitle")
        UI.Click(q, If(ok, "btnOK", "btnCancel"))
        Return t
    End Function

    Private Shared Sub AnswerMessageBox(answer As String)
        ' Mnemonic ampersands are stripped before comparing, so a button captioned "&Yes" matches
        ' the answer "Yes".
        Dim pick = Function(f As Form) f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = answer)
        ' A form qualifies only if its type name contains "MessageBox" and it offers the wanted
        ' button. WaitForm evaluates this on the UI thread.
        Dim box As Form = UI.WaitForm(Function(f) f.GetType().Name.Contains("MessageBox") AndAlso pick(f) IsNot Nothing)
        UI.Do(Sub() pick(box).PerformClick())
    End Sub

    Private Shared Function Day(offset As Integer) As String
        ' The yyyy-MM-dd form matches how the exported rows write their dates, so Day(-1) is
        ' compared directly against a text field.
        Return Today.AddDays(offset).ToString("yyyy-MM-dd")
    End Function

    ''' <summary>The export window from the main window, writing into a new temporary folder.</summary>
    Private Shared Function OpenExport(m As TermOrgsMain, ByRef folder As String) As exportFile
        Dim x As exportFile = Open(Of exportFile)(m, "btnExportReport")
        ' The "N" format gives 32 hex digits with no dashes. Each call gets a new folder, so files
        ' from earlier exports cannot satisfy this test's checks. The folder is only typed into
        ' the path box here, not created.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "export-" & Guid.NewGuid().ToString("N"))
        UI.Do(Sub() x.txtPath.Text = dir)
        ' A ByRef parameter cannot be used inside a lambda in Visual Basic, so the path is kept in
        ' a local for the UI call and copied out afterwards.
        folder = dir
        Return x
    End Function

    ''' <summary>The file the export window writes for a name box: folder \ name . ext.</summary>
    Private Shared Function Exported(folder As String, name As String, ext As String) As String
        ' This is plain concatenation with a backslash. For example, Exported(dir, "cash", "xlsx")
        ' gives dir\cash.xlsx.
        Return folder & "\" & name & "." & ext
    End Function

    Private Shared Sub Export(x As exportFile, button As String, s As Date, e As Date)
        ' Each report button opens the Calendar dialog modally. The start and end dates are
        ' clicked while the button's handler waits.
        Modal(x, button, Sub() UI.AnswerCalendar(s, e))
    End Sub

    ' ---- exportFile ----

    <Fact>
    Public Sub ExportsEveryReportKindInEachFormat()
        WithMain(Sub(m)
                     Dim folder As String = Nothing
                     Dim x As exportFile = OpenExport(m, folder)
                     ' Kinds and status labels are paired by index. The labels cannot be built
                     ' from the kind names, because the transactions label is
                     ' labTransactionStatus.
                     Dim kinds = {"Transactions", "VenueList", "CashReport", "DayReport", "PoolsReport", "BetsPaidReport", "BetsReport"}
                     Dim status = {"labTransactionStatus", "labVenueListStatus", "labCashReportStatus", "labDayReportStatus", "labPoolsReportStatus", "labBetsPaidReportStatus", "labBetsReportStatus"}
                     For Each fmt In {"Xls", "Xml", "Txt"}
                         ' The format is switched once per pass, giving seven kinds in each of
                         ' three formats, 21 exports in one folder. Each format writes a different
                         ' extension, so no file overwrites another.
                         UI.Do(Sub() UI.Find(Of RadioButton)(x, "rdo" & fmt).PerformClick())
                         For k As Integer = 0 To kinds.Length - 1
                             Dim kind As String = kinds(k)
                             UI.Do(Sub() UI.Find(Of TextBox)(x, "txt" & kind).Text = kind)
                             ' The venue list runs without the calendar, so its button is clicked
                             ' directly. Every other kind covers the last three days, from two
                             ' days back through today.
                             If kind = "VenueList" Then UI.Click(x, "btnVenueList") Else Export(x, "btn" & kind, Today.AddDays(-2), Today)
                             ' The kind is prefixed on both sides only so that a failure message
                             ' names the report.
                             Assert.Equal(kind & " COMPLETE", kind & " " & UI.Text(x, status(k)))
                             Dim file As String = Exported(folder, kind, If(fmt = "Xls", "xlsx", fmt.ToLower()))
                             If fmt = "Xls" Then
                                 Using p As New ExcelPackage(New FileInfo(file))
                                     ' More than one row means the sheet holds data beyond its
                                     ' heading row.
                                     Assert.True(p.Workbook.Worksheets(1).Dimension.Rows > 1, kind)
                                 End Using
                             ElseIf fmt = "Xml" Then
                                 Assert.NotEmpty(XDocument.Load(file).Root.Elements())
                             Else
                                 Assert.NotEmpty(IO.File.ReadAllLines(file))
                             End If
                         Next
                     Next
                 End Sub)
    End Sub

    <Fact>
    Public Sub ExportsTheCashReportAsXlsxThatEPPlusReadsBack()
        WithMain(Sub(m)
                     Dim folder As String = Nothing
                     Dim x As exportFile = OpenExport(m, folder)
                     UI.Do(Sub()
                               x.rdoXls.PerformClick()
                               x.txtCashReport.Text = "cash"
                           End Sub)
                     ' The export covers a single day: start and end are both two days back.
                     Export(x, "btnCashReport", Today.AddDays(-2), Today.AddDays(-2))
                     Assert.Equal("COMPLETE", UI.Text(x, "labCashReportStatus"))
                     Using p As New ExcelPackage(New FileInfo(Exported(folder, "cash", "xlsx")))
                         Dim ws As ExcelWorksheet = p.Workbook.Worksheets("CASH REPORT")
                         ' The first row holds the column headings. The expected serials sit in
                         ' column 4 of rows 2 to Rows, three rows for this day, in this order.
                         Assert.Equal({"tid", "trk", "dat", "ser"}, Enumerable.Range(1, 4).Select(Function(c) CStr(ws.Cells(1, c).Value)).ToArray())
                         Assert.Equal({"100011", "100012", "100013"}, Enumerable.Range(2, ws.Dimension.Rows - 1).Select(Function(r) CStr(ws.Cells(r, 4).Value)).ToArray())
                         Assert.Equal("AQU", CStr(ws.Cells(2, 1).Value))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub ExportHeadersOfTheDayFirstCommunitiesShowTheChosenRange()
        WithMain(Sub(m)
                     Dim folder As String = Nothing
                     Dim x As exportFile = OpenExport(m, folder)
                     UI.Do(Sub() x.rdoXls.PerformClick())
                     Dim was As String = TermOrgsMod.cmy
                     Try
                         ' The community code is swapped in place and restored in Finally, so
                         ' later tests and the program's globals see the original value again.
                         TermOrgsMod.cmy = "ATR"
                         For Each kind In {"Transactions", "CashReport", "DayReport", "PoolsReport", "BetsPaidReport", "BetsReport"}
                             UI.Do(Sub() UI.Find(Of TextBox)(x, "txt" & kind).Text = kind)
                             Export(x, "btn" & kind, Today.AddDays(-2), Today)
                             Using p As New ExcelPackage(New FileInfo(Exported(folder, kind, "xlsx")))
                                 ' The page header shows the picked range day-first (dd-MM-yyyy),
                                 ' with the two dates joined by two spaces, a hyphen and two
                                 ' spaces. This differs from the yyyy-MM-dd used in the data rows.
                                 Assert.EndsWith(Today.AddDays(-2).ToString("dd-MM-yyyy") & "  -  " & Today.ToString("dd-MM-yyyy"), p.Workbook.Worksheets(1).HeaderFooter.OddHeader.CenteredText)
                             End Using
                         Next
                     Finally
                         TermOrgsMod.cmy = was
                     End Try
                 End Sub)
    End Sub

    <Fact>
    Public Sub ExportsTheBetsReportAsXmlAndAsTxtAfterAFreshStartAndFindsTheStandInsBetsInBoth()
        pb = Nothing    ' a fresh start: no bets-paid report has been fetched
        WithMain(Sub(m)
                     Dim folder As String = Nothing
                     Dim x As exportFile = OpenExport(m, folder)
                     UI.Do(Sub()
                               x.txtBetsReport.Text = "bets"
                               x.rdoXml.PerformClick()
                           End Sub)
                     Export(x, "btnBetsReport", Today.AddDays(-2), Today.AddDays(-2))
                     Assert.Equal("COMPLETE", UI.Text(x, "labBetsReportStatus"))
                     ' Each bet is one "Bets" element under the root. Exactly three are expected
                     ' for that day, each with 19 child fields.
                     Dim bets = XDocument.Load(Exported(folder, "bets", "xml")).Root.Elements("Bets").ToList()
                     Assert.Equal(3, bets.Count)
                     Assert.All(bets, Sub(b) Assert.Equal(19, b.Elements().Count()))
                     ' Single fails if no bet, or more than one, has system number 1003.
                     Dim loser As XElement = bets.Single(Function(b) b.Element("sys").Value = "1003")
                     Assert.Equal({"AQU", Day(-2) & " 12:12:00", "GAMMA SHOP", "3", "WIN", "1", "5.00", "LOSER"},
                                  {"tid", "dat", "chl", "fcs", "typ", "rac", "amt", "shp"}.Select(Function(n) loser.Element(n).Value).ToArray())

                     ' The same name box feeds both runs; only the extension changes from xml to
                     ' txt.
                     UI.Do(Sub() x.rdoTxt.PerformClick())
                     Export(x, "btnBetsReport", Today.AddDays(-2), Today.AddDays(-2))
                     Assert.Equal("COMPLETE", UI.Text(x, "labBetsReportStatus"))
                     Dim lines As String() = IO.File.ReadAllLines(Exported(folder, "bets", "txt"))
                     ' The text export begins with the report name and the table name on two
                     ' lines. One comma-separated line per bet follows.
                     Assert.Equal({"BetsReport", "Bets"}, lines.Take(2).ToArray())
                     Assert.Equal(3, lines.Length - 2)
                     Assert.All(lines.Skip(2), Sub(l) Assert.Equal(19, l.Split(","c).Length))
                     ' The shop name is searched with a comma on each side, so only a whole field
                     ' matches. Its line must start with the same first three values as the XML
                     ' bet and end with LOSER.
                     Dim row As String = lines.Single(Function(l) l.Contains(",GAMMA SHOP,"))
                     Assert.StartsWith("AQU," & Day(-2) & " 12:12:00,GAMMA SHOP,", row)
                     Assert.EndsWith(",LOSER", row)
                 End Sub)
    End Sub

    <Fact>
    Public Sub DailyExportWritesYesterdaysReportOfTheSavedKind()
        WithMain(Sub(m)
                     Dim folder As String = Nothing
                     Dim x As exportFile = OpenExport(m, folder)
                     UI.Do(Sub()
                               x.rdoPoolsReport.PerformClick()
                               x.rdoTxt.PerformClick()
                               x.txtPoolsReport.Text = "daily"
                               ' Kind, format and name are set and the window is closed before the
                               ' daily export fires. The file must therefore come from the
                               ' settings kept after closing, not from the open window.
                               x.Close()
                           End Sub)
                     ' daily export on; the timer's next check finds midnight passed
                     UI.Do(Sub()
                               ClickOn(m.chkDailyExport)
                               ' The private field alarm1 is set to now, and the timer runs every
                               ' 200 ms, so the export happens within a few ticks instead of at
                               ' the real time.
                               GetType(TermOrgsMain).GetField("alarm1", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(m, DateTime.Now)
                               m.exportTimer.Interval = 200
                           End Sub)
                     Dim file As String = Exported(folder, "daily", "txt")
                     Dim until As DateTime = DateTime.Now.AddSeconds(10)
                     ' The file is polled for up to ten seconds. If it never appears, ReadAllLines
                     ' throws and fails the test.
                     While Not IO.File.Exists(file) AndAlso DateTime.Now < until
                         Threading.Thread.Sleep(200)
                     End While
                     Dim lines As String() = IO.File.ReadAllLines(file)
                     Assert.Equal({"PoolsReport", "Pools"}, lines.Take(2).ToArray())
                     Assert.NotEmpty(lines.Skip(2))
                     ' The fourth field of every data line must be yesterday's date, because the
                     ' daily export covers the previous day.
                     Assert.All(lines.Skip(2), Sub(l) Assert.Equal(Day(-1), l.Split(","c)(3)))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ExportShowsNoTransactionsUnavailableAndErrorForABadFolder()
        WithMain(Sub(m)
                     Dim folder As String = Nothing
                     Dim x As exportFile = OpenExport(m, folder)
                     UI.Do(Sub() x.rdoXml.PerformClick())
                     ' a day with no tickets
                     Export(x, "btnTransactions", Today.AddDays(-30), Today.AddDays(-30))
                     Assert.Equal("NO TRANSACTIONS", UI.Text(x, "labTransactionStatus"))
                     ' a kind the program does not make
                     UI.Click(x, "btnChannelsReport")
                     ' For this kind the result is written into the name box, not into a status
                     ' label.
                     Assert.Equal("UNAVAILABLE", UI.Text(x, "txtChannelsReport"))
                     ' a folder that cannot be made (a file is in the way): the I/O error is shown, then ERROR
                     Dim blocker As String = Path.GetTempFileName()
                     UI.Do(Sub() x.txtPath.Text = blocker)
                     Modal(x, "btnCashReport", Sub()
                                                   UI.AnswerCalendar(Today, Today)
                                                   Assert.Contains("already exists", AnswerQuestion(True))
                                               End Sub)
                     Assert.Equal("ERROR", UI.Text(x, "labCashReportStatus"))
                     ' the same, answered CANCEL, for a workbook: its save fails, and the error is shown
                     UI.Do(Sub() x.rdoXls.PerformClick())
                     Modal(x, "btnVenueList", Sub()
                                                  ' The venue list opens no calendar. The first
                                                  ' question is cancelled, and then the I/O error
                                                  ' question follows.
                                                  AnswerQuestion(False)
                                                  Assert.Equal("FILE I/O ERROR", AnswerQuestion(True))
                                              End Sub)
                     Assert.Equal("ERROR", UI.Text(x, "labVenueListStatus"))
                     ' and for XML, whose writer then can't open the file
                     UI.Do(Sub()
                               x.rdoXml.PerformClick()
                               ' The label is cleared first, so the ERROR checked below comes from
                               ' this XML run and not from the workbook run before it.
                               x.labVenueListStatus.Text = ""
                           End Sub)
                     Modal(x, "btnVenueList", Sub()
                                                  AnswerQuestion(False)
                                                  Assert.Equal("FILE I/O ERROR", AnswerQuestion(True))
                                              End Sub)
                     Assert.Equal("ERROR", UI.Text(x, "labVenueListStatus"))
                     ' an empty export folder
                     UI.Do(Sub() x.txtPath.Text = "")
                     ' An empty path still asks one question before the status turns to ERROR.
                     Modal(x, "btnDayReport", Sub()
                                                  UI.AnswerCalendar(Today, Today)
                                                  AnswerQuestion(True)
                                              End Sub)
                     Assert.Equal("ERROR", UI.Text(x, "labDayReportStatus"))
                 End Sub)
    End Sub

    ' ---- SndMsg ----

    <Fact>
    Public Sub PreviewScrollsTheMessageInTheTicker()
        WithMain(Sub(m)
                     Dim s As SndMsg = Open(Of SndMsg)(m, "btnSendMessage")
                     UI.Do(Sub()
                               ' The padding spaces are trimmed, as the next assertion on the
                               ' ticker's text shows.
                               s.txtMessage.Text = "  TRACK AQU RACE 4 DELAYED  "
                               s.btnPreview.PerformClick()
                           End Sub)
                     Dim ticker As NewsTicker = UI.Do(Function() s.Controls.OfType(Of NewsTicker)().Single())
                     Assert.Equal("TRACK AQU RACE 4 DELAYED", UI.Do(Function() ticker.Text))
                     ' the left-most column of the drawn text
                     Dim leftEdge = Function() UI.Do(Function()
                                                         Using b As New Bitmap(ticker.Width, ticker.Height)
                                                             ticker.DrawToBitmap(b, New Rectangle(0, 0, b.Width, b.Height))
                                                             ' This draws the ticker to a bitmap and finds the
                                                             ' first column with any dark pixel (brightness below
                                                             ' 0.3). FirstOrDefault yields 0 when nothing dark is
                                                             ' drawn.
                                                             Return Enumerable.Range(0, b.Width).FirstOrDefault(Function(px) Enumerable.Range(0, b.Height).Any(Function(py) b.GetPixel(px, py).GetBrightness() < 0.3))
                                                         End Using
                                                     End Function)
                     Threading.Thread.Sleep(1000)
                     Dim first As Integer = leftEdge()
                     Threading.Thread.Sleep(500)
                     Dim second As Integer = leftEdge()
                     ' Two samples half a second apart must show the text's left edge moving left.
                     ' Requiring a value above 0 rules out a ticker that drew nothing.
                     Assert.True(second > 0 AndAlso second < first, $"the message moves left ({first} then {second})")
                 End Sub)
    End Sub

    <Fact>
    Public Sub SendsTheMessageToTheSelectedVenueAfterTheUserSaysYes()
        WithMain(Sub(m)
                     PickListItem(m.lstGrp, "LAGOS")
                     PickRow(m.lstVen, "ALPHA BAR")
                     Dim s As SndMsg = Open(Of SndMsg)(m, "btnSendMessage")
                     ' The send window takes its group and venue from the main window's selection
                     ' made just before.
                     Assert.Equal({"LAGOS", "ALPHA BAR"}, {UI.Text(s, "labGrp"), UI.Text(s, "labVen")})
                     UI.Do(Sub() s.txtMessage.Text = "BAR CLOSES AT 22:00")
                     Modal(s, "btnSend", Sub() AnswerMessageBox("No"))
                     ' After No, the text read here stays empty. Only the Yes answer below is
                     ' expected to give success.
                     Assert.Equal("", UI.Do(Function() s.SL.Text))
                     Modal(s, "btnSend", Sub() AnswerMessageBox("Yes"))
                     Assert.Equal("success", UI.Do(Function() s.SL.Text))
                 End Sub)
    End Sub

    ' ---- ResetTerminals ----

    <Fact>
    Public Sub ResetsTheFlagOfTheSelectedTerminalAfterTheUserSaysYes()
        WithMain(Sub(m)
                     ' Each click moves the label to another organisation. The loop stops once it
                     ' reads SOUTH.
                     While UI.Text(m, "labOrganization") <> "SOUTH"
                         UI.Click(m, "btnOrg")
                     End While
                     PickListItem(m.lstGrp, "PORT")
                     Dim r As ResetTerminals = Open(Of ResetTerminals)(m, "btnResetTerminals")
                     ' The terminal numbers are in column 1 of the reset list, hence the column
                     ' index in PickRow below.
                     Assert.Equal({"2001", "2002"}, UI.Do(Function() r.lstReset.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).ToArray()))
                     ' The flag is read from the web service each time, so the assertions see the
                     ' saved state rather than the list's display.
                     Dim flag = Function() wsd.GetTerminals(2002, "", "").trm(0).flg
                     Assert.Equal(1, flag())
                     PickRow(r.lstReset, "2002", 1)
                     Modal(r, "btnReset", Sub() AnswerMessageBox("No"))
                     Assert.Equal(1, flag())
                     Modal(r, "btnReset", Sub() AnswerMessageBox("Yes"))
                     ' After Yes, the reset row is marked with ">" in its first column and the
                     ' service's flag is 0.
                     Assert.Equal(">", UI.Do(Function() r.lstReset.SelectedItems(0).Text))
                     Assert.Equal(0, flag())
                 End Sub)
    End Sub

    ' ---- passwords ----

    Private Shared Function OpenPasswords(m As TermOrgsMain, group As String) As passwords
        Dim p As passwords = Open(Of passwords)(m, "btnResetGrpPassword")
        ' Picking the group row fills the user list for that group.
        PickRow(p.lstGroups, group)
        Return p
    End Function

    Private Shared Function Users(p As passwords) As String()
        Return UI.Do(Function() p.lstUsers.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray())
    End Function

    <Fact>
    Public Sub AddsAUserWhoCanLogInAndDeletesHim()
        WithMain(Sub(m)
                     Dim p As passwords = OpenPasswords(m, "ABUJA")
                     ' The first click only switches the button into add mode, as its new caption
                     ' shows. The second click, after the fields are filled, adds the user.
                     UI.Click(p, "btnAddUser")
                     Assert.Equal("ADD USER", UI.Text(p, "btnAddUser"))
                     UI.Do(Sub()
                               p.txtUser.Text = "KEN"
                               p.txtLoginPassword.Text = "ken1"
                               p.txtEmail.Text = "ken@acme.example"
                               p.btnAddUser.PerformClick()
                           End Sub)
                     Assert.Equal("", UI.Text(p, "labError"))
                     Assert.Contains("KEN", Users(p))
                     Dim ken As VELBERO.UserInfo = wsd.GetUserStatus("KEN", "ken1")
                     ' No level was picked, and the service stores the new user with level 4 in
                     ' the group picked.
                     Assert.Equal({"success", "ABUJA", "4"}, {ken.exm, ken.grp, ken.lev.ToString()})
                     Assert.Contains("KEN", UI.Do(Function() m.lstAvailableTellers.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).ToArray()))

                     PickRow(p.lstUsers, "KEN")
                     ' Picking a user row loads that user's password into the password box.
                     Assert.Equal("ken1", UI.Text(p, "txtLoginPassword"))
                     UI.Click(p, "btnDeleteUser")
                     Assert.Equal("", UI.Text(p, "labError"))
                     Assert.DoesNotContain("KEN", Users(p))
                     Assert.Equal("user KEN not found", wsd.GetUserStatus("KEN", "ken1").exm)

                     ' a manager (level 3) is added as a user only, not as a teller
                     PickRow(p.lstGroups, "ABUJA")
                     UI.Click(p, "btnAddUser")
                     UI.Do(Sub()
                               ClickOn(p.level3)
                               p.txtUser.Text = "LEE"
                               p.txtLoginPassword.Text = "lee1"
                               p.btnAddUser.PerformClick()
                           End Sub)
                     Assert.Equal("3", wsd.GetUserStatus("LEE", "lee1").lev.ToString())
                     Assert.DoesNotContain("LEE", UI.Do(Function() m.lstAvailableTellers.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).ToArray()))
                     PickRow(p.lstUsers, "LEE")
                     UI.Click(p, "btnDeleteUser")
                     Assert.DoesNotContain("LEE", Users(p))
                 End Sub)
    End Sub

    <Fact>
    Public Sub GeneratesAndChangesAUsersPassword()
        WithMain(Sub(m)
                     Dim p As passwords = OpenPasswords(m, "LAGOS")
                     PickRow(p.lstUsers, "clerk")
                     Assert.Equal({"clerk1", "3"}, {UI.Text(p, "txtLoginPassword"), UI.Text(p, "labLoginLevel")})
                     Try
                         UI.Click(p, "btnGeneratePassword")
                         Dim made As String = UI.Text(p, "txtLoginPassword")
                         ' The generated password must differ from the old one. The service then
                         ' accepts only the new one.
                         Assert.NotEqual("clerk1", made)
                         Assert.Equal("success", wsd.GetUserStatus("clerk", made).exm)
                         Assert.Equal("invalid password", wsd.GetUserStatus("clerk", "clerk1").exm)
                     Finally
                         UI.Do(Sub()
                                   ' The original password is put back even if the checks above
                                   ' fail, because a later test logs in as clerk with clerk1.
                                   p.txtLoginPassword.Text = "clerk1"
                                   p.btnUpdateGroupPassword.PerformClick()
                               End Sub)
                     End Try
                     Assert.Equal("success", UI.Text(p, "labStatus"))
                     Dim clerk As VELBERO.UserInfo = wsd.GetUserStatus("clerk", "clerk1")
                     Assert.Equal({"success", "3"}, {clerk.exm, clerk.lev.ToString()})
                 End Sub)
    End Sub

    <Fact>
    Public Sub PasswordsRefuseAnEmptyPasswordAndATooLowManagerLevel()
        WithMain(Sub(m)
                     Dim p As passwords = OpenPasswords(m, "LAGOS")
                     PickRow(p.lstUsers, "north")
                     UI.Do(Sub()
                               p.txtLoginPassword.Text = ""
                               p.btnUpdateGroupPassword.PerformClick()
                           End Sub)
                     Assert.Equal("ENTER NEW PASSWORD", UI.Text(p, "labError"))

                     ' This logs in a second main window as a level 2 manager, which replaces the
                     ' globals. WithMain's cleanup closes it with the others.
                     p = OpenPasswords(LogInAs("north", "north1"), "LAGOS")    ' level 2
                     PickRow(p.lstUsers, "ANN")
                     UI.Do(Sub()
                               p.txtLoginPassword.Text = "changed"
                               p.btnUpdateGroupPassword.PerformClick()
                           End Sub)
                     Assert.Equal("INADEQUATE MANAGER LEVEL TO CHANGE PASSWORD", UI.Text(p, "labError"))
                     UI.Do(Sub() ClickOn(p.level1))
                     ' Picking a level while logged in at level 2 is refused, and the message
                     ' names the logged-in level.
                     Assert.Equal("INADEQUATE MANAGER LEVEL 2", UI.Text(p, "labError"))
                     ' ANN's password is unchanged: the refused change never reached the service.
                     Assert.Equal("success", wsd.GetUserStatus("ANN", "ann1").exm)

                     p = OpenPasswords(LogInAs("clerk", "clerk1"), "LAGOS")    ' level 3
                     UI.Click(p, "btnAddUser")
                     ' At level 3 both adding and deleting are refused, and ANN remains in the
                     ' list.
                     Assert.Equal("INADEQUATE MANAGER LEVEL 3", UI.Text(p, "labError"))
                     PickRow(p.lstUsers, "ANN")
                     UI.Click(p, "btnDeleteUser")
                     Assert.Equal("INADEQUATE MANAGER LEVEL 3", UI.Text(p, "labError"))
                     Assert.Contains("ANN", Users(p))
                 End Sub)
    End Sub

    ' ---- accountTransfers ----

    Private Shared Function Balances(a As accountTransfers) As String()
        ' Each entry is the venue number, a space, and the text of column 6. For example, "2001 "
        ' plus the balance to two decimals plus " USD", as built at the later assertion. Callers
        ' split on the space to get the number.
        Return UI.Do(Function() a.lstVenues.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & " " & i.SubItems(6).Text).ToArray())
    End Function

    <Fact>
    Public Sub TransfersFundsBetweenTwoVenuesAndRefusesMoreThanTheBalance()
        WithMain(Sub(m)
                     Dim a As accountTransfers = Open(Of accountTransfers)(m, "btnTransferFunds")
                     PickRow(a.lstOrg, "SOUTH")
                     Assert.Equal({"2001", "2002"}, Balances(a).Select(Function(b) b.Split(" "c)(0)).ToArray())
                     ' a group picked after ALL ORGS is the listed organisation's group alone
                     UI.Click(a, "btnAllOrgs")
                     PickRow(a.lstGrp, "PORT")
                     Assert.Equal({"2001", "2002"}, Balances(a).Select(Function(b) b.Split(" "c)(0)).ToArray())
                     Dim bal = Function(lid As Long) wsd.GetBalance(lid).bal
                     ' Starting balances come from the service, so the later checks are relative
                     ' to them.
                     Dim zeta As Double = bal(2001), eta As Double = bal(2002)

                     PickRow(a.lstVenues, "2001")    ' first the account to credit,
                     PickRow(a.lstVenues, "2002")    ' then the account to debit
                     Assert.Equal({"ZETA BAR", "ETA KIOSK"}, {UI.Text(a, "labD"), UI.Text(a, "labS")})
                     UI.Do(Sub() a.txtCashTransfer.Text = "100")
                     Dim asked As String = Nothing
                     Modal(a, "btnTransfer", Sub() asked = AnswerQuestion(True))
                     ' The "N" format in the current culture gives thousands separators and two
                     ' decimals, matching the question text.
                     Assert.Contains("SOURCE BALANCE= " & eta.ToString("N"), asked)
                     Assert.Contains("CREDIT ZETA BAR   100.00 USD", asked)
                     Assert.Equal("COMPLETE", UI.Text(a, "labComplete"))
                     ' A transfer of 100 moves exactly 100: the credited account goes up by it and
                     ' the debited one goes down by it.
                     Assert.Equal({zeta + 100, eta - 100}, {bal(2001), bal(2002)})
                     UI.Click(a, "btnDisplayBalances")
                     Assert.Equal({"2001 " & (zeta + 100).ToString("0.00") & " USD", "2002 " & (eta - 100).ToString("0.00") & " USD"}, Balances(a))

                     ' more than the source holds: refused by the service, balances unchanged, the reason shown
                     PickRow(a.lstVenues, "2001")
                     PickRow(a.lstVenues, "2002")
                     UI.Do(Sub() a.txtCashTransfer.Text = "100000")
                     Modal(a, "btnTransfer", Sub() AnswerQuestion(True))
                     Assert.Equal({zeta + 100, eta - 100}, {bal(2001), bal(2002)})
                     ' The service's refusal text is shown as the result, and neither balance
                     ' changes.
                     Assert.Equal("insufficient funds", UI.Text(a, "labComplete"))
                     ' the transfer report of the debited venue lists the transfer made and not the refused one
                     Dim since As DateTime = DateTime.Now
                     Modal(a, "btnPrintTransfers", Sub() UI.AnswerCalendar(Today, Today))
                     Dim report As String = MainWindowTests.NewReport("TransfersReport", since)
                     Assert.Contains("100.00", report)
                     ' The report holds the 100.00 transfer but not the refused amount, which
                     ' would show as 100,000.00.
                     Assert.DoesNotContain("100,000.00", report)

                     ' a deposit typed in the organisation's currency is sent at its rate
                     Dim south As VELBERO.orginfo = UI.Do(Function() cy.org.First(Function(o) o IsNot Nothing AndAlso o.org = "SOUTH"))
                     Dim rate As Single = south.exy
                     Try
                         ' The rate is changed in place and restored in Finally. A deposit of 100
                         ' at rate 2 is sent as 100 / 2 = 50, so 2001 ends at zeta + 100 + 50 =
                         ' zeta + 150.
                         south.exy = 2
                         PickRow(a.lstOrg, "SOUTH")
                         PickRow(a.lstVenues, "2001")
                         UI.Do(Sub() a.txtDepositHolding.Text = "100")
                         Modal(a, "btnDepositHolding", Sub() AnswerQuestion(True))
                         Assert.Equal("COMPLETE", UI.Text(a, "labComplete"))
                         Assert.Equal(zeta + 150, bal(2001))
                     Finally
                         south.exy = rate
                     End Try
                 End Sub)
    End Sub

    ' ---- exchangeRatesForm ----

    Private Shared Function South() As VELBERO.orginfo
        ' The community is fetched from the service on each call, so assertions see the saved
        ' rates. Single throws unless exactly one organisation is SOUTH.
        Return wsd.GetCommunity(Seed.Cmy).org.Single(Function(o) o.org = "SOUTH")
    End Function

    <Fact>
    Public Sub SavesAChangedRateThatTheCommunityThenShows()
        WithMain(Sub(m)
                     While UI.Text(m, "labOrganization") <> "SOUTH"
                         UI.Click(m, "btnOrg")
                     End While
                     Dim x As exchangeRatesForm = Open(Of exchangeRatesForm)(m, "btnHeader")
                     Assert.Equal("SOUTH - ", UI.Text(x, "labGroup"))
                     ' The box shows the service's rate with four decimals, so 11.25 would show as
                     ' "11.2500".
                     Assert.Equal(South().exu.ToString("0.0000"), UI.Text(x, "txtSEPotsRate"))
                     UI.Do(Sub()
                               x.txtSEPotsRate.Text = "11.25"
                               x.btnSetSEPotsRate.PerformClick()
                           End Sub)
                     Assert.Equal("", UI.Text(x, "labError"))
                     Assert.Equal(11.25F, South().exu)
                     ' The entry read back at odx must hold the same saved rate.
                     Assert.Equal(11.25F, cy.org(odx).exu)
                     ' the saved rate stays as typed, so saving it again sends the same rate
                     UI.Do(Sub()
                               x.txtLocalRate.Text = "450.125"
                               x.btnSetLocalRate.PerformClick()
                           End Sub)
                     ' After saving, the text box keeps "450.125" as typed and is not reformatted
                     ' to four decimals.
                     Assert.Equal("450.125", UI.Text(x, "txtLocalRate"))

                     ' a rate that is not a number is not sent
                     Dim exz As Single = South().exz
                     Dim said As String = Nothing
                     UI.Do(Sub() x.txtLocalRate.Text = "abc")
                     Modal(x, "btnSetLocalRate", Sub() said = AnswerQuestion(True))
                     Assert.StartsWith("LOCAL EXCHANGE RATE NOT CHANGED", said)
                     ' A rate that does not parse is reported in a question and never sent, so the
                     ' service's value is unchanged.
                     Assert.Equal(exz, South().exz)
                 End Sub)
    End Sub

End Class
