' Fills the admin form's process-value editor with its option lists so that a record can be
' edited. The machine, stop-reason, scrap-reason and internal-activity lists come from web service
' calls made with StrCompany_id and StrCompany_key. The other lists are built from fixed codes
' paired with text from tlFensavo.Tl, and the special functions offered depend on StrCompany_id.
' Each list this method fills directly is cleared first, so running it again does not duplicate
' entries. An exception stops the filling at that point and is logged and reported to Bugsnag
' rather than passed to the caller.
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraCharts.Wizard
Imports DevExpress.XtraSpreadsheet.Commands
Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Alarm codes fetched during loading, kept at class level so they outlive this call rather
    ''' than being discarded with the locals.
    ''' </summary>
    Dim dsProcess_value_alarms As DataSet
    ''' <summary>
    ''' Filling runs top to bottom inside one Try, so a failing call leaves every later list as it
    ''' was. For example, if the machine list call throws, the stop-reason, special-function and
    ''' collect-type lists stay unfilled.
    ''' </summary>
    Private Sub load_process_values_admin()

        Dim ds As New DataSet()
        Dim dr As DataRow
        Dim StrId, StrValue As String
        Try

            ' The colour entries are loaded before the draw mode is switched, so the combo already
            ' holds its items when owner drawing takes effect.
            cmbProcess_values_livedata_color_load_colors()
            ' With OwnerDrawVariable the combo raises MeasureItem and DrawItem for each entry
            ' instead of drawing plain text, so entries can have their own height and look.
            cmbProcess_values_livedata_color.DrawMode = DrawMode.OwnerDrawVariable

            dsProcess_value_alarms = objwsAdmin.fensavo_get_machine_alarm_codes(StrCompany_id, StrCompany_key)

            ' Each machine entry is plain text in the form "object_no:object_description", for
            ' example "7:Press", so code that reads the selection has to split on the first colon
            ' to recover the number. The first machine is selected only when at least one row came
            ' back.
            ds = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)
            cbxProcess_values_machine_id.Items.Clear()
            For Each dr In ds.Tables(0).Rows
                cbxProcess_values_machine_id.Items.Add(dr("object_no") & ":" & dr("object_description"))
            Next
            If cbxProcess_values_machine_id.Items.Count > 0 Then cbxProcess_values_machine_id.SelectedIndex = 0

            ' Logging interval choices in seconds, each pairing the stored value with its shown
            ' text; "0" is shown as "None" rather than as a number.
            cbxNarrow_logging_intervall_seconds.Items.Clear()
            cbxNarrow_logging_intervall_seconds.Items.Add(New TextToValue("0", "None"))
            cbxNarrow_logging_intervall_seconds.Items.Add(New TextToValue("1", "1"))
            cbxNarrow_logging_intervall_seconds.Items.Add(New TextToValue("5", "5"))
            cbxNarrow_logging_intervall_seconds.Items.Add(New TextToValue("60", "60"))
            cbxNarrow_logging_intervall_seconds.Items.Add(New TextToValue("300", "300"))
            cbxNarrow_logging_intervall_seconds.Items.Add(New TextToValue("600", "600"))
            cbxNarrow_logging_intervall_seconds.SelectedItem = "60"

            ds = objws.fensavo_get_stop_reason_list(StrCompany_id, StrCompany_key)
            cbxStop_reason_for_trigger.Items.Clear()
            ' Rows missing either a stop code or a description are skipped. A row with stop_code
            ' "12" and stop_description "Tool change" becomes an entry with value "12" shown as
            ' "12: Tool change". IIf returns "" for a DBNull field, which the empty-string test
            ' then rejects.
            If ds_is_valid(ds) Then
                For Each dr In ds.Tables(0).Rows
                    StrId = IIf(IsDBNull(dr("stop_code")), "", dr("stop_code"))
                    StrValue = IIf(IsDBNull(dr("stop_description")), "", dr("stop_description"))
                    If Not String.IsNullOrEmpty(StrId) And Not String.IsNullOrEmpty(StrValue) Then
                        cbxStop_reason_for_trigger.Items.Add(New TextToValue(StrId, StrId & ": " & StrValue))
                    End If
                Next
            End If

            ' Both collector lists start with "-1" as their no-selection entry, followed by
            ' channels 1 to 8, and both default to "-1".
            cbxCollector_counter_value.Items.Clear()
            cbxCollector_io_value.Items.Clear()
            cbxCollector_counter_value.Items.Add(New TextToValue("-1", "<" & tlFensavo.Tl(833) & ">"))
            cbxCollector_io_value.Items.Add(New TextToValue("-1", "<" & tlFensavo.Tl(833) & ">"))
            For i As Integer = 1 To 8
                cbxCollector_counter_value.Items.Add(New TextToValue(i.ToString, i.ToString))
            Next
            For i As Integer = 1 To 8
                cbxCollector_io_value.Items.Add(New TextToValue(i.ToString, i.ToString))
            Next
            cbxCollector_counter_value.SelectedItem = "-1"
            cbxCollector_io_value.SelectedItem = "-1"

            ' Special-function IDs are not in list order, so they must be read from the selected
            ' entry, not from its position. Entry 0 is the none choice and is always first, which
            ' is why SelectedIndex 0 is used as the default below.
            cbxProcess_values_special_function.Items.Clear()
            cbxProcess_values_special_function.Items.Add(New TextToID(0, "<" & tlFensavo.Tl(833) & ">")) 'None
            ' Every conditional group in this list includes company id "1001", so that company is
            ' offered all the special functions, while other ids see only the group matching them
            ' plus the unconditional entries.
            If StrCompany_id = "1001" Or StrCompany_id = "5007" Then
                cbxProcess_values_special_function.Items.Add(New TextToID(1, tlFensavo.Tl(4414))) '"Rapportera Avvikelse/Skrot")
                cbxProcess_values_special_function.Items.Add(New TextToID(2, tlFensavo.Tl(4415))) '"Rapportera Belysning Av")
                cbxProcess_values_special_function.Items.Add(New TextToID(3, tlFensavo.Tl(4416))) '"Rapportera Belysning på")
                cbxProcess_values_special_function.Items.Add(New TextToID(4, tlFensavo.Tl(4424))) '"Skicka Belysningsarbete till jobbdatorer")
            End If
            cbxProcess_values_special_function.Items.Add(New TextToID(5, tlFensavo.Tl(5144))) '"Rapportera material startar")
            If StrCompany_id = "1001" Or StrCompany_id = "5011" Then
                cbxProcess_values_special_function.Items.Add(New TextToID(6, tlFensavo.Tl(4092))) '"Skicka ID-etikett till Wittra")
                cbxProcess_values_special_function.Items.Add(New TextToID(7, tlFensavo.Tl(5143))) '"Skicka kundspecifik Wittraetikett till Wittra")
                cbxProcess_values_special_function.Items.Add(New TextToID(19, "Receptrapport")) 'För wittra Case: 4630
                cbxProcess_values_special_function.Items.Add(New TextToID(BELVOZA_PRINT_PALLET_FLAG, "Pallflagga"))
            End If
            ' This group compares the result of real_or_test for the company id, not the raw id
            ' used by the other groups.
            If StrCompany_id = "1001" Or real_or_test(StrCompany_id) = "5072" Then
                cbxProcess_values_special_function.Items.Add(New TextToID(8, tlFensavo.Tl(5142))) '"Rapportera kassektion")
                cbxProcess_values_special_function.Items.Add(New TextToID(12, tlFensavo.Tl(5871)))
            End If
            If StrCompany_id = "5004" Or StrCompany_id = "1001" Then
                cbxProcess_values_special_function.Items.Add(New TextToID(9, tlFensavo.Tl(5141))) '"Rapportera full pall")
            End If
            If StrCompany_id = "1001" Or StrCompany_id = "5008" Then
                cbxProcess_values_special_function.Items.Add(New TextToID(10, tlFensavo.Tl(5140))) '"Rapportera status till Wittra")
            End If
            cbxProcess_values_special_function.Items.Add(New TextToID(11, tlFensavo.Tl(5387))) '"Status Telenet Excel")
            cbxProcess_values_special_function.Items.Add(New TextToID(13, tlFensavo.Tl(6540))) '"Närvaro")

            If StrCompany_id = "1001" Or StrCompany_id = "5079" Then
                ' If getting the text for an entry throws, the catch adds the same ID with a fixed
                ' label, so the function can still be chosen.
                Try
                    cbxProcess_values_special_function.Items.Add(New TextToID(SEND_ORDER_TO_BIZTALK_MODULE, tlFensavo.Tl(6877))) '"Order till Biztalk")
                Catch ex As Exception
                    cbxProcess_values_special_function.Items.Add(New TextToID(SEND_ORDER_TO_BIZTALK_MODULE, "Order till Biztalk"))
                End Try
                Try
                    cbxProcess_values_special_function.Items.Add(New TextToID(DRANOVIK_AGV_PRINT_MODULE, tlFensavo.Tl(7961))) 'Utskrift via AGV
                Catch ex As Exception
                    cbxProcess_values_special_function.Items.Add(New TextToID(DRANOVIK_AGV_PRINT_MODULE, "Utskrift via AGV"))
                End Try
                Try
                    cbxProcess_values_special_function.Items.Add(New TextToID(DRANOVIK_AGV_ORDER_MODULE, tlFensavo.Tl(7962))) 'Skicka Körande order till AGV
                Catch ex As Exception
                    cbxProcess_values_special_function.Items.Add(New TextToID(DRANOVIK_AGV_ORDER_MODULE, "Skicka körande order till AGV"))
                End Try
            End If

            If StrCompany_id = "1001" Or StrCompany_id = "5047" Then
                Try
                    cbxProcess_values_special_function.Items.Add(New TextToID(FRONT_EVO_LABEL_PRINTER, "Skriv ut från Front till EvoLabel"))
                Catch ex As Exception
                    cbxProcess_values_special_function.Items.Add(New TextToID(FRONT_EVO_LABEL_PRINTER, "Skriv ut från Front till EvoLabel"))
                End Try
                Try
                    cbxProcess_values_special_function.Items.Add(New TextToID(RALVIVO_CLEAR_PALLET_POSITION, "Rensa pall-position"))
                Catch ex As Exception
                    cbxProcess_values_special_function.Items.Add(New TextToID(RALVIVO_CLEAR_PALLET_POSITION, "Rensa pall-position"))
                End Try
                Try
                    cbxProcess_values_special_function.Items.Add(New TextToID(RALVIVO_FRONT_REPORT_PALLET, "Rapportera pall från Front"))
                Catch ex As Exception
                    cbxProcess_values_special_function.Items.Add(New TextToID(RALVIVO_FRONT_REPORT_PALLET, "Rapportera pall från Front"))
                End Try
                Try
                    cbxProcess_values_special_function.Items.Add(New TextToID(RALVIVO_FRONT_LOAD_PALLET_DATA, "Ladda pall till Front"))
                Catch ex As Exception
                    cbxProcess_values_special_function.Items.Add(New TextToID(RALVIVO_FRONT_LOAD_PALLET_DATA, "Ladda pall till Front"))
                End Try
            End If

            ' These entries are added for every company, whatever StrCompany_id is.
            cbxProcess_values_special_function.Items.Add(New TextToID(16, tlFensavo.Tl(7119))) 'Klocka/Tidrapportering
            cbxProcess_values_special_function.Items.Add(New TextToID(START_WORK_ORDER_FROM_CARD_NO_MODULE, tlFensavo.Tl(7471)))
            cbxProcess_values_special_function.Items.Add(New TextToID(START_WORK_ORDER_FROM_WORK_ORDER_NO_MODULE, tlFensavo.Tl(7472))) 'Starta arbetsorder från arbetsorderno
            cbxProcess_values_special_function.Items.Add(New TextToID(START_WORK_ORDER_FROM_PART_IN_PLANNING_MODULE, tlFensavo.Tl(7473))) 'Starta arbetsorder från artikel i planeringen
            If StrCompany_id = "1001" Or StrCompany_id = "5119" Then
                cbxProcess_values_special_function.Items.Add(New TextToID(20, "EuroMap")) '"EuroMap")
                Try
                    cbxProcess_values_special_function.Items.Add(New TextToID(21, tlFensavo.Tl(7272))) '"Verify empty container")
                Catch ex As Exception
                    cbxProcess_values_special_function.Items.Add(New TextToID(21, "Verify empty container"))
                End Try
                cbxProcess_values_special_function.Items.Add(New TextToID(FRONT_REPORT_QUANTITY, "Rapportera från Front till M3")) '"Från Front till M3")
            End If
            If StrCompany_id = "1001" Or StrCompany_id = "5062" Then
                cbxProcess_values_special_function.Items.Add(New TextToID(FRONT_PACKING_CELL_ORDER_MODULE, "Packcell Växjö - Ordrar")) '"Packcell Växjö")
                cbxProcess_values_special_function.Items.Add(New TextToID(FRONT_PACKING_CELL_PALLET_MODULE, "Packcell Växjö - Pall")) '"Packcell Växjö")
            End If
            cbxProcess_values_special_function.SelectedIndex = 0
            ' The box is only enabled when it holds more than the none entry.
            If cbxProcess_values_special_function.Items.Count = 1 Then
                cbxProcess_values_special_function.Enabled = False
            Else
                cbxProcess_values_special_function.Enabled = True
            End If

            ' Logging methods are stored as plain strings with the number before the colon; Narrow
            ' is the default.
            cbxProcess_values_logging_method.Items.Clear()
            cbxProcess_values_logging_method.Items.Add("1:Wide")
            cbxProcess_values_logging_method.Items.Add("2:Narrow")
            cbxProcess_values_logging_method.SelectedItem = "2:Narrow"

            ' OPC access direction, plain strings with "Read" as the default.
            cbxProcess_values_opc_type_value.Items.Clear()
            cbxProcess_values_opc_type_value.Items.Add("Read")
            cbxProcess_values_opc_type_value.Items.Add("Read/Write")
            cbxProcess_values_opc_type_value.Items.Add("Write")
            cbxProcess_values_opc_type_value.SelectedItem = "Read"

            ' Narrow logging starts enabled, matching the "2:Narrow" default chosen above.
            cbxEnable_narrow_logging.Checked = True

            ' Setting Checked to True and then False makes the box change state at least once
            ' whatever its prior value, so a CheckedChanged handler runs and the box always ends
            ' unchecked.
            cbxOpc_item_log_trigger.Checked = True
            cbxOpc_item_log_trigger.Checked = False

            cbxMachine_log_trigger.Checked = True
            cbxMachine_log_trigger.Checked = False

            ' These two helpers run after the logging and trigger defaults are set and before the
            ' scrap-reason lists are built.
            process_values_load_value_group()
            process_values_load_sql_data_sources()

            ' Both scrap lists get identical entries: "none" first, then one "code: description"
            ' entry per row. Both default to index 0, so "none" stays selected even when the call
            ' returns nothing valid.
            ds = objws.fensavo_get_object_scrap_reason_2_2(StrCompany_id, StrCompany_key)
            cbxScrap_reason_for_trigger.Items.Clear()
            cbxScrap_reason_for_trigger.Items.Add(New TextToValue("none", tlFensavo.Tl(833))) 'None

            cbxScrap_reason_for_trigger_setup.Items.Clear()
            cbxScrap_reason_for_trigger_setup.Items.Add(New TextToValue("none", tlFensavo.Tl(833))) 'None

            If ds_is_valid(ds) = True Then
                For Each dr In ds.Tables(0).Rows
                    cbxScrap_reason_for_trigger.Items.Add(New TextToValue(dr("code"), dr("code") + ": " + dr("description")))

                    cbxScrap_reason_for_trigger_setup.Items.Add(New TextToValue(dr("code"), dr("code") + ": " + dr("description")))
                Next
            End If
            cbxScrap_reason_for_trigger.SelectedIndex = 0

            cbxScrap_reason_for_trigger_setup.SelectedIndex = 0

            ' No entries are added to this list here, so the "Default" selection relies on items
            ' placed in it elsewhere.
            cbxRequested_data_type.SelectedItem = "Default"

            ' Collect types use lowercase keys such as "opc-ua" or "http_request" as stored values
            ' and show a separate label; "none" is one ordinary entry in the middle of the list,
            ' and "opc" is the default.
            cbxProcess_value_collect_type.Items.Clear()
            cbxProcess_value_collect_type.Items.Add(New TextToValue("arithmetic", tlFensavo.Tl(5720)))
            cbxProcess_value_collect_type.Items.Add(New TextToValue("clone", tlFensavo.Tl(6152)))
            cbxProcess_value_collect_type.Items.Add(New TextToValue("compare", tlFensavo.Tl(4287)))
            cbxProcess_value_collect_type.Items.Add(New TextToValue("constant", tlFensavo.Tl(4501))) 'Konstant 
            cbxProcess_value_collect_type.Items.Add(New TextToValue("cp", "CP"))
            cbxProcess_value_collect_type.Items.Add(New TextToValue("cpk", "CPK"))
            cbxProcess_value_collect_type.Items.Add(New TextToValue("csv", tlFensavo.Tl(4283)))
            cbxProcess_value_collect_type.Items.Add(New TextToValue("filerow", tlFensavo.Tl(6338))) 'Filrad
            cbxProcess_value_collect_type.Items.Add(New TextToValue("expression", tlFensavo.Tl(4317)))
            cbxProcess_value_collect_type.Items.Add(New TextToValue("http_request", tlFensavo.Tl(7045))) 'Http Request
            cbxProcess_value_collect_type.Items.Add(New TextToValue("interval", tlFensavo.Tl(1338))) 'Intervall
            cbxProcess_value_collect_type.Items.Add(New TextToValue("none", "<" & tlFensavo.Tl(4475) & ">")) '"Ingen")

            cbxProcess_value_collect_type.Items.Add(New TextToValue("opc", tlFensavo.Tl(4125))) '"DA Opc")
            cbxProcess_value_collect_type.Items.Add(New TextToValue("opc-ua", tlFensavo.Tl(5333))) '"OPC-UA")
            cbxProcess_value_collect_type.Items.Add(New TextToValue("sql", tlFensavo.Tl(4126))) '"Sql")
            cbxProcess_value_collect_type.Items.Add(New TextToValue("status", tlFensavo.Tl(601))) '"Statusvärde")
            cbxProcess_value_collect_type.Items.Add(New TextToValue("stop_reason", tlFensavo.Tl(168))) '"Stopporsak")
            cbxProcess_value_collect_type.Items.Add(New TextToValue("udp", tlFensavo.Tl(4332))) '"UDP")
            cbxProcess_value_collect_type.Items.Add(New TextToValue("wittra", tlFensavo.Tl(6678))) '"Wittra")
            cbxProcess_value_collect_type.Items.Add(New TextToValue("csv-reader", tlFensavo.Tl(6105))) ' csv Reader")
            cbxProcess_value_collect_type.Items.Add(New TextToValue("mqtt", "MqTT"))
            cbxProcess_value_collect_type.SelectedItem = "opc"

            ' The data-location editor is only emptied here; nothing is added to it in this
            ' method.
            cbeWittra_data_location.Properties.Items.Clear()

            ' Scrap type 0 marks a value as not scrap and 1 as scrap, with 0 as the default.
            cbxProcess_value_scrap_type.Items.Clear()
            cbxProcess_value_scrap_type.Items.Add(New TextToValue(0, tlFensavo.Tl(4338))) 'Inte skrot
            cbxProcess_value_scrap_type.Items.Add(New TextToValue(1, tlFensavo.Tl(4339))) 'Skrot
            cbxProcess_value_scrap_type.SelectedItem = "0"

            ' Subscription types 0 to 8 are stored as numbers, with 0 as the default.
            cbxProcess_value_subscription_type.Items.Clear()
            cbxProcess_value_subscription_type.Items.Add(New TextToValue(0, tlFensavo.Tl(4334))) '"None")
            cbxProcess_value_subscription_type.Items.Add(New TextToValue(1, tlFensavo.Tl(4469))) '"Bool_to_Bool")
            cbxProcess_value_subscription_type.Items.Add(New TextToValue(2, tlFensavo.Tl(4470))) '"Bool_to_Value")
            cbxProcess_value_subscription_type.Items.Add(New TextToValue(3, tlFensavo.Tl(4471))) '"ASCII-Value")
            cbxProcess_value_subscription_type.Items.Add(New TextToValue(4, "HEX-String"))
            cbxProcess_value_subscription_type.Items.Add(New TextToValue(5, tlFensavo.Tl(1584))) '"Value_Bool_to_Bool")
            cbxProcess_value_subscription_type.Items.Add(New TextToValue(6, tlFensavo.Tl(6113))) 'Bool_to_Decimal
            cbxProcess_value_subscription_type.Items.Add(New TextToValue(7, "HEX-Dec"))
            cbxProcess_value_subscription_type.Items.Add(New TextToValue(8, tlFensavo.Tl(7533)))
            cbxProcess_value_subscription_type.SelectedItem = "0"

            ' Text encodings used to parse UDP data, stored as lowercase keys, defaulting to
            ' "ascii".
            cmbProcess_values_udp_parse_type.Items.Clear()
            cmbProcess_values_udp_parse_type.Items.Add(New TextToValue("ascii", "ASCII"))
            cmbProcess_values_udp_parse_type.Items.Add(New TextToValue("unicode", "UNICODE"))
            cmbProcess_values_udp_parse_type.Items.Add(New TextToValue("utf8", "UTF-8"))
            cmbProcess_values_udp_parse_type.SelectedItem = "ascii"

            ' Compare operators carry IDs 0 to 3 in list order: equal, not equal, greater than,
            ' less than.
            cbxProcess_values_compare_type.Items.Clear()
            cbxProcess_values_compare_type.Items.Add(New TextToID(0, "="))
            cbxProcess_values_compare_type.Items.Add(New TextToID(1, "<>"))
            cbxProcess_values_compare_type.Items.Add(New TextToID(2, ">"))
            cbxProcess_values_compare_type.Items.Add(New TextToID(3, "<"))
            cbxProcess_values_compare_type.SelectedItem = 0

            ' Arithmetic IDs do not follow list order: "/" carries ID 3 yet comes third, and "*"
            ' carries ID 2 yet comes last. The ID, not the position, identifies the operation.
            cbxProcess_values_arithmetic_type.Properties.Items.Clear()
            cbxProcess_values_arithmetic_type.Properties.Items.Add(New TextToID(0, "+"))
            cbxProcess_values_arithmetic_type.Properties.Items.Add(New TextToID(1, "-"))
            cbxProcess_values_arithmetic_type.Properties.Items.Add(New TextToID(3, "/"))
            cbxProcess_values_arithmetic_type.Properties.Items.Add(New TextToID(2, "*"))
            cbxProcess_values_arithmetic_type.SelectedItem = 0

            ' Alarm trigger states carry IDs 0, 2, 1 in list order, so "In Unknown State" is ID 1
            ' although it is shown last.
            cbxProcess_value_alarm_trigger_compare_type.Items.Clear()
            cbxProcess_value_alarm_trigger_compare_type.Items.Add(New TextToID(0, tlFensavo.Tl(4127))) '"Not in alarm state")
            cbxProcess_value_alarm_trigger_compare_type.Items.Add(New TextToID(2, tlFensavo.Tl(4128))) '"In Alarm State")
            cbxProcess_value_alarm_trigger_compare_type.Items.Add(New TextToID(1, tlFensavo.Tl(4129))) '"In Unknown State")
            cbxProcess_value_alarm_trigger_compare_type.SelectedItem = 0

            ' Deactivated activities are requested too, so records that refer to an activity that
            ' has since been turned off can still show it.
            Dim include_deactivated = True
            ds = objwsAdmin.fensavo_get_internal_activities_all(StrCompany_id, StrCompany_key, include_deactivated)
            cmbInternal_activity.Items.Clear()
            ' "-1" is the none entry. Rows with a null or empty description are skipped, and
            ' record_no is converted to Integer for the ID; the none entry keeps the count above
            ' zero, so index 0 is always selected.
            cmbInternal_activity.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(833) & ">")) 'None
            If ds_is_valid(ds) Then
                For Each dr In ds.Tables(0).Rows
                    If Not IsDBNull(dr("description")) AndAlso dr("description").ToString <> "" Then
                        cmbInternal_activity.Items.Add(New TextToID(CInt(dr("record_no")), CStr(dr("description"))))
                    End If
                Next
            End If
            If cmbInternal_activity.Items.Count > 0 Then cmbInternal_activity.SelectedIndex = 0

            ' Called last, after every list above has been filled and given its default.
            load_process_value_compare_process_record()
        Catch ex As Exception
            ' The error is written to the log, left as a breadcrumb and sent to Bugsnag, and is
            ' not rethrown, so the form stays open with whatever lists were filled before the
            ' failure.
            logg("Errors occurred in frmAdmin - load_process_values_admin, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_process_values_admin", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub
End Class
