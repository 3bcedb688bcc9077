<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmProducts
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents COMBO_CATEGORY_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents BTN_GET_ACCOUNT As Label
    Friend WithEvents TXT_PRODUCT_CODE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents Guna2ControlBox1 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Guna2ControlBox3 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Guna2ControlBox2 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Label7 As Label
    Friend WithEvents BunifuDragControl1 As Bunifu.Framework.UI.BunifuDragControl
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents TXT_PRODUCT_NAME As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TXT_BARCODE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents TXT_PROFIT_MARGIN As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents TXT_YEAR As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents COMBO_SIZE_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label18 As Label
    Friend WithEvents COMBO_MATERIAL_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label17 As Label
    Friend WithEvents TXT_MODEL As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents COMBO_COUNTRY_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label15 As Label
    Friend WithEvents COMBO_COLOR_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label14 As Label
    Friend WithEvents COMBO_BRAND_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label13 As Label
    Friend WithEvents TXT_MAX_QTY As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents TXT_MIN_QTY As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents TXT_ALT_PRICE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents TXT_WHOLESALE_PRICE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TXT_RETAIL_PRICE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TXT_BUY_PRICE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents COMBO_UNIT_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label3 As Label
    Friend WithEvents TXT_DESCRIPTION As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents CHK_IS_ACTIVE As Bunifu.UI.WinForms.BunifuToggleSwitch2
    Friend WithEvents PanelControlData As Panel
    Friend WithEvents BTN_SAVE As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents DataGridResult As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents BTN_DELETE As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents BTN_CANCEL As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents BTN_UPDATE As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Label6 As Label
    Friend WithEvents COMBO_STORE_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents btn_GenerateUniqueBarcode As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents DataGridOpeningBalance As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents Label23 As Label

    Private unitDataTable As DataTable
End Class
