Partial Class exportFile
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnTransactions = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.labTransactionStatus = New System.Windows.Forms.Label()
        Me.labVenueListStatus = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnVenueList = New System.Windows.Forms.Button()
        Me.labCashReportStatus = New System.Windows.Forms.Label()
        Me.btnCashReport = New System.Windows.Forms.Button()
        Me.labDayReportStatus = New System.Windows.Forms.Label()
        Me.btnDayReport = New System.Windows.Forms.Button()
        Me.labError = New System.Windows.Forms.Label()
        Me.rdoTxt = New System.Windows.Forms.RadioButton()
        Me.rdoXml = New System.Windows.Forms.RadioButton()
        Me.rdoXls = New System.Windows.Forms.RadioButton()
        Me.labPoolsReportStatus = New System.Windows.Forms.Label()
        Me.btnPoolsReport = New System.Windows.Forms.Button()
        Me.labChannelsReportStatus = New System.Windows.Forms.Label()
        Me.btnChannelsReport = New System.Windows.Forms.Button()
        Me.labCoursesReportStatus = New System.Windows.Forms.Label()
        Me.btnCoursesReport = New System.Windows.Forms.Button()
        Me.labBetsPaidReportStatus = New System.Windows.Forms.Label()
        Me.btnBetsPaidReport = New System.Windows.Forms.Button()
        Me.labBetsReportStatus = New System.Windows.Forms.Label()
        Me.btnBetsReport = New System.Windows.Forms.Button()
        Me.labBetSelectionsReportStatus = New System.Windows.Forms.Label()
        Me.btnBetSelectionsReport = New System.Windows.Forms.Button()
        Me.labSelectionsStatus = New System.Windows.Forms.Label()
        Me.btnSelectionsReport = New System.Windows.Forms.Button()
        Me.btnFolder = New System.Windows.Forms.Button()
        Me.folder = New System.Windows.Forms.FolderBrowserDialog()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPath = New System.Windows.Forms.TextBox()
        Me.txtSelectionsReport = New System.Windows.Forms.TextBox()
        Me.txtBetSelectionsReport = New System.Windows.Forms.TextBox()
        Me.txtBetsReport = New System.Windows.Forms.TextBox()
        Me.txtBetsPaidReport = New System.Windows.Forms.TextBox()
        Me.txtCoursesReport = New System.Windows.Forms.TextBox()
        Me.txtChannelsReport = New System.Windows.Forms.TextBox()
        Me.txtPoolsReport = New System.Windows.Forms.TextBox()
        Me.txtDayReport = New System.Windows.Forms.TextBox()
        Me.txtCashReport = New System.Windows.Forms.TextBox()
        Me.txtVenueList = New System.Windows.Forms.TextBox()
        Me.txtTransactions = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdoSelections = New System.Windows.Forms.RadioButton()
        Me.rdoBetSelections = New System.Windows.Forms.RadioButton()
        Me.rdoBets = New System.Windows.Forms.RadioButton()
        Me.rdoBetsPaid = New System.Windows.Forms.RadioButton()
        Me.rdoCourses = New System.Windows.Forms.RadioButton()
        Me.rdoChannels = New System.Windows.Forms.RadioButton()
        Me.rdoPoolsReport = New System.Windows.Forms.RadioButton()
        Me.rdoDayReport = New System.Windows.Forms.RadioButton()
        Me.rdoTransactions = New System.Windows.Forms.RadioButton()
        Me.rdoCashReport = New System.Windows.Forms.RadioButton()
        Me.rdoVenueList = New System.Windows.Forms.RadioButton()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnTransactions
        '
        Me.btnTransactions.BackColor = System.Drawing.Color.LightGray
        Me.btnTransactions.FlatAppearance.BorderSize = 0
        Me.btnTransactions.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnTransactions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransactions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransactions.ForeColor = System.Drawing.Color.Black
        Me.btnTransactions.Location = New System.Drawing.Point(10, 216)
        Me.btnTransactions.Name = "btnTransactions"
        Me.btnTransactions.Size = New System.Drawing.Size(155, 52)
        Me.btnTransactions.TabIndex = 377
        Me.btnTransactions.Text = "TRANSACTIONS"
        Me.btnTransactions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTransactions.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 379
        Me.Label1.Text = "EXPORT PATH"
        '
        'labTransactionStatus
        '
        Me.labTransactionStatus.BackColor = System.Drawing.Color.LightGray
        Me.labTransactionStatus.ForeColor = System.Drawing.Color.Black
        Me.labTransactionStatus.Location = New System.Drawing.Point(370, 234)
        Me.labTransactionStatus.Name = "labTransactionStatus"
        Me.labTransactionStatus.Size = New System.Drawing.Size(118, 20)
        Me.labTransactionStatus.TabIndex = 383
        Me.labTransactionStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labVenueListStatus
        '
        Me.labVenueListStatus.BackColor = System.Drawing.Color.LightGray
        Me.labVenueListStatus.ForeColor = System.Drawing.Color.Black
        Me.labVenueListStatus.Location = New System.Drawing.Point(370, 128)
        Me.labVenueListStatus.Name = "labVenueListStatus"
        Me.labVenueListStatus.Size = New System.Drawing.Size(118, 20)
        Me.labVenueListStatus.TabIndex = 388
        Me.labVenueListStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(370, 94)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 387
        Me.Label5.Text = "STATUS"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(212, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 386
        Me.Label6.Text = "EXPORT FILE"
        '
        'btnVenueList
        '
        Me.btnVenueList.BackColor = System.Drawing.Color.LightGray
        Me.btnVenueList.FlatAppearance.BorderSize = 0
        Me.btnVenueList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnVenueList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVenueList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVenueList.ForeColor = System.Drawing.Color.Black
        Me.btnVenueList.Location = New System.Drawing.Point(10, 110)
        Me.btnVenueList.Name = "btnVenueList"
        Me.btnVenueList.Size = New System.Drawing.Size(155, 52)
        Me.btnVenueList.TabIndex = 384
        Me.btnVenueList.Text = "VENUE LIST"
        Me.btnVenueList.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVenueList.UseVisualStyleBackColor = False
        '
        'labCashReportStatus
        '
        Me.labCashReportStatus.BackColor = System.Drawing.Color.LightGray
        Me.labCashReportStatus.ForeColor = System.Drawing.Color.Black
        Me.labCashReportStatus.Location = New System.Drawing.Point(370, 181)
        Me.labCashReportStatus.Name = "labCashReportStatus"
        Me.labCashReportStatus.Size = New System.Drawing.Size(118, 20)
        Me.labCashReportStatus.TabIndex = 393
        Me.labCashReportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCashReport
        '
        Me.btnCashReport.BackColor = System.Drawing.Color.LightGray
        Me.btnCashReport.FlatAppearance.BorderSize = 0
        Me.btnCashReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnCashReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCashReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCashReport.ForeColor = System.Drawing.Color.Black
        Me.btnCashReport.Location = New System.Drawing.Point(10, 163)
        Me.btnCashReport.Name = "btnCashReport"
        Me.btnCashReport.Size = New System.Drawing.Size(155, 52)
        Me.btnCashReport.TabIndex = 389
        Me.btnCashReport.Text = "CASH REPORT"
        Me.btnCashReport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCashReport.UseVisualStyleBackColor = False
        '
        'labDayReportStatus
        '
        Me.labDayReportStatus.BackColor = System.Drawing.Color.LightGray
        Me.labDayReportStatus.ForeColor = System.Drawing.Color.Black
        Me.labDayReportStatus.Location = New System.Drawing.Point(370, 287)
        Me.labDayReportStatus.Name = "labDayReportStatus"
        Me.labDayReportStatus.Size = New System.Drawing.Size(118, 20)
        Me.labDayReportStatus.TabIndex = 396
        Me.labDayReportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDayReport
        '
        Me.btnDayReport.BackColor = System.Drawing.Color.LightGray
        Me.btnDayReport.FlatAppearance.BorderSize = 0
        Me.btnDayReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnDayReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDayReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDayReport.ForeColor = System.Drawing.Color.Black
        Me.btnDayReport.Location = New System.Drawing.Point(10, 269)
        Me.btnDayReport.Name = "btnDayReport"
        Me.btnDayReport.Size = New System.Drawing.Size(155, 52)
        Me.btnDayReport.TabIndex = 394
        Me.btnDayReport.Text = "DAY REPORT"
        Me.btnDayReport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDayReport.UseVisualStyleBackColor = False
        '
        'labError
        '
        Me.labError.BackColor = System.Drawing.Color.LightGray
        Me.labError.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labError.ForeColor = System.Drawing.Color.Black
        Me.labError.Location = New System.Drawing.Point(11, 709)
        Me.labError.Name = "labError"
        Me.labError.Size = New System.Drawing.Size(441, 27)
        Me.labError.TabIndex = 399
        Me.labError.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoTxt
        '
        Me.rdoTxt.AutoSize = True
        Me.rdoTxt.BackColor = System.Drawing.SystemColors.Control
        Me.rdoTxt.ForeColor = System.Drawing.Color.Black
        Me.rdoTxt.Location = New System.Drawing.Point(332, 9)
        Me.rdoTxt.Name = "rdoTxt"
        Me.rdoTxt.Size = New System.Drawing.Size(105, 17)
        Me.rdoTxt.TabIndex = 403
        Me.rdoTxt.Tag = ""
        Me.rdoTxt.Text = "Create TXT FILE"
        Me.rdoTxt.UseVisualStyleBackColor = False
        '
        'rdoXml
        '
        Me.rdoXml.AutoSize = True
        Me.rdoXml.BackColor = System.Drawing.SystemColors.Control
        Me.rdoXml.ForeColor = System.Drawing.Color.Black
        Me.rdoXml.Location = New System.Drawing.Point(332, 32)
        Me.rdoXml.Name = "rdoXml"
        Me.rdoXml.Size = New System.Drawing.Size(106, 17)
        Me.rdoXml.TabIndex = 404
        Me.rdoXml.Text = "Create XML FILE"
        Me.rdoXml.UseVisualStyleBackColor = False
        '
        'rdoXls
        '
        Me.rdoXls.AutoSize = True
        Me.rdoXls.BackColor = System.Drawing.SystemColors.Control
        Me.rdoXls.ForeColor = System.Drawing.Color.Black
        Me.rdoXls.Location = New System.Drawing.Point(332, 55)
        Me.rdoXls.Name = "rdoXls"
        Me.rdoXls.Size = New System.Drawing.Size(104, 17)
        Me.rdoXls.TabIndex = 405
        Me.rdoXls.Text = "Create XLS FILE"
        Me.rdoXls.UseVisualStyleBackColor = False
        '
        'labPoolsReportStatus
        '
        Me.labPoolsReportStatus.BackColor = System.Drawing.Color.LightGray
        Me.labPoolsReportStatus.ForeColor = System.Drawing.Color.Black
        Me.labPoolsReportStatus.Location = New System.Drawing.Point(370, 340)
        Me.labPoolsReportStatus.Name = "labPoolsReportStatus"
        Me.labPoolsReportStatus.Size = New System.Drawing.Size(118, 20)
        Me.labPoolsReportStatus.TabIndex = 408
        Me.labPoolsReportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPoolsReport
        '
        Me.btnPoolsReport.BackColor = System.Drawing.Color.LightGray
        Me.btnPoolsReport.FlatAppearance.BorderSize = 0
        Me.btnPoolsReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnPoolsReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPoolsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPoolsReport.ForeColor = System.Drawing.Color.Black
        Me.btnPoolsReport.Location = New System.Drawing.Point(10, 322)
        Me.btnPoolsReport.Name = "btnPoolsReport"
        Me.btnPoolsReport.Size = New System.Drawing.Size(155, 52)
        Me.btnPoolsReport.TabIndex = 406
        Me.btnPoolsReport.Text = "POOLS REPORT"
        Me.btnPoolsReport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPoolsReport.UseVisualStyleBackColor = False
        '
        'labChannelsReportStatus
        '
        Me.labChannelsReportStatus.BackColor = System.Drawing.Color.LightGray
        Me.labChannelsReportStatus.ForeColor = System.Drawing.Color.Black
        Me.labChannelsReportStatus.Location = New System.Drawing.Point(370, 393)
        Me.labChannelsReportStatus.Name = "labChannelsReportStatus"
        Me.labChannelsReportStatus.Size = New System.Drawing.Size(118, 20)
        Me.labChannelsReportStatus.TabIndex = 411
        Me.labChannelsReportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnChannelsReport
        '
        Me.btnChannelsReport.BackColor = System.Drawing.Color.LightGray
        Me.btnChannelsReport.FlatAppearance.BorderSize = 0
        Me.btnChannelsReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnChannelsReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChannelsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChannelsReport.ForeColor = System.Drawing.Color.Black
        Me.btnChannelsReport.Location = New System.Drawing.Point(10, 375)
        Me.btnChannelsReport.Name = "btnChannelsReport"
        Me.btnChannelsReport.Size = New System.Drawing.Size(155, 52)
        Me.btnChannelsReport.TabIndex = 409
        Me.btnChannelsReport.Text = "CHANNELS"
        Me.btnChannelsReport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChannelsReport.UseVisualStyleBackColor = False
        '
        'labCoursesReportStatus
        '
        Me.labCoursesReportStatus.BackColor = System.Drawing.Color.LightGray
        Me.labCoursesReportStatus.ForeColor = System.Drawing.Color.Black
        Me.labCoursesReportStatus.Location = New System.Drawing.Point(370, 446)
        Me.labCoursesReportStatus.Name = "labCoursesReportStatus"
        Me.labCoursesReportStatus.Size = New System.Drawing.Size(118, 20)
        Me.labCoursesReportStatus.TabIndex = 414
        Me.labCoursesReportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCoursesReport
        '
        Me.btnCoursesReport.BackColor = System.Drawing.Color.LightGray
        Me.btnCoursesReport.FlatAppearance.BorderSize = 0
        Me.btnCoursesReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnCoursesReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCoursesReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCoursesReport.ForeColor = System.Drawing.Color.Black
        Me.btnCoursesReport.Location = New System.Drawing.Point(10, 428)
        Me.btnCoursesReport.Name = "btnCoursesReport"
        Me.btnCoursesReport.Size = New System.Drawing.Size(155, 52)
        Me.btnCoursesReport.TabIndex = 412
        Me.btnCoursesReport.Text = "COURSES"
        Me.btnCoursesReport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCoursesReport.UseVisualStyleBackColor = False
        '
        'labBetsPaidReportStatus
        '
        Me.labBetsPaidReportStatus.BackColor = System.Drawing.Color.LightGray
        Me.labBetsPaidReportStatus.ForeColor = System.Drawing.Color.Black
        Me.labBetsPaidReportStatus.Location = New System.Drawing.Point(370, 499)
        Me.labBetsPaidReportStatus.Name = "labBetsPaidReportStatus"
        Me.labBetsPaidReportStatus.Size = New System.Drawing.Size(118, 20)
        Me.labBetsPaidReportStatus.TabIndex = 417
        Me.labBetsPaidReportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBetsPaidReport
        '
        Me.btnBetsPaidReport.BackColor = System.Drawing.Color.LightGray
        Me.btnBetsPaidReport.FlatAppearance.BorderSize = 0
        Me.btnBetsPaidReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnBetsPaidReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBetsPaidReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBetsPaidReport.ForeColor = System.Drawing.Color.Black
        Me.btnBetsPaidReport.Location = New System.Drawing.Point(10, 481)
        Me.btnBetsPaidReport.Name = "btnBetsPaidReport"
        Me.btnBetsPaidReport.Size = New System.Drawing.Size(155, 52)
        Me.btnBetsPaidReport.TabIndex = 415
        Me.btnBetsPaidReport.Text = "BETS PAID"
        Me.btnBetsPaidReport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBetsPaidReport.UseVisualStyleBackColor = False
        '
        'labBetsReportStatus
        '
        Me.labBetsReportStatus.BackColor = System.Drawing.Color.LightGray
        Me.labBetsReportStatus.ForeColor = System.Drawing.Color.Black
        Me.labBetsReportStatus.Location = New System.Drawing.Point(370, 552)
        Me.labBetsReportStatus.Name = "labBetsReportStatus"
        Me.labBetsReportStatus.Size = New System.Drawing.Size(118, 20)
        Me.labBetsReportStatus.TabIndex = 420
        Me.labBetsReportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBetsReport
        '
        Me.btnBetsReport.BackColor = System.Drawing.Color.LightGray
        Me.btnBetsReport.FlatAppearance.BorderSize = 0
        Me.btnBetsReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnBetsReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBetsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBetsReport.ForeColor = System.Drawing.Color.Black
        Me.btnBetsReport.Location = New System.Drawing.Point(10, 534)
        Me.btnBetsReport.Name = "btnBetsReport"
        Me.btnBetsReport.Size = New System.Drawing.Size(155, 52)
        Me.btnBetsReport.TabIndex = 418
        Me.btnBetsReport.Text = "BETS"
        Me.btnBetsReport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBetsReport.UseVisualStyleBackColor = False
        '
        'labBetSelectionsReportStatus
        '
        Me.labBetSelectionsReportStatus.BackColor = System.Drawing.Color.LightGray
        Me.labBetSelectionsReportStatus.ForeColor = System.Drawing.Color.Black
        Me.labBetSelectionsReportStatus.Location = New System.Drawing.Point(370, 605)
        Me.labBetSelectionsReportStatus.Name = "labBetSelectionsReportStatus"
        Me.labBetSelectionsReportStatus.Size = New System.Drawing.Size(118, 20)
        Me.labBetSelectionsReportStatus.TabIndex = 423
        Me.labBetSelectionsReportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBetSelectionsReport
        '
        Me.btnBetSelectionsReport.BackColor = System.Drawing.Color.LightGray
        Me.btnBetSelectionsReport.FlatAppearance.BorderSize = 0
        Me.btnBetSelectionsReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnBetSelectionsReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBetSelectionsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBetSelectionsReport.ForeColor = System.Drawing.Color.Black
        Me.btnBetSelectionsReport.Location = New System.Drawing.Point(10, 587)
        Me.btnBetSelectionsReport.Name = "btnBetSelectionsReport"
        Me.btnBetSelectionsReport.Size = New System.Drawing.Size(155, 52)
        Me.btnBetSelectionsReport.TabIndex = 421
        Me.btnBetSelectionsReport.Text = "BET SELECTIONS"
        Me.btnBetSelectionsReport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBetSelectionsReport.UseVisualStyleBackColor = False
        '
        'labSelectionsStatus
        '
        Me.labSelectionsStatus.BackColor = System.Drawing.Color.LightGray
        Me.labSelectionsStatus.ForeColor = System.Drawing.Color.Black
        Me.labSelectionsStatus.Location = New System.Drawing.Point(370, 658)
        Me.labSelectionsStatus.Name = "labSelectionsStatus"
        Me.labSelectionsStatus.Size = New System.Drawing.Size(118, 20)
        Me.labSelectionsStatus.TabIndex = 426
        Me.labSelectionsStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSelectionsReport
        '
        Me.btnSelectionsReport.BackColor = System.Drawing.Color.LightGray
        Me.btnSelectionsReport.FlatAppearance.BorderSize = 0
        Me.btnSelectionsReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnSelectionsReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectionsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectionsReport.ForeColor = System.Drawing.Color.Black
        Me.btnSelectionsReport.Location = New System.Drawing.Point(10, 640)
        Me.btnSelectionsReport.Name = "btnSelectionsReport"
        Me.btnSelectionsReport.Size = New System.Drawing.Size(155, 52)
        Me.btnSelectionsReport.TabIndex = 424
        Me.btnSelectionsReport.Text = "SELECTIONS"
        Me.btnSelectionsReport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSelectionsReport.UseVisualStyleBackColor = False
        '
        'btnFolder
        '
        Me.btnFolder.BackColor = System.Drawing.Color.LightGray
        Me.btnFolder.FlatAppearance.BorderSize = 0
        Me.btnFolder.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFolder.ForeColor = System.Drawing.Color.Black
        Me.btnFolder.Location = New System.Drawing.Point(225, 23)
        Me.btnFolder.Name = "btnFolder"
        Me.btnFolder.Size = New System.Drawing.Size(80, 32)
        Me.btnFolder.TabIndex = 428
        Me.btnFolder.Text = "FOLDER"
        Me.btnFolder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFolder.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(166, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 433
        Me.Label3.Text = "TIMER"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(12, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 434
        Me.Label4.Text = "REPORTS"
        '
        'txtPath
        '
        Me.txtPath.BackColor = System.Drawing.Color.White
        Me.txtPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "exportPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPath.ForeColor = System.Drawing.Color.Black
        Me.txtPath.Location = New System.Drawing.Point(13, 58)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.Size = New System.Drawing.Size(292, 20)
        Me.txtPath.TabIndex = 378
        Me.txtPath.Text = My.MySettings.Default.exportPath
        '
        'txtSelectionsReport
        '
        Me.txtSelectionsReport.BackColor = System.Drawing.Color.White
        Me.txtSelectionsReport.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "selectionsReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSelectionsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSelectionsReport.ForeColor = System.Drawing.Color.Black
        Me.txtSelectionsReport.Location = New System.Drawing.Point(212, 658)
        Me.txtSelectionsReport.Name = "txtSelectionsReport"
        Me.txtSelectionsReport.Size = New System.Drawing.Size(152, 24)
        Me.txtSelectionsReport.TabIndex = 425
        Me.txtSelectionsReport.Tag = "selections"
        Me.txtSelectionsReport.Text = My.MySettings.Default.selectionsReport
        '
        'txtBetSelectionsReport
        '
        Me.txtBetSelectionsReport.BackColor = System.Drawing.Color.White
        Me.txtBetSelectionsReport.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "betSelectionsReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtBetSelectionsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBetSelectionsReport.ForeColor = System.Drawing.Color.Black
        Me.txtBetSelectionsReport.Location = New System.Drawing.Point(212, 605)
        Me.txtBetSelectionsReport.Name = "txtBetSelectionsReport"
        Me.txtBetSelectionsReport.Size = New System.Drawing.Size(152, 24)
        Me.txtBetSelectionsReport.TabIndex = 422
        Me.txtBetSelectionsReport.Tag = "betSelections"
        Me.txtBetSelectionsReport.Text = My.MySettings.Default.betSelectionsReport
        '
        'txtBetsReport
        '
        Me.txtBetsReport.BackColor = System.Drawing.Color.White
        Me.txtBetsReport.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "betsReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtBetsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBetsReport.ForeColor = System.Drawing.Color.Black
        Me.txtBetsReport.Location = New System.Drawing.Point(212, 552)
        Me.txtBetsReport.Name = "txtBetsReport"
        Me.txtBetsReport.Size = New System.Drawing.Size(152, 24)
        Me.txtBetsReport.TabIndex = 419
        Me.txtBetsReport.Tag = "bets"
        Me.txtBetsReport.Text = My.MySettings.Default.betsReport
        '
        'txtBetsPaidReport
        '
        Me.txtBetsPaidReport.BackColor = System.Drawing.Color.White
        Me.txtBetsPaidReport.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "betsPaidReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtBetsPaidReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBetsPaidReport.ForeColor = System.Drawing.Color.Black
        Me.txtBetsPaidReport.Location = New System.Drawing.Point(212, 499)
        Me.txtBetsPaidReport.Name = "txtBetsPaidReport"
        Me.txtBetsPaidReport.Size = New System.Drawing.Size(152, 24)
        Me.txtBetsPaidReport.TabIndex = 416
        Me.txtBetsPaidReport.Tag = "betsPaid"
        Me.txtBetsPaidReport.Text = My.MySettings.Default.betsPaidReport
        '
        'txtCoursesReport
        '
        Me.txtCoursesReport.BackColor = System.Drawing.Color.White
        Me.txtCoursesReport.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "coursesReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtCoursesReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoursesReport.ForeColor = System.Drawing.Color.Black
        Me.txtCoursesReport.Location = New System.Drawing.Point(212, 446)
        Me.txtCoursesReport.Name = "txtCoursesReport"
        Me.txtCoursesReport.Size = New System.Drawing.Size(152, 24)
        Me.txtCoursesReport.TabIndex = 413
        Me.txtCoursesReport.Tag = "courses"
        Me.txtCoursesReport.Text = My.MySettings.Default.coursesReport
        '
        'txtChannelsReport
        '
        Me.txtChannelsReport.BackColor = System.Drawing.Color.White
        Me.txtChannelsReport.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "channelsReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtChannelsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChannelsReport.ForeColor = System.Drawing.Color.Black
        Me.txtChannelsReport.Location = New System.Drawing.Point(212, 393)
        Me.txtChannelsReport.Name = "txtChannelsReport"
        Me.txtChannelsReport.Size = New System.Drawing.Size(152, 24)
        Me.txtChannelsReport.TabIndex = 410
        Me.txtChannelsReport.Tag = "channels"
        Me.txtChannelsReport.Text = My.MySettings.Default.channelsReport
        '
        'txtPoolsReport
        '
        Me.txtPoolsReport.BackColor = System.Drawing.Color.White
        Me.txtPoolsReport.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "poolsReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPoolsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPoolsReport.ForeColor = System.Drawing.Color.Black
        Me.txtPoolsReport.Location = New System.Drawing.Point(212, 340)
        Me.txtPoolsReport.Name = "txtPoolsReport"
        Me.txtPoolsReport.Size = New System.Drawing.Size(152, 24)
        Me.txtPoolsReport.TabIndex = 407
        Me.txtPoolsReport.Tag = "poolsReport"
        Me.txtPoolsReport.Text = My.MySettings.Default.poolsReport
        '
        'txtDayReport
        '
        Me.txtDayReport.BackColor = System.Drawing.Color.White
        Me.txtDayReport.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "dayReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtDayReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDayReport.ForeColor = System.Drawing.Color.Black
        Me.txtDayReport.Location = New System.Drawing.Point(212, 287)
        Me.txtDayReport.Name = "txtDayReport"
        Me.txtDayReport.Size = New System.Drawing.Size(152, 24)
        Me.txtDayReport.TabIndex = 395
        Me.txtDayReport.Tag = "dayReport"
        Me.txtDayReport.Text = My.MySettings.Default.dayReport
        '
        'txtCashReport
        '
        Me.txtCashReport.BackColor = System.Drawing.Color.White
        Me.txtCashReport.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "cashReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtCashReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashReport.ForeColor = System.Drawing.Color.Black
        Me.txtCashReport.Location = New System.Drawing.Point(212, 181)
        Me.txtCashReport.Name = "txtCashReport"
        Me.txtCashReport.Size = New System.Drawing.Size(152, 24)
        Me.txtCashReport.TabIndex = 390
        Me.txtCashReport.Tag = "cashReport"
        Me.txtCashReport.Text = My.MySettings.Default.cashReport
        '
        'txtVenueList
        '
        Me.txtVenueList.BackColor = System.Drawing.Color.White
        Me.txtVenueList.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "venueList", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtVenueList.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVenueList.ForeColor = System.Drawing.Color.Black
        Me.txtVenueList.Location = New System.Drawing.Point(212, 128)
        Me.txtVenueList.Name = "txtVenueList"
        Me.txtVenueList.Size = New System.Drawing.Size(152, 24)
        Me.txtVenueList.TabIndex = 385
        Me.txtVenueList.Tag = "venueList"
        Me.txtVenueList.Text = My.MySettings.Default.venueList
        '
        'txtTransactions
        '
        Me.txtTransactions.BackColor = System.Drawing.Color.White
        Me.txtTransactions.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "transactionsReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtTransactions.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransactions.ForeColor = System.Drawing.Color.Black
        Me.txtTransactions.Location = New System.Drawing.Point(212, 234)
        Me.txtTransactions.Name = "txtTransactions"
        Me.txtTransactions.Size = New System.Drawing.Size(152, 24)
        Me.txtTransactions.TabIndex = 380
        Me.txtTransactions.Tag = "transactions"
        Me.txtTransactions.Text = My.MySettings.Default.transactionsReport
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.rdoSelections)
        Me.Panel1.Controls.Add(Me.rdoBetSelections)
        Me.Panel1.Controls.Add(Me.rdoBets)
        Me.Panel1.Controls.Add(Me.rdoBetsPaid)
        Me.Panel1.Controls.Add(Me.rdoCourses)
        Me.Panel1.Controls.Add(Me.rdoChannels)
        Me.Panel1.Controls.Add(Me.rdoPoolsReport)
        Me.Panel1.Controls.Add(Me.rdoDayReport)
        Me.Panel1.Controls.Add(Me.rdoTransactions)
        Me.Panel1.Controls.Add(Me.rdoCashReport)
        Me.Panel1.Controls.Add(Me.rdoVenueList)
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(169, 112)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(37, 579)
        Me.Panel1.TabIndex = 435
        '
        'rdoSelections
        '
        Me.rdoSelections.Location = New System.Drawing.Point(9, 545)
        Me.rdoSelections.Name = "rdoSelections"
        Me.rdoSelections.Size = New System.Drawing.Size(18, 20)
        Me.rdoSelections.TabIndex = 10
        Me.rdoSelections.TabStop = True
        Me.rdoSelections.Text = "RadioButton1"
        Me.rdoSelections.UseVisualStyleBackColor = True
        '
        'rdoBetSelections
        '
        Me.rdoBetSelections.Location = New System.Drawing.Point(9, 492)
        Me.rdoBetSelections.Name = "rdoBetSelections"
        Me.rdoBetSelections.Size = New System.Drawing.Size(18, 20)
        Me.rdoBetSelections.TabIndex = 9
        Me.rdoBetSelections.TabStop = True
        Me.rdoBetSelections.Text = "RadioButton1"
        Me.rdoBetSelections.UseVisualStyleBackColor = True
        '
        'rdoBets
        '
        Me.rdoBets.Location = New System.Drawing.Point(9, 439)
        Me.rdoBets.Name = "rdoBets"
        Me.rdoBets.Size = New System.Drawing.Size(18, 20)
        Me.rdoBets.TabIndex = 8
        Me.rdoBets.TabStop = True
        Me.rdoBets.Text = "RadioButton1"
        Me.rdoBets.UseVisualStyleBackColor = True
        '
        'rdoBetsPaid
        '
        Me.rdoBetsPaid.Location = New System.Drawing.Point(9, 386)
        Me.rdoBetsPaid.Name = "rdoBetsPaid"
        Me.rdoBetsPaid.Size = New System.Drawing.Size(18, 20)
        Me.rdoBetsPaid.TabIndex = 7
        Me.rdoBetsPaid.TabStop = True
        Me.rdoBetsPaid.Text = "RadioButton1"
        Me.rdoBetsPaid.UseVisualStyleBackColor = True
        '
        'rdoCourses
        '
        Me.rdoCourses.Location = New System.Drawing.Point(9, 333)
        Me.rdoCourses.Name = "rdoCourses"
        Me.rdoCourses.Size = New System.Drawing.Size(18, 20)
        Me.rdoCourses.TabIndex = 6
        Me.rdoCourses.TabStop = True
        Me.rdoCourses.Text = "RadioButton1"
        Me.rdoCourses.UseVisualStyleBackColor = True
        '
        'rdoChannels
        '
        Me.rdoChannels.Location = New System.Drawing.Point(9, 280)
        Me.rdoChannels.Name = "rdoChannels"
        Me.rdoChannels.Size = New System.Drawing.Size(18, 20)
        Me.rdoChannels.TabIndex = 5
        Me.rdoChannels.TabStop = True
        Me.rdoChannels.Text = "RadioButton1"
        Me.rdoChannels.UseVisualStyleBackColor = True
        '
        'rdoPoolsReport
        '
        Me.rdoPoolsReport.Location = New System.Drawing.Point(9, 227)
        Me.rdoPoolsReport.Name = "rdoPoolsReport"
        Me.rdoPoolsReport.Size = New System.Drawing.Size(18, 20)
        Me.rdoPoolsReport.TabIndex = 4
        Me.rdoPoolsReport.TabStop = True
        Me.rdoPoolsReport.Text = "RadioButton1"
        Me.rdoPoolsReport.UseVisualStyleBackColor = True
        '
        'rdoDayReport
        '
        Me.rdoDayReport.Location = New System.Drawing.Point(9, 174)
        Me.rdoDayReport.Name = "rdoDayReport"
        Me.rdoDayReport.Size = New System.Drawing.Size(18, 20)
        Me.rdoDayReport.TabIndex = 3
        Me.rdoDayReport.TabStop = True
        Me.rdoDayReport.Text = "RadioButton1"
        Me.rdoDayReport.UseVisualStyleBackColor = True
        '
        'rdoTransactions
        '
        Me.rdoTransactions.Location = New System.Drawing.Point(9, 121)
        Me.rdoTransactions.Name = "rdoTransactions"
        Me.rdoTransactions.Size = New System.Drawing.Size(18, 20)
        Me.rdoTransactions.TabIndex = 2
        Me.rdoTransactions.TabStop = True
        Me.rdoTransactions.Text = "RadioButton1"
        Me.rdoTransactions.UseVisualStyleBackColor = True
        '
        'rdoCashReport
        '
        Me.rdoCashReport.Location = New System.Drawing.Point(9, 68)
        Me.rdoCashReport.Name = "rdoCashReport"
        Me.rdoCashReport.Size = New System.Drawing.Size(18, 20)
        Me.rdoCashReport.TabIndex = 1
        Me.rdoCashReport.TabStop = True
        Me.rdoCashReport.Text = "RadioButton1"
        Me.rdoCashReport.UseVisualStyleBackColor = True
        '
        'rdoVenueList
        '
        Me.rdoVenueList.Location = New System.Drawing.Point(9, 15)
        Me.rdoVenueList.Name = "rdoVenueList"
        Me.rdoVenueList.Size = New System.Drawing.Size(18, 20)
        Me.rdoVenueList.TabIndex = 0
        Me.rdoVenueList.TabStop = True
        Me.rdoVenueList.Text = "RadioButton1"
        Me.rdoVenueList.UseVisualStyleBackColor = True
        '
        'exportFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(503, 741)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnFolder)
        Me.Controls.Add(Me.txtPath)
        Me.Controls.Add(Me.labSelectionsStatus)
        Me.Controls.Add(Me.txtSelectionsReport)
        Me.Controls.Add(Me.btnSelectionsReport)
        Me.Controls.Add(Me.labBetSelectionsReportStatus)
        Me.Controls.Add(Me.txtBetSelectionsReport)
        Me.Controls.Add(Me.btnBetSelectionsReport)
        Me.Controls.Add(Me.labBetsReportStatus)
        Me.Controls.Add(Me.txtBetsReport)
        Me.Controls.Add(Me.btnBetsReport)
        Me.Controls.Add(Me.labBetsPaidReportStatus)
        Me.Controls.Add(Me.txtBetsPaidReport)
        Me.Controls.Add(Me.btnBetsPaidReport)
        Me.Controls.Add(Me.labCoursesReportStatus)
        Me.Controls.Add(Me.txtCoursesReport)
        Me.Controls.Add(Me.btnCoursesReport)
        Me.Controls.Add(Me.labChannelsReportStatus)
        Me.Controls.Add(Me.txtChannelsReport)
        Me.Controls.Add(Me.btnChannelsReport)
        Me.Controls.Add(Me.labPoolsReportStatus)
        Me.Controls.Add(Me.txtPoolsReport)
        Me.Controls.Add(Me.btnPoolsReport)
        Me.Controls.Add(Me.rdoXls)
        Me.Controls.Add(Me.rdoXml)
        Me.Controls.Add(Me.rdoTxt)
        Me.Controls.Add(Me.labError)
        Me.Controls.Add(Me.labDayReportStatus)
        Me.Controls.Add(Me.txtDayReport)
        Me.Controls.Add(Me.btnDayReport)
        Me.Controls.Add(Me.labCashReportStatus)
        Me.Controls.Add(Me.txtCashReport)
        Me.Controls.Add(Me.btnCashReport)
        Me.Controls.Add(Me.labVenueListStatus)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtVenueList)
        Me.Controls.Add(Me.btnVenueList)
        Me.Controls.Add(Me.labTransactionStatus)
        Me.Controls.Add(Me.txtTransactions)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnTransactions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "exportFile"
        Me.Text = "EXPORT REPORT XML FILES"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
