''' <summary>
''' Stand-in for the camera window: no camera is driven. It is a plain window that the camera
''' button of the teller manager shows and closes.
''' </summary>
Public Class capture
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.ClientSize = New System.Drawing.Size(320, 240)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "capture"
        Me.Text = "CAMERA"
    End Sub

End Class
