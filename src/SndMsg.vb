' Lets the user write a ticker message, preview it in a NewsTicker control and send it after a
' confirmation prompt. Load builds the ticker and fills the labels from cmy, org, grp and ven.
' Send passes lid, org, grp and the cleaned text to wsd.SendMessage and shows the result in SL.
Imports System.Windows.Forms
Public Class SndMsg
    Private tic As NewsTicker
    Private Sub SndMsg_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The ticker is created only in Load, so closing relies on Load having run.
        tic.Dispose()
        My.Settings.Save()
    End Sub

    Private Sub SndMsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = cmy & "  MESSAGE CENTER"
        Me.Location = New Point(600, 90)
        tic = New NewsTicker
        Me.Controls.Add(tic)
        tic.Location = New Point(10, 125)
        ' The width is fixed from the form width at load time, so a later resize leaves it
        ' unchanged.
        tic.Size = New Size(Me.Width - 30, 30)
        tic.Font = New Font("Arial", 14, FontStyle.Regular)
        tic.ForeColor = Color.Black
        ' When cmy is empty, the org, group and ven labels keep their designer text.
        If cmy = "" Then
            labCmy.Text = "NONE"
        Else
            labCmy.Text = cmy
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

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearText.Click
        txtMessage.Text = Nothing
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        sendMessage()
    End Sub

    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        tic.Text = txtMessage.Text.Trim
    End Sub


    Private Sub sendMessage()
        If MessageBox.Show("Do you want to send the text", cmy & "  Ticker Text", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' Line breaks become two spaces and single quotes are doubled, so "it's" is sent as
            ' "it''s".
            SL.Text = wsd.SendMessage(lid, org, grp, txtMessage.Text.Replace(vbCrLf, "  ").Replace("'", "''"))
        End If
    End Sub

    Private Sub txtMessage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMessage.TextChanged
        ' The count uses the raw text, so each line break adds two characters.
        labCharacterCount.Text = "Message Length:- " & txtMessage.Text.Length.ToString
    End Sub

    Private Sub moveImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

End Class
