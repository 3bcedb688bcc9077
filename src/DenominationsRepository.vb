' Reads and writes the TRANSACTION_DENOMINATIONS rows that record how many pieces of each
' denomination a transaction moved in direction 1 or direction 2. Every query goes through
' DatabaseManager with named parameters. Writers either append rows, set one row's quantity, or
' delete rows. Readers return per-direction lists, per-transaction totals, or totals across
' transactions. The summary queries count direction 1 as incoming and direction 2 as outgoing, and
' a net amount is incoming minus outgoing, times the face value.
Imports System.Data.SqlClient
Public Class DenominationsRepository


    ''' <summary>
    ''' Inserts one row per model, each with its own ExecuteNonQuery, so an empty list writes
    ''' nothing and a failure partway leaves the earlier rows in place. Rows are appended, not
    ''' merged: adding the value 50 twice gives two rows, which the summary queries then add
    ''' together.
    ''' </summary>
    Public Sub AddDenominations(transactionId As Integer, direction As Integer, denominations As List(Of DenominationModel))
        Dim sql As String = "
            INSERT INTO TRANSACTION_DENOMINATIONS (TRANSACTION_ID, DIRECTION, DENOMINATION_VALUE, QUANTITY)
            VALUES (@TransactionId, @Direction, @Value, @Qty)
        "

        For Each model In denominations
            Dim prms As New List(Of SqlParameter) From {
                DatabaseManager.CreateParam("@TransactionId", transactionId),
                DatabaseManager.CreateParam("@Direction", direction),
                DatabaseManager.CreateParam("@Value", model.DenominationValue),
                DatabaseManager.CreateParam("@Qty", model.quantity)
            }
            DatabaseManager.ExecuteNonQuery(sql, prms)
        Next
    End Sub

    ''' <summary>
    ''' Returns one row per denomination value of the transaction, with incoming and outgoing
    ''' quantities side by side and the largest value first. For example, rows (100, in, 3), (100,
    ''' out, 1) and (20, in, 5) give 100 | 3 | 1, then 20 | 5 | 0. A transaction with no rows gives
    ''' an empty table.
    ''' </summary>
    Public Function GetDenominationSummaryTable(transactionId As Integer) As DataTable
        Dim sql As String = "
            SELECT 
                D.DENOMINATION_VALUE AS DENOMINATION,
                ISNULL(SUM(CASE WHEN D.DIRECTION = 1 THEN D.QUANTITY ELSE 0 END), 0) AS IN_QTY,
                ISNULL(SUM(CASE WHEN D.DIRECTION = 2 THEN D.QUANTITY ELSE 0 END), 0) AS OUT_QTY
            FROM TRANSACTION_DENOMINATIONS D
            WHERE D.TRANSACTION_ID = @TransactionId
            GROUP BY D.DENOMINATION_VALUE
            ORDER BY D.DENOMINATION_VALUE DESC"

        Dim prms As SqlParameter() = New SqlParameter() {
        DatabaseManager.CreateParam("@TransactionId", transactionId)
    }

        Return DatabaseManager.ExecuteDataTable(sql, prms)
    End Function

    ''' <summary>
    ''' Lists the rows of one direction in the order the database returns them; TransactionId and
    ''' Direction come from the arguments, not from the row.
    ''' </summary>
    Public Function GetDenominations(transactionId As Integer, direction As Integer) As List(Of DenominationModel)
        Dim result As New List(Of DenominationModel)

        Dim sql As String = "
            SELECT DENOMINATION_VALUE, QUANTITY
            FROM TRANSACTION_DENOMINATIONS
            WHERE TRANSACTION_ID = @TransactionId AND DIRECTION = @Direction
        "

        Using reader = DatabaseManager.ExecuteReader(sql, New SqlParameter() {
            DatabaseManager.CreateParam("@TransactionId", transactionId),
            DatabaseManager.CreateParam("@Direction", direction)
        })
            While reader.Read()
                result.Add(New DenominationModel With {
                    .TransactionId = transactionId,
                    .Direction = direction,
                    .DenominationValue = Convert.ToInt32(reader("DENOMINATION_VALUE")),
                    .quantity = Convert.ToInt32(reader("QUANTITY"))
                })
            End While
        End Using

        Return result
    End Function


    ''' <summary>
    ''' Sets the quantity for one (transaction, direction, value) key, replacing the earlier
    ''' quantity rather than adding to it; when no row has that key, a new one is inserted. If
    ''' AddDenominations left several rows with the same key, the UPDATE sets all of them.
    ''' </summary>
    Public Sub UpsertDenomination(transactionId As Integer, direction As Integer, denomination As DenominationModel)
        Dim sql As String = "
            IF EXISTS (
                SELECT 1 FROM TRANSACTION_DENOMINATIONS
                WHERE TRANSACTION_ID = @TransactionId AND DIRECTION = @Direction AND DENOMINATION_VALUE = @Value
            )
            BEGIN
                UPDATE TRANSACTION_DENOMINATIONS
                SET QUANTITY = @Qty
                WHERE TRANSACTION_ID = @TransactionId AND DIRECTION = @Direction AND DENOMINATION_VALUE = @Value
            END
            ELSE
            BEGIN
                INSERT INTO TRANSACTION_DENOMINATIONS (TRANSACTION_ID, DIRECTION, DENOMINATION_VALUE, QUANTITY)
                VALUES (@TransactionId, @Direction, @Value, @Qty)
            END"

        Dim prms As New List(Of SqlParameter) From {
            DatabaseManager.CreateParam("@TransactionId", transactionId),
            DatabaseManager.CreateParam("@Direction", direction),
            DatabaseManager.CreateParam("@Value", denomination.DenominationValue),
            DatabaseManager.CreateParam("@Qty", denomination.Quantity)
        }

        DatabaseManager.ExecuteNonQuery(sql, prms)
    End Sub

    ''' <summary>
    ''' Removes every row with this transaction, direction and value; if none match, nothing changes
    ''' and no error is raised.
    ''' </summary>
    Public Sub DeleteSingleDenomination(transactionId As Integer, direction As Integer, denominationValue As Integer)
        Dim sql As String = "
            DELETE FROM TRANSACTION_DENOMINATIONS
            WHERE TRANSACTION_ID = @TransactionId AND DIRECTION = @Direction AND DENOMINATION_VALUE = @Value"

        Dim prms As New List(Of SqlParameter) From {
            DatabaseManager.CreateParam("@TransactionId", transactionId),
            DatabaseManager.CreateParam("@Direction", direction),
            DatabaseManager.CreateParam("@Value", denominationValue)
        }

        DatabaseManager.ExecuteNonQuery(sql, prms)
    End Sub


    ''' <summary>
    ''' Clears both directions of the transaction at once.
    ''' </summary>
    Public Sub DeleteDenominations(transactionId As Integer)
        Dim sql As String = "DELETE FROM TRANSACTION_DENOMINATIONS WHERE TRANSACTION_ID = @TransactionId"
        DatabaseManager.ExecuteNonQuery(sql, New SqlParameter() {
            DatabaseManager.CreateParam("@TransactionId", transactionId)
        })
    End Sub


    ''' <summary>
    ''' Maps each of the seven fixed values to its quantity for the transaction, summed over both
    ''' directions. The map is prefilled with zeros so every key exists, and values outside these
    ''' seven are not counted.
    ''' </summary>
    Public Function GetDenominationsByTransactionId(transactionId As Integer) As Dictionary(Of Integer, Integer)
        Dim pieces As New Dictionary(Of Integer, Integer) From {
        {200, 0}, {100, 0}, {50, 0}, {20, 0}, {10, 0}, {5, 0}, {1, 0}
    }

        ' An aggregate without GROUP BY always yields one row; a SUM over no matching rows is
        ' NULL, and COALESCE turns it into 0, so Convert.ToInt32 never sees DBNull.
        Dim sql As String = "
            SELECT 
                COALESCE(SUM(CASE WHEN DENOMINATION_VALUE = 200 THEN QUANTITY END), 0) AS D200,
                COALESCE(SUM(CASE WHEN DENOMINATION_VALUE = 100 THEN QUANTITY END), 0) AS D100,
                COALESCE(SUM(CASE WHEN DENOMINATION_VALUE = 50 THEN QUANTITY END), 0) AS D50,
                COALESCE(SUM(CASE WHEN DENOMINATION_VALUE = 20 THEN QUANTITY END), 0) AS D20,
                COALESCE(SUM(CASE WHEN DENOMINATION_VALUE = 10 THEN QUANTITY END), 0) AS D10,
                COALESCE(SUM(CASE WHEN DENOMINATION_VALUE = 5 THEN QUANTITY END), 0) AS D5,
                COALESCE(SUM(CASE WHEN DENOMINATION_VALUE = 1 THEN QUANTITY END), 0) AS D1
            FROM TRANSACTION_DENOMINATIONS
            WHERE TRANSACTION_ID = @TransactionId"

        Using reader = DatabaseManager.ExecuteReader(sql, New SqlParameter() {
            DatabaseManager.CreateParam("@TransactionId", transactionId)
        })
            If reader.Read() Then
                pieces(200) = Convert.ToInt32(reader("D200"))
                pieces(100) = Convert.ToInt32(reader("D100"))
                pieces(50) = Convert.ToInt32(reader("D50"))
                pieces(20) = Convert.ToInt32(reader("D20"))
                pieces(10) = Convert.ToInt32(reader("D10"))
                pieces(5) = Convert.ToInt32(reader("D5"))
                pieces(1) = Convert.ToInt32(reader("D1"))
            End If
        End Using

        Return pieces
    End Function
    ''' <summary>
    ''' Nets each denomination over the transactions created in the range, giving incoming minus
    ''' outgoing quantity and that net times the value. For example, 5 in and 2 out of 100 give
    ''' TOTAL_QUANTITY 3 and TOTAL_AMOUNT 300; more out than in gives negative figures. The JOIN
    ''' counts only rows whose transaction exists in TRANSACTIONS.
    ''' </summary>
    Public Function GetTransactionDenominationsSummary(startDate As String, endDate As String) As DataTable
        Dim sql As String = "
            SELECT 
                td.DENOMINATION_VALUE AS DENOMINATION,
                SUM(CASE WHEN td.DIRECTION = 1 THEN td.QUANTITY ELSE 0 END) - 
                SUM(CASE WHEN td.DIRECTION = 2 THEN td.QUANTITY ELSE 0 END) AS TOTAL_QUANTITY,
                td.DENOMINATION_VALUE * (
                    SUM(CASE WHEN td.DIRECTION = 1 THEN td.QUANTITY ELSE 0 END) - 
                    SUM(CASE WHEN td.DIRECTION = 2 THEN td.QUANTITY ELSE 0 END)
                ) AS TOTAL_AMOUNT
            FROM TRANSACTION_DENOMINATIONS td
            JOIN TRANSACTIONS t ON td.TRANSACTION_ID = t.ID
            WHERE 
                (@StartDate IS NULL OR t.CREATED_AT >= @StartDate) AND 
                (@EndDate IS NULL OR CAST(t.CREATED_AT AS DATE) <= CAST(@EndDate AS DATE))
            GROUP BY td.DENOMINATION_VALUE
            ORDER BY td.DENOMINATION_VALUE DESC"

        ' An empty string leaves that bound open. Otherwise DateTime.Parse reads it in the current
        ' culture and throws on text it cannot parse. Both bounds are inclusive; the end bound
        ' counts the whole of its day, whatever time it carries.
        Dim prms As New List(Of SqlParameter) From {
        DatabaseManager.CreateParam("@StartDate", If(Not String.IsNullOrEmpty(startDate), DateTime.Parse(startDate), DBNull.Value)),
        DatabaseManager.CreateParam("@EndDate", If(Not String.IsNullOrEmpty(endDate), DateTime.Parse(endDate), DBNull.Value))
    }

        Return DatabaseManager.ExecuteDataTable(sql, prms)
    End Function

    ''' <summary>
    ''' Nets every row in the table, whatever its transaction or date: value times quantity is added
    ''' for direction 1, subtracted for direction 2, and other directions add nothing. For example,
    ''' 3 × 50 in and 1 × 20 out give 150 − 20 = 130.
    ''' </summary>
    Public Function GetTotalDenominationAmount() As Decimal
        Try
            Dim sql As String = "
                SELECT SUM(
                    CASE 
                        WHEN DIRECTION = 1 THEN DENOMINATION_VALUE * QUANTITY
                        WHEN DIRECTION = 2 THEN -DENOMINATION_VALUE * QUANTITY
                        ELSE 0 
                    END
                ) AS TOTAL_AMOUNT
                FROM TRANSACTION_DENOMINATIONS"

            Dim result = DatabaseManager.ExecuteScalar(sql, Nothing)
            ' A SUM over an empty table returns NULL, which arrives as DBNull and is reported as
            ' 0.
            Return If(result IsNot DBNull.Value, Convert.ToDecimal(result), 0)

        Catch ex As Exception
            ' Any failure is shown in a message box and turned into 0, so callers cannot tell a
            ' failed query from a zero balance.
            MessageBox.Show("حدث خطأ أثناء جلب إجمالي فئات النقدية: " & ex.Message)
            Return 0
        End Try
    End Function


    ''' <summary>
    ''' Like GetDenominations but covers both directions, with Direction read from each row, so
    ''' callers must split incoming from outgoing themselves.
    ''' </summary>
    Public Function GetAllDenominations(transactionId As Integer) As List(Of DenominationModel)
        Dim result As New List(Of DenominationModel)

        Dim sql As String = "
            SELECT DIRECTION, DENOMINATION_VALUE, QUANTITY 
            FROM TRANSACTION_DENOMINATIONS 
            WHERE TRANSACTION_ID = @TransactionId"

        Using reader = DatabaseManager.ExecuteReader(sql, New SqlParameter() {
            DatabaseManager.CreateParam("@TransactionId", transactionId)
        })
            While reader.Read()
                result.Add(New DenominationModel With {
                .TransactionId = transactionId,
                .Direction = Convert.ToInt32(reader("DIRECTION")),
                .DenominationValue = Convert.ToInt32(reader("DENOMINATION_VALUE")),
                .Quantity = Convert.ToInt32(reader("QUANTITY"))
            })
            End While
        End Using
        Return result
    End Function

End Class
