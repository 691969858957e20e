' Exports a bets report for a date range as a spreadsheet, an XML file or a comma-separated text
' file, and wires up the form controls that choose the format, the output folder and the report
' run on a timer. exportBetsReport fetches the bets into the shared bs field and resolves the
' output path from txtBetsReport. It then writes in the format of the checked rdoXls, rdoXml or
' rdoTxt button and reports progress through labBetsReportStatus. The Available Exports radio
' handlers store a report key in My.Settings.exportForm, and exportOnTimer reads that key to run
' the chosen export for the previous day. The Run Report buttons instead ask cal for a range and
' call the matching export directly.
Imports System.IO
Imports System.IO.File
Imports System.Xml
Imports System.Web.Services
Imports OfficeOpenXml
Imports OfficeOpenXml.Style
Partial Public Class exportFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps run in a fixed order: the service fetch, then the path check, then the row-count
    ''' check. A bad path or an empty result therefore still triggers a fetch but writes no file. If
    ''' no format button is checked, nothing is written and the status label keeps its old text. sd
    ''' and ed go to the service unchanged and are rewritten only for the spreadsheet page header.
    ''' </summary>
    Private Sub exportBetsReport(ByVal sd As String, ByVal ed As String)
        Me.Cursor = Cursors.WaitCursor

        Dim xPath As String
        Dim sPath As String
        Dim cnt As Integer = 0
        Dim rcnt As Integer = 0
        Dim offset As Integer = 0
        ' The bet fields in the order of the 19 spreadsheet columns, for the XML and TXT forms.
        Dim betFields() As String = {"tid", "dat", "chl", "flx", "qip", "fcs", "tcs", "unt", "usr", "stk", "sys", "typ", "bop", "bts", "wnd", "rac", "amt", "rfd", "shp"}

        xPath = String.Empty
        sPath = String.Empty

        Dim sett As XmlWriterSettings = New XmlWriterSettings()

        sett.Indent = True

        ' bs is a class-level field, so the fetched result outlives this call. Its cnt is the
        ' number of entries used from bets and bounds every loop below.
        bs = wsd.GetBetsReport(lid, org, grp, sd, ed, False)
        ' An empty string from qualifyFolder is the only case treated as an unusable path here.
        xPath = qualifyFolder(txtBetsReport)

        If xPath = String.Empty Then
            labBetsReportStatus.Text = "ERROR"
            Me.Cursor = Cursors.Default
        Else
            If bs.cnt = 0 Then
                labBetsReportStatus.Text = "NO TRANSACTIONS"
                Me.Cursor = Cursors.Default
            Else
                If rdoXls.Checked Then
                    Dim f As FileInfo = New FileInfo(xPath)

                    ' The old file is removed and a fresh FileInfo made so ExcelPackage builds a
                    ' new workbook instead of loading the old one, which already holds a sheet of
                    ' this name.
                    If f.Exists Then
                        f.Delete()
                        f = New FileInfo(xPath)
                    End If

                    ' End Using disposes the package and releases the file whether Save succeeded
                    ' or the catch ran.
                    Using p As New ExcelPackage(f)
                        Try
                            Dim oSheet As ExcelWorksheet
                            oSheet = p.Workbook.Worksheets.Add("BETS REPORT")

                            With oSheet
                                ' Column numbers match the 19 header cells below and the order of
                                ' betFields.
                                .Cells.Style.Font.Name = "Arial"
                                .Cells.Style.Font.Size = 6
                                .Column(1).Width = 30
                                .Column(2).Width = 20
                                .Column(3).Width = 20
                                .Column(4).Width = 20
                                .Column(5).Width = 20
                                .Column(6).Width = 30
                                .Column(7).AutoFit()
                                .Column(8).Width = 50
                                .Column(9).AutoFit()
                                .Column(10).Width = 50
                                .Column(11).Width = 20
                                .Column(12).AutoFit()
                                .Column(13).AutoFit()
                                .Column(14).Width = 20
                                .Column(15).AutoFit()
                                .Column(16).Width = 20
                                .Column(17).Width = 40
                                .Column(18).Width = 40
                                .Column(19).Width = 50

                                .Cells(1, 1).Value = "TSN"
                                .Cells(1, 2).Value = "Sold"
                                .Cells(1, 3).Value = "Chnl"
                                .Cells(1, 4).Value = "Flexi"
                                .Cells(1, 5).Value = "QPick"
                                .Cells(1, 6).Value = "From"
                                .Cells(1, 7).Value = "To"
                                .Cells(1, 8).Value = "Unit"
                                .Cells(1, 9).Value = "User"
                                .Cells(1, 10).Value = "Stake"
                                .Cells(1, 11).Value = "System"
                                .Cells(1, 12).Value = "Type"
                                .Cells(1, 13).Value = "Opt"
                                .Cells(1, 14).Value = "Cnt"
                                .Cells(1, 15).Value = "Wnd"
                                .Cells(1, 16).Value = "Race"
                                .Cells(1, 17).Value = "Net"
                                .Cells(1, 18).Value = "Refund"
                                .Cells(1, 19).Value = "Shop"

                                ' Data starts under the header, with bet index cnt going to row
                                ' offset + cnt. Bet 0 lands in row 2, and the last of 50 bets
                                ' lands in row 51.
                                offset = 2

                                For cnt = 0 To bs.cnt - 1
                                    rcnt = offset + cnt
                                    .Cells(rcnt, 1).Value = bs.bets(cnt).tid
                                    .Cells(rcnt, 2).Value = bs.bets(cnt).dat
                                    .Cells(rcnt, 3).Value = bs.bets(cnt).chl
                                    .Cells(rcnt, 4).Value = bs.bets(cnt).flx
                                    .Cells(rcnt, 5).Value = bs.bets(cnt).qip
                                    .Cells(rcnt, 6).Value = bs.bets(cnt).fcs
                                    .Cells(rcnt, 7).Value = bs.bets(cnt).tcs
                                    .Cells(rcnt, 8).Value = bs.bets(cnt).unt
                                    .Cells(rcnt, 9).Value = bs.bets(cnt).usr
                                    .Cells(rcnt, 10).Value = bs.bets(cnt).stk
                                    .Cells(rcnt, 11).Value = bs.bets(cnt).sys
                                    .Cells(rcnt, 12).Value = bs.bets(cnt).typ
                                    .Cells(rcnt, 13).Value = bs.bets(cnt).bop
                                    .Cells(rcnt, 14).Value = bs.bets(cnt).bts
                                    .Cells(rcnt, 15).Value = bs.bets(cnt).wnd
                                    .Cells(rcnt, 16).Value = bs.bets(cnt).rac
                                    .Cells(rcnt, 17).Value = bs.bets(cnt).amt
                                    .Cells(rcnt, 18).Value = bs.bets(cnt).rfd
                                    .Cells(rcnt, 19).Value = bs.bets(cnt).shp
                                Next

                                Using hdr As ExcelRange = .Cells(1, 1, 1, 19)
                                    hdr.Style.Font.Bold = True
                                    ' The fill pattern is set to Solid before the background
                                    ' colour because the colour only applies to a patterned fill.
                                    hdr.Style.Fill.PatternType = ExcelFillStyle.Solid
                                    hdr.Style.Fill.BackgroundColor.SetColor(Color.DarkBlue)
                                    hdr.Style.Font.Color.SetColor(Color.White)
                                End Using
                                ' With a minimum width of 0, every used column is sized to its
                                ' current contents, header and data alike.
                                .Cells.AutoFitColumns(0)

                                ' For these cmy values the page header shows dates as dd-MM-yyyy,
                                ' so yyyy-MM-dd becomes dd-MM-yyyy. The text is parsed from sd
                                ' and ed with the current culture and replaces them for the
                                ' header only.
                                If cmy.ToUpper = "ATR" Or cmy.ToUpper = "UKT" Then
                                    Dim d As Date = DateTime.Parse(sd)
                                    sd = d.ToString("dd-MM-yyyy")
                                    d = DateTime.Parse(ed)
                                    ed = d.ToString("dd-MM-yyyy")
                                End If
                                ' For other cmy values the range appears exactly as passed in, so
                                ' a yyyy-MM-dd range from exportOnTimer shows unchanged.
                                .HeaderFooter.OddHeader.CenteredText = "BETS REPORT     " + sd + "  -  " + ed
                                ' &P and &N are Excel header codes for the current page and the
                                ' total page count. &A prints the sheet name, and &Z&F prints the
                                ' file's folder path followed by its name.
                                .HeaderFooter.OddFooter.RightAlignedText = String.Format("Page {0} of {1}", "&P", "&N")
                                .HeaderFooter.OddFooter.CenteredText = "&A"
                                .HeaderFooter.OddFooter.LeftAlignedText = "&Z&F"
                                .PrinterSettings.Orientation = eOrientation.Landscape
                                .View.PageLayoutView = True
                            End With

                            p.Workbook.Properties.Title = "BETS REPORT"
                            p.Workbook.Properties.Author = "Example Systems, Inc."
                            p.Workbook.Properties.Comments = "Excel 2007 workbook"
                            p.Workbook.Properties.Company = "Example Systems, Inc."
                            ' Save writes to the FileInfo given at construction, and the status
                            ' becomes COMPLETE only after it returns.
                            p.Save()
                            labBetsReportStatus.Text = "COMPLETE"
                        Catch ex As Exception
                            ' The exception text goes to labError only when qes.message returns
                            ' True. The status becomes ERROR either way.
                            If qes.message(3, "FILE", "FILE I/O ERROR") Then
                                labError.Text = ex.Message
                            End If
                            labBetsReportStatus.Text = "ERROR"
                        End Try
                    End Using
                ElseIf rdoXml.Checked Then
                    ' The outer Try reports what the inner one does not: failures in
                    ' XmlWriter.Create itself and any non-IOException during writing, such as a
                    ' betFields name with no matching member.
                    Try
                    ' sett turns on indentation, so each element of the output sits on its own
                    ' indented line.
                    Using x As XmlWriter = XmlWriter.Create(xPath, sett)
                        Try
                            x.WriteStartDocument()
                            x.WriteStartElement("BetsReport")

                            For cnt = 0 To bs.cnt - 1
                                x.WriteStartElement("Bets")
                                ' Each bet becomes a Bets element with one child per betFields
                                ' name, in that order. CallByName reads the member by name at run
                                ' time and CStr turns it into text, so every name in betFields
                                ' must match a member of the bet type exactly.
                                For Each f As String In betFields
                                    x.WriteElementString(f, CStr(CallByName(bs.bets(cnt), f, CallType.Get)))
                                Next
                                x.WriteEndElement()
                            Next

                            ' Closing the root element ends the document, and the writer flushes
                            ' to xPath when it is disposed at End Using.
                            x.WriteEndElement()
                            x.WriteEndDocument()
                            labBetsReportStatus.Text = "COMPLETE"
                        Catch ex As IOException
                            If qes.message(3, "FILE", "FILE I/O ERROR") Then
                                labError.Text = ex.Message
                            End If
                            labBetsReportStatus.Text = "ERROR"
                        End Try
                    End Using
                    Catch ex As Exception
                        If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = ex.Message
                        labBetsReportStatus.Text = "ERROR"
                    End Try
                ElseIf rdoTxt.Checked Then
                    Try
                    ' FileMode.Create truncates an existing file or makes a new one, so each run
                    ' replaces the previous output.
                    Using ofile As StreamWriter = New StreamWriter(File.Open(xPath, FileMode.Create))
                        Try
                            ' The two fixed title lines come before the data, so a report of 3
                            ' bets is 5 lines long.
                            ofile.WriteLine("BetsReport")
                            ofile.WriteLine("Bets")

                            For cnt = 0 To bs.cnt - 1
                                ' sPath is reused as a line buffer. It holds one bet's betFields
                                ' values, read by name as in the XML branch and joined with commas
                                ' in column order.
                                sPath = String.Join(",", betFields.Select(Function(f) CStr(CallByName(bs.bets(cnt), f, CallType.Get))))

                                ofile.WriteLine(sPath)
                            Next

                            labBetsReportStatus.Text = "COMPLETE"
                        Catch ex As IOException
                            If qes.message(3, "FILE", "FILE I/O ERROR") Then
                                labError.Text = ex.Message
                            End If
                            labBetsReportStatus.Text = "ERROR"
                        End Try
                    End Using
                    Catch ex As Exception
                        If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = ex.Message
                        labBetsReportStatus.Text = "ERROR"
                    End Try
                End If

                ' This line is reached after any format branch, including when no button is
                ' checked.
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub
    Private Sub exportBetSelections()
    End Sub
    Private Sub exportSelections()
    End Sub
    ''' <summary>
    ''' Runs the export named by My.Settings.exportForm for the previous calendar day. Both sDt and
    ''' eDt hold yesterday as yyyy-MM-dd, so date-range exports cover a single day. A key that
    ''' matches no Case runs nothing, and the keys are the ones written by the Available Exports
    ''' handlers.
    ''' </summary>
    Public Sub exportOnTimer()
        Dim oDate As Date = DateTime.Now.AddDays(-1)
        ' sDt and eDt are class-level fields, so this one-day range stays in them after the call.
        sDt = oDate.ToString("yyyy-MM-dd")
        eDt = sDt

        Select Case My.Settings.exportForm
            Case "exportCash"
                exportCashReport(sDt, eDt)
            Case "exportVenueList"
                exportVenueList()
            Case "exportTransactions"
                exportTransactions(sDt, eDt)
            Case "exportDay"
                exportDayReport(sDt, eDt)
            Case "exportPools"
                exportPoolsReport(sDt, eDt)
            Case "exportChannels"
                exportChannels()
            Case "exportCourses"
                exportCourses()
            Case "exportBetsPaid"
                exportBetsPaidReport(sDt, eDt)
            Case "exportBets"
                exportBetsReport(sDt, eDt)
            Case "exportBetSelections"
                exportBetSelections()
            Case "exportSelections"
                exportSelections()
        End Select
    End Sub
