' Main manager window: a login loop against the web service sets the community, organisation,
' group, venue and track in shared fields, and the labels, venue list and teller list are rebuilt
' from them. Timers keep the bank balance, teller totals and idle seconds current, and an optional
' timer runs a daily export. Buttons open ticket, result, report and admin windows, and all
' date-range reports share one handler that asks the calendar for dates. Load must run first,
' because it sets the web service URL, odx and gdx that every later call reads.
Imports System.Data.SqlClient
Imports System.Threading
Imports Neodynamic.SDK.Barcode
Imports System.IO.Ports
Imports System.Security.Cryptography
Imports System.ComponentModel
Imports System.Collections.Generic
Imports System.EventArgs
Imports System.Object
Partial Public Class TermOrgsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Created in Load and read by InactivityTimer_Tick, so that timer must not tick before Load
    ''' has run.
    ''' </summary>
    Private _inactiveTimeRetriever As cIdleTime
    ''' <summary>
    ''' Seconds since the last input, shown in labInactive; the Double from TotalSeconds is
    ''' converted to Integer, which in VB rounds rather than truncates.
    ''' </summary>
    Private idleSec As Integer = 0
    ''' <summary>
    ''' Created with the form and replaced only once disposed, so repeated clicks reuse one open
    ''' transfer window.
    ''' </summary>
    Private acT As New accountTransfers
    Private tk As New VELBERO.Tracks
    Private exp As exportFile
    ''' <summary>
    ''' Reused the same way as acT: a new window is made only after the old one has been disposed.
    ''' </summary>
    Private msg As New SndMsg
    ''' <summary>
    ''' Replaced on every click, so earlier reset windows stay open but this field no longer refers
    ''' to them.
    ''' </summary>
    Private rat As ResetTerminals
    Public b(13) As System.Windows.Forms.TextBox
    '---------------------------------------
    Public InedaBypass As Boolean = False
    '----REPORTS
    Dim pnt As New Reports
    ''' <summary>
    ''' The next moment the daily export may run, always a midnight; exportTimer_Tick compares the
    ''' clock against it.
    ''' </summary>
    Dim alarm1 As DateTime

#Region " Windows Form Designer generated code "

    Friend WithEvents labNrs As System.Windows.Forms.Label
    Friend WithEvents numRace As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents balanceTimer As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents labBankBalance As System.Windows.Forms.Label
    Friend WithEvents btnPoolTotals As System.Windows.Forms.Button
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
#End Region

    ''' <summary>
    ''' Toggled by showWaiting, so calls must come in pairs or the waiting state is left on.
    ''' </summary>
    Private proc As Boolean = False
    Private ds As DataSet

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents labTicketError As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnResetTerminals As System.Windows.Forms.Button
    Friend WithEvents btnResetGrpPassword As System.Windows.Forms.Button
    Friend WithEvents grpTickets As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancelBet As System.Windows.Forms.Button
    Friend WithEvents labFinalize As System.Windows.Forms.Label
    Friend WithEvents labTicketPayed As System.Windows.Forms.Label
    Friend WithEvents btnPayed As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnFinalize As System.Windows.Forms.Button
    Friend WithEvents txtSerialNumber As System.Windows.Forms.TextBox
    Friend WithEvents grpFunctions As System.Windows.Forms.GroupBox
    Friend WithEvents btnExportReport As System.Windows.Forms.Button
    Friend WithEvents btnHeader As System.Windows.Forms.Button
    Friend WithEvents btnSendMessage As System.Windows.Forms.Button
    Friend WithEvents btnTellerVenue As System.Windows.Forms.Button
    Friend WithEvents labVenue As System.Windows.Forms.Label
    Friend WithEvents labGroup As System.Windows.Forms.Label
    Friend WithEvents labOrganization As System.Windows.Forms.Label
    Friend WithEvents labCommunity As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label

    ''' <summary>
    ''' Sets mfm to this form before anything else, then loops on login before any list or timer is
    ''' set up.
    ''' </summary>
    Private Sub TermOrgsMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mfm = Me
        Dim ui As VELBERO.UserInfo
        Dim prompt As String = "ENTER COMMUNITY, USER AND PASSWORD"
        ' The login prompt comes back with the service's answer until the service accepts the user;
        ' Cancel ends the program.
        Do
            ' qes.message returns False when the user cancels, which closes the form and skips all
            ' later setup.
            If Not qes.message(0, "LOGIN", prompt) Then
                Me.Close()
                Exit Sub
            End If
            cmy = qes.commOut.Trim
            ' The host uses the lower-cased community and the page name uses the upper-cased one,
            ' so each community reaches its own endpoint.
            wsd.Url = "http://" & cmy.ToLower & ".terminals.example/ws" & cmy.ToUpper & ".asmx"
            ' A thrown exception becomes a UserInfo whose exm is the error text, so a network
            ' failure is shown as the next prompt instead of ending Load.
            Try
                ui = wsd.GetUserStatus(qes.userOut, qes.passOut)
            Catch ex As Exception
                ui = New VELBERO.UserInfo
                ui.exm = ex.Message
            End Try
            ' Only the exact text "success" ends the loop; any other exm becomes the new prompt.
            If ui.exm = "success" Then Exit Do
            prompt = ui.exm
        Loop
        manager = qes.userOut
        managerLevel = ui.lev
        org = ui.org
        grp = ui.grp
        cy = wsd.GetCommunity(cmy)
        ' odx ends at the last organisation whose org equals the user's, and stays 0 when none
        ' matches.
        odx = 0
        For i As Integer = 0 To cy.nog - 1
            If cy.org(i).org = org Then odx = i
        Next
        ' dat is kept as year-month-day text and is updated again by dtp_ValueChanged.
        dat = dtp.Value.ToString("yyyy-MM-dd")
        loadGroups()
        ' IndexOf gives -1 when grp is not in the list, for example an empty grp, and loadVenues
        ' then lists the venues of every group.
        gdx = lstGrp.Items.IndexOf(grp)
        loadVenues()
        tk = wsd.GetTrack("")
        lstTid.Items.Clear()
        For i As Integer = 0 To tk.nts - 1
            ' Items are added in tk.trk order, which lstTid_SelectedIndexChanged relies on to map
            ' a list index back to tk.trk.
            lstTid.Items.Add(tk.trk(i).tid).SubItems.Add(tk.trk(i).trk)
        Next
        showSelection()
        _inactiveTimeRetriever = New cIdleTime
        ' Called directly so the balance shows at once instead of after the first timer interval.
        balanceTimer_Tick(balanceTimer, EventArgs.Empty)
        balanceTimer.Start()
        InactivityTimer.Start()
        Timer1.Start()
        loadTellers()
    End Sub

    ''' <summary>
    ''' Stops every timer so no tick calls the web service while the form is closing.
    ''' </summary>
    Private Sub TermOrgsMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        balanceTimer.Stop()
        InactivityTimer.Stop()
        exportTimer.Stop()
        Timer1.Stop()
    End Sub

    Private Sub loadGroups()
        lstGrp.Items.Clear()
        For g As Integer = 0 To cy.org(odx).ngp - 1
            lstGrp.Items.Add(cy.org(odx).grp(g).grp)
        Next
    End Sub

    ''' <summary>
    ''' The venues of the chosen group, or of every group of the organisation when none is chosen.
    ''' </summary>
    Private Sub loadVenues()
        lstVen.Items.Clear()
        For g As Integer = 0 To cy.org(odx).ngp - 1
            ' When gdx is -1, nothing is skipped and every group's venues are listed.
            If gdx >= 0 AndAlso g <> gdx Then Continue For
            For v As Integer = 0 To cy.org(odx).grp(g).nvn - 1
                Dim l As ListViewItem = lstVen.Items.Add(cy.org(odx).grp(g).ven(v).ven)
                l.SubItems.Add(cy.org(odx).grp(g).ven(v).lid.ToString)
                ' The lid is stored as Tag so lstVen_Click can read it without parsing the subitem
                ' text.
                l.Tag = cy.org(odx).grp(g).ven(v).lid
            Next
        Next
    End Sub

    Private Sub showSelection()
        labCommunity.Text = cmy
        ' An empty value means no filter, so it is shown as ALL.
        labOrganization.Text = If(org = "", "ALL", org)
        labGroup.Text = If(grp = "", "ALL", grp)
        labVenue.Text = If(ven = "", "ALL", ven)
    End Sub

    ''' <summary>
    ''' Called before and after a report download: the first call shows the waiting state, the
    ''' second clears it.
    ''' </summary>
    Public Sub showWaiting()
        ' The first call turns the wait state on and the next call turns it off; an unpaired call
        ' leaves the wait cursor showing.
        proc = Not proc
        labError.Text = If(proc, "PLEASE WAIT ...", "")
        Cursor = If(proc, Cursors.WaitCursor, Cursors.Default)
        ' Refresh paints the label at once, before the caller starts its blocking download.
        labError.Refresh()
    End Sub

    ''' <summary>
    ''' One row per teller: Tag is the assigned venue lid (0 when none), SubItems(0).Tag the teller
    ''' session, SubItems(1) the teller with its number as Tag, then type, assigned, shift, venue,
    ''' start, end and the totals in columns 8 to 14.
    ''' </summary>
    Public Sub loadTellers()
        ' The list is cleared before the service call, so on failure it stays empty and only the
        ' error text is shown.
        lstAvailableTellers.Items.Clear()
        Dim tl As VELBERO.Tellers = wsd.tellersAvailable(org, grp)
        If tl.exm <> "success" Then labError.Text = tl.exm : Exit Sub
        For i As Integer = 0 To tl.nts - 1
            Dim t As VELBERO.telr = tl.teller(i)
            Dim itm As New ListViewItem(t.tlr.ToString)
            itm.Tag = t.lid
            ' The session is stored only for tellers with a venue; updateTellerCounts skips rows
            ' whose Tag is Nothing.
            If t.lid > 0 Then itm.SubItems(0).Tag = t.idx
            itm.SubItems.Add(t.nam).Tag = t.tlr
            itm.SubItems.Add(t.typ)
            ' lid 0 gives NO, otherwise flg 1 gives LOCKED and anything else YES; the group goes
            ' in this subitem's Tag.
            itm.SubItems.Add(If(t.lid = 0, "NO", If(t.flg = 1, "LOCKED", "YES"))).Tag = t.grp
            itm.SubItems.Add(If(t.act = 1, "YES", "NO"))
            itm.SubItems.Add(t.ven)
            itm.SubItems.Add(t.stm)
            itm.SubItems.Add(t.etm)
            ' The totals go into columns 8 to 14, and this order must match the array in
            ' updateTellerCounts.
            For Each v As Double In New Double() {t.cdb, t.flt, t.rmt, t.pmt, t.amt, t.pay, t.cmt}
                itm.SubItems.Add(v.ToString("0.00"))
            Next
            lstAvailableTellers.Items.Add(itm)
        Next
    End Sub

    Public Sub updateTellerCounts()
        For Each itm As ListViewItem In lstAvailableTellers.Items
            If itm.SubItems(0).Tag Is Nothing Then Continue For
            ' Makes one service call per assigned teller on every Timer1 tick.
            Dim tt As VELBERO.TellerTotals = wsd.tellerGetTotals(itm.SubItems(0).Tag)
            ' A failed call leaves that row's previous totals in place.
            If tt.exm <> "success" Then Continue For
            Dim v() As Double = {tt.cdb, tt.flt, tt.rmt, tt.pmt, tt.amt, tt.pay, tt.cmt}
            For c As Integer = 0 To 6
                ' For example, c = 0 writes cdb into column 8 and c = 6 writes cmt into column 14.
                itm.SubItems(8 + c).Text = v(c).ToString("0.00")
            Next
        Next
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        updateTellerCounts()
    End Sub

    Private Sub balanceTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles balanceTimer.Tick
        ' Uses the bank of the organisation at odx, so after btnOrg it shows the new
        ' organisation's balance.
        Dim a As VELBERO.accountStatus = wsd.GetBalance(cy.org(odx).bnk)
        ' "N" formats with group separators and two decimals; on failure the label shows the
        ' service's message.
        labBankBalance.Text = If(a.exm = "success", a.bal.ToString("N"), a.exm)
    End Sub

    Private Sub InactivityTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles InactivityTimer.Tick
        idleSec = _inactiveTimeRetriever.IdleTime.TotalSeconds
        labInactive.Text = idleSec.ToString
    End Sub

    Private Sub lstGrp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstGrp.Click
        ' A click on empty space leaves SelectedIndex at -1 and changes nothing.
        If lstGrp.SelectedIndex < 0 Then Exit Sub
        gdx = lstGrp.SelectedIndex
        grp = lstGrp.SelectedItem.ToString
        loadVenues()
        showSelection()
        loadTellers()
    End Sub

    Private Sub lstVen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstVen.Click
        If lstVen.SelectedItems.Count = 0 Then Exit Sub
        ven = lstVen.SelectedItems(0).Text
        lid = lstVen.SelectedItems(0).Tag
        showSelection()
    End Sub

    Private Sub btnOrg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrg.Click
        ' Cycles through the organisations: with nog 3 and odx 2, the next index is 0.
        odx = (odx + 1) Mod cy.nog
        org = cy.org(odx).org
        ' The group, venue and lid belonged to the old organisation, so they are cleared and gdx
        ' -1 lists all of the new one's venues.
        grp = ""
        ven = ""
        lid = 0
        gdx = -1
        loadGroups()
        loadVenues()
        showSelection()
        balanceTimer_Tick(balanceTimer, EventArgs.Empty)
        loadTellers()
    End Sub

    ''' <summary>
    ''' Clears the group, venue and track choices but keeps the current organisation.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        grp = ""
        ven = ""
        tid = ""
        lid = 0
        gdx = -1
        lstTid.SelectedItems.Clear()
        lstGrp.ClearSelected()
        txtResultTid.Text = ""
        txtTid.Text = ""
        loadVenues()
        showSelection()
        loadTellers()
    End Sub

    Private Sub chkDollar_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDollar.CheckedChanged
        ReportMode = If(chkDollar.Checked, 2, 0)
    End Sub

    Private Sub dtp_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtp.ValueChanged
        dat = dtp.Value.ToString("yyyy-MM-dd")
    End Sub

    Private Sub lstTid_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTid.SelectedIndexChanged
        If lstTid.SelectedItems.Count = 0 Then Exit Sub
        ' The list index equals the tk.trk index because Load added the tracks in that order.
        Dim t As VELBERO.tracksinfo = tk.trk(lstTid.SelectedItems(0).Index)
        tid = t.tid
        txtResultTid.Text = tid
        txtTid.Text = tid
        numRace.Minimum = 1
        ' Max keeps Maximum at least 1, so a track with 0 races still leaves Maximum at or above
        ' Minimum.
        numRace.Maximum = Math.Max(t.nrs, 1)
        labNrs.Text = t.nrs.ToString
    End Sub

    Private Sub lstTid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTid.Click
        showResult(pnt.displayEntries(dat))
    End Sub

    Private Sub numRace_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numRace.ValueChanged
        txtRace.Text = numRace.Value.ToString
    End Sub

    Private Sub btnResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResult.Click
        Dim r As New Results
        r.track = txtResultTid.Text
        r.edate = dat
        r.race = numRace.Value
        r.rcs = 1
        r.rce = numRace.Maximum
        r.Show()
    End Sub

    Private Sub btnPoolTotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoolTotals.Click
        Dim f As New formPoolTotals
        f.xid = tid
        f.xrc = numRace.Value
        f.Show()
    End Sub

    Private Sub btnRof_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRof.Click
        ' Val gives 0 when the race text is not numeric, and the service's answer is shown as is.
        labError.Text = wsd.notifyRaceOfficial(cmy, txtTid.Text, Val(txtRace.Text))
    End Sub

    Private Sub btnCancelBet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelBet.Click
        ser = txtSerialNumber.Text.Trim
        ' Same call as btnFinalize but with True as the last argument; the label shows exm whether
        ' or not it succeeded.
        labTicketError.Text = wsd.GetBetStatus(0, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"), ser, True).exm
    End Sub

    Private Sub btnPayed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayed.Click
        ser = txtSerialNumber.Text.Trim
        labTicketPayed.Text = wsd.ticketPayed(ser)
    End Sub

    Private Sub btnFinalize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinalize.Click
        ser = txtSerialNumber.Text.Trim
        Dim t As VELBERO.Trans = wsd.GetBetStatus(0, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"), ser, False)
        ' On success the ticket status is shown; otherwise the error text.
        labFinalize.Text = If(t.exm = "success", t.sts, t.exm)
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ser = txtSerialNumber.Text.Trim
        Dim s As String = pnt.PrintTicket(wsd.ticketDetail(ser, 0, manager))
        ' PrintTicket returns an empty string on success, and anything else is shown as the error.
        labTicketError.Text = If(s = "", ser & " PRINTED", s)
    End Sub

    ''' <summary>
    ''' The date-range reports: the calendar asks for the dates, and any answer other than
    ''' "success" shows in labError.
    ''' </summary>
    Private Sub dateReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVenTotals.Click, btnGrpTotals.Click, btnCashReport.Click, btnCashReportSummary.Click, btnDayReport.Click, btnDateSummary.Click, btnTransactions.Click, btnTransactionsVenue.Click, btnBetView.Click
        ' Closing the calendar without OK runs no report.
        If cal.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Dim s As String = cal.sDate
        Dim d As String = cal.eDate
        ' Select Case True with Is compares object references, so the branch is picked by the
        ' button that raised the click.
        Select Case True
            Case sender Is btnVenTotals : showResult(pnt.displayVenTotalsPDF(s, d))
            Case sender Is btnGrpTotals : showResult(pnt.displayGrpTotalsPDF(s, d))
            Case sender Is btnCashReport : showResult(pnt.displayCashReport(s, d))
            Case sender Is btnCashReportSummary : showResult(pnt.displayCashReportSummary(s, d))
            Case sender Is btnDayReport : showResult(pnt.displayDayReport(s, d))
            Case sender Is btnDateSummary : showResult(pnt.displayTransactionDate(s, d))
            Case sender Is btnTransactions : showResult(pnt.displayTransactions(s, d))
            Case sender Is btnTransactionsVenue : showResult(pnt.displayTransactionsVenue(s, d))
            Case sender Is btnBetView : showResult(pnt.displayBetView(s, d))
        End Select
    End Sub

    Private Sub showResult(ByVal s As String)
        ' "success" clears the label; any other report answer is shown.
        labError.Text = If(s = "success", "", s)
    End Sub

    Private Sub btnVenueList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVenueList.Click
        ' Passes True only when managerLevel is 1.
        showResult(pnt.displayVenueList(managerLevel = 1))
    End Sub

    Private Sub btnExportReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportReport.Click
        ' Reuses the open export window and creates one only when none exists or the old one was
        ' closed.
        If exp Is Nothing OrElse exp.IsDisposed Then exp = New exportFile
        exp.Show()
    End Sub

    ''' <summary>
    ''' Checked, the export saved in the settings runs once a day for the day before.
    ''' </summary>
    Private Sub chkDailyExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDailyExport.Click
        If chkDailyExport.Checked Then
            ' The first run is due at the next midnight, so checking the box never exports
            ' straight away.
            alarm1 = DateTime.Today.AddDays(1)
            exportTimer.Start()
        Else
            exportTimer.Stop()
        End If
    End Sub

    Private Sub exportTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles exportTimer.Tick
        If DateTime.Now < alarm1 Then Exit Sub
        ' Moved forward before exporting, so an export that throws is not retried on every tick
        ' but waits for the next midnight.
        alarm1 = DateTime.Today.AddDays(1)
        ' setDefaults runs only for a newly made window; in a single-line If both statements after
        ' Then are conditional, so an open window keeps its current settings.
        If exp Is Nothing OrElse exp.IsDisposed Then exp = New exportFile : exp.setDefaults()
        exp.exportOnTimer()
    End Sub

    Private Sub btnSendMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendMessage.Click
        If msg.IsDisposed Then msg = New SndMsg
        msg.Show()
    End Sub

    Private Sub btnResetTerminals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetTerminals.Click
        rat = New ResetTerminals
        rat.Show()
    End Sub

    Private Sub btnResetGrpPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetGrpPassword.Click
        Dim p As New passwords
        p.Show()
    End Sub

    Private Sub btnTellerVenue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTellerVenue.Click
        ' A new settings window on every click, placed so its bottom edge meets the bottom of the
        ' primary screen's working area.
        tfm = New formTellerSettings
        tfm.Top = Screen.PrimaryScreen.WorkingArea.Bottom - tfm.Height
        tfm.Show()
    End Sub

    Private Sub btnTransferFunds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransferFunds.Click
        If acT.IsDisposed Then acT = New accountTransfers
        acT.Show()
    End Sub

    Private rates As exchangeRatesForm

    Private Sub btnHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeader.Click
        If rates Is Nothing OrElse rates.IsDisposed Then rates = New exchangeRatesForm
        ' loadRates runs on every click, so a reused window is refreshed too.
        rates.loadRates()
        rates.Show()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Close raises FormClosing, which stops all timers.
        Me.Close()
    End Sub
End Class
