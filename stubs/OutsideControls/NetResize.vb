' Stands in for Softgroup.NetResize (Softgroup's NetResize component and its License class), an
' outside library that no package registry serves here. Only the members the program uses:
' NetResize scales every control inside its parent control in proportion to the parent's size;
' License only holds the three strings the program sets and checks nothing.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Softgroup.NetResize

    ''' <summary>
    ''' Remembers the bounds of every control inside ParentControl (when the parent's handle is
    ''' created, before its Load handlers run) together with the parent's client size, and on each
    ''' Resize of the parent sets every remembered control to those bounds scaled by the parent's new
    ''' client size over the remembered one. Docked controls are left to the layout engine; their children are scaled.
    ''' </summary>
    Public Class NetResize
        Inherits Component
        Implements ISupportInitialize

        Private parentX As Control
        Private initializing As Boolean = False
        Private baseSize As Size
        Private ReadOnly baseBounds As New Dictionary(Of Control, Rectangle)

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>The control (the form) whose child controls are scaled with it.</summary>
        Public Property ParentControl() As Control
            Get
                Return parentX
            End Get
            Set(ByVal value As Control)
                If parentX IsNot Nothing Then RemoveHandler parentX.Resize, AddressOf Parent_Resize
                parentX = value
                If parentX IsNot Nothing Then AddHandler parentX.Resize, AddressOf Parent_Resize
                If Not initializing Then RecordWhenCreated()
            End Set
        End Property

        ''' <summary>
        ''' The smallest parent client size the controls are scaled to: below it (in either direction) the
        ''' controls keep the size they have at this minimum.
        ''' </summary>
        Public Property MinimumSize() As Size

        ''' <summary>Held only; this stand-in saves no layout.</summary>
        Public Property AutoSaveLayout() As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            RecordWhenCreated()
        End Sub

        ' A form is scaled to its font at the end of InitializeComponent, before its handle is created;
        ' its layout is recorded once that is done, so that the two scalings do not add up, and before
        ' the form's own Load handlers resize it, so that the controls follow that new size.
        Private Sub RecordWhenCreated()
            If parentX IsNot Nothing AndAlso Not parentX.IsHandleCreated Then
                AddHandler parentX.HandleCreated, AddressOf Parent_HandleCreated
            Else
                RecordLayout()
            End If
        End Sub

        Private Sub Parent_HandleCreated(ByVal sender As Object, ByVal e As EventArgs)
            RemoveHandler CType(sender, Control).HandleCreated, AddressOf Parent_HandleCreated
            RecordLayout()
        End Sub

        Private Sub RecordLayout()
            baseBounds.Clear()
            If parentX Is Nothing Then Return
            baseSize = parentX.ClientSize
            Record(parentX)
        End Sub

        Private Sub Record(ByVal c As Control)
            For Each child As Control In c.Controls
                baseBounds(child) = child.Bounds
                Record(child)
            Next
        End Sub

        Private Sub Parent_Resize(ByVal sender As Object, ByVal e As EventArgs)
            If initializing OrElse baseBounds.Count = 0 OrElse baseSize.Width <= 0 OrElse baseSize.Height <= 0 Then Return
            Dim cs As Size = parentX.ClientSize
            ' A minimised form has an empty client area: keep the layout for when it is restored.
            If cs.Width <= 0 OrElse cs.Height <= 0 Then Return
            Dim sx As Double = Math.Max(cs.Width, MinimumSize.Width) / baseSize.Width
            Dim sy As Double = Math.Max(cs.Height, MinimumSize.Height) / baseSize.Height
            parentX.SuspendLayout()
            For Each kv As KeyValuePair(Of Control, Rectangle) In baseBounds
                Dim c As Control = kv.Key
                If c.IsDisposed OrElse c.Dock <> DockStyle.None Then Continue For
                Dim r As Rectangle = kv.Value
                c.Bounds = New Rectangle(CInt(Math.Round(r.X * sx)), CInt(Math.Round(r.Y * sy)),
                                         CInt(Math.Round(r.Width * sx)), CInt(Math.Round(r.Height * sy)))
            Next
            parentX.ResumeLayout()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso parentX IsNot Nothing Then
                RemoveHandler parentX.Resize, AddressOf Parent_Resize
                parentX = Nothing
                baseBounds.Clear()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>The licence strings the program sets; nothing is checked.</summary>
    Public NotInheritable Class License
        Private Sub New()
        End Sub

        Public Shared Property LicenseName() As String
        Public Shared Property LicenseUser() As String
        Public Shared Property LicenseKey() As String
    End Class

End Namespace
