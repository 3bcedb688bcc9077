''' <summary>
''' A change-entry dialog in which the cashier types how many notes of each value (200, 100, 50, 20,
''' 10, 5, 1) are paid out, and the form checks that they add up exactly to the amount owed. The
''' caller sets the target with SetRemainingAmount and may prefill counts with SetOutDenominations.
''' After an OK result, it reads the counts back through GetOutDenominations. Every edit recomputes
''' the difference shown in lblRemaining. An optional phone box copies its text into the current
''' transaction form's note field, and the Enter key walks focus from the phone box through the
''' denominations to OK.
''' </summary>
Public Class frmChange

    ''' <summary>
    ''' The target the denominations must match exactly. It stays 0 until SetRemainingAmount is
    ''' called, so without that call only an all-empty entry passes OK.
    ''' </summary>
    Private remainingAmount As Decimal
    Private TextBoxesOrder As List(Of Guna.UI2.WinForms.Guna2TextBox)
    Private fTransaction As Object

    Public Sub New()
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "المتبقي")
    End Sub

    ''' <summary>
    ''' تحديث التسمية واللون عند تغيير النص
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs) Handles TXT_OUT_20.TextChanged, TXT_OUT_1.TextChanged, TXT_OUT_200.TextChanged, TXT_OUT_10.TextChanged, TXT_OUT_100.TextChanged, TXT_OUT_5.TextChanged, TXT_OUT_50.TextChanged
        ' Fires on every edit of any of the seven boxes, including the assignments made by
        ' SetOutDenominations, so the label always reflects the current counts.
        UpdateChangeLabel()

        TextBoxesOrder = New List(Of Guna.UI2.WinForms.Guna2TextBox) From {
            TXT_OUT_200, TXT_OUT_100, TXT_OUT_50, TXT_OUT_20, TXT_OUT_10, TXT_OUT_5, TXT_OUT_1
        }

    End Sub


    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim totalChange = GetOutDenominationTotal()
        ' OK is accepted only on an exact match. For example, a remaining 350 entered as 1×200,
        ' 1×100 and 1×50 gives 350 − 350 = 0.
        Dim difference = remainingAmount - totalChange

        ' لا بد أن يكون الفرق 0 لقبول العملية
        If difference <> 0 Then
            MessageBox.Show("يجب إدخال الفئات بشكل صحيح بحيث يساوي المبلغ المتبقي.", "تحقق الفئات",
                        MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' إذا تم إدخال الفئات بشكل صحيح، نغلق بنتيجة OK
        Me.DialogResult = DialogResult.OK
        ' Setting DialogResult before closing lets a ShowDialog caller see OK. BTN_CLOSE and
        ' Escape close without setting it.
        Me.Close()
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    Public Sub SetRemainingAmount(value As Decimal)
        remainingAmount = value
        ' UpdateChangeLabel on the next line replaces this text straight away. With a remaining
        ' 120 and no counts, the label ends as 120.00 in red.
        lblRemaining.Text = $"المبلغ المتبقي: {remainingAmount:#,##0.00} جنيه"
        UpdateChangeLabel()
    End Sub

    Private Function GetOutDenominationTotal() As Decimal
        ' دالة مساعدة لتجميع قيمة الفئات
        ' 1) إنشاء قوائم الفئات وقيمها
        Dim denomBoxes = New Guna.UI2.WinForms.Guna2TextBox() {
        TXT_OUT_200, TXT_OUT_100, TXT_OUT_50, TXT_OUT_20, TXT_OUT_10, TXT_OUT_5, TXT_OUT_1
    }
        ' These values run parallel by index to denomBoxes, so box i holds a count of
        ' denomValues(i) notes. GetOutDenominations repeats the same order and must stay in step
        ' with it.
        Dim denomValues = New Integer() {
        200, 100, 50, 20, 10, 5, 1
    }

        ' 2) حساب المجموع باستخدام حلقة For
        Dim total As Decimal = 0
        For i As Integer = 0 To denomBoxes.Length - 1
            Dim qty As Integer = 0
            ' Empty, non-numeric, zero, negative or out-of-Integer-range text adds nothing. The
            ' count is converted to Decimal before multiplying, so "3" in the 50 box adds 150 to
            ' the total.
            If Integer.TryParse(denomBoxes(i).Text, qty) AndAlso qty > 0 Then
                total += CDec(qty) * denomValues(i)
            End If
        Next

        Return total
    End Function

    Private Sub UpdateChangeLabel()
        Dim totalChange = GetOutDenominationTotal()
        ' A positive diff means notes are still missing. Zero means the entry is complete.
        Dim diff = remainingAmount - totalChange

        ' Remaining 350 with 2 × 200 entered gives -50. It shows as 50.00 in red, like a
        ' shortfall, and OK refuses it.
        If diff = 0 Then
            lblRemaining.Text = "تم إدخال الفئات المطلوبة بالكامل"
            lblRemaining.ForeColor = Color.Green
        ElseIf diff > 0 Then
            lblRemaining.Text = $"{diff:#,##0.00}"
            lblRemaining.ForeColor = Color.Red
        Else
            lblRemaining.Text = $"{Math.Abs(diff):#,##0.00}"
            lblRemaining.ForeColor = Color.Red
        End If
    End Sub


    ''' <summary>
    ''' Returns only the denominations with a positive count, each tagged with Direction 2. If
    ''' nothing valid is entered, the list is empty.
    ''' </summary>
    Public Function GetOutDenominations() As List(Of DenominationModel)
        Dim denomValues = New Integer() {200, 100, 50, 20, 10, 5, 1}
        Dim denomBoxes = New Guna.UI2.WinForms.Guna2TextBox() {
        TXT_OUT_200, TXT_OUT_100, TXT_OUT_50, TXT_OUT_20, TXT_OUT_10, TXT_OUT_5, TXT_OUT_1
    }

        Dim result As New List(Of DenominationModel)

        For i As Integer = 0 To denomBoxes.Length - 1
            Dim qty As Integer = 0
            ' On a failed parse TryParse leaves qty at 0, so the check below also drops unparsable
            ' text.
            Integer.TryParse(denomBoxes(i).Text, qty)
            If qty > 0 Then
                result.Add(New DenominationModel With {
                .DenominationValue = denomValues(i),
                .Quantity = qty,
                .Direction = 2
            })
            End If
        Next

        Return result
    End Function

    Private Sub frmChange_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Attaches the helper's numeric input validation to all seven denomination boxes.
        NumberTextBoxHelper.BindNumberValidationValidateDecimalInput(
    TXT_OUT_200, TXT_OUT_100, TXT_OUT_50,
    TXT_OUT_20, TXT_OUT_10, TXT_OUT_5,
    TXT_OUT_1)
        ' The phone box is made visible only when the current user's customer name equals this
        ' fixed string.
        If Mcontrol.currentUser.CustomerName = "فوري FCC" Then
            TXT_PHONE_CUSTOMER.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Escape closes the form without setting DialogResult, the same as BTN_CLOSE.
    ''' </summary>
    Private Sub formClosedByEscape_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ' في فورم البكس (الباقي), بعد التحميل
    Public Sub SetOutDenominations(ByVal denoms As List(Of DenominationModel))
        ' 1) تأكد أن denoms ليست فاضية
        If denoms Is Nothing OrElse denoms.Count = 0 Then Exit Sub

        ' 2) بحسب كل عنصر من الليستة، ضع قيمتها في المربع المقابل
        For Each d In denoms
            ' Values outside the seven cases are ignored. A repeated value overwrites the earlier
            ' count, and boxes with no matching entry keep their current text.
            Select Case d.DenominationValue
                Case 200
                    TXT_OUT_200.Text = d.Quantity.ToString()
                Case 100
                    TXT_OUT_100.Text = d.Quantity.ToString()
                Case 50
                    TXT_OUT_50.Text = d.Quantity.ToString()
                Case 20
                    TXT_OUT_20.Text = d.Quantity.ToString()
                Case 10
                    TXT_OUT_10.Text = d.Quantity.ToString()
                Case 5
                    TXT_OUT_5.Text = d.Quantity.ToString()
                Case 1
                    TXT_OUT_1.Text = d.Quantity.ToString()
            End Select
        Next
    End Sub

    ' 1) في مربع الـ 200
    Private Sub TXT_OUT_200_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_OUT_200.KeyDown
        ' Enter moves focus down the denominations from largest to smallest, and the last box
        ' submits instead.
        If e.KeyCode = Keys.Enter Then
            TXT_OUT_100.Focus()
            e.Handled = True
        End If
    End Sub

    ' 2) في مربع الـ 100
    Private Sub TXT_OUT_100_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_OUT_100.KeyDown
        If e.KeyCode = Keys.Enter Then
            TXT_OUT_50.Focus()
            e.Handled = True
        End If
    End Sub

    ' 3) في مربع الـ 50
    Private Sub TXT_OUT_50_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_OUT_50.KeyDown
        If e.KeyCode = Keys.Enter Then
            TXT_OUT_20.Focus()
            e.Handled = True
        End If
    End Sub

    ' 4) في مربع الـ 20
    Private Sub TXT_OUT_20_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_OUT_20.KeyDown
        If e.KeyCode = Keys.Enter Then
            TXT_OUT_10.Focus()
            e.Handled = True
        End If
    End Sub

    ' 5) في مربع الـ 10
    Private Sub TXT_OUT_10_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_OUT_10.KeyDown
        If e.KeyCode = Keys.Enter Then
            TXT_OUT_5.Focus()
            e.Handled = True
        End If
    End Sub

    ' 6) في مربع الـ 5
    Private Sub TXT_OUT_5_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_OUT_5.KeyDown
        If e.KeyCode = Keys.Enter Then
            TXT_OUT_1.Focus()
            e.Handled = True
        End If
    End Sub

    ' 7) في مربع الـ 1 (آخر مربع)
    Private Sub TXT_OUT_1_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_OUT_1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' This runs the same exact-match check as clicking OK, so Enter either closes with OK
            ' or shows the warning.
            btnOK.PerformClick()
            e.Handled = True
        End If
    End Sub


    Private Sub TXT_PHONE_CUSTOMER_TextChanged(sender As Object, e As EventArgs) Handles TXT_PHONE_CUSTOMER.TextChanged
        Dim num As String = TXT_PHONE_CUSTOMER.Text.Trim()

        ' Colour reflects the length of the trimmed text only: white when empty, green at exactly
        ' 11 characters, coral when shorter or longer.
        If num = "" Then
            TXT_PHONE_CUSTOMER.FillColor = Color.White
        ElseIf num.Length < 11 Then
            TXT_PHONE_CUSTOMER.FillColor = Color.LightCoral
        ElseIf num.Length = 11 Then
            TXT_PHONE_CUSTOMER.FillColor = Color.LightGreen
        Else
            TXT_PHONE_CUSTOMER.FillColor = Color.LightCoral
        End If

        ' Mirrors the trimmed number into the transaction form's note box on every change, but
        ' only when that form and its note box exist.
        If My.Forms.m_frmTransaction IsNot Nothing AndAlso
       frmTransaction.Current IsNot Nothing AndAlso
       frmTransaction.Current.TXT_NOTE IsNot Nothing Then
            frmTransaction.Current.TXT_NOTE.Text = num
        End If
    End Sub

    Private Sub FormName_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Entry starts at the phone box, and Enter there passes on to the 200 box.
        TXT_PHONE_CUSTOMER.Focus()
    End Sub

    Private Sub TXT_PHONE_CUSTOMER_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_PHONE_CUSTOMER.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key press stops the Enter from being processed further after focus
            ' moves.
            e.SuppressKeyPress = True
            TXT_OUT_200.Focus()
        End If
    End Sub

End Class
