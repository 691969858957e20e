' Places the export form at a fixed screen point and applies defaults on load, then saves
' application settings whenever the form starts closing.
Option Explicit On

Imports OfficeOpenXml
Imports System.Math
Imports System.Drawing.Printing

Partial Public Class exportFile
    Inherits System.Windows.Forms.Form

    Private Sub exportFile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = New System.Drawing.Point(600, 90)
        setDefaults()
    End Sub

    Private Sub exportFile_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs even if another handler later cancels the close, because e.Cancel is not checked.
        My.Settings.Save()
    End Sub

End Class
