''' <summary>
''' ViewModel for instalment sales: creates a plan with its monthly instalments, lists plans and
''' instalments, and records a paid instalment.
''' </summary>
Public Class InstallmentViewModel
    Private ReadOnly _repository As New InstallmentRepository

    ''' <summary>
    ''' Returns the new plan id; the caller stores it on the model before GenerateInstallmentPayments.
    ''' </summary>
    Public Function CreateInstallmentPlan(model As InstallmentModel) As Integer
        Return _repository.CreateInstallmentPlan(model)
    End Function

    ''' <summary>
    ''' Splits what is left after the down payment into MonthsCount monthly instalments, the first
    ''' due on StartDate. Amounts are rounded to 2 decimals; the last instalment takes the rest.
    ''' </summary>
    Public Sub GenerateInstallmentPayments(model As InstallmentModel)
        Dim remaining As Decimal = model.TotalAmount - model.PaidAmount
        Dim scheduled As Decimal = 0
        For i As Integer = 1 To model.MonthsCount
            Dim amount As Decimal = Math.Round(remaining / model.MonthsCount, 2)
            If i = model.MonthsCount Then amount = remaining - scheduled
            scheduled += amount
            _repository.AddInstallment(New InstallmentPaymentModel With {
                .InstallmentPlanId = model.InstallmentPlanId,
                .DueDate = model.StartDate.AddMonths(i - 1),
                .Amount = amount,
                .IsPaid = False,
                .Notes = ""
            })
        Next
    End Sub

    Public Function GetPlans(criteria As InstallmentSearchCriteria) As DataTable
        Return _repository.GetPlans(criteria)
    End Function

    Public Function GetPlan(planId As Integer) As DataRow
        Return _repository.GetPlan(planId)
    End Function

    Public Function GetInstallments(planId As Integer) As DataTable
        Return _repository.GetInstallments(planId)
    End Function

    Public Sub PayInstallment(installmentId As Integer, planId As Integer, notes As String)
        _repository.PayInstallment(installmentId, planId, notes)
    End Sub
End Class
