''' <summary>
''' Turns a named range type into a start and end date, both at midnight, measured from the current
''' local date. The end is exclusive: it is the midnight after the last day counted. Every anchor
''' point (week, month, quarter, year) is computed up front, and each case then picks one pair.
''' </summary>
Public Class DateRangeHelper

    Public Shared Function GetDateRange(rangeType As DateRangeTypeEnum) As Tuple(Of DateTime, DateTime)
        Dim currentDay As DateTime = DateTime.Today

        ' DayOfWeek counts Sunday as 0, so weeks start on Sunday. On a Wednesday (3), this steps
        ' back 3 days.
        Dim startOfWeek As DateTime = currentDay.AddDays(-CInt(currentDay.DayOfWeek))
        Dim startOfLastWeek As DateTime = startOfWeek.AddDays(-7)

        Dim startOfMonth As New DateTime(currentDay.Year, currentDay.Month, 1)
        Dim startOfLastMonth As DateTime = startOfMonth.AddMonths(-1)
        Dim endOfLastMonth As DateTime = startOfMonth.AddDays(-1)

        ' For August (month 8), (7\3)*3+1 = 7 gives July 1. For January, the previous quarter
        ' below starts October 1 of the prior year.
        Dim startOfQuarter As New DateTime(currentDay.Year, ((currentDay.Month - 1) \ 3) * 3 + 1, 1)
        Dim startOfLastQuarter As DateTime = startOfQuarter.AddMonths(-3)
        ' The day before this quarter starts is the last day of the previous one, and adding one
        ' day back later gives an exclusive end equal to startOfQuarter.
        Dim endOfLastQuarter As DateTime = startOfQuarter.AddDays(-1)

        Dim startOfYear As New DateTime(currentDay.Year, 1, 1)
        Dim startOfLastYear As New DateTime(currentDay.Year - 1, 1, 1)
        Dim endOfLastYear As New DateTime(currentDay.Year - 1, 12, 31)

        Select Case rangeType
            Case DateRangeTypeEnum.Today
                ' Today runs from midnight to the next midnight.
                Return Tuple.Create(currentDay, currentDay.AddDays(1))
            Case DateRangeTypeEnum.Yesterday
                Return Tuple.Create(currentDay.AddDays(-1), currentDay)
            Case DateRangeTypeEnum.Last3Days
                Return Tuple.Create(currentDay.AddDays(-2), currentDay.AddDays(1))
            Case DateRangeTypeEnum.Last7Days
                ' Counting back 6 days makes 7 days with today included.
                Return Tuple.Create(currentDay.AddDays(-6), currentDay.AddDays(1))
            Case DateRangeTypeEnum.ThisWeek
                Return Tuple.Create(startOfWeek, currentDay.AddDays(1))
            Case DateRangeTypeEnum.LastWeek
                Return Tuple.Create(startOfLastWeek, startOfLastWeek.AddDays(7))
            Case DateRangeTypeEnum.Last15Days
                Return Tuple.Create(currentDay.AddDays(-14), currentDay.AddDays(1))
            Case DateRangeTypeEnum.ThisMonth
                Return Tuple.Create(startOfMonth, currentDay.AddDays(1))
            Case DateRangeTypeEnum.LastMonth
                ' endOfLastMonth plus one day equals startOfMonth, so last month ends where this
                ' month begins.
                Return Tuple.Create(startOfLastMonth, endOfLastMonth.AddDays(1))
            Case DateRangeTypeEnum.Last30Days
                Return Tuple.Create(currentDay.AddDays(-29), currentDay.AddDays(1))
            Case DateRangeTypeEnum.Last60Days
                Return Tuple.Create(currentDay.AddDays(-59), currentDay.AddDays(1))
            Case DateRangeTypeEnum.Last90Days
                Return Tuple.Create(currentDay.AddDays(-89), currentDay.AddDays(1))
            Case DateRangeTypeEnum.ThisQuarter
                Return Tuple.Create(startOfQuarter, currentDay.AddDays(1))
            Case DateRangeTypeEnum.LastQuarter
                Return Tuple.Create(startOfLastQuarter, endOfLastQuarter.AddDays(1))
            Case DateRangeTypeEnum.ThisYear
                Return Tuple.Create(startOfYear, currentDay.AddDays(1))
            Case DateRangeTypeEnum.LastYear
                Return Tuple.Create(startOfLastYear, endOfLastYear.AddDays(1))
            Case Else
                ' Unlisted range types fall back to the same range as Today.
                Return Tuple.Create(currentDay, currentDay.AddDays(1))
        End Select
    End Function


End Class
