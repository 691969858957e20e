''' <summary>
''' A Windows form for moving money between venue accounts of one community through a web service,
''' and for depositing into a single holding account. Load reads the community (organisations,
''' groups, venues) into cx and fills the organisation and group lists. Clicking an organisation or
''' group sets od and gd and calls displayVenues to rebuild the venue list; balances are then
''' fetched row by row. Clicking two venues picks the destination and then the source for
''' btnTransfer_Click. Amounts are shown scaled by the rate that ReportMode selects (xy, xz or xr)
''' but are sent to the service divided by that rate.
''' </summary>
Public Class accountTransfers
  Dim wsx As New VELBERO.Service1
  Dim quitVenueListing As Boolean = False
  Dim CashTransfer As Double = 0
  Dim LidS As Long = 0, LidD As Long = 0, sc As Integer = 0, dc As Integer = 0
  Dim venS As String = String.Empty, venD As String = String.Empty
  Dim cx As New VELBERO.Community
  Dim od As Integer = 0, gd As Integer = 0
  Dim xc As String = ""
  Dim xy As Double = 0, xz As Double = 0, xr As Double = 0
  Dim allOrgs As Boolean = True
  Dim allGrps As Boolean = True
  Dim pnt As Reports
  '
  '
  Private Sub accountTransfers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    ' Licenses the resizing component before any of its settings are applied.
    Softgroup.NetResize.License.LicenseName = "YOUR-NETRESIZE-LICENSE-NAME"
    Softgroup.NetResize.License.LicenseUser = "YOUR-NETRESIZE-LICENSE-USER"
    Softgroup.NetResize.License.LicenseKey = "YOUR-NETRESIZE-LICENSE-KEY"
    '
    NetResize3.MinimumSize = New Size(20, 20)
    '
    Me.Location = New Point(My.Computer.Screen.WorkingArea.Left, My.Computer.Screen.WorkingArea.Top)
    ' Anchors the form to the top-left of the working area and leaves a 200 by 160 pixel margin.
    Me.Size = New Size(My.Computer.Screen.WorkingArea.Width - 200, My.Computer.Screen.WorkingArea.Height - 160)
    '
    od = 0 : If ReportMode = 0 Then xc = cy.org(od).ext Else If ReportMode = 1 Then xc = cy.org(od).exc Else If ReportMode = 2 Then xc = "$"
    labCurrency.Text = xc
    ' All three rates are cached so that later code can pick one by ReportMode without reading cy
    ' again.
    xy = cy.org(od).exy : xz = cy.org(od).exz : xr = cy.org(od).exr
    '
    loadCmy(cmy)
  End Sub
  '
  '
  Private Sub loadCmy(ByVal a As String)
    wsx = New VELBERO.Service1
    ' The endpoint is built from the community code: lower-cased in the host name and upper-cased
    ' in the page name.
    wsx.Url = "http://" & a.ToLower & ".terminals.example/ws" & a.ToUpper & ".asmx"
    cx = New VELBERO.Community
    ' The community returned here is what loadTables, displayVenues and the log writes read
    ' through cx.org.
    cx = wsx.GetCommunity(a)
    '
    setCancelButton(False)
    ' Resetting to the first organisation and group keeps cx.org(od).grp in loadTables pointing at
    ' valid data after a reload.
    od = 0 : gd = 0
    loadTables()
  End Sub
  '
  '
  Private Sub loadTables()
    Dim a As String = ""
    '
    lstOrg.Items.Clear() : lstGrp.Items.Clear() : lstVenues.Items.Clear()
    '
    labCmy.Text = cx.cmy

    ' Empty slots in the organisation array are skipped, so list indices match array indices only
    ' while no gap comes before a real entry.
    For Each o As VELBERO.orginfo In cx.org
      If Not o Is Nothing Then
        lstOrg.Items.Add(New ListViewItem(o.org))
      End If
    Next
    '
    For Each g As VELBERO.grpinfo In cx.org(od).grp
      If Not g Is Nothing Then
        lstGrp.Items.Add(New ListViewItem(g.grp))
      End If
    Next
  End Sub
  '
  '
  Private Sub btnHideVenueList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHideVenueList.Click
    Me.Close()
    Exit Sub
  End Sub
  '
  '
  Private Sub btnCancelVenueListing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelVenueListing.Click
    ' Only raises the flag; displayBalances checks it before each row and stops, and the
    ' Application.DoEvents calls in that loop let this click be handled.
    quitVenueListing = True
  End Sub
  '
  '
  Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
    displayVenues()
    Exit Sub
  End Sub
  '
  '
  Private Sub displayErrorMessage(ByVal a As String)
    PlaySimpleSound() : labError.Text = a
    Exit Sub
  End Sub
  '
  '
  Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
    ' Moves CashTransfer from the source venue LidS to the destination LidD after a confirmation,
    ' updates both balance cells, then writes a transfer log entry.
    Dim m As String = ""
    Dim st As VELBERO.accountStatus
    Dim l As String = "", lit As System.Windows.Forms.ListViewItem, z1 As Double = 0
    Dim sv As New VELBERO.accountStatus
    Dim dv As New VELBERO.accountStatus, tf As VELBERO.Ibalance
    Dim rstrg As String
    '
    Dim dx As String
    Dim d6 As Date
    '
    labComplete.Text = Nothing
    st = New VELBERO.accountStatus
    '
    Try
      labError.Text = Nothing
      ' All three must be set: both venues picked in lstVenues_Click and a positive amount parsed
      ' in txtCashTransfer_TextChanged; otherwise the click does nothing.
      If LidS > 0 And LidD > 0 And CashTransfer > 0 Then
        sv = wsx.GetBalance(LidS)
        ' A failed source lookup stops here, while the destination lookup below is not checked
        ' before its balance is used.
        If sv.exm <> "success" Then labError.Text = sv.exm : Exit Sub
        '
        If ReportMode = 0 Then sv.bal = System.Convert.ToDouble(CDec(xy) * CDec(sv.bal)) Else If ReportMode = 1 Then sv.bal = System.Convert.ToDouble(CDec(xz) * CDec(sv.bal)) Else If ReportMode = 2 Then sv.bal = System.Convert.ToDouble(CDec(xr) * CDec(sv.bal))
        dv = wsx.GetBalance(LidD)
        If ReportMode = 0 Then dv.bal = System.Convert.ToDouble(CDec(xy) * CDec(dv.bal)) Else If ReportMode = 1 Then dv.bal = System.Convert.ToDouble(CDec(xz) * CDec(dv.bal)) Else If ReportMode = 2 Then dv.bal = System.Convert.ToDouble(CDec(xr) * CDec(dv.bal))
        '
        m = "TRANSFER FUNDS, CURRENT BALANCES" & _
            "||SOURCE BALANCE= " & sv.bal.ToString("N") & "||DEBIT " & venS & "   " & (-CashTransfer).ToString("N") & " " & xc & _
            "||DESTINATION BALANCE= " & dv.bal.ToString("N") & "||CREDIT " & venD & "   " & CashTransfer.ToString("N") & " " & xc
        ' A False answer cancels the transfer before any call that changes balances.
        If Not qes.message(3, "TRANSFER FUNDS", m) Then Exit Sub
        '
        tf = New VELBERO.Ibalance
        ' CashTransfer is already in service units, having been divided by the rate when typed, so
        ' it is passed without conversion.
        tf = wsx.transferFunds(LidS, LidD, CDec(CashTransfer), "transfer", "TRANSFER FUNDS")
        If tf.exm = "success" Then
          lit = New System.Windows.Forms.ListViewItem : lit.Text = "SENT " & CashTransfer.ToString("N") & " " & xc
          lit.SubItems.Add("FROM " & venS.ToString & " TO " & venD.ToString)
          '
          If ReportMode = 0 Then tf.dbl = xy * tf.dbl Else If ReportMode = 1 Then tf.dbl = xz * tf.dbl Else If ReportMode = 2 Then tf.dbl = xr * tf.dbl
          If ReportMode = 0 Then tf.sbl = xy * tf.sbl Else If ReportMode = 1 Then tf.sbl = xz * tf.sbl Else If ReportMode = 2 Then tf.sbl = xr * tf.sbl
          ' sc and dc are the row indices saved when each venue was clicked; column 6 holds the
          ' balance.
          lstVenues.Items(sc).SubItems(6).Text = tf.sbl.ToString("N") & " " & xc
          lstVenues.Items(dc).SubItems(6).Text = tf.dbl.ToString("N") & " " & xc
          labComplete.Text = "COMPLETE"
        Else
          labComplete.Text = tf.exm
          lit = New System.Windows.Forms.ListViewItem : lit.Text = "ERROR " & tf.dbl.ToString("N") & " " & xc
          lit.SubItems.Add("FROM " & venS.ToString & " TO " & venD.ToString)
        End If
        ' Only a successful transfer goes on to be logged.
        If tf.exm <> "success" Then Exit Sub
        '
        Dim sex, dex, nli As String : sex = "" : dex = ""
        '
        nli = txtReason.Text.Trim : If nli.Length > 255 Then nli = nli.Substring(0, 254)
        '
        d6 = System.DateTime.Now : dx = d6.ToString("yyyy-MM-dd HH:mm:ss")
        '
        rstrg = wsx.transferLogWrite(cmy, cx.org(od).org, If(gd > -1, cx.org(od).grp(gd).grp, ""), dx, LidS, CDec(-CashTransfer), venS, CDec(sv.bal), LidD, CDec(CashTransfer), venD, CDec(dv.bal), nli)
        ' A failed log write does not undo the transfer; it is reported through enLog and shown in
        ' labError.
        If rstrg <> "success" Then wsx.enLog(cmy, "TRANSFER FUNDS", "transferLogWrite", rstrg) : labError.Text = rstrg
        '
        Application.DoEvents()
      End If
      '
    Catch xcp As Exception
      ' Any exception, including service or parse failures, ends up as a sound plus a message
      ' instead of leaving the handler.
      displayErrorMessage(xcp.Message)
    End Try
    '
  End Sub
  '
  '
  Private Sub setCancelButton(ByVal b As Boolean)
    ' Hiding the button also clears the cancel flag, so one cancel does not stop the next balance
    ' run.
    btnCancelVenueListing.Visible = b : btnCancelVenueListing.Focus()
    If b = False Then quitVenueListing = b
  End Sub
  '
  '
  Private Sub displayVenues()
    ' Rebuilds lstVenues and lstOrgTotals from the cached community without calling the service
    ' for balances; every row starts at 0.00 until displayBalances or a selection fills it.
    Dim venuesOrg As ArrayList, orgTotal As Double, grandTotal As Double
    Dim fo As Integer, vo As Integer, ro As Integer
    Dim lid As Long
    Dim ven, vem As String, bal As Double, ldb As String, lit As ListViewItem
    Dim iorgF, iorgL, igrpF, igrpL As Integer
    '
    If cmy = "EOT" Or cmy = "PYDG" Then PlaySimpleSound() : Exit Sub
    ' Clearing both picked venues means a transfer always needs fresh selections after the list is
    ' rebuilt, because saved row indices would no longer match.
    LidS = 0 : LidD = 0
    '
    venuesOrg = New ArrayList : orgTotal = 0 : grandTotal = 0
    ro = 0 : fo = 0 : vo = 0 : lid = 0
    ven = "" : vem = "" : bal = 0 : ldb = ""
    iorgF = 0 : iorgL = 0 : igrpF = 0 : igrpL = 0
    lstVenues.Items.Clear() : lstOrgTotals.Items.Clear()
    labGtotal.Text = grandTotal.ToString("0.00")
    '
    If allOrgs = True Then
      ' With allOrgs the range covers every organisation counted by nog, otherwise only od.
      iorgF = 0 : iorgL = cx.nog - 1
    Else
      iorgF = od : iorgL = od
    End If
    '
    orgTotal = 0
    For ro = iorgF To iorgL
      lit = New System.Windows.Forms.ListViewItem
      lit.Text = cx.org(ro).org : lit.SubItems.Add(orgTotal.ToString)
      lstOrgTotals.Items.Add(lit)
      '
      If allGrps = True Then
        ' With allGrps every group of the current organisation is walked, otherwise only gd, so
        ' lstGrp_Click shows exactly one group.
        igrpF = 0 : igrpL = cx.org(ro).ngp - 1
      Else
        igrpF = gd : igrpL = gd
      End If
      '
      lstVenues.BeginUpdate()
      For fo = igrpF To igrpL
        For vo = 0 To cx.org(ro).grp(fo).nvn - 1
          lid = cx.org(ro).grp(fo).ven(vo).lid
          ' Account ids of 999990 and above are left out of the list; the other handlers skip them
          ' by the same bound.
          If lid < 999990 Then
            If bal = -1 Then bal = 0 : ldb = "n/a" Else ldb = System.Text.RegularExpressions.Regex.Replace(vem, "[^A-Z\.]", "")
            lit = New System.Windows.Forms.ListViewItem : lit.Text = lid.ToString
            ' Column order is id, organisation, group, venue, account, pin, balance, status; other
            ' handlers read columns 3, 4, 6 and 7 by these positions.
            lit.SubItems.Add(cx.org(ro).org) : lit.SubItems.Add(cx.org(ro).grp(fo).grp) : lit.SubItems.Add(cx.org(ro).grp(fo).ven(vo).ven)
            lit.SubItems.Add(cx.org(ro).grp(fo).ven(vo).acc) : lit.SubItems.Add(cx.org(ro).grp(fo).ven(vo).pin)
            lit.SubItems.Add(bal.ToString("0.00") & " " & xc) : lit.SubItems.Add(ldb)
            '
            lstVenues.Items.Add(lit)
          End If
        Next vo
      Next fo
      lstVenues.EndUpdate()
      '
      grandTotal += orgTotal
      labGtotal.Text = grandTotal.ToString("0.00") & " " & xc
      ' Lets the form repaint after each organisation, since large communities are listed in one
      ' pass.
      Application.DoEvents()
    Next ro
    '
    Exit Sub
  End Sub
  '
  '
  Private Sub displayBalances()
    ' Fetches the live balance of every listed venue, writes it into columns 6 and 7, and sums the
    ' balances into a single total.
    Dim venuesOrg As ArrayList, orgTotal As Double, vem As String, lst As VELBERO.accountStatus, bal As Double, lid As Long
    Dim ligpfx As Double, ldb, owner As String, lit As ListViewItem
    If cmy = "EOT" Or cmy = "PYDG" Then PlaySimpleSound() : Exit Sub
    '
    If lstVenues.Items.Count > 0 Then
      ldb = "" : vem = "" : owner = "" : orgTotal = 0 : ligpfx = 0 : bal = 0 : lid = 0 : venuesOrg = New ArrayList
      setCancelButton(True)
      '
      lstOrgTotals.Items.Clear()
      lstOrgTotals.Items.Add(New ListViewItem(cx.org(od).org))
      lstOrgTotals.Items(0).SubItems.Add("0.00")
      '
      For Each lit In lstVenues.Items
        ' Checked before each row so the cancel button can stop a long run part-way; rows already
        ' done keep their new values.
        If quitVenueListing Then Exit For
        lid = Long.Parse(lit.Text)
        If lid < 999990 Then '
          lst = New VELBERO.accountStatus : lst = wsx.GetBalance(lid)
          If lst.exm = "success" Then
            ' The balance is converted to text and back so it can be scaled by the selected rate.
            vem = CStr(lst.bal) : If ReportMode = 0 Then bal = xy * Double.Parse(vem) Else If ReportMode = 1 Then bal = xz * Double.Parse(vem) Else If ReportMode = 2 Then bal = xr * Double.Parse(vem)
            If bal = -1 Then bal = 0 : ldb = "n/a" Else ldb = System.Text.RegularExpressions.Regex.Replace(vem, "[^A-Z\.]", "")
            lit.SubItems(6).Text = bal.ToString("0.00") & " " & xc : lit.SubItems(7).Text = lst.exm : owner = lit.SubItems(4).Text
            '
            If venuesOrg.IndexOf(owner) = -1 Then venuesOrg.Add(owner) : orgTotal += bal : Application.DoEvents()
          Else
            ' A failed lookup shows 0.00 with the service message in the status column.
            bal = 0 : lit.SubItems(6).Text = bal.ToString("0.00") & " " & xc : lit.SubItems(7).Text = lst.exm
          End If
        End If
        ' Updated after every row so the running total is visible while the loop is still
        ' fetching.
        lstOrgTotals.Items(lstOrgTotals.Items.Count - 1).SubItems(1).Text = orgTotal.ToString("0.00") & " " & xc
      Next
      labGtotal.Text = orgTotal.ToString("0.00") & " " & xc
    End If
    setCancelButton(False)
    Exit Sub
  End Sub
  '
  '
  Private Sub txtCashTransfer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCashTransfer.TextChanged
    ' A non-numeric entry leaves CashTransfer at 0, which btnTransfer_Click then ignores.
    Double.TryParse(txtCashTransfer.Text.ToString, CashTransfer)
    '
    If CashTransfer > 0 Then
      If ReportMode = 0 Then
        ' The typed amount is turned into service units and rounded to cents, e.g. 10 with a rate
        ' of 3 becomes 3.33.
        Me.CashTransfer = CDbl((CashTransfer / xy).ToString("0.00"))
      ElseIf ReportMode = 1 Then
        Me.CashTransfer = CDbl((CashTransfer / xz).ToString("0.00"))
      ElseIf ReportMode = 2 Then
        Me.CashTransfer = CDbl((CashTransfer / xr).ToString("0.00"))
      End If
    End If
    Exit Sub
  End Sub
  '
  '
  Private Sub btnDisplayBalances_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplayBalances.Click
    displayBalances()
    Exit Sub
  End Sub
  '
  '
  Private Sub lstVenues_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstVenues.SelectedIndexChanged
    Dim bal As String = "", ldb As String = "", sta As VELBERO.accountStatus, d As Long, v As Double = 0
    If lstVenues.SelectedItems.Count > 0 Then
      ' Reads the id from column 0 and refreshes just this row's balance, so a click shows the
      ' current value without a full balance run.
      d = Long.Parse(lstVenues.SelectedItems(0).SubItems(0).Text)
      If d < 999990 Then
        sta = New VELBERO.accountStatus
        sta = wsx.GetBalance(d)
        If sta.exm = "success" Then
          bal = CStr(sta.bal) : If ReportMode = 0 Then v = xy * Double.Parse(bal) Else If ReportMode = 1 Then v = xz * Double.Parse(bal) Else If ReportMode = 2 Then v = xr * Double.Parse(bal)
          If v = -1 Then v = 0 : ldb = "n/a" Else ldb = System.Text.RegularExpressions.Regex.Replace(bal, "[^A-Z\.]", "")
          lstVenues.SelectedItems(0).SubItems(6).Text = v.ToString("0.00") & " " & xc : lstVenues.SelectedItems(0).SubItems(7).Text = sta.exm
        End If
      End If
    End If
    Exit Sub
  End Sub
  '
  '
  Private Sub lstVenues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstVenues.Click
    If lstVenues.SelectedItems.Count > 0 Then
      labError.Text = Nothing
      ' Picks alternate on each click: first the destination, then the source; a third click
      ' clears both and starts again with a new destination.
      If LidS > 0 Then LidS = 0 : LidD = 0 : labS.Text = "" : labD.Text = "" : venS = "" : venD = "" : sc = 0 : dc = 0
      If LidD = 0 Then
        labComplete.Text = ""
        dc = lstVenues.SelectedItems(0).Index : LidD = Long.Parse(lstVenues.SelectedItems(0).Text) : labD.Text = lstVenues.SelectedItems(0).SubItems(3).Text : venD = lstVenues.SelectedItems(0).SubItems(3).Text
      Else
        sc = lstVenues.SelectedItems(0).Index : LidS = Long.Parse(lstVenues.SelectedItems(0).Text) : labS.Text = lstVenues.SelectedItems(0).SubItems(3).Text : venS = lstVenues.SelectedItems(0).SubItems(3).Text
      End If
      Application.DoEvents()
    End If
    Exit Sub
  End Sub
  '
  '
  Private Sub lstOrg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstOrg.Click
    If lstOrg.SelectedItems.Count > 0 Then
      ' gd is set to -1 so later group lookups treat the choice as all groups of this
      ' organisation.
      od = lstOrg.SelectedItems(0).Index : gd = -1
      allOrgs = False : allGrps = True
      ' The currency label and rates follow the chosen organisation, and the pending amount is
      ' cleared because it was divided by the old rate.
      If ReportMode = 0 Then xc = cy.org(od).ext Else If ReportMode = 1 Then xc = cy.org(od).exc Else If ReportMode = 2 Then xc = "$"
      xy = cy.org(od).exy : xz = cy.org(od).exz : xr = cy.org(od).exr
      '
      txtCashTransfer.Text = Nothing : CashTransfer = 0
      labCurrency.Text = xc
      lstGrp.Items.Clear()
      For Each g As VELBERO.grpinfo In cx.org(od).grp
        If Not g Is Nothing Then
          lstGrp.Items.Add(New ListViewItem(g.grp))
        End If
      Next
      displayVenues()
    End If
    Exit Sub
  End Sub
  '
  '
  Private Sub lstGrp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstGrp.Click
    If lstGrp.SelectedItems.Count > 0 Then
      ' Both flags go off, so displayVenues lists only group gd of organisation od.
      allOrgs = False : allGrps = False : gd = lstGrp.SelectedItems(0).Index : displayVenues()
    End If
  End Sub
  '
  '
  Private Sub btnAllOrgs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllOrgs.Click
    ' Resets both filters to show every venue of every organisation.
    allOrgs = True : allGrps = True : displayVenues() : Exit Sub
  End Sub
  '
  '
  Private Sub btnPrintTransfers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintTransfers.Click
    Dim lid As Long, og, gp As String
    '
    If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
      lid = 0
      ' With no venue selected id 0 is passed, and with gd at -1 the group name stays empty.
      If lstVenues.SelectedItems.Count > 0 Then lid = Long.Parse(lstVenues.SelectedItems(0).SubItems(0).Text) Else lid = 0
      og = "" : gp = ""
      If od > -1 Then og = cy.org(od).org : If gd > -1 Then gp = cy.org(od).grp(gd).grp
      pnt = New Reports
      ' Whatever string the report returns is shown in the error label.
      labError.Text = pnt.displayTransfers(CInt(lid), og, gp, cal.sDate, cal.eDate)
    End If
  End Sub
  '
  '
  Private Sub btnDepositHolding_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDepositHolding.Click
    ' Deposits the typed amount into the one selected venue after a confirmation, then logs it
    ' like a transfer with no source.
    Dim m As String
    Dim st As VELBERO.accountStatus
    Dim rstrg As String
    Dim sv, dv As VELBERO.accountStatus, tf As VELBERO.Ibalance
    '
    Dim dx As String
    Dim d6 As Date, v As Decimal, lid As Long
    If lstVenues.SelectedItems.Count = 0 Then displayErrorMessage("SELECT HOLDING ACCOUNT") : Exit Sub
    ' More than one selected row ends the handler without a message.
    If lstVenues.SelectedItems.Count <> 1 Then Exit Sub
    '
    m = "" : rstrg = "" : labComplete.Text = Nothing
    '
    st = New VELBERO.accountStatus : dv = New VELBERO.accountStatus : sv = New VELBERO.accountStatus
    Try
      ' Zero, negative or unparsable amounts stop here; a parse error is caught below and shown.
      v = Decimal.Parse(txtDepositHolding.Text) : If v <= 0 Then Exit Sub
      lid = Long.Parse(lstVenues.SelectedItems(0).SubItems(0).Text) : If lid > 999989 Then Exit Sub
      '
      labError.Text = Nothing : dv = wsx.GetBalance(lid)
      If dv.exm <> "success" Then
        labError.Text = dv.exm
      Else
        If ReportMode = 0 Then dv.bal = System.Convert.ToDouble(CDec(xy) * CDec(dv.bal)) Else If ReportMode = 1 Then dv.bal = System.Convert.ToDouble(CDec(xz) * CDec(dv.bal)) Else If ReportMode = 2 Then dv.bal = System.Convert.ToDouble(CDec(xr) * CDec(dv.bal))
      End If
      ' The confirmation shows the scaled holding balance next to the amount as typed, before it
      ' is converted.
      m = "DEPOSIT FUNDS||HOLDING BALANCE= " & dv.bal.ToString("N") & "||DEPOSIT    " & v.ToString("N") & " " & xc
      If Not qes.message(3, "TRANSFER FUNDS", m) Then Exit Sub
      '
      If ReportMode = 0 Then v = CDec((v / CDec(xy)).ToString("0.00")) Else If ReportMode = 1 Then v = CDec((v / CDec(xz)).ToString("0.00")) Else If ReportMode = 2 Then v = CDec((v / CDec(xr)).ToString("0.00"))
      ' Source and destination are the same account, with the operation kind set to deposit.
      tf = New VELBERO.Ibalance : tf = wsx.transferFunds(lid, lid, v, "deposit", "DEPOSIT HOLDING")
      If tf.exm = "success" Then
        If ReportMode = 0 Then tf.dbl = xy * tf.dbl Else If ReportMode = 1 Then tf.dbl = xz * tf.dbl Else If ReportMode = 2 Then tf.dbl = xr * tf.dbl
        lstVenues.SelectedItems(0).SubItems(6).Text = tf.dbl.ToString("N") & " " & xc : labComplete.Text = "COMPLETE"
      Else
        labComplete.Text = tf.exm
      End If
      If tf.exm <> "success" Then Exit Sub
      '
      d6 = System.DateTime.Now : dx = d6.ToString("yyyy-MM-dd HH:mm:ss")
      '
      rstrg = wsx.transferLogWrite(cmy, cx.org(od).org, If(gd > -1, cx.org(od).grp(gd).grp, ""), dx, 0, 0, "", CDec(dv.bal), lid, v, "HOLDING", 0, "DEPOSIT")
      If rstrg <> "success" Then wsx.enLog(cmy, "DEPOSIT FUNDS", "transferLogWrite", rstrg) : labError.Text = rstrg
      '
      Application.DoEvents()
    Catch xcp As Exception
      displayErrorMessage(xcp.Message)
    End Try
    '
  End Sub
  '
End Class
