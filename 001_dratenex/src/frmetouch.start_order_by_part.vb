' Runs the touch-screen flow for starting a production order by typing a part number and
' quantities instead of picking a planned order. The on-screen keypad writes into whichever text
' box last set strFokus. The start button validates the entries, optionally waits for a location
' choice and an employee card number, then calls start_order_by_part. That method packs everything
' into one semicolon-separated record and sends it to the web service, then refreshes the
' running-order state. Form-level fields such as iLocations_start_by_part, bolStart_by_part,
' strSF89_choice and strLast_order_started_by carry state between the handlers. The file also
' holds a timer that periodically launches the first-piece background worker, and the completion
' handling for the collector hello worker.
Imports Microsoft.VisualBasic.PowerPacks
Imports System.IO.Ports
Imports System.Configuration
Imports System.ComponentModel
Imports System.Web.Services.Protocols
Imports Microsoft.Office.Interop
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraSpreadsheet.Menu
Imports DevExpress.XtraBars
Imports System.Web.Script.Serialization
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.DataAccess.Generic
Imports OpcLabs.EasyOpc
Imports MQTTnet.Client.Connecting

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Hides the quantity entry boxes and the operation, planned-time, speed, description and
    ''' capacity-factor labels; the part number and work order boxes stay visible.
    ''' </summary>
    Private Sub hide_start_order_by_parts_controls()
        lblStart_order_by_parts_quantity.Visible = False
        txtStart_order_by_parts_quantity.Visible = False
        lblStart_order_by_parts_quantity_per_cycle.Visible = False
        txtStart_order_by_parts_quantity_per_cycle.Visible = False
        lblStart_order_by_parts_op_no.Visible = False
        lblStart_order_by_parts_op_no_text.Visible = False
        lblStart_order_by_parts_op_name.Visible = False
        lblStart_order_by_parts_op_name_text.Visible = False
        lblStart_order_by_parts_planned_setup_time.Visible = False
        lblStart_order_by_parts_planned_setup_time_text.Visible = False
        lblStart_order_by_parts_planned_unit_time.Visible = False
        lblStart_order_by_parts_planned_unit_time_text.Visible = False
        lblStart_order_by_parts_planned_speed.Visible = False
        lblStart_order_by_parts_planned_speed_text.Visible = False
        lblStart_order_by_parts_part_description.Visible = False
        lblStart_order_by_parts_part_description_text.Visible = False
        lblStart_order_by_parts_capacity_factor_text.Visible = False
    End Sub

    ''' <summary>
    ''' Leaves the tab without starting anything. Switching clear_selectio off and then on makes it
    ''' start again from the beginning instead of keeping its current running state.
    ''' </summary>
    Private Sub btnStart_order_by_parts_cancel_Click(sender As Object, e As EventArgs) Handles btnStart_order_by_parts_cancel.Click
        show_tab(False)
        clear_selectio.Enabled = False
        clear_selectio.Enabled = True
        back_to_main_tab.Enabled = True
    End Sub


    ''' <summary>
    ''' Shared handler for all ten digit buttons. It appends the pressed button's caption to the box
    ''' named by strFokus. An unrecognised focus value is reset to "" and the digit is dropped.
    ''' </summary>
    Private Sub btnStart_order_by_parts_numbers_Click(sender As Object, e As EventArgs) Handles btnStart_order_by_parts_0.Click, btnStart_order_by_parts_1.Click, btnStart_order_by_parts_2.Click, btnStart_order_by_parts_3.Click, btnStart_order_by_parts_4.Click, btnStart_order_by_parts_5.Click, btnStart_order_by_parts_6.Click, btnStart_order_by_parts_7.Click, btnStart_order_by_parts_8.Click, btnStart_order_by_parts_9.Click
        Select Case strFokus
            Case "Part no"
                txtStart_order_by_parts_part_no.Text = txtStart_order_by_parts_part_no.Text & sender.text
            Case "Quantity order"
                txtStart_order_by_parts_quantity.Text = txtStart_order_by_parts_quantity.Text & sender.text
            Case "Quantity per cycle"
                txtStart_order_by_parts_quantity_per_cycle.Text = txtStart_order_by_parts_quantity_per_cycle.Text & sender.text
            Case "work_order_no"
                txtStart_order_by_parts_workorder.Text = txtStart_order_by_parts_workorder.Text & sender.text
            Case "cycle_factor"
                txtStart_orders_by_parts_SF180_cycle_factor.Text = txtStart_orders_by_parts_SF180_cycle_factor.Text & sender.text
            Case Else
                strFokus = ""
        End Select
    End Sub

    ''' <summary>
    ''' Appends a literal "." to the focused box. No check stops a second dot, so the quantity boxes
    ''' can hold text that StringToDouble later fails to parse.
    ''' </summary>
    Private Sub btnStart_order_by_parts_dot_Click(sender As Object, e As EventArgs) Handles btnStart_order_by_parts_dot.Click
        Select Case strFokus
            Case "Part no"
                txtStart_order_by_parts_part_no.Text = txtStart_order_by_parts_part_no.Text & "."
            Case "Quantity order"
                txtStart_order_by_parts_quantity.Text = txtStart_order_by_parts_quantity.Text & "."
            Case "Quantity per cycle"
                txtStart_order_by_parts_quantity_per_cycle.Text = txtStart_order_by_parts_quantity_per_cycle.Text & "."
            Case "work_order_no"
                txtStart_order_by_parts_workorder.Text = txtStart_order_by_parts_workorder.Text & "."
            Case "cycle_factor"
                txtStart_orders_by_parts_SF180_cycle_factor.Text = txtStart_orders_by_parts_SF180_cycle_factor.Text & "."
            Case Else
                strFokus = ""
        End Select
    End Sub

    ''' <summary>
    ''' Empties only the focused box. Unlike the digit and dot handlers it has no Else branch, so an
    ''' unknown strFokus is left unchanged.
    ''' </summary>
    Private Sub btnStart_order_by_parts_clear_Click(sender As Object, e As EventArgs) Handles btnStart_order_by_parts_clear.Click
        Select Case strFokus
            Case "Part no"
                txtStart_order_by_parts_part_no.Text = ""
            Case "Quantity order"
                txtStart_order_by_parts_quantity.Text = ""
            Case "Quantity per cycle"
                txtStart_order_by_parts_quantity_per_cycle.Text = ""
            Case "work_order_no"
                txtStart_order_by_parts_workorder.Text = ""
            Case "cycle_factor"
                txtStart_orders_by_parts_SF180_cycle_factor.Text = ""
        End Select
    End Sub

    ' Logic for starting an order by entering part number and quantity
    Private Sub btnStart_order_by_parts_start_Click(sender As Object, e As EventArgs) Handles btnStart_order_by_parts_start.Click
        Dim dblQuantity_order As Double
        Dim dblQuantity_per_cycle As Double
        Dim strPart_no As String
        Dim strPart_description As String
        Dim intOp_no As Integer
        Dim strOp_name As String
        Dim dblPlanned_setup_time As Double
        Dim dblPlanned_unit_time As Double
        Dim dblPlanned_speed As Double
        Dim capacity_factor As Double
        Dim bolAnd_set_running_order As Boolean = False

        Dim iCycle_factor_ws As Integer = 0
        Try
            ' Disabled to block a second start while this one runs. The Finally block re-enables
            ' it on every path, including each early Exit Sub.
            btnStart_order_by_parts_start.Enabled = False
            ' An empty operation label means no operation has been resolved for the part yet, so
            ' there is nothing to start.
            If Trim(lblStart_order_by_parts_op_no_text.Text) = "" Then
                MsgBox(tlFensavo.Tl(4765), MsgBoxStyle.Critical, "Fensavo - eTouch")
                Exit Sub
            End If
            If Not verify_part(Trim(txtStart_order_by_parts_part_no.Text)) Then Exit Sub
            If Trim(txtStart_order_by_parts_part_no.Text) = "" Then
                MsgBox(tlFensavo.Tl(474), MsgBoxStyle.Critical, "Fensavo - eTouch")
                Exit Sub
            End If
            ' When function 83 is active, a work order number is required; start_order_by_part
            ' later writes this same box into the record.
            If special_function83_status = "active" And Len(Trim(txtStart_order_by_parts_workorder.Text)) = 0 Then
                MsgBox(tlFensavo.Tl(2289), MsgBoxStyle.Critical, "Fensavo eTouch")
                Exit Sub
            End If

            ' The cycle factor must be numeric, a whole number and above zero. For example "2.5"
            ' fails the integer test, "-3" passes it but fails the <= 0 test, and "4" is accepted
            ' as 4.
            If special_function180_status = "active" Then
                If Not IsNumeric(txtStart_orders_by_parts_SF180_cycle_factor.Text) Then
                    MsgBox(tlFensavo.Tl(4109), MsgBoxStyle.Critical, StrApp)
                    Exit Sub
                Else
                    If Not string_is_integer(txtStart_orders_by_parts_SF180_cycle_factor.Text) Then
                        MsgBox(tlFensavo.Tl(4109), MsgBoxStyle.Critical, StrApp)
                        Exit Sub
                    End If
                    iCycle_factor_ws = txtStart_orders_by_parts_SF180_cycle_factor.Text
                    If CDbl(txtStart_orders_by_parts_SF180_cycle_factor.Text) <= 0 Then
                        MsgBox(tlFensavo.Tl(4109), MsgBoxStyle.Critical, StrApp)
                        Exit Sub
                    End If
                End If
            End If

            ' Cleared before each start so an earlier choice cannot leak into this record. Without
            ' function 89 it is fixed at "0", which is the value written into the record.
            strSF89_choice = ""

            If special_function89_status = "active" Then
                Dim frmSF89_invoke As New frmSF89
                frmSF89_invoke.ShowDialog()
            Else
                strSF89_choice = "0"
            End If


            ' With more than one location, this loop pumps UI messages and keeps the location tab
            ' selected until iLocations_start_by_part becomes non-zero or bolStart_by_part is
            ' cleared. If the flag is cleared, the start is abandoned.
            bolStart_by_part = True
            iLocations_start_by_part = 0
            If intLocations > 1 Then
                load_locations()
                enable_locations()

                While iLocations_start_by_part = 0 And bolStart_by_part
                    If tabeTouch.SelectedTab.Name <> "tabpStart_order_location" Then
                        tabeTouch.SelectTab(tabpStart_order_location)
                    End If
                    Application.DoEvents()
                End While
                If bolStart_by_part = False Then
                    Exit Sub
                End If
            Else
                iLocations_start_by_part = 0
            End If

            ' Reset so that later location selections are no longer treated as part of this start.
            bolStart_by_part = False

            If BolProxy Then objws = webservicelocal_proxy()

            ' A parse failure becomes -1, so the > 0 test below rejects it just like an entry of
            ' "0".
            Try
                dblQuantity_order = StringToDouble(txtStart_order_by_parts_quantity.Text)
            Catch ex As Exception
                dblQuantity_order = -1
            End Try
            Try
                dblQuantity_per_cycle = StringToDouble(txtStart_order_by_parts_quantity_per_cycle.Text)
            Catch ex As Exception
                dblQuantity_per_cycle = -1
            End Try
            If dblQuantity_order > 0 And dblQuantity_per_cycle > 0 Then
                ' Start order by part
                strPart_no = txtStart_order_by_parts_part_no.Text
                strPart_description = lblStart_order_by_parts_part_description_text.Text
                ' IIf evaluates both branches and the numeric label text is converted implicitly.
                ' For example "20" becomes 20, while any non-numeric text gives -999.
                intOp_no = IIf(IsNumeric(lblStart_order_by_parts_op_no_text.Text), lblStart_order_by_parts_op_no_text.Text, -999)
                strOp_name = Trim(lblStart_order_by_parts_op_name_text.Text)
                dblPlanned_setup_time = IIf(IsNumeric(lblStart_order_by_parts_planned_setup_time_text.Text), lblStart_order_by_parts_planned_setup_time_text.Text, 0)
                dblPlanned_unit_time = IIf(IsNumeric(lblStart_order_by_parts_planned_unit_time_text.Text), lblStart_order_by_parts_planned_unit_time_text.Text, 0)
                dblPlanned_speed = IIf(IsNumeric(lblStart_order_by_parts_planned_speed_text.Text), lblStart_order_by_parts_planned_speed_text.Text, 0)
                ' Missing planned times and speed default to 0, but the capacity factor defaults
                ' to 1.
                capacity_factor = IIf(IsNumeric(lblStart_order_by_parts_capacity_factor_text.Text), lblStart_order_by_parts_capacity_factor_text.Text, 1)

                ' The card prompt repeats until it is satisfied. With connection type "1", the
                ' entered number must match an employee returned by the web service, and a miss
                ' shows a message and asks again. With any other type, any non-blank entry is
                ' accepted.
                If special_function26_status = "active" Then
                    If special_function26_status = "active" Then
                        Dim cardNo As String = ""
                        Dim dsEmp As New DataSet
                        If strErp_connection_type = "1" Then
                            While bolAnd_set_running_order = False
                                Dim frmInput As New frmKeyboard
                                frmInput.show_input_form(cardNo, "tabpInput_long_text", tlFensavo, , , 50, "Fensavo - eTouch", "Ange anställningsID", , , Nothing, , , , , , , , , , , IIf(special_function209_status = "active", True, False))
                                If strErp_connection_type = "1" Or strErp_connection_type = "3" Then
                                    dsEmp = objws.fensavo_get_employee_signed_in_15_2_164(StrCompany_id, StrCompany_key, Trim(cardNo), strErp_connection_type)
                                    If Not IsNothing(dsEmp) AndAlso dsEmp.Tables(0).Rows.Count > 0 Then
                                        bolAnd_set_running_order = True
                                        Exit While
                                    Else ' User does not excists in Masterdata (ERP)
                                        MsgBox(tlFensavo.Tl(3563).Replace("[-]", "[" & cardNo & "]"), 0, tlFensavo.Tl(1494))
                                        bolAnd_set_running_order = False
                                    End If
                                End If
                            End While
                        Else
                            While bolAnd_set_running_order = False
                                Dim frmInput As New frmKeyboard
                                frmInput.show_input_form(cardNo, "tabpInput_long_text", tlFensavo, , , 50, "Fensavo - eTouch", tlFensavo.Tl(3738), , , Nothing, , , , , , , , , , , IIf(special_function209_status = "active", True, False))

                                If Len(Trim(cardNo)) > 0 Then
                                    bolAnd_set_running_order = True
                                    Exit While
                                Else ' No employee number entered
                                    MsgBox("Ange anställningsnummer.", 0, "Ej angivet anställningsnummer.")
                                    bolAnd_set_running_order = False
                                End If
                            End While
                        End If
                        ' Kept until fensavo_set_order_started_by succeeds after the start, and
                        ' cleared only then. A failed call leaves it set for the next start.
                        strLast_order_started_by = cardNo
                    End If
                End If

                ' When function 180 is inactive, iCycle_factor_ws is still 0, and that 0 is passed
                ' rather than the parameter's default of 1.
                start_order_by_part(strPart_no, strPart_description, intOp_no, strOp_name, dblPlanned_setup_time, dblPlanned_unit_time, dblPlanned_speed, dblQuantity_per_cycle, dblQuantity_order, capacity_factor, iCycle_factor_ws, IIf(chkGold_part.Checked, True, False))

                show_tab(False)

            Else
                MsgBox(tlFensavo.Tl(1211) + tlFensavo.Tl(1212) + " 0!", 0, tlFensavo.Tl(473))
                Exit Sub
            End If
        Catch ex As Exception
            logg("errors occurred in btnStart_order_by_parts_start, message : " & ex.Message)
        Finally
            btnStart_order_by_parts_start.Enabled = True
        End Try


        ' Runs after the Try completes or after a caught exception. Any Exit Sub inside the Try
        ' skips this call, although the Finally block still runs.
        after_start_work_order()
    End Sub

    Private Sub txtStart_order_by_parts_part_no_GotFocus(sender As Object, e As EventArgs) Handles txtStart_order_by_parts_part_no.GotFocus
        strFokus = "Part no"
    End Sub

    Private Sub txtStart_order_by_parts_quantity_GotFocus(sender As Object, e As EventArgs) Handles txtStart_order_by_parts_quantity.GotFocus
        strFokus = "Quantity order"
    End Sub

    Private Sub txtStart_order_by_parts_quantity_per_cycle_GotFocus(sender As Object, e As EventArgs) Handles txtStart_order_by_parts_quantity_per_cycle.GotFocus
        strFokus = "Quantity per cycle"
    End Sub

    ''' <summary>
    ''' Builds the start record, refuses to start when single-order mode already shows a running
    ''' order, and sends the record with a longer web service timeout. On "OK" it refreshes running
    ''' orders, planned orders, card totals and setup labels. A non-OK or failed call only shows
    ''' messages and logs.
    ''' </summary>
    Private Sub start_order_by_part(part_no As String, part_description As String, op_no As Integer, op_name As String, planned_setup_time As Double, planned_unit_time As Double,
                                    planned_speed As Double, quantity_per_cycle As Double, quantity_order As Double, capacity_factor As Double, Optional iCycle_factor As Double = 1, Optional bolGold_part As Boolean = False)
        Dim cur_date As String = ""
        Dim logged_on As String
        Dim [cdate] As Date
        ' The timestamp is the local clock shifted back by intTime_diff seconds. For example, with
        ' intTime_diff = 30 the record is stamped 30 seconds earlier than Now.
        [cdate] = DateAdd(DateInterval.Second, -intTime_diff, Now)
        logged_on = [cdate].ToString
        ' The record fields carry no names, so each value is known only by its position. Adding or
        ' removing a semicolon anywhere shifts every later field.
        cur_date = StrCompany_id & ";"
        cur_date = cur_date & StrCompany_key & ";"
        cur_date = cur_date & strMachine_id & ";"
        cur_date = cur_date & logged_on & ";"
        cur_date = cur_date & "0" & ";"  ' Planned_order_no
        If special_function83_status = "active" Then
            cur_date = cur_date & txtStart_order_by_parts_workorder.Text & ";" ' Workorder
        Else
            cur_date = cur_date & "0" & ";" ' Workorder
        End If
        cur_date = cur_date & strip_control_characters(part_no) & ";" ' Article_no
        ' Set before the running-order check and before the web call, so it keeps this part number
        ' even when the start is refused or fails.
        strPart_no_started_order = strip_control_characters(part_no)
        cur_date = cur_date & strip_control_characters(part_description) & ";" ' Article_name
        cur_date = cur_date & quantity_order & ";" ' Quantity_production_order
        cur_date = cur_date & planned_unit_time & ";" ' Planned_unit_time
        cur_date = cur_date & quantity_per_cycle & ";" ' quantity_per_cycle
        cur_date = cur_date & planned_setup_time & ";" ' Planned_setup_time
        Dim strCapacity_factor As String
        strCapacity_factor = DoubleToString(capacity_factor)
        ' The decimal comma is forced to a dot, for example "1,5" becomes "1.5". The other numeric
        ' fields are appended with the plain & operator.
        cur_date = cur_date & Replace(strCapacity_factor, ",", ".") & ";" ' Capacity_factor
        cur_date = cur_date & op_no & ";" ' Operation_no
        cur_date = cur_date & "0" & ";" ' Operation_description
        cur_date = cur_date & "-" & ";" ' Start_stop = "-" all information except Operation_description must be included in starts_stops-table. (200999)
        cur_date = cur_date & "0" & ";" ' Quantity_cycle
        cur_date = cur_date & iLocations_start_by_part & ";" ' ilocation (0 = location1, 1 = location2)
        ' Reset right after being written, so the next start defaults to location 0 unless a
        ' location is chosen again.
        iLocations_start_by_part = 0
        cur_date = cur_date & "0" & ";" ' strtd (0 = start, 1 = stop)
        cur_date = cur_date & ";"
        cur_date = cur_date & ";" ' capacity_needs (spaces separated, e.g "20 30 10 40 0 0")
        cur_date = cur_date & ";" ' capacity_available (spaces separated, e.g "20 30 10 40 0 0")
        cur_date = cur_date & ";" ' identity_badge_numbers
        cur_date = cur_date & ";" ' Part numbers
        cur_date = cur_date & ";" ' standard_production_lots
        If intLocations > 1 Then ' start_stop_location, major information level on location - (200999)
            cur_date = cur_date & "1" & ";"
        Else
            cur_date = cur_date & "0" & ";"
        End If
        cur_date = cur_date & "1" & ";" ' start_stop_qty. One start of specified order. 
        cur_date = cur_date & dblFull_D0_count & ";" ' start_stop_D0
        cur_date = cur_date & dblFull_D1_count & ";" ' start_stop_D1
        cur_date = cur_date & ";;;;;;" & strSF89_choice & ";"
        cur_date = cur_date & ";" & DoubleToString(dblStart_order_by_parts_alternative_unit_recalc_factor) & ";" ' Recalculation factor for alternate unit.
        cur_date = cur_date & ";;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;;"
        cur_date = cur_date & IIf(bolGold_part, "1", "0")
        cur_date = cur_date & ";;;;;" & DoubleToString(dblStart_order_by_parts_alternative_unit2_recalc_factor) & ";" ' Recalculation factor for alternate unit2.
        ' The full record is written to the log before sending, which makes failed starts
        ' traceable.
        logg(cur_date)

        Dim strResult As String
        Dim bolTimeout_saved As Boolean = False
        ' When multiple orders are not allowed, any text longer than one character in r_porder_1
        ' is treated as a running order, and the start is refused.
        If bolMulti_orders = False And Len(r_porder_1.Text) > 1 Then
            MsgBox(tlFensavo.Tl(1019) + "!" + tlFensavo.Tl(1020) + "...", 48 + 0, tlFensavo.Tl(1189))
            strResult = "error, order already running"
            Exit Sub
        End If

        Try
            Dim save_first_planned_order As Integer

            ' When function 112 is active, the current running order is selected and stopped
            ' first. first_planned_order is saved and restored around those calls, and
            ' selected_planned is then set to the restored value.
            If special_function112_status = "active" Then
                If Not IsNothing(r_porder) Then
                    save_first_planned_order = first_planned_order
                    set_running_order_Click(r_partno_1, Nothing)
                    stop_torder_Click(Nothing, Nothing)
                    first_planned_order = save_first_planned_order
                    selected_planned = first_planned_order
                End If

            End If

            If BolProxy Then objws = webservicelocal_proxy()

            ' The original timeout is remembered so it can be restored. bolTimeout_saved stops the
            ' Catch block from restoring a value that was never read.
            iObj_ws_timeout = objws.Timeout
            bolTimeout_saved = True
            objws.Timeout = 120000 '2 minutes, started orders might take some time

            strResult = objws.fensavo_start_work_order_21_4_0(StrCompany_id, StrCompany_key, cur_date, strMachine_id, "fensavo_eTouch", True, "", False, False, False)
            ' The raw service reply goes through handle_ws_start_order_result, and only a result
            ' of exactly "OK" counts as success in the checks below.
            strResult = handle_ws_start_order_result(strResult, Me)

            ' Only update the FPP if the call to start the order was successful
            If special_function180_status = "active" And strResult = "OK" Then
                If Not objws.fensavo_update_ow_after_wo_start_SF180(StrCompany_id, StrCompany_key, machine_id, iCycle_factor) Then
                    MsgBox(tlFensavo.Tl(4114), 0 + 16, StrApp)
                End If
            Else
                If UCase(strResult) <> "OK" Then
                    MsgBox(tlFensavo.Tl(6130).Replace("[X]", vbNewLine), 48 + 0, tlFensavo.Tl(6129))
                End If
            End If

            objws.Timeout = iObj_ws_timeout

        Catch ex As Exception
            logg("error start_work_order 2), " + ex.Message)
            If bolTimeout_saved Then objws.Timeout = iObj_ws_timeout
            strResult = "error access ws"
        End Try
        ' A timeout also lands here, and the log text notes that the order may still have been
        ' started on the server.
        If strResult <> "OK" Then
            MsgBox(tlFensavo.Tl(6259), 16, StrApp)
            logg("Start_order_by_part returned an error, cannot guarantee that order is started correctly (if timeout occurred, it just might be) - " & strResult)
        End If

        Dim bolManual_machine_off_and_countings As Boolean
        If strResult = "OK" Then
            ' The running-order arrays must be refreshed before r_cardno is read below.
            read_running_orders(0)

            ' After a successful call, strLast_order_started_by is cleared and the card number is
            ' linked to the last entry in r_cardno.
            If Not String.IsNullOrEmpty(strLast_order_started_by & "") And special_function26_status = "active" Then
                If Not objws.fensavo_set_order_started_by(StrCompany_id, StrCompany_key, strLast_order_started_by, r_cardno(UBound(r_cardno))) Then
                    logg("Failed setting order started by when calling ws function fensavo_set_order_started_by from start_order_by_part.")
                Else
                    strLast_order_started_by = ""
                End If
            End If

            update_planned_and_running_orders()

            update_card_total()

            ' For manual machines, the add and run-time buttons are re-enabled. Turning
            ' tmrManual_machine off and on restarts its interval from zero.
            If bolManual_machine Then
                bolManual_machine_status = False


                btnManual_machine_add.Enabled = True
                btnManual_machine_run_time.Enabled = True
                If Not bolManual_machine_off_and_countings Then
                    tmrManual_machine.Enabled = False
                    tmrManual_machine.Enabled = True
                End If
            End If

            strGreen_card_no = "1"
            strRed_card_no = "1"

            ' Shows the planned setup time of the first running order to two decimals. With
            ' function 57 active it is multiplied by 60 first, so 1.25 is shown as 75.
            lblEnter_first_p_plan_setup.Text = Math.Round(r_planned_setup_time(1), 2)
            If special_function57_status = "active" Then
                lblEnter_first_p_plan_setup.Text = Math.Round(r_planned_setup_time(1) * 60, 2)
            End If


        End If


    End Sub

    ''' <summary>
    ''' Does nothing until bolApp_started is set. The timer is switched off during the body so ticks
    ''' cannot overlap, and it is switched back on at the end.
    ''' </summary>
    Private Sub tmr_first_piece_info_Tick(sender As Object, e As EventArgs) Handles tmr_first_piece_info.Tick
        If bolApp_started = False Then
            Exit Sub
        End If
        Dim bolExit As Boolean = False
        tmr_first_piece_info.Enabled = False
        If strPrepare_status = "on" Then

            Try
                ' When the worker is free, clears the labels and starts it exactly once. When it is
                ' busy, waits 300 ms and leaves so the next tick tries again.
                While bolExit = False
                    If Not bgwFirst_piece_information.IsBusy Then
                        lblEnter_first_p_plan_setup.Text = "---"
                        lblEnter_first_p_used_setup.Text = "---"
                        lblEnter_first_p_remaining_setup.Text = "---"

                        bgwFirst_piece_information.RunWorkerAsync()
                        bolExit = True
                    Else
                        logg("Failed running tmr_first_piece_info_Tick, thread was busy, awaiting timer invoke.")
                        ' Sleeps on the UI thread, which freezes the screen for 300 ms. The loop
                        ' exits either way, so each tick makes at most one attempt.
                        System.Threading.Thread.Sleep(300)
                        bolExit = True
                    End If
                End While

            Catch err As Exception
                logg("Error first piece bgw, " + err.Message)
            End Try


        End If
        tmr_first_piece_info.Enabled = True

    End Sub

    ''' <summary>
    ''' Runs on the worker thread. bolHelloOk is set to True before check_valid_calendar runs, and
    ''' the completion handler reads whatever value the flag holds afterwards.
    ''' </summary>
    Private Sub bgwCollector_hello_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwCollector_hello.DoWork
        If bolbgwLogging Then logg("***** bgwCollector_hello_DoWork")

        bolHelloOk = True

        check_valid_calendar()

        If bolbgwLogging Then logg("***** bgwCollector_hello_DoWork done")
    End Sub

    ''' <summary>
    ''' Runs back on the UI thread after DoWork finishes, so it can safely change the status image's
    ''' visibility from the flag.
    ''' </summary>
    Private Sub bgwCollector_hello_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwCollector_hello.RunWorkerCompleted
        If Not bolHelloOk Then
            status_cserver_image.Visible = False
        Else
            status_cserver_image.Visible = True
        End If
    End Sub

End Class
