Imports System.Reflection
Imports System.Threading

''' <summary>
''' The main window's own jobs (selection, tracks, tickets, reports, timers, the windows it opens),
''' driven through the logged-in main window. Seed items used here: AQU race 3 today (made
''' official), tickets 100103 (loser, read only), 100105, 100108 (paid here), 100109 (cancelled
''' here), 100110 (cancelled in the seed).
''' </summary>
Public Class MainWindowTests

    Public Sub New()
        UI.Start()
    End Sub

    ''' <summary>Raises Click on a list or check box as a user's click does (they have no PerformClick).</summary>
    Private Shared Sub UserClick(c As Control)
        ' OnClick is protected, so it is invoked by reflection. For a CheckBox with AutoCheck,
        ' OnClick itself flips Checked before raising Click, which is how chkDollar and
        ' chkDailyExport toggle below; for the lists the selection is set first.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function Texts(l As ListView, Optional col As Integer = 0) As String()
        ' SubItems(0) is the item's own text, so col 0 gives the first column and col 1 the first
        ' added subitem.
        Return UI.Do(Function() l.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(col).Text).ToArray())
    End Function

    Private Shared Sub SelectTrack(m As TermOrgsMain, tid As String)
        ' Setting Selected alone, with no Click, is what the track tests rely on to fill the race
        ' boxes; First throws if no item shows tid.
        UI.Do(Sub() m.lstTid.Items.Cast(Of ListViewItem).First(Function(i) i.Text = tid).Selected = True)
    End Sub

    Private Shared Function Ticket(m As TermOrgsMain, ser As String, button As String, answer As String) As String
        ' The serial goes into txtSerialNumber before the button is clicked, and the answer label
        ' is read only afterwards.
        UI.Do(Sub() m.txtSerialNumber.Text = ser)
        UI.Click(m, button)
        Return UI.Text(m, answer)
    End Function

    Private Shared Function PdfText(file As String) As String
        ' With -layout pdftotext keeps the report's columns on their lines, and the output name
        ' "-" sends the text to standard output; redirecting it needs UseShellExecute False.
        Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & file & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' The output is read to its end before WaitForExit, so a long report cannot fill the pipe
        ' and stall both processes.
        Dim s As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return s
    End Function

    ''' <summary>The text of the report PDF named prefix_... that arrived in pdfPath since the given time.</summary>
    Friend Shared Function NewReport(prefix As String, since As DateTime) As String
        ' Only PDFs written at or after since count; among them the last by name is taken, so with
        ' several matches the pick rests on how the names sort, not on write time.
        Dim f As String = Directory.GetFiles(pdfPath, prefix & "_*.pdf").Where(Function(x) File.GetLastWriteTime(x) >= since).OrderBy(Function(x) x).LastOrDefault()
        Assert.True(f IsNot Nothing, "no " & prefix & " PDF downloaded into " & pdfPath)
        Return PdfText(f)
    End Function

    Private Shared Sub CloseForm(f As Form)
        UI.Do(Sub() f.Close())
    End Sub

    ' ---- selection ----

    <Fact>
    Public Sub GroupVenueOrganisationAndResetChangeTheSelection()
        Dim m As TermOrgsMain = UI.LoggedIn()
        ' Reset first, so the group list holds LAGOS and ABUJA and index 1 is ABUJA, as the
        ' assertions expect.
        UI.Click(m, "btnReset")
        Try
            UI.Do(Sub()
                      m.lstGrp.SelectedIndex = 1
                      UserClick(m.lstGrp)
                  End Sub)
            Assert.Equal("ABUJA", UI.Text(m, "labGroup"))
            Assert.Equal("ABUJA", grp)
            ' Choosing ABUJA narrows the venues to its two and the tellers (second column) to BOB.
            Assert.Equal({"DELTA CAFE", "EPSILON PUB"}, Texts(m.lstVen))
            Assert.Equal({"BOB"}, Texts(m.lstAvailableTellers, 1))
            ' A track is chosen here so that the reset below can be seen clearing it, with tid and
            ' both race boxes.
            SelectTrack(m, "AQU")
            UI.Do(Sub()
                      m.lstVen.Items(1).Selected = True
                      UserClick(m.lstVen)
                  End Sub)
            Assert.Equal("EPSILON PUB", UI.Text(m, "labVenue"))
            Assert.Equal(1005L, lid)

            UI.Click(m, "btnReset")
            ' Reset brings every choice back: labels to ALL, grp, ven, lid and tid emptied or
            ' zeroed, all five venues, no group selected (-1) and all four tellers.
            Assert.Equal({"ALL", "ALL"}, {UI.Text(m, "labGroup"), UI.Text(m, "labVenue")})
            Assert.Equal("", grp & ven)
            Assert.Equal(0L, lid)
            Assert.Equal(5, Texts(m.lstVen).Length)
            Assert.Equal({"", "", ""}, {tid, UI.Text(m, "txtResultTid"), UI.Text(m, "txtTid")})
            Assert.Equal(-1, UI.Do(Function() m.lstGrp.SelectedIndex))
            Assert.Equal({"TOM", "ANN", "BOB", "EVE"}, Texts(m.lstAvailableTellers, 1))

            Dim northBalance As String = UI.Text(m, "labBankBalance")
            ' btnOrg steps from NORTH to SOUTH and, pressed again below, back to NORTH; the group,
            ' venue and teller lists follow the organisation shown.
            UI.Click(m, "btnOrg")
            Assert.Equal("SOUTH", UI.Text(m, "labOrganization"))
            Assert.Equal("SOUTH", org)
            Assert.Equal({"EVE"}, Texts(m.lstAvailableTellers, 1))
            ' The label must equal the balance GetBalance returns for the chosen organisation's
            ' bnk, formatted with N in the current culture (1234.5 shows as 1,234.50 in en-US).
            Assert.Equal(UI.Do(Function() wsd.GetBalance(cy.org(odx).bnk).bal.ToString("N")), UI.Text(m, "labBankBalance"))
            Assert.NotEqual(northBalance, UI.Text(m, "labBankBalance"))
            Assert.Equal({"PORT"}, UI.Do(Function() m.lstGrp.Items.Cast(Of String).ToArray()))
            Assert.Equal({"ZETA BAR", "ETA KIOSK"}, Texts(m.lstVen))
            UI.Click(m, "btnOrg")
            Assert.Equal("NORTH", UI.Text(m, "labOrganization"))
            Assert.Equal({"LAGOS", "ABUJA"}, UI.Do(Function() m.lstGrp.Items.Cast(Of String).ToArray()))
        Finally
            ' back to the login's selection (all organisations) for the other tests
            While odx <> 0
                ' A failed assertion can leave any organisation chosen, so btnOrg is pressed until
                ' odx is 0 again.
                UI.Click(m, "btnOrg")
            End While
            org = ""
            UI.Click(m, "btnReset")
        End Try
    End Sub

    ' ---- tracks ----

    <Fact>
    Public Sub ChoosingATrackSetsTheRaceBoxesAndResultsShowsItsRace()
        Dim m As TermOrgsMain = UI.LoggedIn()
        ' The seed's races are today's, so the picker is set to today before tracks are chosen.
        UI.Do(Sub() m.dtp.Value = Date.Today)
        SelectTrack(m, "MEA")
        ' labNrs shows the track's race count and numRace's Maximum follows it: 10 for MEA, 9 for
        ' AQU.
        Assert.Equal({"MEA", "MEA", "10"}, {UI.Text(m, "txtResultTid"), UI.Text(m, "txtTid"), UI.Text(m, "labNrs")})
        Assert.Equal(10D, UI.Do(Function() m.numRace.Maximum))
        SelectTrack(m, "AQU")
        Assert.Equal({"AQU", "AQU", "9"}, {UI.Text(m, "txtResultTid"), UI.Text(m, "txtTid"), UI.Text(m, "labNrs")})
        Assert.Equal(9D, UI.Do(Function() m.numRace.Maximum))
        ' Setting 1 then 2 makes ValueChanged fire for 2 even if numRace already stood at 2, since
        ' a NumericUpDown raises no event when given its current value.
        UI.Do(Sub() m.numRace.Value = 1)
        UI.Do(Sub() m.numRace.Value = 2)
        Assert.Equal("2", UI.Text(m, "txtRace"))

        UI.Click(m, "btnResult")
        Dim r As Results = CType(UI.WaitForm(Function(f) TypeOf f Is Results), Results)
        Try
            Assert.Equal("(AQU)  AQUEDUCT", UI.Text(r, "labTrack"))
            Assert.Equal({"6", "3", "1", "4", "8"}, Texts(r.lstWPS))
            Assert.Equal("CANDY CANE", Texts(r.lstWPS, 1)(0))
            Assert.Equal({"EXACTA"}, Texts(r.lstExotics, 1))
            ' another race chosen in the window
            UI.Do(Sub() r.raceNum.Value = 1)
            ' Changing raceNum inside Results reloads both lists for race 1 without going back to
            ' the main window.
            Assert.Equal({"4", "2", "7", "1", "5"}, Texts(r.lstWPS))
            Assert.Equal({"EXACTA", "TRIFECTA"}, Texts(r.lstExotics, 1))
        Finally
            CloseForm(r)
        End Try
    End Sub

    <Fact>
    Public Sub PoolTotalsListsThePoolsOfTheRace()
        Dim m As TermOrgsMain = UI.LoggedIn()
        UI.Do(Sub() m.dtp.Value = Date.Today)
        ' a reset clears the chosen track; choosing it again chooses it
        SelectTrack(m, "AQU")
        UI.Click(m, "btnReset")
        SelectTrack(m, "AQU")
        UI.Do(Sub() m.numRace.Value = 4)
        UI.Click(m, "btnPoolTotals")
        Dim p As formPoolTotals = CType(UI.WaitForm(Function(f) TypeOf f Is formPoolTotals), formPoolTotals)
        Try
            Assert.Equal("(AQU) AQUEDUCT", UI.Text(p, "labTrack"))
            ' Sorted first, so the check does not depend on the order the pools are listed in.
            Assert.Equal({"EXA", "PLC", "SHW", "WIN"}, Texts(p.lstPoolTotals, 1).OrderBy(Function(x) x).ToArray())
            ' The whole PLC row: index 0 is the item text, 1 the pool name, 2 its total.
            Dim plc As String() = UI.Do(Function() p.lstPoolTotals.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = "PLC").SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).ToArray())
            ' N formatting in the current culture: 3900 appears as 3,900.00 in en-US.
            Assert.Equal((3900D).ToString("N"), plc(2))
        Finally
            CloseForm(p)
        End Try
    End Sub

    <Fact>
    Public Sub RaceOfficialSettlesItsTickets()
        Dim m As TermOrgsMain = UI.LoggedIn()
        SelectTrack(m, "AQU")
        UI.Do(Sub() m.numRace.Value = 3)
        ' The order matters: the ticket is OPEN before btnRof, WINNER once the race is settled,
        ' and a second btnRof meets the race already official.
        Assert.Equal("OPEN", Ticket(m, "100105", "btnFinalize", "labFinalize"))
        UI.Click(m, "btnRof")
        Assert.Equal("success", UI.Text(m, "labError"))
        Assert.Equal("WINNER", Ticket(m, "100105", "btnFinalize", "labFinalize"))
        UI.Click(m, "btnRof")
        Assert.Equal("AQU race 3 already official", UI.Text(m, "labError"))
    End Sub

    <Fact>
    Public Sub RaceOfficialWithoutResultsIsRefused()
        Dim m As TermOrgsMain = UI.LoggedIn()
        SelectTrack(m, "AQU")
        ' Race 9 is the last AQU race (numRace's Maximum is 9) and has no results in the seed.
        UI.Do(Sub() m.numRace.Value = 9)
        UI.Click(m, "btnRof")
        Assert.Equal("no results for AQU race 9", UI.Text(m, "labError"))
    End Sub

    ' ---- tickets ----

    <Fact>
    Public Sub FinalizeShowsTheTicketsStatus()
        Dim m As TermOrgsMain = UI.LoggedIn()
        Assert.Equal("LOSER", Ticket(m, "100103", "btnFinalize", "labFinalize"))
        Assert.Equal("ticket 999999 not found", Ticket(m, "999999", "btnFinalize", "labFinalize"))
    End Sub

    <Fact>
    Public Sub PayingAWinnerMarksItPaid()
        Dim m As TermOrgsMain = UI.LoggedIn()
        Assert.Equal("WINNER", Ticket(m, "100108", "btnFinalize", "labFinalize"))
        ' Paying answers success, the status then reads PAID, and a second payment is refused;
        ' StartsWith allows for more text after the message.
        Assert.Equal("success", Ticket(m, "100108", "btnPayed", "labTicketPayed"))
        Assert.Equal("PAID", Ticket(m, "100108", "btnFinalize", "labFinalize"))
        Assert.StartsWith("ticket already paid", Ticket(m, "100108", "btnPayed", "labTicketPayed"))
    End Sub

    <Fact>
    Public Sub CancellingAnOpenTicketCancelsItOnce()
        Dim m As TermOrgsMain = UI.LoggedIn()
        Assert.Equal("success", Ticket(m, "100109", "btnCancelBet", "labTicketError"))
        Assert.Equal("CANCELLED", Ticket(m, "100109", "btnFinalize", "labFinalize"))
        Assert.Equal("ticket already cancelled", Ticket(m, "100109", "btnCancelBet", "labTicketError"))
    End Sub

    <Fact>
    Public Sub PayAndCancelOfASettledLoserAreRefused()
        Dim m As TermOrgsMain = UI.LoggedIn()
        ' Neither refusal changes 100103, which the closing LOSER check shows.
        Assert.Equal("ticket not a winner", Ticket(m, "100103", "btnPayed", "labTicketPayed"))
        Assert.Equal("race official, ticket can not be cancelled", Ticket(m, "100103", "btnCancelBet", "labTicketError"))
        Assert.Equal("LOSER", Ticket(m, "100103", "btnFinalize", "labFinalize"))
    End Sub

    <Fact>
    Public Sub ReprintPrintsTheTicketOnTheThermalPrinter()
        Dim m As TermOrgsMain = UI.LoggedIn()
        ' no printer chosen yet (the teller manager's tests may have chosen one): the error is the answer
        ticketPrinter = "default"
        ' With no printer chosen any error will do: the checks are that PRINTED is absent and that
        ' some message was shown.
        Assert.DoesNotContain("PRINTED", Ticket(m, "100103", "btnReport", "labTicketError"))
        Assert.NotEqual("", UI.Text(m, "labTicketError"))
        ' The printer is chosen through the ticket window as a user would: selecting Thermal and
        ' pressing btnOK must store it in ticketPrinter, checked below.
        Dim t As ticket = UI.Do(Function() New ticket)
        UI.Do(Sub() t.Show())
        Try
            UI.Do(Sub()
                      t.lstPrinters.SelectedItem = "Thermal"
                      UI.Find(Of Button)(t, "btnOK").PerformClick()
                  End Sub)
            Assert.Equal("Thermal", ticketPrinter)
            ' Files already in the print folder are listed first so that only new ones are read.
            Dim before As String() = Directory.GetFiles(UI.PrintFolder)
            Assert.Equal("100103 PRINTED", Ticket(m, "100103", "btnReport", "labTicketError"))
            ' the queue's folder is shared: wait for a new PDF that is this reprint
            Dim until As DateTime = DateTime.Now.AddSeconds(30)
            ' Each pass turns every new file into text and looks for one holding both REPRINT and
            ' 100103, since other prints can land in the same folder.
            While Not Directory.GetFiles(UI.PrintFolder).Except(before).Select(Function(f) PdfText(f)).Any(Function(x) x.Contains("REPRINT") AndAlso x.Contains("100103"))
                Assert.True(DateTime.Now < until, "no reprint of 100103 from the Thermal queue")
                Thread.Sleep(500)
            End While
            ' a cancelled ticket is not printed again
            Assert.Equal("100110  CANCELLED", Ticket(m, "100110", "btnReport", "labTicketError"))
        Finally
            ' Put back in Finally so later tests start without a chosen printer.
            ticketPrinter = "default"
        End Try
    End Sub

    ' ---- reports ----

    <Fact>
    Public Sub TransactionsReportListsTheTicketsOfTheChosenDates()
        Dim m As TermOrgsMain = UI.LoggedIn()
        UI.Click(m, "btnReset")
        ' One second back, so a PDF stamped in the same second as the click still passes the
        ' write-time filter in NewReport.
        Dim since As DateTime = DateTime.Now.AddSeconds(-1)
        ' labError is set to "?" so that the empty text read after the run shows the report path
        ' cleared it.
        UI.Do(Sub() m.labError.Text = "?")
        Dim r As IAsyncResult = UI.Begin(Sub() m.btnTransactions.PerformClick())
        UI.AnswerCalendar(Date.Today.AddDays(-1), Date.Today)
        UI.Finish(r)
        Assert.Equal("", UI.Text(m, "labError"))
        Dim s As String = NewReport("Transactions", since)
        Assert.Contains("TRANSACTIONS", s)
        ' 100051 and 100101 are expected within yesterday and today, 100011 outside them.
        Assert.Contains("100051", s)
        Assert.Contains("100101", s)
        Assert.DoesNotContain("100011", s)
        ' CANCEL in the date dialog runs no report, though OK closed it before
        Dim files As String() = Directory.GetFiles(pdfPath)
        UI.Do(Sub() m.labError.Text = "?")
        r = UI.Begin(Sub() m.btnTransactions.PerformClick())
        ' The window compared with cal is the date window; its btnClose cancels it.
        UI.Click(UI.WaitForm(Function(f) f Is cal), "btnClose")
        UI.Finish(r)
        ' labError still holding "?" shows the report code did not run.
        Assert.Equal("?", UI.Text(m, "labError"))
        Assert.Equal(files, Directory.GetFiles(pdfPath))
    End Sub

    <Fact>
    Public Sub DollarBoxGivesTheReportsInDollars()
        Dim m As TermOrgsMain = UI.LoggedIn()
        UI.Click(m, "btnReset")
        Try
            Dim since As DateTime = DateTime.Now.AddSeconds(-1)
            ' UserClick ticks chkDollar and the VenueList PDF carries rpm = 2; unticked, rpm = 0.
            ' Both reads share since, so the second relies on the newer PDF sorting last by name.
            UI.Do(Sub() UserClick(m.chkDollar))
            UI.Click(m, "btnVenueList")
            Assert.Contains("rpm = 2", NewReport("VenueList", since))
            UI.Do(Sub() UserClick(m.chkDollar))
            UI.Click(m, "btnVenueList")
            Assert.Contains("rpm = 0", NewReport("VenueList", since))
        Finally
            ' Set directly in Finally so the box is off for other tests even if an assertion
            ' failed.
            UI.Do(Sub() m.chkDollar.Checked = False)
        End Try
    End Sub

    <Fact>
    Public Sub VenueListShowsAccountsAndPinsToTheTopManager()
        Dim m As TermOrgsMain = UI.LoggedIn()
        UI.Click(m, "btnReset")
        Dim since As DateTime = DateTime.Now.AddSeconds(-1)
        UI.Do(Sub() m.labError.Text = "?")
        UI.Click(m, "btnVenueList")
        Assert.Equal("", UI.Text(m, "labError"))
        ' The report for this login holds venues of both organisations (ALPHA BAR, ZETA BAR)
        ' together with an account (A1001) and a pin (1111).
        Dim s As String = NewReport("VenueList", since)
        Assert.Contains("ALPHA BAR", s)
        Assert.Contains("ZETA BAR", s)
        Assert.Contains("A1001", s)
        Assert.Contains("1111", s)
    End Sub

    <Fact>
    Public Sub ClickingATrackShowsItsEntries()
        Dim m As TermOrgsMain = UI.LoggedIn()
        UI.Do(Sub() m.dtp.Value = Date.Today)
        Dim since As DateTime = DateTime.Now.AddSeconds(-1)
        UI.Do(Sub()
                  ' Selecting and then clicking the first track must produce an Entries PDF
                  ' holding AQU race 1 and its entry NORTHERN LIGHT.
                  m.lstTid.Items(0).Selected = True
                  UserClick(m.lstTid)
              End Sub)
        Assert.Equal("", UI.Text(m, "labError"))
        Dim s As String = NewReport("Entries", since)
        Assert.Contains("AQU 1", s)
        Assert.Contains("NORTHERN LIGHT", s)
    End Sub

    ' ---- timers ----

    <Fact>
    Public Sub BalanceTimerShowsTheOrganisationsBankBalance()
        Dim m As TermOrgsMain = UI.LoggedIn()
        UI.Do(Sub()
                  m.labBankBalance.Text = ""
                  ' The timer is stopped, set to 200 ms and started again so a tick comes soon;
                  ' the label was cleared first so the wait sees that tick.
                  m.balanceTimer.Stop()
                  m.balanceTimer.Interval = 200
                  m.balanceTimer.Start()
              End Sub)
        Try
            Dim until As DateTime = DateTime.Now.AddSeconds(10)
            While UI.Text(m, "labBankBalance") = ""
                Assert.True(DateTime.Now < until, "the balance timer did not tick")
                Thread.Sleep(100)
            End While
        Finally
            ' The one-minute interval is put back even when the wait fails.
            UI.Do(Sub() m.balanceTimer.Interval = 60000)
        End Try
        ' The chosen organisation's bank is 900001 in the seed, and its balance must be what the
        ' label shows.
        Assert.Equal(900001L, UI.Do(Function() cy.org(odx).bnk))
        Assert.Equal(UI.Do(Function() wsd.GetBalance(900001).bal.ToString("N")), UI.Text(m, "labBankBalance"))
    End Sub

    <Fact>
    Public Sub InactivityTimerCountsIdleSeconds()
        Dim m As TermOrgsMain = UI.LoggedIn()
        UI.Do(Sub() m.labInactive.Text = "")
        Dim until As DateTime = DateTime.Now.AddSeconds(5)
        While UI.Text(m, "labInactive") = ""
            Assert.True(DateTime.Now < until, "the inactivity timer did not tick")
            Thread.Sleep(100)
        End While
        Dim first As Integer = Integer.Parse(UI.Text(m, "labInactive"))
        ' After 2.5 seconds without input the idle count must have grown past the first reading.
        Thread.Sleep(2500)
        Assert.True(Integer.Parse(UI.Text(m, "labInactive")) > first)
    End Sub

    <Fact>
    Public Sub DailyExportCheckStartsAndStopsTheExportTimer()
        Dim m As TermOrgsMain = UI.LoggedIn()
        ' Ticking the box must enable exportTimer and unticking it must disable it again.
        UI.Do(Sub() UserClick(m.chkDailyExport))
        Assert.True(UI.Do(Function() m.chkDailyExport.Checked AndAlso m.exportTimer.Enabled))
        UI.Do(Sub() UserClick(m.chkDailyExport))
        Assert.False(UI.Do(Function() m.chkDailyExport.Checked OrElse m.exportTimer.Enabled))
    End Sub

    ' ---- the windows the main window opens ----

    <Fact>
    Public Sub EachButtonOpensItsWindowWithItsData()
        Dim m As TermOrgsMain = UI.LoggedIn()
        UI.Click(m, "btnReset")
        UI.Do(Sub()
                  ' Group 0, LAGOS, is chosen so the message window shows it as the group.
                  m.lstGrp.SelectedIndex = 0
                  UserClick(m.lstGrp)
              End Sub)
        Dim opened As New List(Of Form)
        ' open clicks a button, waits for a window of the given type and records it, so Finally
        ' can close every window opened even after a failed assertion.
        Dim open = Function(button As String, t As Type) As Form
                       UI.Click(m, button)
                       Dim f As Form = UI.WaitForm(Function(x) t.IsInstanceOfType(x))
                       opened.Add(f)
                       Return f
                   End Function
        Try
            Dim ex As exportFile = CType(open("btnExportReport", GetType(exportFile)), exportFile)
            Assert.NotEqual("", UI.Text(ex, "txtPath"))
            Dim sm As Form = open("btnSendMessage", GetType(SndMsg))
            Assert.Equal({"ACME", "ALL", "LAGOS"}, {UI.Text(sm, "labCmy"), UI.Text(sm, "labOrg"), UI.Text(sm, "labGrp")})
            Dim rt As ResetTerminals = CType(open("btnResetTerminals", GetType(ResetTerminals)), ResetTerminals)
            Assert.Equal({"1001", "1002", "1003"}, Texts(rt.lstReset, 1))
            Dim pw As passwords = CType(open("btnResetGrpPassword", GetType(passwords)), passwords)
            Assert.Equal({"LAGOS", "ABUJA"}, Texts(pw.lstGroups))
            Dim ts As formTellerSettings = CType(open("btnTellerVenue", GetType(formTellerSettings)), formTellerSettings)
            ' The teller window opened must be the same instance held in tfm.
            Assert.Same(ts, tfm)
            Assert.Equal({"ALPHA BAR", "BETA LOUNGE", "GAMMA SHOP"}, Texts(ts.lstVenues))
            Dim at As accountTransfers = CType(open("btnTransferFunds", GetType(accountTransfers)), accountTransfers)
            Assert.Equal({"NORTH", "SOUTH"}, Texts(at.lstOrg))
            Dim er As exchangeRatesForm = CType(open("btnHeader", GetType(exchangeRatesForm)), exchangeRatesForm)
            ' exc is shown as it is and exr with four decimals: a rate of 1.5 appears as 1.5000.
            Assert.Equal(UI.Do(Function() cy.org(odx).exc), UI.Text(er, "txtLocalExc"))
            Assert.Equal(UI.Do(Function() cy.org(odx).exr.ToString("0.0000")), UI.Text(er, "txtBaseRate"))
        Finally
            For Each f As Form In opened
                CloseForm(f)
            Next
            ' Reset undoes the LAGOS choice made at the start.
            UI.Click(m, "btnReset")
        End Try
    End Sub

End Class
