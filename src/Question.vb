' Shows a modal prompt whose layout depends on a mode number and reports whether the user
' confirmed it. The message function sets the title and text, chooses which inputs are visible,
' and then blocks in ShowDialog. The OK or Enter handlers copy the inputs into the public
' properties and set RetValue before closing, while Cancel leaves it False. In mode 0, credentials
' saved earlier are loaded from user settings and are saved again when the checkbox is ticked,
' with the password encrypted for the current Windows user and stored as Base64.
Imports System.Security.Cryptography
Imports System.Text

Public Class Question

    ''' <summary>
    ''' Result returned by message. It is reset to False on each call, so closing the window any way
    ''' other than OK or Enter counts as declining.
    ''' </summary>
    Private RetValue As Boolean = False
    Private TextOutX, UserOutX, PassOutX, CommOutX As String
    ''' <summary>
    ''' Remembers the mode passed to message so that btnOK_Click knows whether credentials may be
    ''' saved.
    ''' </summary>
    Private modeX As Integer

    ''' <summary>
    ''' m = 0 shows the company, user and password fields, 2 shows only txtOut, 3 hides every input,
    ''' and 4 also hides Cancel. Any other value leaves visibility unchanged.
    ''' </summary>
    Public Function message(ByVal m As Integer, ByVal tle As String, ByVal msg As String) As Boolean

        Me.Text = tle
        modeX = m
        RetValue = False

        ' Each "|" becomes a line break, so "Line one|Line two" shows on two lines.
        msg = msg.Replace("|", Chr(13) & Chr(10))

        labTitle.Text = msg

        txtCmy.Text = Nothing
        txtUser.Text = Nothing
        txtPassword.Text = Nothing

        If m = 0 Then

            labCmy.Visible = True
            labUser.Visible = True
            labPassword.Visible = True

            txtCmy.Visible = True
            txtUser.Visible = True
            txtPassword.Visible = True
            btnCancel.Visible = True
            chkSaveDetails.Visible = True

            ' Saved values are filled in only if the user previously ticked the save box.
            If My.Settings.saveSettings Then
                txtCmy.Text = My.Settings.lastCmy
                txtUser.Text = My.Settings.lastUser
                txtPassword.Text = UnprotectPassword(My.Settings.lastPassword)
            End If

            txtOut.Visible = False

        ElseIf m = 2 Then
            txtOut.Visible = True

            labCmy.Visible = False
            labUser.Visible = False
            labPassword.Visible = False

            txtCmy.Visible = False
            txtUser.Visible = False
            txtPassword.Visible = False
            chkSaveDetails.Visible = False

        ElseIf m = 3 Then

            txtOut.Visible = False

            labCmy.Visible = False
            labUser.Visible = False
            labPassword.Visible = False

            txtCmy.Visible = False
            txtUser.Visible = False
            txtPassword.Visible = False
            chkSaveDetails.Visible = False

        ElseIf m = 4 Then

            txtOut.Visible = False

            labCmy.Visible = False
            labUser.Visible = False
            labPassword.Visible = False

            txtCmy.Visible = False
            txtUser.Visible = False
            txtPassword.Visible = False
            btnCancel.Visible = False
            chkSaveDetails.Visible = False

        End If

        ' ShowDialog blocks until a handler closes the form, so RetValue read afterwards tells
        ' which path closed it.
        Me.ShowDialog()

        Me.TopMost = True 'needed because load starts botttom of screen for somereason

        Return RetValue

    End Function

    ''' <summary>
    ''' These properties are filled by the OK or Enter handlers and read by the caller after message
    ''' returns.
    ''' </summary>
    Public Property textOut() As String
        Get
            Return TextOutX
        End Get
        Set(ByVal Value As String)
            TextOutX = Value
        End Set
    End Property

    Public Property userOut() As String
        Get
            Return UserOutX
        End Get
        Set(ByVal Value As String)
            UserOutX = Value
        End Set
    End Property

    Public Property passOut() As String
        Get
            Return PassOutX
        End Get
        Set(ByVal Value As String)
            PassOutX = Value
        End Set
    End Property

    Public Property commOut() As String
        Get
            Return CommOutX
        End Get
        Set(ByVal Value As String)
            CommOutX = Value
        End Set
    End Property

    Private Sub Question_Load(ByVal sender As Object, _
                              ByVal e As System.EventArgs) _
                              Handles MyBase.Load
        qes.AcceptButton = btnOK

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles btnOK.Click


        userOut = txtUser.Text
        passOut = txtPassword.Text
        commOut = txtCmy.Text
        textOut = txtOut.Text.Trim

        txtCmy.Focus()

        ' Details are stored only in mode 0 with the box ticked. Unticking it neither clears the
        ' stored values nor resets saveSettings.
        If modeX = 0 Then

            If chkSaveDetails.Checked Then

                My.Settings.saveSettings = True
                My.Settings.lastCmy = txtCmy.Text
                My.Settings.lastUser = txtUser.Text
                My.Settings.lastPassword = ProtectPassword(txtPassword.Text)
                My.Settings.Save()

            End If

        End If

        RetValue = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' DPAPI with CurrentUser scope means only the same Windows user can decrypt the bytes, and
    ''' Base64 lets them sit in a string setting. Null or empty input is returned unchanged.
    ''' </summary>
    Private Shared Function ProtectPassword(ByVal value As String) As String
        If String.IsNullOrEmpty(value) Then Return value
        Dim data As Byte() = ProtectedData.Protect(Encoding.UTF8.GetBytes(value), Nothing, DataProtectionScope.CurrentUser)
        Return Convert.ToBase64String(data)
    End Function

    Private Shared Function UnprotectPassword(ByVal value As String) As String
        If String.IsNullOrEmpty(value) Then Return value
        Try
            Dim data As Byte() = ProtectedData.Unprotect(Convert.FromBase64String(value), Nothing, DataProtectionScope.CurrentUser)
            Return Encoding.UTF8.GetString(data)
        Catch ex As FormatException
            Return value
        Catch ex As CryptographicException
            Return value
        End Try
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles btnCancel.Click
        RetValue = False
        Me.Close()

    End Sub

    Private Sub txtOut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' Enter confirms like OK but sets only textOut and skips saving the credential settings.
        If e.KeyChar = ChrW(Keys.Enter) Then

            e.Handled = True 'don't beep

            RetValue = True

            textOut = txtOut.Text.Trim

            Me.Close()

        Else
            ' Keys other than Enter go to the form's own key handling.
            MyBase.OnKeyPress(e)  'use the base class method

        End If

    End Sub

End Class
