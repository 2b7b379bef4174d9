''' <summary>
''' Splits a date range into consecutive calendar weeks, months or years. GenerateTimePeriods starts
''' at the given StartTime and steps to each next boundary with the getNext helpers. It ends each
''' piece one second before the following boundary with the getCurrent helpers and clips the last
''' end to StopTime. Each piece is named by its year plus the month name or week number.
''' </summary>
Public Class TimePeriodFactory
    Public Enum Period
        Week = 2
        Month = 1
        Year = 3
    End Enum

    Public Shared Function GenerateTimePeriods(period As Period, StartTime As Date, StopTime As Date) As List(Of TimePeriod)
        Dim strName As String
        ' Nothing here is the default Date, used as a marker that the first period has not been
        ' produced yet.
        Dim dteStartTime As Date = Nothing, dteStopTime As Date = Nothing
        Dim ret As New List(Of TimePeriod)

        'Generate the correct amount of timePeriod objects
        While dteStartTime < StopTime
            ' The first period starts exactly at StartTime, which may fall mid-week or mid-month.
            ' Later periods start at midnight on a boundary.
            If dteStartTime = Nothing Then
                dteStartTime = StartTime
            Else
                Select Case period
                    Case Period.Week
                        dteStartTime = getNextWeekStart(dteStartTime)
                    Case Period.Month
                        dteStartTime = getNextMonthStart(dteStartTime)
                    Case Period.Year
                        dteStartTime = getNextYearStart(dteStartTime)
                End Select
            End If

            Select Case period
                Case Period.Month
                    dteStopTime = getCurrentMonthEnd(dteStartTime)
                Case Period.Week
                    dteStopTime = getCurrentWeekEnd(dteStartTime)
                Case Period.Year
                    dteStopTime = getCurrentYearEnd(dteStartTime)
            End Select

            ' Clipping keeps the last period inside the requested range: a monthly range ending 15
            ' March gets a final March period that stops at 15 March.
            If dteStopTime > StopTime Then
                dteStopTime = StopTime
            End If

            Select Case period
                Case Period.Month
                    strName = dteStartTime.ToString("yyyy") & " - " & MonthName(dteStartTime.Month)
                Case Period.Week
                    strName = dteStartTime.ToString("yyyy") & " - " & getWeekOfYear(dteStartTime).ToString
                Case Period.Year
                    strName = dteStartTime.ToString("yyyy")
            End Select

            ' A period whose start is not before its clipped stop is skipped. For example, a
            ' StopTime of exactly midnight on 1 April would otherwise add an empty April period.
            If dteStartTime <= StopTime AndAlso
                dteStartTime < dteStopTime Then
                ret.Add(New TimePeriod(strName, dteStartTime, dteStopTime))
            End If
        End While

        Return ret
    End Function

    Private Shared Function getWeekOfYear(day As Date) As Integer
        Dim dfi As Globalization.DateTimeFormatInfo = Globalization.DateTimeFormatInfo.CurrentInfo
        ' Week numbers use the current culture's calendar and week rule but always treat Monday as
        ' the first day, so names can vary with regional settings.
        getWeekOfYear = dfi.Calendar.GetWeekOfYear(day, dfi.CalendarWeekRule, DayOfWeek.Monday)
        Return getWeekOfYear
    End Function
    Private Shared Function getNextWeekStart(day As Date) As Date
        Dim intDayOfWeek = Weekday(day, FirstDayOfWeek.Monday)
        ' Weekday with Monday first gives 1 for Monday through 7 for Sunday, so 8 minus it lands
        ' on the following Monday. For example, a Wednesday (3) moves 5 days ahead.
        getNextWeekStart = day.AddDays(8 - intDayOfWeek)

        Return New Date(
            getNextWeekStart.Year,
            getNextWeekStart.Month,
            getNextWeekStart.Day, 0, 0, 0)
    End Function
    Private Shared Function getNextMonthStart(day As Date) As Date
        getNextMonthStart = New Date(day.Year, day.Month, 1, 0, 0, 0)
        ' Anchoring to the 1st before adding a month avoids day overflow, so 31 January steps to 1
        ' February.
        getNextMonthStart = getNextMonthStart.AddMonths(1)

        Return getNextMonthStart
    End Function
    Private Shared Function getNextYearStart(day As Date) As Date
        getNextYearStart = New Date(day.Year, 1, 1, 0, 0, 0)
        getNextYearStart = getNextYearStart.AddYears(1)

        Return getNextYearStart
    End Function
    Private Shared Function getCurrentWeekEnd(day As Date) As Date
        Dim intDayOfWeek = Weekday(day, FirstDayOfWeek.Monday)
        getCurrentWeekEnd = day.AddDays(8 - intDayOfWeek)

        'Remove one second!
        getCurrentWeekEnd = New Date(
            getCurrentWeekEnd.Year,
            getCurrentWeekEnd.Month,
            getCurrentWeekEnd.Day, 0, 0, 0)
        ' Midnight of the next Monday minus one second gives 23:59:59 on the Sunday of the current
        ' week.
        getCurrentWeekEnd = getCurrentWeekEnd.AddSeconds(-1)

        Return getCurrentWeekEnd
    End Function
    Private Shared Function getCurrentMonthEnd(day As Date) As Date
        ' The first of the next month minus one second gives the month's last second, so
        ' 2024-02-10 gives 2024-02-29 23:59:59.
        getCurrentMonthEnd = New Date(day.Year, day.Month, 1, 0, 0, 0)
        getCurrentMonthEnd = getCurrentMonthEnd.AddMonths(1)

        'Remove one second!
        getCurrentMonthEnd = getCurrentMonthEnd.AddSeconds(-1)

        Return getCurrentMonthEnd
    End Function
    Private Shared Function getCurrentYearEnd(day As Date) As Date
        ' The 1st of January of the next year minus one second gives 31 December at 23:59:59 of
        ' the current year.
        getCurrentYearEnd = New Date(day.Year, 1, 1, 0, 0, 0)
        getCurrentYearEnd = getCurrentYearEnd.AddYears(1)

        'Remove one second!
        getCurrentYearEnd = getCurrentYearEnd.AddSeconds(-1)

        Return getCurrentYearEnd
    End Function
End Class
