''' <summary>
''' Shows the finishing places and the exotic payouts for one race of a meeting, using results
''' fetched once for a track and date. A caller sets track, edate, rcs, rce and race before the form
''' loads. Results_Load fills rs, and each later change of the race selector redraws both lists from
''' that cached data through GetRaceResult.
''' </summary>
Public Class Results

    ''' <summary>
    ''' rcs and rce are the first and last race numbers on the selector, and race is the current
    ''' 1-based race number.
    ''' </summary>
    Public rcs As Integer = 0
    Public rce As Integer = 0
    Public race As Integer = 0
    Public track As String
    Public edate As String
    Dim rs As New VELBERO.RaceResults

    Private Sub Results_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When track is unset, the load does nothing, so the selector is never wired up.
        If track = Nothing Then GoTo srt_load

        raceNum.Value = race
        raceNum.Minimum = rcs
        raceNum.Maximum = rce
        labOf.Text = "of " + rce.ToString

        ' Results for races rcs through rce are fetched in one call, and later race changes reuse
        ' rs without fetching again.
        rs = wsd.GetResults(track, edate, rcs, rce)
        GetRaceResult()
        ' Joined only now: Mono raises ValueChanged for the range set above and in InitializeComponent.
        AddHandler raceNum.ValueChanged, AddressOf raceNum_ValueChanged

srt_load:

    End Sub

    Private Sub Results_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub raceNum_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Race is 1-based, so race 3 reads rs.race(2) in GetRaceResult.
        race = CInt(raceNum.Value)
        GetRaceResult()
    End Sub

    Private Sub GetRaceResult()
        Dim winpay As String = ""
        Dim xstr As String = ""
        Dim win As String = ""
        Dim plc As String = ""
        Dim shw As String = ""
        Dim pst As Integer = 0
        Dim x, y As Integer

        ' Both lists are cleared first, so they show only the selected race, even when an early
        ' exit follows.
        lstWPS.Items.Clear()
        lstExotics.Items.Clear()


        If rs.nrx = 0 Then
            labTrack.Text = "NO RESULTS  (" + track.ToUpper + ")  " + rs.trk
            Exit Sub
        End If

        ' A race with no res array yet shows the awaiting label and leaves both lists empty.
        If rs.race(race - 1).res Is Nothing Then
            labTrack.Text = "AWAITNG RESULTS  (" + track.ToUpper + ")  " + rs.trk
            GoTo srt_done
        End If

        labTrack.Text = "(" + track.ToUpper + ")  " + rs.trk

        '-----------------------------------------------------------------------------------------------------------
        If rs.nrx = 0 Then
            Dim ut As New ListViewItem
            If rs.race Is Nothing Then
                ut.Text = String.Empty
                ut.SubItems.Add("")
                ut.SubItems.Add("NO RESULT")
            Else
                ut.Text = String.Empty
                ut.SubItems.Add(rs.exm)
            End If
            lstWPS.Items.Add(ut)
            GoTo srt_done
        End If
        '-----------------------------------------------------------------------------------------------------------

        For x = 0 To 4

            ' Entries 0 to 4 of res fill the win/place/show list, and a payout of "0" is shown as
            ' a blank cell.
            If rs.race(race - 1).res(x).win = "0" Then
                win = " "
            Else
                win = rs.race(race - 1).res(x).win
            End If

            If rs.race(race - 1).res(x).plc = "0" Then
                plc = " "
            Else
                plc = rs.race(race - 1).res(x).plc
            End If

            If rs.race(race - 1).res(x).shw = "0" Then
                shw = " "
            Else
                shw = rs.race(race - 1).res(x).shw
            End If


            Dim uitm As New ListViewItem
            uitm.Text = rs.race(race - 1).res(x).txt
            uitm.SubItems.Add(rs.race(race - 1).res(x).nam)
            uitm.SubItems.Add(win)
            uitm.SubItems.Add(plc)
            uitm.SubItems.Add(shw)
            lstWPS.Items.Add(uitm)

        Next

        '------------------------------------------------------------------------
        '   EXOTICS
        For x = 5 To (rs.race(race - 1).nrr - 1)

            xstr = ""

            Dim uitb As New ListViewItem
            uitb.Text = "$" + rs.race(race - 1).res(x).dol
            uitb.SubItems.Add(rs.race(race - 1).res(x).tpl)
            uitb.SubItems.Add(rs.race(race - 1).res(x).txt)
            uitb.SubItems.Add(rs.race(race - 1).res(x).pay)
            lstExotics.Items.Add(uitb)

        Next

srt_done:
        ' Both the awaiting path and the normal path reach this line, so the lists repaint before
        ' the handler returns.
        Application.DoEvents()

    End Sub

End Class
