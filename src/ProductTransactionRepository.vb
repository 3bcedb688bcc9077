' Adds, lists, updates and deletes rows of the PRODUCT_TRANSACTIONS table. InsertTransaction runs
' its command directly on the connection taken once in the constructor, and never opens or closes
' it, so that connection must already be open when it is called. GetAll, Update and Delete go
' through DatabaseManager helpers instead. GetAll joins the product, unit, store and reason
' tables. Update and Delete report success as whether any row matched the ID.
Imports System.Data.SqlClient

Public Class ProductTransactionRepository

    ''' <summary>
    ''' Held for the life of the repository, used only by InsertTransaction, and never disposed
    ''' here.
    ''' </summary>
    Private ReadOnly conn As SqlConnection

    Public Sub New()
        ' Fetched once here, so every insert made through this instance shares the same connection
        ' object.
        conn = DatabaseConnection.GetInstance()
    End Sub

    ' ==========================================
    ' إضافة حركة مخزنية جديدة
    ' ==========================================
    Public Sub InsertTransaction(transaction As ProductTransactionModel)
        ' The column list and the VALUES list must stay in the same order. ID and STOCK_QUANTITY
        ' are not written, so their values are left to the database.
        Dim query As String = "
            INSERT INTO PRODUCT_TRANSACTIONS
            (PRODUCT_CODE, REASON_CODE, UNIT_CODE, STORE_CODE, BASE_QUANTITY, QUANTITY, REF_ID, CREATED_AT, NOTES)
            VALUES
            (@PRODUCT_CODE, @REASON_CODE, @UNIT_CODE, @STORE_CODE, @BASE_QUANTITY, @QUANTITY, @REF_ID, @CREATED_AT, @NOTES)
        "

        ' Using disposes only the command; the shared connection stays as it was.
        Using cmd As New SqlCommand(query, conn)

            cmd.Parameters.AddWithValue("@PRODUCT_CODE", transaction.PRODUCT_CODE)
            cmd.Parameters.AddWithValue("@REASON_CODE", transaction.REASON_CODE)
            cmd.Parameters.AddWithValue("@UNIT_CODE", transaction.UNIT_CODE)
            cmd.Parameters.AddWithValue("@STORE_CODE", transaction.STORE_CODE)
            ' BASE_QUANTITY and QUANTITY are stored exactly as given, with no conversion between
            ' them in this method.
            cmd.Parameters.AddWithValue("@BASE_QUANTITY", transaction.BASE_QUANTITY)
            cmd.Parameters.AddWithValue("@QUANTITY", transaction.QUANTITY)
            ' A missing REF_ID is sent as DBNull so the column stores NULL; for example REF_ID =
            ' Nothing stores NULL, while REF_ID = 42 stores 42.
            cmd.Parameters.AddWithValue("@REF_ID", If(transaction.REF_ID.HasValue, transaction.REF_ID.Value, DBNull.Value))
            cmd.Parameters.AddWithValue("@CREATED_AT", transaction.CREATED_AT)
            cmd.Parameters.AddWithValue("@NOTES", transaction.NOTES)

            ' The affected-row count is ignored, so a database error reaches the caller as an
            ' exception rather than a return value.
            cmd.ExecuteNonQuery()

        End Using
    End Sub

    ' ==========================================
    ' جلب جميع الحركات مع ربطها بجداول المنتجات والوحدات والمخازن والأسباب
    ' ==========================================
    Public Function GetAll() As DataTable
        ' The LEFT JOINs keep a transaction even when a code has no match, leaving that name
        ' column null. Rows come newest first by CREATED_AT.
        Dim query As String = "
        SELECT 
            T.ID,
            T.PRODUCT_CODE, P.PRODUCT_NAME,
            T.REASON_CODE, R.REASON_NAME, R.TYPE_CODE ,
            T.UNIT_CODE , U.UNIT_NAME,
            T.BASE_QUANTITY,
            T.QUANTITY,
            T.STOCK_QUANTITY,
            T.STORE_CODE , ST.STORE_NAME,
            T.REF_ID,
            T.CREATED_AT,
            T.NOTES
        FROM PRODUCT_TRANSACTIONS T
        LEFT JOIN PRODUCTS P ON T.PRODUCT_CODE = P.PRODUCT_CODE
        LEFT JOIN PRODUCT_UNITS U ON T.UNIT_CODE = U.UNIT_CODE
        LEFT JOIN PRODUCT_STORE ST ON T.STORE_CODE = ST.STORE_CODE
        LEFT JOIN PRODUCT_TRANSACTION_REASONS R ON T.REASON_CODE = R.REASON_CODE
        ORDER BY T.CREATED_AT DESC"

        ' Nothing is passed for the parameters because the query has none.
        Return DatabaseManager.ExecuteDataTable(query, Nothing)
    End Function

    ' ==========================================
    ' تحديث حركة مخزنية
    ' ==========================================
    Public Function Update(transaction As ProductTransactionModel) As Boolean
        ' Every column except ID and STOCK_QUANTITY is overwritten, so the model must be fully
        ' filled. The TRANS_TYPE_CODE line is an SQL comment and has no effect.
        Dim query As String = "
            UPDATE PRODUCT_TRANSACTIONS
            SET 
                PRODUCT_CODE = @PRODUCT_CODE,
               -- TRANS_TYPE_CODE = @TRANS_TYPE_CODE,
                REASON_CODE = @REASON_CODE,
                UNIT_CODE = @UNIT_CODE,
                BASE_QUANTITY = @BASE_QUANTITY,
                QUANTITY = @QUANTITY,
                REF_ID = @REF_ID,
                STORE_CODE = @STORE_CODE,
                CREATED_AT = @CREATED_AT,
                NOTES = @NOTES
            WHERE ID = @ID
        "

        ' Builds explicit SqlParameter objects instead of AddWithValue, with the same DBNull
        ' mapping for a missing REF_ID as in the insert.
        Dim parameters As New List(Of SqlParameter) From {
            New SqlParameter("@PRODUCT_CODE", transaction.PRODUCT_CODE),
            New SqlParameter("@REASON_CODE", transaction.REASON_CODE),
            New SqlParameter("@UNIT_CODE", transaction.UNIT_CODE),
            New SqlParameter("@BASE_QUANTITY", transaction.BASE_QUANTITY),
            New SqlParameter("@QUANTITY", transaction.QUANTITY),
             New SqlParameter("@REF_ID", If(transaction.REF_ID.HasValue, transaction.REF_ID.Value, DBNull.Value)),
            New SqlParameter("@STORE_CODE", transaction.STORE_CODE),
            New SqlParameter("@CREATED_AT", transaction.CREATED_AT),
            New SqlParameter("@NOTES", transaction.NOTES),
            New SqlParameter("@ID", transaction.ID)
        }

        Dim affectedRows = DatabaseManager.ExecuteNonQuery(query, parameters)
        ' An ID that matches no row gives False rather than an exception.
        Return affectedRows > 0
    End Function

    ' ==========================================
    ' حذف حركة مخزنية
    ' ==========================================
    Public Function Delete(transId As Integer) As Boolean
        Dim query As String = "DELETE FROM PRODUCT_TRANSACTIONS WHERE ID = @ID"
        Dim affectedRows = DatabaseManager.ExecuteNonQuery(query, New SqlParameter("@ID", transId))
        ' Same rule as Update: False means no row had this ID.
        Return affectedRows > 0
    End Function

End Class
