' Turns an invoice's totals and its on-screen item grid into a ReceiptModel ready for printing. It
' uses a fixed store header and footer, a 72 mm paper width and the receipt printer named in the
' application settings.
Imports System.Windows.Forms

Public Class ReceiptViewModel
    Public Function BuildFromGrid(
        invoiceType As InvoiceTypeEnum,
        invoiceId As Integer,
        partyCode As Integer,
        partyName As String,
        prevRaw As Decimal,
        createdAt As Date,
        grid As DataGridView,
        totalBefore As Decimal,
        discount As Decimal,
        totalAfter As Decimal,
        paid As Decimal) As ReceiptModel

        ' Remaining and PreviousBalance never go below zero. For example, a total of 100 with 120
        ' paid gives 0, not -20.
        Dim m As New ReceiptModel() With {
            .InvoiceId = invoiceId,
            .InvoiceType = invoiceType,
            .CreatedAt = createdAt,
            .PartyName = partyName,
            .StoreHeader = "Cash Manger",
            .LogoPath = "",
            .FooterText = "شكراً لثقتكم بنا",
            .PrinterName = My.Settings.PrinterReceiptName,
            .PaperWidthMm = 72,
            .TotalBefore = totalBefore,
            .Discount = discount,
            .TotalAfter = totalAfter,
            .Paid = paid,
            .Remaining = Math.Max(0D, totalAfter - paid)
        }


        ' تسمية الطرف (عميل/مورد)
        m.PartyLabel = If(invoiceType = InvoiceTypeEnum.Purchase OrElse invoiceType = InvoiceTypeEnum.PurchaseReturn,
                      "المورد", "العميل")

        ' الأصناف
        For Each r As DataGridViewRow In grid.Rows
            ' The grid's empty new-row placeholder is skipped. Val reads the leading number in
            ' each cell and accepts only '.' as the decimal point, so '3 pcs' gives 3 and text
            ' with no number gives 0.
            If r.IsNewRow Then Continue For
            m.Items.Add(New ReceiptItem() With {
                .Name = Convert.ToString(r.Cells("PRODUCT_NAME").Value),
                .Qty = CDec(Val(r.Cells("QUANTITY").Value)),
                .UnitPrice = CDec(Val(r.Cells("FINAL_UNIT_PRICE").Value))
            })
        Next


        ' الرصيد السابق
        m.PreviousBalance = Math.Max(0D, prevRaw)

        Return m
    End Function

End Class
