' Exports two reports, pools and bets paid, for a date range to a file as an OfficeOpenXml
' workbook, an indented XML document or comma-separated text, chosen by the rdoXls, rdoXml and
' rdoTxt radio buttons. Each export fetches its rows through wsd into the form-level pr or pb,
' builds the target path with qualifyFolder, and stops early with a status message when the path
' is empty or no rows came back. Results go to a per-report status label, with exception text
' sometimes shown in labError. The wait cursor is set at entry and restored on every exit path.
Imports LanmeRio.checks
Imports LanmeRio.funcs
Imports System.Data.SqlClient
Imports LanmeRio.TermOrgsMod
Imports Softgroup.NetResize.Form
Imports OfficeOpenXml
Imports OfficeOpenXml.Style
Imports OfficeOpenXml.Table
Imports System.Xml
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.IO

Partial Public Class exportFile
	Inherits System.Windows.Forms.Form

#Region " POOLS REPORT REPORT "
	''' <summary>
	''' Writes pr.pools rows 0 to pr.cnt - 1 in the checked format, reporting COMPLETE, ERROR or NO
	''' TRANSACTIONS in labPoolsReportStatus; sd and ed go to the fetch unchanged.
	''' </summary>
	Private Sub exportPoolsReport(ByVal sd As String, ByVal ed As String)
		Dim fName As String
		Dim pp As Integer = 0
		Dim pi As Integer = 0
		Dim pd As Integer = 0
		Dim pl As String

		Me.Cursor = Cursors.WaitCursor
		fName = String.Empty
		pl = String.Empty
		' Indentation only matters for the XML branch; the settings are built for every format.
		Dim xws As XmlWriterSettings = New XmlWriterSettings() : xws.Indent = True

		' The fetch runs before the path is checked, so an empty path still costs a round trip and
		' still replaces pr.
		pr = wsd.GetPoolsReport(lid, org, grp, sd, ed, False)
		' An empty result from qualifyFolder is treated as an unusable target and ends the export
		' with ERROR.
		fName = qualifyFolder(txtPoolsReport)
		If fName = String.Empty Then
			labPoolsReportStatus.Text = "ERROR"
			Me.Cursor = Cursors.Default
			Exit Sub
		End If
		If pr.cnt = 0 Then
			labPoolsReportStatus.Text = "NO TRANSACTIONS"
			Me.Cursor = Cursors.Default
			Exit Sub
		End If

		' The branches are tried in order XLS, XML, TXT; if none is checked, nothing is written
		' and the status label is left as it was.
		If rdoXls.Checked Then
			Dim exlFile As FileInfo = New FileInfo(fName)
			' ExcelPackage over an existing file loads that workbook, and adding a sheet named
			' POOLS REPORT again would fail, so the old file is removed first.
			If exlFile.Exists Then
				exlFile.Delete()
				' A fresh FileInfo is made because the old instance may still report the deleted
				' file as existing.
				exlFile = New FileInfo(fName)
			End If
			Using exPak As ExcelPackage = New ExcelPackage(exlFile)
				Try
					Dim sws As ExcelWorksheet = exPak.Workbook.Worksheets.Add("POOLS REPORT")
					sws.Cells(1, 1).Value = "Pool"
					sws.Cells(1, 2).Value = "Race"
					sws.Cells(1, 3).Value = "Meeting#"
					sws.Cells(1, 4).Value = "RaceCard"
					sws.Cells(1, 5).Value = "Course"
					sws.Cells(1, 6).Value = "isMeeting"
					sws.Cells(1, 7).Value = "Meeting"
					' Row 1 holds the headers, so record pp lands on row pp + 2; with pr.cnt = 3
					' the data fills rows 2, 3 and 4.
					pi = 2
					For pp = 0 To pr.cnt - 1
						pd = pi + pp
						sws.Cells(pd, 1).Value = pr.pools(pp).tpl
						sws.Cells(pd, 2).Value = pr.pools(pp).rac
						' The numeric fields are written as formatted strings, so these cells hold
						' text rather than numbers.
						sws.Cells(pd, 3).Value = pr.pools(pp).mtn.ToString("D")
						sws.Cells(pd, 4).Value = pr.pools(pp).dat
						sws.Cells(pd, 5).Value = pr.pools(pp).trk
						sws.Cells(pd, 6).Value = pr.pools(pp).imp.ToString("D")
						sws.Cells(pd, 7).Value = pr.pools(pp).mmm
					Next
					sws.Column(1).AutoFit()
					sws.Column(2).Width = 20
					sws.Column(3).Width = 20
					sws.Column(4).AutoFit()
					sws.Column(5).AutoFit()
					sws.Column(6).Width = 20
					sws.Column(7).AutoFit()
					Using sc As ExcelRange = sws.Cells(1, 1, 1, 7)
						sc.Style.Font.Bold = True
						sc.Style.Fill.PatternType = ExcelFillStyle.Solid
						sc.Style.Fill.BackgroundColor.SetColor(System.Drawing.Color.DarkBlue)
						sc.Style.Font.Color.SetColor(System.Drawing.Color.White)
					End Using
					' Fits every used column of the sheet with a minimum width of 0, after the
					' per-column sizing above.
					sws.Cells.AutoFitColumns(0)
					' For these cmy values, the page header shows the sd and ed strings passed in
					' as dd-MM-yyyy. Date.Parse follows the current
					' culture. The data was already fetched, so only the header changes.
					If cmy.ToUpper = "ATR" Or cmy.ToUpper = "UKT" Then
						' A date string that Date.Parse cannot read throws here; the Catch below
						' reports ERROR and the workbook is not saved.
						sd = Date.Parse(sd).ToString("dd-MM-yyyy")
						ed = Date.Parse(ed).ToString("dd-MM-yyyy")
					End If
					sws.HeaderFooter.OddHeader.CenteredText = "POOLS REPORT    " & sd & "  -  " & ed
					' The page number, page count and sheet name are placeholders that the
					' spreadsheet program fills in when printing.
					sws.HeaderFooter.OddFooter.RightAlignedText = String.Format("Page {0} of {1}", ExcelHeaderFooter.PageNumber, ExcelHeaderFooter.NumberOfPages)
					sws.HeaderFooter.OddFooter.CenteredText = ExcelHeaderFooter.SheetName
					' The header codes &Z and &F print the file's folder path and file name.
					sws.HeaderFooter.OddFooter.LeftAlignedText = "&Z&F"
					sws.View.PageLayoutView = True
					exPak.Workbook.Properties.Title = "POOLS REPORT"
					exPak.Workbook.Properties.Author = "Sylavik, Inc."
					exPak.Workbook.Properties.Comments = "Excel 2007 workbook"
					exPak.Workbook.Properties.Company = "Sylavik, Inc."
					' Save writes to the path held by exlFile; until this call nothing is on disk.
					exPak.Save()
					labPoolsReportStatus.Text = "COMPLETE"
				Catch exc As Exception
					' The exception text reaches labError only when qes.message returns True; the
					' status shows ERROR either way.
					If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = exc.Message
					labPoolsReportStatus.Text = "ERROR"
				End Try
			End Using
		ElseIf rdoXml.Checked Then
			' The outer Try catches failures that the inner one cannot, such as XmlWriter.Create
			' failing to open the path or the flush when the writer is disposed.
			Try
			Using wtr As XmlWriter = XmlWriter.Create(fName, xws)
				Try
					wtr.WriteStartDocument()
					wtr.WriteStartElement("poolsReport")
					For pp = 0 To pr.cnt - 1
						wtr.WriteStartElement("Pools")
						wtr.WriteElementString("tpl", pr.pools(pp).tpl)
						' rac is converted with CStr because WriteElementString takes only
						' strings.
						wtr.WriteElementString("rac", CStr(pr.pools(pp).rac))
						wtr.WriteElementString("mtn", pr.pools(pp).mtn.ToString("D"))
						wtr.WriteElementString("dat", pr.pools(pp).dat)
						wtr.WriteElementString("trk", pr.pools(pp).trk)
						wtr.WriteElementString("imp", pr.pools(pp).imp.ToString("D"))
						wtr.WriteElementString("mmm", pr.pools(pp).mmm)
						wtr.WriteEndElement()
					Next
					wtr.WriteEndElement()
					wtr.WriteEndDocument()
					labPoolsReportStatus.Text = "COMPLETE"
				Catch exc As Exception
					If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = exc.Message
					labPoolsReportStatus.Text = "ERROR"
				End Try
			End Using
			Catch exc As Exception
				If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = exc.Message
				labPoolsReportStatus.Text = "ERROR"
			End Try
		ElseIf rdoTxt.Checked Then
			Try
			' FileMode.Create truncates an existing file, so no delete is needed here, unlike the
			' workbook branch.
			Using lrw As StreamWriter = New StreamWriter(File.Open(fName, FileMode.Create))
				Try
					' Two title lines come before the data, and no column-name row is written.
					lrw.WriteLine("PoolsReport")
					lrw.WriteLine("Pools")
					For pp = 0 To pr.cnt - 1
						pl = pr.pools(pp).tpl & ","
						pl += CStr(pr.pools(pp).rac) & ","
						pl += pr.pools(pp).mtn.ToString("D") & ","
						pl += pr.pools(pp).dat & ","
						pl += pr.pools(pp).trk & ","
						pl += pr.pools(pp).imp.ToString("D") & ","
						pl += pr.pools(pp).mmm
						lrw.WriteLine(pl)
					Next
					labPoolsReportStatus.Text = "COMPLETE"
				Catch exc As Exception
					If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = exc.Message
					labPoolsReportStatus.Text = "ERROR"
				End Try
			End Using
			Catch exc As Exception
				If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = exc.Message
				labPoolsReportStatus.Text = "ERROR"
			End Try
		End If
		Me.Cursor = Cursors.Default
	End Sub

	Private Sub exportChannels()

	End Sub

	Private Sub exportCourses()

	End Sub

