''' <summary>
''' Works out a business day that starts at a configured time instead of midnight, read from
''' My.Settings.StartDayTime in "hh:mm tt" form such as "06:00 AM" when ActiveStartDayTime is set.
''' GetStartOfDay finds the latest such start at or before now, and the end and the formatted
''' strings derive from it. The Apply methods move given dates onto that time.
''' </summary>
Public NotInheritable Class CustomDayHelper

    Private Sub New()
    End Sub
    Public Shared Function GetStartOfDay() As DateTime
        If Not My.Settings.ActiveStartDayTime Then
            Return Date.Today
        End If

        Dim customTime As TimeSpan = DateTime.ParseExact(My.Settings.StartDayTime, "hh:mm tt", Globalization.CultureInfo.InvariantCulture).TimeOfDay
        Dim now As DateTime = Date.Now
        Dim baseDate As DateTime = New DateTime(now.Year, now.Month, now.Day)
        Dim candidateStart As DateTime = baseDate.Add(customTime)

        ' Before today's start time the business day began yesterday: at 03:00 with a 06:00 start,
        ' the result is yesterday at 06:00.
        If now < candidateStart Then
            candidateStart = candidateStart.AddDays(-1)
        End If

        Return candidateStart
    End Function

    Public Shared Function GetEndOfDay() As DateTime
        ' Each call reads the clock again, so a start and an end taken in separate calls close to
        ' the start time can fall in different business days.
        Return GetStartOfDay().AddDays(1)
    End Function

    Public Shared Function GetFormattedStart() As String
        Return GetStartOfDay().ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
    End Function

    Public Shared Function GetFormattedEnd() As String
        Return GetEndOfDay().ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
    End Function

    Public Shared Function ApplyStartTimeToDate(baseDate As Date) As Date
        If Not My.Settings.ActiveStartDayTime Then
            Return baseDate.Date
        End If

        Dim customTime As TimeSpan = DateTime.ParseExact(My.Settings.StartDayTime, "hh:mm tt", Globalization.CultureInfo.InvariantCulture).TimeOfDay
        Return baseDate.Date.Add(customTime)
    End Function


    ''' <summary>
    ''' Keeps the span: midnight to the next midnight, with a 06:00 setting, becomes 06:00 to 06:00
    ''' the next day.
    ''' </summary>
    Public Shared Function ApplyEndTimeToDate(originalStart As Date, originalEnd As Date) As Date
        Dim newStart As DateTime = ApplyStartTimeToDate(originalStart)
        Dim duration As TimeSpan = originalEnd - originalStart
        Dim newEnd As DateTime = newStart.Add(duration)

        Return newEnd
    End Function

End Class
