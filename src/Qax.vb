' A modal dialog that shows a message with configurable buttons and can optionally collect typed
' text, a masked login entry, or one or two dates. Answer fills the header and body, lets
' choosePresets pick a layout, moves the form to the given position, blocks in ShowDialog, and
' returns RetValue. RetValue is True only after the first button or Enter in the input box. The
' typed text is left in TextOut. The date presets attach a new calendar whose events write
' formatted strings into sDate and eDate using dateFormat, so set dateFormat before calling
' Answer. The header label and moveImage both drag the form.
Imports System.Windows.Forms

Partial Public Class Qax
    Inherits Form

    'cool shadow effect on sizeable Form...
    Private Const CS_DROPSHADOW As Integer = &H20000
    ''' <summary>
    ''' Windows reads CreateParams only when the window handle is created. OR-ing the drop shadow
    ''' class style into the base value keeps the other styles and adds the shadow to that handle.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim val = MyBase.CreateParams
            val.ClassStyle = val.ClassStyle Or CS_DROPSHADOW
            Return val
        End Get
    End Property

    Private WithEvents Frm As Form
    ''' <summary>
    ''' The oneDate and twoDatesOK presets replace this instance with a new calendar and add it to
    ''' Controls themselves, since FormClosing disposes the one shown before.
    ''' </summary>
    Private WithEvents cal As New Rosnet.rosCalendar
    ''' <summary>
    ''' Each Answer resets this to False before showing the dialog. Only Buttons1 or Enter in txtOut
    ''' set it True, so any other way of closing reports False.
    ''' </summary>
    Private RetValue As Boolean = False
    ''' <summary>
    ''' Load applies this position. Answer overwrites it before ShowDialog, so the form opens at the
    ''' caller's x and y, which default to 10,10.
    ''' </summary>
    Private startLocation As New Point(600, 90)
    Private blnMoving As Boolean = False
    Private MouseDownX As Integer
    Private MouseDownY As Integer

    ''' <summary>
    ''' choosePresets takes an Integer and switches on the numbers 0 to 7, which follow the
    ''' declaration order. Inserting or reordering members changes the layout each preset gets.
    ''' </summary>
    Public Enum Presets
        onlyOK
        onlyOKCancel
        textOKCancel
        textYesNo
        yesNo
        oneDate
        twoDatesOK
        LoginOK
    End Enum

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' The handlers are detached from the current calendar before it is disposed. Removing a
    ''' handler that was never added does nothing. Disposing here is why the date presets create a
    ''' fresh calendar on each call.
    ''' </summary>
    Private Sub Qax_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        RemoveHandler cal.sDateChanged, AddressOf OnsDateChanged
        RemoveHandler cal.eDateChanged, AddressOf OneDateChanged
        cal.Dispose()
    End Sub

    ''' <summary>
    ''' Load places the calendar field on the form at 5,29. Every preset except oneDate and
    ''' twoDatesOK hides it again.
    ''' </summary>
    Private Sub Qax_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Location = startLocation

        ' applies for displaying a Date combo
        Me.Controls.Add(cal)
        cal.Location = New Point(5, 29)
    End Sub

    Private dateFormatX As String
    ''' <summary>
    ''' The value is spliced into a composite format item. For example, "yyyyMMdd" yields
    ''' "{0:yyyyMMdd}", so each date is written as eight digits.
    ''' </summary>
    Public Property dateFormat() As String
        Get
            Return dateFormatX
        End Get
        Set(ByVal Value As String)
            dateFormatX = Value
        End Set
    End Property

    Private TextOutX As String
    ''' <summary>
    ''' Both buttons and Enter store the trimmed input here, so it is also filled after Cancel or
    ''' No. Check the return value of Answer before using it.
    ''' </summary>
    Public Property TextOut() As String
        Get
            Return TextOutX
        End Get
        Set(ByVal Value As String)
            TextOutX = Value
        End Set
    End Property

    ''' <summary>
    ''' sDate and eDate change only through the calendar handlers. Answer never clears them, so a
    ''' value from an earlier dialog remains until a new date is picked.
    ''' </summary>
    Private sDateX As String
    Public Property sDate() As String
        Get
            Return sDateX
        End Get
        Set(ByVal Value As String)
            sDateX = Value
        End Set
    End Property

    Private eDateX As String
    Public Property eDate() As String
        Get
            Return eDateX
        End Get
        Set(ByVal Value As String)
            eDateX = Value
        End Set
    End Property

    ''' <summary>
    ''' A "|" becomes a line break and a "\" becomes a tab, so "A\1|B\2" shows two lines, each a
    ''' label, a tab and a value. A Nothing message or header throws before the dialog opens.
    ''' </summary>
    Public Function Answer(ByVal MsgMessage As String, Optional ByVal Presets As Presets = Presets.onlyOK, Optional ByVal MsgHeader As String = "", _
                             Optional ByVal x As Integer = 10, Optional ByVal y As Integer = 10, Optional ByVal w As Integer = 408, Optional ByVal h As Integer = 496) As Boolean
        lblHeader.Text = MsgHeader.ToString()
        txtIn.Text = MsgMessage.Replace("|", vbCrLf).Replace("\", vbTab)
        ' Clearing the box keeps earlier input out of TextOut.
        txtOut.Text = Nothing
        ' The body text must be set before this call, because the date presets copy txtIn.Text
        ' into the calendar's msg.
        choosePresets(Presets)
        startLocation = New Point(x, y)
        Me.Location = startLocation
        RetValue = False
        Me.ShowDialog()
        Answer = RetValue
    End Function

    ''' <summary>
    ''' Both buttons are made visible and the password mask is cleared first, so a login or
    ''' one-button layout does not leak into the next call. A value outside 0 to 7 gets only these
    ''' resets.
    ''' </summary>
    Private Sub choosePresets(ByVal n As Integer)
        Buttons1.Visible = True
        Buttons2.Visible = True
        txtOut.PasswordChar = ""
        Select Case n
            Case 0
                'only OK-buttons
                Buttons1.Text = "OK"
                Buttons2.Visible = False
                txtIn.Visible = True
                txtOut.Visible = False
                cal.Hide()
            Case 1
                'OK & Cancel
                Buttons1.Text = "OK"
                Buttons2.Text = "CANCEL"
                txtIn.Visible = True
                txtOut.Visible = False
                cal.Hide()
            Case 2
                'textbox OK - Cancel
                Buttons1.Text = "OK"
                Buttons2.Text = "CANCEL"
                txtIn.Visible = True
                txtOut.Visible = True
                cal.Hide()
            Case 3
                'textbox YESNO
                Buttons1.Text = "YES"
                Buttons2.Text = "NO"
                txtIn.Visible = True
                txtOut.Visible = True
                cal.Hide()
            Case 4
                'YES - NO buttons
                Buttons1.Text = "YES"
                Buttons2.Text = "NO"
                txtIn.Visible = True
                txtOut.Visible = False
                cal.Hide()
            Case 5
                'one date
                Buttons1.Text = "OK"
                Buttons2.Text = "CANCEL"
                txtIn.Visible = False
                txtOut.Visible = False
                ' The previous calendar may already be disposed by FormClosing, so a new instance
                ' is created and added. The handlers below are attached to this instance, the same
                ' one FormClosing later detaches.
                cal = New Rosnet.rosCalendar
                cal.Visible = True
                cal.oneDate = True
                Me.Controls.Add(cal)
                cal.Location = New Point(5, 29)
                ' txtIn is hidden in this layout, so the message reaches the user through the
                ' calendar.
                cal.msg = txtIn.Text
                cal.Show()
                AddHandler cal.sDateChanged, AddressOf OnsDateChanged
            Case 6
                'two dates
                Buttons1.Text = "OK"
                Buttons2.Text = "CANCEL"
                txtIn.Visible = False
                txtOut.Visible = False
                cal = New Rosnet.rosCalendar
                cal.Visible = True
                cal.twoDates = True
                Me.Controls.Add(cal)
                cal.Location = New Point(5, 29)
                cal.msg = txtIn.Text
                cal.Show()
                AddHandler cal.sDateChanged, AddressOf OnsDateChanged
                ' Only this preset hooks eDateChanged, so eDate is updated only by the two-date
                ' layout.
                AddHandler cal.eDateChanged, AddressOf OneDateChanged
            Case 7
                'login
                Buttons1.Text = "OK"
                Buttons2.Text = "CANCEL"
                ' In the login layout, txtOut becomes a masked entry whose trimmed text is
                ' returned in TextOut.
                txtOut.PasswordChar = "*"
                txtIn.Visible = True
                txtOut.Visible = True
                cal.Hide()
        End Select
    End Sub

    ''' <summary>
    ''' The date is stored as text in the caller's format rather than as a Date.
    ''' </summary>
    Private Sub OnsDateChanged(ByVal d As Date)
        sDateX = String.Format("{0:" & dateFormatX & "}", d)
    End Sub

    Private Sub OneDateChanged(ByVal d As Date)
        eDateX = String.Format("{0:" & dateFormatX & "}", d)
    End Sub

    Private Sub LblHeader_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lblHeader.MouseUp, moveImage.MouseUp
        If e.Button = MouseButtons.Left Then
            blnMoving = False
        End If
    End Sub

    ''' <summary>
    ''' The press point is stored in the clicked control's own coordinates, which stay fixed
    ''' relative to the form while it moves.
    ''' </summary>
    Private Sub LblHeader_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lblHeader.MouseDown, moveImage.MouseDown
        If e.Button = MouseButtons.Left Then
            blnMoving = True
            'Remember the current mouse position
            MouseDownX = e.X
            MouseDownY = e.Y
        End If

    End Sub

    ''' <summary>
    ''' The form moves by the pointer's offset from the press point. Pressed at X 40 and moved to X
    ''' 55, it shifts 15 right. Then the control moves with it, so the next event reads X near 40
    ''' again.
    ''' </summary>
    Private Sub LblHeader_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lblHeader.MouseMove, moveImage.MouseMove
        If e.Button = MouseButtons.Left Then
            If blnMoving Then
                Dim pnt As New System.Drawing.Point

                'Set the location with the reference to the Offset
                pnt.X = Me.Location.X + (e.X - MouseDownX)
                pnt.Y = Me.Location.Y + (e.Y - MouseDownY)

                Me.Location = pnt
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter in the input box acts like the first button. Handled stops the key from reaching the
    ''' text box.
    ''' </summary>
    Private Sub txtOut_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtOut.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            RetValue = True
            TextOut = txtOut.Text.Trim
            Me.Close()
        Else
            ' Other keys are passed to the form's own KeyPress processing.
            MyBase.OnKeyPress(e)
        End If
    End Sub

    ''' <summary>
    ''' ShowDialog returns only after this handler finishes, so setting RetValue after Close still
    ''' reaches Answer. Close runs FormClosing first, which disposes the calendar.
    ''' </summary>
    Private Sub Buttons1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttons1.Click
        TextOut = txtOut.Text.Trim
        Me.Close()
        RetValue = True
    End Sub

    ''' <summary>
    ''' Closing here leaves RetValue False, the same as closing the window any other way.
    ''' </summary>
    Private Sub Buttons2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttons2.Click
        TextOut = txtOut.Text.Trim
        Me.Close()
        RetValue = False
    End Sub

End Class
