' Starts the planned work order selected on the form and reports the outcome through the ByRef
' result string. Optional steps, each switched on by a special_function status string, first
' settle inputs such as cavities, an incoming quantity, manning factors, the tool id, an operator
' id and a melt batch, and several of them can end the start early. It then builds a semicolon
' record for the selected slot from the form's p_ arrays, validates it and sends a
' start_work_order JSON request whose reply decides between cancelling and finishing. Follow-up
' service calls run afterwards and operation texts may be shown.
Imports dratenex.FunctionsToRefactor
Imports dratenex.FensavoJsonFunctions
Imports System.Drawing.Printing
Imports System.Runtime.Remoting
Imports System.Threading
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports MQTTnet
Imports MQTTnet.Client.Options
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.BaseLib.ComInterop
Imports DevExpress.XtraReports.UI

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' On the paths that stop the start, result comes back as "CANCELLED", "Aborted", "SF142",
    ''' "error" or "error, order already running". After a start that reaches the follow-up calls,
    ''' it holds the reply of the last service call made there. location is written into the record
    ''' as is, and a value above 1 also sets the forming flag. unit_qty replaces the order's unit
    ''' quantity only when it differs from 1. With last_order False, the selection, panel colours,
    ''' card total, card numbers and pallet flag are left as they were.
    ''' </summary>
    Private Sub start_work_order(ByRef result As String, Optional location As Integer = 0, Optional ByVal last_order As Boolean = True, Optional ByVal unit_qty As Double = 1)
        Dim dblSF266_qty As Double
        Dim strSF266_current_qty As String
        Dim strOp_text As String = ""
        Dim strtemp As String
        Dim intErrorCheck As Integer
        Dim intRemzz As Integer
        Dim strReturnVal As String
        Dim intwsinny As Integer
        Dim inttemp As Integer = 0
        Dim strtempout As String
        Dim strtempVar As String
        Dim d1 As Date
        ' Guard for the SF26 operator prompt loops. It turns True only when an entry passes the
        ' check that applies to the current ERP connection type.
        Dim bolOperatior_ID As Boolean = False
        Dim objdsOperator As New System.Data.DataSet
        Dim intCavity_reduction As Integer = 0
        ' Card number fetched by SF86. While it stays empty, each slot block falls back to the
        ' slot's own p_cardno entry.
        Dim strNext_card_no As String = ""
        ' Unit recalculation factor of the selected slot, set at the top of each slot block. The
        ' planned quantity is divided by it and the planned cycle time is multiplied by it, so a
        ' factor of 1 leaves both unchanged.
        Dim dblCancel_recalc_factor As Double
        Dim strSF287_man_factor_prev_order As String = ""
        Dim bolSF175_sf287_used As Boolean = False
        ' Set once an SF367 reply has been recognised, either by code 6237 or by the exact text
        ' Tl(7657). Once set, the generic failure boxes later in the method are not shown on top
        ' of it.
        Dim bolSF367_kvitto_vital_notification_already_shown As Boolean = False

        ' SF288 settles the cavity values first, because the slot record, the cycle-time division
        ' and the JSON request all read intCavity and intCavity_reduction. An index written
        ' first_planned_order + selected_planned - 1 reads the selected slot: with
        ' first_planned_order 6 and selected_planned 3 it is 8.
        If special_function288_status = "active" Then
            Try
                Dim cavs(2) As Integer
                cavs = fensavo_get_SF288_cavities(p_part_no(first_planned_order + selected_planned - 1))
                ' A non-zero first element wins; otherwise the second element is used. The
                ' declared size of cavs does not matter because the returned array replaces it. A
                ' return of {8, 6} gives 8 cavities and {0, 4} gives 4.
                intCavity = IIf(cavs(0) = 0, cavs(1), cavs(0))

                ' The reduction is the gap between the two elements, but only when the first is
                ' non-zero. So {8, 6} gives 2, while {0, 4} gives 0.
                intCavity_reduction = IIf(cavs(0) <> 0, cavs(0) - cavs(1), 0)

            Catch ex As Exception
                ' If the lookup throws, one cavity is assumed. An exception before the reduction
                ' step leaves intCavity_reduction at its initial 0.
                intCavity = 1
            Finally
                ' A count of 0, as from {0, 0}, is raised to 1 here, so the SF100 cycle-time
                ' division never takes a zero count from this block.
                If intCavity = 0 Then
                    intCavity = 1
                End If
            End Try

            ' A count of -1 with no reduction cancels the start, as with returns {0, -1} or {-1,
            ' -1}. start_torder is enabled again before leaving.
            If intCavity = -1 And intCavity_reduction = 0 Then
                result = "CANCELLED"
                start_torder.Enabled = True
                Exit Sub
            End If

            ' A reduction of -1 next to a positive count is dropped: {5, 6} gives 5 cavities and
            ' reduction 0. By contrast, {-1, 0} gives count -1 and reduction -1, which passes both
            ' checks and goes on unchanged.
            If intCavity_reduction = -1 And intCavity > 0 Then
                intCavity_reduction = 0
            End If
        End If

        Try
            ' Cleared on every call so the flag reflects only this start. It becomes True only in
            ' the matching-part case below.
            bolSF266_skip_prepare = False
            'Call special function 266 to fetch incoming qty
            If special_function266_status = "active" Then
                ' The incoming quantity is asked for only while running orders exist and the
                ' selected order's part number equals that of running order 1. Non-numeric input
                ' leaves dblSF266_qty at 0, yet the flag is still set, and that 0 is written into
                ' the record and sent as sf266_qty. Any exception in this block is swallowed and
                ' the start goes on.
                If Not IsNothing(r_part_no) Then
                    If p_part_no(first_planned_order + selected_planned - 1) = r_part_no(1) Then
                        Dim frmInput As New frmKeyboard
                        frmInput.show_input_form(strSF266_current_qty, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, tlFensavo.Tl(5790), tlFensavo.Tl(5790), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
                        If IsNumeric(strSF266_current_qty) Then
                            dblSF266_qty = strSF266_current_qty
                        End If
                        bolSF266_skip_prepare = True
                    End If
                End If
            End If
        Catch ex As Exception

        End Try


        Try
            If special_function287_status = "active" Then 'Reads data about previous process
                ' SF287 returns the previous order's factors as run;setup. A reply of 2;3 sets the
                ' run factor to 2 and the setup factor to 3, and since both exceed 0 the manual
                ' dialog below is skipped. A non-numeric part becomes 0, which leaves the dialog
                ' in play.
                strSF287_man_factor_prev_order = objws.fensavo_get_SF287_man_factor_previous_order(StrCompany_id, StrCompany_key, strMachine_id)
                If strSF287_man_factor_prev_order <> "" Then
                    dblSF175_suggested_setup_factor_run = IIf(IsNumeric(divide(strSF287_man_factor_prev_order, ";")(0)), divide(strSF287_man_factor_prev_order, ";")(0), 0)
                    dblSF175_suggested_setup_factor_setup = IIf(IsNumeric(divide(strSF287_man_factor_prev_order, ";")(1)), divide(strSF287_man_factor_prev_order, ";")(1), 0)
                    If dblSF175_suggested_setup_factor_setup > 0 AndAlso dblSF175_suggested_setup_factor_run > 0 Then
                        bolSF175_sf287_used = True
                    End If
                End If
            End If

            'Asks for human factor
            If special_function175_status = "active" Or special_function277_status = "active" Then
                ' The dialog opens prefilled with the selected slot's planned factors, and
                ' anything non-numeric it hands back becomes 1. SF277 alone also opens it.
                ' However, the slot record takes these values only when SF175 is active; otherwise
                ' it uses the slot's planned factors.
                If bolSF175_sf287_used = False Then
                    Dim FormSF175_enter_manning_factor As New frmSF175_enter_manning_factor
                    FormSF175_enter_manning_factor.SF277_active = IIf(special_function277_status = "active", True, False)
                    FormSF175_enter_manning_factor.suggested_man_factor_run = p_man_factor_run(first_planned_order + selected_planned - 1)
                    FormSF175_enter_manning_factor.suggested_man_factor_setup = p_man_factor_setup(first_planned_order + selected_planned - 1)
                    FormSF175_enter_manning_factor.ShowDialog()
                    dblSF175_suggested_setup_factor_run = IIf(IsNumeric(FormSF175_enter_manning_factor.suggested_man_factor_run), FormSF175_enter_manning_factor.suggested_man_factor_run, 1)
                    dblSF175_suggested_setup_factor_setup = IIf(IsNumeric(FormSF175_enter_manning_factor.suggested_man_factor_setup), FormSF175_enter_manning_factor.suggested_man_factor_setup, 1)
                    ' Both factors are read from the dialog before it is closed and disposed.
                    FormSF175_enter_manning_factor.Close()
                    FormSF175_enter_manning_factor.Dispose()
                End If
                ' The factors come either from SF287, where they are positive, or from the dialog,
                ' so only a negative dialog value leads here. The start is then cancelled after a
                ' translated message, and start_torder and btnCavities_save are enabled again.
                If dblSF175_suggested_setup_factor_run < 0 Or dblSF175_suggested_setup_factor_setup < 0 Then
                    show_three_second_message(tlFensavo.Tl(4075), Me)
                    result = "CANCELLED"
                    start_torder.Enabled = True
                    If btnCavities_save.Enabled = False Then btnCavities_save.Enabled = True
                    Exit Sub
                End If
            End If


            'Special function 183
            If special_function183_status = "active" Then
                Try
                    ' When the tool has a structure, the operator picks from it. A successful pick
                    ' with a non-empty id replaces the slot's tool id, which later fills the tool
                    ' id field of the record; any other outcome cancels the start. An exception
                    ' from the service or the dialog is only logged, and the start continues with
                    ' the tool id unchanged.
                    If objws.fensavo_tool_has_structure(StrCompany_id, StrCompany_key, p_tool_id(first_planned_order + selected_planned - 1)) = True Then
                        Dim frmSF183 As New frmSF183_tool_structure(p_tool_id(first_planned_order + selected_planned - 1))
                        frmSF183.ShowDialog()
                        frmSF183.Dispose()
                        If frmSF183.Success = True AndAlso Not String.IsNullOrEmpty(frmSF183.Tool_id) Then
                            p_tool_id(first_planned_order + selected_planned - 1) = frmSF183.Tool_id
                        Else
                            result = "CANCELLED"
                            start_torder.Enabled = True
                            If btnCavities_save.Enabled = False Then btnCavities_save.Enabled = True
                            Exit Sub
                        End If

                    End If
                Catch ex As Exception
                    logg("Exception in frmEtouch - start_work_order, setting special_function183, message: " & ex.Message)
                End Try

            End If

            'If special_function242_status is ACTIVE then fetch tool_id, if not returning tool_id, show message
            If special_function242_status = "active" Then
                ' SF242 fills only an empty tool id; one that is already set is kept.
                If p_tool_id(first_planned_order + selected_planned - 1) = "" Then
                    p_tool_id(first_planned_order + selected_planned - 1) = get_sf242_tool_id(StrCompany_id, StrCompany_key, p_part_no(first_planned_order + selected_planned - 1))
                    If p_tool_id(first_planned_order + selected_planned - 1) = "" Then
                        show_three_second_message(tlFensavo.Tl(1674) & vbCrLf & tlFensavo.Tl(5227), Me, New Point(400, 150), 5)
                        result = "CANCELLED"
                        start_torder.Enabled = True
                        Exit Sub
                    End If
                    ' The reply ¤¤¤ is compared literally and gets its own translated message. An
                    ' empty reply and this reply both cancel the start.
                    If p_tool_id(first_planned_order + selected_planned - 1) = "¤¤¤" Then
                        show_three_second_message(tlFensavo.Tl(5228) & vbCrLf & tlFensavo.Tl(5227), Me, New Point(400, 150), 5)
                        result = "CANCELLED"
                        start_torder.Enabled = True
                        Exit Sub
                    End If
                End If
            End If

            ' Whatever strSF89_choice holds after the SF89 dialog goes into the record. With SF89
            ' inactive it is forced to "0", so a choice from an earlier start is not carried into
            ' this one.
            If special_function89_status = "active" Then
                Dim frmSF89 As New frmSF89
                frmSF89.ShowDialog()
                frmSF89.Dispose()
            Else
                strSF89_choice = "0"
            End If
            ' The status is compared with "activated", not "active" as for the other special
            ' functions. When it matches, the barcode timer is started if it is stopped.
            If special_function14_status = "activated" Then
                If tmrBarCode.Enabled = False Then
                    tmrBarCode.Enabled = True
                End If
            End If

            ' With BolProxy set, the service object is rebuilt here. The same rebuild is repeated
            ' before the start request and before the follow-up calls.
            If BolProxy Then objws = webservicelocal_proxy()
            'identify next card no here, since a modal form is created in the following code
            If special_function86_status = "active" Then
                ' A non-empty reply here replaces the slot's card number in whichever slot block
                ' runs, and also becomes strCard_no_started_order.
                strNext_card_no = objws.fensavo_get_next_card_no_belleren(StrCompany_id, StrCompany_key)
            End If

            ' SF26 requires an operator id before the start, and the accepted value ends up in
            ' strLast_order_started_by. The prompt starts from "-", and neither loop has a cancel
            ' path. They repeat until an entry passes or an exception reaches the outer handler.
            If special_function26_status = "active" Then
                Dim frm As New frmKeyboard
                Dim strOperator_ID As String = "-"

                If strErp_connection_type = "1" Then
                    While bolOperatior_ID = False
                        frm.show_input_form(strOperator_ID, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 50, "Fensavo - eTouch", tlFensavo.Tl(1495), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, IIf(special_function209_status = "active", True, False), 0, "", False)
                        ' With ERP connection type 1, an id counts only when the signed-in
                        ' employee lookup returns a dataset whose first table has rows. Otherwise
                        ' a warning box (style 48) naming the entered id is shown and the prompt
                        ' repeats.
                        objdsOperator = objws.fensavo_get_employee_signed_in_Monitor(StrCompany_id, StrCompany_key, strOperator_ID)
                        If Not IsNothing(objdsOperator) AndAlso objdsOperator.Tables(0).Rows.Count > 0 Then
                            bolOperatior_ID = True
                        Else
                            MsgBox(tlFensavo.Tl(1498) & " [" & strOperator_ID & "] " & tlFensavo.Tl(1499), 48 + 0, tlFensavo.Tl(1494))
                            bolOperatior_ID = False
                        End If
                    End While
                Else
                    While bolOperatior_ID = False
                        frm.show_input_form(strOperator_ID, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 50, "Fensavo - eTouch", tlFensavo.Tl(1495), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, IIf(special_function209_status = "active", True, False), 0, "", False)
                        ' For any other connection type, any text that is not blank after trimming
                        ' is accepted, so an entry of only spaces is refused.
                        If Len(Trim(strOperator_ID)) > 0 Then
                            bolOperatior_ID = True
                        Else
                            MsgBox(tlFensavo.Tl(852) & " " & LCase(tlFensavo.Tl(1280)) & ".", vbOKOnly, tlFensavo.Tl(833) & " " & LCase(tlFensavo.Tl(1498)))
                            bolOperatior_ID = False
                        End If
                    End While
                End If

                strLast_order_started_by = strOperator_ID
            End If

            ' And evaluates both operands, so the late-start check call is made whatever the SF25
            ' status. Style 4 + 64 shows Yes and No buttons with an information icon. No ends the
            ' start with result "Aborted" after show_tab(False).
            If special_function25_status = "active" And objws.fensavo_check_late_start_SF_25(StrCompany_id, StrCompany_key, p_order_no) = True Then
                If MsgBox(tlFensavo.Tl(1501) & " " & tlFensavo.Tl(1487) & " " & tlFensavo.Tl(1502) & " 1 " & LCase(tlFensavo.Tl(242)) & " " & tlFensavo.Tl(1503) & ", " & tlFensavo.Tl(1504), 4 + 64, "Fensavo - eTouch") = vbNo Then
                    result = "Aborted"
                    show_tab(False)
                    Exit Sub
                End If
            End If

            ' strSelectedMeltBatch is cleared before the dialog so that only a batch picked now
            ' can replace strMelt_batch_no. If nothing is picked, the previous melt batch number
            ' stays and is written into the record.
            If bolBalhtzar_ex = True And special_function10_status = "active" Then                  'Select melt batch
                Dim frmSelectMeltBatch As New frmSelectMeltBatch("", "", StrCompany_id, StrCompany_key, strMachine_id, "", strLanguage)
                strSelectedMeltBatch = ""
                frmSelectMeltBatch.ShowDialog()
                frmSelectMeltBatch.Dispose()
                If (strSelectedMeltBatch <> "") Then
                    strMelt_batch_no = strSelectedMeltBatch
                End If

            End If


            ' The start time is the local clock moved back by intTime_diff seconds. With
            ' intTime_diff 3600 at 14:00:00, the record gets 13:00:00 in yyyy-MM-dd HH:mm:ss form.
            ' The ToString result on the next line is replaced by the Format call.
            d1 = DateAdd(DateInterval.Second, -intTime_diff, Now)
            strtempVar = d1.ToString
            strtempVar = Format(d1, "yyyy-MM-dd HH:mm:ss")

            ' The record header holds company id, company key, machine id and start time as fields
            ' 0 to 3, and the slot blocks append from field 4 on. intErrorCheck records a failed
            ' card or quantity check. intRemzz stays 1 unless one of the slot blocks runs.
            strtemp = ""
            intErrorCheck = 0
            intRemzz = 1
            strtemp = StrCompany_id & ";"
            strtemp = strtemp & StrCompany_key & ";"
            strtemp = strtemp & strMachine_id & ";"
            strtemp = strtemp & strtempVar & ";"

            intwsinny = 0
            ' In single-order mode, text longer than one character in r_porder_1 means an order is
            ' already running. The method then only sets result and falls through, so the
            ' selection reset below still runs and the later guards skip the follow-up calls.
            If bolMulti_orders = False And Len(r_porder_1.Text) > 1 Then
                MsgBox(tlFensavo.Tl(1019) & " " & tlFensavo.Tl(1020), 48 + 0, tlFensavo.Tl(611) & " " & tlFensavo.Tl(24))
                result = "error, order already running"      'Order already running on machine
            Else
                If bolMulti_orders = True Then
                    intwsinny = 0
                End If
                If intwsinny = 0 Then
                    ' Without p_cardno, nothing is built or sent. The same translated warning as
                    ' for a failed card or quantity check is shown, with result "error".
                    If Not IsNothing(p_cardno) Then 'Variable p_cardno (initial index 1) ska ej null
                        ' AndAlso asks the SF198 question only when check_sf198 fails. Answering
                        ' No cancels, re-enables the buttons and hides the tab; Yes continues.
                        If special_function198_status = "active" Then
                            Dim bolsf198 = check_sf198(strMachine_id, p_part_no(first_planned_order + selected_planned - 1))
                            If bolsf198 = False AndAlso MsgBox(tlFensavo.Tl(4480), vbQuestion + vbYesNo, StrApp) = MsgBoxResult.No Then
                                result = "CANCELLED"
                                start_torder.Enabled = True
                                If btnCavities_save.Enabled = False Then btnCavities_save.Enabled = True
                                show_tab(False)
                                Exit Sub
                            End If
                        End If
                        ' The five selected_planned blocks build the same field list for offsets 0
                        ' to 4 from first_planned_order, so a change to the field list has to be
                        ' made in all five. Slot 1 alone logs the cycle-time inputs.
                        If selected_planned = 1 Then
                            ' The factor comes from the service for ERP connection type 1 and from
                            ' the slot's p_alternative_unit_recalc_factor for type 0. With SF105
                            ' inactive, or with another connection type, it is 1.
                            If special_function105_status = "active" AndAlso strErp_connection_type = "1" Then
                                dblCancel_recalc_factor = objws.fensavo_get_monitor_recalc_factor(StrCompany_id, StrCompany_key, p_part_no(first_planned_order))
                            ElseIf special_function105_status = "active" AndAlso strErp_connection_type = "0" Then
                                dblCancel_recalc_factor = p_alternative_unit_recalc_factor(first_planned_order)
                            Else
                                dblCancel_recalc_factor = 1
                            End If
                            intRemzz = 0
                            ' The card number stored in strCard_no_started_order here is used
                            ' afterwards by the SF142 check, the start request, the
                            ' consumption-tool call and the operation text lookup.
                            If special_function86_status = "active" And strNext_card_no <> "" Then
                                strtemp = strtemp & strNext_card_no & ";"
                                strCard_no_started_order = strNext_card_no
                            Else
                                strtemp = strtemp & p_cardno(first_planned_order) & ";"
                                strCard_no_started_order = p_cardno(first_planned_order)
                            End If
                            ' Field positions are fixed: the card number is field 4 and the
                            ' production order is field 5, which the SF104 step at the end reads
                            ' back by splitting this record on ";". Control characters are removed
                            ' from the part number and description before they are stored.
                            strtemp = strtemp & p_porder(first_planned_order) & ";"
                            strtemp = strtemp & strip_control_characters(p_part_no(first_planned_order)) & ";"
                            strPart_no_started_order = strip_control_characters(p_part_no(first_planned_order))
                            strtemp = strtemp & strip_control_characters(p_part_description(first_planned_order)) & ";"
                            ' The planned quantity is expressed in the alternative unit and
                            ' rounded to four decimals, so 1000 with factor 4 gives 250.
                            strtemp = strtemp & Math.Round(p_planqty(first_planned_order) / dblCancel_recalc_factor, 4) & ";"
                            ' With SF100, the cycle time is per cavity: 30 with 4 cavities and
                            ' factor 2 gives 15. Cavity control divides by intCavity; otherwise
                            ' the slot's p_insatser is the divisor. Without SF100 only the factor
                            ' applies, so 30 with factor 2 gives 60.
                            If special_function100_status = "active" Then
                                If bolCavity_control Then
                                    strtemp = strtemp & Math.Round((p_planned_ctime(first_planned_order) / intCavity * dblCancel_recalc_factor), 4) & ";"
                                Else
                                    strtemp = strtemp & Math.Round((p_planned_ctime(first_planned_order) / p_insatser(first_planned_order) * dblCancel_recalc_factor), 4) & ";"
                                End If
                            Else
                                strtemp = strtemp & Math.Round((p_planned_ctime(first_planned_order) * dblCancel_recalc_factor), 4) & ";"
                                logg("p_planned_ctime(first_planned_order) = " & p_planned_ctime(first_planned_order).ToString & ", dblSF105_Monitor_recalc_factor = " & dblCancel_recalc_factor.ToString)
                            End If

                            ' SF39, cavity control and SF288 each send intCavity. Only when none
                            ' of them applies does the slot's own p_insatser count go in.
                            If special_function39_status = "active" Then
                                strtemp = strtemp & intCavity.ToString & ";"
                            ElseIf bolCavity_control Then
                                strtemp = strtemp & intCavity.ToString & ";"
                            ElseIf special_function288_status = "active" Then
                                strtemp = strtemp & intCavity.ToString & ";"
                            Else
                                strtemp = strtemp & p_insatser(first_planned_order) & ";"
                            End If
                            strtemp = strtemp & p_planned_setup_time(first_planned_order) & ";"
                            ' The capacity factor passes through a string so that a decimal comma
                            ' can be swapped for a point: 1,25 becomes 1.25. The other decimal
                            ' values written with Replace get the same treatment.
                            strtempout = p_capacity_factor(first_planned_order)
                            strtemp = strtemp & Replace(strtempout, ",", ".") & ";"
                            strtemp = strtemp & p_op_number(first_planned_order) & ";"
                            ' With SF288, the reduction computed at the top goes in, for example 2
                            ' for returns {8, 6}. Otherwise the field is 0.
                            If special_function288_status = "active" Then
                                strtemp = strtemp & intCavity_reduction.ToString & ";"      'SF_288 cavities
                            Else
                                strtemp = strtemp & "0;"      'SF_288 cavities
                            End If
                            strtemp = strtemp & p_revision(first_planned_order) & ";"
                            ' inttemp is 0 at its declaration and is not changed in this method,
                            ' so this field is 0.
                            strtemp = strtemp & inttemp & ";"
                            ' The location argument is written as is, and is 0 when the caller
                            ' omits it.
                            strtemp = strtemp & location & ";"
                            strtemp = strtemp & "0;"                        'Värmebehandling flagga
                            strtemp = strtemp & p_tool_id(first_planned_order) & ";"                 'Verktygsid
                            strtemp = strtemp & ";"                 'Verktygskorrektion
                            strtemp = strtemp & ";"                 'Spricka i verktyg
                            strtemp = strtemp & ";"                 'Bytt verktyg
                            strtemp = strtemp & ";"                 'Kvittomax
                            strtemp = strtemp & ";"                 'Operation avbruten
                            ' Only a location above 1 sets this flag: location 2 gives 1, while
                            ' the default 0 and location 1 both give 0.
                            If location > 1 Then
                                strtemp = strtemp & "1" & ";"                 'Forming flagga
                            Else
                                strtemp = strtemp & "0" & ";"                 'Forming flagga
                            End If
                            ' A caller passing a unit_qty other than 1 overrides the slot's value,
                            ' written with a point, so 2,5 becomes 2.5. Passing 1, the default,
                            ' keeps the slot's p_unit_qty.
                            If unit_qty <> 1 Then
                                strtemp = strtemp & Replace(unit_qty.ToString, ",", ".") & ";"
                            Else

                                strtemp = strtemp & p_unit_qty(first_planned_order) & ";"                 'unit_qty, antal från ERP artikel pallet räknare
                            End If
                            ' These two counters are form-level values, so they are the same
                            ' whichever slot is started.
                            strtemp = strtemp & dblFull_D0_count & ";"                 'Full kartong räknare
                            strtemp = strtemp & dblFull_D1_count & ";"                 'Normal kartong räknare
                            strtemp = strtemp & p_palett_type_raw(first_planned_order) & ";"                 'Typ av flod (råvara)
                            strtemp = strtemp & p_palett_type_finished(first_planned_order) & ";"                 'Typ av kartong (färdig)
                            strtemp = strtemp & p_prev_op_card_no(first_planned_order) & ";"                 'föregående ktnr
                            strtemp = strtemp & strMelt_batch_no & ";"                 'Smältans nummer (smältchargnummer)
                            strtemp = strtemp & p_mother_tool_id(first_planned_order) & ";"                 'Modersverktygsnummer
                            strtemp = strtemp & p_planned_unit_cost(first_planned_order) & ";"                 'Accumulated_Actual_unit_cost, enhetskostand
                            strtemp = strtemp & strSF89_choice & ";"                 'Undertyp setup state
                            ' This quantity is rounded to a whole number and, unlike the earlier
                            ' planned quantity field, is not divided by the unit factor.
                            ' Math.Round rounds halves to the even neighbour, so 2.5 gives 2 and
                            ' 3.5 gives 4.
                            strtemp = strtemp & Math.Round(p_planqty(first_planned_order)) & ";"                 'Accumulated_Planned_quantity_used_for_cost


                            ' The fetched factor is sent only for SF105 with ERP connection type
                            ' 1. In every other case the slot's stored factor is sent, even when
                            ' the quantity and cycle time above were computed with 1.
                            If special_function105_status = "active" AndAlso strErp_connection_type = "1" Then
                                strtemp = strtemp & dblCancel_recalc_factor.ToString.Replace(",", ".") & ";"
                            Else
                                strtemp = strtemp & p_alternative_unit_recalc_factor(first_planned_order).ToString.Replace(",", ".") & ";"
                            End If

                            strtemp = strtemp & p_unit_weight(first_planned_order) & ";" 'Unit weight kvantitet, vikt per enhet

                            ' IIf evaluates both branches, so DoubleToString of the slot's planned
                            ' factor runs even when SF175 supplies the value. With SF175 active,
                            ' the dialog or SF287 factors go in with a decimal point; otherwise
                            ' the slot's planned factors go in.
                            strtemp = strtemp & IIf(special_function175_status = "active", dblSF175_suggested_setup_factor_setup.ToString.Replace(",", "."), DoubleToString(p_man_factor_setup(first_planned_order))) & ";"         'Man_factor_setup
                            strtemp = strtemp & IIf(special_function175_status = "active", dblSF175_suggested_setup_factor_run.ToString.Replace(",", "."), DoubleToString(p_man_factor_run(first_planned_order))) & ";"           'Man_factor_run
                            strtemp = strtemp & ";"

                            ' The last-operation flag is written as 1 or 0.
                            strtemp = strtemp & IIf(p_last_op(first_planned_order), 1, 0) & ";"                     'Sista operation
                            strtemp = strtemp & p_part_type_id(first_planned_order).ToString & ";"      'Part_type_id
                            strtemp = strtemp & ";"
                            'Other
                            strtemp = strtemp & p_other_info_1(first_planned_order) & ";"                         '1 Other_1 String
                            strtemp = strtemp & p_other_info_2(first_planned_order) & ";"                         '2 Other_2 String
                            strtemp = strtemp & p_other_info_3(first_planned_order) & ";"                         '3 Other_3 String
                            strtemp = strtemp & p_other_info_4(first_planned_order) & ";"                         '4 Other_4 String
                            strtemp = strtemp & p_other_info_5(first_planned_order) & ";"                         '5 Other_5 String
                            strtemp = strtemp & p_other_info_6(first_planned_order) & ";"                         '6 Other_6 String
                            strtemp = strtemp & p_other_info_7(first_planned_order) & ";"                         '7 Other_7 String
                            strtemp = strtemp & p_other_info_8(first_planned_order) & ";"                         '8 Other_8 String
                            strtemp = strtemp & p_other_info_9(first_planned_order) & ";"                         '9 Other_9 String
                            strtemp = strtemp & p_other_info_10(first_planned_order) & ";"                         '10 Other_10 String
                            ' The order of these groups, not their numbering, sets the field
                            ' positions: other info 1 to 10, order line number, part info 11 to
                            ' 25, other info 11 to 20, then part info 1 to 10. Moving a group
                            ' shifts every field after it.
                            strtemp = strtemp & p_ManufactOrderLineNo(first_planned_order) & ";"                         '11 order_line_no
                            'part info
                            strtemp = strtemp & p_part_info_11(first_planned_order) & ";"                         '11 optional_1 String
                            strtemp = strtemp & p_part_info_12(first_planned_order) & ";"                         '12 optional_2 String
                            strtemp = strtemp & p_part_info_13(first_planned_order) & ";"                         '13 optional_3 String
                            strtemp = strtemp & p_part_info_14(first_planned_order) & ";"                         '14 optional_4 String
                            strtemp = strtemp & p_part_info_15(first_planned_order) & ";"                         '15 optional_5 String
                            strtemp = strtemp & p_part_info_16(first_planned_order) & ";"                         '16 optional_6 String
                            strtemp = strtemp & p_part_info_17(first_planned_order) & ";"                         '17 optional_7 String
                            strtemp = strtemp & p_part_info_18(first_planned_order) & ";"                         '18 optional_8 String
                            strtemp = strtemp & p_part_info_19(first_planned_order) & ";"                         '19 optional_9 String
                            strtemp = strtemp & p_part_info_20(first_planned_order) & ";"                         '20 optional_10 String

                            'order info
                            strtemp = strtemp & p_part_info_21(first_planned_order) & ";"                         '21 optional_1 String
                            strtemp = strtemp & p_part_info_22(first_planned_order) & ";"                         '22 optional_2 String
                            strtemp = strtemp & p_part_info_23(first_planned_order) & ";"                         '23 optional_3 String
                            strtemp = strtemp & p_part_info_24(first_planned_order) & ";"                         '24 optional_4 String
                            strtemp = strtemp & p_part_info_25(first_planned_order) & ";"                         '25 optional_5 String

                            strtemp = strtemp & p_other_info_11(first_planned_order) & ";"                         '31 Other_1 String
                            strtemp = strtemp & p_other_info_12(first_planned_order) & ";"                         '32 Other_2 String
                            strtemp = strtemp & p_other_info_13(first_planned_order) & ";"                         '33 Other_3 String
                            strtemp = strtemp & p_other_info_14(first_planned_order) & ";"                         '34 Other_4 String
                            strtemp = strtemp & p_other_info_15(first_planned_order) & ";"                         '35 Other_5 String
                            strtemp = strtemp & p_other_info_16(first_planned_order) & ";"                         '36 Other_6 String
                            strtemp = strtemp & p_other_info_17(first_planned_order) & ";"                         '37 Other_7 String
                            strtemp = strtemp & p_other_info_18(first_planned_order) & ";"                         '38 Other_8 String
                            strtemp = strtemp & p_other_info_19(first_planned_order) & ";"                         '39 Other_9 String
                            strtemp = strtemp & p_other_info_20(first_planned_order) & ";"                         '40 Other_10 String

                            strtemp = strtemp & p_part_info_1(first_planned_order) & ";"                         '41 optional_1 String
                            strtemp = strtemp & p_part_info_2(first_planned_order) & ";"                         '42 optional_2 String
                            strtemp = strtemp & p_part_info_3(first_planned_order) & ";"                         '43 optional_3 String
                            strtemp = strtemp & p_part_info_4(first_planned_order) & ";"                         '44 optional_4 String
                            strtemp = strtemp & p_part_info_5(first_planned_order) & ";"                         '45 optional_5 String
                            strtemp = strtemp & p_part_info_6(first_planned_order) & ";"                         '46 optional_6 String
                            strtemp = strtemp & p_part_info_7(first_planned_order) & ";"                         '47 optional_7 String
                            strtemp = strtemp & p_part_info_8(first_planned_order) & ";"                         '48 optional_8 String
                            strtemp = strtemp & p_part_info_9(first_planned_order) & ";"                         '49 optional_9 String
                            strtemp = strtemp & p_part_info_10(first_planned_order) & ";"                         '50 optional_10 String

                            strtemp = strtemp & p_remainingqty(first_planned_order) & ";"                         'RemainingQuantity
                            strtemp = strtemp & p_produced_op_qty(first_planned_order) & ";"                      'ProducedOpQuantity
                            strtemp = strtemp & p_scrapqty(first_planned_order) & ";"                      'ScrapQuantity
                            ' The SF266 incoming quantity follows the three order quantities and
                            ' is 0 when none was entered. Two empty fields and the drawing close
                            ' the record, which ends with a separator.
                            strtemp = strtemp & dblSF266_qty.ToString & ";"
                            strtemp = strtemp & ";;"                                                      'Tom elpuls, tom soft_break_adjustment
                            strtemp = strtemp & p_drawing(first_planned_order) & ";"                                                      'Drawing
                            ' The finished record is written to the log. The start request itself
                            ' carries only the few values added to the JSON object further down.
                            logg(strtemp)
                            ' An empty card number or a planned quantity below 1 flags an error,
                            ' so a quantity of 0.5 stops the start. The check reads p_cardno even
                            ' when SF86 supplied the card number.
                            If Len(p_cardno(first_planned_order)) < 1 Or p_planqty(first_planned_order) < 1 Then
                                intErrorCheck = 1
                            End If
                        End If
                        ' Same field list as slot 1, at offset 1.
                        If selected_planned = 2 Then
                            intRemzz = 0
                            If special_function105_status = "active" AndAlso strErp_connection_type = "1" Then
                                ' The slot 2 block reads offset +1, so with first_planned_order 6
                                ' every value comes from index 7.
                                dblCancel_recalc_factor = objws.fensavo_get_monitor_recalc_factor(StrCompany_id, StrCompany_key, p_part_no(first_planned_order + 1))
                            ElseIf special_function105_status = "active" AndAlso strErp_connection_type = "0" Then
                                dblCancel_recalc_factor = p_alternative_unit_recalc_factor(first_planned_order + 1)
                            Else
                                dblCancel_recalc_factor = 1
                            End If

                            ' As in slot 1, a non-empty SF86 card number overrides p_cardno and
                            ' becomes strCard_no_started_order.
                            If special_function86_status = "active" And strNext_card_no <> "" Then
                                strtemp = strtemp & strNext_card_no & ";"
                                strCard_no_started_order = strNext_card_no
                            Else
                                strtemp = strtemp & p_cardno(first_planned_order + 1) & ";"
                                strCard_no_started_order = p_cardno(first_planned_order + 1)
                            End If
                            strtemp = strtemp & p_porder(first_planned_order + 1) & ";"
                            strtemp = strtemp & strip_control_characters(p_part_no(first_planned_order + 1)) & ";"
                            strPart_no_started_order = strip_control_characters(p_part_no(first_planned_order + 1))
                            strtemp = strtemp & strip_control_characters(p_part_description(first_planned_order + 1)) & ";"
                            strtemp = strtemp & Math.Round(p_planqty(first_planned_order + 1) / dblCancel_recalc_factor, 4) & ";"
                            If special_function100_status = "active" Then
                                If bolCavity_control Then
                                    strtemp = strtemp & Math.Round((p_planned_ctime(first_planned_order + 1) / intCavity * dblCancel_recalc_factor), 4) & ";"
                                Else
                                    strtemp = strtemp & Math.Round((p_planned_ctime(first_planned_order + 1) / p_insatser(first_planned_order + 1) * dblCancel_recalc_factor), 4) & ";"
                                End If
                            Else
                                strtemp = strtemp & Math.Round((p_planned_ctime(first_planned_order + 1) * dblCancel_recalc_factor), 4) & ";"
                            End If

                            If special_function39_status = "active" Then
                                strtemp = strtemp & intCavity.ToString & ";"
                            ElseIf bolCavity_control Then
                                strtemp = strtemp & intCavity.ToString & ";"
                            ElseIf special_function288_status = "active" Then
                                strtemp = strtemp & intCavity.ToString & ";"
                            Else
                                strtemp = strtemp & p_insatser(first_planned_order + 1) & ";"
                            End If
                            strtemp = strtemp & p_planned_setup_time(first_planned_order + 1) & ";"
                            ' The capacity factor is converted with CStr inline rather than
                            ' through strtempout. The text written is the same.
                            strtemp = strtemp & Replace(CStr(p_capacity_factor(first_planned_order + 1)), ",", ".") & ";"
                            strtemp = strtemp & p_op_number(first_planned_order + 1) & ";"
                            If special_function288_status = "active" Then
                                strtemp = strtemp & intCavity_reduction.ToString & ";"      'SF_288 cavities
                            Else
                                strtemp = strtemp & "0;"      'SF_288 no reduction
                            End If
                            strtemp = strtemp & p_revision(first_planned_order + 1) & ";"
                            strtemp = strtemp & inttemp & ";"
                            strtemp = strtemp & location & ";"
                            strtemp = strtemp & "0;"                        'Värmebehandling flagga
                            strtemp = strtemp & p_tool_id(first_planned_order + 1) & ";"                 'Verktygsid
                            strtemp = strtemp & ";"                 'Verktygskorrektion
                            strtemp = strtemp & ";"                 'Spricka i verktyg
                            strtemp = strtemp & ";"                 'Bytt verktyg
                            strtemp = strtemp & ";"                 'Kvittomax
                            strtemp = strtemp & ";"                 'Operation avbruten
                            If location > 1 Then
                                strtemp = strtemp & "1" & ";"                 'Forming flagga
                            Else
                                strtemp = strtemp & "0" & ";"                 'Forming flagga
                            End If

                            ' The unit_qty rule matches slot 1: only a value other than 1 replaces
                            ' p_unit_qty at offset +1.
                            If unit_qty <> 1 Then
                                strtemp = strtemp & Replace(unit_qty.ToString, ",", ".") & ";"
                            Else

                                strtemp = strtemp & p_unit_qty(first_planned_order + 1) & ";"
                            End If


                            strtemp = strtemp & dblFull_D0_count & ";"                 'Full kartong räknare
                            strtemp = strtemp & dblFull_D1_count & ";"                 'Normal kartong räknare
                            strtemp = strtemp & p_palett_type_raw(first_planned_order + 1) & ";"                 'Typ av flod (råvara)
                            strtemp = strtemp & p_palett_type_finished(first_planned_order + 1) & ";"                 'Typ av kartong (färdig)
                            strtemp = strtemp & p_prev_op_card_no(first_planned_order + 1) & ";"                 'föregående ktnr
                            strtemp = strtemp & strMelt_batch_no & ";"                 'Smältans nummer (smältchargnummer)
                            strtemp = strtemp & p_mother_tool_id(first_planned_order + 1) & ";"                 'Modersverktygsnummer
                            strtemp = strtemp & p_planned_unit_cost(first_planned_order + 1) & ";"                 'Accumulated_Actual_unit_cost, enhetskostand
                            strtemp = strtemp & strSF89_choice & ";"                 'Undertyp setup state
                            strtemp = strtemp & Math.Round(p_planqty(first_planned_order + 1)) & ";"                 'Accumulated_Planned_quantity_used_for_cost

                            If special_function105_status = "active" AndAlso strErp_connection_type = "1" Then
                                strtemp = strtemp & dblCancel_recalc_factor.ToString.Replace(",", ".") & ";"
                            Else
                                strtemp = strtemp & p_alternative_unit_recalc_factor(first_planned_order + 1).ToString.Replace(",", ".") & ";"
                            End If

                            strtemp = strtemp & p_unit_weight(first_planned_order + 1) & ";" 'Unit weight kvantitet, vikt per enhet
                            strtemp = strtemp & IIf(special_function175_status = "active", dblSF175_suggested_setup_factor_setup.ToString.Replace(",", "."), DoubleToString(p_man_factor_setup(first_planned_order + 1))) & ";"         'Man_factor_setup
                            strtemp = strtemp & IIf(special_function175_status = "active", dblSF175_suggested_setup_factor_run.ToString.Replace(",", "."), DoubleToString(p_man_factor_run(first_planned_order + 1))) & ";"           'Man_factor_run
                            strtemp = strtemp & ";"

                            strtemp = strtemp & IIf(p_last_op(first_planned_order + 1), 1, 0) & ";"                     'Sista operation
                            strtemp = strtemp & p_part_type_id(first_planned_order + 1).ToString & ";"      'Part_type_id
                            strtemp = strtemp & ";"
                            'Other
                            strtemp = strtemp & p_other_info_1(first_planned_order + 1) & ";"                         '1 Other_1 String
                            strtemp = strtemp & p_other_info_2(first_planned_order + 1) & ";"                         '2 Other_2 String
                            strtemp = strtemp & p_other_info_3(first_planned_order + 1) & ";"                         '3 Other_3 String
                            strtemp = strtemp & p_other_info_4(first_planned_order + 1) & ";"                         '4 Other_4 String
                            strtemp = strtemp & p_other_info_5(first_planned_order + 1) & ";"                         '5 Other_5 String
                            strtemp = strtemp & p_other_info_6(first_planned_order + 1) & ";"                         '6 Other_6 String
                            strtemp = strtemp & p_other_info_7(first_planned_order + 1) & ";"                         '7 Other_7 String
                            strtemp = strtemp & p_other_info_8(first_planned_order + 1) & ";"                         '8 Other_8 String
                            strtemp = strtemp & p_other_info_9(first_planned_order + 1) & ";"                         '9 Other_9 String
                            strtemp = strtemp & p_other_info_10(first_planned_order + 1) & ";"                         '10 Other_10 String
                            strtemp = strtemp & p_ManufactOrderLineNo(first_planned_order + 1) & ";"                         '11 order_line_no
                            'part info
                            strtemp = strtemp & p_part_info_11(first_planned_order + 1) & ";"                         '11 optional_1 String
                            strtemp = strtemp & p_part_info_12(first_planned_order + 1) & ";"                         '12 optional_2 String
                            strtemp = strtemp & p_part_info_13(first_planned_order + 1) & ";"                         '13 optional_3 String
                            strtemp = strtemp & p_part_info_14(first_planned_order + 1) & ";"                         '14 optional_4 String
                            strtemp = strtemp & p_part_info_15(first_planned_order + 1) & ";"                         '15 optional_5 String
                            strtemp = strtemp & p_part_info_16(first_planned_order + 1) & ";"                         '16 optional_6 String
                            strtemp = strtemp & p_part_info_17(first_planned_order + 1) & ";"                         '17 optional_7 String
                            strtemp = strtemp & p_part_info_18(first_planned_order + 1) & ";"                         '18 optional_8 String
                            strtemp = strtemp & p_part_info_19(first_planned_order + 1) & ";"                         '19 optional_9 String
                            strtemp = strtemp & p_part_info_20(first_planned_order + 1) & ";"                         '20 optional_10 String

                            'order info
                            strtemp = strtemp & p_part_info_21(first_planned_order + 1) & ";"                         '21 optional_1 String
                            strtemp = strtemp & p_part_info_22(first_planned_order + 1) & ";"                         '22 optional_2 String
                            strtemp = strtemp & p_part_info_23(first_planned_order + 1) & ";"                         '23 optional_3 String
                            strtemp = strtemp & p_part_info_24(first_planned_order + 1) & ";"                         '24 optional_4 String
                            strtemp = strtemp & p_part_info_25(first_planned_order + 1) & ";"                         '25 optional_5 String

                            strtemp = strtemp & p_other_info_11(first_planned_order + 1) & ";"                         '31 Other_1 String
                            strtemp = strtemp & p_other_info_12(first_planned_order + 1) & ";"                         '32 Other_2 String
                            strtemp = strtemp & p_other_info_13(first_planned_order + 1) & ";"                         '33 Other_3 String
                            strtemp = strtemp & p_other_info_14(first_planned_order + 1) & ";"                         '34 Other_4 String
                            strtemp = strtemp & p_other_info_15(first_planned_order + 1) & ";"                         '35 Other_5 String
                            strtemp = strtemp & p_other_info_16(first_planned_order + 1) & ";"                         '36 Other_6 String
                            strtemp = strtemp & p_other_info_17(first_planned_order + 1) & ";"                         '37 Other_7 String
                            strtemp = strtemp & p_other_info_18(first_planned_order + 1) & ";"                         '38 Other_8 String
                            strtemp = strtemp & p_other_info_19(first_planned_order + 1) & ";"                         '39 Other_9 String
                            strtemp = strtemp & p_other_info_20(first_planned_order + 1) & ";"                         '40 Other_10 String

                            strtemp = strtemp & p_part_info_1(first_planned_order + 1) & ";"                         '41 optional_1 String
                            strtemp = strtemp & p_part_info_2(first_planned_order + 1) & ";"                         '42 optional_2 String
                            strtemp = strtemp & p_part_info_3(first_planned_order + 1) & ";"                         '43 optional_3 String
                            strtemp = strtemp & p_part_info_4(first_planned_order + 1) & ";"                         '44 optional_4 String
                            strtemp = strtemp & p_part_info_5(first_planned_order + 1) & ";"                         '45 optional_5 String
                            strtemp = strtemp & p_part_info_6(first_planned_order + 1) & ";"                         '46 optional_6 String
                            strtemp = strtemp & p_part_info_7(first_planned_order + 1) & ";"                         '47 optional_7 String
                            strtemp = strtemp & p_part_info_8(first_planned_order + 1) & ";"                         '48 optional_8 String
                            strtemp = strtemp & p_part_info_9(first_planned_order + 1) & ";"                         '49 optional_9 String
                            strtemp = strtemp & p_part_info_10(first_planned_order + 1) & ";"                         '50 optional_10 String

                            strtemp = strtemp & p_remainingqty(first_planned_order + 1) & ";"                         'RemainingQuantity
                            strtemp = strtemp & p_produced_op_qty(first_planned_order + 1) & ";"                      'ProducedOpQuantity
                            strtemp = strtemp & p_scrapqty(first_planned_order + 1) & ";"                      'ScrapQuantity
                            strtemp = strtemp & dblSF266_qty.ToString & ";"
                            strtemp = strtemp & ";;"                                                      'Tom elpuls, tom soft_break_adjustment
                            strtemp = strtemp & p_drawing(first_planned_order + 1) & ";"                                                      'Drawing
                            logg(strtemp)
                            ' The card and quantity check uses offset +1, so it tests the order
                            ' whose fields were just appended.
                            If Len(p_cardno(first_planned_order + 1)) < 1 Or p_planqty(first_planned_order + 1) < 1 Then
                                intErrorCheck = 1
                            End If
                        End If
                        ' The slot blocks are separate If statements rather than ElseIf, but
                        ' selected_planned holds a single value, so at most one block appends
                        ' fields. This block reads offset +2: first_planned_order 6 gives index 8.
                        If selected_planned = 3 Then

                            If special_function105_status = "active" AndAlso strErp_connection_type = "1" Then
                                dblCancel_recalc_factor = objws.fensavo_get_monitor_recalc_factor(StrCompany_id, StrCompany_key, p_part_no(first_planned_order + 2))
                            ElseIf special_function105_status = "active" AndAlso strErp_connection_type = "0" Then
                                dblCancel_recalc_factor = p_alternative_unit_recalc_factor(first_planned_order + 2)
                            Else
                                dblCancel_recalc_factor = 1
                            End If

                            intRemzz = 0
                            If special_function86_status = "active" And strNext_card_no <> "" Then
                                strtemp = strtemp & strNext_card_no & ";"
                                strCard_no_started_order = strNext_card_no
                            Else
                                strtemp = strtemp & p_cardno(first_planned_order + 2) & ";"
                                strCard_no_started_order = p_cardno(first_planned_order + 2)
                            End If
                            strtemp = strtemp & p_porder(first_planned_order + 2) & ";"
                            strtemp = strtemp & strip_control_characters(p_part_no(first_planned_order + 2)) & ";"
                            strPart_no_started_order = strip_control_characters(p_part_no(first_planned_order + 2))
                            strtemp = strtemp & strip_control_characters(p_part_description(first_planned_order + 2)) & ";"
                            strtemp = strtemp & Math.Round(p_planqty(first_planned_order + 2) / dblCancel_recalc_factor, 4) & ";"

                            If special_function100_status = "active" Then
                                If bolCavity_control Then
                                    ' Here the division is bracketed before the factor is applied,
                                    ' which gives the same value as in the other slots. A cycle
                                    ' time of 45 with 3 cavities and factor 1 gives 15.
                                    strtemp = strtemp & Math.Round((p_planned_ctime(first_planned_order + 2) / intCavity) * dblCancel_recalc_factor, 4) & ";"
                                Else
                                    strtemp = strtemp & Math.Round((p_planned_ctime(first_planned_order + 2) / p_insatser(first_planned_order + 2)) * dblCancel_recalc_factor, 4) & ";"
                                End If
                            Else
                                strtemp = strtemp & Math.Round(p_planned_ctime(first_planned_order + 2) * dblCancel_recalc_factor, 4) & ";"
                            End If

                            If special_function39_status = "active" Then
                                strtemp = strtemp & intCavity.ToString & ";"
                            ElseIf bolCavity_control Then
                                strtemp = strtemp & intCavity.ToString & ";"
                            ElseIf special_function288_status = "active" Then
                                strtemp = strtemp & intCavity.ToString & ";"
                            Else
                                strtemp = strtemp & p_insatser(first_planned_order + 2) & ";"
                            End If
                            strtemp = strtemp & p_planned_setup_time(first_planned_order + 2) & ";"
                            strtemp = strtemp & Replace(CStr(p_capacity_factor(first_planned_order + 2)), ",", ".") & ";"
                            strtemp = strtemp & p_op_number(first_planned_order + 2) & ";"
                            If special_function288_status = "active" Then
                                strtemp = strtemp & intCavity_reduction.ToString & ";"      'SF_288 cavities
                            Else
                                strtemp = strtemp & "0;"      'SF_288 cavities
                            End If
                            strtemp = strtemp & p_revision(first_planned_order + 2) & ";"
                            strtemp = strtemp & inttemp & ";"
                            strtemp = strtemp & location & ";"
                            strtemp = strtemp & "0;"                        'Värmebehandling flagga
                            strtemp = strtemp & p_tool_id(first_planned_order + 2) & ";"                 'Verktygsid
                            strtemp = strtemp & ";"                 'Verktygskorrektion
                            strtemp = strtemp & ";"                 'Spricka i verktyg
                            strtemp = strtemp & ";"                 'Bytt verktyg
                            strtemp = strtemp & ";"                 'Kvittomax
                            strtemp = strtemp & ";"                 'Operation avbruten
                            If location > 1 Then
                                strtemp = strtemp & "1" & ";"                 'Forming flagga
                            Else
                                strtemp = strtemp & "0" & ";"                 'Forming flagga
                            End If

                            If unit_qty <> 1 Then
                                strtemp = strtemp & Replace(unit_qty.ToString, ",", ".") & ";"
                            Else

                                strtemp = strtemp & p_unit_qty(first_planned_order + 2) & ";"
                            End If


                            strtemp = strtemp & dblFull_D0_count & ";"                 'Full kartong räknare
                            strtemp = strtemp & dblFull_D1_count & ";"                 'Normal kartong räknare
                            strtemp = strtemp & p_palett_type_raw(first_planned_order + 2) & ";"                 'Typ av flod (råvara)
                            strtemp = strtemp & p_palett_type_finished(first_planned_order + 2) & ";"                 'Typ av kartong (färdig)
                            strtemp = strtemp & p_prev_op_card_no(first_planned_order + 2) & ";"                 'föregående ktnr
                            strtemp = strtemp & strMelt_batch_no & ";"                 'Smältans nummer (smältchargnummer)
                            strtemp = strtemp & p_mother_tool_id(first_planned_order + 2) & ";"                 'Modersverktygsnummer
                            strtemp = strtemp & p_planned_unit_cost(first_planned_order + 2) & ";"                 'Accumulated_Actual_unit_cost, enhetskostand
                            strtemp = strtemp & strSF89_choice & ";"                 'Undertyp setup state
                            ' The whole-number planned quantity at offset +2, again without the
                            ' unit factor.
                            strtemp = strtemp & Math.Round(p_planqty(first_planned_order + 2)) & ";"                 'Accumulated_Planned_quantity_used_for_cost
                            If special_function105_status = "active" AndAlso strErp_connection_type = "1" Then
                                strtemp = strtemp & dblCancel_recalc_factor.ToString.Replace(",", ".") & ";"
                            Else
                                strtemp = strtemp & p_alternative_unit_recalc_factor(first_planned_order + 2).ToString.Replace(",", ".") & ";"
                            End If
                            strtemp = strtemp & p_unit_weight(first_planned_order + 2) & ";" 'Unit weight kvantitet, vikt per enhet
                            strtemp = strtemp & IIf(special_function175_status = "active", dblSF175_suggested_setup_factor_setup.ToString.Replace(",", "."), DoubleToString(p_man_factor_setup(first_planned_order + 2))) & ";"         'Man_factor_setup
                            strtemp = strtemp & IIf(special_function175_status = "active", dblSF175_suggested_setup_factor_run.ToString.Replace(",", "."), DoubleToString(p_man_factor_run(first_planned_order + 2))) & ";"           'Man_factor_run
                            strtemp = strtemp & ";"

                            strtemp = strtemp & IIf(p_last_op(first_planned_order + 2), 1, 0) & ";"                     'Sista operation
                            strtemp = strtemp & p_part_type_id(first_planned_order + 2).ToString & ";"      'Part_type_id
                            strtemp = strtemp & ";"
                            'Other
                            strtemp = strtemp & p_other_info_1(first_planned_order + 2) & ";"                         '1 Other_1 String
                            strtemp = strtemp & p_other_info_2(first_planned_order + 2) & ";"                         '2 Other_2 String
                            strtemp = strtemp & p_other_info_3(first_planned_order + 2) & ";"                         '3 Other_3 String
                            strtemp = strtemp & p_other_info_4(first_planned_order + 2) & ";"                         '4 Other_4 String
                            strtemp = strtemp & p_other_info_5(first_planned_order + 2) & ";"                         '5 Other_5 String
                            strtemp = strtemp & p_other_info_6(first_planned_order + 2) & ";"                         '6 Other_6 String
                            strtemp = strtemp & p_other_info_7(first_planned_order + 2) & ";"                         '7 Other_7 String
                            strtemp = strtemp & p_other_info_8(first_planned_order + 2) & ";"                         '8 Other_8 String
                            strtemp = strtemp & p_other_info_9(first_planned_order + 2) & ";"                         '9 Other_9 String
                            strtemp = strtemp & p_other_info_10(first_planned_order + 2) & ";"                         '10 Other_10 String
                            strtemp = strtemp & p_ManufactOrderLineNo(first_planned_order + 2) & ";"                         '11 order_line_no
                            'part info
                            strtemp = strtemp & p_part_info_11(first_planned_order + 2) & ";"                         '11 optional_1 String
                            strtemp = strtemp & p_part_info_12(first_planned_order + 2) & ";"                         '12 optional_2 String
                            strtemp = strtemp & p_part_info_13(first_planned_order + 2) & ";"                         '13 optional_3 String
                            strtemp = strtemp & p_part_info_14(first_planned_order + 2) & ";"                         '14 optional_4 String
                            strtemp = strtemp & p_part_info_15(first_planned_order + 2) & ";"                         '15 optional_5 String
                            strtemp = strtemp & p_part_info_16(first_planned_order + 2) & ";"                         '16 optional_6 String
                            strtemp = strtemp & p_part_info_17(first_planned_order + 2) & ";"                         '17 optional_7 String
                            strtemp = strtemp & p_part_info_18(first_planned_order + 2) & ";"                         '18 optional_8 String
                            strtemp = strtemp & p_part_info_19(first_planned_order + 2) & ";"                         '19 optional_9 String
                            strtemp = strtemp & p_part_info_20(first_planned_order + 2) & ";"                         '20 optional_10 String

                            'order info
                            strtemp = strtemp & p_part_info_21(first_planned_order + 2) & ";"                         '21 optional_1 String
                            strtemp = strtemp & p_part_info_22(first_planned_order + 2) & ";"                         '22 optional_2 String
                            strtemp = strtemp & p_part_info_23(first_planned_order + 2) & ";"                         '23 optional_3 String
                            strtemp = strtemp & p_part_info_24(first_planned_order + 2) & ";"                         '24 optional_4 String
                            strtemp = strtemp & p_part_info_25(first_planned_order + 2) & ";"                         '25 optional_5 String

                            strtemp = strtemp & p_other_info_11(first_planned_order + 2) & ";"                         '31 Other_1 String
                            strtemp = strtemp & p_other_info_12(first_planned_order + 2) & ";"                         '32 Other_2 String
                            strtemp = strtemp & p_other_info_13(first_planned_order + 2) & ";"                         '33 Other_3 String
                            strtemp = strtemp & p_other_info_14(first_planned_order + 2) & ";"                         '34 Other_4 String
                            strtemp = strtemp & p_other_info_15(first_planned_order + 2) & ";"                         '35 Other_5 String
                            strtemp = strtemp & p_other_info_16(first_planned_order + 2) & ";"                         '36 Other_6 String
                            strtemp = strtemp & p_other_info_17(first_planned_order + 2) & ";"                         '37 Other_7 String
                            strtemp = strtemp & p_other_info_18(first_planned_order + 2) & ";"                         '38 Other_8 String
                            strtemp = strtemp & p_other_info_19(first_planned_order + 2) & ";"                         '39 Other_9 String
                            strtemp = strtemp & p_other_info_20(first_planned_order + 2) & ";"                         '40 Other_10 String

                            strtemp = strtemp & p_part_info_1(first_planned_order + 2) & ";"                         '41 optional_1 String
                            strtemp = strtemp & p_part_info_2(first_planned_order + 2) & ";"                         '42 optional_2 String
                            strtemp = strtemp & p_part_info_3(first_planned_order + 2) & ";"                         '43 optional_3 String
                            strtemp = strtemp & p_part_info_4(first_planned_order + 2) & ";"                         '44 optional_4 String
                            strtemp = strtemp & p_part_info_5(first_planned_order + 2) & ";"                         '45 optional_5 String
                            strtemp = strtemp & p_part_info_6(first_planned_order + 2) & ";"                         '46 optional_6 String
                            strtemp = strtemp & p_part_info_7(first_planned_order + 2) & ";"                         '47 optional_7 String
                            strtemp = strtemp & p_part_info_8(first_planned_order + 2) & ";"                         '48 optional_8 String
                            strtemp = strtemp & p_part_info_9(first_planned_order + 2) & ";"                         '49 optional_9 String
                            strtemp = strtemp & p_part_info_10(first_planned_order + 2) & ";"                         '50 optional_10 String

                            strtemp = strtemp & p_remainingqty(first_planned_order + 2) & ";"                         'RemainingQuantity
                            strtemp = strtemp & p_produced_op_qty(first_planned_order + 2) & ";"                      'ProducedOpQuantity
                            strtemp = strtemp & p_scrapqty(first_planned_order + 2) & ";"                      'ScrapQuantity
                            strtemp = strtemp & dblSF266_qty.ToString & ";"
                            strtemp = strtemp & ";;"                                                      'Tom elpuls, tom soft_break_adjustment

                            strtemp = strtemp & p_drawing(first_planned_order + 2) & ";"                         'Drawing
                            logg(strtemp)
                            ' The check at offset +2 sets intErrorCheck, which stops the request
                            ' at the gate after the slot blocks.
                            If Len(p_cardno(first_planned_order + 2)) < 1 Or p_planqty(first_planned_order + 2) < 1 Then
                                intErrorCheck = 1
                            End If
                        End If

                        ' Slot 4 reads offset +3, so with first_planned_order 1 every value comes
                        ' from index 4.
                        If selected_planned = 4 Then

                            If special_function105_status = "active" AndAlso strErp_connection_type = "1" Then
                                dblCancel_recalc_factor = objws.fensavo_get_monitor_recalc_factor(StrCompany_id, StrCompany_key, p_part_no(first_planned_order + 3))
                            ElseIf special_function105_status = "active" AndAlso strErp_connection_type = "0" Then
                                dblCancel_recalc_factor = p_alternative_unit_recalc_factor(first_planned_order + 3)
                            Else
                                dblCancel_recalc_factor = 1
                            End If

                            intRemzz = 0
                            If special_function86_status = "active" And strNext_card_no <> "" Then
                                strtemp = strtemp & strNext_card_no & ";"
                                strCard_no_started_order = strNext_card_no
                            Else
                                strtemp = strtemp & p_cardno(first_planned_order + 3) & ";"
                                strCard_no_started_order = p_cardno(first_planned_order + 3)
                            End If
                            strtemp = strtemp & p_porder(first_planned_order + 3) & ";"
                            strtemp = strtemp & strip_control_characters(p_part_no(first_planned_order + 3)) & ";"
                            strPart_no_started_order = strip_control_characters(p_part_no(first_planned_order + 3))
                            strtemp = strtemp & strip_control_characters(p_part_description(first_planned_order + 3)) & ";"
                            strtemp = strtemp & Math.Round(p_planqty(first_planned_order + 3) / dblCancel_recalc_factor, 4) & ";"
                            If special_function100_status = "active" Then
                                If bolCavity_control Then
                                    strtemp = strtemp & Math.Round((p_planned_ctime(first_planned_order + 3) / intCavity * dblCancel_recalc_factor), 4) & ";"
                                Else
                                    strtemp = strtemp & Math.Round((p_planned_ctime(first_planned_order + 3) / p_insatser(first_planned_order + 3) * dblCancel_recalc_factor), 4) & ";"
                                End If
                            Else
                                ' Cycle time and, just below, the capacity factor for offset +3
                                ' follow the slot 1 rules; only the index changes.
                                strtemp = strtemp & Math.Round(p_planned_ctime(first_planned_order + 3) * dblCancel_recalc_factor, 4) & ";"
                            End If
                            If special_function39_status = "active" Then
                                strtemp = strtemp & intCavity.ToString & ";"
                            ElseIf bolCavity_control Then
                                strtemp = strtemp & intCavity.ToString & ";"
                            ElseIf special_function288_status = "active" Then
                                strtemp = strtemp & intCavity.ToString & ";"
                            Else
                                strtemp = strtemp & p_insatser(first_planned_order + 3) & ";"
                            End If
                            strtemp = strtemp & p_planned_setup_time(first_planned_order + 3) & ";"
                            strtemp = strtemp & Replace(CStr(p_capacity_factor(first_planned_order + 3)), ",", ".") & ";"
                            strtemp = strtemp & p_op_number(first_planned_order + 3) & ";"
                            If special_function288_status = "active" Then
                                strtemp = strtemp & intCavity_reduction.ToString & ";"      'SF_288 cavities
                            Else
                                strtemp = strtemp & "0;"      'SF_288 cavities
                            End If
                            strtemp = strtemp & p_revision(first_planned_order + 3) & ";"
                            strtemp = strtemp & inttemp & ";"
                            strtemp = strtemp & location & ";"
                            strtemp = strtemp & "0;"                        'Värmebehandling flagga
                            strtemp = strtemp & p_tool_id(first_planned_order + 3) & ";"                 'Verktygsid
                            strtemp = strtemp & ";"                 'Verktygskorrektion
                            strtemp = strtemp & ";"                 'Spricka i verktyg
                            strtemp = strtemp & ";"                 'Bytt verktyg
                            strtemp = strtemp & ";"                 'Kvittomax
                            strtemp = strtemp & ";"                 'Operation avbruten
                            If location > 1 Then
                                strtemp = strtemp & "1" & ";"                 'Forming flagga
                            Else
                                strtemp = strtemp & "0" & ";"                 'Forming flagga
                            End If

                            If unit_qty <> 1 Then
                                strtemp = strtemp & Replace(unit_qty.ToString, ",", ".") & ";"
                            Else

                                strtemp = strtemp & p_unit_qty(first_planned_order + 3) & ";"
                            End If

                            strtemp = strtemp & dblFull_D0_count & ";"                 'Full kartong räknare
                            strtemp = strtemp & dblFull_D1_count & ";"                 'Normal kartong räknare
                            strtemp = strtemp & p_palett_type_raw(first_planned_order + 3) & ";"                 'Typ av flod (råvara)
                            strtemp = strtemp & p_palett_type_finished(first_planned_order + 3) & ";"                 'Typ av kartong (färdig)
                            strtemp = strtemp & p_prev_op_card_no(first_planned_order + 3) & ";"                 'föregående ktnr
                            strtemp = strtemp & strMelt_batch_no & ";"                 'Smältans nummer (smältchargnummer)
                            strtemp = strtemp & p_mother_tool_id(first_planned_order + 3) & ";"                 'Modersverktygsnummer
                            strtemp = strtemp & p_planned_unit_cost(first_planned_order + 3) & ";"                 'Accumulated_Actual_unit_cost, enhetskostand
                            strtemp = strtemp & strSF89_choice & ";"                 'Undertyp setup state
                            strtemp = strtemp & Math.Round(p_planqty(first_planned_order + 3)) & ";"                 'Accumulated_Planned_quantity_used_for_cost

                            If special_function105_status = "active" AndAlso strErp_connection_type = "1" Then
                                strtemp = strtemp & dblCancel_recalc_factor.ToString.Replace(",", ".") & ";"
                            Else
                                strtemp = strtemp & p_alternative_unit_recalc_factor(first_planned_order + 3).ToString.Replace(",", ".") & ";"
                            End If

                            strtemp = strtemp & p_unit_weight(first_planned_order + 3) & ";" 'Unit weight kvantitet, vikt per enhet
                            strtemp = strtemp & IIf(special_function175_status = "active", dblSF175_suggested_setup_factor_setup.ToString.Replace(",", "."), DoubleToString(p_man_factor_setup(first_planned_order + 3))) & ";"         'Man_factor_setup
                            strtemp = strtemp & IIf(special_function175_status = "active", dblSF175_suggested_setup_factor_run.ToString.Replace(",", "."), DoubleToString(p_man_factor_run(first_planned_order + 3))) & ";"           'Man_factor_run
                            strtemp = strtemp & ";"

                            strtemp = strtemp & IIf(p_last_op(first_planned_order + 3), 1, 0) & ";"                     'Sista operation
                            strtemp = strtemp & p_part_type_id(first_planned_order + 3).ToString & ";"      'Part_type_id
                            strtemp = strtemp & ";"
                            'Other
                            strtemp = strtemp & p_other_info_1(first_planned_order + 3) & ";"                         '1 Other_1 String
                            strtemp = strtemp & p_other_info_2(first_planned_order + 3) & ";"                         '2 Other_2 String
                            strtemp = strtemp & p_other_info_3(first_planned_order + 3) & ";"                         '3 Other_3 String
                            strtemp = strtemp & p_other_info_4(first_planned_order + 3) & ";"                         '4 Other_4 String
                            strtemp = strtemp & p_other_info_5(first_planned_order + 3) & ";"                         '5 Other_5 String
                            strtemp = strtemp & p_other_info_6(first_planned_order + 3) & ";"                         '6 Other_6 String
                            strtemp = strtemp & p_other_info_7(first_planned_order + 3) & ";"                         '7 Other_7 String
                            strtemp = strtemp & p_other_info_8(first_planned_order + 3) & ";"                         '8 Other_8 String
                            strtemp = strtemp & p_other_info_9(first_planned_order + 3) & ";"                         '9 Other_9 String
                            strtemp = strtemp & p_other_info_10(first_planned_order + 3) & ";"                         '10 Other_10 String
                            strtemp = strtemp & p_ManufactOrderLineNo(first_planned_order + 3) & ";"                         '11 order_line_no
                            'part info
                            strtemp = strtemp & p_part_info_11(first_planned_order + 3) & ";"                         '11 optional_1 String
                            strtemp = strtemp & p_part_info_12(first_planned_order + 3) & ";"                         '12 optional_2 String
                            strtemp = strtemp & p_part_info_13(first_planned_order + 3) & ";"                         '13 optional_3 String
                            strtemp = strtemp & p_part_info_14(first_planned_order + 3) & ";"                         '14 optional_4 String
                            strtemp = strtemp & p_part_info_15(first_planned_order + 3) & ";"                         '15 optional_5 String
                            strtemp = strtemp & p_part_info_16(first_planned_order + 3) & ";"                         '16 optional_6 String
                            strtemp = strtemp & p_part_info_17(first_planned_order + 3) & ";"                         '17 optional_7 String
                            strtemp = strtemp & p_part_info_18(first_planned_order + 3) & ";"                         '18 optional_8 String
                            strtemp = strtemp & p_part_info_19(first_planned_order + 3) & ";"                         '19 optional_9 String
                            strtemp = strtemp & p_part_info_20(first_planned_order + 3) & ";"                         '20 optional_10 String

                            'order info
                            strtemp = strtemp & p_part_info_21(first_planned_order + 3) & ";"                         '21 optional_1 String
                            strtemp = strtemp & p_part_info_22(first_planned_order + 3) & ";"                         '22 optional_2 String
                            strtemp = strtemp & p_part_info_23(first_planned_order + 3) & ";"                         '23 optional_3 String
                            strtemp = strtemp & p_part_info_24(first_planned_order + 3) & ";"                         '24 optional_4 String
                            strtemp = strtemp & p_part_info_25(first_planned_order + 3) & ";"                         '25 optional_5 String

                            strtemp = strtemp & p_other_info_11(first_planned_order + 3) & ";"                         '31 Other_1 String
                            strtemp = strtemp & p_other_info_12(first_planned_order + 3) & ";"                         '32 Other_2 String
                            strtemp = strtemp & p_other_info_13(first_planned_order + 3) & ";"                         '33 Other_3 String
                            strtemp = strtemp & p_other_info_14(first_planned_order + 3) & ";"                         '34 Other_4 String
                            strtemp = strtemp & p_other_info_15(first_planned_order + 3) & ";"                         '35 Other_5 String
                            strtemp = strtemp & p_other_info_16(first_planned_order + 3) & ";"                         '36 Other_6 String
                            strtemp = strtemp & p_other_info_17(first_planned_order + 3) & ";"                         '37 Other_7 String
                            strtemp = strtemp & p_other_info_18(first_planned_order + 3) & ";"                         '38 Other_8 String
                            strtemp = strtemp & p_other_info_19(first_planned_order + 3) & ";"                         '39 Other_9 String
                            strtemp = strtemp & p_other_info_20(first_planned_order + 3) & ";"                         '40 Other_10 String

                            strtemp = strtemp & p_part_info_1(first_planned_order + 3) & ";"                         '41 optional_1 String
                            strtemp = strtemp & p_part_info_2(first_planned_order + 3) & ";"                         '42 optional_2 String
                            strtemp = strtemp & p_part_info_3(first_planned_order + 3) & ";"                         '43 optional_3 String
                            strtemp = strtemp & p_part_info_4(first_planned_order + 3) & ";"                         '44 optional_4 String
                            strtemp = strtemp & p_part_info_5(first_planned_order + 3) & ";"                         '45 optional_5 String
                            strtemp = strtemp & p_part_info_6(first_planned_order + 3) & ";"                         '46 optional_6 String
                            strtemp = strtemp & p_part_info_7(first_planned_order + 3) & ";"                         '47 optional_7 String
                            strtemp = strtemp & p_part_info_8(first_planned_order + 3) & ";"                         '48 optional_8 String
                            strtemp = strtemp & p_part_info_9(first_planned_order + 3) & ";"                         '49 optional_9 String
                            strtemp = strtemp & p_part_info_10(first_planned_order + 3) & ";"                         '50 optional_10 String

                            strtemp = strtemp & p_remainingqty(first_planned_order + 3) & ";"                         'RemainingQuantity
                            strtemp = strtemp & p_produced_op_qty(first_planned_order + 3) & ";"                      'ProducedOpQuantity
                            strtemp = strtemp & p_scrapqty(first_planned_order + 3) & ";"                      'ScrapQuantity
                            strtemp = strtemp & dblSF266_qty.ToString & ";"
                            strtemp = strtemp & ";;"                                                      'Tom elpuls, tom soft_break_adjustment
                            strtemp = strtemp & p_drawing(first_planned_order + 3) & ";"                                                      'Drawing
                            logg(strtemp)
                            ' The card number and planned quantity checked here are those of
                            ' offset +3.
                            If Len(p_cardno(first_planned_order + 3)) < 1 Or p_planqty(first_planned_order + 3) < 1 Then
                                intErrorCheck = 1
                            End If
                        End If

                        ' Slot 5 reads offset +4, the last offset covered. A selected_planned of
                        ' 0, as left by an earlier reset, or one above 5 runs no block, so
                        ' intRemzz stays 1 and strtemp keeps only its four header fields.
                        If selected_planned = 5 Then

                            If special_function105_status = "active" AndAlso strErp_connection_type = "1" Then
                                dblCancel_recalc_factor = objws.fensavo_get_monitor_recalc_factor(StrCompany_id, StrCompany_key, p_part_no(first_planned_order + 4))
                            ElseIf special_function105_status = "active" AndAlso strErp_connection_type = "0" Then
                                dblCancel_recalc_factor = p_alternative_unit_recalc_factor(first_planned_order + 4)
                            Else
                                dblCancel_recalc_factor = 1
                            End If

                            intRemzz = 0
                            If special_function86_status = "active" And strNext_card_no <> "" Then
                                strtemp = strtemp & strNext_card_no & ";"
                                strCard_no_started_order = strNext_card_no
                            Else
                                strtemp = strtemp & p_cardno(first_planned_order + 4) & ";"
                                strCard_no_started_order = p_cardno(first_planned_order + 4)
                            End If
                            strtemp = strtemp & p_porder(first_planned_order + 4) & ";"
                            strtemp = strtemp & strip_control_characters(p_part_no(first_planned_order + 4)) & ";"
                            strPart_no_started_order = strip_control_characters(p_part_no(first_planned_order + 4))
                            strtemp = strtemp & strip_control_characters(p_part_description(first_planned_order + 4)) & ";"
                            strtemp = strtemp & Math.Round(p_planqty(first_planned_order + 4) / dblCancel_recalc_factor, 4) & ";"
                            If special_function100_status = "active" Then
                                If bolCavity_control Then
                                    strtemp = strtemp & Math.Round((p_planned_ctime(first_planned_order + 4) / intCavity * dblCancel_recalc_factor), 4) & ";"
                                Else
                                    strtemp = strtemp & Math.Round((p_planned_ctime(first_planned_order + 4) / p_insatser(first_planned_order + 4) * dblCancel_recalc_factor), 4) & ";"
                                End If
                            Else
                                strtemp = strtemp & Math.Round(p_planned_ctime(first_planned_order + 4) * dblCancel_recalc_factor, 4) & ";"
                            End If

                            If special_function39_status = "active" Then
                                strtemp = strtemp & intCavity.ToString & ";"
                            ElseIf bolCavity_control Then
                                strtemp = strtemp & intCavity.ToString & ";"
                            ElseIf special_function288_status = "active" Then
                                strtemp = strtemp & intCavity.ToString & ";"
                            Else
                                strtemp = strtemp & p_insatser(first_planned_order + 4) & ";"
                            End If

                            strtemp = strtemp & p_planned_setup_time(first_planned_order + 4) & ";"
                            strtemp = strtemp & Replace(CStr(p_capacity_factor(first_planned_order + 4)), ",", ".") & ";"
                            strtemp = strtemp & p_op_number(first_planned_order + 4) & ";"
                            If special_function288_status = "active" Then
                                strtemp = strtemp & intCavity_reduction.ToString & ";"      'SF_288 cavities
                            Else
                                strtemp = strtemp & "0;"      'SF_288 cavities
                            End If
                            strtemp = strtemp & p_revision(first_planned_order + 4) & ";"
                            strtemp = strtemp & inttemp & ";"
                            strtemp = strtemp & location & ";"
                            strtemp = strtemp & "0;"                        'Värmebehandling flagga
                            strtemp = strtemp & p_tool_id(first_planned_order + 4) & ";"                 'Verktygsid
                            strtemp = strtemp & ";"                 'Verktygskorrektion
                            strtemp = strtemp & ";"                 'Spricka i verktyg
                            strtemp = strtemp & ";"                 'Bytt verktyg
                            strtemp = strtemp & ";"                 'Kvittomax
                            strtemp = strtemp & ";"                 'Operation avbruten
                            If location > 1 Then
                                strtemp = strtemp & "1" & ";"                 'Forming flagga
                            Else
                                strtemp = strtemp & "0" & ";"                 'Forming flagga
                            End If

                            If unit_qty <> 1 Then
                                strtemp = strtemp & Replace(unit_qty.ToString, ",", ".") & ";"
                            Else

                                strtemp = strtemp & p_unit_qty(first_planned_order + 4) & ";"
                            End If

                            strtemp = strtemp & dblFull_D0_count & ";"                 'Full kartong räknare
                            strtemp = strtemp & dblFull_D1_count & ";"                 'Normal kartong räknare
                            strtemp = strtemp & p_palett_type_raw(first_planned_order + 4) & ";"                 'Typ av flod (råvara)
                            strtemp = strtemp & p_palett_type_finished(first_planned_order + 4) & ";"                 'Typ av kartong (färdig)
                            strtemp = strtemp & p_prev_op_card_no(first_planned_order + 4) & ";"                 'föregående ktnr
                            strtemp = strtemp & strMelt_batch_no & ";"                 'Smältans nummer (smältchargnummer)
                            strtemp = strtemp & p_mother_tool_id(first_planned_order + 4) & ";"                 'Modersverktygsnummer
                            strtemp = strtemp & p_planned_unit_cost(first_planned_order + 4) & ";"                 'Accumulated_Actual_unit_cost, enhetskostand
                            strtemp = strtemp & strSF89_choice & ";"                 'Undertyp setup state
                            strtemp = strtemp & Math.Round(p_planqty(first_planned_order + 4)) & ";"                 'Accumulated_Planned_quantity_used_for_cost

                            If special_function105_status = "active" AndAlso strErp_connection_type = "1" Then
                                strtemp = strtemp & dblCancel_recalc_factor.ToString.Replace(",", ".") & ";"
                            Else
                                strtemp = strtemp & p_alternative_unit_recalc_factor(first_planned_order + 4).ToString.Replace(",", ".") & ";"
                            End If

                            strtemp = strtemp & p_unit_weight(first_planned_order + 4) & ";" 'Unit weight kvantitet, vikt per enhet
                            strtemp = strtemp & IIf(special_function175_status = "active", dblSF175_suggested_setup_factor_setup.ToString.Replace(",", "."), DoubleToString(p_man_factor_setup(first_planned_order + 4))) & ";"         'Man_factor_setup
                            strtemp = strtemp & IIf(special_function175_status = "active", dblSF175_suggested_setup_factor_run.ToString.Replace(",", "."), DoubleToString(p_man_factor_run(first_planned_order + 4))) & ";"           'Man_factor_run
                            strtemp = strtemp & ";"

                            strtemp = strtemp & IIf(p_last_op(first_planned_order + 4), 1, 0) & ";"                     'Sista operation
                            strtemp = strtemp & p_part_type_id(first_planned_order + 4).ToString & ";"      'Part_type_id
                            strtemp = strtemp & ";"
                            'Other
                            strtemp = strtemp & p_other_info_1(first_planned_order + 4) & ";"                         '1 Other_1 String
                            strtemp = strtemp & p_other_info_2(first_planned_order + 4) & ";"                         '2 Other_2 String
                            strtemp = strtemp & p_other_info_3(first_planned_order + 4) & ";"                         '3 Other_3 String
                            strtemp = strtemp & p_other_info_4(first_planned_order + 4) & ";"                         '4 Other_4 String
                            strtemp = strtemp & p_other_info_5(first_planned_order + 4) & ";"                         '5 Other_5 String
                            strtemp = strtemp & p_other_info_6(first_planned_order + 4) & ";"                         '6 Other_6 String
                            strtemp = strtemp & p_other_info_7(first_planned_order + 4) & ";"                         '7 Other_7 String
                            strtemp = strtemp & p_other_info_8(first_planned_order + 4) & ";"                         '8 Other_8 String
                            strtemp = strtemp & p_other_info_9(first_planned_order + 4) & ";"                         '9 Other_9 String
                            strtemp = strtemp & p_other_info_10(first_planned_order + 4) & ";"                         '10 Other_10 String
                            strtemp = strtemp & p_ManufactOrderLineNo(first_planned_order + 4) & ";"                         '11 order_line_no
                            'part info
                            strtemp = strtemp & p_part_info_11(first_planned_order + 4) & ";"                         '11 optional_1 String
                            strtemp = strtemp & p_part_info_12(first_planned_order + 4) & ";"                         '12 optional_2 String
                            strtemp = strtemp & p_part_info_13(first_planned_order + 4) & ";"                         '13 optional_3 String
                            strtemp = strtemp & p_part_info_14(first_planned_order + 4) & ";"                         '14 optional_4 String
                            strtemp = strtemp & p_part_info_15(first_planned_order + 4) & ";"                         '15 optional_5 String
                            strtemp = strtemp & p_part_info_16(first_planned_order + 4) & ";"                         '16 optional_6 String
                            strtemp = strtemp & p_part_info_17(first_planned_order + 4) & ";"                         '17 optional_7 String
                            strtemp = strtemp & p_part_info_18(first_planned_order + 4) & ";"                         '18 optional_8 String
                            strtemp = strtemp & p_part_info_19(first_planned_order + 4) & ";"                         '19 optional_9 String
                            strtemp = strtemp & p_part_info_20(first_planned_order + 4) & ";"                         '20 optional_10 String

                            'order info
                            strtemp = strtemp & p_part_info_21(first_planned_order + 4) & ";"                         '21 optional_1 String
                            strtemp = strtemp & p_part_info_22(first_planned_order + 4) & ";"                         '22 optional_2 String
                            strtemp = strtemp & p_part_info_23(first_planned_order + 4) & ";"                         '23 optional_3 String
                            strtemp = strtemp & p_part_info_24(first_planned_order + 4) & ";"                         '24 optional_4 String
                            strtemp = strtemp & p_part_info_25(first_planned_order + 4) & ";"                         '25 optional_5 String

                            strtemp = strtemp & p_other_info_11(first_planned_order + 4) & ";"                         '31 Other_1 String
                            strtemp = strtemp & p_other_info_12(first_planned_order + 4) & ";"                         '32 Other_2 String
                            strtemp = strtemp & p_other_info_13(first_planned_order + 4) & ";"                         '33 Other_3 String
                            strtemp = strtemp & p_other_info_14(first_planned_order + 4) & ";"                         '34 Other_4 String
                            strtemp = strtemp & p_other_info_15(first_planned_order + 4) & ";"                         '35 Other_5 String
                            strtemp = strtemp & p_other_info_16(first_planned_order + 4) & ";"                         '36 Other_6 String
                            strtemp = strtemp & p_other_info_17(first_planned_order + 4) & ";"                         '37 Other_7 String
                            strtemp = strtemp & p_other_info_18(first_planned_order + 4) & ";"                         '38 Other_8 String
                            strtemp = strtemp & p_other_info_19(first_planned_order + 4) & ";"                         '39 Other_9 String
                            strtemp = strtemp & p_other_info_20(first_planned_order + 4) & ";"                         '40 Other_10 String

                            strtemp = strtemp & p_part_info_1(first_planned_order + 4) & ";"                         '41 optional_1 String
                            strtemp = strtemp & p_part_info_2(first_planned_order + 4) & ";"                         '42 optional_2 String
                            strtemp = strtemp & p_part_info_3(first_planned_order + 4) & ";"                         '43 optional_3 String
                            strtemp = strtemp & p_part_info_4(first_planned_order + 4) & ";"                         '44 optional_4 String
                            strtemp = strtemp & p_part_info_5(first_planned_order + 4) & ";"                         '45 optional_5 String
                            strtemp = strtemp & p_part_info_6(first_planned_order + 4) & ";"                         '46 optional_6 String
                            strtemp = strtemp & p_part_info_7(first_planned_order + 4) & ";"                         '47 optional_7 String
                            strtemp = strtemp & p_part_info_8(first_planned_order + 4) & ";"                         '48 optional_8 String
                            strtemp = strtemp & p_part_info_9(first_planned_order + 4) & ";"                         '49 optional_9 String
                            strtemp = strtemp & p_part_info_10(first_planned_order + 4) & ";"                         '50 optional_10 String

                            strtemp = strtemp & p_remainingqty(first_planned_order + 4) & ";"                         'RemainingQuantity
                            strtemp = strtemp & p_produced_op_qty(first_planned_order + 4) & ";"                      'ProducedOpQuantity
                            strtemp = strtemp & p_scrapqty(first_planned_order + 4) & ";"                      'ScrapQuantity
                            strtemp = strtemp & dblSF266_qty.ToString & ";"
                            strtemp = strtemp & ";;"                                                      'Tom elpuls, tom soft_break_adjustment
                            strtemp = strtemp & p_drawing(first_planned_order + 4) & ";"                                                      'Drawing

                            logg(strtemp)
                            If Len(p_cardno(first_planned_order + 4)) < 1 Or p_planqty(first_planned_order + 4) < 1 Then
                                intErrorCheck = 1
                            End If
                        End If
                        ' A failed card or quantity check shows a warning and sets result to
                        ' "error". The request is then held back by the gate below.
                        If intErrorCheck = 1 Then
                            MsgBox(tlFensavo.Tl(1021), 48, tlFensavo.Tl(611) & " " & tlFensavo.Tl(24))
                            result = "error"
                        End If

                        ' intRemzz 1 means no slot block ran. With special_function6_status empty
                        ' that is an error. With any other value, intRemzz is cleared and the
                        ' request is sent with whatever strCard_no_started_order already held.
                        If intRemzz = 1 And special_function6_status = "" Then
                            MsgBox(tlFensavo.Tl(998), 48, tlFensavo.Tl(611) & " " & tlFensavo.Tl(24))
                            result = "error"
                        Else
                            intRemzz = 0
                        End If
                        'Special function 142
                        If special_function142_status = "active" Then
                            ' The SF142 check runs before the error gate, so it can replace an
                            ' "error" result with "SF142" and leave the method. It checks
                            ' strCard_no_started_order against the machine.
                            If objws.fensavo_check_SF142_20_0_10(StrCompany_id, StrCompany_key, strCard_no_started_order, strMachine_id) = False Then
                                result = "SF142"
                                MsgBox(tlFensavo.Tl(3269), vbExclamation + vbOKOnly, "Fensavo - eTouch")
                                Exit Sub
                            End If
                        End If

                        ' The request is sent only when the card and quantity check passed and
                        ' either a slot block ran or SF6 allowed the start without one.
                        If intErrorCheck = 0 And intRemzz = 0 Then
                            Try
                                If BolProxy Then objws = webservicelocal_proxy()
                                ' The service timeout is raised to 120000 milliseconds for the
                                ' start request and restored after the reply has been handled. The
                                ' restore sits inside the Try, so an exception before it leaves
                                ' the raised value in place.
                                iObj_ws_timeout = objws.Timeout
                                'Sets timeout to 120 secs
                                objws.Timeout = 120000

                                ' Without cavity control and without SF288, intCavity is taken
                                ' from the selected slot's p_insatser just before sending. In that
                                ' case the count sent is the slot's own.
                                If bolCavity_control = False Then
                                    If special_function288_status <> "active" Then
                                        intCavity = p_insatser(first_planned_order + selected_planned - 1)
                                    End If
                                End If

                                ' The request names the start_work_order function, and its values
                                ' are added one by one below.
                                Dim objFensavoJson As FensavoJsonSendData = New FensavoJsonSendData(Functions.start_work_order)
                                Dim objFensavoReturn As FensavoReturnData = New FensavoReturnData

                                ' insatser is sent only for a positive count and only while
                                ' special_function250_status is empty. Machine id, card number and
                                ' the SF266 quantity are always sent.
                                If intCavity > 0 AndAlso special_function250_status = "" Then
                                    objFensavoJson.AddValue("insatser", intCavity)
                                End If
                                objFensavoJson.AddValue("machine_id", strMachine_id)
                                objFensavoJson.AddValue("card_no", strCard_no_started_order)
                                objFensavoJson.AddValue("sf266_qty", dblSF266_qty)

                                'cavities for SF288
                                If special_function288_status = "active" Then
                                    ' With SF288, the count and the reduction also travel as
                                    ' cavities and cavity_reduction, for example 8 and 2 for
                                    ' returns {8, 6}.
                                    objFensavoJson.AddValue("cavities", intCavity)
                                    objFensavoJson.AddValue("cavity_reduction", intCavity_reduction)
                                End If


                                ' Only the call_message text of the reply is used from here on.
                                strReturnVal = objFensavoJson.Execute.call_message
                                ' The wording of this log line is chosen by intMax_cavities.
                                ' Whether insatser was actually sent depends on intCavity and the
                                ' SF250 status.
                                logg("Returning from executeJson-method start_work_order with res [" & strReturnVal & "] " & IIf(intMax_cavities > 0, "using cavities [" & intCavity.ToString & "]", " not sending intCavities since it was 0.") & " SF250_status [" & special_function250_status & "]")

                                ' handle_ws_start_order_result receives the raw reply and the
                                ' form. The text it returns is what every check below compares.
                                strReturnVal = handle_ws_start_order_result(strReturnVal, Me)

                                logg("Returning from handle_ws_start_order_result with res [" & strReturnVal & "]")
                                ' The timeout saved before the request is put back once the reply
                                ' has been handled.
                                objws.Timeout = iObj_ws_timeout


                                ' A reply of the form "code;number" has its second part checked
                                ' first and is then reduced to "OK" when its first part is OK.
                                ' "OK;4166" shows tlFensavo.Tl(5633) and then counts as "OK". A
                                ' 4166 after any other first part also shows the message but stays
                                ' a failure.
                                If strReturnVal.Contains(";") Then
                                    If UCase(divide(strReturnVal, ";")(1)) = "4166" Then show_three_second_message(tlFensavo.Tl(5633), ParentForm)
                                    If UCase(divide(strReturnVal, ";")(0)) = "OK" Then strReturnVal = "OK"
                                End If

                                ' Any reply containing 6237 counts as the SF367 notification. It
                                ' suppresses both generic failure boxes further on.
                                If strReturnVal.Contains("6237") Then
                                    bolSF367_kvitto_vital_notification_already_shown = True
                                End If
                                ' The generic warning appears for any reply other than "OK". It is
                                ' skipped when the SF367 notification was shown or when the reply
                                ' is exactly the text tlFensavo.Tl(7657), which gets its own box
                                ' next.
                                If strReturnVal <> "OK" AndAlso bolSF367_kvitto_vital_notification_already_shown = False AndAlso strReturnVal <> tlFensavo.Tl(7657) Then
                                    MsgBox(tlFensavo.Tl(6130).Replace("[X]", vbNewLine), vbExclamation + vbOKOnly, tlFensavo.Tl(6129))
                                End If

                                ' A reply equal to Tl(7657) is shown in a box titled SF367 and
                                ' sets the flag, so the failure box after the Try is skipped.
                                If strReturnVal = tlFensavo.Tl(7657) Then
                                    MsgBox(tlFensavo.Tl(7657), vbExclamation + vbOKOnly, "SF367")
                                    bolSF367_kvitto_vital_notification_already_shown = True
                                End If
                            Catch ex As Exception
                                ' A failure anywhere in sending or handling is logged and turned
                                ' into the non-numeric text "error access ws". That text leads
                                ' into the cancel path with an empty detail line.
                                logg("error start_work_order 1), " & ex.Message)
                                strReturnVal = "error access ws"
                            End Try

                            If strReturnVal <> "OK" Then

                                ' A numeric reply is shown as that translation, so "1234" shows
                                ' tlFensavo.Tl(1234). Any other text is left out of the message.
                                If IsNumeric(strReturnVal) Then
                                    strReturnVal = tlFensavo.Tl(CInt(strReturnVal))
                                Else
                                    strReturnVal = ""
                                End If

                                ' This box is skipped when the SF367 flag is set. The log line
                                ' after it records the translated text or an empty string, not the
                                ' raw reply.
                                If bolSF367_kvitto_vital_notification_already_shown = False Then MsgBox(tlFensavo.Tl(929) & ". " & tlFensavo.Tl(1023) & " " & tlFensavo.Tl(1022) & vbCrLf & strReturnVal, 48, tlFensavo.Tl(611) & " " & tlFensavo.Tl(24))

                                logg("Start work order prevented, result from WS was : " & strReturnVal)

                                'Allow the user to start another order here, but display the original problem
                                read_planned_orders(True, False)
                                ' Planned and running orders are read again and both screens
                                ' redrawn before leaving, so the operator picks from freshly
                                ' loaded lists.
                                fill_planned_order_screen()

                                Dim intReturn As Integer = 0
                                read_running_orders(intReturn, False)
                                fill_running_order_screen()

                                ' The refused start returns "CANCELLED" and leaves before the
                                ' selection reset, so selected_planned keeps the slot that was
                                ' tried.
                                result = "CANCELLED"

                                Exit Sub
                            End If

                            ' On OK with last_order set, three things happen. The card total is
                            ' refreshed unless bolSuppress_screen_updates_at_orderstart is set.
                            ' The green and red card numbers restart at "1". The pallet flag
                            ' becomes 1 unless SF90 is active.
                            If strReturnVal = "OK" And last_order Then
                                If bolSuppress_screen_updates_at_orderstart = False Then
                                    update_card_total()
                                End If
                                strGreen_card_no = "1"
                                strRed_card_no = "1"
                                If special_function90_status <> "active" Then
                                    intPallet_flag = 1
                                End If
                            End If

                        End If
                    Else
                        MsgBox(tlFensavo.Tl(1021), 48, tlFensavo.Tl(611) & " " & tlFensavo.Tl(24))
                        result = "error"
                    End If

                End If
            End If

            ' With last_order set, the selection is cleared and all five panels return to
            ' WhiteSmoke. This also runs after the "error" and order-already-running outcomes,
            ' which do not leave early.
            If last_order Then
                selected_planned = 0
                po_panel1.BackColor = Color.WhiteSmoke
                po_Panel2.BackColor = Color.WhiteSmoke
                po_Panel3.BackColor = Color.WhiteSmoke
                po_Panel4.BackColor = Color.WhiteSmoke
                po_panel5.BackColor = Color.WhiteSmoke

            End If


            ' Reaching here without either error text means the start request returned OK. From
            ' here on, result is reused for service replies, so after a start the caller gets the
            ' reply of the object-status reset, which these calls compare with lowercase "ok".
            If result <> "error" And result <> "error, order already running" Then
                If BolProxy Then objws = webservicelocal_proxy()
                'save use of consumption room tool to reserve palet
                If bolConsumption_tool = True Then
                    ' With bolConsumption_tool set, the consumption tool use is recorded for the
                    ' started card number, intShift and intTotal_prod_order. A reply other than
                    ' "ok" is only logged, and the reset call below overwrites result in any case.
                    result = objws.fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_S(StrCompany_id, StrCompany_key, strCard_no_started_order, intShift, intTotal_prod_order)
                    If result <> "ok" Then logg("start_order:Call to fensavo_eTouch_Create_work_order_consumption_tool_data resulted in error.")
                End If
                ' The object-status reset runs for every start that gets this far. A reply other
                ' than "ok" is logged with the machine id and becomes the final result.
                result = objws.fensavo_reset_object_status_at_workorder_start(StrCompany_id, StrCompany_key, strMachine_id)
                If result <> "ok" Then
                    logg("Running fensavo_reset_object_status_at_workorder_start resulted in error, check ws log for further details. Machine_id = " & strMachine_id)
                End If
            End If

            ' SF30 clears the machine's blocked status only when no running orders are loaded,
            ' that is, when r_cardno is Nothing. A failed call is only logged.
            If result <> "error" And result <> "error, order already running" And special_function30_status = "active" Then
                If IsNothing(r_cardno) Then
                    If objws.fensavo_set_machine_blocked_status_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, False) = False Then
                        logg("Failed setting machine update_status_block = 0 at machine [" & strMachine_id & "] in start_work_order.")
                    End If
                End If
            End If

            Try
                ' SF45 fetches the operation text for the started card number and ERP system. Only
                ' the first cell of the first table is used, and only when call_code is 0 and
                ' ds_is_valid accepts the dataset. A blank text shows nothing.
                If strCard_no_started_order <> "" AndAlso special_function45_status = "active" And result <> "error" And result <> "error, order already running" Then


                    Dim objgetoptext As New FensavoJsonSendData(Functions.get_operation_texts)
                    Dim objDalmerioRes As New FensavoReturnData
                    Dim ds As New DataSet
                    objgetoptext.AddValue("card_no", strCard_no_started_order)
                    objgetoptext.AddValue("erp_system", strErp_system_used)
                    objDalmerioRes = objgetoptext.Execute
                    ds = objDalmerioRes.GetReturnValue

                    If objDalmerioRes.call_code = 0 AndAlso ds_is_valid(ds) Then
                        strOp_text = ds.Tables(0).Rows(0)(0)
                    Else
                        strOp_text = ""
                    End If

                    If Trim(strOp_text) <> "" Then

                        ' SF298 shows the text in an HTML box sized to the form; otherwise a plain
                        ' message box is used. Any exception in this lookup is logged and does not
                        ' change result.
                        If special_function298_status = "active" Then
                            show_HTML_msgbox(strOp_text, Me.Size)
                        Else
                            MsgBox(IIf(IsNothing(strOp_text), "", strOp_text), MsgBoxStyle.OkOnly, "Fensavo - eTouch")
                        End If
                    End If

                End If

            Catch ex As Exception
                logg("errors occurred in start_work_order while fetching op_texts, message : " & ex.Message)
            End Try

            If special_function104_status = "active" And result <> "error" And result <> "error, order already running" Then
                Dim objMonitor_TO_text As String
                ' Splitting the record on ";" gives company id, key, machine id, time, card number
                ' and production order as fields 0 to 5. Index 5 therefore passes the production
                ' order of the started slot. A non-blank reply is shown in an information box.
                objMonitor_TO_text = objws.fensavo_get_Monitor_TO_text(StrCompany_id, StrCompany_key, divide(strtemp, ";")(5))
                If Trim(objMonitor_TO_text) <> "" Then
                    MsgBox(objMonitor_TO_text, MsgBoxStyle.OkOnly + vbInformation, "Fensavo - eTouch")
                End If
            End If
            If special_function159_status = "active" Then
                ' With SF159, load_card_total runs on every path that reaches this point,
                ' including the error outcomes.
                load_card_total(Nothing)
            End If

        Catch exx As Exception
            ' Any exception not caught further in is logged with the index that was being read.
            ' For example, first_planned_order 3 and selected_planned 2 give 3+2- 1 = 4, which can
            ' be compared with the logged upper bound of p_cardno. Changes made before the
            ' exception, such as a replaced tool id, stay in place.
            logg("errors occurred in start_work_order, message : " & exx.Message & vbCrLf & "Ubound(p_cardno) = " & UBound(p_cardno) & ", index adressed : first_planned_order + selected_planned - 1 = " & first_planned_order & "+" & selected_planned & "- 1 = " & first_planned_order + selected_planned - 1)
        End Try

    End Sub

End Class
