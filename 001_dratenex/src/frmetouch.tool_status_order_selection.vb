' Handles the order tab and the stop-reason tab of the touch form. It draws tool-status images on
' panels and picture boxes, and splits dates into a date line and a time line. It records which
' running or planned order row the operator tapped and switches tabs for stop reporting. The click
' handlers take the row number from the last character of the clicked control's name and call
' clear_selection. They then copy that row from the parallel order arrays into the strLast_*
' fields and call set_running_order or set_planned_panel. The image routines read the shared
' special_function174_status and special_function197_status strings, and each running-order
' routine exits when the other routine's string is "active".
Imports DevExpress.XtraEditors
Imports VB = Microsoft.VisualBasic

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' When True, a stop-reason menu press on the stop history tab opens the full reason list
    ''' instead of editing the stop currently shown.
    ''' </summary>
    Public bolSF270_back_to_main_tab As Boolean

    'tab pOrder
    'Running orders
    Private r_part_description() As String
    ''' <summary>
    ''' Indexed by running row number, like r_cardno. The selected row's value is copied into
    ''' dblSF123_last_selected_recalc_factor.
    ''' </summary>
    Private r_alternative_unit2_recalc_factor() As Double
    Public r_part_type_id() As String


    'Planned orders
    Public p_part_type_id() As String


    ''' <summary>
    ''' Reset to False on every call to set_SF174_tool_status_running_order. It becomes True only
    ''' for status 1 while special function 174 is active and 197 is not.
    ''' </summary>
    Public bolShow_SF174_warning As Boolean
    ''' <summary>
    ''' Set back to False whenever a running or planned row is selected.
    ''' </summary>
    Public bolPrint_pallet_flag_from_historical_order As Boolean

    ''' <summary>
    ''' Cleared by clear_selection.
    ''' </summary>
    Public bolReload_history As Boolean

    ''' <summary>
    ''' Set to False each time a running order row is selected.
    ''' </summary>
    Public bolHide_scrap_good_qty_label As Boolean
    Public strLast_part_type_id_selected As String
    ''' <summary>
    ''' True once a running order is picked. It is set False as soon as a planned row with a numeric
    ''' name suffix is tapped, even if that row holds no data.
    ''' </summary>
    Public bolLast_card_no_selected_ok_to_report As Boolean

    'SF174
    Dim dblSF123_last_selected_recalc_factor As Double 'SF123 post deduction 


    ''' <summary>
    ''' Passed to stop_selected when the reason list is opened in history-edit mode.
    ''' </summary>
    Private dsStop_reason As DataSet
    Private bolApp_started As Boolean
    Private bolEdit_ongoing_stop As Boolean
    Private intOverride_machine_stopped_warning_counter As Integer
    ''' <summary>
    ''' While True, show_stop_reason_list_on_tab skips the setup-reason branch even when preparation
    ''' is on.
    ''' </summary>
    Private bolSUO As Boolean 'Show uncoded opportunity stops

    ''' <summary>
    ''' Reset to 0 by clear_selection.
    ''' </summary>
    Private intPallet_no As Integer
    Private bolStop_send As Boolean
    ''' <summary>
    ''' Only the exact value "active" switches the function on. Any other value, including Nothing,
    ''' counts as inactive in every comparison below.
    ''' </summary>
    Private special_function174_status As String
    Private special_function197_status As String
    Private bolUpdateUncodedStopWithText As Boolean

    ''' <summary>
    ''' Shows a tool-status image on a panel inside a TableLayoutPanel. While function 174 is
    ''' active, the panel is stretched, docked, bordered and spread over two columns, and the status
    ''' picks the image. Statuses 4 and 5 share imgSF174(2), and -999 uses imgSF174(6).
    ''' </summary>
    Private Sub set_SF174_tool_status(ByRef pnlPanel As Panel, ByRef tlpTable_layout_panel As TableLayoutPanel, iStatus As Integer)
        Try
            If special_function174_status = "active" Then
                pnlPanel.BackgroundImageLayout = ImageLayout.Stretch
                pnlPanel.Visible = True
                pnlPanel.Dock = DockStyle.Fill
                pnlPanel.BorderStyle = BorderStyle.FixedSingle
                ' Two columns let the status image cover the whole row. The inactive branch puts
                ' the span back to 1.
                tlpTable_layout_panel.SetColumnSpan(pnlPanel, 2)
                Select Case iStatus
                    Case -999 '99, error reading status, don't know status
                        pnlPanel.BackgroundImage = imgSF174(6)
                    Case 1 'Alarm tool life exceeded
                        pnlPanel.BackgroundImage = imgSF174(4)
                    Case 2 'Alarm quantity to low
                        pnlPanel.BackgroundImage = imgSF174(1)
                    Case 3 'Alarm no errors
                        pnlPanel.BackgroundImage = imgSF174(3)
                    Case 4 'Checked into tool database, production permitted
                        pnlPanel.BackgroundImage = imgSF174(2)
                    Case 5 'Tool active, production permitted
                        pnlPanel.BackgroundImage = imgSF174(2)
                    ' Any status not listed, including 0 and -1, hides the panel.
                    Case Else 'No info
                        pnlPanel.BackgroundImage = Nothing
                        pnlPanel.Visible = False
                End Select
            Else
                ' When inactive, only the span, image and border are reset. Visible and Dock keep
                ' whatever an earlier active call left.
                tlpTable_layout_panel.SetColumnSpan(pnlPanel, 1)
                pnlPanel.BackgroundImage = Nothing
                pnlPanel.BorderStyle = BorderStyle.None
            End If
            ' Refresh repaints at once instead of waiting for the next paint message.
            pnlPanel.Refresh()
        Catch ex As Exception
            logg("Errors occurred in set_SF174_tool_status, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Draws the running-order tool-ID image for function 197 through set_SF174_image. Nothing
    ''' changes while bolbgwLogging is True. If function 174 is active, only status -1 clears the
    ''' box and every other status leaves it as it is.
    ''' </summary>
    Private Sub set_SF197_status_running_order(iStatus As Integer, ByRef pbPic_box As PictureBox)
        If bolbgwLogging Then Exit Sub
        Try
            If special_function174_status = "active" Then 'SF174 prioritized
                If iStatus = -1 Then
                    set_SF174_image(Nothing, pbPic_box)
                End If
                Exit Sub
            End If
            If special_function197_status <> "active" Then 'Special function not active
                set_SF174_image(Nothing, pbPic_box)
                Exit Sub
            End If

            ' Made visible before the choice. For any status except 0 and 1, set_SF174_image hides
            ' the box again.
            pbPic_box.Visible = True
            Select Case iStatus
                Case 0  'Tool ID is ok
                    set_SF174_image(imgSF174(5), pbPic_box)
                Case 1  'Tool ID is not ok
                    set_SF174_image(imgSF174(3), pbPic_box)
                Case Else 'No info or error, set empty
                    set_SF174_image(Nothing, pbPic_box)
            End Select
        Catch ex As Exception
            logg("Errors occurred in set_SF197_status_running_order, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Shows the image and the box for a non-null image, and clears and hides the box for Nothing.
    ''' A call from a thread other than the control's own changes nothing, because the update is
    ''' dropped rather than marshalled.
    ''' </summary>
    Private Sub set_SF174_image(imgImage As Image, ByRef pbPic_box As PictureBox)
        If pbPic_box.InvokeRequired Then Exit Sub
        Try
            If Not IsNothing(imgImage) Then
                pbPic_box.BackgroundImage = imgImage
                pbPic_box.Visible = True
                pbPic_box.Refresh()
            Else
                pbPic_box.BackgroundImage = Nothing
                pbPic_box.Visible = False
            End If
            ' DoEvents pumps the message queue so the change paints at once. Queued clicks and
            ' timer ticks can run inside this call.
            Application.DoEvents()
        Catch ex As Exception
            logg("Exception occurred in set_SF174_image [no delegate], invoke.required [" & pbPic_box.InvokeRequired.ToString & "], message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Same status-to-image mapping as set_SF174_tool_status, but on a picture box and without
    ''' touching any layout. It also raises bolShow_SF174_warning for status 1. The warning flag is
    ''' cleared first, so it also ends False whenever the routine exits early.
    ''' </summary>
    Private Sub set_SF174_tool_status_running_order(iStatus As Integer, ByRef pbPic_box As PictureBox)
        Try
            bolShow_SF174_warning = False
            If special_function197_status = "active" Then Exit Sub 'SF197 prioritized
            If special_function174_status <> "active" Then
                pbPic_box.BackgroundImage = Nothing
                pbPic_box.Visible = False
                Exit Sub
            End If

            pbPic_box.Visible = True
            Select Case iStatus
                Case -999 '99, error reading status, don't know status
                    pbPic_box.BackgroundImage = imgSF174(6)
                Case 1 'Alarm tool life exceeded
                    pbPic_box.BackgroundImage = imgSF174(4)
                    bolShow_SF174_warning = True
                Case 2 'Alarm quantity to low
                    pbPic_box.BackgroundImage = imgSF174(1)
                Case 3 'Alarm no errors
                    pbPic_box.BackgroundImage = imgSF174(3)
                Case 4 'Checked into tool database, production permitted
                    pbPic_box.BackgroundImage = imgSF174(2)
                Case 5 'Tool active, production permitted
                    pbPic_box.BackgroundImage = imgSF174(2)
                Case Else 'No info
                    pbPic_box.BackgroundImage = Nothing
                    pbPic_box.Visible = False
            End Select
            ' Keeps the image on top of sibling controls that overlap it.
            pbPic_box.BringToFront()
        Catch ex As Exception
            logg("Errors occurred in set_SF174_tool_status_running_order, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Gives the date as yyyy-MM-dd, then a line break, then the time as HH:mm. Seconds are
    ''' dropped. A string that IsDate rejects, or any exception, gives "".
    ''' </summary>
    Private Function SF152_format(strDate As String) As String
        Try
            If IsDate(strDate) Then
                Return SF152_format_first_part(strDate) & vbNewLine & SF152_format_second_part(strDate)
            Else
                Return ""
            End If
        Catch ex As Exception
            logg("Errors occurred in SF152_format, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return ""
    End Function
    Private Function SF152_format_first_part(strDate As String) As String
        Try
            If IsDate(strDate) Then
                ' The fixed 19-character pattern puts the date in characters 0 to 9.
                Return Format(CDate(strDate), "yyyy-MM-dd HH:mm:ss").Substring(0, 10)
            Else
                Return ""
            End If
        Catch ex As Exception
            logg("Errors occurred in SF152_format_first_part, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return ""
    End Function
    Private Function SF152_format_second_part(strDate As String) As String
        Try
            If IsDate(strDate) Then
                ' Start index 11 skips the date and the space, and length 5 keeps hours and
                ' minutes only.
                Return Format(CDate(strDate), "yyyy-MM-dd HH:mm:ss").Substring(11, 5)
            Else
                Return ""
            End If
        Catch ex As Exception
            logg("Errors occurred in SF152_format_second_part, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Lets other code select a running order as if the operator had tapped it. The sender must
    ''' expose a Name that ends in a digit.
    ''' </summary>
    Public Sub set_running_order_externally(sender As Object, e As EventArgs)
        Try
            set_running_order_Click(sender, e)
        Catch ex As Exception
            logg("Errors occurred in frmeTouch, set_running_order_externally, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Selects running order row 1 or 2. The row comes from the sender's name, for example
    ''' r_porder_2 gives 2 and lblRun_goods1 gives 1. sender.name is resolved late-bound at run
    ''' time.
    ''' </summary>
    Public Sub set_running_order_Click(sender As Object, e As EventArgs) Handles ro_Panel1.Click, ro_panel2.Click,
        lblRun_op2.Click, lblRun_op1.Click, lblRun_rapp2.Click, lblRun_rapp1.Click, lblRun_location2.Click, lblRun_location1.Click,
        lblRun_goods1.Click, r_porder_1.Click, r_partno_1.Click, r_planqty_1.Click, r_runqty_1.Click, r_scrapqty_1.Click, lblRun_goods2.Click,
        r_porder_2.Click, r_partno_2.Click, r_planqty_2.Click, r_runqty_2.Click, r_scrapqty_2.Click, r_remainingqty_1.Click, r_remainingqty_2.Click
        Dim intClicked_order_no As Integer

        Try
            ' The timer is re-enabled at the end of the Try and on the row bounds exit, so an
            ' earlier exit or an exception leaves clear_selectio disabled.
            Me.clear_selectio.Enabled = False

            If IsNumeric(VB.Right(sender.name, 1)) Then
                intClicked_order_no = CInt(VB.Right(sender.name, 1))
            Else
                Exit Sub
            End If

            ' No running orders loaded, so there is nothing to select.
            If IsNothing(r_cardno) Then Exit Sub
            ' The arrays are indexed directly by row number. For example, if r_cardno has UBound 1
            ' and row 2 is tapped, the handler exits here with the timer re-enabled.
            If intClicked_order_no > UBound(r_cardno) Then
                Me.clear_selectio.Enabled = True
                Exit Sub
            End If

            If sender.name <> "" Then
                ' Clearing first resets the panel colours and the old selection fields before the
                ' new row's values are written. It also sets intLast_p_order_selected to -1.
                clear_selection()
                selected_running = intClicked_order_no
                strLast_part_no_selected = r_part_no(intClicked_order_no)
                strLast_part_desc_selected = r_part_description(intClicked_order_no)
                strLast_card_no_selected = r_cardno(intClicked_order_no)
                strLast_wo_selected = r_porder(intClicked_order_no)
                strLast_op_selected = r_op_number(intClicked_order_no)
                strLast_part_type_id_selected = r_part_type_id(intClicked_order_no).ToString
                strLast_ManufactOrderLineNo = r_ManufactOrderLineNo(intClicked_order_no).ToString
                strlast_tool_id_selected = r_tool_id(intClicked_order_no).ToString

                ' A DBNull last-operation value is treated as False.
                bolLast_last_op_selected = IIf(IsDBNull(r_last_op(intClicked_order_no)), False, r_last_op(intClicked_order_no))

                bolLast_card_no_selected_ok_to_report = True

                dblSF123_last_selected_recalc_factor = r_alternative_unit2_recalc_factor(intClicked_order_no)

                ' If p_order_no does not parse, TryParse writes 0 into intLast_p_order_selected,
                ' so the -1 from clear_selection does not survive.
                Integer.TryParse(p_order_no, intLast_p_order_selected) 'Last p_order selected
                bolPrint_pallet_flag_from_historical_order = False
                bolHide_scrap_good_qty_label = False

                ' Runs only after every strLast_* field and flag above has been filled from the
                ' chosen row.
                set_running_order() 'Set selected running order
            End If

            Me.clear_selectio.Enabled = True

            ' The material grid is reloaded after the timer is back on, and only when function 129
            ' is active.
            If special_function129_status = "active" Then
                reload_sf129_material_grid()
            End If
        Catch ex As Exception
            logg("Error set_running_order_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Resets the selection fields, the row indexes, the pallet number and the history-reload flag,
    ''' and repaints all seven order panels WhiteSmoke. strLast_ManufactOrderLineNo,
    ''' strlast_tool_id_selected and bolLast_last_op_selected are not touched; they keep their
    ''' values until the next selection overwrites them.
    ''' </summary>
    Private Sub clear_selection()
        'Clear any kind of selections
        selected_running = 0
        selected_planned = 0

        strLast_card_no_selected = ""
        strLast_op_selected = ""
        strLast_wo_selected = ""
        strLast_part_no_selected = ""
        strLast_part_desc_selected = ""
        strLast_part_type_id_selected = ""

        selected_planned = 0
        selected_running = 0

        'SF83
        intPallet_no = 0

        ' Cleared together with the selection, so any history reload request does not outlive the
        ' selected order.
        bolReload_history = False

        'Pallet in coded stop, last p_order with starttime selected
        intLast_p_order_selected = -1

        'Also clear running and planned order marks for all orders
        po_panel1.BackColor = Color.WhiteSmoke
        po_Panel2.BackColor = Color.WhiteSmoke
        po_Panel3.BackColor = Color.WhiteSmoke
        po_Panel4.BackColor = Color.WhiteSmoke
        po_panel5.BackColor = Color.WhiteSmoke
        ' A running panel left WhiteSmoke here is not Green, so verify_order_produced_qty may
        ' later paint ro_Panel1 red.
        ro_Panel1.BackColor = Color.WhiteSmoke
        ro_panel2.BackColor = Color.WhiteSmoke
    End Sub
    ''' <summary>
    ''' Selects one of five planned-order slots on screen. Slot n maps to array index n +
    ''' first_planned_order - 1. For example, with first_planned_order 3, slot 2 reads index 4.
    ''' </summary>
    Private Sub set_planned_order_Click(sender As Object, e As EventArgs) Handles p_plan_start_1.Click, p_plan_start_2.Click,
        p_plan_start_3.Click, p_plan_start_4.Click, p_plan_start_5.Click,
        po_panel1.Click, po_Panel2.Click, po_Panel3.Click, po_Panel4.Click, po_panel5.Click, p_porder_4.Click,
        lblPlan_goods1.Click, lblPlan_goods2.Click, lblPlan_goods3.Click, lblPlan_goods4.Click, lblPlan_goods5.Click,
        p_partno_1.Click, p_planqty_1.Click, p_porder_1.Click,
        p_partno_2.Click, p_planqty_2.Click, p_porder_2.Click,
        p_partno_3.Click, p_planqty_3.Click, p_porder_3.Click,
        p_partno_4.Click, p_planqty_4.Click,
        p_partno_5.Click, p_planqty_5.Click, p_porder_5.Click,
        lblPlan_rapp1.Click, lblPlan_rapp2.Click, lblPlan_rapp3.Click, lblPlan_rapp5.Click,
        imgOrder_pl_material1.Click, imgOrder_pl_material2.Click, imgOrder_pl_material3.Click, imgOrder_pl_material4.Click, imgOrder_pl_material5.Click,
        lblPlan_op1.Click, lblPlan_op2.Click, lblPlan_op3.Click, lblPlan_op4.Click, lblPlan_op5.Click

        Dim intClicked_order_no As Integer
        Try
            Me.clear_selectio.Enabled = False
            If IsNumeric(VB.Right(sender.name, 1)) Then
                intClicked_order_no = CInt(VB.Right(sender.name, 1))
                ' Both are cleared before the bounds check, so tapping an empty slot still drops
                ' any running-order selection.
                bolLast_card_no_selected_ok_to_report = False
                Me.selected_running = 0
            Else
                Exit Sub
            End If

            ' Slots past the loaded planned data end the handler with no selection change beyond
            ' the two resets above.
            If intClicked_order_no + first_planned_order - 1 > UBound(p_cardno) Then Exit Sub 'Not set with data

            If sender.name <> "" Then
                'Only set p-orders, r-row row #1 can be p_orders
                clear_selection()
                selected_planned = intClicked_order_no
                strLast_part_no_selected = p_part_no(intClicked_order_no + first_planned_order - 1)
                strLast_part_desc_selected = p_part_description(intClicked_order_no + first_planned_order - 1)
                strLast_card_no_selected = p_cardno(intClicked_order_no + first_planned_order - 1)
                strLast_wo_selected = p_porder(intClicked_order_no + first_planned_order - 1)
                strLast_op_selected = p_op_number(intClicked_order_no + first_planned_order - 1)
                strLast_part_type_id_selected = p_part_type_id(intClicked_order_no + first_planned_order - 1)
                strLast_ManufactOrderLineNo = p_ManufactOrderLineNo(intClicked_order_no + first_planned_order - 1)

                bolLast_last_op_selected = IIf(IsDBNull(p_last_op(intClicked_order_no + first_planned_order - 1)), False, p_last_op(intClicked_order_no + first_planned_order - 1))

                'Must have tool id
                strlast_tool_id_selected = p_tool_id(intClicked_order_no + first_planned_order - 1)

                ' A planned selection never carries a p_order number, so the value is always -1
                ' here.
                intLast_p_order_selected = -1
                bolPrint_pallet_flag_from_historical_order = False

                set_planned_panel()
            End If
            Me.clear_selectio.Enabled = True
        Catch ex As Exception
            logg("Error set_planned_order_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Paints ro_Panel1 red when it is not Green, iMark_order_red_percentage is non-zero, plan
    ''' quantity is above 0, and produced over plan exceeds the percentage divided by 100. Both
    ''' quantities go through SF58_format first. For example, formatted values 115 over 100 give
    ''' 1.15, which exceeds 1.10 for a percentage of 110. Any exception is swallowed without
    ''' logging.
    ''' </summary>
    Private Sub verify_order_produced_qty()
        Try
            If ro_Panel1.BackColor <> Color.Green Then
                If iMark_order_red_percentage <> 0 Then 'SF202, mark as red if order is completed with > X% produced from plan qty
                    If Val(r_planqty_1.Text) > 0 And (SF58_format(Val(lbl_prod_qty_order.Text), True) / SF58_format(Val(r_planqty_1.Text), True)) > (iMark_order_red_percentage / 100) Then
                        ro_Panel1.BackColor = Color.Red
                    End If
                End If
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Ticks before bolApp_started is True do nothing, so order data is not fetched during
    ''' start-up.
    ''' </summary>
    Public Sub verify_orders_Tick(sender As Object, e As System.EventArgs) Handles tmrVerify_orders.Tick
        If Not bolApp_started Then Exit Sub
        update_planned_and_running_orders() 'Get new data and update screen
    End Sub

    ''' <summary>
    ''' Clears the scrap, history, pallet, running-order-choice and stop-group mode flags, restarts
    ''' tmrControl and switches to the order tab. back_to_main_tab is off during the switch and is
    ''' turned on again in Finally, even if an exception is swallowed.
    ''' </summary>
    Private Sub p_order_menu_Click(sender As System.Object, e As System.EventArgs) Handles p_order_menu.Click
        Try
            intOverride_machine_stopped_warning_counter = 5 'Used and set by tmrControl
            Me.back_to_main_tab.Enabled = False
            tmrUpdate_overview.Enabled = False
            bolEnter_scrap = False
            bolScrap_history = False
            bolHistory = False
            bolPallet = False
            ' Turning a WinForms timer off and on again restarts its interval from now.
            tmrControl.Enabled = False
            tmrControl.Enabled = True
            bolChoose_running_orders = False
            bolStopreason_by_group_show = False

            tabeTouch.SelectTab(tabpOrder)
        Catch
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub


    'tab pReport_stop_reason
    Private Sub stop_reason_menu_Click(sender As System.Object, e As System.EventArgs) Handles stop_reason_menu.Click
        Try
            ' On the stop history tab, the menu edits the shown stop directly unless
            ' bolSF270_back_to_main_tab is set.
            If tabeTouch.SelectedTab.Name = tabpStop_reason_history.Name And Not bolSF270_back_to_main_tab Then 'Current shown report
                btnStop_reason_edit.PerformClick() 'Edit current stop reason without going to history
                Exit Sub
            Else
                ' From the stop warning tab, the menu goes straight to writing the stop reason
                ' through lblSuo_Click.
                If strWarning = "Stop" And tabeTouch.SelectedTab.Name = "tabpWarning" Then 'Go from stop, manual stop or normal stop - SF114, ändra inskrivning 
                    lblSuo_Click(Nothing, Nothing) 'Write stop reason
                    Application.DoEvents()
                    Exit Sub
                End If
            End If
            Me.back_to_main_tab.Enabled = False
            ' With bolStop_reason_history_edit and bolSUO both False, the tab chosen next depends
            ' only on strPrepare_status and bolStopreason_by_group.
            bolUpdateUncodedStopWithText = False
            Me.bolStop_reason_history_edit = False
            Me.bolEdit_ongoing_stop = True 'Only fetch data for ongoing stop
            Me.bolSUO = False

            show_stop_reason_list_on_tab() 'Default machine stopped, strMachine_id, set at beginning of show_stop_reason_list_on_tab
        Catch
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Loads the stop reasons for the given machine, or for strMachine_id when the argument is
    ''' empty. It then shows one of three screens: setup reasons when preparation is "on" outside
    ''' history edit and bolSUO, the stop-reason group tab when grouping is enabled, and the plain
    ''' reason list otherwise.
    ''' </summary>
    Private Sub show_stop_reason_list_on_tab(Optional srMachine_id As String = "")
        Try
            If srMachine_id = "" Then srMachine_id = strMachine_id
            Call load_stop_reasons(srMachine_id)
            Me.lblStop_reason_caption.Text = tlFensavo.Tl(614) & "  - " & strMachine_id
            If bolStop_reason_history_edit Then
                ' The description labels are shown only when stop_selected returns 1. For any
                ' other result they keep their current visibility.
                If stop_selected(dsStop_reason) = 1 Then 'Set description and show it
                    Me.lblStop_reason_desc_start.Visible = True
                    Me.lblStop_reason_desc_stopp.Visible = True
                    Me.lblStop_reason_desc_time.Visible = True
                    Me.lblStop_reason_description.Visible = True
                    Me.lblStop_reason_description_caption.Visible = True
                End If
            Else
                Me.lblStop_reason_desc_start.Visible = False
                Me.lblStop_reason_desc_stopp.Visible = False
                Me.lblStop_reason_desc_time.Visible = False
                Me.lblStop_reason_description.Visible = False
                Me.lblStop_reason_description_caption.Visible = False
            End If
            bolPallet = False
            bolStop_send = False
            bolScrap_history = False
            bolHistory = False
            bolEnter_scrap = False
            Me.back_to_main_tab.Enabled = False
            tmrControl.Enabled = False
            tmrControl.Enabled = True
            lblStop_reason_caption.Text = tlFensavo.Tl(614)
            lstSelect_stop_reason.SelectedIndex = -1

            ' The setup-reason screen is used only when preparation is "on", history edit is off
            ' and bolSUO is False.
            If strPrepare_status = "on" And Not Me.bolStop_reason_history_edit And Not bolSUO Then 'Setup reason lub - select codes from table lubsetup_stop_reasons
                update_setup_time_screen()
                lstStopreason_group.SelectedIndex = -1
                tabeTouch.SelectTab(tabpReport_stop_reason)

            Else
                If bolStopreason_by_group Then 'Stopreason group is active (SF110)
                    bolStopreason_by_group_show = True

                    update_stopreason_group_screen(srMachine_id)
                    lstStopreason_group.SelectedIndex = -1
                    tabeTouch.SelectTab(tabpStopreason_group)
                Else
                    bolStopreason_by_group_show = False
                    update_stop_reasons_list_screen() 'Set stop reasons and their descriptions
                    tabeTouch.SelectTab(tabpReport_stop_reason)
                End If
            End If
        Catch
        Finally
            back_to_main_tab.Enabled = True
        End Try
        ' Runs after the Try, so the overview timer is stopped even when an exception was
        ' swallowed above.
        tmrUpdate_overview.Enabled = False
    End Sub

    ''' <summary>
    ''' Moves the list selection down by one. An empty list does nothing, no selection jumps to the
    ''' first item, and the last item stays selected. For example, with 3 items, index 2 stays 2.
    ''' </summary>
    Private Sub btnStop_reason_down_Click(sender As System.Object, e As System.EventArgs) Handles btnStop_reason_down.Click
        Dim selected_index As Integer = lstSelect_stop_reason.SelectedIndex
        Dim list_items As Integer = lstSelect_stop_reason.Items.Count
        If list_items = 0 Then Exit Sub
        If selected_index = -1 Then
            lstSelect_stop_reason.SelectedIndex = 0
        ElseIf selected_index < list_items - 1 Then
            lstSelect_stop_reason.SelectedIndex = selected_index + 1
        End If
    End Sub

End Class
