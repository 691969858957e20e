<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class exchangeRatesForm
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
        Me.btnSetBaseRate = New System.Windows.Forms.Button
        Me.btnSetOrganizationRate = New System.Windows.Forms.Button
        Me.btnSetUKPotsRate = New System.Windows.Forms.Button
        Me.btnSetLocalRate = New System.Windows.Forms.Button
        Me.btnSetIEPotsRate = New System.Windows.Forms.Button
        Me.btnSetSEPotsRate = New System.Windows.Forms.Button
        Me.txtLocalRate = New System.Windows.Forms.TextBox
        Me.txtBaseRate = New System.Windows.Forms.TextBox
        Me.txtOrganizationRate = New System.Windows.Forms.TextBox
        Me.txtUKPotsRate = New System.Windows.Forms.TextBox
        Me.txtIEPotsRate = New System.Windows.Forms.TextBox
        Me.txtSEPotsRate = New System.Windows.Forms.TextBox
        Me.moveImage = New System.Windows.Forms.PictureBox
        Me.lblHeader = New System.Windows.Forms.Label
        Me.labError = New System.Windows.Forms.Label
        Me.labBaseRateExc = New System.Windows.Forms.Label
        Me.labOrganizationExc = New System.Windows.Forms.Label
        Me.labUKPostRateExc = New System.Windows.Forms.Label
        Me.labSEPostRateExc = New System.Windows.Forms.Label
        Me.labIEPostRateExc = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ledExt = New System.Windows.Forms.PictureBox
        Me.ledExc = New System.Windows.Forms.PictureBox
        Me.txtLocalExc = New System.Windows.Forms.TextBox
        Me.btnSetExcSymbol = New System.Windows.Forms.Button
        Me.btnSetExtSymbol = New System.Windows.Forms.Button
        Me.txtLocalExt = New System.Windows.Forms.TextBox
        Me.ledSep = New System.Windows.Forms.PictureBox
        Me.ledIep = New System.Windows.Forms.PictureBox
        Me.ledUkp = New System.Windows.Forms.PictureBox
        Me.ledOrg = New System.Windows.Forms.PictureBox
        Me.ledBas = New System.Windows.Forms.PictureBox
        Me.ledLoc = New System.Windows.Forms.PictureBox
        Me.labGroup = New System.Windows.Forms.Label
        CType(Me.moveImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ledExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledExc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledSep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledIep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledUkp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledOrg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledBas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledLoc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSetBaseRate
        '
        Me.btnSetBaseRate.BackColor = System.Drawing.Color.LightGray
        Me.btnSetBaseRate.FlatAppearance.BorderSize = 0
        Me.btnSetBaseRate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnSetBaseRate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetBaseRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetBaseRate.ForeColor = System.Drawing.Color.Black
        Me.btnSetBaseRate.Location = New System.Drawing.Point(16, 178)
        Me.btnSetBaseRate.Name = "btnSetBaseRate"
        Me.btnSetBaseRate.Size = New System.Drawing.Size(202, 32)
        Me.btnSetBaseRate.TabIndex = 393
        Me.btnSetBaseRate.Text = "SET BASE RATE"
        Me.btnSetBaseRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetBaseRate.UseVisualStyleBackColor = False
        '
        'btnSetOrganizationRate
        '
        Me.btnSetOrganizationRate.BackColor = System.Drawing.Color.LightGray
        Me.btnSetOrganizationRate.FlatAppearance.BorderSize = 0
        Me.btnSetOrganizationRate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnSetOrganizationRate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetOrganizationRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetOrganizationRate.ForeColor = System.Drawing.Color.Black
        Me.btnSetOrganizationRate.Location = New System.Drawing.Point(16, 216)
        Me.btnSetOrganizationRate.Name = "btnSetOrganizationRate"
        Me.btnSetOrganizationRate.Size = New System.Drawing.Size(202, 32)
        Me.btnSetOrganizationRate.TabIndex = 394
        Me.btnSetOrganizationRate.Text = "SET ORGANIZATION RATE"
        Me.btnSetOrganizationRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetOrganizationRate.UseVisualStyleBackColor = False
        '
        'btnSetUKPotsRate
        '
        Me.btnSetUKPotsRate.BackColor = System.Drawing.Color.LightGray
        Me.btnSetUKPotsRate.FlatAppearance.BorderSize = 0
        Me.btnSetUKPotsRate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnSetUKPotsRate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetUKPotsRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetUKPotsRate.ForeColor = System.Drawing.Color.Black
        Me.btnSetUKPotsRate.Location = New System.Drawing.Point(16, 254)
        Me.btnSetUKPotsRate.Name = "btnSetUKPotsRate"
        Me.btnSetUKPotsRate.Size = New System.Drawing.Size(202, 32)
        Me.btnSetUKPotsRate.TabIndex = 399
        Me.btnSetUKPotsRate.Text = "SET UK POTS RATE"
        Me.btnSetUKPotsRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetUKPotsRate.UseVisualStyleBackColor = False
        '
        'btnSetLocalRate
        '
        Me.btnSetLocalRate.BackColor = System.Drawing.Color.LightGray
        Me.btnSetLocalRate.FlatAppearance.BorderSize = 0
        Me.btnSetLocalRate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnSetLocalRate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetLocalRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetLocalRate.ForeColor = System.Drawing.Color.Black
        Me.btnSetLocalRate.Location = New System.Drawing.Point(16, 140)
        Me.btnSetLocalRate.Name = "btnSetLocalRate"
        Me.btnSetLocalRate.Size = New System.Drawing.Size(202, 32)
        Me.btnSetLocalRate.TabIndex = 401
        Me.btnSetLocalRate.Text = "SET LOCAL RATE"
        Me.btnSetLocalRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetLocalRate.UseVisualStyleBackColor = False
        '
        'btnSetIEPotsRate
        '
        Me.btnSetIEPotsRate.BackColor = System.Drawing.Color.LightGray
        Me.btnSetIEPotsRate.FlatAppearance.BorderSize = 0
        Me.btnSetIEPotsRate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnSetIEPotsRate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetIEPotsRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetIEPotsRate.ForeColor = System.Drawing.Color.Black
        Me.btnSetIEPotsRate.Location = New System.Drawing.Point(16, 292)
        Me.btnSetIEPotsRate.Name = "btnSetIEPotsRate"
        Me.btnSetIEPotsRate.Size = New System.Drawing.Size(202, 32)
        Me.btnSetIEPotsRate.TabIndex = 403
        Me.btnSetIEPotsRate.Text = "SET IE POTS RATE"
        Me.btnSetIEPotsRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetIEPotsRate.UseVisualStyleBackColor = False
        '
        'btnSetSEPotsRate
        '
        Me.btnSetSEPotsRate.BackColor = System.Drawing.Color.LightGray
        Me.btnSetSEPotsRate.FlatAppearance.BorderSize = 0
        Me.btnSetSEPotsRate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnSetSEPotsRate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetSEPotsRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetSEPotsRate.ForeColor = System.Drawing.Color.Black
        Me.btnSetSEPotsRate.Location = New System.Drawing.Point(16, 330)
        Me.btnSetSEPotsRate.Name = "btnSetSEPotsRate"
        Me.btnSetSEPotsRate.Size = New System.Drawing.Size(202, 32)
        Me.btnSetSEPotsRate.TabIndex = 405
        Me.btnSetSEPotsRate.Text = "SET SE POTS RATE"
        Me.btnSetSEPotsRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetSEPotsRate.UseVisualStyleBackColor = False
        '
        'txtLocalRate
        '
        Me.txtLocalRate.BackColor = System.Drawing.SystemColors.Control
        Me.txtLocalRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocalRate.ForeColor = System.Drawing.Color.White
        Me.txtLocalRate.Location = New System.Drawing.Point(268, 145)
        Me.txtLocalRate.Name = "txtLocalRate"
        Me.txtLocalRate.Size = New System.Drawing.Size(96, 24)
        Me.txtLocalRate.TabIndex = 407
        Me.txtLocalRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBaseRate
        '
        Me.txtBaseRate.BackColor = System.Drawing.SystemColors.Control
        Me.txtBaseRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBaseRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBaseRate.ForeColor = System.Drawing.Color.White
        Me.txtBaseRate.Location = New System.Drawing.Point(268, 183)
        Me.txtBaseRate.Name = "txtBaseRate"
        Me.txtBaseRate.Size = New System.Drawing.Size(96, 24)
        Me.txtBaseRate.TabIndex = 408
        Me.txtBaseRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOrganizationRate
        '
        Me.txtOrganizationRate.BackColor = System.Drawing.SystemColors.Control
        Me.txtOrganizationRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrganizationRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrganizationRate.ForeColor = System.Drawing.Color.White
        Me.txtOrganizationRate.Location = New System.Drawing.Point(268, 221)
        Me.txtOrganizationRate.Name = "txtOrganizationRate"
        Me.txtOrganizationRate.Size = New System.Drawing.Size(96, 24)
        Me.txtOrganizationRate.TabIndex = 409
        Me.txtOrganizationRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUKPotsRate
        '
        Me.txtUKPotsRate.BackColor = System.Drawing.SystemColors.Control
        Me.txtUKPotsRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUKPotsRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUKPotsRate.ForeColor = System.Drawing.Color.White
        Me.txtUKPotsRate.Location = New System.Drawing.Point(268, 259)
        Me.txtUKPotsRate.Name = "txtUKPotsRate"
        Me.txtUKPotsRate.Size = New System.Drawing.Size(96, 24)
        Me.txtUKPotsRate.TabIndex = 411
        Me.txtUKPotsRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIEPotsRate
        '
        Me.txtIEPotsRate.BackColor = System.Drawing.SystemColors.Control
        Me.txtIEPotsRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIEPotsRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIEPotsRate.ForeColor = System.Drawing.Color.White
        Me.txtIEPotsRate.Location = New System.Drawing.Point(268, 297)
        Me.txtIEPotsRate.Name = "txtIEPotsRate"
        Me.txtIEPotsRate.Size = New System.Drawing.Size(96, 24)
        Me.txtIEPotsRate.TabIndex = 412
        Me.txtIEPotsRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSEPotsRate
        '
        Me.txtSEPotsRate.BackColor = System.Drawing.SystemColors.Control
        Me.txtSEPotsRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSEPotsRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSEPotsRate.ForeColor = System.Drawing.Color.White
        Me.txtSEPotsRate.Location = New System.Drawing.Point(268, 335)
        Me.txtSEPotsRate.Name = "txtSEPotsRate"
        Me.txtSEPotsRate.Size = New System.Drawing.Size(96, 24)
        Me.txtSEPotsRate.TabIndex = 413
        Me.txtSEPotsRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'moveImage
        '
        Me.moveImage.Image = Global.LanmeRio.My.Resources.Resources.Close
        Me.moveImage.Location = New System.Drawing.Point(371, 0)
        Me.moveImage.Name = "moveImage"
        Me.moveImage.Size = New System.Drawing.Size(31, 27)
        Me.moveImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.moveImage.TabIndex = 415
        Me.moveImage.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.Brown
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Location = New System.Drawing.Point(2, 0)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(390, 27)
        Me.lblHeader.TabIndex = 414
        Me.lblHeader.Text = "EDIT EXCHANGE RATES"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labError
        '
        Me.labError.BackColor = System.Drawing.Color.LightGray
        Me.labError.ForeColor = System.Drawing.Color.Black
        Me.labError.Location = New System.Drawing.Point(16, 376)
        Me.labError.Name = "labError"
        Me.labError.Size = New System.Drawing.Size(348, 21)
        Me.labError.TabIndex = 417
        Me.labError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labBaseRateExc
        '
        Me.labBaseRateExc.BackColor = System.Drawing.SystemColors.Control
        Me.labBaseRateExc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labBaseRateExc.ForeColor = System.Drawing.Color.White
        Me.labBaseRateExc.Location = New System.Drawing.Point(224, 185)
        Me.labBaseRateExc.Name = "labBaseRateExc"
        Me.labBaseRateExc.Size = New System.Drawing.Size(19, 21)
        Me.labBaseRateExc.TabIndex = 418
        Me.labBaseRateExc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labOrganizationExc
        '
        Me.labOrganizationExc.BackColor = System.Drawing.SystemColors.Control
        Me.labOrganizationExc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labOrganizationExc.ForeColor = System.Drawing.Color.White
        Me.labOrganizationExc.Location = New System.Drawing.Point(224, 223)
        Me.labOrganizationExc.Name = "labOrganizationExc"
        Me.labOrganizationExc.Size = New System.Drawing.Size(19, 21)
        Me.labOrganizationExc.TabIndex = 419
        Me.labOrganizationExc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labUKPostRateExc
        '
        Me.labUKPostRateExc.BackColor = System.Drawing.SystemColors.Control
        Me.labUKPostRateExc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labUKPostRateExc.ForeColor = System.Drawing.Color.White
        Me.labUKPostRateExc.Location = New System.Drawing.Point(224, 260)
        Me.labUKPostRateExc.Name = "labUKPostRateExc"
        Me.labUKPostRateExc.Size = New System.Drawing.Size(19, 21)
        Me.labUKPostRateExc.TabIndex = 421
        Me.labUKPostRateExc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labSEPostRateExc
        '
        Me.labSEPostRateExc.BackColor = System.Drawing.SystemColors.Control
        Me.labSEPostRateExc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSEPostRateExc.ForeColor = System.Drawing.Color.White
        Me.labSEPostRateExc.Location = New System.Drawing.Point(224, 337)
        Me.labSEPostRateExc.Name = "labSEPostRateExc"
        Me.labSEPostRateExc.Size = New System.Drawing.Size(19, 21)
        Me.labSEPostRateExc.TabIndex = 423
        Me.labSEPostRateExc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labIEPostRateExc
        '
        Me.labIEPostRateExc.BackColor = System.Drawing.SystemColors.Control
        Me.labIEPostRateExc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labIEPostRateExc.ForeColor = System.Drawing.Color.White
        Me.labIEPostRateExc.Location = New System.Drawing.Point(224, 299)
        Me.labIEPostRateExc.Name = "labIEPostRateExc"
        Me.labIEPostRateExc.Size = New System.Drawing.Size(19, 21)
        Me.labIEPostRateExc.TabIndex = 422
        Me.labIEPostRateExc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ledExt)
        Me.GroupBox1.Controls.Add(Me.ledExc)
        Me.GroupBox1.Controls.Add(Me.txtLocalExc)
        Me.GroupBox1.Controls.Add(Me.btnSetExcSymbol)
        Me.GroupBox1.Controls.Add(Me.btnSetExtSymbol)
        Me.GroupBox1.Controls.Add(Me.txtLocalExt)
        Me.GroupBox1.Controls.Add(Me.txtLocalRate)
        Me.GroupBox1.Controls.Add(Me.ledSep)
        Me.GroupBox1.Controls.Add(Me.ledIep)
        Me.GroupBox1.Controls.Add(Me.ledUkp)
        Me.GroupBox1.Controls.Add(Me.ledOrg)
        Me.GroupBox1.Controls.Add(Me.ledBas)
        Me.GroupBox1.Controls.Add(Me.ledLoc)
        Me.GroupBox1.Controls.Add(Me.labGroup)
        Me.GroupBox1.Controls.Add(Me.btnSetLocalRate)
        Me.GroupBox1.Controls.Add(Me.labSEPostRateExc)
        Me.GroupBox1.Controls.Add(Me.btnSetBaseRate)
        Me.GroupBox1.Controls.Add(Me.labIEPostRateExc)
        Me.GroupBox1.Controls.Add(Me.btnSetOrganizationRate)
        Me.GroupBox1.Controls.Add(Me.labUKPostRateExc)
        Me.GroupBox1.Controls.Add(Me.btnSetUKPotsRate)
        Me.GroupBox1.Controls.Add(Me.labOrganizationExc)
        Me.GroupBox1.Controls.Add(Me.btnSetIEPotsRate)
        Me.GroupBox1.Controls.Add(Me.labBaseRateExc)
        Me.GroupBox1.Controls.Add(Me.btnSetSEPotsRate)
        Me.GroupBox1.Controls.Add(Me.labError)
        Me.GroupBox1.Controls.Add(Me.txtBaseRate)
        Me.GroupBox1.Controls.Add(Me.txtOrganizationRate)
        Me.GroupBox1.Controls.Add(Me.txtSEPotsRate)
        Me.GroupBox1.Controls.Add(Me.txtUKPotsRate)
        Me.GroupBox1.Controls.Add(Me.txtIEPotsRate)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(380, 416)
        Me.GroupBox1.TabIndex = 424
        Me.GroupBox1.TabStop = False
        '
        'ledExt
        '
        Me.ledExt.BackColor = System.Drawing.Color.Brown
        Me.ledExt.Location = New System.Drawing.Point(249, 103)
        Me.ledExt.Name = "ledExt"
        Me.ledExt.Size = New System.Drawing.Size(14, 14)
        Me.ledExt.TabIndex = 444
        Me.ledExt.TabStop = False
        '
        'ledExc
        '
        Me.ledExc.BackColor = System.Drawing.Color.Brown
        Me.ledExc.Location = New System.Drawing.Point(249, 65)
        Me.ledExc.Name = "ledExc"
        Me.ledExc.Size = New System.Drawing.Size(14, 14)
        Me.ledExc.TabIndex = 443
        Me.ledExc.TabStop = False
        '
        'txtLocalExc
        '
        Me.txtLocalExc.BackColor = System.Drawing.SystemColors.Control
        Me.txtLocalExc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalExc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocalExc.ForeColor = System.Drawing.Color.White
        Me.txtLocalExc.Location = New System.Drawing.Point(268, 65)
        Me.txtLocalExc.Name = "txtLocalExc"
        Me.txtLocalExc.Size = New System.Drawing.Size(96, 24)
        Me.txtLocalExc.TabIndex = 442
        Me.txtLocalExc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnSetExcSymbol
        '
        Me.btnSetExcSymbol.BackColor = System.Drawing.Color.LightGray
        Me.btnSetExcSymbol.FlatAppearance.BorderSize = 0
        Me.btnSetExcSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnSetExcSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetExcSymbol.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetExcSymbol.ForeColor = System.Drawing.Color.Black
        Me.btnSetExcSymbol.Location = New System.Drawing.Point(16, 60)
        Me.btnSetExcSymbol.Name = "btnSetExcSymbol"
        Me.btnSetExcSymbol.Size = New System.Drawing.Size(202, 32)
        Me.btnSetExcSymbol.TabIndex = 441
        Me.btnSetExcSymbol.Text = "EXC BASE SYMBOL"
        Me.btnSetExcSymbol.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetExcSymbol.UseVisualStyleBackColor = False
        '
        'btnSetExtSymbol
        '
        Me.btnSetExtSymbol.BackColor = System.Drawing.Color.LightGray
        Me.btnSetExtSymbol.FlatAppearance.BorderSize = 0
        Me.btnSetExtSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnSetExtSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetExtSymbol.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetExtSymbol.ForeColor = System.Drawing.Color.Black
        Me.btnSetExtSymbol.Location = New System.Drawing.Point(16, 98)
        Me.btnSetExtSymbol.Name = "btnSetExtSymbol"
        Me.btnSetExtSymbol.Size = New System.Drawing.Size(202, 32)
        Me.btnSetExtSymbol.TabIndex = 440
        Me.btnSetExtSymbol.Text = "EXT LOCAL SYMBOL"
        Me.btnSetExtSymbol.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetExtSymbol.UseVisualStyleBackColor = False
        '
        'txtLocalExt
        '
        Me.txtLocalExt.BackColor = System.Drawing.SystemColors.Control
        Me.txtLocalExt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalExt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocalExt.ForeColor = System.Drawing.Color.White
        Me.txtLocalExt.Location = New System.Drawing.Point(268, 103)
        Me.txtLocalExt.Name = "txtLocalExt"
        Me.txtLocalExt.Size = New System.Drawing.Size(96, 24)
        Me.txtLocalExt.TabIndex = 439
        Me.txtLocalExt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ledSep
        '
        Me.ledSep.BackColor = System.Drawing.Color.Brown
        Me.ledSep.Location = New System.Drawing.Point(249, 335)
        Me.ledSep.Name = "ledSep"
        Me.ledSep.Size = New System.Drawing.Size(14, 14)
        Me.ledSep.TabIndex = 436
        Me.ledSep.TabStop = False
        '
        'ledIep
        '
        Me.ledIep.BackColor = System.Drawing.Color.Brown
        Me.ledIep.Location = New System.Drawing.Point(249, 297)
        Me.ledIep.Name = "ledIep"
        Me.ledIep.Size = New System.Drawing.Size(14, 14)
        Me.ledIep.TabIndex = 435
        Me.ledIep.TabStop = False
        '
        'ledUkp
        '
        Me.ledUkp.BackColor = System.Drawing.Color.Brown
        Me.ledUkp.Location = New System.Drawing.Point(249, 258)
        Me.ledUkp.Name = "ledUkp"
        Me.ledUkp.Size = New System.Drawing.Size(14, 14)
        Me.ledUkp.TabIndex = 434
        Me.ledUkp.TabStop = False
        '
        'ledOrg
        '
        Me.ledOrg.BackColor = System.Drawing.Color.Brown
        Me.ledOrg.Location = New System.Drawing.Point(249, 221)
        Me.ledOrg.Name = "ledOrg"
        Me.ledOrg.Size = New System.Drawing.Size(14, 14)
        Me.ledOrg.TabIndex = 431
        Me.ledOrg.TabStop = False
        '
        'ledBas
        '
        Me.ledBas.BackColor = System.Drawing.Color.Brown
        Me.ledBas.Location = New System.Drawing.Point(249, 183)
        Me.ledBas.Name = "ledBas"
        Me.ledBas.Size = New System.Drawing.Size(14, 14)
        Me.ledBas.TabIndex = 430
        Me.ledBas.TabStop = False
        '
        'ledLoc
        '
        Me.ledLoc.BackColor = System.Drawing.Color.Brown
        Me.ledLoc.Location = New System.Drawing.Point(249, 145)
        Me.ledLoc.Name = "ledLoc"
        Me.ledLoc.Size = New System.Drawing.Size(14, 14)
        Me.ledLoc.TabIndex = 429
        Me.ledLoc.TabStop = False
        '
        'labGroup
        '
        Me.labGroup.BackColor = System.Drawing.Color.LightGray
        Me.labGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labGroup.ForeColor = System.Drawing.Color.Black
        Me.labGroup.Location = New System.Drawing.Point(16, 16)
        Me.labGroup.Name = "labGroup"
        Me.labGroup.Size = New System.Drawing.Size(348, 29)
        Me.labGroup.TabIndex = 424
        Me.labGroup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'exchangeRatesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(405, 472)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.moveImage)
        Me.Controls.Add(Me.lblHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(300, 40)
        Me.Name = "exchangeRatesForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        CType(Me.moveImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ledExt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledExc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledSep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledIep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledUkp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledOrg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledBas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledLoc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSetBaseRate As System.Windows.Forms.Button
    Friend WithEvents btnSetOrganizationRate As System.Windows.Forms.Button
    Friend WithEvents btnSetUKPotsRate As System.Windows.Forms.Button
    Friend WithEvents btnSetLocalRate As System.Windows.Forms.Button
    Friend WithEvents btnSetIEPotsRate As System.Windows.Forms.Button
    Friend WithEvents btnSetSEPotsRate As System.Windows.Forms.Button
    Friend WithEvents txtLocalRate As System.Windows.Forms.TextBox
    Friend WithEvents txtBaseRate As System.Windows.Forms.TextBox
    Friend WithEvents txtOrganizationRate As System.Windows.Forms.TextBox
    Friend WithEvents txtUKPotsRate As System.Windows.Forms.TextBox
    Friend WithEvents txtIEPotsRate As System.Windows.Forms.TextBox
    Friend WithEvents txtSEPotsRate As System.Windows.Forms.TextBox
    Friend WithEvents moveImage As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents labError As System.Windows.Forms.Label
    Friend WithEvents labBaseRateExc As System.Windows.Forms.Label
    Friend WithEvents labOrganizationExc As System.Windows.Forms.Label
    Friend WithEvents labUKPostRateExc As System.Windows.Forms.Label
    Friend WithEvents labSEPostRateExc As System.Windows.Forms.Label
    Friend WithEvents labIEPostRateExc As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents labGroup As System.Windows.Forms.Label
    Friend WithEvents ledSep As System.Windows.Forms.PictureBox
    Friend WithEvents ledIep As System.Windows.Forms.PictureBox
    Friend WithEvents ledUkp As System.Windows.Forms.PictureBox
    Friend WithEvents ledOrg As System.Windows.Forms.PictureBox
    Friend WithEvents ledBas As System.Windows.Forms.PictureBox
    Friend WithEvents ledLoc As System.Windows.Forms.PictureBox
    Friend WithEvents ledExt As System.Windows.Forms.PictureBox
    Friend WithEvents ledExc As System.Windows.Forms.PictureBox
    Friend WithEvents txtLocalExc As System.Windows.Forms.TextBox
    Friend WithEvents btnSetExcSymbol As System.Windows.Forms.Button
    Friend WithEvents btnSetExtSymbol As System.Windows.Forms.Button
    Friend WithEvents txtLocalExt As System.Windows.Forms.TextBox
End Class