#End Region

#Region "BETS PAID REPORT"
	''' <summary>
	''' Same flow as exportPoolsReport, using pb.betsPaid, four columns and labBetsPaidReportStatus.
	''' </summary>
	Private Sub exportBetsPaidReport(ByVal sd As String, ByVal ed As String)
		Dim fName As String
		Dim pp As Integer = 0
		Dim pi As Integer = 0
		Dim pd As Integer = 0
		Dim bP As String

		Me.Cursor = Cursors.WaitCursor
		fName = String.Empty
		bP = String.Empty
		Dim xws As XmlWriterSettings = New XmlWriterSettings() : xws.Indent = True

		pb = wsd.GetBetsPaidReport(lid, org, grp, sd, ed, False)
		fName = qualifyFolder(txtBetsPaidReport)
		If fName = String.Empty Then
			labBetsPaidReportStatus.Text = "ERROR"
			Me.Cursor = Cursors.Default
			Exit Sub
		End If
		If pb.cnt = 0 Then
			labBetsPaidReportStatus.Text = "NO TRANSACTIONS"
			Me.Cursor = Cursors.Default
			Exit Sub
		End If
		If rdoXls.Checked Then
			Dim exlFile As FileInfo = New FileInfo(fName)
			If exlFile.Exists Then
				exlFile.Delete()
				exlFile = New FileInfo(fName)
			End If
			Using exPak As ExcelPackage = New ExcelPackage(exlFile)
				Try
					Dim sws As ExcelWorksheet = exPak.Workbook.Worksheets.Add("BETS PAID REPORT")
					sws.Cells(1, 1).Value = "Serial Number"
					sws.Cells(1, 2).Value = "Settled Date"
					sws.Cells(1, 3).Value = "Settled Time"
					sws.Cells(1, 4).Value = "Total Return"
					pi = 2
					For pp = 0 To pb.cnt - 1
						pd = pi + pp
						sws.Cells(pd, 1).Value = pb.betsPaid(pp).tic
						sws.Cells(pd, 2).Value = pb.betsPaid(pp).cdt
						sws.Cells(pd, 3).Value = pb.betsPaid(pp).ctm
						' With the "N" format, pay gets group separators and the culture's default
						' decimals; for example, 1234.5 under en-US becomes 1,234.50.
						sws.Cells(pd, 4).Value = pb.betsPaid(pp).pay.ToString("N")
					Next
					sws.Column(1).AutoFit()
					sws.Column(2).AutoFit()
					sws.Column(3).AutoFit()
					sws.Column(4).AutoFit()
					Using sc As ExcelRange = sws.Cells(1, 1, 1, 4)
						sc.Style.Font.Bold = True
						sc.Style.Fill.PatternType = ExcelFillStyle.Solid
						sc.Style.Fill.BackgroundColor.SetColor(System.Drawing.Color.DarkBlue)
						sc.Style.Font.Color.SetColor(System.Drawing.Color.White)
					End Using
					sws.Cells.AutoFitColumns(0)
					' As in the pools export, the header dates are rewritten only for these cmy
					' values, after the data was already fetched.
					If cmy.ToUpper = "ATR" Or cmy.ToUpper = "UKT" Then
						sd = Date.Parse(sd).ToString("dd-MM-yyyy")
						ed = Date.Parse(ed).ToString("dd-MM-yyyy")
					End If
					sws.HeaderFooter.OddHeader.CenteredText = "BETS PAID REPORT     " & sd & "  -  " & ed
					sws.HeaderFooter.OddFooter.RightAlignedText = String.Format("Page {0} of {1}", ExcelHeaderFooter.PageNumber, ExcelHeaderFooter.NumberOfPages)
					sws.HeaderFooter.OddFooter.CenteredText = ExcelHeaderFooter.SheetName
					sws.HeaderFooter.OddFooter.LeftAlignedText = "&Z&F"
					sws.View.PageLayoutView = True
					exPak.Workbook.Properties.Title = "BETS PAID REPORT"
					exPak.Workbook.Properties.Author = "Sylavik, Inc."
					exPak.Workbook.Properties.Comments = "Excel 2007 workbook"
					exPak.Workbook.Properties.Company = "Sylavik, Inc."
					exPak.Save()
					labBetsPaidReportStatus.Text = "COMPLETE"
				Catch exc As Exception
					If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = exc.Message
					labBetsPaidReportStatus.Text = "ERROR"
				End Try
			End Using
		ElseIf rdoXml.Checked Then
			Try
			Using wtr As XmlWriter = XmlWriter.Create(fName, xws)
				Try
					wtr.WriteStartDocument()
					wtr.WriteStartElement("BetsPaidReport")
					For pp = 0 To pb.cnt - 1
						wtr.WriteStartElement("Bets")
						' The element is named ser but carries the tic value.
						wtr.WriteElementString("ser", pb.betsPaid(pp).tic)
						wtr.WriteElementString("cdt", pb.betsPaid(pp).cdt)
						wtr.WriteElementString("ctm", pb.betsPaid(pp).ctm)
						wtr.WriteElementString("pay", pb.betsPaid(pp).pay.ToString("N"))
						wtr.WriteEndElement()
					Next
					wtr.WriteEndElement()
					wtr.WriteEndDocument()
					labBetsPaidReportStatus.Text = "COMPLETE"
				Catch exc As Exception
					If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = exc.Message
					labBetsPaidReportStatus.Text = "ERROR"
				End Try
			End Using
			Catch exc As Exception
				If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = exc.Message
				labBetsPaidReportStatus.Text = "ERROR"
			End Try
		ElseIf rdoTxt.Checked Then
			Try
			Using lrw As StreamWriter = New StreamWriter(File.Open(fName, FileMode.Create))
				Try
					lrw.WriteLine("BetsPaidReport")
					lrw.WriteLine("Bets")
					For pp = 0 To pb.cnt - 1
						bP = pb.betsPaid(pp).tic & ","
						bP += pb.betsPaid(pp).cdt & ","
						bP += pb.betsPaid(pp).ctm & ","
						' With the "F" format there are no group separators, so 1234.5 becomes
						' 1234.50 under en-US and the comma-separated line keeps four fields.
						bP += pb.betsPaid(pp).pay.ToString("F")
						lrw.WriteLine(bP)
					Next
					labBetsPaidReportStatus.Text = "COMPLETE"
				Catch exc As Exception
					If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = exc.Message
					labBetsPaidReportStatus.Text = "ERROR"
				End Try
			End Using
			Catch exc As Exception
				If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = exc.Message
				labBetsPaidReportStatus.Text = "ERROR"
			End Try
		End If
		' Reached after every format branch, including when no radio button is checked.
		Me.Cursor = Cursors.Default
	End Sub

#End Region

End Class
