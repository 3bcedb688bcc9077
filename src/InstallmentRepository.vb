''' <summary>
''' Repository for instalment plans (PRODUCT_SALES_INSTALLMENT_PLANS) and their monthly
''' instalments (PRODUCT_SALES_INSTALLMENTS).
''' </summary>
Public Class InstallmentRepository

    ''' <summary>
    ''' Inserts the plan and returns its new id.
    ''' </summary>
    Public Function CreateInstallmentPlan(model As InstallmentModel) As Integer
        ' The INSERT and the SELECT run as one batch, so SCOPE_IDENTITY returns the id made by
        ' this insert. The INSERT returns no rows, so ExecuteScalar gets the SELECT's value. A new
        ' plan always starts with IS_COMPLETED False; PayInstallment sets it later.
        Dim query As String = "
            INSERT INTO PRODUCT_SALES_INSTALLMENT_PLANS
                (INVOICE_ID, CUSTOMER_CODE, TOTAL_AMOUNT, PAID_AMOUNT, MONTHS_COUNT, START_DATE, STATUS_CODE, IS_COMPLETED, NOTES, CREATED_BY, CREATED_AT)
            VALUES
                (@InvoiceId, @CustomerCode, @TotalAmount, @PaidAmount, @MonthsCount, @StartDate, @StatusCode, @IsCompleted, @Notes, @CreatedBy, GETDATE());
            SELECT SCOPE_IDENTITY();"

        ' CREATED_BY is read from Mcontrol.currentUser, so a user must be signed in before this
        ' runs. A Nothing note is stored as an empty string, not NULL.
        Dim parameters As SqlParameter() = {
            DatabaseManager.CreateParam("@InvoiceId", model.InvoiceId),
            DatabaseManager.CreateParam("@CustomerCode", model.CustomerCode),
            DatabaseManager.CreateParam("@TotalAmount", model.TotalAmount),
            DatabaseManager.CreateParam("@PaidAmount", model.PaidAmount),
            DatabaseManager.CreateParam("@MonthsCount", model.MonthsCount),
            DatabaseManager.CreateParam("@StartDate", model.StartDate),
            DatabaseManager.CreateParam("@StatusCode", model.StatusCode),
            DatabaseManager.CreateParam("@IsCompleted", False),
            DatabaseManager.CreateParam("@Notes", If(model.Notes, "")),
            DatabaseManager.CreateParam("@CreatedBy", Mcontrol.currentUser.UserId)
        }
        ' SCOPE_IDENTITY returns a numeric value, not an int, so it is converted here.
        Return Convert.ToInt32(DatabaseManager.ExecuteScalar(query, parameters))
    End Function

    ''' <summary>
    ''' Inserts one unpaid row per call. GenerateInstallmentPayments calls it once for each month,
    ''' so a 6-month plan makes six separate inserts.
    ''' </summary>
    Public Sub AddInstallment(payment As InstallmentPaymentModel)
        Dim query As String = "
            INSERT INTO PRODUCT_SALES_INSTALLMENTS
                (INSTALLMENT_PLAN_ID, DUE_DATE, AMOUNT, IS_PAID, NOTES, CREATED_BY, CREATED_AT)
            VALUES
                (@PlanId, @DueDate, @Amount, @IsPaid, @Notes, @CreatedBy, GETDATE())"

        Dim parameters As SqlParameter() = {
            DatabaseManager.CreateParam("@PlanId", payment.InstallmentPlanId),
            DatabaseManager.CreateParam("@DueDate", payment.DueDate),
            DatabaseManager.CreateParam("@Amount", payment.Amount),
            DatabaseManager.CreateParam("@IsPaid", payment.IsPaid),
            DatabaseManager.CreateParam("@Notes", If(payment.Notes, "")),
            DatabaseManager.CreateParam("@CreatedBy", Mcontrol.currentUser.UserId)
        }
        DatabaseManager.ExecuteNonQuery(query, parameters)
    End Sub

    ''' <summary>
    ''' Returns every plan when criteria is Nothing. The result includes CUSTOMER_CODE and
    ''' STATUS_CODE, which InstallmentGridFormatter hides and InstallmentStyleFactory colours by.
    ''' </summary>
    Public Function GetPlans(criteria As InstallmentSearchCriteria) As DataTable
        ' WHERE 1 = 1 lets each optional filter below begin with AND. The LEFT JOINs keep plans
        ' whose customer or status has no match, with a NULL name.
        Dim query As String = "
            SELECT
                P.INSTALLMENT_PLAN_ID,
                P.INVOICE_ID,
                P.CUSTOMER_CODE,
                C.CUSTOMER_NAME,
                P.TOTAL_AMOUNT,
                P.PAID_AMOUNT,
                P.MONTHS_COUNT,
                P.START_DATE,
                P.STATUS_CODE,
                S.STATUS_NAME,
                P.NOTES
            FROM PRODUCT_SALES_INSTALLMENT_PLANS P
            LEFT JOIN CUSTOMER_CODE C ON P.CUSTOMER_CODE = C.CUSTOMER_CODE
            LEFT JOIN PRODUCT_INSTALLMENT_STATUS S ON P.STATUS_CODE = S.STATUS_CODE
            WHERE 1 = 1"

        Dim parameters As New List(Of SqlParameter)

        If criteria IsNot Nothing Then
            If Not String.IsNullOrEmpty(criteria.CustomerCode) Then
                ' The fragment is appended as it stands. For example, "= 5" from ChkLike gives
                ' "AND P.CUSTOMER_CODE = 5", and "LIKE '%'" matches every non-NULL code.
                query += " AND P.CUSTOMER_CODE " + criteria.CustomerCode
            End If

            If Not String.IsNullOrEmpty(criteria.StatusCode) Then
                query += " AND P.STATUS_CODE " + criteria.StatusCode
            End If

            If Not String.IsNullOrEmpty(criteria.InvoiceId) Then
                query += " AND P.INVOICE_ID = @InvoiceId"
                parameters.Add(DatabaseManager.CreateParam("@InvoiceId", criteria.InvoiceId))
            End If

            ' In VB a Nothing string equals "", so a Nothing date counts as empty. Both dates must
            ' be given; if only one is set, no date filter is applied.
            If criteria.FromDate <> "" AndAlso criteria.ToDate <> "" Then
                ' The cast drops the time of day, so plans starting at any hour on ToDate are
                ' still included.
                query += " AND CAST(P.START_DATE AS DATE) BETWEEN @FromDate AND @ToDate"
                parameters.Add(DatabaseManager.CreateParam("@FromDate", criteria.FromDate))
                parameters.Add(DatabaseManager.CreateParam("@ToDate", criteria.ToDate))
            End If
        End If

        ' Plans are listed newest id first.
        query += " ORDER BY P.INSTALLMENT_PLAN_ID DESC"
        Return DatabaseManager.ExecuteDataTable(query, parameters)
    End Function

    ''' <summary>
    ''' Returns Nothing when no plan has this id.
    ''' </summary>
    Public Function GetPlan(planId As Integer) As DataRow
        ' Unlike GetPlans, this reads IS_COMPLETED and does not join the status table, so no
        ' STATUS_NAME is returned.
        Dim query As String = "
            SELECT
                P.INSTALLMENT_PLAN_ID, P.INVOICE_ID, P.CUSTOMER_CODE, C.CUSTOMER_NAME,
                P.TOTAL_AMOUNT, P.PAID_AMOUNT, P.MONTHS_COUNT, P.START_DATE,
                P.STATUS_CODE, P.IS_COMPLETED, P.NOTES
            FROM PRODUCT_SALES_INSTALLMENT_PLANS P
            LEFT JOIN CUSTOMER_CODE C ON P.CUSTOMER_CODE = C.CUSTOMER_CODE
            WHERE P.INSTALLMENT_PLAN_ID = @PlanId"

        Return DatabaseManager.ExecuteSingleRow(query, {DatabaseManager.CreateParam("@PlanId", planId)})
    End Function

    Public Function GetInstallments(planId As Integer) As DataTable
        ' Rows are ordered by due date, and by id when two share a date. PAID_DATE stays NULL
        ' until PayInstallment sets it.
        Dim query As String = "
            SELECT
                INSTALLMENT_ID, INSTALLMENT_PLAN_ID, DUE_DATE, AMOUNT, IS_PAID, PAID_DATE,
                REF_TRANSACTION_ID, NOTES, CREATED_BY, CREATED_AT, UPDATED_BY, UPDATED_AT
            FROM PRODUCT_SALES_INSTALLMENTS
            WHERE INSTALLMENT_PLAN_ID = @PlanId
            ORDER BY DUE_DATE, INSTALLMENT_ID"

        Return DatabaseManager.ExecuteDataTable(query, {DatabaseManager.CreateParam("@PlanId", planId)})
    End Function

    ''' <summary>
    ''' Marks the instalment paid, adds its amount to the plan's paid amount and, once no unpaid
    ''' instalment is left, marks the plan completed (status 3, paid).
    ''' </summary>
    Public Sub PayInstallment(installmentId As Integer, planId As Integer, notes As String)
        ' The order of the three statements matters. The instalment is marked paid first. The plan
        ' total then adds that row's AMOUNT through the subquery. Last, the completion check sees
        ' this instalment as paid, so paying the final unpaid one completes the plan. IS_COMPLETED
        ' reuses the True value of @IsPaid.
        Dim query As String = "
            UPDATE PRODUCT_SALES_INSTALLMENTS
            SET IS_PAID = @IsPaid, PAID_DATE = GETDATE(), NOTES = @Notes, UPDATED_BY = @UserId, UPDATED_AT = GETDATE()
            WHERE INSTALLMENT_ID = @InstallmentId;

            UPDATE PRODUCT_SALES_INSTALLMENT_PLANS
            SET PAID_AMOUNT = PAID_AMOUNT + (SELECT AMOUNT FROM PRODUCT_SALES_INSTALLMENTS WHERE INSTALLMENT_ID = @InstallmentId)
            WHERE INSTALLMENT_PLAN_ID = @PlanId;

            UPDATE PRODUCT_SALES_INSTALLMENT_PLANS
            SET IS_COMPLETED = @IsPaid, STATUS_CODE = 3
            WHERE INSTALLMENT_PLAN_ID = @PlanId
              AND NOT EXISTS (SELECT 1 FROM PRODUCT_SALES_INSTALLMENTS WHERE INSTALLMENT_PLAN_ID = @PlanId AND IS_PAID = 0);"

        ' A connection of its own is opened and disposed here, separate from the shared one. If
        ' ExecuteNonQuery throws, Commit is never reached, and disposing the uncommitted
        ' transaction rolls back all three updates together.
        Using conn = DatabaseManager.GetNewConnection()
            conn.Open()
            Using transaction As SqlTransaction = conn.BeginTransaction()
                Using cmd As New SqlCommand(query, conn, transaction)
                    cmd.Parameters.Add(DatabaseManager.CreateParam("@IsPaid", True))
                    cmd.Parameters.Add(DatabaseManager.CreateParam("@Notes", If(notes, "")))
                    cmd.Parameters.Add(DatabaseManager.CreateParam("@UserId", Mcontrol.currentUser.UserId))
                    cmd.Parameters.Add(DatabaseManager.CreateParam("@InstallmentId", installmentId))
                    cmd.Parameters.Add(DatabaseManager.CreateParam("@PlanId", planId))
                    cmd.ExecuteNonQuery()
                End Using
                transaction.Commit()
            End Using
        End Using
    End Sub
End Class
