' Part of a Windows Forms form that disposes its designer component container and declares private
' fields for an accounts DataTable and for a selected account's code, limits, name, dates, notes,
' balance, type code, percentage and flags.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGetAccount
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call (disposing True) and only
            ' when the container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base Form disposal still runs even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private accountsTable As DataTable
    Private selectedAccountCode As String
    Private selectedMonthlyLimit As String
    Private selectedDailyLimit As String
    Private selectedAccountName As String
    Private selectedBasicMonthlyLimit As String
    Private selectedRenewDate As String
    Private selectedNotes As String
    ''' <summary>
    ''' The balance is kept as a Decimal, while the limits above are kept as strings.
    ''' </summary>
    Private selectedCurrentBalance As Decimal
    Private selectedAccountTypeCode As Integer
    Private ProfitPercentage As Double
    Private selectedIsCashAccount As Boolean
    Private selectedIsActive As Boolean
    Private selectedIsVirtual As Boolean

End Class
