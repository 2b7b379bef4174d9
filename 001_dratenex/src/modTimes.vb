''' <summary>
''' Computes the next date and time a recurring schedule falls due, given a schedule type string and
''' a time of day. Only the hour, minute and second of the supplied DateTime are used: each
''' candidate is built on today's date, or on the first of the current month, and then moved forward
''' by day, week, month or year arithmetic. Two public dispatchers map the type strings to private
''' calculators. One skips today's occurrence, and the include_today variant allows it while its
''' time is not yet past. An array overload runs several times of day through the include_today
''' calculators and keeps the earliest future result, and an unrecognised type yields
''' DateTime.MinValue rather than an error.
''' </summary>
Module modTimes

    ''' <summary>
    ''' Without include_today, every calculator skips an occurrence that falls on today, even when
    ''' its time is still ahead, so a daily schedule at 23:00 asked at 08:00 gives tomorrow at
    ''' 23:00.
    ''' </summary>
    Public Function get_next_due_date(strSchedule_type As String, dtSchedule_time As DateTime) As DateTime
        Select Case strSchedule_type
            Case "daily" : Return next_due_daily(dtSchedule_time)
            Case "monday" : Return next_due_day(dtSchedule_time, FirstDayOfWeek.Monday)
            Case "tuesday" : Return next_due_day(dtSchedule_time, FirstDayOfWeek.Tuesday)
            Case "wednesday" : Return next_due_day(dtSchedule_time, FirstDayOfWeek.Wednesday)
            Case "thursday" : Return next_due_day(dtSchedule_time, FirstDayOfWeek.Thursday)
            Case "friday" : Return next_due_day(dtSchedule_time, FirstDayOfWeek.Friday)
            Case "saturday" : Return next_due_day(dtSchedule_time, FirstDayOfWeek.Saturday)
            Case "sunday" : Return next_due_day(dtSchedule_time, FirstDayOfWeek.Sunday)
            Case "first_day_of_month" : Return next_due_first_day_of_month(dtSchedule_time)
            Case "first_monday_of_month" : Return next_due_first_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Monday)
            Case "first_tuesday_of_month" : Return next_due_first_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Tuesday)
            Case "first_wednesday_of_month" : Return next_due_first_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Wednesday)
            Case "first_thursday_of_month" : Return next_due_first_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Thursday)
            Case "first_friday_of_month" : Return next_due_first_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Friday)
            Case "first_saturday_of_month" : Return next_due_first_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Saturday)
            Case "first_sunday_of_month" : Return next_due_first_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Sunday)
            Case "last_monday_of_month" : Return next_due_last_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Monday)
            Case "last_tuesday_of_month" : Return next_due_last_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Tuesday)
            Case "last_wednesday_of_month" : Return next_due_last_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Wednesday)
            Case "last_thursday_of_month" : Return next_due_last_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Thursday)
            Case "last_friday_of_month" : Return next_due_last_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Friday)
            Case "last_saturday_of_month" : Return next_due_last_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Saturday)
            Case "last_sunday_of_month" : Return next_due_last_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Sunday)
            Case "monday_to_friday" : Return next_monday_to_friday(dtSchedule_time)
            Case "tuesday_to_saturday" : Return tuesday_to_saturday(dtSchedule_time)
            ' Both types resolve to the same date one year from today at the given time.
            Case "once" : Return next_due_in_one_year(dtSchedule_time)
            Case "archive" : Return next_due_in_one_year(dtSchedule_time)
        End Select
        ' Reached only for type strings not matched above, so callers receive MinValue as the
        ' no-result marker.
        Return DateTime.MinValue
    End Function
    ''' <summary>
    ''' Picks the soonest upcoming run among several times of day for one schedule type, using the
    ''' include_today calculators so that a time later today still counts.
    ''' </summary>
    Public Function get_next_due_date(strSchedule_type As String, dtSchedule_time As DateTime()) As DateTime
        Dim tmp As DateTime = Now
        Dim next_due_date As DateTime
        For Each value As DateTime In dtSchedule_time
            ' MinValue entries are treated as unset and skipped without producing a candidate.
            If value = DateTime.MinValue Then GoTo continu
            If value <= DateTime.MinValue Then GoTo continu
            logg("Calculating next time for time: " + value.ToString("HH:mm:ss"), Nothing, "yyyy-MM-dd HH:mm:ss", "")

            ' Only daily, single-weekday, first-day-of-month and the two weekday-range types are
            ' handled here, while the month-relative weekday types, once and archive fall to Case
            ' Else.
            Select Case strSchedule_type
                Case "daily" : tmp = next_due_daily(value, True)
                Case "monday" : tmp = next_due_day(value, FirstDayOfWeek.Monday, True)
                Case "tuesday" : tmp = next_due_day(value, FirstDayOfWeek.Tuesday, True)
                Case "wednesday" : tmp = next_due_day(value, FirstDayOfWeek.Wednesday, True)
                Case "thursday" : tmp = next_due_day(value, FirstDayOfWeek.Thursday, True)
                Case "friday" : tmp = next_due_day(value, FirstDayOfWeek.Friday, True)
                Case "saturday" : tmp = next_due_day(value, FirstDayOfWeek.Saturday, True)
                Case "sunday" : tmp = next_due_day(value, FirstDayOfWeek.Sunday, True)
                Case "first_day_of_month" : tmp = next_due_first_day_of_month(value, True)
                Case "monday_to_friday" : tmp = next_monday_to_friday(value, True)
                Case "tuesday_to_saturday" : tmp = tuesday_to_saturday(value, True)
                Case Else
                    ' A MinValue candidate fails the tmp > Now test below, so unsupported types
                    ' never set a result.
                    tmp = DateTime.MinValue
            End Select

            ' The include_today calculators may return a slot exactly equal to Now, and this
            ' strict comparison discards such a candidate along with anything in the past.
            If tmp > Now Then
                ' next_due_date is not assigned before the loop, so it starts at
                ' DateTime.MinValue, which marks that no candidate has been accepted yet.
                If next_due_date = DateTime.MinValue Then
                    next_due_date = tmp
                Else
                    logg("Next_due_date: " + next_due_date.ToString("yyyy-MM-dd HH:mm:ss") + " vs. tmp: " + tmp.ToString("yyyy-MM-dd HH:mm:ss"), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    ' Keeps whichever candidate is closer to now: with now at 09:00 and candidates
                    ' at 18:00 today and 07:00 tomorrow, the spans are 9 and 22 hours, so 18:00
                    ' wins.
                    If (next_due_date - Now).Ticks > (tmp - Now).Ticks Then
                        next_due_date = tmp
                        logg("Next_due_date: " + next_due_date.ToString("yyyy-MM-dd HH:mm:ss"), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                End If
            End If
continu:
        Next
        ' Still MinValue when the array is empty, when every entry was MinValue, or when the type
        ' is not handled above.
        Return next_due_date
    End Function
    ''' <summary>
    ''' Uses the same mapping as the first overload, except that each calculator may return today's
    ''' occurrence while its time has not yet passed; once and archive are absent here and give
    ''' MinValue.
    ''' </summary>
    Public Function get_next_due_date_include_today(strSchedule_type As String, dtSchedule_time As DateTime) As DateTime
        Select Case strSchedule_type
            Case "daily" : Return next_due_daily(dtSchedule_time, True)
            Case "monday" : Return next_due_day(dtSchedule_time, FirstDayOfWeek.Monday, True)
            Case "tuesday" : Return next_due_day(dtSchedule_time, FirstDayOfWeek.Tuesday, True)
            Case "wednesday" : Return next_due_day(dtSchedule_time, FirstDayOfWeek.Wednesday, True)
            Case "thursday" : Return next_due_day(dtSchedule_time, FirstDayOfWeek.Thursday, True)
            Case "friday" : Return next_due_day(dtSchedule_time, FirstDayOfWeek.Friday, True)
            Case "saturday" : Return next_due_day(dtSchedule_time, FirstDayOfWeek.Saturday, True)
            Case "sunday" : Return next_due_day(dtSchedule_time, FirstDayOfWeek.Sunday, True)
            Case "first_day_of_month" : Return next_due_first_day_of_month(dtSchedule_time, True)
            Case "first_monday_of_month" : Return next_due_first_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Monday, True)
            Case "first_tuesday_of_month" : Return next_due_first_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Tuesday, True)
            Case "first_wednesday_of_month" : Return next_due_first_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Wednesday, True)
            Case "first_thursday_of_month" : Return next_due_first_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Thursday, True)
            Case "first_friday_of_month" : Return next_due_first_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Friday, True)
            Case "first_saturday_of_month" : Return next_due_first_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Saturday, True)
            Case "first_sunday_of_month" : Return next_due_first_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Sunday, True)
            Case "last_monday_of_month" : Return next_due_last_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Monday, True)
            Case "last_tuesday_of_month" : Return next_due_last_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Tuesday, True)
            Case "last_wednesday_of_month" : Return next_due_last_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Wednesday, True)
            Case "last_thursday_of_month" : Return next_due_last_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Thursday, True)
            Case "last_friday_of_month" : Return next_due_last_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Friday, True)
            Case "last_saturday_of_month" : Return next_due_last_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Saturday, True)
            Case "last_sunday_of_month" : Return next_due_last_weekday_of_month(dtSchedule_time, FirstDayOfWeek.Sunday, True)
            Case "monday_to_friday" : Return next_monday_to_friday(dtSchedule_time, True)
            Case "tuesday_to_saturday" : Return tuesday_to_saturday(dtSchedule_time, True)
        End Select
        Return DateTime.MinValue
    End Function
    ''' <summary>
    ''' Weekday with FirstDayOfWeek.Monday numbers Monday as 1 through Sunday as 7, so the accepted
    ''' values 2 to 6 are Tuesday to Saturday.
    ''' </summary>
    Private Function tuesday_to_saturday(dtSchedule_time As DateTime, Optional include_today As Boolean = False) As DateTime
        ' Only the time of day is taken from the argument, and its date is replaced by today's.
        Dim tmp As New DateTime(DateTime.Today.Year, DateTime.Today.Month, DateTime.Today.Day, dtSchedule_time.Hour, dtSchedule_time.Minute, dtSchedule_time.Second)
        If include_today Then
            ' Starting from today's slot, steps forward one day at a time until the slot is not in
            ' the past and falls on an allowed day, e.g. on a Sunday at 10:00 a 09:00 time moves
            ' past Monday to Tuesday 09:00.
            Do Until tmp >= Now And Weekday(tmp, FirstDayOfWeek.Monday) < 7 And Weekday(tmp, FirstDayOfWeek.Monday) <> 1
                tmp = tmp.AddDays(1)
            Loop
        Else
            ' Adds at least one day before testing, so today is never returned, and from a
            ' Saturday the next allowed day is Tuesday.
            Do
                tmp = tmp.AddDays(1)
            Loop Until Weekday(tmp, FirstDayOfWeek.Monday) < 7 And Weekday(tmp, FirstDayOfWeek.Monday) <> 1
        End If
        Return tmp
    End Function
    Private Function next_monday_to_friday(dtSchedule_time As DateTime, Optional include_today As Boolean = False) As DateTime
        Dim tmp As New DateTime(DateTime.Today.Year, DateTime.Today.Month, DateTime.Today.Day, dtSchedule_time.Hour, dtSchedule_time.Minute, dtSchedule_time.Second)
        If include_today Then
            ' Weekday values below 6 are Monday to Friday, so a Friday 17:00 slot asked at 18:00
            ' moves through Saturday and Sunday to Monday 17:00.
            Do Until tmp >= Now And Weekday(tmp, FirstDayOfWeek.Monday) < 6
                tmp = tmp.AddDays(1)
            Loop
        Else
            ' The result is always at least tomorrow, and from a Friday the loop skips Saturday
            ' and Sunday to give Monday.
            Do
                tmp = tmp.AddDays(1)
            Loop Until Weekday(tmp, FirstDayOfWeek.Monday) < 6
        End If
        Return tmp
    End Function
    Private Function next_due_daily(dtSchedule_time As DateTime, Optional include_today As Boolean = False) As DateTime
        Dim tmp As DateTime
        If include_today Then
            tmp = New DateTime(DateTime.Today.Year, DateTime.Today.Month, DateTime.Today.Day, dtSchedule_time.Hour, dtSchedule_time.Minute, dtSchedule_time.Second)
            ' A slot exactly equal to Now stays on today, and only a strictly earlier time rolls
            ' over to tomorrow.
            If tmp < Now Then
                tmp = tmp.AddDays(1)
            End If
        Else
            tmp = New DateTime(DateTime.Today.Year, DateTime.Today.Month, DateTime.Today.Day, dtSchedule_time.Hour, dtSchedule_time.Minute, dtSchedule_time.Second)
            tmp = tmp.AddDays(1)
        End If
        Return tmp
    End Function
    ''' <summary>
    ''' Weekday(Now, vbDay) numbers today relative to the target day: 1 when today is that day, 2
    ''' the day after, up to 7 the day before, so 8 - wd is the gap to the next target day, from 1
    ''' to 7.
    ''' </summary>
    Private Function next_due_day(dtSchedule_time As DateTime, vbDay As FirstDayOfWeek, Optional include_today As Boolean = False) As DateTime
        Dim wd = Weekday(Now, vbDay)
        Dim tmp As DateTime
        ' Today's slot can be returned only when today is the target day, and only if its time has
        ' not passed.
        If include_today And wd = 1 Then
            tmp = New DateTime(DateTime.Today.Year, DateTime.Today.Month, DateTime.Today.Day, dtSchedule_time.Hour, dtSchedule_time.Minute, dtSchedule_time.Second)
            If tmp < Now Then
                ' wd is 1 here, so this adds 7 days and lands on the same weekday next week.
                tmp = tmp.AddDays(8 - wd)
            End If
        Else
            tmp = New DateTime(DateTime.Today.Year, DateTime.Today.Month, DateTime.Today.Day, dtSchedule_time.Hour, dtSchedule_time.Minute, dtSchedule_time.Second)
            ' For a Monday target on a Wednesday, wd is 3 and 5 days are added, while on a Monday
            ' itself 7 are added, so today is skipped.
            tmp = tmp.AddDays(8 - wd)
        End If
        Return tmp
    End Function
    ''' <summary>
    ''' tmp is built on the 1st of the current month, so on any day after the 1st it is already in
    ''' the past.
    ''' </summary>
    Private Function next_due_first_day_of_month(dtSchedule_time As DateTime, Optional include_today As Boolean = False) As DateTime
        Dim tmp As DateTime
        If include_today Then
            tmp = New DateTime(DateTime.Today.Year, DateTime.Today.Month, 1, dtSchedule_time.Hour, dtSchedule_time.Minute, dtSchedule_time.Second)
            ' Today is kept only on the 1st with the time still ahead, and otherwise the 1st of
            ' next month is used.
            If tmp < Now Then
                tmp = tmp.AddMonths(1)
            End If
        Else
            tmp = New DateTime(DateTime.Today.Year, DateTime.Today.Month, 1, dtSchedule_time.Hour, dtSchedule_time.Minute, dtSchedule_time.Second)
            ' Always gives the 1st of next month, even on the 1st before the time has come.
            tmp = tmp.AddMonths(1)
        End If
        Return tmp
    End Function
    ''' <summary>
    ''' Finds the first target weekday of the month by moving forward from the 1st by 8 - wd days,
    ''' e.g. for a Friday target when the 1st is a Wednesday, wd is 6 and 2 days are added, giving
    ''' the 3rd.
    ''' </summary>
    Private Function next_due_first_weekday_of_month(dtSchedule_time As DateTime, vbDay As FirstDayOfWeek, Optional include_today As Boolean = False) As DateTime
        Dim tmp As New DateTime(DateTime.Today.Year, DateTime.Today.Month, 1, dtSchedule_time.Hour, dtSchedule_time.Minute, dtSchedule_time.Second)
        Dim wd = Weekday(tmp, vbDay)
        If wd <> 1 Then
            tmp = tmp.AddDays(8 - wd)
        End If
        If tmp.Day > 7 Then
            tmp = New DateTime(DateTime.Today.Year, DateTime.Today.Month, 1, dtSchedule_time.Hour, dtSchedule_time.Minute, dtSchedule_time.Second)
            tmp = tmp.AddMonths(1)
            wd = Weekday(tmp, vbDay)
            If wd <> 1 Then
                tmp = tmp.AddDays(8 - wd)
            End If
        End If
        ' If this month's occurrence is already past, the same stepping is repeated from the 1st
        ' of next month.
        If tmp < Now Then
            tmp = New DateTime(DateTime.Today.Year, DateTime.Today.Month, 1, dtSchedule_time.Hour, dtSchedule_time.Minute, dtSchedule_time.Second)
            tmp = tmp.AddMonths(1)
            wd = Weekday(tmp, vbDay)
            If wd <> 1 Then
                tmp = tmp.AddDays(8 - wd)
            End If
        End If
        ' Without include_today, an occurrence falling on today is moved to next month even when
        ' its time has not yet come, while a past one was already moved above.
        If include_today = False Then
            If tmp.Year = Now.Year Then
                If tmp.Month = Now.Month Then
                    If tmp.Day = Now.Day Then
                        tmp = New DateTime(DateTime.Today.Year, DateTime.Today.Month, 1, dtSchedule_time.Hour, dtSchedule_time.Minute, dtSchedule_time.Second)
                        tmp = tmp.AddMonths(1)
                        wd = Weekday(tmp, vbDay)
                        If wd <> 1 Then
                            tmp = tmp.AddDays(8 - wd)
                        End If
                    End If
                End If
            End If
        End If
        Return tmp
    End Function
    ''' <summary>
    ''' Finds the last target weekday of a month as the first one in the following month minus 7
    ''' days, which always lands within the last seven days of the earlier month.
    ''' </summary>
    Private Function next_due_last_weekday_of_month(dtSchedule_time As DateTime, vbDay As FirstDayOfWeek, Optional include_today As Boolean = False) As DateTime
        Dim tmp As DateTime
        Dim wd As Integer

        Dim set_new As Boolean = False
        tmp = New DateTime(DateTime.Today.Year, DateTime.Today.Month, 1, dtSchedule_time.Hour, dtSchedule_time.Minute, dtSchedule_time.Second)
        tmp = tmp.AddMonths(1)
        wd = Weekday(tmp, vbDay)
        If wd <> 1 Then
            tmp = tmp.AddDays(8 - wd)
        End If
        ' For a Friday target when next month's 1st is a Wednesday, the first Friday there is the
        ' 3rd, and 7 days back gives the 27th of a 31-day month.
        tmp = tmp.AddDays(-7)

        'Check if tmp is in the past
        If tmp < Now Then
            ' This month's occurrence has already passed, so the same calculation is redone one
            ' month later.
            set_new = True
        ElseIf tmp.Month = Now.Month Then
            If tmp.Month = Now.Month Then
                ' tmp always lies in the current month here, so this only asks whether the
                ' occurrence is today with its time still ahead, which include_today then decides.
                If tmp.Day = Now.Day Then
                    If include_today = False Then
                        set_new = True
                    End If
                End If
            End If
        End If

        'Now the recalculation
        If set_new Then
            tmp = New DateTime(DateTime.Today.Year, DateTime.Today.Month, 1, dtSchedule_time.Hour, dtSchedule_time.Minute, dtSchedule_time.Second)
            ' Two months on from the 1st gives the first target weekday of the month after next,
            ' and subtracting 7 days gives the last one of next month.
            tmp = tmp.AddMonths(2)
            wd = Weekday(tmp, vbDay)
            If wd <> 1 Then
                tmp = tmp.AddDays(8 - wd)
            End If
            tmp = tmp.AddDays(-7)
        End If

        Return tmp
    End Function
    ''' <summary>
    ''' Adds a whole year to today's slot, and AddYears maps 29 February to 28 February when the
    ''' following year is not a leap year.
    ''' </summary>
    Private Function next_due_in_one_year(dtSchedule_time As DateTime, Optional include_today As Boolean = False) As DateTime
        Dim tmp As DateTime
        If include_today Then
            tmp = New DateTime(DateTime.Today.Year, DateTime.Today.Month, DateTime.Today.Day, dtSchedule_time.Hour, dtSchedule_time.Minute, dtSchedule_time.Second)
            If tmp < Now Then
                tmp = tmp.AddYears(1)
            End If
        Else
            tmp = New DateTime(DateTime.Today.Year, DateTime.Today.Month, DateTime.Today.Day, dtSchedule_time.Hour, dtSchedule_time.Minute, dtSchedule_time.Second)
            ' Always a year ahead, which is the only path the dispatchers use, since none of them
            ' passes include_today for once or archive.
            tmp = tmp.AddYears(1)
        End If
        Return tmp
    End Function
End Module
