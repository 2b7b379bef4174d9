Imports System.Windows.Forms

' frmClient's row lists and their buttons: the rows of the department overview, the parts
' overview, the transactions, the history per day and per hour, and the cavity slots. A row's
' labels, pictures and panels choose the item the row shows; the scroll buttons move the list's
' first shown row (first, up, down, last; held down, the form's scroll timer repeats up and down).
' The transactions, the history and the parts overview rows then show the items from the first
' shown row (show_list).
' The row is read from the control's name as the add_*_controls methods name the controls: the
' number it ends with (lblOverview_dep_machine13: row 13, lblTransactions_io0_5: row 5).
' Also the buttons of the proxy settings, download, login and update transaction tabs, the logo,
' the overview refresh, the work order lists, the statistics charts' PDF buttons and the machine
' settings' save, cancel and pager groups, the parts selection and list.
Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Row lists"

    ''' <summary>
    ''' Index, in its list, of the item each list shows in its first row; the scroll buttons move it.
    ''' </summary>
    Private intOverview_dep_first_row As Integer = 0
    Private intOverview_parts_first_row As Integer = 0
    ''' <summary>
    ''' The parts overview's rows as fensavo_get_part_overview answered them, one per item of
    ''' AlOverview_parts.
    ''' </summary>
    Private dtOverview_parts As DataTable
    Private intTransactions_first_row As Integer = 0
    Private intHist_first_row As Integer = 0
    Private intHist_hour_first_row As Integer = 0

    ''' <summary>
    ''' Index in AlCavity_reduction of the chosen cavity slot, as frmCavities_maintenance's
    ''' intChoose; -1 while none is chosen.
    ''' </summary>
    Private intCavity_choose As Integer = -1

    ''' <summary>
    ''' The row a control belongs to: the number its name ends with.
    ''' </summary>
    Private Shared Function row_of(sender As Object) As Integer
        Dim strName As String = CType(sender, Control).Name
        Dim intStart As Integer = strName.Length
        Do While intStart > 0 AndAlso Char.IsDigit(strName(intStart - 1))
            intStart -= 1
        Loop
        Return CInt(strName.Substring(intStart))
    End Function

    ''' <summary>
    ''' Marks the item row intRow shows (the list's first shown item + intRow - 1) as the chosen
    ''' one (Transaction.Choosen) and every other item as not chosen, and returns it. A row past the
    ''' list's end chooses nothing and returns Nothing.
    ''' </summary>
    Private Shared Function choose_row(alItems As ArrayList, intFirst_row As Integer, intRow As Integer) As Object
        Dim intChosen As Integer = intFirst_row + intRow - 1
        If intChosen < 0 OrElse intChosen >= alItems.Count Then Return Nothing
        For i As Integer = 0 To alItems.Count - 1
            alItems(i).Choosen = (i = intChosen)
        Next
        Return alItems(intChosen)
    End Function

    ''' <summary>
    ''' The labels of a row of the transactions, the history per day and the history per hour (the
    ''' label's name without its row number) and the Transaction property each shows ("": the label
    ''' is emptied).
    ''' </summary>
    Private Shared ReadOnly strTransactions_columns(,) As String = {{"lblTransactions_time", "Trans_time"}, {"lblTransactions_io0_", "io0"}, {"lblTransactions_io1_", "io1"},
        {"lblTransactions_io2_", "io2"}, {"lblTransactions_io3_", "io3"}, {"lblTransactions_io4_", "io4"}, {"lblTransactions_io5_", "io5"}, {"lblTransactions_io6_", "io6"},
        {"lblTransactions_io7_", "io7"}, {"lblTransactions_io8_", "io8"}, {"lblTransactions_io9_", "io9"}, {"lblTransactions_c1_", "Cycle"}, {"lblTransactions_c2_", "C2"},
        {"lblTransactions_rtime", "Run_time"}, {"lblTransactions_stime", "Stop_time"}, {"lblTransactions_stop", "Stop_nr"}, {"lblTransactions_sr", "Stop_reason"},
        {"lblTransactions_ort", "ORT"}, {"lblTransactions_sq", "Scrap_qty"}, {"lblTransactions_pt", "Record_type"}}
    Private Shared ReadOnly strHist_per_day_columns(,) As String = {{"lblHist_per_day_date", "Trans_date_to_string"}, {"lblHist_per_day_cycle", "Cycle"},
        {"lblHist_per_day_r_time", "Run_time"}, {"lblHist_per_day_s_time", "Stop_time"}, {"lblHist_per_day_ctime", "Cycle_time"}, {"lblHist_per_day_machine_eff", "Run_percent"},
        {"lblHist_per_day_mk", ""}, {"lblHist_per_day_cal_h", "Available_hours"}, {"lblHist_per_day_nu_stop", "Number_of_stops"}, {"lblHist_per_day_c2_", "C2"}}
    Private Shared ReadOnly strHist_per_hour_columns(,) As String = {{"lblHist_per_hour_hour", "Trans_hour"}, {"lblHist_per_hour_cycles", "Cycle"},
        {"lblHist_per_hour_r_time", "Run_time"}, {"lblHist_per_hour_s_time", "Stop_time"}, {"lblHist_per_hour_c_time", "Cycle_time"}, {"lblHist_per_hour_machine_eff", "Run_percent"},
        {"lblHist_per_hour_number_of_stop", "Number_of_stops"}, {"lblHist_per_hour_c2_", "C2"}}
    ''' <summary>
    ''' The labels of a parts overview row and the column of the part overview's rows each shows.
    ''' </summary>
    Private Shared ReadOnly strOverview_parts_columns(,) As String = {{"lblOverview_parts_workorder", "work_order_no"}, {"lblOverview_parts_op", "op_number"},
        {"lblOverview_parts_starttime", "start_time"}, {"lblOverview_parts_stoptime", "stop_time"}, {"lblOverview_parts_plan_qty", "planned_qty"},
        {"lblOverview_parts_prod_machine_qty", "produced_machine_qty"}, {"lblOverview_parts_prod_manual_qty", "produced_manual_qty"}, {"lblOverview_parts_scrap_qty", "scrap_qty"},
        {"lblOverview_parts_plan_ctime", "plan_cycle_time"}, {"lblOverview_parts_ctime", "cycle_time"}, {"lblOverview_parts_run_time", "run_time"},
        {"lblOverview_parts_tot_time", "tot_time"}, {"lblOverview_parts_plan_time", "plan_time"}, {"lblOverview_parts_machine_eff", "machine_eff"}}

    ''' <summary>
    ''' Shows a list (Transactions, Hist, Hist_hour, Overview_parts, as scroll_list names them) from
    ''' its first shown row: each of its 20 rows (the parts overview's 17) shows the next item, the
    ''' chosen item's row green and the others silver (as frmetouch marks its overview rows); rows
    ''' past the list's end are hidden. The parts overview's rows show their part overview row.
    ''' </summary>
    Private Sub show_list(strList As String)
        Select Case strList
            Case "Overview_parts"
                show_rows(AlOverview_parts, intOverview_parts_first_row, tabpOverview_parts, "pnlOverview_parts", strOverview_parts_columns, 17, dtOverview_parts)
            Case "Transactions"
                show_rows(AlTransactions, intTransactions_first_row, tabpTransactions, "pnlTransactions", strTransactions_columns)
            Case "Hist"
                show_rows(AlHist, intHist_first_row, tabpHistory_per_day, "pnlHist_per_day", strHist_per_day_columns)
            Case "Hist_hour"
                show_rows(AlHist_hour, intHist_hour_first_row, tabpHist_per_hour, "pnlHist_per_hour", strHist_per_hour_columns)
        End Select
    End Sub

    Private Shared Sub show_rows(alItems As ArrayList, intFirst_row As Integer, tabPage As Control, strPanel As String, strColumns(,) As String, Optional intRows As Integer = 20, Optional dtRows As DataTable = Nothing)
        For intRow As Integer = 1 To intRows
            Dim pnlRow As Control = tabPage.Controls(strPanel & intRow)
            Dim intItem As Integer = intFirst_row + intRow - 1
            Dim bolShown As Boolean = intItem < alItems.Count
            pnlRow.Visible = bolShown
            If Not bolShown Then Continue For
            pnlRow.BackColor = IIf(alItems(intItem).Choosen, Color.Green, Color.Silver)
            For i As Integer = 0 To strColumns.GetUpperBound(0)
                Dim value As Object = ""
                If dtRows IsNot Nothing Then
                    If dtRows.Columns.Contains(strColumns(i, 1)) AndAlso Not IsDBNull(dtRows.Rows(intItem)(strColumns(i, 1))) Then value = dtRows.Rows(intItem)(strColumns(i, 1))
                ElseIf strColumns(i, 1) <> "" Then
                    value = CallByName(alItems(intItem), strColumns(i, 1), CallType.Get)
                End If
                If TypeOf value Is Date Then
                    value = Format(value, "yyyy-MM-dd HH:mm:ss")
                ElseIf TypeOf value Is Double Then
                    value = Math.Round(CDbl(value), 2)
                End If
                pnlRow.Controls(strColumns(i, 0) & intRow).Text = CStr(value)
            Next
        Next
    End Sub

    ''' <summary>
    ''' A machine of the department overview: its machine becomes the chosen one the machine
    ''' reports and statistics read.
    ''' </summary>
    Private Sub Overview_dep_row_Click(sender As Object, e As EventArgs) Handles imgOverview_dep_c_time1.Click, imgOverview_dep_c_time2.Click, imgOverview_dep_c_time3.Click, imgOverview_dep_c_time4.Click, imgOverview_dep_c_time5.Click, imgOverview_dep_c_time6.Click, imgOverview_dep_c_time7.Click, imgOverview_dep_c_time8.Click,
            imgOverview_dep_c_time9.Click, imgOverview_dep_c_time10.Click, imgOverview_dep_c_time11.Click, imgOverview_dep_c_time12.Click, imgOverview_dep_c_time13.Click, imgOverview_dep_c_time14.Click, imgOverview_dep_c_time15.Click, imgOverview_dep_c_time16.Click,
            imgOverview_dep_c_time17.Click, imgOverview_dep_c_time18.Click, imgOverview_dep_c_time19.Click, imgOverview_dep_c_time20.Click, imgOverview_dep_status1.Click, imgOverview_dep_status2.Click, imgOverview_dep_status3.Click, imgOverview_dep_status4.Click,
            imgOverview_dep_status5.Click, imgOverview_dep_status6.Click, imgOverview_dep_status7.Click, imgOverview_dep_status8.Click, imgOverview_dep_status9.Click, imgOverview_dep_status10.Click, imgOverview_dep_status11.Click, imgOverview_dep_status12.Click,
            imgOverview_dep_status13.Click, imgOverview_dep_status14.Click, imgOverview_dep_status15.Click, imgOverview_dep_status16.Click, imgOverview_dep_status17.Click, imgOverview_dep_status18.Click, imgOverview_dep_status19.Click, imgOverview_dep_status20.Click,
            lblOverview_dep_c2_1.Click, lblOverview_dep_c2_2.Click, lblOverview_dep_c2_3.Click, lblOverview_dep_c2_4.Click, lblOverview_dep_c2_5.Click, lblOverview_dep_c2_6.Click, lblOverview_dep_c2_7.Click, lblOverview_dep_c2_8.Click,
            lblOverview_dep_c2_9.Click, lblOverview_dep_c2_10.Click, lblOverview_dep_c2_11.Click, lblOverview_dep_c2_12.Click, lblOverview_dep_c2_13.Click, lblOverview_dep_c_time1.Click, lblOverview_dep_c_time2.Click, lblOverview_dep_c_time3.Click,
            lblOverview_dep_c_time4.Click, lblOverview_dep_c_time5.Click, lblOverview_dep_c_time6.Click, lblOverview_dep_c_time7.Click, lblOverview_dep_c_time8.Click, lblOverview_dep_c_time9.Click, lblOverview_dep_c_time10.Click, lblOverview_dep_c_time11.Click,
            lblOverview_dep_c_time12.Click, lblOverview_dep_c_time13.Click, lblOverview_dep_c_time14.Click, lblOverview_dep_c_time15.Click, lblOverview_dep_c_time16.Click, lblOverview_dep_c_time17.Click, lblOverview_dep_c_time18.Click, lblOverview_dep_c_time19.Click,
            lblOverview_dep_c_time20.Click, lblOverview_dep_cav_red1.Click, lblOverview_dep_cav_red2.Click, lblOverview_dep_cav_red3.Click, lblOverview_dep_cav_red4.Click, lblOverview_dep_cav_red5.Click, lblOverview_dep_cav_red6.Click, lblOverview_dep_cav_red7.Click,
            lblOverview_dep_cav_red8.Click, lblOverview_dep_cav_red9.Click, lblOverview_dep_cav_red10.Click, lblOverview_dep_cav_red11.Click, lblOverview_dep_cav_red12.Click, lblOverview_dep_cav_red13.Click, lblOverview_dep_cycle1.Click, lblOverview_dep_cycle2.Click,
            lblOverview_dep_cycle3.Click, lblOverview_dep_cycle4.Click, lblOverview_dep_cycle5.Click, lblOverview_dep_cycle6.Click, lblOverview_dep_cycle7.Click, lblOverview_dep_cycle8.Click, lblOverview_dep_cycle9.Click, lblOverview_dep_cycle10.Click,
            lblOverview_dep_cycle11.Click, lblOverview_dep_cycle12.Click, lblOverview_dep_cycle13.Click, lblOverview_dep_ee1.Click, lblOverview_dep_ee2.Click, lblOverview_dep_ee3.Click, lblOverview_dep_ee4.Click, lblOverview_dep_ee5.Click,
            lblOverview_dep_ee6.Click, lblOverview_dep_ee7.Click, lblOverview_dep_ee8.Click, lblOverview_dep_ee9.Click, lblOverview_dep_ee10.Click, lblOverview_dep_ee11.Click, lblOverview_dep_ee12.Click, lblOverview_dep_ee13.Click,
            lblOverview_dep_machine1.Click, lblOverview_dep_machine2.Click, lblOverview_dep_machine3.Click, lblOverview_dep_machine4.Click, lblOverview_dep_machine5.Click, lblOverview_dep_machine6.Click, lblOverview_dep_machine7.Click, lblOverview_dep_machine8.Click,
            lblOverview_dep_machine9.Click, lblOverview_dep_machine10.Click, lblOverview_dep_machine11.Click, lblOverview_dep_machine12.Click, lblOverview_dep_machine13.Click, lblOverview_dep_machine14.Click, lblOverview_dep_machine15.Click, lblOverview_dep_machine16.Click,
            lblOverview_dep_machine17.Click, lblOverview_dep_machine18.Click, lblOverview_dep_machine19.Click, lblOverview_dep_machine20.Click, lblOverview_dep_machine_percent1.Click, lblOverview_dep_machine_percent2.Click, lblOverview_dep_machine_percent3.Click, lblOverview_dep_machine_percent4.Click,
            lblOverview_dep_machine_percent5.Click, lblOverview_dep_machine_percent6.Click, lblOverview_dep_machine_percent7.Click, lblOverview_dep_machine_percent8.Click, lblOverview_dep_machine_percent9.Click, lblOverview_dep_machine_percent10.Click, lblOverview_dep_machine_percent11.Click, lblOverview_dep_machine_percent12.Click,
            lblOverview_dep_machine_percent13.Click, lblOverview_dep_machine_percent14.Click, lblOverview_dep_machine_percent15.Click, lblOverview_dep_machine_percent16.Click, lblOverview_dep_machine_percent17.Click, lblOverview_dep_machine_percent18.Click, lblOverview_dep_machine_percent19.Click, lblOverview_dep_machine_percent20.Click,
            lblOverview_dep_q1.Click, lblOverview_dep_q2.Click, lblOverview_dep_q3.Click, lblOverview_dep_q4.Click, lblOverview_dep_q5.Click, lblOverview_dep_q6.Click, lblOverview_dep_q7.Click, lblOverview_dep_q8.Click,
            lblOverview_dep_q9.Click, lblOverview_dep_q10.Click, lblOverview_dep_q11.Click, lblOverview_dep_q12.Click, lblOverview_dep_q13.Click, lblOverview_dep_run_ord1.Click, lblOverview_dep_run_ord2.Click, lblOverview_dep_run_ord3.Click,
            lblOverview_dep_run_ord4.Click, lblOverview_dep_run_ord5.Click, lblOverview_dep_run_ord6.Click, lblOverview_dep_run_ord7.Click, lblOverview_dep_run_ord8.Click, lblOverview_dep_run_ord9.Click, lblOverview_dep_run_ord10.Click, lblOverview_dep_run_ord11.Click,
            lblOverview_dep_run_ord12.Click, lblOverview_dep_run_ord13.Click, lblOverview_dep_stop_reason1.Click, lblOverview_dep_stop_reason2.Click, lblOverview_dep_stop_reason3.Click, lblOverview_dep_stop_reason4.Click, lblOverview_dep_stop_reason5.Click, lblOverview_dep_stop_reason6.Click,
            lblOverview_dep_stop_reason7.Click, lblOverview_dep_stop_reason8.Click, lblOverview_dep_stop_reason9.Click, lblOverview_dep_stop_reason10.Click, lblOverview_dep_stop_reason11.Click, lblOverview_dep_stop_reason12.Click, lblOverview_dep_stop_reason13.Click, lblOverview_dep_stop_time1.Click,
            lblOverview_dep_stop_time2.Click, lblOverview_dep_stop_time3.Click, lblOverview_dep_stop_time4.Click, lblOverview_dep_stop_time5.Click, lblOverview_dep_stop_time6.Click, lblOverview_dep_stop_time7.Click, lblOverview_dep_stop_time8.Click, lblOverview_dep_stop_time9.Click,
            lblOverview_dep_stop_time10.Click, lblOverview_dep_stop_time11.Click, lblOverview_dep_stop_time12.Click, lblOverview_dep_stop_time13.Click, lblOverview_dep_stop_time14.Click, lblOverview_dep_stop_time15.Click, lblOverview_dep_stop_time16.Click, lblOverview_dep_stop_time17.Click,
            lblOverview_dep_stop_time18.Click, lblOverview_dep_stop_time19.Click, lblOverview_dep_stop_time20.Click, picOverview_dep_log_book1.Click, picOverview_dep_log_book2.Click, picOverview_dep_log_book3.Click, picOverview_dep_log_book4.Click, picOverview_dep_log_book5.Click,
            picOverview_dep_log_book6.Click, picOverview_dep_log_book7.Click, picOverview_dep_log_book8.Click, picOverview_dep_log_book9.Click, picOverview_dep_log_book10.Click, picOverview_dep_log_book11.Click, picOverview_dep_log_book12.Click, picOverview_dep_log_book13.Click,
            picOverview_dep_log_book14.Click, picOverview_dep_log_book15.Click, picOverview_dep_log_book16.Click, picOverview_dep_log_book17.Click, picOverview_dep_log_book18.Click, picOverview_dep_log_book19.Click, picOverview_dep_log_book20.Click, picOverview_dep_machine_priority1.Click,
            picOverview_dep_machine_priority2.Click, picOverview_dep_machine_priority3.Click, picOverview_dep_machine_priority4.Click, picOverview_dep_machine_priority5.Click, picOverview_dep_machine_priority6.Click, picOverview_dep_machine_priority7.Click, picOverview_dep_machine_priority8.Click, picOverview_dep_machine_priority9.Click,
            picOverview_dep_machine_priority10.Click, picOverview_dep_machine_priority11.Click, picOverview_dep_machine_priority12.Click, picOverview_dep_machine_priority13.Click, picOverview_dep_machine_priority14.Click, picOverview_dep_machine_priority15.Click, picOverview_dep_machine_priority16.Click, picOverview_dep_machine_priority17.Click,
            picOverview_dep_machine_priority18.Click, picOverview_dep_machine_priority19.Click, picOverview_dep_machine_priority20.Click, picOverview_dep_my_machines_delete1.Click, picOverview_dep_my_machines_delete2.Click, picOverview_dep_my_machines_delete3.Click, picOverview_dep_my_machines_delete4.Click, picOverview_dep_my_machines_delete5.Click,
            picOverview_dep_my_machines_delete6.Click, picOverview_dep_my_machines_delete7.Click, picOverview_dep_my_machines_delete8.Click, picOverview_dep_my_machines_delete9.Click, picOverview_dep_my_machines_delete10.Click, picOverview_dep_my_machines_delete11.Click, picOverview_dep_my_machines_delete12.Click, picOverview_dep_my_machines_delete13.Click,
            picOverview_dep_my_machines_delete14.Click, picOverview_dep_my_machines_delete15.Click, picOverview_dep_my_machines_delete16.Click, picOverview_dep_my_machines_delete17.Click, picOverview_dep_my_machines_delete18.Click, picOverview_dep_my_machines_delete19.Click, picOverview_dep_my_machines_delete20.Click, picOverview_dep_number_of_new_log_book1.Click,
            picOverview_dep_number_of_new_log_book2.Click, picOverview_dep_number_of_new_log_book3.Click, picOverview_dep_number_of_new_log_book4.Click, picOverview_dep_number_of_new_log_book5.Click, picOverview_dep_number_of_new_log_book6.Click, picOverview_dep_number_of_new_log_book7.Click, picOverview_dep_number_of_new_log_book8.Click, picOverview_dep_number_of_new_log_book9.Click,
            picOverview_dep_number_of_new_log_book10.Click, picOverview_dep_number_of_new_log_book11.Click, picOverview_dep_number_of_new_log_book12.Click, picOverview_dep_number_of_new_log_book13.Click, picOverview_dep_number_of_new_log_book14.Click, picOverview_dep_number_of_new_log_book15.Click, picOverview_dep_number_of_new_log_book16.Click, picOverview_dep_number_of_new_log_book17.Click,
            picOverview_dep_number_of_new_log_book18.Click, picOverview_dep_number_of_new_log_book19.Click, picOverview_dep_number_of_new_log_book20.Click, picOverview_dep_order_ready_warning1.Click, picOverview_dep_order_ready_warning2.Click, picOverview_dep_order_ready_warning3.Click, picOverview_dep_order_ready_warning4.Click, picOverview_dep_order_ready_warning5.Click,
            picOverview_dep_order_ready_warning6.Click, picOverview_dep_order_ready_warning7.Click, picOverview_dep_order_ready_warning8.Click, picOverview_dep_order_ready_warning9.Click, picOverview_dep_order_ready_warning10.Click, picOverview_dep_order_ready_warning11.Click, picOverview_dep_order_ready_warning12.Click, picOverview_dep_order_ready_warning13.Click,
            picOverview_dep_order_ready_warning14.Click, picOverview_dep_order_ready_warning15.Click, picOverview_dep_order_ready_warning16.Click, picOverview_dep_order_ready_warning17.Click, picOverview_dep_order_ready_warning18.Click, picOverview_dep_order_ready_warning19.Click, picOverview_dep_order_ready_warning20.Click, picOverview_dep_warning1.Click,
            picOverview_dep_warning2.Click, picOverview_dep_warning3.Click, picOverview_dep_warning4.Click, picOverview_dep_warning5.Click, picOverview_dep_warning6.Click, picOverview_dep_warning7.Click, picOverview_dep_warning8.Click, picOverview_dep_warning9.Click,
            picOverview_dep_warning10.Click, picOverview_dep_warning11.Click, picOverview_dep_warning12.Click, picOverview_dep_warning13.Click, picOverview_dep_warning14.Click, picOverview_dep_warning15.Click, picOverview_dep_warning16.Click, picOverview_dep_warning17.Click,
            picOverview_dep_warning18.Click, picOverview_dep_warning19.Click, picOverview_dep_warning20.Click, pnlOverview_dep_eff1.Click, pnlOverview_dep_eff2.Click, pnlOverview_dep_eff3.Click, pnlOverview_dep_eff4.Click, pnlOverview_dep_eff5.Click,
            pnlOverview_dep_eff6.Click, pnlOverview_dep_eff7.Click, pnlOverview_dep_eff8.Click, pnlOverview_dep_eff9.Click, pnlOverview_dep_eff10.Click, pnlOverview_dep_eff11.Click, pnlOverview_dep_eff12.Click, pnlOverview_dep_eff13.Click,
            pnlOverview_dep_eff14.Click, pnlOverview_dep_eff15.Click, pnlOverview_dep_eff16.Click, pnlOverview_dep_eff17.Click, pnlOverview_dep_eff18.Click, pnlOverview_dep_eff19.Click, pnlOverview_dep_eff20.Click, pnlOverview_dep_machine1.Click,
            pnlOverview_dep_machine2.Click, pnlOverview_dep_machine3.Click, pnlOverview_dep_machine4.Click, pnlOverview_dep_machine5.Click, pnlOverview_dep_machine6.Click, pnlOverview_dep_machine7.Click, pnlOverview_dep_machine8.Click, pnlOverview_dep_machine9.Click,
            pnlOverview_dep_machine10.Click, pnlOverview_dep_machine11.Click, pnlOverview_dep_machine12.Click, pnlOverview_dep_machine13.Click, pnlOverview_dep_q1.Click, pnlOverview_dep_q2.Click, pnlOverview_dep_q3.Click, pnlOverview_dep_q4.Click,
            pnlOverview_dep_q5.Click, pnlOverview_dep_q6.Click, pnlOverview_dep_q7.Click, pnlOverview_dep_q8.Click, pnlOverview_dep_q9.Click, pnlOverview_dep_q10.Click, pnlOverview_dep_q11.Click, pnlOverview_dep_q12.Click,
            pnlOverview_dep_q13.Click, pnlOverview_dep_q14.Click, pnlOverview_dep_q15.Click, pnlOverview_dep_q16.Click, pnlOverview_dep_q17.Click, pnlOverview_dep_q18.Click, pnlOverview_dep_q19.Click, pnlOverview_dep_q20.Click,
            tlpOverview_dep_machine1.Click, tlpOverview_dep_machine2.Click, tlpOverview_dep_machine3.Click, tlpOverview_dep_machine4.Click, tlpOverview_dep_machine5.Click, tlpOverview_dep_machine6.Click, tlpOverview_dep_machine7.Click, tlpOverview_dep_machine8.Click,
            tlpOverview_dep_machine9.Click, tlpOverview_dep_machine10.Click, tlpOverview_dep_machine11.Click, tlpOverview_dep_machine12.Click, tlpOverview_dep_machine13.Click, tlpOverview_dep_machine14.Click, tlpOverview_dep_machine15.Click, tlpOverview_dep_machine16.Click,
            tlpOverview_dep_machine17.Click, tlpOverview_dep_machine18.Click, tlpOverview_dep_machine19.Click, tlpOverview_dep_machine20.Click
        Try
            Dim trChosen As Object = choose_row(AlOverview, intOverview_dep_first_row, row_of(sender))
            If trChosen IsNot Nothing Then
                usClient.Chosen_machine_id = trChosen.Machine_id
                usClient.Chosen_machine_description = trChosen.Machine_description
                bolChoose = True
            End If
        Catch ex As Exception
            logg("Error Overview_dep_row_Click(), " & ex.Message)
        End Try
    End Sub

    Private Sub Overview_parts_row_Click(sender As Object, e As EventArgs) Handles lblOverview_parts_ctime1.Click, lblOverview_parts_ctime2.Click, lblOverview_parts_ctime3.Click, lblOverview_parts_ctime4.Click, lblOverview_parts_ctime5.Click, lblOverview_parts_ctime6.Click, lblOverview_parts_ctime7.Click, lblOverview_parts_ctime8.Click,
            lblOverview_parts_ctime9.Click, lblOverview_parts_ctime10.Click, lblOverview_parts_ctime11.Click, lblOverview_parts_ctime12.Click, lblOverview_parts_ctime13.Click, lblOverview_parts_ctime14.Click, lblOverview_parts_ctime15.Click, lblOverview_parts_ctime16.Click,
            lblOverview_parts_ctime17.Click, lblOverview_parts_machine_eff1.Click, lblOverview_parts_machine_eff2.Click, lblOverview_parts_machine_eff3.Click, lblOverview_parts_machine_eff4.Click, lblOverview_parts_machine_eff5.Click, lblOverview_parts_machine_eff6.Click, lblOverview_parts_machine_eff7.Click,
            lblOverview_parts_machine_eff8.Click, lblOverview_parts_machine_eff9.Click, lblOverview_parts_machine_eff10.Click, lblOverview_parts_machine_eff11.Click, lblOverview_parts_machine_eff12.Click, lblOverview_parts_machine_eff13.Click, lblOverview_parts_machine_eff14.Click, lblOverview_parts_machine_eff15.Click,
            lblOverview_parts_machine_eff16.Click, lblOverview_parts_machine_eff17.Click, lblOverview_parts_op1.Click, lblOverview_parts_op2.Click, lblOverview_parts_op3.Click, lblOverview_parts_op4.Click, lblOverview_parts_op5.Click, lblOverview_parts_op6.Click,
            lblOverview_parts_op7.Click, lblOverview_parts_op8.Click, lblOverview_parts_op9.Click, lblOverview_parts_op10.Click, lblOverview_parts_op11.Click, lblOverview_parts_op12.Click, lblOverview_parts_op13.Click, lblOverview_parts_op14.Click,
            lblOverview_parts_op15.Click, lblOverview_parts_op16.Click, lblOverview_parts_op17.Click, lblOverview_parts_plan_ctime1.Click, lblOverview_parts_plan_ctime2.Click, lblOverview_parts_plan_ctime3.Click, lblOverview_parts_plan_ctime4.Click, lblOverview_parts_plan_ctime5.Click,
            lblOverview_parts_plan_ctime6.Click, lblOverview_parts_plan_ctime7.Click, lblOverview_parts_plan_ctime8.Click, lblOverview_parts_plan_ctime9.Click, lblOverview_parts_plan_ctime10.Click, lblOverview_parts_plan_ctime11.Click, lblOverview_parts_plan_ctime12.Click, lblOverview_parts_plan_ctime13.Click,
            lblOverview_parts_plan_ctime14.Click, lblOverview_parts_plan_ctime15.Click, lblOverview_parts_plan_ctime16.Click, lblOverview_parts_plan_ctime17.Click, lblOverview_parts_plan_qty1.Click, lblOverview_parts_plan_qty2.Click, lblOverview_parts_plan_qty3.Click, lblOverview_parts_plan_qty4.Click,
            lblOverview_parts_plan_qty5.Click, lblOverview_parts_plan_qty6.Click, lblOverview_parts_plan_qty7.Click, lblOverview_parts_plan_qty8.Click, lblOverview_parts_plan_qty9.Click, lblOverview_parts_plan_qty10.Click, lblOverview_parts_plan_qty11.Click, lblOverview_parts_plan_qty12.Click,
            lblOverview_parts_plan_qty13.Click, lblOverview_parts_plan_qty14.Click, lblOverview_parts_plan_qty15.Click, lblOverview_parts_plan_qty16.Click, lblOverview_parts_plan_qty17.Click, lblOverview_parts_plan_time1.Click, lblOverview_parts_plan_time2.Click, lblOverview_parts_plan_time3.Click,
            lblOverview_parts_plan_time4.Click, lblOverview_parts_plan_time5.Click, lblOverview_parts_plan_time6.Click, lblOverview_parts_plan_time7.Click, lblOverview_parts_plan_time8.Click, lblOverview_parts_plan_time9.Click, lblOverview_parts_plan_time10.Click, lblOverview_parts_plan_time11.Click,
            lblOverview_parts_plan_time12.Click, lblOverview_parts_plan_time13.Click, lblOverview_parts_plan_time14.Click, lblOverview_parts_plan_time15.Click, lblOverview_parts_plan_time16.Click, lblOverview_parts_plan_time17.Click, lblOverview_parts_prod_machine_qty1.Click, lblOverview_parts_prod_machine_qty2.Click,
            lblOverview_parts_prod_machine_qty3.Click, lblOverview_parts_prod_machine_qty4.Click, lblOverview_parts_prod_machine_qty5.Click, lblOverview_parts_prod_machine_qty6.Click, lblOverview_parts_prod_machine_qty7.Click, lblOverview_parts_prod_machine_qty8.Click, lblOverview_parts_prod_machine_qty9.Click, lblOverview_parts_prod_machine_qty10.Click,
            lblOverview_parts_prod_machine_qty11.Click, lblOverview_parts_prod_machine_qty12.Click, lblOverview_parts_prod_machine_qty13.Click, lblOverview_parts_prod_machine_qty14.Click, lblOverview_parts_prod_machine_qty15.Click, lblOverview_parts_prod_machine_qty16.Click, lblOverview_parts_prod_machine_qty17.Click, lblOverview_parts_prod_manual_qty1.Click,
            lblOverview_parts_prod_manual_qty2.Click, lblOverview_parts_prod_manual_qty3.Click, lblOverview_parts_prod_manual_qty4.Click, lblOverview_parts_prod_manual_qty5.Click, lblOverview_parts_prod_manual_qty6.Click, lblOverview_parts_prod_manual_qty7.Click, lblOverview_parts_prod_manual_qty8.Click, lblOverview_parts_prod_manual_qty9.Click,
            lblOverview_parts_prod_manual_qty10.Click, lblOverview_parts_prod_manual_qty11.Click, lblOverview_parts_prod_manual_qty12.Click, lblOverview_parts_prod_manual_qty13.Click, lblOverview_parts_prod_manual_qty14.Click, lblOverview_parts_prod_manual_qty15.Click, lblOverview_parts_prod_manual_qty16.Click, lblOverview_parts_prod_manual_qty17.Click,
            lblOverview_parts_run_time1.Click, lblOverview_parts_run_time2.Click, lblOverview_parts_run_time3.Click, lblOverview_parts_run_time4.Click, lblOverview_parts_run_time5.Click, lblOverview_parts_run_time6.Click, lblOverview_parts_run_time7.Click, lblOverview_parts_run_time8.Click,
            lblOverview_parts_run_time9.Click, lblOverview_parts_run_time10.Click, lblOverview_parts_run_time11.Click, lblOverview_parts_run_time12.Click, lblOverview_parts_run_time13.Click, lblOverview_parts_run_time14.Click, lblOverview_parts_run_time15.Click, lblOverview_parts_run_time16.Click,
            lblOverview_parts_run_time17.Click, lblOverview_parts_scrap_qty1.Click, lblOverview_parts_scrap_qty2.Click, lblOverview_parts_scrap_qty3.Click, lblOverview_parts_scrap_qty4.Click, lblOverview_parts_scrap_qty5.Click, lblOverview_parts_scrap_qty6.Click, lblOverview_parts_scrap_qty7.Click,
            lblOverview_parts_scrap_qty8.Click, lblOverview_parts_scrap_qty9.Click, lblOverview_parts_scrap_qty10.Click, lblOverview_parts_scrap_qty11.Click, lblOverview_parts_scrap_qty12.Click, lblOverview_parts_scrap_qty13.Click, lblOverview_parts_scrap_qty14.Click, lblOverview_parts_scrap_qty15.Click,
            lblOverview_parts_scrap_qty16.Click, lblOverview_parts_scrap_qty17.Click, lblOverview_parts_starttime1.Click, lblOverview_parts_starttime2.Click, lblOverview_parts_starttime3.Click, lblOverview_parts_starttime4.Click, lblOverview_parts_starttime5.Click, lblOverview_parts_starttime6.Click,
            lblOverview_parts_starttime7.Click, lblOverview_parts_starttime8.Click, lblOverview_parts_starttime9.Click, lblOverview_parts_starttime10.Click, lblOverview_parts_starttime11.Click, lblOverview_parts_starttime12.Click, lblOverview_parts_starttime13.Click, lblOverview_parts_starttime14.Click,
            lblOverview_parts_starttime15.Click, lblOverview_parts_starttime16.Click, lblOverview_parts_starttime17.Click, lblOverview_parts_stoptime1.Click, lblOverview_parts_stoptime2.Click, lblOverview_parts_stoptime3.Click, lblOverview_parts_stoptime4.Click, lblOverview_parts_stoptime5.Click,
            lblOverview_parts_stoptime6.Click, lblOverview_parts_stoptime7.Click, lblOverview_parts_stoptime8.Click, lblOverview_parts_stoptime9.Click, lblOverview_parts_stoptime10.Click, lblOverview_parts_stoptime11.Click, lblOverview_parts_stoptime12.Click, lblOverview_parts_stoptime13.Click,
            lblOverview_parts_stoptime14.Click, lblOverview_parts_stoptime15.Click, lblOverview_parts_stoptime16.Click, lblOverview_parts_stoptime17.Click, lblOverview_parts_tot_time1.Click, lblOverview_parts_tot_time2.Click, lblOverview_parts_tot_time3.Click, lblOverview_parts_tot_time4.Click,
            lblOverview_parts_tot_time5.Click, lblOverview_parts_tot_time6.Click, lblOverview_parts_tot_time7.Click, lblOverview_parts_tot_time8.Click, lblOverview_parts_tot_time9.Click, lblOverview_parts_tot_time10.Click, lblOverview_parts_tot_time11.Click, lblOverview_parts_tot_time12.Click,
            lblOverview_parts_tot_time13.Click, lblOverview_parts_tot_time14.Click, lblOverview_parts_tot_time15.Click, lblOverview_parts_tot_time16.Click, lblOverview_parts_tot_time17.Click, lblOverview_parts_workorder1.Click, lblOverview_parts_workorder2.Click, lblOverview_parts_workorder3.Click,
            lblOverview_parts_workorder4.Click, lblOverview_parts_workorder5.Click, lblOverview_parts_workorder6.Click, lblOverview_parts_workorder7.Click, lblOverview_parts_workorder8.Click, lblOverview_parts_workorder9.Click, lblOverview_parts_workorder10.Click, lblOverview_parts_workorder11.Click,
            lblOverview_parts_workorder12.Click, lblOverview_parts_workorder13.Click, lblOverview_parts_workorder14.Click, lblOverview_parts_workorder15.Click, lblOverview_parts_workorder16.Click, lblOverview_parts_workorder17.Click, pnlOverview_parts1.Click, pnlOverview_parts2.Click,
            pnlOverview_parts3.Click, pnlOverview_parts4.Click, pnlOverview_parts5.Click, pnlOverview_parts6.Click, pnlOverview_parts7.Click, pnlOverview_parts8.Click, pnlOverview_parts9.Click, pnlOverview_parts10.Click,
            pnlOverview_parts11.Click, pnlOverview_parts12.Click, pnlOverview_parts13.Click, pnlOverview_parts14.Click, pnlOverview_parts15.Click, pnlOverview_parts16.Click, pnlOverview_parts17.Click
        Try
            choose_row(AlOverview_parts, intOverview_parts_first_row, row_of(sender))
            show_list("Overview_parts")
        Catch ex As Exception
            logg("Error Overview_parts_row_Click(), " & ex.Message)
        End Try
    End Sub

    Private Sub Transactions_row_Click(sender As Object, e As EventArgs) Handles lblTransactions_c1_1.Click, lblTransactions_c1_2.Click, lblTransactions_c1_3.Click, lblTransactions_c1_4.Click, lblTransactions_c1_5.Click, lblTransactions_c1_6.Click, lblTransactions_c1_7.Click, lblTransactions_c1_8.Click,
            lblTransactions_c1_9.Click, lblTransactions_c1_10.Click, lblTransactions_c1_11.Click, lblTransactions_c1_12.Click, lblTransactions_c1_13.Click, lblTransactions_c1_14.Click, lblTransactions_c1_15.Click, lblTransactions_c1_16.Click,
            lblTransactions_c1_17.Click, lblTransactions_c1_18.Click, lblTransactions_c1_19.Click, lblTransactions_c1_20.Click, lblTransactions_c2_1.Click, lblTransactions_c2_2.Click, lblTransactions_c2_3.Click, lblTransactions_c2_4.Click,
            lblTransactions_c2_5.Click, lblTransactions_c2_6.Click, lblTransactions_c2_7.Click, lblTransactions_c2_8.Click, lblTransactions_c2_9.Click, lblTransactions_c2_10.Click, lblTransactions_c2_11.Click, lblTransactions_c2_12.Click,
            lblTransactions_c2_13.Click, lblTransactions_c2_14.Click, lblTransactions_c2_15.Click, lblTransactions_c2_16.Click, lblTransactions_c2_17.Click, lblTransactions_c2_18.Click, lblTransactions_c2_19.Click, lblTransactions_c2_20.Click,
            lblTransactions_io0_1.Click, lblTransactions_io0_2.Click, lblTransactions_io0_3.Click, lblTransactions_io0_4.Click, lblTransactions_io0_5.Click, lblTransactions_io0_6.Click, lblTransactions_io0_7.Click, lblTransactions_io0_8.Click,
            lblTransactions_io0_9.Click, lblTransactions_io0_10.Click, lblTransactions_io0_11.Click, lblTransactions_io0_12.Click, lblTransactions_io0_13.Click, lblTransactions_io0_14.Click, lblTransactions_io0_15.Click, lblTransactions_io0_16.Click,
            lblTransactions_io0_17.Click, lblTransactions_io0_18.Click, lblTransactions_io0_19.Click, lblTransactions_io0_20.Click, lblTransactions_io1_1.Click, lblTransactions_io1_2.Click, lblTransactions_io1_3.Click, lblTransactions_io1_4.Click,
            lblTransactions_io1_5.Click, lblTransactions_io1_6.Click, lblTransactions_io1_7.Click, lblTransactions_io1_8.Click, lblTransactions_io1_9.Click, lblTransactions_io1_10.Click, lblTransactions_io1_11.Click, lblTransactions_io1_12.Click,
            lblTransactions_io1_13.Click, lblTransactions_io1_14.Click, lblTransactions_io1_15.Click, lblTransactions_io1_16.Click, lblTransactions_io1_17.Click, lblTransactions_io1_18.Click, lblTransactions_io1_19.Click, lblTransactions_io1_20.Click,
            lblTransactions_io2_1.Click, lblTransactions_io2_2.Click, lblTransactions_io2_3.Click, lblTransactions_io2_4.Click, lblTransactions_io2_5.Click, lblTransactions_io2_6.Click, lblTransactions_io2_7.Click, lblTransactions_io2_8.Click,
            lblTransactions_io2_9.Click, lblTransactions_io2_10.Click, lblTransactions_io2_11.Click, lblTransactions_io2_12.Click, lblTransactions_io2_13.Click, lblTransactions_io2_14.Click, lblTransactions_io2_15.Click, lblTransactions_io2_16.Click,
            lblTransactions_io2_17.Click, lblTransactions_io2_18.Click, lblTransactions_io2_19.Click, lblTransactions_io2_20.Click, lblTransactions_io3_1.Click, lblTransactions_io3_2.Click, lblTransactions_io3_3.Click, lblTransactions_io3_4.Click,
            lblTransactions_io3_5.Click, lblTransactions_io3_6.Click, lblTransactions_io3_7.Click, lblTransactions_io3_8.Click, lblTransactions_io3_9.Click, lblTransactions_io3_10.Click, lblTransactions_io3_11.Click, lblTransactions_io3_12.Click,
            lblTransactions_io3_13.Click, lblTransactions_io3_14.Click, lblTransactions_io3_15.Click, lblTransactions_io3_16.Click, lblTransactions_io3_17.Click, lblTransactions_io3_18.Click, lblTransactions_io3_19.Click, lblTransactions_io3_20.Click,
            lblTransactions_io4_1.Click, lblTransactions_io4_2.Click, lblTransactions_io4_3.Click, lblTransactions_io4_4.Click, lblTransactions_io4_5.Click, lblTransactions_io4_6.Click, lblTransactions_io4_7.Click, lblTransactions_io4_8.Click,
            lblTransactions_io4_9.Click, lblTransactions_io4_10.Click, lblTransactions_io4_11.Click, lblTransactions_io4_12.Click, lblTransactions_io4_13.Click, lblTransactions_io4_14.Click, lblTransactions_io4_15.Click, lblTransactions_io4_16.Click,
            lblTransactions_io4_17.Click, lblTransactions_io4_18.Click, lblTransactions_io4_19.Click, lblTransactions_io4_20.Click, lblTransactions_io5_1.Click, lblTransactions_io5_2.Click, lblTransactions_io5_3.Click, lblTransactions_io5_4.Click,
            lblTransactions_io5_5.Click, lblTransactions_io5_6.Click, lblTransactions_io5_7.Click, lblTransactions_io5_8.Click, lblTransactions_io5_9.Click, lblTransactions_io5_10.Click, lblTransactions_io5_11.Click, lblTransactions_io5_12.Click,
            lblTransactions_io5_13.Click, lblTransactions_io5_14.Click, lblTransactions_io5_15.Click, lblTransactions_io5_16.Click, lblTransactions_io5_17.Click, lblTransactions_io5_18.Click, lblTransactions_io5_19.Click, lblTransactions_io5_20.Click,
            lblTransactions_io6_1.Click, lblTransactions_io6_2.Click, lblTransactions_io6_3.Click, lblTransactions_io6_4.Click, lblTransactions_io6_5.Click, lblTransactions_io6_6.Click, lblTransactions_io6_7.Click, lblTransactions_io6_8.Click,
            lblTransactions_io6_9.Click, lblTransactions_io6_10.Click, lblTransactions_io6_11.Click, lblTransactions_io6_12.Click, lblTransactions_io6_13.Click, lblTransactions_io6_14.Click, lblTransactions_io6_15.Click, lblTransactions_io6_16.Click,
            lblTransactions_io6_17.Click, lblTransactions_io6_18.Click, lblTransactions_io6_19.Click, lblTransactions_io6_20.Click, lblTransactions_io7_1.Click, lblTransactions_io7_2.Click, lblTransactions_io7_3.Click, lblTransactions_io7_4.Click,
            lblTransactions_io7_5.Click, lblTransactions_io7_6.Click, lblTransactions_io7_7.Click, lblTransactions_io7_8.Click, lblTransactions_io7_9.Click, lblTransactions_io7_10.Click, lblTransactions_io7_11.Click, lblTransactions_io7_12.Click,
            lblTransactions_io7_13.Click, lblTransactions_io7_14.Click, lblTransactions_io7_15.Click, lblTransactions_io7_16.Click, lblTransactions_io7_17.Click, lblTransactions_io7_18.Click, lblTransactions_io7_19.Click, lblTransactions_io7_20.Click,
            lblTransactions_io8_1.Click, lblTransactions_io8_2.Click, lblTransactions_io8_3.Click, lblTransactions_io8_4.Click, lblTransactions_io8_5.Click, lblTransactions_io8_6.Click, lblTransactions_io8_7.Click, lblTransactions_io8_8.Click,
            lblTransactions_io8_9.Click, lblTransactions_io8_10.Click, lblTransactions_io8_11.Click, lblTransactions_io8_12.Click, lblTransactions_io8_13.Click, lblTransactions_io8_14.Click, lblTransactions_io8_15.Click, lblTransactions_io8_16.Click,
            lblTransactions_io8_17.Click, lblTransactions_io8_18.Click, lblTransactions_io8_19.Click, lblTransactions_io8_20.Click, lblTransactions_io9_1.Click, lblTransactions_io9_2.Click, lblTransactions_io9_3.Click, lblTransactions_io9_4.Click,
            lblTransactions_io9_5.Click, lblTransactions_io9_6.Click, lblTransactions_io9_7.Click, lblTransactions_io9_8.Click, lblTransactions_io9_9.Click, lblTransactions_io9_10.Click, lblTransactions_io9_11.Click, lblTransactions_io9_12.Click,
            lblTransactions_io9_13.Click, lblTransactions_io9_14.Click, lblTransactions_io9_15.Click, lblTransactions_io9_16.Click, lblTransactions_io9_17.Click, lblTransactions_io9_18.Click, lblTransactions_io9_19.Click, lblTransactions_io9_20.Click,
            lblTransactions_ort1.Click, lblTransactions_ort2.Click, lblTransactions_ort3.Click, lblTransactions_ort4.Click, lblTransactions_ort5.Click, lblTransactions_ort6.Click, lblTransactions_ort7.Click, lblTransactions_ort8.Click,
            lblTransactions_ort9.Click, lblTransactions_ort10.Click, lblTransactions_ort11.Click, lblTransactions_ort12.Click, lblTransactions_ort13.Click, lblTransactions_ort14.Click, lblTransactions_ort15.Click, lblTransactions_ort16.Click,
            lblTransactions_ort17.Click, lblTransactions_ort18.Click, lblTransactions_ort19.Click, lblTransactions_ort20.Click, lblTransactions_pt1.Click, lblTransactions_pt2.Click, lblTransactions_pt3.Click, lblTransactions_pt4.Click,
            lblTransactions_pt5.Click, lblTransactions_pt6.Click, lblTransactions_pt7.Click, lblTransactions_pt8.Click, lblTransactions_pt9.Click, lblTransactions_pt10.Click, lblTransactions_pt11.Click, lblTransactions_pt12.Click,
            lblTransactions_pt13.Click, lblTransactions_pt14.Click, lblTransactions_pt15.Click, lblTransactions_pt16.Click, lblTransactions_pt17.Click, lblTransactions_pt18.Click, lblTransactions_pt19.Click, lblTransactions_pt20.Click,
            lblTransactions_rtime1.Click, lblTransactions_rtime2.Click, lblTransactions_rtime3.Click, lblTransactions_rtime4.Click, lblTransactions_rtime5.Click, lblTransactions_rtime6.Click, lblTransactions_rtime7.Click, lblTransactions_rtime8.Click,
            lblTransactions_rtime9.Click, lblTransactions_rtime10.Click, lblTransactions_rtime11.Click, lblTransactions_rtime12.Click, lblTransactions_rtime13.Click, lblTransactions_rtime14.Click, lblTransactions_rtime15.Click, lblTransactions_rtime16.Click,
            lblTransactions_rtime17.Click, lblTransactions_rtime18.Click, lblTransactions_rtime19.Click, lblTransactions_rtime20.Click, lblTransactions_sq1.Click, lblTransactions_sq2.Click, lblTransactions_sq3.Click, lblTransactions_sq4.Click,
            lblTransactions_sq5.Click, lblTransactions_sq6.Click, lblTransactions_sq7.Click, lblTransactions_sq8.Click, lblTransactions_sq9.Click, lblTransactions_sq10.Click, lblTransactions_sq11.Click, lblTransactions_sq12.Click,
            lblTransactions_sq13.Click, lblTransactions_sq14.Click, lblTransactions_sq15.Click, lblTransactions_sq16.Click, lblTransactions_sq17.Click, lblTransactions_sq18.Click, lblTransactions_sq19.Click, lblTransactions_sq20.Click,
            lblTransactions_sr1.Click, lblTransactions_sr2.Click, lblTransactions_sr3.Click, lblTransactions_sr4.Click, lblTransactions_sr5.Click, lblTransactions_sr6.Click, lblTransactions_sr7.Click, lblTransactions_sr8.Click,
            lblTransactions_sr9.Click, lblTransactions_sr10.Click, lblTransactions_sr11.Click, lblTransactions_sr12.Click, lblTransactions_sr13.Click, lblTransactions_sr14.Click, lblTransactions_sr15.Click, lblTransactions_sr16.Click,
            lblTransactions_sr17.Click, lblTransactions_sr18.Click, lblTransactions_sr19.Click, lblTransactions_sr20.Click, lblTransactions_stime1.Click, lblTransactions_stime2.Click, lblTransactions_stime3.Click, lblTransactions_stime4.Click,
            lblTransactions_stime5.Click, lblTransactions_stime6.Click, lblTransactions_stime7.Click, lblTransactions_stime8.Click, lblTransactions_stime9.Click, lblTransactions_stime10.Click, lblTransactions_stime11.Click, lblTransactions_stime12.Click,
            lblTransactions_stime13.Click, lblTransactions_stime14.Click, lblTransactions_stime15.Click, lblTransactions_stime16.Click, lblTransactions_stime17.Click, lblTransactions_stime18.Click, lblTransactions_stime19.Click, lblTransactions_stime20.Click,
            lblTransactions_stop1.Click, lblTransactions_stop2.Click, lblTransactions_stop3.Click, lblTransactions_stop4.Click, lblTransactions_stop5.Click, lblTransactions_stop6.Click, lblTransactions_stop7.Click, lblTransactions_stop8.Click,
            lblTransactions_stop9.Click, lblTransactions_stop10.Click, lblTransactions_stop11.Click, lblTransactions_stop12.Click, lblTransactions_stop13.Click, lblTransactions_stop14.Click, lblTransactions_stop15.Click, lblTransactions_stop16.Click,
            lblTransactions_stop17.Click, lblTransactions_stop18.Click, lblTransactions_stop19.Click, lblTransactions_stop20.Click, lblTransactions_time1.Click, lblTransactions_time2.Click, lblTransactions_time3.Click, lblTransactions_time4.Click,
            lblTransactions_time5.Click, lblTransactions_time6.Click, lblTransactions_time7.Click, lblTransactions_time8.Click, lblTransactions_time9.Click, lblTransactions_time10.Click, lblTransactions_time11.Click, lblTransactions_time12.Click,
            lblTransactions_time13.Click, lblTransactions_time14.Click, lblTransactions_time15.Click, lblTransactions_time16.Click, lblTransactions_time17.Click, lblTransactions_time18.Click, lblTransactions_time19.Click, lblTransactions_time20.Click,
            picTransactions_flag1.Click, picTransactions_flag2.Click, picTransactions_flag3.Click, picTransactions_flag4.Click, picTransactions_flag5.Click, picTransactions_flag6.Click, picTransactions_flag7.Click, picTransactions_flag8.Click,
            picTransactions_flag9.Click, picTransactions_flag10.Click, picTransactions_flag11.Click, picTransactions_flag12.Click, picTransactions_flag13.Click, picTransactions_flag14.Click, picTransactions_flag15.Click, picTransactions_flag16.Click,
            picTransactions_flag17.Click, picTransactions_flag18.Click, picTransactions_flag19.Click, picTransactions_flag20.Click, picTransactions_sr1.Click, picTransactions_sr2.Click, picTransactions_sr3.Click, picTransactions_sr4.Click,
            picTransactions_sr5.Click, picTransactions_sr6.Click, picTransactions_sr7.Click, picTransactions_sr8.Click, picTransactions_sr9.Click, picTransactions_sr10.Click, picTransactions_sr11.Click, picTransactions_sr12.Click,
            picTransactions_sr13.Click, picTransactions_sr14.Click, picTransactions_sr15.Click, picTransactions_sr16.Click, picTransactions_sr17.Click, picTransactions_sr18.Click, picTransactions_sr19.Click, picTransactions_sr20.Click,
            picTransactions_ss1.Click, picTransactions_ss2.Click, picTransactions_ss3.Click, picTransactions_ss4.Click, picTransactions_ss5.Click, picTransactions_ss6.Click, picTransactions_ss7.Click, picTransactions_ss8.Click,
            picTransactions_ss9.Click, picTransactions_ss10.Click, picTransactions_ss11.Click, picTransactions_ss12.Click, picTransactions_ss13.Click, picTransactions_ss14.Click, picTransactions_ss15.Click, picTransactions_ss16.Click,
            picTransactions_ss17.Click, picTransactions_ss18.Click, picTransactions_ss19.Click, picTransactions_ss20.Click, pnlTransactions1.Click, pnlTransactions2.Click, pnlTransactions3.Click, pnlTransactions4.Click,
            pnlTransactions5.Click, pnlTransactions6.Click, pnlTransactions7.Click, pnlTransactions8.Click, pnlTransactions9.Click, pnlTransactions10.Click, pnlTransactions11.Click, pnlTransactions12.Click,
            pnlTransactions13.Click, pnlTransactions14.Click, pnlTransactions15.Click, pnlTransactions16.Click, pnlTransactions17.Click, pnlTransactions18.Click, pnlTransactions19.Click, pnlTransactions20.Click
        Try
            choose_row(AlTransactions, intTransactions_first_row, row_of(sender))
            show_list("Transactions")
        Catch ex As Exception
            logg("Error Transactions_row_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A day of the history per day: its date and week become the chosen ones.
    ''' </summary>
    Private Sub Hist_per_day_row_Click(sender As Object, e As EventArgs) Handles lblHist_per_day_c2_1.Click, lblHist_per_day_c2_2.Click, lblHist_per_day_c2_3.Click, lblHist_per_day_c2_4.Click, lblHist_per_day_c2_5.Click, lblHist_per_day_c2_6.Click, lblHist_per_day_c2_7.Click, lblHist_per_day_c2_8.Click,
            lblHist_per_day_c2_9.Click, lblHist_per_day_c2_10.Click, lblHist_per_day_c2_11.Click, lblHist_per_day_c2_12.Click, lblHist_per_day_c2_13.Click, lblHist_per_day_c2_14.Click, lblHist_per_day_c2_15.Click, lblHist_per_day_c2_16.Click,
            lblHist_per_day_c2_17.Click, lblHist_per_day_c2_18.Click, lblHist_per_day_c2_19.Click, lblHist_per_day_c2_20.Click, lblHist_per_day_cal_h1.Click, lblHist_per_day_cal_h2.Click, lblHist_per_day_cal_h3.Click, lblHist_per_day_cal_h4.Click,
            lblHist_per_day_cal_h5.Click, lblHist_per_day_cal_h6.Click, lblHist_per_day_cal_h7.Click, lblHist_per_day_cal_h8.Click, lblHist_per_day_cal_h9.Click, lblHist_per_day_cal_h10.Click, lblHist_per_day_cal_h11.Click, lblHist_per_day_cal_h12.Click,
            lblHist_per_day_cal_h13.Click, lblHist_per_day_cal_h14.Click, lblHist_per_day_cal_h15.Click, lblHist_per_day_cal_h16.Click, lblHist_per_day_cal_h17.Click, lblHist_per_day_cal_h18.Click, lblHist_per_day_cal_h19.Click, lblHist_per_day_cal_h20.Click,
            lblHist_per_day_ctime1.Click, lblHist_per_day_ctime2.Click, lblHist_per_day_ctime3.Click, lblHist_per_day_ctime4.Click, lblHist_per_day_ctime5.Click, lblHist_per_day_ctime6.Click, lblHist_per_day_ctime7.Click, lblHist_per_day_ctime8.Click,
            lblHist_per_day_ctime9.Click, lblHist_per_day_ctime10.Click, lblHist_per_day_ctime11.Click, lblHist_per_day_ctime12.Click, lblHist_per_day_ctime13.Click, lblHist_per_day_ctime14.Click, lblHist_per_day_ctime15.Click, lblHist_per_day_ctime16.Click,
            lblHist_per_day_ctime17.Click, lblHist_per_day_ctime18.Click, lblHist_per_day_ctime19.Click, lblHist_per_day_ctime20.Click, lblHist_per_day_cycle1.Click, lblHist_per_day_cycle2.Click, lblHist_per_day_cycle3.Click, lblHist_per_day_cycle4.Click,
            lblHist_per_day_cycle5.Click, lblHist_per_day_cycle6.Click, lblHist_per_day_cycle7.Click, lblHist_per_day_cycle8.Click, lblHist_per_day_cycle9.Click, lblHist_per_day_cycle10.Click, lblHist_per_day_cycle11.Click, lblHist_per_day_cycle12.Click,
            lblHist_per_day_cycle13.Click, lblHist_per_day_cycle14.Click, lblHist_per_day_cycle15.Click, lblHist_per_day_cycle16.Click, lblHist_per_day_cycle17.Click, lblHist_per_day_cycle18.Click, lblHist_per_day_cycle19.Click, lblHist_per_day_cycle20.Click,
            lblHist_per_day_date1.Click, lblHist_per_day_date2.Click, lblHist_per_day_date3.Click, lblHist_per_day_date4.Click, lblHist_per_day_date5.Click, lblHist_per_day_date6.Click, lblHist_per_day_date7.Click, lblHist_per_day_date8.Click,
            lblHist_per_day_date9.Click, lblHist_per_day_date10.Click, lblHist_per_day_date11.Click, lblHist_per_day_date12.Click, lblHist_per_day_date13.Click, lblHist_per_day_date14.Click, lblHist_per_day_date15.Click, lblHist_per_day_date16.Click,
            lblHist_per_day_date17.Click, lblHist_per_day_date18.Click, lblHist_per_day_date19.Click, lblHist_per_day_date20.Click, lblHist_per_day_machine_eff1.Click, lblHist_per_day_machine_eff2.Click, lblHist_per_day_machine_eff3.Click, lblHist_per_day_machine_eff4.Click,
            lblHist_per_day_machine_eff5.Click, lblHist_per_day_machine_eff6.Click, lblHist_per_day_machine_eff7.Click, lblHist_per_day_machine_eff8.Click, lblHist_per_day_machine_eff9.Click, lblHist_per_day_machine_eff10.Click, lblHist_per_day_machine_eff11.Click, lblHist_per_day_machine_eff12.Click,
            lblHist_per_day_machine_eff13.Click, lblHist_per_day_machine_eff14.Click, lblHist_per_day_machine_eff15.Click, lblHist_per_day_machine_eff16.Click, lblHist_per_day_machine_eff17.Click, lblHist_per_day_machine_eff18.Click, lblHist_per_day_machine_eff19.Click, lblHist_per_day_machine_eff20.Click,
            lblHist_per_day_mk1.Click, lblHist_per_day_mk2.Click, lblHist_per_day_mk3.Click, lblHist_per_day_mk4.Click, lblHist_per_day_mk5.Click, lblHist_per_day_mk6.Click, lblHist_per_day_mk7.Click, lblHist_per_day_mk8.Click,
            lblHist_per_day_mk9.Click, lblHist_per_day_mk10.Click, lblHist_per_day_mk11.Click, lblHist_per_day_mk12.Click, lblHist_per_day_mk13.Click, lblHist_per_day_mk14.Click, lblHist_per_day_mk15.Click, lblHist_per_day_mk16.Click,
            lblHist_per_day_mk17.Click, lblHist_per_day_mk18.Click, lblHist_per_day_mk19.Click, lblHist_per_day_mk20.Click, lblHist_per_day_nu_stop1.Click, lblHist_per_day_nu_stop2.Click, lblHist_per_day_nu_stop3.Click, lblHist_per_day_nu_stop4.Click,
            lblHist_per_day_nu_stop5.Click, lblHist_per_day_nu_stop6.Click, lblHist_per_day_nu_stop7.Click, lblHist_per_day_nu_stop8.Click, lblHist_per_day_nu_stop9.Click, lblHist_per_day_nu_stop10.Click, lblHist_per_day_nu_stop11.Click, lblHist_per_day_nu_stop12.Click,
            lblHist_per_day_nu_stop13.Click, lblHist_per_day_nu_stop14.Click, lblHist_per_day_nu_stop15.Click, lblHist_per_day_nu_stop16.Click, lblHist_per_day_nu_stop17.Click, lblHist_per_day_nu_stop18.Click, lblHist_per_day_nu_stop19.Click, lblHist_per_day_nu_stop20.Click,
            lblHist_per_day_r_time1.Click, lblHist_per_day_r_time2.Click, lblHist_per_day_r_time3.Click, lblHist_per_day_r_time4.Click, lblHist_per_day_r_time5.Click, lblHist_per_day_r_time6.Click, lblHist_per_day_r_time7.Click, lblHist_per_day_r_time8.Click,
            lblHist_per_day_r_time9.Click, lblHist_per_day_r_time10.Click, lblHist_per_day_r_time11.Click, lblHist_per_day_r_time12.Click, lblHist_per_day_r_time13.Click, lblHist_per_day_r_time14.Click, lblHist_per_day_r_time15.Click, lblHist_per_day_r_time16.Click,
            lblHist_per_day_r_time17.Click, lblHist_per_day_r_time18.Click, lblHist_per_day_r_time19.Click, lblHist_per_day_r_time20.Click, lblHist_per_day_s_time1.Click, lblHist_per_day_s_time2.Click, lblHist_per_day_s_time3.Click, lblHist_per_day_s_time4.Click,
            lblHist_per_day_s_time5.Click, lblHist_per_day_s_time6.Click, lblHist_per_day_s_time7.Click, lblHist_per_day_s_time8.Click, lblHist_per_day_s_time9.Click, lblHist_per_day_s_time10.Click, lblHist_per_day_s_time11.Click, lblHist_per_day_s_time12.Click,
            lblHist_per_day_s_time13.Click, lblHist_per_day_s_time14.Click, lblHist_per_day_s_time15.Click, lblHist_per_day_s_time16.Click, lblHist_per_day_s_time17.Click, lblHist_per_day_s_time18.Click, lblHist_per_day_s_time19.Click, lblHist_per_day_s_time20.Click,
            pnlHist_per_day1.Click, pnlHist_per_day2.Click, pnlHist_per_day3.Click, pnlHist_per_day4.Click, pnlHist_per_day5.Click, pnlHist_per_day6.Click, pnlHist_per_day7.Click, pnlHist_per_day8.Click,
            pnlHist_per_day9.Click, pnlHist_per_day10.Click, pnlHist_per_day11.Click, pnlHist_per_day12.Click, pnlHist_per_day13.Click, pnlHist_per_day14.Click, pnlHist_per_day15.Click, pnlHist_per_day16.Click,
            pnlHist_per_day17.Click, pnlHist_per_day18.Click, pnlHist_per_day19.Click, pnlHist_per_day20.Click
        Try
            Dim trChosen As Object = choose_row(AlHist, intHist_first_row, row_of(sender))
            show_list("Hist")
            If trChosen IsNot Nothing Then
                usClient.Chosen_trans_date = trChosen.Trans_date_to_string
                usClient.Chosen_trans_week = trChosen.Trans_week
            End If
        Catch ex As Exception
            logg("Error Hist_per_day_row_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' An hour of the history per hour: its date and hour become the chosen ones.
    ''' </summary>
    Private Sub Hist_per_hour_row_Click(sender As Object, e As EventArgs) Handles lblHist_per_hour_c2_1.Click, lblHist_per_hour_c2_2.Click, lblHist_per_hour_c2_3.Click, lblHist_per_hour_c2_4.Click, lblHist_per_hour_c2_5.Click, lblHist_per_hour_c2_6.Click, lblHist_per_hour_c2_7.Click, lblHist_per_hour_c2_8.Click,
            lblHist_per_hour_c2_9.Click, lblHist_per_hour_c2_10.Click, lblHist_per_hour_c2_11.Click, lblHist_per_hour_c2_12.Click, lblHist_per_hour_c2_13.Click, lblHist_per_hour_c2_14.Click, lblHist_per_hour_c2_15.Click, lblHist_per_hour_c2_16.Click,
            lblHist_per_hour_c2_17.Click, lblHist_per_hour_c2_18.Click, lblHist_per_hour_c2_19.Click, lblHist_per_hour_c2_20.Click, lblHist_per_hour_c_time1.Click, lblHist_per_hour_c_time2.Click, lblHist_per_hour_c_time3.Click, lblHist_per_hour_c_time4.Click,
            lblHist_per_hour_c_time5.Click, lblHist_per_hour_c_time6.Click, lblHist_per_hour_c_time7.Click, lblHist_per_hour_c_time8.Click, lblHist_per_hour_c_time9.Click, lblHist_per_hour_c_time10.Click, lblHist_per_hour_c_time12.Click, lblHist_per_hour_c_time13.Click,
            lblHist_per_hour_c_time14.Click, lblHist_per_hour_c_time15.Click, lblHist_per_hour_c_time16.Click, lblHist_per_hour_c_time17.Click, lblHist_per_hour_c_time18.Click, lblHist_per_hour_c_time19.Click, lblHist_per_hour_c_time20.Click, lblHist_per_hour_cycles1.Click,
            lblHist_per_hour_cycles2.Click, lblHist_per_hour_cycles3.Click, lblHist_per_hour_cycles4.Click, lblHist_per_hour_cycles5.Click, lblHist_per_hour_cycles6.Click, lblHist_per_hour_cycles7.Click, lblHist_per_hour_cycles8.Click, lblHist_per_hour_cycles9.Click,
            lblHist_per_hour_cycles10.Click, lblHist_per_hour_cycles11.Click, lblHist_per_hour_cycles12.Click, lblHist_per_hour_cycles13.Click, lblHist_per_hour_cycles14.Click, lblHist_per_hour_cycles15.Click, lblHist_per_hour_cycles16.Click, lblHist_per_hour_cycles17.Click,
            lblHist_per_hour_cycles18.Click, lblHist_per_hour_cycles19.Click, lblHist_per_hour_cycles20.Click, lblHist_per_hour_hour1.Click, lblHist_per_hour_hour2.Click, lblHist_per_hour_hour3.Click, lblHist_per_hour_hour4.Click, lblHist_per_hour_hour5.Click,
            lblHist_per_hour_hour6.Click, lblHist_per_hour_hour7.Click, lblHist_per_hour_hour8.Click, lblHist_per_hour_hour9.Click, lblHist_per_hour_hour10.Click, lblHist_per_hour_hour11.Click, lblHist_per_hour_hour12.Click, lblHist_per_hour_hour13.Click,
            lblHist_per_hour_hour14.Click, lblHist_per_hour_hour15.Click, lblHist_per_hour_hour16.Click, lblHist_per_hour_hour17.Click, lblHist_per_hour_hour18.Click, lblHist_per_hour_hour19.Click, lblHist_per_hour_hour20.Click, lblHist_per_hour_machine_eff1.Click,
            lblHist_per_hour_machine_eff2.Click, lblHist_per_hour_machine_eff3.Click, lblHist_per_hour_machine_eff4.Click, lblHist_per_hour_machine_eff5.Click, lblHist_per_hour_machine_eff6.Click, lblHist_per_hour_machine_eff7.Click, lblHist_per_hour_machine_eff8.Click, lblHist_per_hour_machine_eff9.Click,
            lblHist_per_hour_machine_eff10.Click, lblHist_per_hour_machine_eff11.Click, lblHist_per_hour_machine_eff12.Click, lblHist_per_hour_machine_eff13.Click, lblHist_per_hour_machine_eff14.Click, lblHist_per_hour_machine_eff15.Click, lblHist_per_hour_machine_eff16.Click, lblHist_per_hour_machine_eff17.Click,
            lblHist_per_hour_machine_eff18.Click, lblHist_per_hour_machine_eff19.Click, lblHist_per_hour_machine_eff20.Click, lblHist_per_hour_number_of_stop1.Click, lblHist_per_hour_number_of_stop2.Click, lblHist_per_hour_number_of_stop3.Click, lblHist_per_hour_number_of_stop4.Click, lblHist_per_hour_number_of_stop5.Click,
            lblHist_per_hour_number_of_stop6.Click, lblHist_per_hour_number_of_stop7.Click, lblHist_per_hour_number_of_stop8.Click, lblHist_per_hour_number_of_stop9.Click, lblHist_per_hour_number_of_stop10.Click, lblHist_per_hour_number_of_stop11.Click, lblHist_per_hour_number_of_stop12.Click, lblHist_per_hour_number_of_stop13.Click,
            lblHist_per_hour_number_of_stop14.Click, lblHist_per_hour_number_of_stop15.Click, lblHist_per_hour_number_of_stop16.Click, lblHist_per_hour_number_of_stop17.Click, lblHist_per_hour_number_of_stop18.Click, lblHist_per_hour_number_of_stop19.Click, lblHist_per_hour_number_of_stop20.Click, lblHist_per_hour_r_time1.Click,
            lblHist_per_hour_r_time2.Click, lblHist_per_hour_r_time3.Click, lblHist_per_hour_r_time4.Click, lblHist_per_hour_r_time5.Click, lblHist_per_hour_r_time6.Click, lblHist_per_hour_r_time7.Click, lblHist_per_hour_r_time8.Click, lblHist_per_hour_r_time9.Click,
            lblHist_per_hour_r_time10.Click, lblHist_per_hour_r_time11.Click, lblHist_per_hour_r_time12.Click, lblHist_per_hour_r_time13.Click, lblHist_per_hour_r_time14.Click, lblHist_per_hour_r_time15.Click, lblHist_per_hour_r_time16.Click, lblHist_per_hour_r_time17.Click,
            lblHist_per_hour_r_time18.Click, lblHist_per_hour_r_time19.Click, lblHist_per_hour_r_time20.Click, lblHist_per_hour_s_time1.Click, lblHist_per_hour_s_time2.Click, lblHist_per_hour_s_time3.Click, lblHist_per_hour_s_time4.Click, lblHist_per_hour_s_time5.Click,
            lblHist_per_hour_s_time6.Click, lblHist_per_hour_s_time7.Click, lblHist_per_hour_s_time8.Click, lblHist_per_hour_s_time9.Click, lblHist_per_hour_s_time10.Click, lblHist_per_hour_s_time11.Click, lblHist_per_hour_s_time12.Click, lblHist_per_hour_s_time13.Click,
            lblHist_per_hour_s_time14.Click, lblHist_per_hour_s_time15.Click, lblHist_per_hour_s_time16.Click, lblHist_per_hour_s_time17.Click, lblHist_per_hour_s_time18.Click, lblHist_per_hour_s_time19.Click, lblHist_per_hour_s_time20.Click, pnlHist_per_hour1.Click,
            pnlHist_per_hour2.Click, pnlHist_per_hour3.Click, pnlHist_per_hour4.Click, pnlHist_per_hour5.Click, pnlHist_per_hour6.Click, pnlHist_per_hour7.Click, pnlHist_per_hour8.Click, pnlHist_per_hour9.Click,
            pnlHist_per_hour10.Click, pnlHist_per_hour11.Click, pnlHist_per_hour12.Click, pnlHist_per_hour13.Click, pnlHist_per_hour14.Click, pnlHist_per_hour15.Click, pnlHist_per_hour16.Click, pnlHist_per_hour17.Click,
            pnlHist_per_hour18.Click, pnlHist_per_hour19.Click, pnlHist_per_hour20.Click
        Try
            Dim trChosen As Object = choose_row(AlHist_hour, intHist_hour_first_row, row_of(sender))
            show_list("Hist_hour")
            If trChosen IsNot Nothing Then
                usClient.Chosen_trans_date = trChosen.Trans_date_to_string
                usClient.Chosen_trans_hour = trChosen.Trans_hour
            End If
        Catch ex As Exception
            logg("Error Hist_per_hour_row_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A cavity slot (1 to 72) chooses its insert in AlCavity_reduction, turns green (the others
    ''' transparent) and sets the open, close and watch buttons as frmCavities_maintenance does:
    ''' with Show_cavities 2 all off, with 3 by the insert's status. A slot without an insert does
    ''' nothing.
    ''' </summary>
    Private Sub Cavity_reduction_Click(sender As Object, e As EventArgs) Handles gpbCavity_reduction1.Click, gpbCavity_reduction2.Click, gpbCavity_reduction3.Click, gpbCavity_reduction4.Click, gpbCavity_reduction5.Click, gpbCavity_reduction6.Click, gpbCavity_reduction7.Click, gpbCavity_reduction8.Click,
            gpbCavity_reduction9.Click, gpbCavity_reduction10.Click, gpbCavity_reduction11.Click, gpbCavity_reduction12.Click, gpbCavity_reduction13.Click, gpbCavity_reduction14.Click, gpbCavity_reduction15.Click, gpbCavity_reduction16.Click,
            gpbCavity_reduction17.Click, gpbCavity_reduction18.Click, gpbCavity_reduction19.Click, gpbCavity_reduction20.Click, gpbCavity_reduction21.Click, gpbCavity_reduction22.Click, gpbCavity_reduction23.Click, gpbCavity_reduction24.Click,
            gpbCavity_reduction25.Click, gpbCavity_reduction26.Click, gpbCavity_reduction27.Click, gpbCavity_reduction28.Click, gpbCavity_reduction29.Click, gpbCavity_reduction30.Click, gpbCavity_reduction31.Click, gpbCavity_reduction32.Click,
            gpbCavity_reduction33.Click, gpbCavity_reduction34.Click, gpbCavity_reduction35.Click, gpbCavity_reduction36.Click, gpbCavity_reduction37.Click, gpbCavity_reduction38.Click, gpbCavity_reduction39.Click, gpbCavity_reduction40.Click,
            gpbCavity_reduction41.Click, gpbCavity_reduction42.Click, gpbCavity_reduction43.Click, gpbCavity_reduction44.Click, gpbCavity_reduction45.Click, gpbCavity_reduction46.Click, gpbCavity_reduction47.Click, gpbCavity_reduction48.Click,
            gpbCavity_reduction49.Click, gpbCavity_reduction50.Click, gpbCavity_reduction51.Click, gpbCavity_reduction52.Click, gpbCavity_reduction53.Click, gpbCavity_reduction54.Click, gpbCavity_reduction55.Click, gpbCavity_reduction56.Click,
            gpbCavity_reduction57.Click, gpbCavity_reduction58.Click, gpbCavity_reduction59.Click, gpbCavity_reduction60.Click, gpbCavity_reduction61.Click, gpbCavity_reduction62.Click, gpbCavity_reduction63.Click, gpbCavity_reduction64.Click,
            gpbCavity_reduction65.Click, gpbCavity_reduction66.Click, gpbCavity_reduction67.Click, gpbCavity_reduction68.Click, gpbCavity_reduction69.Click, gpbCavity_reduction70.Click, gpbCavity_reduction71.Click, gpbCavity_reduction72.Click,
            lblCavity_reduction_insert_description1.Click, lblCavity_reduction_insert_description2.Click, lblCavity_reduction_insert_description3.Click, lblCavity_reduction_insert_description4.Click, lblCavity_reduction_insert_description5.Click, lblCavity_reduction_insert_description6.Click, lblCavity_reduction_insert_description7.Click, lblCavity_reduction_insert_description8.Click,
            lblCavity_reduction_insert_description9.Click, lblCavity_reduction_insert_description10.Click, lblCavity_reduction_insert_description11.Click, lblCavity_reduction_insert_description12.Click, lblCavity_reduction_insert_description13.Click, lblCavity_reduction_insert_description14.Click, lblCavity_reduction_insert_description15.Click, lblCavity_reduction_insert_description16.Click,
            lblCavity_reduction_insert_description17.Click, lblCavity_reduction_insert_description18.Click, lblCavity_reduction_insert_description19.Click, lblCavity_reduction_insert_description20.Click, lblCavity_reduction_insert_description21.Click, lblCavity_reduction_insert_description22.Click, lblCavity_reduction_insert_description23.Click, lblCavity_reduction_insert_description24.Click,
            lblCavity_reduction_insert_description25.Click, lblCavity_reduction_insert_description26.Click, lblCavity_reduction_insert_description27.Click, lblCavity_reduction_insert_description28.Click, lblCavity_reduction_insert_description29.Click, lblCavity_reduction_insert_description30.Click, lblCavity_reduction_insert_description31.Click, lblCavity_reduction_insert_description32.Click,
            lblCavity_reduction_insert_description33.Click, lblCavity_reduction_insert_description34.Click, lblCavity_reduction_insert_description35.Click, lblCavity_reduction_insert_description36.Click, lblCavity_reduction_insert_description37.Click, lblCavity_reduction_insert_description38.Click, lblCavity_reduction_insert_description39.Click, lblCavity_reduction_insert_description40.Click,
            lblCavity_reduction_insert_description41.Click, lblCavity_reduction_insert_description42.Click, lblCavity_reduction_insert_description43.Click, lblCavity_reduction_insert_description44.Click, lblCavity_reduction_insert_description45.Click, lblCavity_reduction_insert_description46.Click, lblCavity_reduction_insert_description47.Click, lblCavity_reduction_insert_description48.Click,
            lblCavity_reduction_insert_description49.Click, lblCavity_reduction_insert_description50.Click, lblCavity_reduction_insert_description51.Click, lblCavity_reduction_insert_description52.Click, lblCavity_reduction_insert_description53.Click, lblCavity_reduction_insert_description54.Click, lblCavity_reduction_insert_description55.Click, lblCavity_reduction_insert_description56.Click,
            lblCavity_reduction_insert_description57.Click, lblCavity_reduction_insert_description58.Click, lblCavity_reduction_insert_description59.Click, lblCavity_reduction_insert_description60.Click, lblCavity_reduction_insert_description61.Click, lblCavity_reduction_insert_description62.Click, lblCavity_reduction_insert_description63.Click, lblCavity_reduction_insert_description64.Click,
            lblCavity_reduction_insert_description65.Click, lblCavity_reduction_insert_description66.Click, lblCavity_reduction_insert_description67.Click, lblCavity_reduction_insert_description68.Click, lblCavity_reduction_insert_description69.Click, lblCavity_reduction_insert_description70.Click, lblCavity_reduction_insert_description71.Click, lblCavity_reduction_insert_description72.Click,
            lblCavity_reduction_insert_id1.Click, lblCavity_reduction_insert_id2.Click, lblCavity_reduction_insert_id3.Click, lblCavity_reduction_insert_id4.Click, lblCavity_reduction_insert_id5.Click, lblCavity_reduction_insert_id6.Click, lblCavity_reduction_insert_id7.Click, lblCavity_reduction_insert_id8.Click,
            lblCavity_reduction_insert_id9.Click, lblCavity_reduction_insert_id10.Click, lblCavity_reduction_insert_id11.Click, lblCavity_reduction_insert_id12.Click, lblCavity_reduction_insert_id13.Click, lblCavity_reduction_insert_id14.Click, lblCavity_reduction_insert_id15.Click, lblCavity_reduction_insert_id16.Click,
            lblCavity_reduction_insert_id17.Click, lblCavity_reduction_insert_id18.Click, lblCavity_reduction_insert_id19.Click, lblCavity_reduction_insert_id20.Click, lblCavity_reduction_insert_id21.Click, lblCavity_reduction_insert_id22.Click, lblCavity_reduction_insert_id23.Click, lblCavity_reduction_insert_id24.Click,
            lblCavity_reduction_insert_id25.Click, lblCavity_reduction_insert_id26.Click, lblCavity_reduction_insert_id27.Click, lblCavity_reduction_insert_id28.Click, lblCavity_reduction_insert_id29.Click, lblCavity_reduction_insert_id30.Click, lblCavity_reduction_insert_id31.Click, lblCavity_reduction_insert_id32.Click,
            lblCavity_reduction_insert_id34.Click, lblCavity_reduction_insert_id35.Click, lblCavity_reduction_insert_id36.Click, lblCavity_reduction_insert_id37.Click, lblCavity_reduction_insert_id38.Click, lblCavity_reduction_insert_id39.Click, lblCavity_reduction_insert_id40.Click, lblCavity_reduction_insert_id41.Click,
            lblCavity_reduction_insert_id42.Click, lblCavity_reduction_insert_id43.Click, lblCavity_reduction_insert_id44.Click, lblCavity_reduction_insert_id45.Click, lblCavity_reduction_insert_id46.Click, lblCavity_reduction_insert_id47.Click, lblCavity_reduction_insert_id48.Click, lblCavity_reduction_insert_id49.Click,
            lblCavity_reduction_insert_id50.Click, lblCavity_reduction_insert_id51.Click, lblCavity_reduction_insert_id52.Click, lblCavity_reduction_insert_id53.Click, lblCavity_reduction_insert_id54.Click, lblCavity_reduction_insert_id55.Click, lblCavity_reduction_insert_id56.Click, lblCavity_reduction_insert_id57.Click,
            lblCavity_reduction_insert_id58.Click, lblCavity_reduction_insert_id59.Click, lblCavity_reduction_insert_id60.Click, lblCavity_reduction_insert_id61.Click, lblCavity_reduction_insert_id62.Click, lblCavity_reduction_insert_id63.Click, lblCavity_reduction_insert_id64.Click, lblCavity_reduction_insert_id65.Click,
            lblCavity_reduction_insert_id66.Click, lblCavity_reduction_insert_id67.Click, lblCavity_reduction_insert_id68.Click, lblCavity_reduction_insert_id69.Click, lblCavity_reduction_insert_id70.Click, lblCavity_reduction_insert_id71.Click, lblCavity_reduction_insert_id72.Click
        Try
            Dim intSlot As Integer = row_of(sender)
            If intSlot > AlCavity_reduction.Count Then Return
            intCavity_choose = intSlot - 1
            For i As Integer = 1 To 72
                For Each ctrSlot As Control In gpbCavity_reduction.Controls.Find("gpbCavity_reduction" & i, False)
                    ctrSlot.BackColor = IIf(i = intSlot, Color.Green, Color.Transparent)
                Next
            Next
            If usClient.Show_cavities = 2 Then
                btnCavity_reduction_close.Enabled = False
                btnCavity_reduction_open.Enabled = False
                btnCavity_reduction_watch.Enabled = False
            ElseIf usClient.Show_cavities = 3 Then
                Select Case AlCavity_reduction(intSlot - 1).Status
                    Case 0
                        btnCavity_reduction_close.Enabled = False
                        btnCavity_reduction_open.Enabled = True
                        btnCavity_reduction_watch.Enabled = False
                    Case 1
                        btnCavity_reduction_close.Enabled = True
                        btnCavity_reduction_open.Enabled = False
                        btnCavity_reduction_watch.Enabled = True
                    Case 2
                        btnCavity_reduction_close.Enabled = True
                        btnCavity_reduction_open.Enabled = True
                        btnCavity_reduction_watch.Enabled = False
                End Select
            End If
        Catch ex As Exception
            logg("Error Cavity_reduction_Click(), " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Scroll buttons"

    ''' <summary>
    ''' btn[list]_scroll_[step]: the list's first shown row moves by the step.
    ''' </summary>
    Private Sub btnScroll_Click(sender As Object, e As EventArgs) Handles btnHist_hour_scroll_down.Click, btnHist_hour_scroll_first.Click, btnHist_hour_scroll_last.Click, btnHist_hour_scroll_up.Click, btnHist_scroll_down.Click, btnHist_scroll_first.Click, btnHist_scroll_last.Click, btnHist_scroll_up.Click,
            btnOverview_department_scroll_down.Click, btnOverview_department_scroll_first.Click, btnOverview_department_scroll_last.Click, btnOverview_department_scroll_up.Click, btnOverview_parts_scroll_down.Click, btnOverview_parts_scroll_first.Click, btnOverview_parts_scroll_last.Click, btnOverview_parts_scroll_up.Click,
            btnTransactions_scroll_down.Click, btnTransactions_scroll_first.Click, btnTransactions_scroll_last.Click, btnTransactions_scroll_up.Click, btnActivities_scroll_down.Click
        Try
            Dim strName As String = CType(sender, Control).Name
            Dim intAt As Integer = strName.LastIndexOf("_scroll_")
            scroll_list(strName.Substring(3, intAt - 3), strName.Substring(intAt + "_scroll_".Length))
        Catch ex As Exception
            logg("Error btnScroll_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Held down, an up or down button names its list in strTab_to_scroll and sets
    ''' bolMouse_down_scroll_up or _down; the form's scroll timer repeats the step (scroll_held_list)
    ''' until the button is let go or loses the focus.
    ''' </summary>
    Private Sub btnScroll_MouseDown(sender As Object, e As MouseEventArgs) Handles btnHist_hour_scroll_down.MouseDown, btnHist_hour_scroll_up.MouseDown, btnHist_scroll_down.MouseDown, btnHist_scroll_up.MouseDown, btnOverview_department_scroll_down.MouseDown, btnOverview_department_scroll_up.MouseDown, btnOverview_parts_scroll_down.MouseDown, btnOverview_parts_scroll_up.MouseDown,
            btnTransactions_scroll_down.MouseDown, btnTransactions_scroll_up.MouseDown, btnActivities_scroll_down.MouseDown, btnActivities_scroll_up.MouseDown
        Dim strName As String = CType(sender, Control).Name
        strTab_to_scroll = strName.Substring(3, strName.LastIndexOf("_scroll_") - 3)
        bolMouse_down_scroll_up = strName.EndsWith("_scroll_up")
        bolMouse_down_scroll_down = strName.EndsWith("_scroll_down")
    End Sub

    Private Sub btnScroll_release(sender As Object, e As EventArgs) Handles btnHist_hour_scroll_down.LostFocus, btnHist_hour_scroll_up.LostFocus, btnHist_scroll_down.LostFocus, btnOverview_parts_scroll_down.LostFocus, btnOverview_parts_scroll_up.LostFocus, btnTransactions_scroll_down.LostFocus, btnTransactions_scroll_first.LostFocus, btnTransactions_scroll_up.LostFocus,
            btnHist_hour_scroll_down.MouseUp, btnHist_hour_scroll_up.MouseUp, btnHist_scroll_down.MouseUp, btnHist_scroll_up.MouseUp, btnOverview_department_scroll_down.MouseUp, btnOverview_department_scroll_up.MouseUp, btnOverview_parts_scroll_down.MouseUp, btnOverview_parts_scroll_up.MouseUp,
            btnTransactions_scroll_down.MouseUp, btnTransactions_scroll_up.MouseUp, btnActivities_scroll_down.LostFocus, btnActivities_scroll_up.LostFocus, btnActivities_scroll_down.MouseUp, btnActivities_scroll_up.MouseUp, btnTransactions_show_hour.LostFocus
        bolMouse_down_scroll_up = False
        bolMouse_down_scroll_down = False
    End Sub

    ''' <summary>
    ''' What the scroll timer repeats while a scroll button is held down: one step of the held
    ''' button on the list strTab_to_scroll names.
    ''' </summary>
    Private Sub scroll_held_list()
        If bolMouse_down_scroll_up Then scroll_list(strTab_to_scroll, "up")
        If bolMouse_down_scroll_down Then scroll_list(strTab_to_scroll, "down")
    End Sub

    ''' <summary>
    ''' Moves the first shown row of a list (Overview_department, Overview_parts, Transactions,
    ''' Hist, Hist_hour) a row up or down, or to the first or the last page, and shows the list.
    ''' </summary>
    Private Sub scroll_list(strList As String, strStep As String)
        Select Case strList
            Case "Overview_department"
                intOverview_dep_first_row = scrolled_first_row(AlOverview.Count, IIf(intOverview_rows > 13, 20, 13), intOverview_dep_first_row, strStep)
            Case "Overview_parts"
                intOverview_parts_first_row = scrolled_first_row(AlOverview_parts.Count, 17, intOverview_parts_first_row, strStep)
            Case "Transactions"
                intTransactions_first_row = scrolled_first_row(AlTransactions.Count, 20, intTransactions_first_row, strStep)
            Case "Hist"
                intHist_first_row = scrolled_first_row(AlHist.Count, 20, intHist_first_row, strStep)
            Case "Hist_hour"
                intHist_hour_first_row = scrolled_first_row(AlHist_hour.Count, 20, intHist_hour_first_row, strStep)
            Case "Activities"
                intActivities_first_row = scrolled_first_row(AlActivities.Count, 20, intActivities_first_row, strStep)
        End Select
        show_list(strList)
    End Sub

    ''' <summary>
    ''' The first shown row after a step over intCount items shown intRows at a time: first 0,
    ''' last the last full page, up and down one row within them.
    ''' </summary>
    Private Shared Function scrolled_first_row(intCount As Integer, intRows As Integer, intFirst_row As Integer, strStep As String) As Integer
        Dim intLast_page As Integer = Math.Max(0, intCount - intRows)
        Select Case strStep
            Case "first"
                Return 0
            Case "up"
                Return Math.Max(0, intFirst_row - 1)
            Case "down"
                Return Math.Min(intLast_page, intFirst_row + 1)
            Case "last"
                Return intLast_page
        End Select
        Return intFirst_row
    End Function

#End Region

#Region "Proxy settings, download"

    ''' <summary>
    ''' The proxy settings tab's fields become the proxy settings and are saved, as frmIni saves
    ''' them (an empty or non-numeric port saves nothing).
    ''' </summary>
    Private Sub btnProxy_settings_save_Click(sender As Object, e As EventArgs) Handles btnProxy_settings_save.Click
        Try
            BolProxy = cbxProxy_settings_on_off.Checked
            StrProxy_user = txtProxy_settings_user.Text
            StrProxy_password = txtProxy_settings_password.Text
            StrProxy_domain = txtProxy_settings_domain.Text
            StrProxy_IP_address = txtProxy_settings_IP_address.Text
            IntProxy_port = CInt(txtProxy_settings_port.Text)
            BolExpect100Continue = cbxProxy_settings_expect100continue.Checked
            save_proxy()
        Catch ex As Exception
            logg("Error btnProxy_settings_save_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The tab's fields go back to the proxy settings in force.
    ''' </summary>
    Private Sub btnProxy_settings_cancel_Click(sender As Object, e As EventArgs) Handles btnProxy_settings_cancel.Click
        cbxProxy_settings_on_off.Checked = BolProxy
        txtProxy_settings_user.Text = StrProxy_user
        txtProxy_settings_password.Text = StrProxy_password
        txtProxy_settings_domain.Text = StrProxy_domain
        txtProxy_settings_IP_address.Text = StrProxy_IP_address
        txtProxy_settings_port.Text = CStr(IntProxy_port)
        cbxProxy_settings_expect100continue.Checked = BolExpect100Continue
    End Sub

    ''' <summary>
    ''' The loader fetches and installs the new version, as frmIni's download button starts it.
    ''' </summary>
    Private Sub btnDownload_download_Click(sender As Object, e As EventArgs) Handles btnDownload_download.Click
        Loader.get_new_version_loader()
    End Sub

    ''' <summary>
    ''' The start file's settings are reset, as frmIni's clear button resets them.
    ''' </summary>
    Private Sub btnDownload_delete_start_ini_Click(sender As Object, e As EventArgs) Handles btnDownload_delete_start_ini.Click
        clear_start_ini(Nothing)
    End Sub

    ''' <summary>
    ''' Leaves the download tab for the overview.
    ''' </summary>
    Private Sub btnDownload_cancel_Click(sender As Object, e As EventArgs) Handles btnDownload_cancel.Click
        tabClient.SelectTab(tabpOverview_department)
    End Sub

#End Region

#Region "Login, logo, overview refresh, update transaction, work order lists"

    ''' <summary>
    ''' The login tab's user and password log in as the start's login does (modLogin.login, the
    ''' company the client runs for); the user becomes the client's user and the overview shows.
    ''' A refused login says so and empties the fields, as ucLogin does.
    ''' </summary>
    Private Sub btnLogin_ok_Click(sender As Object, e As EventArgs) Handles btnLogin_ok.Click
        Try
            login(txtLogin_username.Text, txtLogin_password.Text, StrCompany_id, "")
            If StrLogin_result = "OK" Then
                usClient = usFensavo
                tabClient.SelectTab(tabpOverview_department)
            Else
                MsgBox("Wrong username and/or password.", MsgBoxStyle.Exclamation, "Login")
                txtLogin_username.Text = ""
                txtLogin_password.Text = ""
                txtLogin_username.Select()
            End If
        Catch ex As Exception
            logg("Error btnLogin_ok_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The logo (and the new header's logo, through logo_clicked) opens the download tab, as
    ''' frmKPI's logo does.
    ''' </summary>
    Private Sub picLogga_Click(sender As Object, e As EventArgs) Handles picLogga.Click
        tabClient.SelectTab(tabpDownload)
    End Sub

    ''' <summary>
    ''' Loads the overview now (bgwLoad_overview, as the update timer starts it) and shows it.
    ''' </summary>
    Private Sub btnRefresh_overview_Click(sender As Object, e As EventArgs) Handles btnRefresh_overview.Click
        Try
            If Not bgwLoad_overview.IsBusy Then bgwLoad_overview.RunWorkerAsync()
            Do While bgwLoad_overview.IsBusy
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop
            show_overview()
        Catch ex As Exception
            logg("Error btnRefresh_overview_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The update transaction tab's fields are sent as the transaction's new values
    ''' (fensavo_update_transaction, for the record and machine the tab shows); the service's
    ''' answer is shown in the status bar.
    ''' </summary>
    Private Sub btnUpdate_transactions_save_Click(sender As Object, e As EventArgs) Handles btnUpdate_transactions_save.Click
        Try
            lblMessage.Text = objws.fensavo_update_transaction(StrCompany_id, StrCompany_key, lblUpdate_transactions_machine.Text,
                Val(txtUpdate_transactions_stop.Text), get_value_in_combobox(cmbUpdate_transactions_stop_reason), cmbUpdate_transactions_status.Text,
                Val(txtUpdate_transactions_counter1.Text), CInt(Val(txtUpdate_transactions_rtime.Text)), Val(txtUpdate_transactions_time_stop.Text),
                CInt(Val(txtUpdate_transactions_prod_order.Text)), Val(txtUpdate_transactions_response_time.Text), Val(txtUpdate_transactions_counter2.Text),
                CInt(Val(txtUpdate_transactions_shift.Text)), CLng(Val(lblUpdate_transactions_record_nr.Text)), usClient.Username)
        Catch ex As Exception
            logg("Error btnUpdate_transactions_save_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Leaves the update transaction tab unsaved, back to the transactions.
    ''' </summary>
    Private Sub btnUpdate_transactions_cancel_Click(sender As Object, e As EventArgs) Handles btnUpdate_transactions_cancel.Click
        tabClient.SelectTab(tabpTransactions)
    End Sub

    ''' <summary>
    ''' A work order clicked in the planned, running or finished list: its list is the last
    ''' selected one (as ucClient_workorders records it) and its card is the chosen card.
    ''' </summary>
    Private Sub dgvWork_order_p_r_f_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvWork_order_p_r_f_finished.CellClick, dgvWork_order_p_r_f_planned.CellClick, dgvWork_order_p_r_f_running.CellClick, dgvWork_order_p_r_f_planned.CellContentClick, dgvWork_order_p_r_f_running.CellContentClick
        Try
            If e.RowIndex < 0 Then Return
            If sender Is dgvWork_order_p_r_f_planned Then
                ucClient_workorders.last_selected_function = ucClient_workorders.WO_type.planned_workorder
            ElseIf sender Is dgvWork_order_p_r_f_running Then
                ucClient_workorders.last_selected_function = ucClient_workorders.WO_type.running_work_order
            Else
                ucClient_workorders.last_selected_function = ucClient_workorders.WO_type.finished_workorder
            End If
            usClient.Chosen_card_no = CStr(CType(sender, DataGridView).Rows(e.RowIndex).Cells("card_no").Value)
        Catch ex As Exception
            logg("Error dgvWork_order_p_r_f_CellClick(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A work order picked in the planned, running or finished list of the work order tab
    ''' (ucClient_workorders, which records its list as the last selected one): its card is the
    ''' chosen card.
    ''' </summary>
    Private Sub ucWork_order_row_selected(row As DataRow) Handles ucPlanned_wo.planned_row_selected, ucrunning_wo.running_row_selected, ucfinished_wo.finished_row_selected
        Try
            usClient.Chosen_card_no = CStr(row("card_no"))
        Catch ex As Exception
            logg("Error ucWork_order_row_selected(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A work order double-clicked in one of the lists opens its details (loadWorkOrderDetails).
    ''' </summary>
    Private Sub dgvWork_order_p_r_f_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvWork_order_p_r_f_finished.CellDoubleClick, dgvWork_order_p_r_f_planned.CellDoubleClick, dgvWork_order_p_r_f_running.CellDoubleClick
        Try
            If e.RowIndex < 0 Then Return
            loadWorkOrderDetails(CStr(CType(sender, DataGridView).Rows(e.RowIndex).Cells("card_no").Value), usClient.Chosen_machine_id, False)
        Catch ex As Exception
            logg("Error dgvWork_order_p_r_f_CellDoubleClick(), " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Statistics charts, machine settings' pager groups"

    ''' <summary>
    ''' The PDF button on a statistics chart saves that chart (the button's parent) as PDF and
    ''' opens it, as frmReports_graph's PDF button does.
    ''' </summary>
    Private Sub btnStatistics_pdf_Click(sender As Object, e As EventArgs) Handles btnStatistics_stop_reason_pdf.Click, btnStatistics_stop_reason_machine_pdf.Click, btnStatistics_machine_eff_pdf.Click, btnStatistics_machine_eff_pdf2.Click
        Try
            lblMessage.Text = tlFensavo.Tl(551)
            print_chart_to_pdf(CType(sender, Control).Parent, "fensavo_pdf" & Replace(Now.ToString(), ":", ""), True, Nothing)
            lblMessage.Text = ""
        Catch ex As Exception
            logg("Error btnStatistics_pdf_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A pager group chosen on the machine settings tab fills the pager list beside it with the
    ''' group's pagers (get_pager_id_list, as frmAdmin's pager groups do).
    ''' </summary>
    Private Sub cmbMachine_s_pager_group_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMachine_s_pager_group.SelectedIndexChanged, cmbMachine_s_order_ready_pager_group.SelectedIndexChanged
        Dim strPager_group As String = get_value_in_combobox(CType(sender, ComboBox))
        If strPager_group <> "" Then
            get_pager_id_list(strPager_group, IIf(sender Is cmbMachine_s_pager_group, cmbMachine_s_pager_id, cmbMachine_s_order_ready_pager_id))
        End If
    End Sub

#End Region

#Region "Machine settings"

    ''' <summary>
    ''' The machine settings tab shown: its lists filled as frmAdmin's machine page fills its own
    ''' (calendar, category, zone and message groups by the data manager, unselected; pager groups
    ''' by get_pager_group_list), then its fields set from the chosen machine's row of the machine
    ''' list (fensavo_get_machine_list, the columns of frmAdmin's machine grid; the escalation fields
    ''' by the names Save sends them under, off / 0 / none where the row has no such column). With no
    ''' machine chosen it says so and loads nothing.
    ''' </summary>
    Private Sub load_machine_settings()
        Try
            If usClient.Chosen_machine_id = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            For Each kvList As KeyValuePair(Of ComboBox, clsData.enmDataType) In New Dictionary(Of ComboBox, clsData.enmDataType) From {
                    {cmbMachine_calendar, clsData.enmDataType.Calendar}, {cmbMachine_s_category, clsData.enmDataType.Category}, {cmbMachine_s_zone, clsData.enmDataType.Zone},
                    {cmbMachine_settings_level1_message_group, clsData.enmDataType.MessageGroup}, {cmbMachine_settings_level2_message_group, clsData.enmDataType.MessageGroup}, {cmbMachine_settings_level3_message_group, clsData.enmDataType.MessageGroup}}
                load_combo_box(kvList.Key, kvList.Value, True)
            Next
            get_pager_group_list(cmbMachine_s_pager_group)
            get_pager_group_list(cmbMachine_s_order_ready_pager_group)

            Dim drMachine As DataRow = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key).Tables("object_machines").Rows.Cast(Of DataRow)().First(Function(r) r("object_no").ToString = usClient.Chosen_machine_id)
            For Each kvField As KeyValuePair(Of Control, String) In New Dictionary(Of Control, String) From {
                    {txtMachine_s_email1, "email_1"}, {txtMachine_s_email2, "email_2"}, {txtMachine_s_sms, "sms_nr"}, {txtMachine_s_order_ready_min, "remaining_time_order_ready"},
                    {txtMachine_s_order_ready_sms, "sms_order_ready"}, {txtMachine_s_order_ready_email, "email_order_ready"}, {cbxMachine_s_alarm_email, "email_on_off"},
                    {cbxMachine_s_alarm_sms, "sms_on_off"}, {cbxMachine_e_block, "machine_block_on_off"}, {cbxMachine_s_pager_on_off, "pager_on_off"},
                    {cbxMachine_s_alarm_on_drec, "alarm_on_drec"}, {cbxMachine_s_alarm_on_stop, "alarm_on_stop"}, {cbxMachine_s_order_ready_on_off, "alarm_order_ready"},
                    {cbxMachine_setting_use_escalation, "escalation_active"}, {cbxMachine_settings_mail_on_deescalation, "escalation_mail_on_de_escalation"}, {nudMachine_setting_escalation_level1_minutes, "escalation_level1_minutes"},
                    {nudMachine_setting_escalation_level2_minutes, "escalation_level2_minutes"}, {nudMachine_setting_escalation_level3_minutes, "escalation_level3_minutes"}}
                If TypeOf kvField.Key Is CheckBox Then
                    CType(kvField.Key, CheckBox).Checked = drMachine.Table.Columns.Contains(kvField.Value) AndAlso Not IsDBNull(drMachine(kvField.Value)) AndAlso CBool(drMachine(kvField.Value))
                ElseIf TypeOf kvField.Key Is NumericUpDown Then
                    CType(kvField.Key, NumericUpDown).Value = If(drMachine.Table.Columns.Contains(kvField.Value), Val(drMachine(kvField.Value).ToString), 0)
                Else
                    kvField.Key.Text = drMachine(kvField.Value).ToString
                End If
            Next
            For Each kvList As KeyValuePair(Of ComboBox, String) In New Dictionary(Of ComboBox, String) From {{cmbMachine_calendar, "shift_calendar"}, {cmbMachine_s_category, "category"}, {cmbMachine_s_zone, "zone"},
                    {cmbMachine_settings_level1_message_group, "escalation_level1_message_group"}, {cmbMachine_settings_level2_message_group, "escalation_level2_message_group"}, {cmbMachine_settings_level3_message_group, "escalation_level3_message_group"}}
                kvList.Key.SelectedIndex = If(drMachine.Table.Columns.Contains(kvList.Value), kvList.Key.Items.IndexOf(drMachine(kvList.Value).ToString), -1)
            Next
            ' The group first: choosing it fills its pager list (cmbMachine_s_pager_group_SelectedIndexChanged).
            choose_value_in_combobox_dual_data(cmbMachine_s_pager_group, drMachine("pager_group").ToString, ":")
            choose_value_in_combobox_dual_data(cmbMachine_s_pager_id, drMachine("pager_id").ToString, ":")
            choose_value_in_combobox_dual_data(cmbMachine_s_order_ready_pager_group, drMachine("pager_group_order_ready").ToString, ":")
            choose_value_in_combobox_dual_data(cmbMachine_s_order_ready_pager_id, drMachine("pager_id_order_ready").ToString, ":")
            If Not IsDBNull(drMachine("start_time_elarm")) Then dtpMachine_s_email_startdate.Value = drMachine("start_time_elarm") : dtpMachine_s_email_starttime.Value = drMachine("start_time_elarm")
            If Not IsDBNull(drMachine("start_time_smslarm")) Then dtpMachine_s_sms_startdate.Value = drMachine("start_time_smslarm") : dtpMachine_s_sms_starttime.Value = drMachine("start_time_smslarm")
        Catch ex As Exception
            logg("Error load_machine_settings(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The machine settings tab's fields (e-mail and SMS alarms and their start times, machine
    ''' block, pager, alarms on DREC and on stop, order-ready alarm, escalation levels) become the
    ''' chosen machine's settings (fensavo_update_machine_settings_21_9_0, whose parameters are
    ''' these fields one by one). Pagers and pager groups are the codes before ":" in their lists,
    ''' message groups their chosen item's code. With no machine chosen it says so and sends nothing.
    ''' </summary>
    Private Sub btnMachine_s_save_Click(sender As Object, e As EventArgs) Handles btnMachine_s_save.Click
        Try
            If usClient.Chosen_machine_id = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            Dim strEmail_start As String = Format(dtpMachine_s_email_startdate.Value.Date + dtpMachine_s_email_starttime.Value.TimeOfDay, "yyyy-MM-dd HH:mm:ss")
            Dim strSms_start As String = Format(dtpMachine_s_sms_startdate.Value.Date + dtpMachine_s_sms_starttime.Value.TimeOfDay, "yyyy-MM-dd HH:mm:ss")
            If Not objws.fensavo_update_machine_settings_21_9_0(StrCompany_id, StrCompany_key, usClient.Chosen_machine_id, usClient.Username,
                    txtMachine_s_email1.Text, txtMachine_s_email2.Text, txtMachine_s_sms.Text, strEmail_start, strSms_start,
                    cbxMachine_s_alarm_email.Checked, cbxMachine_s_alarm_sms.Checked, cbxMachine_e_block.Checked,
                    cbxMachine_s_pager_on_off.Checked, get_value_in_combobox(cmbMachine_s_pager_id), get_value_in_combobox(cmbMachine_s_pager_group),
                    cbxMachine_s_alarm_on_drec.Checked, cbxMachine_s_alarm_on_stop.Checked,
                    cbxMachine_s_order_ready_on_off.Checked, CInt(Val(txtMachine_s_order_ready_min.Text)), txtMachine_s_order_ready_sms.Text, txtMachine_s_order_ready_email.Text,
                    get_value_in_combobox(cmbMachine_s_order_ready_pager_id), get_value_in_combobox(cmbMachine_s_order_ready_pager_group),
                    cbxMachine_setting_use_escalation.Checked, cbxMachine_settings_mail_on_deescalation.Checked,
                    CInt(nudMachine_setting_escalation_level1_minutes.Value), CInt(nudMachine_setting_escalation_level2_minutes.Value), CInt(nudMachine_setting_escalation_level3_minutes.Value),
                    chosen_code(cmbMachine_settings_level1_message_group), chosen_code(cmbMachine_settings_level2_message_group), chosen_code(cmbMachine_settings_level3_message_group)) Then
                logg("frmClient - btnMachine_s_save_Click, the settings of machine " & usClient.Chosen_machine_id & " were not saved")
            End If
        Catch ex As Exception
            logg("Error btnMachine_s_save_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Leaves the machine settings tab unsaved, back to the overview.
    ''' </summary>
    Private Sub btnMachine_s_cancel_Click(sender As Object, e As EventArgs) Handles btnMachine_s_cancel.Click
        tabClient.SelectTab(tabpOverview_department)
    End Sub

#End Region

#Region "Parts"

    ''' <summary>
    ''' The parts selection's fields (part, work order, tool, op number and setup type ranges,
    ''' machines, dates) ask for the parts produced (fensavo_get_part_info_3_0_R, whose parameters
    ''' are these fields one by one); the answer fills the parts list.
    ''' </summary>
    Private Sub btnPart_selection_show_Click(sender As Object, e As EventArgs) Handles btnPart_selection_show.Click
        Try
            lblMessage.Text = tlFensavo.Tl(470)
            Application.DoEvents()
            Dim ds As DataSet = objws.fensavo_get_part_info_3_0_R(StrCompany_id, StrCompany_key, usClient.Username,
                txtParts_selection_part_no_from.Text, txtParts_selection_part_no_to.Text,
                txtParts_selection_work_order_no_from.Text, txtParts_selection_work_order_no_to.Text,
                txtParts_selection_tool_id_from.Text, txtParts_selection_tool_id_to.Text,
                dtpParts_selection_start_date.Value, dtpParts_selection_stop_date.Value,
                get_value_in_combobox(cmbParts_selection_machine_id_from), get_value_in_combobox(cmbParts_selection_machine_id_to),
                CInt(Val(txtParts_selection_op_number_from.Text)), CInt(Val(txtParts_selection_op_number_to.Text)),
                get_value_in_combobox(cmbParts_selection_setup_type_from), get_value_in_combobox(cmbParts_selection_setup_type_to))
            If ds_is_valid(ds) Then dgvParts.DataSource = ds.Tables(0)
            lblMessage.Text = ""
        Catch ex As Exception
            logg("Error btnPart_selection_show_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A part chosen in the parts list: its machine, work order card and part become the chosen
    ''' ones the parts toolbar (order statistics, article query, part settings) reads.
    ''' </summary>
    Private Sub dgvParts_SelectionChanged(sender As Object, e As EventArgs) Handles dgvParts.SelectionChanged, dgvParts.CellClick
        Try
            If dgvParts.CurrentRow Is Nothing Then Return
            usClient.Chosen_machine_id = CStr(dgvParts.CurrentRow.Cells("machine_id").Value)
            usClient.Chosen_card_no = CStr(dgvParts.CurrentRow.Cells("card_no").Value)
            usClient.Chosen_part_no = CStr(dgvParts.CurrentRow.Cells("part_no").Value)
        Catch ex As Exception
            logg("Error dgvParts_SelectionChanged(), " & ex.Message)
        End Try
    End Sub

#End Region

End Class
