''' <summary>
''' Turns an interval key, or the string made for that key from tlFensavo.Tl, into a start and stop
''' DateTime held in the object and read back through start_date and stop_date. The constructor
''' fills a dictionary from key to string. get_translated, get_value and get_key read that
''' dictionary in both directions, and update_time_interval_with_translate uses get_key before
''' dispatching. update_time_interval matches the key against the string fields and calls one
''' private set_ method, which overwrites both date fields from the current clock. It also resets
''' update_time_value and then sets it for some intervals, so callers should read that flag and the
''' dates only after the update call.
''' </summary>
Public Class Time_span_converter
    ''' <summary>
    ''' Each string field from here down is a key that update_time_interval accepts and that
    ''' dictTranslation stores. Matching uses String.Equals, so a key must match exactly and
    ''' case-sensitively, for example "last_week" and not "Last_Week".
    ''' </summary>
    Private strManually As String = "manually"
    Private strToday As String = "today"
    Private strYesterday As String = "yesterday"
    Private strThisWeek As String = "this_week"
    Private strPreviousWeek As String = "last_week"
    Private strThisWeekMinusOne As String = "this_week_minus_one"
    Private strPreviousWeekMinusOne As String = "last_week_minus_one"
    Private strThisMonth As String = "this_month"
    Private strPreviousMonth As String = "last_month"
    Private strThisQuarter As String = "this_quarter"
    Private strPreviousQuarter As String = "last_quarter"
    Private strThisYear As String = "this_year"
    Private strYesterdayToToday As String = "yesterday_to_today"
    Private strEreyesterdayToYesterday As String = "ereyesterday_to_yesterday"
    Private strPreviousMonday As String = "last_monday"
    Private strPreviousTuesday As String = "last_tuesday"
    Private strPreviousWednesday As String = "last_wednesday"
    Private strPreviousThursday As String = "last_thursday"
    Private strPreviousFriday As String = "last_friday"
    Private strPreviousSaturday As String = "last_saturday"
    Private strPreviousSunday As String = "last_sunday"
    Private strPreviousMonday_plus_one As String = "last_monday_plus_one"
    Private strPreviousTuesday_plus_one As String = "last_tuesday_plus_one"
    Private strPreviousWednesday_plus_one As String = "last_wednesday_plus_one"
    Private strPreviousThursday_plus_one As String = "last_thursday_plus_one"
    Private strPreviousFriday_plus_one As String = "last_friday_plus_one"
    Private strPreviousSaturday_plus_one As String = "last_saturday_plus_one"
    Private strPreviousSunday_plus_one As String = "last_sunday_plus_one"
    Private strPreviousWeek_plus_one As String = "last_week_plus_one"
    Private strPreviousMonth_plus_one As String = "last_month_plus_one"
    Private strPreviousQuarter_plus_one As String = "last_quarter_plus_one"
    Private strYear_to_date As String = "year_to_date"
    Private strYear_to_date_minus_one As String = "year_to_date_minus_one"
    Private strLast_four_hours As String = "last_four_hours"
    Private strLast_eight_hours As String = "last_eight_hours"
    Private strLast_twentyfour_hours As String = "last_twentyfour_hours"
    Private strLast_fourtyeight_hours As String = "last_fourtyeight_hours"
    Private strLast_seventytwo_hours As String = "last_seventytwo_hours"
    Private strLast_seven_days_w_clock As String = "last_seven_days_w_clock"
    Private strLast_seven_days_wo_clock As String = "last_seven_days_wo_clock"
    Private strLast_fourteen_days_w_clock As String = "last_fourteen_days_w_clock"
    Private strLast_fourteen_days_wo_clock As String = "last_fourteen_days_wo_clock"
    Private strLast_thirty_days_w_clock As String = "last_thirty_days_w_clock"
    Private strLast_thirty_days_wo_clock As String = "last_thirty_days_wo_clock"
    Private strLast_sixty_days_w_clock As String = "last_sixty_days_w_clock"
    Private strLast_sixty_days_wo_clock As String = "last_sixty_days_wo_clock"
    Private strLast_three_months As String = "last_three_months"
    Private strLast_six_months As String = "last_six_months"
    Private strLast_twelve_months As String = "last_twelve_months"

    ''' <summary>
    ''' Maps each interval key to a string made from tlFensavo.Tl, sometimes with a " + 1" or " - 1"
    ''' suffix. translate builds it once in the constructor, and get_value and get_key search it in
    ''' opposite directions.
    ''' </summary>
    Private dictTranslation As Dictionary(Of String, String)
    ''' <summary>
    ''' Both dates start as midnight of the day the object is created, and start_date and stop_date
    ''' return that until an update picks an interval. A "manually" key or an unmatched key leaves
    ''' both dates as they were.
    ''' </summary>
    Private dtStart_date As DateTime = DateTime.Today
    Private dtStop_date As DateTime = DateTime.Today
    ''' <summary>
    ''' True only after the latest update_time_interval call picked an hour-based interval or a day
    ''' interval whose key ends in w_clock. Every call resets it to False first.
    ''' </summary>
    Private bolUpdate_time_value As Boolean = False

    ReadOnly Property start_date As DateTime
        Get
            Return Me.dtStart_date
        End Get
    End Property

    ReadOnly Property stop_date As DateTime
        Get
            Return Me.dtStop_date
        End Get
    End Property

    ''' <summary>
    ''' Typed as Object but backed by a Boolean field, so the getter returns a boxed Boolean. The
    ''' setter relies on Visual Basic converting the assigned value to Boolean, and a value that
    ''' can't convert, such as a non-numeric string, throws InvalidCastException.
    ''' </summary>
    Public Property update_time_value As Object
        Get
            Return Me.bolUpdate_time_value
        End Get
        Set(value As Object)
            Me.bolUpdate_time_value = value
        End Set
    End Property

    ''' <summary>
    ''' Filling the dictionary here means every lookup method finds it populated. Without this call
    ''' get_translated, get_value and get_key would all fail on a null dictionary.
    ''' </summary>
    Public Sub New()
        Me.translate()
    End Sub

    ''' <summary>
    ''' Dictionary.Add throws on a repeated key, so each key must be added only once. A new interval
    ''' needs a distinct key field, an entry here and a branch in update_time_interval.
    ''' </summary>
    Private Sub translate()
        Me.dictTranslation = New Dictionary(Of String, String)

        Me.dictTranslation.Add(strManually, tlFensavo.Tl(971)) ' manually
        Me.dictTranslation.Add(strToday, tlFensavo.Tl(447)) ' today
        Me.dictTranslation.Add(strYesterday, tlFensavo.Tl(2134)) ' yesterday
        Me.dictTranslation.Add(strThisWeek, tlFensavo.Tl(2135)) ' this_week
        Me.dictTranslation.Add(strPreviousWeek, tlFensavo.Tl(2136)) ' last_week
        ' The minus-one and plus-one entries reuse the base string with a suffix, so their values
        ' differ from the base entry's. That lets get_key tell them apart, as long as tlFensavo.Tl
        ' returns distinct strings for the base numbers.
        Me.dictTranslation.Add(strThisWeekMinusOne, tlFensavo.Tl(2135) + " - 1") ' this_week - 1
        Me.dictTranslation.Add(strPreviousWeekMinusOne, tlFensavo.Tl(2136) + " - 1") ' last_week - 1
        Me.dictTranslation.Add(strThisMonth, tlFensavo.Tl(2137)) ' this_month
        Me.dictTranslation.Add(strPreviousMonth, tlFensavo.Tl(2138)) ' "last_month"
        Me.dictTranslation.Add(strThisQuarter, tlFensavo.Tl(2139)) ' this_quarter
        Me.dictTranslation.Add(strPreviousQuarter, tlFensavo.Tl(2140)) ' last_quarter
        Me.dictTranslation.Add(strThisYear, tlFensavo.Tl(2141)) ' this_year
        Me.dictTranslation.Add(strYesterdayToToday, tlFensavo.Tl(2142)) ' yesterday_to_today
        Me.dictTranslation.Add(strEreyesterdayToYesterday, tlFensavo.Tl(7714)) ' ereyesterday_to_yesterday

        Me.dictTranslation.Add(strPreviousMonday, tlFensavo.Tl(4852)) ' last_monday
        Me.dictTranslation.Add(strPreviousTuesday, tlFensavo.Tl(4853)) ' last_tuesday
        Me.dictTranslation.Add(strPreviousWednesday, tlFensavo.Tl(4854)) ' last_wednesday
        Me.dictTranslation.Add(strPreviousThursday, tlFensavo.Tl(4855)) ' last_thursday
        Me.dictTranslation.Add(strPreviousFriday, tlFensavo.Tl(4856)) ' last_friday
        Me.dictTranslation.Add(strPreviousSaturday, tlFensavo.Tl(4857)) ' last_saturday
        Me.dictTranslation.Add(strPreviousSunday, tlFensavo.Tl(4858)) ' last_sunday

        ' Each plus-one weekday entry pairs with the base weekday entry above, sharing its
        ' tlFensavo.Tl number and adding " + 1".
        Me.dictTranslation.Add(strPreviousMonday_plus_one, tlFensavo.Tl(4852) + " + 1") ' last_monday + 1
        Me.dictTranslation.Add(strPreviousTuesday_plus_one, tlFensavo.Tl(4853) + " + 1") ' last_tuesday + 1
        Me.dictTranslation.Add(strPreviousWednesday_plus_one, tlFensavo.Tl(4854) + " + 1") ' last_wednesday + 1
        Me.dictTranslation.Add(strPreviousThursday_plus_one, tlFensavo.Tl(4855) + " + 1") ' last_thursday + 1
        Me.dictTranslation.Add(strPreviousFriday_plus_one, tlFensavo.Tl(4856) + " + 1") ' last_friday + 1
        Me.dictTranslation.Add(strPreviousSaturday_plus_one, tlFensavo.Tl(4857) + " + 1") ' last_saturday + 1
        Me.dictTranslation.Add(strPreviousSunday_plus_one, tlFensavo.Tl(4858) + " + 1") ' last_sunday + 1


        Me.dictTranslation.Add(strPreviousWeek_plus_one, tlFensavo.Tl(2136) + " + 1") ' last_week + 1
        Me.dictTranslation.Add(strPreviousMonth_plus_one, tlFensavo.Tl(2138) + " + 1") ' last_month + 1
        Me.dictTranslation.Add(strPreviousQuarter_plus_one, tlFensavo.Tl(2140) + " + 1") ' last_quarter + 1
        ' These two values are fixed text and don't come from tlFensavo.Tl, so they stay the same
        ' whatever tlFensavo.Tl returns.
        Me.dictTranslation.Add(strYear_to_date, "YTD") ' Year to date
        Me.dictTranslation.Add(strYear_to_date_minus_one, "YTD - 1") ' Year to date - 1
        Me.dictTranslation.Add(strLast_four_hours, tlFensavo.Tl(4365)) ' last_four_hours
        Me.dictTranslation.Add(strLast_eight_hours, tlFensavo.Tl(4366)) ' last_eight_hours
        Me.dictTranslation.Add(strLast_twentyfour_hours, tlFensavo.Tl(4367)) ' last_twentyfour_hours
        Me.dictTranslation.Add(strLast_fourtyeight_hours, tlFensavo.Tl(4368)) ' last_fourtyeight_hours
        Me.dictTranslation.Add(strLast_seventytwo_hours, tlFensavo.Tl(6554)) ' last_seventytwo_hours
        Me.dictTranslation.Add(strLast_seven_days_w_clock, tlFensavo.Tl(4382)) ' last_seven_days_w_clock
        Me.dictTranslation.Add(strLast_seven_days_wo_clock, tlFensavo.Tl(4383)) ' last_seven_days_wo_clock
        Me.dictTranslation.Add(strLast_fourteen_days_w_clock, tlFensavo.Tl(4385)) ' last_fourteen_days_w_clock
        Me.dictTranslation.Add(strLast_fourteen_days_wo_clock, tlFensavo.Tl(4384)) ' last_fourteen_days_wo_clock
        Me.dictTranslation.Add(strLast_thirty_days_w_clock, tlFensavo.Tl(4386)) ' last_thirty_days_w_clock
        Me.dictTranslation.Add(strLast_thirty_days_wo_clock, tlFensavo.Tl(4387)) ' last_thirty_days_wo_clock
        Me.dictTranslation.Add(strLast_sixty_days_w_clock, tlFensavo.Tl(4389)) ' last_sixty_days_w_clock
        Me.dictTranslation.Add(strLast_sixty_days_wo_clock, tlFensavo.Tl(4388)) ' last_sixty_days_wo_clock
        Me.dictTranslation.Add(strLast_three_months, tlFensavo.Tl(4370)) ' last_three_months
        Me.dictTranslation.Add(strLast_six_months, tlFensavo.Tl(4371)) ' last_six_months
        Me.dictTranslation.Add(strLast_twelve_months, tlFensavo.Tl(4372)) ' last_twelve_months

    End Sub

    ''' <summary>
    ''' Returns the dictionary values as an array, in the order the dictionary enumerates them. Each
    ''' entry can be passed back through get_key or update_time_interval_with_translate. It returns
    ''' Nothing when the dictionary is empty.
    ''' </summary>
    Public Function get_translated() As String()
        If Me.dictTranslation.Keys.Count > 0 Then
            ' A Visual Basic array declaration gives the upper bound, so Count - 1 makes exactly
            ' one slot per pair.
            Dim astr(Me.dictTranslation.Keys.Count - 1) As String
            Dim i As Integer = 0
            For Each kvp As KeyValuePair(Of String, String) In dictTranslation
                ' This bounds check only stops writing once the array is full. Because the array
                ' is sized from Keys.Count, it matches the number of pairs enumerated.
                If i < astr.Length Then
                    astr(i) = kvp.Value
                    i = i + 1
                End If
            Next
            Return astr
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Looks up the string for a key. An unknown key gives Nothing, while a Nothing key makes
    ''' ContainsKey throw ArgumentNullException.
    ''' </summary>
    Public Function get_value(ByVal strKey As String) As String
        If dictTranslation.ContainsKey(strKey) Then
            Return dictTranslation.Item(strKey)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Reverse lookup by linear scan. It returns the key of the first pair whose value equals
    ''' strValue exactly, or Nothing if none does, and a Nothing argument matches no value. If two
    ''' keys ever share a value, only the first one reached is returned.
    ''' </summary>
    Public Function get_key(ByVal strValue As String) As String
        For Each kvp As KeyValuePair(Of String, String) In dictTranslation
            If kvp.Value.Equals(strValue) Then
                Return kvp.Key
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' When the string has no matching key, get_key gives Nothing. update_time_interval then
    ''' changes nothing except resetting update_time_value.
    ''' </summary>
    Public Sub update_time_interval_with_translate(ByVal strTranslated_interval As String)
        update_time_interval(get_key(strTranslated_interval))
    End Sub

    ''' <summary>
    ''' Picks an interval by exact key match and calls the set_ method that overwrites dtStart_date
    ''' and dtStop_date from the current clock. A null, empty, "manually" or unknown key leaves the
    ''' dates untouched.
    ''' </summary>
    Public Sub update_time_interval(ByVal strInterval As String)
        ' The reset comes before any test, so the flag never carries over from an earlier call.
        ' This includes the early exit for "manually", which leaves the flag False.
        update_time_value = False

        If Not String.IsNullOrEmpty(strInterval) Then

            ' The manual case only logs the key and returns, so dates chosen by an earlier call
            ' are kept.
            If strInterval.Equals(strManually) Then
                logg("strInterval = " + strInterval, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Exit Sub
            End If

            ' At most one branch can match because the key strings are distinct. A key that
            ' matches none falls through with no date change.
            If strInterval.Equals(strToday) Then
                set_today()
            ElseIf strInterval.Equals(strYesterday) Then
                set_yesterday()
            ElseIf strInterval.Equals(strThisWeek) Then
                set_this_week()
            ElseIf strInterval.Equals(strPreviousWeek) Then
                set_previous_week()
            ElseIf strInterval.Equals(strThisWeekMinusOne) Then
                set_this_week_minus_one()
            ElseIf strInterval.Equals(strPreviousWeekMinusOne) Then
                set_previous_week_minus_one()
            ElseIf strInterval.Equals(strThisMonth) Then
                set_this_month()
            ElseIf strInterval.Equals(strPreviousMonth) Then
                set_previous_month()
            ElseIf strInterval.Equals(strThisQuarter) Then
                set_this_quarter()
            ElseIf strInterval.Equals(strPreviousQuarter) Then
                set_previous_quarter()
            ElseIf strInterval.Equals(strThisYear) Then
                set_this_year()
            ElseIf strInterval.Equals(strYesterdayToToday) Then
                set_yesterday_to_today()
            ElseIf strInterval.Equals(strEreyesterdayToYesterday) Then
                set_ereyesterday_to_yesterday()
            ElseIf strInterval.Equals(strPreviousMonday) Then
                set_previous_monday()
            ElseIf strInterval.Equals(strPreviousTuesday) Then
                set_previous_tuesday()
            ElseIf strInterval.Equals(strPreviousWednesday) Then
                set_previous_wednesday()
            ElseIf strInterval.Equals(strPreviousThursday) Then
                set_previous_thursday()
            ElseIf strInterval.Equals(strPreviousFriday) Then
                set_previous_friday()
            ElseIf strInterval.Equals(strPreviousSaturday) Then
                set_previous_saturday()
            ElseIf strInterval.Equals(strPreviousSunday) Then
                set_previous_sunday()

            ElseIf strInterval.Equals(strPreviousMonday_plus_one) Then
                set_previous_monday_plus_one()
            ElseIf strInterval.Equals(strPreviousTuesday_plus_one) Then
                set_previous_tuesday_plus_one()
            ElseIf strInterval.Equals(strPreviousWednesday_plus_one) Then
                set_previous_wednesday_plus_one()
            ElseIf strInterval.Equals(strPreviousThursday_plus_one) Then
                set_previous_thursday_plus_one()
            ElseIf strInterval.Equals(strPreviousFriday_plus_one) Then
                set_previous_friday_plus_one()
            ElseIf strInterval.Equals(strPreviousSaturday_plus_one) Then
                set_previous_saturday_plus_one()
            ElseIf strInterval.Equals(strPreviousSunday_plus_one) Then
                set_previous_sunday_plus_one()
            ElseIf strInterval.Equals(strPreviousWeek_plus_one) Then
                set_previous_week_plus_one()
            ElseIf strInterval.Equals(strPreviousMonth_plus_one) Then
                set_previous_month_plus_one()
            ElseIf strInterval.Equals(strPreviousQuarter_plus_one) Then
                set_previous_quarter_plus_one()

            ElseIf strInterval.Equals(strYear_to_date) Then
                set_year_to_date()
            ElseIf strInterval.Equals(strYear_to_date_minus_one) Then
                set_year_to_date_minus_one()

            ElseIf strInterval.Equals(strLast_four_hours) Then
                ' The hour intervals and the w_clock day intervals set the flag to True. Their
                ' wo_clock twins call the same set_ method and leave it False, so the dates come
                ' out the same and only the flag tells the two apart.
                update_time_value = True
                set_last_four_hours()
            ElseIf strInterval.Equals(strLast_eight_hours) Then
                update_time_value = True
                set_last_eight_hours()
            ElseIf strInterval.Equals(strLast_twentyfour_hours) Then
                update_time_value = True
                set_last_twentyfour_hours()
            ElseIf strInterval.Equals(strLast_fourtyeight_hours) Then
                update_time_value = True
                set_last_fourtyeight_hours()
            ElseIf strInterval.Equals(strLast_seventytwo_hours) Then
                update_time_value = True
                set_last_seventytwo_hours()
            ElseIf strInterval.Equals(strLast_seven_days_w_clock) Then
                update_time_value = True
                set_last_seven_days()
            ElseIf strInterval.Equals(strLast_seven_days_wo_clock) Then
                set_last_seven_days()
            ElseIf strInterval.Equals(strLast_fourteen_days_w_clock) Then
                update_time_value = True
                set_last_fourteen_days()
            ElseIf strInterval.Equals(strLast_fourteen_days_wo_clock) Then
                set_last_fourteen_days()
            ElseIf strInterval.Equals(strLast_thirty_days_w_clock) Then
                update_time_value = True
                set_last_thirty_days()
            ElseIf strInterval.Equals(strLast_thirty_days_wo_clock) Then
                set_last_thirty_days()
            ElseIf strInterval.Equals(strLast_sixty_days_w_clock) Then
                update_time_value = True
                set_last_sixty_days()
            ElseIf strInterval.Equals(strLast_sixty_days_wo_clock) Then
                set_last_sixty_days()
            ElseIf strInterval.Equals(strLast_three_months) Then
                ' The month-count intervals, like the calendar ones above, leave the flag False.
                set_last_three_months()
            ElseIf strInterval.Equals(strLast_six_months) Then
                set_last_six_months()
            ElseIf strInterval.Equals(strLast_twelve_months) Then
                set_last_twelve_months()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Finds the latest Monday strictly before today, then spans from midnight of that day to
    ''' 23:59:59 of the day after. Run on a Thursday, the loop steps back three days to Monday, so
    ''' the range covers Monday 00:00:00 through Tuesday 23:59:59.
    ''' </summary>
    Private Sub set_previous_monday_plus_one()
        Dim dtNow As DateTime = Now
        ' Stepping back before the first test means a run on a Monday skips today and lands seven
        ' days earlier. Weekday with FirstDayOfWeek.Monday numbers Monday 1 through Sunday 7.
        Do
            dtNow = dtNow.AddDays(-1)
        Loop Until Weekday(dtNow, FirstDayOfWeek.Monday) = 1
        ' Rebuilding from Year, Month and Day drops the time of day that Now carried.
        dtStart_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 0, 0, 0)
        dtStop_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 23, 59, 59)

        ' Adding one day moves the stop to 23:59:59 of the following day, which is the only
        ' difference from set_previous_monday.
        dtStop_date = dtStop_date.AddDays(1)
    End Sub

    ''' <summary>
    ''' Same as set_previous_monday_plus_one with Tuesday (2) as the target. The methods down to
    ''' Sunday (7) differ only in that number.
    ''' </summary>
    Private Sub set_previous_tuesday_plus_one()
        Dim dtNow As DateTime = Now
        Do
            dtNow = dtNow.AddDays(-1)
        Loop Until Weekday(dtNow, FirstDayOfWeek.Monday) = 2
        dtStart_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 0, 0, 0)
        dtStop_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 23, 59, 59)

        dtStop_date = dtStop_date.AddDays(1)
    End Sub

    Private Sub set_previous_wednesday_plus_one()
        Dim dtNow As DateTime = Now
        Do
            dtNow = dtNow.AddDays(-1)
        Loop Until Weekday(dtNow, FirstDayOfWeek.Monday) = 3
        dtStart_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 0, 0, 0)
        dtStop_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 23, 59, 59)

        dtStop_date = dtStop_date.AddDays(1)
    End Sub

    Private Sub set_previous_thursday_plus_one()
        Dim dtNow As DateTime = Now
        Do
            dtNow = dtNow.AddDays(-1)
        Loop Until Weekday(dtNow, FirstDayOfWeek.Monday) = 4
        dtStart_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 0, 0, 0)
        dtStop_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 23, 59, 59)

        dtStop_date = dtStop_date.AddDays(1)
    End Sub

    Private Sub set_previous_friday_plus_one()
        Dim dtNow As DateTime = Now
        Do
            dtNow = dtNow.AddDays(-1)
        Loop Until Weekday(dtNow, FirstDayOfWeek.Monday) = 5
        dtStart_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 0, 0, 0)
        dtStop_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 23, 59, 59)

        dtStop_date = dtStop_date.AddDays(1)
    End Sub

    Private Sub set_previous_saturday_plus_one()
        Dim dtNow As DateTime = Now
        Do
            dtNow = dtNow.AddDays(-1)
        Loop Until Weekday(dtNow, FirstDayOfWeek.Monday) = 6
        dtStart_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 0, 0, 0)
        dtStop_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 23, 59, 59)

        dtStop_date = dtStop_date.AddDays(1)
    End Sub

    Private Sub set_previous_sunday_plus_one()
        Dim dtNow As DateTime = Now
        Do
            dtNow = dtNow.AddDays(-1)
        Loop Until Weekday(dtNow, FirstDayOfWeek.Monday) = 7
        dtStart_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 0, 0, 0)
        dtStop_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 23, 59, 59)

        dtStop_date = dtStop_date.AddDays(1)
    End Sub

    ''' <summary>
    ''' Same search as the plus-one variant, but the range is the single day found, from midnight to
    ''' 23:59:59. Run on a Monday, it covers the Monday a week earlier.
    ''' </summary>
    Private Sub set_previous_monday()
        Dim dtNow As DateTime = Now
        Do
            dtNow = dtNow.AddDays(-1)
        Loop Until Weekday(dtNow, FirstDayOfWeek.Monday) = 1
        dtStart_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 0, 0, 0)
        dtStop_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 23, 59, 59)
    End Sub

    ''' <summary>
    ''' Tuesday is 2 here, and the following methods through Sunday (7) change only this target.
    ''' </summary>
    Private Sub set_previous_tuesday()
        Dim dtNow As DateTime = Now
        Do
            dtNow = dtNow.AddDays(-1)
        Loop Until Weekday(dtNow, FirstDayOfWeek.Monday) = 2
        dtStart_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 0, 0, 0)
        dtStop_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 23, 59, 59)
    End Sub

    Private Sub set_previous_wednesday()
        Dim dtNow As DateTime = Now
        Do
            dtNow = dtNow.AddDays(-1)
        Loop Until Weekday(dtNow, FirstDayOfWeek.Monday) = 3
        dtStart_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 0, 0, 0)
        dtStop_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 23, 59, 59)
    End Sub

    Private Sub set_previous_thursday()
        Dim dtNow As DateTime = Now
        Do
            dtNow = dtNow.AddDays(-1)
        Loop Until Weekday(dtNow, FirstDayOfWeek.Monday) = 4
        dtStart_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 0, 0, 0)
        dtStop_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 23, 59, 59)
    End Sub

    Private Sub set_previous_friday()
        Dim dtNow As DateTime = Now
        Do
            dtNow = dtNow.AddDays(-1)
        Loop Until Weekday(dtNow, FirstDayOfWeek.Monday) = 5
        dtStart_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 0, 0, 0)
        dtStop_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 23, 59, 59)
    End Sub

    Private Sub set_previous_saturday()
        Dim dtNow As DateTime = Now
        Do
            dtNow = dtNow.AddDays(-1)
        Loop Until Weekday(dtNow, FirstDayOfWeek.Monday) = 6
        dtStart_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 0, 0, 0)
        dtStop_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 23, 59, 59)
    End Sub

    Private Sub set_previous_sunday()
        Dim dtNow As DateTime = Now
        Do
            dtNow = dtNow.AddDays(-1)
        Loop Until Weekday(dtNow, FirstDayOfWeek.Monday) = 7
        dtStart_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 0, 0, 0)
        dtStop_date = New DateTime(dtNow.Year, dtNow.Month, dtNow.Day, 23, 59, 59)
    End Sub

    ''' <summary>
    ''' Spans the 24 hours before the current moment, keeping the time of day on both ends. Now is
    ''' read twice, so the two ends may differ from exactly 24 hours by a few ticks.
    ''' </summary>
    Private Sub set_yesterday_to_today()
        dtStart_date = Now.AddDays(-1)
        dtStop_date = Now
    End Sub

    ''' <summary>
    ''' Same shape moved one day back, from 48 to 24 hours before now.
    ''' </summary>
    Private Sub set_ereyesterday_to_yesterday()
        dtStart_date = Now.AddDays(-2)
        dtStop_date = Now.AddDays(-1)
    End Sub

    ''' <summary>
    ''' Both ends hold the current time of day, not midnight, unlike the DateTime.Today the fields
    ''' start with.
    ''' </summary>
    Private Sub set_today()
        dtStart_date = Now
        dtStop_date = Now
    End Sub

    ''' <summary>
    ''' Same as set_today moved one day back, so both ends are this moment yesterday.
    ''' </summary>
    Private Sub set_yesterday()
        dtStart_date = Now.AddDays(-1)
        dtStop_date = Now.AddDays(-1)
    End Sub

    ''' <summary>
    ''' Monday to Sunday of the current week, both ends at the current time of day. On a Wednesday
    ''' Weekday returns 3, so the start is Now minus 2 days (Monday) and the stop is Now plus 4 days
    ''' (Sunday).
    ''' </summary>
    Private Sub set_this_week()
        Dim intToday As Object = Weekday(Now, FirstDayOfWeek.Monday)

        dtStart_date = Now.AddDays(1 - intToday)
        dtStop_date = Now.AddDays(7 - intToday)
    End Sub

    ''' <summary>
    ''' Monday to Sunday of the previous week. On a Wednesday (3) the start is Now plus 1-3-7 = -9
    ''' days, the previous Monday, and the stop is Now minus 3 days, the Sunday just gone. On a
    ''' Monday the stop is yesterday.
    ''' </summary>
    Private Sub set_previous_week()
        Dim intToday As Object = Weekday(Now, FirstDayOfWeek.Monday)

        dtStart_date = Now.AddDays(1 - intToday - 7)
        dtStop_date = Now.AddDays(-intToday)
    End Sub

    ''' <summary>
    ''' Counts with Sunday as day 1, so the range runs from the Sunday on or before today to the
    ''' following Sunday, eight calendar days. On a Wednesday Weekday gives 4, so the start is Now
    ''' minus 3 days and the stop is Now plus 4 days.
    ''' </summary>
    Private Sub set_this_week_minus_one()
        Dim intToday As Object = Weekday(Now, FirstDayOfWeek.Sunday)

        dtStart_date = Now.AddDays(1 - intToday)
        dtStop_date = Now.AddDays(8 - intToday)
    End Sub

    ''' <summary>
    ''' Also Sunday-based, running from the Sunday a week before this week's Sunday up to this
    ''' week's Sunday. On a Wednesday (4) the start is Now minus 10 days and the stop is Now minus 3
    ''' days.
    ''' </summary>
    Private Sub set_previous_week_minus_one()
        Dim intToday As Object = Weekday(Now, FirstDayOfWeek.Sunday)

        dtStart_date = Now.AddDays(1 - intToday - 7)
        dtStop_date = Now.AddDays(1 - intToday)
    End Sub

    ''' <summary>
    ''' Same as set_previous_week, then the stop moves one day later onto this week's Monday,
    ''' keeping the current time of day.
    ''' </summary>
    Private Sub set_previous_week_plus_one()
        Dim intToday As Object = Weekday(Now, FirstDayOfWeek.Monday)

        dtStart_date = Now.AddDays(1 - intToday - 7)
        dtStop_date = Now.AddDays(-intToday)
        dtStop_date = dtStop_date.AddDays(1)
    End Sub

    ''' <summary>
    ''' Built from Date.Today, so both ends are at midnight. The stop is the first of next month
    ''' minus one day, which lands on the right last day for any month length, such as 28 or 29 in
    ''' February.
    ''' </summary>
    Private Sub set_this_month()
        Dim dtStart As New DateTime(Date.Today.Year, Date.Today.Month, 1)
        Dim dtStop As DateTime = dtStart.AddMonths(1).AddDays(-1)
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    ''' <summary>
    ''' Starting from the first of this month keeps the arithmetic valid in January. AddMonths(-1)
    ''' rolls into December of the previous year, and AddDays(-1) gives that December's 31st, at
    ''' midnight.
    ''' </summary>
    Private Sub set_previous_month()
        Dim dtStop As New DateTime(Date.Today.Year, Date.Today.Month, 1)

        Dim dtStart As DateTime = dtStop.AddMonths(-1)
        dtStop = dtStop.AddDays(-1)
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    ''' <summary>
    ''' Same as set_previous_month, then the stop moves one day to midnight on the first of the
    ''' current month.
    ''' </summary>
    Private Sub set_previous_month_plus_one()
        Dim dtStop As New DateTime(Date.Today.Year, Date.Today.Month, 1)

        Dim dtStart As DateTime = dtStop.AddMonths(-1)
        dtStop = dtStop.AddDays(-1)
        dtStart_date = dtStart
        dtStop_date = dtStop
        dtStop_date = dtStop_date.AddDays(1)
    End Sub

    ''' <summary>
    ''' Picks fixed quarter bounds in the current year from get_quarter's result, with both ends at
    ''' midnight. In the third quarter, for example, the range is July 1 to September 30.
    ''' </summary>
    Private Sub set_this_quarter()
        Dim intQuarter As Integer = get_quarter(Now)
        Dim dtStart As New DateTime
        Dim dtStop As New DateTime
        If intQuarter = 1 Then
            dtStart = New DateTime(Date.Today.Year, 1, 1)
            dtStop = New DateTime(Date.Today.Year, 3, 31)
        ElseIf intQuarter = 2 Then
            dtStart = New DateTime(Date.Today.Year, 4, 1)
            dtStop = New DateTime(Date.Today.Year, 6, 30)
        ElseIf intQuarter = 3 Then
            dtStart = New DateTime(Date.Today.Year, 7, 1)
            dtStop = New DateTime(Date.Today.Year, 9, 30)
        ElseIf intQuarter = 4 Then
            dtStart = New DateTime(Date.Today.Year, 10, 1)
            dtStop = New DateTime(Date.Today.Year, 12, 31)
        End If
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    ''' <summary>
    ''' In the first quarter the previous quarter is October to December of the prior year. For the
    ''' other quarters it stays in the current year.
    ''' </summary>
    Private Sub set_previous_quarter()
        Dim intQuarter As Integer = get_quarter(Now)
        Dim dtStart As New DateTime
        Dim dtStop As New DateTime
        If intQuarter = 1 Then
            dtStart = New DateTime(Date.Today.Year - 1, 10, 1)
            dtStop = New DateTime(Date.Today.Year - 1, 12, 31)
        ElseIf intQuarter = 2 Then
            dtStart = New DateTime(Date.Today.Year, 1, 1)
            dtStop = New DateTime(Date.Today.Year, 3, 31)
        ElseIf intQuarter = 3 Then
            dtStart = New DateTime(Date.Today.Year, 4, 1)
            dtStop = New DateTime(Date.Today.Year, 6, 30)
        ElseIf intQuarter = 4 Then
            dtStart = New DateTime(Date.Today.Year, 7, 1)
            dtStop = New DateTime(Date.Today.Year, 9, 30)
        End If
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    ''' <summary>
    ''' Same bounds as set_previous_quarter, then the stop moves to the day after the quarter's end.
    ''' In the second quarter, for example, the range is January 1 to April 1 of this year.
    ''' </summary>
    Private Sub set_previous_quarter_plus_one()
        Dim intQuarter As Integer = get_quarter(Now)
        Dim dtStart As New DateTime
        Dim dtStop As New DateTime
        If intQuarter = 1 Then
            dtStart = New DateTime(Date.Today.Year - 1, 10, 1)
            dtStop = New DateTime(Date.Today.Year - 1, 12, 31)
        ElseIf intQuarter = 2 Then
            dtStart = New DateTime(Date.Today.Year, 1, 1)
            dtStop = New DateTime(Date.Today.Year, 3, 31)
        ElseIf intQuarter = 3 Then
            dtStart = New DateTime(Date.Today.Year, 4, 1)
            dtStop = New DateTime(Date.Today.Year, 6, 30)
        ElseIf intQuarter = 4 Then
            dtStart = New DateTime(Date.Today.Year, 7, 1)
            dtStop = New DateTime(Date.Today.Year, 9, 30)
        End If
        dtStart_date = dtStart
        dtStop_date = dtStop
        dtStop_date = dtStop_date.AddDays(1)
    End Sub

    ''' <summary>
    ''' The whole calendar year of today, January 1 to December 31, both at midnight.
    ''' </summary>
    Private Sub set_this_year()
        Dim dtStart As New DateTime(Date.Today.Year, 1, 1)
        Dim dtStop As New DateTime(Date.Today.Year, 12, 31)
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    ''' <summary>
    ''' From January 1 to today, both at midnight. Unlike the hour intervals, this drops the current
    ''' time of day.
    ''' </summary>
    Private Sub set_year_to_date()
        Dim dtStart As New DateTime(Date.Today.Year, 1, 1)
        Dim dtStop As New DateTime(Date.Today.Year, Date.Today.Month, Date.Today.Day)
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    ''' <summary>
    ''' The same span as set_year_to_date, moved one year back.
    ''' </summary>
    Private Sub set_year_to_date_minus_one()
        Dim dtStart As New DateTime(Date.Today.Year - 1, 1, 1)
        ' The day is clamped to that month's length in the previous year. On February 29 of a leap
        ' year DaysInMonth gives 28, so the stop becomes February 28 rather than an invalid date
        ' that would make the constructor throw.
        Dim dtStop As New DateTime(Date.Today.Year - 1, Date.Today.Month, Math.Min(Date.Today.Day, DateTime.DaysInMonth(Date.Today.Year - 1, Date.Today.Month)))
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    ''' <summary>
    ''' Ends at the current moment and starts four hours earlier. The next four methods differ only
    ''' in the hour count: 8, 24, 48 and 72.
    ''' </summary>
    Private Sub set_last_four_hours()
        Dim dtStart As DateTime = Now.AddHours(-4)
        Dim dtStop As DateTime = Now
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    Private Sub set_last_eight_hours()
        Dim dtStart As DateTime = Now.AddHours(-8)
        Dim dtStop As DateTime = Now
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    Private Sub set_last_twentyfour_hours()
        Dim dtStart As DateTime = Now.AddHours(-24)
        Dim dtStop As DateTime = Now
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    Private Sub set_last_fourtyeight_hours()
        Dim dtStart As DateTime = Now.AddHours(-48)
        Dim dtStop As DateTime = Now
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    Private Sub set_last_seventytwo_hours()
        Dim dtStart As DateTime = Now.AddHours(-72)
        Dim dtStop As DateTime = Now
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    ''' <summary>
    ''' Goes back seven 24-hour days from the current moment, keeping the time of day. The
    ''' fourteen-, thirty- and sixty-day methods differ only in the count, and both the w_clock and
    ''' wo_clock keys end up here.
    ''' </summary>
    Private Sub set_last_seven_days()
        Dim dtStart As DateTime = Now.AddDays(-7)
        Dim dtStop As DateTime = Now
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    Private Sub set_last_fourteen_days()
        Dim dtStart As DateTime = Now.AddDays(-14)
        Dim dtStop As DateTime = Now
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    Private Sub set_last_thirty_days()
        Dim dtStart As DateTime = Now.AddDays(-30)
        Dim dtStop As DateTime = Now
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    Private Sub set_last_sixty_days()
        Dim dtStart As DateTime = Now.AddDays(-60)
        Dim dtStop As DateTime = Now
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    ''' <summary>
    ''' AddMonths keeps the day of month where it can and otherwise clamps to the month's last day.
    ''' Run on May 31, the start falls on the last day of February, and the six- and twelve-month
    ''' methods clamp the same way.
    ''' </summary>
    Private Sub set_last_three_months()
        Dim dtStart As DateTime = Now.AddMonths(-3)
        Dim dtStop As DateTime = Now
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    Private Sub set_last_six_months()
        Dim dtStart As DateTime = Now.AddMonths(-6)
        Dim dtStop As DateTime = Now
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    Private Sub set_last_twelve_months()
        Dim dtStart As DateTime = Now.AddMonths(-12)
        Dim dtStop As DateTime = Now
        dtStart_date = dtStart
        dtStop_date = dtStop
    End Sub

    ''' <summary>
    ''' Maps a date to its quarter by month alone: months 1-3 give 1, 4-6 give 2, 7-9 give 3 and
    ''' 10-12 give 4. The boundary dates are built from DateTime.Today, but only their Month is
    ''' compared, so their year plays no part.
    ''' </summary>
    Private Function get_quarter(ByVal dtDate As DateTime) As Integer
        Dim dt1stQStart As New DateTime(DateTime.Today.Year, 1, 1)
        Dim dt2ndQStart As New DateTime(DateTime.Today.Year, 4, 1)
        Dim dt3rdQStart As New DateTime(DateTime.Today.Year, 7, 1)
        Dim dt4thQStart As New DateTime(DateTime.Today.Year, 10, 1)
        ' And is the non-short-circuit operator, so both comparisons always run. The result is the
        ' same as with AndAlso since neither side has side effects.
        If dtDate.Month >= dt1stQStart.Month And dtDate.Month < dt2ndQStart.Month Then
            Return 1
        ElseIf dtDate.Month >= dt2ndQStart.Month And dtDate.Month < dt3rdQStart.Month Then
            Return 2
        ElseIf dtDate.Month >= dt3rdQStart.Month And dtDate.Month < dt4thQStart.Month Then
            Return 3
        ElseIf dtDate.Month >= dt4thQStart.Month Then
            Return 4
        Else
            Return -1
        End If
    End Function


End Class
