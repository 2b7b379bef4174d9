''' <summary>
''' Queues per-day history recalculation requests for a range of machines. The machine and date
''' bounds come from the event's JSON, the dates are expanded into one midnight entry per calendar
''' day, and each machine in the buffered status view whose id falls inside the bounds gets a
''' pending "N" row for every day. handleEvent drives the work and needs ReadEventMessage to succeed
''' first, because that call fills the fields the loops read. ParseEventDate turns the two raw date
''' strings into DateTimes. The outcome is reported through event_status and commit(): "C" after the
''' loops finish, even if no rows were inserted, and "F" when the message cannot be read.
''' </summary>
Public Class CalculateHistoryPerDayEvent
    Inherits JsonEvent

    Public Sub New(record_no As Integer, company_id As String, company_key As String, trans_time As Date, event_type As EventType, event_message As String, event_status As String, event_result_message As String, record_link As Integer, machine_id As String)
        MyBase.New(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
    End Sub
    Private eventMessage As String
    ''' <summary>
    ''' Inclusive bounds compared as strings against machine_id, so the range is lexical: with OK470
    ''' to OK480, OK4700 also falls inside because "OK4700" sorts before "OK480".
    ''' </summary>
    Private machineFrom As String
    Private machineTo As String
    ''' <summary>
    ''' Raw date strings from the JSON, kept unparsed until ParseEventDate converts them in
    ''' handleEvent.
    ''' </summary>
    Private dateFrom As String
    Private dateTo As String
    Private newShiftCode As Integer
    ''' <summary>
    ''' The event is set to "C" and committed even when nothing is queued; a message that cannot be
    ''' read is committed as "F". An exception returns False without committing.
    ''' </summary>
    Public Overrides Function handleEvent() As Boolean
        Try
            logg("CalculateHistoryPerDayEvent, Starting handeling calculate history per day event", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            If ReadEventMessage() Then
                logg("CalculateHistoryPerDayEvent, handeling calculate history per day event, event message read. ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                ' The first table of this DataSet supplies one row per machine, read through its
                ' machine_id column.
                Dim ds_machines As DataSet = objws.fensavo_get_status_view_client_buffered(company_id, company_key, False)
                Dim lstDates As New List(Of DateTime)
                'convert from and to dates, and create a list of days between those days.
                Dim dtFrom As DateTime = ParseEventDate(dateFrom)
                Dim dtTo As DateTime = ParseEventDate(dateTo)
                ' Starting from the date part alone makes every list entry midnight. From
                ' 20230504112233 to 20230506080000 gives May 4, 5 and 6, because May 6 00:00 is
                ' still <= May 6 08:00.
                Dim dtDate As New DateTime(dtFrom.Year, dtFrom.Month, dtFrom.Day)
                ' When the to date is earlier than the from date, the list stays empty and nothing
                ' is queued, yet the event is still committed as "C" below.
                If dtTo >= dtFrom Then
                    While dtDate <= dtTo
                        If Not lstDates.Contains(dtDate) Then
                            If dtDate <= dtTo Then
                                lstDates.Add(dtDate)
                            End If
                        End If
                        dtDate = dtDate.AddDays(1)
                    End While
                Else
                    logg("CalculateHistoryPerDayEvent, to date is bigger than from date, can not continue.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
                If lstDates.Count > 0 Then
                    If Not ds_machines Is Nothing AndAlso ds_machines.Tables.Count > 0 AndAlso ds_machines.Tables(0).Rows.Count > 0 Then
                        For Each row As DataRow In ds_machines.Tables(0).Rows
                            ' A null machine_id becomes "" and is then excluded by the range
                            ' check.
                            Dim machine_id As String = IIf(IsDBNull(row("machine_id")), "", row("machine_id"))
                            Dim machine_active As Boolean = IIf(IsDBNull(row("machine_active")), True, row("machine_active"))
                            'check if the machine is between the machine numbers mentioned in the event.
                            If machine_id <> "" AndAlso machine_id >= machineFrom AndAlso machine_id <= machineTo Then
                                ' Single quotes are doubled so the ids can sit inside the quoted
                                ' SQL literals below.
                                Dim sql_company_id As String = Replace(company_id, "'", "''")
                                Dim sql_machine_id As String = Replace(machine_id, "'", "''")
                                For Each dtInsert As DateTime In lstDates
                                    ' Each day is sent as its own batch. The insert runs only when
                                    ' no row exists for the same company, machine and day with
                                    ' status N, R1, R2 or R3. Rerunning the same event therefore
                                    ' adds no second pending row, while rows in any other status
                                    ' do not block a new "N" row.
                                    Dim sql As String = "begin transaction " & vbCrLf
                                    sql &= "    if ((select count(*) from object_recreate_card_history_table where company_id = '" & sql_company_id & "' and machine_id = '" & sql_machine_id & "' and date = '" & dtInsert.ToString("yyyy-MM-dd HH:mm:ss") & "' and status in ('N', 'R1', 'R2', 'R3')) = 0)  " & vbCrLf
                                    sql &= "    begin " & vbCrLf
                                    sql &= "       insert into object_recreate_card_history_table(company_id, event_record_no, machine_id, date, status, create_date, processed_date) " & vbCrLf
                                    ' record_no ties the queued row back to this event, and
                                    ' processed_date starts as null.
                                    sql &= "       select '" & sql_company_id & "', " & record_no & ", '" & sql_machine_id & "', '" & dtInsert.ToString("yyyy-MM-dd HH:mm:ss") & "', 'N', '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', null " & vbCrLf
                                    sql &= "    end " & vbCrLf
                                    sql &= "commit transaction " & vbCrLf
                                    logg(sql, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                    objws.fensavo_execute_sql_overview_16_1_55(company_id, company_key, sql, 15)
                                Next
                            End If
                        Next
                    End If
                End If
            Else
                logg("handeling calculate history per day event, failed to read event message", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                event_result_message = "Unable to parse event_message"
                event_status = "F"
                Return commit()
            End If
            event_status = "C"
            Return commit()
        Catch ex As Exception
            logg("Exception in CalculateHistoryPerDayEvent - handleEvent, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Reached only when an exception was caught, so the event is left uncommitted.
        Return False
    End Function
    ''' <summary>
    ''' Tries the compact yyyyMMddHHmmss form with the invariant culture first, then falls back to
    ''' CDate, which follows the current culture. Text neither can read throws, and handleEvent
    ''' catches it.
    ''' </summary>
    Private Function ParseEventDate(value As String) As DateTime
        Dim dt As DateTime
        If DateTime.TryParseExact(value, "yyyyMMddHHmmss", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, dt) Then
            Return dt
        End If
        Return CDate(value)
    End Function
    ''' <summary>
    ''' Fills machineFrom, machineTo, dateFrom and dateTo from JsonDictionary. Any exception while
    ''' reading them returns False, which handleEvent records as "F".
    ''' </summary>
    Private Function ReadEventMessage() As Boolean
        ' read the event message
        'machine_from:OK470;machine_to:OK470;from_date:20230504112233;to_date:20230504112233
        Try
            If Not JsonDictionary Is Nothing Then
                machineFrom = JsonDictionary("machine_from")
                machineTo = JsonDictionary("machine_to")
                dateFrom = JsonDictionary("from_date")
                dateTo = JsonDictionary("to_date")
            Else
                logg("CalculateHistoryPerDayEvent - ReadEventMessage, incorrect json data", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Return False
            End If

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
