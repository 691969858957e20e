''' <summary>
''' Windows form for managing the logins of the groups under the organisation entry at index od,
''' working through calls on wsd. Choosing a group stores its index and name in gd and gp, and every
''' later user lookup, update, add or delete uses them. Choosing a user fetches that user's email,
''' password and level into the editing fields. Adding a user takes two clicks of the same button,
''' and a successful add or delete reloads cy from wsd.GetCommunity(cmy) and rebuilds both lists.
''' Each action that changes data first compares managerLevel against its own threshold.
''' </summary>
Public Class passwords
    Dim levelChanged As Boolean = False
    ''' <summary>
    ''' The form always opens on organisation index 0 with group index 0, and only the group list is
    ''' filled; users appear once a group is picked.
    ''' </summary>
    Private Sub passwords_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        od = 0
        gd = 0
        loadGroups()
    End Sub
    ''' <summary>
    ''' Rebuilds the group list from cy, so list positions match group indexes and a selected item's
    ''' Index can be used directly as gd.
    ''' </summary>
    Private Sub loadGroups()
        lstGroups.Items.Clear()
        Dim l As ListViewItem
        For n = 0 To cy.org(od).ngp - 1
            l = New ListViewItem
            l.Text = cy.org(od).grp(n).grp
            lstGroups.Items.Add(l)
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the user list for group gd in the same order as stored, and relies on gd having
    ''' been set by a group selection.
    ''' </summary>
    Private Sub loadUsers()
        lstUsers.Items.Clear()
        Dim l As ListViewItem
        For n = 0 To cy.org(od).grp(gd).nur - 1
            l = New ListViewItem
            l.Text = cy.org(od).grp(gd).usr(n).usr
            lstUsers.Items.Add(l)
        Next
    End Sub
    Private Sub btnGeneratePassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGeneratePassword.Click
        ' All controls are disabled while the wsd call runs and re-enabled afterwards, so no
        ' second action can start from a click during the call.
        If lstUsers.SelectedItems.Count > 0 Then
            Cursor = Cursors.WaitCursor
            setButtonState(False)
            btnAddUser.Enabled = False
            btnDeleteUser.Enabled = False
            txtLoginPassword.Text = wsd.newLoginPassword(gp, gp, lstUsers.SelectedItems(0).Text)
            setButtonState(True)
            Cursor = Cursors.Default
        End If
    End Sub
    Private Sub btnUpdateGroupPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateGroupPassword.Click
        Dim r, e1, e2 As String
        Dim l As Integer
        If lstUsers.SelectedItems.Count > 0 Then
            ' Only managerLevel exactly 1 may change a password; any other value, including 0, is
            ' refused.
            If managerLevel = 1 Then
                Cursor = Cursors.WaitCursor
                If String.IsNullOrEmpty(txtLoginPassword.Text) Then
                    labError.Text = "ENTER NEW PASSWORD"
                    Cursor = Cursors.Default
                    Return
                End If
                e1 = lstUsers.SelectedItems.Item(0).Text
                e2 = txtLoginPassword.Text.Trim
                r = txtEmail.Text.Trim
                ' labLoginLevel always holds a digit written by setLevel, so Parse succeeds; "0"
                ' means no level was chosen.
                l = Integer.Parse(labLoginLevel.Text)
                r = wsd.SetLoginPassword(org, gp, e1, r, e2, CStr(l))
                If r = "success" Then
                    btnAddUser.Enabled = True
                    btnDeleteUser.Enabled = True
                    labStatus.Text = r
                Else
                    labError.Text = r
                End If
                Cursor = Cursors.Default
            Else
                labError.Text = "INADEQUATE MANAGER LEVEL TO CHANGE PASSWORD"
            End If
        End If
    End Sub
    ''' <summary>
    ''' od and gd are indexes into cy, and gp is the selected group's name. These fields are read by
    ''' the load, update, add and delete routines, so they must be set before any of them runs.
    ''' </summary>
    Dim od As Integer = 0
    Dim gd As Integer = 0
    Dim gp As String = ""
    Private Sub lstGroups_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGroups.SelectedIndexChanged
        ' Clearing the fields first keeps values from the previous group's user from being saved
        ' against the new group.
        resetNewUser(False)
        clearLabels()
        btnAddUser.Enabled = True
        btnDeleteUser.Enabled = True
        If lstGroups.SelectedItems.Count > 0 Then
            gd = lstGroups.SelectedItems(0).Index
            gp = lstGroups.SelectedItems(0).Text
            loadUsers()
            txtLoginPassword.Text = Nothing
        End If
    End Sub
    Private Sub clearLabels()
        labStatus.Text = Nothing
        labError.Text = Nothing
    End Sub
    Private Sub lstUsers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstUsers.SelectedIndexChanged
        Dim usr As String
        clearLabels()
        btnAddUser.Enabled = True
        btnDeleteUser.Enabled = True
        resetNewUser(False)
        btnAddUser.Text = "NEW USER"
        If lstUsers.SelectedItems.Count > 0 Then
            usr = lstUsers.SelectedItems.Item(0).Text
            btnUpdateGroupPassword.Enabled = True
            ' The New instance is replaced by the returned object at once; only the returned
            ' fields are read.
            Dim cu As New VELBERO.UserInfo
            cu = wsd.GetLoginPassword(cmy, org, gp, usr)
            ' On any reply other than "success" the fields stay as resetNewUser cleared them, with
            ' level 0 shown.
            If cu.exm = "success" Then
                txtEmail.Text = cu.eml
                txtLoginPassword.Text = cu.pwd
                setLevel(CStr(cu.lev))
                ' The teller checkbox is offered only for users whose returned tll flag is False.
                If cu.tll Then
                    chkAddTellerTable.Visible = False
                Else
                    chkAddTellerTable.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Greys all four level buttons, then highlights only the one matching a, and writes a into
    ''' labLoginLevel for the update and add routines to parse. Levels 1 to 3 also untick the teller
    ''' checkbox, so only level 4 keeps it ticked. Any other value, such as "0", leaves all four
    ''' grey.
    ''' </summary>
    Private Sub setLevel(ByVal a As String)
        clearLabels()
        level1.BackColor = Color.LightGray
        level2.BackColor = Color.LightGray
        level3.BackColor = Color.LightGray
        level4.BackColor = Color.LightGray
        labLoginLevel.Text = a
        If a = "1" Then
            level1.BackColor = Color.GreenYellow
            chkAddTellerTable.Checked = False
        ElseIf a = "2" Then
            level2.BackColor = Color.LawnGreen
            chkAddTellerTable.Checked = False
        ElseIf a = "3" Then
            level3.BackColor = Color.LimeGreen
            chkAddTellerTable.Checked = False
        ElseIf a = "4" Then
            level4.BackColor = Color.SeaGreen
        Else
            level1.BackColor = Color.LightGray
            level2.BackColor = Color.LightGray
            level3.BackColor = Color.LightGray
            level4.BackColor = Color.LightGray
        End If
    End Sub
    Private Sub level1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles level1.Click
        ' The level buttons are usable only when managerLevel is 1 or less. A manager at level 2
        ' gets the error text and the shown level is not changed.
        If managerLevel > 1 Then
            labError.Text = "INADEQUATE MANAGER LEVEL " & managerLevel.ToString
            Return
        End If
        setLevel("1")
        levelChanged = True
    End Sub
    Private Sub level2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles level2.Click
        If managerLevel > 1 Then
            labError.Text = "INADEQUATE MANAGER LEVEL " & managerLevel.ToString
            Return
        End If
        setLevel("2")
        levelChanged = True
    End Sub
    Private Sub level3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles level3.Click
        If managerLevel > 1 Then
            labError.Text = "INADEQUATE MANAGER LEVEL " & managerLevel.ToString
            Return
        End If
        setLevel("3")
        levelChanged = True
    End Sub
    Private Sub level4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles level4.Click
        If managerLevel > 1 Then
            labError.Text = "INADEQUATE MANAGER LEVEL " & managerLevel.ToString
            Return
        End If
        setLevel("4")
        levelChanged = True
    End Sub
    Private Sub setButtonState(ByVal b As Boolean)
        btnUpdateGroupPassword.Enabled = b
        btnAddUser.Enabled = b
        btnDeleteUser.Enabled = b
        level1.Enabled = b
        level2.Enabled = b
        level3.Enabled = b
        level4.Enabled = b
    End Sub
    ''' <summary>
    ''' With b True, the form enters new-user entry: the name field appears, and update and delete
    ''' are disabled because no existing user is being edited. With b False, the name field is
    ''' hidden and those buttons come back. Either way the fields are cleared and the level is reset
    ''' to 0.
    ''' </summary>
    Private Sub resetNewUser(ByVal b As Boolean)
        Label9.Visible = b
        txtUser.Visible = b
        btnUpdateGroupPassword.Enabled = Not b
        btnDeleteUser.Enabled = Not b
        txtEmail.Text = Nothing
        txtLoginPassword.Text = Nothing
        setLevel("0")
    End Sub
    Private Sub btnAddUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddUser.Click
        Dim r, e1, e2, r0 As String
        Dim l As Integer
        ' Adding is allowed for managerLevel below 3, so levels 1 and 2 pass; otherwise control
        ' falls through to the error on the last line.
        If managerLevel < 3 Then
            ' The button caption holds the mode. The first click only prepares the form, with
            ' level 4 and the teller checkbox ticked; the second click, under the ADD USER
            ' caption, performs the add.
            If btnAddUser.Text = "NEW USER" Then
                If lstGroups.SelectedItems.Count = 0 Then
                    labError.Text = "SELECT GROUP"
                    Return
                End If
                btnAddUser.Text = "ADD USER"
                resetNewUser(True)
                setLevel("4")
                chkAddTellerTable.Visible = True
                chkAddTellerTable.Checked = True
                Return
            End If
            r = ""
            e1 = txtUser.Text.Trim
            e2 = txtLoginPassword.Text.Trim
            r0 = txtEmail.Text.Trim
            l = Integer.Parse(labLoginLevel.Text)
            ' In VB an empty string equals Nothing, so a blank or all-space name is caught here.
            ' The same holds for the password on the next test.
            If e1 = Nothing Then
                labError.Text = "SELECT USER NAME"
                Application.DoEvents()
                Return
            ElseIf e2 = Nothing Then
                labError.Text = "ENTER PASSWORD"
                Application.DoEvents()
                Return
            ElseIf l = Nothing Then
                labError.Text = "SELECT AUTHORITY LEVEL"
                Application.DoEvents()
                Return
            Else
                ' The caption is restored before the call, so a failed add returns to NEW USER
                ' mode and the typed entries are cleared by resetNewUser.
                btnAddUser.Text = "NEW USER"
                Cursor = Cursors.WaitCursor
                resetNewUser(False)
                r = wsd.AddLoginPassword(cmy, org, gp, e1, e2, r0, l)
                If Not r = "success" Then
                    labError.Text = r
                Else
                    ' After a successful add, cy is reloaded and both lists rebuilt. loadUsers
                    ' still uses the old gd, which assumes group order is unchanged.
                    cy = wsd.GetCommunity(cmy)
                    loadGroups()
                    loadUsers()
                    txtUser.Text = Nothing
                    txtLoginPassword.Text = Nothing
                    txtEmail.Text = Nothing
                    ' chkAddTellerTable is read after the reset and reload; those steps only
                    ' untick it when a level of 1 to 3 is applied.
                    If chkAddTellerTable.Checked Then newTeller(e1, e2, gp)
                End If
                Cursor = Cursors.Default
                Return
            End If
        End If
        labError.Text = "INADEQUATE MANAGER LEVEL " & managerLevel.ToString
    End Sub
    ''' <summary>
    ''' Before adding, checks with wsd that no teller exists for this name in group g. The add is
    ''' stamped with the current local time, and on success the teller list on mfm is reloaded. An
    ''' empty name does nothing.
    ''' </summary>
    Private Sub newTeller(ByVal u As String, ByVal p As String, ByVal g As String)
        Dim r As String = ""
        Dim st As String
        Dim tex As Boolean
        If Not String.IsNullOrEmpty(u) Then
            st = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
            tex = (wsd.tellerExists(u.Trim, cmy, org, g))
            If tex Then
                labError.Text = "TELLER ALREADY ADDED"
            Else
                r = wsd.tellerAdd(u, p, st, cmy, org, g, 0, manager)
                If r = "success" Then
                    mfm.loadTellers()
                End If
            End If
        End If
    End Sub
    Private Sub btnDeleteUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteUser.Click
        Dim r, usr As String
        Dim st As String
        If lstUsers.SelectedItems.Count > 0 Then
            If managerLevel < 3 Then
                Cursor = Cursors.WaitCursor
                r = ""
                usr = lstUsers.SelectedItems(0).Text
                st = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
                Dim cu As New VELBERO.UserInfo
                ' The status lookup passes the password currently shown in the field, which is the
                ' selected user's password as loaded on selection.
                cu = wsd.GetUserStatus(usr, txtLoginPassword.Text)
                If cu.exm = "success" Then
                    ' A log value of 1 blocks deletion until the shift is ended; any other value
                    ' lets it go ahead.
                    If cu.log = 1 Then
                        labError.Text = "TELLER ASSIGNED VENUE, END TELLER SHIFT FIRST"
                    Else
                        r = wsd.DeleteUser(org, gp, usr)
                        If r = "success" Then
                            cy = wsd.GetCommunity(cmy)
                            loadGroups()
                            loadUsers()
                            txtLoginPassword.Text = Nothing
                            setLevel("0")
                            ' The teller record is removed only after the login delete succeeds,
                            ' using the timestamp taken before the calls.
                            r = wsd.tellerDelete(usr, st, cmy, org, gp, 0, manager)
                            If Not r = "success" Then labError.Text = r
                        Else
                            labError.Text = r
                        End If
                    End If
                End If
                Cursor = Cursors.Default
            Else
                labError.Text = "INADEQUATE MANAGER LEVEL " & managerLevel.ToString
            End If
        End If
    End Sub
End Class