#Region "Methods"
    ''' <summary>
    ''' These handlers only persist the chosen format in My.Settings.exportStyle. exportBetsReport
    ''' picks its format from the buttons' Checked state, not from this setting.
    ''' </summary>
    Private Sub rdoTxt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoTxt.Click
        My.Settings.exportStyle = "TXT"
    End Sub
    Private Sub rdoXml_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoXml.Click
        My.Settings.exportStyle = "XML"
    End Sub
    Private Sub rdoXls_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoXls.Click
        My.Settings.exportStyle = "XLS"
    End Sub
    ''' <summary>
    ''' The folder is shown in txtPath and saved as exportPath only when SelectedPath is non-empty;
    ''' the dialog's return value is not checked.
    ''' </summary>
    Private Sub btnFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFolder.Click
        folder.ShowDialog()

        If folder.SelectedPath <> "" Then
            txtPath.Text = folder.SelectedPath
            My.Settings.exportPath = folder.SelectedPath
        End If
    End Sub
#End Region
#Region "Run Report"
    ''' <summary>
    ''' Each date-range button runs its export only when the cal dialog closes with OK, passing the
    ''' sDate and eDate that cal exposes. A cancelled dialog runs nothing.
    ''' </summary>
    Private Sub btnTransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransactions.Click
        If cal.ShowDialog(Me) = DialogResult.OK Then
            exportTransactions(cal.sDate, cal.eDate)
        End If
    End Sub
    Private Sub btnVenueList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVenueList.Click
        exportVenueList()
    End Sub
    Private Sub btnCashReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCashReport.Click
        If cal.ShowDialog(Me) = DialogResult.OK Then
            exportCashReport(cal.sDate, cal.eDate)
        End If
    End Sub
    Private Sub btnDayReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDayReport.Click
        If cal.ShowDialog(Me) = DialogResult.OK Then
            exportDayReport(cal.sDate, cal.eDate)
        End If
    End Sub
    Private Sub btnPoolsReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoolsReport.Click
        If cal.ShowDialog(Me) = DialogResult.OK Then
            exportPoolsReport(cal.sDate, cal.eDate)
        End If
    End Sub
    ''' <summary>
    ''' This button and the courses, bet selections and selections buttons run no export. Each only
    ''' writes UNAVAILABLE into its report's text box.
    ''' </summary>
    Private Sub btnChannelsReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChannelsReport.Click
        txtChannelsReport.Text = "UNAVAILABLE"
    End Sub
    Private Sub btnCoursesReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCoursesReport.Click
        txtCoursesReport.Text = "UNAVAILABLE"
    End Sub
    Private Sub btnBetsPaidReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBetsPaidReport.Click
        If cal.ShowDialog(Me) = DialogResult.OK Then
            exportBetsPaidReport(cal.sDate, cal.eDate)
        End If
    End Sub
    Private Sub btnBetsReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBetsReport.Click
        If cal.ShowDialog(Me) = DialogResult.OK Then
            exportBetsReport(cal.sDate, cal.eDate)
        End If
    End Sub
    Private Sub btnBetSelectionsReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBetSelectionsReport.Click
        txtBetSelectionsReport.Text = "UNAVAILABLE"
    End Sub
    Private Sub btnSelectionsReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectionsReport.Click
        txtSelectionsReport.Text = "UNAVAILABLE"
    End Sub
