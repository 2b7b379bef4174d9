' Holds the program-wide state, shared through one module: machine and company settings, login and
' proxy credentials, web service clients, tables of documents, stop reasons, printers and images,
' and the selections last made in forms. The logging routines write dated text files under a
' fensavo_log folder in the working directory and never let an error reach the caller.
' load_machines, get_department_list and get_widget_templates each call a web service with the
' shared company id and key, so those fields must be set first. Each then fills the machine
' dictionary or a combo box from the returned DataSet.
Imports System.ComponentModel
Imports System.IO
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Runtime.Serialization.Formatters.Binary
Imports dratenex.clsWeek_to_date
Imports fensavo_shared_classes
Imports Okuma.ToolDataSystem
Imports System.Security.Cryptography
Imports System.Web.Services.Protocols
Imports System.Security
Imports System.DirectoryServices
Imports System.Web.Script.Serialization

Partial Module modShared


    Public Event evteTouch_parameters_loaded As evteTouch_parameters_loadedEventHandler
    Public objSF292_state As New SF292_state

    Public strLast_part_no_selected As String = ""
    Public strLast_part_desc_selected As String = ""
    Public strLast_card_no_selected As String = ""
    Public intLast_p_order_selected As Integer = -1
    Public strlast_tool_id_selected As String = ""

    Public bolSF248_show_OK_button As Boolean = False

    Public sf231_dashboard_name As String = ""
    Public bolEvaluation_in_progress As Boolean = False


    Public Const DEFAULT_ETOUCH_HOMEPAGE As String = "tabpOrder"
    Public Const BACKUP_SERVERS_FILENAME As String = "fensavo_backup_webservices_ini.txt"
    Public strOp_card_printer As String = ""
    Public strSF249_layout As String = ""
    Public strSF214_timer_interval_seconds As String = ""
    Public dblSF217_qty As Double = 0

    Public Event eTouch_planned_orders_reloaded As eTouch_planned_orders_reloadedEventHandler

    'Numeric values editor 171019
    Public imgSF174(6) As Image

    'Min/Max factor 230919
    Public imgVTG As Image
    'Low IA warnings 121219
    Public iIa_warning_count As Integer = 0
    Public iMark_order_red_percentage As Integer = 0


    Public document_printer As String


    ''' <summary>
    ''' Each arrDocument array, and brDocument below, is declared with upper bound 99, which gives
    ''' 100 slots indexed 0 to 99.
    ''' </summary>
    Public arrDocument_text(99) As String
    Public arrDocument_latest_hash(99) As String
    Public arrDocument_type(99) As String
    Public arrDocument_current_hash(99) As String
    Public arrDocument_notify_on_change(99) As Boolean
    Public arrDocument(99) As String
    Public arrDocument_wildcard(99) As Boolean

    Public brDocument(99) As Brush

    Public strAutomatic_stop_reason As String = ""
    Public bolUpdate_smart_slide As Boolean = True


    Public bolExtended_logging_enabled As Boolean = False

    Public scrap_card As String

    Public objWs_queue As New clsWS_queue


    Public dtFunc As New weektodate

    Public bolOverride_clearing_scrap_card As Boolean = False
    Public bolActivity_list_reload_needed As Boolean = False
    Public dtSQL_tags As New DataTable
    Public dsSQL_tags As New DataSet

    Public bolLog_enable As Boolean
    Public bolAuto_start As Boolean

    Public strIP_fensavo_collector As String
    Public bolMulti_orders As Boolean = False

    Public strOrt_code As String
    Public bolUnique_stop_reasons As Boolean
    Public bolStopreason_by_group As Boolean

    Public strPrepare_code As String
    Public strErp_system_used As String
    Public bolUse_std_jeeves_view As Boolean
    Public strPrepare_text As String

    Public strPrepare_description As String

    Public strDefault_green_printer As String
    Public strDefault_red_printer As String


    Public bolFirst_piece_control As Boolean
    Public strFirst_piece_code As String
    Public strScrap_code_setup As String
    ''' <summary>
    ''' Upper bound 100 gives 101 slots, one more than the document arrays above.
    ''' </summary>
    Public special_function(100) As Integer
    Public intMax_startup_scrap As Integer

    Public intOrder_qty_calc As Integer

    Public strStatus_method As String = "WS"
    Public intStatus_intervall As Integer = 60

    Public bolCavity_control As Boolean
    Public intCavity As Integer = 0

    Public intEnter_scrap As Integer
    Public intEnter_good As Integer

    Public strLanguage As String
    Public bolMaterial_control As Boolean


    Public bolMachine_eff_calendar As Boolean
    Public strMachine_stop_category As String
    Public bolStart_order_stop_reason As Boolean = False

    Public intLocations As Integer
    ''' <summary>
    ''' These arrays are declared without a size, so they hold Nothing until something ReDims them,
    ''' and indexing them before that raises an exception.
    ''' </summary>
    Public free_locations() As Boolean
    Public taken_locations() As Integer

    Public intMax_cavities As Integer

    Public intGreen_limit As Integer
    Public intYellow_limit As Integer

    Public dblDivide_cycle_factor As Double
    Public strMachine_scrap_reason_category As String

    Public strMachine_description As String
    Public bolConsumption_tool As Boolean

    Public eTm_menu As New eTouch_menu
    Public bolDocument As Boolean


    Public bolTool_consumption_company As Boolean
    Public strDocument_base_folder As String

    Public strDocument_type As String
    Public bolManual_machine As Boolean
    Public bolBatch As Boolean
    Public bolManual_machine_emp As Boolean
    Public bolNo_order_calendar_time As Boolean


    Public strPallet_flag_printer As String
    Public bolPallet_flag_scrap As Boolean
    Public strPallet_flag_scrap_code As String

    Public bolInternal_activity As Boolean

    Public intMin_stop_time_for_coding As Integer
    Public bolWarning_uncoded_stops As Boolean

    Public dblCycle_recalc_factor As Double
    Public dblCycle2_recalc_factor As Double
    Public strCycle_calculate_method As String

    Public strMachine_ip_address As String
    Public dblFull_D0_count_prev As Double = 0

    Public strCentral_trace_folder As String
    Public strMachine_trace_folder As String

    Public intBatch_counter As Integer


    Public bolAutomatic_print_op_card As Boolean

    Public strFriend_machine_id As String


    Public bolBalhtzar_ex As Boolean
    Public strErp_connection_type As String = ""
    Public strMachine_name_Monitor As String

    Public stop_reason_after_pallet_flag As String = ""
    Public strErp_reporting_resource As String

    Public strDefaultGroupBy As String = ""
    Public strMachine_id As String

    Public strMenu_size As String = "0"
    Public szMenu_size As New Size

    Public objProc_value As New Process_logg

    Public dblPlanned_unit_time_recalc_factor As Double

    Public internal_activity_user As String = ""
    Public intMax_manual_qty As Integer = 0


    Public strAlternate_scrap_report_heading As String = ""
    Public strAlternate_qty_report_heading As String = ""

    Public intDefault_smart_slide As Integer = 0


    Public line_no As String = ""

    ''' <summary>
    ''' Both patterns use a four-digit year and a 24-hour clock, so 3 February 2024 at 14:05 gives
    ''' "2024-02-03 14:05:00" and "2024-02-03".
    ''' </summary>
    Public Const SWEDISH_DATEFORMAT_STRING As String = "yyyy-MM-dd HH:mm:ss"
    Public Const SWEDISH_SHORT_DATE_STRING As String = "yyyy-MM-dd"

    Public strString_separator As String = "::;;::"
    Public strStop_order_code As String
    Public dtDaybreak_time As Date

    ''' <summary>
    ''' The shared clients are created when the module is first used; get_department_list replaces
    ''' objws when BolProxy is set, and every later caller then uses the replacement.
    ''' </summary>
    Public objws As New Service1()
    Public objwsAdmin As New WebServiceAdmin()
    Public strWS_used As String = "WS[0]"
    Public strEtouch_wants_attention As String = ""
    Public iObj_ws_timeout As Integer

    Public bolUpdate As Boolean = True

    Public StrCompany_id As String
    Public StrDownload_company_id As String
    Public StrCompany_key As String
    Public StrCompany_name As String
    Public strApp_user As String = ""
    Public StrLogin_result As String = ""
    Public StrMother_company_id As String
    Public StrMother_company_key As String
    Public strMother_company_description As String

    Public BolNetwork As Boolean
    Public StrMessage As String = ""
    Public BolProxy As Boolean = False
    Public StrProxy_user As String = "", StrProxy_password As String = "", StrProxy_domain As String = "", StrProxy_IP_address As String = ""
    Public IntProxy_port As Integer
    Public BolExpect100Continue As Boolean

    Public strSF17_card_no As String = ""
    Public bolAbort_scrap_report As Boolean = False

    Public tlFensavo As New Translate

    Public tlTable As New Translate_Tables
    Public AlActivities As New ArrayList
    Public StrSite As String


    Private WithEvents AlSecurity As New ArrayList
    Public bolCheck_security As Boolean = True
    Public StrEmployee As String

    Public Printer_no() As Integer
    Public Printer_choice() As String
    Public Printer_name() As String

    Public arrStop_reason() As String
    Public arrStop_description() As String
    Public arrStop_description_translated() As String
    Public arrStop_category() As String
    Public arrStop_color() As String

    Public arrStop_reason_report As New ArrayList

    ''' <summary>
    ''' Upper bounds 29 and 15 give 30 and 16 colors.
    ''' </summary>
    Public arrColor(29) As Color
    Public arrLight_colors(15) As Color
    Public intTime_diff As Integer = 0

    Public AlUser As New ArrayList
    Public imgPriority_company() As Image
    Public strImage_company() As String
    Public strPriority_description() As String
    Public strPriority_code() As String

    Public imgPriority() As Image
    Public strImage() As String
    Public imgKPI(2) As Image
    Public strImage_KPI(2) As String
    Public strImage_KPI_name(2) As String


    Public imgKPI_all(5) As Image
    Public strImage_KPI_all(5) As String
    Public strImage_KPI_name_all(5) As String


    Public arrCategory_code() As String
    Public arrCategory_description() As String
    Public arrCategory_location() As Boolean

    Public AlDaughters As New ArrayList

    Public strMelt_batch_no As String = "-"
    Public strSelectedMeltBatch As String
    Public BolBarcode_verified As Boolean

    ''' <summary>
    ''' Keyed by machine id and filled by load_machines.
    ''' </summary>
    Public dictMachines As New Dictionary(Of String, Machine)
    Public LoggLevel As Integer


    ''' <summary>
    ''' Appends one line to a daily log file and swallows every exception, so logging can never stop
    ''' the caller.
    ''' </summary>
    Public Sub logg(ByVal logg_data As String, Optional ByVal file_name As String = Nothing, Optional ByVal time_stamp_format As String = "yyyy-MM-dd HH:mm:ss", Optional ByVal subfolder As String = "")


        Dim fs As FileStream
        Dim writer As StreamWriter
        Dim log_file As String

        Dim log_file_name As String = ""

        Try

            ' The folder follows the process's current directory, so changing that directory at
            ' run time moves where later lines are written.
            log_file = System.IO.Directory.GetCurrentDirectory

            log_file = log_file & System.IO.Path.DirectorySeparatorChar & "fensavo_log"

            If Not String.IsNullOrEmpty(subfolder) Then
                ' The subfolder is joined with a backslash, while the base path uses the platform
                ' separator; on Windows the two are the same.
                log_file = log_file & "\" & subfolder
            End If


            ' CreateDirectory does nothing for an existing folder and also creates missing
            ' parents, so the open below does not fail on a missing path.
            System.IO.Directory.CreateDirectory(log_file)

            If String.IsNullOrEmpty(file_name) Then
                If strApp = "fensavo_etouch" Then
                    ' The year and the day of the year are joined without padding, so each day
                    ' gets its own file. For example, 3 February 2024 is day 34 and gives
                    ' "202434_fensavo_logg.txt".
                    log_file_name = log_file & "\" & DatePart(DateInterval.Year, Now) & DatePart(DateInterval.DayOfYear, Now) & "_fensavo_logg.txt"

                ElseIf strApp = "dratenex" Then
                    ' For dratenex the application user is part of the name, so each user gets a
                    ' separate daily file; user "op1" on day 34 of 2024 gives
                    ' "202434_op1_fensavo_logg.txt".
                    log_file_name = log_file & "\" & DatePart(DateInterval.Year, Now) & DatePart(DateInterval.DayOfYear, Now) & "_" & strApp_user & "_fensavo_logg.txt"

                ElseIf strApp = "fensavo_ex" Then
                    log_file_name = log_file & "\" & DatePart(DateInterval.Year, Now) & DatePart(DateInterval.DayOfYear, Now) & "_ex_fensavo_logg.txt"

                Else
                    log_file_name = log_file & "\" & DatePart(DateInterval.Year, Now) & DatePart(DateInterval.DayOfYear, Now) & "_fensavo_logg.txt"

                End If


            Else
                ' A caller's file_name gets its own daily file; "ws" on day 34 of 2024 gives
                ' "202434_ws_logg.txt".
                log_file_name = log_file & "\" & DatePart(DateInterval.Year, Now) & DatePart(DateInterval.DayOfYear, Now) & "_" & file_name & "_logg.txt"

            End If

            ' Append mode creates a missing file and writes at its end, so each call adds exactly
            ' one line.
            fs = New FileStream(log_file_name, FileMode.Append, FileAccess.Write)

            writer = New StreamWriter(fs)

            ' StackFrame(1) is the frame of the method that called logg, so each line names its
            ' caller; the default time_stamp_format matches SWEDISH_DATEFORMAT_STRING.
            writer.WriteLine(strApp & ", ver. " & strVersion & ": " & Now.ToString(time_stamp_format) & " - " & New StackFrame(1).GetMethod.Name & " - " & logg_data)

            ' Closing the writer flushes the buffered line to the file.
            writer.Close()
            writer.Dispose()

            fs.Close()
            fs.Dispose()

        Catch ex As SecurityException
            ' Insufficient rights...

        Catch ex As Exception


        End Try


    End Sub


    ''' <summary>
    ''' Does nothing unless bolExtended_logging_enabled is True. Each line holds the message
    ''' followed by the name of every method on the current call stack, innermost first, starting
    ''' with extended_logg itself.
    ''' </summary>
    Public Sub extended_logg(ByVal logg_data As String, Optional ByVal file_name As String = Nothing)


        If bolExtended_logging_enabled = True Then


            Dim fs As FileStream
            Dim writer As StreamWriter
            Dim log_file As String

            Dim log_file_name As String = ""


            Try
                ' The stack walk has its own Try, so if it fails the message is still written,
                ' only without the stack names.
                Dim st As StackTrace = New StackTrace()
                Dim ff() As StackFrame = st.GetFrames()

                For Each ss As StackFrame In ff

                    logg_data = logg_data & "  extended_logg stackhistory : " & ss.GetMethod().Name

                Next
            Catch ex As Exception

            End Try

            Try
                log_file = System.IO.Directory.GetCurrentDirectory

                log_file = log_file & System.IO.Path.DirectorySeparatorChar & "fensavo_log"


                System.IO.Directory.CreateDirectory(log_file)

                If String.IsNullOrEmpty(file_name) Then

                    ' Uses the same daily naming as logg but adds an EXTENDED suffix and does not
                    ' vary by strApp; day 34 of 2024 gives "202434_fensavo_EXTENDED_logg.txt".
                    log_file_name = log_file & "\" & DatePart(DateInterval.Year, Now) & DatePart(DateInterval.DayOfYear, Now) & "_fensavo_EXTENDED_logg.txt"

                Else
                    log_file_name = log_file & "\" & DatePart(DateInterval.Year, Now) & DatePart(DateInterval.DayOfYear, Now) & "_" & file_name & "_EXTENDED_logg.txt"

                End If

                fs = New FileStream(log_file_name, FileMode.Append, FileAccess.Write)

                writer = New StreamWriter(fs)

                ' Here Now is turned into text by the current culture's default date format, not
                ' by a fixed pattern as in logg.
                writer.WriteLine(strApp & ", ver. " & strVersion & ": " & Now & " - " & logg_data)

                writer.Close()
                writer.Dispose()

                fs.Close()
                fs.Dispose()

            Catch ex As Exception
                ' If the extended file cannot be written, the message, stack names included, goes
                ' to the normal log instead, and logg swallows any further error.
                logg("[Errortext from extended log] : " & logg_data)

            End Try

        End If


    End Sub

    ''' <summary>
    ''' Shows a modal information box only while a debugger is attached or usFensavo.Debug_mode is
    ''' True, and otherwise does nothing.
    ''' </summary>
    Public Sub DebugBox(ByVal message As String, Optional title As String = "Debug message")
        ' Or does not short-circuit, so usFensavo.Debug_mode is read even when a debugger is
        ' attached.
        If Debugger.IsAttached Or usFensavo.Debug_mode Then
            MsgBox(message, vbInformation, title)
        End If
    End Sub


    Public Sub load_machines()


        Try

            Dim ds As DataSet = objws.fensavo_get_available_machines_15_2_18(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) = True Then
                ' Times in the DataSet are converted before any row is read, so Day_break_time
                ' takes the converted value.
                convertFromLocalToDBTime(ds)
                For Each row As DataRow In ds.Tables(0).Rows


                    Dim newMachine As New Machine
                    ' IIf evaluates both branches, which is harmless here because reading a null
                    ' column just returns DBNull. Null columns become an empty id, 1 January 1900
                    ' as the day break and 1 as the week start day.
                    newMachine.Machine_id = CStr(IIf(IsDBNull(row("object_no")), "", row("object_no")))
                    newMachine.Day_break_time = CType(IIf(IsDBNull(row("day_break_time")), #1/1/1900#, row("day_break_time")), Date)
                    newMachine.week_start_day = CInt(IIf(IsDBNull(row("week_start_day")), 1, row("week_start_day")))
                    ' Rows without an id are skipped. Add raises on an id already present and the
                    ' Catch then ends the loop, so no row after a repeated id is added. A second
                    ' run without clearing dictMachines therefore adds nothing.
                    If (String.IsNullOrEmpty(newMachine.Machine_id) = False) Then
                        dictMachines.Add(newMachine.Machine_id, newMachine)
                    End If
                Next
            End If

        Catch ex As Exception
            logg("Exception in modShared - load_machines, message: " & ex.Message)
        End Try


    End Sub


    ''' <summary>
    ''' Fills chosen_combobox with "code : description" items from the list chosen by choice: 1 for
    ''' departments, 2 for zones, 3 for machine categories. Returns True whenever no exception
    ''' occurs, even if nothing was loaded, and False after a logged exception.
    ''' </summary>
    Public Function get_department_list(ByVal choice As Integer, ByVal chosen_combobox As ComboBox) As Boolean
        Dim ds As New DataSet
        Dim strTableName As String = ""
        Dim intRow_no As Integer = 0
        Dim bolReturn_value As Boolean = False

        Try

            If BolProxy = True Then
                ' This reassigns the shared objws, so after one call with BolProxy set, every
                ' later web service call in the program uses the proxy client.
                objws = webservicelocal_proxy()
            End If


            Select Case choice

                Case 1
                    'department
                    ds = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 1)
                    strTableName = "object_departments"

                Case 2
                    'zone
                    ds = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 2)
                    strTableName = "object_zones"
                Case 3
                    'machine category
                    ds = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 3)
                    strTableName = "object_machine_categories"
                ' Choice 4, and any value not listed, fetches nothing, which leaves ds as the
                ' empty DataSet created above and strTableName empty.
                Case 4

            End Select


            If ds_is_valid(ds) = True Then

                ' The box is cleared only when valid data arrived, so a fetch that returns nothing
                ' usable keeps the old items.
                chosen_combobox.Items.Clear()

                For Each row As DataRow In ds.Tables(strTableName).Rows

                    ' intRow_no advances in step with the For Each, so it reads the same row; a
                    ' row with code "D1" and description "Assembly" adds "D1 : Assembly".
                    chosen_combobox.Items.Add(ds.Tables(strTableName).Rows(intRow_no)("code").ToString & " : " & ds.Tables(strTableName).Rows(intRow_no)("description").ToString)
                    intRow_no = intRow_no + 1
                Next

            End If

            bolReturn_value = True

        Catch ex As Exception


            logg("error get_department_list(), " & ex.Message)
            bolReturn_value = False
        End Try


        Return bolReturn_value


    End Function


    ''' <summary>
    ''' Once the fetch returns, cbx is cleared and gets the translated entry Tl(580) first, then
    ''' each template's function_variable, so templates start at index 1. If the web service call
    ''' throws, the box keeps its old items and the exception is only logged.
    ''' </summary>
    Public Sub get_widget_templates(ByVal cbx As ComboBox)
        Dim ds As New DataSet
        Try

            ds = objwsAdmin.fensavo_get_widget_templates(StrCompany_id, StrCompany_key)
            cbx.Items.Clear()

            Dim row As DataRow      ' Prepare for one row at a time.
            cbx.Items.Add(tlFensavo.Tl(580)) 'Empty event

            If ds_is_valid(ds) = True Then
                For Each row In ds.Tables(0).Rows
                    cbx.Items.Add(row("function_variable"))
                Next row
            End If

        Catch ex As Exception
            logg("Exception in get_widget_templates, message : " & ex.Message)
        End Try
    End Sub


End Module
