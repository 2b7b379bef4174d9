' Loads a machine's stop reasons from a dataset into parallel per-row arrays on the form, keeps a
' local text copy of them, and pages the planned-order list. load_stop_reasons fetches rows for a
' machine, clears and resizes the shared arrays, and fills them row by row while collecting setup
' rows and per-group counts. It then writes the text file, or reads that file back instead when no
' rows arrive. The file holds four lines per record, so the save and read routines must use the
' same field order. The order_up and order_down handlers move a first-row index, clear the five
' display rows, redraw them and restart several timers.
Imports dratenex.modShared
Imports System.IO

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Maps each group_id to the number of stop reasons that carry it; it is emptied and rebuilt on
    ''' every load that returns rows, so counts never build up across loads.
    ''' </summary>
    Dim dictStop_reason_group_count As Dictionary(Of String, Integer)

    Public stopreason_group_id() As String
    Public stopreason_group_description() As String
    ''' <summary>
    ''' The gen_ arrays are parallel: index i in each holds a field of the i-th row of
    ''' object_stop_reasons, so they are cleared and resized together.
    ''' </summary>
    Public gen_stop_text_flag() As String
    Public gen_stop_text_flag_group() As String
    Public gen_stop_group() As String
    Public gen_stop_code_group() As String
    Public gen_stop_description_group() As String
    ''' <summary>
    ''' Seconds taken from countdown_time_seconds, or 0 when that column is null.
    ''' </summary>
    Public gen_countdown_time_seconds() As Integer
    Public gen_external_command() As String
    Public gen_opc_action_link() As String
    ''' <summary>
    ''' Resized to one slot per row on each load that returns rows.
    ''' </summary>
    Public stop_reason_group_count() As Integer
    ''' <summary>
    ''' True where the row's show_consumption_tool_list is set; False when that column is null.
    ''' </summary>
    Public consumption_tool() As Boolean
    Private consumption_tool_group() As Boolean

    ''' <summary>
    ''' The setup arrays form a compact list of only the rows flagged setup_time, so their indexes
    ''' do not line up with the gen_ indexes.
    ''' </summary>
    Private setup_description() As String
    Private setup_text_flag() As String
    Private setup_code_active() As String

    ''' <summary>
    ''' An empty machine id falls back to strMachine_id.
    ''' </summary>
    Public Sub load_stop_reasons(Optional ByVal srStop_reason_machine As String = "")
        Dim number_of_stop_reasons_records As Integer = 0 '
        Dim ds As DataSet
        Dim inc_gen As Integer = 0
        Dim add_gen As Integer = 0
        Dim inc_setup As Integer = 0
        Dim ubound_day As Integer = 0
        Dim ubound_gen As Integer = 0
        Dim ubound_setup As Integer = 0
        Dim add_setup_gen As Integer = 0
        Dim rowNumberForDay As Integer = 0
        Dim rowNumberForGen As Integer = 0
        Dim rowNumberForSetup As Integer = 0

        Dim dtime_now As DateTime
        Dim start_gen As Integer

        Try
            If BolProxy Then
                ' With a proxy configured, the shared web-service object is rebuilt before the
                ' fetch.
                objws = webservicelocal_proxy()
            End If

            dtime_now = Now
            srStop_reason_machine = IIf(srStop_reason_machine = "", strMachine_id, srStop_reason_machine)

            ' If this call throws, the error is only logged and ds holds no dataset; the count
            ' below is read only when ds_is_valid accepts ds.
            ds = get_dm_stop_reasons(srStop_reason_machine)

        Catch ex As Exception
            logg("error update_generic_stop_reasons(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        'Control contenitore ds.Tables("object_stop_reasons")
        If ds_is_valid(ds) Then
            ' The row count sets the array sizes and decides between refreshing the file copy and
            ' reading it back.
            number_of_stop_reasons_records = ds.Tables("object_stop_reasons").Rows.Count
        End If

        Try
            ' Each shared array is reset in place to its element default (Nothing, False or 0) and
            ' keeps its length. The lengths matter when no rows arrive, because
            ' read_stop_reason_from_file sizes its loop from the existing gen_stop_code.
            If IsNothing(gen_stop_code_active) = False Then
                ubound_gen = UBound(gen_stop_code_active)
                Array.Clear(gen_stop_code_active, 0, UBound(gen_stop_code_active) + 1)
            End If

            If IsNothing(gen_stop_code) = False Then
                ubound_gen = UBound(gen_stop_code) + 1
                Array.Clear(gen_stop_code, 0, ubound_gen)
            End If

            If IsNothing(gen_stop_description) = False Then
                ubound_gen = UBound(gen_stop_description) + 1
                Array.Clear(gen_stop_description, 0, ubound_gen)
            End If

            If IsNothing(gen_stop_text_flag) = False Then
                ubound_gen = UBound(gen_stop_text_flag) + 1
                Array.Clear(gen_stop_text_flag, 0, ubound_gen)
            End If

            If IsNothing(gen_stop_text_flag_group) = False Then
                ubound_gen = UBound(gen_stop_text_flag_group) + 1
                Array.Clear(gen_stop_text_flag_group, 0, ubound_gen)
            End If

            If IsNothing(gen_stop_group) = False Then
                ubound_gen = UBound(gen_stop_group) + 1
                Array.Clear(gen_stop_group, 0, ubound_gen)
            End If

            If IsNothing(gen_stop_code_group) = False Then
                ubound_gen = UBound(gen_stop_code_group) + 1
                Array.Clear(gen_stop_code_group, 0, ubound_gen)
            End If

            If IsNothing(gen_stop_description_group) = False Then
                ubound_gen = UBound(gen_stop_description_group) + 1
                Array.Clear(gen_stop_description_group, 0, ubound_gen)
            End If

            If IsNothing(setup_code) = False Then
                ubound_gen = UBound(setup_code) + 1
                Array.Clear(setup_code, 0, ubound_gen)
            End If

            If IsNothing(setup_description) = False Then
                ubound_gen = UBound(setup_description) + 1
                Array.Clear(setup_description, 0, ubound_gen)
            End If

            If IsNothing(setup_text_flag) = False Then
                ubound_gen = UBound(setup_text_flag) + 1
                Array.Clear(setup_text_flag, 0, ubound_gen)
            End If

            If IsNothing(consumption_tool) = False Then
                ubound_gen = UBound(consumption_tool) + 1
                Array.Clear(consumption_tool, 0, ubound_gen)
            End If

            If IsNothing(consumption_tool_group) = False Then
                ubound_gen = UBound(consumption_tool_group) + 1
                Array.Clear(consumption_tool_group, 0, ubound_gen)
            End If

            If IsNothing(gen_stop_code_active) = False Then
                ubound_gen = UBound(gen_stop_code_active) + 1
                Array.Clear(gen_stop_code_active, 0, ubound_gen)
            End If

            If IsNothing(gen_countdown_time_seconds) = False Then
                ubound_gen = UBound(gen_countdown_time_seconds) + 1
                Array.Clear(gen_countdown_time_seconds, 0, ubound_gen)
            End If

            If IsNothing(gen_external_command) = False Then
                ubound_gen = UBound(gen_external_command) + 1
                Array.Clear(gen_external_command, 0, ubound_gen)
            End If

            If IsNothing(gen_opc_action_link) = False Then
                ubound_gen = UBound(gen_opc_action_link) + 1
                Array.Clear(gen_opc_action_link, 0, ubound_gen)
            End If

            ' With zero rows, resizing is skipped and the file read below runs, so the previous
            ' array lengths are kept.
            If number_of_stop_reasons_records > 0 Then
                ' Each per-row array gets exactly one slot per row; for example, 12 rows give
                ' indexes 0 to 11.
                ReDim gen_stop_code_active(number_of_stop_reasons_records - 1), gen_stop_code(number_of_stop_reasons_records - 1), gen_stop_description(number_of_stop_reasons_records - 1), gen_stop_text_flag(number_of_stop_reasons_records - 1), gen_stop_text_flag_group(number_of_stop_reasons_records - 1), gen_stop_group(number_of_stop_reasons_records - 1), gen_stop_code_group(number_of_stop_reasons_records - 1), gen_stop_description_group(number_of_stop_reasons_records - 1), consumption_tool(number_of_stop_reasons_records - 1), consumption_tool_group(number_of_stop_reasons_records - 1)
                ' The setup arrays start with one empty slot and grow only when a setup row
                ' arrives.
                ReDim setup_code(0), setup_description(0), setup_text_flag(0), setup_code_active(0)
                ReDim stop_reason_group_count(number_of_stop_reasons_records - 1)

                ReDim gen_countdown_time_seconds(number_of_stop_reasons_records - 1)
                ReDim gen_external_command(number_of_stop_reasons_records - 1)
                ReDim gen_opc_action_link(number_of_stop_reasons_records - 1)

                ' Group tallies restart for this load.
                dictStop_reason_group_count.Clear()

                ' rowNumberForGen tracks the loop position and indexes both the table rows and the
                ' arrays; the loop variable itself is not read.
                For Each row As DataRow In ds.Tables("object_stop_reasons").Rows

                    gen_stop_code(rowNumberForGen) = Trim(ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("stop_code"))
                    If Not IsDBNull(ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("active")) Then
                        gen_stop_code_active(rowNumberForGen) = Trim(ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("active"))
                    Else
                        gen_stop_code_active(rowNumberForGen) = False
                    End If

                    gen_stop_description(rowNumberForGen) = Trim(ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("stop_description"))
                    gen_stop_group(rowNumberForGen) = Trim(ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("group_id"))
                    If Not IsDBNull(ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("stop_text_flag")) Then
                        gen_stop_text_flag(rowNumberForGen) = Trim(ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("stop_text_flag"))
                    Else
                        gen_stop_text_flag(rowNumberForGen) = ""
                    End If

                    If Not IsDBNull(ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("show_consumption_tool_list")) Then
                        consumption_tool(rowNumberForGen) = Trim(ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("show_consumption_tool_list"))
                    Else
                        consumption_tool(rowNumberForGen) = False
                    End If

                    'setup_code, setup_description, setup_active, setup_text_flag
                    If Not IsDBNull(ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("setup_time")) AndAlso ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("setup_time") Then
                        ' Checks the last setup slot. The first setup row finds slot 0 still empty
                        ' and writes there. Each later one finds it filled, grows all four setup
                        ' arrays by one and writes at inc_setup. For example, three setup rows
                        ' give lengths 1, 2 and 3, with writes at indexes 0, 1 and 2.
                        ubound_setup = UBound(setup_code)

                        If setup_code(ubound_setup) <> "" Then
                            ' ReDim Preserve keeps the earlier setup entries and adds one slot to
                            ' each of the four arrays at once, so they stay parallel.
                            ReDim Preserve setup_code(ubound_setup + 1), setup_description(ubound_setup + 1), setup_text_flag(ubound_setup + 1), setup_code_active(ubound_setup + 1)
                        End If

                        ' Setup entries copy the values already trimmed and defaulted for this
                        ' row, so nulls are dealt with before the copy.
                        setup_code(inc_setup) = gen_stop_code(rowNumberForGen)
                        setup_description(inc_setup) = gen_stop_description(rowNumberForGen)
                        setup_text_flag(inc_setup) = gen_stop_text_flag(rowNumberForGen)
                        setup_code_active(inc_setup) = gen_stop_code_active(rowNumberForGen)

                        inc_setup += 1
                    End If

                    If Not IsDBNull(ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("countdown_time_seconds")) Then
                        ' The trimmed text is converted to Integer on assignment; a null becomes
                        ' 0.
                        gen_countdown_time_seconds(rowNumberForGen) = Trim(ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("countdown_time_seconds"))
                    Else
                        gen_countdown_time_seconds(rowNumberForGen) = 0
                    End If

                    If Not IsDBNull(ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("external_command")) Then
                        gen_external_command(rowNumberForGen) = Trim(ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("external_command"))
                    Else
                        gen_external_command(rowNumberForGen) = ""
                    End If

                    If Not IsDBNull(ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("opc_action_record_link")) Then
                        gen_opc_action_link(rowNumberForGen) = Trim(ds.Tables("object_stop_reasons").Rows(rowNumberForGen)("opc_action_record_link"))
                    Else
                        gen_opc_action_link(rowNumberForGen) = ""
                    End If

                    ' Counts rows per group: groups A, A and B give A=2 and B=1.
                    If dictStop_reason_group_count.ContainsKey(gen_stop_group(rowNumberForGen)) Then
                        dictStop_reason_group_count(gen_stop_group(rowNumberForGen)) += 1
                    Else
                        dictStop_reason_group_count.Add(gen_stop_group(rowNumberForGen), 1)
                    End If
                    rowNumberForGen += 1
                Next

                ' The text copy is refreshed only after all rows are loaded. An exception from
                ' opening the file propagates here and is logged as a load_stop_reasons error.
                save_stop_reason_to_file()
            Else
                ' With no rows, the arrays are refilled from the last saved file and keep their
                ' old sizes.
                read_stop_reason_from_file()
            End If

        Catch ex As Exception
            logg("Error load_stop_reasons(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub fill_stop_reason_grop_count()

    End Sub

    ''' <summary>
    ''' Reads back the file written by save_stop_reason_to_file, four lines per record in this
    ''' order: code, description, group, active.
    ''' </summary>
    Private Sub read_stop_reason_from_file()
        Dim fs As FileStream
        Dim fr As StreamReader
        Dim inc_rec As Integer
        Dim ubound_store_record As Integer
        ' The file name is built from the working directory and strMachine_id, so the reader and
        ' the writer must run with the same values to find the same file.
        Dim stop_reason_txt As String = Directory.GetCurrentDirectory & "\fensavo_touch_stop_reason_" & strMachine_id & ".txt"

        Try

            fs = New FileStream(stop_reason_txt, FileMode.OpenOrCreate, FileAccess.Read)
            fr = New StreamReader(fs)

            If IsNothing(gen_stop_code) = False Then
                ubound_store_record = UBound(gen_stop_code)
                Array.Clear(gen_stop_code, 0, ubound_store_record)
            End If

            If IsNothing(gen_stop_description) = False Then
                ubound_store_record = UBound(gen_stop_description)
                Array.Clear(gen_stop_description, 0, ubound_store_record)
            End If

            ' The record count comes from the arrays' current upper bound, not from the file. When
            ' the file has fewer lines, ReadLine returns Nothing and that value is stored.
            For inc_rec = 0 To ubound_store_record
                gen_stop_code(inc_rec) = fr.ReadLine
                gen_stop_description(inc_rec) = fr.ReadLine
                gen_stop_group(inc_rec) = fr.ReadLine
                gen_stop_code_active(inc_rec) = fr.ReadLine
            Next inc_rec

            fr.Close()

            fr = Nothing

            fs = Nothing

        Catch ex As Exception

            logg("Error read_stop_reason_from_file(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            ' Handles opened before the failure are closed here, so the file is not left open.
            If IsNothing(fr) = False Then
                fr.Close()
            End If

            If IsNothing(fs) = False Then
                fs.Close()
            End If

            fr = Nothing

            fs = Nothing

        End Try

        ' This runs after the Try, so the message also appears when reading failed.
        If bolLog_enable = True Then
            logg("Stopreason reading completed", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If

    End Sub

    ''' <summary>
    ''' Writes one four-line record per gen_stop_code entry; the field order must match
    ''' read_stop_reason_from_file.
    ''' </summary>
    Private Sub save_stop_reason_to_file()
        Dim fs As FileStream
        Dim fr As StreamWriter
        Dim inc_rec As Integer
        Dim ubound_store_record As Integer

        Dim stop_reason_txt As String = Directory.GetCurrentDirectory & "\fensavo_touch_stop_reason_" & strMachine_id & ".txt"

        ' The stream is opened outside the Try, so a failure to open propagates to the caller
        ' instead of being logged here.
        fs = New FileStream(stop_reason_txt, FileMode.OpenOrCreate, FileAccess.ReadWrite)
        fr = New StreamWriter(fs)

        Try
            If IsNothing(gen_stop_code) = False Then
                ubound_store_record = UBound(gen_stop_code)
            End If

            ' The range 0 to UBound covers every row; with 12 rows the file gets 48 lines.
            For inc_rec = 0 To ubound_store_record

                fr.WriteLine(gen_stop_code(inc_rec))
                fr.WriteLine(gen_stop_description(inc_rec))
                fr.WriteLine(gen_stop_group(inc_rec))
                fr.WriteLine(gen_stop_code_active(inc_rec))

            Next inc_rec

            fr.Close()

            fr = Nothing

            fs = Nothing

        Catch ex As Exception

            logg("Error save_stop_reason_to_file(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            If IsNothing(fr) = False Then
                fr.Close()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Writes the group list as two lines per group: the id, then the description.
    ''' </summary>
    Private Sub save_stop_reason_groups_to_file()
        Dim fs As FileStream
        Dim fr As StreamWriter
        Dim inc_rec As Integer
        Dim ubound_store_record As Integer

        Dim stop_reason_txt As String = Directory.GetCurrentDirectory & "\fensavo_touch_stop_reason_group_" & strMachine_id & ".txt"

        fs = New FileStream(stop_reason_txt, FileMode.OpenOrCreate, FileAccess.ReadWrite)
        fr = New StreamWriter(fs)

        Try
            If IsNothing(stopreason_group_id) = False Then
                ubound_store_record = stopreason_group_id.Length
            End If

            ' Starts at index 1, so slot 0 is never written. A Length of 4 writes indexes 1, 2 and
            ' 3, which makes six lines.
            For inc_rec = 1 To ubound_store_record - 1
                fr.WriteLine(stopreason_group_id(inc_rec))
                fr.WriteLine(stopreason_group_description(inc_rec))
            Next inc_rec

            fr.Close()

            fr = Nothing

            fs = Nothing

        Catch ex As Exception

            logg("Error save_stop_reason_groups_to_file(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            If IsNothing(fr) = False Then
                fr.Close()
            End If

            fr = Nothing

            fs = Nothing

        End Try

        ' This runs after the Try, so the message also appears when saving failed.
        If bolLog_enable = True Then
            logg("Stopreasongoups saved in " & stop_reason_txt, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If

    End Sub

    ''' <summary>
    ''' Scrolls the planned-order list up by one, with 1 as the lowest first index.
    ''' </summary>
    Private Sub order_up_Click(sender As Object, e As EventArgs) Handles order_up.Click
        Try
            If Not IsNothing(p_porder) Then
                ' Scrolling happens only with more than four orders; otherwise only the row
                ' highlight and the timers are reset.
                If p_porder.Length() > 4 Then
                    first_planned_order -= 1
                    ' At first_planned_order 1, another click keeps it at 1 but still redraws the
                    ' rows.
                    If first_planned_order < 1 Then
                        first_planned_order = 1
                    End If
                    empty_planned_order_screen()
                    fill_planned_order_screen()
                End If

                ' Clears the highlight on all five rows and drops the selection, because the row
                ' under each panel may now hold a different order.
                po_panel1.BackColor = Color.WhiteSmoke
                po_Panel2.BackColor = Color.WhiteSmoke
                po_Panel3.BackColor = Color.WhiteSmoke
                po_Panel4.BackColor = Color.WhiteSmoke
                po_panel5.BackColor = Color.WhiteSmoke
                selected_planned = 0
            End If

            ' Turning Enabled off and on restarts each timer's interval, which pushes back its
            ' next tick after user activity.
            tmrVerify_orders.Enabled = False
            tmrVerify_orders.Enabled = True
            clear_selectio.Enabled = False
            clear_selectio.Enabled = True
            tmrControl.Enabled = False
            tmrControl.Enabled = True

            ' These two timers restart only when already running, so the click never starts them.
            If tmrSF88.Enabled = True Then
                tmrSF88.Enabled = False
                tmrSF88.Enabled = True
            End If

            If tmrSF129.Enabled = True Then
                tmrSF129.Enabled = False
                tmrSF129.Enabled = True
            End If

        Catch ex As Exception
            logg("Errors occurred in order_up_click, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Scrolls down by one, with the first index capped at the order count minus one.
    ''' </summary>
    Private Sub order_down_Click(sender As Object, e As EventArgs) Handles order_down.Click
        Try
            If Not IsNothing(p_porder) Then
                Dim planned_orders_number As Integer = p_porder.Length()
                If planned_orders_number > 4 Then
                    first_planned_order += 1
                    ' With 7 orders, an index of 5 becomes 6 and the rows are redrawn. An index of
                    ' 6 would become 7, is reset to 6, and no redraw happens.
                    If first_planned_order > planned_orders_number - 1 Then
                        first_planned_order = planned_orders_number - 1
                    Else
                        empty_planned_order_screen()
                        fill_planned_order_screen()
                    End If
                End If
                po_panel1.BackColor = Color.WhiteSmoke
                po_Panel2.BackColor = Color.WhiteSmoke
                po_Panel3.BackColor = Color.WhiteSmoke
                po_Panel4.BackColor = Color.WhiteSmoke
                po_panel5.BackColor = Color.WhiteSmoke
                selected_planned = 0
            End If

            tmrVerify_orders.Enabled = False
            tmrVerify_orders.Enabled = True
            clear_selectio.Enabled = False
            clear_selectio.Enabled = True
            tmrControl.Enabled = False
            tmrControl.Enabled = True


            If tmrSF88.Enabled = True Then
                tmrSF88.Enabled = False
                tmrSF88.Enabled = True
            End If

            If tmrSF129.Enabled = True Then
                tmrSF129.Enabled = False
                tmrSF129.Enabled = True
            End If

        Catch ex As Exception
            logg("Errors occurred in order_down.click, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Blanks all five planned-order rows, sets their text colours back to black and hides the
    ''' material icons, so nothing from the previous page remains when fill_planned_order_screen
    ''' runs.
    ''' </summary>
    Private Sub empty_planned_order_screen()

        p_porder_1.Text = ""
        p_partno_1.Text = ""
        p_planqty_1.Text = ""
        p_plan_start_1.Text = ""
        lblPlan_goods1.Text = ""
        lblPlan_op1.Text = ""
        lblPlan_op1.ForeColor = Color.Black
        p_porder_1.ForeColor = Color.Black
        lblPlan_rapp1.Text = ""
        imgOrder_pl_material1.Visible = False
        p_plan_start_1.Text = ""
        lblPlan_finished_SF152_1.Text = ""
        lblSF322_po_planned_setup_time_row_1.Text = ""

        p_porder_2.Text = ""
        p_partno_2.Text = ""
        p_planqty_2.Text = ""
        p_plan_start_2.Text = ""
        lblPlan_goods2.Text = ""
        lblPlan_op2.Text = ""
        lblPlan_op2.ForeColor = Color.Black
        p_porder_2.ForeColor = Color.Black
        lblPlan_rapp2.Text = ""
        imgOrder_pl_material2.Visible = False
        p_plan_start_2.Text = ""
        lblPlan_finished_SF152_2.Text = ""
        lblSF322_po_planned_setup_time_row_2.Text = ""

        p_porder_3.Text = ""
        p_partno_3.Text = ""
        p_planqty_3.Text = ""
        p_plan_start_3.Text = ""
        lblPlan_goods3.Text = ""
        lblPlan_op3.Text = ""
        lblPlan_op3.ForeColor = Color.Black
        p_porder_3.ForeColor = Color.Black
        lblPlan_rapp3.Text = ""
        imgOrder_pl_material3.Visible = False
        p_plan_start_3.Text = ""
        lblPlan_finished_SF152_3.Text = ""
        lblSF322_po_planned_setup_time_row_3.Text = ""

        p_porder_4.Text = ""
        p_partno_4.Text = ""
        p_planqty_4.Text = ""
        p_plan_start_4.Text = ""
        lblPlan_goods4.Text = ""
        lblPlan_op4.Text = ""
        lblPlan_op4.ForeColor = Color.Black
        p_porder_4.ForeColor = Color.Black
        lblPlan_rapp4.Text = ""
        imgOrder_pl_material4.Visible = False
        p_plan_start_4.Text = ""
        lblPlan_finished_SF152_4.Text = ""
        lblSF322_po_planned_setup_time_row_4.Text = ""

        p_porder_5.Text = ""
        p_partno_5.Text = ""
        p_planqty_5.Text = ""
        p_plan_start_5.Text = ""
        lblPlan_goods5.Text = ""
        lblPlan_op5.Text = ""
        lblPlan_op5.ForeColor = Color.Black
        p_porder_5.ForeColor = Color.Black
        lblPlan_rapp5.Text = ""
        imgOrder_pl_material5.Visible = False
        p_plan_start_5.Text = ""
        lblPlan_finished_SF152_5.Text = ""
        lblSF322_po_planned_setup_time_row_5.Text = ""

    End Sub
End Class
