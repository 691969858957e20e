' Exports a cash report for a date range to an Excel workbook, an XML file or a comma-separated
' text file, depending on which format radio button is checked. setDefaults fills empty export
' settings and selects the matching report and format buttons. exportCashReport fetches the
' transactions through wsd.GetCashReport first. It then asks qualifyFolder for the output path,
' which creates the folder, appends the format's extension and deletes any existing file. An empty
' string from qualifyFolder means failure, and the export stops before writing anything. Status
' and error text are reported through labCashReportStatus and labError.
Imports System.IO
Imports System.Xml
Imports OfficeOpenXml
Imports OfficeOpenXml.Table.PivotTable
Imports System.Drawing
Partial Public Class exportFile
    Inherits System.Windows.Forms.Form

    Sub setDefaults()
        ' Empty settings are replaced with defaults so the Select Case blocks below always have a
        ' value to match. txtPath is only filled here when the saved path was empty.
        If My.Settings.exportPath = "" Then
            My.Settings.exportPath = "c:\exportReports"
            txtPath.Text = "c:\exportReports"
        End If
        If My.Settings.exportForm = "" Then My.Settings.exportForm = "exportTransactions"
        If My.Settings.exportStyle = "" Then My.Settings.exportStyle = "XLS"
        ' A saved report name matching none of these cases leaves every report radio button as it
        ' was.
        Select Case My.Settings.exportForm
            Case "exportVenueList"
                rdoVenueList.Checked = True
            Case "exportCash"
                rdoCashReport.Checked = True
            Case "exportTransactions"
                rdoTransactions.Checked = True
            Case "exportDay"
                rdoDayReport.Checked = True
            Case "exportPools"
                rdoPoolsReport.Checked = True
            Case "exportChannels"
                rdoChannels.Checked = True
            Case "exportCourses"
                rdoCourses.Checked = True
            Case "exportBetsPaid"
                rdoBetsPaid.Checked = True
            Case "exportBets"
                rdoBets.Checked = True
            Case "exportBetSelections"
                rdoBetSelections.Checked = True
            Case "exportSelections"
                rdoSelections.Checked = True
        End Select
        ' Any unrecognised style falls through to Case Else and selects XLS, the same as the
        ' default.
        Select Case My.Settings.exportStyle
            Case "XML"
                rdoXml.Checked = True
            Case "TXT"
                rdoTxt.Checked = True
            Case "XLS"
                rdoXls.Checked = True
            Case Else
                rdoXls.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Builds the full output path from txtPath and the name in nameBox, with the extension chosen
    ''' by the checked format. For example, "c:\exportReports" and "cash" with XLS checked give
    ''' "c:\exportReports\cash.xlsx". Returns String.Empty when a failure is reported.
    ''' </summary>
    Private Function qualifyFolder(ByVal nameBox As TextBox) As String
        Me.Cursor = Cursors.WaitCursor
        Dim folder As String = txtPath.Text
        Dim fname As String = String.Empty
        labError.Text = Nothing
        ' A missing folder is created on demand. The early return here happens only when
        ' qes.message returns True.
        If Not Directory.Exists(folder) Then
            Try
                Directory.CreateDirectory(folder)
            Catch e As Exception
                If qes.message(3, "FILE I/O ERROR", e.Message) Then
                    Return String.Empty
                End If
            End Try
        End If
        ' The separator is added only when missing, so "c:\exportReports" and "c:\exportReports\"
        ' produce the same path.
        If Not folder.EndsWith("\") Then
            folder = folder & "\"
        End If
        folder = folder & nameBox.Text
        If rdoTxt.Checked Then
            ' The extension test is case-insensitive, so a name typed as "Cash.TXT" keeps its own
            ' extension and no ".txt" is added.
            If Not folder.ToLower.EndsWith(".txt") Then
                folder = folder & ".txt"
            End If
        ElseIf rdoXml.Checked Then
            If Not folder.ToLower.EndsWith(".xml") Then
                folder = folder & ".xml"
            End If
        ElseIf rdoXls.Checked Then
            If Not folder.ToLower.EndsWith(".xlsx") Then
                folder = folder & ".xlsx"
            End If
        End If
        ' An existing file with the same name is removed before writing. The text branch opens
        ' with OpenOrCreate, which depends on this delete to start from an empty file.
        If File.Exists(folder) Then
            Try
                File.Delete(folder)
            Catch e As IOException
                If qes.message(3, "FILE", "FILE I/O ERROR") Then
                    labError.Text = e.Message
                End If
                ' A failed delete always returns empty, whatever qes.message returns. labError
                ' receives the exception text only when qes.message returns True.
                Return String.Empty
            End Try
        End If
        Me.Cursor = Cursors.Default
        Return folder
    End Function
    ''' <summary>
    ''' Writes one record per cash-report transaction between sd and ed, using the format chosen by
    ''' the radio buttons. Every format emits the same 22 fields in the same order. The field
    ''' written under "ser" comes from tic().
    ''' </summary>
    Private Sub exportCashReport(ByVal sd As String, ByVal ed As String)
        Me.Cursor = Cursors.WaitCursor
        Dim fname As String = String.Empty
        Dim ln As String = String.Empty
        Dim i As Integer
        Dim rw As Integer
        Dim fg As Boolean = True
        i = 0
        rw = 0

        Dim xmlSettings As New XmlWriterSettings
        xmlSettings.Indent = True
        ' The report is fetched before the path is qualified. As a result, an existing output file
        ' is already deleted by qualifyFolder even when the report turns out to have no
        ' transactions.
        tx = wsd.GetCashReport(org, grp, lid, sd, ed)
        fname = qualifyFolder(txtCashReport)
        If fname = String.Empty Then
            labCashReportStatus.Text = "ERROR"
            Me.Cursor = Cursors.Default
            Return
        End If
        ' With zero transactions no file is written, which also keeps the loops below from running
        ' with an upper bound of -1.
        If tx.ntx = 0 Then
            labCashReportStatus.Text = "NO TRANSACTIONS"
            Me.Cursor = Cursors.Default
            Return
        End If
        If rdoXls.Checked Then
            Dim txt As FileInfo = New FileInfo(fname)
            If txt.Exists Then
                txt.Delete()
                txt = New FileInfo(fname)
            End If
            ' The package is bound to the FileInfo here, and txp.Save writes to that path. The
            ' Using block disposes the package even when an error is caught.
            Using txp As ExcelPackage = New ExcelPackage(txt)
                Try
                    Dim wkst As ExcelWorksheet = txp.Workbook.Worksheets.Add("CASH REPORT")
                    ' Row 1 holds the 22 column names, so data starts at row 2.
                    wkst.Cells(1, 1).Value = "tid"
                    wkst.Cells(1, 2).Value = "trk"
                    wkst.Cells(1, 3).Value = "dat"
                    wkst.Cells(1, 4).Value = "ser"
                    wkst.Cells(1, 5).Value = "rac"
                    wkst.Cells(1, 6).Value = "exr"
                    wkst.Cells(1, 7).Value = "dol"
                    wkst.Cells(1, 8).Value = "won"
                    wkst.Cells(1, 9).Value = "tps"
                    wkst.Cells(1, 10).Value = "txt"
                    wkst.Cells(1, 11).Value = "amt"
                    wkst.Cells(1, 12).Value = "pay"
                    wkst.Cells(1, 13).Value = "rfd"
                    wkst.Cells(1, 14).Value = "stx"
                    wkst.Cells(1, 15).Value = "wtx"
                    wkst.Cells(1, 16).Value = "cdt"
                    wkst.Cells(1, 17).Value = "ctm"
                    wkst.Cells(1, 18).Value = "sts"
                    wkst.Cells(1, 19).Value = "flg"
                    wkst.Cells(1, 20).Value = "spt"
                    wkst.Cells(1, 21).Value = "ven"
                    wkst.Cells(1, 22).Value = "vns"
                    For i = 0 To CInt(tx.ntx - 1)
                        ' Transaction i goes to row i + 2. For example, three transactions fill
                        ' rows 2, 3 and 4.
                        rw = i + 2
                        wkst.Cells(rw, 1).Value = tx.trx(i).tid()
                        wkst.Cells(rw, 2).Value = tx.trx(i).trk()
                        wkst.Cells(rw, 3).Value = tx.trx(i).dat()
                        wkst.Cells(rw, 4).Value = tx.trx(i).tic()
                        wkst.Cells(rw, 5).Value = tx.trx(i).rac()
                        wkst.Cells(rw, 6).Value = tx.trx(i).exr()
                        wkst.Cells(rw, 7).Value = tx.trx(i).dol()
                        wkst.Cells(rw, 8).Value = tx.trx(i).won()
                        wkst.Cells(rw, 9).Value = tx.trx(i).tps()
                        wkst.Cells(rw, 10).Value = tx.trx(i).txt()
                        wkst.Cells(rw, 11).Value = tx.trx(i).amt()
                        wkst.Cells(rw, 12).Value = tx.trx(i).pay()
                        wkst.Cells(rw, 13).Value = tx.trx(i).rfd()
                        wkst.Cells(rw, 14).Value = tx.trx(i).stx()
                        wkst.Cells(rw, 15).Value = tx.trx(i).wtx()
                        wkst.Cells(rw, 16).Value = tx.trx(i).cdt()
                        wkst.Cells(rw, 17).Value = tx.trx(i).ctm()
                        wkst.Cells(rw, 18).Value = tx.trx(i).sts()
                        wkst.Cells(rw, 19).Value = tx.trx(i).flg()
                        wkst.Cells(rw, 20).Value = tx.trx(i).spt()
                        wkst.Cells(rw, 21).Value = tx.trx(i).ven()
                        wkst.Cells(rw, 22).Value = tx.trx(i).vns()
                    Next
                    wkst.Cells.AutoFitColumns()
                    ' *** add some styling to the first rows
                    ' Format the header cell range A1:E1 (Column 1 - 5, Row 1)
                    Using r As ExcelRange = wkst.Cells(1, 1, 1, 5)
                        ' Only the cell range from column 1 to 5 of row 1, fixed in the Using
                        ' statement above, gets this bold white-on-dark-blue style.
                        r.Style.Font.Bold = True
                        r.Style.Fill.PatternType = Style.ExcelFillStyle.Solid
                        r.Style.Fill.BackgroundColor.SetColor(Color.DarkBlue)
                        r.Style.Font.Color.SetColor(Color.White)
                    End Using

                    wkst.Cells.AutoFitColumns(0)
                    ' For ATR and UKT, the header shows the sd and ed passed in reformatted as
                    ' dd-MM-yyyy. DateTime.Parse reads them in the current culture.
                    If cmy.ToUpper = "ATR" Or cmy.ToUpper = "UKT" Then
                        ' The report was already fetched with the original sd and ed strings, so
                        ' reassigning them here changes only the printed header text.
                        sd = DateTime.Parse(sd).ToString("dd-MM-yyyy")
                        ed = DateTime.Parse(ed).ToString("dd-MM-yyyy")
                    End If
                    wkst.HeaderFooter.OddHeader.CenteredText = "CASH REPORT     " & sd & "  -  " & ed
                    ' PageNumber, NumberOfPages, SheetName, FilePath and FileName are
                    ' header/footer field codes that Excel fills in when the page is shown or
                    ' printed.
                    wkst.HeaderFooter.OddFooter.RightAlignedText = String.Format("Page {0} of {1}", ExcelHeaderFooter.PageNumber, ExcelHeaderFooter.NumberOfPages)
                    wkst.HeaderFooter.OddFooter.CenteredText = ExcelHeaderFooter.SheetName
                    wkst.HeaderFooter.OddFooter.LeftAlignedText = ExcelHeaderFooter.FilePath & ExcelHeaderFooter.FileName
                    ' The sheet opens in page layout view, so the header and footer are visible on
                    ' screen.
                    wkst.View.PageLayoutView = True
                    'set some document properties
                    txp.Workbook.Properties.Title = "CASH REPORT"
                    txp.Workbook.Properties.Author = "Sylavik, Inc."
                    txp.Workbook.Properties.Comments = "Excel 2007 workbook"
                    txp.Workbook.Properties.Company = "Sylavik, Inc."

                    'save our new workbook and we are done!
                    txp.Save()
                    ' COMPLETE is set only after Save returns without throwing, so a failed save
                    ' shows ERROR instead.
                    labCashReportStatus.Text = "COMPLETE"
                Catch e As Exception
                    If qes.message(3, "FILE", "FILE I/O ERROR") Then
                        labError.Text = e.Message
                    End If
                    labCashReportStatus.Text = "ERROR"
                End Try
            End Using
        ElseIf rdoXml.Checked Then
            ' The outer Try catches failures in creating the writer itself, such as an unwritable
            ' path. The inner Try handles IOException while writing the elements.
            Try
            Using xml As XmlWriter = XmlWriter.Create(fname, xmlSettings)
                Try
                    ' The output is one "transactions" root element, with a "transaction" child
                    ' per record containing 22 text elements. Indentation comes from xmlSettings.
                    xml.WriteStartDocument()
                    xml.WriteStartElement("transactions")
                    For i = 0 To CInt(tx.ntx - 1)
                        xml.WriteStartElement("transaction")
                        xml.WriteElementString("tid", tx.trx(i).tid())
                        xml.WriteElementString("trk", tx.trx(i).trk())
                        xml.WriteElementString("dat", tx.trx(i).dat())
                        xml.WriteElementString("ser", tx.trx(i).tic())
                        xml.WriteElementString("rac", tx.trx(i).rac())
                        xml.WriteElementString("exr", tx.trx(i).exr())
                        xml.WriteElementString("dol", tx.trx(i).dol())
                        xml.WriteElementString("won", tx.trx(i).won())
                        xml.WriteElementString("tps", tx.trx(i).tps())
                        xml.WriteElementString("txt", tx.trx(i).txt())
                        xml.WriteElementString("amt", tx.trx(i).amt())
                        xml.WriteElementString("pay", tx.trx(i).pay())
                        xml.WriteElementString("rfd", tx.trx(i).rfd())
                        xml.WriteElementString("stx", tx.trx(i).stx())
                        xml.WriteElementString("wtx", tx.trx(i).wtx())
                        xml.WriteElementString("cdt", tx.trx(i).cdt())
                        xml.WriteElementString("ctm", tx.trx(i).ctm())
                        xml.WriteElementString("sts", tx.trx(i).sts())
                        xml.WriteElementString("flg", tx.trx(i).flg())
                        xml.WriteElementString("spt", tx.trx(i).spt())
                        xml.WriteElementString("ven", tx.trx(i).ven())
                        xml.WriteElementString("vns", tx.trx(i).vns())
                        ' This closes the current "transaction" element. The call after the loop
                        ' closes the "transactions" root.
                        xml.WriteEndElement()
                    Next
                    xml.WriteEndElement()
                    ' The document is completed before the Using block disposes the writer, which
                    ' flushes it to the file.
                    xml.WriteEndDocument()
                    labCashReportStatus.Text = "COMPLETE"
                Catch e As IOException
                    If qes.message(3, "FILE", "FILE I/O ERROR") Then
                        labError.Text = e.Message
                    End If
                    labCashReportStatus.Text = "ERROR"
                End Try
            End Using
            Catch e As Exception
                If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = e.Message
                labCashReportStatus.Text = "ERROR"
            End Try
        ElseIf rdoTxt.Checked Then
            ' As in the XML branch, the outer Try covers opening the file and the inner Try covers
            ' IOException during writing.
            Try
            ' The StreamWriter wraps the stream from File.Open, so disposing the writer at End
            ' Using also closes the file.
            Using txt As StreamWriter = New StreamWriter(File.Open(fname, FileMode.OpenOrCreate))
                Try
                    ' No header line is written. Each line is the 22 fields joined by commas, in
                    ' the same order as the Excel columns.
                    For i = 0 To CInt(tx.ntx - 1)
                        ln = tx.trx(i).tid() & ","
                        ln = ln & tx.trx(i).trk() & ","
                        ln = ln & tx.trx(i).dat() & ","
                        ln = ln & tx.trx(i).tic() & ","
                        ln = ln & tx.trx(i).rac() & ","
                        ln = ln & tx.trx(i).exr() & ","
                        ln = ln & tx.trx(i).dol() & ","
                        ln = ln & tx.trx(i).won() & ","
                        ln = ln & tx.trx(i).tps() & ","
                        ' Commas inside txt() are rewritten so the field cannot split into extra
                        ' columns. ",WT," becomes "/" first, then any remaining comma becomes "-".
                        ' For example, "A,WT,B,C" becomes "A/B-C".
                        ln = ln & tx.trx(i).txt().Replace(",WT,", "/").Replace(",", "-") & ","
                        ln = ln & tx.trx(i).amt() & ","
                        ln = ln & tx.trx(i).pay() & ","
                        ln = ln & tx.trx(i).rfd() & ","
                        ln = ln & tx.trx(i).stx() & ","
                        ln = ln & tx.trx(i).wtx() & ","
                        ln = ln & tx.trx(i).cdt() & ","
                        ln = ln & tx.trx(i).ctm() & ","
                        ln = ln & tx.trx(i).sts() & ","
                        ln = ln & tx.trx(i).flg() & ","
                        ln = ln & tx.trx(i).spt() & ","
                        ln = ln & tx.trx(i).ven() & ","
                        ' The last field has no trailing comma, so every line has exactly 21
                        ' separators when no other field contains a comma.
                        ln = ln & tx.trx(i).vns()
                        txt.WriteLine(ln)
                    Next
                    labCashReportStatus.Text = "COMPLETE"
                Catch e As IOException
                    If qes.message(3, "FILE", "FILE I/O ERROR") Then
                        labError.Text = e.Message
                    End If
                    labCashReportStatus.Text = "ERROR"
                End Try
            End Using
            Catch e As Exception
                If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = e.Message
                labCashReportStatus.Text = "ERROR"
            End Try
        End If
        ' The wait cursor is reset here on the normal path and after any caught error in the three
        ' format branches.
        Me.Cursor = Cursors.Default
    End Sub

End Class
