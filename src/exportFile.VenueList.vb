' Exports the terminal list from wsd.GetTerminals(lid, org, grp) as an Excel workbook, an indented
' XML document or comma-separated text, chosen by which radio button is checked. The list goes
' into the form-level field ts, and the path comes from qualifyFolder. The method stops early,
' setting labVenueListStatus, when the path is empty or no terminals come back. Each format writes
' the same fields per terminal in the same order and reports COMPLETE or ERROR, while qes.message
' decides whether an exception message also reaches labError.
Imports System.IO
Imports System.Xml
Imports OfficeOpenXml
Imports OfficeOpenXml.Style

Partial Public Class exportFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the venue export for the file named in txtVenueList, writing ts.cnt terminals in the
    ''' selected format.
    ''' </summary>
    Private Sub exportVenueList()

        ' The wait cursor is reset to the default before each early exit and at the end of the
        ' method.
        Me.Cursor = Cursors.WaitCursor

        Dim sv As Integer
        Dim rows As Integer
        Dim rec As String = String.Empty
        Dim fileName As String = String.Empty
        Dim includeFlag As Boolean = False

        sv = 0
        rows = 0
        ' Only the XML branch uses these settings; Indent puts each element on its own line.
        Dim xmlSettings As New System.Xml.XmlWriterSettings()
        xmlSettings.Indent = True

        ' The fetch runs before the path check because ts.cnt is needed in the same If chain.
        ts = wsd.GetTerminals(lid, org, grp)

        ' An empty result from qualifyFolder is treated as an unusable path.
        fileName = qualifyFolder(txtVenueList)
        If fileName = String.Empty Then
            labVenueListStatus.Text = "ERROR"
            Me.Cursor = Cursors.Default
            Exit Sub
        ElseIf ts.cnt = 0 Then
            labVenueListStatus.Text = "NO VENUES"
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Only one format branch runs; if no radio button is checked, nothing is written and the
        ' status label is left as it was.
        If rdoXls.Checked Then

            Dim newFile As New FileInfo(fileName)
            ' An existing file is deleted so that ExcelPackage starts an empty workbook instead of
            ' loading the old one, where adding a second VENUE LIST sheet would fail.
            If newFile.Exists Then
                newFile.Delete()     ' ensures we create a new workbook
                ' A fresh FileInfo is created so the package sees the file as absent rather than
                ' relying on the old instance's state.
                newFile = New FileInfo(fileName)
            End If

            Using pck As New ExcelPackage(newFile)

                Try
                    Dim ws As ExcelWorksheet = pck.Workbook.Worksheets.Add("VENUE LIST")
                    ws.Cells(1, 1).Value = "grp"
                    ws.Cells(1, 2).Value = "pwd"
                    ws.Cells(1, 3).Value = "ven"
                    ws.Cells(1, 4).Value = "lid"
                    ws.Cells(1, 5).Value = "typ"
                    ' Header columns mirror the data columns below, so flg lands in column 6 or
                    ' column 8.
                    If includeFlag Then
                        ws.Cells(1, 6).Value = "acc"
                        ws.Cells(1, 7).Value = "pin"
                        ws.Cells(1, 8).Value = "flg"
                    Else
                        ws.Cells(1, 6).Value = "flg"
                    End If

                    For sv = 0 To ts.cnt - 1
                        ' Row 1 holds the headers, so terminal sv=0 goes to row 2 and the last
                        ' terminal goes to row ts.cnt+1.
                        rows = sv + 2
                        ws.Cells(rows, 1).Value = ts.trm(sv).grp
                        ws.Cells(rows, 2).Value = ts.trm(sv).pwd
                        ws.Cells(rows, 3).Value = ts.trm(sv).ven
                        ws.Cells(rows, 4).Value = ts.trm(sv).lid
                        ws.Cells(rows, 5).Value = ts.trm(sv).typ
                        If includeFlag Then
                            ws.Cells(rows, 6).Value = ts.trm(sv).acc
                            ws.Cells(rows, 7).Value = ts.trm(sv).pin
                            ws.Cells(rows, 8).Value = ts.trm(sv).flg
                        Else
                            ws.Cells(rows, 6).Value = ts.trm(sv).flg
                        End If
                    Next

                    ws.Cells.AutoFitColumns()
                    Using rng As ExcelRange = ws.Cells(1, 1, 1, 5)
                        rng.Style.Font.Bold = True
                        rng.Style.Fill.PatternType = ExcelFillStyle.Solid
                        rng.Style.Fill.BackgroundColor.SetColor(System.Drawing.Color.DarkBlue)
                        rng.Style.Font.Color.SetColor(System.Drawing.Color.White)
                    End Using

                    ' Columns are fitted again after the header row is made bold.
                    ws.Cells.AutoFitColumns(0)
                    ws.HeaderFooter.OddHeader.CenteredText = "VENUE LIST"
                    ' These placeholders are filled in by Excel when the sheet is printed or shown
                    ' in page layout.
                    ws.HeaderFooter.OddFooter.RightAlignedText = String.Format("Page {0} of {1}", ExcelHeaderFooter.PageNumber, ExcelHeaderFooter.NumberOfPages)
                    ws.HeaderFooter.OddFooter.CenteredText = ExcelHeaderFooter.SheetName
                    ws.HeaderFooter.OddFooter.LeftAlignedText = ExcelHeaderFooter.FilePath & ExcelHeaderFooter.FileName
                    ws.View.PageLayoutView = True
                    ' set some document properties
                    pck.Workbook.Properties.Title = "VENUE LIST"
                    pck.Workbook.Properties.Author = "Sylavik, Inc."
                    pck.Workbook.Properties.Comments = "Excel 2007 workbook"
                    pck.Workbook.Properties.Company = "Sylavik, Inc."
                    ' save the new spreadsheet
                    pck.Save()
                    labVenueListStatus.Text = "COMPLETE"

                Catch ioExcp As Exception
                    If qes.message(3, "FILE", "FILE I/O ERROR") Then
                        labError.Text = ioExcp.Message
                    End If
                    labVenueListStatus.Text = "ERROR"
                End Try

            End Using

        ElseIf rdoXml.Checked Then
            'use XmlWriter to write the document 
            Try
            ' The outer Try also covers XmlWriter.Create and disposal, while the inner one catches
            ' only IOException raised during writing.
            Using writer As XmlWriter = XmlWriter.Create(fileName, xmlSettings)

                Try

                    writer.WriteStartDocument()
                    ' The root element is terminals, and each terminal becomes a child element
                    ' holding one element per field.
                    writer.WriteStartElement("terminals")

                    For sv = 0 To ts.cnt - 1
                        writer.WriteStartElement("terminal")
                        writer.WriteElementString("grp", ts.trm(sv).grp)
                        writer.WriteElementString("pwd", ts.trm(sv).pwd)
                        writer.WriteElementString("ven", ts.trm(sv).ven)
                        writer.WriteElementString("lid", ts.trm(sv).lid)
                        writer.WriteElementString("typ", ts.trm(sv).typ)
                        If includeFlag Then
                            writer.WriteElementString("acc", ts.trm(sv).acc)
                            writer.WriteElementString("pin", ts.trm(sv).pin)
                            writer.WriteElementString("flg", ts.trm(sv).flg)
                        Else
                            writer.WriteElementString("flg", ts.trm(sv).flg)
                        End If
                        writer.WriteEndElement()
                    Next

                    ' This closes the terminals root; WriteEndDocument then finishes the document.
                    writer.WriteEndElement()
                    writer.WriteEndDocument()
                    ' COMPLETE is set before the writer is disposed and flushed, so a failure
                    ' during disposal reaches the outer Catch, which replaces it with ERROR.
                    labVenueListStatus.Text = "COMPLETE"

                Catch ioExcp As IOException
                    If qes.message(3, "FILE", "FILE I/O ERROR") Then
                        labError.Text = ioExcp.Message
                    End If
                    labVenueListStatus.Text = "ERROR"
                End Try

            End Using
            Catch ioExcp As Exception
                If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = ioExcp.Message
                labVenueListStatus.Text = "ERROR"
            End Try

        ElseIf rdoTxt.Checked Then

            Try
            ' FileMode.Create replaces any existing file, and this format writes no header row.
            Using writer As New StreamWriter(File.Open(fileName, FileMode.Create))

                Try

                    For sv = 0 To ts.cnt - 1
                        ' Each line reads grp,pwd,ven,lid,typ,flg in the default layout, so a
                        ' terminal with five text fields and a flag gives six comma-separated
                        ' values.
                        rec = ts.trm(sv).grp & ","
                        rec = rec & ts.trm(sv).pwd & ","
                        rec = rec & ts.trm(sv).ven & ","
                        rec = rec & ts.trm(sv).lid & ","
                        rec = rec & ts.trm(sv).typ & ","
                        If includeFlag Then
                            rec = rec & ts.trm(sv).acc & ","
                            rec = rec & ts.trm(sv).pin & ","
                            rec = rec & ts.trm(sv).flg.ToString
                        Else
                            rec = rec & ts.trm(sv).flg.ToString
                        End If
                        writer.WriteLine(rec)
                    Next

                    labVenueListStatus.Text = "COMPLETE"

                Catch ioExcp As IOException
                    If qes.message(3, "FILE", "FILE I/O ERROR") Then
                        labError.Text = ioExcp.Message
                    End If
                    labVenueListStatus.Text = "ERROR"
                End Try

            End Using
            Catch ioExcp As Exception
                If qes.message(3, "FILE", "FILE I/O ERROR") Then labError.Text = ioExcp.Message
                labVenueListStatus.Text = "ERROR"
            End Try

        End If
        ' Restores the cursor after whichever branch ran, including when no format was selected.
        Me.Cursor = Cursors.Default

    End Sub

End Class
