Imports System.IO

''' <summary>
''' Members of a Module are shared by the whole program, so every form reads and writes these same
''' session values. The New initializers run once, on first use of the module.
''' </summary>
Public Module TermOrgsMod

    '----SERVICE AND SHARED DIALOGS
    Public wsd As New VELBERO.Service1
    Public cy As New VELBERO.Community
    Public qes As New Question
    Public cal As New Calendar
    ''' <summary>
    ''' Unlike the fields around them, these two have no New, so they stay Nothing until other code
    ''' assigns them.
    ''' </summary>
    Public mfm As TermOrgsMain
    Public tfm As formTellerSettings
    Public tic As New ticket
    Public cam As New capture

    '----SESSION
    Public cmy As String = ""
    Public org As String = ""
    Public grp As String = ""
    Public ven As String = ""
    Public lid As Long = 0
    Public tid As String = ""
    Public dat As String = ""
    Public sDt As String = ""
    Public eDt As String = ""
    Public ser As String = ""
    Public manager As String = ""
    Public managerLevel As Integer
    Public odx As Integer = -1
    Public gdx As Integer = -1

    '----REPORTS
    Public ReportMode As Integer = 0
    ''' <summary>
    ''' Runs when the module is first used. CreateDirectory returns the folder if it already exists,
    ''' and the trailing separator lets a file name be appended directly. If the folder cannot be
    ''' created, the module fails to initialize.
    ''' </summary>
    Public pdfPath As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "LanmeRio")).FullName & Path.DirectorySeparatorChar
    Public ticketPrinter As String = "default"
    Public tx As VELBERO.Transactions
    Public ts As VELBERO.Terminals
    Public pp As VELBERO.DayReport
    Public pr As VELBERO.PoolsReport
    Public pb As VELBERO.BetsPaidReport
    Public bs As VELBERO.BetsReport

End Module

Public Module funcs

    Public Sub PlaySimpleSound()
        Beep()
    End Sub

End Module
