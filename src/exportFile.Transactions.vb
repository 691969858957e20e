' Exports the transactions that wsd.GetTransactions returns for a start and end date to a file, in
' one of three formats chosen by radio buttons: an xlsx worksheet built with EPPlus, an indented
' XML document, or comma-joined text lines. One method handles everything. It loads the records
' into the shared tx field and resolves the target path with qualifyFolder. It stops early on an
' empty path or zero records, then tests rdoXls, rdoXml and rdoTxt in that order. Each branch
' masks the first five characters of tic, reports the result in labTransactionStatus, and sends
' exceptions to qes.message and labError.
Imports softgroup.NetResize
Imports System.IO
Imports System.Xml
Imports OfficeOpenXml  'EPPlus
Imports OfficeOpenXml.Style
Partial Public Class exportFile
    Inherits System.Windows.Forms.Form

#Region " SHARED ROUTINES "
    ''' <summary>
    ''' sd and ed go unchanged to GetTransactions. In the spreadsheet branch only, they may be
    ''' reformatted for the page header. rn and nr are shared by the loops of all three branches.
    ''' </summary>
    Private Sub exportTransactions(ByVal sd As String, ByVal ed As String)
        Me.Cursor = Cursors.WaitCursor
        Dim flName As String
        Dim rwc As String
        Dim rn As Integer = 0
        Dim nr As Integer = 0
        flName = String.Empty
        rwc = String.Empty
        Dim xSettingsTX As XmlWriterSettings = New XmlWriterSettings
        xSettingsTX.Indent = True
        ' The records are fetched before the output path is checked, so the service call runs even
        ' when the path later proves empty.
        tx = wsd.GetTransactions(lid, org, grp, sd, ed)
        ' qualifyFolder signals failure by returning an empty string. That case ends the export
        ' with an ERROR status and restores the cursor.
        flName = qualifyFolder(txtTransactions)
        If flName = String.Empty Then
            labTransactionStatus.Text = "ERROR"
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' ntx is the loop bound in every branch. trx must hold at least ntx entries, and zero
        ' means no file is created or overwritten.
        If tx.ntx = 0 Then
            labTransactionStatus.Text = "NO TRANSACTIONS"
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' Only the first checked format is written. If none is checked, nothing is written and the
        ' status label is left as it was.
        If rdoXls.Checked = True Then
            Dim excelFile As New FileInfo(flName)
            ' ExcelPackage opens an existing file rather than starting a new one, so a leftover
            ' workbook would already hold a TRANSACTIONS sheet. Deleting it and building a fresh
            ' FileInfo gives an empty package. The old file is gone even if the export later
            ' fails.
            If excelFile.Exists Then
                excelFile.Delete()
                excelFile = New FileInfo(flName)

            End If
            ' The Using block disposes the package on both success and exception. The file is
            ' written only by Save further down.
            Using objXLPackage As New ExcelPackage(excelFile)

                Dim objXLWorksheet As ExcelWorksheet = Nothing
                Try
                    objXLWorksheet = objXLPackage.Workbook.Worksheets.Add("TRANSACTIONS")

                    ' Arial 6 applies to every cell, header and data alike.
                    objXLWorksheet.Cells.Style.Font.Name = "Arial"
                    objXLWorksheet.Cells.Style.Font.Size = 6
                    ' These fixed widths are replaced when AutoFitColumns runs after the data is
                    ' filled in.
                    objXLWorksheet.Column(1).Width = 15
                    objXLWorksheet.Column(2).Width = 40
                    objXLWorksheet.Column(3).Width = 20
                    objXLWorksheet.Column(4).Width = 30
                    objXLWorksheet.Column(5).Width = 10
                    objXLWorksheet.Column(6).Width = 10
                    objXLWorksheet.Column(7).Width = 10
                    objXLWorksheet.Column(8).Width = 10
                    objXLWorksheet.Column(9).Width = 10
                    objXLWorksheet.Column(10).Width = 10
                    objXLWorksheet.Column(11).Width = 10
                    objXLWorksheet.Column(12).Width = 10
                    objXLWorksheet.Column(13).Width = 10
                    objXLWorksheet.Column(14).Width = 10
                    objXLWorksheet.Column(15).Width = 10
                    objXLWorksheet.Column(16).Width = 10
                    objXLWorksheet.Column(17).Width = 10
                    objXLWorksheet.Column(18).Width = 30
                    objXLWorksheet.Column(19).Width = 20
                    objXLWorksheet.Column(20).Width = 20
                    objXLWorksheet.Column(21).Width = 40
                    objXLWorksheet.Column(22).Width = 40

                    ' Row 1 holds 22 short code labels that match the record fields below. The
                    ' "ser" column holds the masked tic value, not a field named ser.
                    objXLWorksheet.Cells(1, 1).Value = "tid"
                    objXLWorksheet.Cells(1, 2).Value = "trk"
                    objXLWorksheet.Cells(1, 3).Value = "dat"
                    objXLWorksheet.Cells(1, 4).Value = "ser"
                    objXLWorksheet.Cells(1, 5).Value = "rac"
                    objXLWorksheet.Cells(1, 6).Value = "exr"
                    objXLWorksheet.Cells(1, 7).Value = "dol"
                    objXLWorksheet.Cells(1, 8).Value = "won"
                    objXLWorksheet.Cells(1, 9).Value = "tps"
                    objXLWorksheet.Cells(1, 10).Value = "txt"
                    objXLWorksheet.Cells(1, 11).Value = "amt"
                    objXLWorksheet.Cells(1, 12).Value = "pay"
                    objXLWorksheet.Cells(1, 13).Value = "rfd"
                    objXLWorksheet.Cells(1, 14).Value = "stx"
                    objXLWorksheet.Cells(1, 15).Value = "wtx"
                    objXLWorksheet.Cells(1, 16).Value = "cdt"
                    objXLWorksheet.Cells(1, 17).Value = "ctm"
                    objXLWorksheet.Cells(1, 18).Value = "sts"
                    objXLWorksheet.Cells(1, 19).Value = "flg"
                    objXLWorksheet.Cells(1, 20).Value = "spt"
                    objXLWorksheet.Cells(1, 21).Value = "ven"
                    objXLWorksheet.Cells(1, 22).Value = "vns"

                    For rn = 0 To tx.ntx - 1
                        ' Data starts on row 2 below the header, so record rn lands on row rn + 2.
                        ' For example, record 0 goes to row 2 and record 9 to row 11.
                        nr = rn + 2
                        objXLWorksheet.Cells(nr, 1).Value = tx.trx(rn).tid
                        objXLWorksheet.Cells(nr, 2).Value = tx.trx(rn).trk
                        objXLWorksheet.Cells(nr, 3).Value = tx.trx(rn).dat
                        ' The first five characters of tic become asterisks and the rest is kept.
                        ' For example, "ABCDEFGHIJ" becomes "*****FGHIJ". A tic shorter than five
                        ' characters throws, the Catch reports ERROR, and Save is never reached.
                        objXLWorksheet.Cells(nr, 4).Value = "*****" & tx.trx(rn).tic.Substring(5)
                        objXLWorksheet.Cells(nr, 5).Value = tx.trx(rn).rac
                        objXLWorksheet.Cells(nr, 6).Value = tx.trx(rn).exr
                        objXLWorksheet.Cells(nr, 7).Value = tx.trx(rn).dol
                        objXLWorksheet.Cells(nr, 8).Value = tx.trx(rn).won
                        objXLWorksheet.Cells(nr, 9).Value = tx.trx(rn).tps
                        objXLWorksheet.Cells(nr, 10).Value = tx.trx(rn).txt
                        objXLWorksheet.Cells(nr, 11).Value = tx.trx(rn).amt
                        objXLWorksheet.Cells(nr, 12).Value = tx.trx(rn).pay
                        objXLWorksheet.Cells(nr, 13).Value = tx.trx(rn).rfd
                        objXLWorksheet.Cells(nr, 14).Value = tx.trx(rn).stx
                        objXLWorksheet.Cells(nr, 15).Value = tx.trx(rn).wtx
                        objXLWorksheet.Cells(nr, 16).Value = tx.trx(rn).cdt
                        objXLWorksheet.Cells(nr, 17).Value = tx.trx(rn).ctm
                        objXLWorksheet.Cells(nr, 18).Value = tx.trx(rn).sts
                        objXLWorksheet.Cells(nr, 19).Value = tx.trx(rn).flg
                        objXLWorksheet.Cells(nr, 20).Value = tx.trx(rn).spt
                        objXLWorksheet.Cells(nr, 21).Value = tx.trx(rn).ven
                        objXLWorksheet.Cells(nr, 22).Value = tx.trx(rn).vns
                    Next

                    ' The range covers A1 through V1, exactly the 22 header cells. Bold white text
                    ' on dark blue sets them apart from the data.
                    Using objXLRange As ExcelRange = objXLWorksheet.Cells(1, 1, 1, 22)
                        objXLRange.Style.Font.Bold = True
                        objXLRange.Style.Fill.PatternType = ExcelFillStyle.Solid
                        objXLRange.Style.Fill.BackgroundColor.SetColor(Color.DarkBlue)
                        objXLRange.Style.Font.Color.SetColor(Color.White)

                    End Using
                    ' Every column width is recomputed from its content with a minimum of 0,
                    ' overriding the widths set earlier.
                    objXLWorksheet.Cells.AutoFitColumns(0)  'Autofit columns for all cells
                    ' For these two cmy values, the header dates from the sd and ed arguments are
                    ' rewritten as day-month-year. Date.Parse
                    ' uses the current culture, and a value it cannot read throws into the Catch.
                    If cmy.ToUpper = "ATR" Or cmy.ToUpper = "UKT" Then
                        sd = Date.Parse(sd).ToString("dd-MM-yyyy")
                        ed = Date.Parse(ed).ToString("dd-MM-yyyy")
                    End If

                    ' This line must come after the date rewrite above, because it uses whatever
                    ' sd and ed hold at this point.
                    objXLWorksheet.HeaderFooter.OddHeader.CenteredText = "TRANSACTIONS    " & sd & "  -  " & ed
                    ' PageNumber, NumberOfPages, SheetName, FilePath and FileName are EPPlus
                    ' codes. The values are filled in when the sheet is printed or shown in page
                    ' layout, not when the file is built.
                    objXLWorksheet.HeaderFooter.OddFooter.RightAlignedText = String.Format("Page {0} of {1}", ExcelHeaderFooter.PageNumber, ExcelHeaderFooter.NumberOfPages)
                    objXLWorksheet.HeaderFooter.OddFooter.CenteredText = ExcelHeaderFooter.SheetName
                    objXLWorksheet.HeaderFooter.OddFooter.LeftAlignedText = ExcelHeaderFooter.FilePath + ExcelHeaderFooter.FileName

                    ' Landscape orientation gives the 22 columns more room across the printed
                    ' page.
                    objXLWorksheet.PrinterSettings.Orientation = eOrientation.Landscape
                    objXLWorksheet.View.PageLayoutView = True

                    'Set some document properties
                    objXLPackage.Workbook.Properties.Title = "TRANSACTIONS"
                    objXLPackage.Workbook.Properties.Author = "Example Software Ltd."
                    objXLPackage.Workbook.Properties.Comments = "Excel 2007 workbook"
                    objXLPackage.Workbook.Properties.Company = "Example Software Ltd."
                    ' Save is the only step that writes the workbook to disk. Any exception before
                    ' it leaves no new file.
                    objXLPackage.Save()
                    labTransactionStatus.Text = "COMPLETE"

                Catch exceptionVariable As Exception

                    ' The error text goes to labError only when qes.message returns True. The
                    ' status label is set to ERROR either way.
                    If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = exceptionVariable.Message
                    labTransactionStatus.Text = "ERROR"

                End Try

            End Using

        ElseIf rdoXml.Checked = True Then
            Try
                ' XmlWriter.Create replaces an existing file at flName. The Indent setting made at
                ' the start applies only in this branch.
                Using writer As XmlWriter = XmlWriter.Create(flName, xSettingsTX)
                    writer.WriteStartDocument()
                    ' The root element "transaction" holds seven batch-level elements taken from
                    ' tx. These are followed by one "transactions" element per record, each with
                    ' 35 children in alphabetical tag order.
                    writer.WriteStartElement("transaction")
                    writer.WriteElementString("cid", tx.cid)
                    writer.WriteElementString("cmy", tx.cmy)
                    writer.WriteElementString("exm", tx.exm)
                    writer.WriteElementString("grp", tx.grp)
                    writer.WriteElementString("lid", tx.lid)
                    writer.WriteElementString("org", tx.org)
                    writer.WriteElementString("ven", tx.ven)

                    For rn = 0 To tx.ntx - 1
                        writer.WriteStartElement("transactions")
                        writer.WriteElementString("amt", tx.trx(rn).amt)
                        writer.WriteElementString("bal", tx.trx(rn).bal)
                        writer.WriteElementString("box", tx.trx(rn).box)
                        writer.WriteElementString("btm", tx.trx(rn).btm)
                        writer.WriteElementString("cdt", tx.trx(rn).cdt)
                        writer.WriteElementString("cid", tx.trx(rn).cid)
                        writer.WriteElementString("cmy", tx.trx(rn).cmy)
                        writer.WriteElementString("cnt", tx.trx(rn).cnt)
                        writer.WriteElementString("ctm", tx.trx(rn).ctm)
                        writer.WriteElementString("dat", tx.trx(rn).dat)
                        writer.WriteElementString("dol", tx.trx(rn).dol)
                        writer.WriteElementString("exm", tx.trx(rn).exm)
                        writer.WriteElementString("exr", tx.trx(rn).exr)
                        writer.WriteElementString("flg", tx.trx(rn).flg)
                        writer.WriteElementString("grp", tx.trx(rn).grp)
                        writer.WriteElementString("ldx", tx.trx(rn).ldx)
                        writer.WriteElementString("lid", tx.trx(rn).lid)
                        writer.WriteElementString("org", tx.trx(rn).org)
                        writer.WriteElementString("pay", tx.trx(rn).pay)
                        ' The tag here is "ray" but its value is rac, so any reader of the file
                        ' must look for "ray".
                        writer.WriteElementString("ray", tx.trx(rn).rac)
                        writer.WriteElementString("rfd", tx.trx(rn).rfd)
                        ' This uses the same masking as the spreadsheet, with the same failure on
                        ' a tic shorter than five characters. It is caught below with the same
                        ' status handling.
                        writer.WriteElementString("ser", "*****" & tx.trx(rn).tic.Substring(5))
                        writer.WriteElementString("sig", tx.trx(rn).sig)
                        writer.WriteElementString("spt", tx.trx(rn).spt)
                        writer.WriteElementString("sts", tx.trx(rn).sts)
                        writer.WriteElementString("stx", tx.trx(rn).stx)
                        writer.WriteElementString("tid", tx.trx(rn).tid)
                        writer.WriteElementString("tps", tx.trx(rn).tps)
                        writer.WriteElementString("trk", tx.trx(rn).trk)
                        writer.WriteElementString("txt", tx.trx(rn).txt)
                        writer.WriteElementString("ven", tx.trx(rn).ven)
                        writer.WriteElementString("vns", tx.trx(rn).vns)
                        writer.WriteElementString("w2g", tx.trx(rn).w2g)
                        writer.WriteElementString("won", tx.trx(rn).won)
                        writer.WriteElementString("wtx", tx.trx(rn).wtx)
                        ' This closes the per-record "transactions" element. The two calls after
                        ' the loop close the root element and the document.
                        writer.WriteEndElement()
                    Next
                    writer.WriteEndElement()
                    writer.WriteEndDocument()
                End Using
                labTransactionStatus.Text = "COMPLETE"
            Catch FileIOError As Exception
                If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = FileIOError.Message
                labTransactionStatus.Text = "ERROR"
            End Try

        ElseIf rdoTxt.Checked = True Then
            Try
                ' FileMode.Create truncates an existing file, so an earlier export at the same
                ' path is overwritten.
                Using SW1 As New StreamWriter(File.Open(flName, FileMode.Create))
                    ' The file starts with seven header lines, one value per line, in the same
                    ' order as the XML header elements.
                    SW1.WriteLine(tx.cid)
                    SW1.WriteLine(tx.cmy)
                    SW1.WriteLine(tx.exm)
                    SW1.WriteLine(tx.grp)
                    SW1.WriteLine(tx.lid)
                    SW1.WriteLine(tx.org)
                    SW1.WriteLine(tx.ven)

                    For rn = 0 To tx.ntx - 1
                        ' Each record line is rebuilt from scratch because this assignment does
                        ' not append. The 35 fields follow the XML tag order, each followed by a
                        ' comma, so every line ends with a trailing comma. Values are not quoted,
                        ' so a comma inside a value adds a field.
                        rwc = tx.trx(rn).amt & ","
                        rwc = rwc & tx.trx(rn).bal & ","
                        rwc = rwc & tx.trx(rn).box & ","
                        rwc = rwc & tx.trx(rn).btm & ","
                        rwc = rwc & tx.trx(rn).cdt & ","
                        rwc = rwc & tx.trx(rn).cid & ","
                        rwc = rwc & tx.trx(rn).cmy & ","
                        rwc = rwc & tx.trx(rn).cnt & ","
                        rwc = rwc & tx.trx(rn).ctm & ","
                        rwc = rwc & tx.trx(rn).dat & ","
                        rwc = rwc & tx.trx(rn).dol & ","
                        rwc = rwc & tx.trx(rn).exm & ","
                        rwc = rwc & tx.trx(rn).exr & ","
                        rwc = rwc & tx.trx(rn).flg & ","
                        rwc = rwc & tx.trx(rn).grp & ","
                        rwc = rwc & tx.trx(rn).ldx & ","
                        rwc = rwc & tx.trx(rn).lid & ","
                        rwc = rwc & tx.trx(rn).org & ","
                        rwc = rwc & tx.trx(rn).pay & ","
                        rwc = rwc & tx.trx(rn).rac & ","
                        rwc = rwc & tx.trx(rn).rfd & ","
                        ' The masked tic sits in the position where the XML branch writes "ser".
                        rwc = rwc & "*****" & tx.trx(rn).tic.Substring(5) & ","
                        rwc = rwc & tx.trx(rn).sig & ","
                        rwc = rwc & tx.trx(rn).spt & ","
                        rwc = rwc & tx.trx(rn).sts & ","
                        rwc = rwc & tx.trx(rn).stx & ","
                        rwc = rwc & tx.trx(rn).tid & ","
                        rwc = rwc & tx.trx(rn).tps & ","
                        rwc = rwc & tx.trx(rn).trk & ","
                        rwc = rwc & tx.trx(rn).txt & ","
                        rwc = rwc & tx.trx(rn).ven & ","
                        rwc = rwc & tx.trx(rn).vns & ","
                        rwc = rwc & tx.trx(rn).w2g & ","
                        rwc = rwc & tx.trx(rn).won & ","
                        rwc = rwc & tx.trx(rn).wtx & ","
                        ' WriteLine adds the line terminator after the trailing comma.
                        SW1.WriteLine(rwc)
                    Next
                End Using
                labTransactionStatus.Text = "COMPLETE"
            Catch FileIOError As Exception
                If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = FileIOError.Message
                labTransactionStatus.Text = "ERROR"
            End Try

        End If
        ' This line is reached after any branch, or when no format is checked, because each branch
        ' catches its own exceptions. The early exits above restore the cursor themselves.
        Me.Cursor = Cursors.Default

    End Sub


#End Region
End Class
