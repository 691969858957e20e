<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResetTerminals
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.labError = New System.Windows.Forms.Label()
        Me.labCmy = New System.Windows.Forms.Label()
        Me.labGrp = New System.Windows.Forms.Label()
        Me.labVen = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.labOrg = New System.Windows.Forms.Label()
        Me.grpReset = New System.Windows.Forms.GroupBox()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.lstReset = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.moveImage = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.grpReset.SuspendLayout()
        CType(Me.moveImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(5, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 15)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Community"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(11, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 15)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Group"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(31, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 15)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Venue"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labError
        '
        Me.labError.BackColor = System.Drawing.Color.LightGray
        Me.labError.ForeColor = System.Drawing.Color.Black
        Me.labError.Location = New System.Drawing.Point(10, 164)
        Me.labError.Name = "labError"
        Me.labError.Size = New System.Drawing.Size(473, 27)
        Me.labError.TabIndex = 16
        Me.labError.Text = "SELECT SHOP(S) BELOW THEN CLICK RESET TO ENABLE TERMINAL INSTALLATION"
        Me.labError.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labCmy
        '
        Me.labCmy.BackColor = System.Drawing.Color.LightGray
        Me.labCmy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCmy.ForeColor = System.Drawing.Color.White
        Me.labCmy.Location = New System.Drawing.Point(110, 26)
        Me.labCmy.Name = "labCmy"
        Me.labCmy.Size = New System.Drawing.Size(166, 15)
        Me.labCmy.TabIndex = 17
        Me.labCmy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labGrp
        '
        Me.labGrp.BackColor = System.Drawing.Color.LightGray
        Me.labGrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labGrp.ForeColor = System.Drawing.Color.White
        Me.labGrp.Location = New System.Drawing.Point(110, 68)
        Me.labGrp.Name = "labGrp"
        Me.labGrp.Size = New System.Drawing.Size(166, 15)
        Me.labGrp.TabIndex = 18
        Me.labGrp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labVen
        '
        Me.labVen.BackColor = System.Drawing.Color.LightGray
        Me.labVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labVen.ForeColor = System.Drawing.Color.White
        Me.labVen.Location = New System.Drawing.Point(110, 89)
        Me.labVen.Name = "labVen"
        Me.labVen.Size = New System.Drawing.Size(166, 15)
        Me.labVen.TabIndex = 19
        Me.labVen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(3, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 15)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Organization"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labOrg
        '
        Me.labOrg.BackColor = System.Drawing.Color.LightGray
        Me.labOrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labOrg.ForeColor = System.Drawing.Color.White
        Me.labOrg.Location = New System.Drawing.Point(110, 47)
        Me.labOrg.Name = "labOrg"
        Me.labOrg.Size = New System.Drawing.Size(166, 15)
        Me.labOrg.TabIndex = 21
        Me.labOrg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpReset
        '
        Me.grpReset.Controls.Add(Me.labVen)
        Me.grpReset.Controls.Add(Me.Label1)
        Me.grpReset.Controls.Add(Me.labOrg)
        Me.grpReset.Controls.Add(Me.Label2)
        Me.grpReset.Controls.Add(Me.Label5)
        Me.grpReset.Controls.Add(Me.Label3)
        Me.grpReset.Controls.Add(Me.labCmy)
        Me.grpReset.Controls.Add(Me.labGrp)
        Me.grpReset.ForeColor = System.Drawing.Color.Black
        Me.grpReset.Location = New System.Drawing.Point(5, 34)
        Me.grpReset.Name = "grpReset"
        Me.grpReset.Size = New System.Drawing.Size(287, 117)
        Me.grpReset.TabIndex = 23
        Me.grpReset.TabStop = False
        Me.grpReset.Text = "GROUPD BY"
        '
        'btnReset
        '
        Me.btnReset.BackColor = System.Drawing.Color.LightGray
        Me.btnReset.FlatAppearance.BorderSize = 0
        Me.btnReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.ForeColor = System.Drawing.Color.Black
        Me.btnReset.Location = New System.Drawing.Point(300, 39)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(183, 112)
        Me.btnReset.TabIndex = 367
        Me.btnReset.Text = "RESET"
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'lstReset
        '
        Me.lstReset.BackColor = System.Drawing.Color.LightGray
        Me.lstReset.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lstReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstReset.ForeColor = System.Drawing.Color.Black
        Me.lstReset.FullRowSelect = True
        Me.lstReset.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstReset.Location = New System.Drawing.Point(9, 194)
        Me.lstReset.Name = "lstReset"
        Me.lstReset.Size = New System.Drawing.Size(474, 349)
        Me.lstReset.TabIndex = 368
        Me.lstReset.UseCompatibleStateImageBehavior = False
        Me.lstReset.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 1
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 90
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Width = 360
        '
        'moveImage
        '
        Me.moveImage.Image = My.Resources.Resources.Close
        Me.moveImage.Location = New System.Drawing.Point(460, 0)
        Me.moveImage.Name = "moveImage"
        Me.moveImage.Size = New System.Drawing.Size(32, 28)
        Me.moveImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.moveImage.TabIndex = 370
        Me.moveImage.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.DarkRed
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Location = New System.Drawing.Point(2, 0)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(459, 27)
        Me.lblHeader.TabIndex = 369
        Me.lblHeader.Text = "RESET TERMINALS INSTALLATION FLAG"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ResetTerminals
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(492, 555)
        Me.ControlBox = False
        Me.Controls.Add(Me.moveImage)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.lstReset)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.grpReset)
        Me.Controls.Add(Me.labError)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "ResetTerminals"
        Me.grpReset.ResumeLayout(False)
        CType(Me.moveImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents labError As System.Windows.Forms.Label
    Friend WithEvents labCmy As System.Windows.Forms.Label
    Friend WithEvents labGrp As System.Windows.Forms.Label
    Friend WithEvents labVen As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents labOrg As System.Windows.Forms.Label
    Friend WithEvents grpReset As System.Windows.Forms.GroupBox
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents lstReset As System.Windows.Forms.ListView
    Friend WithEvents moveImage As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
End Class