#End Region
#Region "Available Exports"
    ''' <summary>
    ''' Each handler writes the fixed key that exportOnTimer matches in its Select Case, so a key
    ''' changed here must be changed there to keep the timed export working.
    ''' </summary>
    Private Sub rdoVenueList_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoVenueList.CheckedChanged
        My.Settings.exportForm = "exportVenueList"
    End Sub
    Private Sub rdoCashReport_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoCashReport.CheckedChanged
        My.Settings.exportForm = "exportCash"
    End Sub
    Private Sub rdoTransactions_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoTransactions.CheckedChanged
        My.Settings.exportForm = "exportTransactions"
    End Sub
    Private Sub rdoDayReport_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoDayReport.CheckedChanged
        My.Settings.exportForm = "exportDay"
    End Sub
    Private Sub rdoPools_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoPoolsReport.CheckedChanged
        My.Settings.exportForm = "exportPools"
    End Sub
    Private Sub rdoChannels_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoChannels.CheckedChanged
        My.Settings.exportForm = "exportChannels"
    End Sub
    Private Sub rdoCourses_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoCourses.CheckedChanged
        My.Settings.exportForm = "exportCourses"
    End Sub
    Private Sub rdoBetsPaid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoBetsPaid.CheckedChanged
        My.Settings.exportForm = "exportBetsPaid"
    End Sub
    Private Sub rdoBets_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoBets.CheckedChanged
        My.Settings.exportForm = "exportBets"
    End Sub
    Private Sub rdoBetSelections_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoBetSelections.CheckedChanged
        My.Settings.exportForm = "exportBetSelections"
    End Sub
    Private Sub rdoSelections_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSelections.CheckedChanged
        My.Settings.exportForm = "exportSelections"
    End Sub
#End Region
End Class
