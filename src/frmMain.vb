' Declares the main form's controls, which show incoming and outgoing totals with progress bars,
' plus three non-control fields that hold a button, a statistics model and a reminder service.
Imports CashManager.Services
Imports Guna.UI2.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers for these controls' events be attached with a Handles clause.
    ''' </summary>
    Friend WithEvents Guna2PictureBox2 As Guna.UI2.WinForms.Guna2PictureBox
    Friend WithEvents LAB_TOTAL_OUT_GOING As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ProgressBarOutgoing As Guna.UI2.WinForms.Guna2ProgressBar
    Friend WithEvents Guna2GradientPanel1 As Guna.UI2.WinForms.Guna2GradientPanel
    Friend WithEvents Guna2PictureBox1 As Guna.UI2.WinForms.Guna2PictureBox
    Friend WithEvents LAB_TOTAL_INCOME As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents ProgressBarIncome As Guna.UI2.WinForms.Guna2ProgressBar
    Friend WithEvents Panel1 As Panel
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents BTN_CUSTOMER_PROFIT As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents BTN_STORES As Bunifu.Framework.UI.BunifuImageButton

    ''' <summary>
    ''' Typed as Guna2Button, so it can reference BTN_CUSTOMER_PROFIT but not the Bunifu image
    ''' button BTN_STORES.
    ''' </summary>
    Private clickedButton As Guna2Button
    Private statisticsModel As StatisticsModel
    ''' <summary>
    ''' Public, unlike the two fields above, so code outside the form can read or replace this
    ''' ReminderService instance.
    ''' </summary>
    Public zikrService As ReminderService

End Class
