' Holds plain data for labels. LabelItem carries the product values to print. LabelTemplate
' carries the label size in millimetres, font sizes in points, the barcode kind, the price
' position and flags that choose which text lines appear.
Imports System.Drawing
Imports SysImg = System.Drawing.Image

Public Class LabelItem
    Public Property Barcode As String
    Public Property ProductName As String
    Public Property Price As Decimal
    Public Property Currency As String = "QAR"
End Class

Public Class LabelTemplate
    Public Property WidthMm As Single = 38.0!
    Public Property HeightMm As Single = 25.0!
    Public Property MarginMm As Single = 2.0!
    Public Property SpacingMm As Single = 1.0!

    Public Property ShowStoreName As Boolean = False
    Public Property ShowStorePhone As Boolean = False
    Public Property ShowName As Boolean = True
    Public Property ShowPrice As Boolean = True
    Public Property ShowCodeText As Boolean = True

    ''' <summary>
    ''' Both start empty, matching the store flags above that start as False.
    ''' </summary>
    Public Property StoreName As String = ""
    Public Property StorePhone As String = ""
    Public Property FontName As String = "Tahoma"
    Public Property StorePt As Single = 7.0!
    Public Property NamePt As Single = 7.0!
    Public Property CodePt As Single = 7.0!
    Public Property PricePt As Single = 8.0!

    Public Property Kind As BcKind = BcKind.Code128
    ''' <summary>
    ''' At the default 25 mm label height, a 12 mm barcode leaves 13 mm for everything else.
    ''' </summary>
    Public Property BarcodeHeightMm As Single = 12.0!
    Public Property BarcodeWidthPercent As Single = 1.0!

    Public Property PricePosition As PricePos = PricePos.BelowBarcode
End Class
