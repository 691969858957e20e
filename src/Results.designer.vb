<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Results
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
        Me.lstWPS = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.lstExotics = New System.Windows.Forms.ListView
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.Label1 = New System.Windows.Forms.Label
        Me.labTrack = New System.Windows.Forms.Label
        Me.raceNum = New System.Windows.Forms.NumericUpDown
        Me.labOf = New System.Windows.Forms.Label
        CType(Me.raceNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lstWPS
        '
        Me.lstWPS.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lstWPS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstWPS.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lstWPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstWPS.ForeColor = System.Drawing.Color.Black
        Me.lstWPS.GridLines = True
        Me.lstWPS.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstWPS.HideSelection = False
        Me.lstWPS.Location = New System.Drawing.Point(12, 84)
        Me.lstWPS.Name = "lstWPS"
        Me.lstWPS.Size = New System.Drawing.Size(679, 154)
        Me.lstWPS.TabIndex = 60
        Me.lstWPS.UseCompatibleStateImageBehavior = False
        Me.lstWPS.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "PST"
        Me.ColumnHeader1.Width = 45
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "RUNNER"
        Me.ColumnHeader2.Width = 220
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "WIN"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader3.Width = 125
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "PLACE"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader4.Width = 125
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "SHOW"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader5.Width = 125
        '
        'lstExotics
        '
        Me.lstExotics.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lstExotics.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstExotics.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.lstExotics.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstExotics.ForeColor = System.Drawing.Color.Black
        Me.lstExotics.GridLines = True
        Me.lstExotics.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstExotics.Location = New System.Drawing.Point(12, 238)
        Me.lstExotics.Name = "lstExotics"
        Me.lstExotics.Size = New System.Drawing.Size(679, 248)
        Me.lstExotics.TabIndex = 59
        Me.lstExotics.UseCompatibleStateImageBehavior = False
        Me.lstExotics.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Width = 80
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Width = 140
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Width = 220
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader9.Width = 200
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(495, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 479
        Me.Label1.Text = "RACE"
        '
        'labTrack
        '
        Me.labTrack.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labTrack.Location = New System.Drawing.Point(12, 48)
        Me.labTrack.Name = "labTrack"
        Me.labTrack.Size = New System.Drawing.Size(503, 23)
        Me.labTrack.TabIndex = 478
        Me.labTrack.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raceNum
        '
        Me.raceNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.raceNum.Location = New System.Drawing.Point(537, 12)
        Me.raceNum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.raceNum.Name = "raceNum"
        Me.raceNum.Size = New System.Drawing.Size(64, 38)
        Me.raceNum.TabIndex = 477
        Me.raceNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.raceNum.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.raceNum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'labOf
        '
        Me.labOf.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labOf.Location = New System.Drawing.Point(607, 10)
        Me.labOf.Name = "labOf"
        Me.labOf.Size = New System.Drawing.Size(84, 38)
        Me.labOf.TabIndex = 480
        Me.labOf.Text = "-  0"
        Me.labOf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Results
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 498)
        Me.Controls.Add(Me.labOf)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.labTrack)
        Me.Controls.Add(Me.raceNum)
        Me.Controls.Add(Me.lstWPS)
        Me.Controls.Add(Me.lstExotics)
        Me.Name = "Results"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PRICES"
        CType(Me.raceNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstWPS As System.Windows.Forms.ListView
    Friend WithEvents lstExotics As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents labTrack As System.Windows.Forms.Label
    Friend WithEvents raceNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents labOf As System.Windows.Forms.Label
End Class
