' Turns a report name plus XML parameters into a generated report by handing the request to either
' a report routine or a report class. generate_report_from_xml first parses the XML into the
' module-level dictXml, optionally lays a second XML's entries over it and re-serializes the
' result, and then stores the request's options in module fields before choosing the report. The
' parameterless generate_* routines get nothing through arguments, so the module state set here is
' what is in place when they run. Class-based reports instead receive every argument through their
' constructor. The caller gets back the routine's result, the new report object, or the string
' "FAILED".
Partial Module modReport


    ''' <summary>
    ''' Has no declared return type, so it returns Object. That value can be a "FAILED" string,
    ''' whatever a generate_* routine returns, or a newly constructed report object, and callers
    ''' must handle each kind. The optional arguments default to no PDF, an empty path and file
    ''' name, no custom XML and a false touch/modal flag.
    ''' </summary>
    Public Function generate_report_from_xml(strReport_name As String, strXml_data As String, Optional bolToPdf As Boolean = False, Optional strFile_path As String = "", Optional strFile_name As String = "", Optional bolUse_custom_xml As Boolean = False, Optional strCustom_xml As String = "", Optional boleTouch As Boolean = False)
        ' Parsing, merging, report construction and the generate_* calls all run inside this Try.
        ' An exception thrown by any of them therefore reaches the caller as "FAILED" rather than
        ' propagating.
        Try

            'compile report here first
            dictXml = xml_to_dictionary(strXml_data)

            'merge custom xml with external xml, only one level merge
            If bolUse_custom_xml = True Then
                ' An empty custom string skips the merge entirely and leaves strXml_data exactly
                ' as passed. Only when it is non-empty is strXml_data rebuilt from dictXml by
                ' DictionaryToXml after the loop.
                If Not String.IsNullOrEmpty(strCustom_xml) Then
                    ' The custom XML is parsed with the same xml_to_dictionary as the main data,
                    ' so keys from both sides have the same form and can be compared directly.
                    Dim dictCustom As Dictionary(Of String, String) = xml_to_dictionary(strCustom_xml)
                    If Not dictCustom Is Nothing Then
                        ' When the main XML produced no dictionary, an empty one is created so
                        ' that the custom entries alone become the report parameters.
                        If dictXml Is Nothing Then dictXml = New Dictionary(Of String, String)
                        ' Custom entries win. For external a=1, b=2 and custom b=5, c=3, the
                        ' merged set is a=1, b=5, c=3. Keys are matched whole and values are
                        ' replaced whole.
                        For Each child In dictCustom
                            ' The ContainsKey check chooses between replacing and adding, because
                            ' Dictionary.Add throws on a key that is already present.
                            If dictXml.ContainsKey(child.Key) Then
                                ' Writing through the indexer replaces the external value for a
                                ' key the external XML already supplied.
                                dictXml(child.Key) = child.Value
                            Else
                                ' Keys present only in the custom XML are appended, so custom XML
                                ' can add parameters as well as override them.
                                dictXml.Add(child.Key, child.Value)
                            End If
                        Next
                    End If
                    'return new compiled strXml_data
                    strXml_data = DictionaryToXml(dictXml)
                End If
            End If

            ' The module qualifier is required because the parameters have the same names as these
            ' fields. Without it, each assignment would write a parameter to itself, and the
            ' module fields would keep the previous request's values.
            modReport.bolToPdf = bolToPdf
            modReport.strFile_path = strFile_path
            modReport.strFile_name = strFile_name
            ' The current report name and the possibly merged XML are kept in module state, so
            ' code that runs after this point can read them without having them passed in.
            strCurrent_report_name = strReport_name
            strCurrent_report_xml = strXml_data
            ' boleTouch is stored as the modal flag. The class-based reports also receive
            ' boleTouch directly through their constructors.
            bolShowModal = boleTouch

            ' An empty parameter set skips the dispatch and ends at the final Return "FAILED". If
            ' dictXml is Nothing at this point, reading Keys throws and the Catch returns "FAILED"
            ' instead.
            If dictXml.Keys.Count <> 0 Then
                ' A name with no matching Case also falls out of the Select to the final "FAILED",
                ' since there is no Case Else.
                Select Case strReport_name
                    ' Retired names are still listed so that a request for one is logged before
                    ' returning "FAILED". An unrecognised name, by contrast, returns "FAILED" with
                    ' nothing logged.
                    Case "special_function_2"
                        logg("error in modReport - generate_report_from_xml, special_function_2 no longer supported.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        ' Callers cannot tell a retired report from any other failure by the
                        ' return value alone, because every failing path returns the same "FAILED"
                        ' string.
                        Return "FAILED"


                    Case "consumption_analysis_tool" 'tool usage
                        ' Routine-based cases pass no arguments, so the routine works from the
                        ' module state and dictXml set above.
                        Return generate_consumption_analysis_tool_report()

                    Case "consumption_tool_list" 'consumption cutting tools.
                        logg("error in modReport - generate_report_from_xml, consumption_tool_list no longer supported.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        Return "FAILED"

                    Case "consumption_tool_rack_instruction" 'consumption cutting tools. 
                        logg("error in modReport - generate_report_from_xml, consumption_tool_rack_instruction no longer supported.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        Return "FAILED"


                    Case "internal_activities"
                        logg("error in modReport - generate_report_from_xml, internal_activities no longer supported.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        Return "FAILED"

                    Case "followup_checklist"
                        ' Class-based reports get the original arguments, except that strXml_data
                        ' is already the merged XML when custom XML was applied. bolUse_custom_xml
                        ' and strCustom_xml are passed along as well, and the constructed object
                        ' itself becomes the return value.
                        Return New clsReport_follow_up_checklist(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)


                    Case "rejection_difference_list"
                        logg("error in modReport - generate_report_from_xml, refection_difference_list no longer supported.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        Return "FAILED"


                    Case "rejection_difference_week_graph"
                        Return generate_rejection_difference_week_graph_report()

                    Case "availability"
                        logg("error in modReport - generate_report_from_xml, availability no longer supported.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        Return "FAILED"


                    ' Both names share one routine, which is called with True. Several later cases
                    ' likewise map two names onto one implementation.
                    Case "tool", "tool_2"
                        Return generate_tool_report(True)

                    Case "plugg_connections_tool"
                        Return New clsReport_cavities_in_tools(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "process_value_analysis"
                        Return generate_process_value_analysis_report()

                    Case "rejection_report" 'follow up
                        Return generate_rejection_report()

                    Case "process_log" 'follow up
                        Return generate_process_log_report()

                    Case "machine_hours" 'earned capacity
                        ' "machine_hours" builds the same class as "machine_hours_2". The class
                        ' receives strReport_name, so it still gets the name that was actually
                        ' requested.
                        Return New clsReport_machine_hours_2(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "machine_hours_2"
                        Return New clsReport_machine_hours_2(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "time_distribution_department_list"
                        ' Both the plain and the _2 name construct
                        ' clsReport_time_distribution_department_list_2.
                        Return New clsReport_time_distribution_department_list_2(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "time_distribution_department_list_2"
                        Return New clsReport_time_distribution_department_list_2(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "time_distribution_department_graph" 'tidblock
                        ' The plain graph name still runs a routine, while the _2 name below
                        ' constructs a class, so the two names produce different kinds of return
                        ' value.
                        Return generate_time_distribution_department_graph_report()

                    Case "time_distribution_department_graph_2"
                        Return New clsReport_time_distribution_department_graph_2(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "availability_per_week"
                        Return generate_availability_per_week_report()

                    Case "time_axis_analysis"
                        Return generate_time_axis_analysis_report()

                    Case "earned_machine_hours_department"
                        Return generate_earned_machine_hours_departments_report()

                    Case "followup" 'follow up all machines
                        Return generate_followup_report()

                    Case "day_analysis" 'day analysis
                        ' This and machine_analysis are the only cases that log on a successful
                        ' dispatch. The log is written before the routine runs, so it records the
                        ' attempt, not the outcome.
                        logg("Running report day_analysis", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        Return generate_day_analysis_report()

                    Case "day_analysis_2" 'day analysis
                        Return New clsReport_day_analysis_2(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "machine_analysis"
                        logg("Running report machine_analysis", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        Return generate_machine_analysis_report()

                    Case "tak_material" 'TAK material
                        ' Both TAK material names construct clsReport_OEE_material with identical
                        ' arguments.
                        Return New clsReport_OEE_material(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "tak_material_2" 'TAK material
                        Return New clsReport_OEE_material(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "tak_material_pivot_graph"
                        Return generate_tak_material_pivot_graph()


                    Case "mdt" 'mdt
                        logg("error in modReport - generate_report_from_xml, mdt no longer supported.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        Return "FAILED"


                    Case "mtbf" 'mtbf
                        logg("error in modReport - generate_report_from_xml, mtbf no longer supported.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        Return "FAILED"


                    Case "downtime_monitoring_week" 'Downtime monitoring
                        Return generate_downtime_monitoring_week_report()

                    Case "tak_analysis_department" 'TAK analysis
                        Return generate_tak_analysis_department_report()

                    Case "tak_material_excel" 'TAK material excel
                        ' The plain Excel name runs a routine, whereas the _2 name constructs
                        ' clsReport_oee_to_excel.
                        Return generate_tak_material_excel_report()

                    Case "tak_material_excel_2" 'TAK material to excel
                        Return New clsReport_oee_to_excel(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "stop_list" ' Stopp-lista
                        Return New clsReport_stopp_list(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "stop_list_2" ' Stopp-lista
                        Return New clsReport_stopp_list(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "downtime_average" 'Downtime average
                        ' Both downtime average names go to the _2 routine.
                        Return generate_downtime_average_report_2()

                    Case "downtime_average_2" 'Downtime average
                        Return generate_downtime_average_report_2()

                    Case "production_report" 'Production report
                        Return New clsReport_production_report(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "production_report_2" 'Production report
                        Return New clsReport_production_report(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)
                    ' Here the mapping is reversed: the "_old" name reaches
                    ' generate_stop_reason_analysis_report, and the plain name reaches the _2
                    ' routine.
                    Case "stop_reason_analysis_old" 'stop reason analysis
                        Return generate_stop_reason_analysis_report()

                    Case "stop_reason_analysis"
                        Return generate_stop_reason_analysis_report_2()

                    Case "sql_pivot_graph" 'Sql pivot graph
                        Return generate_sql_pivot_graph()

                    Case "sql_excel"
                        Return New clsReport_sql_excel(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "man_hour_machine" 'Man hour machine
                        logg("error in modReport - generate_report_from_xml, man_hour_machine no longer supported.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        Return "FAILED"

                    Case "failure_rate" 'Failure rate
                        Return generate_failure_rate_report()

                    Case "downtime_tool_list" ' Stopp-lista
                        ' Both downtime tool list names run the _2 routine.
                        Return generate_downtime_tool_list_report_2()

                    Case "downtime_tool_list_2" ' Stopp-lista
                        Return generate_downtime_tool_list_report_2()

                    Case "downtime_tool_graph"
                        Return generate_downtime_tool_graph_report()

                    Case "production_report_machine" 'Production report machine
                        Return New clsReport_production_report_machine(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "followup_internal_activities"
                        Return New clsReport_follow_up_internal_activities(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "production_report_different_unit"
                        Return generate_production_report_different_unit()

                    Case "production_report_machine_statistics" 'Production report machine
                        Return New clsReport_production_report_machine_statistics(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "production_report_kilo_per_hour" 'Production report kilo per hour
                        Return generate_production_report_kilo_per_hour()

                    Case "availability_per_week_report_2"
                        Return generate_availability_per_week_report_2()

                    Case "availability_per_week_report_3"
                        ' The _3 name runs the same _2 routine as availability_per_week_report_2.
                        Return generate_availability_per_week_report_2()

                    Case "setup_time_deviation_list"
                        Return generate_setup_time_deviation_report()

                    Case "scrap_pivot_graph"
                        Return generate_scrap_pivot_graph_report()

                    Case "history_per_day_pivot_graph"
                        Return generate_history_per_day_pivot_graph()

                    Case "history_work_order_pivot_graph"
                        Return generate_history_work_order_pivot_graph()

                    Case "history_scrap_pivot_graph"
                        Return generate_history_scrap_pivot_graph()

                    Case "machine_stop_pivot_graph"
                        Return generate_machine_stop_pivot_graph()

                    Case "op_card_analysis"
                        ' From here to the end of the Select, every case constructs a report class
                        ' with the full argument list.
                        Return New clsReport_operation_card(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "production_setting_report"
                        Return New clsReport_production_setting(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "performance_deviation_pivot_graph"
                        Return New clsReport_performance_deviation_pivot_graph(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "performance_deviation_list"
                        Return New clsReport_performance_deviation_list(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "log_book_list"
                        Return New clsReport_log_book_list(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "production_pace_excel"
                        Return New clsReport_production_pace_excel(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "production_time_follow_up_excel"
                        Return New clsReport_production_time_follow_up_excel(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "production_report_detailed"
                        Return New clsReport_production_report_details(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "shift_handover_excel"
                        Return New clsReport_shift_handover_to_excel(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "oee_per_month"
                        Return New clsReport_OEE_per_month(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "checklist_numerical_values"
                        Return New clsReport_checklist_numerical_values(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "scrap_visualisation"
                        Return New clsReport_scrap_visualisation(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "production_report_part_per_day"
                        Return New clsReport_production_report_parts_per_day(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                    Case "production_follow_up_machine_per_day"
                        ' After this last case, control leaves the Select and reaches the final
                        ' "FAILED" if nothing above returned.
                        Return New clsReport_production_follow_up_machine_per_day(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, boleTouch)

                End Select
            End If

        Catch ex As Exception
            ' The log line carries the requested report name together with the exception message,
            ' so a failure can be tied to the request that caused it.
            logg("Exception generate_report_from_xml report: " & strReport_name & " , message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Called before Notify, so the breadcrumb is recorded ahead of the exception report.
            LeaveBreadCrumbs("Errors occurred modReport - generate_report_from_xml", Bugsnag.BreadcrumbType.Log, Nothing)
            ' Sends the caught exception to Bugsnag through the module's shared bugsnagClient.
            bugsnagClient.Notify(ex)
            ' Returns the same "FAILED" string used for unsupported names, so the caller sees one
            ' failure value whatever went wrong.
            Return "FAILED"
        End Try
        ' Reached only when the parameter dictionary was empty or no Case matched the report name.
        Return "FAILED"
    End Function

End Module
