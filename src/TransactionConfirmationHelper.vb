''' <summary>
''' Builds an Arabic summary of a money transaction and asks the user to confirm it in a Yes/No box.
''' ShowConfirmationDialog parses the text inputs and picks one of three message builders by
''' transaction type. It then appends a closing question and returns the user's answer. The builders
''' use the cash flags to decide whether the profit changes the totals they show. ConfirmDelete asks
''' for confirmation before a record is deleted.
''' </summary>
Public Class TransactionConfirmationHelper
    ''' <summary>
    ''' Returns True only when the user clicks Yes. Convert.ToDecimal uses the current culture and
    ''' throws on non-numeric text, so that text must be checked before the call.
    ''' </summary>
    Public Shared Function ShowConfirmationDialog(transactionType As Integer, amount As String, profit As String, outFee As String, isCashAccount1 As Boolean, isCashAccount2 As Boolean, isCashProfit As Boolean, isSingleTransaction As Boolean, accountName As String, outAccountName As String) As Boolean
        ' Parse the input values (empty means zero)
        Dim amountValue As Decimal = If(String.IsNullOrWhiteSpace(amount), 0D, Convert.ToDecimal(amount))
        ' Blank or whitespace-only profit or fee text counts as zero, so optional fields can be
        ' left empty.
        Dim profitValue As Decimal = If(String.IsNullOrWhiteSpace(profit), 0D, Convert.ToDecimal(profit))
        Dim outFeeValue As Decimal = If(String.IsNullOrWhiteSpace(outFee), 0D, Convert.ToDecimal(outFee))

        ' Starts empty so that any type other than 1, 2 or 3 still shows the closing question on
        ' its own.
        Dim message As String = ""
        Select Case transactionType
            Case 1
                message = GenerateIncomingMessage(amountValue, profitValue, isCashAccount1, isCashProfit, accountName)
            Case 2
                message = GenerateOutgoingMessage(amountValue, profitValue, outFeeValue, isCashAccount1, isCashProfit, accountName)
            Case 3
                message = GenerateCombinedMessage(amountValue, profitValue, outFeeValue, isCashAccount1, isCashAccount2, isCashProfit, accountName, outAccountName)
        End Select

        ' Two line breaks leave a blank line between the details and the question.
        message &= String.Format("{0}{1}هل تريد المتابعة؟", Environment.NewLine, Environment.NewLine)
        Return MessageBox.Show(message, "تأكيد العملية", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes
    End Function

    ''' <summary>
    ''' For example, with amount 1000 and profit 50, both cash, the total line shows 1,050.00. With
    ''' mixed cash flags the message has no total line.
    ''' </summary>
    Private Shared Function GenerateIncomingMessage(amount As Decimal, profit As Decimal, isCashAccount As Boolean, isCashProfit As Boolean, accountName As String) As String
        Dim total As Decimal = amount
        Dim message As String = String.Format(" سيتم إيداع مبلغ {0:#,##0.00} جنيه في الحساب: {1}.", amount, accountName)
        message = message & Environment.NewLine & String.Format(" الربح: {0:#,##0.00} جنيه ({1})", profit, If(isCashProfit, "نقدي", "رصيد"))

        ' The profit counts toward the total only when the account and the profit are both cash or
        ' both balance.
        If (isCashAccount AndAlso isCashProfit) OrElse (Not isCashAccount AndAlso Not isCashProfit) Then
            total = total + profit
            message = message & Environment.NewLine & String.Format(" إجمالي المبلغ الداخل للحساب: {0:#,##0.00} جنيه", total)
        End If

        Return message
    End Function

    ''' <summary>
    ''' For example, with amount 1000, fee 10 and profit 50: matching cash flags show a total of
    ''' 1,060.00, and mixed flags show a net of 1,010.00.
    ''' </summary>
    Private Shared Function GenerateOutgoingMessage(amount As Decimal, profit As Decimal, outFee As Decimal, isCashAccount As Boolean, isCashProfit As Boolean, accountName As String) As String
        Dim total As Decimal = amount
        Dim message As String = String.Format(" سيتم سحب مبلغ {0:#,##0.00} جنيه من الحساب: {1}.", amount, accountName)

        ' A fee of zero or less adds no line and does not change the total.
        If outFee > 0 Then
            message = message & Environment.NewLine & String.Format(" التكاليف المضافة: {0:#,##0.00} جنيه", outFee)
            total = total + outFee
        End If

        message = message & Environment.NewLine & String.Format(" الربح: {0:#,##0.00} جنيه ({1})", profit, If(isCashProfit, "نقدي", "رصيد"))

        If (isCashAccount AndAlso isCashProfit) OrElse (Not isCashAccount AndAlso Not isCashProfit) Then
            total = total + profit
            message = message & Environment.NewLine & String.Format(" إجمالي السحب من الحساب: {0:#,##0.00} جنيه", total)
        Else
            ' The net line leaves the profit out, because its cash kind differs from the
            ' account's.
            message = message & Environment.NewLine & String.Format(" صافي السحب من الحساب: {0:#,##0.00} جنيه", total)
        End If

        Return message
    End Function

    ''' <summary>
    ''' Handles a transfer: the same amount goes into one account and out of another, and the fee is
    ''' charged only on the outgoing side.
    ''' </summary>
    Public Shared Function GenerateCombinedMessage(amount As Decimal, profit As Decimal, outFee As Decimal, isCashAccountIn As Boolean, isCashAccountOut As Boolean, isCashProfit As Boolean, inAccountName As String, outAccountName As String) As String
        Dim totalIn As Decimal = amount
        Dim totalOut As Decimal = amount + outFee
        Dim sb As New System.Text.StringBuilder()

        sb.AppendLine(String.Format(" سيتم إيداع مبلغ {0:#,##0.00} جنيه في الحساب: {1}.", amount, inAccountName))
        sb.AppendLine(String.Format(" سيتم سحب مبلغ {0:#,##0.00} جنيه من الحساب: {1}.", amount, outAccountName))

        If outFee > 0 Then
            sb.AppendLine(String.Format(" التكاليف المضافة: {0:#,##0.00} جنيه", outFee))
        End If

        sb.AppendLine(String.Format(" الربح: {0:#,##0.00} جنيه ({1})", profit, If(isCashProfit, "نقدي", "رصيد")))

        ' For example, with amount 1000, fee 10 and cash profit 50, when both accounts are cash:
        ' the deposit total is 1,050.00 and the withdrawal total is 1,010 - 50 = 960.00.
        If isCashProfit Then
            If isCashAccountIn Then totalIn = totalIn + profit
            If isCashAccountOut Then totalOut = totalOut - profit
        Else
            ' With balance profit, the profit is added to the deposit only for a non-cash incoming
            ' account.
            If Not isCashAccountIn Then totalIn = totalIn + profit
            ' This gives the same value totalOut already had, so with balance profit the
            ' withdrawal total stays at amount plus fee.
            If isCashAccountOut Then totalOut = amount + outFee
        End If

        ' The blank line sets the two totals apart from the details above them.
        sb.AppendLine()
        sb.AppendLine(String.Format(" إجمالي الإيداع في الحساب: {0:#,##0.00} جنيه", totalIn))
        sb.AppendLine(String.Format(" إجمالي السحب من الحساب: {0:#,##0.00} جنيه", totalOut))

        Return sb.ToString()
    End Function

    Public Shared Function ConfirmDelete(transactionID As Integer, customerName As String, transactionType As String, amount As Decimal) As Boolean
        ' N2 uses the current culture's separators and rounds to two decimal places.
        Dim formattedAmount As String = String.Format("{0:N2} ج.م", amount)
        Dim message As String = String.Format("هل أنت متأكد من حذف العملية؟{0}", Environment.NewLine) &
                                String.Format("اسم العميل: {0}{1}", customerName, Environment.NewLine) &
                                String.Format("نوع العملية: {0}{1}", transactionType, Environment.NewLine) &
                                String.Format("المبلغ: {0}{1}", formattedAmount, Environment.NewLine) &
                                String.Format("{0}", Environment.NewLine) &
                                "لن تتمكن من استرجاع هذه البيانات لاحقًا!"

        ' Button2 makes No the default, so pressing Enter does not delete.
        Dim result As DialogResult = MessageBox.Show(message, "رسالة تأكيد", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        Return result = DialogResult.Yes
    End Function
End Class
