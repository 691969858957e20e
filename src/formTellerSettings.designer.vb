<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formTellerSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnRefreshTellerSales = New System.Windows.Forms.Button()
        Me.btnTellerListReport = New System.Windows.Forms.Button()
        Me.btnTellerVenueReport = New System.Windows.Forms.Button()
        Me.btnEndTellerShift = New System.Windows.Forms.Button()
        Me.btnResetTellerFloat = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTellerSweepAmount = New System.Windows.Forms.TextBox()
        Me.txtTellerDropAmount = New System.Windows.Forms.TextBox()
        Me.btnTillSweep = New System.Windows.Forms.Button()
        Me.btnTillDrop = New System.Windows.Forms.Button()
        Me.btnVenueLock = New System.Windows.Forms.Button()
        Me.btnNewTeller = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtNewTellerName = New System.Windows.Forms.TextBox()
        Me.btnAssignReceipt = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnDropSweepReport = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.labVen = New System.Windows.Forms.Label()
        Me.labLid = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.labStatus = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.labTps = New System.Windows.Forms.Label()
        Me.labCost = New System.Windows.Forms.Label()
        Me.labBet = New System.Windows.Forms.Label()
        Me.labStake = New System.Windows.Forms.Label()
        Me.labRace = New System.Windows.Forms.Label()
        Me.labTrk = New System.Windows.Forms.Label()
        Me.btnConfirmCancel = New System.Windows.Forms.Button()
        Me.btnRefreshTickets = New System.Windows.Forms.Button()
        Me.cboTickets = New System.Windows.Forms.ComboBox()
        Me.btnCancelTicket = New System.Windows.Forms.Button()
        Me.labTicketCancelResult = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnThermalPrinter = New System.Windows.Forms.Button()
        Me.btnCamera = New System.Windows.Forms.Button()
        Me.btnReprintTicket = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lstVenues = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnTellerType = New System.Windows.Forms.Button()
        Me.btnAssignVenues = New System.Windows.Forms.Button()
        Me.NetResizeTellerSettings = New Softgroup.NetResize.NetResize(Me.components)
        Me.txtFloat = New System.Windows.Forms.TextBox()
        Me.msgTimer = New System.Windows.Forms.Timer(Me.components)
        Me.cboDrop = New System.Windows.Forms.ComboBox()
        Me.cboSweep = New System.Windows.Forms.ComboBox()
        Me.btnSetFloat = New System.Windows.Forms.Button()
        Me.chkDropReceipt = New System.Windows.Forms.CheckBox()
        Me.chkSweepReceipt = New System.Windows.Forms.CheckBox()
        Me.chkTopMost = New System.Windows.Forms.CheckBox()
        Me.chkPrintTicket = New System.Windows.Forms.CheckBox()
        Me.rdoTlr = New System.Windows.Forms.RadioButton()
        Me.rdoLid = New System.Windows.Forms.RadioButton()
        Me.rdoAll = New System.Windows.Forms.RadioButton()
        Me.chkAdminVenues = New System.Windows.Forms.CheckBox()
        CType(Me.NetResizeTellerSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnRefreshTellerSales
        '
        Me.btnRefreshTellerSales.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRefreshTellerSales.FlatAppearance.BorderSize = 0
        Me.btnRefreshTellerSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefreshTellerSales.Location = New System.Drawing.Point(12, 2)
        Me.btnRefreshTellerSales.Name = "btnRefreshTellerSales"
        Me.btnRefreshTellerSales.Size = New System.Drawing.Size(114, 46)
        Me.btnRefreshTellerSales.TabIndex = 424
        Me.btnRefreshTellerSales.Text = "REFRESH SALES"
        Me.btnRefreshTellerSales.UseVisualStyleBackColor = False
        '
        'btnTellerListReport
        '
        Me.btnTellerListReport.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTellerListReport.FlatAppearance.BorderSize = 0
        Me.btnTellerListReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTellerListReport.Location = New System.Drawing.Point(12, 88)
        Me.btnTellerListReport.Name = "btnTellerListReport"
        Me.btnTellerListReport.Size = New System.Drawing.Size(114, 37)
        Me.btnTellerListReport.TabIndex = 425
        Me.btnTellerListReport.Text = "TELLER LIST"
        Me.btnTellerListReport.UseVisualStyleBackColor = False
        '
        'btnTellerVenueReport
        '
        Me.btnTellerVenueReport.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTellerVenueReport.FlatAppearance.BorderSize = 0
        Me.btnTellerVenueReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTellerVenueReport.Location = New System.Drawing.Point(12, 49)
        Me.btnTellerVenueReport.Name = "btnTellerVenueReport"
        Me.btnTellerVenueReport.Size = New System.Drawing.Size(114, 37)
        Me.btnTellerVenueReport.TabIndex = 423
        Me.btnTellerVenueReport.Text = "VENUE REPORT"
        Me.btnTellerVenueReport.UseVisualStyleBackColor = False
        '
        'btnEndTellerShift
        '
        Me.btnEndTellerShift.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEndTellerShift.FlatAppearance.BorderSize = 0
        Me.btnEndTellerShift.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEndTellerShift.Location = New System.Drawing.Point(380, 120)
        Me.btnEndTellerShift.Name = "btnEndTellerShift"
        Me.btnEndTellerShift.Size = New System.Drawing.Size(146, 45)
        Me.btnEndTellerShift.TabIndex = 422
        Me.btnEndTellerShift.Text = "END SHIFT"
        Me.btnEndTellerShift.UseVisualStyleBackColor = False
        '
        'btnResetTellerFloat
        '
        Me.btnResetTellerFloat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnResetTellerFloat.FlatAppearance.BorderSize = 0
        Me.btnResetTellerFloat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetTellerFloat.Location = New System.Drawing.Point(380, 87)
        Me.btnResetTellerFloat.Name = "btnResetTellerFloat"
        Me.btnResetTellerFloat.Size = New System.Drawing.Size(146, 31)
        Me.btnResetTellerFloat.TabIndex = 421
        Me.btnResetTellerFloat.Text = "CHANGE FLOAT"
        Me.btnResetTellerFloat.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.Location = New System.Drawing.Point(151, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 16)
        Me.Label2.TabIndex = 432
        Me.Label2.Text = "AMOUNT"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTellerSweepAmount
        '
        Me.txtTellerSweepAmount.Location = New System.Drawing.Point(148, 117)
        Me.txtTellerSweepAmount.Name = "txtTellerSweepAmount"
        Me.txtTellerSweepAmount.Size = New System.Drawing.Size(106, 20)
        Me.txtTellerSweepAmount.TabIndex = 431
        Me.txtTellerSweepAmount.Text = "0.00"
        Me.txtTellerSweepAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTellerDropAmount
        '
        Me.txtTellerDropAmount.Location = New System.Drawing.Point(148, 33)
        Me.txtTellerDropAmount.Name = "txtTellerDropAmount"
        Me.txtTellerDropAmount.Size = New System.Drawing.Size(106, 20)
        Me.txtTellerDropAmount.TabIndex = 430
        Me.txtTellerDropAmount.Text = "0.00"
        Me.txtTellerDropAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnTillSweep
        '
        Me.btnTillSweep.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTillSweep.FlatAppearance.BorderSize = 0
        Me.btnTillSweep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTillSweep.Location = New System.Drawing.Point(260, 87)
        Me.btnTillSweep.Name = "btnTillSweep"
        Me.btnTillSweep.Size = New System.Drawing.Size(94, 78)
        Me.btnTillSweep.TabIndex = 429
        Me.btnTillSweep.Text = "TILL SWEEP"
        Me.btnTillSweep.UseVisualStyleBackColor = False
        '
        'btnTillDrop
        '
        Me.btnTillDrop.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTillDrop.FlatAppearance.BorderSize = 0
        Me.btnTillDrop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTillDrop.Location = New System.Drawing.Point(260, 2)
        Me.btnTillDrop.Name = "btnTillDrop"
        Me.btnTillDrop.Size = New System.Drawing.Size(94, 80)
        Me.btnTillDrop.TabIndex = 428
        Me.btnTillDrop.Text = "TILL DROP"
        Me.btnTillDrop.UseVisualStyleBackColor = False
        '
        'btnVenueLock
        '
        Me.btnVenueLock.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnVenueLock.FlatAppearance.BorderSize = 0
        Me.btnVenueLock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVenueLock.Location = New System.Drawing.Point(556, 120)
        Me.btnVenueLock.Name = "btnVenueLock"
        Me.btnVenueLock.Size = New System.Drawing.Size(103, 45)
        Me.btnVenueLock.TabIndex = 433
        Me.btnVenueLock.Text = "VENUE/s LOCK"
        Me.btnVenueLock.UseVisualStyleBackColor = False
        '
        'btnNewTeller
        '
        Me.btnNewTeller.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnNewTeller.FlatAppearance.BorderSize = 0
        Me.btnNewTeller.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewTeller.Location = New System.Drawing.Point(470, 11)
        Me.btnNewTeller.Name = "btnNewTeller"
        Me.btnNewTeller.Size = New System.Drawing.Size(56, 19)
        Me.btnNewTeller.TabIndex = 440
        Me.btnNewTeller.Text = "ADD"
        Me.btnNewTeller.UseVisualStyleBackColor = False
        Me.btnNewTeller.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.Location = New System.Drawing.Point(381, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 16)
        Me.Label5.TabIndex = 439
        Me.Label5.Text = "NEW TELLER"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Visible = False
        '
        'txtNewTellerName
        '
        Me.txtNewTellerName.Location = New System.Drawing.Point(380, 30)
        Me.txtNewTellerName.Name = "txtNewTellerName"
        Me.txtNewTellerName.Size = New System.Drawing.Size(146, 20)
        Me.txtNewTellerName.TabIndex = 438
        Me.txtNewTellerName.Visible = False
        '
        'btnAssignReceipt
        '
        Me.btnAssignReceipt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAssignReceipt.FlatAppearance.BorderSize = 0
        Me.btnAssignReceipt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAssignReceipt.Location = New System.Drawing.Point(1108, 88)
        Me.btnAssignReceipt.Name = "btnAssignReceipt"
        Me.btnAssignReceipt.Size = New System.Drawing.Size(105, 37)
        Me.btnAssignReceipt.TabIndex = 442
        Me.btnAssignReceipt.Text = "TELLER TICKET"
        Me.btnAssignReceipt.UseVisualStyleBackColor = False
        Me.btnAssignReceipt.Visible = False
        '
        'btnDropSweepReport
        '
        Me.btnDropSweepReport.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDropSweepReport.FlatAppearance.BorderSize = 0
        Me.btnDropSweepReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDropSweepReport.Location = New System.Drawing.Point(12, 128)
        Me.btnDropSweepReport.Name = "btnDropSweepReport"
        Me.btnDropSweepReport.Size = New System.Drawing.Size(114, 37)
        Me.btnDropSweepReport.TabIndex = 444
        Me.btnDropSweepReport.Text = "D/S REPORT"
        Me.btnDropSweepReport.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(151, 102)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 16)
        Me.Label1.TabIndex = 445
        Me.Label1.Text = "AMOUNT"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.Location = New System.Drawing.Point(667, 29)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(54, 13)
        Me.Label13.TabIndex = 468
        Me.Label13.Text = "VENUE"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.Location = New System.Drawing.Point(556, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 467
        Me.Label12.Text = "LID"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labVen
        '
        Me.labVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labVen.Location = New System.Drawing.Point(730, 29)
        Me.labVen.Name = "labVen"
        Me.labVen.Size = New System.Drawing.Size(103, 13)
        Me.labVen.TabIndex = 466
        '
        'labLid
        '
        Me.labLid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labLid.Location = New System.Drawing.Point(606, 29)
        Me.labLid.Name = "labLid"
        Me.labLid.Size = New System.Drawing.Size(58, 13)
        Me.labLid.TabIndex = 465
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.Location = New System.Drawing.Point(667, 85)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 13)
        Me.Label11.TabIndex = 464
        Me.Label11.Text = "STATUS"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labStatus
        '
        Me.labStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labStatus.Location = New System.Drawing.Point(730, 85)
        Me.labStatus.Name = "labStatus"
        Me.labStatus.Size = New System.Drawing.Size(64, 13)
        Me.labStatus.TabIndex = 463
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.Location = New System.Drawing.Point(667, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 13)
        Me.Label8.TabIndex = 461
        Me.Label8.Text = "COST"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.Location = New System.Drawing.Point(557, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 460
        Me.Label7.Text = "STAKE"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.Location = New System.Drawing.Point(556, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 459
        Me.Label6.Text = "RACE"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.Location = New System.Drawing.Point(556, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 458
        Me.Label4.Text = "TRACK"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.Location = New System.Drawing.Point(556, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 457
        Me.Label3.Text = "TPS"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labTps
        '
        Me.labTps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labTps.Location = New System.Drawing.Point(605, 46)
        Me.labTps.Name = "labTps"
        Me.labTps.Size = New System.Drawing.Size(59, 13)
        Me.labTps.TabIndex = 456
        '
        'labCost
        '
        Me.labCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labCost.Location = New System.Drawing.Point(730, 104)
        Me.labCost.Name = "labCost"
        Me.labCost.Size = New System.Drawing.Size(75, 13)
        Me.labCost.TabIndex = 455
        '
        'labBet
        '
        Me.labBet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labBet.Location = New System.Drawing.Point(730, 46)
        Me.labBet.Name = "labBet"
        Me.labBet.Size = New System.Drawing.Size(118, 13)
        Me.labBet.TabIndex = 454
        '
        'labStake
        '
        Me.labStake.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labStake.Location = New System.Drawing.Point(607, 102)
        Me.labStake.Name = "labStake"
        Me.labStake.Size = New System.Drawing.Size(54, 13)
        Me.labStake.TabIndex = 453
        '
        'labRace
        '
        Me.labRace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labRace.Location = New System.Drawing.Point(606, 83)
        Me.labRace.Name = "labRace"
        Me.labRace.Size = New System.Drawing.Size(55, 13)
        Me.labRace.TabIndex = 452
        '
        'labTrk
        '
        Me.labTrk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labTrk.Location = New System.Drawing.Point(606, 66)
        Me.labTrk.Name = "labTrk"
        Me.labTrk.Size = New System.Drawing.Size(154, 13)
        Me.labTrk.TabIndex = 451
        '
        'btnConfirmCancel
        '
        Me.btnConfirmCancel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnConfirmCancel.Enabled = False
        Me.btnConfirmCancel.FlatAppearance.BorderSize = 0
        Me.btnConfirmCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirmCancel.ForeColor = System.Drawing.Color.Brown
        Me.btnConfirmCancel.Location = New System.Drawing.Point(971, 120)
        Me.btnConfirmCancel.Name = "btnConfirmCancel"
        Me.btnConfirmCancel.Size = New System.Drawing.Size(71, 45)
        Me.btnConfirmCancel.TabIndex = 450
        Me.btnConfirmCancel.Text = "CONFIRM"
        Me.btnConfirmCancel.UseVisualStyleBackColor = False
        '
        'btnRefreshTickets
        '
        Me.btnRefreshTickets.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRefreshTickets.FlatAppearance.BorderSize = 0
        Me.btnRefreshTickets.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefreshTickets.Location = New System.Drawing.Point(971, 93)
        Me.btnRefreshTickets.Name = "btnRefreshTickets"
        Me.btnRefreshTickets.Size = New System.Drawing.Size(71, 23)
        Me.btnRefreshTickets.TabIndex = 449
        Me.btnRefreshTickets.Text = "REFRESH"
        Me.btnRefreshTickets.UseVisualStyleBackColor = False
        '
        'cboTickets
        '
        Me.cboTickets.FormattingEnabled = True
        Me.cboTickets.Location = New System.Drawing.Point(817, 93)
        Me.cboTickets.Name = "cboTickets"
        Me.cboTickets.Size = New System.Drawing.Size(154, 21)
        Me.cboTickets.TabIndex = 448
        Me.cboTickets.Text = "ENTER TICKET #"
        '
        'btnCancelTicket
        '
        Me.btnCancelTicket.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCancelTicket.FlatAppearance.BorderSize = 0
        Me.btnCancelTicket.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelTicket.Location = New System.Drawing.Point(816, 120)
        Me.btnCancelTicket.Name = "btnCancelTicket"
        Me.btnCancelTicket.Size = New System.Drawing.Size(155, 45)
        Me.btnCancelTicket.TabIndex = 446
        Me.btnCancelTicket.Text = "CANCEL TICKET"
        Me.btnCancelTicket.UseVisualStyleBackColor = False
        '
        'labTicketCancelResult
        '
        Me.labTicketCancelResult.Location = New System.Drawing.Point(557, 9)
        Me.labTicketCancelResult.Name = "labTicketCancelResult"
        Me.labTicketCancelResult.Size = New System.Drawing.Size(509, 13)
        Me.labTicketCancelResult.TabIndex = 447
        Me.labTicketCancelResult.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.Location = New System.Drawing.Point(667, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 13)
        Me.Label9.TabIndex = 462
        Me.Label9.Text = "BET"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnThermalPrinter
        '
        Me.btnThermalPrinter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnThermalPrinter.FlatAppearance.BorderSize = 0
        Me.btnThermalPrinter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnThermalPrinter.Location = New System.Drawing.Point(1108, 128)
        Me.btnThermalPrinter.Name = "btnThermalPrinter"
        Me.btnThermalPrinter.Size = New System.Drawing.Size(105, 37)
        Me.btnThermalPrinter.TabIndex = 469
        Me.btnThermalPrinter.Text = "TICKET PRINTER"
        Me.btnThermalPrinter.UseVisualStyleBackColor = False
        '
        'btnCamera
        '
        Me.btnCamera.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCamera.FlatAppearance.BorderSize = 0
        Me.btnCamera.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCamera.Location = New System.Drawing.Point(662, 120)
        Me.btnCamera.Name = "btnCamera"
        Me.btnCamera.Size = New System.Drawing.Size(117, 45)
        Me.btnCamera.TabIndex = 470
        Me.btnCamera.Text = "TELLER CAMERA"
        Me.btnCamera.UseVisualStyleBackColor = False
        '
        'btnReprintTicket
        '
        Me.btnReprintTicket.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReprintTicket.Enabled = False
        Me.btnReprintTicket.FlatAppearance.BorderSize = 0
        Me.btnReprintTicket.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReprintTicket.Location = New System.Drawing.Point(1108, 48)
        Me.btnReprintTicket.Name = "btnReprintTicket"
        Me.btnReprintTicket.Size = New System.Drawing.Size(105, 37)
        Me.btnReprintTicket.TabIndex = 471
        Me.btnReprintTicket.Text = "REPRINT TICKET"
        Me.btnReprintTicket.UseVisualStyleBackColor = False
        Me.btnReprintTicket.Visible = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.Location = New System.Drawing.Point(1235, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 16)
        Me.Label10.TabIndex = 473
        Me.Label10.Text = "VENUES"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstVenues
        '
        Me.lstVenues.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lstVenues.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lstVenues.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstVenues.FullRowSelect = True
        Me.lstVenues.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstVenues.HideSelection = False
        Me.lstVenues.Location = New System.Drawing.Point(1235, 33)
        Me.lstVenues.MultiSelect = False
        Me.lstVenues.Name = "lstVenues"
        Me.lstVenues.OwnerDraw = True
        Me.lstVenues.Size = New System.Drawing.Size(165, 132)
        Me.lstVenues.TabIndex = 472
        Me.lstVenues.UseCompatibleStateImageBehavior = False
        Me.lstVenues.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 160
        '
        'btnTellerType
        '
        Me.btnTellerType.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTellerType.FlatAppearance.BorderSize = 0
        Me.btnTellerType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTellerType.Location = New System.Drawing.Point(1406, 30)
        Me.btnTellerType.Name = "btnTellerType"
        Me.btnTellerType.Size = New System.Drawing.Size(78, 35)
        Me.btnTellerType.TabIndex = 475
        Me.btnTellerType.Text = "CASH/SELL"
        Me.btnTellerType.UseVisualStyleBackColor = False
        '
        'btnAssignVenues
        '
        Me.btnAssignVenues.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAssignVenues.FlatAppearance.BorderSize = 0
        Me.btnAssignVenues.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAssignVenues.Location = New System.Drawing.Point(1406, 71)
        Me.btnAssignVenues.Name = "btnAssignVenues"
        Me.btnAssignVenues.Size = New System.Drawing.Size(78, 54)
        Me.btnAssignVenues.TabIndex = 474
        Me.btnAssignVenues.Text = "ASSIGN"
        Me.btnAssignVenues.UseVisualStyleBackColor = False
        '
        'NetResizeTellerSettings
        '
        Me.NetResizeTellerSettings.ParentControl = Me
        '
        'txtFloat
        '
        Me.txtFloat.Location = New System.Drawing.Point(1406, 7)
        Me.txtFloat.Name = "txtFloat"
        Me.txtFloat.Size = New System.Drawing.Size(78, 20)
        Me.txtFloat.TabIndex = 476
        Me.txtFloat.Text = "0.00"
        Me.txtFloat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'msgTimer
        '
        Me.msgTimer.Interval = 2000
        '
        'cboDrop
        '
        Me.cboDrop.FormattingEnabled = True
        Me.cboDrop.Location = New System.Drawing.Point(148, 57)
        Me.cboDrop.Name = "cboDrop"
        Me.cboDrop.Size = New System.Drawing.Size(106, 21)
        Me.cboDrop.TabIndex = 478
        '
        'cboSweep
        '
        Me.cboSweep.FormattingEnabled = True
        Me.cboSweep.Location = New System.Drawing.Point(148, 141)
        Me.cboSweep.Name = "cboSweep"
        Me.cboSweep.Size = New System.Drawing.Size(106, 21)
        Me.cboSweep.TabIndex = 479
        '
        'btnSetFloat
        '
        Me.btnSetFloat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSetFloat.FlatAppearance.BorderSize = 0
        Me.btnSetFloat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetFloat.Location = New System.Drawing.Point(1313, 6)
        Me.btnSetFloat.Name = "btnSetFloat"
        Me.btnSetFloat.Size = New System.Drawing.Size(85, 23)
        Me.btnSetFloat.TabIndex = 480
        Me.btnSetFloat.Text = "SET FLOAT"
        Me.btnSetFloat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSetFloat.UseVisualStyleBackColor = False
        '
        'chkDropReceipt
        '
        Me.chkDropReceipt.AutoSize = True
        Me.chkDropReceipt.Checked = My.MySettings.Default.dropReceipt
        Me.chkDropReceipt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDropReceipt.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "dropReceipt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkDropReceipt.Location = New System.Drawing.Point(191, 2)
        Me.chkDropReceipt.Name = "chkDropReceipt"
        Me.chkDropReceipt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDropReceipt.Size = New System.Drawing.Size(63, 17)
        Me.chkDropReceipt.TabIndex = 481
        Me.chkDropReceipt.Text = "Receipt"
        Me.chkDropReceipt.UseVisualStyleBackColor = True
        '
        'chkSweepReceipt
        '
        Me.chkSweepReceipt.AutoSize = True
        Me.chkSweepReceipt.Checked = My.MySettings.Default.sweepReceipt
        Me.chkSweepReceipt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSweepReceipt.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "sweepReceipt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkSweepReceipt.Location = New System.Drawing.Point(191, 86)
        Me.chkSweepReceipt.Name = "chkSweepReceipt"
        Me.chkSweepReceipt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSweepReceipt.Size = New System.Drawing.Size(63, 17)
        Me.chkSweepReceipt.TabIndex = 482
        Me.chkSweepReceipt.Text = "Receipt"
        Me.chkSweepReceipt.UseVisualStyleBackColor = True
        '
        'chkTopMost
        '
        Me.chkTopMost.AutoSize = True
        Me.chkTopMost.Checked = My.MySettings.Default.topMost
        Me.chkTopMost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTopMost.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "topMost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkTopMost.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkTopMost.Location = New System.Drawing.Point(1096, 6)
        Me.chkTopMost.Name = "chkTopMost"
        Me.chkTopMost.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkTopMost.Size = New System.Drawing.Size(113, 16)
        Me.chkTopMost.TabIndex = 443
        Me.chkTopMost.Text = "WINDOW TOPMOST"
        Me.chkTopMost.UseVisualStyleBackColor = True
        '
        'chkPrintTicket
        '
        Me.chkPrintTicket.AutoSize = True
        Me.chkPrintTicket.Checked = My.MySettings.Default.assignPrint
        Me.chkPrintTicket.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPrintTicket.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "assignPrint", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkPrintTicket.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkPrintTicket.Location = New System.Drawing.Point(1123, 26)
        Me.chkPrintTicket.Name = "chkPrintTicket"
        Me.chkPrintTicket.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkPrintTicket.Size = New System.Drawing.Size(86, 16)
        Me.chkPrintTicket.TabIndex = 441
        Me.chkPrintTicket.Text = "PRINT TICKET"
        Me.chkPrintTicket.UseVisualStyleBackColor = True
        Me.chkPrintTicket.Visible = False
        '
        'rdoTlr
        '
        Me.rdoTlr.AutoSize = True
        Me.rdoTlr.Location = New System.Drawing.Point(1048, 113)
        Me.rdoTlr.Name = "rdoTlr"
        Me.rdoTlr.Size = New System.Drawing.Size(46, 17)
        Me.rdoTlr.TabIndex = 483
        Me.rdoTlr.Text = "TLR"
        Me.rdoTlr.UseVisualStyleBackColor = True
        '
        'rdoLid
        '
        Me.rdoLid.AutoSize = True
        Me.rdoLid.Location = New System.Drawing.Point(1048, 90)
        Me.rdoLid.Name = "rdoLid"
        Me.rdoLid.Size = New System.Drawing.Size(42, 17)
        Me.rdoLid.TabIndex = 484
        Me.rdoLid.Text = "LID"
        Me.rdoLid.UseVisualStyleBackColor = True
        '
        'rdoAll
        '
        Me.rdoAll.AutoSize = True
        Me.rdoAll.Checked = True
        Me.rdoAll.Location = New System.Drawing.Point(1048, 136)
        Me.rdoAll.Name = "rdoAll"
        Me.rdoAll.Size = New System.Drawing.Size(44, 17)
        Me.rdoAll.TabIndex = 485
        Me.rdoAll.TabStop = True
        Me.rdoAll.Text = "ALL"
        Me.rdoAll.UseVisualStyleBackColor = True
        '
        'chkAdminVenues
        '
        Me.chkAdminVenues.AutoSize = True
        Me.chkAdminVenues.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkAdminVenues.Location = New System.Drawing.Point(971, 6)
        Me.chkAdminVenues.Name = "chkAdminVenues"
        Me.chkAdminVenues.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkAdminVenues.Size = New System.Drawing.Size(98, 16)
        Me.chkAdminVenues.TabIndex = 486
        Me.chkAdminVenues.Text = "ADMIN VENUES"
        Me.chkAdminVenues.UseVisualStyleBackColor = True
        '
        'formTellerSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1489, 170)
        Me.Controls.Add(Me.chkAdminVenues)
        Me.Controls.Add(Me.btnSetFloat)
        Me.Controls.Add(Me.btnRefreshTickets)
        Me.Controls.Add(Me.rdoAll)
        Me.Controls.Add(Me.rdoLid)
        Me.Controls.Add(Me.rdoTlr)
        Me.Controls.Add(Me.chkSweepReceipt)
        Me.Controls.Add(Me.chkDropReceipt)
        Me.Controls.Add(Me.cboSweep)
        Me.Controls.Add(Me.cboDrop)
        Me.Controls.Add(Me.txtFloat)
        Me.Controls.Add(Me.btnTellerType)
        Me.Controls.Add(Me.btnAssignVenues)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lstVenues)
        Me.Controls.Add(Me.btnReprintTicket)
        Me.Controls.Add(Me.btnCamera)
        Me.Controls.Add(Me.btnThermalPrinter)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.labVen)
        Me.Controls.Add(Me.labLid)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.labStatus)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.labTps)
        Me.Controls.Add(Me.labCost)
        Me.Controls.Add(Me.labBet)
        Me.Controls.Add(Me.labStake)
        Me.Controls.Add(Me.labRace)
        Me.Controls.Add(Me.labTrk)
        Me.Controls.Add(Me.btnConfirmCancel)
        Me.Controls.Add(Me.cboTickets)
        Me.Controls.Add(Me.btnCancelTicket)
        Me.Controls.Add(Me.labTicketCancelResult)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnDropSweepReport)
        Me.Controls.Add(Me.chkTopMost)
        Me.Controls.Add(Me.btnAssignReceipt)
        Me.Controls.Add(Me.chkPrintTicket)
        Me.Controls.Add(Me.btnNewTeller)
        Me.Controls.Add(Me.txtNewTellerName)
        Me.Controls.Add(Me.btnVenueLock)
        Me.Controls.Add(Me.txtTellerSweepAmount)
        Me.Controls.Add(Me.txtTellerDropAmount)
        Me.Controls.Add(Me.btnTillSweep)
        Me.Controls.Add(Me.btnTillDrop)
        Me.Controls.Add(Me.btnRefreshTellerSales)
        Me.Controls.Add(Me.btnTellerListReport)
        Me.Controls.Add(Me.btnTellerVenueReport)
        Me.Controls.Add(Me.btnEndTellerShift)
        Me.Controls.Add(Me.btnResetTellerFloat)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Name = "formTellerSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "MANAGER"
        CType(Me.NetResizeTellerSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnRefreshTellerSales As System.Windows.Forms.Button
    Friend WithEvents btnTellerListReport As System.Windows.Forms.Button
    Friend WithEvents btnTellerVenueReport As System.Windows.Forms.Button
    Friend WithEvents btnEndTellerShift As System.Windows.Forms.Button
    Friend WithEvents btnResetTellerFloat As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTellerSweepAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtTellerDropAmount As System.Windows.Forms.TextBox
    Friend WithEvents btnTillSweep As System.Windows.Forms.Button
    Friend WithEvents btnTillDrop As System.Windows.Forms.Button
    Friend WithEvents btnVenueLock As System.Windows.Forms.Button
    Friend WithEvents btnNewTeller As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtNewTellerName As System.Windows.Forms.TextBox
    Friend WithEvents btnAssignReceipt As System.Windows.Forms.Button
    Friend WithEvents chkPrintTicket As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents chkTopMost As System.Windows.Forms.CheckBox
    Friend WithEvents btnDropSweepReport As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents labVen As System.Windows.Forms.Label
    Friend WithEvents labLid As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents labStatus As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents labTps As System.Windows.Forms.Label
    Friend WithEvents labCost As System.Windows.Forms.Label
    Friend WithEvents labBet As System.Windows.Forms.Label
    Friend WithEvents labStake As System.Windows.Forms.Label
    Friend WithEvents labRace As System.Windows.Forms.Label
    Friend WithEvents labTrk As System.Windows.Forms.Label
    Friend WithEvents btnConfirmCancel As System.Windows.Forms.Button
    Friend WithEvents btnRefreshTickets As System.Windows.Forms.Button
    Friend WithEvents cboTickets As System.Windows.Forms.ComboBox
    Friend WithEvents btnCancelTicket As System.Windows.Forms.Button
    Friend WithEvents labTicketCancelResult As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnThermalPrinter As System.Windows.Forms.Button
    Friend WithEvents btnCamera As System.Windows.Forms.Button
    Friend WithEvents btnReprintTicket As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lstVenues As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnTellerType As System.Windows.Forms.Button
    Friend WithEvents btnAssignVenues As System.Windows.Forms.Button
    Friend WithEvents NetResizeTellerSettings As Softgroup.NetResize.NetResize
    Friend WithEvents txtFloat As System.Windows.Forms.TextBox
    Friend WithEvents msgTimer As System.Windows.Forms.Timer
    Friend WithEvents cboSweep As System.Windows.Forms.ComboBox
    Friend WithEvents cboDrop As System.Windows.Forms.ComboBox
    Friend WithEvents btnSetFloat As System.Windows.Forms.Button
    Friend WithEvents chkSweepReceipt As System.Windows.Forms.CheckBox
    Friend WithEvents chkDropReceipt As System.Windows.Forms.CheckBox
    Friend WithEvents rdoAll As System.Windows.Forms.RadioButton
    Friend WithEvents rdoLid As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTlr As System.Windows.Forms.RadioButton
    Friend WithEvents chkAdminVenues As System.Windows.Forms.CheckBox
End Class
