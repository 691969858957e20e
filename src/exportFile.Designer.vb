<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class exportFile
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnTransactions As System.Windows.Forms.Button
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTransactions As System.Windows.Forms.TextBox
    Friend WithEvents labTransactionStatus As System.Windows.Forms.Label
    Friend WithEvents labVenueListStatus As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtVenueList As System.Windows.Forms.TextBox
    Friend WithEvents btnVenueList As System.Windows.Forms.Button
    Friend WithEvents labCashReportStatus As System.Windows.Forms.Label
    Friend WithEvents txtCashReport As System.Windows.Forms.TextBox
    Friend WithEvents btnCashReport As System.Windows.Forms.Button
    Friend WithEvents labDayReportStatus As System.Windows.Forms.Label
    Friend WithEvents txtDayReport As System.Windows.Forms.TextBox
    Friend WithEvents btnDayReport As System.Windows.Forms.Button
    Friend WithEvents labError As System.Windows.Forms.Label
    Friend WithEvents rdoTxt As System.Windows.Forms.RadioButton
    Friend WithEvents rdoXml As System.Windows.Forms.RadioButton
    Friend WithEvents rdoXls As System.Windows.Forms.RadioButton
    Friend WithEvents labPoolsReportStatus As System.Windows.Forms.Label
    Friend WithEvents txtPoolsReport As System.Windows.Forms.TextBox
    Friend WithEvents btnPoolsReport As System.Windows.Forms.Button
    Friend WithEvents labChannelsReportStatus As System.Windows.Forms.Label
    Friend WithEvents txtChannelsReport As System.Windows.Forms.TextBox
    Friend WithEvents btnChannelsReport As System.Windows.Forms.Button
    Friend WithEvents labCoursesReportStatus As System.Windows.Forms.Label
    Friend WithEvents txtCoursesReport As System.Windows.Forms.TextBox
    Friend WithEvents btnCoursesReport As System.Windows.Forms.Button
    Friend WithEvents labBetsPaidReportStatus As System.Windows.Forms.Label
    Friend WithEvents txtBetsPaidReport As System.Windows.Forms.TextBox
    Friend WithEvents btnBetsPaidReport As System.Windows.Forms.Button
    Friend WithEvents labBetsReportStatus As System.Windows.Forms.Label
    Friend WithEvents txtBetsReport As System.Windows.Forms.TextBox
    Friend WithEvents btnBetsReport As System.Windows.Forms.Button
    Friend WithEvents labBetSelectionsReportStatus As System.Windows.Forms.Label
    Friend WithEvents txtBetSelectionsReport As System.Windows.Forms.TextBox
    Friend WithEvents btnBetSelectionsReport As System.Windows.Forms.Button
    Friend WithEvents labSelectionsStatus As System.Windows.Forms.Label
    Friend WithEvents txtSelectionsReport As System.Windows.Forms.TextBox
    Friend WithEvents btnSelectionsReport As System.Windows.Forms.Button
    Friend WithEvents btnFolder As System.Windows.Forms.Button
    Friend WithEvents folder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoCashReport As System.Windows.Forms.RadioButton
    Friend WithEvents rdoVenueList As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSelections As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBetSelections As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBets As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBetsPaid As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCourses As System.Windows.Forms.RadioButton
    Friend WithEvents rdoChannels As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPoolsReport As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDayReport As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTransactions As System.Windows.Forms.RadioButton
End Class
