' Shared helpers for setting up a grid's layout, detecting a second running copy of the program,
' substituting tags in text, and turning possibly empty or DBNull values into plain strings and
' booleans. restore_xml_settings looks for a saved XML layout file in a fixed order. When none
' exists, it falls back to hand-coded column hiding, formatting and sorting chosen by the table
' key. Most helpers catch their own exceptions and either log them through logg or return an empty
' string or False.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports Microsoft.Win32
Imports MQTTnet
Imports MQTTnet.Client

Partial Module modShared

    ''' <summary>
    ''' Calls the handler's load_settings before any file property is read. It then restores from
    ''' the first existing file in this order: usFensavo.Overview_xml_filename, the handler's
    ''' Functionspecific_settings_file, then alternative_standard_settings_file. If gcTable or the
    ''' handler is Nothing, load_settings is skipped, and the exception raised by the later property
    ''' access ends in the Catch, which logs it.
    ''' </summary>
    Public Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler, Optional table As String = "")
        Dim sgView As GridView
        Try
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            ElseIf My.Computer.FileSystem.FileExists(lhLayout_handler.Functionspecific_settings_file) Then
                gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.Functionspecific_settings_file)
            ElseIf My.Computer.FileSystem.FileExists(lhLayout_handler.alternative_standard_settings_file) Then
                gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.alternative_standard_settings_file)
            Else
                ' The defaults go to the first view in ViewCollection, not to whatever MainView
                ' points at. Each case looks up columns by field name. If a listed column is
                ' missing, that lookup ends in the Catch, and the rest of the case and the best
                ' fit are skipped.
                sgView = gcTable.ViewCollection(0)
                ' The table argument defaults to an empty string, which matches no case. For an
                ' empty or unknown key, only the best fit and the fixed-width setting below are
                ' applied.
                Select Case table
                    Case "admin_tools"
                        sgView.Columns("record_no").Visible = False
                        sgView.Columns("company_id").Visible = False
                        sgView.Columns("last_update_by").Visible = False
                        sgView.Columns("department").Visible = False
                        ' Opens the grid's search panel by default for this table, so users can
                        ' filter rows without a saved layout.
                        sgView.ShowFindPanel()
                    Case "admin_parts"
                        sgView.Columns("record_no").Visible = False
                        sgView.Columns("company_id").Visible = False
                        sgView.ShowFindPanel()
                    Case "admin_process_values"
                        sgView.Columns("record_no").Visible = False
                        sgView.Columns("company_id").Visible = False
                        sgView.ShowFindPanel()
                    Case "admin_stop_reason"
                        sgView.Columns("record_no").Visible = False
                        sgView.Columns("company_id").Visible = False
                        sgView.Columns("additional_message").Visible = False
                        sgView.Columns("planned_shutdown").Visible = False
                        sgView.ShowFindPanel()
                    Case "admin_machines"
                        sgView.Columns("record_no").Visible = False
                        sgView.Columns("company_id").Visible = False
                        sgView.Columns("object_type").Visible = False
                        sgView.Columns("object_drawing").Visible = False
                        sgView.Columns("email_on_off").Visible = False
                        sgView.Columns("email_1").Visible = False
                        sgView.Columns("email_2").Visible = False
                        sgView.Columns("start_time_elarm").Visible = False
                        sgView.Columns("sms_on_off").Visible = False
                        sgView.Columns("sms_nr").Visible = False
                        sgView.Columns("start_time_smslarm").Visible = False
                        sgView.Columns("force_stop").Visible = False
                        sgView.Columns("code_type").Visible = False
                        sgView.Columns("trigger_ort").Visible = False
                        sgView.Columns("disable_force_stop").Visible = False
                        sgView.Columns("machine_block_on_off").Visible = False
                        sgView.Columns("line_no").Visible = False
                        sgView.Columns("parent").Visible = False
                        sgView.Columns("cycles_to_c2").Visible = False
                        sgView.Columns("cycles_to_erp").Visible = False
                        sgView.Columns("c1_calc_factor").Visible = False
                        sgView.Columns("concurrent_order_type").Visible = False
                        sgView.Columns("gph_include").Visible = False
                        sgView.Columns("pager_on_off").Visible = False
                        sgView.Columns("pager_group").Visible = False
                        sgView.Columns("pager_id").Visible = False
                        sgView.Columns("alarm_on_stop").Visible = False
                        sgView.Columns("alarm_on_drec").Visible = False
                        sgView.Columns("alarm_order_ready").Visible = False
                        sgView.Columns("remaining_time_order_ready").Visible = False
                        sgView.Columns("sms_order_ready").Visible = False
                        sgView.Columns("email_order_ready").Visible = False
                        sgView.Columns("pager_id_order_ready").Visible = False
                        sgView.Columns("pager_group_order_ready").Visible = False
                        sgView.Columns("full_D0_count_prev").Visible = False
                        sgView.Columns("block_status_order_full").Visible = False
                        sgView.Columns("process_table").Visible = False
                        sgView.Columns("process_table_stationary").Visible = False
                        sgView.Columns("process_value1_heading").Visible = False
                        sgView.Columns("process_value2_heading").Visible = False
                        sgView.Columns("process_value3_heading").Visible = False
                        sgView.Columns("process_value4_heading").Visible = False
                        sgView.Columns("process_value5_heading").Visible = False
                        sgView.Columns("process_value6_heading").Visible = False
                        sgView.Columns("process_value7_heading").Visible = False
                        sgView.Columns("process_value8_heading").Visible = False
                        sgView.Columns("process_value9_heading").Visible = False
                        sgView.Columns("process_value10_heading").Visible = False
                        sgView.Columns("process_value11_heading").Visible = False
                        sgView.Columns("process_value12_heading").Visible = False
                        sgView.Columns("process_value13_heading").Visible = False
                        sgView.Columns("process_value14_heading").Visible = False
                        sgView.Columns("process_value15_heading").Visible = False
                        sgView.Columns("cycle3_recalc_factor").Visible = False
                        sgView.Columns("auto_scrap_c3").Visible = False
                        sgView.Columns("auto_scrap_code_c3").Visible = False
                        sgView.Columns("auto_scrap_code_c2").Visible = False
                        sgView.Columns("automatic_stop_reason_duration_seconds").Visible = False
                        sgView.Columns("validate_ignore_auto_stop_reason").Visible = False
                        sgView.Columns("validate_ignore_auto_stop_reason_port").Visible = False
                        sgView.Columns("validate_ignore_auto_stop_reason_port_value").Visible = False
                        sgView.Columns("force_stop_io").Visible = False
                        sgView.Columns("report_qty_alternate_unit").Visible = False
                        sgView.Columns("last_io_io_diff_time").Visible = False
                        sgView.ShowFindPanel()
                    Case "admin_etouch_parameters"
                        sgView.Columns("record_no").Visible = False
                        sgView.Columns("company_id").Visible = False
                        sgView.Columns("company_key").Visible = False
                        sgView.Columns("stop_reason_menu").Visible = False
                        sgView.Columns("scrap_menu").Visible = False
                        sgView.Columns("consumption_tool_menu").Visible = False
                        sgView.Columns("print_menu").Visible = False
                        sgView.Columns("machine_list_menu").Visible = False
                        sgView.Columns("statistics_menu").Visible = False
                        sgView.Columns("overview_menu").Visible = False
                        sgView.Columns("activities_menu").Visible = False
                        sgView.Columns("notes_menu").Visible = False
                        sgView.Columns("other_menu").Visible = False
                        sgView.Columns("material_menu").Visible = False
                        sgView.Columns("good_qty_menu").Visible = False
                        sgView.Columns("document_menu").Visible = False
                        sgView.Columns("traceability_menu").Visible = False
                        sgView.Columns("functions_menu").Visible = False
                        sgView.Columns("green_card_no").Visible = False
                        sgView.Columns("red_card_no").Visible = False
                        sgView.Columns("prepare_status").Visible = False
                        sgView.Columns("my_day_menu").Visible = False
                        sgView.Columns("label_menu").Visible = False
                        sgView.Columns("friend_menu").Visible = False
                        sgView.Columns("show_order_menu").Visible = False
                        sgView.Columns("part_question_menu").Visible = False
                        sgView.ShowFindPanel()
                    Case "admin_daytype_schedules"
                        sgView.Columns("record_no").Visible = False
                        sgView.Columns("available_hours").Visible = False
                        ' A DateTime display format with "HH:mm:ss" shows only the time of day in
                        ' 24-hour form. A value of 14:05 on any date renders as 14:05:00.
                        sgView.Columns("start_time").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                        sgView.Columns("start_time").DisplayFormat.FormatString = "HH:mm:ss"
                        sgView.Columns("end_time").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                        sgView.Columns("end_time").DisplayFormat.FormatString = "HH:mm:ss"
                        ' Sorts first by day_type, then by start_date, both ascending. Rows
                        ' sharing a day_type are therefore listed in date order.
                        sgView.SortInfo.AddRange({
                               New GridColumnSortInfo(sgView.Columns("day_type"), DevExpress.Data.ColumnSortOrder.Ascending),
                               New GridColumnSortInfo(sgView.Columns("start_date"), DevExpress.Data.ColumnSortOrder.Ascending)
                           })
                        sgView.ShowFindPanel()
                    Case "admin_daytypes"
                        sgView.Columns("record_no").Visible = False
                    Case "scrap_handler"
                        ' This case works the other way from the others. Every column whose
                        ' FieldName is not in this list is hidden, so columns the data source adds
                        ' later stay hidden too. The comparison is by exact, case-sensitive field
                        ' name.
                        Dim aryFields_to_show As String() = {"trans_time", "scrap_qty", "good_qty", "description", "work_order_no", "part_no", "part_description", "employee", "note", "scrap_reason"}
                        For Each col As GridColumn In sgView.Columns
                            If Not aryFields_to_show.Contains(col.FieldName) Then
                                col.Visible = False
                            End If
                        Next

                        sgView.Columns("trans_time").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                        ' "G" is the general date/time pattern of the current culture: short date
                        ' followed by long time.
                        sgView.Columns("trans_time").DisplayFormat.FormatString = "G"
                        sgView.Columns("scrap_qty").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        ' "0.#####" keeps up to five decimals and drops trailing zeros. For
                        ' example, 2.5 shows as "2.5" and 3 as "3". good_qty below allows six.
                        sgView.Columns("scrap_qty").DisplayFormat.FormatString = "0.#####"

                        sgView.Columns("good_qty").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        sgView.Columns("good_qty").DisplayFormat.FormatString = "0.######"
                    Case "sql_queries"
                        sgView.Columns("editable_in_admin").Visible = False
                        sgView.Columns("data_source").Visible = False
                        sgView.Columns("connection_string").Visible = False
                        sgView.ShowFindPanel()
                    Case "internal_activities"
                        sgView.ShowFindPanel()
                    Case "reason_coder"
                        sgView.Columns("record_no").Visible = False
                        sgView.Columns("company_id").Visible = False
                        sgView.Columns("trans_time").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                        sgView.Columns("trans_time").DisplayFormat.FormatString = "G"
                    Case "admin_internal_activities_event"
                        sgView.Columns("record_no").Visible = False
                        sgView.Columns("company_id").Visible = False
                    Case "admin_units"
                        sgView.Columns("record_no").Visible = False
                End Select

                ' Runs only when no saved layout was found. Turning ColumnAutoWidth off after
                ' fitting keeps the fitted widths instead of stretching columns to fill the grid.
                ' It also lets the grid scroll horizontally when the columns are wider than the
                ' control.
                sgView.BestFitColumns()
                sgView.OptionsView.ColumnAutoWidth = False
            End If

        Catch ex As Exception
            logg("Errors occurred in ucStop_reason - load_xml_settings message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub
    ''' <summary>
    ''' Looks for another process with the same process name whose main module file path matches
    ''' this one's and whose Id differs. Returns True at the first such match and otherwise returns
    ''' False.
    ''' </summary>
    Public Function checkifrunning() As Boolean ' Check if the applicaiton is running from before
        Dim currentProcess As Process = Process.GetCurrentProcess()
        Dim processList() As Process = Process.GetProcessesByName(currentProcess.ProcessName)
        Dim isopen As Boolean = False
        Dim currentExecutingAssemblyPath As String = System.Reflection.Assembly.GetExecutingAssembly.GetName.CodeBase.ToString

        ' This log call sits outside any Try. A failure reading the current process's own module
        ' information propagates to the caller.
        logg("Current process : [" & currentProcess.Modules(0).FileName.ToString & "], ProcessID [" & currentProcess.Id.ToString & "]", Nothing, SWEDISH_DATEFORMAT_STRING, "")
        For Each iProcess As Process In processList
            ' Reading Modules of another process can throw, for example when access to it is
            ' denied. The Try per process logs that and moves on to the next candidate instead of
            ' aborting the search.
            Try
                logg("Process found : ProcessName [" & iProcess.Modules(0).FileName.ToString & "], ProcessID [" & iProcess.Id.ToString & "]. Comparing it to ProcessName [" & currentProcess.Modules(0).FileName.ToString & "], ProcessID [" & currentProcess.Id.ToString & "]", Nothing, SWEDISH_DATEFORMAT_STRING, "")
                ' Both the full executable path and a different Id are required. For example, two
                ' copies started from different folders share a process name but differ in path,
                ' so neither counts as already running. The current process matches itself on path
                ' but is excluded by Id.
                If currentProcess.Modules(0).FileName.ToString() = iProcess.Modules(0).FileName.ToString() AndAlso iProcess.Id <> currentProcess.Id Then
                    logg("checkifrunning : Determined that program WAS running, returned TRUE.", Nothing, SWEDISH_DATEFORMAT_STRING, "")
                    Return True
                End If
            Catch ex As Exception
                logg("Exception in modShared - checkifrunning: " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            End Try
        Next
        Return isopen
    End Function
    ''' <summary>
    ''' Returns the input unchanged for null or empty text, or for a null or empty dictionary.
    ''' Otherwise it replaces every occurrence of each key with its value, one key at a time, with
    ''' case-sensitive matching.
    ''' </summary>
    Public Function replaceTags(ByVal text As String, ByVal dictTags As Dictionary(Of String, String)) As String
        If String.IsNullOrEmpty(text) Then Return text
        If dictTags Is Nothing Then Return text
        If dictTags.Count = 0 Then Return text

        Dim txtReturnValue As String = text
        Try
            ' Replacements are chained in the dictionary's enumeration order, so a value
            ' containing another key can be replaced again. With "[a]" to "[b]" followed by "[b]"
            ' to "x", the text "[a]" ends as "x".
            For Each item As KeyValuePair(Of String, String) In dictTags
                txtReturnValue = txtReturnValue.Replace(item.Key, item.Value)
            Next
        Catch ex As Exception
            ' An empty key makes String.Replace throw. The loop then stops, and the text is
            ' returned with only the replacements made before that key.
            logg("Exception in modShared - replaceTags, message: " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
        Return txtReturnValue
    End Function
    ''' <summary>
    ''' Null, empty and whitespace-only input all give an empty string. Anything else is returned
    ''' with every single quote removed, so "O'Brien" becomes "OBrien". Surrounding spaces on
    ''' non-blank strings are kept.
    ''' </summary>
    Public Function get_safe_string(strString As String) As String
        Try
            Return If(String.IsNullOrEmpty(strString) Or
                  String.IsNullOrWhiteSpace(strString),
                  "",
                  strString.ToString.Replace("'", ""))
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Chosen by overload resolution when the argument's type is DBNull, so a database null reads
    ''' as an empty string.
    ''' </summary>
    Public Function get_safe_string(strString As DBNull) As String
        Try
            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Returning Nothing from a Boolean function yields the default value, False. A DBNull
    ''' therefore reads as False.
    ''' </summary>
    Public Function get_safe_boolean(value As DBNull) As Boolean
        Return Nothing
    End Function

    Public Function get_safe_boolean(bolValue As Boolean) As Boolean
        Try
            ' Boolean is a value type, so IsNothing sees a boxed value that is never Nothing. The
            ' input comes back unchanged.
            If IsNothing(bolValue) = False Then
                Return bolValue
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Only a string that equals "1" after trimming gives True. For example, " 1 " gives True,
    ''' while "true", "yes", "0" and null all give False.
    ''' </summary>
    Public Function get_safe_boolean(strValue As String) As Boolean
        Try
            If Not String.IsNullOrEmpty(strValue) Then
                Return If(Trim(strValue) = "1",
                               True,
                               False)
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
End Module
