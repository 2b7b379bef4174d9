' Builds the detailed production report: one web-service call loads every table into dsDataset,
' the tables are reshaped in place, and then, when no Excel template is chosen, a DevExpress
' report is filled and exported to PDF. Control runs in a fixed order. The service timeout is
' raised first. Rows with the literal run_time description are relabelled, a per-machine shift
' list is derived, and helper datasets are built. Report flags, an optional stored layout and the
' label texts are then applied before export. The method reads and writes class state it shares
' with the other helpers (dsDataset, reportMessage, msMemory_stream, rptReport), and the Finally
' block restores the original timeout on every exit.
Imports dratenex.modShared

Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI


Partial Public Class clsReport_production_report_details
    Inherits clsReports

    ''' <summary>
    ''' Returns an empty string on success. Otherwise it returns the no-data message or the generic
    ''' error text. reportMessage mirrors progress for the caller, and the PDF bytes end up in
    ''' msMemory_stream with the report object kept in rptReport.
    ''' </summary>
    Private Function generate_report() As String

        ' An empty result means success. Only the no-data branch and the exception handler assign
        ' it.
        Dim strError As String = ""
        ' Holds the service timeout as it was before this call, so Finally can put it back.
        Dim originalTimeout As Integer

        Try

            ' Read before raising, so the caller's own setting survives this report.
            originalTimeout = objws.Timeout

            ' The raised limit covers every objws call until Finally runs, including the later
            ' layout download, not just the main data fetch.
            objws.Timeout = 600000  '= 10 min

            reportMessage = tlFensavo.Tl(1817) 'hämtar data

            ' Start of the timing window for the load log. Only the web-service call sits between
            ' the two timestamps.
            Dim dt_func_start As DateTime = Now

            ' One call returns all tables used below. The Or arguments request the base-roll data
            ' if either the report-level or the per-shift base-roll section is on. They also
            ' request the man-factor data if either the OEE-man or the part-information-man
            ' section is on, matching the conditions tested later.
            dsDataset = objws.fensavo_report_production_report_detailed_23_1_0(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, intShift_from, intShift_to, strStart_date, strStop_date, dsMachines, bolShowBaseRolls Or bolShowBaseRollsShift, bolTargetSummation, strTargetType, bolShowOEEMan Or bolShowPartInformationMan)

            Dim dt_func_stop As DateTime = Now

            ' Timing is logged inside its own Try, so a logging failure can never abort the
            ' report. For example, a load from 10:00:00 to 10:02:30 logs a TotalMinutes of 2.5.
            Try
                Dim tsTotalLoadTime As TimeSpan = dt_func_stop - dt_func_start
                logg("Generating report production report work order. Time to load fensavo_report_production_report_detailed = " & tsTotalLoadTime.TotalMinutes.ToString)
            Catch ex As Exception
                'do nothing
            End Try


            ' Everything below depends on the returned dataset passing ds_is_valid. Otherwise the
            ' no-data message becomes both reportMessage and the returned error.
            If ds_is_valid(dsDataset) Then

                ' These two run before any table is read or derived, so every later step sees
                ' their output.
                convertFromLocalToDBTime(dsDataset)
                RemoveUnwantedPartsAndPartTypes()


                ' Progress text shown to the caller switches from the fetch message to the
                ' preparation message here.
                reportMessage = tlFensavo.Tl(5288) 'preparing report

                ' Runs before the loops below replace the run_time descriptions, so anything it
                ' builds from those descriptions still sees the literal run_time value.
                CreateOverviewGraphDs()
                'add shift information

                Dim dicShifts As New Dictionary(Of String, List(Of String))
                ' This loop does two jobs on the same table. It relabels run_time rows, and when
                ' shift information is on, it collects the distinct shifts per machine_id in
                ' first-seen order. For example, rows for machine M1 with shifts 1, 2, 1 give M1
                ' the list 1, 2.
                For Each dr As DataRow In dsDataset.Tables("stop_time_and_run_time").Rows

                    ' Both description and group are overwritten with the text from
                    ' tlFensavo.Tl(951). Grouping by either column then puts these rows under the
                    ' same label as the run-time captions used further down.
                    If dr("stop_description") = "run_time" Then 'try to minimize this one, time_lost_in_general_speed_loss values are showed as stops
                        dr("stop_description") = tlFensavo.Tl(951)
                        dr("stop_group_description") = tlFensavo.Tl(951)
                    End If

                    ' With the flag off, dicShifts stays empty and the shift_contracted column
                    ' below is never created.
                    If bolShowShiftInformation Then
                        ' Rows with a null machine or a null shift add nothing to the shift lists.
                        If Not IsDBNull(dr("machine_id")) Then
                            If Not IsDBNull(dr("shift")) Then
                                ' The dictionary key is the machine_id value as a String. The same
                                ' conversion is used on lookup, so both sides must agree.
                                If Not dicShifts.ContainsKey(dr("machine_id")) Then
                                    dicShifts.Add(dr("machine_id"), New List(Of String))
                                End If

                                If Not dicShifts.Item(dr("machine_id")).Contains(dr("shift")) Then
                                    dicShifts.Item(dr("machine_id")).Add(dr("shift"))
                                End If

                            End If
                        End If
                    End If

                Next
                ' Same relabelling for the graph table. Shifts are collected only from
                ' stop_time_and_run_time.
                For Each dr As DataRow In dsDataset.Tables("stop_time_production_time_graph").Rows
                    If dr("stop_description") = "run_time" Then 'try to minimize this one, time_lost_in_general_speed_loss values are showed as stops
                        dr("stop_description") = tlFensavo.Tl(951)
                        dr("stop_group_description") = tlFensavo.Tl(951)
                    End If

                Next
                ' The shift_contracted column exists only when the flag is on and at least one
                ' machine had a shift. Report bindings to it see no column otherwise.
                If bolShowShiftInformation Then
                    If dicShifts.Count > 0 Then
                        dsDataset.Tables("stop_time_and_run_time").Columns.Add(New DataColumn("shift_contracted"))

                        ' Maps each machine_id to its shifts joined into one display string.
                        Dim dicShiftContractrd As New Dictionary(Of String, String)

                        For Each kvp As KeyValuePair(Of String, List(Of String)) In dicShifts
                            If Not dicShiftContractrd.ContainsKey(kvp.Key) Then
                                Dim shift_contraced As String = ""

                                ' Joins in collected order with a comma and space. For example,
                                ' the list 1, 3 becomes "1, 3", and a single shift 2 stays "2".
                                For Each shift As String In kvp.Value
                                    If shift_contraced = "" Then
                                        shift_contraced = shift
                                    Else
                                        shift_contraced = shift_contraced & ", " & shift
                                    End If
                                Next

                                dicShiftContractrd.Add(kvp.Key, shift_contraced)
                            End If
                        Next

                        ' Every row of a machine gets the same joined string, including its rows
                        ' with a null shift. Each row therefore shows the machine's full shift set
                        ' rather than its own shift.
                        For Each dr As DataRow In dsDataset.Tables("stop_time_and_run_time").Rows
                            If dicShiftContractrd.ContainsKey(dr("machine_id")) Then
                                dr("shift_contracted") = dicShiftContractrd(dr("machine_id"))
                            End If

                        Next
                    End If
                End If

                ' Same relabelling for the run_time table.
                For Each dr As DataRow In dsDataset.Tables("run_time").Rows

                    If dr("stop_description") = "run_time" Then 'try to minimize this one, time_lost_in_general_speed_loss values are showed as stops
                        dr("stop_description") = tlFensavo.Tl(951)
                        dr("stop_group_description") = tlFensavo.Tl(951)
                    End If


                Next

                ' Same relabelling for the production-time table. This is the last of the four
                ' tables treated this way.
                For Each dr As DataRow In dsDataset.Tables("stop_time_and_run_time_production_time").Rows
                    If dr("stop_description") = "run_time" Then 'try to minimize this one, time_lost_in_general_speed_loss values are showed as stops
                        dr("stop_description") = tlFensavo.Tl(951)
                        dr("stop_group_description") = tlFensavo.Tl(951)
                    End If
                Next


                ' Both builders run after all four relabel loops, so any descriptions they copy
                ' are already replaced.
                CreateOeeBreakdownDS()
                CreateOEEPartManDS()

                ' Writes each machine's oee_breakdown_graph values to the log. GetChildRows throws
                ' if no relation with this exact name exists in dsDataset. Such an exception would
                ' end in the outer Catch and fail the whole report.
                For Each dr As DataRow In dsDataset.Tables("machines").Rows

                    Dim drcs As DataRow() = dr.GetChildRows("machine -> oee_breakdown_graph")

                    For Each drc In drcs

                        logg(drc("machine_id") & ": " & drc("y_value1"))

                    Next


                Next


                ' The optional preparation steps each run only under their own flag, after the
                ' core derived datasets exist.
                If bolHandleLines Then
                    PrepareDSForLineHandeling()
                End If

                If bolShowStopList Then
                    CreateAndInsertStopList()
                End If

                ' Uses the same condition that decided whether the man-factor data was requested
                ' from the service.
                If bolShowOEEMan Or bolShowPartInformationMan Then
                    DownloadAndInsertStandardManFactor()
                End If

                ' Builds a copy of oee_data_machine enriched with each machine's manufacture
                ' value. It is linked to machines by a new relation. This block has its own Try,
                ' so a failure here is logged and reported but the report continues without that
                ' table.
                If bolShowBaseRollsShift Or bolShowBaseRolls Then
                    Try

                        ' Copy brings both schema and rows. The rename must come before
                        ' Tables.Add, or the copy would clash with the original table's name in
                        ' dsDataset.
                        Dim dtMachineBaseRollsShift As DataTable = dsDataset.Tables("oee_data_machine").Copy
                        dtMachineBaseRollsShift.TableName = "oee_data_machine_base_rolls_shift"

                        ' Maps object_no to manufacture. The first machine row for an object_no
                        ' wins, and a null manufacture is stored as an empty string.
                        Dim dicObjectNoManufacture As New Dictionary(Of String, String)
                        For Each drMachine As DataRow In dsDataset.Tables("machines").Rows
                            Dim manufacture As String = IIf(IsDBNull(drMachine("manufacture")), "", drMachine("manufacture"))
                            Dim objectNo As String = drMachine("object_no")
                            If Not dicObjectNoManufacture.ContainsKey(objectNo) Then
                                dicObjectNoManufacture.Add(objectNo, manufacture)
                            End If
                        Next

                        ' The column is added untyped, which makes it a String column holding the
                        ' looked-up text.
                        dtMachineBaseRollsShift.Columns.Add("manufacture")

                        ' Matches the copy's machine_id against machines.object_no. Rows with no
                        ' matching machine keep a null manufacture.
                        For Each dr As DataRow In dtMachineBaseRollsShift.Rows
                            Dim machineId As String = dr("machine_id")
                            If dicObjectNoManufacture.ContainsKey(machineId) Then
                                dr("manufacture") = dicObjectNoManufacture(machineId)
                            End If
                        Next

                        ' Clears the constraints the copy inherited from the source table, so they
                        ' cannot clash once the copy joins dsDataset next to the original.
                        dtMachineBaseRollsShift.Constraints.Clear()

                        dsDataset.Tables.Add(dtMachineBaseRollsShift)

                        ' A relation created this way also adds constraints. It needs object_no to
                        ' be unique in machines and every machine_id in the copy to exist there.
                        ' If either fails it throws and the Catch below takes over.
                        dsDataset.Relations.Add(New DataRelation("machine -> oee_data_machine_base_rolls_shift", dsDataset.Tables("machines").Columns("object_no"), dsDataset.Tables("oee_data_machine_base_rolls_shift").Columns("machine_id")))

                    Catch ex As Exception
                        ' The failure path only logs, leaves a breadcrumb and notifies Bugsnag.
                        ' The report is still produced.
                        logg("failed to create relation machine -> oee_data_machine_scrap " & ex.Message)
                        LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> oee_data_machine_scrap", Bugsnag.BreadcrumbType.Log, Nothing)
                        bugsnagClient.Notify(ex)
                    End Try
                End If

                ' The PDF is built only without an Excel template. With a template, this method
                ' just clears the message and leaves the prepared dsDataset in place.
                If strExcelTemplate = "" Then

                    ' A fresh report instance is created on each call, so the renames and text
                    ' replacements below always start from the designed layout.
                    Dim rptNoteParameters As New fensavo_report_production_report_detailed

                    ' The report's stop-note flag is set only when stop reasons are shown too.
                    ' With stop notes on and stop reasons off, CreateStopNoteString is not called
                    ' and the flag keeps its default.
                    If bolShowStopNote Then
                        If bolShowStopReason Then 'if you need to show stop reason description you have to create a pipe separated string to handle the complexity of the usage of subreports
                            CreateStopNoteString()
                            rptNoteParameters.bolShowStopNote = True
                        End If
                    End If

                    ' The header label combines the configured stop reason with its trimmed
                    ' description, joined by " - ".
                    If bolShowStopQuantity Then
                        rptNoteParameters.lblStopReasonQuantityStopReason.Text = strStopQuantityStopReason & " - " & strStopQuantityStopDescription.Trim
                        ' Every empty quoted literal in the first expression binding is replaced
                        ' by the stop reason in quotes. For example, reason 17 turns [x] = '' into
                        ' [x] = '17'. The binding at index 0 must exist, or this throws into the
                        ' outer Catch.
                        rptNoteParameters.lblStopQuantityStopReason.ExpressionBindings(0).Expression = rptNoteParameters.lblStopQuantityStopReason.ExpressionBindings(0).Expression.Replace("''", "'" & strStopQuantityStopReason & "'")
                        rptNoteParameters.lblStopTimeStopReason.ExpressionBindings(0).Expression = rptNoteParameters.lblStopTimeStopReason.ExpressionBindings(0).Expression.Replace("''", "'" & strStopQuantityStopReason & "'")
                        rptNoteParameters.lblStopQuantityNonStopReason.ExpressionBindings(0).Expression = rptNoteParameters.lblStopQuantityNonStopReason.ExpressionBindings(0).Expression.Replace("''", "'" & strStopQuantityStopReason & "'")
                        rptNoteParameters.lblStopTimeNonStopReason.ExpressionBindings(0).Expression = rptNoteParameters.lblStopTimeNonStopReason.ExpressionBindings(0).Expression.Replace("''", "'" & strStopQuantityStopReason & "'")

                    End If



                    ' The whole dataset is bound, so the report can reach every table and relation
                    ' added above, including the base-roll copy.
                    rptNoteParameters.DataSource = dsDataset

                    ' Each section flag is copied onto the report object, so report code decides
                    ' which bands to show from these values.
                    rptNoteParameters.bolShowOverview = bolShowOverview
                    rptNoteParameters.bolShowQuantity = bolShowQuantity
                    rptNoteParameters.bolShowOEE = bolShowOEE
                    rptNoteParameters.bolShowStopReason = bolShowStopReason
                    rptNoteParameters.bolShowPartInformation = bolShowPartInformation
                    rptNoteParameters.bolShowQuantityAlternativeUnit = bolShowQuantityAlternativeUnit
                    rptNoteParameters.bolShowOrderInfo = bolShowOrderInfo
                    rptNoteParameters.bolShowOrderInfoAlternativeUnit = bolShowOrderInfoAlternativeUnit
                    rptNoteParameters.bolShowShiftInformation = bolShowShiftInformation
                    rptNoteParameters.bolShowBaseRolls = bolShowBaseRolls
                    rptNoteParameters.bolShowPartInfoSimple = bolShowPartInfoSimple
                    rptNoteParameters.bolShowProductionInfoAlternative = bolShowProductionInfoAlternative
                    rptNoteParameters.bolShowProductionGraph = bolShowProductionGraph
                    rptNoteParameters.bolShowTopXStopReasons = bolShowTopXStopReasons
                    rptNoteParameters.intShowTopXStopReasons = intShowTopXStopReasons
                    rptNoteParameters.bolShowTopXScrapReasons = bolShowTopXScrapReasons
                    rptNoteParameters.intShowTopXScrapReasons = intShowTopXScrapReasons
                    ' The target section follows bolTargetSummation, the same flag passed to the
                    ' service. The two man flags land on report properties with different names.
                    rptNoteParameters.bolShowTarget = bolTargetSummation
                    rptNoteParameters.bolShowStopsPerShift = bolShowStopsPerShift
                    rptNoteParameters.bolShowOeeBreakdownGraph = bolShowOeeBreakdownGraph
                    rptNoteParameters.bolShowStopQuantity = bolShowStopQuantity
                    rptNoteParameters.bolShowPartInfoMan = bolShowPartInformationMan
                    rptNoteParameters.bolShowProductionDataMan = bolShowOEEMan

                    rptNoteParameters.bolShowStopList = bolShowStopList

                    rptNoteParameters.bolShowBaseRollsShift = bolShowBaseRollsShift


                    ' A value of -1 means the designed layout is used. Any other number fetches a
                    ' stored layout for strReport_name, still under the raised timeout.
                    If intReport_layout <> -1 Then
                        Dim dsReportLayout As DataSet = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name, intReport_layout)
                        If ds_is_valid(dsReportLayout) Then
                            ' Only the first row's report_layout is used. A null value becomes
                            ' Nothing, and the designed layout is then kept.
                            Dim report_layout As Byte() = IIf(IsDBNull(dsReportLayout.Tables(0).Rows(0)("report_layout")), Nothing, dsReportLayout.Tables(0).Rows(0)("report_layout"))
                            If Not report_layout Is Nothing Then
                                Dim stream As New IO.MemoryStream(report_layout)
                                stream.Position = 0
                                ' The schema is saved before LoadLayout and put back after it, so
                                ' the loaded layout does not replace the schema the report class
                                ' carries.
                                Dim DataSourceSchema = rptNoteParameters.DataSourceSchema
                                rptNoteParameters.LoadLayout(stream)
                                rptNoteParameters.DataSourceSchema = DataSourceSchema
                            End If
                        End If
                    End If

                    ' The creation stamp uses the current time in the current culture's format.
                    rptNoteParameters.lblCreated_date.Text = Now.ToString
                    rptNoteParameters.lblCompany.Text = StrCompany_name

                    ' With a custom title, that title takes the main line and the default text
                    ' moves to the extra line. Without one, the default text is the main title and
                    ' the extra line is blank.
                    If strReport_title <> "" Then
                        rptNoteParameters.lblTitle.Text = strReport_title
                        rptNoteParameters.lblTitle_extra.Text = tlFensavo.Tl(5244)
                    Else
                        rptNoteParameters.lblTitle.Text = tlFensavo.Tl(5244)
                        rptNoteParameters.lblTitle_extra.Text = ""
                    End If
                    rptNoteParameters.lblMachine_id.Text = tlFensavo.Tl(1) & ": "
                    rptNoteParameters.lblAll_shifts.Text = tlFensavo.Tl(197)
                    ' Header lines show each selection as "from - to" with the description texts,
                    ' not the ids sent to the service.
                    rptNoteParameters.lblDate.Text = tlFensavo.Tl(41) & ": " & strStart_date.ToString & " - " & strStop_date.ToString
                    rptNoteParameters.lblDepartment.Text = tlFensavo.Tl(2) & ": " & strDepartment_description_from & " - " & strDepartment_description_to
                    rptNoteParameters.lblZone.Text = tlFensavo.Tl(331) & ": " & strZone_description_from & " - " & strZone_description_to
                    rptNoteParameters.lblCategory.Text = tlFensavo.Tl(332) & ": " & strCategory_description_from & " - " & strCategory_description_to
                    rptNoteParameters.lblShift.Text = tlFensavo.Tl(245) & ": " & strShift_description_from & " - " & strShift_description_to

                    rptNoteParameters.lblProducedQuantityGraph.Text = tlFensavo.Tl(5297)


                    rptNoteParameters.lblMachineOverview.Text = tlFensavo.Tl(297)
                    ' Every time label appends the same tlFensavo.Tl(2644) text in parentheses, so
                    ' they share one unit suffix.
                    rptNoteParameters.lblPlanned_production_time.Text = tlFensavo.Tl(5245) & " (" & tlFensavo.Tl(2644) & ")"
                    rptNoteParameters.lblRun_time.Text = tlFensavo.Tl(951) & " (" & tlFensavo.Tl(2644) & ")"
                    rptNoteParameters.lblProduction_time_speed_loss.Text = tlFensavo.Tl(5950) & " (" & tlFensavo.Tl(2644) & ")"
                    rptNoteParameters.lblProduction_time_non_scheduled.Text = tlFensavo.Tl(5246) & " (" & tlFensavo.Tl(2644) & ")"
                    rptNoteParameters.lblTotal_stop_time.Text = tlFensavo.Tl(3953) & " (" & tlFensavo.Tl(2644) & ")"
                    rptNoteParameters.lblSetup_time.Text = tlFensavo.Tl(661) & " (" & tlFensavo.Tl(2644) & ")"
                    rptNoteParameters.lblStop_time.Text = tlFensavo.Tl(217) & " (" & tlFensavo.Tl(2644) & ")"
                    rptNoteParameters.lblStop_time_outside_oee.Text = tlFensavo.Tl(5247) & " (" & tlFensavo.Tl(2644) & ")"
                    rptNoteParameters.lblTotal_time.Text = tlFensavo.Tl(400) & " (" & tlFensavo.Tl(2644) & ")"

                    rptNoteParameters.lblProducedQuantityHeader.Text = tlFensavo.Tl(1282)
                    rptNoteParameters.lblProduced_quantity.Text = tlFensavo.Tl(1282)
                    rptNoteParameters.lblGood_quantity.Text = tlFensavo.Tl(2715)
                    rptNoteParameters.lblScrap_quantity.Text = tlFensavo.Tl(1287)
                    rptNoteParameters.lblScrapOutsideOee.Text = tlFensavo.Tl(6845)
                    rptNoteParameters.lblProduced_quantity_non_scheduled.Text = tlFensavo.Tl(5248)
                    rptNoteParameters.lblAverege_order_size.Text = tlFensavo.Tl(5249)
                    rptNoteParameters.lblOrder_quantity.Text = tlFensavo.Tl(5250)
                    rptNoteParameters.lblMachine_qty.Text = tlFensavo.Tl(6242)
                    rptNoteParameters.lblMachine_qty_no_order.Text = tlFensavo.Tl(6243)


                    ' The alternative-unit block reuses the primary block's texts. Only the header
                    ' and the outside-OEE scrap label differ.
                    rptNoteParameters.lblProduced_qty_alt_unit_header.Text = tlFensavo.Tl(6252)
                    rptNoteParameters.lblProduced_quantity_alt_unit.Text = tlFensavo.Tl(1282)
                    rptNoteParameters.lblGood_quantity_alt_unit.Text = tlFensavo.Tl(2715)
                    rptNoteParameters.lblScrap_quantity_alt_unit.Text = tlFensavo.Tl(1287)
                    rptNoteParameters.lblScrapOutsideOeeAltUnit.Text = tlFensavo.Tl(6846)
                    rptNoteParameters.lblProduced_quantity_non_scheduled_alt_unit.Text = tlFensavo.Tl(5248)
                    rptNoteParameters.lblAverege_order_size_alt_unit.Text = tlFensavo.Tl(5249)
                    rptNoteParameters.lblOrder_quantity_alt_unit.Text = tlFensavo.Tl(5250)
                    rptNoteParameters.lblMachine_qty_alt_unit.Text = tlFensavo.Tl(6242)
                    rptNoteParameters.lblMachine_qty_no_order_alt_unit.Text = tlFensavo.Tl(6243)

                    rptNoteParameters.lblGood_qty_header.Text = tlFensavo.Tl(6254)
                    rptNoteParameters.lblGood_qty.Text = tlFensavo.Tl(6557)
                    rptNoteParameters.lblQty_per_hour.Text = tlFensavo.Tl(6558)
                    rptNoteParameters.lblQty_per_8_hour.Text = tlFensavo.Tl(6559)
                    rptNoteParameters.lblParts.Text = tlFensavo.Tl(6560)

                    rptNoteParameters.lblProductionDataHeader.Text = tlFensavo.Tl(5297)
                    rptNoteParameters.lblReal_speed.Text = tlFensavo.Tl(5251) & " (" & tlFensavo.Tl(5309) & ")"
                    rptNoteParameters.lblTarget_speed.Text = tlFensavo.Tl(5252)
                    rptNoteParameters.lblAverege_setup_time.Text = tlFensavo.Tl(1082)
                    rptNoteParameters.lblProuction_time_outside_order.Text = tlFensavo.Tl(5253) & " (" & tlFensavo.Tl(2644) & ")"

                    ' The Invis labels receive the same texts as their visible counterparts.
                    rptNoteParameters.lblAvailability.Text = tlFensavo.Tl(1549) & " " & tlFensavo.Tl(5308)
                    rptNoteParameters.lblPerformance.Text = tlFensavo.Tl(6009) & " " & tlFensavo.Tl(5308)
                    rptNoteParameters.lblAvailabilityInvis.Text = tlFensavo.Tl(1549) & " " & tlFensavo.Tl(5308)
                    rptNoteParameters.lblPerformanceInvis.Text = tlFensavo.Tl(6009) & " " & tlFensavo.Tl(5308)
                    rptNoteParameters.lblQualityInvis.Text = tlFensavo.Tl(26) & " " & tlFensavo.Tl(5308)
                    rptNoteParameters.lblOeeInvis.Text = tlFensavo.Tl(599) & " " & tlFensavo.Tl(5308)
                    rptNoteParameters.lblQuality.Text = tlFensavo.Tl(26) & " " & tlFensavo.Tl(5308)
                    rptNoteParameters.lblOee.Text = tlFensavo.Tl(599) & " " & tlFensavo.Tl(5308)

                    rptNoteParameters.lblProductionDataManHeader.Text = tlFensavo.Tl(7184)
                    rptNoteParameters.lblSpeedProductionMan.Text = tlFensavo.Tl(5251) & " (" & tlFensavo.Tl(5309) & ")"
                    rptNoteParameters.lblTargetSpeedProductionMan.Text = tlFensavo.Tl(5252) & " (" & tlFensavo.Tl(5309) & ")"
                    ' Time-per-piece labels append a literal " (s)" instead of a translated unit.
                    rptNoteParameters.lblTimePerPieceProductionMan.Text = tlFensavo.Tl(1523) & " (s)"
                    rptNoteParameters.lblAverageSetupTimeProductionMan.Text = tlFensavo.Tl(1082)
                    rptNoteParameters.lblRunTimeProductionMan.Text = tlFensavo.Tl(7181)
                    rptNoteParameters.lblStopTimeProductionMan.Text = tlFensavo.Tl(7183)
                    rptNoteParameters.lblProductionTimeOutsideOrderProductionMan.Text = tlFensavo.Tl(5253) & " (" & tlFensavo.Tl(2644) & ")"

                    rptNoteParameters.lblBase_rolls_header.Text = tlFensavo.Tl(6569)
                    rptNoteParameters.lblBase_roll_run_time.Text = tlFensavo.Tl(951) & " (" & tlFensavo.Tl(2644) & ")"
                    rptNoteParameters.lblBase_roll_speed.Text = tlFensavo.Tl(6562)
                    rptNoteParameters.lblScanned_base_rolls.Text = tlFensavo.Tl(6563)
                    rptNoteParameters.lblGood_base_rolls.Text = tlFensavo.Tl(6564)

                    rptNoteParameters.lblBase_roll_availability.Text = tlFensavo.Tl(1549) & " " & tlFensavo.Tl(5308)
                    rptNoteParameters.lblBase_roll_performance.Text = tlFensavo.Tl(6009) & " " & tlFensavo.Tl(5308)
                    rptNoteParameters.lblBase_roll_quality.Text = tlFensavo.Tl(26) & " " & tlFensavo.Tl(5308)
                    rptNoteParameters.lblBase_roll_oee.Text = tlFensavo.Tl(599) & " " & tlFensavo.Tl(5308)

                    rptNoteParameters.lblStopReasonHeader.Text = tlFensavo.Tl(5948)
                    rptNoteParameters.lblStop_reason.Text = tlFensavo.Tl(2322)
                    rptNoteParameters.lblStop_group.Text = tlFensavo.Tl(1568)
                    rptNoteParameters.lblStop_time_quantity.Text = tlFensavo.Tl(574)
                    rptNoteParameters.lblStop_time_min.Text = tlFensavo.Tl(2005)
                    rptNoteParameters.lblStop_percent_of_stops.Text = tlFensavo.Tl(5255)
                    rptNoteParameters.lblStop_percent_of_planned_production.Text = tlFensavo.Tl(5256)

                    rptNoteParameters.lblStopReasonSpeedLossHeader.Text = tlFensavo.Tl(5949)
                    rptNoteParameters.lblStopReasonSpeedLoss.Text = tlFensavo.Tl(2322)
                    rptNoteParameters.lblStopTypeSpeedLoss.Text = tlFensavo.Tl(1568)
                    rptNoteParameters.lblStopTimeSpeedLossQuantity.Text = tlFensavo.Tl(574)
                    rptNoteParameters.lblStopTimeSpeedLoss.Text = tlFensavo.Tl(2005)
                    rptNoteParameters.lblStopPercentSpeedLoss.Text = tlFensavo.Tl(5255)
                    rptNoteParameters.lblProductionPercentSpeedLoss.Text = tlFensavo.Tl(5256)

                    rptNoteParameters.lblStopReasonNoProductionHeader.Text = tlFensavo.Tl(5298)
                    rptNoteParameters.lblStop_reason_no_prod.Text = tlFensavo.Tl(2322)
                    rptNoteParameters.lblStop_group_no_prod.Text = tlFensavo.Tl(1568)
                    rptNoteParameters.lblStop_time_no_prod_quantity.Text = tlFensavo.Tl(574)
                    rptNoteParameters.lblStop_time_min_no_prod.Text = tlFensavo.Tl(2005)

                    ' The part-data table headers use the cell-prefixed controls. The P and OEE
                    ' cells get a literal percent sign.
                    rptNoteParameters.lblOeePartDataHeader.Text = tlFensavo.Tl(2291)
                    rptNoteParameters.lblPartInformationQuantity.Text = tlFensavo.Tl(2709)
                    rptNoteParameters.lblPartInformationTimePerPiece.Text = tlFensavo.Tl(7187) & " (s)"
                    rptNoteParameters.cellGroup_id.Text = tlFensavo.Tl(604)
                    rptNoteParameters.cellEarned_hours.Text = tlFensavo.Tl(3898)
                    rptNoteParameters.cellRun_time.Text = tlFensavo.Tl(659)
                    rptNoteParameters.cellPerformance_loss.Text = tlFensavo.Tl(5951)
                    rptNoteParameters.cellStop_time.Text = tlFensavo.Tl(217)
                    rptNoteParameters.cellScrap_hours.Text = tlFensavo.Tl(690)
                    rptNoteParameters.cellM.Text = tlFensavo.Tl(755)
                    rptNoteParameters.cellP.Text = tlFensavo.Tl(1532) & "%"
                    rptNoteParameters.cellQ.Text = tlFensavo.Tl(1639)
                    rptNoteParameters.cellOEE.Text = tlFensavo.Tl(599) & "%"
                    rptNoteParameters.lblOeeSum.Text = tlFensavo.Tl(459)

                    ' The man-based part table repeats the OEE part table's headers. It uses the
                    ' man-specific run-time and stop-time texts.
                    rptNoteParameters.lblPartManHeader.Text = tlFensavo.Tl(7180)
                    rptNoteParameters.lblPartManAvarageMan.Text = tlFensavo.Tl(7186)
                    rptNoteParameters.lblPartInformationManQuantity.Text = tlFensavo.Tl(2709)
                    rptNoteParameters.lblPartInformationManTimePerPiece.Text = tlFensavo.Tl(7187) & " (s)"
                    rptNoteParameters.lblPartPartMan.Text = tlFensavo.Tl(604)
                    rptNoteParameters.lblEarnedHoursPartMan.Text = tlFensavo.Tl(3898)
                    rptNoteParameters.lblRunTimePartMan.Text = tlFensavo.Tl(7181)
                    rptNoteParameters.lblSpeedLossPartMan.Text = tlFensavo.Tl(5951)
                    rptNoteParameters.lblStopTimePartMan.Text = tlFensavo.Tl(7183)
                    rptNoteParameters.lblScrapHoursPartMan.Text = tlFensavo.Tl(690)
                    rptNoteParameters.lblAPartMan.Text = tlFensavo.Tl(755)
                    rptNoteParameters.lblPPartMan.Text = tlFensavo.Tl(1532) & "%"
                    rptNoteParameters.lblQPartMan.Text = tlFensavo.Tl(1639)
                    rptNoteParameters.lblOEEPartMan.Text = tlFensavo.Tl(599) & "%"
                    rptNoteParameters.lblSumPartMan.Text = tlFensavo.Tl(459)

                    rptNoteParameters.lblPart_info_simple_header.Text = tlFensavo.Tl(2291)
                    rptNoteParameters.lblPart_no.Text = tlFensavo.Tl(1594)
                    rptNoteParameters.lblPart_description.Text = tlFensavo.Tl(2510)

                    ' The work-order (WO) and alternative work-order (WOA) blocks use identical
                    ' column texts and differ only in their header. The four part-info columns are
                    ' numbered 1 to 4 after a shared text.
                    rptNoteParameters.lblWO_Work_order_header.Text = tlFensavo.Tl(1575)
                    rptNoteParameters.lblWO_Work_order.Text = tlFensavo.Tl(67)
                    rptNoteParameters.lblWO_op_no.Text = tlFensavo.Tl(1269)
                    rptNoteParameters.lblWO_Part_no.Text = tlFensavo.Tl(393)
                    rptNoteParameters.lblWO_part_description.Text = tlFensavo.Tl(2510)
                    rptNoteParameters.lblWO_Part_info1.Text = tlFensavo.Tl(6255) & " 1"
                    rptNoteParameters.lblWO_part_info2.Text = tlFensavo.Tl(6255) & " 2"
                    rptNoteParameters.lblWO_Part_info3.Text = tlFensavo.Tl(6255) & " 3"
                    rptNoteParameters.lblWO_part_info4.Text = tlFensavo.Tl(6255) & " 4"
                    rptNoteParameters.lblWO_Target_qty.Text = tlFensavo.Tl(4541)
                    rptNoteParameters.lblWO_Good_qty.Text = tlFensavo.Tl(2709)
                    rptNoteParameters.lblWO_scrap_qty.Text = tlFensavo.Tl(554)
                    rptNoteParameters.lblWo_percent.Text = tlFensavo.Tl(6254) & " %"

                    rptNoteParameters.lblWOA_work_order_header.Text = tlFensavo.Tl(6256)
                    rptNoteParameters.lblWOA_work_order.Text = tlFensavo.Tl(67)
                    rptNoteParameters.lblWOA_op_no.Text = tlFensavo.Tl(1269)
                    rptNoteParameters.lblWOA_Part_no.Text = tlFensavo.Tl(393)
                    rptNoteParameters.lblWOA_Part_description.Text = tlFensavo.Tl(2510)
                    rptNoteParameters.lblWOA_Part_info1.Text = tlFensavo.Tl(6255) & " 1"
                    rptNoteParameters.lblWOA_Part_info2.Text = tlFensavo.Tl(6255) & " 2"
                    rptNoteParameters.lblWOA_Part_info3.Text = tlFensavo.Tl(6255) & " 3"
                    rptNoteParameters.lblWOA_Part_info4.Text = tlFensavo.Tl(6255) & " 4"
                    rptNoteParameters.lblWOA_target_qty.Text = tlFensavo.Tl(4541)
                    rptNoteParameters.lblWOA_good_qty.Text = tlFensavo.Tl(2709)
                    rptNoteParameters.lblWOA_scrap_qty.Text = tlFensavo.Tl(554)
                    rptNoteParameters.lblWOA_percent.Text = tlFensavo.Tl(6254) & " %"

                    ' The [x] placeholder in the header text becomes the configured count. For
                    ' example, 5 gives a top-5 header, while 0 removes the placeholder and leaves
                    ' no number.
                    rptNoteParameters.lblTopStopReasonHeader.Text = tlFensavo.Tl(6716).Replace("[x]", IIf(intShowTopXStopReasons = 0, "", intShowTopXStopReasons))
                    rptNoteParameters.lblTopStopReasonsStopReason.Text = tlFensavo.Tl(4764)
                    rptNoteParameters.lblTopStopReasonsStopDescription.Text = tlFensavo.Tl(19)
                    rptNoteParameters.lblTopStopReasonsStopTime.Text = tlFensavo.Tl(2005)
                    rptNoteParameters.lblTopStopReasonsStopQuantity.Text = tlFensavo.Tl(574)

                    rptNoteParameters.lblTopScrapReasonHeader.Text = tlFensavo.Tl(6717).Replace("[x]", IIf(intShowTopXScrapReasons = 0, "", intShowTopXScrapReasons))
                    rptNoteParameters.lblTopScrapReasonScrapReason.Text = tlFensavo.Tl(2607)
                    rptNoteParameters.lblTopScrapReasonScrapDescription.Text = tlFensavo.Tl(19)
                    rptNoteParameters.lblTopScrapReasonScrapQuantity.Text = tlFensavo.Tl(574)

                    ' The target header gets a suffix for week, daily or shift. Any other
                    ' strTargetType leaves only the base text and its trailing space.
                    rptNoteParameters.lblTargetHeader.Text = tlFensavo.Tl(729) & " "
                    If strTargetType = "week" Then
                        rptNoteParameters.lblTargetHeader.Text += tlFensavo.Tl(129)
                    ElseIf strTargetType = "daily" Then
                        rptNoteParameters.lblTargetHeader.Text += tlFensavo.Tl(1371)
                    ElseIf strTargetType = "shift" Then
                        rptNoteParameters.lblTargetHeader.Text += tlFensavo.Tl(197)
                    End If
                    rptNoteParameters.lblTargetDate.Text = tlFensavo.Tl(41)
                    rptNoteParameters.lblTargetShift.Text = tlFensavo.Tl(197)
                    rptNoteParameters.lblTargetPlanRunHours.Text = tlFensavo.Tl(5904)
                    rptNoteParameters.lblTargetRealHours.Text = tlFensavo.Tl(659)
                    rptNoteParameters.lblTargetPlannedQuantity.Text = tlFensavo.Tl(503)
                    rptNoteParameters.lblTargetRealQty.Text = tlFensavo.Tl(574)
                    rptNoteParameters.lblTargetPlanSetupTime.Text = tlFensavo.Tl(954)
                    rptNoteParameters.lblTargetRealSetupTime.Text = tlFensavo.Tl(661)
                    rptNoteParameters.lblTargetDaySum.Text = tlFensavo.Tl(7104)
                    rptNoteParameters.lblTargetTotalSum.Text = tlFensavo.Tl(7105)

                    rptNoteParameters.lblStopReasonPerShiftHeader.Text = tlFensavo.Tl(7129)
                    rptNoteParameters.lblStopReasonPerShiftMachine.Text = tlFensavo.Tl(1)
                    rptNoteParameters.lblStopReasonPerShiftStopReason.Text = tlFensavo.Tl(423)
                    rptNoteParameters.lblStopReasonPerShiftQuantity.Text = tlFensavo.Tl(479)
                    rptNoteParameters.lblStopReasonPerShiftTime.Text = tlFensavo.Tl(2005)
                    rptNoteParameters.lblStopReasonsPerShiftSkiftData.Text = tlFensavo.Tl(197)
                    rptNoteParameters.lblStopReasonsPerShiftSkift.Text = tlFensavo.Tl(197)

                    ' Series are matched by their designer names Target, GoodQty and ScrapQty. A
                    ' stored layout whose series have other names keeps those names unchanged.
                    For Each chartSeries As Series In rptNoteParameters.XrChart2.Series
                        If chartSeries.Name = "Target" Then
                            chartSeries.Name = tlFensavo.Tl(503)
                        End If
                        If chartSeries.Name = "GoodQty" Then
                            chartSeries.Name = tlFensavo.Tl(1282)
                        End If
                        If chartSeries.Name = "ScrapQty" Then
                            chartSeries.Name = tlFensavo.Tl(1287)
                        End If
                    Next

                    ' Stop-quantity headings pair with the expression bindings rewritten earlier
                    ' for the configured stop reason.
                    rptNoteParameters.lblStopQuantityHeader.Text = tlFensavo.Tl(2772)
                    rptNoteParameters.lblStopQuantityMachine.Text = tlFensavo.Tl(1)
                    rptNoteParameters.lblStopQuantityStopReasonHeader.Text = tlFensavo.Tl(423)
                    rptNoteParameters.lblStopQuantityQuantity.Text = tlFensavo.Tl(479)
                    rptNoteParameters.lblStopQuantityTime.Text = tlFensavo.Tl(2005)
                    rptNoteParameters.lblStopQuantityNonQuantity.Text = tlFensavo.Tl(7133)
                    rptNoteParameters.lblStopQuantityNonTime.Text = tlFensavo.Tl(2005)

                    rptNoteParameters.lblOeeBreakdownGraphHeader.Text = tlFensavo.Tl(7130)
                    rptNoteParameters.lblOeeBreakdownGraphScheduledTime.Text = tlFensavo.Tl(3862)
                    rptNoteParameters.lblOeeBreakdownGraphProductionTime.Text = tlFensavo.Tl(1209)
                    rptNoteParameters.lblOeeBreakdownGraphRunTime.Text = tlFensavo.Tl(659)
                    rptNoteParameters.lblOeeBreakdownGraphEarnedTime.Text = tlFensavo.Tl(7134)
                    rptNoteParameters.lblOeeBreakdownGraphGoodTime.Text = tlFensavo.Tl(7135)
                    rptNoteParameters.lblOeeBreakdownGraphAvailabilityLoss.Text = tlFensavo.Tl(7136)
                    rptNoteParameters.lblOeeBreakdownGraphSpeedLoss.Text = tlFensavo.Tl(5797)
                    rptNoteParameters.lblOeeBreakdownGraphQualityLoss.Text = tlFensavo.Tl(7137)
                    rptNoteParameters.lblOeeBreakdownGraphOee.Text = tlFensavo.Tl(599)

                    rptNoteParameters.lblStopList.Text = tlFensavo.Tl(559)
                    rptNoteParameters.lblStopListFrom.Text = tlFensavo.Tl(77)
                    rptNoteParameters.lblStopListTom.Text = tlFensavo.Tl(78)
                    rptNoteParameters.lblStopListStopp_time.Text = tlFensavo.Tl(217)
                    rptNoteParameters.lblStopListStop_description.Text = tlFensavo.Tl(92) & " " & tlFensavo.Tl(19)
                    rptNoteParameters.lbLStopListPartNo.Text = tlFensavo.Tl(393)
                    rptNoteParameters.lblStopListEmployee.Text = tlFensavo.Tl(578)
                    rptNoteParameters.lblStopListTool_id.Text = tlFensavo.Tl(777)
                    rptNoteParameters.lblStopListSum.Text = tlFensavo.Tl(459)

                    ' The shift production block reuses the base-roll speed text and the run-time
                    ' caption with its unit suffix.
                    rptNoteParameters.lblProductionDataShiftHeader.Text = tlFensavo.Tl(7673)
                    rptNoteParameters.lblProductionDataShiftShift.Text = tlFensavo.Tl(197) & " :"
                    rptNoteParameters.lblProductionDataShiftSpeed.Text = tlFensavo.Tl(6562)
                    rptNoteParameters.lblProductionDataShiftRunTime.Text = tlFensavo.Tl(951) & " (" & tlFensavo.Tl(2644) & ")"


                    ' The summation is a separate report instance embedded as a growing subreport
                    ' in the machine summation group footer. The page break is set before that
                    ' band, so the summation starts on a new page.
                    If bolShowSummation Then

                        Dim rptReportSummation As fensavo_report_production_report_detailed = CreateSummationReport()

                        Dim details As New XRSubreport
                        details.ReportSource = rptReportSummation
                        details.CanGrow = True

                        rptNoteParameters.gfShowMachineSummation.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand

                        rptNoteParameters.gfShowMachineSummation.Controls.Add(details)

                    End If

                    ' The report is rendered here, and the PDF is written into the shared
                    ' msMemory_stream.
                    rptNoteParameters.ExportToPdf(msMemory_stream)
                    ' The filled report object is kept for later use alongside the PDF bytes.
                    rptReport = rptNoteParameters

                    reportMessage = ""

                Else


                    ' The template path clears the message without any PDF output.
                    reportMessage = ""

                End If

            Else
                ' The no-data text is a fixed string rather than a tlFensavo.Tl lookup, and it
                ' doubles as the returned error.
                reportMessage = "Failed to generate the report, the selection returned no data."
                strError = reportMessage
            End If

        Catch ex As Exception
            ' Any unexpected exception, including one from the export, gives the generic
            ' tlFensavo.Tl(5166) text as both message and result. Details go only to the log, a
            ' breadcrumb and Bugsnag.
            strError = tlFensavo.Tl(5166)
            reportMessage = tlFensavo.Tl(5166)
            logg("Exception in clsReport_production_report_details - generate_report, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            ' Restoring here resets objws on success, on no data and on exceptions alike.
            objws.Timeout = originalTimeout
        End Try

        ' An empty string is returned only when neither the no-data branch nor the exception
        ' handler ran.
        Return strError

    End Function

End Class
