Public Class clsWeek_to_date
    ''' <summary>
    ''' Converts between dates and week numbers using one culture's calendar, first day of week and
    ''' week rule, all fixed at construction.
    ''' </summary>
    Public Class weektodate

        '''<summary>
        ''' Creates a new instance of the weektodate class using the
        ''' current thread's culture info. The first day of the week and
        ''' calendar week rule is taken from the current culture.
        ''' <see cref="System.Globalization.DateTimeFormatInfo.FirstDayOfWeek"/>
        ''' <see cref="System.Globalization.DateTimeFormatInfo.CalendarWeekRule"/>
        ''' </summary>
        Public Sub New()
            Me.New(System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        '''<summary>
        ''' Creates a new instance of the weektodate class using the
        ''' given cultureinfo and the current first day of the week and
        ''' calendar week weekrule is taken from the culture info.
        ''' <see cref="System.Globalization.DateTimeFormatInfo.FirstDayOfWeek"/>
        ''' <see cref="System.Globalization.DateTimeFormatInfo.CalendarWeekRule"/>
        ''' </summary>
        ''' <param name="cultureInfo">Culture info to take calendar, first day of week and weekrule from.
        ''' </param>
        Public Sub New(ByVal cultureInfo As System.Globalization.CultureInfo)
            mCultureInfo = cultureInfo
            mCalendar = mCultureInfo.Calendar
            mFirstDayOfWeek = mCultureInfo.DateTimeFormat.FirstDayOfWeek
            mCalendarWeekRule = mCultureInfo.DateTimeFormat.CalendarWeekRule
        End Sub

        Private mCultureInfo As System.Globalization.CultureInfo
        Private mCalendar As System.Globalization.Calendar
        Private mFirstDayOfWeek As System.DayOfWeek
        Private mCalendarWeekRule As System.Globalization.CalendarWeekRule

        '''<summary>
        ''' Gets the number of the calendar week for the given date
        ''' </summary>
        ''' <param name="[date]">date to get the weeknumber for</param>
        ''' <returns>returns the week number of the given date</returns>
        Public Function GetWeekNoForDate([date] As DateTime) As Integer
            Return mCalendar.GetWeekOfYear([date], mCalendarWeekRule, mFirstDayOfWeek)
        End Function


        '''<summary>
        ''' Gets the date of the first day of the given week in the given year
        ''' </summary>
        ''' <param name="week">Calendar week</param>
        ''' <param name="year">Year to get date for</param>
        ''' <returns>Returns the date of the first day of the given week in the given year</returns>
        Public Function GetFirstDayOfWeekInYear(week As Integer, year As Integer) As DateTime
            Return GetDateForDayOfWeekInYear(mFirstDayOfWeek, week, year)
        End Function

        '''<summary>
        ''' Gets the date of given day of the given week in the given year
        ''' </summary>
        ''' <param name="day">Day of week to get date for</param>
        ''' <param name="week">Calendar week</param>
        ''' <param name="year">Year to get date for</param>
        ''' <returns>Returns the date of given day of the given week in the given year.</returns>
        Public Function GetDateForDayOfWeekInYear(day As DayOfWeek, week As Integer, year As Integer) As DateTime
            Dim dateInYear = FirstDayOfYear(year)

            Dim weekNoAjustment As Integer

            ' If 1 January belongs to the last week of the previous year (number above 1), week 1
            ' starts after it, so the full week count is added. Otherwise 1 January is already in
            ' week 1.
            If (GetWeekNoForDate(dateInYear) > 1) Then
                weekNoAjustment = week
            Else
                weekNoAjustment = week - 1
            End If

            Dim dateOfWeekStart = mCalendar.AddWeeks(dateInYear, weekNoAjustment)
            ' Both days are counted from the culture's first day of the week (0 through 6), so the
            ' result stays in the same week. Example: with Monday first and dateOfWeekStart a
            ' Thursday (3), Monday (0) moves back 3 days and Sunday (6) moves forward 3.
            Dim currentDayOfWeek = (CInt(mCalendar.GetDayOfWeek(dateOfWeekStart)) - CInt(mFirstDayOfWeek) + 7) Mod 7

            Return mCalendar.AddDays(dateOfWeekStart, (((CInt(day) - CInt(mFirstDayOfWeek) + 7) Mod 7) - currentDayOfWeek))
        End Function

        '''<summary>
        ''' Gets the date beginning the given year
        ''' </summary>
        ''' <param name="year">Year to get date for.</param>
        ''' <returns>Date beginning given year</returns>
        Private Function FirstDayOfYear(year As Integer) As DateTime
            ' Always uses the Gregorian DateTime, whatever the culture's calendar. Year must be 1
            ' to 9999.
            Return New DateTime(year, 1, 1)
        End Function

    End Class

End Class
