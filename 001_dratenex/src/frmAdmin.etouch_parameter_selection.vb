' Fills the selection lists of the eTouch parameter panel on the admin form, resets that panel's
' inputs to their defaults, and handles its save button. The loader gets lookup data from
' web-service calls: languages, cabins, stop reasons, smart slides, dashboards and report layouts.
' It also adds fixed coded options written as "code : translated text". A failed lookup is either
' shown in a message box followed by disable_form, or only logged and reported, and in both cases
' loading goes on with the next list. The reset routine relies on the loader having run first,
' because it picks defaults by value and index from lists built there. After a successful save the
' panel is reset and the parameter grid reloaded.
Imports dratenex.modCategories
Imports dratenex.modShared
Imports dratenex.modTranslation_Fensavo
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting.Native
Imports Microsoft.Office.Interop
Imports System.ComponentModel
Imports System.Data

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The whole load sits in one outer Try, and several inner Try blocks let the remaining lists
    ''' load when one lookup fails. An error that escapes the inner blocks skips every list after
    ''' it, and it is logged with the last progress marker. The Finally block puts the service
    ''' timeout back to the value read before anything changed.
    ''' </summary>
    Private Sub load_etouch_parameter_selection()
        'This procedure loads the setting possibilities. Meaning the distinct setting that
        'we can have for different setting, on top of this we will set all the companies values

        Dim OldTimeout As Integer = objws.Timeout()
        ' This progress marker is written into the error logs. It is set to "19" before the
        ' printer options and to "21" before the layout request, so a logged value shows roughly
        ' how far the load got.
        Dim StrProgress As String = ""
        Try

            ' When BolProxy is set, objws is replaced with a new proxy before the timeout is
            ' changed. The same swap is repeated before later groups of service calls.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ' The timeout applies to the objws calls below. OldTimeout was read from the object in
            ' use before any proxy swap and is written back in the Finally block.
            objws.Timeout() = 30000

            ' Load active machines
            get_machine_list(cmbeTouch_parameters_machine_id, "", False)

            'fill if we should use value
            cmbeTouch_parameters_order_qty_calc.Items.Clear()
            ' The items are plain strings, and their order gives them codes 1 to 3.
            cmbeTouch_parameters_order_qty_calc.Items.Add("1 : " & tlFensavo.Tl(7107))
            cmbeTouch_parameters_order_qty_calc.Items.Add("2 : " & tlFensavo.Tl(7108))
            cmbeTouch_parameters_order_qty_calc.Items.Add("3 : " & tlFensavo.Tl(7109))
            ' The default is picked by building the identical string again. Any change to the
            ' prefix or translation id in the Add lines above must also be made here, or nothing
            ' gets selected.
            cmbeTouch_parameters_order_qty_calc.SelectedItem = "2 : " & tlFensavo.Tl(7108)

            'fill call method
            cmbeTouch_parameters_status_method.Items.Clear()
            ' These two choices are fixed and not translated.
            cmbeTouch_parameters_status_method.Items.Add("WS")
            cmbeTouch_parameters_status_method.Items.Add("TCP")
            cmbeTouch_parameters_status_method.SelectedItem = "WS"

            ' i is a running row index that the later DataRow loops reuse. Each of those loops
            ' resets it to 0 before it starts.
            Dim i = 0
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            'translate the special function descriptions
            objws.fensavo_get_translated_specialfunction_descriptions(StrCompany_id, StrCompany_key, usFensavo.Lang_code)

            'fill green card printer selection
            If fill_printer_list(1, Nothing, cmbeTouch_parameters_green_card_printer) = False Then
                ' A failure to fill a printer list is only logged, and the load continues with the
                ' next list.
                logg("Unable to load [cmbeTouch_parameters_green_card_printer] in frmAdmin - load_etouch_parameter_selection")
            End If

            'fill red card printer selection
            If fill_printer_list(2, Nothing, cmbeTouch_parameters_red_card_printer) = False Then
                logg("Unable to load [cmbeTouch_parameters_red_card_printer] in frmAdmin - load_etouch_parameter_selection")
            End If

            'fill pallet flag card printer selection
            If fill_printer_list(3, Nothing, cmbeTouch_parameters_pallet_flag_print) = False Then
                logg("Unable to load [cmbeTouch_parameters_pallet_flag_print] in frmAdmin - load_etouch_parameter_selection")
            End If

            'fill op card printer selection
            If fill_printer_list(3, Nothing, cmbeTouch_parameters_op_card_printer) = False Then
                logg("Unable to load [cmbeTouch_parameters_pallet_flag_print] in frmAdmin - load_etouch_parameter_selection")
            End If

            'fill palletflag printer selection
            If Not fill_printer_list(0, Nothing, Nothing, cbxPalletflag_printer_2) Then
                ' For the last two printer lists the first argument is 0, and the control goes in
                ' the fourth parameter instead of the third.
                logg("Unable to load [cmbeTouch_parameters_pallet_flag_print] in frmAdmin - load_etouch_parameter_selection")
            End If

            'fill document/letter printer selection
            If Not fill_printer_list(0, Nothing, Nothing, cbxeTouch_parameters_document_printer) Then
                logg("Unable to load [cbxeTouch_parameters_document_printer] in frmAdmin - load_etouch_parameter_selection")
            End If

            'fill the existing option for goods (allow, force)
            cmbeTouch_parameters_enter_good.Items.Clear()
            ' The goods list and the scrap list below use the same three codes 0 to 2 and the same
            ' translation ids. Neither list gets a default selection here.
            cmbeTouch_parameters_enter_good.Items.Add("0 : " & tlFensavo.Tl(580)) 'not allowed
            cmbeTouch_parameters_enter_good.Items.Add("1 : " & tlFensavo.Tl(579)) 'allowed
            cmbeTouch_parameters_enter_good.Items.Add("2 : " & tlFensavo.Tl(578)) 'forced

            'fill the existing option for scrap (allow, force)
            cmbeTouch_parameters_enter_scrap.Items.Clear()
            cmbeTouch_parameters_enter_scrap.Items.Add("0 : " & tlFensavo.Tl(580)) 'not allowed
            cmbeTouch_parameters_enter_scrap.Items.Add("1 : " & tlFensavo.Tl(579)) 'allowed
            cmbeTouch_parameters_enter_scrap.Items.Add("2 : " & tlFensavo.Tl(578)) 'forced

            'fill the possible printer options
            StrProgress = "19"
            ' Printer option codes run from 0 to 10. Only 0 and 1 have translated text, so the
            ' others show just their number.
            cmbeTouch_parameters_printer_option.Items.Clear()
            cmbeTouch_parameters_printer_option.Items.Add("0 : " & tlFensavo.Tl(580))
            cmbeTouch_parameters_printer_option.Items.Add("1 : " & tlFensavo.Tl(579))
            cmbeTouch_parameters_printer_option.Items.Add("2 : ")
            cmbeTouch_parameters_printer_option.Items.Add("3 : ")
            cmbeTouch_parameters_printer_option.Items.Add("4 : ")
            cmbeTouch_parameters_printer_option.Items.Add("5 : ")
            cmbeTouch_parameters_printer_option.Items.Add("6 : ")
            cmbeTouch_parameters_printer_option.Items.Add("7 : ")
            cmbeTouch_parameters_printer_option.Items.Add("8 : ")
            cmbeTouch_parameters_printer_option.Items.Add("9 : ")
            cmbeTouch_parameters_printer_option.Items.Add("10 : ")

            'fill available language code
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            'Fill language code
            Dim dseLocal As DataSet = objwsAdmin.fensavo_get_language(StrCompany_id, StrCompany_key)
            ' Each language item is a TextToValue object. Its value is the sys_language code and
            ' its text is "code : description".
            cmbeTouch_parameters_lang_code.Items.Clear()
            i = 0

            ' If filling fails, for example because a table or column is missing from the returned
            ' DataSet, a message is shown and disable_form gets the exception text. The load then
            ' continues.
            Try

                For Each dtrTemp As DataRow In dseLocal.Tables("sys_language").Rows
                    ' Rows are read through Rows(i) rather than through dtrTemp. This stays in
                    ' step because i is incremented once per row.
                    cmbeTouch_parameters_lang_code.Items.Add(New TextToValue(dseLocal.Tables("sys_language").Rows(i).Item("code"), dseLocal.Tables("sys_language").Rows(i).Item("code") & " : " & dseLocal.Tables("sys_language").Rows(i).Item("description")))
                    i += 1
                Next

            Catch ex As Exception

                'Error filling datable,
                MsgBox(tlFensavo.Tl(2188) & "[cmbeTouch_parameters_lang_code]." & vbCrLf &
                      tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                disable_form(ex.Message)
            End Try
            cmbeTouch_parameters_lang_code.SelectedItem = "SWE : Swedish"

            'fill prepare_code
            If Not get_stopreason_list(cmbeTouch_parameters_prepare_code, "code_order") Then
                'Error filling datable,
                MsgBox(tlFensavo.Tl(2188) & "[cmbeTouch_parameters_prepare_code]." & vbCrLf &
                            tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                ' Here disable_form is called without a message, unlike the Catch blocks, which
                ' pass ex.Message.
                disable_form()
            End If
            'cmbeTouch_parameters_prepare_code_beyond
            get_stopreason_list(cmbeTouch_parameters_prepare_code_beyond, "code_order", False, True)

            ' The prepare-code list starts with no selection and the "beyond" list starts on "-".
            ' empty_eTouch_parameters applies the same two defaults.
            cmbeTouch_parameters_prepare_code.SelectedIndex = -1
            cmbeTouch_parameters_prepare_code_beyond.SelectedItem = "-"

            'fill consumption code
            If usAdmin.Consumption_tool Then
                ' The cabin list is filled only when usAdmin.Consumption_tool is on, and otherwise
                ' it is just cleared. Its first item is translated text with no code prefix,
                ' followed by one "tool_cabin_id : description" item per row.
                cmbeTouch_parameters_consumption_tool_cabin.Items.Clear()
                cmbeTouch_parameters_consumption_tool_cabin.Items.Add(tlFensavo.Tl(833))
                i = 0

                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If
                ' This service call sits outside the Try below. If the call itself throws, the
                ' outer Catch handles it and every list after this one is skipped.
                Dim dseLocal2 As DataSet = objws.fensavo_get_cabin_list(StrCompany_id, StrCompany_key)
                Try
                    For Each dtrTemp As DataRow In dseLocal2.Tables("object_consumption_tool_cabin").Rows
                        cmbeTouch_parameters_consumption_tool_cabin.Items.Add(dseLocal2.Tables("object_consumption_tool_cabin").Rows(i).Item("tool_cabin_id") & " : " & dseLocal2.Tables("object_consumption_tool_cabin").Rows(i).Item("description"))
                        i += 1
                    Next
                Catch ex As Exception

                    'Error filling datable,
                    MsgBox(tlFensavo.Tl(2188) & "[cmbeTouch_parameters_consumption_tool_cabin]." & vbCrLf &
                          tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                    disable_form()
                End Try
            Else
                cmbeTouch_parameters_consumption_tool_cabin.Items.Clear()
            End If

            'fill pallet flag scrap code
            If get_scrapreason_list_etouch(cmbeTouch_parameters_pallet_flag_scrap_code) = False Then
                'Error filling datable,
                MsgBox(tlFensavo.Tl(2188) & "[cmbeTouch_parameters_pallet_flag_scrap_code]." & vbCrLf &
                            tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                disable_form()
            End If

            'eTouch scrap_transaction
            cmbeTouch_parameters_scrap_transaction.Items.Clear()
            ' There are two scrap transaction codes, 0 and 1. Index 1 is preselected, while
            ' empty_eTouch_parameters clears this list to -1.
            cmbeTouch_parameters_scrap_transaction.Items.Add("0 : " & tlFensavo.Tl(1185))
            cmbeTouch_parameters_scrap_transaction.Items.Add("1 : " & tlFensavo.Tl(1186))
            cmbeTouch_parameters_scrap_transaction.SelectedIndex = 1
            cmbeTouch_parameters_scrap_transaction.Refresh()

            'fill cmbeTouch_parameters_predefined_stop_reason
            If Not get_stopreason_list(cmbeTouch_parameters_predefined_stop_reason, "code_order") Then
                'Error filling datable,
                MsgBox(tlFensavo.Tl(2188) & "[cmbeTouch_parameters_predefined_stop_reason]." & vbCrLf &
                        tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                disable_form()
            End If
            ' The selection is cleared after filling, so no predefined stop reason starts out
            ' chosen.
            cmbeTouch_parameters_predefined_stop_reason.SelectedIndex = -1

            'fill stop order code
            i = 0
            cmbeTouch_parameters_stop_order_code.SelectedIndex = -1
            ' The first entry is translated text with no code. It is followed by "stop_code :
            ' stop_description" for each row of object_stop_reasons.
            cmbeTouch_parameters_stop_order_code.Items.Add(tlFensavo.Tl(580))
            ' This call is outside the Try below. A failing call goes to the outer Catch and skips
            ' all the lists after this one.
            Dim dst As DataSet = objws.fensavo_get_all_stop_reason_list_3_0_N(StrCompany_id, StrCompany_key, "")

            Try
                For Each dtrTemp As DataRow In dst.Tables("object_stop_reasons").Rows
                    cmbeTouch_parameters_stop_order_code.Items.Add(dst.Tables("object_stop_reasons").Rows(i).Item("stop_code") & " : " & dst.Tables("object_stop_reasons").Rows(i).Item("stop_description"))
                    i += 1
                Next

            Catch ex As Exception
                'Error filling datable,
                MsgBox(tlFensavo.Tl(2188) & "[cmbeTouch_parameters_stop_order_code]." & vbCrLf &
                      tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                disable_form(ex.Message)
            End Try

            'fill default group by
            cmbeTouch_parameters_default_group_by.Items.Clear()
            ' Group-by items use "n: " with no space before the colon, unlike the other lists. The
            ' default on the last line must be written in the same form to match.
            cmbeTouch_parameters_default_group_by.Items.Add("1: " & tlFensavo.Tl(2))
            cmbeTouch_parameters_default_group_by.Items.Add("2: " & tlFensavo.Tl(332))
            cmbeTouch_parameters_default_group_by.Items.Add("3: " & tlFensavo.Tl(331))
            cmbeTouch_parameters_default_group_by.SelectedItem = "1: " & tlFensavo.Tl(2)

            'fill internal activity alternative User
            Try
                ' Any exception from load_user_in_combobox shows a message and passes its text to
                ' disable_form.
                load_user_in_combobox(cmbeTouch_parameters_internal_activity_user, True)
            Catch ex As Exception
                'Error filling combobox,
                MsgBox(tlFensavo.Tl(2188) & "[cmbeTouch_parameters_internal_activity_user]." & vbCrLf &
                      tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                disable_form(ex.Message)
            End Try

            'fill default smart slide
            cbxDefault_smart_slide.Items.Clear()
            cbxDefault_smart_slide.Items.Add(New TextToValue("<none>", "<" & tlFensavo.Tl(580) & ">"))
            Try
                Dim dstMixedSlides As DataSet

                dstMixedSlides = objwsAdmin.fensavo_get_mixed_slides(StrCompany_id, StrCompany_key)
                If ds_is_valid(dstMixedSlides) Then
                    For Each dr As DataRow In dstMixedSlides.Tables(0).Rows
                        If Not IsDBNull(dr("slide_description")) AndAlso Not IsDBNull(dr("slide_id")) AndAlso
                            Not String.IsNullOrEmpty(dr("slide_description").ToString) Then
                            cbxDefault_smart_slide.Items.Add(New TextToValue(dr("slide_id").ToString, dr("slide_description").ToString))
                        End If

                    Next
                End If
            Catch ex As Exception

            End Try
            ' empty_eTouch_parameters uses this same call to reset the list.
            cbxDefault_smart_slide.SelectedItem = "<none>"


            ' Fill available Dashboards
            Try
                ' Each dashboard item takes record_no as its value and dashboard_name as its text.
                ' Rows with a null or empty name are skipped.
                Dim dstDashboards As New DataSet
                dstDashboards = objws.fensavo_get_dashboard_list(StrCompany_id, StrCompany_key)
                cbxeTouch_DB_homepage.Items.Clear()
                If ds_is_valid(dstDashboards) Then
                    For Each dr As DataRow In dstDashboards.Tables(0).Rows
                        If Not IsDBNull(dr("dashboard_name")) AndAlso dr("dashboard_name").ToString <> "" Then

                            cbxeTouch_DB_homepage.Items.Add(New TextToValue(CStr(dr("record_no")), CStr(dr("dashboard_name"))))
                        End If
                    Next
                End If
            Catch ex As Exception
                ' A dashboard failure is logged and reported but never shown to the user.
                logg("Errors occurred in frmAdmin, load_eTouch_parameterlist, trying to load available dashboards, message : " & ex.Message)
                LeaveBreadCrumbs("Errors occurred frmAdmin - load_eTouch_parameterlist")
                bugsnagClient.Notify(ex)
            End Try

            'all combo are loaded
            lbleTouch_parameters_head.Text = tlFensavo.Tl(336)

            'empty and disable the screen
            btneTouch_parameters_cancel.Focus()
            intRecord_no = -1

            'load layout name
            StrProgress = "21"
            ' The layout request asks get_report_settings for report "pallet_flag" with an empty
            ' user name. The result goes into dseTouch_layouts, a form field that both layout
            ' lists below read.
            Dim str_report_name As String = "pallet_flag"
            Dim str_user_name As String = ""

            Try
                ' A request object names the server function, takes named parameters through
                ' AddValue, and returns its data through Execute.
                Dim sendData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_report_settings)
                Dim retData As New FensavoReturnData

                'Add parameters
                sendData.AddValue("user_name", str_user_name)
                sendData.AddValue("report_name", str_report_name)

                ' Execute function
                retData = sendData.Execute()
                ' Get the dataset with result
                dseTouch_layouts = retData.GetReturnValue
            Catch ex As Exception
                ' If the request fails, dseTouch_layouts keeps whatever it held before, and both
                ' lists below are built from that.
                logg("Error load_eTouch_parameterslist, " & vbCrLf & "Progress : " & StrProgress)
                LeaveBreadCrumbs("Errors occurred frmAdmin - load_eTouch_parameterlist 2")
                bugsnagClient.Notify(ex)
            End Try

            Try
                Dim record_no As Integer
                Dim description As String

                cmbeTouch_parameters_layout.Items.Clear()
                ' The placeholder has ID -1. Only rows with a non-empty setting_name and a
                ' record_no of 0 or more are added, so -1 can only mean no layout. For rows
                ' (5,"A"), (-2,"B") and (7,null), the items are -1 placeholder and 5 "A".
                cmbeTouch_parameters_layout.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(1032) & ">"))

                'if valid ds
                If ds_is_valid(dseTouch_layouts) Then
                    For Each dr As DataRow In dseTouch_layouts.Tables(0).Rows
                        ' record_no is converted from the row value implicitly. A null value
                        ' throws, and the Catch then stops filling this list.
                        record_no = dr("record_no")
                        description = IIf(IsDBNull(dr("setting_name")), "", dr("setting_name"))
                        ' And evaluates both sides, but both are already computed values here, so
                        ' nothing extra runs.
                        If Not String.IsNullOrEmpty(description) And record_no >= 0 Then
                            cmbeTouch_parameters_layout.Items.Add(New TextToID(record_no, description))
                        End If
                    Next
                End If
            Catch ex As Exception
                logg("Error load_eTouch_parameterslist, " & vbCrLf & "Progress : " & StrProgress)
                LeaveBreadCrumbs("Errors occurred frmAdmin - load_eTouch_parameterlist 3")
                bugsnagClient.Notify(ex)
            End Try

            ' The placeholder was added above, so this normally selects it unless the Clear or Add
            ' threw.
            If cmbeTouch_parameters_layout.Items.Count > 0 Then
                cmbeTouch_parameters_layout.SelectedIndex = 0
            End If

            ' The grid column whose caption equals translation 1 is pinned to the left, so it
            ' stays visible while the grid scrolls sideways.
            For Each col As GridColumn In gvEtouch_parameters.Columns
                If col.Caption = tlFensavo.Tl(1) Then
                    col.Fixed = FixedStyle.Left
                End If
            Next

            ' This applies the same filter to the same dseTouch_layouts as above, so both layout
            ' lists offer the same choices.
            Try
                Dim record_no As Integer
                Dim description As String

                cmbeTouch_parameters_label_layout.Items.Clear()
                cmbeTouch_parameters_label_layout.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(1032) & ">"))

                'if valid ds
                If ds_is_valid(dseTouch_layouts) Then
                    For Each dr As DataRow In dseTouch_layouts.Tables(0).Rows
                        record_no = dr("record_no")
                        description = IIf(IsDBNull(dr("setting_name")), "", dr("setting_name"))
                        If Not String.IsNullOrEmpty(description) And record_no >= 0 Then
                            cmbeTouch_parameters_label_layout.Items.Add(New TextToID(record_no, description))
                        End If
                    Next
                End If
            Catch ex As Exception
                logg("Error load_eTouch_parameterslist, " & vbCrLf & "Progress : " & StrProgress)
                LeaveBreadCrumbs("Errors occurred frmAdmin - load_eTouch_parameterlist 3")
                bugsnagClient.Notify(ex)
            End Try

            If cmbeTouch_parameters_label_layout.Items.Count > 0 Then
                cmbeTouch_parameters_label_layout.SelectedIndex = 0
            End If

        Catch ex As Exception
            ' Any error not caught by an inner block ends up here. Lists after the failing step
            ' are left as they were.
            logg("Error load_eTouch_parameterslist, " & ex.Message() & vbCrLf & "Progress : " & StrProgress)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_eTouch_parameterlist 4")
            bugsnagClient.Notify(ex)
        Finally
            ' This runs after both success and failure, so the 30000 timeout never outlives this
            ' load.
            objws.Timeout() = OldTimeout
        End Try

    End Sub

    Private Sub empty_eTouch_parameters()
        txteTouch_parameters_first_piece_code.Text = ""
        txteTouch_parameters_IP_address.Text = ""
        txteTouch_parameters_ort_code.Text = ""
        txteTouch_parameters_prepare_text.Text = ""
        txteTouch_parameters_scrap_code_setup.Text = ""
        txteTouch_parameters_max_start_up_scrap.Text = ""
        txteTouch_parameters_locations.Text = ""
        txteTouch_parameters_max_cavities.Text = ""
        txteTouch_parameters_divide_cycle.Text = ""
        txteTouch_parameters_machine_trace_folder.Text = ""
        cbxeTouch_parameters_auto_start.Checked = False
        cbxeTouch_parameters_first_piece_control.Checked = False
        cbxeTouch_parameters_log_enable.Checked = False
        cbxeTouch_parameters_multi_orders.Checked = False
        cbxeTouch_parameters_unique_stopreasons.Checked = False
        cbxeTouch_parameters_stopreason_by_group.Checked = False
        cbxeTouch_parameters_materiel_control.Checked = False
        cbxeTouch_parameters_cavities_control.Checked = False
        cbxeTouch_parameters_machine_eff_calendar.Checked = False
        cbxeTouch_parameters_start_order_stop_reason.Checked = False
        cbxeTouch_parameters_manual_machine.Checked = False
        cbxeTouch_parameters_consumption_tool.Checked = False
        cbxeTouch_parameters_no_order_calendar_time.Checked = False
        cbxeTouch_parameters_pallet_flag_scrap.Checked = False
        cbxeTouch_parameters_warning_uncoded_stops.Checked = False

        cmbeTouch_parameters_prepare_code.SelectedIndex = -1
        cmbeTouch_parameters_prepare_code_beyond.SelectedItem = "-"
        cmbeTouch_parameters_pallet_flag_print.SelectedIndex = -1
        cmbeTouch_parameters_pallet_flag_scrap_code.SelectedIndex = -1
        cmbeTouch_parameters_consumption_tool_cabin.SelectedIndex = -1
        cmbeTouch_parameters_green_card_printer.SelectedIndex = -1
        cmbeTouch_parameters_red_card_printer.SelectedIndex = -1
        cmbeTouch_parameters_op_card_printer.SelectedIndex = -1
        ' The machine list is cleared and rebuilt through get_machine_list each time the panel is
        ' reset.
        cmbeTouch_parameters_machine_id.Items.Clear()
        get_machine_list(cmbeTouch_parameters_machine_id, "", False)


        cbxeTouch_parameters_automatic_print_op_card.Checked = False
        ' The friend machine list is refilled through the same helper with the same arguments.
        get_machine_list(cmbeTouch_parameters_friend, "", False)
        cmbeTouch_parameters_scrap_transaction.SelectedIndex = -1

        cmbeTouch_parameters_predefined_stop_reason.SelectedIndex = -1
        cmbeTouch_parameters_stop_order_code.SelectedIndex = -1
        cmbeTouch_parameters_default_group_by.SelectedIndex = -1

        ' These two fields get non-empty defaults, "40" and "0", instead of being blanked.
        txteTouch_parameters_menu_size.Text = "40"
        cmbeTouch_parameters_internal_activity_user.SelectedIndex = -1
        txteTouch_parameters_max_manual_qty.Text = "0"

        txtForced_hidden_part_categories_SF53.Text = ""

        txteTouch_parameters_material_restock_code.Text = ""
        txteTouch_parameters_scrap_report_heading.Text = ""
        txteTouch_parameters_qty_report_heading.Text = ""

        txteTouch_parameters_overreporting_allowed_pct.Text = ""
        txtMark_order_red_percent.Text = ""

        txtLabel_layout_name.Text = ""

        ' These two printer lists are reset through Text rather than SelectedIndex, matching the
        ' way fill_printer_list was given them in the fourth parameter.
        cbxPalletflag_printer_2.Text = ""
        cbxDefault_smart_slide.SelectedItem = "<none>"

        cbxeTouch_parameters_document_printer.Text = ""
        cbxeTouch_DB_homepage.SelectedIndex = -1


        ' Index 0 is the placeholder with ID -1 added by the loader, so both layout lists go back
        ' to no layout.
        If cmbeTouch_parameters_layout.Items.Count > 0 Then
            cmbeTouch_parameters_layout.SelectedIndex = 0
        End If

        If cmbeTouch_parameters_label_layout.Items.Count > 0 Then
            cmbeTouch_parameters_label_layout.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' save_eTouch_parameters is called with True. Only when it succeeds is the panel reset and the
    ''' grid reloaded, so a failed save leaves the user's entries in place.
    ''' </summary>
    Private Sub btneTouch_parameters_save_Click(sender As Object, e As EventArgs) Handles btneTouch_parameters_save.Click
        'clicking on the save button
        Try
            If save_eTouch_parameters(True) Then
                empty_eTouch_parameters()
                load_etouch_parameter_grid()
            End If


        Catch ex As Exception
            ' Exceptions from saving, resetting or reloading the grid are logged and reported, and
            ' no message is shown to the user.
            logg("Error btneTouch_parameters_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_parameters_save_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

End Class
