Imports System.Data.SqlClient
Imports System.Threading
Imports Neodynamic.SDK.Barcode
Imports System.IO.Ports
Imports System.Security.Cryptography
Imports System.ComponentModel
Imports System.Collections.Generic
Imports System.EventArgs
Imports System.Object
Partial Public Class TermOrgsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This has no initializer, so it is Nothing until assigned and must be set before it is used.
    ''' </summary>
    Private _inactiveTimeRetriever As cIdleTime
    ''' <summary>
    ''' The count starts at zero for each new form instance.
    ''' </summary>
    Private idleSec As Integer = 0
    Private acT As New accountTransfers
    Private tk As New VELBERO.Tracks
    ''' <summary>
    ''' Unlike acT, tk and msg, this and rat are not created with the form and stay Nothing until
    ''' assigned.
    ''' </summary>
    Private exp As exportFile
    Private msg As New SndMsg
    Private rat As ResetTerminals
    ''' <summary>
    ''' VB gives the upper bound, not the count, so this holds 14 slots (0 to 13). Each slot is
    ''' Nothing until a TextBox is assigned.
    ''' </summary>
    Public b(13) As System.Windows.Forms.TextBox
    '---------------------------------------
    Public InedaBypass As Boolean = False
    '----REPORTS
    Dim pnt As New Reports
    ''' <summary>
    ''' This is DateTime.MinValue until assigned, so comparisons before that treat it as the
    ''' earliest possible time.
    ''' </summary>
    Dim alarm1 As DateTime

#Region " Windows Form Designer generated code "

    Friend WithEvents labNrs As System.Windows.Forms.Label
    Friend WithEvents numRace As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update labBankBalance
    ''' directly without Invoke.
    ''' </summary>
    Friend WithEvents balanceTimer As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents labBankBalance As System.Windows.Forms.Label
    Friend WithEvents btnPoolTotals As System.Windows.Forms.Button
    ''' <summary>
    ''' MyBase.New() must come first. The field initializers (acT, tk, msg, pnt) run right after it,
    ''' so those objects already exist when InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
#End Region

    ''' <summary>
    ''' This defaults to False for each new form instance.
    ''' </summary>
    Private proc As Boolean = False
    ''' <summary>
    ''' This stays Nothing until a DataSet is assigned.
    ''' </summary>
    Private ds As DataSet

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed cleanup runs only when disposing is True, meaning Dispose was called rather than
        ' the finalizer.
        If disposing Then
            ' components stays Nothing when the designer added no components, so this check
            ' prevents a null dereference.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form's Dispose runs on both paths, so its own cleanup is never skipped.
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents labTicketError As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnResetTerminals As System.Windows.Forms.Button
    Friend WithEvents btnResetGrpPassword As System.Windows.Forms.Button
    Friend WithEvents grpTickets As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancelBet As System.Windows.Forms.Button
    Friend WithEvents labFinalize As System.Windows.Forms.Label
    Friend WithEvents labTicketPayed As System.Windows.Forms.Label
    Friend WithEvents btnPayed As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnFinalize As System.Windows.Forms.Button
    Friend WithEvents txtSerialNumber As System.Windows.Forms.TextBox
    Friend WithEvents grpFunctions As System.Windows.Forms.GroupBox
    Friend WithEvents btnExportReport As System.Windows.Forms.Button
    Friend WithEvents btnHeader As System.Windows.Forms.Button
    Friend WithEvents btnSendMessage As System.Windows.Forms.Button
    Friend WithEvents btnTellerVenue As System.Windows.Forms.Button
    Friend WithEvents labVenue As System.Windows.Forms.Label
    Friend WithEvents labGroup As System.Windows.Forms.Label
    Friend WithEvents labOrganization As System.Windows.Forms.Label
    Friend WithEvents labCommunity As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
