''' <summary>
''' Keeps shared names for report templates, folders and data sets, and builds paths and file names
''' from them: GetReportPath finds a template's .rdlc file, and GeneratePdfFileName makes a
''' timestamped PDF name.
''' </summary>
Public Class ReportConstants
    Public Const ReportsFolder As String = "Reports"
    Public Const ExportedPDFsFolder As String = "pdf"

    Public Const RPT_TRANSACTIONS As String = "rptTransactions"
    Public Const RPT_TRANSACTIONS_SINGL As String = "rptSingleTransactionReceipt"
    Public Const RPT_TRANSACTIONS_SINGL_FEAAT As String = "rptSingleTransactionReceiptWithFeaat"
    Public Const RPT_ACCOUNTS As String = "rptAccounts"
    Public Const RPT_CUSTOMERS As String = "rptCustomers"

    Public Const DefaultDataSetName As String = "DataSetTransaction"
    Public Const DataSetNameAccount As String = "ACCOUNT_DATA"
    Public Const DataSetNameCustomer As String = "CUSTOMER_DATA"

    ''' <summary>
    ''' Gets the full path to a report template.
    ''' </summary>
    Public Shared Function GetReportPath(reportName As String) As String
        ' For example, "rptAccounts" resolves to <StartupPath>\Reports\rptAccounts.rdlc.
        Return System.IO.Path.Combine(Application.StartupPath, ReportsFolder, reportName & ".rdlc")
    End Function

    ''' <summary>
    ''' Generates a standard PDF filename.
    ''' </summary>
    Public Shared Function GeneratePdfFileName(baseName As String) As String
        ' Spaces and slashes become underscores and asterisks are dropped; other characters are
        ' kept.
        Dim safeName As String = baseName.Replace(" ", "_").Replace("*", "").Replace("/", "_")
        ' The timestamp is precise to the second, so two calls with one base name in the same
        ' second give the same name.
        Return String.Format("Transaction_Report_{0}_{1:yyyyMMdd_HHmmss}.pdf", safeName, DateTime.Now)
    End Function
End Class
