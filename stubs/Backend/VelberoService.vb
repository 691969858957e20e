' Stand-in for the wagering back-end's web service (VELBERO.Service1): the operations the program
' calls, each with the proxy method's name and parameters, answering from and changing the State.
' Replies the program splits keep the form its callers read (see STANDIN.md).
Imports System.Reflection
Imports LanmeRio.VELBERO

Public Class VelberoService

    Private ReadOnly st As State

    Public Sub New(state As State)
        st = state
    End Sub

    ''' <summary>Runs the operation of the proxy method m: the method of the same name here.</summary>
    Public Function Run(m As MethodInfo, args As Object()) As Object
        Dim op = GetType(VelberoService).GetMethod(m.Name, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        If op Is Nothing Then Throw New NotSupportedException("operation " & m.Name & " is not served by the stand-in")
        Return op.Invoke(Me, args)
    End Function

    Private Shared Function F(x As Double) As String
        Return x.ToString("0.00", State.Inv)
    End Function

    ' ---- users and community ----

    Public Function GetUserStatus(usr As String, pwd As String) As UserInfo
        Dim u = st.Users.FirstOrDefault(Function(x) State.Match(x.nam, usr) AndAlso usr <> "")
        If u Is Nothing Then Return New UserInfo With {.exm = "user " & usr & " not found"}
        If u.pwd <> pwd Then Return New UserInfo With {.exm = "invalid password"}
        Return UserStatus(u)
    End Function

    Public Function GetLoginPassword(cmy As String, org As String, grp As String, usr As String) As UserInfo
        Dim u = st.FindUser(org, grp, usr)
        If u Is Nothing Then Return New UserInfo With {.exm = "user " & usr & " not found"}
        Return UserStatus(u)
    End Function

    ''' <summary>The user with log = 1 while a teller of that name works a venue, and tll when the
    ''' user is also in the teller table.</summary>
    Private Function UserStatus(u As UserInfo) As UserInfo
        Dim r = State.Copy(Of UserInfo)(u)
        Dim t = st.Tellers.FirstOrDefault(Function(x) State.Match(x.nam, u.nam))
        r.tll = t IsNot Nothing
        r.log = If(t IsNot Nothing AndAlso t.idx > 0, 1, 0)
        r.exm = "success"
        Return r
    End Function

    Public Function AddLoginPassword(cmy As String, org As String, grp As String, usr As String, pwd As String, eml As String, lev As Integer) As String
        Dim g = st.Groups.FirstOrDefault(Function(x) State.Match(x.org, st.OrgFilter(org)) AndAlso State.Match(x.grp, grp) AndAlso grp <> "")
        If g Is Nothing Then Return "group " & grp & " not found"
        If usr = "" OrElse pwd = "" Then Return "user name and password required"
        If st.Users.Any(Function(x) State.Match(x.nam, usr)) Then Return "user " & usr & " already exists"
        st.Users.Add(New UserInfo With {.nam = usr, .pwd = pwd, .eml = eml, .lev = lev, .cmy = st.Info.cmy, .org = g.org, .grp = g.grp})
        Return "success"
    End Function

    Public Function SetLoginPassword(org As String, grp As String, usr As String, eml As String, pwd As String, lev As String) As String
        Dim u = st.FindUser(org, grp, usr)
        If u Is Nothing Then Return "user " & usr & " not found"
        If pwd = "" Then Return "password required"
        u.eml = eml : u.pwd = pwd : u.lev = Integer.Parse(lev)
        Return "success"
    End Function

    Public Function newLoginPassword(org As String, grp As String, usr As String) As String
        Dim u = st.FindUser(org, grp, usr)
        If u Is Nothing Then Return "user " & usr & " not found"
        Dim rnd As New Random
        u.pwd = New String(Enumerable.Range(0, 8).Select(Function(i) "abcdefghjkmnpqrstuvwxyz23456789"(rnd.Next(31))).ToArray())
        Return u.pwd
    End Function

    Public Function DeleteUser(org As String, grp As String, usr As String) As String
        Dim u = st.FindUser(org, grp, usr)
        If u Is Nothing Then Return "user " & usr & " not found"
        st.Users.Remove(u)
        Return "success"
    End Function

    Public Function GetCommunity(cmy As String) As Community
        If Not State.Match(st.Info.cmy, cmy) OrElse cmy = "" Then Return New Community With {.exm = "community " & cmy & " not found", .org = {}}
        Return st.BuildCommunity()
    End Function

    Public Function GetTerminals(lid As Long, org As String, grp As String) As Terminals
        Dim r As New Terminals With {.exm = "success", .org = org}
        r.trm = st.Venues.Where(Function(v) (lid = 0 OrElse v.lid = lid) AndAlso State.Match(v.org, org) AndAlso State.Match(v.grp, grp)).
                          Select(Function(v) State.Copy(Of tm)(st.Info, st.FindOrg(v.org), st.Groups.First(Function(g) g.org = v.org AndAlso g.grp = v.grp), v)).ToArray()
        For Each t In r.trm
            t.dat = State.Day(0)
        Next
        r.cnt = r.trm.Length
        Return r
    End Function

    Public Function SetTerminalFlag(lid As Long, n As Integer) As String
        Dim v = st.FindVenue(lid)
        If v Is Nothing Then Return "terminal " & lid & " not found"
        v.flg = n
        Return "success"
    End Function

    Public Function SendMessage(lid As Long, org As String, grp As String, txt As String) As String
        Dim o = st.OrgFilter(org)
        Dim targets = st.Venues.Where(Function(v) (lid = 0 OrElse v.lid = lid) AndAlso State.Match(v.org, o) AndAlso State.Match(v.grp, grp)).ToList()
        If targets.Count = 0 Then Return "no terminals selected"
        For Each v In targets
            st.AddLog("MESSAGE", State.Now(), v.org, v.grp, v.lid, "", txt, 0)
        Next
        Return "success"
    End Function

    ' ---- organisation rates ----

    Private Function SetRate(org As String, change As Action(Of orginfo), reply As String) As String
        Dim o = st.FindOrg(org)
        If o Is Nothing Then Return "unknown organization '" & org & "'"
        change(o)
        Return reply
    End Function

    Public Function SetExcSymbol(org As String, exc As String) As String
        Return SetRate(org, Sub(o) o.exc = exc, "success")
    End Function

    Public Function SetExtSymbol(org As String, ext As String) As String
        Return SetRate(org, Sub(o) o.ext = ext, "success")
    End Function

    Public Function SetLocalRate(org As String, exz As Double) As String
        Return SetRate(org, Sub(o) o.exz = CSng(exz), "success")
    End Function

    Public Function SetBaseRate(org As String, exr As Double) As String
        Return SetRate(org, Sub(o) o.exr = CSng(exr), "success")
    End Function

    Public Function SetOrgRate(org As String, exy As Double) As String
        Return SetRate(org, Sub(o) o.exy = CSng(exy), "success")
    End Function

    Public Function SetUKPotsRate(org As String, exo As Double) As String
        Return SetRate(org, Sub(o) o.exo = CSng(exo), "complete")
    End Function

    Public Function SetIEPotsRate(org As String, exv As Double) As String
        Return SetRate(org, Sub(o) o.exv = CSng(exv), "complete")
    End Function

    Public Function SetSEPotsRate(org As String, exu As Double) As String
        Return SetRate(org, Sub(o) o.exu = CSng(exu), "complete")
    End Function

    ' ---- accounts ----

    Public Function GetBalance(lid As Long) As accountStatus
        Dim b = st.Balance(lid)
        If b Is Nothing Then Return New accountStatus With {.exm = "account " & lid & " not found"}
        Return New accountStatus With {.exm = "success", .ven = st.AccountName(lid), .bal = b.Value}
    End Function

    ''' <summary>"deposit" adds amt to did; any other type moves amt from sid to did.</summary>
    Public Function transferFunds(sid As Long, did As Long, amt As Decimal, transType As String, reason As String) As Ibalance
        Dim s = st.Balance(sid), d = st.Balance(did)
        Dim a = CDbl(amt)
        If s Is Nothing OrElse d Is Nothing Then Return New Ibalance With {.exm = "account not found"}
        If a <= 0 Then Return New Ibalance With {.exm = "invalid amount"}
        If transType = "deposit" Then
            st.SetBalance(did, d.Value + a)
        Else
            If sid = did Then Return New Ibalance With {.exm = "source and destination are the same account"}
            If s.Value < a Then Return New Ibalance With {.exm = "insufficient funds", .sbl = s.Value, .dbl = d.Value}
            st.SetBalance(sid, s.Value - a)
            st.SetBalance(did, d.Value + a)
        End If
        Return New Ibalance With {.exm = "success", .ctm = State.Now(), .sbl = st.Balance(sid).Value, .dbl = st.Balance(did).Value}
    End Function

    Public Function transferLogWrite(cmy As String, org As String, grp As String, dat As String, src As Long, deb As Decimal, svn As String, pbs As Decimal,
                                     dst As Long, crd As Decimal, dvn As String, pbd As Decimal, res As String) As String
        st.Log.Add(New LogEntry With {.Kind = "TRANSFER", .Time = dat, .Org = org, .Grp = grp, .Lid = src, .Ven = svn, .Lid2 = dst, .Ven2 = dvn,
                                      .Amount = CDbl(crd), .Text = res})
        Return "success"
    End Function

    Public Function enLog(cmy As String, act As String, src As String, pps As String) As String
        st.AddLog("EVENT", State.Now(), "", "", 0, src, act & ": " & pps, 0)
        Return "success"
    End Function

    ' ---- tellers ----

    Public Function tellersAvailable(org As String, grp As String) As Tellers
        Dim r As New Tellers With {.exm = "success"}
        r.teller = st.Tellers.Where(Function(t) State.Match(t.org, org) AndAlso State.Match(t.grp, grp)).Select(Function(t) st.Refresh(t)).ToArray()
        r.nts = r.teller.Length
        Return r
    End Function

    Public Function tellerGetTotals(idx As Long) As TellerTotals
        Dim t = st.FindTeller(idx)
        If t Is Nothing Then Return New TellerTotals With {.exm = "teller session " & idx & " not found", .idx = idx}
        Dim r = State.Copy(Of TellerTotals)(st.Refresh(t))
        r.cct = t.cnt
        r.pct = st.SoldInShift(t).Where(Function(x) x.sts = "PAID").Count()
        Return r
    End Function

    Public Function tellerExists(nam As String, cmy As String, org As String, grp As String) As Boolean
        Return st.Tellers.Any(Function(t) State.Match(t.nam, nam.Trim()) AndAlso State.Match(t.org, st.OrgFilter(org)) AndAlso State.Match(t.grp, grp))
    End Function

    Public Function tellerAdd(nam As String, pwd As String, atm As String, cmy As String, org As String, grp As String, mid As Integer, man As String) As String
        If nam.Trim() = "" Then Return "teller name required"
        If st.Tellers.Any(Function(t) State.Match(t.nam, nam.Trim())) Then Return "teller " & nam & " already exists"
        Dim g = st.Groups.FirstOrDefault(Function(x) State.Match(x.org, st.OrgFilter(org)) AndAlso State.Match(x.grp, grp) AndAlso grp <> "")
        If g Is Nothing Then Return "group " & grp & " not found"
        st.Tellers.Add(New telr With {.tlr = st.Tellers.Select(Function(t) t.tlr).DefaultIfEmpty(0).Max() + 1, .nam = nam.Trim(), .pas = pwd,
                                      .typ = "SELL", .atm = atm, .cmy = st.Info.cmy, .org = g.org, .grp = g.grp, .ven = "", .stm = "", .etm = ""})
        Return "success"
    End Function

    Public Function tellerDelete(nam As String, dtm As String, cmy As String, org As String, grp As String, mid As Integer, man As String) As String
        Dim t = st.Tellers.FirstOrDefault(Function(x) State.Match(x.nam, nam) AndAlso State.Match(x.org, st.OrgFilter(org)) AndAlso State.Match(x.grp, grp))
        If t Is Nothing Then Return "teller " & nam & " not found"
        If t.idx > 0 Then Return "teller assigned venue, end teller shift first"
        st.Tellers.Remove(t)
        Return "success"
    End Function

    ''' <summary>Starts a shift of teller tlr at venue lid with float flt: "success,&lt;session idx&gt;".</summary>
    Public Function tellerSetupVenue(lid As Long, mid As Integer, man As String, cmy As String, org As String, grp As String, ven As String, typ As String,
                                     tlr As Integer, nam As String, flt As Double, dat As String) As String
        Dim t = st.Tellers.FirstOrDefault(Function(x) x.tlr = tlr)
        Dim v = st.FindVenue(lid)
        If t Is Nothing Then Return "teller " & nam & " not found"
        If v Is Nothing Then Return "venue " & lid & " not found"
        If t.idx > 0 Then Return "teller already assigned venue " & t.ven
        Dim other = st.Tellers.FirstOrDefault(Function(x) x.idx > 0 AndAlso x.lid = lid)
        If other IsNot Nothing Then Return "venue " & v.ven & " already assigned to " & other.nam
        If flt < 0 Then Return "invalid float"
        st.Assign(t, lid, If(typ = "", t.typ, typ), flt, dat)
        st.AddLog("SETUP", dat, t.org, t.grp, lid, man, t.nam & " float " & F(flt), flt)
        Return "success," & t.idx
    End Function

    ''' <summary>Cash dropped into the till: "success;venue;teller no;teller;time;amount;shift's
    ''' starting float;float adjustments so far;new float".</summary>
    Public Function tellerTillDrop(idx As Long, mid As Integer, man As String, cmy As String, org As String, grp As String, dtm As String, dam As Double, rsn As String) As String
        Dim t = st.FindTeller(idx)
        If t Is Nothing Then Return "teller not assigned a venue"
        If dam <= 0 Then Return "invalid drop amount"
        t.rtn += 1 : t.rmt += dam : t.flt += dam
        st.AddLog("DROP", dtm, t.org, t.grp, t.lid, man & " / " & t.nam, rsn, dam)
        Return String.Join(";", "success", t.ven, t.tlr, t.nam, dtm, F(dam), F(t.cdb), F(t.flt - t.cdb), F(t.flt))
    End Function

    ''' <summary>Cash taken from the till: "success;venue;teller no;teller;time;amount;sweep (return)
    ''' count;swept in total;paid out;paid count;ticket count".</summary>
    Public Function tellerTillSweep(idx As Long, mid As Integer, man As String, cmy As String, org As String, grp As String, stm As String, sam As Double, rsn As String) As String
        Dim t = st.FindTeller(idx)
        If t Is Nothing Then Return "teller not assigned a venue"
        If sam <= 0 Then Return "invalid sweep amount"
        Dim till = st.Till(t)
        If sam > till Then Return "sweep amount exceeds till balance " & F(till)
        t.pnt += 1 : t.pmt += sam : t.flt -= sam
        st.AddLog("SWEEP", stm, t.org, t.grp, t.lid, man & " / " & t.nam, rsn, sam)
        Dim paid = st.SoldInShift(t).Where(Function(x) x.sts = "PAID").Count()
        Return String.Join(";", "success", t.ven, t.tlr, t.nam, stm, F(sam), t.pnt, F(t.pmt), F(t.pay), paid, t.trn)
    End Function

    ''' <summary>Sets the float: "success,&lt;old float&gt;,&lt;new float&gt;".</summary>
    Public Function tellerResetFloat(idx As Long, dat As String, mid As Integer, man As String, amt As Double) As String
        Dim t = st.FindTeller(idx)
        If t Is Nothing Then Return "teller not assigned a venue"
        If amt <= 0 Then Return "invalid float"
        Dim old = t.flt
        t.flt = amt : t.fdj += 1
        st.AddLog("FLOAT", dat, t.org, t.grp, t.lid, man & " / " & t.nam, "float " & F(old) & " to " & F(amt), amt - old)
        Return "success," & F(old) & "," & F(amt)
    End Function

    Public Function tellerEndShift(idx As Long, mid As Integer, man As String, etm As String) As String
        Dim t = st.FindTeller(idx)
        If t Is Nothing Then Return "teller not assigned a venue"
        t.etm = etm
        st.AddLog("END", etm, t.org, t.grp, t.lid, man & " / " & t.nam, "end shift, float " & F(t.flt), t.flt)
        st.Unassign(t)
        Return "success;" & etm
    End Function

    ''' <summary>Removes the teller's venue record and resets the teller's values.</summary>
    Public Function tellerReset(idx As Long, tlr As Integer, dat As String, mid As Integer, man As String) As String
        Dim t = If(st.FindTeller(idx), st.Tellers.FirstOrDefault(Function(x) x.tlr = tlr AndAlso x.idx > 0))
        If t Is Nothing Then Return "teller not assigned a venue"
        st.AddLog("RESET", dat, t.org, t.grp, t.lid, man & " / " & t.nam, "teller reset", 0)
        st.Unassign(t)
        t.stm = "" : t.etm = "" : t.flt = 0 : t.cdb = 0 : t.rtn = 0 : t.rmt = 0 : t.pnt = 0 : t.pmt = 0 : t.fdj = 0
        Return t.nam & " reset success"
    End Function

    ''' <summary>Locks or unlocks the teller's terminal: "1" locked, "0" unlocked.</summary>
    Public Function tellerLock(lid As String, idx As Long, tlr As Integer, dat As String, nam As String, mid As Integer, man As String, org As String, grp As String) As String
        Dim t = st.FindTeller(idx)
        If t Is Nothing Then Return "teller " & nam & " not assigned a venue"
        t.loc = If(t.loc = 1, 0, 1) : t.flg = t.loc
        st.AddLog(If(t.loc = 1, "LOCK", "UNLOCK"), dat, t.org, t.grp, t.lid, man & " / " & t.nam, "", 0)
        Return t.loc.ToString()
    End Function

    Public Sub tellerLog(tlr As Integer, idx As Long, dat As String, mid As Integer, man As String, a As String, log As String)
        st.AddLog("TELLER", dat, "", "", If(st.FindTeller(idx)?.lid, 0), man, log & ": " & a, 0)
    End Sub

    ' ---- tracks, races, pools ----

    Public Function GetTrack(tid As String) As Tracks
        Dim today = State.Day(0)
        Dim r As New Tracks With {.exm = "success"}
        r.trk = st.Tracks.Where(Function(k) State.Match(k.tid, tid)).ToArray()
        For i = 0 To r.trk.Length - 1
            Dim k = r.trk(i)
            Dim done = Enumerable.Range(1, k.nrs).Where(Function(n) st.Official.Contains(State.RaceKey(k.tid, today, n))).ToList()
            k.tdx = i : k.dat = today : k.rcs = "1" : k.rce = k.nrs.ToString()
            k.crc = Enumerable.Range(1, k.nrs).Where(Function(n) Not done.Contains(n)).DefaultIfEmpty(k.nrs).First().ToString()
            k.res = done.Count.ToString()
            k.sts = If(done.Count = k.nrs, "CLOSED", "OPEN")
        Next
        r.nts = r.trk.Length
        If r.nts = 0 Then r.exm = "track " & tid & " not found"
        Return r
    End Function

    ''' <summary>Results of races 1 to rce of the track on dat; a race without results has no res.</summary>
    Public Function GetResults(trk As String, dat As String, rcs As Integer, rce As Integer) As RaceResults
        Dim k = st.FindTrack(trk)
        If k Is Nothing Then Return New RaceResults With {.exm = "track " & trk & " not found", .tid = trk, .trk = "", .race = {}}
        Dim d = State.DayOf(dat)
        Dim r As New RaceResults With {.exm = "success", .tid = k.tid, .trk = k.trk, .dat = d, .sig = k.sig, .spt = k.spt}
        r.race = Enumerable.Range(1, Math.Max(rce, 0)).Select(Function(n)
                                                                  Dim rs = If(n >= rcs, st.RaceResults(k.tid, d, n), New List(Of resultsinfo))
                                                                  Return New racesInfo With {.rac = n, .nrr = rs.Count, .res = If(rs.Count > 0, rs.ToArray(), Nothing),
                                                                      .exm = If(st.Official.Contains(State.RaceKey(k.tid, d, n)), "OFFICIAL", If(rs.Count > 0, "UNOFFICIAL", "NO RESULTS"))}
                                                              End Function).ToArray()
        r.nrx = r.race.Where(Function(x) x.nrr > 0).Count()
        Return r
    End Function

    ''' <summary>Makes today's race official and settles its tickets.</summary>
    Public Function notifyRaceOfficial(cmy As String, tid As String, race As Integer) As String
        Dim k = st.FindTrack(tid)
        If k Is Nothing Then Return "track " & tid & " not found"
        Dim today = State.Day(0)
        If st.RaceResults(k.tid, today, race).Count = 0 Then Return "no results for " & k.tid & " race " & race
        If Not st.Official.Add(State.RaceKey(k.tid, today, race)) Then Return k.tid & " race " & race & " already official"
        For Each t In st.Tickets.Where(Function(x) State.Match(x.tid, k.tid) AndAlso x.dat = today AndAlso x.rac = race.ToString())
            st.Settle(t)
        Next
        Return "success"
    End Function

    ''' <summary>Each pool of the race: the money from other outlets (seed) plus this community's
    ''' tickets not cancelled; net after the takeout; the finish it pays on.</summary>
    Public Function GetPoolTotals(dat As String, tid As String, rac As String) As poolTotals
        Dim k = st.FindTrack(tid)
        If k Is Nothing Then Return New poolTotals With {.exm = "track " & tid & " not found"}
        Dim d = State.DayOf(dat), n = CInt(rac)
        Dim seeded = st.Pools.Where(Function(p) State.Match(p.tid, k.tid) AndAlso p.dat = d AndAlso p.rac = n).ToList()
        Dim sold = st.Tickets.Where(Function(t) State.Match(t.tid, k.tid) AndAlso t.dat = d AndAlso t.rac = rac AndAlso t.sts <> "CANCELLED").ToList()
        Dim types = seeded.Select(Function(p) p.tps).Union(sold.Select(Function(t) t.tps)).ToList()
        Dim r As New poolTotals With {.exm = "success", .tid = k.tid, .trk = k.trk, .dat = d, .rac = rac}
        r.ptls = types.Select(Function(tp)
                                  Dim tot = seeded.Where(Function(p) p.tps = tp).Sum(Function(p) p.tot) + CDec(sold.Where(Function(t) t.tps = tp).Sum(Function(t) t.amt))
                                  Return New pTotals With {.tps = tp, .tot = tot, .net = Math.Round(tot * CDec(1 - State.Takeout), 2), .fin = st.Finish(k.tid, d, n, tp)}
                              End Function).ToArray()
        r.npl = r.ptls.Length
        If r.npl = 0 Then r.exm = "no pools for " & k.tid & " race " & rac
        Return r
    End Function

    ' ---- tickets ----

    Public Function GetTickets(tlr As Integer, lid As Long, mid As Integer, man As String, org As String, grp As String, sdt As String, edt As String) As Object()
        Return st.SelectTickets(lid, org, grp, sdt, edt).Where(Function(t) tlr = 0 OrElse t.tlr = tlr).Select(Function(t) CObj(t.ser)).ToArray()
    End Function

    Private Function Detail(ser As String) As tellerTicket
        Dim t = st.FindTicket(ser)
        If t Is Nothing Then Return New tellerTicket With {.exm = "ticket " & ser & " not found", .tic = ser, .sts = "NOT FOUND", .flg = 0}
        Dim r = State.Copy(Of tellerTicket)(t)
        r.exm = "success"
        r.tpl = State.PoolName(t.tps)
        r.bts = t.cnt.ToString()
        r.fpc = "100"
        r.prm = ""
        r.flg = If(t.sts = "CANCELLED", 0, 1)    ' a cancelled ticket is not printed again
        Return r
    End Function

    Public Function GetLidVen(ser As String, mid As Integer, man As String) As tellerTicket
        Return Detail(ser)
    End Function

    Public Function ticketDetail(ser As String, mid As Integer, man As String) As tellerTicket
        Return Detail(ser)
    End Function

    ''' <summary>The ticket's status; with iCancel the ticket is cancelled (refunded) while its race
    ''' is not official.</summary>
    Public Function GetBetStatus(ldx As Long, cdt As String, tic As String, iCancel As Boolean) As Trans
        Dim t = st.FindTicket(tic)
        If t Is Nothing Then Return New Trans With {.exm = "ticket " & tic & " not found", .tic = tic}
        Dim r = State.Copy(Of Trans)(t)
        r.exm = "success"
        If iCancel Then
            If t.sts = "CANCELLED" Then
                r.exm = "ticket already cancelled"
            ElseIf t.sts <> "OPEN" OrElse st.Official.Contains(State.RaceKey(t.tid, t.dat, CInt(t.rac))) Then
                r.exm = "race official, ticket can not be cancelled"
            Else
                st.Cancel(t, If(cdt = "", State.Now(), cdt))
                r = State.Copy(Of Trans)(t)
                r.exm = "success"
            End If
        End If
        Return r
    End Function

    Public Function ticketPayed(ser As String) As String
        Dim t = st.FindTicket(ser)
        If t Is Nothing Then Return "ticket " & ser & " not found"
        Select Case t.sts
            Case "WINNER"
                st.Pay(t, State.Now())
                Return "success"
            Case "PAID" : Return "ticket already paid " & t.cdt & " " & t.ctm
            Case "CANCELLED" : Return "ticket cancelled"
            Case "LOSER" : Return "ticket not a winner"
            Case Else : Return "race not official"
        End Select
    End Function

    ' ---- reports ----

    Private Function ToTransactions(list As List(Of Trans), lid As Long, org As String, grp As String) As Transactions
        Dim r As New Transactions With {.exm = "success", .cmy = st.Info.cmy, .org = org, .grp = grp, .lid = lid.ToString(), .cid = "0",
                                        .ven = If(st.FindVenue(lid)?.ven, "")}
        r.trx = list.Select(Function(t)
                                Dim x = State.Copy(Of transactioninfo)(t)
                                x.exm = "success"
                                x.exc = {}
                                Return x
                            End Function).ToArray()
        r.ntx = r.trx.Length
        r.curMisMatch = list.Select(Function(t) t.cur).Distinct().Count() > 1
        Return r
    End Function

    Public Function GetTransactions(lid As Long, org As String, grp As String, sdt As String, edt As String) As Transactions
        Return ToTransactions(st.SelectTickets(lid, org, grp, sdt, edt), lid, org, grp)
    End Function

    ''' <summary>The tickets sold in the range with the cash they moved (cost, refund, payout).</summary>
    Public Function GetCashReport(org As String, grp As String, lid As Long, sdt As String, edt As String) As Transactions
        Return ToTransactions(st.SelectTickets(lid, org, grp, sdt, edt), lid, org, grp)
    End Function

    Public Function GetDayReport(lid As Long, org As String, grp As String, sdt As String, edt As String, InLocale As Boolean) As DayReport
        Dim all = st.SelectTickets(lid, org, grp, sdt, edt)
        Dim act = all.Where(Function(t) t.sts <> "CANCELLED").ToList()
        Dim rfd = all.Where(Function(t) t.sts = "CANCELLED").ToList()
        Dim settled = act.Where(Function(t) t.sts <> "OPEN").ToList()
        Dim r As New DayReport With {.exm = "success",
            .cntT = all.Count, .amtT = all.Sum(Function(t) t.amt), .payT = all.Sum(Function(t) t.pay),
            .cntA = act.Count, .amtA = act.Sum(Function(t) t.amt), .payA = act.Sum(Function(t) t.pay),
            .cntR = rfd.Count, .amtR = rfd.Sum(Function(t) t.rfd), .payR = 0,
            .cntS = settled.Count, .amtS = settled.Sum(Function(t) t.amt), .payS = settled.Sum(Function(t) t.pay),
            .curMisMatch = all.Select(Function(t) t.cur).Distinct().Count() > 1}
        r.spt = act.GroupBy(Function(t) t.spt).Select(Function(g) New sptinfo With {.spt = g.Key, .vsp = g.Key, .cur = g.First().cur, .cnt = g.Count(),
                                                                                     .amt = g.Sum(Function(t) t.amt), .pay = g.Sum(Function(t) t.pay), .avg = CSng(g.Average(Function(t) t.amt))}).ToArray()
        r.tps = act.GroupBy(Function(t) t.tps).Select(Function(g) New tpsinfo With {.tps = g.Key, .tpl = State.PoolName(g.Key), .cur = g.First().cur, .cnt = g.Count(),
                                                                                     .amt = g.Sum(Function(t) t.amt), .pay = g.Sum(Function(t) t.pay), .avg = CSng(g.Average(Function(t) t.amt))}).ToArray()
        r.tid = act.GroupBy(Function(t) t.tid).Select(Function(g) New tidinfo With {.tid = g.Key, .trk = g.First().trk, .cur = g.First().cur, .cnt = g.Count(),
                                                                                     .amt = g.Sum(Function(t) t.amt), .pay = g.Sum(Function(t) t.pay), .avg = CSng(g.Average(Function(t) t.amt))}).ToArray()
        r.cspt = r.spt.Length : r.ctps = r.tps.Length : r.ctid = r.tid.Length
        Return r
    End Function

    ''' <summary>One row per pool (day, track, race, bet type) sold in the range: mtn tickets, imp the
    ''' money taken.</summary>
    Public Function GetPoolsReport(lid As Long, org As String, grp As String, sdt As String, edt As String, InLocale As Boolean) As PoolsReport
        Dim act = st.SelectTickets(lid, org, grp, sdt, edt).Where(Function(t) t.sts <> "CANCELLED")
        Dim r As New PoolsReport With {.exm = "success"}
        r.pools = act.GroupBy(Function(t) t.dat & "|" & t.trk & "|" & t.rac & "|" & t.tps).
                      Select(Function(g) New poolsReportInfo With {.dat = g.First().dat, .trk = g.First().trk, .rac = CInt(g.First().rac), .tpl = State.PoolName(g.First().tps),
                                                                   .mmm = g.First().tps, .mtn = g.Count(), .imp = CInt(g.Sum(Function(t) t.amt))}).ToArray()
        r.cnt = r.pools.Length
        Return r
    End Function

    ''' <summary>Tickets paid in the range (by the date they were paid).</summary>
    Public Function GetBetsPaidReport(lid As Long, org As String, grp As String, sdt As String, edt As String, InLocale As Boolean) As BetsPaidReport
        Dim r As New BetsPaidReport With {.exm = "success"}
        r.betsPaid = st.Tickets.Where(Function(t) t.sts = "PAID" AndAlso (lid = 0 OrElse t.lid = lid) AndAlso State.Match(t.org, org) AndAlso State.Match(t.grp, grp) AndAlso State.InRange(t.cdt, sdt, edt)).
                                Select(Function(t) New betsPaidReportInfo With {.tic = t.tic, .cdt = t.cdt, .ctm = t.ctm, .pay = t.pay}).ToArray()
        r.cnt = r.betsPaid.Length
        Return r
    End Function

    Public Function GetBetsReport(lid As Long, org As String, grp As String, sdt As String, edt As String, InLocale As Boolean) As BetsReport
        Dim r As New BetsReport With {.exm = "success"}
        r.bets = st.SelectTickets(lid, org, grp, sdt, edt).
                    Select(Function(t) New betsReportInfo With {.tid = t.tid, .dat = t.dat & " " & t.btm, .chl = t.ven, .flx = "N", .qip = "N", .fcs = t.txt.Replace(",WT,", "-"),
                                                                .tcs = t.cnt.ToString(), .unt = F(t.dol), .usr = If(st.Tellers.FirstOrDefault(Function(x) x.tlr = t.tlr AndAlso t.tlr > 0)?.nam, ""),
                                                                .stk = t.amt, .sys = t.lid.ToString(), .typ = t.tps, .bop = State.PoolName(t.tps), .bts = t.cnt.ToString(),
                                                                .wnd = F(t.pay), .rac = t.rac, .amt = F(t.amt), .rfd = F(t.rfd), .shp = t.sts}).ToArray()
        r.cnt = r.bets.Length
        Return r
    End Function

End Class
