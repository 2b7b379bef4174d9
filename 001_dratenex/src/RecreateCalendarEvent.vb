''' <summary>
''' Rebuilds machine calendars on request. ReadEventMessage copies the machine, calendar and date
''' bounds from JsonDictionary into fields. handleEvent then passes them to
''' objws.fensavo_recreate_calendar, with both calendar values converted by CInt. An unreadable
''' message sets "F" with "Unable to parse event_message" and commits. Otherwise the status becomes
''' "C" and is committed. Exceptions are logged and give False.
''' </summary>
Public Class RecreateCalendarEvent
    Inherits JsonEvent

    Dim eventMessage As String
    Private machineFrom As String
    Private machineTo As String
    Private calendarFrom As String
    Private calendarTo As String
    Private dateFrom As String
    Private dateTo As String
    Private newShiftCode As Integer

    Public Sub New(record_no As Integer, company_id As String, company_key As String, trans_time As Date, event_type As EventType, event_message As String, event_status As String, event_result_message As String, record_link As Integer, machine_id As String)
        MyBase.New(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
    End Sub

    Public Overrides Function handleEvent() As Boolean
        Try

            logg("RecreateCalendarEvent, Starting handeling recreate calendar event")

            If ReadEventMessage() Then


                ' The log line has its own empty Try, so a failure while building it cannot stop
                ' the rebuild.
                Try
                    logg("RecreateCalendarEvent, handeling recreate calendar event, event message read. " &
                         "machine_from: " & machineFrom & ", machine_to: " & machineTo &
                         ", calendar_from: " & calendarFrom & ", calendar_to: " & calendarTo & ", date_from: " & dateFrom & ", date_to: " & dateTo)
                Catch ex As Exception

                End Try


                ' CInt throws on a non-numeric calendar value. That exception reaches the outer
                ' Catch, so nothing is committed and False is returned. The call's return value is
                ' not checked.
                objws.fensavo_recreate_calendar(company_id, company_key,
                                                   machineFrom, machineTo, CInt(calendarFrom), CInt(calendarTo),
                                                   dateFrom, dateTo, "evtRecreateCalendar", True)

            Else

                logg("handeling recreate calendar event, failed to read event message")
                event_result_message = "Unable to parse event_message"
                event_status = "F"
                Return commit()

            End If

            ' "C" is set only after the message was read and the rebuild was requested.
            event_status = "C"

            Return commit()
        Catch ex As Exception
            logg("Exception in RecreateCalendarEvent - handleEvent, message: " & ex.Message)

        End Try

        Return False
    End Function

    ''' <summary>
    ''' Any failure while reading a key returns False rather than throwing, so handleEvent fails the
    ''' event with a message.
    ''' </summary>
    Private Function ReadEventMessage() As Boolean
        Try
            If Not JsonDictionary Is Nothing Then
                machineFrom = JsonDictionary("machine_from")
                machineTo = JsonDictionary("machine_to")
                calendarFrom = JsonDictionary("calendar_from")
                calendarTo = JsonDictionary("calendar_to")
                dateFrom = JsonDictionary("from_date")
                dateTo = JsonDictionary("to_date")

            Else
                logg("RecreateCalendarEvent - ReadEventMessage recreate calendar event, incorrect json data")
                Return False
            End If

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
End Class
