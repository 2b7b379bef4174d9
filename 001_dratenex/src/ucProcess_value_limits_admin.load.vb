' Fills the limit-administration screen's drop-downs and limits grid from web-service datasets for
' the current company id and key. Every loader except load_actions clears its combo boxes, puts a
' placeholder or "all" entry first and adds one entry per usable row, so each can be rerun without
' duplicating items. load_process_values and load_alarms narrow their rows by the machine chosen
' in cbxMachine_id, so load_machines must have filled that box first; their reload flag lets a
' machine change reuse the cached datasets instead of calling the service again. load_limits
' rebinds the grid while keeping the user's scroll position and focused row, then translates the
' column captions through the table loaded in the Load handler.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors

Partial Public Class ucProcess_value_limits_admin
    Inherits System.Windows.Forms.UserControl

    Private bolFirstTime As Boolean = True
    Private intRecord_no As Integer = -1
    ''' <summary>
    ''' Translation table for grid column captions; it holds nothing until the Load handler calls
    ''' load_translation, so load_limits only gets translated captions after Load has run.
    ''' </summary>
    Private ttTranslate_table As New Translate_Tables

    ''' <summary>
    ''' Sets up the layout handler for gcLimits under the current user and the function name that
    ''' load_limits later passes to restore_xml_settings to find the saved grid layout.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lhLayout_handler = New Layout_Handler(gcLimits)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "admin_process_value_limits"
        lhLayout_handler.custom_overview_menu_name = "table"
    End Sub

    Private Sub ucProcess_value_limits_admin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Translations are loaded before reset_form runs, so any grid refresh started from there
        ' already finds the caption texts.
        ttTranslate_table.load_translation()
        reset_form()
    End Sub

    Private Sub load_actions()
        cbxLower_alarm_action.Items.Clear()
        cbxLower_limit_action.Items.Clear()
        cbxUpper_alarm_action.Items.Clear()
        cbxUpper_limit_action.Items.Clear()
        ' All four action boxes share the same four TextToId instances, with ids 0 to 3; the id,
        ' not the translated text, identifies the chosen action.
        For Each obj As TextToId In New TextToId() {
            New TextToId("<" & tlFensavo.Tl(833) & ">", 0),
            New TextToId(tlFensavo.Tl(2969), 1),
            New TextToId(tlFensavo.Tl(2970), 2),
            New TextToId("OPC", 3)
        }
            cbxLower_alarm_action.Items.Add(obj)
            cbxLower_limit_action.Items.Add(obj)
            cbxUpper_alarm_action.Items.Add(obj)
            cbxUpper_limit_action.Items.Add(obj)
        Next
        ' Index 0 is the bracketed placeholder with id 0, so a fresh form starts with that entry
        ' in all four boxes.
        cbxLower_alarm_action.SelectedIndex = 0
        cbxLower_limit_action.SelectedIndex = 0
        cbxUpper_alarm_action.SelectedIndex = 0
        cbxUpper_limit_action.SelectedIndex = 0
    End Sub

    Private Sub load_machines()
        Try
            cbxMachine_id.Items.Clear()
            Dim dsData As DataSet = objws.fensavo_get_available_machines_15_2_18(StrCompany_id, StrCompany_key)
            Dim id As String = Nothing
            Dim ds As String = Nothing
            ' The "<All>" entry uses the same string as text and value; load_process_values and
            ' load_alarms test the value against "<All>" to skip machine filtering.
            cbxMachine_id.Items.Add(New TextToValue("<All>", "<All>"))
            If ds_is_valid(dsData) Then
                For Each dw As DataRow In dsData.Tables(0).Rows
                    ' IIf evaluates both branches, so the column is read either way; DBNull
                    ' becomes Nothing so the check below can drop the row.
                    id = IIf(IsDBNull(dw.Item("object_no")) = True, Nothing, dw.Item("object_no"))
                    ds = IIf(IsDBNull(dw.Item("object_description")) = True, Nothing, dw.Item("object_description"))
                    ' Rows missing either the number or the description are left out entirely, so
                    ' only complete machines appear, shown as "number - description" with the
                    ' number as the value.
                    If id IsNot Nothing AndAlso ds IsNot Nothing Then
                        cbxMachine_id.Items.Add(New TextToValue(
                            id & " - " & ds,
                            id
                        ))
                    End If
                Next
            End If
            ' The box always holds at least "<All>" at this point, so the first entry is selected
            ' unless an exception skipped this step.
            If cbxMachine_id.Items.Count > 0 Then
                cbxMachine_id.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("Exception in ucProcess_value_limits_admin - load_machines, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_value_groups()
        Try
            cbxProcess_value_group.Items.Clear()
            Dim dsData As DataSet = objwsAdmin.fensavo_get_process_value_group(StrCompany_id, StrCompany_key)
            Dim id As String = Nothing
            Dim ds As String = Nothing
            Dim intId As Integer
            ' The placeholder carries -1, the same value used below for a missing record_no, so -1
            ' always means no group.
            cbxProcess_value_group.Items.Add(New TextToValue(
                "<" & tlFensavo.Tl(580) & ">",
                -1))
            If ds_is_valid(dsData) Then
                For Each dw As DataRow In dsData.Tables(0).Rows
                    intId = IIf(IsDBNull(dw.Item("record_no")) = True, -1, dw.Item("record_no"))
                    id = IIf(IsDBNull(dw.Item("code")) = True, Nothing, dw.Item("code"))
                    ds = IIf(IsDBNull(dw.Item("description")) = True, Nothing, dw.Item("description"))
                    ' A group is listed only when code, description and record_no are all present;
                    ' the value stored is the numeric record_no, not the code.
                    If id IsNot Nothing AndAlso ds IsNot Nothing And intId <> -1 Then
                        cbxProcess_value_group.Items.Add(New TextToValue(
                            id & " - " & ds,
                            intId
                        ))
                    End If
                Next
            End If
            If cbxProcess_value_group.Items.Count > 0 Then
                cbxProcess_value_group.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("Exception in ucProcess_value_limits_admin - load_machines, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_tools()
        Try
            cbxTool_id.Items.Clear()
            Dim dsData As DataSet = objws.fensavo_get_tools_main(StrCompany_id, StrCompany_key)
            Dim id As String
            cbxTool_id.Items.Add("")
            If ds_is_valid(dsData) Then
                For Each dw As DataRow In dsData.Tables(0).Rows
                    ' Null tool ids become "" and are then skipped, so the blank entry added above
                    ' stays the only empty item.
                    id = IIf(Not IsDBNull(dw.Item("tool_id")), dw.Item("tool_id"), "")
                    If Not String.IsNullOrEmpty(id) Then
                        cbxTool_id.Items.Add(id)
                    End If
                Next
            End If
            cbxTool_id.SelectedItem = ""
        Catch ex As Exception
            logg("Exception in ucProcess_value_limits_admin - load_tools, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_parts()
        Try
            cbxPart_no.Items.Clear()
            ' The empty entry is added before the service call, so it remains even when the call
            ' throws or returns an invalid dataset.
            cbxPart_no.Items.Add("")
            Dim dsData As DataSet = objwsAdmin.fensavo_get_part_no_list_searchable_3_0_B(
                StrCompany_id,
                StrCompany_key
            )
            Dim id As String
            If ds_is_valid(dsData) Then
                For Each dw As DataRow In dsData.Tables(0).Rows
                    ' Parts are plain strings; a null part_no becomes "" and is skipped like an
                    ' empty one.
                    id = IIf(IsDBNull(dw.Item("part_no")) = True, "", dw.Item("part_no"))
                    If Not String.IsNullOrEmpty(id) Then
                        cbxPart_no.Items.Add(id)
                    End If
                Next
            End If
            cbxPart_no.SelectedItem = ""
        Catch ex As Exception
            logg("Exception in ucProcess_value_limits_admin - load_parts, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_part_type()
        Try
            cbxPart_type_id.Items.Clear()
            Dim dsData As DataSet
            Dim ds As String
            Dim id As Integer
            Dim code As String
            ' "<All>" carries -1, which is also the value a null record_no maps to, so rows
            ' without a record_no are never added.
            cbxPart_type_id.Items.Add(New TextToId("<All>", -1))
            dsData = objws.fensavo_get_part_types(StrCompany_id, StrCompany_key)
            If ds_is_valid(dsData) Then
                For Each dw As DataRow In dsData.Tables(0).Rows
                    ds = IIf(Not IsDBNull(dw.Item("part_type_description")), dw.Item("part_type_description"), "")
                    id = IIf(Not IsDBNull(dw.Item("record_no")), dw.Item("record_no"), -1)
                    ' A null code or description becomes "", so a type with a record_no is still
                    ' listed, as " - description" or "code - " when one part is missing.
                    code = IIf(Not IsDBNull(dw.Item("part_type_id")), dw.Item("part_type_id"), "")
                    If id <> -1 Then
                        cbxPart_type_id.Items.Add(
                            New TextToId(
                                code & " - " & ds,
                                id))
                    End If
                Next
            End If
            cbxPart_type_id.SelectedItem = -1
        Catch ex As Exception
            logg("Exception in ucProcess_value_limits_admin - load_part_type, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' When reload is False the dataset already held in dsProcess_values is filtered again without
    ''' calling the service, which suits a machine change; the first call must use True or there is
    ''' nothing to filter.
    ''' </summary>
    Private Sub load_process_values(Optional reload As Boolean = True)
        Try
            Dim ds As String
            Dim id As Integer
            Dim opctype As String
            Dim dv As DataView
            Dim ttvMachine As TextToValue
            ' The eleven boxes are cleared and refilled together so they always list the same
            ' process values in the same order.
            cbxProcess_value.Items.Clear()
            cbxUpper_alarm_opc_record_link.Items.Clear()
            cbxUpper_alarm_opc_record_link1.Items.Clear()
            cbxUpper_limit_opc_record_link.Items.Clear()
            cbxUpper_limit_opc_record_link1.Items.Clear()
            cbxLower_alarm_opc_record_link.Items.Clear()
            cbxLower_alarm_opc_record_link1.Items.Clear()
            cbxLower_limit_opc_record_link.Items.Clear()
            cbxLower_limit_opc_record_link1.Items.Clear()
            cbxCpk_record_link.Items.Clear()
            cbxCp_record_link.Items.Clear()
            ' Every box starts with a placeholder carrying id -1, the same value used for a
            ' missing record_no, so -1 means no linked process value.
            cbxProcess_value.Items.Add(New TextToId(
                "<" & tlFensavo.Tl(580) & ">",
                -1))
            cbxUpper_alarm_opc_record_link.Items.Add(New TextToId(
                "<" & tlFensavo.Tl(580) & ">",
                -1))
            cbxUpper_alarm_opc_record_link1.Items.Add(New TextToId(
                "<" & tlFensavo.Tl(580) & ">",
                -1))
            cbxUpper_limit_opc_record_link.Items.Add(New TextToId(
                "<" & tlFensavo.Tl(580) & ">",
                -1))
            cbxUpper_limit_opc_record_link1.Items.Add(New TextToId(
                "<" & tlFensavo.Tl(580) & ">",
                -1))
            cbxLower_alarm_opc_record_link.Items.Add(New TextToId(
                "<" & tlFensavo.Tl(580) & ">",
                -1))
            cbxLower_alarm_opc_record_link1.Items.Add(New TextToId(
                "<" & tlFensavo.Tl(580) & ">",
                -1))
            cbxLower_limit_opc_record_link.Items.Add(New TextToId(
                "<" & tlFensavo.Tl(580) & ">",
                -1))
            cbxLower_limit_opc_record_link1.Items.Add(New TextToId(
                "<" & tlFensavo.Tl(580) & ">",
                -1))
            cbxCpk_record_link.Items.Add(New TextToId(
                "<" & tlFensavo.Tl(580) & ">",
                -1))
            cbxCp_record_link.Items.Add(New TextToId(
                "<" & tlFensavo.Tl(580) & ">",
                -1))
            If reload Then
                dsProcess_values = objwsAdmin.fensavo_get_process_values_sorted(StrCompany_id, StrCompany_key)
            End If
            If ds_is_valid(dsProcess_values) Then
                ' A DataView filters the cached table without changing it, so a later call with
                ' reload False can apply a different machine filter to the full data.
                dv = New DataView(dsProcess_values.Tables(0))
                ' With no machine selected nothing is added, and the boxes hold only their
                ' placeholders.
                If cbxMachine_id.SelectedItem IsNot Nothing Then
                    ttvMachine = cbxMachine_id.SelectedItem
                    If ttvMachine IsNot Nothing AndAlso ttvMachine.Value <> "<All>" Then
                        ' Single quotes are doubled for the RowFilter expression, so a machine id
                        ' A'1 gives machine_id = 'A''1' instead of breaking the filter.
                        dv.RowFilter = "machine_id = '" & Replace(ttvMachine.Value, "'", "''") & "'"
                    End If
                    ' ToTable copies only the rows that pass the filter, so the loop sees just the
                    ' chosen machine's values, or all of them for "<All>".
                    For Each dw As DataRow In dv.ToTable().Rows
                        ds = IIf(Not IsDBNull(dw.Item("parameter_name")), dw.Item("parameter_name"), "")
                        id = IIf(Not IsDBNull(dw.Item("record_no")), dw.Item("record_no"), -1)
                        opctype = IIf(Not IsDBNull(dw.Item("opc_type")), dw.Item("opc_type"), "")
                        ' Only rows with a record_no and an opc_type of exactly "Read/Write" are
                        ' listed; any other type, or a null one read as "", is skipped.
                        If id <> -1 And opctype = "Read/Write" Then
                            ' Each box gets its own TextToId instance with the same text and id,
                            ' unlike load_actions, which shares one set of items across four
                            ' boxes.
                            cbxProcess_value.Items.Add(New TextToId(
                                ds,
                                id))
                            cbxUpper_alarm_opc_record_link.Items.Add(New TextToId(
                                ds,
                                id))
                            cbxUpper_alarm_opc_record_link1.Items.Add(New TextToId(
                                ds,
                                id))
                            cbxUpper_limit_opc_record_link.Items.Add(New TextToId(
                                ds,
                                id))
                            cbxUpper_limit_opc_record_link1.Items.Add(New TextToId(
                                ds,
                                id))
                            cbxLower_alarm_opc_record_link.Items.Add(New TextToId(
                                ds,
                                id))
                            cbxLower_alarm_opc_record_link1.Items.Add(New TextToId(
                                ds,
                                id))
                            cbxLower_limit_opc_record_link.Items.Add(New TextToId(
                                ds,
                                id))
                            cbxLower_limit_opc_record_link1.Items.Add(New TextToId(
                                ds,
                                id))
                            cbxCpk_record_link.Items.Add(New TextToId(
                                ds,
                                id))
                            cbxCp_record_link.Items.Add(New TextToId(
                                ds,
                                id))
                        End If
                    Next
                End If

            End If
            cbxProcess_value.SelectedItem = -1
            cbxUpper_alarm_opc_record_link.SelectedItem = -1
            cbxUpper_alarm_opc_record_link1.SelectedItem = -1
            cbxUpper_limit_opc_record_link.SelectedItem = -1
            cbxUpper_limit_opc_record_link1.SelectedItem = -1
            cbxLower_alarm_opc_record_link.SelectedItem = -1
            cbxLower_alarm_opc_record_link1.SelectedItem = -1
            cbxLower_limit_opc_record_link.SelectedItem = -1
            cbxLower_limit_opc_record_link1.SelectedItem = -1
            cbxCpk_record_link.SelectedItem = -1
            cbxCp_record_link.SelectedItem = -1
        Catch ex As Exception
            logg("Exception in ucProcess_value_limits_admin - load_process_values, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as load_process_values, applied to the six alarm-code boxes; reload False
    ''' filters the dataset already held in dsAlarms again without a new service call.
    ''' </summary>
    Private Sub load_alarms(Optional reload As Boolean = True)
        Try
            Dim ds, code As String
            Dim dv As DataView
            Dim ttvMachine As TextToValue
            cbxUpper_alarm_alarm_code.Items.Clear()
            cbxUpper_limit_alarm_code.Items.Clear()
            cbxLower_alarm_alarm_code.Items.Clear()
            cbxLower_limit_alarm_code.Items.Clear()
            cbxCpk_alarm_code.Items.Clear()
            cbxCp_alarm_code.Items.Clear()
            cbxUpper_alarm_alarm_code.Items.Add(New TextToValue(
                "<" & tlFensavo.Tl(580) & ">",
                "<none>"))
            cbxUpper_limit_alarm_code.Items.Add(New TextToValue(
                "<" & tlFensavo.Tl(580) & ">",
                "<none>"))
            cbxLower_alarm_alarm_code.Items.Add(New TextToValue(
                "<" & tlFensavo.Tl(580) & ">",
                "<none>"))
            cbxLower_limit_alarm_code.Items.Add(New TextToValue(
                "<" & tlFensavo.Tl(580) & ">",
                "<none>"))
            cbxCpk_alarm_code.Items.Add(New TextToValue(
                "<" & tlFensavo.Tl(580) & ">",
                "<none>"))
            cbxCp_alarm_code.Items.Add(New TextToValue(
                "<" & tlFensavo.Tl(580) & ">",
                "<none>"))

            If reload Then
                dsAlarms = objwsAdmin.fensavo_get_machine_alarm_codes(StrCompany_id, StrCompany_key)
            End If
            If ds_is_valid(dsAlarms) Then
                dv = New DataView(dsAlarms.Tables(0))
                If cbxMachine_id.SelectedItem IsNot Nothing Then
                    ttvMachine = cbxMachine_id.SelectedItem
                    If ttvMachine IsNot Nothing AndAlso ttvMachine.Value <> "<All>" Then
                        ' Quotes are doubled as in load_process_values so machine ids containing
                        ' an apostrophe still filter correctly.
                        dv.RowFilter = "machine_id = '" & Replace(ttvMachine.Value, "'", "''") & "'"
                    End If
                    For Each dw As DataRow In dv.ToTable().Rows
                        ds = IIf(Not IsDBNull(dw.Item("alarm_description")), dw.Item("alarm_description"), "")
                        code = IIf(Not IsDBNull(dw.Item("alarm_code")), dw.Item("alarm_code"), "")
                        ' Rows without an alarm code are skipped; a missing description still
                        ' lists the code, shown as "code: " with nothing after it.
                        If Not String.IsNullOrEmpty(code) Then
                            cbxUpper_alarm_alarm_code.Items.Add(New TextToValue(
                                code & ": " & ds,
                                code))
                            cbxUpper_limit_alarm_code.Items.Add(New TextToValue(
                                code & ": " & ds,
                                code))
                            cbxLower_alarm_alarm_code.Items.Add(New TextToValue(
                                code & ": " & ds,
                                code))
                            cbxLower_limit_alarm_code.Items.Add(New TextToValue(
                                code & ": " & ds,
                                code))
                            cbxCpk_alarm_code.Items.Add(New TextToValue(
                                code & ": " & ds,
                                code))
                            cbxCp_alarm_code.Items.Add(New TextToValue(
                                code & ": " & ds,
                                code))
                        End If
                    Next
                End If
            End If
            cbxUpper_alarm_alarm_code.SelectedItem = "<none>"
            cbxUpper_limit_alarm_code.SelectedItem = "<none>"
            cbxLower_alarm_alarm_code.SelectedItem = "<none>"
            cbxLower_limit_alarm_code.SelectedItem = "<none>"
            cbxCpk_alarm_code.SelectedItem = "<none>"
            cbxCp_alarm_code.SelectedItem = "<none>"
        Catch ex As Exception
            logg("Exception in ucProcess_value_limits_admin - load_alarms, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Set bolAfter_save_new_record to True after saving a new record so that focus moves one row
    ''' further down than it was before the reload.
    ''' </summary>
    Private Sub load_limits(Optional bolAfter_save_new_record As Boolean = False)
        Try
            Dim ds As DataSet = objwsAdmin.fensavo_get_process_value_limits_16_1_1(StrCompany_id, StrCompany_key)
            ' Scroll position and focused row are read before the data source changes, because
            ' rebinding and restoring the layout reset them.
            Dim intTop As Integer = gvLimits.TopRowIndex
            Dim intFocused As Integer = gvLimits.FocusedRowHandle
            If ds_is_valid(ds) Then
                gcLimits.DataSource = ds.Tables(0)
                ' The saved layout is applied after binding, so its column settings act on the new
                ' table's columns.
                modShared.restore_xml_settings(gcLimits, lhLayout_handler, lhLayout_handler.function_name)
                gvLimits.TopRowIndex = intTop
                ' Example: if row handle 4 was focused and a new record was just saved, focus goes
                ' to 5; otherwise it returns to 4.
                gvLimits.FocusedRowHandle = intFocused + IIf(bolAfter_save_new_record, 1, 0)
            Else
                ' An invalid dataset clears the grid instead of leaving the previous rows on
                ' screen.
                gcLimits.DataSource = Nothing
            End If
            ' Captions are set on every call and in both branches, from each column's field name
            ' through the translation table loaded in the Load handler.
            For Each gc As DevExpress.XtraGrid.Columns.GridColumn In gvLimits.Columns
                gc.Caption = ttTranslate_table.translate(gc.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in ucProcess_value_limits_admin - load_limits, message: " & ex.Message)
        End Try
    End Sub

End Class
