' Event handlers on the shared frmetouch form for an on-screen note keyboard, a numeric keypad for
' good quantity, and two statistics menu entries that switch the form's tab control to stop-reason
' or historical-order views. Keys edit txtNote or txtGood_qty_number purely as text, by appending,
' prepending or trimming characters, and parse nothing. The cancel handlers leave these tabs
' through show_tab(False). The statistics handlers clear the pallet, scrap and history flags, stop
' tmrUpdate_overview and select their tab. Across all of them, tmrControl is switched off and on
' to restart its countdown, and back_to_main_tab is disabled while the view changes.
#Region "uses"
Imports System.Configuration
Imports System.Data.OleDb
Imports Newtonsoft.Json
Imports System.Threading
Imports DevExpress.Utils.Menu
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports MQTTnet.Internal
Imports OpcLabs.EasyOpc.DataAccess.Discovery
Imports Dratenex.eltevik
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraBars.Docking2010

#End Region

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

#Region "declarations"

    ''' <summary>
    ''' Set to "stop reason" by the stop-reason statistics handler below.
    ''' </summary>
    Dim strStop_reason_statistics_content As String
    ''' <summary>
    ''' Letter buttons of the note keyboard whose captions the shift key flips; add_colButton_note
    ''' must have filled it before shift is pressed.
    ''' </summary>
    Dim colButton_note As Collection

#End Region

    ''' <summary>
    ''' Hides the note tab without clearing txtNote, so the typed text is still there when the tab
    ''' is next shown.
    ''' </summary>
    Private Sub btnNote_cancel_Click(sender As Object, e As EventArgs) Handles btnNote_cancel.Click
        ' back_to_main_tab is held disabled while show_tab runs and re-enabled afterwards, and
        ' tmrControl is turned on in case it was stopped.
        back_to_main_tab.Enabled = False

        show_tab(False)

        back_to_main_tab.Enabled = True
        tmrControl.Enabled = True
    End Sub

    Private Sub btnNote_space_Click(sender As Object, e As EventArgs) Handles btnNote_space.Click
        txtNote.Text = txtNote.Text + " "
    End Sub

    ''' <summary>
    ''' The caption of btnNote_q is the case indicator for every key: if it reads "Q" all captions
    ''' go lower case, otherwise all go upper case. A letter key then presumably types its current
    ''' caption, so this one flag decides the case of everything entered.
    ''' </summary>
    Private Sub btnNote_shift_Click(sender As Object, e As EventArgs) Handles btnNote_shift.Click

        If btnNote_q.Text = "Q" Then
            ' objButton is typed Object, so .Text is resolved by late binding at run time.
            For Each objButton As Object In colButton_note
                objButton.Text = LCase(objButton.Text)
            Next
        Else
            For Each objButton As Object In colButton_note
                objButton.Text = UCase(objButton.Text)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Registers the 29 letter buttons, a to z followed by aa, ae and oo, for the shift key.
    ''' btnNote_q must stay in the list because the shift handler reads its caption to decide the
    ''' direction of the flip.
    ''' </summary>
    Private Sub add_colButton_note()
        colButton_note.Add(btnNote_a)
        colButton_note.Add(btnNote_b)
        colButton_note.Add(btnNote_c)
        colButton_note.Add(btnNote_d)
        colButton_note.Add(btnNote_e)
        colButton_note.Add(btnNote_f)
        colButton_note.Add(btnNote_g)
        colButton_note.Add(btnNote_h)
        colButton_note.Add(btnNote_i)
        colButton_note.Add(btnNote_j)
        colButton_note.Add(btnNote_k)
        colButton_note.Add(btnNote_l)
        colButton_note.Add(btnNote_m)
        colButton_note.Add(btnNote_n)
        colButton_note.Add(btnNote_o)
        colButton_note.Add(btnNote_p)
        colButton_note.Add(btnNote_q)
        colButton_note.Add(btnNote_r)
        colButton_note.Add(btnNote_s)
        colButton_note.Add(btnNote_t)
        colButton_note.Add(btnNote_u)
        colButton_note.Add(btnNote_v)
        colButton_note.Add(btnNote_w)
        colButton_note.Add(btnNote_x)
        colButton_note.Add(btnNote_y)
        colButton_note.Add(btnNote_z)
        colButton_note.Add(btnNote_aa)
        colButton_note.Add(btnNote_ae)
        colButton_note.Add(btnNote_oo)
    End Sub

    Private Sub btnEnter_Click(sender As Object, e As EventArgs) Handles btnEnter.Click
        ' vbCrLf adds two characters, carriage return and line feed.
        txtNote.Text = txtNote.Text + vbCrLf
    End Sub

    ''' <summary>
    ''' Removes the last character by taking the first Len-1 characters, e.g. "abc" gives Mid("abc",
    ''' 1, 2) = "ab". The k &gt; 0 guard keeps Mid from getting a negative length on an empty box.
    ''' After Enter, one press removes only the line feed of vbCrLf, so a second press is needed to
    ''' remove the carriage return.
    ''' </summary>
    Private Sub btnNote_backspace_Click(sender As Object, e As EventArgs) Handles btnNote_backspace.Click
        Dim str As String = txtNote.Text
        Dim k As Integer = Len(str)
        If k > 0 Then
            txtNote.Text = Mid(str, 1, k - 1)
        End If
    End Sub

    Private Sub statistics_menu_stop_reason1_Click(sender As Object, e As EventArgs) Handles statistics_menu_stop_reason.Click
        ' back_to_main_tab is re-enabled in Finally, so it comes back even if a step here throws.
        Try
            strStop_reason_statistics_content = "stop reason"
            chStop_reason_pareto_chart.Dispose() 'to make sure the correct diagram will be shown
            ' The pareto toggle starts unchecked for each visit, so the plain stop-reason view is
            ' shown first.
            chkbtnStat_stop_reason_pareto.Checked = False
            chkbtnStat_stop_reason_pareto.Enabled = True
            bolPallet = False
            bolEnter_scrap = False
            bolScrap_history = False
            bolHistory = False
            chStop_reason.Visible = False
            back_to_main_tab.Enabled = False
            ' Switching the timer off and on restarts its interval from zero, so the next tick
            ' comes a full interval after the tab change.
            tmrControl.Enabled = False
            tmrControl.Enabled = True
            bolStopreason_by_group_show = False
            btnStat_stop_reason_order.Enabled = True
            lblStat_stop_reason.Text = tlFensavo.Tl(523)
            tabeTouch.SelectTab(tabpStatistics_stop_reason)
            ' The overview refresh stays off while this statistics tab is open.
            tmrUpdate_overview.Enabled = False

            ' The pareto toggle is shown only when StrCompany_id equals "1001"; for every other
            ' company it is hidden.
            If StrCompany_id = "1001" Then
                chkbtnStat_stop_reason_pareto.Visible = True
            Else
                chkbtnStat_stop_reason_pareto.Visible = False
            End If

        Catch ex As Exception
            logg("Errors occurred in statistics_menu_stop_reason1_Click, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try

    End Sub


    Private Sub statistics_menu_order_Click(sender As Object, e As EventArgs) Handles statistics_menu_order.Click
        bolPallet = False
        bolEnter_scrap = False
        bolHistory = False
        ' The card history call has its own Try, so a failed web call is only logged and the
        ' statistics view still opens.
        Try
            ' r_cardno is used at index 1; the call is skipped when no card array is set.
            If Not IsNothing(r_cardno) Then objws.fensavo_create_card_history_record(StrCompany_id, StrCompany_key, r_cardno(1), strMachine_id) 'update card state so prod will not show this order
        Catch ex As Exception
            logg("Errors occurred in statistics_menu_order_Click, trying to create card_history-record, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


        ' The label shows Tl(1075) while the view is cleared and the tab is selected, and then
        ' Tl(1076) just before the data is fetched.
        lbl_statistics_order.Text = tlFensavo.Tl(1075) + "..." 'default setting
        empty_stat_order()
        ' back_to_main_tab is toggled off and on at once, so it ends up enabled whatever its state
        ' was before.
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True
        tmrControl.Enabled = False
        tmrControl.Enabled = True
        bolStopreason_by_group_show = False

        tabeTouch.SelectTab(tabpStatistics_order)
        ' DoEvents lets the tab switch and label text paint before the blocking web service call
        ' below.
        System.Windows.Forms.Application.DoEvents()
        lbl_statistics_order.Text = tlFensavo.Tl(1076) ' default setting

        tmrUpdate_overview.Enabled = False
        Dim ds As New DataSet
        Try
            gpbStatistics_historical_order.Visible = True
            ' With a current part, history is requested for r_part_no(1) and r_op_number(1);
            ' without one, an empty part number and operation 0 are sent.
            If Not IsNothing(r_part_no) Then ds = objws.get_historical_orders_by_part_no(StrCompany_id, StrCompany_key, r_part_no(1), strMachine_id, r_op_number(1))
            If IsNothing(r_part_no) Then ds = objws.get_historical_orders_by_part_no(StrCompany_id, StrCompany_key, "", strMachine_id, 0)

            dgvStatistics_historical_orders.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            ' The header mode is set to AutoSize and then to EnableResizing; the fixed header
            ' height of 20 only takes effect once the mode is no longer AutoSize.
            dgvStatistics_historical_orders.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
            dgvStatistics_historical_orders.RowTemplate.Height = 75
            dgvStatistics_historical_orders.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing
            dgvStatistics_historical_orders.ColumnHeadersHeight = 20
            dgvStatistics_historical_orders.ScrollBars = ScrollBars.None
            ' The grid binds to the first table of the result. Every column name below must exist
            ' in that table: a lookup of a missing name yields Nothing, the property assignment
            ' throws, and the Catch logs it while the remaining headers keep their raw names.
            dgvStatistics_historical_orders.DataSource = ds.Tables(0)
            ' Key and ordering columns are hidden; every other column gets a translated header
            ' from tlFensavo.
            dgvStatistics_historical_orders.Columns("record_no").Visible = False
            dgvStatistics_historical_orders.Columns("company_id").Visible = False
            dgvStatistics_historical_orders.Columns("p_order").Visible = False
            dgvStatistics_historical_orders.Columns("work_order_no").HeaderText = tlFensavo.Tl(67) ' "wo_no"
            dgvStatistics_historical_orders.Columns("part_description").HeaderText = tlFensavo.Tl(394) ' "part_description"
            dgvStatistics_historical_orders.Columns("machine_id").HeaderText = tlFensavo.Tl(179) ' "machine_id"
            dgvStatistics_historical_orders.Columns("card_no").HeaderText = tlFensavo.Tl(848) ' "card_no"
            dgvStatistics_historical_orders.Columns("tool_id").HeaderText = tlFensavo.Tl(777) ' "tool_id"
            dgvStatistics_historical_orders.Columns("op_number").HeaderText = tlFensavo.Tl(1666) '"op_number"
            dgvStatistics_historical_orders.Columns("mother_tool_id").HeaderText = tlFensavo.Tl(1539) '"mother_tool_id"
            dgvStatistics_historical_orders.Columns("cavity_reduction").HeaderText = tlFensavo.Tl(797) '"cavity_reduction"
            dgvStatistics_historical_orders.Columns("start_date").HeaderText = tlFensavo.Tl(457) '"start_date"
            dgvStatistics_historical_orders.Columns("stop_date").HeaderText = tlFensavo.Tl(52) '"end_date"
            dgvStatistics_historical_orders.Columns("setup_type").HeaderText = tlFensavo.Tl(1442) '"setup_type"

            ' Several columns get a header more than once, and the last assignment wins.
            ' planned_total_time ends with Tl(1634), total_time with Tl(1749), and
            ' emp_first_piece_wo with Tl(1542).
            dgvStatistics_historical_orders.Columns("planned_total_time").HeaderText = tlFensavo.Tl(1634) '"planned_total_time"
            dgvStatistics_historical_orders.Columns("total_time").HeaderText = tlFensavo.Tl(1749) '"total_time"
            dgvStatistics_historical_orders.Columns("planned_total_time").HeaderText = tlFensavo.Tl(1750) '"planned_total_time"
            dgvStatistics_historical_orders.Columns("total_time").HeaderText = tlFensavo.Tl(1749) '"total_time"
            dgvStatistics_historical_orders.Columns("part_no").HeaderText = tlFensavo.Tl(107) '"part_no"
            dgvStatistics_historical_orders.Columns("planned_setup_time").HeaderText = tlFensavo.Tl(954) '"planned_setup_time"
            dgvStatistics_historical_orders.Columns("setup_time").HeaderText = tlFensavo.Tl(661) '"setup_time"
            dgvStatistics_historical_orders.Columns("planned_unit_time").HeaderText = tlFensavo.Tl(1750) '"planned_unit_time"
            dgvStatistics_historical_orders.Columns("unit_time").HeaderText = tlFensavo.Tl(1751) '"unit_time"
            dgvStatistics_historical_orders.Columns("good_prod_qty").HeaderText = tlFensavo.Tl(503) '"good_prod_qty"
            dgvStatistics_historical_orders.Columns("planned_total_time").HeaderText = tlFensavo.Tl(1634) '"planned_total_time"
            dgvStatistics_historical_orders.Columns("planned_cycle_time").HeaderText = tlFensavo.Tl(207) '"planned_cycle_time"
            dgvStatistics_historical_orders.Columns("planned_qty").HeaderText = tlFensavo.Tl(1634) '"planned_qty"
            dgvStatistics_historical_orders.Columns("total_time_time_share").HeaderText = tlFensavo.Tl(1693) '"total_time_time_share"

            dgvStatistics_historical_orders.Columns("erp_prod_qty").HeaderText = tlFensavo.Tl(1633) '"erp_prod_qty"
            dgvStatistics_historical_orders.Columns("erp_scrap_qty").HeaderText = tlFensavo.Tl(1635) '"erp_scrap_qty"
            dgvStatistics_historical_orders.Columns("t_percent").HeaderText = tlFensavo.Tl(1698) '"t_percent"
            dgvStatistics_historical_orders.Columns("a_percent").HeaderText = tlFensavo.Tl(1699) '"a_percent"
            dgvStatistics_historical_orders.Columns("k_percent").HeaderText = tlFensavo.Tl(1700) '"k_percent"
            dgvStatistics_historical_orders.Columns("tak").HeaderText = tlFensavo.Tl(599) '"tak"

            ' Composite headers join two translated words with a space, such as the employee label
            ' followed by start or end.
            dgvStatistics_historical_orders.Columns("emp_start_wo").HeaderText = tlFensavo.Tl(578) + " " + tlFensavo.Tl(1752) '"emp_start_wo"
            dgvStatistics_historical_orders.Columns("emp_end_wo").HeaderText = tlFensavo.Tl(578) + " " + tlFensavo.Tl(1753) '"emp_end_wo"
            dgvStatistics_historical_orders.Columns("scrap_qty").HeaderText = tlFensavo.Tl(1287) '"scrap_qty"
            dgvStatistics_historical_orders.Columns("scrap_percent").HeaderText = tlFensavo.Tl(126) '"scrap_percent"
            dgvStatistics_historical_orders.Columns("first_piece_time").HeaderText = tlFensavo.Tl(1754) '"first_piece_time"
            dgvStatistics_historical_orders.Columns("emp_first_piece_wo").HeaderText = tlFensavo.Tl(1542) '"Emp_First_pc_wo"
            dgvStatistics_historical_orders.Columns("emp_first_piece_wo").HeaderText = tlFensavo.Tl(1542) '"Emp_First_pc_wo"
            dgvStatistics_historical_orders.Columns("setup_note").HeaderText = tlFensavo.Tl(1324) '"setup_note"

            dgvStatistics_historical_orders.Columns("stop_time").HeaderText = tlFensavo.Tl(463) ' "stop_time"
            dgvStatistics_historical_orders.Columns("run_time").HeaderText = tlFensavo.Tl(187) '"run_time"
            dgvStatistics_historical_orders.Columns("cycles").HeaderText = tlFensavo.Tl(80) '"cycles"
            dgvStatistics_historical_orders.Columns("machine_prod_qty").HeaderText = tlFensavo.Tl(1743) '"machine_prod_qty"
            dgvStatistics_historical_orders.Columns("order_qty_calc").HeaderText = tlFensavo.Tl(1740) '"order_qty_calc"
            dgvStatistics_historical_orders.Columns("real_cycle_time").HeaderText = tlFensavo.Tl(636) + " " + LCase(tlFensavo.Tl(206)) ' "real_cycle_time"
            dgvStatistics_historical_orders.Columns("time_share").HeaderText = tlFensavo.Tl(1692) ' "time_share"
            dgvStatistics_historical_orders.Columns("machine_run_time").HeaderText = tlFensavo.Tl(1701) '"machine_run_time"
            dgvStatistics_historical_orders.Columns("stop_time_during_prod_time").HeaderText = tlFensavo.Tl(1716) '"stop_time_during_prod_time"
            dgvStatistics_historical_orders.Columns("prod_qty").HeaderText = tlFensavo.Tl(1181) + " " + LCase(tlFensavo.Tl(574)) '"total prod_qty"
            dgvStatistics_historical_orders.Columns("cycle_time").HeaderText = tlFensavo.Tl(206) '"cycle_time"


            ' Column widths are fitted last, after all translated headers are in place, so the
            ' header text is part of the width calculation.
            dgvStatistics_historical_orders.AutoResizeColumns()
        Catch ex As Exception
            logg("Errors occurred in statistics_menu_order, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Digit keys append their digit, so pressing 1, 2 and then 0 gives "120".
    ''' </summary>
    Private Sub btnGood_qty_7_Click(sender As Object, e As EventArgs) Handles btnGood_qty_7.Click
        txtGood_qty_number.Text += "7"
    End Sub

    Private Sub btnGood_qty_8_Click(sender As Object, e As EventArgs) Handles btnGood_qty_8.Click
        txtGood_qty_number.Text += "8"
    End Sub

    Private Sub btnGood_qty_9_Click(sender As Object, e As EventArgs) Handles btnGood_qty_9.Click
        txtGood_qty_number.Text += "9"
    End Sub

    Private Sub btnGood_qty_4_Click(sender As Object, e As EventArgs) Handles btnGood_qty_4.Click
        txtGood_qty_number.Text += "4"
    End Sub

    Private Sub btnGood_qty_5_Click(sender As Object, e As EventArgs) Handles btnGood_qty_5.Click
        txtGood_qty_number.Text += "5"
    End Sub

    Private Sub btnGood_qty_6_Click(sender As Object, e As EventArgs) Handles btnGood_qty_6.Click
        txtGood_qty_number.Text += "6"
    End Sub

    Private Sub btnGood_qty_1_Click(sender As Object, e As EventArgs) Handles btnGood_qty_1.Click
        txtGood_qty_number.Text += "1"
    End Sub

    Private Sub btnGood_qty_2_Click(sender As Object, e As EventArgs) Handles btnGood_qty_2.Click
        txtGood_qty_number.Text += "2"
    End Sub

    Private Sub btnGood_qty_3_Click(sender As Object, e As EventArgs) Handles btnGood_qty_3.Click
        txtGood_qty_number.Text += "3"
    End Sub

    Private Sub btnGood_qty_0_Click(sender As Object, e As EventArgs) Handles btnGood_qty_0.Click
        txtGood_qty_number.Text += "0"
    End Sub

    ''' <summary>
    ''' The dot is appended whether or not the text already holds one.
    ''' </summary>
    Private Sub btnGood_qty_dot_Click(sender As Object, e As EventArgs) Handles btnGood_qty_dot.Click
        txtGood_qty_number.Text += "."
    End Sub

    ''' <summary>
    ''' Prepends a minus sign on each press, so "12" becomes "-12" and a second press gives "--12".
    ''' </summary>
    Private Sub btnGood_qty_minus_Click(sender As Object, e As EventArgs) Handles btnGood_qty_minus.Click
        txtGood_qty_number.Text = "-" + txtGood_qty_number.Text
    End Sub

    Private Sub btnGood_qty_c_Click(sender As Object, e As EventArgs) Handles btnGood_qty_c.Click
        txtGood_qty_number.Text = ""
    End Sub

    ''' <summary>
    ''' Clears the entry before leaving the tab, so the keypad starts empty the next time it opens,
    ''' and then restarts tmrControl's interval.
    ''' </summary>
    Private Sub btnGood_qty_cancel_Click(sender As Object, e As EventArgs) Handles btnGood_qty_cancel.Click
        txtGood_qty_number.Text = ""
        show_tab(False)
        tmrControl.Enabled = False
        tmrControl.Enabled = True

    End Sub
End Class
