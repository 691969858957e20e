''' <summary>
''' Form for viewing and editing one organisation's exchange symbols and rates, read from and
''' written back to cy.org(odx) and saved through wsd. loadRates fills the text boxes while change
''' tracking is held off, then clears every flag so that the first later edit in each box sets its
''' flag and turns its LED green. Each Set button sends one field to wsd and copies the value into
''' cy.org(odx) only when wsd returns the expected reply. Clicking moveImage asks about each flagged
''' field, saves the confirmed ones, clears all flags and hides the form. Dragging the header label
''' or moveImage moves the form.
''' </summary>
Public Class exchangeRatesForm
    '=============================enable form shadow ================================
    Private Const CS_DROPSHADOW = &H20000
    ''' <summary>
    ''' Adds CS_DROPSHADOW to the window class style. The style is read when the window handle is
    ''' created, so it applies to each new handle.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            Return cp
        End Get
    End Property
    ' ==============================================================================

    Private MouseDownY As Integer = 0
    ''' <summary>
    ''' MouseDownX and MouseDownY hold the left-press point in the pressed control's own
    ''' coordinates, not in screen coordinates.
    ''' </summary>
    Private MouseDownX As Integer = 0
    ''' <summary>
    ''' True only between a left button press and its release on lblHeader or moveImage. MouseMove
    ''' moves the form only while this is set.
    ''' </summary>
    Private blnMoving As Boolean = False
    Dim loading As Boolean = False
    ''' <summary>
    ''' One flag per edited field, each paired with an LED panel. True means the field was edited
    ''' since the last clear, or that tracking is held off. moveImage_Click prompts only for fields
    ''' whose flag is True.
    ''' </summary>
    Dim excChanged As Boolean = False
    Dim extChanged As Boolean = False
    Dim locChanged As Boolean = False
    Dim basChanged As Boolean = False
    Dim orgChanged As Boolean = False
    Dim winChanged As Boolean = False
    Dim salChanged As Boolean = False
    Dim ukpChanged As Boolean = False
    Dim iepChanged As Boolean = False
    Dim sepChanged As Boolean = False


    ''' <summary>
    ''' Must run before the form is shown for an organisation, because the flags are reset only here
    ''' and in moveImage_Click. The form is placed at (600, 25) on every load.
    ''' </summary>
    Public Sub loadRates()
        ' Setting all flags to True first means the TextChanged handlers see a flag already set
        ' and skip, so filling the boxes marks nothing as edited.
        setLoading(True)
        Me.Location = New Point(600, 25)
        loading = True
        labGroup.Text = org & " - " & grp
        txtLocalExc.Text = cy.org(odx).exc
        txtLocalExt.Text = cy.org(odx).ext
        txtLocalRate.Text = cy.org(odx).exz
        ' Rates are shown to four places. For example, a stored 1.23456 shows as "1.2346", and
        ' Double.Parse of that text gives 1.2346 if it is later saved.
        txtBaseRate.Text = cy.org(odx).exr.ToString("0.0000")
        txtOrganizationRate.Text = cy.org(odx).exy.ToString("0.0000")
        txtUKPotsRate.Text = cy.org(odx).exo.ToString("0.0000")
        txtIEPotsRate.Text = cy.org(odx).exv.ToString("0.0000")
        txtSEPotsRate.Text = cy.org(odx).exu.ToString("0.0000")
        ' Clears every flag and resets each LED to brown, so the next edit in any box is caught.
        setLoading(False)

    End Sub

    ''' <summary>
    ''' Sets all eight field flags to the same value and always paints their LEDs brown, whatever b
    ''' is. It is called with True to suspend tracking and with False to re-arm it.
    ''' </summary>
    Private Sub setLoading(ByVal b As Boolean)
        excChanged = b
        ledExc.BackColor = Color.Brown
        extChanged = b
        ledExt.BackColor = Color.Brown
        locChanged = b
        ledLoc.BackColor = Color.Brown
        basChanged = b
        ledBas.BackColor = Color.Brown
        orgChanged = b
        ledOrg.BackColor = Color.Brown
        ukpChanged = b
        ledUkp.BackColor = Color.Brown
        iepChanged = b
        ledIep.BackColor = Color.Brown
        sepChanged = b
        ledSep.BackColor = Color.Brown
    End Sub

    ''' <summary>
    ''' Sends the EXC symbol text to wsd for org. The cached cy.org(odx).exc is updated only when
    ''' the reply is "success". The change flag and LED are left as they are.
    ''' </summary>
    Private Sub SetExcSymbol()
        Dim rid As String = String.Empty
        Try
            rid = wsd.SetExcSymbol(org, txtLocalExc.Text)
            If rid = "success" Then
                cy.org(odx).exc = txtLocalExc.Text
            Else
                labError.Text = "EXC EXCHANGE SYMBOL NOT CHANGED"
            End If
        Catch ex1 As Exception
            ' Exceptions from the wsd call are shown through qes.message with the exception text
            ' appended. Nothing in cy.org(odx) changes.
            qes.message(3, "EXCHANGE RATES", "EXC EXCHANGE SYMBOL, NOT CHANGED  " & ex1.Message)
        End Try
    End Sub

    Private Sub SetExtSymbol()
        If org = "" Then Exit Sub
        Dim rid As String = String.Empty
        Try
            rid = wsd.SetExtSymbol(org, txtLocalExt.Text)
            If rid = "success" Then
                cy.org(odx).ext = txtLocalExt.Text
            Else
                labError.Text = "EXT EXCHANGE SYMBOL NOT CHANGED"
            End If
        Catch ex1 As Exception
            qes.message(3, "EXCHANGE RATES", "EXT EXCHANGE SYMBOL NOT CHANGED  " & ex1.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Parses the local rate text and saves it through wsd. On a "success" reply it updates the
    ''' cache and rewrites the box. Text that is not a number makes Double.Parse throw, and the
    ''' Catch reports it, so wsd is not called.
    ''' </summary>
    Private Sub SetLocalRate()
        If org = "" Then Exit Sub
        Dim newRate As Double = 0
        Dim rid As String = String.Empty
        Try
            'Try to SET LOCAL exchange rate exchange and base ===================
            newRate = Double.Parse(txtLocalRate.Text)
            ' A reply other than "success" leaves the cache untouched and only sets labError. The
            ' error label is not cleared on later successes.
            rid = wsd.SetLocalRate(org, newRate)
            If rid = "success" Then
                cy.org(odx).exz = newRate
                ' The "R" format keeps every digit of the saved value, e.g. 1234.5678 shows as
                ' "1234.5678", so Double.Parse returns the same rate on the next
                ' save. Writing the text raises TextChanged, which turns the LED green if the flag
                ' was clear.
                txtLocalRate.Text = newRate.ToString("R")
            Else
                labError.Text = "LOCAL EXCHANGE RATE NOT CHANGED"
            End If
        Catch ex1 As Exception
            qes.message(3, "EXCHANGE RATES", "LOCAL EXCHANGE RATE NOT CHANGED  " & ex1.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as SetLocalRate, but for the base rate held in cy.org(odx).exr.
    ''' </summary>
    Private Sub SetBaseRate()
        If org = "" Then Exit Sub
        Dim newRate As Double = 0
        Dim rid As String = String.Empty
        Try
            newRate = Double.Parse(txtBaseRate.Text)
            rid = wsd.SetBaseRate(org, newRate)
            If rid = "success" Then
                cy.org(odx).exr = newRate
                txtBaseRate.Text = newRate.ToString("R")
            Else
                labError.Text = "BASE EXCHANGE RATE NOT CHANGED"
            End If
        Catch ex2 As Exception
            qes.message(3, "EXCHANGE RATES", "BASE EXCHANGE RATE NOT CHANGED   " & ex2.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence for the organisation rate held in cy.org(odx).exy.
    ''' </summary>
    Private Sub SetOrgRate()
        If org = "" Then Exit Sub
        Dim newRate As Double = 0
        Dim rid As String = String.Empty
        Try
            'Try to SET ORG exchange rate exchange and base ===================
            newRate = Double.Parse(txtOrganizationRate.Text)
            rid = wsd.SetOrgRate(org, newRate)
            If rid = "success" Then
                cy.org(odx).exy = newRate
                txtOrganizationRate.Text = newRate.ToString("R")
            Else
                labError.Text = "ORG EXCHANGE RATE NOT CHANGED"
            End If
        Catch ex2 As Exception
            qes.message(3, "ORG EXCHANGE RATE|NOT CHANGED", ex2.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Differs from the rate setters above in two ways: the value is rounded before sending, and
    ''' wsd must reply "complete" rather than "success".
    ''' </summary>
    Private Sub SetUKPotsRate()
        If org = "" Then Exit Sub
        Dim newRate As Double = 0
        Dim rid As String = String.Empty
        Try
            'Try to SET UKPots exchange rate exchange and base
            newRate = Double.Parse(txtUKPotsRate.Text)
            ' Rounds to five decimals so the sent, cached and redisplayed values agree. For
            ' example, 1.234567 becomes 1.23457, and the box is then rewritten as "1.23457".
            newRate = Math.Round(newRate, 5)
            rid = wsd.SetUKPotsRate(org, newRate)
            If rid = "complete" Then
                cy.org(odx).exo = newRate
                txtUKPotsRate.Text = newRate.ToString("R")
            Else
                ' The raw wsd reply is appended to the label so the failure text from the service
                ' is visible.
                labError.Text = "UK POTS EXCHANGE RATE NOT CHANGED EX:- " & rid
            End If
        Catch ex2 As Exception
            qes.message(3, "UK POTS EXCHANGE RATE NOT CHANGED", ex2.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as SetUKPotsRate for the IE rate held in cy.org(odx).exv.
    ''' </summary>
    Private Sub SetIEPotsRate()
        If org = "" Then Exit Sub
        Dim newRate As Double = 0
        Dim rid As String = String.Empty
        Try
            'Try to SET iepots exchange rate exchange and base
            newRate = Double.Parse(txtIEPotsRate.Text)
            newRate = Math.Round(newRate, 5)
            rid = wsd.SetIEPotsRate(org, newRate)
            If rid = "complete" Then
                cy.org(odx).exv = newRate
                txtIEPotsRate.Text = newRate.ToString("R")
            Else
                labError.Text = "IE POTS EXCHANGE RATE NOT CHANGED EX:- " & rid
            End If
        Catch ex2 As Exception
            qes.message(3, "IE POTS EXCHANGE RATE NOT CHANGED", ex2.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as SetUKPotsRate for the SE rate held in cy.org(odx).exu.
    ''' </summary>
    Private Sub SetSEPotsRate()
        If org = "" Then Exit Sub
        Dim newRate As Double = 0
        Dim rid As String = String.Empty
        Try
            'Try to SET sepots exchange rate exchange and base
            newRate = Double.Parse(txtSEPotsRate.Text)
            newRate = Math.Round(newRate, 5)
            rid = wsd.SetSEPotsRate(org, newRate)
            If rid = "complete" Then
                cy.org(odx).exu = newRate
                txtSEPotsRate.Text = newRate.ToString("R")
            Else
                labError.Text = "SE POTS EXCHANGE RATE NOT CHANGED EX:- " & rid
            End If
        Catch ex2 As Exception
            qes.message(3, "SE POTS EXCHANGE RATE NOT CHANGED", ex2.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each Set button saves only its own field and does not clear that field's flag. A field saved
    ''' here is still offered for saving when the form is closed.
    ''' </summary>
    Private Sub btnSetBaseRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetBaseRate.Click
        SetBaseRate()
    End Sub

    Private Sub btnSetLocalRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetLocalRate.Click
        SetLocalRate()
    End Sub

    Private Sub btnSetOrganizationRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetOrganizationRate.Click
        SetOrgRate()
    End Sub

    Private Sub btnSetUKPotsRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetUKPotsRate.Click
        SetUKPotsRate()
    End Sub

    Private Sub btnSetIEPotsRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetIEPotsRate.Click
        SetIEPotsRate()
    End Sub

    Private Sub btnSetSEPotsRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetSEPotsRate.Click
        SetSEPotsRate()
    End Sub

    ''' <summary>
    ''' Close path. The form goes through the flags in a fixed order (EXC, EXT, local, base,
    ''' organisation, UK, IE, SE) and asks once per flagged field, saving those the user confirms. A
    ''' declined or failed save is not retried.
    ''' </summary>
    Private Sub moveImage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles moveImage.Click
        Dim b As Boolean
        If excChanged Then
            ' The return value of qes.message is used as the user's yes/no answer. The same call
            ' form is used elsewhere only to report errors.
            b = qes.message(3, "CHANGES DETECTED", "SAVE CHANGES TO EXC SYMBOL")
            If b Then
                SetExcSymbol()
            End If
        End If
        If extChanged Then
            b = qes.message(3, "CHANGES DETECTED", "SAVE CHANGES TO EXT SYMBOL")
            If b Then
                SetExtSymbol()
            End If
        End If
        If locChanged Then
            b = qes.message(3, "CHANGES DETECTED", "SAVE CHANGES TO LOCAL EXCHANGE RATE")
            If b Then
                SetLocalRate()
            End If
        End If
        If basChanged Then
            b = qes.message(3, "CHANGES DETECTED", "SAVE CHANGES TO BASE EXCHANGE RATE")
            If b Then
                SetBaseRate()
            End If
        End If
        If orgChanged Then
            b = qes.message(3, "CHANGES DETECTED", "SAVE CHANGES TO ORGANIZATION EXCHANGE RATE")
            If b Then
                SetOrgRate()
            End If
        End If
        If ukpChanged Then
            b = qes.message(3, "CHANGES DETECTED", "SAVE CHANGES TO UK POTS EXCHANGE RATE")
            If b Then
                SetUKPotsRate()
            End If
        End If
        If iepChanged Then
            b = qes.message(3, "CHANGES DETECTED", "SAVE CHANGES TO IE POTS EXCHANGE RATE")
            If b Then
                SetIEPotsRate()
            End If
        End If
        If sepChanged Then
            b = qes.message(3, "CHANGES DETECTED", "SAVE CHANGES TO SE POTS EXCHANGE RATE")
            If b Then
                SetSEPotsRate()
            End If
        End If
        ' Clears all flags and LEDs whether or not the saves succeeded, so the next loadRates
        ' starts clean.
        setLoading(False)

        ' Hides rather than closes, so the same instance and its controls are reused by the next
        ' loadRates.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Ends a drag on left release. Other buttons leave blnMoving unchanged.
    ''' </summary>
    Private Sub LblHeader_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lblHeader.MouseUp, moveImage.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            blnMoving = False
        End If
    End Sub

    ''' <summary>
    ''' Shared by lblHeader and moveImage. The press point is stored relative to whichever control
    ''' received it.
    ''' </summary>
    Private Sub LblHeader_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lblHeader.MouseDown, moveImage.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            blnMoving = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    ''' <summary>
    ''' Moves the form by the pointer's offset from the press point. The control moves with the
    ''' form, so the pointer returns to the same offset and each move step is incremental. For
    ''' example, a press at x=10 and a move to x=15 shift the form 5 pixels right, after which the
    ''' pointer is again at x=10.
    ''' </summary>
    Private Sub LblHeader_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lblHeader.MouseMove, moveImage.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If blnMoving Then
                Dim pt As New Point
                pt.X = Me.Location.X + (e.X - MouseDownX)
                pt.Y = Me.Location.Y + (e.Y - MouseDownY)
                Me.Location = pt
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks the field on its first change only. Later changes skip both the colour and the flag
    ''' write, and while setLoading(True) is in force the flag is already set, so nothing happens.
    ''' </summary>
    Private Sub txtLocalExc_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLocalExc.TextChanged
        If Not excChanged Then
            ledExc.BackColor = Color.Green
            excChanged = True
        End If
    End Sub

    Private Sub txtLocalExt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLocalExt.TextChanged
        If Not extChanged Then
            ledExt.BackColor = Color.Green
            extChanged = True
        End If
    End Sub

    Private Sub txtLocalRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLocalRate.TextChanged
        If Not locChanged Then
            ledLoc.BackColor = Color.Green
            locChanged = True
        End If
    End Sub

    Private Sub txtBaseRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBaseRate.TextChanged
        If Not basChanged Then
            ledBas.BackColor = Color.Green
            basChanged = True
        End If
    End Sub
    Private Sub txtOrganizationRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOrganizationRate.TextChanged
        If Not orgChanged Then
            ledOrg.BackColor = Color.Green
            orgChanged = True
        End If
    End Sub

    Private Sub txtUKPotsRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUKPotsRate.TextChanged
        If Not ukpChanged Then
            ledUkp.BackColor = Color.Green
            ukpChanged = True
        End If
    End Sub

    Private Sub txtIEPotsRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIEPotsRate.TextChanged
        If Not iepChanged Then
            ledIep.BackColor = Color.Green
            iepChanged = True
        End If
    End Sub

    Private Sub txtSEPotsRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSEPotsRate.TextChanged
        If Not sepChanged Then
            ledSep.BackColor = Color.Green
            sepChanged = True
        End If
    End Sub
End Class
