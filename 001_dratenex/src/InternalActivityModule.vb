' Reacts to process parameter changes by creating internal activities, and periodically writes
' configured values back to process parameters for open activities. Change notifications are
' queued in ProcessValueChanged, which then starts the background worker. DoWork first drains that
' queue through ProcessChanges, then runs the time-throttled scan in ProcessOpenActivities. The
' shared parameter dictionary is read on both paths, and GetObjectType converts the configured
' text limits and values into the runtime type of each parameter's current value before any
' comparison or write.
Imports System.ComponentModel

Public Class InternalActivityModule
    Inherits dratenex.CommunicationModule
    ''' <summary>
    ''' Holds the caller's dictionary instance, so parameters added or changed by the owner are
    ''' visible here. Entries are looked up by Record_no when changes are processed and by the
    ''' activity's process_values column during the scan.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    ''' <summary>
    ''' Holds changed parameters between the notification call and the worker run; ProcessChanges
    ''' pops items until Pop returns Nothing.
    ''' </summary>
    Private queueChangeValues As New SingleQueue(Of ProcessParameter)
    Private lstLinks As New List(Of Integer)
    ''' <summary>
    ''' Time of the last completed open-activity scan; compared against Now plus the interval below
    ''' to throttle the web service query.
    ''' </summary>
    Private dtLatest_internal_activity_check As Date
    ''' <summary>
    ''' Minimum number of seconds between two open-activity scans.
    ''' </summary>
    Private intSeconds_between_internal_activity_check As Integer = 60
    Public Sub New(ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(1000)
        Me.dictProcess_parameters = dictProcess_parameters
        Me.moduleName = "InternalActivityModule"
        loggFile = moduleName
        ' Starting the timer at construction means the first open-activity scan happens only after
        ' the first interval has passed, not on the first worker run.
        Me.dtLatest_internal_activity_check = Now
    End Sub


    ''' <summary>
    ''' Returns False only for a Nothing argument or an exception. A parameter whose
    ''' Internal_activity_link is -1 is ignored, yet still returns True.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean

        Try
            If processValue Is Nothing Then Return False

            ' A link of -1 marks a parameter with no internal activity attached, so only linked
            ' parameters are queued and wake the worker.
            If Not processValue.Internal_activity_link = -1 Then
                queueChangeValues.addValue(processValue)
                StartWorker()
            End If

            Return True
        Catch ex As Exception
            OnLoggValue("Exception in InternalActivityModule - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Runs both steps on every worker pass, queued changes first. Each step catches its own
    ''' exceptions, so a failure in one still lets the other run.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As DoWorkEventArgs)
        Try
            ProcessChanges()
            ProcessOpenActivities()
        Catch ex As Exception
            OnLoggValue("Exception in InternalActivityModule - DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the web service for open internal activities tied to a process value, and writes
    ''' set_to_value to that parameter when its current value equals set_if_value_is and the
    ''' activity's delay has passed.
    ''' </summary>
    Private Sub ProcessOpenActivities()
        Try
            ' Throttle: with the last check at 10:00:00 and a 60 second interval, the query runs
            ' on the first worker pass after 10:01:00. Passes before that skip the whole block.
            If dtLatest_internal_activity_check.AddSeconds(intSeconds_between_internal_activity_check) < Now Then
                Dim ds As DataSet = objws.fensavo_get_open_internal_activity_with_process_value(StrCompany_id, StrCompany_key)
                If ds_is_valid(ds) Then

                    OnLoggValue(ds.Tables(0).Rows.Count & " Internal activities found.")
                    For Each r As DataRow In ds.Tables(0).Rows
                        ' Each DBNull column falls back to a neutral default. A null process link
                        ' becomes -1, which the check below skips.
                        Dim process_link As Integer = IIf(IsDBNull(r.Item("process_values")), -1, r.Item("process_values"))
                        Dim set_if_value_is As String = IIf(IsDBNull(r.Item("set_if_value_is")), "", r.Item("set_if_value_is"))
                        Dim set_to_value As String = IIf(IsDBNull(r.Item("set_to_value")), "", r.Item("set_to_value"))
                        Dim delay_after_create As Integer = IIf(IsDBNull(r.Item("delay_after_create")), 0, r.Item("delay_after_create"))
                        ' A null create date is replaced with the current time, so the delay test
                        ' below counts from this scan rather than from a stored date.
                        Dim create_date As Date = IIf(IsDBNull(r.Item("create_date")), Now, r.Item("create_date"))

                        If process_link > -1 Then
                            If dictProcess_parameters.ContainsKey(process_link) Then
                                ' Delay example: created at 10:00:00 with delay_after_create 30,
                                ' the write is considered only on scans after 10:00:30. Earlier
                                ' scans skip the row without any log entry.
                                If create_date.AddSeconds(delay_after_create) < Now Then
                                    ' The condition text is converted to the same runtime type as
                                    ' the live value, then compared with it. For an Integer or
                                    ' Double value the text "1" is compared numerically, and for a
                                    ' Boolean value "true" or "false" is compared as a Boolean.
                                    If GetObjectType(set_if_value_is, dictProcess_parameters(process_link).vtqItem.Value) = dictProcess_parameters(process_link).vtqItem.Value Then
                                        OnLoggValue("Write " & set_to_value & " to process value " & process_link)
                                        ' The target value is converted in the same way, so the
                                        ' written value has the type that GetObjectType picks for
                                        ' the parameter's current value.
                                        WriteOpcValue(dictProcess_parameters(process_link), GetObjectType(set_to_value, dictProcess_parameters(process_link).vtqItem.Value))
                                    End If
                                End If
                            Else
                                OnLoggValue("No subscription on process value " & process_link)
                            End If
                        End If
                    Next
                Else
                    OnLoggValue("No activities found.")
                End If

                ' Updated only when the scan reaches this point. If an exception is thrown
                ' earlier, the timestamp stays old and the next worker pass queries again.
                dtLatest_internal_activity_check = Now
            End If

        Catch ex As Exception
            OnLoggValue("Exception in ProcessOpenActivities - message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Empties the change queue. For each tracked parameter whose value lies inside its configured
    ''' limits, it creates the linked internal activity.
    ''' </summary>
    Private Sub ProcessChanges()
        Try
            ' Pop is read before the loop and again at its end, so the loop runs until the queue
            ' yields Nothing. An exception ends the drain, and any items still queued wait for the
            ' next worker run.
            Dim processParameter As dratenex.ProcessParameter = queueChangeValues.Pop
            Do Until processParameter Is Nothing

                ' Parameters with an Update_Counter of 1 or less are dropped here without creating
                ' an activity.
                If Not processParameter Is Nothing AndAlso processParameter.Update_Counter > 1 Then
                    ' Only parameters that are still present in the shared dictionary under their
                    ' Record_no are evaluated.
                    If dictProcess_parameters.ContainsKey(processParameter.Record_no) Then


                        If Not processParameter.Internal_activity_link = -1 Then
                            Dim value As Object = processParameter.vtqItem.Value
                            ' Both limits are text converted to the type of the current value. An
                            ' empty limit string gives Nothing, which routes the item to the "is
                            ' nothing" log below.
                            Dim upper_limit As Object = GetObjectType(processParameter.Upper_limit_create_activity, value)
                            Dim lower_limit As Object = GetObjectType(processParameter.Lower_limit_create_activity, value)

                            If Not value Is Nothing AndAlso Not upper_limit Is Nothing AndAlso Not lower_limit Is Nothing Then
                                OnLoggValue("InternalActivityModule, value = [" & value.ToString & "], upper_limit = [" & upper_limit.ToString & "], lower_limit = [" & lower_limit.ToString & "]")

                                ' The bounds are inclusive. With lower 40, upper 50 and a value of
                                ' 50, the activity is created; a value of 50.1 is logged as
                                ' outside the limits.
                                If value >= lower_limit AndAlso value <= upper_limit Then
                                    ' The parameter's Record_no is passed as the starter, and the
                                    ' returned id is -1 when nothing was started.
                                    Dim id As Integer = CreateActivity(processParameter.Internal_activity_link, processParameter.Machine_id, processParameter.Record_no)
                                    OnLoggValue("InternalActivityModule within limits, create activity " & processParameter.Internal_activity_link & ". Activity " & id & " was started.")
                                Else
                                    OnLoggValue("InternalActivityModule outside limits,dont create activity " & processParameter.Internal_activity_link & ".")
                                End If
                            Else
                                OnLoggValue("InternalActivityModule value, upper_limit or lower_limit is nothing.")
                            End If
                        End If
                    End If
                End If

                ' Fetches the next item at the end of each iteration, including iterations that
                ' created nothing.
                processParameter = queueChangeValues.Pop
            Loop
        Catch ex As Exception
            OnLoggValue("Exception in ProcessChanges, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Parses a text setting into the kind of object matching the runtime type of the sample value.
    ''' Only the sample's type is used, never its contents.
    ''' </summary>
    Private Function GetObjectType(ByVal value As String, ByVal objectType As Object) As Object
        ' An empty setting or a Nothing sample both give Nothing. The callers treat that as "not
        ' configured" and skip the comparison.
        If String.IsNullOrEmpty(value) Then
            Return Nothing
        End If
        If objectType Is Nothing Then
            Return Nothing
        End If

        ' Integer, Double and Decimal samples all go through StringToDouble, so numeric
        ' comparisons against them use that helper's result, not a value of the sample's own type.
        If TypeOf objectType Is Integer Then
            Return StringToDouble(value)
        ElseIf TypeOf objectType Is Double Then
            Return StringToDouble(value)
        ElseIf TypeOf objectType Is Decimal Then
            Return StringToDouble(value)
        ElseIf TypeOf objectType Is System.Single Then
            ' Single samples use a separate Single parser.
            Return StringToSingle(value)
        ElseIf TypeOf objectType Is Boolean Then
            ' For Boolean samples, "true" and "false" are matched without regard to case. Any
            ' other text is read as a number, and only a value equal to 1 counts as True. Text
            ' that makes the numeric parse throw yields False.
            Try
                If value.ToLower = "true" Then
                    Return True
                ElseIf value.ToLower = "false" Then
                    Return False
                Else
                    Return StringToDouble(value) = 1
                End If

            Catch ex As Exception
                Return False
            End Try
        Else

            ' For any other sample type, such as String, the setting is returned unchanged, so
            ' later comparisons are made on the raw text.
            Return value
        End If

    End Function


    ''' <summary>
    ''' Starts the internal activity template identified by record_no on the given machine and
    ''' returns the started activity's id. It returns -1 when an activity from that template is
    ''' already open on the machine, when the template is not found, or on any exception.
    ''' </summary>
    Private Function CreateActivity(record_no As Integer, machine_id As String, startedBy As Integer) As Integer
        Try


            ' When an activity is already open, this If is skipped and the function falls through
            ' to the final Return -1 without logging.
            If Not objws.fensavo_is_activity_open_on_machine(StrCompany_id, StrCompany_key, record_no, machine_id) Then

                Dim ds As DataSet = objws.fensavo_get_internal_activity_by_record_no(StrCompany_id, StrCompany_key, record_no)
                If ds_is_valid(ds) Then


                    ' Only the first row of the returned table is used. Each column is read with a
                    ' fallback for DBNull, and the fallbacks differ by field: -1 for links and
                    ' counts of actions, 1 for quantities, "All" for scope fields, and
                    ' "NO_SIGNATURE" for authentication.
                    Dim r As DataRow = ds.Tables(0).Rows(0)

                    Dim intOutput_on_ok_create_activity As Integer = IIf(IsDBNull(r.Item("output_on_ok_create_activity")), -1, r.Item("output_on_ok_create_activity"))
                    Dim dblOutput_on_ok_create_after As Double = IIf(IsDBNull(r.Item("output_on_ok_create_after")), -1, r.Item("output_on_ok_create_after"))
                    Dim blnOutput_on_ok_enter_time As Boolean = IIf(IsDBNull(r.Item("output_on_ok_enter_time")), False, r.Item("output_on_ok_enter_time"))
                    Dim strOutput_on_ok_mail_address As String = IIf(IsDBNull(r.Item("output_on_ok_mail_address")), "", r.Item("output_on_ok_mail_address"))
                    Dim strOutput_on_ok_mail_title As String = IIf(IsDBNull(r.Item("output_on_ok_mail_title")), "", r.Item("output_on_ok_mail_title"))
                    Dim strOutput_on_ok_mail_message As String = IIf(IsDBNull(r.Item("output_on_ok_mail_message")), "", r.Item("output_on_ok_mail_message"))
                    Dim intOutput_on_ok_action_list As Integer = IIf(IsDBNull(r.Item("output_on_ok_action_list")), -1, r.Item("output_on_ok_action_list"))
                    Dim intOutput_on_deviation_create_activity As Integer = IIf(IsDBNull(r.Item("output_on_deviation_create_activity")), -1, r.Item("output_on_deviation_create_activity"))
                    Dim dblOutput_on_deviation_create_after As Double = IIf(IsDBNull(r.Item("output_on_deviation_create_after")), -1, r.Item("output_on_deviation_create_after"))
                    Dim blnOutput_on_deviation_enter_time As Boolean = IIf(IsDBNull(r.Item("output_on_deviation_enter_time")), False, r.Item("output_on_deviation_enter_time"))
                    Dim strOutput_on_deviation_mail_address As String = IIf(IsDBNull(r.Item("output_on_deviation_mail_address")), "", r.Item("output_on_deviation_mail_address"))
                    Dim strOutput_on_deviation_mail_title As String = IIf(IsDBNull(r.Item("output_on_deviation_mail_title")), "", r.Item("output_on_deviation_mail_title"))
                    Dim strOutput_on_deviation_mail_message As String = IIf(IsDBNull(r.Item("output_on_deviation_mail_message")), "", r.Item("output_on_deviation_mail_message"))
                    Dim intOutput_on_deviation_action_list As Integer = IIf(IsDBNull(r.Item("output_on_deviation_action_list")), -1, r.Item("output_on_deviation_action_list"))
                    Dim strOutput_on_cancelled_mail_address As String = IIf(IsDBNull(r.Item("output_on_cancelled_mail_address")), "", r.Item("output_on_cancelled_mail_address"))
                    Dim strOutput_on_cancelled_mail_title As String = IIf(IsDBNull(r.Item("output_on_cancelled_mail_title")), "", r.Item("output_on_cancelled_mail_title"))
                    Dim strOutput_on_cancelled_mail_message As String = IIf(IsDBNull(r.Item("output_on_cancelled_mail_message")), "", r.Item("output_on_cancelled_mail_message"))
                    Dim intOutput_on_cancelled_action_list As Integer = IIf(IsDBNull(r.Item("output_on_cancelled_action_list")), -1, r.Item("output_on_cancelled_action_list"))
                    Dim intOutput_quantity_to_create_on_ok As Integer = IIf(IsDBNull(r.Item("output_quantity_to_create_on_ok")), 1, r.Item("output_quantity_to_create_on_ok"))
                    Dim intOutput_quantity_to_create_on_deviation As Integer = IIf(IsDBNull(r.Item("output_quantity_to_create_on_deviation")), 1, r.Item("output_quantity_to_create_on_deviation"))
                    Dim intInternal_activities_create_later_id As Integer = IIf(IsDBNull(r.Item("create_later")), 0, r.Item("create_later"))
                    Dim intInternal_activities_condition_id As Integer = IIf(IsDBNull(r.Item("condition")), -1, r.Item("condition"))

                    Dim record_nr As Integer = IIf(Not IsDBNull(r.Item("record_no")), r.Item("record_no"), -1)
                    Dim company_id As String = IIf(Not IsDBNull(r.Item("company_id")), r.Item("company_id"), "")
                    strMachine_id = IIf(Not IsDBNull(r.Item("machine_id")), r.Item("machine_id"), "All")
                    Dim str_description As String = IIf(Not IsDBNull(r.Item("description")), r.Item("description"), "")
                    Dim part_no As String = IIf(Not IsDBNull(r.Item("part_no")), r.Item("part_no"), "")


                    ' Reading op_no has its own Try, so a missing or unconvertible column gives -1
                    ' instead of aborting the whole activity creation.
                    Dim op_no As Integer
                    Try
                        op_no = IIf(Not IsDBNull(r.Item("op_no")), r.Item("op_no"), -1)
                    Catch ex As Exception
                        op_no = -1
                    End Try

                    Dim active As Boolean = IIf(Not IsDBNull(r.Item("active")), r.Item("active"), True)
                    Dim action_type_id As Integer = IIf(Not IsDBNull(r.Item("action_type_id")), r.Item("action_type_id"), -1)
                    Dim schema_id As Integer = IIf(Not IsDBNull(r.Item("schema_id")), r.Item("schema_id"), -1)
                    Dim checklist_id As Integer = IIf(Not IsDBNull(r.Item("checklist_id")), r.Item("checklist_id"), -1)
                    Dim pre_create_activity As Integer = IIf(Not IsDBNull(r.Item("pre_create")), r.Item("pre_create"), 0)
                    Dim duration As Integer = IIf(Not IsDBNull(r.Item("duration")), r.Item("duration"), 0)
                    Dim schema As Internal_activity_schema = Nothing
                    Dim department As String = IIf(Not IsDBNull(r.Item("department")), r.Item("department"), "All")
                    Dim zone As String = IIf(Not IsDBNull(r.Item("zone")), r.Item("zone"), "All")
                    Dim category As String = IIf(Not IsDBNull(r.Item("category")), r.Item("category"), "All")
                    Dim tool_id As String = IIf(Not IsDBNull(r.Item("tool_id")), r.Item("tool_id"), "")
                    Dim authentication_mode As String = IIf(Not IsDBNull(r.Item("authentication_mode")), r.Item("authentication_mode"), "NO_SIGNATURE")
                    ' Always -1 here, and schema above is always Nothing; neither value is read
                    ' from the row.
                    Dim input_group_activity_element_record_link As Integer = -1
                    Dim special_function_number As Integer = IIf(Not IsDBNull(r.Item("special_function_number")), r.Item("special_function_number"), -1)
                    Dim part_type_id As String = IIf(Not IsDBNull(r.Item("part_type_id")), r.Item("part_type_id"), "")

                    Dim duration_type As Integer = IIf(Not IsDBNull(r.Item("duration_type")), r.Item("duration_type"), 0)
                    Dim input_group_record_link As Integer = IIf(Not IsDBNull(r.Item("input_group_record_link")), r.Item("input_group_record_link"), -1)


                    Dim intOutput_on_create_create_activity As Integer
                    Dim dblOutput_on_create_create_after As Double
                    Dim blnOutput_on_create_enter_time As Boolean
                    Dim strOutput_on_create_mail_address As String
                    Dim strOutput_on_create_mail_title As String
                    Dim strOutput_on_create_mail_message As String
                    Dim intOutput_on_create_action_list As Integer
                    Dim intOutput_quantity_to_create_on_create As Integer

                    ' The on-create columns are read inside a Try with an empty Catch. If one
                    ' column is missing, that field and all later ones in the block keep their
                    ' type defaults (0, False or Nothing), not the -1, "" or 1 fallbacks used for
                    ' DBNull.
                    Try
                        intOutput_on_create_create_activity = IIf(IsDBNull(r.Item("output_on_create_create_activity")), -1, r.Item("output_on_create_create_activity"))
                        dblOutput_on_create_create_after = IIf(IsDBNull(r.Item("output_on_create_create_after")), -1, r.Item("output_on_create_create_after"))
                        blnOutput_on_create_enter_time = IIf(IsDBNull(r.Item("output_on_create_enter_time")), False, r.Item("output_on_create_enter_time"))
                        strOutput_on_create_mail_address = IIf(IsDBNull(r.Item("output_on_create_mail_address")), "", r.Item("output_on_create_mail_address"))
                        strOutput_on_create_mail_title = IIf(IsDBNull(r.Item("output_on_create_mail_title")), "", r.Item("output_on_create_mail_title"))
                        strOutput_on_create_mail_message = IIf(IsDBNull(r.Item("output_on_create_mail_message")), "", r.Item("output_on_create_mail_message"))
                        intOutput_on_create_action_list = IIf(IsDBNull(r.Item("output_on_create_action_list")), -1, r.Item("output_on_create_action_list"))
                        intOutput_quantity_to_create_on_create = IIf(IsDBNull(r.Item("output_quantity_to_create_on_create")), 1, r.Item("output_quantity_to_create_on_create"))
                    Catch ex As Exception

                    End Try


                    ' Starts at 0 and is reset to 0 on failure, so an absent column means setting
                    ' 0.
                    Dim multiple_order_setting As Integer = 0
                    Try

                        multiple_order_setting = IIf(IsDBNull(r.Item("multiple_order_setting")), 0, r.Item("multiple_order_setting"))

                    Catch ex As Exception
                        multiple_order_setting = 0
                    End Try

                    Dim strOutput_on_ok_message_group As String
                    Dim strOutput_on_deviation_message_group As String
                    Dim strOutput_on_cancel_message_group As String
                    Dim strOutput_on_create_message_group As String
                    ' Same pattern for the message groups: a missing column leaves that group and
                    ' all later ones as Nothing rather than "".
                    Try
                        strOutput_on_ok_message_group = IIf(IsDBNull(r.Item("output_on_ok_message_group")), "", r.Item("output_on_ok_message_group"))
                        strOutput_on_deviation_message_group = IIf(IsDBNull(r.Item("output_on_deviation_message_group")), "", r.Item("output_on_deviation_message_group"))
                        strOutput_on_cancel_message_group = IIf(IsDBNull(r.Item("output_on_cancel_message_group")), "", r.Item("output_on_cancel_message_group"))
                        strOutput_on_create_message_group = IIf(IsDBNull(r.Item("output_on_create_message_group")), "", r.Item("output_on_create_message_group"))

                    Catch ex As Exception

                    End Try

                    ' The starter is tagged with an "OPC;" prefix, so a parameter with Record_no
                    ' 17 starts the activity as "OPC;17".
                    Dim startedBy_str As String = "OPC;" & startedBy
                    Dim ia As Internal_activity = New Internal_activity(record_nr, company_id, machine_id, str_description, part_no, op_no, active, action_type_id, schema_id, checklist_id, pre_create_activity,
            duration, schema, department, zone, category, tool_id, authentication_mode, input_group_activity_element_record_link, special_function_number, part_type_id,
            duration_type, intOutput_on_ok_create_activity, dblOutput_on_ok_create_after, blnOutput_on_ok_enter_time, strOutput_on_ok_mail_address, strOutput_on_ok_mail_title,
            strOutput_on_ok_mail_message, intOutput_on_deviation_create_activity, dblOutput_on_deviation_create_after, blnOutput_on_deviation_enter_time, strOutput_on_deviation_mail_address, strOutput_on_deviation_mail_title,
            strOutput_on_deviation_mail_message, strOutput_on_cancelled_mail_address, strOutput_on_cancelled_mail_title, strOutput_on_cancelled_mail_message, input_group_record_link,
            intOutput_on_ok_action_list, intOutput_on_deviation_action_list, intOutput_on_cancelled_action_list, Nothing,
            intOutput_quantity_to_create_on_ok, intOutput_quantity_to_create_on_deviation, intInternal_activities_create_later_id, intInternal_activities_condition_id,
            multiple_order_setting, intOutput_on_create_create_activity, dblOutput_on_create_create_after, blnOutput_on_create_enter_time, strOutput_on_create_mail_address, strOutput_on_create_mail_title,
            strOutput_on_create_mail_message, intOutput_on_create_action_list, intOutput_quantity_to_create_on_create, strOutput_on_ok_message_group,
            strOutput_on_deviation_message_group, strOutput_on_cancel_message_group, strOutput_on_create_message_group)

                    ' The id returned by start_activity is passed straight back to ProcessChanges,
                    ' which only logs it.
                    Return ia.start_activity(startedBy_str, True, Date.MinValue, 1)

                Else
                    OnLoggValue("InternalActivityModule - no activity with record_no " & record_no & " found.")
                    ' Logs the template number that had no matching row and signals failure with
                    ' -1.
                    Return -1
                End If
            End If
        Catch ex As Exception
            ' Exceptions here are written through logg with a timestamp format, not through
            ' OnLoggValue like the rest of the module.
            logg("Exception in frmInternal_activities_start_new - create_activity, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        ' Reached after an exception or when an activity was already open on the machine.
        Return -1
    End Function

End Class
