''' <summary>
''' A form that lists rows from wsd.GetTerminals(lid, org, grp) on load and lets the user reset a
''' flag on the selected rows. Each row keeps its lid in subitem 1, which btnReset_Click parses and
''' passes to wsd.SetTerminalFlag with 0, writing "&gt;" or "?" into the row's first column. Three
''' lblHeader mouse handlers share blnMoving and MouseDownX/Y so the borderless window can be
''' dragged by its header.
''' </summary>
Public Class ResetTerminals
    Const CS_DROPSHADOW As Integer = &H20000
    Private blnMoving As Boolean = False
    Private MouseDownX As Integer
    Private MouseDownY As Integer

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' OR keeps the base class styles and only adds the drop shadow bit.
            cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            Return cp
        End Get
    End Property

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        'reset the installed flags for the displayed blu-id
        Try
            Dim i As ListViewItem

            ' Clears any earlier error so a stale message is not shown after a new attempt.
            labError.Text = Nothing
            If MessageBox.Show("Do you want to reset the installation flags", "RESET TERMINALS FLAG", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                For Each i In lstReset.SelectedItems
                    'lid, set , result
                    If wsd.SetTerminalFlag(Integer.Parse(i.SubItems(1).Text), 0) = "success" Then
                        i.Text = ">"
                    Else
                        i.Text = "?"
                    End If
                Next
            End If
        Catch ex As Exception
            ' Any failure, including from the confirmation or the service call, is reported in
            ' labError rather than propagated.
            Call PlaySimpleSound()
            labError.Text = ex.Message
        End Try
    End Sub

    Private Sub ResetTerminals_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lvi As ListViewItem

        Dim i As Integer = 0
        lstReset.Items.Clear()
        ts = wsd.GetTerminals(lid, org, grp) 'terminals in given org
        For i = 0 To ts.cnt - 1
            ' Entries with lid zero or below are skipped, so list rows are not indexed like ts
            ' entries.
            If ts.trm(i).lid > 0 Then
                lvi = New ListViewItem
                ' Left blank so btnReset_Click can write the result mark here.
                lvi.Text = Nothing
                lvi.SubItems.Add(CStr(ts.trm(i).lid))
                lvi.SubItems.Add(ts.trm(i).ven)
                lstReset.Items.Add(lvi)
            End If
        Next
        Me.Location = New Point(600, 90)
        ' With cmy empty, the org, group and vendor labels keep whatever text they had.
        If cmy = "" Then
            labCmy.Text = "NONE"
        Else
            labCmy.Text = cmy
            ' An empty filter value is shown as ALL.
            If org = "" Then
                labOrg.Text = "ALL"
            Else
                labOrg.Text = org
            End If
            If grp = "" Then
                labGrp.Text = "ALL"
            Else
                labGrp.Text = grp
            End If
            If ven = "" Then
                labVen.Text = "ALL"
            Else
                labVen.Text = ven
            End If
        End If

    End Sub
    Private Sub moveImage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles moveImage.Click
        ' Selection is cleared before closing.
        lstReset.SelectedItems.Clear()
        Me.Close()
    End Sub

    Private Sub lblHeader_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If blnMoving = True Then
                Dim pNewLoc As New Point
                ' e.X is relative to the header, which moves with the form, so the offset is the
                ' drag step: pressing at 10 and moving to 15 shifts the form 5 pixels right.
                pNewLoc.X = Me.Location.X + (e.X - MouseDownX)
                pNewLoc.Y = Me.Location.Y + (e.Y - MouseDownY)
                Me.Location = pNewLoc
            End If
        End If
    End Sub

    Private Sub lblHeader_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            blnMoving = False
        End If
    End Sub

    Private Sub lblHeader_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The grab point is stored so MouseMove can measure the offset from it.
            blnMoving = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

End Class
