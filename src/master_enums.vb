''' <summary>
''' Numeric codes used across the program for roles, invoice and payment kinds, cash and stock
''' movements, screen navigation, task repeats, date ranges, barcodes and history actions. Several
''' enums give one value more than one name.
''' </summary>
Public Enum ProgramRoleEnum
    FullAccess = 1
    CashOnly = 2
    ProductOnly = 3
End Enum

Public Enum WhatsAppType
    Regular = 0
    Business = 1
End Enum

Public Enum InvoiceTypeEnum
    Sales = 1
    Purchase = 2
    SalesReturn = 3
    PurchaseReturn = 4
End Enum

Public Enum ProductTransactionReasonEnum
    OPENING = 1
    SALE = 2
    SALE_RETURN = 3
    PURCHASE = 4
    PURCHASE_RETURN = 5
    DAMAGED = 6
    GIFT = 7
    TRANSFER_OUT = 8
    TRANSFER_IN = 9
End Enum

Public Enum PaymentTypeEnum
    NAKDY = 1
    AGEL = 2
    TAKSEET = 3
End Enum

Public Enum TransactionTypeEnum
    IN_COMING = 1
    OUT_GOING = 2
    TA7WEEL_FAWRY = 3
    ' Names the product-module screens use for the same codes.
    Deposit = IN_COMING
    ''' <summary>
    ''' Aliases share the number, so Enum.ToString on 1 may give any of these names rather than the
    ''' one written in code.
    ''' </summary>
    Revenue = IN_COMING
    TAKEN = IN_COMING
    Refund = OUT_GOING
    Expense = OUT_GOING
    PAID = OUT_GOING
End Enum

Public Enum TransactionSourceEnum
    TA7WEEL = 1
    BE3_NAKDY = 2
    BE3_TAKSEET = 3
    TA7SEEL_AKSAT = 4
    MORTAGA3_BE3 = 5
    SHERA2_NAKDY = 6
    MORTAGA3_SHERA2 = 7
    SENA3A = 8
    MASROOFAT = 9
    OPENING = 10
    ' Names the product-module screens use for the same codes.
    SaleInvoice = BE3_NAKDY
    SaleReturnInvoice = MORTAGA3_BE3
    PurchaseInvoice = SHERA2_NAKDY
    PurchaseReturnInvoice = MORTAGA3_SHERA2
    Expense = MASROOFAT
End Enum

Public Enum ScreenTransitions
    ''' <summary>
    ''' Numbers repeat across the four groups, e.g. HomeToGetCustomer, HomeToGetAccount and
    ''' HomeToGetProducts are all 0, so a value only has meaning together with the screen that reads
    ''' it.
    ''' </summary>
    HomeToGetCustomer = 0
    TransactionToCustomer = 1
    QuaryToCustomer = 3

    HomeToGetAccount = 0
    TransactionToAccount = 1
    TransactionToAccountTo = 2
    QuaryToAccount = 3

    HomeToTransactionQuary = 0
    TransactionToQuary = 1

    HomeToGetProducts = 0
    PurchaseInvoiceToProducts = 1
    SalesInvoiceToProducts = 2
    ProductTransactionToProducts = 3
End Enum

Public Enum TaskRepeatTypeEnum
    ''' <summary>
    ''' None is 0, the default of an unset field.
    ''' </summary>
    None = 0
    Daily = 1
    Weekly = 2
    Monthly = 3
    Yearly = 4
End Enum

Public Enum DateRangeTypeEnum
    ''' <summary>
    ''' No explicit values: Today is 0 and LastYear is 15, so inserting or reordering members shifts
    ''' every later number.
    ''' </summary>
    Today
    Yesterday
    Last3Days
    Last7Days
    ThisWeek
    LastWeek
    Last15Days
    ThisMonth
    LastMonth
    Last30Days
    Last60Days
    Last90Days
    ThisQuarter
    LastQuarter
    ThisYear
    LastYear
End Enum

Public Enum InstallmentStatusEnum
    InProgress = 1
    Overdue = 2
    Paid = 3
    Cancelled = 4
End Enum

Public Enum SaleTypeEnum
    RETAIL = 1
    WHOLESALE = 2
    ALT_PRICE = 3
    ''' <summary>
    ''' ALT is another name for 3.
    ''' </summary>
    ALT = ALT_PRICE
End Enum

Public Enum BarcodeType
    Code128 = 0
    Ean13 = 1
    QrCode = 2
End Enum

Public Enum BcKind
    ''' <summary>
    ''' Same numbers as BarcodeType, member for member, so an integer cast between the two keeps the
    ''' matching name.
    ''' </summary>
    Code128 = 0
    Ean13 = 1
    QrCode = 2
End Enum

Public Enum PricePos
    None = 0
    AboveBarcode = 1
    BelowBarcode = 2
End Enum

''' <summary>
''' ACTION_TYPE of a TRANSACTIONS_HISTORY row.
''' </summary>
Public Enum TransactionLogAction
    Insert = 1
    UPDATE = 2
End Enum
