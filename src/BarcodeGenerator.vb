' Turns a text value into a barcode image through ZXing's BarcodeWriter, using the caller's format
' and pixel size.
Imports System.Drawing
Imports SysImg = System.Drawing.Image
Imports ZXing
Imports ZXing.Common

Public Class BarcodeGenerator
    Public Shared Function Generate(text As String, fmt As ZXing.BarcodeFormat, width As Integer, height As Integer) As SysImg
        Dim writer As New ZXing.BarcodeWriter()
        writer.Format = fmt
        ' A margin of zero asks ZXing for no blank quiet zone around the symbol.
        writer.Options = New ZXing.Common.EncodingOptions() With {
            .Width = width,
            .Height = height,
            .Margin = 0
        }
        Return writer.Write(text)
    End Function
End Class
