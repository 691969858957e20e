' The program's own scrolling-text control (SndMsg's ticker preview); its class was missing from the
' sources. A Timer moves the drawn Text from the right edge to the left, then starts it again.
Public Class NewsTicker
    Inherits Control

    Private WithEvents scrollTimer As New System.Windows.Forms.Timer With {.Interval = 30}
    ' Left edge of the drawn text, in pixels from the control's left edge.
    Private textX As Integer = 0
    Private textSize As Size

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        MyBase.OnTextChanged(e)
        Restart()
    End Sub

    Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
        MyBase.OnFontChanged(e)
        Restart()
    End Sub

    Private Sub Restart()
        textSize = TextRenderer.MeasureText(Text, Font)
        textX = Width
        scrollTimer.Enabled = Text.Length > 0
        Invalidate()
    End Sub

    Private Sub scrollTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles scrollTimer.Tick
        textX -= 2
        If textX + textSize.Width < 0 Then textX = Width
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        TextRenderer.DrawText(e.Graphics, Text, Font, New Point(textX, (Height - textSize.Height) \ 2), ForeColor, TextFormatFlags.NoPrefix)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then scrollTimer.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
