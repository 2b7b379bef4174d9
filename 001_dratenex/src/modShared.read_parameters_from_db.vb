' Loads the settings for the current machine from a remote touch-parameter query and copies the
' single returned row into module-wide variables, the menu switches on eTm_menu, the language of
' tlFensavo and, when process logging is on, the process-heading list held by objProc_value. The
' steps run in a fixed order. First comes the optional proxy switch for objws, then the query,
' then a time conversion of the returned table, then an event that hands the raw set to listeners,
' and only then the guarded column reads. Most null columns fall back to fixed defaults, but some
' columns are read without a null check. An exception outside the small inner Try blocks stops the
' reads where it happens, so later settings keep their earlier values. After the reads, texts are
' retranslated if the language changed, special function settings are read, and save_ini runs
' whatever happened before.
Imports System.Data.SqlClient
Imports DevExpress.Charts.Security
Imports System.Windows
Imports System.Xml.Serialization
Imports System.IO
Imports DevExpress.XtraBars.Helpers
Imports System.Threading
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Columns

Partial Module modShared

    ''' <summary>
    ''' Returns True only when the parameter view came back with exactly one row and every read in
    ''' that block finished without an exception. It returns False when the query failed, the set
    ''' was rejected, the row count was not one, or an exception ended the reads early. Settings
    ''' assigned before such an exception keep their new values, so a False result can still mean
    ''' partly updated globals. The ini file is saved on every path before returning.
    ''' </summary>
    Public Function read_parameters_from_db() As Boolean

        Dim dsTouch_parameters As DataSet
        ' Serves only as the row index for the process-heading loop, starting at the Integer
        ' default of 0.
        Dim tmp_int As Integer
        Dim myTime As Date
        ' Set only when a non-null lang_code differs from tlFensavo.Lang_code or tlFensavo.Tl(1)
        ' is Nothing. It gates the retranslation that follows the reads.
        Dim strLanguage_changed As Boolean = False
        ' Return value. It becomes True only at the end of the single-row block.
        Dim changed_okies As Boolean = False

        myTime = Now
        Try
            ' When BolProxy is set, objws is replaced before anything else, so the process-heading
            ' request further down goes through the replaced object.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ' Builds a request for the touch-parameter function keyed only by strMachine_id, so
            ' the machine id must already be set when this runs.
            Dim query = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_object_touch_parameters)
            query.AddValue("machine_id", strMachine_id)
            Dim result As FensavoReturnData = query.Execute()
            ' Only a NoError result fills dsTouch_parameters. On any other code the variable stays
            ' Nothing, the table lookup on the next statement throws, and control goes straight to
            ' the outer Catch, which logs; save_ini then runs and the function returns False.
            If result.call_code = FensavoReturnData.Errors.NoError Then
                dsTouch_parameters = result.GetReturnValue()
            End If

            Dim dtTmp As DataTable = dsTouch_parameters.Tables("object_touch_parameters_view")
            ' The table goes to convertFromLocalToDBTime before the event and before any reads.
            ' Whatever that call changes in the table is therefore what listeners and the reads
            ' below see.
            convertFromLocalToDBTime(dtTmp)

            ' Listeners get the set before ds_is_valid and the row-count check, so a handler may
            ' receive a set that the reads below then skip.
            RaiseEvent evteTouch_parameters_loaded(dsTouch_parameters)

            ' Four nested guards apply: the set exists, ds_is_valid accepts it, it holds the view
            ' table, and that table has exactly one row. If any guard fails, none of the settings
            ' below change and the result stays False. The language step, the special function
            ' read, the op-card printer read and the ini save after this block still run in that
            ' order, until one of them throws.
            If Not dsTouch_parameters Is Nothing Then
                If ds_is_valid(dsTouch_parameters) Then
                    If dsTouch_parameters.Tables.Contains("object_touch_parameters_view") Then
                        If dsTouch_parameters.Tables("object_touch_parameters_view").Rows.Count = 1 Then
                            ' layout, IP_fensavo_collector, ort_code, the prepare columns, both
                            ' card printers, first_piece_code and scarp_code_setup are read
                            ' without a null check. A DBNull in any of them cannot convert to
                            ' String, so an exception ends the reads there and every setting after
                            ' it keeps its earlier value.
                            strSF249_layout = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("layout")
                            ' This column is reached through Tables(0), not by the view name, as
                            ' are automatic_stop_reason and the dashboard name further down. These
                            ' reads match the named reads only while the view is the first table
                            ' in the set.
                            line_no = IIf(IsDBNull(dsTouch_parameters.Tables(0).Rows(0).Item("line_no")), "", dsTouch_parameters.Tables(0).Rows(0).Item("line_no"))    'Sätt machines rad_no
                            ' Each of these flag columns is off when it holds "no" after trimming,
                            ' or holds False. Any other value turns the flag on. OrElse leaves out
                            ' the comparison with False for "no", which can't be read as a
                            ' Boolean.
                            If Trim(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("log_enable")) = "no" OrElse dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("log_enable") = False Then
                                bolLog_enable = False
                            Else
                                bolLog_enable = True
                            End If
                            If Trim(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("auto_start")) = "no" OrElse dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("auto_start") = False Then
                                bolAuto_start = False
                            Else
                                bolAuto_start = True
                            End If
                            strIP_fensavo_collector = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("IP_fensavo_collector")
                            If Trim(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("multi_orders")) = "no" OrElse dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("multi_orders") = False Then
                                bolMulti_orders = False
                            Else
                                bolMulti_orders = True
                            End If
                            strOrt_code = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("ort_code")
                            If Trim(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("unique_stop_reasons")) = "no" OrElse dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("unique_stop_reasons") = False Then
                                bolUnique_stop_reasons = False
                            Else
                                bolUnique_stop_reasons = True
                            End If
                            ' From here on most columns are null-checked. A DBNull takes the fixed
                            ' default in the first branch, and any other value is assigned with an
                            ' implicit conversion, which still throws if the value cannot convert
                            ' to the target type.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("stopreason_by_group")) Then
                                bolStopreason_by_group = False
                            Else
                                bolStopreason_by_group = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("stopreason_by_group")
                            End If
                            strPrepare_code = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("prepare_code")
                            strPrepare_text = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("prepare_text")
                            ' The description is a copy of the prepare text, so both hold the same
                            ' value after every completed read.
                            strPrepare_description = strPrepare_text
                            strDefault_green_printer = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("green_card_printer")
                            strDefault_red_printer = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("red_card_printer")
                            If Trim(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("first_piece_control")) = "no" OrElse dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("first_piece_control") = False Then
                                bolFirst_piece_control = False
                            Else
                                bolFirst_piece_control = True
                            End If
                            strFirst_piece_code = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("first_piece_code")
                            strScrap_code_setup = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("scarp_code_setup")
                            ' Numeric settings take fixed defaults when null: 50 here, then 2 for
                            ' order_qty_calc, 60 for status_intervall and 1 for both enter_scrap
                            ' and enter_good.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("max_startup_scrap")) Then
                                intMax_startup_scrap = 50
                            Else
                                intMax_startup_scrap = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("max_startup_scrap")
                            End If
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("order_qty_calc")) Then
                                intOrder_qty_calc = 2
                            Else
                                intOrder_qty_calc = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("order_qty_calc")
                            End If
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("status_method")) Then
                                ' A null status_method falls back to the literal "WS".
                                strStatus_method = "WS"
                            Else
                                strStatus_method = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("status_method")
                            End If
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("status_intervall")) Then
                                intStatus_intervall = 60
                            Else
                                intStatus_intervall = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("status_intervall")
                            End If
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("ask_for_cavities")) Then
                                bolCavity_control = False
                            Else
                                bolCavity_control = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("ask_for_cavities")
                            End If
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("enter_scrap")) Then
                                intEnter_scrap = 1
                            Else
                                intEnter_scrap = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("enter_scrap")
                            End If
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("enter_good")) Then
                                intEnter_good = 1
                            Else
                                intEnter_good = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("enter_good")
                            End If
                            ' A null lang_code sets strLanguage to "SWE" without raising the
                            ' change flag, so no retranslation happens. The last step of the
                            ' function then sets tlFensavo.Lang_code to "ENG" for the same null,
                            ' so the two values differ in that case.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("lang_code")) Then
                                strLanguage = "SWE"
                            Else
                                ' Uses Or, not OrElse, so both tests run every time. Example:
                                ' current code "ENG", a row value of "ENG" and tlFensavo.Tl(1) not
                                ' Nothing leave strLanguage and the flag untouched. A row value of
                                ' "SWE" sets both.
                                If (dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("lang_code") <> tlFensavo.Lang_code) Or IsNothing(tlFensavo.Tl(1)) Then
                                    strLanguage = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("lang_code")
                                    strLanguage_changed = True
                                End If
                            End If
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("materiel_control")) Then
                                bolMaterial_control = False
                            Else
                                bolMaterial_control = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("materiel_control")
                            End If
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("machine_eff_calendar")) Then
                                bolMachine_eff_calendar = False
                            Else
                                bolMachine_eff_calendar = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("machine_eff_calendar")
                            End If
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("stop_reason_category")) Then
                                ' The category filter defaults to the literal "All" when null;
                                ' scrap_reason_category below follows the same rule.
                                strMachine_stop_category = "All"
                            Else
                                strMachine_stop_category = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("stop_reason_category")
                            End If
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("start_order_stop_reason")) Then
                                bolStart_order_stop_reason = False
                            Else
                                bolStart_order_stop_reason = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("start_order_stop_reason")
                            End If
                            ' A null locations column gives 0 and leaves free_locations and
                            ' taken_locations as they were. A value of 1 is stored as 0 and also
                            ' leaves both arrays alone. Any other value n redimensions both arrays
                            ' to n elements, indices 0 to n-1, and discards their contents because
                            ' ReDim has no Preserve. Example: 4 gives indices 0 to 3, and 0 gives
                            ' ReDim to -1, an empty array.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("locations")) Then
                                intLocations = 0
                            Else
                                intLocations = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("locations")
                                If intLocations = 1 Then
                                    intLocations = 0
                                Else
                                    ReDim free_locations(intLocations - 1)
                                    ReDim taken_locations(intLocations - 1)
                                End If
                            End If
                            ' max_cavities defaults to 99. The bar limits below default to 90 for
                            ' green and 50 for yellow.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("max_cavities")) Then
                                intMax_cavities = 99
                            Else
                                intMax_cavities = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("max_cavities")
                            End If
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("bar_green_limit")) Then
                                intGreen_limit = 90
                            Else
                                intGreen_limit = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("bar_green_limit")
                            End If
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("bar_yellow_limit")) Then
                                intYellow_limit = 50
                            Else
                                intYellow_limit = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("bar_yellow_limit")
                            End If
                            ' A null divide_cycle_factor gives 1. Unlike the recalc factors
                            ' further down, a stored 0 is kept as is.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("divide_cycle_factor")) Then
                                dblDivide_cycle_factor = 1
                            Else
                                dblDivide_cycle_factor = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("divide_cycle_factor")
                            End If
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("scrap_reason_category")) Then
                                strMachine_scrap_reason_category = "All"
                            Else
                                strMachine_scrap_reason_category = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("scrap_reason_category")
                            End If
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("machine_description")) Then
                                strMachine_description = ""
                            Else
                                strMachine_description = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("machine_description")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("tool_consumption")) Then
                                bolConsumption_tool = False
                            Else
                                bolConsumption_tool = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("tool_consumption")
                            End If

                            ' Menu switches on eTm_menu default to True when null, for this menu
                            ' through traceability_menu and for functions_menu further down. The
                            ' label, friend, show-order and part-question menus default to False
                            ' instead.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("consumption_tool_menu")) Then
                                eTm_menu.Consumption_tool_menu = True
                            Else
                                eTm_menu.Consumption_tool_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("consumption_tool_menu")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("stop_reason_menu")) Then
                                eTm_menu.Stop_reason_menu = True
                            Else
                                eTm_menu.Stop_reason_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("stop_reason_menu")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("activities_menu")) Then
                                eTm_menu.Activities_menu = True
                            Else
                                eTm_menu.Activities_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("activities_menu")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("machine_list_menu")) Then
                                eTm_menu.Machine_list_menu = True
                            Else
                                eTm_menu.Machine_list_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("machine_list_menu")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("material_menu")) Then
                                eTm_menu.Material_menu = True
                            Else
                                eTm_menu.Material_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("material_menu")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("notes_menu")) Then
                                eTm_menu.Notes_menu = True
                            Else
                                eTm_menu.Notes_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("notes_menu")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("other_menu")) Then
                                eTm_menu.Other_menu = True
                            Else
                                eTm_menu.Other_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("other_menu")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("overview_menu")) Then
                                eTm_menu.Overview_menu = True
                            Else
                                eTm_menu.Overview_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("overview_menu")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("print_menu")) Then
                                eTm_menu.Print_menu = True
                            Else
                                eTm_menu.Print_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("print_menu")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("scrap_menu")) Then
                                eTm_menu.Scrap_menu = True
                            Else
                                eTm_menu.Scrap_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("scrap_menu")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("statistics_menu")) Then
                                eTm_menu.Statistics_menu = True
                            Else
                                eTm_menu.Statistics_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("statistics_menu")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("good_qty_menu")) Then
                                eTm_menu.Good_qty_menu = True
                            Else
                                eTm_menu.Good_qty_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("good_qty_menu")
                            End If

                            ' document_viewer is read twice. It sets Document_menu here, True when
                            ' null, and bolDocument further down, False when null. A null column
                            ' therefore shows the menu while bolDocument is off.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("document_viewer")) Then
                                eTm_menu.Document_menu = True
                            Else
                                eTm_menu.Document_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("document_viewer")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("traceability_menu")) Then
                                eTm_menu.Batch_menu = True
                            Else
                                eTm_menu.Batch_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("traceability_menu")
                            End If

                            ' From label_menu through part_question_menu, a null column hides the
                            ' menu.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("label_menu")) Then
                                eTm_menu.Label_menu = False
                            Else
                                eTm_menu.Label_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("label_menu")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("friend_menu")) Then
                                eTm_menu.Friend_menu = False
                            Else
                                eTm_menu.Friend_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("friend_menu")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("show_order_menu")) Then
                                eTm_menu.Show_order_menu = False
                            Else
                                eTm_menu.Show_order_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("show_order_menu")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("part_question_menu")) Then
                                eTm_menu.Article_question_menu = False
                            Else
                                eTm_menu.Article_question_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("part_question_menu")
                            End If

                            ' The base folder and document type are read only when document_viewer
                            ' is non-null, even if it holds False. When it is null, both strings
                            ' keep whatever they held before. A null document_type falls back to
                            ' the literal "99".
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("document_viewer")) Then
                                bolDocument = False
                            Else
                                bolDocument = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("document_viewer")
                                If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("document_base_folder")) Then
                                    strDocument_base_folder = ""
                                Else
                                    strDocument_base_folder = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("document_base_folder")
                                End If
                                If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("document_type")) Then
                                    strDocument_type = "99"
                                Else
                                    strDocument_type = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("document_type")
                                End If
                            End If

                            ' bolManual_machine_emp is reset to False only on the null branch. A
                            ' non-null manual_machine leaves it unchanged here.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("manual_machine")) Then
                                bolManual_machine = False
                                bolManual_machine_emp = False
                            Else
                                bolManual_machine = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("manual_machine")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("use_traceability")) Then
                                bolBatch = False
                            Else
                                bolBatch = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("use_traceability")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("no_order_calendar_time")) Then
                                bolNo_order_calendar_time = False
                            Else
                                bolNo_order_calendar_time = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("no_order_calendar_time")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("pallet_flag_scrap")) Then
                                bolPallet_flag_scrap = False
                            Else
                                bolPallet_flag_scrap = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("pallet_flag_scrap")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("printer_name")) Then
                                strPallet_flag_printer = ""
                            Else
                                strPallet_flag_printer = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("printer_name")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("pallet_flag_scrap_code")) Then
                                strPallet_flag_scrap_code = ""
                            Else
                                strPallet_flag_scrap_code = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("pallet_flag_scrap_code")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("internal_activity")) Then
                                bolInternal_activity = False
                            Else
                                bolInternal_activity = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("internal_activity")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("functions_menu")) Then
                                eTm_menu.Functions_menu = True
                            Else
                                eTm_menu.Functions_menu = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("functions_menu")
                            End If

                            ' Unlike most flags here, warning_uncoded_stops defaults to True when
                            ' null.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("warning_uncoded_stops")) Then
                                bolWarning_uncoded_stops = True
                            Else
                                bolWarning_uncoded_stops = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("warning_uncoded_stops")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("min_stop_time_for_coding")) Then
                                intMin_stop_time_for_coding = 0
                            Else
                                intMin_stop_time_for_coding = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("min_stop_time_for_coding")
                            End If

                            ' Both null and 0 end as 1, so this factor is never zero after the
                            ' block. Example: 0 gives 1, and 1.25 stays 1.25. CDbl of a
                            ' non-numeric value throws and ends the reads.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("cycle_recalc_factor")) Then
                                dblCycle_recalc_factor = 1
                            Else
                                dblCycle_recalc_factor = CDbl(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("cycle_recalc_factor"))
                                If dblCycle_recalc_factor = 0 Then
                                    dblCycle_recalc_factor = 1
                                End If

                            End If

                            ' This read has its own Try with an empty Catch. If
                            ' cycle2_recalc_factor is missing from the view or will not convert,
                            ' the exception is swallowed, dblCycle2_recalc_factor keeps its
                            ' earlier value and the reads go on. Otherwise the same
                            ' null-or-zero-to-1 rule applies.
                            Try
                                If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("cycle2_recalc_factor")) Then
                                    dblCycle2_recalc_factor = 1
                                Else
                                    dblCycle2_recalc_factor = CDbl(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("cycle2_recalc_factor"))
                                    If dblCycle2_recalc_factor = 0 Then
                                        dblCycle2_recalc_factor = 1
                                    End If
                                End If
                            Catch ex As Exception

                            End Try

                            ' Both null and an empty string give the method "1". A string of
                            ' spaces is not treated as empty and is kept.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("cycle_calculate_method")) Then
                                strCycle_calculate_method = "1"
                            Else
                                strCycle_calculate_method = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("cycle_calculate_method")
                                If strCycle_calculate_method = "" Then
                                    strCycle_calculate_method = "1"
                                End If

                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("ip_address")) Then
                                strMachine_ip_address = ""
                            Else
                                strMachine_ip_address = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("ip_address")
                            End If

                            ' full_D0_count_prev defaults to 0, and both trace folders below
                            ' default to empty strings when null.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("full_D0_count_prev")) Then
                                dblFull_D0_count_prev = 0
                            Else
                                dblFull_D0_count_prev = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("full_D0_count_prev")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("central_trace_folder")) Then
                                strCentral_trace_folder = ""
                            Else
                                strCentral_trace_folder = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("central_trace_folder")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("machine_trace_folder")) Then
                                strMachine_trace_folder = ""
                            Else
                                strMachine_trace_folder = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("machine_trace_folder")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("automatic_print_op_card")) Then
                                bolAutomatic_print_op_card = False
                            Else
                                bolAutomatic_print_op_card = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("automatic_print_op_card")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("friend")) Then
                                strFriend_machine_id = ""
                            Else
                                strFriend_machine_id = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("friend")
                            End If

                            ' Column fensavo_ex is stored in bolBalhtzar_ex, with False when null.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("fensavo_ex")) Then
                                bolBalhtzar_ex = False
                            Else
                                bolBalhtzar_ex = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("fensavo_ex")
                            End If

                            ' erp_connection_type is kept as a string, with "0" when null.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("erp_connection_type")) Then
                                strErp_connection_type = "0"
                            Else
                                strErp_connection_type = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("erp_connection_type")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("erp_resource")) Then       'Byter till erp_resource från machine_name
                                strMachine_name_Monitor = ""
                            Else
                                strMachine_name_Monitor = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("erp_resource")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("stop_reason_after_pallet_flag")) Then
                                stop_reason_after_pallet_flag = ""
                            Else
                                stop_reason_after_pallet_flag = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("stop_reason_after_pallet_flag")
                            End If

                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("erp_reporting_resource")) Then
                                strErp_reporting_resource = ""
                            Else
                                strErp_reporting_resource = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("erp_reporting_resource")
                            End If

                            ' default_group_by is stored as a code and mapped to a group name.
                            ' "1", "2" and "3" pick the three names below. Every other non-null
                            ' value, such as "7" or "", falls to the same name as "1". Only a null
                            ' column leaves the string empty.
                            If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("default_group_by")) Then
                                strDefaultGroupBy = ""
                            Else
                                strDefaultGroupBy = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("default_group_by")
                                Select Case strDefaultGroupBy
                                    Case "1"
                                        strDefaultGroupBy = "Avdelning"
                                    Case "2"
                                        strDefaultGroupBy = "Kategori"
                                    Case "3"
                                        strDefaultGroupBy = "Zon"
                                    Case Else
                                        strDefaultGroupBy = "Avdelning"
                                End Select
                            End If

                            ' menu_size sets both strMenu_size and szMenu_size. Null gives "40"
                            ' and a size 158 wide by 40 high. A numeric value below 40 is raised
                            ' to 40, so "25" gives height 40 and "60" gives height 60, with width
                            ' 158 in both cases. A non-numeric value sets the width to 158 and the
                            ' string to "40" but leaves the height as it was. The Catch, reached
                            ' for example when CInt overflows on a very large number, resets only
                            ' the string.
                            Try
                                If IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("menu_size")) Then
                                    strMenu_size = "40"                                                            'default är 158 bred och 40 hög
                                    szMenu_size.Height = 40
                                    szMenu_size.Width = 158
                                Else
                                    strMenu_size = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("menu_size")
                                    If IsNumeric(strMenu_size) Then
                                        If CInt(strMenu_size) < 40 Then                                                      'om det är mindre än 40 hög så sätts den till 40 
                                            strMenu_size = "40"
                                        End If
                                        szMenu_size.Height = CInt(strMenu_size)
                                        szMenu_size.Width = 158
                                    Else
                                        szMenu_size.Width = 158
                                        strMenu_size = "40"
                                    End If
                                End If
                            Catch ex As Exception
                                strMenu_size = "40"
                            End Try

                            ' IIf treats a null process_logging as False. The existing process
                            ' values are cleared and reloaded only when the flag is on; when it is
                            ' off, the earlier list is kept.
                            If IIf(IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("process_logging")), False, dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("process_logging")) Then     'Vi har processlogging!
                                Dim dsProc_ref As DataSet
                                dsProc_ref = New DataSet
                                objProc_value.clear_process_logging_info()

                                ' Requests the headings with the company id, company key and
                                ' machine id through objws. A set that ds_is_valid rejects leaves
                                ' the list empty after the clear above.
                                dsProc_ref = objws.fensavo_get_process_headings_3_0(StrCompany_id, StrCompany_key, strMachine_id)
                                If ds_is_valid(dsProc_ref) Then
                                    ' Adds each row's parameter_name in row order, with "" for
                                    ' null, so list positions follow the row order of the returned
                                    ' table.
                                    While tmp_int < dsProc_ref.Tables(0).Rows.Count
                                        objProc_value.add_process_value(IIf(IsDBNull(dsProc_ref.Tables(0).Rows(tmp_int).Item("parameter_name")), "", dsProc_ref.Tables(0).Rows(tmp_int).Item("parameter_name")))
                                        tmp_int += 1
                                    End While
                                End If
                            End If

                            ' Null and 0 both give 1, the same rule as the cycle factors. IIf
                            ' returns Object, so a value that cannot convert to Double throws on
                            ' the assignment.
                            dblPlanned_unit_time_recalc_factor = IIf(IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("planned_unit_time_recalc_factor")), 1, dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("planned_unit_time_recalc_factor"))
                            If dblPlanned_unit_time_recalc_factor = 0 Then
                                dblPlanned_unit_time_recalc_factor = 1
                            End If
                            If Not IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("internal_activity_user")) Then
                                internal_activity_user = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("internal_activity_user")
                            Else
                                internal_activity_user = ""
                            End If

                            ' CInt converts the IIf result, and null gives 0. A fractional value
                            ' is rounded by CInt to the nearest even integer on a tie, so 2.5
                            ' becomes 2 and 3.5 becomes 4.
                            intMax_manual_qty = CInt(IIf(IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("max_manual_qty")), 0, dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("max_manual_qty")))

                            ' Both alternate report headings become "" when null, and the default
                            ' smart slide below becomes 0.
                            If Not IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("scrap_report_heading")) Then
                                strAlternate_scrap_report_heading = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("scrap_report_heading")
                            Else
                                strAlternate_scrap_report_heading = ""
                            End If

                            If Not IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("qty_report_heading")) Then
                                strAlternate_qty_report_heading = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("qty_report_heading")
                            Else
                                strAlternate_qty_report_heading = ""
                            End If

                            If Not IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("default_smartslide")) Then       'Standardvärde för smartknapparna
                                intDefault_smart_slide = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("default_smartslide")
                            Else
                                intDefault_smart_slide = 0
                            End If

                            ' A null or non-date day_break_time gets the literal "1900-01-01
                            ' 00:00:00", which is converted implicitly to a Date on assignment.
                            If Not IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("day_break_time")) Then       'byte av dygn i rapporterna
                                If IsDate(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("day_break_time")) Then      'om det är en datatyp 
                                    dtDaybreak_time = dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("day_break_time")
                                Else
                                    dtDaybreak_time = "1900-01-01 00:00:00"
                                End If
                            Else
                                dtDaybreak_time = "1900-01-01 00:00:00"
                            End If

                            strStop_order_code = IIf(IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("stop_order_code")), "", dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("stop_order_code"))           'order id som ska stoppas för uppföljning av stående maskiner
                            ' Null gives 0, which converts to False on assignment to the Boolean.
                            bolUse_std_jeeves_view = IIf(IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("use_std_jeeves_view")), 0, dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("use_std_jeeves_view"))

                            ' The ERP system name falls back to the same default literal when the
                            ' column is null and, on the next line, when it is blank after
                            ' trimming. Example: "   " takes the default, while " X " is kept
                            ' untrimmed.
                            strErp_system_used = IIf(IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("erp_system")), "MONITOR", dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("erp_system"))
                            strErp_system_used = IIf((Trim(strErp_system_used) = ""), "MONITOR", strErp_system_used)

                            ' Read through Tables(0) with no null check. A DBNull here throws and
                            ' skips the dashboard name, the remaining reads and the True result.
                            strAutomatic_stop_reason = dsTouch_parameters.Tables(0).Rows(0).Item("automatic_stop_reason")
                            ' This read has its own Try. A missing sf231_dashboard_name column or
                            ' a failed conversion sets the name to "" instead of ending the reads.
                            Try
                                sf231_dashboard_name = IIf(IsDBNull(dsTouch_parameters.Tables(0).Rows(0).Item("sf231_dashboard_name")), "", dsTouch_parameters.Tables(0).Rows(0).Item("sf231_dashboard_name"))
                            Catch ex As Exception
                                sf231_dashboard_name = ""
                            End Try
                            ' mark_order_red_percent defaults to 90 when null, and
                            ' document_printer on the next line defaults to "".
                            iMark_order_red_percentage = IIf(IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("mark_order_red_percent")), 90, dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("mark_order_red_percent"))
                            document_printer = IIf(IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("document_printer")), "", dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("document_printer"))

                            ' Reached only when every read above has finished. This is the only
                            ' place the result becomes True.
                            changed_okies = True
                        End If
                    End If
                End If


            End If

            ' Retranslation runs after the reads, so it uses the strLanguage just chosen.
            ' Lang_code is set before translate_texts is called with the company id, the company
            ' key and False.
            If strLanguage_changed Then
                tlFensavo.Lang_code = strLanguage
                tlFensavo.translate_texts(StrCompany_id, StrCompany_key, False)
                strLanguage_changed = False
            End If
            ' read_special_function_settings returns a status string. Anything other than "OK",
            ' compared case-insensitively through UCase, is logged but does not change the return
            ' value. The call runs even when the single-row guard failed.
            If UCase(read_special_function_settings(strMachine_id)) <> "OK" Then
                logg("read_parameters_from_db : Failed reading specialfunctions for machine_id [" & strMachine_id.ToString & "]", Nothing, SWEDISH_DATEFORMAT_STRING, "")
            End If
            ' op_card_printer is read outside the single-row guard, so it needs the view table and
            ' a first row. Without them the exception goes to the outer Catch and the language
            ' assignment below is skipped. Null gives "".
            strOp_card_printer = IIf(IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("op_card_printer")), "", dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("op_card_printer"))

            ' Runs after any retranslation and sets Lang_code straight from the row, or "ENG" when
            ' null. When the row value equals the code set during retranslation, this changes
            ' nothing.
            tlFensavo.Lang_code = IIf(IsDBNull(dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("lang_code")), "ENG", dsTouch_parameters.Tables("object_touch_parameters_view").Rows(0).Item("lang_code"))
        Catch ex As Exception
            ' Every exception not caught by the inner Try blocks lands here and is only logged.
            ' Settings assigned before it stay in place. The result stays False unless the
            ' exception came after the single-row block finished.
            logg("Error read_parameters_from_db(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
        Try
            ' save_ini runs on every path, success or failure, inside its own Try, so a save error
            ' is logged without changing the result.
            save_ini()
        Catch ex As Exception
            logg("Errors occurred in read_parameters_from_db, trying to save ini-file ... message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try

        myTime = Now
        Return changed_okies

    End Function            'Lästa paramterer som ska gälla för den aktuella maskinen efter inbyggnaden finns

End Module
