<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class accountTransfers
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
        Me.components = New System.ComponentModel.Container
        Me.btnCancelVenueListing = New System.Windows.Forms.Button
        Me.Label34 = New System.Windows.Forms.Label
        Me.labGtotal = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.btnHideVenueList = New System.Windows.Forms.Button
        Me.labError = New System.Windows.Forms.Label
        Me.btnDisplayBalances = New System.Windows.Forms.Button
        Me.labCmy = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lstGrp = New System.Windows.Forms.ListView
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.lstOrg = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnAllOrgs = New System.Windows.Forms.Button
        Me.NetResize3 = New Softgroup.NetResize.NetResize(Me.components)
        Me.lstVenues = New System.Windows.Forms.ListView
        Me.column5 = New System.Windows.Forms.ColumnHeader
        Me.column1 = New System.Windows.Forms.ColumnHeader
        Me.column2 = New System.Windows.Forms.ColumnHeader
        Me.column3 = New System.Windows.Forms.ColumnHeader
        Me.column7 = New System.Windows.Forms.ColumnHeader
        Me.column8 = New System.Windows.Forms.ColumnHeader
        Me.column4 = New System.Windows.Forms.ColumnHeader
        Me.column6 = New System.Windows.Forms.ColumnHeader
        Me.labCurrency = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.labD = New System.Windows.Forms.Label
        Me.labS = New System.Windows.Forms.Label
        Me.txtCashTransfer = New System.Windows.Forms.TextBox
        Me.labComplete = New System.Windows.Forms.Label
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.lstOrgTotals = New System.Windows.Forms.ListView
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.Label38 = New System.Windows.Forms.Label
        Me.btnTransfer = New System.Windows.Forms.Button
        Me.txtReason = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnPrintTransfers = New System.Windows.Forms.Button
        Me.btnDepositHolding = New System.Windows.Forms.Button
        Me.txtDepositHolding = New System.Windows.Forms.TextBox
        CType(Me.NetResize3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancelVenueListing
        '
        Me.btnCancelVenueListing.BackColor = System.Drawing.Color.LimeGreen
        Me.btnCancelVenueListing.FlatAppearance.BorderSize = 0
        Me.btnCancelVenueListing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelVenueListing.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCancelVenueListing.ForeColor = System.Drawing.Color.White
        Me.btnCancelVenueListing.Location = New System.Drawing.Point(627, 8)
        Me.btnCancelVenueListing.Name = "btnCancelVenueListing"
        Me.btnCancelVenueListing.Size = New System.Drawing.Size(127, 27)
        Me.btnCancelVenueListing.TabIndex = 366
        Me.btnCancelVenueListing.Text = "CANCEL"
        Me.btnCancelVenueListing.UseMnemonic = False
        Me.btnCancelVenueListing.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(1174, 254)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(296, 44)
        Me.Label34.TabIndex = 363
        Me.Label34.Text = "Use REFRESH to update ORG totals  after making cash transfers between ORGS/GRPS"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labGtotal
        '
        Me.labGtotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labGtotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labGtotal.ForeColor = System.Drawing.Color.Black
        Me.labGtotal.Location = New System.Drawing.Point(1312, 703)
        Me.labGtotal.Name = "labGtotal"
        Me.labGtotal.Size = New System.Drawing.Size(145, 29)
        Me.labGtotal.TabIndex = 361
        Me.labGtotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(1184, 707)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(122, 20)
        Me.Label29.TabIndex = 360
        Me.Label29.Text = "GRAND TOTAL"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHideVenueList
        '
        Me.btnHideVenueList.BackColor = System.Drawing.Color.DarkRed
        Me.btnHideVenueList.FlatAppearance.BorderSize = 0
        Me.btnHideVenueList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHideVenueList.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnHideVenueList.ForeColor = System.Drawing.Color.White
        Me.btnHideVenueList.Location = New System.Drawing.Point(1352, 4)
        Me.btnHideVenueList.Name = "btnHideVenueList"
        Me.btnHideVenueList.Size = New System.Drawing.Size(128, 31)
        Me.btnHideVenueList.TabIndex = 351
        Me.btnHideVenueList.Text = "CLOSE"
        Me.btnHideVenueList.UseMnemonic = False
        Me.btnHideVenueList.UseVisualStyleBackColor = False
        '
        'labError
        '
        Me.labError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labError.ForeColor = System.Drawing.Color.Black
        Me.labError.Location = New System.Drawing.Point(220, 59)
        Me.labError.Name = "labError"
        Me.labError.Size = New System.Drawing.Size(927, 22)
        Me.labError.TabIndex = 392
        Me.labError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDisplayBalances
        '
        Me.btnDisplayBalances.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnDisplayBalances.FlatAppearance.BorderSize = 0
        Me.btnDisplayBalances.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.btnDisplayBalances.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDisplayBalances.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDisplayBalances.ForeColor = System.Drawing.Color.White
        Me.btnDisplayBalances.Location = New System.Drawing.Point(430, 8)
        Me.btnDisplayBalances.Name = "btnDisplayBalances"
        Me.btnDisplayBalances.Size = New System.Drawing.Size(191, 27)
        Me.btnDisplayBalances.TabIndex = 393
        Me.btnDisplayBalances.Text = "DISPLAY BALANCES"
        Me.btnDisplayBalances.UseMnemonic = False
        Me.btnDisplayBalances.UseVisualStyleBackColor = False
        '
        'labCmy
        '
        Me.labCmy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCmy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labCmy.ForeColor = System.Drawing.Color.Black
        Me.labCmy.Location = New System.Drawing.Point(781, 30)
        Me.labCmy.Name = "labCmy"
        Me.labCmy.Size = New System.Drawing.Size(150, 22)
        Me.labCmy.TabIndex = 401
        Me.labCmy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(778, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 20)
        Me.Label5.TabIndex = 402
        Me.Label5.Text = "COMMUNITY"
        '
        'lstGrp
        '
        Me.lstGrp.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4})
        Me.lstGrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstGrp.FullRowSelect = True
        Me.lstGrp.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstGrp.HideSelection = False
        Me.lstGrp.Location = New System.Drawing.Point(12, 282)
        Me.lstGrp.Name = "lstGrp"
        Me.lstGrp.Size = New System.Drawing.Size(202, 469)
        Me.lstGrp.TabIndex = 403
        Me.lstGrp.UseCompatibleStateImageBehavior = False
        Me.lstGrp.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Width = 175
        '
        'lstOrg
        '
        Me.lstOrg.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5})
        Me.lstOrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstOrg.FullRowSelect = True
        Me.lstOrg.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstOrg.HideSelection = False
        Me.lstOrg.Location = New System.Drawing.Point(12, 37)
        Me.lstOrg.Name = "lstOrg"
        Me.lstOrg.Size = New System.Drawing.Size(202, 210)
        Me.lstOrg.TabIndex = 404
        Me.lstOrg.UseCompatibleStateImageBehavior = False
        Me.lstOrg.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Width = 175
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(14, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 20)
        Me.Label1.TabIndex = 406
        Me.Label1.Text = "ORGANIZATION"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 260)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 20)
        Me.Label2.TabIndex = 407
        Me.Label2.Text = "GROUP"
        '
        'btnAllOrgs
        '
        Me.btnAllOrgs.BackColor = System.Drawing.Color.LimeGreen
        Me.btnAllOrgs.FlatAppearance.BorderSize = 0
        Me.btnAllOrgs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAllOrgs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnAllOrgs.ForeColor = System.Drawing.Color.White
        Me.btnAllOrgs.Location = New System.Drawing.Point(257, 8)
        Me.btnAllOrgs.Name = "btnAllOrgs"
        Me.btnAllOrgs.Size = New System.Drawing.Size(127, 27)
        Me.btnAllOrgs.TabIndex = 408
        Me.btnAllOrgs.Text = "ALL ORGS"
        Me.btnAllOrgs.UseMnemonic = False
        Me.btnAllOrgs.UseVisualStyleBackColor = False
        '
        'NetResize3
        '
        Me.NetResize3.ParentControl = Me
        '
        'lstVenues
        '
        Me.lstVenues.AutoArrange = False
        Me.lstVenues.BackColor = System.Drawing.Color.White
        Me.lstVenues.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstVenues.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.column5, Me.column1, Me.column2, Me.column3, Me.column7, Me.column8, Me.column4, Me.column6})
        Me.lstVenues.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstVenues.ForeColor = System.Drawing.Color.Black
        Me.lstVenues.FullRowSelect = True
        Me.lstVenues.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstVenues.HideSelection = False
        Me.lstVenues.Location = New System.Drawing.Point(227, 84)
        Me.lstVenues.MultiSelect = False
        Me.lstVenues.Name = "lstVenues"
        Me.lstVenues.Size = New System.Drawing.Size(941, 667)
        Me.lstVenues.TabIndex = 418
        Me.lstVenues.UseCompatibleStateImageBehavior = False
        Me.lstVenues.View = System.Windows.Forms.View.Details
        '
        'column5
        '
        Me.column5.Text = "LID"
        Me.column5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.column5.Width = 80
        '
        'column1
        '
        Me.column1.Text = "ORG"
        Me.column1.Width = 150
        '
        'column2
        '
        Me.column2.Text = "GRP"
        Me.column2.Width = 150
        '
        'column3
        '
        Me.column3.Text = "VEN"
        Me.column3.Width = 175
        '
        'column7
        '
        Me.column7.Text = "ACC"
        Me.column7.Width = 80
        '
        'column8
        '
        Me.column8.Text = "PIN"
        '
        'column4
        '
        Me.column4.Text = "BAL"
        Me.column4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.column4.Width = 120
        '
        'column6
        '
        Me.column6.Text = "COMMENT"
        Me.column6.Width = 270
        '
        'labCurrency
        '
        Me.labCurrency.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labCurrency.ForeColor = System.Drawing.Color.Black
        Me.labCurrency.Location = New System.Drawing.Point(1368, 65)
        Me.labCurrency.Name = "labCurrency"
        Me.labCurrency.Size = New System.Drawing.Size(80, 20)
        Me.labCurrency.TabIndex = 434
        Me.labCurrency.Text = "X"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(1382, 143)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 15)
        Me.Label13.TabIndex = 433
        Me.Label13.Text = "CREDIT"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(1382, 180)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 15)
        Me.Label6.TabIndex = 432
        Me.Label6.Text = "DEBIT"
        '
        'labD
        '
        Me.labD.BackColor = System.Drawing.Color.Green
        Me.labD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labD.ForeColor = System.Drawing.Color.White
        Me.labD.Location = New System.Drawing.Point(1173, 137)
        Me.labD.Name = "labD"
        Me.labD.Size = New System.Drawing.Size(188, 32)
        Me.labD.TabIndex = 431
        Me.labD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labS
        '
        Me.labS.BackColor = System.Drawing.Color.Green
        Me.labS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labS.ForeColor = System.Drawing.Color.White
        Me.labS.Location = New System.Drawing.Point(1173, 174)
        Me.labS.Name = "labS"
        Me.labS.Size = New System.Drawing.Size(188, 32)
        Me.labS.TabIndex = 430
        Me.labS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCashTransfer
        '
        Me.txtCashTransfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtCashTransfer.Location = New System.Drawing.Point(1172, 62)
        Me.txtCashTransfer.Name = "txtCashTransfer"
        Me.txtCashTransfer.Size = New System.Drawing.Size(189, 26)
        Me.txtCashTransfer.TabIndex = 424
        '
        'labComplete
        '
        Me.labComplete.Location = New System.Drawing.Point(1172, 304)
        Me.labComplete.Name = "labComplete"
        Me.labComplete.Size = New System.Drawing.Size(298, 22)
        Me.labComplete.TabIndex = 429
        '
        'btnRefresh
        '
        Me.btnRefresh.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnRefresh.FlatAppearance.BorderSize = 0
        Me.btnRefresh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnRefresh.ForeColor = System.Drawing.Color.White
        Me.btnRefresh.Location = New System.Drawing.Point(1323, 331)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(147, 41)
        Me.btnRefresh.TabIndex = 428
        Me.btnRefresh.Text = "REFRESH"
        Me.btnRefresh.UseMnemonic = False
        Me.btnRefresh.UseVisualStyleBackColor = False
        '
        'lstOrgTotals
        '
        Me.lstOrgTotals.BackColor = System.Drawing.Color.White
        Me.lstOrgTotals.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lstOrgTotals.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstOrgTotals.ForeColor = System.Drawing.Color.Black
        Me.lstOrgTotals.FullRowSelect = True
        Me.lstOrgTotals.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstOrgTotals.HideSelection = False
        Me.lstOrgTotals.Location = New System.Drawing.Point(1172, 378)
        Me.lstOrgTotals.Name = "lstOrgTotals"
        Me.lstOrgTotals.Size = New System.Drawing.Size(298, 301)
        Me.lstOrgTotals.TabIndex = 427
        Me.lstOrgTotals.UseCompatibleStateImageBehavior = False
        Me.lstOrgTotals.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "ORG"
        Me.ColumnHeader2.Width = 160
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "TOTAL"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader3.Width = 125
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(1172, 42)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(145, 20)
        Me.Label38.TabIndex = 426
        Me.Label38.Text = "CASH TRANSFER"
        '
        'btnTransfer
        '
        Me.btnTransfer.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnTransfer.FlatAppearance.BorderSize = 0
        Me.btnTransfer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.btnTransfer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnTransfer.ForeColor = System.Drawing.Color.White
        Me.btnTransfer.Location = New System.Drawing.Point(1172, 331)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(146, 41)
        Me.btnTransfer.TabIndex = 425
        Me.btnTransfer.Text = "TRANSFER"
        Me.btnTransfer.UseMnemonic = False
        Me.btnTransfer.UseVisualStyleBackColor = False
        '
        'txtReason
        '
        Me.txtReason.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtReason.Location = New System.Drawing.Point(1172, 100)
        Me.txtReason.Name = "txtReason"
        Me.txtReason.Size = New System.Drawing.Size(189, 26)
        Me.txtReason.TabIndex = 435
        Me.txtReason.Text = "DEBIT/CREDIT"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(1382, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 15)
        Me.Label3.TabIndex = 436
        Me.Label3.Text = "REASON"
        '
        'btnPrintTransfers
        '
        Me.btnPrintTransfers.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnPrintTransfers.FlatAppearance.BorderSize = 0
        Me.btnPrintTransfers.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.btnPrintTransfers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintTransfers.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPrintTransfers.ForeColor = System.Drawing.Color.White
        Me.btnPrintTransfers.Location = New System.Drawing.Point(1176, 5)
        Me.btnPrintTransfers.Name = "btnPrintTransfers"
        Me.btnPrintTransfers.Size = New System.Drawing.Size(146, 30)
        Me.btnPrintTransfers.TabIndex = 437
        Me.btnPrintTransfers.Text = "REPORT"
        Me.btnPrintTransfers.UseMnemonic = False
        Me.btnPrintTransfers.UseVisualStyleBackColor = False
        '
        'btnDepositHolding
        '
        Me.btnDepositHolding.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnDepositHolding.FlatAppearance.BorderSize = 0
        Me.btnDepositHolding.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.btnDepositHolding.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDepositHolding.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDepositHolding.ForeColor = System.Drawing.Color.White
        Me.btnDepositHolding.Location = New System.Drawing.Point(1172, 215)
        Me.btnDepositHolding.Name = "btnDepositHolding"
        Me.btnDepositHolding.Size = New System.Drawing.Size(189, 32)
        Me.btnDepositHolding.TabIndex = 439
        Me.btnDepositHolding.Text = "DEPOSIT HOLDING"
        Me.btnDepositHolding.UseMnemonic = False
        Me.btnDepositHolding.UseVisualStyleBackColor = False
        '
        'txtDepositHolding
        '
        Me.txtDepositHolding.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtDepositHolding.Location = New System.Drawing.Point(1372, 218)
        Me.txtDepositHolding.Name = "txtDepositHolding"
        Me.txtDepositHolding.Size = New System.Drawing.Size(98, 26)
        Me.txtDepositHolding.TabIndex = 440
        Me.txtDepositHolding.Text = "0.00"
        '
        'accountTransfers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1482, 756)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtDepositHolding)
        Me.Controls.Add(Me.btnDepositHolding)
        Me.Controls.Add(Me.btnPrintTransfers)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtReason)
        Me.Controls.Add(Me.labCurrency)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.labD)
        Me.Controls.Add(Me.labS)
        Me.Controls.Add(Me.txtCashTransfer)
        Me.Controls.Add(Me.labComplete)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.lstOrgTotals)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.btnTransfer)
        Me.Controls.Add(Me.lstVenues)
        Me.Controls.Add(Me.btnAllOrgs)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lstOrg)
        Me.Controls.Add(Me.lstGrp)
        Me.Controls.Add(Me.labCmy)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnDisplayBalances)
        Me.Controls.Add(Me.labError)
        Me.Controls.Add(Me.btnCancelVenueListing)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.labGtotal)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.btnHideVenueList)
        Me.Name = "accountTransfers"
        Me.Text = "accountTransfers"
        CType(Me.NetResize3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancelVenueListing As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents labGtotal As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents btnHideVenueList As System.Windows.Forms.Button
    Friend WithEvents labError As System.Windows.Forms.Label
    Friend WithEvents btnDisplayBalances As System.Windows.Forms.Button
    Friend WithEvents labCmy As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lstGrp As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lstOrg As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnAllOrgs As System.Windows.Forms.Button
    Friend WithEvents NetResize3 As Softgroup.NetResize.NetResize
    Friend WithEvents labCurrency As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents labD As System.Windows.Forms.Label
    Friend WithEvents labS As System.Windows.Forms.Label
    Friend WithEvents txtCashTransfer As System.Windows.Forms.TextBox
    Friend WithEvents labComplete As System.Windows.Forms.Label
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents lstOrgTotals As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents btnTransfer As System.Windows.Forms.Button
    Friend WithEvents lstVenues As System.Windows.Forms.ListView
    Friend WithEvents column5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents column1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents column2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents column3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents column7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents column8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents column4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents column6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtReason As System.Windows.Forms.TextBox
    Friend WithEvents btnPrintTransfers As System.Windows.Forms.Button
    Friend WithEvents txtDepositHolding As System.Windows.Forms.TextBox
    Friend WithEvents btnDepositHolding As System.Windows.Forms.Button
End Class
