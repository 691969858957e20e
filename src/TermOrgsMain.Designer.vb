<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TermOrgsMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.grpOrganization = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.labCommunity = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.labOrganization = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.labGroup = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.labVenue = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtp = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.labBankBalance = New System.Windows.Forms.Label()
        Me.chkDollar = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.labInactive = New System.Windows.Forms.Label()
        Me.grpSelections = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lstGrp = New System.Windows.Forms.ListBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lstVen = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.grpTracks = New System.Windows.Forms.GroupBox()
        Me.lstTid = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtResultTid = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.numRace = New System.Windows.Forms.NumericUpDown()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.labNrs = New System.Windows.Forms.Label()
        Me.btnResult = New System.Windows.Forms.Button()
        Me.btnPoolTotals = New System.Windows.Forms.Button()
        Me.grpRaceResults = New System.Windows.Forms.GroupBox()
        Me.lstCids = New System.Windows.Forms.ListView()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.grpRaceOfficial = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTid = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtRace = New System.Windows.Forms.TextBox()
        Me.btnRof = New System.Windows.Forms.Button()
        Me.grpTickets = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSerialNumber = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnCancelBet = New System.Windows.Forms.Button()
        Me.labTicketError = New System.Windows.Forms.Label()
        Me.btnPayed = New System.Windows.Forms.Button()
        Me.labTicketPayed = New System.Windows.Forms.Label()
        Me.btnFinalize = New System.Windows.Forms.Button()
        Me.labFinalize = New System.Windows.Forms.Label()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.pnlReports = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnVenTotals = New System.Windows.Forms.Button()
        Me.btnGrpTotals = New System.Windows.Forms.Button()
        Me.btnOrgTotals = New System.Windows.Forms.Button()
        Me.btnCashReport = New System.Windows.Forms.Button()
        Me.btnCashReportSummary = New System.Windows.Forms.Button()
        Me.btnDayReport = New System.Windows.Forms.Button()
        Me.btnDateSummary = New System.Windows.Forms.Button()
        Me.btnTransactions = New System.Windows.Forms.Button()
        Me.btnTransactionsVenue = New System.Windows.Forms.Button()
        Me.btnBetView = New System.Windows.Forms.Button()
        Me.btnVenueList = New System.Windows.Forms.Button()
        Me.btnPrintVoucher = New System.Windows.Forms.Button()
        Me.btnPrintCustomer = New System.Windows.Forms.Button()
        Me.grpFunctions = New System.Windows.Forms.GroupBox()
        Me.btnTellerVenue = New System.Windows.Forms.Button()
        Me.btnTransferFunds = New System.Windows.Forms.Button()
        Me.btnHeader = New System.Windows.Forms.Button()
        Me.btnSendMessage = New System.Windows.Forms.Button()
        Me.btnResetTerminals = New System.Windows.Forms.Button()
        Me.btnResetGrpPassword = New System.Windows.Forms.Button()
        Me.btnOrg = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnExportReport = New System.Windows.Forms.Button()
        Me.chkDailyExport = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lstAvailableTellers = New System.Windows.Forms.ListView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.labError = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.btn = New System.Windows.Forms.Button()
        Me.b1 = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.InactivityTimer = New System.Windows.Forms.Timer(Me.components)
        Me.balanceTimer = New System.Windows.Forms.Timer(Me.components)
        Me.exportTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NetResize1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.grpOrganization.SuspendLayout()
        Me.grpSelections.SuspendLayout()
        Me.grpTracks.SuspendLayout()
        CType(Me.numRace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRaceResults.SuspendLayout()
        Me.grpRaceOfficial.SuspendLayout()
        Me.grpTickets.SuspendLayout()
        Me.pnlReports.SuspendLayout()
        Me.grpFunctions.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.NetResize1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpOrganization
        '
        Me.grpOrganization.Controls.Add(Me.Label10)
        Me.grpOrganization.Controls.Add(Me.labCommunity)
        Me.grpOrganization.Controls.Add(Me.Label15)
        Me.grpOrganization.Controls.Add(Me.labOrganization)
        Me.grpOrganization.Controls.Add(Me.Label6)
        Me.grpOrganization.Controls.Add(Me.labGroup)
        Me.grpOrganization.Controls.Add(Me.Label8)
        Me.grpOrganization.Controls.Add(Me.labVenue)
        Me.grpOrganization.Controls.Add(Me.Label9)
        Me.grpOrganization.Controls.Add(Me.dtp)
        Me.grpOrganization.Controls.Add(Me.Label3)
        Me.grpOrganization.Controls.Add(Me.labBankBalance)
        Me.grpOrganization.Controls.Add(Me.chkDollar)
        Me.grpOrganization.Controls.Add(Me.Label16)
        Me.grpOrganization.Controls.Add(Me.labInactive)
        Me.grpOrganization.Location = New System.Drawing.Point(8, 4)
        Me.grpOrganization.Name = "grpOrganization"
        Me.grpOrganization.Size = New System.Drawing.Size(992, 64)
        Me.grpOrganization.TabIndex = 0
        Me.grpOrganization.TabStop = False
        Me.grpOrganization.Text = "Organisation"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 18)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Community:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labCommunity
        '
        Me.labCommunity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCommunity.Location = New System.Drawing.Point(88, 18)
        Me.labCommunity.Name = "labCommunity"
        Me.labCommunity.Size = New System.Drawing.Size(150, 18)
        Me.labCommunity.TabIndex = 1
        Me.labCommunity.Text = "-"
        Me.labCommunity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(248, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 18)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Organisation:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labOrganization
        '
        Me.labOrganization.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labOrganization.Location = New System.Drawing.Point(328, 18)
        Me.labOrganization.Name = "labOrganization"
        Me.labOrganization.Size = New System.Drawing.Size(160, 18)
        Me.labOrganization.TabIndex = 3
        Me.labOrganization.Text = "ALL"
        Me.labOrganization.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(498, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 18)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Group:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labGroup
        '
        Me.labGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labGroup.Location = New System.Drawing.Point(558, 18)
        Me.labGroup.Name = "labGroup"
        Me.labGroup.Size = New System.Drawing.Size(170, 18)
        Me.labGroup.TabIndex = 5
        Me.labGroup.Text = "ALL"
        Me.labGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(738, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 18)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Venue:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labVenue
        '
        Me.labVenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labVenue.Location = New System.Drawing.Point(798, 18)
        Me.labVenue.Name = "labVenue"
        Me.labVenue.Size = New System.Drawing.Size(186, 18)
        Me.labVenue.TabIndex = 7
        Me.labVenue.Text = "ALL"
        Me.labVenue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 18)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Date:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtp
        '
        Me.dtp.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtp.Location = New System.Drawing.Point(88, 39)
        Me.dtp.Name = "dtp"
        Me.dtp.Size = New System.Drawing.Size(110, 20)
        Me.dtp.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(248, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 18)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Bank balance:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labBankBalance
        '
        Me.labBankBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labBankBalance.Location = New System.Drawing.Point(328, 40)
        Me.labBankBalance.Name = "labBankBalance"
        Me.labBankBalance.Size = New System.Drawing.Size(160, 18)
        Me.labBankBalance.TabIndex = 11
        Me.labBankBalance.Text = "0.00"
        Me.labBankBalance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkDollar
        '
        Me.chkDollar.Location = New System.Drawing.Point(498, 40)
        Me.chkDollar.Name = "chkDollar"
        Me.chkDollar.Size = New System.Drawing.Size(90, 18)
        Me.chkDollar.TabIndex = 12
        Me.chkDollar.Text = "Dollar"
        Me.chkDollar.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(738, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 18)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Inactive:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labInactive
        '
        Me.labInactive.Location = New System.Drawing.Point(798, 40)
        Me.labInactive.Name = "labInactive"
        Me.labInactive.Size = New System.Drawing.Size(186, 18)
        Me.labInactive.TabIndex = 14
        Me.labInactive.Text = "0"
        Me.labInactive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpSelections
        '
        Me.grpSelections.Controls.Add(Me.Label13)
        Me.grpSelections.Controls.Add(Me.lstGrp)
        Me.grpSelections.Controls.Add(Me.Label14)
        Me.grpSelections.Controls.Add(Me.lstVen)
        Me.grpSelections.Location = New System.Drawing.Point(8, 72)
        Me.grpSelections.Name = "grpSelections"
        Me.grpSelections.Size = New System.Drawing.Size(300, 262)
        Me.grpSelections.TabIndex = 1
        Me.grpSelections.TabStop = False
        Me.grpSelections.Text = "Selections"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(135, 16)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Groups"
        '
        'lstGrp
        '
        Me.lstGrp.FormattingEnabled = True
        Me.lstGrp.IntegralHeight = False
        Me.lstGrp.Location = New System.Drawing.Point(8, 36)
        Me.lstGrp.Name = "lstGrp"
        Me.lstGrp.Size = New System.Drawing.Size(135, 218)
        Me.lstGrp.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(151, 18)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(141, 16)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Venues"
        '
        'lstVen
        '
        Me.lstVen.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lstVen.FullRowSelect = True
        Me.lstVen.HideSelection = False
        Me.lstVen.Location = New System.Drawing.Point(151, 36)
        Me.lstVen.MultiSelect = False
        Me.lstVen.Name = "lstVen"
        Me.lstVen.Size = New System.Drawing.Size(141, 218)
        Me.lstVen.TabIndex = 3
        Me.lstVen.UseCompatibleStateImageBehavior = False
        Me.lstVen.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Venue"
        Me.ColumnHeader3.Width = 85
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Lid"
        Me.ColumnHeader4.Width = 35
        '
        'grpTracks
        '
        Me.grpTracks.Controls.Add(Me.lstTid)
        Me.grpTracks.Controls.Add(Me.Label12)
        Me.grpTracks.Controls.Add(Me.txtResultTid)
        Me.grpTracks.Controls.Add(Me.Label40)
        Me.grpTracks.Controls.Add(Me.numRace)
        Me.grpTracks.Controls.Add(Me.Label45)
        Me.grpTracks.Controls.Add(Me.labNrs)
        Me.grpTracks.Controls.Add(Me.btnResult)
        Me.grpTracks.Controls.Add(Me.btnPoolTotals)
        Me.grpTracks.Controls.Add(Me.grpRaceResults)
        Me.grpTracks.Location = New System.Drawing.Point(316, 72)
        Me.grpTracks.Name = "grpTracks"
        Me.grpTracks.Size = New System.Drawing.Size(300, 262)
        Me.grpTracks.TabIndex = 2
        Me.grpTracks.TabStop = False
        Me.grpTracks.Text = "Tracks"
        '
        'lstTid
        '
        Me.lstTid.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader8})
        Me.lstTid.FullRowSelect = True
        Me.lstTid.HideSelection = False
        Me.lstTid.Location = New System.Drawing.Point(8, 18)
        Me.lstTid.MultiSelect = False
        Me.lstTid.Name = "lstTid"
        Me.lstTid.Size = New System.Drawing.Size(140, 236)
        Me.lstTid.TabIndex = 0
        Me.lstTid.UseCompatibleStateImageBehavior = False
        Me.lstTid.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Tid"
        Me.ColumnHeader5.Width = 40
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Track"
        Me.ColumnHeader8.Width = 80
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(156, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 18)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Track"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtResultTid
        '
        Me.txtResultTid.Location = New System.Drawing.Point(200, 19)
        Me.txtResultTid.Name = "txtResultTid"
        Me.txtResultTid.Size = New System.Drawing.Size(92, 20)
        Me.txtResultTid.TabIndex = 2
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(156, 46)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(40, 18)
        Me.Label40.TabIndex = 3
        Me.Label40.Text = "Race"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numRace
        '
        Me.numRace.Location = New System.Drawing.Point(200, 45)
        Me.numRace.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numRace.Name = "numRace"
        Me.numRace.Size = New System.Drawing.Size(50, 20)
        Me.numRace.TabIndex = 4
        Me.numRace.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(252, 46)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(18, 18)
        Me.Label45.TabIndex = 5
        Me.Label45.Text = "of"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labNrs
        '
        Me.labNrs.Location = New System.Drawing.Point(270, 46)
        Me.labNrs.Name = "labNrs"
        Me.labNrs.Size = New System.Drawing.Size(24, 18)
        Me.labNrs.TabIndex = 6
        Me.labNrs.Text = "0"
        Me.labNrs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnResult
        '
        Me.btnResult.Location = New System.Drawing.Point(156, 74)
        Me.btnResult.Name = "btnResult"
        Me.btnResult.Size = New System.Drawing.Size(136, 30)
        Me.btnResult.TabIndex = 7
        Me.btnResult.Text = "Results"
        Me.btnResult.UseVisualStyleBackColor = True
        '
        'btnPoolTotals
        '
        Me.btnPoolTotals.Location = New System.Drawing.Point(156, 108)
        Me.btnPoolTotals.Name = "btnPoolTotals"
        Me.btnPoolTotals.Size = New System.Drawing.Size(136, 30)
        Me.btnPoolTotals.TabIndex = 8
        Me.btnPoolTotals.Text = "Pool Totals"
        Me.btnPoolTotals.UseVisualStyleBackColor = True
        '
        'grpRaceResults
        '
        Me.grpRaceResults.Controls.Add(Me.lstCids)
        Me.grpRaceResults.Location = New System.Drawing.Point(156, 144)
        Me.grpRaceResults.Name = "grpRaceResults"
        Me.grpRaceResults.Size = New System.Drawing.Size(136, 110)
        Me.grpRaceResults.TabIndex = 9
        Me.grpRaceResults.TabStop = False
        Me.grpRaceResults.Text = "Cids"
        '
        'lstCids
        '
        Me.lstCids.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader7})
        Me.lstCids.FullRowSelect = True
        Me.lstCids.HideSelection = False
        Me.lstCids.Location = New System.Drawing.Point(6, 16)
        Me.lstCids.Name = "lstCids"
        Me.lstCids.Size = New System.Drawing.Size(124, 88)
        Me.lstCids.TabIndex = 0
        Me.lstCids.UseCompatibleStateImageBehavior = False
        Me.lstCids.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Cid"
        Me.ColumnHeader6.Width = 50
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Name"
        Me.ColumnHeader7.Width = 70
        '
        'grpRaceOfficial
        '
        Me.grpRaceOfficial.Controls.Add(Me.Label1)
        Me.grpRaceOfficial.Controls.Add(Me.txtTid)
        Me.grpRaceOfficial.Controls.Add(Me.Label2)
        Me.grpRaceOfficial.Controls.Add(Me.txtRace)
        Me.grpRaceOfficial.Controls.Add(Me.btnRof)
        Me.grpRaceOfficial.Location = New System.Drawing.Point(624, 72)
        Me.grpRaceOfficial.Name = "grpRaceOfficial"
        Me.grpRaceOfficial.Size = New System.Drawing.Size(376, 76)
        Me.grpRaceOfficial.TabIndex = 3
        Me.grpRaceOfficial.TabStop = False
        Me.grpRaceOfficial.Text = "Race Official"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Track"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTid
        '
        Me.txtTid.Location = New System.Drawing.Point(56, 19)
        Me.txtTid.Name = "txtTid"
        Me.txtTid.Size = New System.Drawing.Size(90, 20)
        Me.txtTid.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Race"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRace
        '
        Me.txtRace.Location = New System.Drawing.Point(56, 45)
        Me.txtRace.Name = "txtRace"
        Me.txtRace.Size = New System.Drawing.Size(90, 20)
        Me.txtRace.TabIndex = 3
        '
        'btnRof
        '
        Me.btnRof.Location = New System.Drawing.Point(160, 19)
        Me.btnRof.Name = "btnRof"
        Me.btnRof.Size = New System.Drawing.Size(130, 46)
        Me.btnRof.TabIndex = 4
        Me.btnRof.Text = "Race Official"
        Me.btnRof.UseVisualStyleBackColor = True
        '
        'grpTickets
        '
        Me.grpTickets.Controls.Add(Me.Label4)
        Me.grpTickets.Controls.Add(Me.txtSerialNumber)
        Me.grpTickets.Controls.Add(Me.Label5)
        Me.grpTickets.Controls.Add(Me.btnCancelBet)
        Me.grpTickets.Controls.Add(Me.labTicketError)
        Me.grpTickets.Controls.Add(Me.btnPayed)
        Me.grpTickets.Controls.Add(Me.labTicketPayed)
        Me.grpTickets.Controls.Add(Me.btnFinalize)
        Me.grpTickets.Controls.Add(Me.labFinalize)
        Me.grpTickets.Controls.Add(Me.btnReport)
        Me.grpTickets.Location = New System.Drawing.Point(624, 152)
        Me.grpTickets.Name = "grpTickets"
        Me.grpTickets.Size = New System.Drawing.Size(376, 182)
        Me.grpTickets.TabIndex = 4
        Me.grpTickets.TabStop = False
        Me.grpTickets.Text = "Tickets"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 18)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Serial number"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSerialNumber
        '
        Me.txtSerialNumber.Location = New System.Drawing.Point(100, 19)
        Me.txtSerialNumber.Name = "txtSerialNumber"
        Me.txtSerialNumber.Size = New System.Drawing.Size(266, 20)
        Me.txtSerialNumber.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(124, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(242, 14)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Answer"
        '
        'btnCancelBet
        '
        Me.btnCancelBet.Location = New System.Drawing.Point(8, 58)
        Me.btnCancelBet.Name = "btnCancelBet"
        Me.btnCancelBet.Size = New System.Drawing.Size(110, 26)
        Me.btnCancelBet.TabIndex = 3
        Me.btnCancelBet.Text = "Cancel Bet"
        Me.btnCancelBet.UseVisualStyleBackColor = True
        '
        'labTicketError
        '
        Me.labTicketError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labTicketError.Location = New System.Drawing.Point(124, 58)
        Me.labTicketError.Name = "labTicketError"
        Me.labTicketError.Size = New System.Drawing.Size(242, 26)
        Me.labTicketError.TabIndex = 4
        Me.labTicketError.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPayed
        '
        Me.btnPayed.Location = New System.Drawing.Point(8, 88)
        Me.btnPayed.Name = "btnPayed"
        Me.btnPayed.Size = New System.Drawing.Size(110, 26)
        Me.btnPayed.TabIndex = 5
        Me.btnPayed.Text = "Paid"
        Me.btnPayed.UseVisualStyleBackColor = True
        '
        'labTicketPayed
        '
        Me.labTicketPayed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labTicketPayed.Location = New System.Drawing.Point(124, 88)
        Me.labTicketPayed.Name = "labTicketPayed"
        Me.labTicketPayed.Size = New System.Drawing.Size(242, 26)
        Me.labTicketPayed.TabIndex = 6
        Me.labTicketPayed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFinalize
        '
        Me.btnFinalize.Location = New System.Drawing.Point(8, 118)
        Me.btnFinalize.Name = "btnFinalize"
        Me.btnFinalize.Size = New System.Drawing.Size(110, 26)
        Me.btnFinalize.TabIndex = 7
        Me.btnFinalize.Text = "Status"
        Me.btnFinalize.UseVisualStyleBackColor = True
        '
        'labFinalize
        '
        Me.labFinalize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labFinalize.Location = New System.Drawing.Point(124, 118)
        Me.labFinalize.Name = "labFinalize"
        Me.labFinalize.Size = New System.Drawing.Size(242, 26)
        Me.labFinalize.TabIndex = 8
        Me.labFinalize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(8, 148)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(110, 26)
        Me.btnReport.TabIndex = 9
        Me.btnReport.Text = "Reprint Ticket"
        Me.btnReport.UseVisualStyleBackColor = True
        '
        'pnlReports
        '
        Me.pnlReports.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlReports.Controls.Add(Me.Label11)
        Me.pnlReports.Controls.Add(Me.btnVenTotals)
        Me.pnlReports.Controls.Add(Me.btnGrpTotals)
        Me.pnlReports.Controls.Add(Me.btnOrgTotals)
        Me.pnlReports.Controls.Add(Me.btnCashReport)
        Me.pnlReports.Controls.Add(Me.btnCashReportSummary)
        Me.pnlReports.Controls.Add(Me.btnDayReport)
        Me.pnlReports.Controls.Add(Me.btnDateSummary)
        Me.pnlReports.Controls.Add(Me.btnTransactions)
        Me.pnlReports.Controls.Add(Me.btnTransactionsVenue)
        Me.pnlReports.Controls.Add(Me.btnBetView)
        Me.pnlReports.Controls.Add(Me.btnVenueList)
        Me.pnlReports.Controls.Add(Me.btnPrintVoucher)
        Me.pnlReports.Controls.Add(Me.btnPrintCustomer)
        Me.pnlReports.Location = New System.Drawing.Point(8, 340)
        Me.pnlReports.Name = "pnlReports"
        Me.pnlReports.Size = New System.Drawing.Size(608, 148)
        Me.pnlReports.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(6, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 16)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Reports"
        '
        'btnVenTotals
        '
        Me.btnVenTotals.Location = New System.Drawing.Point(6, 24)
        Me.btnVenTotals.Name = "btnVenTotals"
        Me.btnVenTotals.Size = New System.Drawing.Size(114, 32)
        Me.btnVenTotals.TabIndex = 1
        Me.btnVenTotals.Text = "Venue Totals"
        Me.btnVenTotals.UseVisualStyleBackColor = True
        '
        'btnGrpTotals
        '
        Me.btnGrpTotals.Location = New System.Drawing.Point(126, 24)
        Me.btnGrpTotals.Name = "btnGrpTotals"
        Me.btnGrpTotals.Size = New System.Drawing.Size(114, 32)
        Me.btnGrpTotals.TabIndex = 2
        Me.btnGrpTotals.Text = "Group Totals"
        Me.btnGrpTotals.UseVisualStyleBackColor = True
        '
        'btnOrgTotals
        '
        Me.btnOrgTotals.Location = New System.Drawing.Point(246, 24)
        Me.btnOrgTotals.Name = "btnOrgTotals"
        Me.btnOrgTotals.Size = New System.Drawing.Size(114, 32)
        Me.btnOrgTotals.TabIndex = 3
        Me.btnOrgTotals.Text = "Org Totals"
        Me.btnOrgTotals.UseVisualStyleBackColor = True
        '
        'btnCashReport
        '
        Me.btnCashReport.Location = New System.Drawing.Point(366, 24)
        Me.btnCashReport.Name = "btnCashReport"
        Me.btnCashReport.Size = New System.Drawing.Size(114, 32)
        Me.btnCashReport.TabIndex = 4
        Me.btnCashReport.Text = "Cash Report"
        Me.btnCashReport.UseVisualStyleBackColor = True
        '
        'btnCashReportSummary
        '
        Me.btnCashReportSummary.Location = New System.Drawing.Point(486, 24)
        Me.btnCashReportSummary.Name = "btnCashReportSummary"
        Me.btnCashReportSummary.Size = New System.Drawing.Size(114, 32)
        Me.btnCashReportSummary.TabIndex = 5
        Me.btnCashReportSummary.Text = "Cash Summary"
        Me.btnCashReportSummary.UseVisualStyleBackColor = True
        '
        'btnDayReport
        '
        Me.btnDayReport.Location = New System.Drawing.Point(6, 62)
        Me.btnDayReport.Name = "btnDayReport"
        Me.btnDayReport.Size = New System.Drawing.Size(114, 32)
        Me.btnDayReport.TabIndex = 6
        Me.btnDayReport.Text = "Day Report"
        Me.btnDayReport.UseVisualStyleBackColor = True
        '
        'btnDateSummary
        '
        Me.btnDateSummary.Location = New System.Drawing.Point(126, 62)
        Me.btnDateSummary.Name = "btnDateSummary"
        Me.btnDateSummary.Size = New System.Drawing.Size(114, 32)
        Me.btnDateSummary.TabIndex = 7
        Me.btnDateSummary.Text = "Date Summary"
        Me.btnDateSummary.UseVisualStyleBackColor = True
        '
        'btnTransactions
        '
        Me.btnTransactions.Location = New System.Drawing.Point(246, 62)
        Me.btnTransactions.Name = "btnTransactions"
        Me.btnTransactions.Size = New System.Drawing.Size(114, 32)
        Me.btnTransactions.TabIndex = 8
        Me.btnTransactions.Text = "Transactions"
        Me.btnTransactions.UseVisualStyleBackColor = True
        '
        'btnTransactionsVenue
        '
        Me.btnTransactionsVenue.Location = New System.Drawing.Point(366, 62)
        Me.btnTransactionsVenue.Name = "btnTransactionsVenue"
        Me.btnTransactionsVenue.Size = New System.Drawing.Size(114, 32)
        Me.btnTransactionsVenue.TabIndex = 9
        Me.btnTransactionsVenue.Text = "Venue Transactions"
        Me.btnTransactionsVenue.UseVisualStyleBackColor = True
        '
        'btnBetView
        '
        Me.btnBetView.Location = New System.Drawing.Point(486, 62)
        Me.btnBetView.Name = "btnBetView"
        Me.btnBetView.Size = New System.Drawing.Size(114, 32)
        Me.btnBetView.TabIndex = 10
        Me.btnBetView.Text = "Bet View"
        Me.btnBetView.UseVisualStyleBackColor = True
        '
        'btnVenueList
        '
        Me.btnVenueList.Location = New System.Drawing.Point(6, 100)
        Me.btnVenueList.Name = "btnVenueList"
        Me.btnVenueList.Size = New System.Drawing.Size(114, 32)
        Me.btnVenueList.TabIndex = 11
        Me.btnVenueList.Text = "Venue List"
        Me.btnVenueList.UseVisualStyleBackColor = True
        '
        'btnPrintVoucher
        '
        Me.btnPrintVoucher.Location = New System.Drawing.Point(126, 100)
        Me.btnPrintVoucher.Name = "btnPrintVoucher"
        Me.btnPrintVoucher.Size = New System.Drawing.Size(114, 32)
        Me.btnPrintVoucher.TabIndex = 12
        Me.btnPrintVoucher.Text = "Print Voucher"
        Me.btnPrintVoucher.UseVisualStyleBackColor = True
        '
        'btnPrintCustomer
        '
        Me.btnPrintCustomer.Location = New System.Drawing.Point(246, 100)
        Me.btnPrintCustomer.Name = "btnPrintCustomer"
        Me.btnPrintCustomer.Size = New System.Drawing.Size(114, 32)
        Me.btnPrintCustomer.TabIndex = 13
        Me.btnPrintCustomer.Text = "Print Customer"
        Me.btnPrintCustomer.UseVisualStyleBackColor = True
        '
        'grpFunctions
        '
        Me.grpFunctions.Controls.Add(Me.btnTellerVenue)
        Me.grpFunctions.Controls.Add(Me.btnTransferFunds)
        Me.grpFunctions.Controls.Add(Me.btnHeader)
        Me.grpFunctions.Controls.Add(Me.btnSendMessage)
        Me.grpFunctions.Controls.Add(Me.btnResetTerminals)
        Me.grpFunctions.Controls.Add(Me.btnResetGrpPassword)
        Me.grpFunctions.Controls.Add(Me.btnOrg)
        Me.grpFunctions.Controls.Add(Me.btnReset)
        Me.grpFunctions.Controls.Add(Me.btnExportReport)
        Me.grpFunctions.Controls.Add(Me.chkDailyExport)
        Me.grpFunctions.Location = New System.Drawing.Point(624, 338)
        Me.grpFunctions.Name = "grpFunctions"
        Me.grpFunctions.Size = New System.Drawing.Size(376, 150)
        Me.grpFunctions.TabIndex = 6
        Me.grpFunctions.TabStop = False
        Me.grpFunctions.Text = "Functions"
        '
        'btnTellerVenue
        '
        Me.btnTellerVenue.Location = New System.Drawing.Point(8, 18)
        Me.btnTellerVenue.Name = "btnTellerVenue"
        Me.btnTellerVenue.Size = New System.Drawing.Size(116, 28)
        Me.btnTellerVenue.TabIndex = 0
        Me.btnTellerVenue.Text = "Teller Manager"
        Me.btnTellerVenue.UseVisualStyleBackColor = True
        '
        'btnTransferFunds
        '
        Me.btnTransferFunds.Location = New System.Drawing.Point(130, 18)
        Me.btnTransferFunds.Name = "btnTransferFunds"
        Me.btnTransferFunds.Size = New System.Drawing.Size(116, 28)
        Me.btnTransferFunds.TabIndex = 1
        Me.btnTransferFunds.Text = "Transfer Funds"
        Me.btnTransferFunds.UseVisualStyleBackColor = True
        '
        'btnHeader
        '
        Me.btnHeader.Location = New System.Drawing.Point(252, 18)
        Me.btnHeader.Name = "btnHeader"
        Me.btnHeader.Size = New System.Drawing.Size(116, 28)
        Me.btnHeader.TabIndex = 2
        Me.btnHeader.Text = "Exchange Rates"
        Me.btnHeader.UseVisualStyleBackColor = True
        '
        'btnSendMessage
        '
        Me.btnSendMessage.Location = New System.Drawing.Point(8, 50)
        Me.btnSendMessage.Name = "btnSendMessage"
        Me.btnSendMessage.Size = New System.Drawing.Size(116, 28)
        Me.btnSendMessage.TabIndex = 3
        Me.btnSendMessage.Text = "Send Message"
        Me.btnSendMessage.UseVisualStyleBackColor = True
        '
        'btnResetTerminals
        '
        Me.btnResetTerminals.Location = New System.Drawing.Point(130, 50)
        Me.btnResetTerminals.Name = "btnResetTerminals"
        Me.btnResetTerminals.Size = New System.Drawing.Size(116, 28)
        Me.btnResetTerminals.TabIndex = 4
        Me.btnResetTerminals.Text = "Reset Terminals"
        Me.btnResetTerminals.UseVisualStyleBackColor = True
        '
        'btnResetGrpPassword
        '
        Me.btnResetGrpPassword.Location = New System.Drawing.Point(252, 50)
        Me.btnResetGrpPassword.Name = "btnResetGrpPassword"
        Me.btnResetGrpPassword.Size = New System.Drawing.Size(116, 28)
        Me.btnResetGrpPassword.TabIndex = 5
        Me.btnResetGrpPassword.Text = "Passwords"
        Me.btnResetGrpPassword.UseVisualStyleBackColor = True
        '
        'btnOrg
        '
        Me.btnOrg.Location = New System.Drawing.Point(8, 82)
        Me.btnOrg.Name = "btnOrg"
        Me.btnOrg.Size = New System.Drawing.Size(116, 28)
        Me.btnOrg.TabIndex = 6
        Me.btnOrg.Text = "Next Organisation"
        Me.btnOrg.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(130, 82)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(116, 28)
        Me.btnReset.TabIndex = 7
        Me.btnReset.Text = "Select All"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnExportReport
        '
        Me.btnExportReport.Location = New System.Drawing.Point(252, 82)
        Me.btnExportReport.Name = "btnExportReport"
        Me.btnExportReport.Size = New System.Drawing.Size(116, 28)
        Me.btnExportReport.TabIndex = 8
        Me.btnExportReport.Text = "Export Reports"
        Me.btnExportReport.UseVisualStyleBackColor = True
        '
        'chkDailyExport
        '
        Me.chkDailyExport.Location = New System.Drawing.Point(252, 116)
        Me.chkDailyExport.Name = "chkDailyExport"
        Me.chkDailyExport.Size = New System.Drawing.Size(116, 24)
        Me.chkDailyExport.TabIndex = 9
        Me.chkDailyExport.Text = "Daily export"
        Me.chkDailyExport.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lstAvailableTellers)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 492)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(992, 172)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tellers"
        '
        'lstAvailableTellers
        '
        Me.lstAvailableTellers.Columns.Add("Idx", 40)
        Me.lstAvailableTellers.Columns.Add("Teller", 100)
        Me.lstAvailableTellers.Columns.Add("Type", 45)
        Me.lstAvailableTellers.Columns.Add("Assigned", 65)
        Me.lstAvailableTellers.Columns.Add("Shift", 45)
        Me.lstAvailableTellers.Columns.Add("Venue", 105)
        Me.lstAvailableTellers.Columns.Add("Start", 70)
        Me.lstAvailableTellers.Columns.Add("End", 70)
        Me.lstAvailableTellers.Columns.Add("Tspf", 60, System.Windows.Forms.HorizontalAlignment.Right)
        Me.lstAvailableTellers.Columns.Add("Float", 60, System.Windows.Forms.HorizontalAlignment.Right)
        Me.lstAvailableTellers.Columns.Add("Drops", 60, System.Windows.Forms.HorizontalAlignment.Right)
        Me.lstAvailableTellers.Columns.Add("Sweeps", 60, System.Windows.Forms.HorizontalAlignment.Right)
        Me.lstAvailableTellers.Columns.Add("Hold", 60, System.Windows.Forms.HorizontalAlignment.Right)
        Me.lstAvailableTellers.Columns.Add("Pays", 60, System.Windows.Forms.HorizontalAlignment.Right)
        Me.lstAvailableTellers.Columns.Add("Comm", 60, System.Windows.Forms.HorizontalAlignment.Right)
        Me.lstAvailableTellers.FullRowSelect = True
        Me.lstAvailableTellers.GridLines = True
        Me.lstAvailableTellers.HideSelection = False
        Me.lstAvailableTellers.Location = New System.Drawing.Point(6, 16)
        Me.lstAvailableTellers.MultiSelect = True
        Me.lstAvailableTellers.Name = "lstAvailableTellers"
        Me.lstAvailableTellers.Size = New System.Drawing.Size(980, 150)
        Me.lstAvailableTellers.TabIndex = 0
        Me.lstAvailableTellers.UseCompatibleStateImageBehavior = False
        Me.lstAvailableTellers.View = System.Windows.Forms.View.Details
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.labError)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Location = New System.Drawing.Point(0, 668)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1008, 33)
        Me.Panel1.TabIndex = 8
        '
        'labError
        '
        Me.labError.ForeColor = System.Drawing.Color.Red
        Me.labError.Location = New System.Drawing.Point(8, 6)
        Me.labError.Name = "labError"
        Me.labError.Size = New System.Drawing.Size(800, 20)
        Me.labError.TabIndex = 0
        Me.labError.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Button6)
        Me.Panel3.Controls.Add(Me.Button7)
        Me.Panel3.Controls.Add(Me.Button8)
        Me.Panel3.Controls.Add(Me.btn)
        Me.Panel3.Controls.Add(Me.b1)
        Me.Panel3.Location = New System.Drawing.Point(816, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(88, 27)
        Me.Panel3.TabIndex = 1
        Me.Panel3.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(0, 0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(16, 16)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(18, 0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(16, 16)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(36, 0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(16, 16)
        Me.Button8.TabIndex = 2
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'btn
        '
        Me.btn.Location = New System.Drawing.Point(54, 0)
        Me.btn.Name = "btn"
        Me.btn.Size = New System.Drawing.Size(16, 16)
        Me.btn.TabIndex = 3
        Me.btn.Text = "btn"
        Me.btn.UseVisualStyleBackColor = True
        Me.btn.Visible = False
        '
        'b1
        '
        Me.b1.Location = New System.Drawing.Point(72, 0)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(16, 16)
        Me.b1.TabIndex = 4
        Me.b1.Text = "b1"
        Me.b1.UseVisualStyleBackColor = True
        Me.b1.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(912, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 27)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'InactivityTimer
        '
        Me.InactivityTimer.Interval = 1000
        '
        'balanceTimer
        '
        Me.balanceTimer.Interval = 60000
        '
        'exportTimer
        '
        Me.exportTimer.Interval = 60000
        '
        'Timer1
        '
        Me.Timer1.Interval = 30000
        '
        'NetResize1
        '
        Me.NetResize1.ParentControl = Me
        '
        'TermOrgsMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 701)
        Me.Controls.Add(Me.grpOrganization)
        Me.Controls.Add(Me.grpSelections)
        Me.Controls.Add(Me.grpTracks)
        Me.Controls.Add(Me.grpRaceOfficial)
        Me.Controls.Add(Me.grpTickets)
        Me.Controls.Add(Me.pnlReports)
        Me.Controls.Add(Me.grpFunctions)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "TermOrgsMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Terminal Organisations"
        Me.grpOrganization.ResumeLayout(False)
        Me.grpSelections.ResumeLayout(False)
        Me.grpTracks.ResumeLayout(False)
        Me.grpTracks.PerformLayout()
        CType(Me.numRace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRaceResults.ResumeLayout(False)
        Me.grpRaceOfficial.ResumeLayout(False)
        Me.grpRaceOfficial.PerformLayout()
        Me.grpTickets.ResumeLayout(False)
        Me.grpTickets.PerformLayout()
        Me.pnlReports.ResumeLayout(False)
        Me.grpFunctions.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.NetResize1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents labError As System.Windows.Forms.Label
    Friend WithEvents btnResult As System.Windows.Forms.Button
    Friend WithEvents dtp As System.Windows.Forms.DateTimePicker
    Friend WithEvents InactivityTimer As System.Windows.Forms.Timer
    Friend WithEvents grpSelections As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents btn As System.Windows.Forms.Button
    Friend WithEvents btnVenTotals As System.Windows.Forms.Button
    Friend WithEvents btnTransferFunds As System.Windows.Forms.Button
    Friend WithEvents b1 As System.Windows.Forms.Button
    Friend WithEvents btnOrgTotals As System.Windows.Forms.Button
    Friend WithEvents btnGrpTotals As System.Windows.Forms.Button
    Friend WithEvents btnBetView As System.Windows.Forms.Button
    Friend WithEvents btnPrintVoucher As System.Windows.Forms.Button
    Friend WithEvents btnPrintCustomer As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnCashReportSummary As System.Windows.Forms.Button
    Friend WithEvents btnDayReport As System.Windows.Forms.Button
    Friend WithEvents btnDateSummary As System.Windows.Forms.Button
    Friend WithEvents btnTransactionsVenue As System.Windows.Forms.Button
    Friend WithEvents btnVenueList As System.Windows.Forms.Button
    Friend WithEvents btnTransactions As System.Windows.Forms.Button
    Friend WithEvents btnCashReport As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents labInactive As System.Windows.Forms.Label
    Friend WithEvents chkDailyExport As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtResultTid As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents grpRaceResults As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents grpRaceOfficial As System.Windows.Forms.GroupBox
    Friend WithEvents btnRof As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTid As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtRace As System.Windows.Forms.TextBox
    Friend WithEvents exportTimer As System.Windows.Forms.Timer
    Friend WithEvents NetResize1 As Softgroup.NetResize.NetResize
    Friend WithEvents grpOrganization As System.Windows.Forms.GroupBox
    Friend WithEvents lstVen As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lstGrp As System.Windows.Forms.ListBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnOrg As System.Windows.Forms.Button
    Friend WithEvents grpTracks As System.Windows.Forms.GroupBox
    Friend WithEvents lstCids As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lstTid As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlReports As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents chkDollar As System.Windows.Forms.CheckBox
    Friend WithEvents lstAvailableTellers As System.Windows.Forms.ListView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
