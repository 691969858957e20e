''' <summary>
''' Fetches and lists pool totals for one race, keyed by xid and the race number; on load the race
''' selector takes xrc and getOdds runs, and each later selector change runs getOdds again. getOdds
''' shows exm when it isn't "success", otherwise one row per pool.
''' </summary>
Public Class formPoolTotals
    Public xid As String
    Public xrc As Integer

    Private Sub formOdds_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        raceNum.Value = xrc
        getOdds(CInt(raceNum.Value))
    End Sub

    Private Sub getOdds(ByVal race As Integer)
        Dim dsPoolTotals As New VELBERO.poolTotals
        dsPoolTotals = wsd.GetPoolTotals(dat, xid, CStr(race))
        ' Clearing comes before the status check, so a failed fetch leaves an empty list rather
        ' than the previous race's rows.
        lstPoolTotals.Items.Clear()
        If dsPoolTotals.exm <> "success" Then
            labTrack.Text = dsPoolTotals.exm
            Return
        End If
        labTrack.Text = "(" & dsPoolTotals.tid & ") " & dsPoolTotals.trk
        Dim lstItem As ListViewItem
        Dim i As Integer
        ' npl sets the row count, so ptls needs at least npl entries; zero leaves the list empty.
        For i = 0 To dsPoolTotals.npl - 1
            lstItem = New ListViewItem()
            lstItem.Text = dsPoolTotals.ptls(i).fin
            lstItem.SubItems.Add(dsPoolTotals.ptls(i).tps)
            ' "N" adds group separators and two decimals, e.g. 12345.5 shows as 12,345.50 under an
            ' en-US culture.
            lstItem.SubItems.Add(dsPoolTotals.ptls(i).tot.ToString("N"))
            lstItem.SubItems.Add(dsPoolTotals.ptls(i).net.ToString("N"))
            lstPoolTotals.Items.Add(lstItem)
        Next
        Application.DoEvents()
    End Sub

    Private Sub raceNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles raceNum.ValueChanged
        getOdds(CInt(raceNum.Value))
    End Sub
End Class
