Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Private intHistorical_orders_last_selected_row As Integer
    '==========
    'Added with build 16.1.29
    'Will be altered in upcoming builds.
    'made available here in order to be used in the new SF145 interface
    '>>> modification 7373
    '<<< modification 7373


    '=======


    ''' <summary>
    ''' Exposes the public property dsP_order for external use.
    ''' </summary>
    ''' <returns>Dataset containing the planned manufacturing orders currently being processed.</returns>
    ''' <remarks>Added with build 16.1.29</remarks>
    Public Function get_planned_orders_ds() As DataSet
        ' Returns the reference held in dsP_order, so callers see and change the same DataSet.
        Return dsP_order
    End Function

#Region " Event handlers "

    ''' <summary>
    ''' The row data comes from sender and e cast to GridView and RowClickEventArgs. If either cast
    ''' fails, the row read fails inside the Try, the dialog is not shown, and the reload event at
    ''' the end is still raised.
    ''' </summary>
    Private Sub ActivityList_InternalActivitySelected_event(sender As Object, e As EventArgs) Handles frmActivity_list.ActivityList_InternalActivitySelected
        'Displays list of internal activities
        Const p_number As Integer = -1
        Dim frmInternal_activities_chooser_form As frmInternal_activities_chooser, strMachine_id As String
        Dim g As GridView = TryCast(sender, GridView)
        Dim h As RowClickEventArgs = TryCast(e, RowClickEventArgs)

        ' When the proxy flag is set, the service object is replaced before any call in this
        ' handler.
        If BolProxy = True Then
            objws = webservicelocal_proxy()
        End If

        Try

            '------------------------------------------------------------------------------------------------------------------------------------------
            'Added with 16.1.12,
            'if a manufact. order and its respective operation is selected prior to this event being triggered,
            'then upon reporting any registered time against any of the activity codes will be coupled to the manufact. order / operation

            frmInternal_activities_chooser_form = New frmInternal_activities_chooser("etouch", "", p_number)

            strMachine_id = modShared.strMachine_id

            ' Authentication is skipped only when the SF128 status is exactly "active".
            If special_function128_status = "active" Then frmInternal_activities_chooser_form.Ignore_authentication = True


            'Added with build 17.4.14
            'Will ensure that list populated the internal_activities_chooser control will be able to show all internal activities available in the current workstation db
            frmInternal_activities_chooser_form.Show_others = True

            Dim rw As DataRowView = g.GetRow(h.RowHandle)
            frmInternal_activities_chooser_form.Machine_Name = rw("machine_id")
            frmInternal_activities_chooser_form.record_no = rw("record_link")
            ' The layout file name combines company id and machine id under user_files in the
            ' working directory. Each company and machine pair therefore gets its own grid layout
            ' file.
            usFensavo.Overview_xml_filename = Directory.GetCurrentDirectory() & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & StrCompany_id & "_" & strMachine_id & "_internal_activity_etouch_grid.xml"
            frmInternal_activities_chooser_form.ShowDialog()
        Catch ex As Exception
            logg("Errors occurred in ActivityList_InternalActivitySelected_event, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            If frmInternal_activities_chooser_form IsNot Nothing Then frmInternal_activities_chooser_form.Dispose()
        End Try
        ' Raised after the dialog closes, and also when anything in the Try failed.
        RaiseEvent Activitylist_reload_needed()

    End Sub

    Private Sub ActivityList_UncodedStops_event(sender As Object, e As EventArgs) Handles frmActivity_list.ActivityList_UncodedStops
        'Will simply trigger a stop on the running order
        Try
            ' Forwards sender and e unchanged, so an uncoded stop acts like a click on the stop
            ' label.
            lblSuo_Click(sender, e)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ActivityList_OrderFinished_event(sender As Object, e As EventArgs) Handles frmActivity_list.ActivityList_OrderFinished

    End Sub

    Private Sub tsbtnSF144_Click(sender As Object, e As EventArgs) Handles tsbtnSF144.Click
        Dim strMessage As String = ""
        Try
            'If the operator has made a durable tool being overdue a note about this will be stored in the strLast_card_no_selected variable,
            'If strLast_card_no_selected is empty => no  message shall be displayed
            If strLast_card_no_selected = "" Then
                ' Without a selected card no service call is made.
                MsgBox(tlFensavo.Tl(3313), MsgBoxStyle.Information, tlFensavo.Tl(3314))
                Exit Sub
            End If

            strMessage = objws.fensavo_get_SF144_instruction(StrCompany_id, StrCompany_key, strLast_card_no_selected)

            If strMessage <> "" Then
                MsgBox(strMessage, MsgBoxStyle.Information, tlFensavo.Tl(2374))
            Else
                MsgBox(tlFensavo.Tl(3312), MsgBoxStyle.Exclamation, tlFensavo.Tl(2374))
            End If

            ' The card number is cleared after one lookup, so the next click needs a new
            ' selection. It stays set when the service call throws, because the Catch skips this
            ' line.
            strLast_card_no_selected = ""
        Catch ex As Exception
            logg("Errors occurred in tsbtnSF144_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, tlFensavo.Tl(2374))
        End Try

    End Sub

    Private Sub tsbtnShow_tool_list_Click(sender As Object, e As EventArgs) Handles tsbtnShow_tool_list.Click
        'Added with build 15.4.7
        show_tool_list()
    End Sub

    ''' <summary>
    ''' Shows the list of durable tools linked to the order/operation currently being processed.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub show_tool_list(Optional bolShow_approve_sign As Boolean = False)
        Dim frmSF145_tool_list_form As frmSF145_tool_list

        Try
            'If the operator has made a durable tool being overdue a note about this will be stored in the strLast_card_no_selected variable,
            'If strLast_card_no_selected is empty => no  message shall be displayed
            If strLast_card_no_selected <> "" Then
                frmSF145_tool_list_form = New frmSF145_tool_list
                frmSF145_tool_list_form.card_no = strLast_card_no_selected

                ' The running order's p_order_no is used only after a running order row was
                ' picked. Otherwise 0 is passed.
                If selected_running <> 0 Then
                    frmSF145_tool_list_form.p_order = p_order_no
                Else
                    frmSF145_tool_list_form.p_order = 0
                End If

                frmSF145_tool_list_form.show_approve_function = bolShow_approve_sign
                frmSF145_tool_list_form.ShowDialog()
                frmSF145_tool_list_form.Dispose()
            Else
                ' The hint is suppressed whenever special_function5_status holds any text, not
                ' only "active".
                If special_function5_status = "" Then
                    MsgBox(tlFensavo.Tl(3316), MsgBoxStyle.OkOnly)

                End If

            End If


        Catch ex As Exception

        End Try

    End Sub

    Private Sub tsbtnShow_tool_list_DisplayStyleChanged(sender As Object, e As EventArgs) Handles tsbtnShow_tool_list.DisplayStyleChanged

    End Sub

    Private Sub btnCancel_rem_qty_Click(sender As Object, e As EventArgs) Handles btnCancel_rem_qty.Click
        Dim strCard_no As String = ""
        Dim dblPlanned_qty, dblGood_prod_qty As Double
        Dim str_result_msg As String = ""

        Try
            Dim strWo As String
            Dim strOp As String
            Dim intResult As Integer = -1

            For Each drv As DataRow In Me.ucHistorical_orders.get_selected_rows

                ' Null quantities count as zero. A value that does not parse also ends as 0,
                ' because Double.TryParse sets its out value to zero on failure.
                Double.TryParse(IIf(IsDBNull(drv("planned_qty")), 0, drv("planned_qty")), dblPlanned_qty)
                Double.TryParse(IIf(IsDBNull(drv("good_prod_qty")), 0, drv("good_prod_qty")), dblGood_prod_qty)
                strCard_no = IIf(IsDBNull(drv("card_no")), "", drv("card_no"))

                ' Exit Sub leaves both the loop and the method. Rows earlier in the selection have
                ' already been sent for cancellation, and the confirmation form and the order
                ' reload below are skipped.
                If dblGood_prod_qty = 0 Then
                    'No good_prod_qty registered for the selected card ...
                    MsgBox(tlFensavo.Tl(3788) & vbNewLine &
                           tlFensavo.Tl(3232) & "[" & strCard_no & "]" & vbNewLine &
                           tlFensavo.Tl(1715), MsgBoxStyle.Exclamation, StrApp)
                    Exit Sub
                End If

                ' Only for company id 1001 does the form caption show the details of the
                ' cancellation just sent.
                If StrCompany_id = "1001" Then
                    Me.Text = "Cancellation was made with card_no : " & strCard_no & ", planned_qty : " & dblPlanned_qty & ", good_qty : " & dblGood_prod_qty & ", machine_id : " & strMachine_id
                End If

                '>>> modification (4221)
                'To accommodate for bug fix in order to comply with mtbt_152.
                'Actually the wrong version was extracted to client, correct version was released with client service version 16.1.29
                'Regardless if other system or pyramid is used.
                intResult = objws.fensavo_create_order_cancellation_16_1_29(StrCompany_id, StrCompany_key, strCard_no, dblPlanned_qty, dblGood_prod_qty, strMachine_id, strErp_reporting_resource, cancellation_reasons.done_scrap)
                ' <<< modification (4221)

                Select Case intResult
                    Case jobs.no_action
                        str_result_msg = tlFensavo.Tl(3778) 'Creating the cancellation could not be made.
                    Case jobs.flagged
                        str_result_msg = tlFensavo.Tl(3780) 'The job was flagged to be processed.
                    Case jobs.no_new_qty
                        str_result_msg = tlFensavo.Tl(3779) & vbNewLine & tlFensavo.Tl(3883) 'Cancellation was not made ...
                    Case jobs.processed
                        str_result_msg = tlFensavo.Tl(3781)
                End Select

                ' One log line per card, with the translated result text.
                logg("btnCancel_rem_qty_Click : Card_no [" & strCard_no.ToString & "] resulted in : " & str_result_msg, Nothing, "yyyy-MM-dd HH:mm:ss", "")

                'Added with 17.1.13
                If special_function166_status = "active" Then
                    Dim bolCancellation_created As Boolean = False

                    ' Work order and operation are read only when SF166 is active. They are needed
                    ' only for the material cancellation call.
                    strWo = drv("work_order_no")
                    strOp = drv("op_number")

                    'Will make a call to create_material_cancellation_by_wo_and_op
                    'The purpose is to flag off remaining put away quantities for full pallets.
                    'Because they will not be filled again.
                    bolCancellation_created = objws.fensavo_create_material_cancellation_Pyramid_by_wo_and_op(StrCompany_id, StrCompany_key, strMachine_id, strErp_reporting_resource, strWo, strOp)
                    logg("btnCancel_rem_qty : Returned from fensavo_create_material_cancellation_Pyramid_by_wo_and_op, with result [" & bolCancellation_created.ToString & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")

                Else
                    logg("btnCancel_rem_qty : SF166 was not active, no call to fensavo_create_material_cancellation_Pyramid_by_wo_and_op was made ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If

            Next

            ' The confirmation is shown non-modal, so the order list reload below runs while it is
            ' displayed.
            Dim frmThree_second_message_form As New frmThree_second_message

            With frmThree_second_message_form
                .StartPosition = FormStartPosition.CenterScreen
                .text_align = "middlecenter"
                .Size = New System.Drawing.Point(285, 100)
                .lblMessage.Font = New Font("Microsoft Sans Serif", 14.25!, FontStyle.Bold)
                .header = ""
                .message = tlFensavo.Tl(3960)
            End With
            frmThree_second_message_form.Show()

            ' Reloads the order view so the cancelled quantities show. Both arguments are passed
            ' as Nothing.
            Me.other_menu_show_order_Click(Nothing, Nothing)
        Catch ex As Exception
            logg("Errors occurred in btnCancel_rem_qty_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    '=========================================================================================================================================
    Private Sub ucHistorical_orders_mouse_down(sender As Object, e As MouseEventArgs) Handles ucHistorical_orders.mouse_down

    End Sub

    Private Sub ucHistorical_orders_mouse_up(sender As Object, e As MouseEventArgs) Handles ucHistorical_orders.mouse_up
        'Modified with build 13.1.25
        Dim drv As DataRow
        Try
            ' UBound of an empty array is -1. A value above -1 means at least one row is selected,
            ' and only the first selected row is used.
            Dim intHistorical_orders_last_selected_rows As Int32 = UBound(Me.ucHistorical_orders.gvGrid_view.GetSelectedRows())

            If intHistorical_orders_last_selected_rows > -1 Then
                'The call below relates to mode multi select
                drv = Me.ucHistorical_orders.gvGrid_view.GetDataRow(Me.ucHistorical_orders.gvGrid_view.GetSelectedRows()(0))
            Else
                'Most typically used if zeroth position is not selected one
                drv = Me.ucHistorical_orders.gvGrid_view.GetDataRow(Me.ucHistorical_orders.get_focused_row_handler)
            End If

            ' No selection fields change when no data row is found for the handle.
            If IsNothing(drv) = False Then
                strLast_wo_selected = drv("work_order_no")
                strLast_op_selected = drv("op_number")
                strLast_part_desc_selected = IIf(IsDBNull(drv("part_description")), "", drv("part_description"))
                strLast_part_no_selected = drv("part_no")
                strLast_card_no_selected = IIf(IsDBNull(drv("card_no")), "", drv("card_no"))
                intLast_p_order_selected = drv("p_order")

                ' The scrap card and the material card follow the card of the selected historical
                ' row.
                scrap_card = strLast_card_no_selected

                '>>> modification (7373)
                strMaterial_card_no = scrap_card
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ucHistorical_orders_MouseDown(sender As Object, e As MouseEventArgs) Handles ucHistorical_orders.MouseDown

    End Sub

    Private Sub ucHistorical_orders_RowSelected(sender As Object, e As EventArgs) Handles ucHistorical_orders.RowSelected
        'Updated with build 13.4.17
        'Fetching list of orders will within the scope of an Okuma MC remain within the scrap_good_qty-label during the data refresh
        'Updated code below will thus hide the aforementioned label.

        Try
            ' Requests that assign_scrap_info hide the scrap and good quantity labels on its next
            ' call.
            bolHide_scrap_good_qty_label = True
            intHistorical_orders_last_top_row = IIf(IsNothing(sender.toprowindex), 0, sender.toprowindex)
        Catch ex As Exception

        End Try


        Try
            ' A focused handle of 0, the first row, is not recorded. The previously stored row
            ' index then remains.
            If Me.ucHistorical_orders.gvGrid_view.FocusedRowHandle <> 0 Then
                intHistorical_orders_last_selected_row = ucHistorical_orders.gvGrid_view.FocusedRowHandle
            End If


            ' The same fields as mouse_up are copied here, plus the recalc factor and the flags
            ' below. A null alternative_unit2_recalc_factor counts as 1.
            If IsNothing(ucHistorical_orders.get_selected_row()) = False Then
                strLast_wo_selected = ucHistorical_orders.get_selected_row()("work_order_no")
                strLast_op_selected = ucHistorical_orders.get_selected_row()("op_number")
                strLast_part_desc_selected = ucHistorical_orders.get_selected_row()("part_description")
                strLast_part_no_selected = ucHistorical_orders.get_selected_row()("part_no")
                strLast_card_no_selected = ucHistorical_orders.get_selected_row()("card_no")
                intLast_p_order_selected = ucHistorical_orders.get_selected_row()("p_order")

                'Added with build Okuma_6.3 in order to prohibit the possibility of sending in a partial good_qty
                dblSF123_last_selected_recalc_factor = IIf(IsDBNull(ucHistorical_orders.get_selected_row()("alternative_unit2_recalc_factor")), 1, ucHistorical_orders.get_selected_row()("alternative_unit2_recalc_factor"))
                ' The SF123 scrap flag is only set here, never cleared, and only while SF123 is
                ' active.
                If special_function123_status = "active" Then bolSF123_scrap_selected = True

                scrap_card = strLast_card_no_selected

                '>>> modification (7373)
                strMaterial_card_no = scrap_card

                'Below will prohibit changes in WO/OP as a result of Historical orders where the range of WOs are in minus in the dirt_collector
                bolLast_card_no_selected_ok_to_report = True
                ' These flags tell later steps that the current selection came from the historical
                ' orders list.
                bolPrint_pallet_flag_from_historical_order = True
                bolReload_history = True
                bolOverride_clearing_scrap_card = True '16.1.30
            End If

        Catch ex As Exception
            logg("Errors occurred in ucHistorical_orders_RowSelected, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub create_card_history_record(strCard_no As String)
        'Added with 13.1.48
        'Called from ServiceReport after the card_no has been updated.
        Const intDefault_timeout As Integer = 130000
        ' The caller's timeout is saved so the Finally block can restore it. The 130000 ms (130 s)
        ' limit then applies only to the card history call.
        Dim intOriginal_timeout As Integer = objws.Timeout
        Dim message_form As New frmThree_second_message

        Try
            objws.Timeout = intDefault_timeout

            ' The form waits until close_me is set below.
            message_form.delay = 3000 'thr ready-button will be enabled after 3 seconds    
            message_form.wait_until_done = True
            message_form.message = tlFensavo.Tl(3385)
            message_form.Size = New System.Drawing.Point(300, 100)
            message_form.text_align = "middlecenter"
            message_form.lblMessage.Font = New Font(btnGood_qty_save.Font, FontStyle.Bold)
            message_form.StartPosition = FormStartPosition.CenterScreen
            ' Show, Refresh and DoEvents let the message paint before the blocking web service
            ' call below holds the UI thread.
            message_form.Show() 'Required if the instance is used with progress info
            message_form.Refresh()
            Application.DoEvents()

            'Updated with build 14.1.34
            If objws.fensavo_create_card_history_record(StrCompany_id, StrCompany_key, strCard_no, strMachine_id) = False Then
                MsgBox(tlFensavo.Tl(3380), MsgBoxStyle.Information, tlFensavo.Tl(3380))

            End If

        Catch ex As Exception
            logg("Failed updating workorder statistics for card_no " & strCard_no.ToString & vbNewLine & "Message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            objws.Timeout = intOriginal_timeout
        End Try


        ' Placed after the Try so the message form is closed and disposed whether the call
        ' succeeded, returned False or threw.
        message_form.close_me = True
        message_form.Dispose()
    End Sub

    Public Sub assign_scrap_info()
        'Assigns wo/op as well as part no / part desc and good child material quantity
        'Called from RowSelected event in Okuma_running
        Try
            ' Both work order and operation must be non-blank after trimming. Otherwise no label
            ' changes.
            If Len(Trim(strLast_wo_selected)) > 0 And Len(Trim(strLast_op_selected)) > 0 Then

                lblReport_scrap_wo.Text = tlFensavo.Tl(3491) & strLast_wo_selected & "/" & strLast_op_selected
                lblReport_scrap_wo.Refresh()

                'Added with build 13.4.17, the bolean variable will be updated run-time during the mouse_up event
                If bolHide_scrap_good_qty_label = True Then
                    ' The hide request is one-shot. It is cleared here, so the next call shows
                    ' both labels again unless the historical RowSelected handler sets it once
                    ' more.
                    lblScrap_good_qty_text.Visible = False
                    lblScrap_good_qty.Visible = False
                    bolHide_scrap_good_qty_label = False
                Else
                    lblScrap_good_qty_text.Visible = True
                    lblScrap_good_qty.Visible = True
                End If


            End If
        Catch ex As Exception
            logg("Errors occurred in assign_scrap_info, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    '=========================================================================================================================================
    Private Sub ucRunning_orders_RowSelected(sender As Object, e As EventArgs) Handles ucRunning_orders.RowSelected
        ' Every field is taken from the selected running order row, or left as an empty string
        ' when that column is absent.
        Try
            Dim drv As DataRow = Me.ucRunning_orders.get_selected_row()

            If IsNothing(drv) = False Then
                strLast_wo_selected = IIf(drv.Table.Columns.Contains("work_order_no"), drv("work_order_no"), "")
                strLast_op_selected = IIf(drv.Table.Columns.Contains("op_number"), drv("op_number"), "")
                strLast_card_no_selected = IIf(drv.Table.Columns.Contains("card_no"), drv("card_no"), "")
                strLast_part_no_selected = IIf(drv.Table.Columns.Contains("part_no"), drv("part_no"), "")
                strLast_part_desc_selected = IIf(drv.Table.Columns.Contains("part_description"), drv("part_description"), "")
                strLast_ManufactOrderLineNo = IIf(drv.Table.Columns.Contains("ManufactOrderLineNo"), drv("ManufactOrderLineNo"), "")
                bolHide_scrap_good_qty_label = False 'Updated with build 13.4.17

                ' Adding one keeps zero free to mean that no running order is picked, so the first
                ' grid row gives 1. show_tool_list tests selected_running <> 0 to decide whether
                ' p_order_no is passed on.
                selected_running = Me.ucRunning_orders.get_focused_row_handler + 1

            End If
        Catch ex As Exception
            logg("Errors occurred in ucRunning_orders_RowSelected, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub gpbRunning_orders2_Enter(sender As Object, e As EventArgs) Handles gpbRunning_orders.Enter

    End Sub

    Private Sub btnMaterial_cancel_rem_qty_Click(sender As Object, e As EventArgs) Handles btnMaterial_cancel_rem_qty.Click
        'Added with build 13.1.20
        Dim strBTN_Material_Head_Text As String = lblMaterial_head.Text
        ' The button stays disabled while the service call runs, so a second click cannot start
        ' another cancellation.
        Me.btnMaterial_cancel_rem_qty.Enabled = False

        Try
            ' Answering No still runs the Finally block. The button is enabled again and the
            ' header text restored on every path, including this early Exit Sub.
            If MsgBox(tlFensavo.Tl(3492) & " " & tlFensavo.Tl(3493), MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, tlFensavo.Tl(2927) & "?") <> MsgBoxResult.Yes Then
                ' Finished here 
                Exit Sub
            Else

                lblMaterial_head.Text = tlFensavo.Tl(3920)
                lblMaterial_head.Refresh()
                Application.DoEvents()

                'Updated with build 13.1.20
                'lblMaterials registrateds remaining quantities once everyting was sent in to the dirt_collector
                'Also needs to be handled so that a new cancelled activity will be added.
                'This job needs to be passed on to the dirt_collector ...
                'See if there a way first to see if the dirt_collector actually was online and what the amount was.
                'The dirt_collector needs to recalculate the rem_activity_qty_._._ => so that also unconfirmed activities, which in fact were processed (i.e. rem_activity_qty_._._  < activity_qty_._._) are included in the calculation ...

                If special_function166_status = "active" Then
                    ' SF166 takes precedence over the ERP choice. When it is active, all materials
                    ' of p_order_no are cancelled in one call and dsMaterials is not sent.
                    logg("btnMaterial_cancel_rem_qty_Click, making call to fensavo_perform_SF166_cancel_all_materials with p_order " & p_order_no, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    objws.fensavo_perform_SF166_cancel_all_materials(StrCompany_id, StrCompany_key, p_order_no)
                ElseIf UCase(strErp_system_used) = "PYRAMID" Then
                    'The dirt_collector is currently not aware of the cards where planned activities are completed, incomplete
                    objws.fensavo_create_material_cancellation_Pyramid_by_ds(StrCompany_id, StrCompany_key, strMachine_id, strErp_reporting_resource, dsMaterials)
                Else
                    ' Any ERP name other than PYRAMID goes here, compared case-insensitively
                    ' through UCase, including an empty name.
                    objws.fensavo_create_material_cancellation_Monitor_by_ds(StrCompany_id, StrCompany_key, strMachine_id, strErp_reporting_resource, dsMaterials)
                End If


            End If

        Catch ex As Exception
            logg("Errors occurred in btnMaterial_cancel_rem_qty, message : " & ex.Message & vbNewLine & "StackTrace : " & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            Me.btnMaterial_cancel_rem_qty.Enabled = True
            lblMaterial_head.Text = strBTN_Material_Head_Text
            lblMaterial_head.Refresh()
            Application.DoEvents()
        End Try
    End Sub

    ''' <summary>
    ''' Checks / unchecks settings for bolExtended_logging_enabled
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub chkExtended_logging_enabled_CheckedChanged(sender As Object, e As EventArgs) Handles chkExtended_logging_enabled.CheckedChanged
        ' Only Checked turns extended logging on. Unchecked and Indeterminate both turn it off.
        bolExtended_logging_enabled = IIf(chkExtended_logging_enabled.CheckState = CheckState.Checked, True, False)
    End Sub


    Private Sub tsbtnProcess_data_live_Click(sender As Object, e As EventArgs) Handles tsbtnProcess_data_live.Click
        'Added with build 16.1.95
        Dim frmFensavo_Process_data_live_MDI_form As New frmFensavo_Process_data_live_MDI

        Try
            With frmFensavo_Process_data_live_MDI_form
                .user = strMachine_id
                .Show()
            End With
        Catch ex As Exception
            logg("Errors occurred in frmeTouch, tsbtnProcess_data_live_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' The whole textbox content is written as one block, so the lines stay as typed, one service
    ''' address per line.
    ''' </summary>
    Private Sub btnLogin_save_backup_serverlist_Click(sender As Object, e As EventArgs) Handles btnLogin_save_backup_serverlist.Click
        'Modified version of btnLogin_save_serverlist_Click
        'Procedure will only handle a textfile named fensavo_backup_webservices_ini.txt.
        'Each line in the file will handle a single ws.
        Dim strFilename As String = Directory.GetCurrentDirectory() & "\fensavo_backup_webservices_ini.txt"

        Try
            ' The old file is deleted first because FileMode.OpenOrCreate does not truncate.
            ' Without the delete, an old list longer than the new text would leave its tail in the
            ' file.
            If File.Exists(Directory.GetCurrentDirectory() & "\fensavo_backup_webservices_ini.txt") Then
                File.Delete(Directory.GetCurrentDirectory() & "\fensavo_backup_webservices_ini.txt")
            End If

            ' The path follows the process working directory, so saving and loading must run with
            ' the same current directory to reach the same file.
            Dim fs As New FileStream(strFilename, FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.ReadWrite)
            Dim sw As New StreamWriter(fs)

            sw.WriteLine(txtLogin_backup_ws_servers.Text)
            sw.Close()
            sw.Dispose()
            ' Finished here 
        Catch ex As Exception
            logg("Errors occurred in btnLogin_save_backup_serverlist_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the whole file into the textbox unchanged. Each line in the file is one backup
    ''' service.
    ''' </summary>
    Public Sub load_backup_server_list()
        'Modified version of cboServer_DropDown
        'Procedure will only handle a textfile named fensavo_backup_webservices_ini.txt.
        'Each line in the file will handle a single ws.
        Dim strFilename As String
        strFilename = Directory.GetCurrentDirectory() & "\fensavo_backup_webservices_ini.txt"
        Try
            If File.Exists(Directory.GetCurrentDirectory() & "\fensavo_backup_webservices_ini.txt") Then
                'OK - the file exists, read what's stored in the file
                Dim sr As StreamReader
                Dim line As String

                sr = New StreamReader(strFilename)
                line = sr.ReadToEnd()

                txtLogin_backup_ws_servers.Text = line

                sr.Close()
                sr.Dispose()
            Else
                ' A missing file clears the textbox instead of keeping the previous text.
                txtLogin_backup_ws_servers.Text = ""
            End If


            ' Finished here 
        Catch ex As Exception
            logg("Errors occurred in load_backup_server_list, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#End Region


End Class
