' Fetches the machine's running orders from the web service, decides whether they differ from the
' set loaded last time, and unpacks each row into the parallel r_ arrays, which the rest of the
' form reads by a 1-based order index. The whole job runs under ReadRunningOrderSyncLock because
' it rewrites shared form state: dsOrders, dsPreviousLoadedOrders, the arrays, dblUnit_qty,
' p_order_no and the success and new-data flags. Control passes through three guarded stages: the
' web call with its status check, the comparison with the previous dataset, and the row loop. For
' one ERP connection type the loop also makes per-row calls to correct quantities and look up the
' next card. Failures in any stage are logged rather than rethrown, and
' evtEtouch_running_orders_updated is raised after the lock is released, whatever the outcome.
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Public Functions "
    ''' <summary>
    ''' no_running_orders is ByRef and goes up by one for each row unpacked. It is never reset here,
    ''' so the caller chooses its starting value. bolForce_new_data is passed unchanged to the web
    ''' service call.
    ''' </summary>
    Sub read_running_orders(ByRef no_running_orders As Integer, Optional ByVal bolForce_new_data As Boolean = False)
        ' The entry timestamp is written in yyyy-MM-dd HH:mm:ss form for this one company id only.
        ' It is logged before the lock is taken, so a call that is waiting on the lock is still
        ' logged.
        If StrCompany_id = "1001" Then
            logg("Read_running_orders ran at " + Format(Now(), "yyyy-MM-dd HH:mm:ss"))
        End If

        ' Serialises concurrent calls. Every shared field below is both read and written here, so
        ' two overlapping runs could mix rows from different datasets into the same arrays.
        SyncLock ReadRunningOrderSyncLock
            Dim running_order As DataRow
            Dim row_count As Integer
            Dim row_count1 As Integer
            Dim bol_Running_order_updated_with_test_number As Boolean
            ' progress names the last step reached. The final catch logs it, which is the only way
            ' to tell where in the long row loop an exception came from.
            Dim progress As String

            ' row_count stays -1 when the fetch fails. row_count1 is the 0-based row index and is
            ' used as the loop counter.
            row_count = -1
            row_count1 = 0
            bol_Running_order_updated_with_test_number = False
            progress = "0"
            If bolbgwLogging Then logg("*** read_running_orders entered *** ")
            ' connect to webService
            Try
                progress = "1"
                ' With a proxy configured, a fresh client object is built before the call, so the
                ' timeout below is applied to whichever object is current.
                If BolProxy Then objws = webservicelocal_proxy()
                objws.Timeout = 35000
                ' This provisional True is always overwritten below, either by the status check or
                ' by the catch.
                read_running_orders_success = True

                ' Replaces the form-level dsOrders. If this call throws, dsOrders keeps the
                ' dataset from the previous run, and that older set is what the event at the end
                ' passes on.
                dsOrders = objws.fensavo_get_running_orders_machine_ds_20_0_27(StrCompany_id, StrCompany_key, strMachine_id, bolForce_new_data)

                ' Success needs a returned dataset, a call_status table and a status of 0 in its
                ' first row. Because of AndAlso, the status is only read once the table is known
                ' to exist. Any exception while reading it goes to the catch and marks failure.
                If Not (dsOrders Is Nothing) AndAlso dsOrders.Tables.Contains("call_status") AndAlso dsOrders.Tables("call_status").Rows(0)("status") = 0 Then
                    If dsOrders.Tables("call_status").Rows(0)("status") = 0 Then
                        read_running_orders_success = True
                    Else
                        read_running_orders_success = False
                    End If
                Else
                    read_running_orders_success = False
                End If
            Catch ex As Exception
                ' A failed call is only logged. read_running_orders_success = False then skips
                ' both the comparison and the whole unpacking stage, so the arrays keep their
                ' previous content.
                logg("error read_running_orders, " + ex.Message)
                read_running_orders_success = False
            End Try

            ' check if new data or using old data
            Try
                ' Runs only on a successful fetch, so dsPreviousLoadedOrders always holds the last
                ' set that passed the status check.
                If read_running_orders_success Then

                    ' The first successful load always counts as new data. After that,
                    ' DatasetEquals decides, and read_running_orders_new_data is False only when
                    ' the fresh set equals the stored one.
                    If dsPreviousLoadedOrders Is Nothing Then
                        read_running_orders_new_data = True
                    Else
                        If Not DatasetEquals(dsOrders, dsPreviousLoadedOrders) Then
                            read_running_orders_new_data = True
                        Else
                            read_running_orders_new_data = False
                        End If
                    End If

                    ' The fresh dataset becomes the reference for the next comparison. If
                    ' DatasetEquals throws, this line is skipped, the old reference is kept and
                    ' the new-data flag is left unchanged.
                    dsPreviousLoadedOrders = dsOrders
                End If

            Catch ex As Exception
                logg("Exception in read_running_orders - when comparing new and old order dataset. Message: " + ex.Message)
            End Try

            ' The retry counter is cleared on every pass through here, whether the fetch succeeded
            ' or not.
            intRead_running_orders_retry_counter = 0

            progress = "2"
            Try
                ' all good send instructions as usual
                If read_running_orders_success Then
                    progress = "3"
                    ' dblSF217_qty falls back to 0 unless ds_is_valid accepts the dataset. In that
                    ' case the value comes from the first row of the first table.
                    dblSF217_qty = 0
                    If ds_is_valid(dsOrders) Then
                        dblSF217_qty = dsOrders.Tables(0).Rows(0).Item("SF217_qty")

                    End If
                    bolRead_running_orders = True
                    ' row_count is the number of order rows. It sizes every array below and is
                    ' also published as intRunningorders.
                    row_count = dsOrders.Tables(0).Rows.Count
                    intRunningorders = row_count

                    ' The old array content is cleared before anything is refilled. With zero
                    ' rows, nothing below refills it, so the cleared state is what remains.
                    Call empty_running_orders_array()
                    ' added 2023-04-11 for updating picture to gray
                    'rudimentary code for updating the machine picture to gray when there are no orders running
                    progress = "4"
                    ' -1 is sent for each picture box that has no order. With 0 orders both
                    ' pbSF174_1 and pbSF174_2 get it. With 1 order only pbSF174_2 gets it. With 2
                    ' or more, no event is raised here.
                    If intRunningorders = 0 Then
                        RaiseEvent evtset_SF197_status_running_order(-1, pbSF174_1)
                        RaiseEvent evtset_SF197_status_running_order(-1, pbSF174_2)
                    ElseIf intRunningorders = 1 Then
                        RaiseEvent evtset_SF197_status_running_order(-1, pbSF174_2)
                    End If

                    progress = "5"
                    ' Each ReDim (without Preserve) discards the old content and gives indices 0
                    ' to row_count. Slot 0 is never filled, and row k (0-based) goes into slot
                    ' k+1. Example: 3 rows give indices 0..3, and the rows land in slots 1, 2 and
                    ' 3. Arrays whose column or feature flag is missing keep their default value
                    ' (Nothing, 0 or False) in every slot.
                    If row_count >= 1 Then
                        ' new structure
                        ' create arrays
                        ReDim r_porder(row_count)
                        ReDim r_cardno(row_count)
                        ReDim r_next_card_no(row_count)
                        ReDim r_part_no(row_count)
                        ReDim r_part_description(row_count)
                        ReDim r_part_no(row_count)
                        ReDim r_part(row_count)
                        ReDim r_planqty(row_count)
                        ReDim r_runqty(row_count)
                        ReDim r_scrapqty(row_count)
                        ReDim r_remainingqty(row_count)
                        ReDim r_planned_ctime(row_count)
                        ReDim r_start_date(row_count)
                        ReDim r_planned_setup_time(row_count)
                        ReDim r_capacity_factor(row_count)
                        ReDim r_op_number(row_count)
                        ReDim r_concurrent_orders(row_count)
                        ReDim r_prod_order(row_count)
                        ReDim r_b_scrapqty(row_count)
                        ReDim r_insatser(row_count)
                        ReDim r_cavity_reduction(row_count)
                        ReDim r_locations(row_count)
                        ReDim r_prev_op_qty(row_count)
                        ReDim r_goods_location(row_count)
                        ReDim r_revision(row_count)
                        ReDim r_batch_no(row_count)
                        ReDim r_batch_qty(row_count)
                        ReDim r_batch_supplier(row_count)
                        ReDim r_batch_rest_qty(row_count)
                        ReDim r_prev_op_card_no(row_count)
                        ReDim r_planned_time(row_count)
                        ReDim r_card_good_qty(row_count)
                        ReDim r_original_planned_end_time(row_count)
                        ReDim r_alternative_unit_recalc_factor(row_count)
                        ReDim r_alternative_unit2_recalc_factor(row_count)

                        ReDim r_pallet_flag_no(row_count)
                        ReDim r_part_type_id(row_count)
                        ReDim r_tool_status(row_count)
                        ReDim r_other_info_1(row_count)
                        ReDim r_other_info_2(row_count)
                        ReDim r_other_info_3(row_count)
                        ReDim r_other_info_4(row_count)
                        ReDim r_other_info_5(row_count)
                        ReDim r_other_info_6(row_count)
                        ReDim r_other_info_7(row_count)
                        ReDim r_other_info_8(row_count)
                        ReDim r_other_info_9(row_count)
                        ReDim r_other_info_10(row_count)
                        ReDim r_other_info_20(row_count)
                        ReDim r_ManufactOrderLineNo(row_count)
                        ReDim r_tool_id(row_count)

                        ReDim r_wait_for_machine(row_count)
                        ReDim r_traceability_done(row_count)
                        ReDim r_last_op(row_count)

                        ReDim r_next_machine_id(row_count)
                        ReDim r_drawing(row_count)

                        ' These last arrays are filled only when their column exists or their
                        ' feature flag is "active"; otherwise every slot keeps its default.
                        ReDim r_strSF322_values(row_count)
                        ReDim r_strSF339_values(row_count)
                        ReDim r_dblsf340_suggested_qty(row_count)
                        ReDim r_ztHD(row_count)
                        ReDim r_SF407(row_count)

                        ' where the indexsed selected

                        progress = "6"
                        ' For Each walks the rows in table order, so running_order and
                        ' dsOrders.Tables(0).Rows(row_count1) are the same row throughout each
                        ' pass. Both forms are used below. An exception on any row (for example a
                        ' required column that is missing) leaves that row and every later row
                        ' unfilled, and the final catch reports the progress step.
                        For Each running_order In dsOrders.Tables(0).Rows


                            ' recipe_id is optional. When it is present, DBNull becomes "". IIf
                            ' evaluates both branches, which is why the column check has to come
                            ' first.
                            If running_order.Table.Columns.Contains("recipe_id") Then
                                r_SF407(row_count1 + 1) = IIf(IsDBNull(running_order("recipe_id")), "", running_order("recipe_id"))
                            End If


                            If real_or_test_fenlenex() Then
                                ' Read only when real_or_test_fenlenex() is true, and part_info1
                                ' must then exist. DBNull stores "0".
                                r_ztHD(row_count1 + 1) = IIf(IsDBNull(running_order("part_info1")), "0", running_order("part_info1"))
                            End If
                            ' Only the first row sets dblUnit_qty. A DBNull unit_qty gives 1, so a
                            ' missing value acts as one unit per piece.
                            If row_count1 = 0 Then
                                'dont use with multiqty, first row is from the first services operation
                                ' unless there is just one row
                                If Not (IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("unit_qty"))) Then
                                    dblUnit_qty = dsOrders.Tables(0).Rows(row_count1).Item("unit_qty")

                                Else
                                    dblUnit_qty = 1
                                End If

                            End If


                            ' The setup-time value is collected only when this feature flag is the
                            ' string "active". A missing column or a DBNull both give 0.
                            If special_function322_status = "active" Then
                                If (running_order.Table.Columns.Contains("consumed_setup_time")) Then
                                    r_strSF322_values(row_count1 + 1) = IIf(IsDBNull(running_order("consumed_setup_time")), 0, running_order("consumed_setup_time"))
                                Else
                                    r_strSF322_values(row_count1 + 1) = 0
                                End If

                            End If

                            ' qty_per_pallet is read with no column check, so it must be present.
                            ' DBNull becomes 0 before get_safe_double converts it.
                            r_dblsf340_suggested_qty(row_count1 + 1) = get_safe_double(IIf(IsDBNull(running_order("qty_per_pallet")), 0, running_order("qty_per_pallet")))

                            If special_function339_status = "active" Then

                                ' The column name comes from strSF339_column_OW rather than a
                                ' literal. A missing column or a DBNull both store "".
                                If (running_order.Table.Columns.Contains(strSF339_column_OW)) Then
                                    r_strSF339_values(row_count1 + 1) = IIf(IsDBNull(running_order(strSF339_column_OW)), "", running_order(strSF339_column_OW))
                                Else

                                    r_strSF339_values(row_count1 + 1) = ""
                                End If

                            End If

                            If running_order.Table.Columns.Contains("drawing") Then
                                r_drawing(row_count1 + 1) = IIf(IsDBNull(running_order("drawing")), "", running_order("drawing"))

                            End If

                            progress = "7"
                            If (running_order.Table.Columns.Contains("traceability_done")) Then
                                ' The defaults differ by field: traceability_done falls back to
                                ' "0", and last_op falls back to False.
                                r_traceability_done(row_count1 + 1) = IIf(IsDBNull(running_order("traceability_done")), "0", running_order("traceability_done"))
                            End If


                            If (running_order.Table.Columns.Contains("last_op")) Then
                                r_last_op(row_count1 + 1) = IIf(IsDBNull(running_order("last_op")), False, running_order("last_op"))
                            End If

                            ' insatser is read with no DBNull check. It later multiplies the cycle
                            ' time, so a row with no value here stops the loop.
                            r_insatser(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("insatser")
                            progress = "8"
                            ' Each other_info column is optional and independent of the others. A
                            ' present but null value stores "", and an absent column leaves the
                            ' slot as Nothing.
                            If running_order.Table.Columns.Contains("other_info_1") Then
                                r_other_info_1(row_count1 + 1) = IIf(IsDBNull(running_order("other_info_1")), "", running_order("other_info_1"))
                            End If
                            If running_order.Table.Columns.Contains("other_info_2") Then
                                r_other_info_2(row_count1 + 1) = IIf(IsDBNull(running_order("other_info_2")), "", running_order("other_info_2"))
                            End If
                            If running_order.Table.Columns.Contains("other_info_3") Then
                                r_other_info_3(row_count1 + 1) = IIf(IsDBNull(running_order("other_info_3")), "", running_order("other_info_3"))
                            End If
                            If running_order.Table.Columns.Contains("other_info_4") Then
                                r_other_info_4(row_count1 + 1) = IIf(IsDBNull(running_order("other_info_4")), "", running_order("other_info_4"))
                            End If
                            If running_order.Table.Columns.Contains("other_info_5") Then
                                r_other_info_5(row_count1 + 1) = IIf(IsDBNull(running_order("other_info_5")), "", running_order("other_info_5"))
                            End If
                            If running_order.Table.Columns.Contains("other_info_6") Then
                                r_other_info_6(row_count1 + 1) = IIf(IsDBNull(running_order("other_info_6")), "", running_order("other_info_6"))
                            End If
                            If running_order.Table.Columns.Contains("other_info_7") Then
                                r_other_info_7(row_count1 + 1) = IIf(IsDBNull(running_order("other_info_7")), "", running_order("other_info_7"))
                            End If
                            If running_order.Table.Columns.Contains("other_info_8") Then
                                r_other_info_8(row_count1 + 1) = IIf(IsDBNull(running_order("other_info_8")), "", running_order("other_info_8"))
                            End If
                            If running_order.Table.Columns.Contains("other_info_9") Then
                                r_other_info_9(row_count1 + 1) = IIf(IsDBNull(running_order("other_info_9")), "", running_order("other_info_9"))
                            End If
                            If running_order.Table.Columns.Contains("other_info_10") Then
                                r_other_info_10(row_count1 + 1) = IIf(IsDBNull(running_order("other_info_10")), "", running_order("other_info_10"))
                            End If
                            If running_order.Table.Columns.Contains("other_info_20") Then
                                r_other_info_20(row_count1 + 1) = IIf(IsDBNull(running_order("other_info_20")), "", running_order("other_info_20"))
                            End If
                            If running_order.Table.Columns.Contains("ManufactOrderLineNo") Then
                                r_ManufactOrderLineNo(row_count1 + 1) = IIf(IsDBNull(running_order("ManufactOrderLineNo")), "", running_order("ManufactOrderLineNo"))
                            End If

                            If running_order.Table.Columns.Contains("tool_id") Then
                                r_tool_id(row_count1 + 1) = IIf(IsDBNull(running_order("tool_id")), "", running_order("tool_id"))
                            End If

                            progress = "9"
                            If running_order.Table.Columns.Contains("tool_status") Then
                                ' tool_status is stored as text, with "0" for DBNull. part_type_id
                                ' below is also stored as text, with "-1" for DBNull.
                                r_tool_status(row_count1 + 1) = IIf(IsDBNull(running_order("tool_status")), "0", running_order("tool_status").ToString)
                            End If

                            progress = "10"
                            If (running_order.Table.Columns.Contains("part_type_id")) Then
                                r_part_type_id(row_count1 + 1) = IIf(IsDBNull(running_order("part_type_id")), "-1", running_order("part_type_id").ToString)

                            End If

                            progress = "11"
                            ' pallet_flag_no defaults to -1. original_planned_end_time defaults to
                            ' the string "0001-01-01" and not to a Date.
                            r_pallet_flag_no(row_count1 + 1) = IIf(IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("pallet_flag_no")), -1, dsOrders.Tables(0).Rows(row_count1).Item("pallet_flag_no"))
                            r_original_planned_end_time(row_count1 + 1) = IIf(IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("original_planned_end_time")), "0001-01-01", dsOrders.Tables(0).Rows(row_count1).Item("original_planned_end_time"))
                            r_porder(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("work_order_no")
                            r_part_no(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("part_no")
                            progress = "12"
                            ' With this feature flag active, the planned quantity comes from the
                            ' _SF179 column as is. Otherwise the standard column is passed through
                            ' alternative_unit_recalc_factor_adjusted_qty first.
                            If special_function179_status = "active" Then
                                r_planqty(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("planned_op_qty_SF179")
                            Else
                                r_planqty(row_count1 + 1) = alternative_unit_recalc_factor_adjusted_qty((dsOrders.Tables(0).Rows(row_count1).Item("planned_op_qty")))
                            End If
                            progress = "13"
                            If special_function179_status = "active" Then
                                ' Remaining quantity is planned minus good, clamped at zero, with
                                ' a DBNull good quantity counted as 0. Example: planned 100 and
                                ' good 40 give 60. Planned 100 and good 120 give 0, not -20.
                                r_remainingqty(row_count1 + 1) = IIf((dsOrders.Tables(0).Rows(row_count1).Item("planned_op_qty_SF179") - ((IIf(IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("card_good_qty_SF179")), 0, (dsOrders.Tables(0).Rows(row_count1).Item("card_good_qty_SF179")))))) > 0, (IIf(IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("planned_op_qty_SF179")), 0, (dsOrders.Tables(0).Rows(row_count1).Item("planned_op_qty_SF179")))) - (IIf(IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("card_good_qty_SF179")), 0, (dsOrders.Tables(0).Rows(row_count1).Item("card_good_qty_SF179")))), 0)

                            Else
                                ' Same clamp as above on the standard columns; the clamped result
                                ' is then passed through
                                ' alternative_unit_recalc_factor_adjusted_qty. Example: planned 50
                                ' and good DBNull give 50 before the adjustment.
                                r_remainingqty(row_count1 + 1) = alternative_unit_recalc_factor_adjusted_qty(IIf((((dsOrders.Tables(0).Rows(row_count1).Item("planned_op_qty")) - ((IIf(IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("card_good_qty")), 0, (dsOrders.Tables(0).Rows(row_count1).Item("card_good_qty"))))))) > 0, (IIf(IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("planned_op_qty")), 0, (dsOrders.Tables(0).Rows(row_count1).Item("planned_op_qty")))) - (IIf(IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("card_good_qty")), 0, (dsOrders.Tables(0).Rows(row_count1).Item("card_good_qty")))), 0))
                            End If

                            progress = "14"
                            If special_function179_status = "active" Then
                                r_runqty(row_count1 + 1) = alternative_unit_recalc_factor_adjusted_qty(dsOrders.Tables(0).Rows(row_count1).Item("produced_op_qty_SF179"))
                            Else
                                r_runqty(row_count1 + 1) = alternative_unit_recalc_factor_adjusted_qty(dsOrders.Tables(0).Rows(row_count1).Item("produced_op_qty"))
                            End If

                            progress = "15"
                            r_part_description(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("part_description")
                            ' r_part joins the part number and description with one space.
                            ' Example: "A100" and "Bracket" give "A100 Bracket".
                            r_part(row_count1 + 1) = r_part_no(row_count1 + 1) & " " & r_part_description(row_count1 + 1)
                            r_cardno(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("card_no")
                            progress = "16"
                            If dsOrders.Tables(0).Columns.Contains("next_machine_id") Then
                                r_next_machine_id(row_count1 + 1) = IIf(IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("next_machine_id")), "", dsOrders.Tables(0).Rows(row_count1).Item("next_machine_id"))
                            End If

                            progress = "17"
                            ' concurrent_orders is never stored as zero: both DBNull and 0 become
                            ' 1.
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("concurrent_orders")) Then
                                r_concurrent_orders(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("concurrent_orders")
                                If r_concurrent_orders(row_count1 + 1) = 0 Then
                                    r_concurrent_orders(row_count1 + 1) = 1
                                End If
                            Else
                                r_concurrent_orders(row_count1 + 1) = 1
                            End If
                            r_cavity_reduction(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("cavity_reduction")
                            ' The planned cycle time is scaled by insatser. Example:
                            ' plan_cycle_time 12 with insatser 2 gives 24. When intLocations is
                            ' above 1 and insatser is 0, the product would be 0, so the unscaled
                            ' 12 is kept instead.
                            r_planned_ctime(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("plan_cycle_time") * r_insatser(row_count1 + 1)

                            progress = "18"
                            If intLocations > 1 And r_insatser(row_count1 + 1) = 0 Then
                                r_planned_ctime(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("plan_cycle_time")
                            End If

                            progress = "19"
                            r_start_date(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("start_time")
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("planned_setup_time")) Then
                                r_planned_setup_time(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("planned_setup_time")
                            Else
                                r_planned_setup_time(row_count1 + 1) = 0
                            End If
                            progress = "20"
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("capacity_factor")) Then
                                r_capacity_factor(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("capacity_factor")
                            Else
                                r_capacity_factor(row_count1 + 1) = 1
                            End If
                            progress = "21"
                            ' Each column in this block has its own fallback for DBNull: op_number
                            ' 10, locations 0, prev_op_qty 0, goods_location "", revision 1,
                            ' batch_no "", batch_qty 0, batch_supplier "", remaining_batch_qty 0
                            ' and prev_op_card_no "".
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("op_number")) Then
                                r_op_number(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("op_number")
                            Else
                                r_op_number(row_count1 + 1) = 10
                            End If

                            progress = "22"
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("locations")) Then
                                r_locations(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("locations")
                            Else
                                r_locations(row_count1 + 1) = 0
                            End If

                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("prev_op_qty")) Then
                                r_prev_op_qty(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("prev_op_qty")
                            Else
                                r_prev_op_qty(row_count1 + 1) = 0
                            End If
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("goods_location")) Then
                                r_goods_location(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("goods_location")
                            Else
                                r_goods_location(row_count1 + 1) = ""
                            End If
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("revision")) Then
                                r_revision(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("revision")
                            Else
                                r_revision(row_count1 + 1) = 1
                            End If
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("batch_no")) Then
                                r_batch_no(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("batch_no")
                            Else
                                r_batch_no(row_count1 + 1) = ""
                            End If
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("batch_qty")) Then
                                r_batch_qty(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("batch_qty")
                            Else
                                r_batch_qty(row_count1 + 1) = 0
                            End If
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("batch_supplier")) Then
                                r_batch_supplier(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("batch_supplier")
                            Else
                                r_batch_supplier(row_count1 + 1) = ""
                            End If
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("remaining_batch_qty")) Then
                                r_batch_rest_qty(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("remaining_batch_qty")
                            Else
                                r_batch_rest_qty(row_count1 + 1) = 0
                            End If
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("prev_op_card_no")) Then
                                r_prev_op_card_no(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("prev_op_card_no")
                            Else
                                r_prev_op_card_no(row_count1 + 1) = ""
                            End If


                            progress = "23"
                            ' p_order_no is a single field, not an array, so each row overwrites
                            ' it. After the loop it holds the last row's value, and that is the
                            ' value the setup-time lookup below uses.
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("p_order")) Then
                                p_order_no = dsOrders.Tables(0).Rows(row_count1).Item("p_order")
                            Else
                                p_order_no = ""
                            End If
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("planned_time")) Then
                                r_planned_time(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("planned_time")
                            Else
                                r_planned_time(row_count1 + 1) = 0
                            End If
                            ' The null check is made on card_good_qty even when the value is taken
                            ' from card_good_qty_SF179. A DBNull card_good_qty therefore gives 0
                            ' in both modes.
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("card_good_qty")) Then
                                If special_function179_status = "active" Then
                                    r_card_good_qty(row_count1 + 1) = IIf(IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("card_good_qty_SF179")), 0, dsOrders.Tables(0).Rows(row_count1).Item("card_good_qty_SF179"))
                                Else
                                    r_card_good_qty(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("card_good_qty")
                                End If
                            Else
                                r_card_good_qty(row_count1 + 1) = 0
                            End If
                            progress = "24"
                            ' A recalc factor of DBNull or 0 is stored as 1. For the second factor
                            ' only DBNull becomes 1, and a 0 from the service is kept.
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("alternative_unit_recalc_factor")) Then
                                r_alternative_unit_recalc_factor(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("alternative_unit_recalc_factor")
                                If (r_alternative_unit_recalc_factor(row_count1 + 1) = 0) Then
                                    r_alternative_unit_recalc_factor(row_count1 + 1) = 1
                                End If
                            Else
                                r_alternative_unit_recalc_factor(row_count1 + 1) = 1
                            End If
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("alternative_unit2_recalc_factor")) Then
                                r_alternative_unit2_recalc_factor(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("alternative_unit2_recalc_factor")

                            Else
                                r_alternative_unit2_recalc_factor(row_count1 + 1) = 1
                            End If

                            ' As with the good quantity, DBNull in scrap_op_qty gives 0 in both
                            ' modes. In active mode the _SF179 value is stored without the recalc
                            ' adjustment.
                            If Not IsDBNull(dsOrders.Tables(0).Rows(row_count1).Item("scrap_op_qty")) Then
                                If special_function179_status = "active" Then
                                    r_scrapqty(row_count1 + 1) = dsOrders.Tables(0).Rows(row_count1).Item("scrap_op_qty_SF179")
                                Else
                                    r_scrapqty(row_count1 + 1) = alternative_unit_recalc_factor_adjusted_qty((dsOrders.Tables(0).Rows(row_count1).Item("scrap_op_qty")))
                                End If

                            Else
                                r_scrapqty(row_count1 + 1) = 0
                            End If
                            progress = "25"
                            ' If the column is missing or the comparison throws, the catch stores
                            ' "off". Otherwise False maps to "off" and any other value to "on".
                            Try
                                r_wait_for_machine(row_count1 + 1) = IIf(dsOrders.Tables(0).Rows(row_count1).Item("wait_for_machine") = False, "off", "on")
                            Catch ex As Exception
                                r_wait_for_machine(row_count1 + 1) = "off"
                            End Try

                            ' After this increment, row_count1 equals the 1-based slot just
                            ' filled. That is why the ERP block below indexes with row_count1 and
                            ' not row_count1 + 1.
                            row_count1 = row_count1 + 1
                            no_running_orders = no_running_orders + 1

                            progress = "26"
                            progress = "26_0"

                            ' Only this ERP connection type makes extra web calls for each row, so
                            ' the run time grows with the number of orders.
                            If strErp_connection_type = "1" Then
                                Dim strNext_card As String = ""
                                Dim updatedinfo As Boolean = False

                                progress = "26_1"
                                If BolProxy Then objws = webservicelocal_proxy()
                                progress = "26_2"

                                ' Unless the 105 feature is "active", the quantities for a card
                                ' are fetched from the Monitor info service. Each quantity is
                                ' compared with the stored one. A DBNull source value stores 0,
                                ' and a differing value stores the adjusted service value and sets
                                ' updatedinfo.
                                If special_function105_status <> "active" And UCase(strErp_system_used) = "MONITOR" Then

                                    progress = "26_3"
                                    ' then get data from fensavo_work_order_table
                                    dsRunning_order_Monitor_info = objws.fensavo_get_running_orders_Monitor_info(StrCompany_id, StrCompany_key, r_cardno(row_count1))
                                    progress = "26_4"
                                    ' A call that returns Nothing or an empty first table leaves
                                    ' the row's quantities as unpacked above.
                                    If Not (IsNothing(dsRunning_order_Monitor_info)) AndAlso dsRunning_order_Monitor_info.Tables(0).Rows.Count > 0 Then
                                        progress = "26_5"
                                        If Not IsDBNull(dsRunning_order_Monitor_info.Tables(0).Rows(0).Item("planned_op_qty")) Then
                                            progress = "26_6"
                                            If (r_planqty(row_count1) <> dsRunning_order_Monitor_info.Tables(0).Rows(0).Item("planned_op_qty")) Then
                                                progress = "26_7"
                                                r_planqty(row_count1) = alternative_unit_recalc_factor_adjusted_qty((dsRunning_order_Monitor_info.Tables(0).Rows(0).Item("planned_op_qty")))
                                                progress = "26_8"
                                                updatedinfo = True
                                                progress = "26_9"
                                            End If
                                            progress = "26_10"
                                        Else
                                            progress = "26_11"
                                            r_planqty(row_count1) = 0
                                        End If
                                        progress = "26_12"
                                        If Not IsDBNull(dsRunning_order_Monitor_info.Tables(0).Rows(0).Item("produced_op_qty")) Then
                                            progress = "26_13"
                                            If (r_runqty(row_count1) <> dsRunning_order_Monitor_info.Tables(0).Rows(0).Item("produced_op_qty")) Then
                                                progress = "26_14"
                                                r_runqty(row_count1) = alternative_unit_recalc_factor_adjusted_qty((dsRunning_order_Monitor_info.Tables(0).Rows(0).Item("produced_op_qty")))
                                                progress = "26_15"
                                                updatedinfo = True
                                            End If
                                        Else
                                            progress = "26_16"
                                            r_runqty(row_count1) = 0
                                            progress = "26_17"
                                        End If
                                        progress = "26_18"
                                        If Not IsDBNull(dsRunning_order_Monitor_info.Tables(0).Rows(0).Item("scrap_op_qty")) Then
                                            progress = "26_19"
                                            If (r_scrapqty(row_count1) <> dsRunning_order_Monitor_info.Tables(0).Rows(0).Item("scrap_op_qty")) Then
                                                progress = "26_20"
                                                r_scrapqty(row_count1) = alternative_unit_recalc_factor_adjusted_qty((dsRunning_order_Monitor_info.Tables(0).Rows(0).Item("scrap_op_qty")))
                                                progress = "26_21"
                                                updatedinfo = True
                                                progress = "26_22"
                                            End If
                                            progress = "26_23"
                                        Else
                                            progress = "26_24"
                                            r_scrapqty(row_count1) = 0
                                            progress = "26_25"
                                        End If
                                        If Not IsDBNull(dsRunning_order_Monitor_info.Tables(0).Rows(0).Item("remaining_op_qty")) Then
                                            progress = "26_26"
                                            If (r_remainingqty(row_count1) <> dsRunning_order_Monitor_info.Tables(0).Rows(0).Item("remaining_op_qty")) Then
                                                progress = "26_27"
                                                r_remainingqty(row_count1) = alternative_unit_recalc_factor_adjusted_qty((dsRunning_order_Monitor_info.Tables(0).Rows(0).Item("remaining_op_qty")))
                                                progress = "26_28"
                                                updatedinfo = True
                                                progress = "26_29"
                                            End If
                                        Else
                                            progress = "26_30"
                                            r_remainingqty(row_count1) = 0
                                        End If
                                        progress = "26_31"
                                        ' When at least one quantity changed, the remaining,
                                        ' produced and scrap values and the card number are
                                        ' written back for this machine. Any reply other than "ok"
                                        ' is logged, and the loop goes on.
                                        If updatedinfo = True Then
                                            progress = "26_32"
                                            Dim ResultUpdate As String

                                            ResultUpdate = objws.fensavo_update_fensavo_work_order_with_monitor_info(StrCompany_id, StrCompany_key, strMachine_id, r_remainingqty(row_count1), r_runqty(row_count1), r_scrapqty(row_count1), r_cardno(row_count1))
                                            progress = "26_33"
                                            If ResultUpdate <> "ok" Then
                                                progress = "26_34"
                                                logg("Errors occurred when calling fensavo_update_fensavo_work_order_with_monitor_info from read_running_orders, check ws-log for further details.")
                                            End If
                                            progress = "26_35"
                                        End If
                                        progress = "26_36"
                                    End If
                                End If
                                progress = "27"
                                ' The next card number is looked up only for Monitor. An empty
                                ' reply is stored as "0".
                                If UCase(strErp_system_used) = "MONITOR" Then
                                    strNext_card = objws.fensavo_get_next_card_no((r_cardno(row_count1)))
                                    If strNext_card <> "" Then
                                        r_next_card_no(row_count1) = strNext_card
                                    Else
                                        r_next_card_no(row_count1) = "0"
                                    End If

                                End If

                                ' For non-Monitor systems the slot is still Nothing at this point,
                                ' so it is set to "0". Within this connection type, r_next_card_no
                                ' is therefore never left as Nothing.
                                If IsNothing(r_next_card_no(row_count1)) Then
                                    r_next_card_no(row_count1) = "0"
                                End If
                            End If

                            progress = "28"
                        Next

                        progress = "29"

                        Dim dsWorkOrder_info As New DataSet

                        If BolProxy Then objws = webservicelocal_proxy()
                        progress = "30"

                        ' Runs once after the loop, and only when strPrepare_status is "on". The
                        ' setup time is fetched for the last row's p_order_no and rounded to two
                        ' decimals (12.3456 becomes 12.35). A Nothing result gives 0.
                        If strPrepare_status = "on" Then
                            dsWorkOrder_info = objws.fensavo_get_setup_time_by_p_order(StrCompany_id, StrCompany_key, p_order_no)

                            If IsNothing(dsWorkOrder_info) Then
                                dblPlanned_setup = 0
                            Else
                                dblPlanned_setup = Math.Round(dsWorkOrder_info.Tables(0).Rows(0).Item("planned_setup_time"), 2)
                            End If

                        End If
                        progress = "31"


                    End If


                End If

            Catch ex As Exception
                ' One catch covers the whole unpacking stage. The progress marker in the message,
                ' such as "13" or "26_20", is what identifies the failing step and field group.
                logg("error read_running_orders(), " + ex.Message + vbCrLf + "Progress : [" + progress + "]")
            End Try
            If bolbgwLogging Then

                logg("*** read_running_orders exited *** ")
            End If
        End SyncLock
        ' Raised after the lock is released, on success and on failure alike. Handlers receive the
        ' current dsOrders, which after a failed fetch can be the dataset from an earlier run.
        RaiseEvent evtEtouch_running_orders_updated(dsOrders)
    End Sub

#End Region

End Class
