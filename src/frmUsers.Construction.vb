Imports System.ComponentModel
Partial Public Class frmUsers
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private _viewModel As New UserViewModel()

    Private SelectedCustomers As New List(Of Integer)
    Private SelectedAccounts As New List(Of Integer)
    Private SelectedStores As New List(Of Integer)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call, not when disposing is
            ' False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is still disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
