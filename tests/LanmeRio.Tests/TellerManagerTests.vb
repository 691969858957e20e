Imports System.Diagnostics
Imports System.Reflection
Imports System.Threading

''' <summary>
''' The teller manager (formTellerSettings, opened by the main window's btnTellerVenue) and the two
''' windows it opens: the thermal printer chooser (ticket) and the camera (capture). Tellers ANN
''' (LAGOS), BOB (ABUJA) and EVE (SOUTH/PORT), tickets 100106 and 100012. Each test closes the main
''' window it used, so the next UI.LoggedIn() starts from a fresh login.
''' </summary>
Public Class TellerManagerTests

    ''' <summary>
    ''' xUnit creates a fresh instance per test, so UI.Start runs before each test; the login itself
    ''' happens later, in Open or UI.LoggedIn.
    ''' </summary>
    Public Sub New()
        UI.Start()
    End Sub
    ''' <summary>
    ''' Name of the print queue chosen in the ticket window; Printed looks for that queue's PDFs in
    ''' UI.PrintFolder.
    ''' </summary>
    Private Const Thermal As String = "Thermal"

    <Fact>
    Public Sub AssignVenueMakesTheTellerAssigned()
        Dim t As formTellerSettings = Open("NORTH", "LAGOS")
        Try
            Assign(t, "ANN", "GAMMA SHOP", "300")
            UI.Do(Sub()
                      Dim r As ListViewItem = Row("ANN")
                      Assert.Equal("YES", r.SubItems(3).Text)
                      Assert.Equal("GAMMA SHOP", r.SubItems(5).Text)
                      ' Right after assigning, column 9 uses the current culture's N format, for
                      ' example 300.0 gives "300.00" under en-US; after the reload below it is
                      ' compared with the fixed text "300.00".
                      Assert.Equal(300.0.ToString("N"), r.SubItems(9).Text)
                      ' A title of plain "MANAGER" means no refusal message was appended; the
                      ' refusal tests expect text after it.
                      Assert.Equal("MANAGER", t.Text)
                  End Sub)
            ' Later read: the window opened again reloads the tellers from the service.
            UI.Do(Sub() t.Close())
            t = OpenWindow()
            UI.Do(Sub()
                      Dim r As ListViewItem = Row("ANN")
                      Assert.Equal("YES", r.SubItems(3).Text)
                      Assert.Equal("GAMMA SHOP", r.SubItems(5).Text)
                      Assert.Equal("300.00", r.SubItems(9).Text)
                  End Sub)
        Finally
            Done()
        End Try
    End Sub

    <Fact>
    Public Sub TillDropRaisesTheFloatAndPrintsAReceipt()
        Dim t As formTellerSettings = Open("NORTH", "ABUJA")
        Try
            ChooseThermal(t)
            ' FloatOf assigns BOB first if needed and refreshes sales, so flt is the float read
            ' after that refresh.
            Dim flt As Double = FloatOf(t, "BOB")
            ' The drop runs inside Printed, so PDFs that existed before the click are ignored and
            ' only a new one whose text holds "TILL DROP" counts.
            Dim pdf As String = Printed(Sub() UI.Do(Sub()
                                                        SelectOnly("BOB")
                                                        t.txtTellerDropAmount.Text = "50.00"
                                                        t.chkDropReceipt.Checked = True
                                                        t.btnTillDrop.PerformClick()
                                                        Assert.Equal("MANAGER", t.Text)
                                                        ' Column 8 changes at once to the old float plus the
                                                        ' drop, for example 400 + 50 gives "450.00"; column
                                                        ' 9 is checked afterwards through FloatOf.
                                                        Assert.Equal((flt + 50).ToString("0.00"), Row("BOB").SubItems(8).Text)
                                                    End Sub), "TILL DROP")
            Assert.Equal(flt + 50, FloatOf(t, "BOB"))
            Assert.True(pdf IsNot Nothing, "no drop receipt was printed")
            Assert.Contains("BOB", PdfText(pdf))
        Finally
            Done()
        End Try
    End Sub

    <Fact>
    Public Sub TillSweepLowersTheFloatAndPrintsAReceipt()
        Dim t As formTellerSettings = Open("NORTH", "ABUJA")
        Try
            ChooseThermal(t)
            Dim flt As Double = FloatOf(t, "BOB")
            ' Column 11 is read before the sweep, because it must rise by exactly the swept 20
            ' while the float falls by 20.
            Dim swept As String = UI.Do(Function() Row("BOB").SubItems(11).Text)
            Dim pdf As String = Printed(Sub() UI.Do(Sub()
                                                        SelectOnly("BOB")
                                                        t.txtTellerSweepAmount.Text = "20.00"
                                                        t.chkSweepReceipt.Checked = True
                                                        t.btnTillSweep.PerformClick()
                                                        Assert.Equal("MANAGER", t.Text)
                                                        Assert.Equal("0.00", t.txtTellerSweepAmount.Text)
                                                    End Sub), "TILL SWEEP")
            Assert.Equal(flt - 20, FloatOf(t, "BOB"))
            ' The old value is parsed with the invariant culture, for example "30.00" + 20 gives
            ' "50.00", which must match the column text exactly.
            Assert.Equal((Double.Parse(swept, Globalization.CultureInfo.InvariantCulture) + 20).ToString("0.00"), UI.Do(Function() Row("BOB").SubItems(11).Text))
            Assert.True(pdf IsNot Nothing, "no sweep receipt was printed")
            Assert.Contains("BOB", PdfText(pdf))
        Finally
            Done()
        End Try
    End Sub

    <Fact>
    Public Sub ChangeFloatSetsTheNewFloat()
        Dim t As formTellerSettings = Open("NORTH", "ABUJA")
        Try
            ' Called only for its side effect: BOB is assigned before the float is changed.
            FloatOf(t, "BOB")
            UI.Do(Sub()
                      SelectOnly("BOB")
                      t.txtFloat.Text = "750"
                  End Sub)
            ' The reset opens the qes confirmation, so it goes through Confirmed, which clicks
            ' btnOK on that form.
            Confirmed(Sub() t.btnResetTellerFloat.PerformClick())
            Assert.Equal("MANAGER", UI.Do(Function() t.Text))
            Assert.Equal(750.0, FloatOf(t, "BOB"))
        Finally
            Done()
        End Try
    End Sub

    <Fact>
    Public Sub LockLocksAndUnlocksTheTeller()
        Dim t As formTellerSettings = Open("NORTH", "ABUJA")
        Try
            EnsureAssigned(t, "BOB", "DELTA CAFE")
            ' The first press must give LOCKED and the second YES, so BOB has to start as YES;
            ' after each press, a chkAdminVenues click must leave column 3 unchanged.
            For Each expected As String In {"LOCKED", "YES"}
                UI.Do(Sub()
                          SelectOnly("BOB")
                          t.btnVenueLock.PerformClick()
                          Assert.Equal(expected, Row("BOB").SubItems(3).Text)
                          Raise(t.chkAdminVenues, "OnClick", EventArgs.Empty)
                          Assert.Equal(expected, Row("BOB").SubItems(3).Text)
                      End Sub)
            Next
        Finally
            Done()
        End Try
    End Sub

    <Fact>
    Public Sub EndShiftUnassignsTheTeller()
        Dim t As formTellerSettings = Open("SOUTH", "PORT")
        Try
            EnsureAssigned(t, "EVE", "ZETA BAR")
            UI.Do(Sub() SelectOnly("EVE"))
            Confirmed(Sub() t.btnEndTellerShift.PerformClick())
            UI.Do(Sub()
                      Assert.Equal("NO", Row("EVE").SubItems(3).Text)
                      ' After ending the shift, column 7 must hold some text; only its presence is
                      ' checked.
                      Assert.NotEqual("", Row("EVE").SubItems(7).Text)
                      ' A venue click still writes the float into EVE's column 8 (123 in N format)
                      ' after the shift ends, but the chkAdminVenues click then shows no venue in
                      ' column 5.
                      LoadVenue(t, "ZETA BAR", "123")
                      Assert.Equal(123.0.ToString("N"), Row("EVE").SubItems(8).Text)
                      Raise(t.chkAdminVenues, "OnClick", EventArgs.Empty)
                      Assert.Equal("NO", Row("EVE").SubItems(3).Text)
                      Assert.Equal("", Row("EVE").SubItems(5).Text)
                  End Sub)
        Finally
            Done()
        End Try
    End Sub

    <Fact>
    Public Sub RightClickResetsTheTeller()
        Dim t As formTellerSettings = Open("SOUTH", "PORT")
        Try
            EnsureAssigned(t, "EVE", "ZETA BAR")
            UI.Do(Sub() SelectOnly("EVE"))
            ' The right click is raised on the teller manager form itself, through Form's
            ' OnMouseClick, and it is this click that brings up the confirmation.
            Confirmed(Sub() Raise(t, "OnMouseClick", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)))
            UI.Do(Sub()
                      Assert.Equal("NO", Row("EVE").SubItems(3).Text)
                      ' Unlike ending a shift, the reset also sets column 9 to "0.00". That value
                      ' stays after a venue click, which still fills column 5, and after the
                      ' chkAdminVenues click.
                      Assert.Equal("0.00", Row("EVE").SubItems(9).Text)
                      LoadVenue(t, "ZETA BAR", "123")
                      Assert.Equal("ZETA BAR", Row("EVE").SubItems(5).Text)
                      Raise(t.chkAdminVenues, "OnClick", EventArgs.Empty)
                      Assert.Equal("NO", Row("EVE").SubItems(3).Text)
                      Assert.Equal("0.00", Row("EVE").SubItems(9).Text)
                  End Sub)
        Finally
            Done()
        End Try
    End Sub

    <Fact>
    Public Sub TicketsListShowsAndCancelsATicket()
        Dim t As formTellerSettings = Open("NORTH", "LAGOS")
        Try
            UI.Do(Sub()
                      t.btnRefreshTickets.PerformClick()
                      Assert.Contains("100106", t.cboTickets.Items.Cast(Of Object).Select(Function(x) x.ToString()))
                      ' Selecting a ticket fills labStatus and labLid; the test expects 100106 to
                      ' be OPEN before it is cancelled.
                      t.cboTickets.SelectedItem = "100106"
                      Assert.Equal("OPEN", t.labStatus.Text)
                      Assert.Equal("1001", t.labLid.Text)
                      t.btnCancelTicket.PerformClick()
                      ' Cancelling needs two clicks, btnCancelTicket then btnConfirmCancel. The
                      ' result label reads CANCELED while the refetched status reads CANCELLED,
                      ' and each is compared exactly as the program writes it.
                      t.btnConfirmCancel.PerformClick()
                      Assert.Equal("100106 CANCELED", t.labTicketCancelResult.Text)
                      ' Later read: the list fetched again shows the ticket cancelled.
                      t.btnRefreshTickets.PerformClick()
                      t.cboTickets.SelectedItem = "100106"
                      Assert.Equal("CANCELLED", t.labStatus.Text)
                  End Sub)
        Finally
            Done()
        End Try
    End Sub

    <Fact>
    Public Sub TellerReportsDownloadThroughTheCalendar()
        Dim t As formTellerSettings = Open("NORTH", "LAGOS")
        Try
            For Each b As String() In {({"btnTellerVenueReport", "TellerVenueReport_", "TELLER VENUE REPORT"}),
                                       ({"btnTellerListReport", "TellerListReport_", "TELLER LIST REPORT"}),
                                       ({"btnDropSweepReport", "TillDropSweep_", "TILL DROP SWEEP"})}
                ' Each entry holds the button name, the PDF file-name prefix and a phrase the
                ' report must contain; files already in pdfPath with that prefix are noted first,
                ' so only a newly downloaded file is picked.
                Dim before As String() = Directory.GetFiles(pdfPath, b(1) & "*.pdf")
                Dim r As IAsyncResult = UI.Begin(Sub() UI.Find(Of Button)(t, b(0)).PerformClick())
                ' The date range given is today to today.
                UI.AnswerCalendar(Date.Today, Date.Today)
                UI.Finish(r)
                Assert.Equal("MANAGER", UI.Do(Function() t.Text))
                ' SingleOrDefault throws if more than one new file appears, and gives Nothing if
                ' none did, which the next assertion reports.
                Dim got As String = Directory.GetFiles(pdfPath, b(1) & "*.pdf").Except(before).SingleOrDefault()
                Assert.True(got IsNot Nothing, b(0) & ": no PDF downloaded")
                ' The PDF text is upper-cased before the phrase check, so the report title may be
                ' in any case.
                Assert.Contains(b(2), PdfText(got).ToUpperInvariant())
            Next
        Finally
            Done()
        End Try
    End Sub

    <Fact>
    Public Sub ThermalPrinterWindowChoosesThePrinter()
        Dim t As formTellerSettings = Open("NORTH", "LAGOS")
        Try
            ChooseThermal(t)
            Assert.Equal(Thermal, ticketPrinter)
            UI.Click(t, "btnThermalPrinter")
            Dim w As ticket = CType(UI.WaitForm(Function(f) TypeOf f Is ticket), ticket)
            ' above the teller manager, on the screen
            Assert.True(UI.Do(Function() w.Top >= 0 AndAlso w.Bottom <= tfm.Top), "the printer window is off screen")
            Assert.Equal(Thermal, UI.Text(w, "labPrinter"))
            ' The window opens with the queue chosen earlier both shown in labPrinter and
            ' preselected in the list.
            Assert.Equal(Thermal, UI.Do(Function() w.lstPrinters.SelectedItem))
            ' A second click on btnThermalPrinter while the window is open must close it.
            UI.Click(t, "btnThermalPrinter")
            UI.WaitClosed(w)
        Finally
            Done()
        End Try
    End Sub

    <Fact>
    Public Sub CameraButtonShowsAndClosesTheCamera()
        Dim t As formTellerSettings = Open("NORTH", "LAGOS")
        Try
            UI.Click(t, "btnCamera")
            Dim c As Form = UI.WaitForm(Function(f) f Is cam)
            Assert.Equal("CAMERA", UI.Do(Function() c.Text))
            ' A second btnCamera click must close the camera window, and the closed form must be
            ' disposed, not just hidden.
            UI.Click(t, "btnCamera")
            UI.WaitClosed(c)
            Assert.True(UI.Do(Function() c.IsDisposed))
        Finally
            Done()
        End Try
    End Sub

    <Fact>
    Public Sub ReprintedTicketBarcodeReadsTheSerial()
        Dim t As formTellerSettings = Open("NORTH", "LAGOS")
        Try
            ChooseThermal(t)
            ' The reprint is started from the main window, not the teller manager, but the output
            ' still goes to the Thermal queue chosen above.
            Dim m As TermOrgsMain = mfm
            Dim pdf As String = Printed(Sub() UI.Do(Sub()
                                                        m.txtSerialNumber.Text = "100012"
                                                        m.btnReport.PerformClick()
                                                    End Sub), "100012")
            Assert.Equal("100012 PRINTED", UI.Text(m, "labTicketError"))
            Assert.True(pdf IsNot Nothing, "no ticket was printed")
            Dim png As String = Path.Combine(Path.GetTempPath(), "tellermanager-" & Guid.NewGuid().ToString("N"))
            ' pdftoppm renders the page at 300 dpi into one PNG; with -singlefile it adds ".png"
            ' to the given name, hence png & ".png" below.
            Run("pdftoppm", "-r 300 -png -singlefile """ & pdf & """ """ & png & """")
            Using bmp As New Bitmap(png & ".png")
                Dim reader As New ZXing.BarcodeReader()
                ' Only CODE_128 is searched, with TryHarder, and the decoded text must equal the
                ' serial exactly.
                reader.Options.PossibleFormats = {ZXing.BarcodeFormat.CODE_128}
                reader.Options.TryHarder = True
                Dim res As ZXing.Result = reader.Decode(bmp)
                Assert.True(res IsNot Nothing, "no barcode found on the ticket")
                Assert.Equal("100012", res.Text)
            End Using
            ' The PNG is deleted only when every assertion has passed; the PDF stays in the print
            ' folder.
            File.Delete(png & ".png")
        Finally
            Done()
        End Try
    End Sub

    <Fact>
    Public Sub ManagerLevelAboveTwoIsRefused()
        Dim admin As TermOrgsMain = UI.LoggedIn()
        ' The admin session is closed first so the next login can be made as clerk, whose refusal
        ' title names level 3.
        UI.Do(Sub() admin.Close())
        Dim m As TermOrgsMain = UI.Do(Function() New TermOrgsMain)
        Dim r As IAsyncResult = UI.Begin(Sub() m.Show())
        UI.AnswerLogin(Seed.Cmy, "clerk", "clerk1")
        UI.Finish(r)
        Try
            Dim t As formTellerSettings = OpenWindow()
            ' Each of the three buttons must be refused even with a teller selected, and the title
            ' is compared exactly, spelling included.
            For Each b As String In {"btnAssignVenues", "btnTillSweep", "btnEndTellerShift"}
                UI.Do(Sub()
                          SelectOnly("ANN")
                          UI.Find(Of Button)(t, b).PerformClick()
                          Assert.Equal("MANAGER    UNATHORIZED USER LEVEL 3", t.Text)
                      End Sub)
            Next
        Finally
            Done()
        End Try
    End Sub

    <Fact>
    Public Sub MissingSelectionAmountOrGroupIsRefused()
        ' Nothing as the group makes Open skip the group step, so no group is picked for the
        ' report check at the end.
        Dim t As formTellerSettings = Open("NORTH", Nothing)
        Try
            UI.Do(Sub()
                      ' With no amount, the drop asks for one first, even with no teller selected;
                      ' with an amount but no teller, it asks for tellers and keeps the amount
                      ' typed.
                      mfm.lstAvailableTellers.SelectedItems.Clear()
                      t.btnTillDrop.PerformClick()
                      Assert.Equal("MANAGER    ENTER DROP AMOUNT", t.Text)
                      t.txtTellerDropAmount.Text = "10.00"
                      t.btnTillDrop.PerformClick()
                      Assert.Equal("MANAGER    SELECT 1 OR MORE TELLERS", t.Text)
                      Assert.Equal("10.00", t.txtTellerDropAmount.Text)
                      t.btnTellerVenueReport.PerformClick()
                      Assert.Equal("MANAGER    PLEASE SELECT A GROUP", t.Text)
                  End Sub)
        Finally
            Done()
        End Try
    End Sub

    ' ---- helpers ----

    ''' <summary>Logs in, picks the organisation and group on the main window, opens the teller manager.</summary>
    Private Shared Function Open(orgName As String, grpName As String) As formTellerSettings
        Dim m As TermOrgsMain = UI.LoggedIn()
        UI.Do(Sub()
                  ' btnOrg is pressed at most three times, stopping as soon as labOrganization
                  ' shows orgName; after the third press the name is not checked again.
                  For i As Integer = 1 To 3
                      If m.labOrganization.Text = orgName Then Exit For
                      m.btnOrg.PerformClick()
                  Next
                  If grpName IsNot Nothing Then
                      m.lstGrp.SelectedItem = grpName
                      ' The list's OnClick is raised after setting SelectedItem, as a user's click
                      ' would raise it.
                      Raise(m.lstGrp, "OnClick", EventArgs.Empty)
                  End If
              End Sub)
        Return OpenWindow()
    End Function

    Private Shared Function OpenWindow() As formTellerSettings
        UI.Click(mfm, "btnTellerVenue")
        Return CType(UI.WaitForm(Function(f) f Is tfm), formTellerSettings)
    End Function

    ''' <summary>Closes the teller manager and the main window (the next test logs in afresh).</summary>
    Private Shared Sub Done()
        UI.Do(Sub()
                  ' tfm is checked for Nothing and for disposal because a test may end without the
                  ' teller manager open; closing mfm forces a new login next time.
                  If tfm IsNot Nothing AndAlso Not tfm.IsDisposed Then tfm.Close()
                  If Not mfm.IsDisposed Then mfm.Close()
              End Sub)
    End Sub

    ''' <summary>Calls a control's protected OnXxx method, as the user's mouse would.</summary>
    Private Shared Sub Raise(c As Control, method As String, e As EventArgs)
        ' The method is looked up on Control with non-public instance binding, which finds the
        ' protected OnClick, OnMouseUp and OnMouseClick; invoking it still runs any override on
        ' the control's own type.
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>The teller's row in the main window (call on the UI thread).</summary>
    Private Shared Function Row(name As String) As ListViewItem
        ' First throws if no row has the name in column 1, which fails the calling test.
        Return mfm.lstAvailableTellers.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = name)
    End Function

    Private Shared Sub SelectOnly(name As String)
        ' The selection is cleared first, so the following action applies to this one teller.
        mfm.lstAvailableTellers.SelectedItems.Clear()
        Row(name).Selected = True
    End Sub

    ''' <summary>Selects the teller and the venue as a user clicks them, enters the float and assigns.</summary>
    Private Shared Sub Assign(t As formTellerSettings, name As String, venue As String, flt As String)
        UI.Do(Sub()
                  SelectOnly(name)
                  LoadVenue(t, venue, flt)
                  t.btnAssignVenues.PerformClick()
              End Sub)
    End Sub

    ''' <summary>Enters the float and clicks the venue, which loads it into the selected teller's row (UI thread).</summary>
    Private Shared Sub LoadVenue(t As formTellerSettings, venue As String, flt As String)
        t.txtFloat.Text = flt
        t.lstVenues.SelectedItems.Clear()
        ' First throws if the venue is not in lstVenues.
        t.lstVenues.Items.Cast(Of ListViewItem).First(Function(i) i.Text = venue).Selected = True
        ' The venue is loaded on mouse-up, so OnMouseUp is raised with a left click at 5,5 after
        ' selecting it.
        Raise(t.lstVenues, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
    End Sub

    Private Shared Sub EnsureAssigned(t As formTellerSettings, name As String, venue As String)
        ' Only a teller showing NO is assigned, with a float of 400; a teller showing YES or
        ' LOCKED is left as it is.
        If UI.Do(Function() Row(name).SubItems(3).Text) = "NO" Then Assign(t, name, venue, "400")
        Assert.NotEqual("NO", UI.Do(Function() Row(name).SubItems(3).Text))
    End Sub

    ''' <summary>The teller's float (column 9) after REFRESH SALES; assigns the teller first if needed.</summary>
    Private Shared Function FloatOf(t As formTellerSettings, name As String) As Double
        EnsureAssigned(t, name, "DELTA CAFE")
        ' Sales are refreshed before column 9 is read, so the value comes from that refresh.
        UI.Click(t, "btnRefreshTellerSales")
        ' Parsed with the invariant culture, so column 9 must use a dot as the decimal separator,
        ' for example "750.00" gives 750.
        Return Double.Parse(UI.Do(Function() Row(name).SubItems(9).Text), Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Opens the thermal printer window from the teller manager and chooses the Thermal queue.</summary>
    Private Shared Sub ChooseThermal(t As formTellerSettings)
        UI.Click(t, "btnThermalPrinter")
        Dim w As ticket = CType(UI.WaitForm(Function(f) TypeOf f Is ticket), ticket)
        UI.Do(Sub()
                  ' The test fails here if the Thermal queue is not among the listed printers.
                  Assert.Contains(Thermal, w.lstPrinters.Items.Cast(Of Object).Select(Function(x) x.ToString()))
                  w.lstPrinters.SelectedItem = Thermal
                  w.btnOK.PerformClick()
              End Sub)
        UI.WaitClosed(w)
    End Sub

    ''' <summary>Runs an action that opens the confirmation (qes mode 3) and answers OK.</summary>
    Private Shared Sub Confirmed(a As Action)
        Dim r As IAsyncResult = UI.Begin(a)
        UI.Click(UI.WaitForm(Function(f) f Is qes), "btnOK")
        UI.Finish(r)
    End Sub

    ''' <summary>Runs the action; returns the new PDF of the Thermal queue whose text holds the given words, or Nothing.</summary>
    Private Shared Function Printed(a As Action, words As String) As String
        ' Existing PDFs are remembered by full path, so a file counts only if it appeared after
        ' the action.
        Dim before As New HashSet(Of String)(Directory.GetFiles(UI.PrintFolder, "*.pdf"))
        a()
        ' Polls every half second for up to 20 seconds, and every new PDF is converted to text
        ' again on each pass until one contains the words.
        Dim until As DateTime = DateTime.Now.AddSeconds(20)
        Do
            For Each f As String In Directory.GetFiles(UI.PrintFolder, "*.pdf").Where(Function(x) Not before.Contains(x))
                If PdfText(f).Contains(words) Then Return f
            Next
            Thread.Sleep(500)
        Loop While DateTime.Now < until
        ' Nothing means no matching print arrived in time; each caller asserts on it with its own
        ' message.
        Return Nothing
    End Function

    Private Shared Function PdfText(pdf As String) As String
        ' With "-" as the output file, pdftotext writes the text to standard output, which Run
        ' returns.
        Return Run("pdftotext", """" & pdf & """ -")
    End Function

    Private Shared Function Run(exe As String, args As String) As String
        Dim psi As New ProcessStartInfo(exe, args) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using p As Process = Process.Start(psi)
            ' Standard output is read to its end before WaitForExit, so the child cannot block on
            ' a full output pipe while the test waits for it to exit.
            Dim out As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return out
        End Using
    End Function
End Class
