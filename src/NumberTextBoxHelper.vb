''' <summary>
''' Keeps number text boxes to decimal input and formats them when they lose focus.
''' </summary>
Public Class NumberTextBoxHelper

    ''' <summary>
    ''' Decimal input while typing, and the formatted number on leaving the box.
    ''' </summary>
    Public Shared Sub BindNumberValidation(ParamArray textBoxes As TextBox())
        For Each textBox In textBoxes
            AddHandler textBox.KeyPress, AddressOf ValidateDecimalInput
            AddHandler textBox.Leave, AddressOf FormatCurrencyInput
        Next
    End Sub

    ''' <summary>
    ''' Decimal input only; the text is left as typed.
    ''' </summary>
    Public Shared Sub BindNumberValidationValidateDecimalInput(ParamArray textBoxes As TextBox())
        For Each textBox In textBoxes
            AddHandler textBox.KeyPress, AddressOf ValidateDecimalInput
        Next
    End Sub

    ''' <summary>
    ''' Lets through digits, control keys such as Backspace, and one decimal separator.
    ''' </summary>
    Public Shared Sub ValidateDecimalInput(sender As Object, e As KeyPressEventArgs)
        Dim separator = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        If Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) Then Return
        If e.KeyChar.ToString() = separator AndAlso Not DirectCast(sender, TextBox).Text.Contains(separator) Then Return
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Rewrites a number as FormatHelper shows it (7.00 becomes "7", 3.456 becomes "3.46"); text that
    ''' is not a number is left as it is.
    ''' </summary>
    Public Shared Sub FormatCurrencyInput(sender As Object, e As EventArgs)
        Dim textBox = DirectCast(sender, TextBox)
        Dim value As Decimal
        If Decimal.TryParse(textBox.Text, value) Then
            textBox.Text = FormatHelper.FormatNumberSmart(value)
        End If
    End Sub

End Class
