' Loads the application's PNG icons once, as shared read-only Image fields, from an src\images
' folder under the application base directory. Each field calls LoadImage during the class's
' shared initialization, in declaration order. A missing file yields Nothing rather than an
' exception, so any icon may be Nothing at run time.
Imports Bunifu.Framework.UI
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.IO


Public Class AppIcons
    ''' <summary>
    ''' Must stay declared above the image fields: shared fields initialize top to bottom, and a
    ''' BasePath still Nothing would make Path.Combine throw.
    ''' </summary>
    Private Shared ReadOnly BasePath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "src", "images")
    Public Shared ReadOnly delete As Image = LoadImage("delete.png")

    Public Shared ReadOnly Income As Image = LoadImage("income.png")
    Public Shared ReadOnly Out As Image = LoadImage("out.png")
    Public Shared ReadOnly Money As Image = LoadImage("money.png")
    Public Shared ReadOnly NetProfit As Image = LoadImage("net-profit.png")
    Public Shared ReadOnly Wallet As Image = LoadImage("wallet.png")
    Public Shared ReadOnly Salary As Image = LoadImage("salary.png")
    Public Shared ReadOnly Spending As Image = LoadImage("spending.png")
    Public Shared ReadOnly Inward As Image = LoadImage("in.png")
    Public Shared ReadOnly Phone As Image = LoadImage("smartphone.png")
    Public Shared ReadOnly FinancialStatement As Image = LoadImage("financial-statement.png")
    Public Shared ReadOnly Debt As Image = LoadImage("debt.png")
    Public Shared ReadOnly Growth As Image = LoadImage("growth.png")
    Public Shared ReadOnly Inventory As Image = LoadImage("inventory.png")
    Public Shared ReadOnly Products As Image = LoadImage("products.png")
    Public Shared ReadOnly Profits As Image = LoadImage("profits.png")
    Public Shared ReadOnly Reminder As Image = LoadImage("reminder.png")
    Public Shared ReadOnly RiskManagement As Image = LoadImage("risk-management.png")
    Public Shared ReadOnly Soon As Image = LoadImage("soon.png")
    Public Shared ReadOnly Supplier As Image = LoadImage("supplier.png")
    Public Shared ReadOnly Decrease As Image = LoadImage("decrease.png")
    Public Shared ReadOnly Increase As Image = LoadImage("increase.png")

    Private Shared Function LoadImage(fileName As String) As Image
        Dim fullPath As String = Path.Combine(BasePath, fileName)
        ' If smartphone.png is absent, for example, Phone is Nothing and callers must cope with
        ' that.
        If File.Exists(fullPath) Then
            ' Image.FromFile keeps the file open while the Image lives, and these images are never
            ' disposed, so the files stay locked while the program runs.
            Return Image.FromFile(fullPath)
        Else
            Return Nothing
        End If
    End Function
End Class
