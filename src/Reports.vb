Imports System.Data.SqlClient
Imports System.Net
Imports System.IO
Imports Neodynamic.SDK.Barcode
Imports LanmeRio.VELBERO
''' <summary>
''' Builds and shows server-generated reports and prints thermal receipts and ticket reprints for
''' the desktop client. Each report method asks a new BELSAVIK.Service1 instance for a report using
''' shared selection values such as ReportMode, cmy, org and grp. displayPDF then downloads the
''' returned file into pdfPath, opens it in a local viewer and turns the result into "success", "PDF
''' NOT CREATED" or an error message. Receipt methods store their input in the teller or
''' printedTicket field, attach a PrintPage handler to a new PrintDocument aimed at ticketPrinter,
''' print, and then dispose and detach. The handlers draw only from those fields, so the fields must
''' be set before Print is called.
''' </summary>
Public Class Reports
    Dim idoc As iTextSharp.text.Document
    Dim wrt As iTextSharp.text.pdf.PdfWriter
    Dim textColor As System.Drawing.Color = System.Drawing.Color.Black
    ''' <summary>
    ''' Fonts are created once per instance and shared by all print handlers; the receipts use f08
    ''' for rows and f10 for titles, and the ticket uses f10 and f10b; f09, f16 and f18 are bold as
    ''' well.
    ''' </summary>
    Dim f05 As New System.Drawing.Font("Ariel", 5, FontStyle.Regular, GraphicsUnit.Point)
    Dim f06 As New System.Drawing.Font("Ariel", 6, FontStyle.Regular, GraphicsUnit.Point)
    Dim f07 As New System.Drawing.Font("Ariel", 7, FontStyle.Regular, GraphicsUnit.Point)
    Dim f07b As New System.Drawing.Font("Ariel", 7, FontStyle.Bold, GraphicsUnit.Point)
    Dim f08 As New System.Drawing.Font("Ariel", 8, FontStyle.Regular, GraphicsUnit.Point)
    Dim f08b As New System.Drawing.Font("Ariel", 8, FontStyle.Bold, GraphicsUnit.Point)
    Dim f09 As New System.Drawing.Font("Ariel", 9, FontStyle.Bold, GraphicsUnit.Point)
    Dim f10 As New System.Drawing.Font("Ariel", 10, FontStyle.Regular, GraphicsUnit.Point)
    Dim f10b As New System.Drawing.Font("Ariel", 10, FontStyle.Bold, GraphicsUnit.Point)
    Dim f12 As New System.Drawing.Font("Ariel", 12, FontStyle.Regular, GraphicsUnit.Point)
    Dim f12b As New System.Drawing.Font("Ariel", 12, FontStyle.Bold, GraphicsUnit.Point)
    Dim f14b As New System.Drawing.Font("Ariel", 14, FontStyle.Bold, GraphicsUnit.Point)
    Dim f16 As New System.Drawing.Font("Ariel", 16, FontStyle.Bold, GraphicsUnit.Point)
    Dim f18 As New System.Drawing.Font("Ariel", 18, FontStyle.Bold, GraphicsUnit.Point)
    ''' <summary>
    ''' Each print call replaces doc with a new PrintDocument, so only one print job at a time uses
    ''' this field.
    ''' </summary>
    Private doc As Drawing.Printing.PrintDocument
    Private pvd As PrintPreviewDialog
    Private MaxPage As Integer = 0
    Private Page As Integer = 0
    ''' <summary>
    ''' The paging counters and the totals below are set back to zero by PrintVarsReset.
    ''' </summary>
    Private MaxItem, StartItem, EndItem, ItemCount As Integer
    Dim aList() As String
    Dim tAmt, tPay, tRfd, tCnt, tAvg As Double
    Dim gAmt, gPay, tStx, tWtx, gRfd As Double
    Dim nOrg As Integer
    Dim nGrp As Integer
    Dim nVen As Integer
    Dim cid As Long
    Dim StartA, StartB, StartC As Integer
    Dim EndA, EndB, EndC As Integer
    Dim printAccPin As Boolean
    ''' <summary>
    ''' Holds whichever viewer process showPDF started last; each call overwrites it.
    ''' </summary>
    Dim proc As Process
    ''' <summary>
    ''' Receipt values handed from dropReceipt, sweepReceipt or PrintReceipt to their PrintPage
    ''' handlers; it keeps the last array after printing ends.
    ''' </summary>
    Dim teller() As String
    ''' <summary>
    ''' Set by PrintTicket before Doc_PrintTicket runs; the handler reads every ticket field from
    ''' here.
    ''' </summary>
    Dim printedTicket As VELBERO.tellerTicket
    ''' <summary>
    ''' Fetches uri into pdfPath under the text after its last "/"; on any failure it shows the
    ''' message and rethrows, so the caller gets the exception too.
    ''' </summary>
    Private Sub downloadPDF(ByVal uri As String)
        Try
            Dim client As New WebClient()
            ' For a uri ending in "/Cmy/7/abc.pdf", the text after the last slash is "abc.pdf",
            ' and the file is written to pdfPath & "abc.pdf".
            Dim path As String = pdfPath & System.IO.Path.GetFileName(uri.Substring(uri.LastIndexOf("/") + 1))
            Try
                ' Clears any earlier copy first; a delete error, for example a file still open in
                ' a viewer, is only shown and does not stop the download.
                File.Delete(path)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                ' Runs in Finally, so the download is tried whether or not the delete worked; a
                ' download failure goes to the outer handler.
                client.DownloadFile(uri, path)
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Rethrowing lets displayPDF turn the failure into its return value instead of
            ' reporting success.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Maps the service's reply to a status: Nothing becomes "PDF NOT CREATED", a name ending in
    ''' ".pdf" is downloaded and opened and becomes "success", a failed download becomes the
    ''' exception message, and any other string is returned unchanged.
    ''' </summary>
    Private Function displayPDF(ByVal s As String) As String
        If s Is Nothing Then
            s = "PDF NOT CREATED"
        Else
            If s.EndsWith(".pdf") Then
                ' showWaiting is called before the download and again after it, on the failure
                ' path as well as on the success path.
                TermOrgsMain.showWaiting()
                Try
                    downloadPDF("http://pdf.reportserver.example/Cmy/" & cmy & "/" & s)
                Catch ex As Exception
                    TermOrgsMain.showWaiting()
                    Return ex.Message
                End Try
                ' Waits two seconds after the download returns before the viewer is started.
                System.Threading.Thread.Sleep(2000)
                TermOrgsMain.showWaiting()
                showPDF(s)
                s = "success"
            End If
        End If
        Return s
    End Function
    ''' <summary>
    ''' The display methods that follow share one pattern: wait cursor, one service make call,
    ''' displayPDF, default cursor. Exceptions from the service call are not caught here and reach
    ''' the caller before the cursor is reset.
    ''' </summary>
    Public Function displayTellerListReportPDF() As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s As String = ""
        ' Unlike most methods below, this call also passes ven and dat and takes no s or e
        ' parameters.
        s = Service.makeTellerListReportPDF(ReportMode, cmy, org, grp, ven, dat)
        s = displayPDF(s)
        Cursor.Current = Cursors.Default
        Return s
    End Function
    Public Function displayTellerVenueReportPDF(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        ' s and e are passed through unchanged; the result is kept in s2 because s is already a
        ' parameter name.
        s2 = Service.makeTellerVenueReportPDF(ReportMode, cmy, org, grp, ven, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayGrpTotalsPDF(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeGrpTotalsPDF(ReportMode, cmy, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayOrgTotalsPDF(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeOrgTotalsPDF(ReportMode, cmy, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayComTotalsPDF(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeComTotalsPDF(ReportMode, cmy, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayVenTotalsPDF(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeVenTotalsPDF(ReportMode, cmy, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayTellerCashReport(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        ' The extra True argument and the position of lid differ between service methods; each
        ' call follows the argument order of its own service method, so check that order before
        ' reusing a line.
        s2 = Service.makeTellerCashReportPDF(ReportMode, True, cmy, lid, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayTellerCashSummary(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeTellerCashSummaryPDF(ReportMode, cmy, lid, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayTellerTransactions(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeTellerTransactionsPDF(ReportMode, True, cmy, lid, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayTellerTransactionsVenue(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeTellerTransactionsVenuePDF(ReportMode, cmy, lid, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayCashReport(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeCashReportPDF(ReportMode, True, cmy, lid, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayCashReportSummary(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeCashSummaryPDF(ReportMode, cmy, lid, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayTransactions(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeTransactionsPDF(ReportMode, True, cmy, lid, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayTransactionsVenue(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeTransactionsVenuePDF(ReportMode, cmy, lid, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayDayReport(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        ' Here lid comes before cmy, which is the reverse of the neighbouring calls.
        s2 = Service.makeDayReportPDF(ReportMode, lid, cmy, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayTransactionDate(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeTransactionsDatePDF(ReportMode, cmy, lid, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayBetView(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeBetViewPDF(ReportMode, True, cmy, lid, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    ''' <summary>
    ''' The printAccPin parameter hides the field of the same name, so this call never reads or
    ''' changes the field.
    ''' </summary>
    Public Function displayVenueList(ByVal printAccPin As Boolean) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeVenueListPDF(ReportMode, lid, cmy, org, grp, printAccPin)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayTracksReport(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeTracksReportPDF(ReportMode, cmy, lid, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayOuts(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeOutsPDF(ReportMode, True, cmy, org, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayEntries(ByVal s As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        ' Uses tid and only one passed-in value; ReportMode, org and grp are not sent.
        s2 = Service.makeEntriesPDF(cmy, tid, s)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayTaxes(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        s2 = Service.makeTaxesPDF(ReportMode, True, cmy, lid, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayTransfers(ByVal xid As Integer, ByVal o As String, ByVal g As String, ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        ' o and g come from the caller, so this report can cover an organisation or group other
        ' than the shared org and grp.
        s2 = Service.makeTransfersReportPDF(ReportMode, xid, cmy, o, g, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayCIDTransactions(ByVal cid As Long, ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        ' The cid parameter hides the cid field, which this method leaves untouched.
        s2 = Service.makeCIDTransactionsPDF(ReportMode, True, cmy, cid, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    Public Function displayDropSweepReportPDF(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s2 As String = ""
        ' lid comes before cmy here, as in displayDayReport.
        s2 = Service.makeTillDropSweepPDF(ReportMode, lid, cmy, org, grp, s, e)
        s2 = displayPDF(s2)
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    ''' <summary>
    ''' Sends a fixed string through displayPDF instead of calling the service, so the same result
    ''' rules apply.
    ''' </summary>
    Public Function displayOperatorManualPDF() As String
        Cursor.Current = Cursors.WaitCursor
        Dim s2 As String = ""
        s2 = displayPDF("http://www.reportserver.example/productsx.html")
        Cursor.Current = Cursors.Default
        Return s2
    End Function
    ''' <summary>
    ''' Opens the downloaded copy, using the same file-name rule as downloadPDF, so id may be a bare
    ''' name or a path.
    ''' </summary>
    Private Sub showPDF(ByVal id As String)
        Dim path As String = pdfPath & System.IO.Path.GetFileName(id)
        Try
            ' Tries "acrobat" first, then "AcroRd32", then the shell's default handler for the
            ' file; each fallback runs only if the previous Process.Start threw.
            proc = System.Diagnostics.Process.Start("acrobat", path)
        Catch ex As Exception
            Try
                proc = System.Diagnostics.Process.Start("AcroRd32", path)
            Catch ex2 As Exception
                Try
                    proc = System.Diagnostics.Process.Start(path)
                Catch ex3 As Exception
                    ' Reached only when all three launch attempts fail; the file stays on disk.
                    MsgBox("PLEASE CLOSE PDF")
                End Try
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Prints a file silently through the reader found in the registry and gives the process about
    ''' five seconds before ending it.
    ''' </summary>
    Private Sub AdobeReader(ByVal FilePath As String)
        Dim procInfo As ProcessStartInfo
        procInfo = New ProcessStartInfo()
        procInfo.Verb = "print"
        ' Reads the default value of the AcroRd32.exe App Paths key under HKLM; if any key in the
        ' chain is missing, OpenSubKey returns Nothing and this line throws a
        ' NullReferenceException.
        procInfo.FileName = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software"). _
                            OpenSubKey("Microsoft"). _
                            OpenSubKey("Windows"). _
                            OpenSubKey("CurrentVersion"). _
                            OpenSubKey("App Paths"). _
                            OpenSubKey("AcroRd32.exe"). _
                            GetValue(String.Empty).ToString()
        ' The path is wrapped in quotes so paths with spaces reach the reader as one argument.
        procInfo.Arguments = "/p /h """ & FilePath & """"
        procInfo.CreateNoWindow = True
        procInfo.WindowStyle = ProcessWindowStyle.Hidden
        procInfo.UseShellExecute = False
        Dim pro As System.Diagnostics.Process = System.Diagnostics.Process.Start(procInfo)
        pro.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
        Dim k As Integer = 0
        ' Polls once a second; k reaches 5 after about five seconds and the loop ends even if the
        ' reader is still running.
        While Not pro.HasExited
            System.Threading.Thread.Sleep(1000)
            k += 1
            If k = 5 Then
                Exit While
            End If
        End While
        ' A reader that is still open after the wait is asked to close and then killed.
        If Not pro.HasExited Then
            pro.CloseMainWindow()
            pro.Kill()
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the displayPDF route but written inline: it uses sDt and eDt, skips showWaiting
    ''' and the two-second pause, and a viewer failure is caught along with a download failure.
    ''' </summary>
    Public Function displayDORLERIAAccountActivityPDF() As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s As String = ""
        s = Service.makeUTAccountActivityPDF(ReportMode, sDt, eDt)
        If s Is Nothing Then
            s = "PDF NOT CREATED"
        ElseIf s.EndsWith(".pdf") Then
            Try
                ' The download and showPDF share one Try, so "success" is set only when both
                ' return without throwing.
                downloadPDF("http://pdf.reportserver.example/Cmy/" & cmy & "/" & s)
                showPDF(s)
                s = "success"
            Catch ex As Exception
                s = ex.Message
            End Try
        End If
        Cursor.Current = Cursors.Default
        Return s
    End Function
    Public Function displayDORLERIAAccountDetailPDF() As String
        Cursor.Current = Cursors.WaitCursor
        Dim Service As New BELSAVIK.Service1
        Dim s As String = ""
        ' Matches displayDORLERIAAccountActivityPDF except for the service method it calls.
        s = Service.makeUTAccountDetailPDF(ReportMode, sDt, eDt)
        If s Is Nothing Then
            s = "PDF NOT CREATED"
        ElseIf s.EndsWith(".pdf") Then
            Try
                downloadPDF("http://pdf.reportserver.example/Cmy/" & cmy & "/" & s)
                showPDF(s)
                s = "success"
            Catch ex As Exception
                s = ex.Message
            End Try
        End If
        Cursor.Current = Cursors.Default
        Return s
    End Function
    ''' <summary>
    ''' Returns "success", the printer prompt, or the message of an exception from Print; errors
    ''' raised while drawing are caught inside the handler and do not change this result.
    ''' </summary>
    Public Function dropReceipt(ByVal a As String()) As String
        Dim s As String = "success"
        ' The literal "default" in ticketPrinter means no thermal printer has been chosen, so
        ' nothing is printed.
        If ticketPrinter = "default" Then
            s = "please select a thermal printer"
        Else
            ' Must be assigned before Print, because Doc_dropReceipt reads the teller field and
            ' not this parameter.
            teller = a
            Cursor.Current = Cursors.WaitCursor
            doc = New Drawing.Printing.PrintDocument()
            ' StandardPrintController prints without the status dialog that the default controller
            ' shows.
            doc.PrintController = New Drawing.Printing.StandardPrintController
            AddHandler doc.PrintPage, AddressOf Doc_dropReceipt
            doc.PrinterSettings.PrinterName = ticketPrinter
            Try
                ' Print raises PrintPage on this thread, so the handler has finished by the time
                ' Dispose runs.
                doc.Print()
            Catch ex As Exception
                s = ex.Message
            End Try
            doc.Dispose()
            RemoveHandler doc.PrintPage, AddressOf Doc_dropReceipt
        End If
        Return s
    End Function
    ''' <summary>
    ''' Draws a single-page till-drop slip. It reads teller(1) through teller(8) and never
    ''' teller(0), so the array needs at least nine elements; a shorter array throws at the first
    ''' missing index, and the rest of the slip is not drawn.
    ''' </summary>
    Private Sub Doc_dropReceipt(ByVal sender As Object, ByVal e As Drawing.Printing.PrintPageEventArgs)
        Dim y As Single = 0
        Dim s As String = ""
        Dim f As Font = f08
        Try
            ' All coordinates below are in points, with the labels at x=10 and the values at
            ' x=100.
            e.Graphics.PageUnit = GraphicsUnit.Point
            e.PageSettings.Margins.Top = 0
            e.PageSettings.Margins.Left = 0
            e.PageSettings.Margins.Bottom = 0
            e.PageSettings.Margins.Right = 0
            With e.Graphics
                .DrawImage(My.Resources.fenneren_Ticket, New Rectangle(10, 0, 145, 18))
                .DrawString("TILL DROP", f10, Brushes.Black, 110, y)
                ' The data rows start at y=35 and go down in 15-point steps, so the eighth row,
                ' NEW FLOAT, sits at y=140.
                y += 35
                .DrawString("LOCATION", f, Brushes.Black, 10, y)
                .DrawString(teller(1), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("TELLER ID", f, Brushes.Black, 10, y)
                .DrawString(teller(2), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("TELLER", f, Brushes.Black, 10, y)
                .DrawString(teller(3), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("DROP TIME", f, Brushes.Black, 10, y)
                .DrawString(teller(4), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("DROP AMOUNT", f, Brushes.Black, 10, y)
                .DrawString(teller(5), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("ORIGINAL FLOAT", f, Brushes.Black, 10, y)
                .DrawString(teller(6), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("FLOAT ADJUSTS", f, Brushes.Black, 10, y)
                .DrawString(teller(7), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("NEW FLOAT", f, Brushes.Black, 10, y)
                .DrawString(teller(8), f, Brushes.Black, 100, y)

                ' The second image lands at y=180 and the closing dot at y=220, which is the
                ' lowest thing drawn on the slip.
                y += 40
                .DrawImage(My.Resources.tellerPro1, New Rectangle(130.0, y, 50, 15))
                y += 40
                .DrawString(".", f, Brushes.Black, 10, y)
            End With
        Catch ex As Exception
            ' The message is kept only in a local, so drawing errors end the page quietly.
            s = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as dropReceipt, but it attaches Doc_sweepReceipt.
    ''' </summary>
    Public Function sweepReceipt(ByVal a As String()) As String
        Dim s As String = "success"
        If ticketPrinter = "default" Then
            s = "please select a thermal printer"
        Else
            teller = a
            Cursor.Current = Cursors.WaitCursor
            doc = New Drawing.Printing.PrintDocument()
            doc.PrintController = New Drawing.Printing.StandardPrintController
            AddHandler doc.PrintPage, AddressOf Doc_sweepReceipt
            doc.PrinterSettings.PrinterName = ticketPrinter
            Try
                doc.Print()
            Catch ex As Exception
                s = ex.Message
            End Try
            doc.Dispose()
            RemoveHandler doc.PrintPage, AddressOf Doc_sweepReceipt
        End If
        Return s
    End Function
    ''' <summary>
    ''' Like Doc_dropReceipt but with seven rows, teller(1) through teller(7), so the array needs at
    ''' least eight elements.
    ''' </summary>
    Private Sub Doc_sweepReceipt(ByVal sender As Object, ByVal e As Drawing.Printing.PrintPageEventArgs)
        Dim y As Single = 0
        Dim s As String = ""
        Dim f As Font = f08
        Try
            e.Graphics.PageUnit = GraphicsUnit.Point
            e.PageSettings.Margins.Top = 0
            e.PageSettings.Margins.Left = 0
            e.PageSettings.Margins.Bottom = 0
            e.PageSettings.Margins.Right = 0
            With e.Graphics
                .DrawImage(My.Resources.fenneren_Ticket, New Rectangle(10, 0, 145, 18))
                .DrawString("TILL SWEEP", f10, Brushes.Black, 110, y)
                y += 35
                .DrawString("LOCATION", f, Brushes.Black, 10, y)
                .DrawString(teller(1), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("TELLER ID", f, Brushes.Black, 10, y)
                .DrawString(teller(2), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("TELLER", f, Brushes.Black, 10, y)
                .DrawString(teller(3), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("SWEEP TIME", f, Brushes.Black, 10, y)
                .DrawString(teller(4), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("SWEEP AMOUNT", f, Brushes.Black, 10, y)
                .DrawString(teller(5), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("RETURN COUNT", f, Brushes.Black, 10, y)
                .DrawString(teller(6), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("RETURN AMOUNT", f, Brushes.Black, 10, y)
                .DrawString(teller(7), f, Brushes.Black, 100, y)
                ' The last row, RETURN AMOUNT, is at y=125, so the image is drawn at y=165 and the
                ' dot at y=205.
                y += 40
                .DrawImage(My.Resources.tellerPro1, New Rectangle(130.0, y, 50, 15))
                y += 40
                .DrawString(".", f, Brushes.Black, 10, y)
            End With
        Catch ex As Exception
            s = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Takes a single semicolon-separated string instead of an array; the other steps match
    ''' dropReceipt.
    ''' </summary>
    Public Function PrintReceipt(ByVal a As String) As String
        Dim s As String = "success"
        If ticketPrinter = "default" Then
            s = "please select a thermal printer"
        Else
            ' For example "d;t;n;v;f;p" becomes six elements, teller(0) to teller(5), which is
            ' exactly what Doc_PrintReceipt reads.
            teller = a.Split(";"c)
            Cursor.Current = Cursors.WaitCursor
            doc = New Drawing.Printing.PrintDocument()
            doc.PrintController = New Drawing.Printing.StandardPrintController
            AddHandler doc.PrintPage, AddressOf Doc_PrintReceipt
            doc.PrinterSettings.PrinterName = ticketPrinter
            Try
                doc.Print()
            Catch ex As Exception
                s = ex.Message
            End Try
            doc.Dispose()
            RemoveHandler doc.PrintPage, AddressOf Doc_PrintReceipt
        End If
        Return s
    End Function
    ''' <summary>
    ''' Draws a six-row receipt from teller(0) through teller(5) and ends it with a thin grey rule.
    ''' </summary>
    Private Sub Doc_PrintReceipt(ByVal sender As Object, ByVal e As Drawing.Printing.PrintPageEventArgs)
        Dim y As Single = 0
        Dim s As String = ""
        Dim f As Font = f08
        Try
            e.Graphics.PageUnit = GraphicsUnit.Point
            e.PageSettings.Margins.Top = 0
            e.PageSettings.Margins.Left = 0
            e.PageSettings.Margins.Bottom = 0
            e.PageSettings.Margins.Right = 0
            With e.Graphics
                .DrawImage(My.Resources.fenneren_Ticket, New Rectangle(10, 0, 145, 18))
                y += 20
                Dim pn As New Pen(Color.LightGray, 0.5F)
                ' The header offset adds up to 20 + 25, so the first row, DATE, is at y=45 and the
                ' last, PASSWORD, at y=120.
                y += 25
                .DrawString("DATE", f, Brushes.Black, 10, y)
                .DrawString(teller(0), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("TYPE", f, Brushes.Black, 10, y)
                .DrawString(teller(1), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("TELLER", f, Brushes.Black, 10, y)
                .DrawString(teller(2), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("VENUE", f, Brushes.Black, 10, y)
                .DrawString(teller(3), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("FLOAT", f, Brushes.Black, 10, y)
                .DrawString(teller(4), f, Brushes.Black, 100, y)
                y += 15
                .DrawString("PASSWORD", f, Brushes.Black, 10, y)
                .DrawString(teller(5), f, Brushes.Black, 100, y)
                y += 40
                Dim i As Image = My.Resources.tellerPro1
                .DrawImage(i, New Rectangle(130.0, y, 50, 15))
                ' The image sits at y=160 and the rule at y=180, running from x=10 to x=200.
                y += 20
                .DrawLine(pn, New Point(10, y), New Point(200, y))
            End With
        Catch ex As Exception
            s = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Prints only when flg is 1 and then returns String.Empty on success or the exception message;
    ''' any other flg returns tic and sts joined by two spaces without printing. Unlike the receipt
    ''' methods, it does not check for the "default" printer.
    ''' </summary>
    Public Function PrintTicket(ByVal r As tellerTicket) As String
        Cursor.Current = Cursors.WaitCursor
        Dim s As String = String.Empty
        doc = New Drawing.Printing.PrintDocument()
        doc.PrintController = New Drawing.Printing.StandardPrintController
        AddHandler doc.PrintPage, AddressOf Doc_PrintTicket
        ' Must be set before Print, because Doc_PrintTicket reads only printedTicket.
        printedTicket = r
        If printedTicket.flg = 1 Then
            Try
                doc.PrinterSettings.PrinterName = ticketPrinter
                doc.Print()
            Catch ex As Exception
                s = ex.Message
            End Try
        Else
            s = printedTicket.tic & "  " & printedTicket.sts
        End If
        ' Runs on both branches, so a document that was never printed is still disposed and
        ' detached.
        doc.Dispose()
        RemoveHandler doc.PrintPage, AddressOf Doc_PrintTicket
        Return s
    End Function
    ''' <summary>
    ''' Draws a reprint of a ticket. Rows are spaced by a measured text height instead of fixed
    ''' steps, and any exception is rethrown to the Print call inside PrintTicket, where it becomes
    ''' the return value.
    ''' </summary>
    Private Sub Doc_PrintTicket(ByVal sender As Object, ByVal e As Drawing.Printing.PrintPageEventArgs)
        Dim g As Integer = 0
        Dim line As Integer = 0
        Dim s As System.Drawing.SizeF
        Dim y As Single = 0
        Dim yf As Single = 0
        Dim h As Single = 0
        Dim Line1 As String = String.Empty
        Dim Line2 As String = String.Empty
        Dim Tmp As String = String.Empty
        Try
            e.Graphics.PageUnit = GraphicsUnit.Point
            e.PageSettings.Margins.Top = 0
            e.PageSettings.Margins.Left = 0
            e.PageSettings.Margins.Bottom = 0
            e.PageSettings.Margins.Right = 0
            With e.Graphics
                .DrawImage(My.Resources.fenneren_Ticket, New Rectangle(10, 0, 145, 18))
                y += 20
                ' "REPRINT" is drawn in light grey at x=150, on the same baseline as the first
                ' spacing step.
                .DrawString("REPRINT", f10, Brushes.LightGray, 150, y)
                Line1 = printedTicket.grp & ":" & printedTicket.ven
                ' The height of the group and venue line in f10b sets the row spacing until the
                ' runners section measures again.
                s = .MeasureString(Line1, f10b)
                y += s.Height
                .DrawString(Line1, f10b, Brushes.Black, 10, y)
                y += s.Height
                .DrawString(printedTicket.dat & " " & printedTicket.btm, f10, Brushes.Black, 10, y)
                y += s.Height
                Dim pn As New Pen(Color.LightGray, 0.5F)
                .DrawLine(pn, New Point(10, y), New Point(200, y))
                y += s.Height
                .DrawString(printedTicket.trk.ToUpper(), f10, Brushes.Black, 10, y)
                y += s.Height
                .DrawString("Race: " & printedTicket.rac.ToString, f10, Brushes.Black, 10, y)
                y += s.Height
                .DrawString("Pool: ₦" & printedTicket.dol & " " & printedTicket.tpl, f10, Brushes.Black, 10, y)
                ' In VB, a string compared "= Nothing" is also true when it is empty, so both
                ' cases end up as "" before ToUpper is called.
                If printedTicket.prm = Nothing Then printedTicket.prm = ""
                Line1 = "Runners: " & printedTicket.prm.ToUpper & " " & printedTicket.txt.Replace(",WT,", "/")
                line = Line1.Length
                ' Cuts the runners text into 40-character pieces, each drawn on its own row. A
                ' 95-character line prints as 40, 40 and then a last row of 15; a line of exactly
                ' 40 skips the loop and is drawn whole below it.
                Do While line > 40
                    Tmp = Line1.Substring(0, 40)
                    Line1 = Line1.Substring(40)
                    line = Line1.Length
                    ' s is measured again in f10 here and after the loop, so every step after the
                    ' runners section uses the f10 height of the last piece instead of the f10b
                    ' height.
                    s = .MeasureString(Tmp, f10)
                    y += s.Height
                    .DrawString(Tmp, f10, Brushes.Black, 10, y)
                Loop
                Tmp = Line1
                Line1 = ""
                line = 0
                s = .MeasureString(Tmp, f10)
                y += s.Height
                .DrawString(Tmp, f10, Brushes.Black, 10, y)
                y += s.Height
                .DrawLine(pn, New Point(10, y), New Point(200, y))
                y += s.Height
                .DrawString("Bets: " & printedTicket.bts, f10, Brushes.Black, 10, y)
                y += s.Height
                .DrawString("Percentage: " & printedTicket.fpc, f10, Brushes.Black, 10, y)
                y += s.Height
                .DrawString("FInal Cost: ₦" & printedTicket.amt, f10, Brushes.Black, 10, y)
                y += s.Height
                .DrawLine(pn, New Point(10, y), New Point(200, y))
                y += s.Height
                ' If barcode creation fails, the image is Nothing and is skipped, but the 25-point
                ' gap and the ticket number text are still drawn.
                Dim i As Image = GenerateBarCode(printedTicket.tic)
                If Not i Is Nothing Then
                    .DrawImage(i, 30, y, 150, 25)
                End If
                y += 25
                .DrawString(printedTicket.tic, f10, Brushes.Black, 60, y)
                y += 20
                .DrawLine(pn, New Point(10, y), New Point(200, y))
                pn.Dispose()
                ' The pen and the barcode image are created for each page and released here; the
                ' logo comes from resources and is not disposed.
                If Not i Is Nothing Then i.Dispose()
            End With
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Returns a Code128 image of s with no printed text, or Nothing if the barcode library throws
    ''' for any reason, for example on characters Code128 cannot encode.
    ''' </summary>
    Private Function GenerateBarCode(ByVal s As String) As Drawing.Image
        Dim I As Drawing.Image = Nothing
        Try
            Dim Barcode As New Neodynamic.SDK.Barcode.BarcodeProfessional()
            Barcode.Symbology = Neodynamic.SDK.Barcode.Symbology.Code128
            Barcode.Code = s
            Barcode.DisplayCode = False
            Barcode.CodeAlignment = Neodynamic.SDK.Barcode.Alignment.BelowCenter
            I = Barcode.GetBarcodeImage()
        Catch ex As Exception
        End Try
        Return I
    End Function
    Private Sub PrintVarsReset()
        MaxPage = 0
        Page = 0
        MaxItem = 0
        StartItem = 0
        EndItem = 0
        ItemCount = 0
        ' ReDim leaves aList with one element, index 0, instead of no array at all.
        ReDim aList(0)
        tAmt = 0
        tPay = 0
        tRfd = 0
        tCnt = 0
        tAvg = 0
        gAmt = 0
        gPay = 0
        gRfd = 0
        nOrg = 0
        nGrp = 0
        nVen = 0
        StartA = 0
        StartB = 0
        StartC = 0
        EndA = 0
        EndB = 0
        EndC = 0
    End Sub

End Class
