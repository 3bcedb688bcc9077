' Describes one formatting rule: a test on one cell or on a whole row, and the colors used when it
' matches.
Imports System.Drawing

Public Class ConditionalFormatRule
    Public Property ColumnName As String
    Public Property Condition As Func(Of Object, Boolean)         ' Cell-level condition
    Public Property RowCondition As Func(Of Dictionary(Of String, Object), Boolean) ' Whole-row condition
    Public Property BackColor As Color
    Public Property FontColor As Color
    Public Property ApplyToRow As Boolean = False

End Class
