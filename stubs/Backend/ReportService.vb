' Stand-in for the report service (BELSAVIK.Service1): every makeXxxPDF operation writes a real PDF
' (iTextSharp) that names the report and the parameters it received and lists the rows of the
' back-end's state they select, with totals, into <pdf folder>/Cmy/<CMY>/ (served as
' http://pdf.reportserver.example/Cmy/<cmy>/<file>), and answers the file name.
Imports System.IO
Imports System.Text.RegularExpressions
Imports LanmeRio.VELBERO
Imports itx = iTextSharp.text
Imports itxpdf = iTextSharp.text.pdf

''' <summary>The rows a report lists: column titles, rows of texts, and the columns to total.</summary>
Public Class ReportRows
    Public Columns As String()
    Public Rows As New List(Of String())
    Public Totals As Integer() = {}
End Class

Public Class ReportService

    Private ReadOnly st As State
    Private ReadOnly folder As String

    Public Sub New(state As State, pdfRoot As String)
        st = state
        folder = Path.Combine(pdfRoot, "Cmy", state.Info.cmy.ToUpperInvariant())
    End Sub

    ''' <summary>Serves any makeXxxPDF operation: the parameters by name, the file name back (or the
    ''' reason it was not made).</summary>
    Public Function Make(op As String, names As String(), values As Object()) As String
        Dim p As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For i = 0 To names.Length - 1
            p(names(i)) = values(i)
        Next
        Dim cmy = Text(p, "cmy")
        If cmy <> "" AndAlso Not State.Match(st.Info.cmy, cmy) Then Return "community " & cmy & " not found"
        Dim rows = RowsOf(op, p)
        If rows Is Nothing Then Return "report " & op & " not available"
        Directory.CreateDirectory(folder)
        Dim file = op.Substring(4, op.Length - 7) & "_" & Date.Now.ToString("yyyyMMdd_HHmmssfff") & ".pdf"
        Write(Path.Combine(folder, file), Title(op), p, rows)
        Return file
    End Function

    ''' <summary>"makeTellerCashReportPDF" → "TELLER CASH REPORT".</summary>
    Private Shared Function Title(op As String) As String
        Return Regex.Replace(op.Substring(4, op.Length - 7), "(?<=[a-z])(?=[A-Z])|(?<=[A-Z])(?=[A-Z][a-z])", " ").ToUpperInvariant()
    End Function

    Private Shared Function Text(p As Dictionary(Of String, Object), name As String) As String
        Return If(p.ContainsKey(name), Convert.ToString(p(name), State.Inv), "")
    End Function

    Private Shared Function Number(p As Dictionary(Of String, Object), name As String) As Long
        Return If(p.ContainsKey(name), Convert.ToInt64(p(name)), 0)
    End Function

    ' ---- the rows each report selects ----

    Private Function RowsOf(op As String, p As Dictionary(Of String, Object)) As ReportRows
        Dim lid = Number(p, "lid"), org = Text(p, "org"), grp = Text(p, "grp"), sdt = Text(p, "sdt"), edt = Text(p, "edt")
        Dim rate = RateOf(CInt(Number(p, "rpm")), org)
        Dim tickets = st.SelectTickets(lid, org, grp, sdt, edt)
        Select Case op
            Case "makeTransactionsPDF", "makeBetViewPDF", "makeCashReportPDF", "makeTransactionsVenuePDF"
                If op = "makeTransactionsVenuePDF" Then tickets = tickets.OrderBy(Function(t) t.ven).ToList()
                Return TicketRows(tickets, rate)
            Case "makeTellerTransactionsPDF", "makeTellerCashReportPDF", "makeTellerTransactionsVenuePDF"
                Return TicketRows(tickets.Where(Function(t) t.tlr > 0).OrderBy(Function(t) If(op.EndsWith("VenuePDF"), t.ven, "")).ToList(), rate)
            Case "makeCIDTransactionsPDF"
                Dim cid = Number(p, "cid")
                Return TicketRows(st.SelectTickets(0, org, grp, sdt, edt).Where(Function(t) t.cid = cid).ToList(), rate)
            Case "makeOutsPDF"
                Return TicketRows(st.SelectTickets(0, org, "", sdt, edt).Where(Function(t) t.sts = "WINNER").ToList(), rate)
            Case "makeTaxesPDF"
                Return TicketRows(tickets.Where(Function(t) t.sts = "PAID").ToList(), rate)
            Case "makeComTotalsPDF" : Return Totals("ORGANIZATION", st.SelectTickets(0, "", "", sdt, edt), Function(t) t.org, rate)
            Case "makeOrgTotalsPDF" : Return Totals("GROUP", st.SelectTickets(0, org, "", sdt, edt), Function(t) t.org & " / " & t.grp, rate)
            Case "makeGrpTotalsPDF", "makeVenTotalsPDF", "makeCashSummaryPDF"
                Return Totals("VENUE", tickets, Function(t) t.lid & " " & t.ven, rate)
            Case "makeTellerCashSummaryPDF", "makeTellerVenueReportPDF"
                Dim ven = Text(p, "ven")
                Return Totals("TELLER / VENUE", tickets.Where(Function(t) t.tlr > 0 AndAlso State.Match(t.ven, ven)), Function(t) TellerName(t.tlr) & " / " & t.ven, rate)
            Case "makeDayReportPDF" : Return Totals("BET TYPE", tickets, Function(t) State.PoolName(t.tps), rate)
            Case "makeTracksReportPDF" : Return Totals("TRACK", tickets, Function(t) t.tid & " " & t.trk, rate)
            Case "makeTransactionsDatePDF" : Return Totals("DATE", tickets, Function(t) t.dat, rate)
            Case "makeVenueListPDF"
                Dim show = CBool(p("printAccPin"))
                Dim r As New ReportRows With {.Columns = {"LID", "ORGANIZATION", "GROUP", "VENUE", "TYPE", "ACCOUNT", "PIN", "BALANCE"}, .Totals = {7}}
                For Each v In st.Venues.Where(Function(x) (lid = 0 OrElse x.lid = lid) AndAlso State.Match(x.org, org) AndAlso State.Match(x.grp, grp))
                    r.Rows.Add({v.lid.ToString(), v.org, v.grp, v.ven, v.typ, If(show, v.acc, "****"), If(show, v.pin, "****"), M(v.bal * rate)})
                Next
                Return r
            Case "makeEntriesPDF"
                Dim k = st.FindTrack(Text(p, "tid"))
                If k Is Nothing Then Return Nothing
                Dim d = State.DayOf(Text(p, "dat"))
                Dim r As New ReportRows With {.Columns = {"RACE", "STATUS", "FINISH", "RUNNERS PLACED", "TICKETS", "SOLD"}, .Totals = {4, 5}}
                For race = 1 To k.nrs
                    Dim n = race
                    Dim res = st.RaceResults(k.tid, d, n).Where(Function(x) x.tps = "WPS").ToList()
                    Dim sold = st.Tickets.Where(Function(t) State.Match(t.tid, k.tid) AndAlso t.dat = d AndAlso t.rac = n.ToString() AndAlso t.sts <> "CANCELLED").ToList()
                    r.Rows.Add({k.tid & " " & n, If(st.Official.Contains(State.RaceKey(k.tid, d, n)), "OFFICIAL", If(res.Count > 0, "RESULTS", "OPEN")),
                                st.Finish(k.tid, d, n, "SHW"), String.Join(", ", res.Select(Function(x) x.fin & ". " & x.txt & " " & x.nam)),
                                sold.Count.ToString(), M(sold.Sum(Function(t) t.amt))})
                Next
                Return r
            Case "makeTellerListReportPDF"
                Dim r As New ReportRows With {.Columns = {"NO", "TELLER", "TYPE", "ORGANIZATION", "GROUP", "VENUE", "START", "END", "FLOAT", "SALES"}, .Totals = {8, 9}}
                For Each t In st.Tellers.Where(Function(x) State.Match(x.org, org) AndAlso State.Match(x.grp, grp) AndAlso State.Match(x.ven, Text(p, "ven")))
                    st.Refresh(t)
                    r.Rows.Add({t.tlr.ToString(), t.nam, t.typ, t.org, t.grp, t.ven, t.stm, t.etm, M(t.flt * rate), M(t.amt * rate)})
                Next
                Return r
            Case "makeTillDropSweepPDF"
                Return LogRows({"DROP", "SWEEP", "FLOAT"}, lid, org, grp, sdt, edt, rate)
            Case "makeTransfersReportPDF", "makeUTAccountActivityPDF"
                Return LogRows({"TRANSFER"}, lid, org, grp, sdt, edt, rate)
            Case "makeUTAccountDetailPDF"
                Dim r As New ReportRows With {.Columns = {"ACCOUNT", "NAME", "BALANCE"}, .Totals = {2}}
                For Each v In st.Venues
                    r.Rows.Add({v.lid.ToString(), v.ven, M(v.bal * rate)})
                Next
                For Each b In st.Banks
                    r.Rows.Add({b.Key.ToString(), st.AccountName(b.Key), M(b.Value * rate)})
                Next
                Return r
            Case Else
                Return Nothing
        End Select
    End Function

    Private Function TicketRows(list As IEnumerable(Of Trans), rate As Double) As ReportRows
        Dim r As New ReportRows With {.Columns = {"DATE", "TIME", "TICKET", "VENUE", "TELLER", "TRACK", "RACE", "BET", "SELECTION", "STATUS", "COST", "REFUND", "PAID"},
                                      .Totals = {10, 11, 12}}
        For Each t In list
            r.Rows.Add({t.dat, t.btm, t.tic, t.ven, TellerName(t.tlr), t.tid, t.rac, State.PoolName(t.tps), t.txt.Replace(",WT,", "-"), t.sts,
                        M(t.amt * rate), M(t.rfd * rate), M(If(t.sts = "PAID", t.pay, 0) * rate)})
        Next
        Return r
    End Function

    Private Function Totals(title As String, list As IEnumerable(Of Trans), key As Func(Of Trans, String), rate As Double) As ReportRows
        Dim r As New ReportRows With {.Columns = {title, "TICKETS", "SALES", "REFUNDS", "WINNINGS", "PAID", "NET"}, .Totals = {1, 2, 3, 4, 5, 6}}
        For Each g In list.GroupBy(key).OrderBy(Function(x) x.Key)
            Dim sales = g.Sum(Function(t) t.amt), refunds = g.Sum(Function(t) t.rfd), won = g.Sum(Function(t) t.pay)
            Dim paid = g.Where(Function(t) t.sts = "PAID").Sum(Function(t) t.pay)
            r.Rows.Add({g.Key, g.Count().ToString(), M(sales * rate), M(refunds * rate), M(won * rate), M(paid * rate), M((sales - refunds - won) * rate)})
        Next
        Return r
    End Function

    Private Function LogRows(kinds As String(), lid As Long, org As String, grp As String, sdt As String, edt As String, rate As Double) As ReportRows
        Dim r As New ReportRows With {.Columns = {"TIME", "KIND", "FROM", "TO", "BY", "REASON", "AMOUNT"}, .Totals = {6}}
        For Each e In st.Log.Where(Function(x) kinds.Contains(x.Kind) AndAlso (lid = 0 OrElse x.Lid = lid OrElse x.Lid2 = lid) AndAlso
                                                State.Match(x.Org, org) AndAlso State.Match(x.Grp, grp) AndAlso State.InRange(x.Time, sdt, edt))
            r.Rows.Add({e.Time, e.Kind, (e.Lid & " " & e.Ven).Trim(), If(e.Lid2 = 0, "", e.Lid2 & " " & e.Ven2), e.Who, e.Text, M(e.Amount * rate)})
        Next
        Return r
    End Function

    Private Function TellerName(tlr As Integer) As String
        Return If(st.Tellers.FirstOrDefault(Function(t) t.tlr = tlr AndAlso tlr > 0)?.nam, "")
    End Function

    ''' <summary>The report mode's rate for the organisation (the first one when none is chosen):
    ''' 0 its ext currency (exy), 1 its exc currency (exz), 2 dollars (exr).</summary>
    Private Function RateOf(rpm As Integer, org As String) As Double
        Dim o = If(st.FindOrg(org), st.Orgs.First())
        Dim x As Single = If(rpm = 1, o.exz, If(rpm = 2, o.exr, o.exy))
        Return If(x = 0, 1, x)
    End Function

    Private Function Currency(rpm As Integer, org As String) As String
        Dim o = If(st.FindOrg(org), st.Orgs.First())
        Return If(rpm = 1, o.exc, If(rpm = 2, "$", o.ext))
    End Function

    Private Shared Function M(x As Double) As String
        Return x.ToString("N2", State.Inv)
    End Function

    ' ---- the PDF ----

    Private Sub Write(file As String, title As String, p As Dictionary(Of String, Object), r As ReportRows)
        Dim small = itx.FontFactory.GetFont(itx.FontFactory.HELVETICA, 8)
        Dim bold = itx.FontFactory.GetFont(itx.FontFactory.HELVETICA_BOLD, 8)
        Dim doc As New itx.Document(itx.PageSize.A4.Rotate(), 30, 30, 30, 30)
        Using fs As New FileStream(file, FileMode.Create)
            itxpdf.PdfWriter.GetInstance(doc, fs)
            doc.Open()
            doc.Add(New itx.Paragraph(st.Info.cmy & "  " & title, itx.FontFactory.GetFont(itx.FontFactory.HELVETICA_BOLD, 14)))
            doc.Add(New itx.Paragraph("Parameters: " & String.Join(", ", p.Select(Function(kv) kv.Key & " = " & Convert.ToString(kv.Value, State.Inv))), small))
            doc.Add(New itx.Paragraph("Amounts in " & Currency(CInt(Number(p, "rpm")), Text(p, "org")) & ", made " & State.Now(), small))
            doc.Add(New itx.Paragraph(" ", small))
            Dim table As New itxpdf.PdfPTable(r.Columns.Length) With {.WidthPercentage = 100, .HeaderRows = 1}
            For Each c In r.Columns
                table.AddCell(New itx.Phrase(c, bold))
            Next
            For Each row In r.Rows
                For Each c In row
                    table.AddCell(New itx.Phrase(c, small))
                Next
            Next
            If r.Totals.Length > 0 Then
                For i = 0 To r.Columns.Length - 1
                    Dim col = i
                    Dim cell = If(i = 0, "TOTAL", "")
                    If r.Totals.Contains(i) Then cell = M(r.Rows.Sum(Function(x) Double.Parse(x(col), Globalization.NumberStyles.Any, State.Inv)))
                    If cell.EndsWith(".00") AndAlso r.Rows.All(Function(x) Not x(col).Contains(".")) Then cell = cell.Substring(0, cell.Length - 3)
                    table.AddCell(New itx.Phrase(cell, bold))
                Next
            End If
            doc.Add(table)
            doc.Add(New itx.Paragraph(r.Rows.Count & " rows", small))
            doc.Close()
        End Using
    End Sub

End Class
