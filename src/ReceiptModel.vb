''' <summary>
''' Describes a printable receipt. Each ReceiptItem computes its own rounded line total.
''' ReceiptModel carries the invoice header, the party, store branding, money totals and printer
''' settings, and derives only the grand amount still due.
''' </summary>
Public Class ReceiptItem
    Public Property Name As String
    Public Property Qty As Decimal
    Public Property UnitPrice As Decimal
    Public ReadOnly Property Total As Decimal
        Get
            ' Math.Round without a mode uses banker's rounding, so a product of 1.125 gives 1.12
            ' while 1.135 gives 1.14.
            Return Math.Round(Qty * UnitPrice, 2)
        End Get
    End Property
End Class

Public Class ReceiptModel
    Public Property InvoiceId As Integer
    Public Property InvoiceType As InvoiceTypeEnum
    Public Property CreatedAt As DateTime
    Public Property PartyName As String
    Public Property PartyLabel As String = "الطرف"   ' "العميل" or "المورد"

    Public Property StoreHeader As String = "اسم المتجر"
    Public Property LogoPath As String = "" ' optional image path for logo
    Public Property FooterText As String = "شكراً لثقتكم بنا" ' optional footer message

    ''' <summary>
    ''' The list starts empty, so items can be added without a null check.
    ''' </summary>
    Public Property Items As New List(Of ReceiptItem)
    Public Property TotalBefore As Decimal
    Public Property Discount As Decimal
    Public Property TotalAfter As Decimal
    Public Property Paid As Decimal
    Public Property Remaining As Decimal
    Public Property PreviousBalance As Decimal
    Public ReadOnly Property GrandDue As Decimal
        Get
            ' A negative balance counts as zero here. For example, Remaining -5 with
            ' PreviousBalance 20 yields 20, not 15.
            Return Math.Max(0D, Remaining) + Math.Max(0D, PreviousBalance)
        End Get
    End Property

    ' Printing options
    Public Property PaperWidthMm As Integer = 72
    Public Property PrinterName As String = ""
End Class
