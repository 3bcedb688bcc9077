' Designer-side declarations for a users form: permission checkboxes grouped by area, account and
' store dropdowns with add buttons and flow panels, plus private fields holding the currently
' selected user and three data tables.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmUsers
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method of this partial class bind to these controls' events with a
    ''' Handles clause.
    ''' </summary>
    Friend WithEvents BtnAddAccount As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents COMBO_ACCOUNT As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label5 As Label
    Friend WithEvents FlowLayoutPanelAccounts As FlowLayoutPanel
    ''' <summary>
    ''' The name prefixes sort these checkboxes into Accounts, Settings and System areas.
    ''' </summary>
    Friend WithEvents ChkAccountsSearch As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents ChkAccountsAdd As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents ChkAccountsView As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents ChkAccountsDelete As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents ChkAccountsEdit As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents ChkSystemCashSettings As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents ChkSettingsCheckUpdates As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents ChkSettingsRestoreBackup As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents ChkSettingsBackup As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents ChkSettingsAddExpenseType As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents ChkSettingsAddAccountType As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents ChkSettingsUserSessions As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents ChkSettingsAddUser As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents COMBO_STORE_DEFAULT As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label7 As Label
    Friend WithEvents BtnAddStore As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents COMBO_STORE_CUSTOME As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label6 As Label
    Friend WithEvents FlowLayoutPanelStores As FlowLayoutPanel

    ''' <summary>
    ''' The selected user is kept as plain strings and one flag, which start as Nothing or False
    ''' until assigned, so any reader must handle the unset case.
    ''' </summary>
    Private selectedUserID As String
    Private selectedUserName As String
    Private selectedPremissonsJson As String
    Private selectedIsAdmin As Boolean

    ''' <summary>
    ''' These DataTable fields are Nothing until assigned, so using one before it is filled throws a
    ''' NullReferenceException.
    ''' </summary>
    Private customerTable As DataTable
    Private accountTable As DataTable
    Private storeTable As DataTable

End Class
