' Stands in for Neodynamic.SDK.Barcode (Neodynamic's Barcode Professional), an outside library that
' no package registry serves here. Only the members the program uses (Reports.GenerateBarCode); the
' bars are drawn by ZXing.Net (NuGet package ZXing.Net).
Imports System.Drawing

Namespace Neodynamic.SDK.Barcode

    ''' <summary>Barcode symbologies. The program sets only 5, Code 128.</summary>
    Public Enum Symbology
        Code128 = 5
    End Enum

    ''' <summary>
    ''' Where the human-readable code is printed. The program sets only 4, read as "under the bars,
    ''' centred" (BelowCenter), the usual place for the text of a linear barcode.
    ''' </summary>
    Public Enum Alignment
        BelowCenter = 4
    End Enum

    Public Class BarcodeProfessional

        ''' <summary>Height of the bars in pixels.</summary>
        Private Const BarHeight As Integer = 50
        ''' <summary>
        ''' Pixels per narrowest bar: at 2 the code still reads after the program stretches the image onto
        ''' the ticket (150 x 25 hundredths of an inch) at printer resolution.
        ''' </summary>
        Private Const ModuleWidth As Integer = 2

        Public Property Symbology() As Symbology = Symbology.Code128
        ''' <summary>The text the barcode encodes.</summary>
        Public Property Code() As String = ""
        ''' <summary>True prints the code as text too, placed as CodeAlignment says.</summary>
        Public Property DisplayCode() As Boolean = True
        Public Property CodeAlignment() As Alignment = Alignment.BelowCenter

        ''' <summary>Draws Code in the chosen symbology; throws for a symbology, alignment or code it cannot draw.</summary>
        Public Function GetBarcodeImage() As Image
            If Symbology <> Symbology.Code128 Then Throw New NotSupportedException("Symbology " & CInt(Symbology) & " is not supported.")
            If DisplayCode AndAlso CodeAlignment <> Alignment.BelowCenter Then Throw New NotSupportedException("CodeAlignment " & CInt(CodeAlignment) & " is not supported.")
            ' ZXing's bitmap renderer prints the content under the bars, centred, unless PureBarcode is set.
            Dim writer As New ZXing.BarcodeWriter()
            writer.Format = ZXing.BarcodeFormat.CODE_128
            writer.Options = New ZXing.Common.EncodingOptions() With {.Height = BarHeight, .Width = 0, .PureBarcode = Not DisplayCode}
            ' Width 0 encodes at one pixel per module, quiet zones included; the image is drawn at ModuleWidth.
            writer.Options.Width = writer.Encode(Code).Width * ModuleWidth
            Return writer.Write(Code)
        End Function
    End Class

End Namespace
