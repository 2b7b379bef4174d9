''' <summary>
''' Watches the recipe a machine is using, read from one process value. It raises an internal
''' activity when that recipe differs from the one needed by the running order or, near the end of
''' that order, by the next planned order. The constructor binds the module to one process parameter
''' and its machine id. ReloadSettings loads the warning threshold in seconds and the two activity
''' record numbers, using -1 to switch checking off. On each DoWork pass the current recipe is
''' compared against order data from the server, and StartActivityIfNotActive opens the matching
''' activity only when it is not already open, so repeated passes do not pile up duplicates.
''' ProcessValueChanged only queues values for the linked record and never reports a change as
''' handled.
''' </summary>
Public Class RecipeControlModule
    Inherits CommunicationModule
    Public Event ProcessValueChange(ByVal updatedItem As ProcessValueChangeEventArgs)

    Private process_value_record_link As Integer
    Private queueProcess_parameter_changes As New SingleQueue(Of ProcessParameter)
    Dim machine_id As String
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    ''' <summary>
    ''' Setting keys; ReloadSettings looks each one up after ToLower, so the stored key is matched
    ''' in lower case.
    ''' </summary>
    Private remaining_time_on_order_before_warning_setting As String = "remaining_time_on_order_before_warning"
    Private running_order_wrong_recipe_activity_record_no_setting As String = "running_order_wrong_recipe_activity_record_no"
    Private planned_order_wrong_recipe_activity_record_no_setting As String = "planned_order_wrong_recipe_activity_record_no"
    ''' <summary>
    ''' Threshold in seconds. DoWork compares it with the order's remaining minutes times 60, and it
    ''' defaults to 7200 (two hours) when the setting is missing or unreadable.
    ''' </summary>
    Private remaining_time_on_order_before_warning As Integer
    ''' <summary>
    ''' Activity template record number raised when the running order's recipe differs; -1 means the
    ''' setting was missing and DoWork does nothing.
    ''' </summary>
    Private running_order_wrong_recipe_activity_record_no As Integer
    ''' <summary>
    ''' Activity template record number raised when the next planned order needs another recipe; -1
    ''' likewise stops DoWork.
    ''' </summary>
    Private planned_order_wrong_recipe_activity_record_no As Integer
    ''' <summary>
    ''' Placeholder in the activity template description that StartActivityIfNotActive replaces with
    ''' the generated message.
    ''' </summary>
    Private internal_activity_description_message_tag As String = "<%message%>"

    ''' <summary>
    ''' The dictionary is held as the same instance the caller passes in, and DoWork reads current
    ''' values from it. The constructor throws when the record link is absent, because both the
    ''' machine id and the log file name come from that parameter.
    ''' </summary>
    Public Sub New(ByVal process_value_record_link As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(30000)

        Me.process_value_record_link = process_value_record_link
        Me.dictProcess_parameters = dictProcess_parameters
        If dictProcess_parameters.ContainsKey(process_value_record_link) Then
            Me.machine_id = dictProcess_parameters(process_value_record_link).Machine_id
        Else
            Throw New Exception("Process value record link " & process_value_record_link & " not found among process parameters. Unable to create RecipeControlModule.")
        End If
        Me.moduleName = "RecipeControlModule"
        Me.loggFile = moduleName & "_" & Me.machine_id
        Me.queueProcess_parameter_changes.MaxSize = 1000
    End Sub

    ''' <summary>
    ''' Queues the value only when it belongs to the linked record. Every path returns False,
    ''' including after a logged exception.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(ByVal processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then
                Return False
            End If

            If processValue.Record_no = process_value_record_link Then
                Me.queueProcess_parameter_changes.addValue(processValue)
            Else
                Return False
            End If
        Catch ex As Exception
            Me.OnLoggValue("Exception in UDPOvenScannerModule - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function

    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Dim bo_data As FensavoReturnData
        Dim ds As DataSet = Nothing
        Dim strWork_order_no As String
        Dim strCurrentRecipeId As String
        Dim strRecipeId As String

        Try
            ' ReloadSettings sets -1 when a setting is missing or is not an integer, and the whole
            ' check is skipped until both record numbers are configured.
            If running_order_wrong_recipe_activity_record_no = -1 Then
                Return
            End If
            If planned_order_wrong_recipe_activity_record_no = -1 Then
                Return
            End If
            If Not dictProcess_parameters.ContainsKey(process_value_record_link) Then
                OnLoggValue("Process value with record_no " & process_value_record_link & " does not exist.")
                Return
            End If

            ' Without a value there is no current recipe to compare, so the pass ends.
            If dictProcess_parameters(process_value_record_link).vtqItem Is Nothing Then
                OnLoggValue("Process value with record_no " & process_value_record_link & " has no value.")
                Return
            End If

            strCurrentRecipeId = dictProcess_parameters(process_value_record_link).vtqItem.Value

            ' Asks the server for the machine's current status. On a non-zero call_code ds stays
            ' Nothing before it is checked below.
            Dim bo = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_status_view_client)
            bo.AddValue("force_reset", False)
            bo.AddValue("machine_id", machine_id)
            bo_data = bo.Execute()
            If bo_data.call_code = 0 Then
                ds = bo_data.GetReturnValue()
            Else
                modShared.logg("frmClient - tsbtnStop_reason_stat_shift_Click failed to download stop_reason, call_code: " & bo_data.call_code & ", call_message: " & bo_data.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If

            If modShared.ds_is_valid(ds) Then
                ' Only the first status row is read. A null remaining time becomes 0, which falls
                ' below any positive threshold, so a running order then goes to the planned-order
                ' check.
                Dim remaining_minutes_order = CDbl(IIf(IsDBNull(ds.Tables(0).Rows(0).Item("order_rem_minutes")), 0, ds.Tables(0).Rows(0).Item("order_rem_minutes")))
                strWork_order_no = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("work_order_no")), "", ds.Tables(0).Rows(0).Item("work_order_no"))
                strRecipeId = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("recipe_id")), "", ds.Tables(0).Rows(0).Item("recipe_id"))

                ' A running order with no recipe is only logged. No activity is started because
                ' there is nothing to compare against.
                If Not String.IsNullOrEmpty(strWork_order_no) AndAlso String.IsNullOrEmpty(strRecipeId) Then
                    OnLoggValue("Machine " & machine_id & " running order " & strWork_order_no & " is missing order recipe.")
                Else
                    If String.IsNullOrEmpty(strWork_order_no) Then
                        OnLoggValue("Machine " & machine_id & " is currently not running an order.")
                    ElseIf remaining_minutes_order * 60 < remaining_time_on_order_before_warning Then
                        Dim ds_get_machine As DataSet
                        Dim strERP_resource As String
                        Dim erp_connection_type As Integer
                        ' The machine record supplies the ERP resource and connection type needed
                        ' to fetch planning; nulls become an empty string and 0.
                        ds_get_machine = objws.fensavo_get_machine_buffered(StrCompany_id, StrCompany_key, machine_id, False)
                        If modShared.ds_is_valid(ds_get_machine) Then
                            strERP_resource = IIf(IsDBNull(ds_get_machine.Tables(0).Rows(0).Item("erp_resource")), "", ds_get_machine.Tables(0).Rows(0).Item("erp_resource"))
                            erp_connection_type = IIf(IsDBNull(ds_get_machine.Tables(0).Rows(0).Item("erp_connection_type")), 0, ds_get_machine.Tables(0).Rows(0).Item("erp_connection_type"))
                            ' Planned orders are requested sorted by date ascending, and only the
                            ' first row is taken as the next order.
                            Dim ds_planning = objws.fensavo_get_planned_orders_machine_16_1_62(StrCompany_id, StrCompany_key, machine_id, strERP_resource, "", "date", "asc", erp_connection_type, True)
                            If modShared.ds_is_valid(ds_planning) Then
                                Dim strNextWorkOrder_no As String = IIf(IsDBNull(ds_planning.Tables(0).Rows(0).Item("work_order_no")), "", ds_planning.Tables(0).Rows(0).Item("work_order_no"))
                                Dim strNextPartNo As String = IIf(IsDBNull(ds_planning.Tables(0).Rows(0).Item("part_no")), "", ds_planning.Tables(0).Rows(0).Item("part_no"))
                                Dim strNextPartTypeId As String = IIf(IsDBNull(ds_planning.Tables(0).Rows(0).Item("part_type_id")), "", ds_planning.Tables(0).Rows(0).Item("part_type_id"))
                                ' The next recipe is looked up from part number and part type. An
                                ' empty result means no recipe is defined, and nothing is raised.
                                Dim strNextRecipeId As String = objws.fensavo_get_recipe(StrCompany_id, StrCompany_key, strNextPartNo, strNextPartTypeId, machine_id)
                                If Not String.IsNullOrEmpty(strNextRecipeId) Then
                                    OnLoggValue("Recipe " & strNextRecipeId & " found for planned order " & strNextWorkOrder_no & " running part " & strNextPartNo & " and part type " & strNextPartTypeId)
                                    If Not strNextRecipeId = strCurrentRecipeId Then
                                        OnLoggValue("Current recipe in machine " & strCurrentRecipeId & " need to be changed to " & strNextRecipeId)
                                        Call StartActivityIfNotActive(planned_order_wrong_recipe_activity_record_no, "Maskin " & machine_id & " ska byta recept. Maskinen ska snart använda recept " & strNextRecipeId & " men använder nu recept " & strCurrentRecipeId)
                                    End If
                                Else
                                    OnLoggValue("No recipe found for planned order " & strNextWorkOrder_no & " running part " & strNextPartNo & " and part type " & strNextPartTypeId)
                                End If
                            Else
                                OnLoggValue("No orders found in planning for machine " & machine_id)
                            End If
                        Else
                            OnLoggValue("Unable to get machine setting for machine " & machine_id & ". Unable to load planning.")
                        End If
                    Else
                        ' With more time left than the threshold, the running order's own recipe
                        ' must match the one the machine reports.
                        If Not strRecipeId = strCurrentRecipeId Then
                            OnLoggValue("Machine " & machine_id & " running order " & strWork_order_no & " is currently using recipe " & strCurrentRecipeId & " but it should use " & strRecipeId)
                            Call StartActivityIfNotActive(running_order_wrong_recipe_activity_record_no, "Maskin " & machine_id & " använder fel recept. Maskinen ska använda recept " & strRecipeId & " men använder recept " & strCurrentRecipeId)
                        End If
                    End If
                End If
            Else
                OnLoggValue("No orders currently running on machine " & machine_id)
            End If
        Catch ex As Exception
            Me.OnLoggValue("Exception in UDPOvenScannerModule - bgwWorker_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts an internal activity built from template record_no unless one is already open on this
    ''' machine, so each DoWork pass that finds the same mismatch does not create another. The
    ''' message replaces the template's description tag, and a returned record number above 0 means
    ''' the activity started. Errors are logged rather than thrown, so DoWork carries on.
    ''' </summary>
    Private Sub StartActivityIfNotActive(ByVal record_no As Integer, ByVal message As String)
        Try
            Dim is_open = objws.fensavo_is_activity_open_on_machine(modShared.StrCompany_id, modShared.StrCompany_key, record_no, Me.machine_id)

            If is_open = False Then
                Dim ds = objws.fensavo_get_internal_activity_record_no(modShared.StrCompany_id, modShared.StrCompany_key, record_no)
                If ds_is_valid(ds) Then
                    ' Built from the first template row and tied to this machine before it is
                    ' started.
                    Dim internal_activity = New Internal_activity(ds.Tables(0).Rows(0))
                    internal_activity.Machine_Id = Me.machine_id
                    internal_activity.Description = internal_activity.Description.Replace(internal_activity_description_message_tag, message)
                    Dim parent_record_no = internal_activity.start_activity("OPC", True, Now(), 1)
                    If parent_record_no > 0 Then
                        OnLoggValue("Activity with record_no " & record_no & " started on machine " & Me.machine_id & ". Started activity record_no " & parent_record_no & ".")
                    Else
                        OnLoggValue("Unable to start activity with record_no " & record_no & " on machine " & Me.machine_id & ".")
                    End If
                Else
                    OnLoggValue("Can't find an activity with record_no " & record_no & ". Unable to start activity on machine " & Me.machine_id & ".")
                End If
            Else
                OnLoggValue("No activity will be created since activity " & record_no & " is already open on machine " & Me.machine_id)
            End If

        Catch ex As Exception
            OnLoggValue("Exception in StartActivityIfNotActive, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the base class has loaded ModuleSettings. Each value has its own Try, so a bad
    ''' entry only resets that one setting, and a CInt failure takes the same default as a missing
    ''' key.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        If Me.ModuleSettings Is Nothing = False Then
            OnLoggValue("-----Begin loading settings-----")
            Try
                If ModuleSettings.ContainsKey(remaining_time_on_order_before_warning_setting.ToLower) Then
                    remaining_time_on_order_before_warning = CInt(ModuleSettings.Item(remaining_time_on_order_before_warning_setting.ToLower))
                Else
                    ' 7200 seconds is the two hours named in the log message.
                    remaining_time_on_order_before_warning = 7200
                    OnLoggValue("Settings for remaining_time_on_order_before_warning_setting is missing. Use 2 hours as default.")
                End If
            Catch ex As Exception
                remaining_time_on_order_before_warning = 7200
                OnLoggValue("Settings for remaining_time_on_order_before_warning_setting is missing. Use 2 hours as default.")
            End Try
            Try
                If ModuleSettings.ContainsKey(running_order_wrong_recipe_activity_record_no_setting.ToLower) Then
                    running_order_wrong_recipe_activity_record_no = CInt(ModuleSettings.Item(running_order_wrong_recipe_activity_record_no_setting.ToLower))
                Else
                    ' -1 makes DoWork return at once until a valid record number is configured.
                    running_order_wrong_recipe_activity_record_no = -1
                    OnLoggValue("Settings for running_order_wrong_recipe_activity_record_no_setting is missing. Unable to continue.")
                End If
            Catch ex As Exception
                running_order_wrong_recipe_activity_record_no = -1
                OnLoggValue("Settings for running_order_wrong_recipe_activity_record_no_setting is missing. Unable to continue.")
            End Try
            Try
                If ModuleSettings.ContainsKey(planned_order_wrong_recipe_activity_record_no_setting.ToLower) Then
                    planned_order_wrong_recipe_activity_record_no = CInt(ModuleSettings.Item(planned_order_wrong_recipe_activity_record_no_setting.ToLower))
                Else
                    planned_order_wrong_recipe_activity_record_no = -1
                    OnLoggValue("Settings for planned_order_wrong_recipe_activity_record_no_setting is missing. Unable to continue.")
                End If
            Catch ex As Exception
                planned_order_wrong_recipe_activity_record_no = -1
                OnLoggValue("Settings for planned_order_wrong_recipe_activity_record_no_setting is missing. Unable to continue.")
            End Try

            OnLoggValue("-----End loading settings-----")
        Else
            OnLoggValue("-----No settings found-----")
        End If
    End Sub
End Class
