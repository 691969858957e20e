Imports System.Drawing.Printing

''' <summary>
''' The thermal printer window: lists the installed printers and makes the chosen one the
''' ticketPrinter that receipts and tickets print on.
''' </summary>
Public Class ticket

    Private Sub ticket_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lstPrinters.Items.Clear()
        For Each p As String In PrinterSettings.InstalledPrinters
            lstPrinters.Items.Add(p)
        Next
        If lstPrinters.Items.Contains(ticketPrinter) Then lstPrinters.SelectedItem = ticketPrinter
        labPrinter.Text = ticketPrinter
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If lstPrinters.SelectedItem Is Nothing Then labPrinter.Text = "SELECT A PRINTER" : Exit Sub
        ticketPrinter = lstPrinters.SelectedItem.ToString
        labPrinter.Text = ticketPrinter
        Me.Close()
    End Sub

End Class
