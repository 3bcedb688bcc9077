' Shows one customer's totals, profit, transaction count and balance in a styled window. The
' constructor stores the customer code, name and balance; the Load handler shows the name, then
' calls LoadCustomerStats. LoadCustomerStats fetches totals from the view model by customer code,
' fills the text boxes, and colours the balance through SetBalanceDisplay.
Imports System.Data.SqlClient
Imports Bunifu.UI
Public Class frmCustomerDashboard
    Private _CustomerViewModel As New CustomerViewModel()
    Private _customerCode As Integer
    Private _customerName As String
    Private _CUSTOMER_BALANCE As Double

    ''' <summary>
    ''' The values are only stored here; nothing is displayed until the Load event runs.
    ''' </summary>
    Public Sub New(customerCode As Integer, customerName As String, CUSTOMER_BALANCE As Double)
        InitializeComponent()

        _customerCode = customerCode
        _customerName = customerName
        _CUSTOMER_BALANCE = CUSTOMER_BALANCE
        FormHelper.ApplyStandardStyle(Me, "احصائيات العميل", Nothing, Nothing)
    End Sub

    Private Sub frmCustomerDashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set customer name
        TXT_CustomerName.Text = _customerName

        ' Load all customer statistics
        LoadCustomerStats()
    End Sub

    Private Sub LoadCustomerStats()
        Try
            ' Fetch stats for this specific customer
            Dim stats As CustomerStatsModel = _CustomerViewModel.GetCustomerStats(_customerCode, Nothing, Nothing)

            ' Display statistics
            TXT_TotalIn.Text = stats.TotalIn.ToString("N2")
            ' "N2" gives two decimals with group separators, so 1234.5 appears as 1,234.50 in an
            ' en-US culture.
            TXT_TotalOut.Text = stats.TotalOut.ToString("N2")
            ' The text, like the colour and label below, comes from the balance given to the
            ' constructor.
            TXT_Balance.Text = _CUSTOMER_BALANCE.ToString("N2")
            TXT_TotalProfit.Text = stats.TotalProfit.ToString("N2")
            TXT_TransactionsCount.Text = stats.TransactionsCount.ToString()

            ' Update balance display with color
            SetBalanceDisplay(_CUSTOMER_BALANCE)

        Catch ex As Exception
            ' Boxes filled before the failure keep their new text, while later boxes and the
            ' balance colour stay unchanged.
            MessageBox.Show("Error loading customer stats: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Double balance is converted to Decimal at the call, and an out-of-range value throws
    ''' inside the caller's Try.
    ''' </summary>
    Private Sub SetBalanceDisplay(balance As Decimal)
        ' The first true Case wins, so a balance of exactly 0 falls to Case Else, and -50 gets
        ' LightCoral.
        Select Case True
            Case balance > 0
                ' الرصيد له (positive)
                TXT_Balance.FillColor = Color.PaleGreen
                LAB_CURRENT_BALANCE_CUSTOMER.Text = "الرصيد ( له )"
            Case balance < 0
                ' الرصيد عليه (negative)
                TXT_Balance.FillColor = Color.LightCoral
                LAB_CURRENT_BALANCE_CUSTOMER.Text = "الرصيد ( عليه )"
            Case Else
                TXT_Balance.FillColor = Color.White
                LAB_CURRENT_BALANCE_CUSTOMER.Text = "الرصيد"
        End Select
    End Sub
End Class
