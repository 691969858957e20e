' The program's own idle-time reader (TermOrgsMain's _inactiveTimeRetriever); its class was missing
' from the sources. It watches this program's message loop for keyboard and mouse messages instead of
' asking Windows (no user32 call), so it works under Mono too.
Public Class cIdleTime
    Implements IMessageFilter

    Private ReadOnly sinceInput As Stopwatch = Stopwatch.StartNew()

    ''' <summary>Starts watching from now; create it on the UI thread.</summary>
    Public Sub New()
        Application.AddMessageFilter(Me)
    End Sub

    ''' <summary>How long there has been no keyboard or mouse input in the program.</summary>
    Public ReadOnly Property IdleTime() As TimeSpan
        Get
            Return sinceInput.Elapsed
        End Get
    End Property

    Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        Select Case m.Msg
            ' WM_KEYFIRST..WM_KEYLAST, WM_MOUSEFIRST..WM_MOUSELAST, WM_NCMOUSEMOVE..WM_NCXBUTTONDBLCLK
            Case &H100 To &H109, &H200 To &H20E, &HA0 To &HAD
                sinceInput.Restart()
        End Select
        Return False
    End Function
End Class
