Imports System.ComponentModel

Imports System.Threading
Imports Bunifu.UI.WinForms
Imports Guna.UI2.WinForms
Imports Bunifu.Framework.UI
Imports Bunifu.Framework.Lib


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmTransactionLite
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container that the Windows Forms designer pattern uses to gather non-control components, so
    ''' that they are disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so methods of this class can bind to its events
    ''' with a Handles clause. Each is Friend, so other code in the same assembly can reach it.
    ''' </summary>
    Friend WithEvents Label3 As Label
    Friend WithEvents LAB_CURRENT_BALANCE_CUSTOMER As Label
    Friend WithEvents TXT_CUSTOMER_BALANCE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents BunifuShapes3 As Bunifu.UI.WinForms.BunifuShapes
    Friend WithEvents COMBO_ACCOUNT_FROM_OUT As Bunifu.UI.WinForms.BunifuDropdown
    ''' <summary>
    ''' BTN_GET_ACCOUNT_TO is a plain Label, like BTN_GET_ACCOUNT and BTN_GET_CUSTOMER, so it
    ''' responds only through Label events such as Click and has no button behaviour of its own.
    ''' </summary>
    Friend WithEvents BTN_GET_ACCOUNT_TO As Label
    Friend WithEvents BTN_REST As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents LOADER As Bunifu.UI.WinForms.BunifuLoader
    Friend WithEvents Label10 As Label
    Friend WithEvents COMBO_ACCOUNT As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents COMBO_CUSTOMER As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents BunifuShapes2 As Bunifu.UI.WinForms.BunifuShapes
    Friend WithEvents TXT_TOTAL As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_MONTHLY_LIMIT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_CURRENT_BALANCE_ACCOUNT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents LAB_MONTHLY_LIMIT As Label
    Friend WithEvents LAB_CURRENT_BALANCE As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents BTN_GET_ACCOUNT As Label
    Friend WithEvents TXT_NOTE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents BTN_GET_CUSTOMER As Label
    Friend WithEvents DATE_TIME As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents TXT_AMOUNT_IN As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_PROFIT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents LAB_PROFIT_TITLE As Label
    Friend WithEvents BunifuShapes1 As Bunifu.UI.WinForms.BunifuShapes
    Friend WithEvents Label15 As Label
    Friend WithEvents BunifuDragControl1 As Bunifu.Framework.UI.BunifuDragControl
    Friend WithEvents TXT_AMOUNT_OUT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents TXT_MIZAN As Guna.UI2.WinForms.Guna2TextBox

    ''' <summary>
    ''' Both cash-account flags start as False, the Boolean default, and stay False until code sets
    ''' them. Any check made before that sees False.
    ''' </summary>
    Private IS_CASH_ACCOUNT_1 As Boolean

    Private IS_CASH_ACCOUNT_2 As Boolean
    ''' <summary>
    ''' At class level, Dim declares a Private field; this one starts at 0 until it is set.
    ''' </summary>
    Dim selectedIdTransaction As Integer
    ''' <summary>
    ''' Holds Nothing until a row is assigned, so any code that reads it must first handle the unset
    ''' case.
    ''' </summary>
    Dim selectedRow As DataGridViewRow
    ' Variable to store the transaction amount
    Private searchCriteria As TransactionSearchCriteria
    ''' <summary>
    ''' Like any String field, it starts as Nothing and stays that way until it is assigned.
    ''' </summary>
    Private _currentBatchGuid As String

End Class
