''' <summary>
''' Displays the details of one work order, looked up by card number, as a read-only form. The
''' caller writes card_no and app_starting_me before the form is shown, because the Load handler
''' reads both. Load resizes the close button for the calling application, sets every caption
''' through tlFensavo.Tl, and asks objws.fensavo_get_work_order_info for the order data. When
''' ds_is_valid accepts the returned DataSet, load_info copies the first row of its first table into
''' labels and text boxes, using "-" or zero for missing values; otherwise a message is shown and
''' the form closes itself. Errors are logged through logg rather than shown.
''' </summary>
Public Class frmOrder_info
    Private p_order As Integer

    'Flaggan som talar om vartifrån formen anropas de olika applikationerna
    Private strApp_starting_me As String = ""

#Region "Properties"
    ''' <summary>
    ''' Stores the card number that the Load handler passes to the web service, so it has to be set
    ''' before the form is shown; changing it afterwards does not reload the data.
    ''' </summary>
    Public WriteOnly Property card_no() As Integer
        Set(ByVal value As Integer)
            Me.intCard_no = value
        End Set
    End Property

    ''' <summary>
    ''' Read only by customize_form during Load, compared without case, so it must be set before
    ''' Show to take effect.
    ''' </summary>
    Public WriteOnly Property app_starting_me() As String
        Set(ByVal value As String)
            Me.strApp_starting_me = value
        End Set
    End Property
    Public WriteOnly Property p_order_no() As Integer
        Set(ByVal value As Integer)
            Me.p_order = value
        End Set
    End Property

#End Region
    ''' <summary>
    ''' Backing field written by card_no and passed as the third argument of the work order query.
    ''' </summary>
    Private intCard_no As String
    ''' <summary>
    ''' Runs layout and captions before the query, so the window is fully captioned even when the
    ''' query fails. Any exception in these steps is logged and the form stays open with whatever
    ''' had been set up to that point.
    ''' </summary>
    Private Sub frmOrder_info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dsAllInfo As New DataSet

        Try
            Call customize_form()
            'call subrutin för att ändra text på alla grafiska element
            Call translate_form()
            ' The card number is the only order-specific input to the query; the trailing argument
            ' is always zero here.
            dsAllInfo = objws.fensavo_get_work_order_info(StrCompany_id, StrCompany_key, intCard_no, 0L)

            ' Only a DataSet accepted by ds_is_valid reaches load_info; any other result shows the
            ' message and closes the form.
            If ds_is_valid(dsAllInfo) = True Then
                Call load_info(dsAllInfo)
            Else
                MsgBox(tlFensavo.Tl(555))
                ' Posting the close through BeginInvoke lets it run after the Load handler has
                ' returned and the message loop picks it up, instead of tearing the form down
                ' while its own Load event is still on the stack.
                Me.BeginInvoke(New MethodInvoker(Sub()
                                                     Me.Dispose()
                                                     Me.Close()
                                                 End Sub))
            End If

        Catch ex As Exception
            logg("Errors occurred in frmOrder_info_Load, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' An empty or "dratenex" caller, compared without case, gets a small button. "etouch" gets a
    ''' large bold button for the terminal. Any other value keeps the designer's position and size.
    ''' Exceptions here are ignored.
    ''' </summary>
    Private Sub customize_form()
        Try
            'Förstorar formens knappar om fensavo körs från klientens bildskärm
            If strApp_starting_me = "" Or LCase(strApp_starting_me) = "dratenex" Then
                ' These are absolute client coordinates, so moving or resizing the form in the
                ' designer means updating both branches by hand.
                btnOrder_info_cancel.Location = New Point(931, 706)
                btnOrder_info_cancel.Size = New Point(90, 25)
            ElseIf LCase(strApp_starting_me) = "etouch" Then
                'Anropas från terminal
                btnOrder_info_cancel.Location = New Point(855, 677)
                btnOrder_info_cancel.Size = New Point(166, 54)
                btnOrder_info_cancel.Font = New Font("Arial", 20, FontStyle.Bold)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Every value comes from row 0 of table 0; other rows are ignored. If that table is empty, the
    ''' first row access throws, the error is logged, and every control keeps its designer text. A
    ''' failure partway through stops all further filling, so controls after the failing column also
    ''' keep their designer text.
    ''' </summary>
    Private Sub load_info(ByRef dsInfo As DataSet)

        Dim dblParam_value As Double = 0.0

        Try
            ' Layout is suspended while some forty controls change text, and the matching
            ' ResumeLayout sits after the Try block so it runs even when a column read throws.
            Me.SuspendLayout()
            'Labelmässig info
            lblOrder_info_work_order_no.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("work_order_no")) = True, "-", dsInfo.Tables(0).Rows(0)("work_order_no"))
            lblOrder_info_op_no.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("op_number")) = True, "-", dsInfo.Tables(0).Rows(0)("op_number"))
            lblOrder_info_card_no.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("card_no")) = True, "-", dsInfo.Tables(0).Rows(0)("card_no"))
            lblOrder_info_machine_id.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("machine_id")) = True, "-", dsInfo.Tables(0).Rows(0)("machine_id"))
            lblOrder_info_cavity_reduction.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("cavity_reduction")) = True, "-", dsInfo.Tables(0).Rows(0)("cavity_reduction"))
            lblOrder_info_part_no.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("part_no")) = True, "-", dsInfo.Tables(0).Rows(0)("part_no"))
            txtOrder_info_cavities.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("insatser")) = True, "-", dsInfo.Tables(0).Rows(0)("insatser"))
            lblOrder_info_part_description.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("part_description")) = True, "-", dsInfo.Tables(0).Rows(0)("part_description"))
            lblParts_detail_start_date.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("start_date")) = True, "-", dsInfo.Tables(0).Rows(0)("start_date"))
            lblOrder_info_stop_date.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("stop_date")) = True, "-", dsInfo.Tables(0).Rows(0)("stop_date"))

            Try
                ' Missing quantities count as zero, so the remainder is computed in every case,
                ' e.g. planned 1000 and good 250.5 gives "749.50", and planned 100 and good 120
                ' gives "-20.00". A value that cannot convert to Double throws, and the inner
                ' Catch shows "-" without aborting the rest of load_info.
                Dim dblPlanned_qty As Double = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("planned_qty")) = True, 0, dsInfo.Tables(0).Rows(0)("planned_qty"))
                Dim dblGood_prod_qty As Double = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("good_prod_qty")) = True, 0, dsInfo.Tables(0).Rows(0)("good_prod_qty"))

                lblRem_qty_value.Text = Math.Round((dblPlanned_qty - dblGood_prod_qty), 2).ToString("n2")
            Catch ex As Exception
                lblRem_qty_value.Text = "-"
            End Try

            ' Only an order whose is_running value equals "1" gets a remaining time and an
            ' estimated finish; DBNull counts as "0", so such orders show "-" for both.
            If IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("is_running")) = True, "0", dsInfo.Tables(0).Rows(0)("is_running")) = "1" Then
                Try
                    ' When remaining_order_time is not numeric, no branch sets the label, so it
                    ' keeps whatever text it already had.
                    If IsNumeric(dsInfo.Tables(0).Rows(0)("remaining_order_time")) = True Then
                        lblRem_time_value.Text = Math.Round(dsInfo.Tables(0).Rows(0)("remaining_order_time"), 2)
                    End If
                Catch ex As Exception
                    lblRem_time_value.Text = "-"
                End Try
                Try
                    ' The finish time is displayed as stored only when it parses as a date;
                    ' otherwise "-".
                    If IsDate(dsInfo.Tables(0).Rows(0)("order_finished")) = True Then
                        lblEstimated_finished_time_value.Text = dsInfo.Tables(0).Rows(0)("order_finished")
                    Else
                        lblEstimated_finished_time_value.Text = "-"
                    End If
                Catch ex As Exception
                    lblEstimated_finished_time_value.Text = "-"
                End Try
            Else
                lblRem_time_value.Text = "-"
                lblEstimated_finished_time_value.Text = "-"
            End If
            lblOrder_info_tool_id.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("tool_id")) = True, "-", dsInfo.Tables(0).Rows(0)("tool_id"))
            lblOrder_info_mother_form.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("mother_tool_id")) = True, "-", dsInfo.Tables(0).Rows(0)("mother_tool_id"))

            ' dblParam_value is reused as scratch for every numeric field below: DBNull becomes
            ' 0.0, and the value is rounded to two decimals for display, e.g. 87.456 becomes
            ' "87.46".
            If IsDBNull(dsInfo.Tables(0).Rows(0)("t_percent")) Then dblParam_value = 0.0 Else dblParam_value = dsInfo.Tables(0).Rows(0)("t_percent")
            lblOrder_info_machine_eff.Text = Math.Round(dblParam_value, 2)
            If IsDBNull(dsInfo.Tables(0).Rows(0)("a_percent")) Then dblParam_value = 0.0 Else dblParam_value = dsInfo.Tables(0).Rows(0)("a_percent")
            lblOrder_info_speed.Text = Math.Round(dblParam_value, 2)
            If IsDBNull(dsInfo.Tables(0).Rows(0)("k_percent")) Then dblParam_value = 0.0 Else dblParam_value = dsInfo.Tables(0).Rows(0)("k_percent")
            lblOrder_info_quality.Text = Math.Round(dblParam_value, 2)
            If IsDBNull(dsInfo.Tables(0).Rows(0)("tak")) Then dblParam_value = 0.0 Else dblParam_value = dsInfo.Tables(0).Rows(0)("tak")
            lblOrder_info_TAK.Text = Math.Round(dblParam_value, 2)

            'Quantity produced
            'afrs 16153
            lblOrder_info_planned_qty.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("planned_qty")) = True, "-", dsInfo.Tables(0).Rows(0)("planned_qty"))
            lblOrder_info_good_qty.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("good_prod_qty")) = True, "-", dsInfo.Tables(0).Rows(0)("good_prod_qty"))
            lblOrder_info_erp_qty.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("erp_prod_qty")) = True, "-", dsInfo.Tables(0).Rows(0)("erp_prod_qty"))
            txtOrder_info_machine_cycles.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("cycles")) = True, "-", dsInfo.Tables(0).Rows(0)("cycles"))
            txtOrder_info_machine_qty.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("machine_prod_qty")) = True, "-", dsInfo.Tables(0).Rows(0)("machine_prod_qty"))

            'Time
            If IsDBNull(dsInfo.Tables(0).Rows(0)("planned_total_time")) Then dblParam_value = 0.0 Else dblParam_value = dsInfo.Tables(0).Rows(0)("planned_total_time") / 3600
            lblOrder_info_plan_time.Text = Math.Round(dblParam_value, 2)
            If IsDBNull(dsInfo.Tables(0).Rows(0)("planned_unit_time")) Then dblParam_value = 0.0 Else dblParam_value = dsInfo.Tables(0).Rows(0)("planned_unit_time")
            lblOrder_info_plan_unit_time.Text = math.round(dblParam_value, 2)
            If IsDBNull(dsInfo.Tables(0).Rows(0)("planned_cycle_time")) Then dblParam_value = 0.0 Else dblParam_value = dsInfo.Tables(0).Rows(0)("planned_cycle_time")
            txtOrder_info_planned_cycle_time.Text = Math.Round(dblParam_value, 2)

            If IsDBNull(dsInfo.Tables(0).Rows(0)("unit_time")) Then dblParam_value = 0.0 Else dblParam_value = dsInfo.Tables(0).Rows(0)("unit_time")
            lblOrder_info_real_unit_time.Text = math.round(dblParam_value, 2)

            If IsDBNull(dsInfo.Tables(0).Rows(0)("real_cycle_time")) Then dblParam_value = 0.0 Else dblParam_value = dsInfo.Tables(0).Rows(0)("real_cycle_time")
            txtOrder_info_real_cycle_time.Text = math.round(dblParam_value, 2)

            ' Stop time during the order is converted from seconds to hours, and dblParam_value
            ' must still hold this result at the next statement.
            If IsDBNull(dsInfo.Tables(0).Rows(0)("stop_time")) Then dblParam_value = 0.0 Else dblParam_value = dsInfo.Tables(0).Rows(0)("stop_time") / 3600
            lblOrder_info_stoptime_during_wo_time.Text = Math.Round(dblParam_value, 2)

            ' Total time adds the stop hours left in dblParam_value to the machine run time
            ' converted to hours, e.g. stop 1800 s and run 7200 s give 0.5 + 2 = "2.5". Putting
            ' another assignment to dblParam_value between these two lines would change the total.
            lblOrder_info_tot_time.Text = Math.Round((dblParam_value + If(IsDBNull(dsInfo.Tables(0).Rows(0)("machine_run_time")) = True, 0, dsInfo.Tables(0).Rows(0)("machine_run_time") / 3600)), 2)

            'Scrap
            If IsDBNull(dsInfo.Tables(0).Rows(0)("scrap_qty")) Then dblParam_value = 0.0 Else dblParam_value = dsInfo.Tables(0).Rows(0)("scrap_qty")
            lblOrder_info_scrap_qty.Text = Math.Round(dblParam_value, 2)
            If IsDBNull(dsInfo.Tables(0).Rows(0)("scrap_percent")) Then dblParam_value = 0.0 Else dblParam_value = dsInfo.Tables(0).Rows(0)("scrap_percent")
            lblOrder_info_scrap_procent.Text = Math.Round(dblParam_value, 2)
            'Setup
            If IsDBNull(dsInfo.Tables(0).Rows(0)("planned_setup_time")) Then dblParam_value = 0.0 Else dblParam_value = dsInfo.Tables(0).Rows(0)("planned_setup_time")
            ' Planned setup time is shown without conversion, while real setup time below is
            ' divided by 3600, so the two are shown in different units unless the stored values
            ' already differ in unit.
            lblOrder_info_setup_planned.Text = Math.Round(dblParam_value, 2)
            If IsDBNull(dsInfo.Tables(0).Rows(0)("erp_scrap_qty")) Then dblParam_value = 0.0 Else dblParam_value = dsInfo.Tables(0).Rows(0)("erp_scrap_qty")
            lblOrder_info_erp_scrap_qty.Text = Math.Round(dblParam_value, 2)

            ' Real setup time in seconds becomes hours, e.g. 2700 becomes 0.75.
            If IsDBNull(dsInfo.Tables(0).Rows(0)("setup_time")) Then dblParam_value = 0.0 Else dblParam_value = (dsInfo.Tables(0).Rows(0)("setup_time") / 3600)
            lblOrder_info_setup_real.Text = Math.Round(dblParam_value, 2)
            lblOrder_info_setup_order_started_by.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("emp_start_wo")) = True, "-", dsInfo.Tables(0).Rows(0)("emp_start_wo"))
            lblOrder_info_setup_first_piece_time.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("first_piece_time")) = True, "-", dsInfo.Tables(0).Rows(0)("first_piece_time"))
            lblOrder_info_setup_order_ended_by.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("emp_end_wo")) = True, "-", dsInfo.Tables(0).Rows(0)("emp_end_wo"))
            lblOrder_info_setup_emp_first_piece_wo.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("emp_first_piece_wo")) = True, "-", dsInfo.Tables(0).Rows(0)("emp_first_piece_wo"))
            lblOrder_info_setup_type.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("setup_type")) = True, "-", dsInfo.Tables(0).Rows(0)("setup_type"))
            lblOrder_info_setup_note.Text = IIf(IsDBNull(dsInfo.Tables(0).Rows(0)("setup_note")) = True, "-", dsInfo.Tables(0).Rows(0)("setup_note"))
            'New params 20220526
            txtOrder_info_runtime_machine.Text = Math.Round(If(IsDBNull(dsInfo.Tables(0).Rows(0)("machine_run_time")) = True, "0", dsInfo.Tables(0).Rows(0)("machine_run_time") / 3600), 2)
            ' Stop time within production time, also converted from seconds to hours, with DBNull
            ' shown as 0.
            txtOrder_info_stoptime_during_prod_time.Text = Math.Round(If(IsDBNull(dsInfo.Tables(0).Rows(0)("stop_time_during_prod_time")) = True, "0", dsInfo.Tables(0).Rows(0)("stop_time_during_prod_time") / 3600), 2)

        Catch ex As Exception
            ' Only the first failure is logged; nothing is shown to the user, and the partly
            ' filled form stays open.
            logg("Errors occurred in frmOrder_info, load_info, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Me.ResumeLayout()
    End Sub
    ''' <summary>
    ''' Every caption comes from tlFensavo.Tl by number. Some headers join two or three entries and
    ''' lowercase all but the first. If a lookup throws, the error is logged and the remaining
    ''' captions keep their designer English text.
    ''' </summary>
    Private Sub translate_form()
        Try
            'Data_menu_items
            'Start form - Order info    Aug 11, 2016
            Text = tlFensavo.Tl(660) & " - " & Now.ToString("yyyy-MM-dd HH:mm:ss") '"Start form - Order info    Aug 11, 2016"

            'TAK
            gpbOrder_info_TAK.Text = tlFensavo.Tl(599)                 'TAK
            lblOrder_info_TAK_head.Text = tlFensavo.Tl(599)            'TAK
            lblOrder_info_machine_eff_head.Text = tlFensavo.Tl(5952)    'T Maskineffektivitet Produktionskvot
            lblOrder_info_speed_head.Text = tlFensavo.Tl(5953)         'A Verklig hastighet / Ideal hastighet
            lblOrder_info_quality_head.Text = tlFensavo.Tl(5954)       'Quality

            'Header
            lblOrder_info_wo_no_head.Text = tlFensavo.Tl(586)          'Work order no
            lblOrder_info_op_no_head.Text = tlFensavo.Tl(603)          'Op number
            lblOrder_info_machine_id_head.Text = tlFensavo.Tl(1)       '"Machine"
            lblOrder_info_card_no_head.Text = tlFensavo.Tl(502)         'Card no
            lblOrder_info_cavity_reduction_head.Text = tlFensavo.Tl(388)   'Cavity reduction
            lblOrder_info_part_no_head.Text = tlFensavo.Tl(393)        '"Part no:"
            lblOrder_info_part_description_head.Text = tlFensavo.Tl(394)   '"Part description:"
            lblOrder_info_start_date_head.Text = tlFensavo.Tl(50)      '"Startdate"
            lblOrder_info_stop_date_head.Text = tlFensavo.Tl(458)     '"Stopdate:"
            lblOrder_info_tool_id_head.Text = tlFensavo.Tl(777)
            lblOrder_info_mother_form_head.Text = tlFensavo.Tl(1539)

            'Quantity
            lblOrder_info_planned_qty_head.Text = tlFensavo.Tl(1227)
            lblOrder_info_good_qty_head.Text = tlFensavo.Tl(581)           'Good quantity
            lblOrder_info_erp_qty_head.Text = tlFensavo.Tl(1697)           'Erp quantity

            'Time
            lblOrder_info_tot_time_head.Text = tlFensavo.Tl(636) & " " & LCase(tlFensavo.Tl(1395)) & " " & LCase(tlFensavo.Tl(564))   '"Total time"
            ' LCase is applied to the joined pair here, which gives the same result as lowercasing
            ' each entry separately.
            lblOrder_info_plan_time_head.Text = tlFensavo.Tl(1533) & " " & LCase(tlFensavo.Tl(1395) & " " & tlFensavo.Tl(564))
            lblOrder_info_plan_unit_time_head.Text = tlFensavo.Tl(966)
            lblOrder_info_real_unit_time_head.Text = tlFensavo.Tl(636) & " " & LCase(tlFensavo.Tl(1523))
            lblOrder_info_machine_qty_head.Text = tlFensavo.Tl(1743)
            'Scrap
            lblOrder_info_scrap_qty_head.Text = tlFensavo.Tl(554)    '"Quantity"
            lblOrder_info_erp_scrap_qty_head.Text = tlFensavo.Tl(1635)      '"Erp quantity"

            'Setup
            lblOrder_info_setup_planned_head.Text = tlFensavo.Tl(1508)
            lblOrder_info_setup_real_head.Text = tlFensavo.Tl(661)     '"Real"
            lblOrder_info_setup_order_started_by_head.Text = tlFensavo.Tl(1534)    '"Order started by"
            lblOrder_info_setup_first_piece_time_head.Text = tlFensavo.Tl(1535)    '"Time as approved FB to bes"
            lblOrder_info_setup_order_ended_by_head.Text = tlFensavo.Tl(1536)      '"Order ended by"
            lblOrder_info_setup_emp_first_piece_wo_head.Text = tlFensavo.Tl(1542)  '"Operator that approved FB"
            lblOrder_info_setup_note_head.Text = tlFensavo.Tl(1384) & " " & tlFensavo.Tl(638)     'Setup note
            lblOrder_info_setup_type_head.Text = tlFensavo.Tl(1442)    '"Setup type"

            'Extra lables - add 2013-05-20
            lblOrder_info_planned_cycle_time_head.Text = tlFensavo.Tl(207)     '"Planned cycle time"
            ' Joins entry 1, which is also the machine header above, with a lowercased second
            ' entry to build a compound header.
            lblOrder_info_machine_cycles_head.Text = tlFensavo.Tl(1) & " " & LCase(tlFensavo.Tl(80))     ' "Machine cycles"
            lblOrder_info_real_cycle_time_head.Text = tlFensavo.Tl(636) & " " & LCase(tlFensavo.Tl(222))  '"Real cycle time"
            lblOrder_info_cavities_head.Text = tlFensavo.Tl(106)   'Cavities
            'Groupboxes

            gpbOrder_info_quantity.Text = (tlFensavo.Tl(574))      '"Quantity:"
            gpbOrder_info_time.Text = tlFensavo.Tl(27)         '"Time:"
            gpbOrder_info_scrap.Text = tlFensavo.Tl(65)        '"Scrap:"
            gpbOrder_info_setup.Text = tlFensavo.Tl(1324)      '"Setup:"
            gpbOrder_info_tool.Text = tlFensavo.Tl(496)        '"Tool:"
            ' Reuses the same entry as the work order number header.
            gpbOrder_info.Text = tlFensavo.Tl(586)  '"Order info:"

            'New labels
            lblOrder_info_runtime_machine_head.Text = tlFensavo.Tl(1701)
            lblOrder_info_stoptime_during_prod_time_head.Text = tlFensavo.Tl(1716)

            'Buttons
            btnOrder_info_cancel.Text = tlFensavo.Tl(484)      'Close

            lblEstimated_finished_time.Text = tlFensavo.Tl(593)
            lblRem_hours.Text = tlFensavo.Tl(397)
            lblRem_qty.Text = tlFensavo.Tl(83)

            lblOrder_info_stoptime_during_wo_time_head.Text = tlFensavo.Tl(1860)
        Catch ex As Exception
            logg("Errors occurred in frmOrder_info, translate_form, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Releases the form after closing it, so this instance cannot be shown again; callers need a
    ''' new instance each time.
    ''' </summary>
    Private Sub btnOrder_info_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrder_info_cancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
