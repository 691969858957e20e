''' <summary>
''' Collects a start and end date from a month calendar. Successive date selections alternately fill
''' the start and then the end. Each date is stored as a yyyy-MM-dd string and exposed through sDate
''' and eDate, and OK won't close the form until both are set.
''' </summary>
Public Class Calendar
    ''' <summary>
    ''' Toggle for which end the next selection fills: False means start, True means end.
    ''' </summary>
    Private sw As Boolean
    Private sd, ed As String
    Public Property sDate() As String
        Get
            Return sd
        End Get
        Set(ByVal value As String)
            sd = value
        End Set
    End Property
    Public Property eDate() As String
        Get
            Return ed
        End Get
        Set(ByVal value As String)
            ed = value
        End Set
    End Property


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Each missing date shows its message and keeps the form open by not setting DialogResult.
        If String.IsNullOrEmpty(sDate) Then labError.Text = "SELECT START DATE" : Exit Sub
        If String.IsNullOrEmpty(eDate) Then labError.Text = "SELECT END DATE" : Exit Sub
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub mc_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles mc.DateSelected
        labError.Text = Nothing
        ' Clicks on the 3rd, 10th and 12th set the start, then the end, then overwrite the start.
        If Not sw = True Then
            labS.Text = mc.SelectionStart.ToString("d", System.Globalization.CultureInfo.CurrentCulture)
            ' The stored value uses a fixed pattern for callers, while the label above shows the
            ' culture's short date.
            sd = mc.SelectionStart.ToString("yyyy-MM-dd")
            sw = True
        Else
            labE.Text = mc.SelectionStart.ToString("d", System.Globalization.CultureInfo.CurrentCulture)
            ed = mc.SelectionStart.ToString("yyyy-MM-dd")
            sw = False
        End If
     
    End Sub

    Private Sub Calendar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mc.Font = New Font("Arial", 14)
    End Sub
End Class
