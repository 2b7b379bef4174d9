' Periodically fetches the stop reason list bound to one machine, spreads the rows over fifty
' fixed slots by category, writes each slot's fields to process parameters with WriteOpcValue, and
' then sets an update flag. ReloadSettings builds the slots from module settings, and each slot
' holds the parameter keys that its six fields are written to. LoadStopReasons clears the slots
' and refills them from the returned data set. WriteStopReasons pushes every slot's values, and
' WriteUpdateFlag writes True to the parameter given at construction. DoWork runs load, write and
' flag in that order and stops at the first step that returns False. All of these methods share
' the parameter dictionary and the slot array.
Imports dorvario

Public Class ZalletroStopreasonModule
    Inherits CommunicationModule
    ''' <summary>
    ''' Shared with the caller; keys are the integer links read from settings, and every write looks
    ''' up its target here first.
    ''' </summary>
    Dim dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Dim connection_string As String
    ''' <summary>
    ''' Sizes the slot array: 50 gives indexes 0 to 49, which matches the end of the color range
    ''' below.
    ''' </summary>
    Dim numberOfStopreasons As Integer = 50

    Dim stopReasons(numberOfStopreasons - 1) As StopReason

    ''' <summary>
    ''' Prefixes for the per-slot setting keys. ReloadSettings appends an underscore and the
    ''' one-based slot number, so slot 0 reads sr_code_1 and slot 49 reads sr_code_50.
    ''' </summary>
    Public SR_code_link_module_setting As String = "sr_code"
    Public SR_description_link_module_setting As String = "sr_description"
    Public SR_scrap_flag_link_module_setting As String = "sr_scrap_flag"
    Public SR_color_alarm_flag_link_module_setting As String = "sr_color_alarm"
    Public SR_max_time_seconds_link_module_setting As String = "sr_max_time_seconds"
    Public SR_force_stop_link_module_setting As String = "sr_force_stop"

    ''' <summary>
    ''' Category values read from settings that route rows into slot ranges. An empty value never
    ''' matches, because rows with an empty category are skipped.
    ''' </summary>
    Dim stop_reason_category_operator_code As String
    Dim stop_reason_category_setup_code As String
    Dim stop_reason_category_color_code As String

    Dim stop_reason_category_operator_code_module_setting As String = "stop_reason_category_operator_code"
    Dim stop_reason_category_setup_code_module_setting As String = "stop_reason_category_setup_code"
    Dim stop_reason_category_color_code_module_setting As String = "stop_reason_category_color_code"

    ''' <summary>
    ''' Inclusive slot ranges per category: operator 0-9 gives 10 slots, setup 10-39 gives 30, and
    ''' color 40-49 gives 10.
    ''' </summary>
    Dim stop_reason_operator_code_start As Integer = 0
    Dim stop_reason_operator_code_stop As Integer = 9
    Dim stop_reason_setup_code_start As Integer = 10
    Dim stop_reason_setup_code_stop As Integer = 39
    Dim stop_reason_color_code_start As Integer = 40
    Dim stop_reason_color_code_stop As Integer = 49
    ''' <summary>
    ''' Time of the next load-and-write cycle; DoWork does nothing until Now reaches it.
    ''' </summary>
    Dim Next_run As Date
    ''' <summary>
    ''' Seconds between cycles that succeed, which is one hour.
    ''' </summary>
    Dim Write_interval As Integer = 3600
    ''' <summary>
    ''' Parameter key passed to the constructor. It is both the target of the update flag and the
    ''' source of the Machine_id used to query stop reasons.
    ''' </summary>
    Dim SR_update_flag_link As Integer
    ''' <summary>
    ''' Never changed in this class, so the update flag is always written as True.
    ''' </summary>
    Dim SR_update_flag_stop_reason_list_written As Boolean = True


    ''' <summary>
    ''' Keeps the shared dictionary and record link. The log file name gets the linked parameter's
    ''' machine id when the key exists, and is just the module name otherwise.
    ''' </summary>
    Public Sub New(ByVal record_link As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), ByVal connection_string As String)
        MyBase.New(1000)
        Me.connection_string = connection_string
        Me.dictProcess_parameters = dictProcess_parameters
        moduleName = "ZalletroStopreasonModule"

        If dictProcess_parameters.ContainsKey(record_link) Then
            loggFile = moduleName & dictProcess_parameters(record_link).Machine_id
        Else
            loggFile = moduleName
        End If
        SR_update_flag_link = record_link

        ' The first cycle is due 30 seconds after construction.
        Next_run = Now.AddSeconds(30)
    End Sub

    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            ' Each step runs only if the previous one returned True. Next_run moves ahead by
            ' Write_interval only when all three steps succeed.
            If Next_run <= Now() Then
                OnLoggValue("Next_run is now")
                If LoadStopReasons() Then
                    If WriteStopReasons() Then
                        If WriteUpdateFlag() Then
                            Next_run = Now.AddSeconds(Write_interval)
                        Else
                            OnLoggValue("Unable to write update flag.")
                        End If
                    Else
                        OnLoggValue("Unable to write stop reasons.")
                    End If
                Else
                    OnLoggValue("Unable to load stop reasons.")
                End If
            End If
            ' Reached when a step failed and Next_run is still in the past. The retry then waits
            ' 3600 seconds instead of running on every DoWork call: a load failing at time T sets
            ' Next_run to T plus one hour.
            If Next_run <= Now() Then
                Next_run = Now.AddSeconds(3600)
            End If
        Catch ex As Exception
            OnLoggValue("Exception in ZalletroStopreasonModule - DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the link is set, the key exists in the dictionary and WriteOpcValue
    ''' does not throw; -1 means the link is unset.
    ''' </summary>
    Private Function WriteUpdateFlag() As Boolean
        Try
            If SR_update_flag_link <> -1 Then

                If dictProcess_parameters.ContainsKey(SR_update_flag_link) Then
                    WriteOpcValue(dictProcess_parameters(SR_update_flag_link), SR_update_flag_stop_reason_list_written)
                    Return True
                Else
                    OnLoggValue("SR_update_flag does not exist as a process value.")
                End If
            Else
                OnLoggValue("SR_update_flag is missing as link.")
            End If


        Catch ex As Exception
            OnLoggValue("Exception in ZalletroStopreasonModule - WriteUpdateFlag, message: " & ex.Message)
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Writes the six fields of every slot, each to its own linked parameter. Each write has its
    ''' own Try, so a failed write or a missing link is logged and the next field still goes out.
    ''' The function returns True even then, and returns False only for an exception outside the
    ''' per-field handlers.
    ''' </summary>
    Private Function WriteStopReasons() As Boolean
        Try
            ' Only null slots are skipped. Slots left unfilled by LoadStopReasons hold the Clear
            ' values (empty code and description, False flags, max time -1), and those values are
            ' written too.
            For i As Integer = 0 To stopReasons.Length - 1
                If stopReasons(i) IsNot Nothing Then
                    ' -1 is the marker ReloadSettings stores for a missing or unreadable link
                    ' setting.
                    If stopReasons(i).SR_code_link <> -1 Then

                        If dictProcess_parameters.ContainsKey(stopReasons(i).SR_code_link) Then
                            Try
                                WriteOpcValue(dictProcess_parameters(stopReasons(i).SR_code_link), stopReasons(i).SR_code)
                            Catch ex As Exception
                                OnLoggValue("Exception in ZalletroStopReasonModule, writing SR_Code " & i & ", message: " & ex.Message)
                                If ex.InnerException IsNot Nothing Then
                                    OnLoggValue("Inner exception: " & ex.InnerException.Message)
                                End If
                            End Try
                        Else
                            OnLoggValue("Unable to write SR_code_link(" & i & "), value " & stopReasons(i).SR_code_link & " is not a process parameter.")
                        End If
                    Else
                        OnLoggValue("No link found for SR_code_link(" & i & ")")
                    End If

                    If stopReasons(i).SR_description_link <> -1 Then

                        If dictProcess_parameters.ContainsKey(stopReasons(i).SR_description_link) Then

                            Try
                                WriteOpcValue(dictProcess_parameters(stopReasons(i).SR_description_link), stopReasons(i).SR_description)
                            Catch ex As Exception
                                OnLoggValue("Exception in ZalletroStopReasonModule, writing SR_description " & i & ", message: " & ex.Message)
                                If ex.InnerException IsNot Nothing Then
                                    OnLoggValue("Inner exception: " & ex.InnerException.Message)
                                End If
                            End Try
                        Else
                            OnLoggValue("Unable to write SR_description_link(" & i & "), value " & stopReasons(i).SR_description_link & " is not a process parameter.")
                        End If
                    Else
                        OnLoggValue("No link found for SR_description_link(" & i & ")")
                    End If

                    If stopReasons(i).SR_scrap_flag_link <> -1 Then

                        If dictProcess_parameters.ContainsKey(stopReasons(i).SR_scrap_flag_link) Then

                            Try
                                WriteOpcValue(dictProcess_parameters(stopReasons(i).SR_scrap_flag_link), stopReasons(i).SR_scrap_flag)
                            Catch ex As Exception
                                OnLoggValue("Exception in ZalletroStopReasonModule, writing SR_scrap_flag " & i & ", message: " & ex.Message)
                                If ex.InnerException IsNot Nothing Then
                                    OnLoggValue("Inner exception: " & ex.InnerException.Message)
                                End If
                            End Try
                        Else
                            OnLoggValue("Unable to write SR_scrap_flag_link(" & i & "), value " & stopReasons(i).SR_scrap_flag_link & " is not a process parameter.")
                        End If
                    Else
                        OnLoggValue("No link found for SR_scrap_flag_link(" & i & ")")
                    End If

                    If stopReasons(i).SR_color_alarm_flag_link <> -1 Then

                        If dictProcess_parameters.ContainsKey(stopReasons(i).SR_color_alarm_flag_link) Then
                            Try
                                ' Load always sets the color alarm flag to False, so this write
                                ' sends False for loaded slots as well.
                                WriteOpcValue(dictProcess_parameters(stopReasons(i).SR_color_alarm_flag_link), stopReasons(i).SR_color_alarm_flag)
                            Catch ex As Exception
                                OnLoggValue("Exception in ZalletroStopReasonModule, writing SR_color_alarm_flag_link " & i & ", message: " & ex.Message)
                                If ex.InnerException IsNot Nothing Then
                                    OnLoggValue("Inner exception: " & ex.InnerException.Message)
                                End If
                            End Try
                        Else
                            OnLoggValue("Unable to write SR_color_alarm_flag_link(" & i & "), value " & stopReasons(i).SR_color_alarm_flag_link & " is not a process parameter.")
                        End If
                    Else
                        OnLoggValue("No link found for SR_color_alarm_flag_link(" & i & ")")
                    End If

                    If stopReasons(i).SR_max_time_seconds_link <> -1 Then

                        If dictProcess_parameters.ContainsKey(stopReasons(i).SR_max_time_seconds_link) Then
                            Try
                                ' Max time is 0 for a row with a null duration and -1 for a slot
                                ' that was not loaded.
                                WriteOpcValue(dictProcess_parameters(stopReasons(i).SR_max_time_seconds_link), stopReasons(i).SR_max_time_seconds)
                            Catch ex As Exception
                                OnLoggValue("Exception in ZalletroStopReasonModule, writing SR_max_time_seconds " & i & ", message: " & ex.Message)
                                If ex.InnerException IsNot Nothing Then
                                    OnLoggValue("Inner exception: " & ex.InnerException.Message)
                                End If
                            End Try
                        Else
                            OnLoggValue("Unable to write SR_max_time_seconds_link(" & i & "), value " & stopReasons(i).SR_max_time_seconds_link & " is not a process parameter.")
                        End If
                    Else
                        OnLoggValue("No link found for SR_max_time_seconds_link(" & i & ")")
                    End If

                    If stopReasons(i).SR_force_stop_link <> -1 Then

                        If dictProcess_parameters.ContainsKey(stopReasons(i).SR_force_stop_link) Then
                            Try
                                WriteOpcValue(dictProcess_parameters(stopReasons(i).SR_force_stop_link), stopReasons(i).SR_force_stop)
                            Catch ex As Exception
                                OnLoggValue("Exception in ZalletroStopReasonModule, writing SR_force_stop_link " & i & ", message: " & ex.Message)
                                If ex.InnerException IsNot Nothing Then
                                    OnLoggValue("Inner exception: " & ex.InnerException.Message)
                                End If
                            End Try
                        Else
                            OnLoggValue("Unable to write SR_force_stop_link(" & i & "), value " & stopReasons(i).SR_force_stop_link & " is not a process parameter.")
                        End If
                    Else
                        OnLoggValue("No link found for SR_force_stop_link(" & i & ")")
                    End If
                Else
                    OnLoggValue("Unable to write Stop reason " & i & ", stop reason is null")
                End If

            Next
            Return True
        Catch ex As Exception
            OnLoggValue("Exception in ZalletroStopreasonModule - WriteStopReasons, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Clears every slot and fetches the list for the machine of the update-flag parameter. Each
    ''' qualifying row goes to the next free slot of its category's range, in row order.
    ''' </summary>
    Private Function LoadStopReasons() As Boolean
        Try
            ' Per-category cursors start at the range start and advance only when a row is stored.
            Dim SR_operator_code As Integer = stop_reason_operator_code_start
            Dim SR_setup_code As Integer = stop_reason_setup_code_start
            Dim SR_color_code As Integer = stop_reason_color_code_start

            ' Clear is called on each slot, so the slots created by ReloadSettings must already
            ' exist; a missing one raises an exception that the outer Catch turns into False.
            For i As Integer = 0 To stopReasons.Length - 1
                stopReasons(i).Clear()
            Next

            ' The machine id comes from the same parameter that later receives the update flag, so
            ' a missing key stops the cycle before anything is written.
            If dictProcess_parameters.ContainsKey(SR_update_flag_link) AndAlso dictProcess_parameters(SR_update_flag_link) IsNot Nothing Then
                Dim ds As DataSet = objws.fensavo_get_machine_bound_stop_reason_list(StrCompany_id, StrCompany_key, dictProcess_parameters(SR_update_flag_link).Machine_id)
                If ds_is_valid(ds) Then
                    For Each row As DataRow In ds.Tables(0).Rows
                        ' DBNull becomes an empty string, and rows with an empty code or category
                        ' are then dropped.
                        Dim stop_code As String = IIf(IsDBNull(row("stop_code")), "", row("stop_code"))
                        Dim stop_description As String = IIf(IsDBNull(row("stop_description")), "", row("stop_description"))
                        Dim stop_category As String = IIf(IsDBNull(row("category")), "", row("category"))

                        If Not String.IsNullOrEmpty(stop_code) AndAlso Not String.IsNullOrEmpty(stop_category) Then
                            ' The first row for a code wins, and later rows with the same code are
                            ' ignored even if their category differs. Cleared slots have an empty
                            ' code, which never equals a non-empty stop_code.
                            If Not ContainsStopReason(stop_code) Then
                                ' Select Case takes the first matching case. If two category
                                ' settings hold the same value, rows go to the operator range
                                ' before the setup range, and to the setup range before the color
                                ' range.
                                Select Case stop_category
                                    Case stop_reason_category_operator_code
                                        ' Rows beyond the range are dropped without logging: 12
                                        ' operator rows fill slots 0 to 9 and the last two are
                                        ' discarded. The Length check keeps the index inside the
                                        ' array if the range constants change.
                                        If SR_operator_code <= stop_reason_operator_code_stop AndAlso SR_operator_code < stopReasons.Length Then
                                            stopReasons(SR_operator_code).Load(row)
                                            SR_operator_code += 1
                                        End If
                                    Case stop_reason_category_setup_code
                                        If SR_setup_code <= stop_reason_setup_code_stop AndAlso SR_setup_code < stopReasons.Length Then
                                            stopReasons(SR_setup_code).Load(row)
                                            SR_setup_code += 1
                                        End If
                                    Case stop_reason_category_color_code
                                        If SR_color_code <= stop_reason_color_code_stop AndAlso SR_color_code < stopReasons.Length Then
                                            stopReasons(SR_color_code).Load(row)
                                            SR_color_code += 1
                                        End If
                                End Select
                            End If
                        End If
                    Next
                Else
                    Return False
                End If
            Else
                Return False
            End If
            OnLoggValue("The following stopreasons was loaded.")
            ' Logs all 50 slots, including unfilled ones, which print as Not loaded.
            For i As Integer = 0 To stopReasons.Length - 1
                If stopReasons(i) IsNot Nothing Then
                    OnLoggValue("[" & i & "] - " & stopReasons(i).ToString)
                Else
                    OnLoggValue("[" & i & "] - Stopreason is nothing")
                End If
            Next
            ' False is returned above when the machine link is absent or the data set is invalid,
            ' so WriteStopReasons does not overwrite the configured values with the cleared
            ' defaults.
            Return True
        Catch ex As Exception
            OnLoggValue("Exception in ZalletroStopreasonModule - LoadStopReasons, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Scans all slots and compares SR_code with the = operator, skipping null slots.
    ''' </summary>
    Private Function ContainsStopReason(ByVal stop_code As String) As Boolean
        For i As Integer = 0 To stopReasons.Length - 1
            If stopReasons(i) IsNot Nothing AndAlso stopReasons(i).SR_code = stop_code Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Rebuilds every slot from module settings after the base reload. This replaces the StopReason
    ''' objects and the values loaded into them, so data is present again only after the next
    ''' LoadStopReasons.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        ' When ModuleSettings is Nothing, the existing slots and category codes are left
        ' unchanged.
        If ModuleSettings IsNot Nothing Then
            OnLoggValue("-----------------Begin Load settings---------------")
            Dim SR_code_link As Integer
            Dim SR_description_link As Integer
            Dim SR_scrap_flag_link As Integer
            Dim SR_color_alarm_flag_link As Integer
            Dim SR_max_time_seconds_link As Integer
            Dim SR_force_stop_link As Integer

            Try
                ' A missing key, or an exception while reading it, leaves the category empty, and
                ' no row can match an empty category.
                If ModuleSettings.ContainsKey(stop_reason_category_color_code_module_setting) Then
                    stop_reason_category_color_code = ModuleSettings.Item(stop_reason_category_color_code_module_setting)
                Else
                    stop_reason_category_color_code = ""
                    OnLoggValue("Setting for " & stop_reason_category_color_code_module_setting & " is missing.")
                End If
            Catch ex As Exception
                stop_reason_category_color_code = ""
                OnLoggValue("Setting for " & stop_reason_category_color_code_module_setting & " is missing.")
            End Try


            Try
                If ModuleSettings.ContainsKey(stop_reason_category_setup_code_module_setting) Then
                    stop_reason_category_setup_code = ModuleSettings.Item(stop_reason_category_setup_code_module_setting)
                Else
                    stop_reason_category_setup_code = ""
                    OnLoggValue("Setting for " & stop_reason_category_setup_code_module_setting & " is missing.")
                End If
            Catch ex As Exception
                stop_reason_category_setup_code = ""
                OnLoggValue("Setting for " & stop_reason_category_setup_code_module_setting & " is missing.")
            End Try


            Try
                If ModuleSettings.ContainsKey(stop_reason_category_operator_code_module_setting) Then
                    stop_reason_category_operator_code = ModuleSettings.Item(stop_reason_category_operator_code_module_setting)
                Else
                    stop_reason_category_operator_code = ""
                    OnLoggValue("Setting for " & stop_reason_category_operator_code_module_setting & " is missing.")
                End If
            Catch ex As Exception
                stop_reason_category_operator_code = ""
                OnLoggValue("Setting for " & stop_reason_category_operator_code_module_setting & " is missing.")
            End Try

            For i As Integer = 0 To stopReasons.Length - 1
                OnLoggValue("-----------------Loading Stopreason " & i & "---------------")
                ' + binds tighter than &, so the suffix is i + 1: slot 0 reads sr_code_1 and slot
                ' 12 reads sr_code_13.
                Dim setting_name As String = (SR_code_link_module_setting & "_" & i + 1).ToLower
                Try
                    If ModuleSettings.ContainsKey(setting_name) Then
                        ' The setting value is assigned to an Integer. A missing key, or an
                        ' exception while reading or converting the value, stores -1 as the unset
                        ' marker.
                        SR_code_link = ModuleSettings.Item(setting_name)
                    Else
                        SR_code_link = -1
                        OnLoggValue("Settings for " & setting_name & " is missing.")
                    End If
                Catch ex As Exception
                    SR_code_link = -1
                    OnLoggValue("Settings for " & setting_name & " is missing.")
                End Try

                setting_name = (SR_description_link_module_setting & "_" & i + 1).ToLower
                Try
                    If ModuleSettings.ContainsKey(setting_name) Then
                        SR_description_link = ModuleSettings.Item(setting_name)
                    Else
                        SR_description_link = -1
                        OnLoggValue("Settings for " & setting_name & " is missing.")
                    End If
                Catch ex As Exception
                    SR_description_link = -1
                    OnLoggValue("Settings for " & setting_name & " is missing.")
                End Try

                setting_name = (SR_scrap_flag_link_module_setting & "_" & i + 1).ToLower
                Try
                    If ModuleSettings.ContainsKey(setting_name) Then
                        SR_scrap_flag_link = ModuleSettings.Item(setting_name)
                    Else
                        SR_scrap_flag_link = -1
                        OnLoggValue("Settings for " & setting_name & " is missing.")
                    End If
                Catch ex As Exception
                    SR_scrap_flag_link = -1
                    OnLoggValue("Settings for " & setting_name & " is missing.")
                End Try

                setting_name = (SR_color_alarm_flag_link_module_setting & "_" & i + 1).ToLower
                Try
                    If ModuleSettings.ContainsKey(setting_name) Then
                        SR_color_alarm_flag_link = ModuleSettings.Item(setting_name)
                    Else
                        SR_color_alarm_flag_link = -1
                        OnLoggValue("Settings for " & setting_name & " is missing.")
                    End If
                Catch ex As Exception
                    SR_color_alarm_flag_link = -1
                    OnLoggValue("Settings for " & setting_name & " is missing.")
                End Try

                setting_name = (SR_max_time_seconds_link_module_setting & "_" & i + 1).ToLower
                Try
                    If ModuleSettings.ContainsKey(setting_name) Then
                        SR_max_time_seconds_link = ModuleSettings.Item(setting_name)
                    Else
                        SR_max_time_seconds_link = -1
                        OnLoggValue("Settings for " & setting_name & " is missing.")
                    End If
                Catch ex As Exception
                    SR_max_time_seconds_link = -1
                    OnLoggValue("Settings for " & setting_name & " is missing.")
                End Try

                setting_name = (SR_force_stop_link_module_setting & "_" & i + 1).ToLower
                Try
                    If ModuleSettings.ContainsKey(setting_name) Then
                        SR_force_stop_link = ModuleSettings.Item(setting_name)
                    Else
                        SR_force_stop_link = -1
                        OnLoggValue("Settings for " & setting_name & " is missing.")
                    End If
                Catch ex As Exception
                    SR_force_stop_link = -1
                    OnLoggValue("Settings for " & setting_name & " is missing.")
                End Try

                ' The six link locals are reused across iterations, but each one is reassigned in
                ' every iteration before this line, so no slot inherits another slot's links.
                stopReasons(i) = New StopReason(SR_code_link, SR_description_link, SR_scrap_flag_link, SR_color_alarm_flag_link, SR_max_time_seconds_link, SR_force_stop_link)

            Next
            OnLoggValue("-----------------End Load settings---------------")
        End If

    End Sub

    ''' <summary>
    ''' One slot: six parameter keys fixed at construction, plus the values loaded from a data row.
    ''' Loaded tells whether the current values came from a row.
    ''' </summary>
    Private Class StopReason
        Public SR_code_link As Integer
        Public SR_description_link As Integer
        Public SR_scrap_flag_link As Integer
        Public SR_color_alarm_flag_link As Integer
        Public SR_max_time_seconds_link As Integer
        Public SR_force_stop_link As Integer

        Public SR_code As String
        Public SR_description As String
        Public SR_scrap_flag As Boolean
        Public SR_color_alarm_flag As Boolean
        Public SR_max_time_seconds As Integer
        Public SR_force_stop As Boolean
        Public Loaded As Boolean = False

        Public Sub New(ByVal SR_code_link As Integer, ByVal SR_description_link As Integer, ByVal SR_scrap_flag_link As Integer, ByVal SR_color_alarm_flag_link As Integer, ByVal SR_max_time_seconds_link As Integer, ByVal SR_force_stop_link As Integer)
            Me.SR_code_link = SR_code_link
            Me.SR_description_link = SR_description_link
            Me.SR_scrap_flag_link = SR_scrap_flag_link
            Me.SR_color_alarm_flag_link = SR_color_alarm_flag_link
            Me.SR_max_time_seconds_link = SR_max_time_seconds_link
            Me.SR_force_stop_link = SR_force_stop_link
        End Sub
        ''' <summary>
        ''' Clears first, so a Nothing row leaves the cleared state. Reads the columns stop_code,
        ''' stop_description, force_stop, max_stop_duration_seconds and auto_scrap_code_enabled.
        ''' </summary>
        Public Sub Load(ByRef row As DataRow)
            Clear()
            If row IsNot Nothing Then
                SR_code = IIf(IsDBNull(row("stop_code")), "", row("stop_code"))
                SR_description = LTrim(RTrim(IIf(IsDBNull(row("stop_description")), "", row("stop_description"))))
                ' True only when the trimmed, lowercased text equals yes, and null counts as no: "
                ' Yes " gives True and "y" gives False.
                SR_force_stop = LTrim(RTrim(IIf(IsDBNull(row("force_stop")), "no", row("force_stop")))).ToLower = "yes"
                ' A null duration gives 0, which is distinct from the -1 that Clear sets.
                SR_max_time_seconds = IIf(IsDBNull(row("max_stop_duration_seconds")), 0, row("max_stop_duration_seconds"))
                SR_scrap_flag = IIf(IsDBNull(row("auto_scrap_code_enabled")), False, row("auto_scrap_code_enabled"))
                SR_color_alarm_flag = False
                Loaded = True
            End If
        End Sub

        ''' <summary>
        ''' Compares by SR_code against another StopReason or a string. Other types fall back to
        ''' Object.Equals, which is reference equality.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then
                Return False
            ElseIf TypeOf obj Is StopReason Then
                Return CType(obj, StopReason).SR_code = SR_code
            ElseIf TypeOf obj Is String Then
                Return obj.ToString.Equals(SR_code)
            End If
            Return MyBase.Equals(obj)
        End Function

        ''' <summary>
        ''' Resets the values but not the links, so a slot keeps its target parameters across
        ''' cycles.
        ''' </summary>
        Public Sub Clear()
            Loaded = False
            SR_code = ""
            SR_description = ""
            SR_scrap_flag = False
            SR_color_alarm_flag = False
            SR_max_time_seconds = -1
            SR_force_stop = False
        End Sub

        ''' <summary>
        ''' Unloaded slots print Not loaded instead of their cleared values.
        ''' </summary>
        Public Overrides Function ToString() As String
            If Loaded Then
                Return "SR_code: " & SR_code & ", SR_description: " & SR_description & ", SR_scrap_flag: " & SR_scrap_flag & ", SR_color_alarm_flag: " & SR_color_alarm_flag & ", SR_max_time_seconds: " & SR_max_time_seconds & ", SR_force_stop: " & SR_force_stop
            Else
                Return "Not loaded"
            End If
        End Function
    End Class

End Class
