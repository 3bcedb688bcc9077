' Lists schema migrations as packages that pair a target version with a SQL Server script, and
' splits a script into batches at its GO lines. VersionRunner reads All and keeps the packages
' above the recorded version and up to the app version. It sorts them with Semver.Cmp and runs
' each batch that SplitByGo yields, in order. Each script guards its additions with COL_LENGTH or
' system catalog checks, so they are skipped when already present. Each batch wraps its work in
' its own TRY/CATCH transaction that rolls back and rethrows on error.
Imports System
Imports System.Collections.Generic
Imports System.Text

''' <summary>
''' One schema step: the version it brings the database to, and a script that may hold several
''' batches separated by GO lines.
''' </summary>
Public Class MigrationPackage
    ''' <summary>
    ''' Compared with Semver.Cmp, so every dot-separated part must be an integer.
    ''' </summary>
    Public Property TargetVersion As String
    Public Property SqlText As String
End Class

Public Module MigrationsCatalog
    ''' <summary>
    ''' Builds a new list on every read, so callers may filter or reorder it without affecting later
    ''' reads. The entries are not in version order (1.2.8 comes last), so consumers have to sort
    ''' them, as VersionRunner does.
    ''' </summary>
    Public ReadOnly Property All As List(Of MigrationPackage)
        Get
            Return New List(Of MigrationPackage) From {
                        New MigrationPackage With {
                            .TargetVersion = "2.1.7.1",
                            .SqlText =
"
/* v2.1.7.1 - Step 1: Add columns only */
BEGIN TRY
  BEGIN TRAN;

  -- NOTES كـ NVARCHAR(MAX) لدعم العربي
  IF COL_LENGTH('dbo.CUSTOMER_CODE','NOTES') IS NULL
  BEGIN
    ALTER TABLE dbo.CUSTOMER_CODE
      ADD NOTES NVARCHAR(MAX) NULL;
  END
  ELSE
  BEGIN
    -- لو كانت VARCHAR/TEXT حوّلها إلى NVARCHAR
    DECLARE @isNVar BIT = CASE WHEN EXISTS (
      SELECT 1
      FROM sys.columns c
      JOIN sys.types t ON c.user_type_id = t.user_type_id
      WHERE c.object_id = OBJECT_ID('dbo.CUSTOMER_CODE')
        AND c.name = 'NOTES'
        AND t.name = 'nvarchar'
    ) THEN 1 ELSE 0 END;

    IF @isNVar = 0
      ALTER TABLE dbo.CUSTOMER_CODE ALTER COLUMN NOTES NVARCHAR(MAX) NULL;
  END;

  -- IS_ACTIVE كـ BIT
  IF COL_LENGTH('dbo.CUSTOMER_CODE','IS_ACTIVE') IS NULL
  BEGIN
    ALTER TABLE dbo.CUSTOMER_CODE
      ADD IS_ACTIVE BIT NULL; -- هنظبطها في الخطوة الجاية
  END;

  COMMIT TRAN;
END TRY
BEGIN CATCH
  IF @@TRANCOUNT > 0 ROLLBACK TRAN;
  THROW;
END CATCH;
GO

/* v2.1.7.1 - Step 2: Work that references the new columns */
BEGIN TRY
  BEGIN TRAN;

  -- ظبط القيم NULL إلى 1
  IF COL_LENGTH('dbo.CUSTOMER_CODE','IS_ACTIVE') IS NOT NULL
  BEGIN
    UPDATE dbo.CUSTOMER_CODE SET IS_ACTIVE = 1 WHERE IS_ACTIVE IS NULL;

    -- ضيف Default(1) لو مش موجود
    IF NOT EXISTS (
      SELECT 1
      FROM sys.default_constraints dc
      JOIN sys.columns c
        ON c.object_id = OBJECT_ID('dbo.CUSTOMER_CODE') AND c.column_id = dc.parent_column_id
      WHERE dc.parent_object_id = OBJECT_ID('dbo.CUSTOMER_CODE')
        AND c.name = 'IS_ACTIVE'
    )
      ALTER TABLE dbo.CUSTOMER_CODE
        ADD CONSTRAINT DF_CUSTOMER_CODE_IS_ACTIVE DEFAULT(1) FOR IS_ACTIVE;

    -- خليها NOT NULL بعد ما صفّرنا الـ NULLs
    ALTER TABLE dbo.CUSTOMER_CODE
      ALTER COLUMN IS_ACTIVE BIT NOT NULL;
  END;

  COMMIT TRAN;
END TRY
BEGIN CATCH
  IF @@TRANCOUNT > 0 ROLLBACK TRAN;
  THROW;
END CATCH;
GO

/* v2.1.7.1 - Step 3: Optional verification */
SELECT TOP (10) NOTES, IS_ACTIVE
FROM dbo.CUSTOMER_CODE
ORDER BY (SELECT 1);


"
                                                        },
                        New MigrationPackage With {
                               .TargetVersion = "2.1.7.2",
                               .SqlText =
"
/* STEP 1: Add column STORE_CODE (as NULL first) */
BEGIN TRY
  BEGIN TRAN;

  IF COL_LENGTH('dbo.CUSTOMER_CODE','STORE_CODE') IS NULL
    ALTER TABLE dbo.CUSTOMER_CODE ADD STORE_CODE INT NULL;

  IF COL_LENGTH('dbo.ACCOUNT_CODE','STORE_CODE') IS NULL
    ALTER TABLE dbo.ACCOUNT_CODE  ADD STORE_CODE INT NULL;

  IF COL_LENGTH('dbo.TRANSACTIONS','STORE_CODE') IS NULL
    ALTER TABLE dbo.TRANSACTIONS  ADD STORE_CODE INT NULL;

  COMMIT TRAN;
END TRY
BEGIN CATCH
  IF @@TRANCOUNT > 0 ROLLBACK TRAN;
  THROW;
END CATCH;
GO

/* STEP 2: Update existing NULLs to 0 and add DEFAULT constraints (0) if missing */
BEGIN TRY
  BEGIN TRAN;

  /* CUSTOMER_CODE */
  IF COL_LENGTH('dbo.CUSTOMER_CODE','STORE_CODE') IS NOT NULL
  BEGIN
    UPDATE dbo.CUSTOMER_CODE SET STORE_CODE = 0 WHERE STORE_CODE IS NULL;

    IF NOT EXISTS (
      SELECT 1
      FROM sys.default_constraints dc
      JOIN sys.columns c
        ON c.object_id = OBJECT_ID('dbo.CUSTOMER_CODE') AND c.column_id = dc.parent_column_id
      WHERE dc.parent_object_id = OBJECT_ID('dbo.CUSTOMER_CODE')
        AND c.name = 'STORE_CODE'
    )
      ALTER TABLE dbo.CUSTOMER_CODE
        ADD CONSTRAINT DF_CUSTOMER_CODE_STORE_CODE DEFAULT(0) FOR STORE_CODE;
  END

  /* ACCOUNT_CODE */
  IF COL_LENGTH('dbo.ACCOUNT_CODE','STORE_CODE') IS NOT NULL
  BEGIN
    UPDATE dbo.ACCOUNT_CODE SET STORE_CODE = 0 WHERE STORE_CODE IS NULL;

    IF NOT EXISTS (
      SELECT 1
      FROM sys.default_constraints dc
      JOIN sys.columns c
        ON c.object_id = OBJECT_ID('dbo.ACCOUNT_CODE') AND c.column_id = dc.parent_column_id
      WHERE dc.parent_object_id = OBJECT_ID('dbo.ACCOUNT_CODE')
        AND c.name = 'STORE_CODE'
    )
      ALTER TABLE dbo.ACCOUNT_CODE
        ADD CONSTRAINT DF_ACCOUNT_CODE_STORE_CODE DEFAULT(0) FOR STORE_CODE;
  END

  /* TRANSACTIONS */
  IF COL_LENGTH('dbo.TRANSACTIONS','STORE_CODE') IS NOT NULL
  BEGIN
    UPDATE dbo.TRANSACTIONS SET STORE_CODE = 0 WHERE STORE_CODE IS NULL;

    IF NOT EXISTS (
      SELECT 1
      FROM sys.default_constraints dc
      JOIN sys.columns c
        ON c.object_id = OBJECT_ID('dbo.TRANSACTIONS') AND c.column_id = dc.parent_column_id
      WHERE dc.parent_object_id = OBJECT_ID('dbo.TRANSACTIONS')
        AND c.name = 'STORE_CODE'
    )
      ALTER TABLE dbo.TRANSACTIONS
        ADD CONSTRAINT DF_TRANSACTIONS_STORE_CODE DEFAULT(0) FOR STORE_CODE;
  END

  COMMIT TRAN;
END TRY
BEGIN CATCH
  IF @@TRANCOUNT > 0 ROLLBACK TRAN;
  THROW;
END CATCH;
GO

/* STEP 3 (اختياري): تأكيد سريع */
SELECT TOP (5) 'CUSTOMER_CODE' AS TBL, STORE_CODE FROM dbo.CUSTOMER_CODE
UNION ALL
SELECT TOP (5) 'ACCOUNT_CODE'  AS TBL, STORE_CODE FROM dbo.ACCOUNT_CODE
UNION ALL
SELECT TOP (5) 'TRANSACTIONS'  AS TBL, STORE_CODE FROM dbo.TRANSACTIONS;

"
                                                       },
                        New MigrationPackage With {
                               .TargetVersion = "1.2.8",
                               .SqlText =
"
"
                                                       }
            }
        End Get
    End Property

    ''' <summary>
    ''' Converts CRLF to LF, then treats any line that reads GO after trimming, in any case, as a
    ''' separator. Lines are rejoined with Environment.NewLine. Example: "A\r\nGO\r\nB" gives "A"
    ''' and "B", each ending in a newline. A zero-length buffer is skipped, so a leading or doubled
    ''' GO adds no batch, but blank lines still form one; the 1.2.8 script becomes a single batch of
    ''' line breaks. "GO 2" or "GO;" are not separators and stay in the SQL.
    ''' </summary>
    Public Function SplitByGo(sql As String) As List(Of String)
        ' vbLf(0) is the line-feed Char that String.Split takes.
        Dim lines = sql.Replace(vbCrLf, vbLf).Split({vbLf(0)})
        Dim batches As New List(Of String)()
        Dim sb As New StringBuilder()
        For Each line In lines
            If line.Trim().ToUpper() = "GO" Then
                If sb.Length > 0 Then
                    batches.Add(sb.ToString())
                    sb.Clear()
                End If
            Else
                sb.AppendLine(line)
            End If
        Next
        ' Text after the last GO, or a script with no GO at all, becomes the final batch.
        If sb.Length > 0 Then batches.Add(sb.ToString())
        Return batches
    End Function
End Module
