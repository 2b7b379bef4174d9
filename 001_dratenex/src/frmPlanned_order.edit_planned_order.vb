' Loads the operations of one planned work order from the web service into Order objects and shows
' them on a form with ten fixed rows of operation controls. add_planned_order_controls gathers
' those controls into AlPlanned_order_controls in fourteen groups of ten. empty_planned_order
' addresses them only by position, so that list must be built first and in that order.
' edit_planned_order fetches the rows for StrWork_order_no and fills AlPlanned_order and
' intShow_total. It then resets every row with empty_planned_order and passes the count to
' fill_planned_order when at least one order was read. Errors inside each method's Try block are
' logged with logg and are not passed on to the caller.
Imports dratenex.fensavo_service

Partial Public Class frmPlanned_order
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Turns each row returned for StrWork_order_no into an Order in AlPlanned_order, then redraws
    ''' the operation rows. It shares AlPlanned_order and intShow_total with fill_planned_order. It
    ''' relies on add_planned_order_controls having run so that empty_planned_order can reach all
    ''' 140 controls.
    ''' </summary>
    Private Sub edit_planned_order()
        Dim dsEdit_details As DataSet
        Dim intEdit_details_total As Integer
        ' i is a manual row index kept in step with the For Each below: it starts at 0 and rises
        ' by one per row, so Rows(i) is always the same row as dr.
        Dim i As Integer = 0
        ' Reset before the fetch, so a Nothing result leaves a count of zero and no Order objects
        ' from the previous call.
        intShow_total = 0
        AlPlanned_order.Clear()
        Try

            ' When BolProxy is set, objws is replaced by what webservicelocal_proxy returns, and
            ' that replacement stays in objws for later calls; otherwise the existing objws is
            ' used as it is.
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            ' The returned DataSet is only checked for Nothing; after that the table name and each
            ' column are used directly.
            dsEdit_details = objws.fensavo_get_planned_work_order_details_work_order_no(StrCompany_id, StrCompany_key, StrWork_order_no)

            ' A Nothing result skips the loop. AlPlanned_order stays empty, so the rows are still
            ' cleared below but fill_planned_order is not called.
            If dsEdit_details IsNot Nothing Then
                ' Called on the whole DataSet before any value is copied out, so every time read
                ' below comes from the DataSet as this call leaves it.
                convertFromLocalToDBTime(dsEdit_details)
                ' If the result has no table named object_planned_work_order, Tables returns
                ' Nothing and this line throws. The catch logs it and resets the rows.
                intEdit_details_total = dsEdit_details.Tables("object_planned_work_order").Rows.Count
                ' Taken before any row is read. If a later row throws, intShow_total keeps this
                ' full count even though AlPlanned_order holds fewer orders.
                intShow_total = intEdit_details_total
                For Each dr As DataRow In dsEdit_details.Tables("object_planned_work_order").Rows

                    ' One new Order per row. A DBNull column leaves the matching property at
                    ' whatever a new Order starts with. Every column except part_type_id is read
                    ' without a Contains check, so a missing column makes DataRow throw
                    ' ArgumentException, which the catch handles.
                    Dim objorder As New Order

                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("card_no")) = False Then
                        objorder.Card_no = dsEdit_details.Tables("object_planned_work_order").Rows(i)("card_no")
                    End If

                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("work_order_no")) = False Then
                        objorder.Work_order_no = dsEdit_details.Tables("object_planned_work_order").Rows(i)("work_order_no")
                        ' Work order number and part number also go straight into the header text
                        ' boxes for every row that has them, so with several rows the last
                        ' non-null value wins. For example, three rows with part_no A, B and
                        ' DBNull show B. These two boxes are not in AlPlanned_order_controls, so
                        ' empty_planned_order never clears them.
                        txtPlanned_order_work_order_no.Text = objorder.Work_order_no
                    End If

                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("part_no")) = False Then
                        objorder.Part_no = dsEdit_details.Tables("object_planned_work_order").Rows(i)("part_no")
                        txtPlanned_order_part_no.Text = objorder.Part_no
                    End If

                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("part_description")) = False Then
                        objorder.Part_description = dsEdit_details.Tables("object_planned_work_order").Rows(i)("part_description")
                    End If

                    ' Column and property names differ here and below: planned_op_qty goes to
                    ' Plan_qty, op_description to Op_name, and plan_cycle_time to Plan_unit_time.
                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("planned_op_qty")) = False Then
                        objorder.Plan_qty = dsEdit_details.Tables("object_planned_work_order").Rows(i)("planned_op_qty")
                    End If

                    ' planned_start_time is copied twice, here to Starttime and further down to
                    ' planned_start_time, so both properties carry the same value.
                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("planned_start_time")) = False Then
                        objorder.Starttime = dsEdit_details.Tables("object_planned_work_order").Rows(i)("planned_start_time")
                    End If

                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("op_number")) = False Then
                        objorder.Op_number = dsEdit_details.Tables("object_planned_work_order").Rows(i)("op_number")
                    End If

                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("machine_id")) = False Then
                        objorder.Machine_id = dsEdit_details.Tables("object_planned_work_order").Rows(i)("machine_id")
                    End If

                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("op_description")) = False Then
                        objorder.Op_name = dsEdit_details.Tables("object_planned_work_order").Rows(i)("op_description")
                    End If

                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("planned_setup_time")) = False Then
                        objorder.Plan_setup_time = dsEdit_details.Tables("object_planned_work_order").Rows(i)("planned_setup_time")
                    End If

                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("plan_cycle_time")) = False Then
                        objorder.Plan_unit_time = dsEdit_details.Tables("object_planned_work_order").Rows(i)("plan_cycle_time")
                    End If

                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("capacity_factor")) = False Then
                        objorder.Capacity_factor = dsEdit_details.Tables("object_planned_work_order").Rows(i)("capacity_factor")
                    End If

                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("capacity_factor")) = False Then
                        objorder.Capacity_factor = dsEdit_details.Tables("object_planned_work_order").Rows(i)("capacity_factor")
                    End If

                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("planned_start_time")) = False Then
                        objorder.planned_start_time = dsEdit_details.Tables("object_planned_work_order").Rows(i)("planned_start_time")
                    End If

                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("planned_end_time")) = False Then
                        objorder.planned_end_time = dsEdit_details.Tables("object_planned_work_order").Rows(i)("planned_end_time")
                    End If

                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("man_factor_setup")) = False Then
                        objorder.man_factor_setup = dsEdit_details.Tables("object_planned_work_order").Rows(i)("man_factor_setup")
                    End If

                    If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("man_factor_run")) = False Then
                        objorder.man_factor_run = dsEdit_details.Tables("object_planned_work_order").Rows(i)("man_factor_run")
                    End If

                    ' part_type_id is the only column checked with Columns.Contains, so a result
                    ' without it is accepted. Both an absent column and DBNull give an empty
                    ' string, so this property is never left at its Order default.
                    If dsEdit_details.Tables("object_planned_work_order").Columns.Contains("part_type_id") Then
                        If IsDBNull(dsEdit_details.Tables("object_planned_work_order").Rows(i)("part_type_id")) = False Then
                            objorder.part_type_id = dsEdit_details.Tables("object_planned_work_order").Rows(i)("part_type_id")
                        Else
                            objorder.part_type_id = ""
                        End If
                    Else
                        objorder.part_type_id = ""
                    End If

                    AlPlanned_order.Add(objorder)
                    i = i + 1

                Next
            End If
            ' Runs whether or not a DataSet came back, so the ten rows are hidden and blanked
            ' before new data is shown. For example, a result with 3 rows gives intShow_total = 3
            ' and three Orders; the rows are then cleared and fill_planned_order(3) runs.
            empty_planned_order()

            ' An empty table leaves AlPlanned_order empty, so the form keeps all ten rows hidden.
            If AlPlanned_order.Count <> 0 Then
                fill_planned_order(intShow_total)
            End If
        Catch ex As Exception
            ' An exception part way leaves AlPlanned_order holding the rows read so far and skips
            ' the fill. The rows are reset here.
            logg("error edit_planned order(), " + ex.Message)
            empty_planned_order()
        End Try
    End Sub

    ''' <summary>
    ''' Appends 140 controls as fourteen groups of ten: panels 0-9, op numbers 10-19, machine combos
    ''' 20-29, op descriptions 30-39, start dates 40-49, planned quantities 50-59, part descriptions
    ''' 60-69, plan setup 70-79, planned unit time 80-89, end dates 90-99, start times 100-109, stop
    ''' times 110-119, man setup time 120-129 and man factor run 130-139. empty_planned_order
    ''' indexes by these ranges, so adding, removing or reordering a group shifts every later range.
    ''' </summary>
    Private Sub add_planned_order_controls()
        Try

            ' Within a group the slot number is the index minus the group start plus one; for
            ' example, index 23 is cmbMachine4 and index 95 is
            ' dtpPlanned_order_operation_end_date6. The list is only appended to, so a second call
            ' adds copies at 140-279 while 0-139 stay as they are.
            AlPlanned_order_controls.Add(pnlPlanned_order_operation1)
            AlPlanned_order_controls.Add(pnlPlanned_order_operation2)
            AlPlanned_order_controls.Add(pnlPlanned_order_operation3)
            AlPlanned_order_controls.Add(pnlPlanned_order_operation4)
            AlPlanned_order_controls.Add(pnlPlanned_order_operation5)
            AlPlanned_order_controls.Add(pnlPlanned_order_operation6)
            AlPlanned_order_controls.Add(pnlPlanned_order_operation7)
            AlPlanned_order_controls.Add(pnlPlanned_order_operation8)
            AlPlanned_order_controls.Add(pnlPlanned_order_operation9)
            AlPlanned_order_controls.Add(pnlPlanned_order_operation10)

            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_no1)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_no2)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_no3)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_no4)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_no5)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_no6)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_no7)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_no8)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_no9)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_no10)

            AlPlanned_order_controls.Add(cmbMachine1)
            AlPlanned_order_controls.Add(cmbMachine2)
            AlPlanned_order_controls.Add(cmbMachine3)
            AlPlanned_order_controls.Add(cmbMachine4)
            AlPlanned_order_controls.Add(cmbMachine5)
            AlPlanned_order_controls.Add(cmbMachine6)
            AlPlanned_order_controls.Add(cmbMachine7)
            AlPlanned_order_controls.Add(cmbMachine8)
            AlPlanned_order_controls.Add(cmbMachine9)
            AlPlanned_order_controls.Add(cmbMachine10)

            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_description1)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_description2)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_description3)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_description4)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_description5)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_description6)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_description7)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_description8)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_description9)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_op_description10)

            AlPlanned_order_controls.Add(dtpPlanned_order_operation_start_date1)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_start_date2)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_start_date3)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_start_date4)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_start_date5)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_start_date6)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_start_date7)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_start_date8)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_start_date9)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_start_date10)

            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_qty1)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_qty2)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_qty3)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_qty4)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_qty5)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_qty6)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_qty7)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_qty8)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_qty9)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_qty10)

            AlPlanned_order_controls.Add(txtPlanned_order_operation_part_description1)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_part_description2)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_part_description3)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_part_description4)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_part_description5)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_part_description6)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_part_description7)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_part_description8)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_part_description9)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_part_description10)


            AlPlanned_order_controls.Add(txtPlanned_order_operation_plan_setup1)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_plan_setup2)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_plan_setup3)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_plan_setup4)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_plan_setup5)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_plan_setup6)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_plan_setup7)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_plan_setup8)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_plan_setup9)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_plan_setup10)


            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_unit_time1)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_unit_time2)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_unit_time3)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_unit_time4)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_unit_time5)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_unit_time6)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_unit_time7)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_unit_time8)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_unit_time9)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_planned_unit_time10)

            AlPlanned_order_controls.Add(dtpPlanned_order_operation_end_date1)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_end_date2)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_end_date3)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_end_date4)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_end_date5)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_end_date6)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_end_date7)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_end_date8)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_end_date9)
            AlPlanned_order_controls.Add(dtpPlanned_order_operation_end_date10)

            ' The start and stop time editors come after the end dates rather than beside the
            ' start dates, so their indexes are 100-119.
            AlPlanned_order_controls.Add(tePlanned_order_operation_start_time1)
            AlPlanned_order_controls.Add(tePlanned_order_operation_start_time2)
            AlPlanned_order_controls.Add(tePlanned_order_operation_start_time3)
            AlPlanned_order_controls.Add(tePlanned_order_operation_start_time4)
            AlPlanned_order_controls.Add(tePlanned_order_operation_start_time5)
            AlPlanned_order_controls.Add(tePlanned_order_operation_start_time6)
            AlPlanned_order_controls.Add(tePlanned_order_operation_start_time7)
            AlPlanned_order_controls.Add(tePlanned_order_operation_start_time8)
            AlPlanned_order_controls.Add(tePlanned_order_operation_start_time9)
            AlPlanned_order_controls.Add(tePlanned_order_operation_start_time10)

            AlPlanned_order_controls.Add(tePlanned_order_operation_stop_time1)
            AlPlanned_order_controls.Add(tePlanned_order_operation_stop_time2)
            AlPlanned_order_controls.Add(tePlanned_order_operation_stop_time3)
            AlPlanned_order_controls.Add(tePlanned_order_operation_stop_time4)
            AlPlanned_order_controls.Add(tePlanned_order_operation_stop_time5)
            AlPlanned_order_controls.Add(tePlanned_order_operation_stop_time6)
            AlPlanned_order_controls.Add(tePlanned_order_operation_stop_time7)
            AlPlanned_order_controls.Add(tePlanned_order_operation_stop_time8)
            AlPlanned_order_controls.Add(tePlanned_order_operation_stop_time9)
            AlPlanned_order_controls.Add(tePlanned_order_operation_stop_time10)

            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_setup_time1)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_setup_time2)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_setup_time3)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_setup_time4)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_setup_time5)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_setup_time6)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_setup_time7)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_setup_time8)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_setup_time9)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_setup_time10)


            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_factor_run1)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_factor_run2)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_factor_run3)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_factor_run4)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_factor_run5)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_factor_run6)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_factor_run7)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_factor_run8)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_factor_run9)
            AlPlanned_order_controls.Add(txtPlanned_order_operation_man_factor_run10)


        Catch ex As Exception
            Logg("Error , add_planned_order_controls" + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the ten operation rows by position. Panels are hidden, machine combos go back to
    ''' their first item, and every other group gets an empty Text. It needs the 140-entry list;
    ''' with a shorter list the first index past the end throws, and the catch logs it and leaves
    ''' the later groups as they were.
    ''' </summary>
    Private Sub empty_planned_order()
        Try
            Dim i As Integer
            For i = 0 To 9
                ' Visible is only ever set to False here, so the rows stay hidden until other code
                ' makes them visible again.
                AlPlanned_order_controls(i).Visible = False
            Next

            For i = 10 To 19
                AlPlanned_order_controls(i).Text = ""
            Next

            For i = 20 To 29
                ' Each entry in this range is converted to ComboBox. An element that is not one
                ' throws, and the catch then stops the reset here, leaving indexes 30-139
                ' untouched.
                Dim cmbmachine As ComboBox = AlPlanned_order_controls(i)
                ' A combo with no items is left alone, since index 0 would be out of range. A
                ' combo with items is reset to its first item, not to no selection.
                If cmbmachine.Items.Count > 0 Then
                    cmbmachine.SelectedIndex = 0
                End If
            Next

            For i = 30 To 39
                ' Text is cleared on date and time editors as well as text boxes, so how an empty
                ' string is taken depends on each control's type.
                AlPlanned_order_controls(i).text = ""
            Next

            For i = 40 To 49
                AlPlanned_order_controls(i).text = ""
            Next

            For i = 50 To 59
                AlPlanned_order_controls(i).text = ""
            Next

            For i = 60 To 69
                AlPlanned_order_controls(i).text = ""
            Next
            For i = 70 To 79
                AlPlanned_order_controls(i).text = ""
            Next
            For i = 80 To 89
                AlPlanned_order_controls(i).text = ""
            Next
            For i = 90 To 99
                AlPlanned_order_controls(i).text = ""
            Next
            For i = 100 To 109
                AlPlanned_order_controls(i).text = ""
            Next
            For i = 110 To 119
                AlPlanned_order_controls(i).text = ""
            Next
            For i = 120 To 129
                AlPlanned_order_controls(i).text = ""
            Next
            For i = 130 To 139
                AlPlanned_order_controls(i).text = ""
            Next
        Catch ex As Exception
            ' The error is only logged. Callers, including edit_planned_order, carry on without
            ' knowing how far the reset got.
            logg("Error empty_planned_order(), " + ex.Message)
        End Try
    End Sub
End Class
