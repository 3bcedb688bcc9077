' Holds a second, more detailed pair of label data classes. LabelItemModel adds a product code and
' a print quantity to the item values. LabelTemplateModel names a template and sets padding per
' side, each row's height, text alignment and right-to-left layout.
Imports System.Drawing

Public Class LabelItemModel
    Public Property ProductCode As String
    Public Property Barcode As String
    Public Property ProductName As String
    Public Property Price As Decimal
    Public Property Currency As String = "ج.م"
    Public Property Qty As Integer = 1
End Class

Public Class LabelTemplateModel
    Public Property Name As String

    Public Property LabelWidthMm As Single = 38
    Public Property LabelHeightMm As Single = 25

    ''' <summary>
    ''' Padding is set per side, unlike the single MarginMm of LabelTemplate.
    ''' </summary>
    Public Property PadLeftMm As Single = 2
    Public Property PadTopMm As Single = 2
    Public Property PadRightMm As Single = 2
    Public Property PadBottomMm As Single = 2

    ''' <summary>
    ''' By default the name, barcode, code text and price rows total 6 + 12 + 4 + 5 = 27 mm.
    ''' </summary>
    Public Property NameHeightMm As Single = 6
    Public Property BarcodeHeightMm As Single = 12
    Public Property CodeTextHeightMm As Single = 4
    Public Property PriceHeightMm As Single = 5
    Public Property SpacingMm As Single = 1

    Public Property ShowName As Boolean = True
    Public Property ShowPrice As Boolean = True
    Public Property ShowCodeText As Boolean = True

    Public Property BarcodeType As BarcodeType = BarcodeType.Code128
    Public Property FontName As String = "Tahoma"
    Public Property NameFontSizePt As Single = 7
    Public Property PriceFontSizePt As Single = 8
    Public Property CodeFontSizePt As Single = 7

    ''' <summary>
    ''' StringAlignment comes from System.Drawing, which is why that namespace is imported.
    ''' </summary>
    Public Property TextAlign As StringAlignment = StringAlignment.Center
    Public Property RTL As Boolean = True
End Class
