' Stands in for Rosnet.rosCalendar (Rosnet's calendar user control), an outside control that no
' package registry serves here. Only the members the program uses (the Qax dialog): a month calendar
' under a message line that raises sDateChanged with the picked date, or, with twoDates set,
' sDateChanged for the first pick and eDateChanged for the second. The month grid is drawn here
' rather than by MonthCalendar, whose day numbers Mono does not draw.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms

Namespace Rosnet

    Public Class rosCalendar
        Inherits UserControl

        ''' <summary>Raised with the picked date (the first of the two with twoDates).</summary>
        Public Event sDateChanged(ByVal d As Date)
        ''' <summary>Raised with the second picked date when twoDates is set.</summary>
        Public Event eDateChanged(ByVal d As Date)

        Private ReadOnly lblMsg As New Label()
        Private ReadOnly btnPrev As New Button()
        Private ReadOnly btnNext As New Button()
        Private ReadOnly lblMonth As New Label()
        Private ReadOnly grid As New MonthGrid()
        Private ReadOnly lblLeap As New Label()
        Private oneDateX As Boolean = True
        Private showLeapYearX As Boolean = False
        Private selectedX As Date = Date.Today
        ' With twoDates: the first picked date until the second is picked.
        Private firstPick As Date? = Nothing

        Public Sub New()
            Size = New Size(392, 384)
            lblMsg.SetBounds(0, 0, 392, 60)
            lblMsg.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
            btnPrev.SetBounds(0, 64, 40, 28)
            btnPrev.Text = "<"
            btnNext.SetBounds(352, 64, 40, 28)
            btnNext.Text = ">"
            btnNext.Anchor = AnchorStyles.Top Or AnchorStyles.Right
            lblMonth.SetBounds(40, 64, 312, 28)
            lblMonth.TextAlign = ContentAlignment.MiddleCenter
            lblMonth.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
            grid.SetBounds(0, 96, 392, 264)
            grid.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            lblLeap.SetBounds(0, 362, 392, 22)
            lblLeap.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            lblLeap.Visible = False
            Controls.AddRange(New Control() {lblMsg, btnPrev, lblMonth, btnNext, grid, lblLeap})
            AddHandler btnPrev.Click, Sub(s, e) ShowMonth(grid.Month.AddMonths(-1))
            AddHandler btnNext.Click, Sub(s, e) ShowMonth(grid.Month.AddMonths(1))
            AddHandler grid.DatePicked, AddressOf Grid_DatePicked
            ShowMonth(selectedX)
        End Sub

        ''' <summary>True: one date is asked for (the default); the opposite of twoDates.</summary>
        Public Property oneDate() As Boolean
            Get
                Return oneDateX
            End Get
            Set(ByVal value As Boolean)
                oneDateX = value
                firstPick = Nothing
                MarkDates()
            End Set
        End Property

        ''' <summary>True: a start and an end date are asked for, as two picks.</summary>
        Public Property twoDates() As Boolean
            Get
                Return Not oneDateX
            End Get
            Set(ByVal value As Boolean)
                oneDate = Not value
            End Set
        End Property

        ''' <summary>The message shown above the calendar.</summary>
        Public Property msg() As String
            Get
                Return lblMsg.Text
            End Get
            Set(ByVal value As String)
                lblMsg.Text = value
            End Set
        End Property

        ''' <summary>The selected date; setting it also shows its month.</summary>
        Public Property currentDate() As Date
            Get
                Return selectedX
            End Get
            Set(ByVal value As Date)
                selectedX = value
                ShowMonth(value)
            End Set
        End Property

        ''' <summary>True: a line under the calendar says when the year shown is a leap year.</summary>
        Public Property showLeapYear() As Boolean
            Get
                Return showLeapYearX
            End Get
            Set(ByVal value As Boolean)
                showLeapYearX = value
                ShowMonth(grid.Month)
            End Set
        End Property

        Private Sub ShowMonth(ByVal d As Date)
            grid.Month = New Date(d.Year, d.Month, 1)
            lblMonth.Text = grid.Month.ToString("MMMM yyyy")
            lblLeap.Text = d.Year & " is a leap year"
            lblLeap.Visible = showLeapYearX AndAlso Date.IsLeapYear(d.Year)
            MarkDates()
        End Sub

        Private Sub MarkDates()
            grid.Marked.Clear()
            grid.Marked.Add(selectedX.Date)
            If firstPick.HasValue Then grid.Marked.Add(firstPick.Value)
            grid.Invalidate()
        End Sub

        Private Sub Grid_DatePicked(ByVal d As Date)
            selectedX = d
            Dim second As Boolean = Not oneDateX AndAlso firstPick.HasValue
            firstPick = If(oneDateX OrElse second, CType(Nothing, Date?), d)
            ShowMonth(d)
            If second Then
                RaiseEvent eDateChanged(d)
            Else
                RaiseEvent sDateChanged(d)
            End If
        End Sub

        ''' <summary>Draws one month as a 7-column grid (a row of day names, six weeks) and reports the clicked day.</summary>
        Private Class MonthGrid
            Inherits Control

            Public Event DatePicked(ByVal d As Date)
            Public Month As Date = New Date(Date.Today.Year, Date.Today.Month, 1)
            Public ReadOnly Marked As New List(Of Date)

            Public Sub New()
                SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
                BackColor = SystemColors.Window
            End Sub

            Private Function FirstShown() As Date
                Dim first As DayOfWeek = CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek
                Return Month.AddDays(-((7 + Month.DayOfWeek - first) Mod 7))
            End Function

            Private Function Cell(ByVal col As Integer, ByVal row As Integer) As Rectangle
                Dim w As Integer = Width \ 7, h As Integer = Height \ 7
                Return New Rectangle(col * w, row * h, w, h)
            End Function

            Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
                MyBase.OnPaint(e)
                Dim fmt As New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                Dim names As String() = CultureInfo.CurrentCulture.DateTimeFormat.AbbreviatedDayNames
                Dim d As Date = FirstShown()
                Using bold As New Font(Font, FontStyle.Bold)
                    For col As Integer = 0 To 6
                        e.Graphics.DrawString(names(CInt(d.AddDays(col).DayOfWeek)), bold, SystemBrushes.ControlText, Cell(col, 0), fmt)
                    Next
                End Using
                For i As Integer = 0 To 41
                    Dim r As Rectangle = Cell(i Mod 7, 1 + i \ 7)
                    Dim brush As Brush = If(d.Month = Month.Month, SystemBrushes.ControlText, SystemBrushes.GrayText)
                    If Marked.Contains(d) Then
                        e.Graphics.FillRectangle(SystemBrushes.Highlight, Rectangle.Inflate(r, -2, -2))
                        brush = SystemBrushes.HighlightText
                    End If
                    e.Graphics.DrawString(d.Day.ToString(), Font, brush, r, fmt)
                    d = d.AddDays(1)
                Next
                fmt.Dispose()
            End Sub

            Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
                MyBase.OnMouseClick(e)
                If e.Button <> MouseButtons.Left Then Return
                Dim col As Integer = e.X \ Math.Max(1, Width \ 7), row As Integer = e.Y \ Math.Max(1, Height \ 7)
                If row < 1 OrElse row > 6 OrElse col > 6 Then Return
                RaiseEvent DatePicked(FirstShown().AddDays((row - 1) * 7 + col))
            End Sub
        End Class
    End Class

End Namespace
