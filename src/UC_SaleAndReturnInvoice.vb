Imports System.ComponentModel
Imports Guna.UI2.WinForms
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports Bunifu.UI.WinForms


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class UC_SaleAndReturnInvoice
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TXT_SEARCH_INVOICE_ID As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents LAB_FORM_TITLE As Label
    Friend WithEvents TXT_INVOICE_ID As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents BunifuDragControl1 As Bunifu.Framework.UI.BunifuDragControl
    Friend WithEvents BTN_LOAD_OLD_INVOICE As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton

    '----- Member Variables (Kept here for shared scope) -----
    Private selectedRow As DataGridViewRow
    ' Added a guard to prevent processing events during programmatic grid updates

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, and managed objects must
            ' not be touched. components is Nothing when the designer added no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs in Finally so base cleanup still happens if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
