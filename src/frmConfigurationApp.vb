' Declares the controls and state of a settings form whose grouped inputs set label size, margin,
' spacing and point sizes, choose which fields to show, and pick balance options. It also declares
' a preview picture box and a dialogs toggle. The form-lifetime state is a settings model, a label
' template, a sample item, a ready flag and a logo path.
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConfigurationApp
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is declared WithEvents, so handlers bound with Handles follow the field,
    ''' and assigning a new control to it rewires those handlers.
    ''' </summary>
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label26 As Label
    Friend WithEvents cmbKind As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label28 As Label
    Friend WithEvents chkStoreName As CheckBox
    Friend WithEvents chkPhone As CheckBox
    Friend WithEvents chkName As CheckBox
    Friend WithEvents chkPrice As CheckBox
    Friend WithEvents chkCode As CheckBox
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents cmbPricePos As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label33 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents numPricePt As NumericUpDown
    Friend WithEvents numCodePt As NumericUpDown
    Friend WithEvents numNamePt As NumericUpDown
    Friend WithEvents numStorePt As NumericUpDown
    Friend WithEvents numSpace As NumericUpDown
    Friend WithEvents numBC_Wpct As NumericUpDown
    Friend WithEvents numBC_H As NumericUpDown
    Friend WithEvents numMargin As NumericUpDown
    Friend WithEvents numH As NumericUpDown
    Friend WithEvents numW As NumericUpDown
    Friend WithEvents picPreview As PictureBox
    Friend WithEvents ToggleSwitchEnableDialogs As Bunifu.UI.WinForms.BunifuToggleSwitch2
    Friend WithEvents Label35 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents chk_AccountOutBalanceAfter As CheckBox
    Friend WithEvents chk_AccountOutBalanceBefore As CheckBox
    Friend WithEvents chk_AccountInBalanceAfter As CheckBox
    Friend WithEvents chk_AccountInBalanceBefore As CheckBox
    Friend WithEvents chk_CustomerBalanceAfter As CheckBox

    ' نخزن كل الإعدادات طوال عمر الفورم
    Private _settings As SettingsModel
    Private _tmpl As LabelTemplate
    Private _sample As LabelItem
    ''' <summary>
    ''' Visual Basic starts this Boolean as False, so it reads False until code sets it.
    ''' </summary>
    Private _isReady As Boolean
    ''' <summary>
    ''' Holds Nothing until a path is assigned, so readers must allow for an unset value.
    ''' </summary>
    Private selectedLogoPath As String

End Class
