' Stand-in for the wagering back-end's data: the state of one community, seeded from seed.xml and
' kept in memory. It is held in the program's own proxy data classes (LanmeRio.VELBERO.*), so the
' service answers are built from it directly; every call that changes something changes it here.
Imports System.Globalization
Imports System.Reflection
Imports LanmeRio.VELBERO

''' <summary>One entry of the back-end's logs: till drops and sweeps, float resets, transfers,
''' messages to terminals and the program's own log lines.</summary>
Public Class LogEntry
    Public Property Kind As String
    Public Property Time As String          ' yyyy-MM-dd HH:mm:ss
    Public Property Org As String = ""
    Public Property Grp As String = ""
    Public Property Lid As Long
    Public Property Ven As String = ""
    Public Property Lid2 As Long            ' transfers: the destination account
    Public Property Ven2 As String = ""
    Public Property Who As String = ""
    Public Property Text As String = ""
    Public Property Amount As Double
End Class

''' <summary>The money a pool holds from other outlets (the seed's pool elements).</summary>
Public Class PoolSeed
    Public Property tid As String
    Public Property dat As String
    Public Property rac As Integer
    Public Property tps As String
    Public Property tot As Decimal
End Class

Public Class State

    Public Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Public Const Takeout As Double = 0.17

    Public Info As Community                 ' cmy, hub, sys, web, nav
    Public Orgs As New List(Of orginfo)
    Public Groups As New List(Of grpinfo)
    Public Venues As New List(Of veninfo)    ' a venue is also the terminal with its lid
    Public Banks As New Dictionary(Of Long, Double)   ' the organisations' bank accounts (orginfo.bnk)
    Public Users As New List(Of UserInfo)
    Public Tellers As New List(Of telr)
    Public Tracks As New List(Of tracksinfo)
    Public Results As New List(Of resultsinfo)
    Public Official As New HashSet(Of String)         ' RaceKey of races made official
    Public Pools As New List(Of PoolSeed)
    Public Tickets As New List(Of Trans)
    Public Log As New List(Of LogEntry)
    Public NextIdx As Long = 1                        ' next teller session id

    Public Sub New(seed As XDocument)
        Dim root = seed.Root
        Info = Make(Of Community)(root)
        For Each e In root.Elements("org")
            Dim o = Make(Of orginfo)(e)
            Orgs.Add(o)
            Banks(o.bnk) = Double.Parse(e.Attribute("bankBal").Value, Inv)
        Next
        Groups.AddRange(root.Descendants("grp").Select(Function(e) Make(Of grpinfo)(e)))
        Venues.AddRange(root.Descendants("ven").Select(Function(e) Make(Of veninfo)(e)))
        For Each u In root.Descendants("user").Select(Function(e) Make(Of UserInfo)(e))
            u.cmy = Info.cmy
            u.org = If(u.org, "")
            u.grp = If(u.grp, "")
            Users.Add(u)
        Next
        For Each t In root.Descendants("teller").Select(Function(e) Make(Of telr)(e))
            t.cmy = Info.cmy
            If t.lid <> 0 Then Assign(t, t.lid, t.typ, t.flt, Day(0) & " 08:00:00")
            Tellers.Add(t)
        Next
        Tracks.AddRange(root.Elements("track").Select(Function(e) Make(Of tracksinfo)(e)))
        For Each e In root.Elements("result")
            For Each r In e.Elements("res").Select(Function(x) Make(Of resultsinfo)(x))
                Dim k = FindTrack(r.tid)
                r.srt = Results.Count + 1
                r.trk = k.trk : r.tcd = k.tcd : r.sig = k.sig : r.spt = k.spt
                r.tps = If(r.tps, "WPS") : r.tpl = If(r.tpl, "WIN PLACE SHOW")
                r.win = If(r.win, "0") : r.plc = If(r.plc, "0") : r.shw = If(r.shw, "0") : r.pay = If(r.pay, "0") : r.dol = If(r.dol, "2")
                Results.Add(r)
            Next
            If e.Attribute("official") IsNot Nothing Then Official.Add(RaceKey(e.Attribute("tid").Value, Day(CInt(e.Attribute("day").Value)), CInt(e.Attribute("rac").Value)))
        Next
        Pools.AddRange(root.Elements("pool").Select(Function(e) Make(Of PoolSeed)(e)))
        For Each t In root.Elements("ticket").Select(Function(e) Make(Of Trans)(e))
            Dim v = FindVenue(t.lid)
            Dim k = FindTrack(t.tid)
            Dim o = FindOrg(v.org)
            Dim wanted = If(t.sts, "")
            t.cmy = Info.cmy : t.org = v.org : t.grp = v.grp : t.ven = v.ven
            t.tic = t.ser : t.trk = k.trk : t.sig = k.sig : t.spt = k.spt
            t.cnt = Math.Max(t.cnt, 1) : t.amt = t.dol * t.cnt
            t.cur = o.exc : t.exr = o.exr : t.exz = o.exz
            t.sts = "OPEN" : t.flg = 1
            If wanted = "CANCELLED" Then Cancel(t, t.dat & " " & t.btm)
            Settle(t)
            If wanted = "PAID" AndAlso t.sts = "WINNER" Then Pay(t, t.dat & " " & If(t.dat = Day(0), t.btm, "18:00:00"))
            Tickets.Add(t)
        Next
    End Sub

    ' ---- seed reading and copying between the proxy classes ----

    ''' <summary>An object of T whose properties take the element's attributes of the same name;
    ''' org, grp, tid, rac and day also come from the enclosing elements. day (an offset from today)
    ''' gives dat.</summary>
    Private Function Make(Of T As New)(e As XElement) As T
        Dim o As New T
        Dim values As New Dictionary(Of String, String)
        For Each a In e.Ancestors().Reverse()
            For Each n In {"org", "grp", "tid", "rac", "day"}
                If a.Attribute(n) IsNot Nothing Then values(n) = a.Attribute(n).Value
            Next
        Next
        For Each a In e.Attributes()
            values(a.Name.LocalName) = a.Value
        Next
        If values.ContainsKey("day") Then values("dat") = Day(CInt(values("day")))
        For Each kv In values
            SetValue(o, GetType(T).GetProperty(kv.Key), kv.Value)
        Next
        Return o
    End Function

    ''' <summary>A new T with the simple properties (numbers, strings) of the sources that have the
    ''' same name; a later source overrides an earlier one.</summary>
    Public Shared Function Copy(Of T As New)(ParamArray sources As Object()) As T
        Dim o As New T
        For Each s In sources.Where(Function(x) x IsNot Nothing)
            For Each p In GetType(T).GetProperties()
                Dim q = s.GetType().GetProperty(p.Name)
                If q IsNot Nothing AndAlso Simple(q.PropertyType) Then SetValue(o, p, q.GetValue(s, Nothing))
            Next
        Next
        Return o
    End Function

    Private Shared Function Simple(t As Type) As Boolean
        Return t.IsPrimitive OrElse t Is GetType(String) OrElse t Is GetType(Decimal)
    End Function

    Private Shared Sub SetValue(o As Object, p As PropertyInfo, v As Object)
        If p Is Nothing OrElse v Is Nothing OrElse Not p.CanWrite OrElse Not Simple(p.PropertyType) Then Return
        If p.PropertyType Is GetType(Boolean) AndAlso TypeOf v Is String Then v = (CStr(v) = "1" OrElse CStr(v).ToLowerInvariant() = "true")
        p.SetValue(o, Convert.ChangeType(v, p.PropertyType, Inv), Nothing)
    End Sub

    ' ---- look-ups ----

    Public Shared Function Day(offset As Integer) As String
        Return Date.Today.AddDays(offset).ToString("yyyy-MM-dd")
    End Function

    Public Shared Function Now() As String
        Return Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
    End Function

    ''' <summary>A date sent by the program ("yyyy-MM-dd", with or without time, or "dd-MM-yyyy") as
    ''' "yyyy-MM-dd"; "" stays "" (no limit).</summary>
    Public Shared Function DayOf(s As String) As String
        If String.IsNullOrWhiteSpace(s) Then Return ""
        Dim d As Date
        If Date.TryParseExact(s.Trim(), {"yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss", "dd-MM-yyyy", "MM/dd/yyyy"}, Inv, DateTimeStyles.None, d) Then Return d.ToString("yyyy-MM-dd")
        Return Date.Parse(s, Inv).ToString("yyyy-MM-dd")
    End Function

    Public Shared Function InRange(dat As String, sdt As String, edt As String) As Boolean
        Dim s = DayOf(sdt), e = DayOf(edt)
        Return (s = "" OrElse String.CompareOrdinal(dat, s) >= 0) AndAlso (e = "" OrElse String.CompareOrdinal(dat.Substring(0, 10), e) <= 0)
    End Function

    ''' <summary>An empty filter selects all; otherwise names compare without case.</summary>
    Public Shared Function Match(value As String, filter As String) As Boolean
        Return String.IsNullOrEmpty(filter) OrElse String.Equals(value, filter, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>An organisation filter that names no organisation selects all (some callers send a
    ''' group name in the organisation argument).</summary>
    Public Function OrgFilter(org As String) As String
        Return If(FindOrg(org) Is Nothing, "", org)
    End Function

    Public Function FindOrg(name As String) As orginfo
        Return Orgs.FirstOrDefault(Function(o) Match(o.org, name) AndAlso name <> "")
    End Function

    Public Function FindVenue(lid As Long) As veninfo
        Return Venues.FirstOrDefault(Function(v) v.lid = lid)
    End Function

    Public Function FindTrack(tid As String) As tracksinfo
        Return Tracks.FirstOrDefault(Function(k) Match(k.tid, tid) AndAlso tid <> "")
    End Function

    Public Function FindTicket(ser As String) As Trans
        Return Tickets.FirstOrDefault(Function(t) t.ser = ser.Trim())
    End Function

    Public Function FindTeller(idx As Long) As telr
        Return Tellers.FirstOrDefault(Function(t) t.idx = idx AndAlso idx > 0)
    End Function

    Public Function FindUser(org As String, grp As String, nam As String) As UserInfo
        Dim o = OrgFilter(org)
        Return Users.FirstOrDefault(Function(u) Match(u.nam, nam) AndAlso Match(u.org, o) AndAlso Match(u.grp, grp))
    End Function

    ''' <summary>Tickets sold in the date range by the venue lid (0 = any) of org and grp ("" = all).</summary>
    Public Function SelectTickets(lid As Long, org As String, grp As String, sdt As String, edt As String) As List(Of Trans)
        Return Tickets.Where(Function(t) (lid = 0 OrElse t.lid = lid) AndAlso Match(t.org, org) AndAlso Match(t.grp, grp) AndAlso InRange(t.dat, sdt, edt)).
                       OrderBy(Function(t) t.dat & t.btm).ToList()
    End Function

    ''' <summary>The balance of a venue's account or an organisation's bank account (Nothing if neither).</summary>
    Public Function Balance(lid As Long) As Double?
        Dim v = FindVenue(lid)
        If v IsNot Nothing Then Return v.bal
        If Banks.ContainsKey(lid) Then Return Banks(lid)
        Return Nothing
    End Function

    Public Sub SetBalance(lid As Long, value As Double)
        Dim v = FindVenue(lid)
        If v IsNot Nothing Then v.bal = Math.Round(value, 2) Else Banks(lid) = Math.Round(value, 2)
    End Sub

    Public Function AccountName(lid As Long) As String
        Dim v = FindVenue(lid)
        If v IsNot Nothing Then Return v.ven
        Return Orgs.First(Function(o) o.bnk = lid).org & " BANK"
    End Function

    ''' <summary>The community with its organisations, groups, venues (current balances) and users.</summary>
    Public Function BuildCommunity() As Community
        Dim c = Copy(Of Community)(Info)
        For Each o In Orgs
            o.grp = Groups.Where(Function(g) g.org = o.org).ToArray()
            o.ngp = o.grp.Length
            For Each g In o.grp
                g.ven = Venues.Where(Function(v) v.org = g.org AndAlso v.grp = g.grp).ToArray()
                g.nvn = g.ven.Length
                g.usr = Users.Where(Function(u) u.org = g.org AndAlso u.grp = g.grp).
                              Select(Function(u) New usrinfo With {.usr = u.nam, .pwd = u.pwd, .eml = u.eml, .lev = u.lev}).ToArray()
                g.nur = g.usr.Length
            Next
        Next
        c.org = Orgs.ToArray()
        c.nog = Orgs.Count
        c.exm = "success"
        Return c
    End Function

    ' ---- tellers ----

    Public Sub Assign(t As telr, lid As Long, typ As String, flt As Double, stm As String)
        Dim v = FindVenue(lid)
        t.idx = NextIdx : NextIdx += 1
        t.lid = lid : t.ven = v.ven : t.typ = typ
        t.stm = stm : t.etm = ""
        t.cdb = flt : t.flt = flt                       ' cdb: the float the shift began with
        t.rtn = 0 : t.rmt = 0 : t.pnt = 0 : t.pmt = 0 : t.fdj = 0
        t.act = 1 : t.loc = 0 : t.flg = 0
    End Sub

    Public Sub Unassign(t As telr)
        t.idx = 0 : t.lid = 0 : t.ven = "" : t.act = 0 : t.loc = 0 : t.flg = 0
    End Sub

    ''' <summary>Recomputes the teller's ticket counters from the tickets sold in the current shift:
    ''' trn/amt sales, rct/rfd cancelled, pay paid out, cnt/cmt commission (5 % of the net sales).
    ''' The shift's other counters: cdb starting float, flt float now, rtn/rmt drops, pnt/pmt sweeps,
    ''' fdj float resets, flg = loc = 1 while locked.</summary>
    Public Function Refresh(t As telr) As telr
        Dim sold = SoldInShift(t)
        t.trn = sold.Count : t.amt = sold.Sum(Function(x) x.amt)
        t.rct = sold.Where(Function(x) x.sts = "CANCELLED").Count() : t.rfd = sold.Sum(Function(x) x.rfd)
        t.pay = sold.Where(Function(x) x.sts = "PAID").Sum(Function(x) x.pay)
        t.cnt = t.trn - t.rct : t.cmt = Math.Round((t.amt - t.rfd) * 0.05, 2)
        t.exm = "success"
        Return t
    End Function

    Public Function SoldInShift(t As telr) As List(Of Trans)
        Return Tickets.Where(Function(x) t.idx > 0 AndAlso x.tlr = t.tlr AndAlso x.lid = t.lid AndAlso String.CompareOrdinal(x.dat & " " & x.btm, t.stm) >= 0).ToList()
    End Function

    ''' <summary>The cash the till should hold: float plus sales less refunds and payouts.</summary>
    Public Function Till(t As telr) As Double
        Refresh(t)
        Return t.flt + t.amt - t.rfd - t.pay
    End Function

    ' ---- races and tickets ----

    Public Shared Function RaceKey(tid As String, dat As String, rac As Integer) As String
        Return tid.ToUpperInvariant() & "|" & dat & "|" & rac
    End Function

    Public Function RaceResults(tid As String, dat As String, rac As Integer) As List(Of resultsinfo)
        Return Results.Where(Function(r) Match(r.tid, tid) AndAlso r.dat = dat AndAlso r.rac = rac).OrderBy(Function(r) r.srt).ToList()
    End Function

    Public Shared Function PoolName(tps As String) As String
        Select Case tps
            Case "WIN" : Return "WIN"
            Case "PLC" : Return "PLACE"
            Case "SHW" : Return "SHOW"
            Case "EXA" : Return "EXACTA"
            Case "TRI" : Return "TRIFECTA"
            Case Else : Return tps
        End Select
    End Function

    ''' <summary>The finish a pool pays on: the first, first two or first three runners for
    ''' WIN/PLC/SHW, the winning combination for the others ("" before results).</summary>
    Public Function Finish(tid As String, dat As String, rac As Integer, tps As String) As String
        Dim rs = RaceResults(tid, dat, rac)
        Dim places = rs.Where(Function(r) r.tps = "WPS" AndAlso r.fin > 0).OrderBy(Function(r) r.fin).Select(Function(r) r.txt)
        Select Case tps
            Case "WIN" : Return String.Join("-", places.Take(1))
            Case "PLC" : Return String.Join("-", places.Take(2))
            Case "SHW" : Return String.Join("-", places.Take(3))
            Case Else : Return If(rs.FirstOrDefault(Function(r) r.tps = tps)?.txt, "")
        End Select
    End Function

    ''' <summary>Decides a ticket of an official race: its payout from the race's prices (WIN/PLC/SHW
    ''' prices are per 2 units, exotic prices per the result's dol).</summary>
    Public Sub Settle(t As Trans)
        If t.sts <> "OPEN" OrElse Not Official.Contains(RaceKey(t.tid, t.dat, CInt(t.rac))) Then Return
        Dim sel = t.txt.Replace(",WT,", "-")
        Dim rs = RaceResults(t.tid, t.dat, CInt(t.rac))
        Dim price As Double = 0, unit As Double = 2
        Dim wps = rs.FirstOrDefault(Function(r) r.tps = "WPS" AndAlso r.txt = sel)
        Select Case t.tps
            Case "WIN" : If wps IsNot Nothing Then price = Double.Parse(wps.win, Inv)
            Case "PLC" : If wps IsNot Nothing Then price = Double.Parse(wps.plc, Inv)
            Case "SHW" : If wps IsNot Nothing Then price = Double.Parse(wps.shw, Inv)
            Case Else
                Dim x = rs.FirstOrDefault(Function(r) r.tps = t.tps AndAlso r.txt = sel)
                If x IsNot Nothing Then price = Double.Parse(x.pay, Inv) : unit = Double.Parse(x.dol, Inv)
        End Select
        t.pay = Math.Round(t.dol / unit * price, 2)
        t.won = If(t.pay > 0, 1, 0)
        t.sts = If(t.pay > 0, "WINNER", "LOSER")
    End Sub

    Public Sub Cancel(t As Trans, time As String)
        t.sts = "CANCELLED" : t.rfd = t.amt : t.rtm = time
    End Sub

    Public Sub Pay(t As Trans, time As String)
        t.sts = "PAID" : t.cdt = time.Substring(0, 10) : t.ctm = time.Substring(11)
    End Sub

    Public Sub AddLog(kind As String, time As String, org As String, grp As String, lid As Long, who As String, text As String, amount As Double)
        Log.Add(New LogEntry With {.Kind = kind, .Time = time, .Org = If(org, ""), .Grp = If(grp, ""), .Lid = lid,
                                   .Ven = If(FindVenue(lid)?.ven, ""), .Who = If(who, ""), .Text = If(text, ""), .Amount = amount})
    End Sub

End Class
