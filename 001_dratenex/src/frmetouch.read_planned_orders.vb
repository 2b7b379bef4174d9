' Fetches this machine's planned orders from a web service into the form-level dataset dsP_order,
' then copies the first result table into many parallel p_ arrays that share one row index. State
' moves through form fields rather than return values. objws is the service client,
' read_planned_orders_success carries the outcome from the fetch phase to the fill phase, and
' first_planned_order is reset on request. Each p_ array gets a fallback for a null cell and, for
' many columns, for a missing column, so a partial result still yields filled slots. The outcome
' leaves through the planned_orders_reloaded_with_status event, which is raised only after both
' phases have run.
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' This method loads the planned orders for this machine in two phases. First it calls the web
    ''' service and decides success from the call_status table. Then, only on success, it rebuilds
    ''' every p_ array from the first result table, one slot per row starting at index 1, and
    ''' finally tells listeners the outcome. When bolEmpty_planned_orders is True, the old
    ''' dataset and arrays are cleared before the call.
    ''' </summary>
    Public Sub read_planned_orders(Optional ByVal bolStart_from_beginning As Boolean = True, Optional ByVal bolEmpty_planned_orders As Boolean = False)

        ' Row counter for the fill loop: row j of the first table goes into slot j + 1 of every p_
        ' array, so table row 0 lands in slot 1.
        Dim j As Integer = 0
        ' Holds the row count of the first table once the fetch succeeds; it becomes the upper
        ' bound of every ReDim, so each array gets m + 1 slots.
        Dim m As Integer = -1
        ' Stays empty throughout this method and is passed unchanged as the search argument of the
        ' service call.
        Dim strDBsearchString As String = ""

        ' Only used to hand the first result table to convertFromLocalToDBTime.
        Dim table As DataTable

        ' Progress marker written to the log by the outer Catch of the fill phase; it moves
        ' through "1", "2", "3" and "7" within each row. An empty value means the failure came
        ' before the first marker of the first row, and "2" means it came between the part fields
        ' and the end date.
        Dim i As String = ""

        ' When False, first_planned_order keeps its earlier value; this method only writes that
        ' field and never reads it.
        If bolStart_from_beginning Then
            first_planned_order = 1
        End If

        Try
            ' Preset to True; every path that gets past the machine name check overwrites it at
            ' the call_status check, and any exception sets it to False in the Catch.
            read_planned_orders_success = True

            If bolEmpty_planned_orders Then
                'we empty dataset and array to have planned_order list without old values
                dsP_order = Nothing
                ' Clearing happens before the call, so if the call then fails the arrays stay
                ' empty instead of still holding the previous list. The fill phase calls
                ' empty_planned_orders_array again before resizing.
                empty_planned_orders_array()
            End If

            'insert planned orders into dataset with web service belonging to this server type

            If BolProxy Then
                ' With BolProxy set, objws is replaced on every load by the client that
                ' webservicelocal_proxy returns; otherwise the existing objws is reused as it is.
                objws = webservicelocal_proxy()
            End If

            ' Connection type "1" needs a monitor machine name, because that name is sent to the
            ' service. The thrown exception is caught below and logged, and it makes the load fail
            ' without any service call.
            If strErp_connection_type = "1" AndAlso strMachine_name_Monitor = "" Then
                Throw New Exception("Couldn't get planned orders from ERP-system, machine_name doesn't exists. [read_planned_orders, eTouch]")
            Else

                logg("read_planned_orders : strErp_connection_type = [" & modShared.strErp_connection_type & "], strPlannedOrderSorting [" & strPlannedOrderSorting & "], strAscDesc [" & strAscDesc &
                     "]")

                ' When special_function407_status is "active", the client timeout becomes 180000
                ' ms. This method never resets it, so the longer timeout stays on objws for later
                ' calls made through the same client object.
                If special_function407_status = "active" Then
                    objws.Timeout = 180000 '3 minutes
                End If

                ' Connection type "0" sends an empty machine name, and every other type sends
                ' strMachine_name_Monitor. The returned dataset replaces dsP_order before any
                ' check, so dsP_order holds the new result even when the status later counts as
                ' failure.
                dsP_order = objws.fensavo_get_planned_orders_machine_16_1_62(modShared.StrCompany_id, modShared.StrCompany_key, strMachine_id,
                                        IIf(strErp_connection_type = "0", "", strMachine_name_Monitor), strDBsearchString, strPlannedOrderSorting, strAscDesc, strErp_connection_type, True)

                ' Time conversion runs only when ds_is_valid accepts the dataset; the call_status
                ' check below runs either way.
                If ds_is_valid(dsP_order) Then

                    table = dsP_order.Tables(0)

                    ' This runs before any row is copied, so the planned_start_time and
                    ' planned_end_time values read in the fill phase are whatever this call leaves
                    ' in the table.
                    convertFromLocalToDBTime(table)

                End If
                ' Success depends only on the call_status table and not on the data table. If the
                ' service returned no dataset, this line throws and the Catch below records
                ' failure.
                If dsP_order.Tables.Contains("call_status") Then
                    ' Reads the status column of the first call_status row: 0 means success and
                    ' any other value means failure. An empty call_status table makes Rows(0)
                    ' throw, which also ends in failure through the Catch.
                    If dsP_order.Tables("call_status").Rows(0)("status") = 0 Then
                        read_planned_orders_success = True
                    Else
                        modShared.logg("wrong row status")
                        read_planned_orders_success = False
                    End If
                Else
                    modShared.logg("no table named call status")
                    ' A dataset without call_status counts as failure even when its first table
                    ' holds rows, so the fill phase skips it.
                    read_planned_orders_success = False
                End If

            End If
        Catch ex As Exception
            ' Every error in the fetch phase ends here, including the missing machine name, a
            ' service fault and a timeout. The second Try still runs, but it does no work because
            ' the flag is now False.
            logg("error read_planned_orders_new(), " & ex.Message)
            read_planned_orders_success = False
        End Try

        Try

            ' On failure the p_ arrays are not touched here, so they keep the previous list unless
            ' bolEmpty_planned_orders cleared them before the call.
            If read_planned_orders_success Then

                ' Example: a first table with 3 rows gives m = 3; ReDim x(3) creates slots 0 to 3,
                ' the rows fill slots 1 to 3, and slot 0 keeps its default.
                m = dsP_order.Tables(0).Rows.Count

                ' Emptied again right before the ReDims, whatever bolEmpty_planned_orders was, so
                ' no value from the earlier list survives into the new one.
                empty_planned_orders_array()

                ' read_planned_orders_success is already True in this branch, so the condition
                ' holds for any row count. With zero rows every array is resized to a single slot
                ' 0, and the loop body never runs.
                If m >= 1 Or read_planned_orders_success Then

                    ' ReDim without Preserve drops the old contents, so every slot starts at the
                    ' default of its element type until the loop writes it. Arrays that the loop
                    ' fills only when their column exists, such as p_other_info_11 to
                    ' p_other_info_20 and all p_part_info arrays, keep that default when the
                    ' column is absent.
                    ReDim p_erp_resource(m)
                    ReDim p_cardno(m)
                    ReDim p_part_no(m)
                    ReDim p_part_description(m)
                    ReDim p_planned_ctime(m)
                    ReDim p_porder(m)
                    ReDim p_part(m)
                    ReDim p_planqty(m)
                    ReDim p_runqty(m)
                    ReDim p_scrapqty(m)
                    ReDim p_remainingqty(m)
                    ReDim p_shortmaterial(m)
                    ReDim p_start_date(m)
                    ReDim p_end_date(m)
                    ReDim p_insatser(m)
                    ReDim p_planned_setup_time(m)
                    ReDim p_capacity_factor(m)
                    ReDim p_op_number(m)
                    ReDim p_max_op_qty(m)
                    ReDim p_goods_location(m)
                    ReDim p_prev_op_qty(m)
                    ReDim p_revision(m)
                    ReDim p_palett_type_finished(m)
                    ReDim p_palett_type_raw(m)
                    ReDim p_priority(m)
                    ReDim p_prev_op_card_no(m)
                    ReDim p_unit_qty(m)
                    ReDim p_mother_tool_id(m)
                    ReDim p_planned_time(m)
                    ReDim p_planned_unit_cost(m)
                    ReDim p_op_desc(m)
                    ReDim p_art_omf_alt_enhet(m)
                    ReDim p_art_sp_status(m)
                    ReDim p_sparr_rapp_torder(m)
                    ReDim p_part_type_id(m)
                    ReDim p_tool_id(m)
                    ReDim p_unit_weight(m)
                    ReDim p_SF174_status(m)
                    ReDim p_man_factor_setup(m)
                    ReDim p_man_factor_run(m)
                    ReDim p_last_op(m)
                    ReDim p_alternative_unit_recalc_factor(m)
                    ReDim p_other_info_1(m)
                    ReDim p_other_info_2(m)
                    ReDim p_other_info_3(m)
                    ReDim p_other_info_4(m)
                    ReDim p_other_info_5(m)
                    ReDim p_other_info_6(m)
                    ReDim p_other_info_7(m)
                    ReDim p_other_info_8(m)
                    ReDim p_other_info_9(m)
                    ReDim p_other_info_10(m)
                    ReDim p_other_info_11(m)
                    ReDim p_other_info_12(m)
                    ReDim p_other_info_13(m)
                    ReDim p_other_info_14(m)
                    ReDim p_other_info_15(m)
                    ReDim p_other_info_16(m)
                    ReDim p_other_info_17(m)
                    ReDim p_other_info_18(m)
                    ReDim p_other_info_19(m)
                    ReDim p_other_info_20(m)
                    ReDim p_part_info_1(m)
                    ReDim p_part_info_2(m)
                    ReDim p_part_info_3(m)
                    ReDim p_part_info_4(m)
                    ReDim p_part_info_5(m)
                    ReDim p_part_info_6(m)
                    ReDim p_part_info_7(m)
                    ReDim p_part_info_8(m)
                    ReDim p_part_info_9(m)
                    ReDim p_part_info_10(m)
                    ReDim p_part_info_11(m)
                    ReDim p_part_info_12(m)
                    ReDim p_part_info_13(m)
                    ReDim p_part_info_14(m)
                    ReDim p_part_info_15(m)
                    ReDim p_part_info_16(m)
                    ReDim p_part_info_17(m)
                    ReDim p_part_info_18(m)
                    ReDim p_part_info_19(m)
                    ReDim p_part_info_20(m)
                    ReDim p_part_info_21(m)
                    ReDim p_part_info_22(m)
                    ReDim p_part_info_23(m)
                    ReDim p_part_info_24(m)
                    ReDim p_part_info_25(m)
                    ReDim p_ManufactOrderLineNo(m)
                    ReDim p_produced_op_qty(m)
                    ReDim p_rem_op_qty(m)
                    ReDim p_yearly_qty(m)
                    ' p_extra_description_2 to p_extra_description_4 are resized here, but this
                    ' method writes no row value into them, so after a load they hold only the
                    ' element default.
                    ReDim p_extra_description_1(m)
                    ReDim p_extra_description_2(m)
                    ReDim p_extra_description_3(m)
                    ReDim p_extra_description_4(m)
                    ReDim p_next_machine_id(m)
                    ReDim p_drawing(m)
                    ReDim p_SF306(m)

                    ' p_planned_setup_time_SF322 comes from the same planned_setup_time column as
                    ' p_planned_setup_time. This copy tolerates a missing column; the later read
                    ' does not.
                    ReDim p_planned_setup_time_SF322(m)
                    ReDim p_planned_SF339(m)

                    ReDim p_ZT_HD(m)

                    ReDim p_SF407(m)

                    ' Reset so that table row 0 maps to slot 1.
                    j = 0

                    ' Each cell is read through Rows(j) and not through the loop variable, so j
                    ' must advance exactly once per row, at the end of the body, to stay in step
                    ' with the For Each.
                    For Each row As DataRow In dsP_order.Tables(0).Rows

                        ' recipe_id is optional: a null becomes an empty string, and when the
                        ' column is absent p_SF407 keeps its default for that slot.
                        If dsP_order.Tables(0).Columns.Contains("recipe_id") Then
                            p_SF407(j + 1) = IIf(IsDBNull(dsP_order.Tables(0).Rows(j)("recipe_id")), "", dsP_order.Tables(0).Rows(j)("recipe_id"))
                            If p_SF407(j + 1) <> "" Then
                                p_SF407(j + 1) = p_SF407(j + 1)
                            End If
                        End If

                        ' p_ZT_HD is only filled when real_or_test_fenlenex() is True. It takes
                        ' part_info1 with "0" for null, so the same column also lands in
                        ' p_part_info_1 below with "" for null.
                        If real_or_test_fenlenex() Then
                            If dsP_order.Tables(0).Columns.Contains("part_info1") Then
                                p_ZT_HD(j + 1) = IIf(IsDBNull(dsP_order.Tables(0).Rows(j)("part_info1")), "0", dsP_order.Tables(0).Rows(j)("part_info1"))
                            End If
                        End If

                        ' A null machine_id becomes 0, but a missing column becomes an empty
                        ' string, so p_erp_resource can hold either kind of fallback.
                        If dsP_order.Tables(0).Columns.Contains("machine_id") Then
                            p_erp_resource(j + 1) = IIf(IsDBNull(dsP_order.Tables(0).Rows(j)("machine_id")), 0, dsP_order.Tables(0).Rows(j)("machine_id"))
                        Else
                            p_erp_resource(j + 1) = ""
                        End If

                        If dsP_order.Tables(0).Columns.Contains("planned_setup_time") Then
                            p_planned_setup_time_SF322(j + 1) = IIf(IsDBNull(dsP_order.Tables(0).Rows(j)("planned_setup_time")), 0, dsP_order.Tables(0).Rows(j)("planned_setup_time"))
                        Else
                            p_planned_setup_time_SF322(j + 1) = 0
                        End If


                        ' The column name comes from the field strSF339_column_OPWO, so the column
                        ' copied into p_planned_SF339 is chosen outside this method. A null cell
                        ' or a missing column gives an empty string.
                        If dsP_order.Tables(0).Columns.Contains(strSF339_column_OPWO) Then
                            p_planned_SF339(j + 1) = IIf(IsDBNull(dsP_order.Tables(0).Rows(j)(strSF339_column_OPWO)), "", dsP_order.Tables(0).Rows(j)(strSF339_column_OPWO))
                        Else
                            p_planned_SF339(j + 1) = ""
                        End If

                        If dsP_order.Tables(0).Columns.Contains("drawing") Then
                            p_drawing(j + 1) = IIf(IsDBNull(dsP_order.Tables(0).Rows(j)("drawing")), "", dsP_order.Tables(0).Rows(j)("drawing"))
                        Else
                            p_drawing(j + 1) = ""
                        End If


                        ' A null or missing factor falls back to 1, which leaves a multiplication
                        ' unchanged.
                        If dsP_order.Tables(0).Columns.Contains("alternative_unit_recalc_factor") Then
                            p_alternative_unit_recalc_factor(j + 1) = IIf(IsDBNull(dsP_order.Tables(0).Rows(j)("alternative_unit_recalc_factor")), 1, dsP_order.Tables(0).Rows(j)("alternative_unit_recalc_factor"))
                        Else
                            p_alternative_unit_recalc_factor(j + 1) = 1
                        End If

                        ' A null cell or a missing last_op column both become 0.
                        If dsP_order.Tables(0).Columns.Contains("last_op") Then

                            p_last_op(j + 1) = IIf(IsDBNull(dsP_order.Tables(0).Rows(j)("last_op")), 0, dsP_order.Tables(0).Rows(j)("last_op"))

                        Else
                            p_last_op(j + 1) = 0  ' false
                        End If

                        ' Marker "1": the optional columns above are done and the required columns
                        ' begin.
                        i = "1"

                        ' From here on, work_order_no, part_no, part_description, card_no,
                        ' planned_op_qty, plan_cycle_time, planned_start_time, planned_end_time,
                        ' produced_op_qty, planned_setup_time, capacity_factor, op_number,
                        ' priority, prev_op_card_no, unit_qty, mother_tool_id and unit_cost are
                        ' read without a Columns.Contains check. If any of them is absent, the
                        ' read throws, the loop stops and the whole load reports failure. A null
                        ' work order number becomes -9999.
                        If Not IsDBNull(dsP_order.Tables(0).Rows(j)("work_order_no")) Then
                            p_porder(j + 1) = dsP_order.Tables(0).Rows(j)("work_order_no")
                        Else
                            p_porder(j + 1) = -9999
                        End If

                        ' A null part number or description is replaced by a visible error text
                        ' rather than an empty string.
                        If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_no")) Then
                            p_part_no(j + 1) = dsP_order.Tables(0).Rows(j)("part_no")
                        Else
                            p_part_no(j + 1) = "--- Error ---"
                        End If

                        If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_description")) Then
                            p_part_description(j + 1) = dsP_order.Tables(0).Rows(j)("part_description")
                        Else
                            p_part_description(j + 1) = "--- Error --- "
                        End If

                        ' Marker "2" is set after the part number and description reads.
                        i = "2"

                        ' Example: part_no "A100" and description "Bolt" give "A100 Bolt". If both
                        ' are null, the two error texts are joined by a space.
                        p_part(j + 1) = p_part_no(j + 1) & " " & p_part_description(j + 1)

                        If Not IsDBNull(dsP_order.Tables(0).Rows(j)("card_no")) Then
                            p_cardno(j + 1) = dsP_order.Tables(0).Rows(j)("card_no")
                        Else
                            ' A null card_no becomes -999, which differs from the -9999 used for a
                            ' null work order.
                            p_cardno(j + 1) = -999

                        End If

                        If Not IsDBNull(dsP_order.Tables(0).Rows(j)("planned_op_qty")) Then
                            ' The value is converted to Double and rounded to two decimals, e.g.
                            ' 7.4567 becomes 7.46; a null becomes -1.
                            p_planqty(j + 1) = Math.Round(CDbl(dsP_order.Tables(0).Rows(j)("planned_op_qty")), 2)
                        Else
                            p_planqty(j + 1) = -1
                        End If

                        ' A null cycle time becomes -1.
                        If Not IsDBNull(dsP_order.Tables(0).Rows(j)("plan_cycle_time")) Then
                            p_planned_ctime(j + 1) = dsP_order.Tables(0).Rows(j)("plan_cycle_time")
                        Else
                            p_planned_ctime(j + 1) = -1
                        End If

                        If Not IsDBNull(dsP_order.Tables(0).Rows(j)("planned_start_time")) Then
                            ' A value that IsDate rejects is passed to get_pyramid_date for
                            ' conversion, and a value IsDate accepts is stored directly. A null
                            ' start time becomes the current time at the moment of loading.
                            If IsDate(dsP_order.Tables(0).Rows(j)("planned_start_time")) = False Then
                                p_start_date(j + 1) = get_pyramid_date(dsP_order.Tables(0).Rows(j)("planned_start_time"))
                            Else
                                p_start_date(j + 1) = dsP_order.Tables(0).Rows(j)("planned_start_time")
                            End If
                        Else
                            p_start_date(j + 1) = Now
                        End If

                        ' Marker "3" is set after the start date and before the end date.
                        i = "3"

                        ' Same rules as the start time: non-date text goes through
                        ' get_pyramid_date and a null becomes Now. When both are null, start and
                        ' end come from two separate Now calls, so the two can differ slightly.
                        If Not IsDBNull(dsP_order.Tables(0).Rows(j)("planned_end_time")) Then
                            If IsDate(dsP_order.Tables(0).Rows(j)("planned_end_time")) = False Then
                                p_end_date(j + 1) = get_pyramid_date(dsP_order.Tables(0).Rows(j)("planned_end_time"))
                            Else
                                p_end_date(j + 1) = dsP_order.Tables(0).Rows(j)("planned_end_time")
                            End If
                        Else
                            p_end_date(j + 1) = Now
                        End If


                        ' p_remainingqty is always 0 and never taken from the data; the remaining
                        ' quantity from the service goes into p_rem_op_qty further down.
                        p_remainingqty(j + 1) = 0

                        ' produced_op_qty is read twice: here it goes into p_runqty rounded to two
                        ' decimals, and later it goes into p_produced_op_qty unrounded.
                        If Not IsDBNull(dsP_order.Tables(0).Rows(j)("produced_op_qty")) Then
                            p_runqty(j + 1) = Math.Round(CDbl(dsP_order.Tables(0).Rows(j)("produced_op_qty")), 2)
                        Else
                            p_runqty(j + 1) = 0
                        End If


                        If Not IsDBNull(dsP_order.Tables(0).Rows(j)("planned_setup_time")) Then
                            p_planned_setup_time(j + 1) = dsP_order.Tables(0).Rows(j)("planned_setup_time")
                        Else
                            p_planned_setup_time(j + 1) = 0
                        End If

                        ' A null capacity factor becomes 1.
                        If Not IsDBNull(dsP_order.Tables(0).Rows(j)("capacity_factor")) Then
                            p_capacity_factor(j + 1) = dsP_order.Tables(0).Rows(j)("capacity_factor")
                        Else
                            p_capacity_factor(j + 1) = 1
                        End If

                        ' A null operation number becomes 10.
                        If Not IsDBNull(dsP_order.Tables(0).Rows(j)("op_number")) Then
                            p_op_number(j + 1) = dsP_order.Tables(0).Rows(j)("op_number")
                        Else
                            p_op_number(j + 1) = 10
                        End If
                        ' Each of the next five reads sits in its own Try. A missing column or a
                        ' failed conversion there gets a default for that field, and the rest of
                        ' the row is still read.
                        Try

                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("max_op_qty")) Then
                                p_max_op_qty(j + 1) = dsP_order.Tables(0).Rows(j)("max_op_qty")
                            Else
                                p_max_op_qty(j + 1) = 0
                            End If
                        Catch ex As Exception
                            modShared.logg("Error occured in read_planned_orders, setting standard max_op_qty")
                            p_max_op_qty(j + 1) = 0
                        End Try

                        Try
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("goods_location")) Then
                                p_goods_location(j + 1) = dsP_order.Tables(0).Rows(j)("goods_location")
                                ' An empty goods location also becomes "-", so this slot is never
                                ' left as an empty string.
                                If p_goods_location(j + 1) = "" Then p_goods_location(j + 1) = "-"
                            Else
                                p_goods_location(j + 1) = "-"
                            End If
                        Catch ex As Exception
                            modShared.logg("Error occured in read_planned_orders, setting standard goods_location")
                            p_goods_location(j + 1) = "-"
                        End Try

                        Try
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("prev_op_qty")) Then
                                p_prev_op_qty(j + 1) = dsP_order.Tables(0).Rows(j)("prev_op_qty")
                            Else
                                p_prev_op_qty(j + 1) = 0
                            End If
                        Catch ex As Exception
                            modShared.logg("Error occured in read_planned_orders, setting standard prev_op_qty")
                            p_prev_op_qty(j + 1) = 0
                        End Try

                        Try
                            'load insatser from fensavo dataset
                            If dsP_order.Tables(0).Columns.Contains("insatser") Then
                                ' This read has no DBNull check. The surrounding Try turns any
                                ' failure into 1, and unlike the neighbouring blocks it writes
                                ' nothing to the log.
                                p_insatser(j + 1) = dsP_order.Tables(0).Rows(j)("insatser")
                            Else
                                p_insatser(j + 1) = 1
                            End If

                        Catch ex As Exception
                            p_insatser(j + 1) = 1
                        End Try

                        Try
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("revision")) Then
                                ' Semicolons in the revision become colons, e.g. "A;2" is stored
                                ' as "A:2".
                                p_revision(j + 1) = dsP_order.Tables(0).Rows(j)("revision").ToString.Replace(";", ":")
                            Else
                                p_revision(j + 1) = ""
                            End If
                        Catch ex As Exception
                            modShared.logg("Error occured in read_planned_orders, setting standard revision")
                            p_revision(j + 1) = ""
                        End Try

                        Try
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("palett_type_finished")) Then
                                p_palett_type_finished(j + 1) = dsP_order.Tables(0).Rows(j)("palett_type_finished")
                            Else
                                p_palett_type_finished(j + 1) = ""
                            End If
                        Catch ex As Exception
                            modShared.logg("Error occured in read_planned_orders, setting standard palett_type_finished")
                            p_palett_type_finished(j + 1) = ""
                        End Try

                        Try
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("palett_type_raw")) Then
                                p_palett_type_raw(j + 1) = dsP_order.Tables(0).Rows(j)("palett_type_raw")
                            Else
                                p_palett_type_raw(j + 1) = ""
                            End If
                        Catch ex As Exception
                            modShared.logg("Error occured in read_planned_orders, setting standard palett_type_raw")
                            p_palett_type_raw(j + 1) = ""
                        End Try

                        If Not IsDBNull(dsP_order.Tables(0).Rows(j)("priority")) Then
                            ' A priority of 0, like a null priority, is stored as 99999.
                            If dsP_order.Tables(0).Rows(j)("priority") <> 0 Then
                                p_priority(j + 1) = dsP_order.Tables(0).Rows(j)("priority")
                            Else
                                p_priority(j + 1) = 99999
                            End If
                        Else
                            p_priority(j + 1) = 99999
                        End If

                        ' A null previous card number becomes the string "0".
                        If Not IsDBNull(dsP_order.Tables(0).Rows(j)("prev_op_card_no")) Then
                            p_prev_op_card_no(j + 1) = dsP_order.Tables(0).Rows(j)("prev_op_card_no")
                        Else
                            p_prev_op_card_no(j + 1) = "0"
                        End If

                        If Not IsDBNull(dsP_order.Tables(0).Rows(j)("unit_qty")) Then
                            ' A unit quantity of 0 or null is stored as 1, so this slot never
                            ' holds 0.
                            If dsP_order.Tables(0).Rows(j)("unit_qty") <> 0 Then
                                p_unit_qty(j + 1) = dsP_order.Tables(0).Rows(j)("unit_qty")
                            Else
                                p_unit_qty(j + 1) = 1
                            End If
                        Else
                            p_unit_qty(j + 1) = 1
                        End If

                        ' mother_tool_id is read without a Columns.Contains check, so a result
                        ' without that column stops the loop here.
                        p_mother_tool_id(j + 1) = IIf(IsDBNull(dsP_order.Tables(0).Rows(j)("mother_tool_id")), "", dsP_order.Tables(0).Rows(j)("mother_tool_id"))

                        ' planned_time accepts both a missing column and a null, and stores the
                        ' string "0" in either case.
                        If dsP_order.Tables(0).Columns.Contains("planned_time") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("planned_time")) Then
                                p_planned_time(j + 1) = dsP_order.Tables(0).Rows(j)("planned_time")
                            Else
                                p_planned_time(j + 1) = "0"
                            End If
                        Else
                            p_planned_time(j + 1) = "0"
                        End If

                        ' unit_cost must exist as a column; a null becomes the string "0".
                        If Not IsDBNull(dsP_order.Tables(0).Rows(j)("unit_cost")) Then
                            p_planned_unit_cost(j + 1) = dsP_order.Tables(0).Rows(j)("unit_cost")
                        Else
                            p_planned_unit_cost(j + 1) = "0"
                        End If

                        ' A missing op_desc column and a null description both become "-".
                        If dsP_order.Tables(0).Columns.Contains("op_desc") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("op_desc")) Then
                                p_op_desc(j + 1) = dsP_order.Tables(0).Rows(j)("op_desc")
                            Else
                                p_op_desc(j + 1) = "-"
                            End If
                        Else
                            p_op_desc(j + 1) = "-"
                        End If

                        If dsP_order.Tables(0).Columns.Contains("art_omf_alt_enhet") Then
                            ' IsNumeric decides here instead of IsDBNull: a null cell fails
                            ' IsNumeric and gives 1, as does any non-numeric text. For example,
                            ' "2.5" is kept and "abc" becomes 1.
                            p_art_omf_alt_enhet(j + 1) = IIf(IsNumeric(dsP_order.Tables(0).Rows(j)("art_omf_alt_enhet")), dsP_order.Tables(0).Rows(j)("art_omf_alt_enhet"), 1)
                        Else
                            p_art_omf_alt_enhet(j + 1) = 1
                        End If

                        ' In the result table itself this column is named p_art_sp_status, the
                        ' same as the array.
                        If dsP_order.Tables(0).Columns.Contains("p_art_sp_status") Then
                            p_art_sp_status(j + 1) = IIf(IsNumeric(dsP_order.Tables(0).Rows(j)("p_art_sp_status")), dsP_order.Tables(0).Rows(j)("p_art_sp_status"), 1)
                        Else
                            p_art_sp_status(j + 1) = 1
                        End If

                        If dsP_order.Tables(0).Columns.Contains("sparr_rapp_torder") Then
                            ' A non-numeric or null value gives 0, but a missing column gives 1,
                            ' so this slot has two different fallbacks.
                            p_sparr_rapp_torder(j + 1) = IIf(IsNumeric(dsP_order.Tables(0).Rows(j)("sparr_rapp_torder")), dsP_order.Tables(0).Rows(j)("sparr_rapp_torder"), 0)
                        Else
                            p_sparr_rapp_torder(j + 1) = 1
                        End If
                        ' A null cell or a missing column gives an empty part type.
                        If dsP_order.Tables(0).Columns.Contains("part_type_id") Then
                            p_part_type_id(j + 1) = IIf(IsDBNull(dsP_order.Tables(0).Rows(j)("part_type_id")), "", dsP_order.Tables(0).Rows(j)("part_type_id"))
                        Else
                            p_part_type_id(j + 1) = ""
                        End If

                        If dsP_order.Tables(0).Columns.Contains("tool_id") Then
                            p_tool_id(j + 1) = IIf(IsDBNull(dsP_order.Tables(0).Rows(j)("tool_id")), "", dsP_order.Tables(0).Rows(j)("tool_id"))
                        Else
                            p_tool_id(j + 1) = ""
                        End If

                        If dsP_order.Tables(0).Columns.Contains("unit_weight") Then
                            ' A non-numeric or null weight becomes 0, as does a missing column.
                            p_unit_weight(j + 1) = IIf(IsNumeric(dsP_order.Tables(0).Rows(j)("unit_weight")), dsP_order.Tables(0).Rows(j)("unit_weight"), 0)
                        Else
                            p_unit_weight(j + 1) = 0
                        End If

                        If dsP_order.Tables(0).Columns.Contains("SF174_tool_state") Then
                            ' A non-numeric, null or missing tool state becomes 0.
                            p_SF174_status(j + 1) = IIf(IsNumeric(dsP_order.Tables(0).Rows(j)("SF174_tool_state")), dsP_order.Tables(0).Rows(j)("SF174_tool_state"), 0)
                        Else
                            p_SF174_status(j + 1) = 0
                        End If

                        ' The setup and run man factors each default to 1 when the cell is not
                        ' numeric or the column is missing.
                        If dsP_order.Tables(0).Columns.Contains("man_factor_setup") Then
                            If IsNumeric(dsP_order.Tables(0).Rows(j)("man_factor_setup")) Then
                                p_man_factor_setup(j + 1) = dsP_order.Tables(0).Rows(j)("man_factor_setup")
                            Else
                                p_man_factor_setup(j + 1) = 1
                            End If
                        Else
                            p_man_factor_setup(j + 1) = 1
                        End If

                        If dsP_order.Tables(0).Columns.Contains("man_factor_run") Then
                            If IsNumeric(dsP_order.Tables(0).Rows(j)("man_factor_run")) Then
                                p_man_factor_run(j + 1) = dsP_order.Tables(0).Rows(j)("man_factor_run")
                            Else
                                p_man_factor_run(j + 1) = 1
                            End If
                        Else
                            p_man_factor_run(j + 1) = 1
                        End If

                        ' other_info_1 to other_info_10 store an empty string both for a null cell
                        ' and for a missing column.
                        If dsP_order.Tables(0).Columns.Contains("other_info_1") Then

                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_1")) Then
                                p_other_info_1(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_1")
                            Else
                                p_other_info_1(j + 1) = ""
                            End If
                        Else
                            p_other_info_1(j + 1) = ""
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_2") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_2")) Then
                                p_other_info_2(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_2")
                            Else
                                p_other_info_2(j + 1) = ""
                            End If
                        Else
                            p_other_info_2(j + 1) = ""
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_3") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_3")) Then
                                p_other_info_3(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_3")
                            Else
                                p_other_info_3(j + 1) = ""
                            End If
                        Else
                            p_other_info_3(j + 1) = ""
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_4") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_4")) Then
                                p_other_info_4(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_4")
                            Else
                                p_other_info_4(j + 1) = ""
                            End If
                        Else
                            p_other_info_4(j + 1) = ""
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_5") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_5")) Then
                                p_other_info_5(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_5")
                            Else
                                p_other_info_5(j + 1) = ""
                            End If
                        Else
                            p_other_info_5(j + 1) = ""
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_6") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_6")) Then
                                p_other_info_6(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_6")
                            Else
                                p_other_info_6(j + 1) = ""
                            End If
                        Else
                            p_other_info_6(j + 1) = ""
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_7") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_7")) Then
                                p_other_info_7(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_7")
                            Else
                                p_other_info_7(j + 1) = ""
                            End If
                        Else
                            p_other_info_7(j + 1) = ""
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_8") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_8")) Then
                                p_other_info_8(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_8")
                            Else
                                p_other_info_8(j + 1) = ""
                            End If
                        Else
                            p_other_info_8(j + 1) = ""
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_9") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_9")) Then
                                p_other_info_9(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_9")
                            Else
                                p_other_info_9(j + 1) = ""
                            End If
                        Else
                            p_other_info_9(j + 1) = ""
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_10") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_10")) Then
                                p_other_info_10(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_10")
                            Else
                                p_other_info_10(j + 1) = ""
                            End If
                        Else
                            p_other_info_10(j + 1) = ""
                        End If

                        'other info

                        If dsP_order.Tables(0).Columns.Contains("other_info_11") Then
                            ' From other_info_11 on, and for every part_info column, an absent
                            ' column leaves the slot untouched, so it keeps the ReDim default and
                            ' does not get an empty string.
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_11")) Then
                                p_other_info_11(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_11")
                            Else
                                p_other_info_11(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_12") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_12")) Then
                                p_other_info_12(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_12")
                            Else
                                p_other_info_12(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_13") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_13")) Then
                                p_other_info_13(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_13")
                            Else
                                p_other_info_13(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_14") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_14")) Then
                                p_other_info_14(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_14")
                            Else
                                p_other_info_14(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_15") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_15")) Then
                                p_other_info_15(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_15")
                            Else
                                p_other_info_15(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_16") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_16")) Then
                                p_other_info_16(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_16")
                            Else
                                p_other_info_16(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_17") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_17")) Then
                                p_other_info_17(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_17")
                            Else
                                p_other_info_17(j + 1) = ""
                            End If
                        End If
                        If dsP_order.Tables(0).Columns.Contains("other_info_18") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_18")) Then
                                p_other_info_18(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_18")
                            Else
                                p_other_info_18(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_19") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_19")) Then
                                p_other_info_19(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_19")
                            Else
                                p_other_info_19(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("other_info_20") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("other_info_20")) Then
                                p_other_info_20(j + 1) = dsP_order.Tables(0).Rows(j)("other_info_20")
                            Else
                                p_other_info_20(j + 1) = ""
                            End If
                        End If


                        ' The table's part_info columns have no underscore before the number,
                        ' while the arrays do; for example, part_info7 fills p_part_info_7.
                        If dsP_order.Tables(0).Columns.Contains("part_info1") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info1")) Then
                                p_part_info_1(j + 1) = dsP_order.Tables(0).Rows(j)("part_info1")
                            Else
                                p_part_info_1(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info2") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info2")) Then
                                p_part_info_2(j + 1) = dsP_order.Tables(0).Rows(j)("part_info2")
                            Else
                                p_part_info_2(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info3") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info3")) Then
                                p_part_info_3(j + 1) = dsP_order.Tables(0).Rows(j)("part_info3")
                            Else
                                p_part_info_3(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info4") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info4")) Then
                                p_part_info_4(j + 1) = dsP_order.Tables(0).Rows(j)("part_info4")
                            Else
                                p_part_info_4(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info5") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info5")) Then
                                p_part_info_5(j + 1) = dsP_order.Tables(0).Rows(j)("part_info5")
                            Else
                                p_part_info_5(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info6") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info6")) Then
                                p_part_info_6(j + 1) = dsP_order.Tables(0).Rows(j)("part_info6")
                            Else
                                p_part_info_6(j + 1) = ""
                            End If
                        End If
                        If dsP_order.Tables(0).Columns.Contains("part_info7") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info7")) Then
                                p_part_info_7(j + 1) = dsP_order.Tables(0).Rows(j)("part_info7")
                            Else
                                p_part_info_7(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info8") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info8")) Then
                                p_part_info_8(j + 1) = dsP_order.Tables(0).Rows(j)("part_info8")
                            Else
                                p_part_info_8(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info9") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info9")) Then
                                p_part_info_9(j + 1) = dsP_order.Tables(0).Rows(j)("part_info9")
                            Else
                                p_part_info_9(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info10") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info10")) Then
                                p_part_info_10(j + 1) = dsP_order.Tables(0).Rows(j)("part_info10")
                            Else
                                p_part_info_10(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info11") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info11")) Then
                                p_part_info_11(j + 1) = dsP_order.Tables(0).Rows(j)("part_info11")
                            Else
                                p_part_info_11(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info12") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info12")) Then
                                p_part_info_12(j + 1) = dsP_order.Tables(0).Rows(j)("part_info12")
                            Else
                                p_part_info_12(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info13") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info13")) Then
                                p_part_info_13(j + 1) = dsP_order.Tables(0).Rows(j)("part_info13")
                            Else
                                p_part_info_13(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info14") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info14")) Then
                                p_part_info_14(j + 1) = dsP_order.Tables(0).Rows(j)("part_info14")
                            Else
                                p_part_info_14(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info15") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info15")) Then
                                p_part_info_15(j + 1) = dsP_order.Tables(0).Rows(j)("part_info15")
                            Else
                                p_part_info_15(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info16") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info16")) Then
                                p_part_info_16(j + 1) = dsP_order.Tables(0).Rows(j)("part_info16")
                            Else
                                p_part_info_16(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info17") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info17")) Then
                                p_part_info_17(j + 1) = dsP_order.Tables(0).Rows(j)("part_info17")
                            Else
                                p_part_info_17(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info18") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info18")) Then
                                p_part_info_18(j + 1) = dsP_order.Tables(0).Rows(j)("part_info18")
                            Else
                                p_part_info_18(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info19") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info19")) Then
                                p_part_info_19(j + 1) = dsP_order.Tables(0).Rows(j)("part_info19")
                            Else
                                p_part_info_19(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info20") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info20")) Then
                                p_part_info_20(j + 1) = dsP_order.Tables(0).Rows(j)("part_info20")
                            Else
                                p_part_info_20(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info21") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info21")) Then
                                p_part_info_21(j + 1) = dsP_order.Tables(0).Rows(j)("part_info21")
                            Else
                                p_part_info_21(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info22") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info22")) Then
                                p_part_info_22(j + 1) = dsP_order.Tables(0).Rows(j)("part_info22")
                            Else
                                p_part_info_22(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info23") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info23")) Then
                                p_part_info_23(j + 1) = dsP_order.Tables(0).Rows(j)("part_info23")
                            Else
                                p_part_info_23(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info24") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info24")) Then
                                p_part_info_24(j + 1) = dsP_order.Tables(0).Rows(j)("part_info24")
                            Else
                                p_part_info_24(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("part_info25") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("part_info25")) Then
                                p_part_info_25(j + 1) = dsP_order.Tables(0).Rows(j)("part_info25")
                            Else
                                p_part_info_25(j + 1) = ""
                            End If
                        End If

                        ' tool_id is read again with the same null rule as the earlier read, so
                        ' the slot ends with the same value. When the column is missing, this
                        ' block leaves the earlier empty string in place.
                        If dsP_order.Tables(0).Columns.Contains("tool_id") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("tool_id")) Then
                                p_tool_id(j + 1) = dsP_order.Tables(0).Rows(j)("tool_id")
                            Else
                                p_tool_id(j + 1) = ""
                            End If
                        End If

                        ' A null cell or a missing column gives an empty line number.
                        If dsP_order.Tables(0).Columns.Contains("ManufactOrderLineNo") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("ManufactOrderLineNo")) Then
                                p_ManufactOrderLineNo(j + 1) = dsP_order.Tables(0).Rows(j)("ManufactOrderLineNo")
                            Else
                                p_ManufactOrderLineNo(j + 1) = ""
                            End If

                        Else
                            p_ManufactOrderLineNo(j + 1) = ""
                        End If

                        ' remaining_op_qty is stored as delivered, with 0 for a null cell or a
                        ' missing column.
                        If dsP_order.Tables(0).Columns.Contains("remaining_op_qty") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("remaining_op_qty")) Then
                                p_rem_op_qty(j + 1) = dsP_order.Tables(0).Rows(j)("remaining_op_qty")
                            Else
                                p_rem_op_qty(j + 1) = 0
                            End If

                        Else
                            p_rem_op_qty(j + 1) = 0
                        End If

                        ' This copy is not rounded: 12.3456 stays 12.3456 here, while p_runqty
                        ' holds 12.35.
                        If dsP_order.Tables(0).Columns.Contains("produced_op_qty") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("produced_op_qty")) Then
                                p_produced_op_qty(j + 1) = dsP_order.Tables(0).Rows(j)("produced_op_qty")
                            Else
                                p_produced_op_qty(j + 1) = 0
                            End If

                        Else
                            p_produced_op_qty(j + 1) = 0
                        End If

                        ' scrap_op_qty feeds p_scrapqty, with 0 for a null cell or a missing
                        ' column.
                        If dsP_order.Tables(0).Columns.Contains("scrap_op_qty") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("scrap_op_qty")) Then
                                p_scrapqty(j + 1) = dsP_order.Tables(0).Rows(j)("scrap_op_qty")
                            Else
                                p_scrapqty(j + 1) = 0
                            End If

                        Else
                            p_scrapqty(j + 1) = 0
                        End If

                        ' A null cell or a missing yearly_quantity column gives 0.
                        If dsP_order.Tables(0).Columns.Contains("yearly_quantity") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("yearly_quantity")) Then
                                p_yearly_qty(j + 1) = dsP_order.Tables(0).Rows(j)("yearly_quantity")
                            Else
                                p_yearly_qty(j + 1) = 0
                            End If

                        Else
                            p_yearly_qty(j + 1) = 0
                        End If

                        ' Only extra_description_1 is read from the table; a null cell or a
                        ' missing column gives an empty string.
                        If dsP_order.Tables(0).Columns.Contains("extra_description_1") Then
                            If Not IsDBNull(dsP_order.Tables(0).Rows(j)("extra_description_1")) Then
                                p_extra_description_1(j + 1) = dsP_order.Tables(0).Rows(j)("extra_description_1")
                            Else
                                p_extra_description_1(j + 1) = ""
                            End If

                        Else
                            p_extra_description_1(j + 1) = ""
                        End If

                        ' When next_machine_id is absent, after_pg_nr is used instead. If neither
                        ' column exists, or the chosen one is null, the slot gets an empty string.
                        If dsP_order.Tables(0).Columns.Contains("next_machine_id") Then
                            p_next_machine_id(j + 1) = IIf(IsDBNull(dsP_order.Tables(0).Rows(j)("next_machine_id")), "", dsP_order.Tables(0).Rows(j)("next_machine_id"))
                        Else
                            If dsP_order.Tables(0).Columns.Contains("after_pg_nr") Then
                                p_next_machine_id(j + 1) = IIf(IsDBNull(dsP_order.Tables(0).Rows(j)("after_pg_nr")), "", dsP_order.Tables(0).Rows(j)("after_pg_nr"))
                            Else
                                p_next_machine_id(j + 1) = ""
                            End If
                        End If

                        If dsP_order.Tables(0).Columns.Contains("SF306_warning") Then
                            ' IsNumeric is False for a null cell, so a null ends in the False
                            ' branch; a numeric value is stored as delivered.
                            If IsNumeric(dsP_order.Tables(0).Rows(j)("SF306_warning")) Then
                                p_SF306(j + 1) = IIf(IsDBNull(dsP_order.Tables(0).Rows(j)("SF306_warning")), 0, dsP_order.Tables(0).Rows(j)("SF306_warning"))
                            Else
                                p_SF306(j + 1) = False
                            End If
                        Else
                            p_SF306(j + 1) = False
                        End If

                        ' Marker "7" means the row finished. If the next row fails before "1" is
                        ' set, the log still shows "7".
                        i = "7"
                        ' Advancing j here, after every read, keeps Rows(j) aligned with the For
                        ' Each row. A failure earlier in the body leaves j at the row that failed.
                        j += 1
                    Next
                End If
            Else
                ' Reached only when the fetch phase failed. The arrays are not changed, and the
                ' event below still fires, carrying False.
                logg("Read_planned_order_success: " & read_planned_orders_success.ToString)
            End If
        Catch ex As Exception
            ' Any exception in the fill phase stops the loop at the current row. Rows after it
            ' keep their ReDim defaults, and read_planned_orders_success is set to False. The
            ' progress marker in i shows which stage of the row was reached.
            modShared.logg("error read_planned_orders(), " & ex.Message & vbNewLine & "Progress : " & i)
            read_planned_orders_success = False
        End Try

        ' The event fires once per call with the outcome of the load, after the arrays above are
        ' rebuilt.
        RaiseEvent planned_orders_reloaded_with_status(read_planned_orders_success)

    End Sub

End Class
