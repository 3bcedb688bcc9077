''' <summary>
''' Brings the database schema up to date by running migration steps in list order and recording
''' each one in DB_MIGRATIONS. A step's version is its 1-based position in Migrations, so new steps
''' go at the end and existing steps must keep their place.
''' </summary>
Public Class MigrationManager

    Private Shared ReadOnly Migrations As New List(Of Action(Of DatabaseManager)) From {
        AddressOf Migration_1_AddNewColumn,
        AddressOf Migration_2_CreateNewTable,
        AddressOf Migration_3_ChangeColumnType}
        ' أضف هنا أي موجريشن جديد

    Public Shared Sub ApplyPendingMigrations()
        Dim currentVersion = GetLastAppliedVersion()
        Dim latestVersion = Migrations.Count

        ' With version 1 recorded and three steps, this runs versions 2 and 3. Each version is
        ' recorded only after its step returns, so a failing step stops the loop and runs again on
        ' the next call.
        For version As Integer = currentVersion + 1 To latestVersion
            Migrations(version - 1).Invoke(Nothing)
            RecordMigration(version)
        Next
    End Sub

    Private Shared Function GetLastAppliedVersion() As Integer
        Dim dt = DatabaseManager.ExecuteDataTable("SELECT MAX(VERSION_CODE) FROM DB_MIGRATIONS", Nothing)
        ' MAX over an empty table still returns one row holding NULL, which maps to 0 so that
        ' every step runs.
        If dt.Rows.Count = 0 OrElse dt.Rows(0)(0) Is DBNull.Value Then
            Return 0
        Else
            Return Convert.ToInt32(dt.Rows(0)(0))
        End If
    End Function

    Private Shared Sub RecordMigration(version As Integer)
        DatabaseManager.ExecuteNonQuery("INSERT INTO DB_MIGRATIONS (VERSION_CODE) VALUES (@ver)",
                                        New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@ver", version)})
    End Sub

    '================== Migration Steps ==================

    Private Shared Sub Migration_1_AddNewColumn(db As DatabaseManager)
        DatabaseManager.ExecuteNonQuery("ALTER TABLE CUSTOMER_CODE ADD NATIONAL_ID NVARCHAR(50) NULL", Nothing)
    End Sub

    Private Shared Sub Migration_2_CreateNewTable(db As DatabaseManager)
        DatabaseManager.ExecuteNonQuery("
            CREATE TABLE PRODUCT_CATEGORIES (
                ID INT IDENTITY PRIMARY KEY,
                CATEGORY_NAME NVARCHAR(100) NOT NULL
            )
        ", Nothing)
    End Sub

    Private Shared Sub Migration_3_ChangeColumnType(db As DatabaseManager)
        DatabaseManager.ExecuteNonQuery("ALTER TABLE TRANSACTIONS ALTER COLUMN NOTES NVARCHAR(500)", Nothing)
    End Sub

End Class
