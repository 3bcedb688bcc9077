' Holds toast settings: times in milliseconds, margin and size, and ScreenSelector, which is
' called to pick the screen and defaults to the primary one.
Imports System.Windows.Forms

Public Class ToastOptions
    Public Property DisplayMilliseconds As Integer = 10000
    Public Property FadeInMilliseconds As Integer = 200
    Public Property FadeOutMilliseconds As Integer = 200
    Public Property UseAnimation As Boolean = True
    Public Property Margin As Integer = 20
    Public Property Width As Integer = 320
    Public Property Height As Integer = 90
    Public Property ScreenSelector As Func(Of Screen) = Function() Screen.PrimaryScreen
End Class
