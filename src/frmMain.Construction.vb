' Holds the main form's setup state: the update and auth services, the statistics and task view
' models, the colours and list used for its Guna buttons, and a string-keyed dictionary of
' statistic cards. The constructor builds the designer controls, and Dispose releases them before
' the base form.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Newtonsoft.Json.Linq
Imports Guna.UI2.WinForms.Enums
Imports Guna.UI2.WinForms

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Global Declarations "

    Private ReadOnly UpdateService As UpdateService = New UpdateService()


#End Region

#Region " Overrides "

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' MyBase.Dispose sits in Finally so the base form is still released even if disposing the
        ' designer components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region

#Region " Form "

    Private authService As AuthService = New AuthService()

    ''' <summary>
    ''' InitializeComponent runs first so that the designer-created controls exist before any other
    ''' code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region " Modern UI "

    Private viewModel As New StatisticsViewModel()
    Private taskViewModel As New TaskViewModel()
    Private buttons As List(Of Guna.UI2.WinForms.Guna2Button) = New List(Of Guna2Button)
    Private normalFillColor As Color = Color.FromArgb(88, 182, 214)
    Private activeFillColor As Color = Color.FromArgb(74, 159, 213)
    Private indicatorPanelFillColor As Color = Color.FromArgb(33, 42, 57)
    Private buttonForeColor As Color = Color.White

    Private currentCards As New Dictionary(Of String, StatisticCard)

#End Region

End Class
