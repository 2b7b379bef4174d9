' Builds the machine overview on the touch form. A fixed set of twelve display slots is
' registered. Machine rows for the current department, zone or category are fetched from the web
' service and turned into Transaction objects in AlOverview, and the result is handed to
' fill_overview_department. check_machine_data sets the department, zone and category codes and
' descriptions that the overview buttons pass to load_overview and show in the heading, so it has
' to run before them. The methods share form-level state (objws, the intShow counters, AlOverview
' and the group strings), and each catches its own exceptions and only logs them.
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Registers the overview controls in AlOverview_control in blocks of twelve, one block per
    ''' control kind and always in slot order. Slot n of block g therefore sits at index g*12 + n-1:
    ''' percent_bar3 is in the third block at position 2, so its index is 2*12+2 = 26. Any code that
    ''' reads this list by position depends on this exact order, so inserting, removing or
    ''' reordering a line shifts every later index. The twelve slots match the twelve-row display
    ''' cap in load_overview.
    ''' </summary>
    Private Sub add_overview_controls()
        Try
            AlOverview_control.Add(lblMachine1)
            AlOverview_control.Add(lblMachine2)
            AlOverview_control.Add(lblMachine3)
            AlOverview_control.Add(lblMachine4)
            AlOverview_control.Add(lblMachine5)
            AlOverview_control.Add(lblMachine6)
            AlOverview_control.Add(lblMachine7)
            AlOverview_control.Add(lblMachine8)
            AlOverview_control.Add(lblMachine9)
            AlOverview_control.Add(lblMachine10)
            AlOverview_control.Add(lblMachine11)
            AlOverview_control.Add(lblMachine12)
            AlOverview_control.Add(lblMachine_percent1)
            AlOverview_control.Add(lblMachine_percent2)
            AlOverview_control.Add(lblMachine_percent3)
            AlOverview_control.Add(lblMachine_percent4)
            AlOverview_control.Add(lblMachine_percent5)
            AlOverview_control.Add(lblMachine_percent6)
            AlOverview_control.Add(lblMachine_percent7)
            AlOverview_control.Add(lblMachine_percent8)
            AlOverview_control.Add(lblMachine_percent9)
            AlOverview_control.Add(lblMachine_percent10)
            AlOverview_control.Add(lblMachine_percent11)
            AlOverview_control.Add(lblMachine_percent12)
            AlOverview_control.Add(percent_bar1)
            AlOverview_control.Add(percent_bar2)
            AlOverview_control.Add(percent_bar3)
            AlOverview_control.Add(percent_bar4)
            AlOverview_control.Add(percent_bar5)
            AlOverview_control.Add(percent_bar6)
            AlOverview_control.Add(percent_bar7)
            AlOverview_control.Add(percent_bar8)
            AlOverview_control.Add(percent_bar9)
            AlOverview_control.Add(percent_bar10)
            AlOverview_control.Add(percent_bar11)
            AlOverview_control.Add(percent_bar12)
            AlOverview_control.Add(imgC_time1)
            AlOverview_control.Add(imgC_time2)
            AlOverview_control.Add(imgC_time3)
            AlOverview_control.Add(imgC_time4)
            AlOverview_control.Add(imgC_time5)
            AlOverview_control.Add(imgC_time6)
            AlOverview_control.Add(imgC_time7)
            AlOverview_control.Add(imgC_time8)
            AlOverview_control.Add(imgC_time9)
            AlOverview_control.Add(imgC_time10)
            AlOverview_control.Add(imgC_time11)
            AlOverview_control.Add(imgC_time12)
            AlOverview_control.Add(lblC_time1)
            AlOverview_control.Add(lblC_time2)
            AlOverview_control.Add(lblC_time3)
            AlOverview_control.Add(lblC_time4)
            AlOverview_control.Add(lblC_time5)
            AlOverview_control.Add(lblC_time6)
            AlOverview_control.Add(lblC_time7)
            AlOverview_control.Add(lblC_time8)
            AlOverview_control.Add(lblC_time9)
            AlOverview_control.Add(lblC_time10)
            AlOverview_control.Add(lblC_time11)
            AlOverview_control.Add(lblC_time12)
            AlOverview_control.Add(imgStatus1)
            AlOverview_control.Add(imgStatus2)
            AlOverview_control.Add(imgStatus3)
            AlOverview_control.Add(imgStatus4)
            AlOverview_control.Add(imgStatus5)
            AlOverview_control.Add(imgStatus6)
            AlOverview_control.Add(imgStatus7)
            AlOverview_control.Add(imgStatus8)
            AlOverview_control.Add(imgStatus9)
            AlOverview_control.Add(imgStatus10)
            AlOverview_control.Add(imgStatus11)
            AlOverview_control.Add(imgStatus12)
            AlOverview_control.Add(lblStop_time1)
            AlOverview_control.Add(lblStop_time2)
            AlOverview_control.Add(lblStop_time3)
            AlOverview_control.Add(lblStop_time4)
            AlOverview_control.Add(lblStop_time5)
            AlOverview_control.Add(lblStop_time6)
            AlOverview_control.Add(lblStop_time7)
            AlOverview_control.Add(lblStop_time8)
            AlOverview_control.Add(lblStop_time9)
            AlOverview_control.Add(lblStop_time10)
            AlOverview_control.Add(lblStop_time11)
            AlOverview_control.Add(lblStop_time12)
            AlOverview_control.Add(lblStop_reason1)
            AlOverview_control.Add(lblStop_reason2)
            AlOverview_control.Add(lblStop_reason3)
            AlOverview_control.Add(lblStop_reason4)
            AlOverview_control.Add(lblStop_reason5)
            AlOverview_control.Add(lblStop_reason6)
            AlOverview_control.Add(lblStop_reason7)
            AlOverview_control.Add(lblStop_reason8)
            AlOverview_control.Add(lblStop_reason9)
            AlOverview_control.Add(lblStop_reason10)
            AlOverview_control.Add(lblStop_reason11)
            AlOverview_control.Add(lblStop_reason12)

            ' The panel and pbHD blocks come after the eight label and image blocks, so their
            ' indexes start at 96 and 108.
            AlOverview_control.Add(dep_ov_panel1)
            AlOverview_control.Add(dep_ov_panel2)
            AlOverview_control.Add(dep_ov_panel3)
            AlOverview_control.Add(dep_ov_panel4)
            AlOverview_control.Add(dep_ov_panel5)
            AlOverview_control.Add(dep_ov_panel6)
            AlOverview_control.Add(dep_ov_panel7)
            AlOverview_control.Add(dep_ov_panel8)
            AlOverview_control.Add(dep_ov_panel9)
            AlOverview_control.Add(dep_ov_panel10)
            AlOverview_control.Add(dep_ov_panel11)
            AlOverview_control.Add(dep_ov_panel12)

            AlOverview_control.Add(pbHD1)
            AlOverview_control.Add(pbHD2)
            AlOverview_control.Add(pbHD3)
            AlOverview_control.Add(pbHD4)
            AlOverview_control.Add(pbHD5)
            AlOverview_control.Add(pbHD6)
            AlOverview_control.Add(pbHD7)
            AlOverview_control.Add(pbHD8)
            AlOverview_control.Add(pbHD9)
            AlOverview_control.Add(pbHD10)
            AlOverview_control.Add(pbHD11)
            AlOverview_control.Add(pbHD12)

        Catch ex As Exception
            logg("Error add_overview_controls(), " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' choice selects the grouping (1 department, 2 zone, 3 category), and department carries the
    ''' matching code for that grouping. Every row of the returned table becomes one Transaction,
    ''' with nulls replaced by defaults and cycle time, stop time and run percent derived along the
    ''' way.
    ''' </summary>
    Public Sub load_overview(choice As Integer, department As String)
        Dim ds1 As DataSet
        Dim count As Integer
        Dim strTable As String = ""
        Dim i As Integer
        Dim strProgress As String = "0"

        ' The counters, the visible overview and AlOverview are cleared before the fetch. A failed
        ' or empty load therefore leaves an empty overview with a total of zero, not stale rows.
        intShow_total = 0
        intShow_first = 0
        intShow_last = 0
        empty_overview()
        AlOverview.Clear()

        Try
            ' When BolProxy is set, objws is replaced by a fresh proxy before the call, as in the
            ' other methods of this file.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ' Each choice pairs a service call with the table name its rows are later read from,
            ' so the call and the strTable value must be changed together.
            Select Case choice
                Case 1
                    ds1 = objws.fensavo_get_dep_overview_15_2_0(StrCompany_id, StrCompany_key, department, strMachine_id)
                    strTable = "object_status_view2"
                Case 2
                    ds1 = objws.fensavo_get_zone_overview_15_2_0(StrCompany_id, StrCompany_key, department, strMachine_id)
                    strTable = "object_status_view_zone"
                Case 3
                    ds1 = objws.fensavo_get_cat_overview_15_2_0(StrCompany_id, StrCompany_key, department, strMachine_id)
                    strTable = "object_status_view_cat"
            End Select
            ' strProgress records the last step reached and is written to the log by the Catch, so
            ' a failure can be placed within the method.
            strProgress = "1"
            If ds_is_valid(ds1) Then

                strProgress = "2"
                count = ds1.Tables(strTable).Rows.Count
                intShow_total = count

                strProgress = "3"
                ' At most twelve rows fit the twelve display slots. Above twelve, intShow_last
                ' takes the value of WM_SETREDRAW instead of the row count, while intShow_total
                ' still holds the full count.
                If count > 12 Then
                    intShow_last = WM_SETREDRAW
                Else
                    intShow_last = count
                End If
                strProgress = "4"
                intShow_first = 0
                ' The row is read through the index i, which starts at zero and is advanced at the
                ' end of each pass. This keeps it in step with rw, so the counter increment at the
                ' bottom must stay.
                For Each rw As DataRow In ds1.Tables(strTable).Rows
                    strProgress = "5"
                    Dim trans As New Transaction
                    trans.Department = ds1.Tables(strTable).Rows(i)("department")
                    trans.Department_description = ds1.Tables(strTable).Rows(i)("department_description")
                    ' With special function 36 active, the object description is shown in place of
                    ' the machine id, with an empty string when it is null.
                    If special_function36_status = "active" Then
                        trans.Machine_id = IIf(IsDBNull(ds1.Tables(strTable).Rows(i)("object_description")), "", ds1.Tables(strTable).Rows(i)("object_description"))
                    Else
                        trans.Machine_id = ds1.Tables(strTable).Rows(i)("machine_id")
                    End If
                    trans.Machine_description = IIf(IsDBNull(ds1.Tables(strTable).Rows(i)("object_description")), "", ds1.Tables(strTable).Rows(i)("object_description"))
                    strProgress = "6"
                    ' Zone fields are filled only for the zone grouping, and category fields only
                    ' for the category grouping. Otherwise the code is set to an empty string.
                    If choice = 2 Then
                        If Not IsDBNull(ds1.Tables(strTable).Rows(i)("zone")) Then
                            trans.Zone = ds1.Tables(strTable).Rows(i)("zone")
                        Else
                            trans.Zone = ""
                        End If
                        If Not IsDBNull(ds1.Tables(strTable).Rows(i)("description_zone")) Then
                            trans.Zone_description = ds1.Tables(strTable).Rows(i)("description_zone")
                        Else
                            trans.Zone_description = ""
                        End If
                    Else
                        trans.Zone = ""
                    End If

                    strProgress = "7"
                    If choice = 3 Then
                        If Not IsDBNull(ds1.Tables(strTable).Rows(i)("category")) Then
                            trans.Category = ds1.Tables(strTable).Rows(i)("category")
                        Else
                            trans.Category = ""
                        End If
                        If Not IsDBNull(ds1.Tables(strTable).Rows(i)("description_category")) Then
                            trans.Category_description = ds1.Tables(strTable).Rows(i)("description_category")
                        Else
                            trans.Category_description = ""
                        End If
                    Else
                        trans.Category = ""
                    End If

                    strProgress = "8"
                    If Not IsDBNull(ds1.Tables(strTable).Rows(i)("status")) Then
                        trans.Status = ds1.Tables(strTable).Rows(i)("status")
                    Else
                        trans.Status = ""
                    End If
                    strProgress = "9"
                    ' Department, department description, machine id, stop description, last
                    ' update and today_calendar_stoptime are read without a DBNull check. A null
                    ' in any of them raises an exception, which ends the whole load in the Catch
                    ' with the current progress marker.
                    trans.Stop_description = ds1.Tables(strTable).Rows(i)("stop_description")


                    If Not IsDBNull(ds1.Tables(strTable).Rows(i)("additional_message")) Then
                        trans.Additional_message = ds1.Tables(strTable).Rows(i)("additional_message")
                    Else
                        trans.Additional_message = ""
                    End If
                    strProgress = "10"
                    If Not IsDBNull(ds1.Tables(strTable).Rows(i)("calc_plan_cycle_time")) Then
                        trans.Plan_cycle_time = ds1.Tables(strTable).Rows(i)("calc_plan_cycle_time")
                    Else
                        trans.Plan_cycle_time = 0.0
                    End If

                    ' A null or empty calculation method falls back to "1".
                    If Not IsDBNull(ds1.Tables(strTable).Rows(i)("cycle_calculate_method")) Then
                        trans.Cycle_calculate_method = ds1.Tables(strTable).Rows(i)("cycle_calculate_method")
                        If trans.Cycle_calculate_method = "" Then
                            trans.Cycle_calculate_method = "1"
                        End If
                    Else
                        trans.Cycle_calculate_method = "1"
                    End If

                    If Not IsDBNull(ds1.Tables(strTable).Rows(i)("sumofrun_time")) Then
                        trans.Run_time = ds1.Tables(strTable).Rows(i)("sumofrun_time")
                    Else
                        trans.Run_time = 0
                    End If
                    strProgress = "11"
                    If Not IsDBNull(ds1.Tables(strTable).Rows(i)("today_order_run_time")) Then
                        trans.Run_time_order = ds1.Tables(strTable).Rows(i)("today_order_run_time")
                    Else
                        trans.Run_time_order = 0
                    End If

                    ' A running machine (status "R") or a missing previous stop gives zero.
                    ' Otherwise the stop time is the time since previous_stop_time, counted in
                    ' minutes when special function 57 is active and in seconds otherwise.
                    If Not IsDBNull(ds1.Tables(strTable).Rows(i)("previous_stop_time")) Then
                        If trans.Status = "R" Then
                            trans.Stop_time = 0
                        Else
                            If special_function57_status = "active" Then
                                trans.Stop_time = DateDiff(DateInterval.Minute, ds1.Tables(strTable).Rows(i)("previous_stop_time"), Now, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                            Else
                                trans.Stop_time = DateDiff(DateInterval.Second, ds1.Tables(strTable).Rows(i)("previous_stop_time"), Now, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                            End If
                        End If
                    Else
                        trans.Stop_time = 0
                    End If
                    strProgress = "12"

                    If Not IsDBNull(ds1.Tables(strTable).Rows(i)("sumofcycles")) Then
                        trans.Cycle = ds1.Tables(strTable).Rows(i)("sumofcycles")
                    Else
                        trans.Cycle = 0.0
                    End If

                    If Not IsDBNull(ds1.Tables(strTable).Rows(i)("today_order_cycles")) Then
                        trans.Cycle_order = ds1.Tables(strTable).Rows(i)("today_order_cycles")
                    Else
                        trans.Cycle_order = 0.0
                    End If
                    strProgress = "13"
                    If Not IsDBNull(ds1.Tables(strTable).Rows(i)("cycle_recalc_unit")) Then
                        trans.Cycle_recalc_unit = ds1.Tables(strTable).Rows(i)("cycle_recalc_unit")
                    Else
                        trans.Cycle_recalc_unit = ""
                    End If
                    If Not IsDBNull(ds1.Tables(strTable).Rows(i)("cycle_recalc_factor")) Then
                        trans.Cycle_recalc_factor = ds1.Tables(strTable).Rows(i)("cycle_recalc_factor")
                    Else
                        trans.Cycle_recalc_factor = 0.0
                    End If
                    ' A non-zero recalculation factor scales both cycle counts before the cycle
                    ' time is derived, so the cycle time uses the scaled count. For example, 40
                    ' cycles with factor 2.5 become 100. A factor of zero or null leaves the
                    ' counts unchanged.
                    If trans.Cycle_recalc_factor <> 0 Then
                        trans.Cycle = trans.Cycle * trans.Cycle_recalc_factor
                        trans.Cycle_order = trans.Cycle_order * trans.Cycle_recalc_factor
                    End If

                    If Not IsDBNull(ds1.Tables(strTable).Rows(i)("concurrent_orders")) Then
                        trans.Concurrent_orders = ds1.Tables(strTable).Rows(i)("concurrent_orders")
                    Else
                        trans.Concurrent_orders = 0
                    End If

                    If Not IsDBNull(ds1.Tables(strTable).Rows(i)("divide_cycle_factor")) Then
                        trans.Divide_cycle_factor = ds1.Tables(strTable).Rows(i)("divide_cycle_factor")
                    Else
                        trans.Divide_cycle_factor = 0.0
                    End If
                    strProgress = "14"
                    ' The cycle time is the order run time shared across concurrent orders,
                    ' divided by the order cycles. For example, 3600 run time, 2 orders and 90
                    ' cycles gives 3600/2/90 = 20. With a divide factor of 2 it becomes 10. Zero
                    ' cycles or zero concurrent orders give 0 and avoid a division by zero.
                    If trans.Divide_cycle_factor = 0.0 Then
                        If trans.Cycle_order > 0.0 And trans.Concurrent_orders > 0 Then
                            trans.Cycle_time = CDbl(trans.Run_time_order) / CDbl(trans.Concurrent_orders) / trans.Cycle_order
                        Else
                            trans.Cycle_time = 0.0
                        End If
                    Else
                        If trans.Cycle_order > 0.0 And trans.Concurrent_orders > 0 Then
                            trans.Cycle_time = CDbl(trans.Run_time_order) / CDbl(trans.Concurrent_orders) / trans.Cycle_order / trans.Divide_cycle_factor
                        Else
                            trans.Cycle_time = 0.0
                        End If
                        ' The planned cycle time is divided by the same factor, so planned and
                        ' actual times stay comparable.
                        trans.Plan_cycle_time = trans.Plan_cycle_time / trans.Divide_cycle_factor
                    End If

                    ' The run percent is run time against run time plus today's calendar stop
                    ' time, rounded and capped at 100. For example, 300 run and 100 stop gives
                    ' 30000/400 = 75. A run time of zero gives 0 without reading the stop time.
                    If trans.Run_time > 0 Then ' instead of post data
                        trans.Run_percent = ((100 * trans.Run_time) / (trans.Run_time + ds1.Tables(strTable).Rows(i)("today_calendar_stoptime")))
                        trans.Run_percent = Math.Round(trans.Run_percent, 0)
                        If trans.Run_percent > 100 Then
                            trans.Run_percent = 100
                        End If
                    Else
                        trans.Run_percent = 0.0
                    End If

                    strProgress = "15"
                    trans.Last_update = ds1.Tables(strTable).Rows(i)("last_update")

                    If Not IsDBNull(ds1.Tables(strTable).Rows(i)("bar_green_limit")) Then
                        trans.Green_limit = ds1.Tables(strTable).Rows(i)("bar_green_limit")
                    Else
                        trans.Green_limit = 0
                    End If
                    ' A missing or zero green limit defaults to 90, and a missing or zero yellow
                    ' limit defaults to 50, so a bar always has thresholds.
                    If trans.Green_limit = 0 Then
                        trans.Green_limit = 90
                    End If

                    If Not IsDBNull(ds1.Tables(strTable).Rows(i)("bar_yellow_limit")) Then
                        trans.Yellow_limit = ds1.Tables(strTable).Rows(i)("bar_yellow_limit")
                    Else
                        trans.Yellow_limit = 0
                    End If

                    strProgress = "16"
                    If trans.Yellow_limit = 0 Then
                        trans.Yellow_limit = 50
                    End If

                    ' part_info1 is read only for these two company ids, and only when the table
                    ' carries that column. Any value other than "1", including null, is stored as
                    ' "0".
                    If StrCompany_id = "5054" Or StrCompany_id = "1001" Then
                        If ds1.Tables(strTable).Columns.Contains("part_info1") Then

                            If Not IsDBNull(ds1.Tables(strTable).Rows(i)("part_info1")) Then
                                If ds1.Tables(strTable).Rows(i)("part_info1") = "1" Then
                                    trans.part_info1 = "1"
                                Else
                                    trans.part_info1 = "0"
                                End If
                            Else
                                trans.part_info1 = "0"
                            End If
                        End If
                    End If

                    AlOverview.Add(trans)

                    strProgress = "17"
                    i = i + 1
                Next
                strProgress = "18"
                ' The fill step runs only when at least one row was converted. It receives the
                ' full count, not the capped one.
                If AlOverview.Count <> 0 Then
                    strProgress = "19"
                    fill_overview_department(count, False, False, False, False)
                End If
                strProgress = "20"
            End If

        Catch ex As Exception
            ' The log line carries the progress marker, the choice and the group code so the
            ' failing step and request can be traced.
            logg("Error frmeTouch load_overview(): " & ex.Message & vbNewLine & "Progress = " & strProgress & vbNewLine & "Choice : " & choice & vbNewLine & "department : " & department)
        End Try

    End Sub
    ''' <summary>
    ''' Uses strDepartment and strDepartment_desc as set by check_machine_data. After loading, the
    ''' heading is built from translated texts, with the grouping word in lower case, followed by
    ''' the group description.
    ''' </summary>
    Private Sub btnOverview_dep_Click(sender As System.Object, e As System.EventArgs) Handles btnOverview_dep.Click
        load_overview(1, strDepartment)

        choose_machine_overview()
        lblOverview.Text = tlFensavo.Tl(3) & " " & LCase(tlFensavo.Tl(2)) & " - " & strDepartment_desc
    End Sub
    ''' <summary>
    ''' Same flow as the department button, with the zone code and zone description.
    ''' </summary>
    Private Sub btnOverview_zone_Click(sender As System.Object, e As System.EventArgs) Handles btnOverview_zone.Click
        load_overview(2, strZone)
        choose_machine_overview()
        lblOverview.Text = tlFensavo.Tl(3) & " " & LCase(tlFensavo.Tl(331)) & " - " & strZone_desc
    End Sub

    ''' <summary>
    ''' Same flow as the department button, with the category code and category description.
    ''' </summary>
    Private Sub btnOverview_cat_Click(sender As System.Object, e As System.EventArgs) Handles btnOverview_cat.Click
        load_overview(3, strCategory)
        choose_machine_overview()
        lblOverview.Text = tlFensavo.Tl(3) & " " & LCase(tlFensavo.Tl(782)) & " - " & strCategory_desc
    End Sub
    ''' <summary>
    ''' Fetches the current machine's record and keeps its department, zone and category codes and
    ''' descriptions in form fields. It then labels three group captions according to the default
    ''' grouping. Only the first row of object_machines is read, so an empty table raises an
    ''' exception that is caught and logged, and the fields keep their earlier values.
    ''' </summary>
    Private Sub check_machine_data()
        ' Check machine category
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Dim ds_temp As DataSet = objws.fensavo_get_machine_data_2_6_F(StrCompany_id, StrCompany_key, strMachine_id)
            ' When the description is null, only the code is cleared, and the description keeps
            ' whatever value it held before.
            If Not IsDBNull(ds_temp.Tables("object_machines").Rows(0)("category_description")) Then
                strCategory = ds_temp.Tables("object_machines").Rows(0)("category")
                strCategory_desc = ds_temp.Tables("object_machines").Rows(0)("category_description")
                ' Descriptions longer than twelve characters are cut to their first twelve. A
                ' 15-character name keeps only 12.
                If Len(strCategory_desc) > 12 Then
                    strCategory_desc = Strings.Left(strCategory_desc, 12)
                End If
            Else
                strCategory = ""
            End If
            ' zone
            If Not IsDBNull(ds_temp.Tables("object_machines").Rows(0)("zone_description")) Then
                strZone = ds_temp.Tables("object_machines").Rows(0)("zone")
                strZone_desc = ds_temp.Tables("object_machines").Rows(0)("zone_description")
                If Len(strZone_desc) > 12 Then
                    strZone_desc = Strings.Left(strZone_desc, 12)
                End If
            Else
                strZone = ""
            End If

            ' department
            If Not IsDBNull(ds_temp.Tables("object_machines").Rows(0)("department")) Then
                strDepartment = ds_temp.Tables("object_machines").Rows(0)("department")
                strDepartment_desc = ds_temp.Tables("object_machines").Rows(0)("description")
            Else
                strDepartment = ""
            End If
            ' The zone and category codes are set again from their own columns, whatever the
            ' description checks above decided. The later assignment is the one that holds.
            If Not IsDBNull(ds_temp.Tables("object_machines").Rows(0)("zone")) Then
                strZone = ds_temp.Tables("object_machines").Rows(0)("zone")
            Else
                strZone = ""
            End If
            If Not IsDBNull(ds_temp.Tables("object_machines").Rows(0)("category")) Then
                strCategory = ds_temp.Tables("object_machines").Rows(0)("category")
            Else
                strCategory = ""
            End If
            If Not IsDBNull(ds_temp.Tables("object_machines").Rows(0)("category")) Then
                strCategory = ds_temp.Tables("object_machines").Rows(0)("category")
            Else
                strCategory = ""
            End If
            ' The grouping name is compared in upper case. "ZON" selects the zone description and
            ' "KATEGORI" the category description, and any other value, including an empty one,
            ' falls back to the department description.
            Select Case UCase(strDefaultGroupBy) 'indir grupper
                Case "ZON"
                    gbpDepartment.Text = strZone_desc
                    gpbEnter_first_piece_dep.Text = strZone_desc
                    lblSF114_block_heading.Text = tlFensavo.Tl(599) & ", " & strZone_desc
                Case "KATEGORI"
                    gbpDepartment.Text = strCategory_desc
                    gpbEnter_first_piece_dep.Text = strCategory_desc
                    lblSF114_block_heading.Text = tlFensavo.Tl(599) & ", " & strCategory_desc
                Case Else
                    gbpDepartment.Text = strDepartment_desc
                    gpbEnter_first_piece_dep.Text = strDepartment_desc
                    lblSF114_block_heading.Text = tlFensavo.Tl(599) & ", " & strDepartment_desc
            End Select
        Catch ex As Exception
            logg("Error check_machine_data(), " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fetches the running-machine figures for the current department into arrDep. Because it
    ''' relies on strDepartment, check_machine_data should have set that field first.
    ''' </summary>
    Private Sub load_department_data()
        Try ' Om maskin körs och var befinner den sig rent fysiskt
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ' The first three entries are zeroed before the call. The service result then replaces
            ' the whole array, so the zeros remain only when the call throws. The log text names
            ' check_department_data rather than this method.
            arrDep(0) = 0
            arrDep(1) = 0
            arrDep(2) = 0
            arrDep = objws.fensavo_get_running_machines(StrCompany_id, StrCompany_key, strDepartment)
        Catch ex As Exception
            logg("Error check_department_data(), " & ex.Message)
        End Try
    End Sub


End Class
