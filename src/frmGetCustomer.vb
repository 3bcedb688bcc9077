' Designer-generated partial form class that declares date pickers, an active toggle, a notes box
' and fields for one customer's values, plus view models for customers and transactions. Its
' Dispose releases the designer's component container before the base form cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmGetCustomer
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents END_DATE As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Label13 As Label
    Friend WithEvents START_DATE As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Label14 As Label
    Friend WithEvents CHK_IS_ACTIVE As Bunifu.UI.WinForms.BunifuToggleSwitch2
    Friend WithEvents Label16 As Label
    Friend WithEvents TXT_NOTES As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label15 As Label

    ''' <summary>
    ''' ReadOnly, so it can be assigned only in a constructor or initializer.
    ''' </summary>
    Private ReadOnly _viewModel As CustomerViewModel
    Private selectedCustomerCode As String
    Private selectedCustomerName As String
    Private selectedCustomerPhone As String
    Private selectedBalance As String
    Private selectedNotes As String
    Private selectedIsExternal As Boolean
    Private selectedIsActive As Boolean
    Private customerData As DataTable
    ''' <summary>
    ''' Created with each form instance by its initializer.
    ''' </summary>
    Private transactionViewModel As New TransactionViewModel

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            ' When disposing is False, the call comes from finalization and managed components are
            ' left alone. The container is Nothing if the designer created none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
