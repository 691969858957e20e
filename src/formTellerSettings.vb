' Lets a manager administer the tellers listed in mfm.lstAvailableTellers: assigning them to
' venues, setting and resetting floats, recording till drops and sweeps, ending shifts, locking
' and resetting tellers, and cancelling or reprinting tickets. Most actions call wsd, whose text
' replies start with "success" or carry an error. Each teller's state lives in its ListView row:
' the row Tag holds the venue id, SubItems(0).Tag the teller id from a successful assignment,
' SubItems(1).Tag the lid, and the text columns hold venue, type, float and totals. A venue is
' staged by clicking it in lstVenues, then committed with the assign button. Most handlers stop
' mfm.Timer1 while they edit rows and restart it afterwards, and they report problems through
' updateMessage, which msgTimer clears.
Imports System.Globalization
Imports LanmeRio.VELBERO

Public Class formTellerSettings

    ''' <summary>
    ''' Fills the drop and sweep category lists and selects the first entry of each, so cboDrop.Text
    ''' and cboSweep.Text are never empty when sent with a drop or sweep. It hides the new-teller
    ''' controls, loads this group's venues, then the tellers, and starts the main timer last.
    ''' </summary>
    Private Sub formTellerSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NetResizeTellerSettings.AutoSaveLayout = True
        cboDrop.Items.Add("LOW FUNDS")
        cboDrop.Items.Add("BIG PAYOUT")
        cboDrop.Items.Add("CASH ONLY")
        cboDrop.SelectedIndex = 0
        cboSweep.Items.Add("HIGH FUNDS")
        cboSweep.Items.Add("LARGE BET")
        cboSweep.Items.Add("SELL ONLY")
        cboSweep.SelectedIndex = 0
        Label5.Visible = False
        txtNewTellerName.Visible = False
        btnNewTeller.Visible = False
        loadTerminals(grp)
        mfm.loadTellers()
        mfm.Timer1.Start()
    End Sub

    ''' <summary>
    ''' Commits staged venue assignments for every selected teller row. Any level above 2 is
    ''' refused, and rows that already hold a teller id are skipped. A success writes the returned
    ''' teller id and the venue into the row and marks the venue green. A failure clears the row's
    ''' venue name and float so the venue can be staged again.
    ''' </summary>
    Private Sub btnAssignVenues_Click(sender As Object, e As EventArgs) Handles btnAssignVenues.Click
        Dim Result = ""
        Dim venId = ""
        Dim strDate = ""
        Dim flt As Double
        Dim teller As Long
        Dim venue As Long
        Dim lid As Integer
        Dim teId As String
        Dim ven = ""
        Dim venSt = ""
        Dim vdr = ""
        Dim itm As ListViewItem
        Dim elm As ListViewItem
        Dim dte As Date
        Dim rsp() As String
        ' Lower numbers carry more rights: levels 0 to 2 pass and 3 or more are refused, the same
        ' gate as in the other handlers.
        If managerLevel > 2 Then
            updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
            Exit Sub
        End If
        ' The timer is stopped so its periodic work does not touch the teller rows while they are
        ' being edited; the Finally block restarts it even if parsing or a service call throws.
        mfm.Timer1.Stop()
        Try
        If mfm.lstAvailableTellers.SelectedItems.Count() = 0 Then
            updateMessage("NO TELLERS SELECTED")
        Else
            ' The float text is parsed once for all rows with US rules, allowing "$", thousands
            ' separators and a decimal point but no sign. For example "$1,250.50" gives 1250.5,
            ' while "-5" throws before any row is sent.
            flt = Double.Parse(txtFloat.Text, NumberStyles.AllowDecimalPoint Or NumberStyles.AllowThousands Or NumberStyles.AllowCurrencySymbol, New CultureInfo("en-US"))

            For Each itm In mfm.lstAvailableTellers.SelectedItems
                ' The venue selection is checked on every row, so with nothing selected in
                ' lstVenues each selected teller posts its own "NO VENUE APPLIED" message and
                ' nothing is sent.
                If lstVenues.SelectedItems.Count = 0 Then
                    updateMessage("NO VENUE APPLIED")
                    Continue For
                End If

                dte = DateTime.Now()
                strDate = dte.ToString("yyyy-MM-dd HH:mm:ss")

                ' The row's Tag takes the venue's lid only after a successful assignment below.
                teller = itm.SubItems(0).Tag
                If teller > 0 Then
                    updateMessage(itm.SubItems(1).Text & ", ALREADY ASIGNED VENUE")
                    Continue For
                End If

                ' The first selected venue in lstVenues serves as the default venue id for this
                ' row.
                venue = lstVenues.SelectedItems(0).Tag
                lid = itm.SubItems(1).Tag
                teId = itm.SubItems(1).Text
                venSt = itm.SubItems(2).Text
                ven = itm.SubItems(5).Text
                vdr = itm.SubItems(3).Tag
                ' This is an exact, non-prefix search over items and subitems from index 0, for
                ' the venue name that lstVenues_MouseUp staged in column 5.
                elm = lstVenues.FindItemWithText(ven, True, 0, False)      'get the venue in the lstVenues
                If ven <> "" AndAlso Not elm Is Nothing Then venue = elm.Tag

                ' The venue id comes from the venue named in the row, falling back to the
                ' selected venue when that name is not found in the list.
                Result = wsd.tellerSetupVenue(venue, 0, manager, cmy, org, vdr, ven,
                                                      venSt, lid, teId, flt, strDate)
                ' The reply is comma-separated: field 0 is "success" or an error text, and on
                ' success field 1 is the teller id kept in SubItems(0).Tag, which later drops,
                ' sweeps, resets and shift ends send.
                rsp = Result.Split(",")

                If rsp(0) = "success" Then
                    If Not elm Is Nothing Then
                        lstVenues.Items.Item(elm.Index).BackColor = Color.LightGreen     'highlight it
                        ' A venue Tag of 1 marks it as taken, so lstVenues_MouseUp will not stage
                        ' it again and lstVenues_DrawItem paints it green.
                        lstVenues.Items.Item(elm.Index).SubItems.Item(0).Tag = 1    'to reflect the assignment of the teller
                        lstVenues.HideSelection = True
                    End If
                    itm.Tag = venue 'get teller venue identity
                    itm.SubItems(0).Tag = rsp(1)
                    itm.SubItems(3).BackColor = Color.LightGreen
                    itm.SubItems(3).Text = "YES"
                    ' Both float columns get the same amount, formatted with the "N" pattern of
                    ' the current culture. Under en-US, 1250.5 shows as "1,250.50".
                    itm.SubItems(8).Text = flt.ToString("N")
                    itm.SubItems(9).Text = flt.ToString("N")         'Tflt
                    ' Lets the list repaint between rows, since each row waits on a service call.
                    Application.DoEvents()
                Else
                    itm.SubItems(3).BackColor = Color.Brown
                    itm.SubItems(3).Text = "NO"
                    itm.SubItems(5).Text = Nothing
                    itm.SubItems(8).Text = "0.00"
                    updateMessage(rsp(0).ToUpper)
                End If
            Next

        End If
        Finally
        mfm.Timer1.Start()
        End Try
    End Sub

    ''' <summary>
    ''' Switches each selected unassigned teller (row Tag 0) between "SELL" and "CASH". Any other
    ''' text in that column becomes "SELL". Rows already tied to a venue keep their type, because
    ''' the type is only stored locally until the assignment sends column 2.
    ''' </summary>
    Private Sub btnTellerType_Click(sender As Object, e As EventArgs) Handles btnTellerType.Click
        If managerLevel > 2 Then
            updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
            Exit Sub
        End If

        If mfm.lstAvailableTellers.SelectedItems.Count = 0 Then
            updateMessage("SELECT 1 OR MORE TELLERS")
        Else
            For Each itm As ListViewItem In mfm.lstAvailableTellers.SelectedItems
                If itm.Tag = 0 Then
                    If itm.SubItems(2).Text = "SELL" Then
                        itm.SubItems(2).Text = "CASH"
                    Else
                        itm.SubItems(2).Text = "SELL"
                    End If
                Else
                    updateMessage("TELLER ALREADY ASSIGNED VENUE")
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Records a till drop of the same amount and category for each selected teller, then puts the
    ''' returned figure into column 8 and can print a receipt from the whole reply.
    ''' </summary>
    Private Sub btnTillDrop_Click(sender As Object, e As EventArgs) Handles btnTillDrop.Click
        If managerLevel > 2 Then
            updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
            Exit Sub
        ElseIf txtTellerDropAmount.Text = "0.00" Then
            updateMessage("ENTER DROP AMOUNT")
            Exit Sub
        End If
        mfm.Timer1.Stop()
        Try
        Dim rsp = ""
        Dim dt As String
        Dim amt As Double
        Dim teller As Long
        Dim itm As ListViewItem
        Dim cat As String
        Dim dte As Date
        Dim res() As String = {}

        If mfm.lstAvailableTellers.SelectedItems.Count = 0 Then
            updateMessage("SELECT 1 OR MORE TELLERS")
        Else
            For Each itm In mfm.lstAvailableTellers.SelectedItems
                teller = itm.SubItems(0).Tag
                dte = DateTime.Now()
                dt = dte.ToString("yyyy-MM-dd HH:mm:ss")
                ' Parsed inside the loop with the same US rules as the float. A badly formed
                ' amount throws on the first row, and the Finally block still restarts the timer.
                amt = Double.Parse(txtTellerDropAmount.Text, NumberStyles.AllowDecimalPoint Or NumberStyles.AllowThousands Or NumberStyles.AllowCurrencySymbol, New CultureInfo("en-US"))
                cat = cboDrop.Text
                rsp = wsd.tellerTillDrop(teller, 0, manager, cmy, org, grp, dt, amt, cat)
                ' The drop reply is semicolon-separated; field 8 is shown in the row's column 8,
                ' and the full array is handed to the receipt builder.
                res = rsp.Split(";")

                If res(0) = "success" Then
                    itm.SubItems(8).Text = res(8)
                    If chkDropReceipt.Checked Then
                        Dim rcp As String = New Reports().dropReceipt(res)
                        If rcp <> "success" Then updateMessage(rcp.ToUpper)
                    End If
                Else
                    updateMessage(res(0).ToUpper)
                End If
            Next
            ' The amount is cleared only after the loop, so every selected teller gets the same
            ' drop.
            txtTellerDropAmount.Text = "0.00"
        End If
        Finally
        mfm.Timer1.Start()
        End Try
    End Sub

    ''' <summary>
    ''' Records a till sweep for each selected teller using the sweep category and amount. It
    ''' follows the same steps as the drop, but puts reply field 7 into column 10 and prints through
    ''' sweepReceipt.
    ''' </summary>
    Private Sub btnTillSweep_Click(sender As Object, e As EventArgs) Handles btnTillSweep.Click
        If managerLevel > 2 Then
            updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
            Exit Sub
        ElseIf txtTellerSweepAmount.Text = "0.00" Then
            updateMessage("ENTER SWEEP AMOUNT")
            Exit Sub
        End If
        mfm.Timer1.Stop()
        Try
        Dim resp = ""
        Dim res() As String = {}
        Dim itm As ListViewItem
        Dim teller As Long
        Dim dt As String
        Dim amt As Double
        Dim cat As String
        Dim rpt As Reports
        Dim rcp As String
        Dim dte As Date
        If mfm.lstAvailableTellers.SelectedItems.Count = 0 Then
            updateMessage("SELECT 1 OR MORE TELLERS")
        Else
            For Each itm In mfm.lstAvailableTellers.SelectedItems
                teller = itm.SubItems(0).Tag
                dte = DateTime.Now()
                dt = dte.ToString("yyyy-MM-dd HH:mm:ss")
                amt = Double.Parse(txtTellerSweepAmount.Text, NumberStyles.AllowDecimalPoint Or NumberStyles.AllowThousands Or NumberStyles.AllowCurrencySymbol, New CultureInfo("en-US"))
                cat = cboSweep.Text
                resp = wsd.tellerTillSweep(teller, 0, manager, cmy, org, grp, dt, amt, cat)
                res = resp.Split(";")
                If res(0) = "success" Then '0=;1=st;2=ss;3=cnt;4=apt;5=pt;6=tt;7=fb;8=payn;9=pcnt;10=tpcnt
                    itm.SubItems(10).Text = res(7)
                    If chkSweepReceipt.Checked Then
                        rpt = New Reports
                        rcp = rpt.sweepReceipt(res)
                        If rcp <> "success" Then
                            updateMessage(rcp.ToUpper)
                        End If
                    End If
                Else
                    updateMessage(res(0).ToUpper)
                End If
            Next
            txtTellerSweepAmount.Text = "0.00"
        End If
        Finally
        mfm.Timer1.Start()
        End Try
    End Sub

    Private Sub btnRefreshTickets_Click(sender As Object, e As EventArgs) Handles btnRefreshTickets.Click
        If managerLevel > 2 Then
            updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
            Exit Sub
        End If
        refreshTickets()
        btnConfirmCancel.ForeColor = Color.Brown
    End Sub

    ''' <summary>
    ''' Loads today's tickets into cboTickets. With rdoTlr checked, it filters by the first selected
    ''' row's SubItems(1).Tag. With rdoLid checked, it filters by that row's Tag, the venue id set
    ''' on assignment. A filter stays 0 when no row is selected or neither option is checked.
    ''' </summary>
    Public Sub refreshTickets()
        Dim tbl As Object()
        Dim tlr As Integer = 0
        Dim lid As Long = 0

        If rdoTlr.Checked Then
            If mfm.lstAvailableTellers.SelectedItems.Count > 0 Then
                tlr = mfm.lstAvailableTellers.SelectedItems(0).SubItems(1).Tag
            End If
        ElseIf rdoLid.Checked Then
            If mfm.lstAvailableTellers.SelectedItems.Count > 0 Then
                ' Long.Parse needs the Tag as text, so a row whose Tag is still Nothing or
                ' non-numeric makes this throw.
                lid = Long.Parse(mfm.lstAvailableTellers.SelectedItems(0).Tag)
            End If
        End If

        ' The start and end dates are both today's date as yyyy-MM-dd, so only the current day's
        ' tickets are returned.
        tbl = wsd.GetTickets(tlr, lid, 0, manager, org, "", Date.Now.ToString("yyyy-MM-dd"), Date.Now.ToString("yyyy-MM-dd"))
        cboTickets.DataSource = tbl
    End Sub

    ''' <summary>
    ''' After a yes/no confirmation, sends the float box amount as a new float for each selected
    ''' teller that has a teller id. A float of 0 is skipped per row with a message. Reply field 2
    ''' is parsed and shown in column 8.
    ''' </summary>
    Private Sub btnResetTellerFloat_Click(sender As Object, e As EventArgs) Handles btnResetTellerFloat.Click
        If managerLevel > 2 Then
            updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
            Exit Sub
        End If
        mfm.Timer1.Stop()
        Try
        Dim Result = ""
        Dim res() As String = {}
        Dim teller As String
        Dim bal As Double
        Dim teId As String
        Dim itm As ListViewItem

        If mfm.lstAvailableTellers.SelectedItems.Count = 0 Then
            updateMessage("SELECT 1 OR MORE TELLERS")
        Else
            If qes.message(3, "RESET FLOAT", "RESET THE SELECTED TELLER/s FLOAT|CONTINUE.?") = True Then

                bal = 0
                teId = ""
                ' One timestamp is taken before the loop, so every reset in this run carries the
                ' same time.
                Dim dte As DateTime = DateTime.Now
                Dim dt As String = dte.ToString("yyyy-MM-dd HH:mm:ss")

                For Each itm In mfm.lstAvailableTellers.SelectedItems
                    teller = itm.SubItems(0).Tag
                    If teller = 0 Then
                        updateMessage(itm.SubItems(1).Text & ", NOT ASSIGNED A TERMINAL")
                        Continue For
                    End If

                    teId = itm.SubItems(1).Text
                    bal = Double.Parse(txtFloat.Text, NumberStyles.AllowDecimalPoint Or NumberStyles.AllowThousands Or NumberStyles.AllowCurrencySymbol, New CultureInfo("en-US"))
                    If bal = 0 Then
                        updateMessage(itm.SubItems(1).Text & "'s, FLOAT NOT ADJUSTED")
                        Continue For
                    End If

                    Result = wsd.tellerResetFloat(teller, dt, 0, manager, bal)
                    ' Comma-separated reply: field 0 is the status and field 2 the new float,
                    ' which goes into column 8.
                    res = Result.Split(",")

                    If res(0) = "success" Then
                        itm.SubItems(8).Text = Double.Parse(res(2)).ToString
                        Continue For
                    Else
                        updateMessage(res(0))
                        itm.SubItems(4).BackColor = Color.Brown
                        Continue For
                    End If

                Next
            End If
        End If
        Finally
        mfm.Timer1.Start()
        End Try
    End Sub

    ''' <summary>
    ''' After confirmation, ends the shift of each selected teller that has a teller id. On success
    ''' it frees the teller's venue in tfm.lstVenues and clears the row's venue Tag, teller id and
    ''' status columns, so the row can be assigned again. Reply field 1 goes into column 7. There is
    ''' no Finally block here, so an exception leaves the timer stopped.
    ''' </summary>
    Private Sub btnEndTellerShift_Click(sender As Object, e As EventArgs) Handles btnEndTellerShift.Click
        If managerLevel > 2 Then
            updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
            Exit Sub
        End If
        mfm.Timer1.Stop()
        Dim res() As String = {}
        Dim Result = ""
        Dim teller As Long
        Dim itm As ListViewItem

        If mfm.lstAvailableTellers.SelectedItems.Count = 0 Then
            updateMessage("SELECT 1 OR MORE TELLERS")
        Else
            If qes.message(3, "TELLER END SHIFT", "END SELECTED TELLER/s SHIFT|CONTINUE.?") = True Then

                Dim vid As Integer = 0
                Dim dte As Date = DateTime.Now()
                Dim dt As String = dte.ToString("yyyy-MM-dd HH:mm:ss")

                For Each itm In mfm.lstAvailableTellers.SelectedItems
                    teller = itm.SubItems(0).Tag
                    If teller = 0 Then
                        updateMessage("TELLER NOT ASSIGNED A TERMINAL")
                        Continue For
                    End If
                    ' The venue name is read before the call so the matching lstVenues entry can
                    ' be cleared once the shift ends.
                    ven = itm.SubItems(5).Text
                    Result = wsd.tellerEndShift(teller, 0, manager, dt)
                    res = Result.Split(";")
                    If res(0) = "success" Then
                        Dim znd = tfm.lstVenues.FindItemWithText(ven, True, 0, False)      'get the venue in the lstVenues
                        If Not znd Is Nothing Then
                            tfm.lstVenues.Items.Item(znd.Index).BackColor = Color.Empty     'unassign it
                            znd.SubItems(0).Tag = 0
                        End If
                        ' Clearing both Tags returns the row to the unassigned state that
                        ' btnTellerType, lstVenues_MouseUp and btnAssignVenues check for.
                        itm.Tag = 0                'remove attached teller ID
                        itm.SubItems(0).Tag = Nothing
                        itm.SubItems(3).Text = "NO"
                        itm.SubItems(3).BackColor = Color.Empty
                        itm.SubItems(4).Text = "NO"
                        itm.SubItems(4).BackColor = Color.Empty
                        itm.SubItems(7).Text = res(1)
                    Else
                        updateMessage(res(0))
                        itm.SubItems(3).BackColor = Color.Brown
                    End If
                Next
            End If
        End If
        mfm.Timer1.Start()
    End Sub

    ''' <summary>
    ''' Second step of the two-step ticket cancel, enabled only by btnCancelTicket. It asks the
    ''' service for the bet status of the ticket text with the flag True, shows the outcome, and
    ''' writes a log entry with the reply's teller. Afterwards it disables itself and re-enables the
    ''' first-step button.
    ''' </summary>
    Private Sub btnConfirmCancel_Click(sender As Object, e As EventArgs) Handles btnConfirmCancel.Click
        If managerLevel > 2 Then
            updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
            Exit Sub
        End If
        ' labLid is filled by displayTicket; if it is empty or not numeric, Long.Parse throws
        ' before the timer is stopped.
        Dim lid As Long = Long.Parse(labLid.Text)
        mfm.Timer1.Stop()
        labTicketCancelResult.Text = Nothing
        Dim ven As String = labVen.Text
        Dim dte As Date = DateTime.Now()
        Dim dt As String = dte.ToString("yyyy-MM-dd HH:mm:ss")
        Dim tkt As String = cboTickets.Text.Trim
        Dim bt As New Trans
        bt = wsd.GetBetStatus(0, dt, tkt, True)
        If bt.exm = "success" Then
            labTicketCancelResult.Text = cboTickets.Text & " CANCELED"
        ElseIf bt.exm.Length > 50 Then
            updateMessage(cboTickets.Text & ",  " & bt.exm.ToUpper)
        Else
            labTicketCancelResult.Text = cboTickets.Text & "  " & bt.exm.ToUpper
        End If
        ' The log entry is written whatever the outcome, and its text carries the reply message.
        wsd.tellerLog(bt.tlr, 0, dt, 0, manager, "Cancel: " & ser & " - " & bt.exm, "tellersLog")
        btnConfirmCancel.ForeColor = Color.Brown
        btnConfirmCancel.Enabled = False
        btnCancelTicket.Enabled = True
        mfm.Timer1.Start()
    End Sub

    ''' <summary>
    ''' First step of the cancel: arms the confirm button and turns it green, so a cancel takes two
    ''' deliberate clicks.
    ''' </summary>
    Private Sub btnCancelTicket_Click(sender As Object, e As EventArgs) Handles btnCancelTicket.Click
        btnCancelTicket.Enabled = False
        btnConfirmCancel.Enabled = True
        btnConfirmCancel.ForeColor = Color.Green
        labTicketCancelResult.Text = Nothing
    End Sub

    Private Sub cboTickets_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTickets.SelectedIndexChanged
        displayTicket()
    End Sub

    ''' <summary>
    ''' Rebuilds tfm.lstVenues from the first organisation group whose name matches gp, ignoring
    ''' case. Only the first match is used because of the Exit For. Each venue becomes an item with
    ''' its name as text and its lid as Tag; the Tag is what btnAssignVenues sends as the venue id.
    ''' </summary>
    Sub loadTerminals(ByRef gp As String)
        mfm.Timer1.Stop()
        tfm.lstVenues.Items.Clear()

        Dim lvi As ListViewItem

        For g As Integer = 0 To cy.org(odx).ngp - 1
            ' Non-matching groups are skipped, so if no group matches, lstVenues stays empty.
            If cy.org(odx).grp(g).grp.ToLower <> gp.ToLower Then Continue For
            For v As Integer = 0 To cy.org(odx).grp(g).nvn - 1
                'LID MUST BE 00001 THROUGH 999900 UNTIL THE PERSONNEL ISSUE ARE SORTED OUT
                If cy.org(odx).grp(g).ven(v).lid >= 999900 Then Continue For
                lvi = New ListViewItem
                lvi.Text = cy.org(odx).grp(g).ven(v).ven
                lvi.Tag = cy.org(odx).grp(g).ven(v).lid
                tfm.lstVenues.Items.Add(lvi)
            Next
            Exit For
        Next
        mfm.Timer1.Start()
    End Sub

    ''' <summary>
    ''' Shows the details of the ticket chosen in cboTickets and arms the first cancel step. It
    ''' copies the selected value into the text so the lookup and later cancel use the ticket value
    ''' rather than its display text.
    ''' </summary>
    Private Sub displayTicket()
        btnCancelTicket.Enabled = True
        btnConfirmCancel.Enabled = False
        labTicketCancelResult.Text = Nothing
        Dim bt As New tellerTicket
        cboTickets.Text = cboTickets.SelectedValue
        bt = wsd.GetLidVen(cboTickets.Text, 0, manager)
        If bt.exm = "success" Then
            labTps.Text = bt.tps
            ' The ",WT," marker in the bet text is shown as a slash, so "3,WT,7" displays as
            ' "3/7".
            labBet.Text = bt.txt.Replace(",WT,", "/")
            labStatus.Text = bt.sts
            labTrk.Text = bt.trk
            labRace.Text = bt.rac
            labStake.Text = bt.dol
            labCost.Text = bt.amt
            labLid.Text = bt.lid.ToString
            labVen.Text = bt.ven
        Else
            labTicketCancelResult.Text = "GET LID, VENUE ERROR"
        End If
    End Sub

    ''' <summary>
    ''' Builds the teller venue PDF report for the dates picked in cal. It requires an organisation
    ''' and a group (odx and gdx not -1), and a cancelled calendar only plays a sound.
    ''' </summary>
    Private Sub btnTellerVenueReport_Click(sender As Object, e As EventArgs) Handles btnTellerVenueReport.Click
        If managerLevel > 2 Then
            updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
            Exit Sub
        End If
        mfm.Timer1.Stop()
        Dim res As String
        Dim rpt As Reports
        Cursor.Current = Cursors.WaitCursor
        If odx = -1 Then
            updateMessage("PLEASE SELECT AN ORGANIZATION")
            PlaySimpleSound()
        ElseIf gdx = -1 Then
            updateMessage("PLEASE SELECT A GROUP")
            PlaySimpleSound()
        ElseIf cal.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then
            PlaySimpleSound()
        Else
            rpt = New Reports
            res = rpt.displayTellerVenueReportPDF(cal.sDate, cal.eDate)
            If res <> "success" Then updateMessage(res)
        End If
        Cursor.Current = Cursors.Default
        mfm.Timer1.Start()
    End Sub

    ''' <summary>
    ''' Runs mfm.updateTellerCounts with the timer paused, so the timer's own refresh does not run
    ''' at the same time.
    ''' </summary>
    Private Sub btnRefreshTellerSales_Click(sender As Object, e As EventArgs) Handles btnRefreshTellerSales.Click
        Cursor.Current = Cursors.WaitCursor
        mfm.Timer1.Stop()
        mfm.updateTellerCounts()
        mfm.Timer1.Start()
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same checks as the venue report, but the calendar dates are not passed, so the dialog only
    ''' needs to be confirmed.
    ''' </summary>
    Private Sub btnTellerListReport_Click(sender As Object, e As EventArgs) Handles btnTellerListReport.Click
        If managerLevel > 2 Then
            updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
            Exit Sub
        End If
        mfm.Timer1.Stop()
        Dim res As String
        Dim rpt As Reports
        Cursor.Current = Cursors.WaitCursor
        If odx = -1 Then
            updateMessage("PLEASE SELECT AN ORGANIZATION")
            PlaySimpleSound()
        ElseIf gdx = -1 Then
            updateMessage("PLEASE SELECT A GROUP")
            PlaySimpleSound()
        ElseIf cal.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            rpt = New Reports
            res = rpt.displayTellerListReportPDF()
            If res <> "success" Then updateMessage(res)
        End If
        Cursor.Current = Cursors.Default
        mfm.Timer1.Start()
    End Sub

    ''' <summary>
    ''' Sends each selected row to tellerLock, passing the row Tag, teller id, lid and teller text.
    ''' A one-character reply "1" marks the row "LOCKED". Any other one-character reply sets "YES"
    ''' when the Tag value is above zero. Longer replies are treated as messages.
    ''' </summary>
    Private Sub btnVenueLock_Click(sender As Object, e As EventArgs) Handles btnVenueLock.Click
        If mfm.lstAvailableTellers.SelectedItems.Count = 0 Then
            updateMessage("SELECT 1 OR MORE TELLERS")
            Exit Sub
        End If
        Dim dte As Date = DateTime.Now()
        Dim dt As String = dte.ToString("yyyy-MM-dd HH:mm:ss")
        Dim ven As String = ""
        For Each itm As ListViewItem In mfm.lstAvailableTellers.SelectedItems
            ' VB's loose equality treats Nothing as the default value of the other operand, so a
            ' Tag of 0 also matches here, as well as an unset one.
            If itm.Tag = Nothing Then
                updateMessage("TELLER NOT VERIFIED FLOAT")
                Continue For
            End If
            Dim tflt As String = itm.Tag
            Dim teller As String = itm.SubItems(0).Tag
            Dim lid As String = itm.SubItems(1).Tag
            Dim tlrl As String = itm.SubItems(1).Text
            ven = wsd.tellerLock(tflt, teller, lid, dt, tlrl, 0, manager, org, grp)
            If ven.Length = 1 Then
                If ven = "1" Then
                    itm.SubItems(3).Text = "LOCKED"
                ElseIf tflt > 0.0 Then
                    itm.SubItems(3).Text = "YES"
                End If
            Else
                updateMessage(ven)
            End If
        Next
    End Sub

    Private Sub chkTopMost_CheckedChanged(sender As Object, e As EventArgs) Handles chkTopMost.CheckedChanged
        TopMost = chkTopMost.Checked
    End Sub

    ''' <summary>
    ''' Prints an assignment slip for each selected teller when tfm.chkPrintTicket is checked. The
    ''' slip fields are joined with ";" in the order time, type, teller text, venue, balance,
    ''' status, which is the order PrintReceipt receives them.
    ''' </summary>
    Private Sub btnAssignReceipt_Click(sender As Object, e As EventArgs) Handles btnAssignReceipt.Click
        If managerLevel > 2 Then
            updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
            Exit Sub
        End If
        If mfm.lstAvailableTellers.SelectedItems.Count = 0 Then
            updateMessage("SELECT 1 OR MORE TELLERS")
            Exit Sub
        End If
        Dim result As String = ""
        Dim lid As Integer = 0
        Dim teId As String = ""
        Dim vdr As String = ""
        Dim bal As String = ""
        Dim sts As String = ""
        Dim dte As Date
        Dim dt As String
        Dim pnt As Reports
        For Each itm As ListViewItem In mfm.lstAvailableTellers.SelectedItems
            dte = DateTime.Now
            dt = dte.ToString("yyyy-MM-dd HH:mm:ss")
            lid = itm.SubItems(1).Tag
            teId = itm.SubItems(1).Text
            sts = itm.SubItems(2).Tag
            vdr = itm.SubItems(2).Text
            ven = itm.SubItems(5).Text
            bal = itm.SubItems(8).Text
            ' Unassigned rows (Tag 0) print this fixed status in place of SubItems(2).Tag.
            If itm.Tag = 0 Then sts = "TELLER NOT ASSIGNED"
            If tfm.chkPrintTicket.Checked Then
                pnt = New Reports
                result = pnt.PrintReceipt(dt & ";" & vdr & ";" & teId & ";" & ven & ";" & bal & ";" & sts)
                If result <> "success" Then updateMessage(result)
            Else
                updateMessage("ASSIGN TICKET PRINT, NOT CHECKED")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same checks as the venue report, then builds the drop and sweep PDF for the chosen date
    ''' range.
    ''' </summary>
    Private Sub btnDropSweepReport_Click(sender As Object, e As EventArgs) Handles btnDropSweepReport.Click
        If managerLevel > 2 Then
            updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
            Exit Sub
        End If
        mfm.Timer1.Stop()
        Dim res As String
        Dim rpt As Reports
        Cursor.Current = Cursors.WaitCursor
        If odx = -1 Then
            updateMessage("PLEASE SELECT AN ORGANIZATION")
            PlaySimpleSound()
        ElseIf gdx = -1 Then
            updateMessage("PLEASE SELECT A GROUP")
            PlaySimpleSound()
        ElseIf cal.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            rpt = New Reports
            res = rpt.displayDropSweepReportPDF(cal.sDate, cal.eDate)
            If res <> "success" Then updateMessage(res)
        End If
        Cursor.Current = Cursors.Default
        mfm.Timer1.Start()
    End Sub

    ''' <summary>
    ''' Toggles the ticket window: closes it if its handle exists, otherwise creates a new one and
    ''' places it just above this form, aligned to its right edge.
    ''' </summary>
    Private Sub btnThermalPrinter_Click(sender As Object, e As EventArgs) Handles btnThermalPrinter.Click
        If tic.IsHandleCreated Then
            tic.Close()
        Else
            tic = New ticket
            tic.Show()
            ' Location is set after Show, so the form's own size is known when placing it.
            tic.Location = New Point(Left + Width - tic.Width, Top - tic.Height)
        End If
    End Sub

    Private Sub btnCamera_Click(sender As Object, e As EventArgs) Handles btnCamera.Click
        If managerLevel > 2 Then
            updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
            Exit Sub
        End If
        ' Toggles the capture window the same way, centred horizontally above this form; the
        ' closed instance is also disposed.
        If cam.IsHandleCreated Then
            cam.Close()
            cam.Dispose()
        Else
            cam = New capture
            cam.Show()
            cam.Location = New Point(Left + (Width / 2) - (cam.Width / 2), Top - cam.Height)
        End If
    End Sub

    ''' <summary>
    ''' A right click on the form, after level check and confirmation, resets each selected teller
    ''' that has a teller id through tellerReset. On a reply ending in "success", the row returns to
    ''' the unassigned state with type "SELL", status "NO", blank venue columns and zeroed money
    ''' columns 8 to 14, and its venue in lstVenues is freed.
    ''' </summary>
    Private Sub formTellerSettings_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then 'if right mouse button
            If managerLevel > 2 Then
                updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
                Exit Sub
            ElseIf qes.message(3, "MANAGER", "RESET TELLER/s|REMOVES TELLER VENUE RECORD|RESETS TELLER VALUES") = True Then
                mfm.Timer1.Stop()
                Dim itm As ListViewItem
                Dim LID As Integer
                Dim teller As Long
                Dim result As String
                Dim vd As String
                If mfm.lstAvailableTellers.SelectedItems.Count = 0 Then
                    updateMessage("SELECT 1 OR MORE TELLERS")
                Else
                        For Each itm In mfm.lstAvailableTellers.SelectedItems
                            LID = itm.SubItems(1).Tag
                            teller = itm.SubItems(0).Tag
                            vd = itm.SubItems(5).Text

                            Dim dte = DateTime.Now
                            Dim dt = dte.ToString("yyyy-MM-dd HH:mm:ss")

                            ' Rows without a teller id are not sent; their background is just
                            ' cleared.
                            If teller = 0 Then
                                updateMessage("NO VENUE ASSIGNED")
                                itm.BackColor = Color.Empty
                                Continue For
                            End If

                            result = wsd.tellerReset(teller, LID, dt, 0, manager)
                            If result.EndsWith("success") Then
                                itm.Tag = 0
                                itm.SubItems(0).Tag = Nothing
                                itm.SubItems(2).Text = "SELL" 'vdr
                                itm.SubItems(3).Text = "NO" 'ven
                                itm.SubItems(4).Text = "NO"
                                itm.SubItems(5).Text = ""
                                itm.SubItems(6).Text = ""
                                itm.SubItems(7).Text = ""
                                itm.SubItems(8).Text = "0.00" 'Tspf
                                itm.SubItems(9).Text = "0.00" 'Tflt
                                itm.SubItems(10).Text = "0.00" 'Tdrp
                                itm.SubItems(11).Text = "0.00" 'Tswp
                                itm.SubItems(12).Text = "0.00" 'hold
                                itm.SubItems(13).Text = "0.00" 'pays
                                itm.SubItems(14).Text = "0.00" 'comm
                            ' Looks up the venue by the name saved before the row was cleared;
                            ' column 5 is already blank at this point.
                            Dim elm = tfm.lstVenues.FindItemWithText(vd, True, 0, False)      'get the venue in the lstVenues
                            If Not elm Is Nothing Then
                                elm.BackColor = Color.Empty     'unassign it
                                elm.SubItems(0).Tag = 0
                                itm.SubItems(3).BackColor = Color.Empty
                                itm.SubItems(4).BackColor = Color.Empty
                            End If
                            Else
                                updateMessage(result)
                                itm.SubItems(3).BackColor = Color.Brown
                            End If
                        Next
                End If
                mfm.Timer1.Start()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reprints the ticket chosen in cboTickets, showing the print result in the cancel label. The
    ''' lookup reply is passed on without checking its status.
    ''' </summary>
    Private Sub btnReprintTicket_Click(sender As Object, e As EventArgs) Handles btnReprintTicket.Click
        If managerLevel > 2 Then
            updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
            Exit Sub
        End If
        Dim result As String = ""
        Dim bt As New tellerTicket
        Dim rpt As Reports
        cboTickets.Text = cboTickets.SelectedValue
        bt = wsd.GetLidVen(cboTickets.Text, 0, manager)
        rpt = New Reports
        result = rpt.PrintTicket(bt)
        labTicketCancelResult.Text = result
    End Sub

    ''' <summary>
    ''' Shows msg in tfm's title after the "MANAGER" prefix and starts msgTimer, whose tick restores
    ''' the plain title. When several messages come in one loop, each overwrites the last, so only
    ''' the final one stays visible.
    ''' </summary>
    Private Sub updateMessage(msg As String)
        Me.ForeColor = Color.Brown
        tfm.Text = "MANAGER    " & msg
        msgTimer.Start()
    End Sub

    ''' <summary>
    ''' Writes the float box amount into both float columns of each selected teller, locally only. A
    ''' row is changed only when its pays column (13) parses to zero, so a teller with payouts keeps
    ''' its float.
    ''' </summary>
    Private Sub btnSetFloat_Click(sender As Object, e As EventArgs) Handles btnSetFloat.Click
        If managerLevel > 2 Then
            updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
            Exit Sub
        ElseIf mfm.lstAvailableTellers.SelectedItems.Count = 0 Then
            updateMessage("SELECT 1 OR MORE TELLERS")
            Exit Sub
        End If
        Dim itm As ListViewItem
        Dim flt As Double = Double.Parse(txtFloat.Text, NumberStyles.AllowDecimalPoint Or NumberStyles.AllowThousands Or NumberStyles.AllowCurrencySymbol, New CultureInfo("en-US"))
        For Each itm In mfm.lstAvailableTellers.SelectedItems
            ' This parse uses the current culture, unlike the US rules used for the float box.
            If Double.Parse(itm.SubItems(13).Text) = 0 Then
                itm.SubItems(8).Text = flt.ToString("N")
                itm.SubItems(9).Text = flt.ToString("N")
            Else
                updateMessage("TELLER HAS SALES")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Stages a venue for the one selected teller when that teller is unassigned (Tag 0) and the
    ''' clicked venue is free (Tag 0). It copies the venue name into column 5, which btnAssignVenues
    ''' later looks up, and shows the float box amount in column 8.
    ''' </summary>
    Private Sub lstVenues_MouseUp(sender As Object, e As MouseEventArgs) Handles lstVenues.MouseUp
        If managerLevel > 2 Then
            updateMessage("UNATHORIZED USER LEVEL " & managerLevel.ToString)
            Exit Sub
        End If
        mfm.Timer1.Stop()
        Try
        ' With two or more tellers selected nothing is staged, because one venue goes to one
        ' teller.
        If mfm.lstAvailableTellers.SelectedItems.Count = 1 Then
            If mfm.lstAvailableTellers.SelectedItems(0).Tag = 0 Then        'check if teller already assigned a venue
                If lstVenues.SelectedItems.Count > 0 Then         'select a venue in lstVenues
                    If lstVenues.SelectedItems(0).SubItems(0).Tag = 0 Then 'select an unassigned venue
                        mfm.lstAvailableTellers.SelectedItems(0).SubItems(5).Text = lstVenues.SelectedItems(0).Text 'load it
                        Dim vnuFlt As Double = Double.Parse(txtFloat.Text, NumberStyles.AllowDecimalPoint Or NumberStyles.AllowThousands Or NumberStyles.AllowCurrencySymbol, New CultureInfo("en-US"))
                        mfm.lstAvailableTellers.SelectedItems(0).SubItems(8).Text = vnuFlt.ToString("N")
                    End If
                End If
            End If
        End If
        Finally
        mfm.Timer1.Start()
        End Try
    End Sub

    ''' <summary>
    ''' One-shot: stopping the timer here means the title is reset once per updateMessage call.
    ''' </summary>
    Private Sub msgTimer_Tick(sender As Object, e As EventArgs) Handles msgTimer.Tick
        Me.ForeColor = Color.Empty
        tfm.Text = "MANAGER"
        msgTimer.Stop()
    End Sub

    ''' <summary>
    ''' Custom painting for lstVenues: the selected item is yellow, taken venues (SubItems(0).Tag
    ''' above 0, set to 1 on assignment) are light green, and the rest are white. Because this paint
    ''' step decides the colour, BackColor changes made elsewhere do not appear here.
    ''' </summary>
    Private Sub lstVenues_DrawItem(ByVal sender As Object, ByVal e As DrawListViewItemEventArgs) Handles lstVenues.DrawItem
        If e.Item.Selected Then
            e.Graphics.FillRectangle(Brushes.Yellow, e.Bounds)
            e.DrawText(TextFormatFlags.TextBoxControl)
        ElseIf e.Item.SubItems(0).Tag > 0 Then
            e.Graphics.FillRectangle(Brushes.LightGreen, e.Bounds)
            e.DrawText(TextFormatFlags.TextBoxControl)
        Else
            e.Graphics.FillRectangle(Brushes.White, e.Bounds)
            e.DrawText(TextFormatFlags.TextBoxControl)
        End If
    End Sub

    ''' <summary>
    ''' Reloads the teller list whenever the admin-venues box is clicked.
    ''' </summary>
    Private Sub chkAdminVenues_Click(sender As Object, e As EventArgs) Handles chkAdminVenues.Click
        mfm.loadTellers()
    End Sub

End Class
