' Exports a day report for the range sd to ed as an .xlsx workbook, an XML document or a plain
' text file, depending on which of rdoXls, rdoXml or rdoTxt is checked. The single method fetches
' the report once through wsd.GetDayReport into the form field pp and resolves the output path
' with qualifyFolder. It stops with a status message if the path is empty or pp.ctps is zero. Each
' format then writes the same three summary groups, followed by the three lists, looping over
' pp.spt, pp.tps and pp.tid up to the counts cspt, ctps and ctid. The outcome goes to
' labDayReportStatus, and failures inside a format branch are caught and passed through
' qes.message before labError may be filled.
Imports TermOrgsMod
Imports System.IO
Imports OfficeOpenXml
Imports OfficeOpenXml.Style
Imports System.Drawing.Color
Imports System.Xml

Partial Public Class exportFile
    Inherits System.Windows.Forms.Form

#Region "Export"
    ' =========================================================
    ' EXPORT DAY REPORT
    ' =========================================================
    Private Sub exportDayReport(ByVal sd As String, ByVal ed As String)
        ' fnm is the resolved output path, and ot is reused to build each comma-joined line in the
        ' text branch.
        Dim fnm As String, ot As String
        Dim i, j, r As Integer
        ' The wait cursor is put back in three places: the two early exits below and the last line
        ' of the method.
        Me.Cursor = Cursors.WaitCursor
        fnm = String.Empty : ot = String.Empty
        ' These settings are used only by XmlWriter.Create in the XML branch; Indent puts each
        ' element on its own indented line.
        Dim xml As XmlWriterSettings = New XmlWriterSettings()

        xml.Indent = True
        ' The report is fetched before the path is checked, so the service call is made even when
        ' qualifyFolder then returns an empty path.
        pp = wsd.GetDayReport(lid, org, grp, sd, ed, False)
        fnm = qualifyFolder(txtDayReport)

        If (fnm = String.Empty) Then
            labDayReportStatus.Text = "ERROR" : Me.Cursor = Cursors.Default : Exit Sub
        End If
        ' Only the pool count is tested, so a report with sports or tracks but zero pools is not
        ' exported at all.
        If (pp.ctps = 0) Then
            labDayReportStatus.Text = "NO TRANSACTIONS" : Me.Cursor = Cursors.Default : Exit Sub
        End If

        If (rdoXls.Checked) Then
            Dim fi As FileInfo = New FileInfo(fnm)
            ' An ExcelPackage built on an existing file loads that workbook, so deleting it first
            ' makes the package start empty and lets Worksheets.Add create "DAY REPORT" without a
            ' name clash. FileInfo caches its state, so a fresh instance is made after the delete.
            If (fi.Exists) Then
                fi.Delete()
                fi = New FileInfo(fnm)
            End If

            ' START OF XLS =================================================
            Using pk As ExcelPackage = New ExcelPackage(fi)

                Try
                    Dim ews As ExcelWorksheet = _
                        pk.Workbook.Worksheets.Add("DAY REPORT")

                    ' HEADING ROWS
                    ews.Cells(1, 1).Value = "Credit"
                    ews.Cells(1, 2).Value = "amtA"
                    ews.Cells(1, 3).Value = "amtR"
                    ews.Cells(1, 4).Value = "amtS"
                    ews.Cells(1, 5).Value = "amtT"
                    ' Values are stored as formatted strings, so the cells hold text rather than
                    ' numbers; with an en-US culture, 1234.5 becomes "1,234.50".
                    ews.Cells(2, 2).Value = pp.amtA.ToString("N")
                    ews.Cells(2, 3).Value = pp.amtR.ToString("N")
                    ews.Cells(2, 4).Value = pp.amtS.ToString("N")
                    ews.Cells(2, 5).Value = pp.amtT.ToString("N")

                    ews.Cells(4, 1).Value = "Debit"
                    ews.Cells(4, 2).Value = "payA"
                    ews.Cells(4, 3).Value = "payR"
                    ews.Cells(4, 4).Value = "payS"
                    ews.Cells(4, 5).Value = "payT"
                    ews.Cells(5, 2).Value = pp.payA.ToString("N")
                    ews.Cells(5, 3).Value = pp.payR.ToString("N")
                    ews.Cells(5, 4).Value = pp.payS.ToString("N")
                    ews.Cells(5, 5).Value = pp.payT.ToString("N")

                    ews.Cells(7, 1).Value = "Count"
                    ews.Cells(7, 2).Value = "cntA"
                    ews.Cells(7, 3).Value = "cntR"
                    ews.Cells(7, 4).Value = "cntS"
                    ews.Cells(7, 5).Value = "cntT"
                    ' "D" prints integer digits with no separators or decimals, e.g. 1234 gives
                    ' "1234", and it only accepts integral types, so the count fields must be
                    ' integers.
                    ews.Cells(8, 2).Value = pp.cntA.ToString("D")
                    ews.Cells(8, 3).Value = pp.cntR.ToString("D")
                    ews.Cells(8, 4).Value = pp.cntS.ToString("D")
                    ews.Cells(8, 5).Value = pp.cntT.ToString("D")

                    ' Row layout: the summary occupies rows 1 to 8, and the sports heading goes on
                    ' row r - 1 = 10 with data from row 11.
                    r = 11

                    ews.Cells(r - 1, 1).Value = "Sports"
                    ews.Cells(r - 1, 2).Value = "spt"
                    ews.Cells(r - 1, 3).Value = "amt"
                    ews.Cells(r - 1, 4).Value = "pay"
                    ews.Cells(r - 1, 5).Value = "cnt"
                    ews.Cells(r - 1, 6).Value = "avg"
                    ' With a count of zero the loop body never runs, but the heading row is still
                    ' written.
                    For i = 0 To pp.cspt - 1
                        j = r + i
                        ews.Cells(j, 2).Value = pp.spt(i).spt
                        ews.Cells(j, 3).Value = pp.spt(i).amt.ToString("N")
                        ews.Cells(j, 4).Value = pp.spt(i).pay.ToString("N")
                        ews.Cells(j, 5).Value = pp.spt(i).cnt.ToString("D")
                        ews.Cells(j, 6).Value = pp.spt(i).avg.ToString("N")
                    Next

                    ' Skips the data rows plus one blank row. With cspt = 3, sports fill rows 11
                    ' to 13, r becomes 15, the Pools heading lands on 15 and row 14 stays empty.
                    r = r + (pp.cspt + 1)

                    ews.Cells(r, 1).Value = "Pools"
                    ews.Cells(r, 2).Value = "tpl"
                    ews.Cells(r, 3).Value = "tps"
                    ews.Cells(r, 4).Value = "amt"
                    ews.Cells(r, 5).Value = "pay"
                    ews.Cells(r, 6).Value = "cnt"
                    ews.Cells(r, 7).Value = "avg"
                    r = r + 1
                    For i = 0 To pp.ctps - 1
                        j = r + i
                        ews.Cells(j, 2).Value = pp.tps(i).tpl
                        ews.Cells(j, 3).Value = pp.tps(i).tps
                        ews.Cells(j, 4).Value = pp.tps(i).amt.ToString("N")
                        ews.Cells(j, 5).Value = pp.tps(i).pay.ToString("N")
                        ews.Cells(j, 6).Value = pp.tps(i).cnt.ToString("D")
                        ews.Cells(j, 7).Value = pp.tps(i).avg.ToString("N")
                    Next

                    r = r + (pp.ctps + 1)

                    ews.Cells(r, 1).Value = "Tracks"
                    ews.Cells(r, 2).Value = "trk"
                    ews.Cells(r, 3).Value = "tid"
                    ews.Cells(r, 4).Value = "amt"
                    ews.Cells(r, 5).Value = "pay"
                    ews.Cells(r, 6).Value = "cnt"
                    ews.Cells(r, 7).Value = "avg"
                    r = r + 1
                    For i = 0 To pp.ctid - 1
                        j = r + i
                        ews.Cells(j, 2).Value = pp.tid(i).trk
                        ews.Cells(j, 3).Value = pp.tid(i).tid
                        ews.Cells(j, 4).Value = pp.tid(i).amt.ToString("N")
                        ews.Cells(j, 5).Value = pp.tid(i).pay.ToString("N")
                        ews.Cells(j, 6).Value = pp.tid(i).cnt.ToString("D")
                        ews.Cells(j, 7).Value = pp.tid(i).avg.ToString("N")
                    Next

                    ews.Cells.AutoFitColumns()

                    ' format header row
                    Using irg As ExcelRange = ews.Cells(1, 1, 1, 5)
                        irg.Style.Font.Bold = True
                        irg.Style.Fill.PatternType = ExcelFillStyle.Solid
                        irg.Style.Fill.BackgroundColor.SetColor(DarkBlue)
                        irg.Style.Font.Color.SetColor(White)
                    End Using

                    ews.Cells.AutoFitColumns(0)

                    ' Only for these cmy values are the header dates rebuilt from sd and ed as
                    ' dd-MM-yyyy. Date.Parse uses the current culture, and a parse failure lands
                    ' in the Catch below with status ERROR. ToUpper makes the match
                    ' case-insensitive.
                    If (cmy.ToUpper = "ATR" Or cmy.ToUpper = "UKT") Then
                        sd = Date.Parse(sd).ToString("dd-MM-yyyy")
                        ed = Date.Parse(ed).ToString("dd-MM-yyyy")
                    End If

                    ' SET THE DEFAULT PAGE HEADER
                    ews.HeaderFooter.OddHeader.CenteredText = "DAY REPORT" & _
                                                                "      " & sd & "  -  " & ed

                    ' SET THE DEFAULT PAGE FOOTER
                    ews.HeaderFooter.OddFooter.RightAlignedText = _
                    String.Format("Page {0} of {1}", "&P", "&N")
                    ' These are the sheet's header and footer codes: &P is the page number, &N the
                    ' total pages, &A the sheet name, &Z the file path and &F the file name,
                    ' filled in when the sheet is printed or shown in page layout.
                    ews.HeaderFooter.OddFooter.CenteredText = "&A"
                    ews.HeaderFooter.OddFooter.LeftAlignedText = "&Z&F"

                    ' SET PAGE LAYOUT VIEW
                    ews.View.PageLayoutView = True

                    ' SET THE WORKBOOK PROPERTIES AND SAVE THE XLSX FILE
                    pk.Workbook.Properties.Title = "DAY REPORT"
                    pk.Workbook.Properties.Author = "Sample Software Ltd."
                    pk.Workbook.Properties.Comments = "Excel 2007 workbook"
                    pk.Workbook.Properties.Company = "Sample Software Ltd."

                    ' Save writes to the path in fi; the surrounding Using then disposes the
                    ' package whether or not Save succeeded.
                    pk.Save()

                    labDayReportStatus.Text = "COMPLETE"

                Catch ex As Exception
                    ' The return value of qes.message only decides whether the exception text is
                    ' shown in labError; the status becomes ERROR either way.
                    If (qes.message(3, "FILE", "FILE I/O ERROR")) Then labError.Text = ex.Message
                    labDayReportStatus.Text = "ERROR"
                End Try

            End Using
            ' END OF XLS =================================================

        ElseIf (rdoXml.Checked) Then

            ' START OF XML =================================================
            Try
            ' The outer Try catches failures from XmlWriter.Create itself, such as a bad path or
            ' denied access, which happen before the inner Try is entered. Disposing the writer
            ' flushes and closes the file.
            Using xw As XmlWriter = XmlWriter.Create(fnm, xml)

                Try
                    xw.WriteStartDocument()
                    xw.WriteStartElement("dayReport")

                    xw.WriteStartElement("Credit")
                    xw.WriteElementString("amtA", pp.amtA.ToString("N"))
                    xw.WriteElementString("amtR", pp.amtR.ToString("N"))
                    xw.WriteElementString("amtS", pp.amtS.ToString("N"))
                    xw.WriteElementString("amtT", pp.amtT.ToString("N"))
                    xw.WriteEndElement()

                    xw.WriteStartElement("Debit")
                    xw.WriteElementString("payA", pp.payA.ToString("N"))
                    xw.WriteElementString("payR", pp.payR.ToString("N"))
                    xw.WriteElementString("payS", pp.payS.ToString("N"))
                    xw.WriteElementString("payT", pp.payT.ToString("N"))
                    xw.WriteEndElement()

                    xw.WriteStartElement("Count")
                    ' Counts here use "N", so 5 is written as "5.00" with two decimals, not as the
                    ' plain "5" the workbook gets from "D".
                    xw.WriteElementString("cntA", pp.cntA.ToString("N"))
                    xw.WriteElementString("cntR", pp.cntR.ToString("N"))
                    xw.WriteElementString("cntS", pp.cntS.ToString("N"))
                    xw.WriteElementString("cntT", pp.cntT.ToString("N"))
                    xw.WriteEndElement()

                    xw.WriteStartElement("Sports")

                    ' Each record becomes a Sport element nested inside Sports; with cspt = 0 an
                    ' empty Sports element is still written.
                    For i = 0 To pp.cspt - 1
                        xw.WriteStartElement("Sport")
                        xw.WriteElementString("spt", pp.spt(i).spt)
                        xw.WriteElementString("amt", pp.spt(i).amt.ToString("N"))
                        xw.WriteElementString("pay", pp.spt(i).pay.ToString("N"))
                        xw.WriteElementString("cnt", pp.spt(i).cnt.ToString("N"))
                        xw.WriteElementString("avg", pp.spt(i).avg.ToString("N"))
                        xw.WriteEndElement()
                    Next

                    xw.WriteEndElement()

                    xw.WriteStartElement("Pools")
                    For i = 0 To pp.ctps - 1
                        xw.WriteStartElement("Pool")
                        xw.WriteElementString("tpl", pp.tps(i).tpl)
                        xw.WriteElementString("tps", pp.tps(i).tps)
                        xw.WriteElementString("amt", pp.tps(i).amt.ToString("N"))
                        xw.WriteElementString("pay", pp.tps(i).pay.ToString("N"))
                        xw.WriteElementString("cnt", pp.tps(i).cnt.ToString("N"))
                        xw.WriteElementString("avg", pp.tps(i).avg.ToString("N"))
                        xw.WriteEndElement()
                    Next
                    xw.WriteEndElement()

                    xw.WriteStartElement("Tracks")
                    For i = 0 To pp.ctid - 1
                        xw.WriteStartElement("Track")
                        xw.WriteElementString("trk", pp.tid(i).trk)
                        xw.WriteElementString("tid", pp.tid(i).tid)
                        xw.WriteElementString("amt", pp.tid(i).amt.ToString("N"))
                        xw.WriteElementString("pay", pp.tid(i).pay.ToString("N"))
                        xw.WriteElementString("cnt", pp.tid(i).cnt.ToString("N"))
                        xw.WriteElementString("avg", pp.tid(i).avg.ToString("N"))
                        xw.WriteEndElement()
                    Next
                    xw.WriteEndElement()

                    ' WriteEndDocument closes any element still open, here the dayReport root.
                    xw.WriteEndDocument()
                    labDayReportStatus.Text = "COMPLETE"

                Catch ex As Exception
                    If (qes.message(3, "FILE", "FILE I/O ERROR")) Then labError.Text = ex.Message
                    labDayReportStatus.Text = "ERROR"
                End Try

            End Using
            Catch ex As Exception
                If (qes.message(3, "FILE", "FILE I/O ERROR")) Then labError.Text = ex.Message
                labDayReportStatus.Text = "ERROR"
            End Try
            ' END OF XML =================================================

        ElseIf (rdoTxt.Checked) Then

            ' START OF TXT =================================================
            Try
            ' FileMode.Create overwrites an existing file or creates a new one, and the
            ' StreamWriter closes the underlying stream when the Using ends.
            Using sw As StreamWriter = New StreamWriter _
                    (File.Open(fnm, FileMode.Create))

                Try
                    ' Each summary group is a heading line followed by four unlabeled values in
                    ' the fixed order A, R, S, T, so a reader of the file relies on line position.
                    sw.WriteLine("Credit")
                    sw.WriteLine(pp.amtA.ToString("N"))
                    sw.WriteLine(pp.amtR.ToString("N"))
                    sw.WriteLine(pp.amtS.ToString("N"))
                    sw.WriteLine(pp.amtT.ToString("N"))

                    sw.WriteLine("Debit")
                    sw.WriteLine(pp.payA.ToString("N"))
                    sw.WriteLine(pp.payR.ToString("N"))
                    sw.WriteLine(pp.payS.ToString("N"))
                    sw.WriteLine(pp.payT.ToString("N"))

                    sw.WriteLine("Count")
                    sw.WriteLine(pp.cntA.ToString("N"))
                    sw.WriteLine(pp.cntR.ToString("N"))
                    sw.WriteLine(pp.cntS.ToString("N"))
                    sw.WriteLine(pp.cntT.ToString("N"))

                    sw.WriteLine("Sports")
                    For i = 0 To pp.cspt - 1
                        ' "F" gives fixed-point text with two decimals and no group separators, so
                        ' commas appear only as field separators in the numeric parts; 1234.5
                        ' becomes "1234.50" and a count of 5 becomes "5.00". The spt text is
                        ' written as it is, without quoting.
                        ot = pp.spt(i).spt & "," & _
                             pp.spt(i).amt.ToString("F") & "," & _
                             pp.spt(i).pay.ToString("F") & "," & _
                             pp.spt(i).cnt.ToString("F") & "," & _
                             pp.spt(i).avg.ToString("F")
                        sw.WriteLine(ot)
                    Next

                    sw.WriteLine("Pools")
                    For i = 0 To pp.ctps - 1
                        ' Pool lines carry six fields: the two text fields tpl and tps, then amt,
                        ' pay, cnt and avg.
                        ot = pp.tps(i).tpl & "," & _
                             pp.tps(i).tps & "," & _
                             pp.tps(i).amt.ToString("F") & "," & _
                             pp.tps(i).pay.ToString("F") & "," & _
                             pp.tps(i).cnt.ToString("F") & "," & _
                             pp.tps(i).avg.ToString("F")
                        sw.WriteLine(ot)
                    Next

                    sw.WriteLine("Tracks")
                    For i = 0 To pp.ctid - 1
                        ' Track lines follow the same six-field shape as pool lines, with trk and
                        ' tid first.
                        ot = pp.tid(i).trk & "," & _
                             pp.tid(i).tid & "," & _
                             pp.tid(i).amt.ToString("F") & "," & _
                             pp.tid(i).pay.ToString("F") & "," & _
                             pp.tid(i).cnt.ToString("F") & "," & _
                             pp.tid(i).avg.ToString("F")
                        sw.WriteLine(ot)
                    Next

                    labDayReportStatus.Text = "COMPLETE"

                Catch ex As Exception
                    If (qes.message(3, "FILE", "FILE I/O ERROR")) Then labError.Text = ex.Message
                    labDayReportStatus.Text = "ERROR"
                End Try

            End Using
            Catch ex As Exception
                If (qes.message(3, "FILE", "FILE I/O ERROR")) Then labError.Text = ex.Message
                labDayReportStatus.Text = "ERROR"
            End Try
            ' END OF TXT =================================================
        End If

        ' This is reached after every branch, because each one catches its own exceptions. If no
        ' radio button is checked, nothing is written and the status label is left as it was.
        Me.Cursor = Cursors.Default
    End Sub
#End Region

End Class
