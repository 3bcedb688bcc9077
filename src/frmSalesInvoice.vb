Imports CashManager.BasicInfo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSalesInvoice
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form still releases its window handle and child controls
        ' even if disposing the component list throws.
        Try
            ' When disposing is False the call comes from the finalizer, so the managed component
            ' list must not be touched then; the Nothing check covers a form that never created
            ' any components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NUM_INSTALLMENT_MONTHS As Guna.UI2.WinForms.Guna2NumericUpDown
    Friend WithEvents Label9 As Label
    Friend WithEvents BTN_PREV As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents BTN_NEXT As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents CHK_ADD_QUANTITY_IF_EXISTS As Bunifu.UI.WinForms.BunifuCheckBox
    Friend WithEvents Label2 As Label

    ' متغير لتخزين بيانات كل صف في الشبكة
    ' (يفضل تعريفه في التصميم أو في مكان عام)

    ' (1. تعريف متغير جديد لتخزين الاقتراحات)

    Private selectedRow As DataGridViewRow ' This variable will store the selected row
End Class
