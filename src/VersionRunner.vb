' Brings a database up to the app version by applying, in version order, each catalog package
' above the version recorded for this connection string. All packages run over one connection that
' holds a server-wide application lock. Each package runs in its own transaction and is recorded
' in LocalStateStore as soon as it commits.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Linq

Public Class VersionRunner
    Private ReadOnly _connStr As String
    Private ReadOnly _state As LocalStateStore

    Public Sub New(connStr As String, appName As String)
        _connStr = connStr
        _state = New LocalStateStore(appName)
    End Sub

    Public Sub Run(appVersion As String)
        Dim cur = _state.GetLastApplied(_connStr) ' مثل "0.0.0" أو "1.2.7"
        Dim toApply = MigrationsCatalog.All _
            .Where(Function(m) Semver.Cmp(m.TargetVersion, cur) > 0 AndAlso
                               Semver.Cmp(m.TargetVersion, appVersion) <= 0) _
            .OrderBy(Function(m) m.TargetVersion, Comparer(Of String).Create(AddressOf Semver.Cmp)) _
            .ToList()

        If toApply.Count = 0 Then Return

        Using conn As New SqlConnection(_connStr)
            conn.Open()
            ' قفل جلسة على مستوى السيرفر (يمنع التعارض)
            Using lockCmd As New SqlCommand("EXEC sp_getapplock @r,'Exclusive','Session',600;", conn)
                lockCmd.Parameters.AddWithValue("@r", "CM_DB_MIGRATE")
                lockCmd.ExecuteNonQuery()
            End Using

            For Each pkg In toApply
                Using tx = conn.BeginTransaction()
                    Try
                        For Each batch In MigrationsCatalog.SplitByGo(pkg.SqlText)
                            Using cmd As New SqlCommand(batch, conn, tx)
                                cmd.CommandTimeout = 240
                                cmd.ExecuteNonQuery()
                            End Using
                        Next
                        tx.Commit()
                    Catch ex As Exception
                        tx.Rollback()
                        Throw New ApplicationException($"DB update to {pkg.TargetVersion} failed: {ex.Message}", ex)
                    End Try
                    ' بعد النجاح: سجل النسخة محليًا
                    _state.SetLastApplied(_connStr, pkg.TargetVersion)
                End Using
            Next
        End Using
    End Sub

End Class
