Imports System.ComponentModel
Imports System.Data.SqlClient
Imports FireSharp.Serialization.JsonNet
Imports Newtonsoft.Json
Imports Guna.UI2.WinForms
Imports Microsoft.Reporting.WinForms


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SalesInvoiceUserControl
    Inherits System.Windows.Forms.UserControl

    'Thay đổi đối tượng úy quyền đồ họa để khắc phục biện pháp theo Trình thiết kế Windows Forms.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the base
        ' control still releases its own handle and resources.
        Try
            ' disposing is False when called from the finalizer, where other managed objects must
            ' not be touched. The Nothing check covers a container that was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Bắt buộc của Designer Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BunifuDragControl1 As Bunifu.Framework.UI.BunifuDragControl
    Friend WithEvents ContextMenuStrip As Guna.UI2.WinForms.Guna2ContextMenuStrip
    Friend WithEvents MENU_VIEW_HISTORY_PRICE As ToolStripMenuItem





    ''' <summary>
    ''' Holds a reference to a grid row, so it is Nothing until something assigns it.
    ''' </summary>
    Private selectedRow As DataGridViewRow


End Class
