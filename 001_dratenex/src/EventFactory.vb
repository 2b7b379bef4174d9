''' <summary>
''' Turns one database row into a concrete BaseEvent subclass that the caller can then handle.
''' CreateEvent reads the row's columns, replacing DBNull with defaults, and looks up the company
''' key in the dictionary given to the constructor. It passes the values through validateEvent, then
''' picks a private create* helper by the lower-cased event_type. Each helper parses or forwards the
''' semicolon-separated event_message and builds the event inside its own Try. Any rejected, unknown
''' or failing row ends as an InvalidEvent, except a row that throws while its columns are read:
''' CreateEvent then logs the error and returns Nothing.
''' </summary>
Public Class EventFactory

    'Contains the key for companyID to events.
    Private dictEvent_company_id_key As Dictionary(Of String, String)

    ''' <summary>
    ''' Keeps a reference to the caller's dictionary rather than a copy, so entries the caller adds
    ''' or removes later affect the lookups in CreateEvent.
    ''' </summary>
    Sub New(dictEvent_company_id_key As Dictionary(Of String, String))
        Me.dictEvent_company_id_key = dictEvent_company_id_key
    End Sub


    ' Takes in a row of data, extracts data for this event, fills out event object and returns the object
    ' @param row
    Public Function CreateEvent(ByVal row As DataRow) As BaseEvent
        ' Stays Nothing when company_id has no entry in the dictionary, and validateEvent then
        ' rejects the row.
        Dim company_key As String

        Try
            Dim record_no As Integer
            Dim company_id As String
            Dim trans_time As DateTime
            Dim event_message As String
            Dim event_type As String
            Dim event_status As String
            Dim event_result_message As String
            ' These two defaults are overwritten below in every case, because the IIf calls supply
            ' -1 and "" when the columns are DBNull.
            Dim record_link As Integer = -1
            Dim machine_id As String = ""

            ' A DBNull or non-numeric record_no throws here, so the Catch below returns Nothing
            ' instead of an InvalidEvent.
            record_no = CInt(row("record_no"))

            ' IIf evaluates both arms and returns Object, so the column is always read and the
            ' result is converted on assignment.
            company_id = IIf(IsDBNull(row("company_id")), "", row("company_id"))

            ' A DBNull trans_time becomes CDate(Nothing), the default DateTime, which
            ' validateEvent treats as missing.
            trans_time = CDate(IIf(IsDBNull(row("trans_time")), Nothing, row("trans_time")))
            event_type = IIf(IsDBNull(row("event_type")), "", row("event_type"))
            event_status = IIf(IsDBNull(row("event_status")), "", row("event_status"))
            event_result_message = IIf(IsDBNull(row("event_result_message")), "", row("event_result_message"))
            event_message = IIf(IsDBNull(row("event_message")), "", row("event_message"))
            ' A null record_link is stored as -1. Only the helpers for the later event types below
            ' receive record_link and machine_id.
            record_link = CInt(IIf(IsDBNull(row("record_link")), -1, row("record_link")))
            machine_id = IIf(IsDBNull(row("machine_id")), "", row("machine_id"))

            ' A company_id of "" from a DBNull column only gets a key if the dictionary holds an
            ' entry for "".
            If dictEvent_company_id_key.ContainsKey(company_id) Then
                company_key = dictEvent_company_id_key(company_id)
            End If

            ' Any row that fails validation skips the type switch and falls to the InvalidEvent at
            ' the end of this block.
            If validateEvent(company_id, company_key, trans_time, event_message, event_type, event_result_message) = True Then

                ' Matching is case-insensitive. For example, "StartWO" becomes "startwo" and maps
                ' to EventType.StartWorkOrder. Pairs such as firstbox/lastbox and
                ' sf414firstrecord/sf414lastrecord share one helper and differ only in the
                ' EventType passed.
                Select Case event_type.ToLower
                    Case "toolservice"
                        Return createToolServiceEvent(record_no, company_id, company_key, trans_time, event_message, event_status, event_result_message)
                    Case "printpalletflag"
                        Return createPrintPalletFlagEvent(record_no, company_id, company_key, trans_time, event_message, event_status, event_result_message)
                    Case "startwo"
                        Return createStandardEvent(record_no, company_id, company_key, trans_time, event_message, BaseEvent.EventType.StartWorkOrder, event_status, event_result_message)
                    Case "stopwo"
                        Return createStandardEvent(record_no, company_id, company_key, trans_time, event_message, BaseEvent.EventType.StopWorkOrder, event_status, event_result_message)
                    Case "fpok"
                        Return createStandardEvent(record_no, company_id, company_key, trans_time, event_message, BaseEvent.EventType.FirstPieceOk, event_status, event_result_message)
                    Case "finishedia"
                        Return createStandardEvent(record_no, company_id, company_key, trans_time, event_message, BaseEvent.EventType.FinishedInternalActivity, event_status, event_result_message)
                    Case "recreatecalendar"
                        Return createRecreateCalendarEvent(record_no, company_id, company_key, trans_time, event_message, BaseEvent.EventType.RecreateCalendar, event_status, event_result_message, record_link, machine_id)
                    Case "calculatehistoryperday"
                        Return createCalculateHistoryPerDayEvent(record_no, company_id, company_key, trans_time, event_message, BaseEvent.EventType.CalculateHistoryPerDay, event_status, event_result_message, record_link, machine_id)
                    Case "startmeasurement"
                        Return createStartMeasurementEvent(record_no, company_id, company_key, trans_time, event_message, BaseEvent.EventType.StartMeasurement, event_status, event_result_message, record_link, machine_id)
                    Case "measurementstarted"
                        Return createMeasurementStartedEvent(record_no, company_id, company_key, trans_time, event_message, BaseEvent.EventType.MeasurementStarted, event_status, event_result_message, record_link, machine_id)
                    Case "measurementaborted"
                        Return createMeasurementAbortedEvent(record_no, company_id, company_key, trans_time, event_message, BaseEvent.EventType.MeasurementAborted, event_status, event_result_message, record_link, machine_id)
                    Case "sf414firstrecord"
                        Return createSF414RecordEvent(record_no, company_id, company_key, trans_time, event_message, BaseEvent.EventType.SF414FirstRecord, event_status, event_result_message, record_link, machine_id)
                    Case "sf414lastrecord"
                        Return createSF414RecordEvent(record_no, company_id, company_key, trans_time, event_message, BaseEvent.EventType.SF414LastRecord, event_status, event_result_message, record_link, machine_id)
                    Case "firstbox"
                        Return createFirstLastBoxEvent(record_no, company_id, company_key, trans_time, event_message, BaseEvent.EventType.FirstBox, event_status, event_result_message, record_link, machine_id)
                    Case "lastbox"
                        Return createFirstLastBoxEvent(record_no, company_id, company_key, trans_time, event_message, BaseEvent.EventType.LastBox, event_status, event_result_message, record_link, machine_id)
                End Select

                ' Reached when the row validated but its event_type matches none of the cases
                ' above.
                Return createInvalidEvent(record_no, company_id, company_key, trans_time, event_message, event_status, event_result_message)
            End If

            Return createInvalidEvent(record_no, company_id, company_key, trans_time, event_message, event_status, event_result_message)
        Catch ex As Exception
            ' Only exceptions thrown outside the helpers arrive here, because every helper catches
            ' its own errors and returns an InvalidEvent.
            logg("Exception in Event - New, parse error. Message: " & ex.Message)
        End Try

        Return Nothing
    End Function


    ''' <summary>
    ''' Runs its checks in a fixed order (company_key, company_id, trans_time, event_message,
    ''' event_type) and returns False at the first that fails. A missing key is therefore reported
    ''' before an empty company_id.
    ''' </summary>
    Private Function validateEvent(ByVal company_id As String, company_key As String, trans_time As DateTime, event_message As String, event_type_string As String, ByVal event_result_message As String) As Boolean

        Try
            If String.IsNullOrEmpty(company_key) Then
                event_result_message = "Invalid company_key for company_id: " & company_id & " not found"
                Return False
            ElseIf String.IsNullOrEmpty(company_id) Then
                event_result_message = "Invalid company_id: " & company_id
                Return False
            ElseIf trans_time = Nothing Then
                event_result_message = "Invalid trans_time: " & trans_time
                Return False
            ElseIf String.IsNullOrEmpty(event_message) Then
                event_result_message = "Invalid event_message: " & event_message
                Return False
            ElseIf String.IsNullOrEmpty(event_type_string) Then
                event_result_message = "Invalid event_type_string: " & event_type_string
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            logg("Exception in EventFactory - validateEvent, message: " & ex.Message)
        End Try

        ' Reached only when one of the checks above throws.
        Return False

    End Function

    ''' <summary>
    ''' Reads event_message by position as mpn;machine_number_id;toolfolder_name;customer_id. For
    ''' example, "A7;12;tools;3" gives mpn "A7", machine 12, folder "tools" and customer 3, while
    ''' "A7" alone gives machine -1, folder "" and customer -1.
    ''' </summary>
    Private Function createToolServiceEvent(record_no As Integer, company_id As String, company_key As String, trans_time As DateTime, event_message As String, event_status As String, event_result_message As String) As BaseEvent
        Try
            Dim event_message_parts As String() = event_message.Split(";")
            If event_message_parts IsNot Nothing Then
                Dim mpn As String
                If event_message_parts.Length >= 1 Then mpn = event_message_parts(0) Else mpn = ""
                Dim machine_number_id As Integer
                ' A non-numeric second part such as "12a" makes CType throw, and the Catch turns
                ' the row into an InvalidEvent.
                If event_message_parts.Length >= 2 Then machine_number_id = CType(event_message_parts(1), Integer) Else machine_number_id = -1
                Dim toolfolder_name As String
                If event_message_parts.Length >= 3 Then toolfolder_name = event_message_parts(2) Else toolfolder_name = ""
                Dim customer_id As Integer
                If event_message_parts.Length >= 4 Then customer_id = CType(event_message_parts(3), Integer) Else customer_id = -1
                Return New ToolServiceEvent(record_no, company_id, company_key, trans_time, event_message, event_status, event_result_message, mpn, machine_number_id, toolfolder_name, customer_id)
            End If
        Catch ex As Exception
            logg("Exception EventFactory - createToolServiceEvent, message: " & ex.Message)
        End Try
        Return createInvalidEvent(record_no, company_id, company_key, trans_time, event_message, event_status, event_result_message)
    End Function


    ''' <summary>
    ''' When custom_event_result_message is left blank, InvalidEvent.handleEvent writes its default
    ''' "Not Implemented yet." text instead. Of the helpers here, only createFirstLastBoxEvent
    ''' passes a custom text.
    ''' </summary>
    Private Function createInvalidEvent(ByVal record_no As Integer, ByVal company_id As String, company_key As String, ByVal trans_time As DateTime, ByVal event_message As String, ByVal event_status As String, ByVal event_result_message As String, Optional ByVal custom_event_result_message As String = "") As BaseEvent
        Return New InvalidEvent(record_no, company_id, company_key, trans_time, event_message, event_status, event_result_message, custom_event_result_message)
    End Function

    ''' <summary>
    ''' The first part of event_message selects one of two layouts, "print_pallet_flag" or
    ''' "print_pallet_flag_sf210", compared case-insensitively. Any other first part falls through
    ''' to an InvalidEvent.
    ''' </summary>
    Private Function createPrintPalletFlagEvent(record_no As Integer, company_id As String, company_key As String, trans_time As DateTime, event_message As String, event_status As String, event_result_message As String) As BaseEvent
        Try
            Dim event_message_parts As String() = event_message.Split(";")
            If event_message_parts IsNot Nothing Then

                If event_message_parts(0).ToLower = "print_pallet_flag" Then

                    Dim barcode As String
                    Dim status As String
                    Dim datum As String
                    Dim tvar As String
                    Dim machine As String
                    Dim antal As String
                    Dim bild As String
                    Dim mpn As String
                    Dim pallet_size As Integer

                    ' Each field is read inside its own Try, so an index past the end gives "" for
                    ' that field alone instead of rejecting the row. For example,
                    ' "print_pallet_flag;B12;40" gives barcode "B12" and antal "40", with datum
                    ' and bild both "".
                    Try : barcode = event_message_parts(1) : Catch : barcode = "" : End Try
                    Try : antal = event_message_parts(2) : Catch : antal = "" : End Try
                    ' The date is taken from part 9 and the image from part 8, which is not the
                    ' order of the general layout in createStandardEvent.
                    Try : datum = event_message_parts(9) : Catch : datum = "" : End Try
                    Try : bild = event_message_parts(8) : Catch : bild = "" : End Try
                    ' Neither pallet flag layout carries a pallet size, so it is always -1.
                    pallet_size = -1

                    ' Built as a StandardEvent with EventType.PrintPalletFlag rather than as a
                    ' dedicated subclass. Variables that are not read above are passed without
                    ' assigned values.
                    Return New StandardEvent(record_no, company_id, company_key, trans_time, BaseEvent.EventType.PrintPalletFlag, event_message, datum, barcode, status, event_status, event_result_message, machine, antal, mpn, tvar, pallet_size, bild)

                ElseIf event_message_parts(0).ToLower = "print_pallet_flag_sf210" Then

                    Dim wo As String
                    Dim barcode As String
                    Dim machine As String
                    Dim antal As String
                    Dim datum As String
                    Dim mpn As String
                    Dim bild As String
                    Dim tvar As String
                    Dim pallet_size As Integer

                    ' In this layout, part 1 is read as the work order instead of a barcode and is
                    ' passed in the slot the other branch uses for the barcode.
                    Try : wo = event_message_parts(1) : Catch : wo = "" : End Try
                    Try : antal = event_message_parts(2) : Catch : antal = "" : End Try
                    Try : datum = event_message_parts(9) : Catch : datum = "" : End Try
                    Try : bild = event_message_parts(8) : Catch : bild = "" : End Try
                    pallet_size = -1

                    Return New StandardEvent(record_no, company_id, company_key, trans_time, BaseEvent.EventType.PrintPalletFlag, event_message, datum, wo, barcode, event_status, event_result_message, machine, antal, mpn, tvar, pallet_size, bild)

                End If

            End If

        Catch ex As Exception
            logg("Exception in EventFactory - createStandardEvent, message: " & ex.Message)
        End Try
        ' Reached when neither prefix matched or when building the event threw.
        Return createInvalidEvent(record_no, company_id, company_key, trans_time, event_message, event_status, event_result_message)
    End Function

    ''' <summary>
    ''' Reads event_message by position as pnr;datum;barcode;maskin;antal;mpn;pallet_size;tvar;bild,
    ''' filling any missing trailing part with "" or, for pallet_size, -1. For example,
    ''' "P1;D;B;M;10;X;50" gives pallet_size 50, with tvar and bild "".
    ''' </summary>
    Private Function createStandardEvent(record_no As Integer, company_id As String, company_key As String, trans_time As DateTime, event_message As String, event_type As BaseEvent.EventType, event_status As String, event_result_message As String) As BaseEvent

        Try
            Dim event_message_parts As String() = event_message.Split(";")
            If event_message_parts IsNot Nothing Then
                Dim pnr As String
                If event_message_parts.Length >= 1 Then pnr = event_message_parts(0) Else pnr = ""
                Dim datum As String
                If event_message_parts.Length >= 2 Then datum = event_message_parts(1) Else datum = ""
                Dim barcode As String
                If event_message_parts.Length >= 3 Then barcode = event_message_parts(2) Else barcode = ""
                Dim maskin As String
                If event_message_parts.Length >= 4 Then maskin = event_message_parts(3) Else maskin = ""
                Dim antal As String
                If event_message_parts.Length >= 5 Then antal = event_message_parts(4) Else antal = ""
                Dim mpn As String
                If event_message_parts.Length >= 6 Then mpn = event_message_parts(5) Else mpn = ""
                Dim pallet_size As Integer
                ' A non-integer pallet size makes CType throw, and the whole row becomes an
                ' InvalidEvent.
                If event_message_parts.Length >= 7 Then pallet_size = CType(event_message_parts(6), Integer) Else pallet_size = -1
                Dim tvar As String
                If event_message_parts.Length >= 8 Then tvar = event_message_parts(7) Else tvar = ""
                Dim bild As String
                If event_message_parts.Length >= 9 Then bild = event_message_parts(8) Else bild = ""
                ' The StandardEvent constructor takes datum before pnr, the reverse of their order
                ' in the message.
                Return New StandardEvent(record_no, company_id, company_key, trans_time, event_type, event_message, datum, pnr, barcode, event_status, event_result_message, maskin, antal, mpn, tvar, pallet_size, bild)
            End If
        Catch ex As Exception
            logg("Exception in EventFactory - createStandardEvent, message: " & ex.Message)
        End Try
        Return createInvalidEvent(record_no, company_id, company_key, trans_time, event_message, event_status, event_result_message)
    End Function


    ''' <summary>
    ''' Does no parsing: the raw event_message, record_link and machine_id go straight to the event.
    ''' Only an exception from its constructor leads to the InvalidEvent fallback.
    ''' </summary>
    Private Function createRecreateCalendarEvent(record_no As Integer, company_id As String, company_key As String, trans_time As DateTime, event_message As String, event_type As BaseEvent.EventType, event_status As String, event_result_message As String, record_link As Integer, machine_id As String) As BaseEvent

        Try
            Return New RecreateCalendarEvent(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
        Catch ex As Exception
            logg("Exception in EventFactory - createStandardEvent, message: " & ex.Message)
        End Try
        Return createInvalidEvent(record_no, company_id, company_key, trans_time, event_message, event_status, event_result_message)
    End Function

    ''' <summary>
    ''' Forwards the row unchanged like createRecreateCalendarEvent. An exception in the constructor
    ''' is logged and the row becomes an InvalidEvent.
    ''' </summary>
    Private Function createCalculateHistoryPerDayEvent(record_no As Integer, company_id As String, company_key As String, trans_time As DateTime, event_message As String, event_type As BaseEvent.EventType, event_status As String, event_result_message As String, record_link As Integer, machine_id As String) As BaseEvent

        Try
            Return New CalculateHistoryPerDayEvent(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
        Catch ex As Exception
            logg("Exception in EventFactory - createStandardEvent, message: " & ex.Message)
        End Try
        Return createInvalidEvent(record_no, company_id, company_key, trans_time, event_message, event_status, event_result_message)
    End Function

    Private Function createStartMeasurementEvent(record_no As Integer, company_id As String, company_key As String, trans_time As DateTime, event_message As String, event_type As BaseEvent.EventType, event_status As String, event_result_message As String, record_link As Integer, machine_id As String) As BaseEvent
        Try
            ' The class depends on company_id: "5072" gets StartMeasurementEvent, and "1001",
            ' "5106" or "5107" get StartMeasurementEvent_5106. Any other company falls through to
            ' an InvalidEvent.
            If company_id = "5072" Then
                Return New StartMeasurementEvent(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
            ElseIf company_id = "1001" Or company_id = "5106" Or company_id = "5107" Then
                Return New StartMeasurementEvent_5106(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
            End If
        Catch ex As Exception
            logg("Exception in EventFactory - createStartMeasurementEvent, message: " & ex.Message)
        End Try
        Return createInvalidEvent(record_no, company_id, company_key, trans_time, event_message, event_status, event_result_message)
    End Function

    Private Function createMeasurementStartedEvent(record_no As Integer, company_id As String, company_key As String, trans_time As DateTime, event_message As String, event_type As BaseEvent.EventType, event_status As String, event_result_message As String, record_link As Integer, machine_id As String) As BaseEvent

        Try
            ' Uses the same company split as createStartMeasurementEvent, with unlisted companies
            ' ending as an InvalidEvent.
            If company_id = "5072" Then
                Return New MeasurementStartedEvent(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
            ElseIf company_id = "1001" Or company_id = "5106" Or company_id = "5107" Then
                Return New MeasurementStartedEvent_5106(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
            End If
        Catch ex As Exception
            logg("Exception in EventFactory - createtMeasurementStartedEvent, message: " & ex.Message)
        End Try
        Return createInvalidEvent(record_no, company_id, company_key, trans_time, event_message, event_status, event_result_message)
    End Function
    ''' <summary>
    ''' Serves both SF414FirstRecord and SF414LastRecord. The event_type argument alone tells the
    ''' resulting event which one it is.
    ''' </summary>
    Private Function createSF414RecordEvent(record_no As Integer, company_id As String, company_key As String, trans_time As DateTime, event_message As String, event_type As BaseEvent.EventType, event_status As String, event_result_message As String, record_link As Integer, machine_id As String) As BaseEvent

        Try
            Return New SF414RecordEvent(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
        Catch ex As Exception
            logg("Exception in EventFactory - createSF414RecordEvent, message: " & ex.Message)
        End Try
        Return createInvalidEvent(record_no, company_id, company_key, trans_time, event_message, event_status, event_result_message)
    End Function

    ''' <summary>
    ''' Serves both FirstBox and LastBox through the event_type argument.
    ''' </summary>
    Private Function createFirstLastBoxEvent(record_no As Integer, company_id As String, company_key As String, trans_time As DateTime, event_message As String, event_type As BaseEvent.EventType, event_status As String, event_result_message As String, record_link As Integer, machine_id As String) As BaseEvent

        Try
            Return New FirstLastBoxEvent(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
        Catch ex As Exception
            logg("Exception in EventFactory - createFirstLastBoxEvent, message: " & ex.Message)
        End Try
        ' The custom message passed here is what InvalidEvent.handleEvent writes as the result
        ' message when this constructor fails.
        Return createInvalidEvent(record_no, company_id, company_key, trans_time, event_message, event_status, event_result_message, "Error when creating FirstLastBoxEvent.")
    End Function

    ''' <summary>
    ''' Unlike the start and started measurement helpers, this one does no company check, so every
    ''' validated company gets a MeasurementAbortedEvent.
    ''' </summary>
    Private Function createMeasurementAbortedEvent(record_no As Integer, company_id As String, company_key As String, trans_time As DateTime, event_message As String, event_type As BaseEvent.EventType, event_status As String, event_result_message As String, record_link As Integer, machine_id As String) As BaseEvent

        Try
            Return New MeasurementAbortedEvent(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
        Catch ex As Exception
            logg("Exception in EventFactory - createtMeasurementStartedEvent, message: " & ex.Message)
        End Try
        Return createInvalidEvent(record_no, company_id, company_key, trans_time, event_message, event_status, event_result_message)
    End Function

End Class
