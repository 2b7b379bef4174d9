''' <summary>
''' Holds one scheduled shift overhand report read from a data row and decides when it runs. The
''' constructor loads the record, an optional Internal_activity_schema, and the last and next run
''' times. shall_perform_schema tells a caller whether the report is due, and RunShiftOverhandReport
''' asks objws to create it. calculate_next_perform then moves the next run time forward, and commit
''' writes the last and next run back through objws. These methods share dtNextRun and dtLastRun,
''' and commit is the only one that sends them back. Every method logs exceptions through logg
''' instead of rethrowing them.
''' </summary>
Public Class ShiftOverhand
    Private intRecordNo As Integer
    Private intMinutesBack As Integer
    ''' <summary>
    ''' Read from schema_id; a value of -1 means no schedule, and iaSchema then stays Nothing.
    ''' </summary>
    Private intSchedule As Integer
    Private iaSchema As Internal_activity_schema

    Private strDepartment As String
    Private strCategory As String
    Private strZone As String

    ''' <summary>
    ''' The run times are kept both as raw column text and as parsed dates, but only the dates are
    ''' used after construction. An unset date equals DateTime.MinValue, which is what the
    ''' comparisons with Nothing test.
    ''' </summary>
    Private strNextRun As String
    Private dtNextRun As DateTime
    Private strLastRun As String
    Private dtLastRun As DateTime

    ''' <summary>
    ''' Set to -1 when the report_setting column is null, and passed unchanged to the report call.
    ''' </summary>
    Private intReportSetting As Integer

    Public ReadOnly Property recordNo As Integer
        Get
            Return intRecordNo
        End Get
    End Property

    Public Property Schedule As Internal_activity_schema
        Get
            Return iaSchema
        End Get
        Set(value As Internal_activity_schema)
            iaSchema = value
        End Set
    End Property

    Public Sub New(ByVal row As DataRow)
        ' Any missing column or unparsable date jumps to the catch, which logs it, leaving the
        ' remaining fields at their defaults (0, Nothing, DateTime.MinValue).
        Try

            intRecordNo = row.Item("record_no")
            intMinutesBack = row.Item("minutes_back")
            intSchedule = row.Item("schema_id")
            If intSchedule = -1 Then
                iaSchema = Nothing
            Else
                iaSchema = New Internal_activity_schema(row)
            End If

            strDepartment = row.Item("department")
            strCategory = row.Item("category")
            strZone = row.Item("zone")

            ' A database null run time is left as Nothing, which converts to DateTime.MinValue.
            If Not IsDBNull(row.Item("next_run")) Then strNextRun = row.Item("next_run")
            If Not IsDBNull(row.Item("last_run")) Then strLastRun = row.Item("last_run")

            dtNextRun = Convert.ToDateTime(strNextRun)
            dtLastRun = Convert.ToDateTime(strLastRun)

            intReportSetting = IIf(IsDBNull(row.Item("report_setting")), -1, row.Item("report_setting"))

        Catch ex As Exception
            logg("Exception in ShiftOverhand - New, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Returns True when no schema is attached and the TIME check for TIME schemas. It returns
    ''' False for any other schema type or when an exception occurs.
    ''' </summary>
    Public Function shall_perform_schema() As Boolean
        shall_perform_schema = False
        Try
            If Not iaSchema Is Nothing Then
                Select Case iaSchema.Type
                    Case "TIME"
                        shall_perform_schema = calculate_shall_perform_time()
                    Case Else
                        shall_perform_schema = False
                End Select
            Else
                shall_perform_schema = True
            End If

        Catch ex As Exception
            logg("Exception in ShiftOverhand - shall_perform_schema, message: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' The report is due only once a next run time is set and the clock has reached it. For
    ''' example, with a next run of 08:00, a check at 07:59 gives False and one at 08:00 gives True.
    ''' </summary>
    Private Function calculate_shall_perform_time() As Boolean
        Try
            If dtNextRun = Nothing Then
                Return False
            End If

            If Now >= dtNextRun Then
                Return True
            End If
        Catch ex As Exception
            logg("Exception in ShiftOverhand - calculate_shall_perform_time, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Returns the report number from the service, or -1 when the call throws. On success, a set
    ''' next run time is copied into the last run time, which commit later sends.
    ''' </summary>
    Public Function RunShiftOverhandReport() As Integer
        Dim intReportNo As Integer = -1
        Try
            intReportNo = objws.fensavo_create_shift_overhand_report_24_2_1(StrCompany_id, StrCompany_key, strDepartment, strZone, strCategory, intMinutesBack, intReportSetting, recordNo)
            If dtNextRun <> Nothing Then
                dtLastRun = dtNextRun
            End If
            Return intReportNo
        Catch ex As Exception
            logg("Exception in ShiftOverhand - run_shift_overhand_report, message: " & ex.Message)
        End Try
        Return intReportNo
    End Function

    ''' <summary>
    ''' For a TIME schema, finds the earliest start time still ahead of now and hands it to
    ''' iaSchema.calculate_next_perform, which sets dtNextRun. Other schema types leave dtNextRun
    ''' unchanged, and with no schema only a message is logged.
    ''' </summary>
    Public Sub calculate_next_perform(Optional bolLog As Boolean = False)
        Try
            If bolLog Then
                logg("Calculating next perform for ShiftOverhand: " & recordNo)
            End If


            Dim nowTime As DateTime = Now

            If Not iaSchema Is Nothing Then
                Select Case iaSchema.Type
                    Case "TIME"
                        If bolLog Then
                            logg("Last scheduled: " & dtLastRun.ToString("yyyy-MM-dd HH:mm:ss"))
                        End If
                        If dtLastRun = Nothing Or dtLastRun.ToString("yyyy-MM-dd HH:mm:ss").Equals("0001-01-01 00:00:00") = True Then
                            ' Each start time is placed on today's date and pushed to tomorrow if
                            ' it has already passed, and the smallest tick count wins. For
                            ' example, at 14:00 with start times 06:00 and 18:00, 06:00 moves to
                            ' tomorrow and today's 18:00 is chosen.
                            Dim dtFirstStart As New DateTime(nowTime.Year, nowTime.Month, nowTime.Day, iaSchema.Start_time(0).Hour, iaSchema.Start_time(0).Minute, iaSchema.Start_time(0).Second)
                            If dtFirstStart < Now Then
                                dtFirstStart = dtFirstStart.AddDays(1)
                            End If
                            ' Index 0 is always the first candidate, while later entries equal to
                            ' Nothing are skipped. An empty Start_time array makes the
                            ' Start_time(0) access throw, which the catch logs, leaving dtNextRun
                            ' unchanged.
                            For i = 1 To iaSchema.Start_time.Length - 1
                                If iaSchema.Start_time(i) <> Nothing Then
                                    If iaSchema.Start_time(i) <> Nothing Then
                                        Dim dtStartTime As New DateTime(nowTime.Year, nowTime.Month, nowTime.Day, iaSchema.Start_time(i).Hour, iaSchema.Start_time(i).Minute, iaSchema.Start_time(i).Second)
                                        If dtStartTime < Now Then
                                            dtStartTime = dtStartTime.AddDays(1)
                                        End If
                                        dtFirstStart = New DateTime(Math.Min(dtStartTime.Ticks, dtFirstStart.Ticks))
                                    End If
                                End If
                            Next

                            dtNextRun = iaSchema.calculate_next_perform(dtFirstStart)
                        Else
                            Dim dtFirstStart As New DateTime(nowTime.Year, nowTime.Month, nowTime.Day, iaSchema.Start_time(0).Hour, iaSchema.Start_time(0).Minute, iaSchema.Start_time(0).Second)
                            If dtFirstStart < Now Then
                                dtFirstStart = dtFirstStart.AddDays(1)
                            End If
                            For i = 1 To iaSchema.Start_time.Length - 1
                                If iaSchema.Start_time(i) <> Nothing Then
                                    If iaSchema.Start_time(i) <> Nothing Then
                                        Dim dtStartTime As New DateTime(nowTime.Year, nowTime.Month, nowTime.Day, iaSchema.Start_time(i).Hour, iaSchema.Start_time(i).Minute, iaSchema.Start_time(i).Second)
                                        If dtStartTime < Now Then
                                            dtStartTime = dtStartTime.AddDays(1)
                                        End If
                                        dtFirstStart = New DateTime(Math.Min(dtStartTime.Ticks, dtFirstStart.Ticks))
                                    End If
                                End If
                            Next
                            dtNextRun = iaSchema.calculate_next_perform(dtFirstStart)
                        End If


                End Select

            Else
                logg("Schema is nothing...")
            End If

        Catch ex As Exception
            logg("Exception in Internal_activity - calculate_next_perform, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends both run times as yyyy-MM-dd HH:mm:ss text keyed by the record number; an unset time
    ''' goes out as 0001-01-01 00:00:00.
    ''' </summary>
    Public Sub commit()
        Try
            objws.fensavo_update_shift_overhand_schedule_last_and_next_run(StrCompany_id, StrCompany_key, intRecordNo, dtLastRun.ToString("yyyy-MM-dd HH:mm:ss"), dtNextRun.ToString("yyyy-MM-dd HH:mm:ss"))
        Catch ex As Exception
            logg("Exception in Internal_activity - commit, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' True only for a TIME schema whose next run has never been set. This lets a caller tell a
    ''' schedule that calculate_next_perform has not yet filled.
    ''' </summary>
    Public Function isFirst_time() As Boolean
        If iaSchema Is Nothing Then Return False
        Select Case iaSchema.Type
            Case "TIME"
                If dtNextRun = Nothing Then
                    Return True
                Else
                    Return False
                End If
        End Select
        Return False
    End Function
End Class
