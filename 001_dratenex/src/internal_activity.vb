' Holds one internal activity definition and decides whether it is due and should be started. The
' batch constructor reads it from a DataRow. When the machine is "ALL", split expands it into one
' copy per matching machine, built through the long constructor. Schedule state lives in iavValues
' (last_scheduled, next_run_scheduled, amount_last_scheduled) and is driven by the schema type:
' TIME, AMOUNT or TIME_FREQUENCY with the units RUN_HOUR, CALENDAR_HOUR and EACH_HOUR. The methods
' calculate_next_perform, has_reset, shall_perform_schema and the calculate_* helpers read
' counters through get_amount and leave the latest reading in dblTemp_Current_amount.
' update_old_perform later turns that reading into a new baseline when start_activity posts the
' activity as a JSON request, and commit persists schema and values.
Imports dratenex.activity
Public Class Internal_activity

    ''' <summary>
    ''' Key of the activity definition. Only the constructors assign it. It is passed to
    ''' Internal_activity_values and sent as record_no when the activity starts.
    ''' </summary>
    Private intRecord_no As Integer
    ''' <summary>
    ''' Company of the activity. The batch constructor throws FormatException when the column is
    ''' missing or null. get_amount builds its cache keys and service calls from the global
    ''' StrCompany_id, not from this field.
    ''' </summary>
    Private strActivity_company_id As String
    ''' <summary>
    ''' The value "ALL" (compared case-insensitively) marks a template that split expands into
    ''' per-machine copies. A null machine_id in the row also becomes "ALL".
    ''' </summary>
    Private strMachine_id As String
    Private strDescription As String
    Private strPart_no As String
    ''' <summary>
    ''' -1 means no operation. It is set when the row value is null or cannot be converted.
    ''' get_machines_running_part_no adds an op_number filter only for values of 0 or more.
    ''' </summary>
    Private intOp_no As Integer
    Private bolActive As Boolean
    Private intAction_type_id As Integer
    Private intSchema_id As Integer
    Private intChecklist_id As Integer
    ''' <summary>
    ''' Minutes before the scheduled time at which the activity already counts as due. It moves the
    ''' due checks and the TIME slot selection earlier. A null row value gives 0.
    ''' </summary>
    Private intPre_create As Integer
    ''' <summary>
    ''' Minutes added to the start time to get the due and cancel dates sent in start_activity. A
    ''' value of 0 or less makes both dates equal to the start.
    ''' </summary>
    Private intDuration As Integer
    Private strDepartment As String
    Private strZone As String
    Private strCategory As String
    Private strTool_id As String
    ''' <summary>
    ''' Sent unchanged with the start request. A null column gives "NO_SIGNATURE".
    ''' </summary>
    Private strAuthentication_mode As String
    Private intValue_calculation As Integer
    Private intOther_record_link As Integer
    Private intBatch_record_link As Integer
    Private intSpecial_function As Integer
    Private strPart_type_id As String
    ''' <summary>
    ''' Stays -1 unless a caller sets Event_record_no before start_activity. The value is sent as
    ''' event_record_no either way.
    ''' </summary>
    Private intEvent_record_no As Integer = -1
    ''' <summary>
    ''' Stays -1 unless a caller sets it through Tool_service_counter before start_activity.
    ''' </summary>
    Private intTool_service_counter As Integer = -1
    ''' <summary>
    ''' Filled from the optional condition column. Only the value 1 makes IsUnCheck return True.
    ''' </summary>
    Private intCondition As Integer = -1
    ''' <summary>
    ''' Last counter reading taken by the checking methods through get_amount. update_old_perform
    ''' uses it to set the new baseline. -1 means no reading since the constructor or the last
    ''' start.
    ''' </summary>
    Private dblTemp_Current_amount As Double


    'Child classes

    Private rule As Internal_activity_rule
    ''' <summary>
    ''' Schedule definition. Nothing makes shall_perform and shall_perform_schema report True and
    ''' skips all schedule bookkeeping. The Schedule property exposes it.
    ''' </summary>
    Private schema As Internal_activity_schema
    ''' <summary>
    ''' Persisted run state of this activity on one machine. Nearly every scheduling method
    ''' dereferences it. A row-built "ALL" template leaves it Nothing until split builds copies.
    ''' </summary>
    Private iavValues As Internal_activity_values

    'Related to outputs
    Private output_on_ok_create_activity As Integer
    Private output_on_ok_create_after As Double
    Private output_on_ok_enter_time As Boolean
    Private output_on_ok_mail_address As String
    Private output_on_ok_mail_title As String
    Private output_on_ok_mail_message As String
    Private output_on_ok_action_list As Integer
    Private output_on_deviation_create_activity As Integer
    Private output_on_deviation_create_after As Double
    Private output_on_deviation_enter_time As Boolean
    Private output_on_deviation_mail_address As String
    Private output_on_deviation_mail_title As String
    Private output_on_deviation_mail_message As String
    Private output_on_deviation_action_list As Integer
    Private output_on_cancelled_mail_address As String
    Private output_on_cancelled_mail_title As String
    Private output_on_cancelled_mail_message As String
    Private output_on_cancelled_action_list As Integer


    'New members
    Private input_group_record_link As Integer
    ''' <summary>
    ''' Minutes added to the computed start time in start_activity. Values of 0 or below leave the
    ''' start time unchanged.
    ''' </summary>
    Private create_later As Integer
    ''' <summary>
    ''' Default 1 when the column is null, but 0 when the column is absent, because the constructor
    ''' only assigns it inside the Contains check.
    ''' </summary>
    Private intOutput_quantity_to_create_on_ok As Integer
    Private intOutput_quantity_to_create_on_deviation As Integer
    ''' <summary>
    ''' Forwarded only. It is 0 when the column is missing or null.
    ''' </summary>
    Private intDuration_type As Integer = 0

    'Extraable data
    Private strExtra_info_1 As String
    ''' <summary>
    ''' Hours added to Now before comparing with schedule times in start_activity and the due
    ''' checks. For example, 2 makes a local 10:00 count as 12:00.
    ''' </summary>
    Private intTime_difference_from_server As Integer
    ''' <summary>
    ''' Table 0 of this set is filtered in get_machines_running_part_no. Judging by the filter and
    ''' by split, it needs the columns part_no, op_number, department, zone, category, tool_id and
    ''' machine_id.
    ''' </summary>
    Private dsMachines_running_orders As DataSet
    ''' <summary>
    ''' Table 0 is filtered by department, zone and category. Its object_no column is renamed to
    ''' machine_id in the filtered copy, so split can read both sources the same way.
    ''' </summary>
    Private dsAll_machines As DataSet
    ''' <summary>
    ''' Handed to each copy built by split, so every copy fills its Internal_activity_values from
    ''' the same set instead of starting empty.
    ''' </summary>
    Private dsInternal_activity_values As DataSet
    'New members
    Private output_on_create_create_activity As Integer
    Private output_on_create_create_after As Double
    Private output_on_create_enter_time As Boolean
    Private output_on_create_mail_address As String
    Private output_on_create_mail_title As String
    Private output_on_create_mail_message As String
    Private output_on_create_action_list As Integer
    Private output_quantity_to_create_on_create As Integer
    Private multiple_order_setting As Integer
    Private output_on_ok_message_group As String
    Private output_on_deviation_message_group As String
    Private output_on_cancel_message_group As String
    Private output_on_create_message_group As String
    ''' <summary>
    ''' True forces get_machines_running_part_no onto the running-orders path even when part,
    ''' operation and tool are all empty. Only the batch constructor reads it from the row.
    ''' </summary>
    Private bolOrder_bound As Boolean


    ''' <summary>
    ''' Shares strDescription with Name. This setter stores any value, including Nothing or "".
    ''' </summary>
    Public Property Description() As String
        Get
            Return strDescription
        End Get
        Set(ByVal value As String)
            strDescription = value
        End Set
    End Property
    ''' <summary>
    ''' True only when the row's condition column held 1. The default -1 and all other values give
    ''' False.
    ''' </summary>
    Public ReadOnly Property IsUnCheck() As Boolean
        Get
            Return intCondition = 1
        End Get
    End Property

    ''' <summary>
    ''' Write-only and sent as extra_info_1. It must be set before start_activity for the value to
    ''' be included.
    ''' </summary>
    Public WriteOnly Property Extra_info_1() As String
        Set(value As String)
            strExtra_info_1 = value
        End Set
    End Property
    ''' <summary>
    ''' Must be set before split for the local filter path on running orders. If it is missing or
    ''' empty, get_machines_running_part_no falls back to the web service.
    ''' </summary>
    Public WriteOnly Property Machine_running_orders() As DataSet
        Set(value As DataSet)
            dsMachines_running_orders = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set before split for the local filter path on all machines. The rows need an
    ''' object_no column, which is renamed to machine_id.
    ''' </summary>
    Public WriteOnly Property All_machines() As DataSet
        Set(value As DataSet)
            dsAll_machines = value
        End Set
    End Property

    ''' <summary>
    ''' Sets the dataset that split passes to each copy. The long constructor also sets it through
    ''' this property.
    ''' </summary>
    Public WriteOnly Property Internal_activity_values() As DataSet
        Set(value As DataSet)
            dsInternal_activity_values = value
        End Set
    End Property

    ''' <summary>
    ''' A value set here is sent as tool_service_counter by start_activity. Split does not copy it.
    ''' </summary>
    Public Property Tool_service_counter() As Integer
        Get
            Return intTool_service_counter
        End Get
        Set(value As Integer)
            intTool_service_counter = value
        End Set
    End Property
    ''' <summary>
    ''' A value set here is sent as event_record_no. Split does not copy it, so each copy starts at
    ''' -1.
    ''' </summary>
    Public Property Event_record_no() As Integer
        Get
            Return intEvent_record_no
        End Get
        Set(value As Integer)
            intEvent_record_no = value
        End Set
    End Property
    Public Property Part_type_id() As String
        Get
            Return strPart_type_id
        End Get
        Set(value As String)
            strPart_type_id = value
        End Set
    End Property

    ''' <summary>
    ''' Both constructors reset this to -1. Split copies the template's current value into each copy
    ''' after construction.
    ''' </summary>
    Public Property Batch_record_link() As Integer
        Get
            Return intBatch_record_link
        End Get
        Set(value As Integer)
            intBatch_record_link = value
        End Set
    End Property
    ''' <summary>
    ''' The batch constructor fills it from special_function_number, with -1 when the column is
    ''' missing or null. Split copies it again after construction.
    ''' </summary>
    Public Property Special_function() As Integer
        Get
            Return intSpecial_function
        End Get
        Set(value As Integer)
            intSpecial_function = value
        End Set
    End Property

    ''' <summary>
    ''' Reset to -1 by both constructors and copied by split. It is sent as other_record_link.
    ''' </summary>
    Public Property Other_record_link() As Integer
        Get
            Return intOther_record_link
        End Get
        Set(value As Integer)
            intOther_record_link = value
        End Set
    End Property

    ''' <summary>
    ''' Read-only. Only the constructors set the record number.
    ''' </summary>
    Public ReadOnly Property Record_no() As Integer
        Get
            Return intRecord_no
        End Get
    End Property

    Public Property Tool_id() As String
        Get
            Return strTool_id
        End Get
        Set(value As String)
            strTool_id = value
        End Set
    End Property
    Public Property Part_no() As String
        Get
            Return strPart_no
        End Get
        Set(value As String)
            strPart_no = value
        End Set
    End Property

    Public Property Op_no() As Integer
        Get
            Return intOp_no
        End Get
        Set(value As Integer)
            intOp_no = value
        End Set
    End Property
    Public Property Machine_Id() As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            strMachine_id = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the schema that all scheduling methods read. Setting Nothing turns the schedule
    ''' gates off.
    ''' </summary>
    Public Property Schedule() As Internal_activity_schema
        Get
            Return schema
        End Get
        Set(value As Internal_activity_schema)
            schema = value
        End Set
    End Property
    ''' <summary>
    ''' Returns Nothing for a row-built "ALL" template, because its values object is never created.
    ''' </summary>
    Public ReadOnly Property Value() As Internal_activity_values
        Get
            Return iavValues
        End Get
    End Property


    ''' <summary>
    ''' Reads the same field as Description, but the setter below keeps the old text when given
    ''' Nothing or "". For example, Name = "" leaves "Daily check" in place.
    ''' </summary>
    Public Property Name() As String
        Get
            Return strDescription
        End Get

        Set(value As String)

            If Not String.IsNullOrEmpty(value) Then

                strDescription = value
            End If

        End Set

    End Property

    ''' <summary>
    ''' Hours of offset, applied with AddHours, so fractional offsets are not possible. Split copies
    ''' it to each expanded activity.
    ''' </summary>
    Public Property Time_Difference_From_Server() As Integer
        Get
            Return intTime_difference_from_server
        End Get
        Set(value As Integer)
            intTime_difference_from_server = value
        End Set
    End Property

    Public ReadOnly Property Value_Calculation() As Integer
        Get
            Return intValue_calculation
        End Get
    End Property

    Public ReadOnly Property Output_quantity_to_create_on_ok() As Integer
        Get
            Return intOutput_quantity_to_create_on_ok
        End Get
    End Property
    Public ReadOnly Property Output_quantity_to_create_on_deviation() As Integer
        Get
            Return intOutput_quantity_to_create_on_deviation
        End Get
    End Property
    Public ReadOnly Property Order_bound() As Boolean
        Get
            Return bolOrder_bound
        End Get
    End Property

    'The "batch-constructor"
    Public Sub New(dtRow As DataRow)
        ' Any failure below, including a conversion error on a typed column, is logged and
        ' replaced by a plain FormatException. Callers only ever see that type, and the original
        ' message appears only in the log.
        Try
            ' A Nothing row skips every assignment and leaves only the field initializers, so
            ' strMachine_id stays Nothing.
            If Not dtRow Is Nothing Then

                ' record_no is mandatory. Both a missing column and a null value abort
                ' construction.
                If dtRow.Table.Columns.Contains("record_no") Then
                    If IsDBNull(dtRow.Item("record_no")) Then
                        Throw New FormatException()
                    End If
                    intRecord_no = dtRow.Item("record_no")
                Else
                    Throw New FormatException()
                End If
                ' A row without a machine_id column leaves the field Nothing. The ToLower test
                ' further down then raises, and construction ends in FormatException.
                If dtRow.Table.Columns.Contains("machine_id") Then
                    If IsDBNull(dtRow.Item("machine_id")) Then
                        strMachine_id = "ALL"
                    Else
                        strMachine_id = dtRow.Item("machine_id")
                    End If
                End If
                ' company_id is mandatory like record_no. It is checked before any child objects
                ' are built.
                If dtRow.Table.Columns.Contains("company_id") Then
                    If IsDBNull(dtRow.Item("company_id")) Then
                        Throw New FormatException()
                    End If
                    strActivity_company_id = dtRow.Item("company_id")
                Else
                    Throw New FormatException()
                End If
                ' For description, part_no and the other optional text columns, a missing column
                ' leaves the field Nothing and a null value gives "". Later string concatenation
                ' treats both the same.
                If dtRow.Table.Columns.Contains("description") Then
                    If IsDBNull(dtRow.Item("description")) Then
                        strDescription = ""
                    Else
                        strDescription = dtRow.Item("description")
                    End If
                End If
                If dtRow.Table.Columns.Contains("part_no") Then
                    If IsDBNull(dtRow.Item("part_no")) Then
                        strPart_no = ""
                    Else
                        strPart_no = dtRow.Item("part_no")
                    End If
                End If
                ' op_no may hold a value that cannot be converted to Integer. The inner Try maps
                ' such values to -1 instead of failing the whole row.
                If dtRow.Table.Columns.Contains("op_no") Then
                    If IsDBNull(dtRow.Item("op_no")) Then
                        intOp_no = -1
                    Else
                        Try
                            intOp_no = dtRow.Item("op_no")
                        Catch ex1 As Exception
                            intOp_no = -1
                        End Try

                    End If
                End If
                ' duration, active and action_type_id are read without an inner Try, so a value
                ' that cannot be converted aborts the row through the outer catch.
                If dtRow.Table.Columns.Contains("duration") Then
                    If IsDBNull(dtRow.Item("duration")) Then
                        intDuration = 0
                    Else
                        intDuration = dtRow.Item("duration")
                    End If
                End If
                If dtRow.Table.Columns.Contains("active") Then
                    If IsDBNull(dtRow.Item("active")) Then
                        bolActive = False
                    Else
                        bolActive = dtRow.Item("active")
                    End If
                End If
                If dtRow.Table.Columns.Contains("action_type_id") Then
                    If IsDBNull(dtRow.Item("action_type_id")) Then
                        intAction_type_id = -1
                    Else
                        intAction_type_id = dtRow.Item("action_type_id")
                    End If
                End If
                ' A null or -1 schema_id leaves schema Nothing. Otherwise Internal_activity_schema
                ' is built from the same row, which carries the schema columns.
                If dtRow.Table.Columns.Contains("schema_id") Then
                    If IsDBNull(dtRow.Item("schema_id")) OrElse dtRow.Item("schema_id") Is Nothing Then
                        intSchema_id = -1
                        schema = Nothing
                    Else
                        intSchema_id = dtRow.Item("schema_id")
                        If intSchema_id = -1 Then
                            schema = Nothing
                        Else
                            schema = New Internal_activity_schema(dtRow)
                        End If

                    End If
                End If
                If dtRow.Table.Columns.Contains("checklist_id") Then
                    If IsDBNull(dtRow.Item("checklist_id")) Then
                        intChecklist_id = -1
                    Else
                        intChecklist_id = dtRow.Item("checklist_id")
                    End If
                End If
                ' pre_create becomes 0 when null. It shifts every due check by that many minutes.
                If dtRow.Table.Columns.Contains("pre_create") Then
                    If IsDBNull(dtRow.Item("pre_create")) Then
                        intPre_create = 0
                    Else
                        intPre_create = dtRow.Item("pre_create")
                    End If
                End If
                ' The row value is converted to text for the emptiness check, so both null and ""
                ' mean no rule. Otherwise the rule is parsed from its string form.
                If dtRow.Table.Columns.Contains("rules") Then
                    If IsDBNull(dtRow.Item("rules")) OrElse String.IsNullOrEmpty(dtRow.Item("rules")) Then
                        rule = Nothing
                    Else
                        rule = New Internal_activity_rule(dtRow.Item("rules").ToString())
                    End If
                End If

                'First standalones for activity
                '***************************************************************
                If Not strMachine_id.ToLower() = "all" Then
                    'get values for unbound activities
                    iavValues = New Internal_activity_values(strActivity_company_id, strMachine_id, strPart_no, intRecord_no)
                    iavValues.init_values(Nothing)
                End If

                ' No counter reading yet. The checking methods overwrite this before
                ' update_old_perform uses it.
                dblTemp_Current_amount = -1


                'Expandables
                'First standalones for expandable
                '***************************************************************
                If dtRow.Table.Columns.Contains("department") Then
                    If IsDBNull(dtRow.Item("department")) Then
                        strDepartment = "ALL"
                    Else
                        strDepartment = dtRow.Item("department")
                    End If
                End If
                If dtRow.Table.Columns.Contains("zone") Then
                    If IsDBNull(dtRow.Item("zone")) Then
                        strZone = "ALL"
                    Else
                        strZone = dtRow.Item("zone")
                    End If
                End If
                If dtRow.Table.Columns.Contains("category") Then
                    If IsDBNull(dtRow.Item("category")) Then
                        strCategory = "ALL"
                    Else
                        strCategory = dtRow.Item("category")
                    End If
                End If
                ' A null tool_id becomes "", which counts as no tool in the expansion filter and
                ' in the order-running check.
                If dtRow.Table.Columns.Contains("tool_id") Then
                    If IsDBNull(dtRow.Item("tool_id")) Then
                        strTool_id = ""
                    Else
                        strTool_id = dtRow.Item("tool_id")
                    End If
                End If
                If dtRow.Table.Columns.Contains("authentication_mode") Then
                    If IsDBNull(dtRow.Item("authentication_mode")) Then
                        strAuthentication_mode = "NO_SIGNATURE"
                    Else
                        strAuthentication_mode = dtRow.Item("authentication_mode")
                    End If
                End If
                ' A null value gives 0. It is exposed read-only through Value_Calculation.
                If dtRow.Table.Columns.Contains("value_calculation") Then
                    If IsDBNull(dtRow.Item("value_calculation")) Then
                        intValue_calculation = 0
                    Else
                        intValue_calculation = dtRow.Item("value_calculation")
                    End If
                End If
                ' Both links start at -1 for every row. Only the property setters and split change
                ' them afterwards.
                intOther_record_link = -1
                intBatch_record_link = -1
                ' From here on, most optional columns get the same default whether the column is
                ' missing or null, so older row layouts still construct.
                If dtRow.Table.Columns.Contains("special_function_number") Then

                    If IsDBNull(dtRow.Item("special_function_number")) Then
                        intSpecial_function = -1
                    Else
                        intSpecial_function = dtRow.Item("special_function_number")
                    End If

                Else
                    intSpecial_function = -1
                End If

                ' An empty part type means no part-type condition in the order-running check of
                ' shall_perform.
                If dtRow.Table.Columns.Contains("part_type_id") Then
                    If IsDBNull(dtRow.Item("part_type_id")) Then
                        strPart_type_id = ""
                    Else
                        strPart_type_id = dtRow.Item("part_type_id")
                    End If
                Else
                    strPart_type_id = ""
                End If
                ' Forwarded only. 0 is the default for both a missing and a null column.
                If dtRow.Table.Columns.Contains("duration_type") Then
                    If IsDBNull(dtRow.Item("duration_type")) Then
                        intDuration_type = 0
                    Else
                        intDuration_type = dtRow.Item("duration_type")
                    End If
                Else
                    intDuration_type = 0
                End If

                ' The create-after values below are Double. A null value gives -1 for ok and
                ' deviation, and 0 for the create group.
                If dtRow.Table.Columns.Contains("output_on_ok_create_activity") Then
                    If IsDBNull(dtRow.Item("output_on_ok_create_activity")) Then
                        output_on_ok_create_activity = -1
                    Else
                        output_on_ok_create_activity = dtRow.Item("output_on_ok_create_activity")
                    End If
                Else
                    output_on_ok_create_activity = -1
                End If

                If dtRow.Table.Columns.Contains("output_on_ok_create_after") Then
                    If IsDBNull(dtRow.Item("output_on_ok_create_after")) Then
                        output_on_ok_create_after = -1
                    Else
                        output_on_ok_create_after = dtRow.Item("output_on_ok_create_after")
                    End If
                Else
                    output_on_ok_create_after = -1
                End If

                If dtRow.Table.Columns.Contains("output_on_ok_enter_time") Then
                    If IsDBNull(dtRow.Item("output_on_ok_enter_time")) Then
                        output_on_ok_enter_time = False
                    Else
                        output_on_ok_enter_time = dtRow.Item("output_on_ok_enter_time")
                    End If
                Else
                    output_on_ok_enter_time = False
                End If

                If dtRow.Table.Columns.Contains("output_on_ok_mail_address") Then
                    If IsDBNull(dtRow.Item("output_on_ok_mail_address")) Then
                        output_on_ok_mail_address = ""
                    Else
                        output_on_ok_mail_address = dtRow.Item("output_on_ok_mail_address")
                    End If
                Else
                    output_on_ok_mail_address = ""
                End If

                If dtRow.Table.Columns.Contains("output_on_ok_mail_title") Then
                    If IsDBNull(dtRow.Item("output_on_ok_mail_title")) Then
                        output_on_ok_mail_title = ""
                    Else
                        output_on_ok_mail_title = dtRow.Item("output_on_ok_mail_title")
                    End If
                Else
                    output_on_ok_mail_title = ""
                End If
                If dtRow.Table.Columns.Contains("output_on_ok_mail_message") Then
                    If IsDBNull(dtRow.Item("output_on_ok_mail_message")) Then
                        output_on_ok_mail_message = ""
                    Else
                        output_on_ok_mail_message = dtRow.Item("output_on_ok_mail_message")
                    End If
                Else
                    output_on_ok_mail_message = ""
                End If
                If dtRow.Table.Columns.Contains("output_on_deviation_create_activity") Then
                    If IsDBNull(dtRow.Item("output_on_deviation_create_activity")) Then
                        output_on_deviation_create_activity = -1
                    Else
                        output_on_deviation_create_activity = dtRow.Item("output_on_deviation_create_activity")
                    End If
                Else
                    output_on_deviation_create_activity = -1
                End If
                If dtRow.Table.Columns.Contains("output_on_deviation_create_after") Then
                    If IsDBNull(dtRow.Item("output_on_deviation_create_after")) Then
                        output_on_deviation_create_after = -1
                    Else
                        output_on_deviation_create_after = dtRow.Item("output_on_deviation_create_after")
                    End If
                Else
                    output_on_deviation_create_after = -1
                End If
                If dtRow.Table.Columns.Contains("output_on_deviation_enter_time") Then
                    If IsDBNull(dtRow.Item("output_on_deviation_enter_time")) Then
                        output_on_deviation_enter_time = False
                    Else
                        output_on_deviation_enter_time = dtRow.Item("output_on_deviation_enter_time")
                    End If
                Else
                    output_on_deviation_enter_time = False
                End If
                If dtRow.Table.Columns.Contains("output_on_deviation_mail_address") Then
                    If IsDBNull(dtRow.Item("output_on_deviation_mail_address")) Then
                        output_on_deviation_mail_address = ""
                    Else
                        output_on_deviation_mail_address = dtRow.Item("output_on_deviation_mail_address")
                    End If
                Else
                    output_on_deviation_mail_address = ""
                End If
                If dtRow.Table.Columns.Contains("output_on_deviation_mail_title") Then
                    If IsDBNull(dtRow.Item("output_on_deviation_mail_title")) Then
                        output_on_deviation_mail_title = ""
                    Else
                        output_on_deviation_mail_title = dtRow.Item("output_on_deviation_mail_title")
                    End If
                Else
                    output_on_deviation_mail_title = ""
                End If
                If dtRow.Table.Columns.Contains("output_on_deviation_mail_message") Then
                    If IsDBNull(dtRow.Item("output_on_deviation_mail_message")) Then
                        output_on_deviation_mail_message = ""
                    Else
                        output_on_deviation_mail_message = dtRow.Item("output_on_deviation_mail_message")
                    End If
                Else
                    output_on_deviation_mail_message = ""
                End If
                If dtRow.Table.Columns.Contains("output_on_cancelled_mail_address") Then
                    If IsDBNull(dtRow.Item("output_on_cancelled_mail_address")) Then
                        output_on_cancelled_mail_address = ""
                    Else
                        output_on_cancelled_mail_address = dtRow.Item("output_on_cancelled_mail_address")
                    End If
                Else
                    output_on_cancelled_mail_address = ""
                End If
                If dtRow.Table.Columns.Contains("output_on_cancelled_mail_title") Then
                    If IsDBNull(dtRow.Item("output_on_cancelled_mail_title")) Then
                        output_on_cancelled_mail_title = ""
                    Else
                        output_on_cancelled_mail_title = dtRow.Item("output_on_cancelled_mail_title")
                    End If
                Else
                    output_on_cancelled_mail_title = ""
                End If
                If dtRow.Table.Columns.Contains("output_on_cancelled_mail_message") Then
                    If IsDBNull(dtRow.Item("output_on_cancelled_mail_message")) Then
                        output_on_cancelled_mail_message = ""
                    Else
                        output_on_cancelled_mail_message = dtRow.Item("output_on_cancelled_mail_message")
                    End If
                Else
                    output_on_cancelled_mail_message = ""
                End If

                If dtRow.Table.Columns.Contains("input_group_record_link") Then
                    If IsDBNull(dtRow.Item("input_group_record_link")) Then
                        input_group_record_link = -1
                    Else
                        input_group_record_link = dtRow.Item("input_group_record_link")
                    End If
                Else
                    input_group_record_link = -1
                End If

                ' The three action-list ids are only assigned when their column exists. A missing
                ' column leaves the Integer default 0, not -1.
                If dtRow.Table.Columns.Contains("output_on_ok_action_list") Then
                    If IsDBNull(dtRow.Item("output_on_ok_action_list")) Then
                        output_on_ok_action_list = -1
                    Else
                        output_on_ok_action_list = dtRow.Item("output_on_ok_action_list")
                    End If

                End If

                If dtRow.Table.Columns.Contains("output_on_deviation_action_list") Then
                    If IsDBNull(dtRow.Item("output_on_deviation_action_list")) Then
                        output_on_deviation_action_list = -1
                    Else
                        output_on_deviation_action_list = dtRow.Item("output_on_deviation_action_list")
                    End If

                End If
                If dtRow.Table.Columns.Contains("output_on_cancelled_action_list") Then
                    If IsDBNull(dtRow.Item("output_on_cancelled_action_list")) Then
                        output_on_cancelled_action_list = -1
                    Else
                        output_on_cancelled_action_list = dtRow.Item("output_on_cancelled_action_list")
                    End If

                End If

                ' A null quantity becomes 1. A missing column leaves 0.
                If dtRow.Table.Columns.Contains("output_quantity_to_create_on_ok") Then
                    If IsDBNull(dtRow.Item("output_quantity_to_create_on_ok")) Then
                        intOutput_quantity_to_create_on_ok = 1
                    Else
                        intOutput_quantity_to_create_on_ok = dtRow.Item("output_quantity_to_create_on_ok")
                    End If

                End If
                If dtRow.Table.Columns.Contains("output_quantity_to_create_on_deviation") Then
                    If IsDBNull(dtRow.Item("output_quantity_to_create_on_deviation")) Then
                        intOutput_quantity_to_create_on_deviation = 1
                    Else
                        intOutput_quantity_to_create_on_deviation = dtRow.Item("output_quantity_to_create_on_deviation")
                    End If

                End If
                ' create_later holds minutes that start_activity adds to the start time. A null
                ' value gives 0.
                If dtRow.Table.Columns.Contains("create_later") Then
                    If IsDBNull(dtRow.Item("create_later")) Then
                        create_later = 0
                    Else
                        create_later = dtRow.Item("create_later")
                    End If

                End If
                ' Only an existing column can change condition from -1. A null value keeps -1.
                If dtRow.Table.Columns.Contains("condition") Then
                    If IsDBNull(dtRow.Item("condition")) Then
                        intCondition = -1
                    Else
                        intCondition = dtRow.Item("condition")
                    End If

                End If

                'NEW
                If dtRow.Table.Columns.Contains("output_on_create_create_activity") Then
                    If IsDBNull(dtRow.Item("output_on_create_create_activity")) Then
                        output_on_create_create_activity = -1
                    Else
                        output_on_create_create_activity = dtRow.Item("output_on_create_create_activity")
                    End If

                End If

                If dtRow.Table.Columns.Contains("output_on_create_create_after") Then
                    If IsDBNull(dtRow.Item("output_on_create_create_after")) Then
                        output_on_create_create_after = 0
                    Else
                        output_on_create_create_after = dtRow.Item("output_on_create_create_after")
                    End If

                End If
                If dtRow.Table.Columns.Contains("output_on_create_enter_time") Then
                    If IsDBNull(dtRow.Item("output_on_create_enter_time")) Then
                        output_on_create_enter_time = False
                    Else
                        output_on_create_enter_time = dtRow.Item("output_on_create_enter_time")
                    End If

                End If

                If dtRow.Table.Columns.Contains("output_on_create_mail_address") Then
                    If IsDBNull(dtRow.Item("output_on_create_mail_address")) Then
                        output_on_create_mail_address = ""
                    Else
                        output_on_create_mail_address = dtRow.Item("output_on_create_mail_address")
                    End If

                End If
                If dtRow.Table.Columns.Contains("output_on_create_mail_title") Then
                    If IsDBNull(dtRow.Item("output_on_create_mail_title")) Then
                        output_on_create_mail_title = ""
                    Else
                        output_on_create_mail_title = dtRow.Item("output_on_create_mail_title")
                    End If

                End If
                If dtRow.Table.Columns.Contains("output_on_create_mail_message") Then
                    If IsDBNull(dtRow.Item("output_on_create_mail_message")) Then
                        output_on_create_mail_message = ""
                    Else
                        output_on_create_mail_message = dtRow.Item("output_on_create_mail_message")
                    End If

                End If
                If dtRow.Table.Columns.Contains("output_on_create_action_list") Then
                    If IsDBNull(dtRow.Item("output_on_create_action_list")) Then
                        output_on_create_action_list = -1
                    Else
                        output_on_create_action_list = dtRow.Item("output_on_create_action_list")
                    End If

                End If
                ' A null on-create quantity defaults to 1. A missing column leaves 0.
                If dtRow.Table.Columns.Contains("output_quantity_to_create_on_create") Then
                    If IsDBNull(dtRow.Item("output_quantity_to_create_on_create")) Then
                        output_quantity_to_create_on_create = 1
                    Else
                        output_quantity_to_create_on_create = dtRow.Item("output_quantity_to_create_on_create")
                    End If

                End If

                ' Forwarded only. A null value gives 0.
                If dtRow.Table.Columns.Contains("multiple_order_setting") Then
                    If IsDBNull(dtRow.Item("multiple_order_setting")) Then
                        multiple_order_setting = 0
                    Else
                        multiple_order_setting = dtRow.Item("multiple_order_setting")
                    End If

                End If
                If dtRow.Table.Columns.Contains("output_on_ok_message_group") Then
                    If IsDBNull(dtRow.Item("output_on_ok_message_group")) Then
                        output_on_ok_message_group = ""
                    Else
                        output_on_ok_message_group = dtRow.Item("output_on_ok_message_group")
                    End If

                End If
                If dtRow.Table.Columns.Contains("output_on_deviation_message_group") Then
                    If IsDBNull(dtRow.Item("output_on_deviation_message_group")) Then
                        output_on_deviation_message_group = ""
                    Else
                        output_on_deviation_message_group = dtRow.Item("output_on_deviation_message_group")
                    End If

                End If
                If dtRow.Table.Columns.Contains("output_on_cancel_message_group") Then
                    If IsDBNull(dtRow.Item("output_on_cancel_message_group")) Then
                        output_on_cancel_message_group = ""
                    Else
                        output_on_cancel_message_group = dtRow.Item("output_on_cancel_message_group")
                    End If

                End If
                If dtRow.Table.Columns.Contains("output_on_create_message_group") Then
                    If IsDBNull(dtRow.Item("output_on_create_message_group")) Then
                        output_on_create_message_group = ""
                    Else
                        output_on_create_message_group = dtRow.Item("output_on_create_message_group")
                    End If

                End If
                ' Only this constructor reads order_bound. Copies made by split keep the field
                ' default False.
                If dtRow.Table.Columns.Contains("order_bound") Then
                    If IsDBNull(dtRow.Item("order_bound")) Then
                        bolOrder_bound = False
                    Else
                        bolOrder_bound = dtRow.Item("order_bound")
                    End If


                End If


            End If
        Catch ex As Exception
            ' The exception text is written to the log before the new FormatException drops it.
            logg("Exception in Internal_activity - New, message: " + ex.Message)
            Throw New FormatException()
        End Try

    End Sub

    'The "single-constructor"
    Public Sub New(intRecord_no As Integer, strCompany_id As String, strMachine_id As String, strDescription As String, strPart_no As String, intOp_no As Integer,
                   bolActive As Boolean, intAction_type_id As Integer, intSchema_id As Integer,
                   intChecklist_id As Integer, intPre_create As Integer, intDuration As Integer, schema As Internal_activity_schema,
                   strDepartment As String, strZone As String, strCategory As String, strTool_id As String, strAuthentication_mode As String,
                   intValue_calculation As Integer, intSpecial_function As Integer, strPart_type_id As String, intDuration_type As Integer,
                   output_on_ok_create_activity As Integer, output_on_ok_create_after As Double, output_on_ok_enter_time As Boolean, output_on_ok_mail_address As String,
                   output_on_ok_mail_title As String, output_on_ok_mail_message As String, output_on_deviation_create_activity As Integer, output_on_deviation_create_after As Double, output_on_deviation_enter_time As Boolean,
                   output_on_deviation_mail_address As String, output_on_deviation_mail_title As String,
                   output_on_deviation_mail_message As String, output_on_cancelled_mail_address As String, output_on_cancelled_mail_title As String, output_on_cancelled_mail_message As String, input_group_record_link As Integer,
                   output_on_ok_action_list As Integer, output_on_deviation_action_list As Integer, output_on_cancelled_action_list As Integer, ByRef dsInternal_activity_values As DataSet,
                   output_quantity_to_create_on_ok As Integer, output_quantity_to_create_on_deviation As Integer, create_later As Integer, intCondition As Integer, multiple_order_setting As Integer,
                   output_on_create_create_activity As Integer, output_on_create_create_after As Double, output_on_create_enter_time As Boolean, output_on_create_mail_address As String,
                   output_on_create_mail_title As String, output_on_create_mail_message As String, output_on_create_action_list As Integer, output_quantity_to_create_on_create As Integer,
                   output_on_ok_message_group As String, output_on_deviation_message_group As String, output_on_cancel_message_group As String, output_on_create_message_group As String)

        ' The parameters share names with the fields, so Me. selects the field. The lines without
        ' Me. use names that differ from every parameter.
        Me.intRecord_no = intRecord_no
        Me.strActivity_company_id = strCompany_id
        Me.strMachine_id = strMachine_id
        Me.strDescription = strDescription
        Me.strPart_no = strPart_no
        Me.intOp_no = intOp_no
        Me.bolActive = bolActive
        Me.intAction_type_id = intAction_type_id
        Me.intSchema_id = intSchema_id
        Me.intChecklist_id = intChecklist_id
        Me.intPre_create = intPre_create
        Me.intDuration = intDuration
        ' The schema object is taken as passed. Split passes the template's schema into every
        ' copy.
        Me.schema = schema
        Me.strDepartment = strDepartment
        Me.strZone = strZone
        Me.strCategory = strCategory
        Me.strTool_id = strTool_id
        Me.strAuthentication_mode = strAuthentication_mode
        Me.intValue_calculation = intValue_calculation
        ' The links always start at -1 here. Split overwrites them and the special function right
        ' after construction.
        intOther_record_link = -1
        intBatch_record_link = -1
        Me.intSpecial_function = intSpecial_function
        Me.strPart_type_id = strPart_type_id
        Me.intDuration_type = intDuration_type
        Me.output_on_ok_create_activity = output_on_ok_create_activity
        Me.output_on_ok_create_after = output_on_ok_create_after
        Me.output_on_ok_enter_time = output_on_ok_enter_time
        Me.output_on_ok_mail_address = output_on_ok_mail_address
        Me.output_on_ok_mail_title = output_on_ok_mail_title
        Me.output_on_ok_mail_message = output_on_ok_mail_message
        Me.output_on_ok_action_list = output_on_ok_action_list
        Me.output_on_deviation_create_activity = output_on_deviation_create_activity
        Me.output_on_deviation_create_after = output_on_deviation_create_after
        Me.output_on_deviation_enter_time = output_on_deviation_enter_time
        Me.output_on_deviation_mail_address = output_on_deviation_mail_address
        Me.output_on_deviation_mail_title = output_on_deviation_mail_title
        Me.output_on_deviation_mail_message = output_on_deviation_mail_message
        Me.output_on_deviation_action_list = output_on_deviation_action_list
        Me.output_on_cancelled_mail_address = output_on_cancelled_mail_address
        Me.output_on_cancelled_mail_title = output_on_cancelled_mail_title
        Me.output_on_cancelled_mail_message = output_on_cancelled_mail_message
        Me.output_on_cancelled_action_list = output_on_cancelled_action_list

        ' The condition is copied as given, so IsUnCheck on a copy matches the template.
        Me.intCondition = intCondition
        Me.input_group_record_link = input_group_record_link

        ' The dataset is stored first, then a new values object keyed by company, machine, part
        ' and record number is filled from it. Unlike the batch constructor, this path always
        ' creates iavValues.
        Me.Internal_activity_values = dsInternal_activity_values
        iavValues = New Internal_activity_values(strCompany_id, strMachine_id, strPart_no, intRecord_no)

        iavValues.init_values(dsInternal_activity_values)
        intOutput_quantity_to_create_on_ok = output_quantity_to_create_on_ok
        intOutput_quantity_to_create_on_deviation = output_quantity_to_create_on_deviation
        Me.create_later = create_later
        ' No reading has been taken for the new object yet, so update_old_perform has no baseline
        ' until a check runs.
        dblTemp_Current_amount = -1


        Me.multiple_order_setting = multiple_order_setting
        Me.output_on_create_create_activity = output_on_create_create_activity
        Me.output_on_create_create_after = output_on_create_create_after
        Me.output_on_create_enter_time = output_on_create_enter_time
        Me.output_on_create_mail_address = output_on_create_mail_address
        Me.output_on_create_mail_title = output_on_create_mail_title
        Me.output_on_create_mail_message = output_on_create_mail_message
        Me.output_on_create_action_list = output_on_create_action_list
        Me.output_quantity_to_create_on_create = output_quantity_to_create_on_create

        ' The message groups are the last settings forwarded by start_activity. Rule, time offset
        ' and links are not parameters, so split sets them afterwards.
        Me.output_on_ok_message_group = output_on_ok_message_group
        Me.output_on_deviation_message_group = output_on_deviation_message_group
        Me.output_on_cancel_message_group = output_on_cancel_message_group
        Me.output_on_create_message_group = output_on_create_message_group

    End Sub

    ''' <summary>
    ''' Finds the machines an "ALL" template should be copied to. The parameters hide the fields of
    ''' the same name, so Order_bound is the only field read directly.
    ''' </summary>
    Private Function get_machines_running_part_no(strPart_no As String, intOp_no As Integer, strDepartment As String, strZone As String,
                                                  strCategory As String, strTool_id As String) As DataSet

        ' Any exception is logged and the method returns Nothing, which split treats like an empty
        ' result.
        Try
            Dim ds As New DataSet
            ' Any part, operation, tool or order binding needs running orders. Otherwise every
            ' machine in the chosen department, zone or category qualifies.
            If Order_bound Or Not String.IsNullOrEmpty(strPart_no) Or intOp_no <> -1 Or Not String.IsNullOrEmpty(strTool_id) Then


                ' The local filter runs only when the injected set passes ds_is_valid. Otherwise
                ' ds stays empty and the service call below supplies the rows.
                If ds_is_valid(dsMachines_running_orders) Then

                    Dim strFilterString As String = ""
                    Dim dVmachines = New DataView(dsMachines_running_orders.Tables(0))
                    ' Each criterion is joined with " AND ", and single quotes are doubled to stay
                    ' valid in a RowFilter literal. For example, part "A'1", op 20 and department
                    ' "D1" give: part_no = 'A''1' AND op_number = 20 AND department = 'D1'.
                    If Not String.IsNullOrEmpty(strPart_no) Then
                        strFilterString = strFilterString + "part_no = '" + strPart_no.Replace("'", "''") + "'"
                    End If

                    ' This checks for 0 or more, not <> -1 as the branch test does. Other negative
                    ' operations therefore select this branch but add no op filter.
                    If intOp_no >= 0 Then
                        If Not String.IsNullOrEmpty(strFilterString) Then
                            strFilterString = strFilterString + " AND "
                        End If
                        strFilterString = strFilterString + "op_number = " + CStr(intOp_no)
                    End If

                    ' "ALL" and empty values add no condition. If every criterion is skipped the
                    ' filter is "", and the view keeps all rows.
                    If Not String.IsNullOrEmpty(strDepartment) Then
                        If Not strDepartment = "ALL" Then
                            If Not String.IsNullOrEmpty(strFilterString) Then
                                strFilterString = strFilterString + " AND "
                            End If
                            strFilterString = strFilterString + "department = '" + strDepartment.Replace("'", "''") + "'"
                        End If
                    End If
                    If Not String.IsNullOrEmpty(strZone) Then

                        If Not strZone = "ALL" Then
                            If Not String.IsNullOrEmpty(strFilterString) Then
                                strFilterString = strFilterString + " AND "
                            End If
                            strFilterString = strFilterString + "zone = '" + strZone.Replace("'", "''") + "'"
                        End If
                    End If
                    If Not String.IsNullOrEmpty(strCategory) Then
                        If Not strCategory = "ALL" Then
                            If Not String.IsNullOrEmpty(strFilterString) Then
                                strFilterString = strFilterString + " AND "
                            End If
                            strFilterString = strFilterString + "category = '" + strCategory.Replace("'", "''") + "'"
                        End If

                    End If
                    ' The tool filter exists only on this path. The all-machines branch is reached
                    ' only with an empty tool id.
                    If Not String.IsNullOrEmpty(strTool_id) Then
                        If Not strTool_id = "ALL" Then
                            If Not String.IsNullOrEmpty(strFilterString) Then
                                strFilterString = strFilterString + " AND "
                            End If
                            strFilterString = strFilterString + "tool_id = '" + strTool_id.Replace("'", "''") + "'"
                        End If

                    End If
                    ' ToTable copies the filtered rows into a new table, so renaming or reading
                    ' columns later does not touch the injected source set.
                    dVmachines.RowFilter = strFilterString
                    ds.Tables.Add(dVmachines.ToTable())


                End If

            Else
                ' The tool id is always empty in this branch, so only location filters apply to
                ' the all-machines table.
                If ds_is_valid(dsAll_machines) Then

                    Dim strFilterString As String = ""
                    Dim dVmachines = New DataView(dsAll_machines.Tables(0))

                    If Not String.IsNullOrEmpty(strDepartment) Then
                        If Not strDepartment = "ALL" Then
                            If Not String.IsNullOrEmpty(strFilterString) Then
                                strFilterString = strFilterString + " AND "
                            End If
                            strFilterString = strFilterString + "department = '" + strDepartment.Replace("'", "''") + "'"
                        End If
                    End If
                    If Not String.IsNullOrEmpty(strZone) Then

                        If Not strZone = "ALL" Then
                            If Not String.IsNullOrEmpty(strFilterString) Then
                                strFilterString = strFilterString + " AND "
                            End If
                            strFilterString = strFilterString + "zone = '" + strZone.Replace("'", "''") + "'"
                        End If
                    End If
                    If Not String.IsNullOrEmpty(strCategory) Then
                        If Not strCategory = "ALL" Then
                            If Not String.IsNullOrEmpty(strFilterString) Then
                                strFilterString = strFilterString + " AND "
                            End If
                            strFilterString = strFilterString + "category = '" + strCategory.Replace("'", "''") + "'"
                        End If

                    End If
                    dVmachines.RowFilter = strFilterString
                    ' The filtered copy is renamed from object_no to machine_id, so split reads
                    ' the same column name from both sources.
                    ds.Tables.Add(dVmachines.ToTable())
                    'turn the object_no into machine_id here
                    ds.Tables(0).Columns("object_no").ColumnName = "machine_id"
                End If
            End If
            ' When the local result fails ds_is_valid, for example because a filter matched
            ' nothing, the web service is asked with the same criteria and its answer is returned
            ' unchecked.
            If Not ds_is_valid(ds) Then
                'if the dataset is empty or earlier created values missing in dataset empty or have earlier not been created
                ds = objws.fensavo_get_machines_running_part_no_15_2_105(StrCompany_id, StrCompany_key, strPart_no, intOp_no, strDepartment, strZone, strCategory, strTool_id)
            End If

            Return ds
        Catch ex As Exception
            logg("Exception in Internal_Activity - get_machines_running_part_no, message: " + ex.Message)
        End Try
        Return Nothing
    End Function
    'Only neeed for expandable activities, is called by "activities"-parent
    Public Function [split]() As Internal_activity()
        'Only used with expandables, due to expansion to all possible machines
        Try

            ' Only "ALL" templates expand. A bound activity returns Nothing, so callers must treat
            ' Nothing as "use this activity as is".
            If strMachine_id.ToLower() = "all" Then
                ' The template's own fields are passed as the criteria, so its department, zone,
                ' category and tool decide which machines get a copy.
                Dim dsRunning_machines = get_machines_running_part_no(strPart_no, intOp_no, strDepartment, strZone, strCategory, strTool_id)

                ' This local hides the field of the same name, so within the loop strMachine_id is
                ' the candidate machine and the template stays "ALL".
                Dim strMachine_id As String = ""

                If ds_is_valid(dsRunning_machines) Then

                    Dim expanded As New List(Of Internal_activity)
                    ' One copy per row. Rows whose machine_id is null, unreadable or empty are
                    ' skipped and not reported.
                    For Each drRow As DataRow In dsRunning_machines.Tables(0).Rows
                        Try

                            If Not IsDBNull(drRow.Item("machine_id")) Then
                                strMachine_id = drRow.Item("machine_id")
                            Else
                                strMachine_id = ""
                            End If
                        Catch ex1 As Exception
                            strMachine_id = ""
                        End Try
                        If Not String.IsNullOrEmpty(strMachine_id) Then
                            ' The copy gets the template's settings with the concrete machine id.
                            ' Its constructor fills a fresh Internal_activity_values from the
                            ' shared dataset.
                            Dim iaActItem As New Internal_activity(intRecord_no, strActivity_company_id, strMachine_id, strDescription, strPart_no, intOp_no, bolActive, intAction_type_id,
                                                                   intSchema_id, intChecklist_id, intPre_create, intDuration, schema,
                                                                   strDepartment, strZone, strCategory, strTool_id, strAuthentication_mode, intValue_calculation, intSpecial_function, strPart_type_id,
                                                                   intDuration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address,
                                                                   output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after,
                                                                   output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title,
                                                                   output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message,
                                                                   input_group_record_link, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancelled_action_list, dsInternal_activity_values,
                                                                   intOutput_quantity_to_create_on_ok, intOutput_quantity_to_create_on_deviation, create_later, intCondition, multiple_order_setting, output_on_create_create_activity,
                                                                   output_on_create_create_after, output_on_create_enter_time, output_on_create_mail_address, output_on_create_mail_title, output_on_create_mail_message,
                                                                   output_on_create_action_list, output_quantity_to_create_on_create, output_on_ok_message_group, output_on_deviation_message_group, output_on_cancel_message_group, output_on_create_message_group)

                            ' Rule, links and server offset are not constructor parameters. The
                            ' special function is passed but reassigned here. Without these lines
                            ' the copies would lose the template's rule and link ids.
                            iaActItem.intSpecial_function = intSpecial_function
                            iaActItem.intBatch_record_link = intBatch_record_link
                            iaActItem.intOther_record_link = intOther_record_link
                            iaActItem.Time_Difference_From_Server = Time_Difference_From_Server
                            iaActItem.rule = rule
                            expanded.Add(iaActItem)
                        End If
                    Next
                    ' The array can be empty when no row had a usable machine id.
                    Return expanded.ToArray()
                End If
            End If
        Catch ex As Exception
            logg("Exception in Internal_activity - split, message: " + ex.Message)
        End Try
        ' Nothing means no expansion happened: a bound activity, no machines found, or an
        ' exception that was logged.
        Return Nothing
    End Function

    'Is only used when checklist not yet created by fensavo_server. 
    'As of now (03.02.2019 - Make sure everything is installed correctly)
    'In that case the activity will have intChecklist_id = -1, which will indicate that
    'no checklist is attached to the activity.
    Public Sub remove_checklist()
        ' After this, start_activity sends use_checklist as False. Nothing else in this class
        ' reads the checklist id.
        intChecklist_id = -1
    End Sub

    'Only used for expandables to acquire correct "values" again after expansion
    Public Sub update_value()
        ' When the first row is reached, values are rebuilt from its company, machine, part and
        ' activity columns and initialized from the injected dataset. Any error is only logged.
        Try

            Dim ds As New DataSet
            If ds_is_valid(ds) Then
                Dim dr As DataRow = ds.Tables(0).Rows(0)
                Dim strCompany_id As String
                Dim strMachine_id As String
                Dim strPart_no As String
                Dim intAActivity_id As Integer
                If Not dr Is Nothing Then
                    If dr.Table.Columns.Contains("company_id") Then
                        If IsDBNull(dr.Item("company_id")) Then
                            strCompany_id = Nothing
                        Else
                            strCompany_id = dr.Item("company_id")
                        End If
                    End If

                    If dr.Table.Columns.Contains("machine_id") Then
                        If IsDBNull(dr.Item("machine_id")) Then
                            strMachine_id = Nothing
                        Else
                            strMachine_id = dr.Item("machine_id")
                        End If
                    End If
                    If dr.Table.Columns.Contains("part_no") Then
                        If IsDBNull(dr.Item("part_no")) Then
                            strPart_no = Nothing
                        Else
                            strPart_no = dr.Item("part_no")
                        End If
                    End If
                    If dr.Table.Columns.Contains("activity_id") Then
                        If IsDBNull(dr.Item("last_scheduled")) Then
                            intAActivity_id = -1
                        Else
                            intAActivity_id = dr.Item("activity_id")
                        End If
                    End If

                    ' A column missing from the row leaves its local unassigned, so the
                    ' constructor receives Nothing or 0 for it.
                    iavValues = New Internal_activity_values(strCompany_id, strMachine_id, strPart_no, intAActivity_id)
                    iavValues.init_values(dsInternal_activity_values)

                End If
            End If


        Catch ex As Exception
            logg("Exception in Internal_activity - get_values, message: " + ex.Message)
        End Try

    End Sub

    'Starts the activity

    Public Function start_activity(strStarted_by As String, Optional start_manually As Boolean = True, Optional custom_start_time As DateTime = Nothing, Optional copies As Integer = 1) As Integer

        ' Failures are logged and -1 is returned, the same result as a server reply without rows.
        Try
            ' Scheduled starts first turn the reading taken by the due check into the new
            ' baseline. This must happen before dblTemp_Current_amount is reset on the next line,
            ' or the reading would be lost.
            If Not start_manually Then
                update_old_perform()
            End If

            dblTemp_Current_amount = -1
            Dim dtStart_date As DateTime
            Dim timerVal As Integer = 0

            ' The start time comes from one of four sources, recorded in timerVal for the log:
            ' scheduled time (1), scheduled but no time set (2), manual now (3), or a caller-given
            ' time (4).
            If Not start_manually Then

                ' A DateTime compared with Nothing means the default value, so an unset
                ' next_run_scheduled falls back to the server-adjusted Now.
                If Not iavValues Is Nothing AndAlso Not iavValues.next_run_scheduled = Nothing Then
                    dtStart_date = iavValues.next_run_scheduled
                    timerVal = 1


                Else
                    dtStart_date = Now.AddHours(Time_Difference_From_Server)
                    timerVal = 2
                End If

            Else
                ' A custom time equal to the DateTime default counts as "not given", so the manual
                ' start uses the server-adjusted Now.
                If custom_start_time = Nothing Then
                    dtStart_date = Now.AddHours(Time_Difference_From_Server)
                    timerVal = 3
                Else
                    dtStart_date = custom_start_time
                    timerVal = 4
                End If

            End If
            ' The delay applies to all four sources. For example, scheduled 08:00 with
            ' create_later 15 gives a start of 08:15.
            If create_later > 0 Then
                dtStart_date = dtStart_date.AddMinutes(create_later)
            End If
            ' Milliseconds are kept in the sent text. The due and cancel strings below use the
            ' same format.
            Dim strStart_date As String = dtStart_date.ToString("yyyy-MM-dd HH:mm:ss.fff")
            ' Due and cancel are both start plus duration minutes. With start 08:15 and duration
            ' 60, both are 09:15. A duration of 0 or less makes them equal to the start.
            Dim dtDue_date As Date = IIf(intDuration > 0, dtStart_date.AddMinutes(intDuration), dtStart_date)
            Dim strDue_date As String = dtDue_date.ToString("yyyy-MM-dd HH:mm:ss.fff")
            Dim dtCancel_date As Date = IIf(intDuration > 0, dtStart_date.AddMinutes(intDuration), dtStart_date)
            Dim strCancel_date As String = dtCancel_date.ToString("yyyy-MM-dd HH:mm:ss.fff")

            Dim jsonData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.start_internal_activity)
            Dim jsonRetunValue As New FensavoReturnData

            With jsonData
                .AddValue("activity_company_id", strActivity_company_id)
                .AddValue("record_no", intRecord_no)
                .AddValue("machine_id", strMachine_id)
                .AddValue("create_date", strStart_date)
                .AddValue("due_date", strDue_date)
                .AddValue("description", strDescription)
                ' A checklist id of -1, set by the row or by remove_checklist, means no checklist.
                .AddValue("use_checklist", IIf(intChecklist_id = -1, False, True))
                .AddValue("cancel_date", strCancel_date)
                .AddValue("part_no", strPart_no)
                .AddValue("op_no", intOp_no)
                .AddValue("tool_id", strTool_id)
                .AddValue("authentication_mode", strAuthentication_mode)
                .AddValue("created_by", strStarted_by)
                .AddValue("other_record_link", intOther_record_link)
                .AddValue("batch_record_link", intBatch_record_link)
                .AddValue("special_function", intSpecial_function)
                .AddValue("part_type_id", strPart_type_id)
                .AddValue("event_record_no", intEvent_record_no)
                .AddValue("tool_service_counter", intTool_service_counter)

                'Classes related to outputs and expandables
                .AddValue("duration_type", intDuration_type)
                .AddValue("duration", intDuration)

                .AddValue("output_on_ok_create_activity", output_on_ok_create_activity)
                .AddValue("output_on_ok_create_after", output_on_ok_create_after)
                .AddValue("output_on_ok_enter_time", output_on_ok_enter_time)
                .AddValue("output_on_ok_mail_address", output_on_ok_mail_address)
                .AddValue("output_on_ok_mail_title", output_on_ok_mail_title)
                .AddValue("output_on_ok_mail_message", output_on_ok_mail_message)
                .AddValue("output_on_deviation_create_activity", output_on_deviation_create_activity)
                .AddValue("output_on_deviation_create_after", output_on_deviation_create_after)
                .AddValue("output_on_deviation_enter_time", output_on_deviation_enter_time)
                .AddValue("output_on_deviation_mail_address", output_on_deviation_mail_address)
                .AddValue("output_on_deviation_mail_title", output_on_deviation_mail_title)
                .AddValue("output_on_deviation_mail_message", output_on_deviation_mail_message)
                .AddValue("output_on_cancelled_mail_address", output_on_cancelled_mail_address)
                .AddValue("output_on_cancelled_mail_title", output_on_cancelled_mail_title)
                .AddValue("output_on_cancelled_mail_message", output_on_cancelled_mail_message)
                .AddValue("input_group_record_link", input_group_record_link)
                .AddValue("extra_info_1", strExtra_info_1)
                'The id's to run on different actions

                .AddValue("output_on_ok_action_list", output_on_ok_action_list)
                .AddValue("output_on_deviation_action_list", output_on_deviation_action_list)
                .AddValue("output_on_cancelled_action_list", output_on_cancelled_action_list)

                ' copies, default 1, is sent as quantity_to_create. It is separate from the stored
                ' output quantities sent below.
                .AddValue("quantity_to_create", copies)

                'New member for version 14

                .AddValue("multiple_order_setting", multiple_order_setting)
                .AddValue("output_on_create_create_activity", output_on_create_create_activity)
                .AddValue("output_on_create_create_after", output_on_create_create_after)
                .AddValue("output_on_create_enter_time", output_on_create_enter_time)
                .AddValue("output_on_create_mail_address", output_on_create_mail_address)
                .AddValue("output_on_create_mail_title", output_on_create_mail_title)
                .AddValue("output_on_create_mail_message", output_on_create_mail_message)
                .AddValue("output_on_create_action_list", output_on_create_action_list)
                .AddValue("output_quantity_to_create_on_create", output_quantity_to_create_on_create)
                .AddValue("output_on_ok_message_group", output_on_ok_message_group)
                .AddValue("output_on_deviation_message_group", output_on_deviation_message_group)
                .AddValue("output_on_cancel_message_group", output_on_cancel_message_group)
                .AddValue("output_on_create_message_group", output_on_create_message_group)


                'New parameters for start time determine in different ways
                .AddValue("start_manually", start_manually)

            End With

            Dim dsResult As New DataSet
            ' The reply's dataset is the result. Its first cell holds the id of the created
            ' activity.
            dsResult = jsonData.Execute().GetReturnValue()
            Dim id_started_activity As Integer
            ' If the reply fails ds_is_valid, the id becomes -1 but the bookkeeping below still
            ' runs.
            If ds_is_valid(dsResult) Then

                id_started_activity = dsResult.Tables(0).Rows(0).Item(0)
            Else
                id_started_activity = -1
            End If
            logg("Internal_Activity - start_activity, ID of started activity: " + id_started_activity.ToString())
            ' Logs which start-time source was taken together with the computed dates, for tracing
            ' scheduling results.
            logg(If("Internal_Activity - start_activity, timerValue = " + CStr(timerVal) + ", create_later: " + create_later.ToString() + ", strStartDate: " + strStart_date + ", strDueDate: " + strDue_date + ", strCancelDate: " + strCancel_date, ""))
            logg("Internal_Activity - start_activity, internal activity record_no: " + CStr(intRecord_no) + ", machine_id: " + strMachine_id + ", description: " + strDescription + vbCrLf)
            ' Records the real start in local time, not adjusted by the server offset. The
            ' scheduled time becomes last_scheduled, and the next calculate_next_perform steps
            ' forward from it.
            If Not iavValues Is Nothing Then
                iavValues.real_start_time = Now
                If Not iavValues.next_run_scheduled = Nothing Then
                    iavValues.last_scheduled = iavValues.next_run_scheduled
                End If
            End If

            Return id_started_activity

        Catch ex As Exception
            logg("Exception in Internal_activity - start_activity, message: " + ex.Message)
        End Try
        Return -1
    End Function



    'Updates "old" perform, used to calculate next_perform
    Public Sub update_old_perform()

        ' Only acts with a schema. A missing iavValues raises inside the Try, which only logs it.
        Try
            If Not schema Is Nothing Then
                Select Case schema.Type
                    Case "AMOUNT"
                        ' The baseline is rounded down to a multiple of the step. With reading
                        ' 1234 and Amount_amount 500, 1234 Mod 500 = 234 gives 1000, so the next
                        ' trigger comes at 1500 and not at 1734.
                        iavValues.amount_last_scheduled = dblTemp_Current_amount
                        iavValues.amount_last_scheduled -= iavValues.amount_last_scheduled Mod schema.Amount_amount
                    Case "TIME"
                        ' Time schedules take the run that just came due as their last run.
                        ' calculate_next_perform then looks for the following slot.
                        iavValues.last_scheduled = iavValues.next_run_scheduled
                    Case "TIME_FREQUENCY"
                        Select Case schema.Time_frequency_unit
                            ' Run hours and calendar hours round the baseline down the same way,
                            ' using Time_frequency_amount as the step.
                            Case "RUN_HOUR"
                                iavValues.amount_last_scheduled = dblTemp_Current_amount
                                iavValues.amount_last_scheduled -= iavValues.amount_last_scheduled Mod schema.Time_frequency_amount
                            Case "CALENDAR_HOUR"
                                iavValues.amount_last_scheduled = dblTemp_Current_amount
                                iavValues.amount_last_scheduled -= iavValues.amount_last_scheduled Mod schema.Time_frequency_amount
                            ' Like TIME, EACH_HOUR keeps the due time as last_scheduled.
                            ' calculate_next_perform adds the interval to it.
                            Case "EACH_HOUR"
                                iavValues.last_scheduled = iavValues.next_run_scheduled
                        End Select
                End Select
            End If
        Catch ex As Exception
            logg("Exception in Internal_activity - update_next_perform, message: " + ex.Message)
        End Try

    End Sub
    'Decides if the activity shall be performed, in other words if anything should be created
    Public Function shall_perform() As Boolean

        ' Three gates must pass in order: running order, schedule and rules. Any exception gives
        ' False.
        Try
            Dim bolAll_ok As Boolean = True
            Dim shall_perform_schema As Boolean = False
            Dim shall_perform_rules As Boolean = False
            'Running order, this method expects a part_no and a op_no
            If bolAll_ok Then
                ' The order check applies only when part, operation, tool or part type narrows the
                ' activity. An activity with none of them passes.
                If Not String.IsNullOrEmpty(strPart_no) Or intOp_no <> -1 Or Not String.IsNullOrEmpty(strTool_id) Or Not String.IsNullOrEmpty(strPart_type_id) Then
                    Try
                        ' If this call throws, the error is logged and bolAll_ok keeps True, so
                        ' the activity is not blocked by a failed check.
                        bolAll_ok = bolAll_ok And objws.fensavo_is_order_running_16_1_6(StrCompany_id, StrCompany_key, strMachine_id, strPart_no, intOp_no.ToString(), strTool_id, strPart_type_id)
                    Catch ex As Exception
                        logg("Exception in Internal_activity - shall_perform checking if order is running, message: " + ex.Message)
                    End Try
                End If
            End If

            'Check if shedule is performed 
            If bolAll_ok Then


                'No schema means new schema as per current (03.02.2019)
                If schema Is Nothing Then
                    ' No schema means the activity is always due as far as the schedule goes.
                    shall_perform_schema = True
                Else
                    ' This asks the schema object itself. It cannot set the private
                    ' dblTemp_Current_amount, so this path leaves the last reading untouched for
                    ' update_old_perform.
                    shall_perform_schema = schema.shall_perform()
                End If

                'If all_ok and schedule is performed, check if all rules are allowed
                If shall_perform_schema Then
                    If rule Is Nothing Then
                        shall_perform_rules = True
                    Else
                        ' Rules see the machine, part and the scheduled next run. Without
                        ' iavValues this raises and the method returns False.
                        shall_perform_rules = rule.isAllowed(strMachine_id, strPart_no, iavValues.next_run_scheduled)
                    End If

                End If

            End If

            Return bolAll_ok And shall_perform_schema And shall_perform_rules

        Catch ex As Exception
            logg("Exception in Internal_activity - shall_perform, message: " + ex.Message)
        End Try
        Return False
    End Function



    ''' <summary>
    ''' Local schedule check that also records the counter reading. An unknown schema type is never
    ''' due, and a missing schema always is.
    ''' </summary>
    Public Function shall_perform_schema() As Boolean
        Dim bolIs_ok As Boolean = False

        Try
            If Not schema Is Nothing Then
                Select Case schema.Type
                    Case "AMOUNT"
                        bolIs_ok = calculate_shall_perform_amount()
                    Case "TIME"
                        bolIs_ok = calculate_shall_perform_time()
                    Case "TIME_FREQUENCY"
                        bolIs_ok = calculate_shall_perform_time_frequency()
                    Case Else
                        bolIs_ok = False
                End Select
            Else
                bolIs_ok = True
            End If
        Catch ex As Exception
            logg("Exception in Internal_activity - shall_perform_schema, message: " + ex.Message)
        End Try

        Return bolIs_ok

    End Function

    ''' <summary>
    ''' Counter-based units compare progress since the baseline. EACH_HOUR compares time. Any other
    ''' unit returns False.
    ''' </summary>
    Private Function calculate_shall_perform_time_frequency() As Boolean

        Try
            ' Both guards return False before any reading is taken, so dblTemp_Current_amount
            ' keeps its earlier value.
            If iavValues Is Nothing Then
                Return False
            End If
            If schema Is Nothing Then
                Return False
            End If

            Select Case schema.Time_frequency_unit
                Case "RUN_HOUR"
                    ' A failed reading (-1) is never due. Otherwise, with baseline 1000, step 250
                    ' and reading 1260, the difference 260 is at least 250, so the activity is
                    ' due.
                    dblTemp_Current_amount = get_amount(schema.Time_frequency_unit)
                    If dblTemp_Current_amount = -1 Then
                        Return False
                    End If
                    If dblTemp_Current_amount - iavValues.amount_last_scheduled >= schema.Time_frequency_amount Then
                        Return True
                    End If
                Case "CALENDAR_HOUR"
                    dblTemp_Current_amount = get_amount(schema.Time_frequency_unit)
                    If dblTemp_Current_amount = -1 Then
                        Return False
                    End If
                    If dblTemp_Current_amount - iavValues.amount_last_scheduled >= schema.Time_frequency_amount Then
                        Return True
                    End If
                Case "EACH_HOUR"
                    ' Due once the server-adjusted Now reaches next_run_scheduled minus pre_create
                    ' minutes. With next 14:00, pre_create 30 and adjusted Now 13:35, it is due.
                    Return Now.AddHours(intTime_difference_from_server) >= iavValues.next_run_scheduled.AddMinutes(-intPre_create)
            End Select


        Catch ex As Exception
            logg("Exception in Internal_activity - calculate_shall_perform_time_frequency, message: " + ex.Message)
        End Try
        Return False

    End Function
    ''' <summary>
    ''' schema is used without a check here. Only shall_perform_schema calls this, after confirming
    ''' the schema exists.
    ''' </summary>
    Private Function calculate_shall_perform_amount() As Boolean
        Try
            dblTemp_Current_amount = get_amount(schema.Amount_type)
            If dblTemp_Current_amount = -1 Then
                ' A failed reading also clears the baseline to -1, so isFirst_time reports True
                ' and calculate_next_perform reads a fresh baseline.
                iavValues.amount_last_scheduled = -1
                Return False
            End If

            ' Due when the counter has grown by at least one step. With baseline 1000, step 500
            ' and reading 1510, 1500 <= 1510 is True.
            If iavValues.amount_last_scheduled + schema.Amount_amount <= dblTemp_Current_amount Then
                Return True
            End If
        Catch ex As Exception
            logg("Exception in Internal_activity - calculate_shall_perform_amount, message: " + ex.Message)
        End Try

        Return False
    End Function
    Private Function calculate_shall_perform_time() As Boolean
        Try
            ' Without a scheduled time a TIME activity is never due. calculate_next_perform must
            ' run first to set one.
            If iavValues.next_run_scheduled = Nothing Then
                Return False
            End If
            ' The pre-creation window moves the threshold earlier. For example, a next run at
            ' 06:00 with pre_create 10 is due from 05:50 adjusted time.
            Dim dtTemp As DateTime = iavValues.next_run_scheduled.AddMinutes(-intPre_create)
            If Now.AddHours(intTime_difference_from_server) >= dtTemp Then
                Return True
            End If

        Catch ex As Exception
            logg("Exception in Internal_activity - calculate_shall_perform_time, message: " + ex.Message)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' No Try here: a missing iavValues raises to the caller. Counter types count as first time
    ''' while the baseline is -1, and time types while no next run is set.
    ''' </summary>
    Public Function isFirst_time() As Boolean
        If schema Is Nothing Then
            Return False
        End If
        Select Case schema.Type
            Case "AMOUNT"
                If iavValues.amount_last_scheduled = -1 Then
                    Return True
                End If
            Case "TIME"
                If iavValues.next_run_scheduled = Nothing Then
                    Return True
                End If
            Case "TIME_FREQUENCY"
                Select Case schema.Time_frequency_unit
                    Case "RUN_HOUR"
                        If iavValues.amount_last_scheduled = -1 Then
                            Return True
                        End If
                    Case "CALENDAR_HOUR"
                        If iavValues.amount_last_scheduled = -1 Then
                            Return True
                        End If
                    Case "EACH_HOUR"
                        If iavValues.next_run_scheduled = Nothing Then
                            Return True
                        End If
                End Select
        End Select
        Return False
    End Function


    Public Sub calculate_next_perform(Optional bolLog As Boolean = False)

        ' Sets the next schedule point for time-based types. For counter types it only sets a
        ' baseline when none exists. Errors are logged.
        Try
            If bolLog Then
                logg("Calculating next perform for Internal_activity: " + strDescription + " on machine " + strMachine_id, "internal_activity")
            End If
            Dim dtToday As DateTime = Now

            If Not schema Is Nothing Then
                Select Case schema.Type
                    Case "TIME"
                        If bolLog Then
                            logg("Last scheduled: " + iavValues.last_scheduled.ToString("yyyy-MM-dd HH:mm:ss"), "internal_activity")
                        End If
                        ' An unset last run, whether Nothing or formatted as the DateTime minimum,
                        ' selects the first-run branch, which ignores pre_create.
                        If iavValues.last_scheduled = Nothing Or iavValues.last_scheduled.ToString("yyyy-MM-dd HH:mm:ss").Equals("0001-01-01 00:00:00") Then
                            ' Each start time is placed on today's date and moved to tomorrow if
                            ' already past, and the earliest result wins. With slots 06:00, 14:00
                            ' and 22:00 at 10:00, the candidates are tomorrow 06:00, today 14:00
                            ' and today 22:00, so 14:00 is chosen.
                            Dim dtToday_times As New DateTime(dtToday.Year, dtToday.Month, dtToday.Day, schema.Start_time(0).Hour, schema.Start_time(0).Minute, schema.Start_time(0).Second)
                            If dtToday_times < Now Then
                                dtToday_times = dtToday_times.AddDays(1)
                            End If
                            ' Slot 0 must exist or this branch raises. Further slots equal to
                            ' Nothing are skipped.
                            For _int_ As Integer = 1 To schema.Start_time.Length - 1
                                If Not schema.Start_time(_int_) = Nothing Then
                                    If Not schema.Start_time(_int_) = Nothing Then
                                        Dim dtTempToday_times As New DateTime(dtToday.Year, dtToday.Month, dtToday.Day, schema.Start_time(_int_).Hour, schema.Start_time(_int_).Minute, schema.Start_time(_int_).Second)
                                        If dtTempToday_times < Now Then
                                            dtTempToday_times = dtTempToday_times.AddDays(1)
                                        End If

                                        ' Comparing ticks keeps the earlier of the two candidates
                                        ' without any timezone conversion.
                                        dtToday_times = New DateTime(Math.Min(dtTempToday_times.Ticks, dtToday_times.Ticks))

                                    End If

                                End If
                            Next

                            ' The chosen slot is passed to the schema, and its result becomes the
                            ' next scheduled run.
                            iavValues.next_run_scheduled = schema.calculate_next_perform(dtToday_times)
                        Else
                            ' After the first run, a slot whose pre-creation window has already
                            ' opened counts as passed. With slot 14:00, pre_create 30 and Now
                            ' 13:40, the window opened at 13:30, so tomorrow 14:00 is used
                            ' instead.
                            Dim dtToday_times As New DateTime(dtToday.Year, dtToday.Month, dtToday.Day, schema.Start_time(0).Hour, schema.Start_time(0).Minute, schema.Start_time(0).Second)
                            If dtToday_times.AddMinutes(-intPre_create) < Now Then

                                dtToday_times = dtToday_times.AddDays(1)
                            End If
                            For _int_ As Integer = 1 To schema.Start_time.Length - 1
                                If Not schema.Start_time(_int_) = Nothing Then
                                    If Not schema.Start_time(_int_) = Nothing Then
                                        Dim dtTempToday_times As New DateTime(dtToday.Year, dtToday.Month, dtToday.Day, schema.Start_time(_int_).Hour, schema.Start_time(_int_).Minute, schema.Start_time(_int_).Second)
                                        If dtTempToday_times.AddMinutes(-intPre_create) < Now Then
                                            dtTempToday_times = dtTempToday_times.AddDays(1)
                                        End If

                                        dtToday_times = New DateTime(Math.Min(dtTempToday_times.Ticks, dtToday_times.Ticks))

                                    End If

                                End If
                            Next

                            iavValues.next_run_scheduled = schema.calculate_next_perform(dtToday_times)

                        End If

                    Case "AMOUNT"
                        ' An existing baseline is kept, because update_old_perform maintains it.
                        ' Only a cleared baseline (-1) is filled with the current reading, so
                        ' counting starts from now.
                        If Not iavValues.amount_last_scheduled = -1 Then

                        Else
                            iavValues.amount_last_scheduled = get_amount(schema.Amount_type)

                            If bolLog Then
                                logg("calculate_next_perform amount: " + iavValues.amount_last_scheduled.ToString(), "internal_activity")
                            End If
                        End If
                    Case "TIME_FREQUENCY"
                        Select Case schema.Time_frequency_unit
                            ' Run and calendar hours follow the same rule: read a fresh baseline
                            ' only when it was cleared.
                            Case "RUN_HOUR"
                                If Not iavValues.amount_last_scheduled = -1 Then

                                Else
                                    iavValues.amount_last_scheduled = get_amount(schema.Time_frequency_unit)
                                    If bolLog Then
                                        logg("Internal_Activity - calculate_next_perform - RUN_HOUR: " + iavValues.amount_last_scheduled.ToString(), "internal_activity")
                                    End If
                                End If
                            Case "CALENDAR_HOUR"
                                If Not iavValues.amount_last_scheduled = -1 Then

                                Else
                                    iavValues.amount_last_scheduled = get_amount(schema.Time_frequency_unit)
                                    If bolLog Then
                                        logg("Internal_Activity - calculate_next_perform - CALENDAR_HOUR: " + iavValues.amount_last_scheduled.ToString(), "internal_activity")
                                    End If
                                End If

                            Case "EACH_HOUR"

                                ' Steps from the last run by the interval in seconds until the
                                ' result is not in the past. With last 08:00, interval 3600 and
                                ' Now 10:30, the steps are 09:00, 10:00 and 11:00, giving 11:00.
                                ' The loop only ends when Time_frequency_amount is positive.
                                If Not iavValues.last_scheduled = Nothing Then

                                    Dim dtTemp = iavValues.last_scheduled.AddSeconds(schema.Time_frequency_amount)
                                    While dtTemp < Now
                                        dtTemp = dtTemp.AddSeconds(schema.Time_frequency_amount)
                                    End While
                                    iavValues.next_run_scheduled = dtTemp
                                Else
                                    ' Without a last run, stepping starts from today's first start
                                    ' time. A slot later today is used directly.
                                    Dim dtTemp As New DateTime(Now.Year, Now.Month, Now.Day, schema.Start_time(0).Hour, schema.Start_time(0).Minute, schema.Start_time(0).Second) 'this one is not designed to run more than once a day. 
                                    If bolLog Then
                                        logg("Internal_Activity - calculate_next_perform - EACH HOUR. Before while loop and dtTemp: " + dtTemp.ToString("yyyy-MM-dd HH:mm:ss"), "internal_activity")
                                    End If

                                    While dtTemp < Now
                                        dtTemp = dtTemp.AddSeconds(schema.Time_frequency_amount)
                                    End While
                                    If bolLog Then
                                        logg("Internal_Activity - calculate_next_perform - EACH HOUR. After while loop and dtTemp: " + dtTemp.ToString("yyyy-MM-dd HH:mm:ss"), "internal_activity")
                                    End If
                                    iavValues.next_run_scheduled = dtTemp
                                End If


                        End Select
                End Select
            Else
                ' Without a schema there is nothing to schedule. The call is only logged, and
                ' iavValues is left unchanged.
                logg("Schema is nothing...", "internal_activity")
            End If
        Catch ex As Exception
            logg("Exception in Internal_activity - calculate_next_perform, message: " + ex.Message)
        End Try

    End Sub


    'Used in "amount" and "time_frequency"-schemas with special units like
    Public Function has_reset() As Boolean
        ' Detects a counter that went backwards, for example after an order change. It then clears
        ' the baseline to -1, so the next calculate_next_perform reads a new one.
        Try
            If schema Is Nothing Then
                Return False
            End If
            Select Case schema.Type
                Case "TIME_FREQUENCY"
                    Select Case schema.Time_frequency_unit
                        Case "RUN_HOUR"
                            ' A failed reading clears the baseline but reports no reset.
                            dblTemp_Current_amount = get_amount(schema.Time_frequency_unit)
                            If dblTemp_Current_amount = -1 Then
                                iavValues.amount_last_scheduled = -1
                                Return False
                            End If
                            ' For example, baseline 5000 and reading 120 means the counter
                            ' restarted: the baseline is cleared and True is returned.
                            If dblTemp_Current_amount < iavValues.amount_last_scheduled Then
                                logg("internal_activity - has_reset, True", "internal_activity")
                                iavValues.amount_last_scheduled = -1
                                Return True
                            End If
                        Case "CALENDAR_HOUR"
                            dblTemp_Current_amount = get_amount(schema.Time_frequency_unit)
                            If dblTemp_Current_amount = -1 Then
                                iavValues.amount_last_scheduled = -1
                                Return False
                            End If
                            If dblTemp_Current_amount < iavValues.amount_last_scheduled Then
                                iavValues.amount_last_scheduled = -1
                                Return True
                            End If
                    End Select

                ' Only the amount types CYCLE and GOOD_QTY are checked. Time schedules and
                ' EACH_HOUR never report a reset.
                Case "AMOUNT"
                    Select Case schema.Amount_type
                        Case "CYCLE"
                            dblTemp_Current_amount = get_amount(schema.Amount_type)
                            ' Under CYCLE, a failed reading also returns True after clearing the
                            ' baseline.
                            If dblTemp_Current_amount = -1 Then
                                iavValues.amount_last_scheduled = -1
                                Return True
                            End If
                            If dblTemp_Current_amount < iavValues.amount_last_scheduled Then
                                iavValues.amount_last_scheduled = -1
                                Return True
                            End If
                        Case "GOOD_QTY"
                            dblTemp_Current_amount = get_amount(schema.Amount_type)
                            If dblTemp_Current_amount = -1 Then
                                iavValues.amount_last_scheduled = -1
                                Return False
                            End If
                            If dblTemp_Current_amount < iavValues.amount_last_scheduled Then
                                iavValues.amount_last_scheduled = -1
                                Return True
                            End If
                    End Select
            End Select
        Catch ex As Exception
            logg("Exception in Internal_activity - has_reset, message: " + ex.Message)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Reads a counter for this machine, part, operation and tool, preferring the value held in
    ''' Internal_activity_local_storage. Returns -1 on any exception, and callers treat -1 as "no
    ''' reading".
    ''' </summary>
    Private Function get_amount(strAmount As String) As Double
        Dim dblAmount As Double
        Try
            ' The cache key joins the company, counter type, machine, part, operation and tool
            ' with colons. For example, "C1", "CYCLE", "M7", "P-9", 20 and an empty tool give
            ' "C1:CYCLE:M7:P-9:20:".
            Dim strKeyInDictionary As String = StrCompany_id + ":" + strAmount + ":" + strMachine_id + ":" + strPart_no + ":" + intOp_no.ToString() + ":" + strTool_id
            Dim val_double_not_found = Internal_activity_local_storage.Instance.HasDouble(strKeyInDictionary)
            ' Any non-zero result from HasDouble takes the stored value, so repeated checks in one
            ' pass avoid another service call.
            If Not val_double_not_found = 0.0 Then
                dblAmount = Internal_activity_local_storage.Instance.GetDouble(strKeyInDictionary)
            Else
                ' Each counter type has its own service call. An unmatched type leaves dblAmount
                ' at 0, and that 0 is stored and returned.
                Select Case strAmount
                    Case "CYCLE"
                        dblAmount = objws.fensavo_get_order_machine_cycles_15_2_105(StrCompany_id, StrCompany_key, strMachine_id, strPart_no, intOp_no, strTool_id)
                    Case "GOOD_QTY"
                        dblAmount = objws.fensavo_get_order_good_qty_15_2_105(StrCompany_id, StrCompany_key, strPart_no, strMachine_id, intOp_no, strTool_id)
                    Case "RUN_HOUR"
                        dblAmount = objws.fensavo_get_machine_run_time_15_2_105(StrCompany_id, StrCompany_key, strMachine_id, strPart_no, intOp_no, strTool_id)
                    Case "CALENDAR_HOUR"
                        dblAmount = objws.fensavo_get_order_calendar_time_15_2_105(StrCompany_id, StrCompany_key, strPart_no, strMachine_id, intOp_no, strTool_id)
                End Select

                ' The fetched value is stored under the same key, so later reads through this key
                ' return it from the local storage.
                Internal_activity_local_storage.Instance.StoreDouble(strKeyInDictionary, dblAmount)
            End If
            Return dblAmount
        Catch ex As Exception
            logg("Exception in Internal_activity - get_amount, message: " + ex.Message)
        End Try
        Return -1
    End Function

    'This function commits all values to db
    Public Sub commit()

        ' Persists the schedule and then the run state. Either part is skipped when Nothing, for
        ' example the values of an "ALL" template.
        Try
            Dim eventdata As Double
            If Not rule Is Nothing Then
                eventdata = rule.Rule

            End If
            logg("Commiting activity: " + strDescription, "internal_activity")
            ' The schema commits first. Its order relative to the values commit is the only
            ' ordering this method sets.
            If Not schema Is Nothing Then
                schema.commit()

            End If
            ' Saves the last and next run times and the baseline that the scheduling methods
            ' changed in this object.
            If Not iavValues Is Nothing Then
                iavValues.commit()

            End If

        Catch ex As Exception
            logg("Exception in Internal_activity - commit, message: " + ex.Message)
        End Try


    End Sub

End Class
