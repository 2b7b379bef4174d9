''' <summary>
''' Holds one schedule definition read from a DataRow, computes the next due date for time-based
''' schedules and writes the schedule back through objws. The constructor needs a non-NULL
''' schema_id; without it a FormatException is thrown into its own Catch, logged, and the later
''' columns are never read. Other columns are optional, and NULLs become empty strings, 0, Nothing,
''' -1 or #12:00:00 AM#. Twelve start times are kept in dtTime_start, and commit turns each one into
''' text or the literal NULL.
''' </summary>
Public Class Internal_activity_schema
    Private intRecord_no As Integer
    Private strSchema_description As String
    Private strType As String
    Private strTime_type As String
    Private strTime_frequency_unit As String
    Private dblTime_frequency_amount As Double
    Private strAmount_type As String
    Private dblAmount_amount As Double
    ''' <summary>
    ''' Twelve slots, indexes 0 to 11. Slot 0 comes from column time_start and slot i from
    ''' time_start_(i+1), so slot 1 reads time_start_2 and slot 11 reads time_start_12. #12:00:00
    ''' AM# marks an empty slot.
    ''' </summary>
    Private dtTime_start(11) As Date
    Private dblCurrent_amount As Double

    ''' <summary>
    ''' Returns the array reference itself, so a caller that changes its elements changes what
    ''' commit will send.
    ''' </summary>
    Public ReadOnly Property Start_time() As Date()
        Get
            Return dtTime_start
        End Get
    End Property

    Public ReadOnly Property Time_frequency_unit() As String
        Get
            Return strTime_frequency_unit
        End Get
    End Property

    Public ReadOnly Property Time_frequency_amount() As Double
        Get
            Return dblTime_frequency_amount
        End Get
    End Property

    Public ReadOnly Property Amount_amount() As Double
        Get
            Return dblAmount_amount
        End Get
    End Property

    Public ReadOnly Property Amount_type() As String
        Get
            Return strAmount_type
        End Get
    End Property

    Public ReadOnly Property Type() As String
        Get
            Return strType
        End Get
    End Property

    ''' <summary>
    ''' A Nothing row leaves every field at its type default, including intRecord_no 0, and the
    ''' start-time slots at #12:00:00 AM#.
    ''' </summary>
    Public Sub New(ByVal dtRow As DataRow)
        Try
            If dtRow IsNot Nothing Then

                If dtRow.Table.Columns.Contains("schema_id") Then
                    If IsDBNull(dtRow("schema_id")) Then
                        Throw New FormatException()
                    Else
                        intRecord_no = dtRow("schema_id")
                    End If
                Else
                    Throw New FormatException()
                End If

                If dtRow.Table.Columns.Contains("schema_description") Then
                    If IsDBNull(dtRow("schema_description")) Then
                        strSchema_description = ""
                    Else
                        strSchema_description = dtRow("schema_description")
                    End If
                End If

                If dtRow.Table.Columns.Contains("schema_type") Then
                    If IsDBNull(dtRow("schema_type")) Then
                        strType = ""
                    Else
                        strType = dtRow("schema_type")
                    End If
                End If

                If dtRow.Table.Columns.Contains("time_type") Then
                    If IsDBNull(dtRow("time_type")) Then
                        strTime_type = ""
                    Else
                        strTime_type = dtRow("time_type")
                    End If
                End If

                If dtRow.Table.Columns.Contains("time_frequency_unit") Then
                    If IsDBNull(dtRow("time_frequency_unit")) Then
                        strTime_frequency_unit = ""
                    Else
                        strTime_frequency_unit = dtRow("time_frequency_unit")
                    End If
                End If

                If dtRow.Table.Columns.Contains("time_frequency_amount") Then
                    If IsDBNull(dtRow("time_frequency_amount")) Then
                        dblTime_frequency_amount = 0
                    Else
                        dblTime_frequency_amount = dtRow("time_frequency_amount")
                    End If
                End If

                If dtRow.Table.Columns.Contains("amount_type") Then
                    If IsDBNull(dtRow("amount_type")) Then
                        ' A NULL amount_type becomes Nothing rather than an empty string;
                        ' get_amount treats both the same.
                        strAmount_type = Nothing
                    Else
                        strAmount_type = dtRow("amount_type")
                    End If
                End If

                If dtRow.Table.Columns.Contains("amount_amount") Then
                    If IsDBNull(dtRow("amount_amount")) Then
                        ' -1 marks an absent amount.
                        dblAmount_amount = -1
                    Else
                        dblAmount_amount = dtRow("amount_amount")
                    End If
                End If

                If dtRow.Table.Columns.Contains("time_start") Then
                    If IsDBNull(dtRow("time_start")) Then
                        dtTime_start(0) = #12:00:00 AM#
                    Else
                        dtTime_start(0) = dtRow("time_start")
                    End If
                End If

                ' Each extra column is read inside its own Try, so a table without time_start_N
                ' leaves that slot empty instead of aborting the constructor.
                For i As Integer = 1 To dtTime_start.Length - 1
                    Try
                        If IsDBNull(dtRow("time_start_" & (i + 1).ToString)) Then
                            dtTime_start(i) = #12:00:00 AM#
                        Else
                            dtTime_start(i) = dtRow("time_start_" & (i + 1).ToString)
                        End If
                    Catch ex As Exception
                        dtTime_start(i) = #12:00:00 AM#
                    End Try
                Next
            End If
        Catch ex As Exception
            logg("Exception in Internal_activity_schema - New, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Always returns True; no schema field is consulted.
    ''' </summary>
    Public Function shall_perform() As Boolean
        Return True
    End Function

    Private Function calculate_shall_perform() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Maps amount_type to a fixed amount: CYCLE gives 10 and CYCLE2 gives 20. Empty, Nothing or
    ''' any other value falls through to -1.
    ''' </summary>
    Private Function get_amount() As Double
        Try
            If String.IsNullOrEmpty(strAmount_type) Then
                Return -1
            Else
                Select Case strAmount_type
                    Case "CYCLE"
                        Return 10
                    Case "CYCLE2"
                        Return 20
                    Case Else

                End Select
            End If
        Catch ex As Exception
            logg("Exception in Internal_activity_schema - get_amount, message: " & ex.Message)
        End Try

        Return -1
    End Function

    ''' <summary>
    ''' Only a TIME schema with a non-empty time_type gets a computed date. A last date already
    ''' before Now goes through get_next_due_date, and a date at or after Now goes through
    ''' get_next_due_date_include_today. Any other type, or an exception, reaches End Function and
    ''' returns the default Date, which equals #12:00:00 AM#.
    ''' </summary>
    Public Function calculate_next_perform(ByVal dtLast_scheduled As Date) As Date
        Try
            If strType = "TIME" AndAlso Not String.IsNullOrEmpty(strTime_type) Then
                Dim dtNext_due_date As Date
                If dtLast_scheduled < Now Then
                    dtNext_due_date = modTimes.get_next_due_date(strTime_type, dtLast_scheduled)
                Else
                    dtNext_due_date = modTimes.get_next_due_date_include_today(strTime_type, dtLast_scheduled)
                End If

                Return dtNext_due_date
            End If
        Catch ex As Exception
            logg("Exception in Internal_activity_schema - calculate_next_perform, message: " & ex.Message)
        End Try
    End Function

    Public Sub commit()
        Try
            Dim lstDtTime_start As New List(Of String)
            For Each dtTime_start_value As Date In dtTime_start
                ' Date Nothing and #12:00:00 AM# are the same value, so both tests catch the unset
                ' slot. The service always gets twelve entries, with the literal NULL for unset
                ' ones.
                If dtTime_start_value = Nothing Or dtTime_start_value = #12:00:00 AM# Then
                    lstDtTime_start.Add("NULL")
                Else
                    lstDtTime_start.Add(dtTime_start_value.ToString("yyyy-MM-dd HH:mm:ss"))
                End If
            Next
            ' Sends every schema field plus the start-time strings as an array. A failure is
            ' logged and swallowed, so the caller is not told.
            objws.fensavo_update_internal_activity_schema_15_2_86(StrCompany_id, StrCompany_key, intRecord_no, strSchema_description, strType, strTime_type, strTime_frequency_unit, dblTime_frequency_amount, strAmount_type, dblAmount_amount, lstDtTime_start.ToArray)
            logg("Commiting schedule: " & strSchema_description, "internal_activity")
        Catch ex As Exception
            logg("Exception in Internal_activity_schema - commit, message: " & ex.Message)
        End Try
    End Sub
End Class
