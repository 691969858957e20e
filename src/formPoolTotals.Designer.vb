<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formPoolTotals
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
        Me.lstPoolTotals = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.raceNum = New System.Windows.Forms.NumericUpDown
        Me.labTrack = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        CType(Me.raceNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lstPoolTotals
        '
        Me.lstPoolTotals.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lstPoolTotals.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lstPoolTotals.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstPoolTotals.FullRowSelect = True
        Me.lstPoolTotals.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstPoolTotals.HideSelection = False
        Me.lstPoolTotals.Location = New System.Drawing.Point(12, 62)
        Me.lstPoolTotals.MultiSelect = False
        Me.lstPoolTotals.Name = "lstPoolTotals"
        Me.lstPoolTotals.Size = New System.Drawing.Size(346, 252)
        Me.lstPoolTotals.TabIndex = 473
        Me.lstPoolTotals.UseCompatibleStateImageBehavior = False
        Me.lstPoolTotals.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "FINAL"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "TPS"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "TOTAL"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader3.Width = 80
        '
        'raceNum
        '
        Me.raceNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.raceNum.Location = New System.Drawing.Point(294, 12)
        Me.raceNum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.raceNum.Name = "raceNum"
        Me.raceNum.Size = New System.Drawing.Size(64, 38)
        Me.raceNum.TabIndex = 474
        Me.raceNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.raceNum.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.raceNum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'labTrack
        '
        Me.labTrack.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labTrack.Location = New System.Drawing.Point(12, 36)
        Me.labTrack.Name = "labTrack"
        Me.labTrack.Size = New System.Drawing.Size(265, 23)
        Me.labTrack.TabIndex = 475
        Me.labTrack.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(252, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 476
        Me.Label1.Text = "RACE"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "NET"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader4.Width = 80
        '
        'formPoolTotals
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(370, 326)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.labTrack)
        Me.Controls.Add(Me.raceNum)
        Me.Controls.Add(Me.lstPoolTotals)
        Me.Name = "formPoolTotals"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "POOL TOTALS"
        CType(Me.raceNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstPoolTotals As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents raceNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents labTrack As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
End Class
