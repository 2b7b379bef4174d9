Imports System.Windows.Forms

' frmClient's tab buttons beside the row lists: the overview rows' hover texts, the department
' overview's and the parts overview's selection, the activities' scroll buttons, the cavity
' reduction, work order, machine settings and transactions tabs' buttons, the priority list's
' drawing and the report title's tags.
Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Index, in AlActivities, of the activity the activities list shows in its first row.
    ''' </summary>
    Private intActivities_first_row As Integer = 0

    ''' <summary>
    ''' The code of a combo box's chosen item (a TextToValue, as the data manager fills the form's
    ''' combo boxes), else its text.
    ''' </summary>
    Private Shared Function chosen_code(cmbChoice As ComboBox) As String
        If TypeOf cmbChoice.SelectedItem Is TextToValue Then Return CType(cmbChoice.SelectedItem, TextToValue).value
        Return cmbChoice.Text
    End Function

#Region "Overview"

    ''' <summary>
    ''' The machine of the overview table's focused row becomes the chosen one the machine
    ''' commands, reports and statistics read, as a click on a department overview row makes it.
    ''' </summary>
    Private Sub ttOverview_table_RowSelected(sender As Object, e As EventArgs) Handles ttOverview_table.RowSelected
        Dim trChosen As Transaction = ttOverview_table.get_selected_transaction()
        If trChosen.Machine_id <> "" Then
            usClient.Chosen_machine_id = trChosen.Machine_id
            usClient.Chosen_machine_description = trChosen.Machine_description
            bolChoose = True
        End If
    End Sub

    ''' <summary>
    ''' Hovering a machine, cycle, C2, stop reason or stop time label of an overview row shows its
    ''' whole text in the overview's tooltip (the columns are narrow); the row's cycle time light,
    ''' red or green by the cycle time against the planned one, shows the row's planned cycle time.
    ''' </summary>
    Private Sub Overview_dep_row_MouseHover(sender As Object, e As EventArgs) Handles imgOverview_dep_c_time1.MouseHover, lblOverview_dep_c2_1.MouseHover, lblOverview_dep_c2_2.MouseHover, lblOverview_dep_c2_3.MouseHover, lblOverview_dep_c2_4.MouseHover, lblOverview_dep_c2_5.MouseHover, lblOverview_dep_c2_6.MouseHover, lblOverview_dep_c2_7.MouseHover,
            lblOverview_dep_c2_8.MouseHover, lblOverview_dep_c2_9.MouseHover, lblOverview_dep_c2_10.MouseHover, lblOverview_dep_c2_11.MouseHover, lblOverview_dep_c2_12.MouseHover, lblOverview_dep_c2_13.MouseHover, lblOverview_dep_c2_14.MouseHover, lblOverview_dep_c2_15.MouseHover,
            lblOverview_dep_c2_16.MouseHover, lblOverview_dep_c2_17.MouseHover, lblOverview_dep_c2_18.MouseHover, lblOverview_dep_c2_19.MouseHover, lblOverview_dep_c2_20.MouseHover, lblOverview_dep_cycle1.MouseHover, lblOverview_dep_cycle2.MouseHover, lblOverview_dep_cycle3.MouseHover,
            lblOverview_dep_cycle4.MouseHover, lblOverview_dep_cycle5.MouseHover, lblOverview_dep_cycle6.MouseHover, lblOverview_dep_cycle7.MouseHover, lblOverview_dep_cycle8.MouseHover, lblOverview_dep_cycle9.MouseHover, lblOverview_dep_cycle10.MouseHover, lblOverview_dep_cycle11.MouseHover,
            lblOverview_dep_cycle12.MouseHover, lblOverview_dep_cycle13.MouseHover, lblOverview_dep_cycle14.MouseHover, lblOverview_dep_cycle15.MouseHover, lblOverview_dep_cycle16.MouseHover, lblOverview_dep_cycle17.MouseHover, lblOverview_dep_cycle18.MouseHover, lblOverview_dep_cycle19.MouseHover,
            lblOverview_dep_cycle20.MouseHover, lblOverview_dep_machine1.MouseHover, lblOverview_dep_machine2.MouseHover, lblOverview_dep_machine3.MouseHover, lblOverview_dep_machine4.MouseHover, lblOverview_dep_machine5.MouseHover, lblOverview_dep_machine6.MouseHover, lblOverview_dep_machine7.MouseHover,
            lblOverview_dep_machine8.MouseHover, lblOverview_dep_machine9.MouseHover, lblOverview_dep_machine10.MouseHover, lblOverview_dep_machine11.MouseHover, lblOverview_dep_machine12.MouseHover, lblOverview_dep_machine13.MouseHover, lblOverview_dep_machine14.MouseHover, lblOverview_dep_machine15.MouseHover,
            lblOverview_dep_machine16.MouseHover, lblOverview_dep_machine17.MouseHover, lblOverview_dep_machine18.MouseHover, lblOverview_dep_machine19.MouseHover, lblOverview_dep_machine20.MouseHover, lblOverview_dep_stop_reason1.MouseHover, lblOverview_dep_stop_reason2.MouseHover, lblOverview_dep_stop_reason3.MouseHover,
            lblOverview_dep_stop_reason4.MouseHover, lblOverview_dep_stop_reason5.MouseHover, lblOverview_dep_stop_reason6.MouseHover, lblOverview_dep_stop_reason7.MouseHover, lblOverview_dep_stop_reason8.MouseHover, lblOverview_dep_stop_reason9.MouseHover, lblOverview_dep_stop_reason10.MouseHover, lblOverview_dep_stop_reason11.MouseHover,
            lblOverview_dep_stop_reason12.MouseHover, lblOverview_dep_stop_reason13.MouseHover, lblOverview_dep_stop_reason14.MouseHover, lblOverview_dep_stop_reason15.MouseHover, lblOverview_dep_stop_reason16.MouseHover, lblOverview_dep_stop_reason17.MouseHover, lblOverview_dep_stop_reason18.MouseHover, lblOverview_dep_stop_reason19.MouseHover,
            lblOverview_dep_stop_reason20.MouseHover, lblOverview_dep_stop_time1.MouseHover, lblOverview_dep_stop_time2.MouseHover, lblOverview_dep_stop_time3.MouseHover, lblOverview_dep_stop_time4.MouseHover, lblOverview_dep_stop_time5.MouseHover, lblOverview_dep_stop_time6.MouseHover, lblOverview_dep_stop_time7.MouseHover,
            lblOverview_dep_stop_time8.MouseHover, lblOverview_dep_stop_time9.MouseHover, lblOverview_dep_stop_time10.MouseHover, lblOverview_dep_stop_time11.MouseHover, lblOverview_dep_stop_time12.MouseHover, lblOverview_dep_stop_time13.MouseHover, lblOverview_dep_stop_time14.MouseHover, lblOverview_dep_stop_time15.MouseHover,
            lblOverview_dep_stop_time16.MouseHover, lblOverview_dep_stop_time17.MouseHover, lblOverview_dep_stop_time18.MouseHover, lblOverview_dep_stop_time19.MouseHover, lblOverview_dep_stop_time20.MouseHover
        Try
            Dim ctlHovered As Control = CType(sender, Control)
            Dim strText As String = ctlHovered.Text
            If sender Is imgOverview_dep_c_time1 Then
                Dim intItem As Integer = intOverview_dep_first_row + row_of(sender) - 1
                If intItem >= AlOverview.Count Then Return
                strText = CStr(AlOverview(intItem).Plan_cycle_time)
            End If
            If ttpOverview_general Is Nothing Then ttpOverview_general = New ToolTip(components)
            ttpOverview_general.SetToolTip(ctlHovered, strText)
        Catch ex As Exception
            logg("Error Overview_dep_row_MouseHover(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The department, zone or category chosen in the overview's combo box (whichever grouping
    ''' the overview shows, department first as the form's translation reads the flags) becomes
    ''' the user's chosen one; a department's description (its item shows "code - description") is
    ''' the one the department statistics' titles show.
    ''' </summary>
    Private Sub cmbOverview_dep_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbOverview_dep.SelectedIndexChanged
        If bolPriority Then
            usClient.Chosen_priority = chosen_code(cmbOverview_dep)
        ElseIf usClient.Department_show Then
            usClient.Chosen_department = chosen_code(cmbOverview_dep)
            usClient.Chosen_department_description = Replace(cmbOverview_dep.Text, usClient.Chosen_department & " - ", "", 1, 1)
        ElseIf usClient.Category_show Then
            usClient.Chosen_category = chosen_code(cmbOverview_dep)
        ElseIf usClient.Zone_show Then
            usClient.Chosen_zone = chosen_code(cmbOverview_dep)
        End If
    End Sub

    ''' <summary>
    ''' Shows the overview now, as the refresh button loads it.
    ''' </summary>
    Private Sub btnOverview_show_dep_Click(sender As Object, e As EventArgs) Handles btnOverview_show_dep.Click
        btnRefresh_overview_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The part chosen in the parts overview's selection becomes the chosen part, and its
    ''' machines (fensavo_get_part_overview) become the parts overview's list, shown from its first
    ''' row.
    ''' </summary>
    Private Sub btnOverview_parts_show_Click(sender As Object, e As EventArgs) Handles btnOverview_parts_show.Click
        Try
            usClient.Chosen_part_no = chosen_code(cmbPart_no)
            Dim ds As DataSet = objws.fensavo_get_part_overview(StrCompany_id, StrCompany_key, usClient.Chosen_part_no)
            AlOverview_parts.Clear()
            intOverview_parts_first_row = 0
            dtOverview_parts = Nothing
            If ds_is_valid(ds) Then
                dtOverview_parts = ds.Tables(0)
                For Each row As DataRow In ds.Tables(0).Rows
                    Dim workTransaction As New Transaction
                    workTransaction.Machine_id = row("machine_id").ToString
                    workTransaction.Part_no = usClient.Chosen_part_no
                    AlOverview_parts.Add(workTransaction)
                Next
            End If
            show_list("Overview_parts")
        Catch ex As Exception
            logg("Error btnOverview_parts_show_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A machine priority in the priority list: its symbol, then its name, as frmAdmin draws its
    ''' priority list.
    ''' </summary>
    Private Sub cmbPriority_DrawItem(sender As Object, e As DrawItemEventArgs) Handles cmbPriority.DrawItem
        e.DrawBackground()
        If e.Index <> -1 Then
            Using fntItem As New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
                e.Graphics.DrawImage(imgPriority(e.Index), e.Bounds.Left, e.Bounds.Top)
                e.Graphics.DrawString(strImage(e.Index), fntItem, Brushes.Black, e.Bounds.X + imgPriority(e.Index).Height + 20, e.Bounds.Y)
            End Using
        End If
        e.DrawFocusRectangle()
    End Sub

#End Region

#Region "Activities, transactions"

    ''' <summary>
    ''' The hour in the transactions' hour list becomes the chosen hour, shown from the
    ''' transactions list's first row.
    ''' </summary>
    Private Sub btnTransactions_show_hour_Click(sender As Object, e As EventArgs) Handles btnTransactions_show_hour.Click
        usClient.Chosen_trans_hour = cmbTransactions_hour.Text
        intTransactions_first_row = 0
    End Sub

    ''' <summary>
    ''' The previous or next hour of the hour list is shown; at the list's ends the hour stays.
    ''' </summary>
    Private Sub btnTransaction_hour_Click(sender As Object, e As EventArgs) Handles btnTransaction_previous_hour.Click, btnTransaction_next_hour.Click
        Dim intHour As Integer = cmbTransactions_hour.SelectedIndex + IIf(sender Is btnTransaction_next_hour, 1, -1)
        If intHour < 0 OrElse intHour >= cmbTransactions_hour.Items.Count Then Return
        cmbTransactions_hour.SelectedIndex = intHour
        btnTransactions_show_hour_Click(sender, e)
    End Sub

#End Region

#Region "Cavity reduction"

    ''' <summary>
    ''' The running work order of the chosen machine and card (p_order, work_order_no, card_no),
    ''' as frmCavities_maintenance reads it; Nothing unless exactly one runs.
    ''' </summary>
    Private Function running_order() As DataRow
        Dim ds As DataSet = objws.fensavo_get_running_order_by_card_no(StrCompany_id, StrCompany_key, usClient.Chosen_machine_id, usClient.Chosen_card_no)
        If ds Is Nothing OrElse Not ds.Tables.Contains("object_running_work_order_view") Then Return Nothing
        If ds.Tables("object_running_work_order_view").Rows.Count <> 1 Then Return Nothing
        Return ds.Tables("object_running_work_order_view").Rows(0)
    End Function

    ''' <summary>
    ''' The inserts of the running order's tool on the chosen machine (get_work_order_tool_inserts)
    ''' become AlCavity_reduction, as frmCavities_maintenance.load_cavity_reduction loads them, and
    ''' its slots show them: one slot an insert, its id, and by its status "new cavity", "change"
    ''' or its description; the other slots are hidden. No running order, no tool or no inserts
    ''' give that form's messages. Each showing starts with no change or watch pending, as a new
    ''' frmCavities_maintenance does, and the cancel button as the form's translation gives it.
    ''' </summary>
    Private Sub load_cavity_reduction()
        Try
            AlCavity_reduction.Clear()
            intCavity_choose = -1
            bolCavity = False
            BolWatch = False
            btnCavity_reduction_cancel.Text = tlFensavo.Tl(484)
            Dim drOrder As DataRow = running_order()
            If drOrder Is Nothing Then
                MsgBox(tlFensavo.Tl(1234) & " " & tlFensavo.Tl(1448), vbInformation, tlFensavo.Tl(388))
            ElseIf drOrder("tool_id").ToString = "" AndAlso Not IsDBNull(drOrder("tool_id")) Then
                MsgBox(tlFensavo.Tl(800), vbInformation, tlFensavo.Tl(388))
            ' A null tool is sent as "0", as frmCavities_maintenance sends it.
            ElseIf Not frmCavities_maintenance.load_tool_inserts(IIf(IsDBNull(drOrder("tool_id")), "0", drOrder("tool_id").ToString), usClient.Chosen_machine_id, AlCavity_reduction) Then
                lblMessage.Text = tlFensavo.Tl(555)
            ElseIf AlCavity_reduction.Count = 0 Then
                MsgBox(tlFensavo.Tl(929), vbInformation, tlFensavo.Tl(388))
            End If
            draw_cavity_reduction()
        Catch ex As Exception
            logg("Error load_cavity_reduction(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the slots from AlCavity_reduction as they stand, the chosen one green: as
    ''' load_cavity_reduction shows them, and again after an open, close or watch has changed a slot.
    ''' </summary>
    Private Sub draw_cavity_reduction()
        Try
            For i As Integer = 1 To 72
                For Each ctrSlot As Control In gpbCavity_reduction.Controls.Find("gpbCavity_reduction" & i, False)
                    ctrSlot.Visible = i <= AlCavity_reduction.Count
                    ctrSlot.BackColor = IIf(i - 1 = intCavity_choose, Color.Green, Color.Transparent)
                    If i > AlCavity_reduction.Count Then Continue For
                    Dim tlSlot As Tools = AlCavity_reduction(i - 1)
                    ctrSlot.ForeColor = Choose(tlSlot.Status + 1, Color.Red, Color.DarkGray, Color.Blue)
                    For Each lblId As Control In ctrSlot.Controls.Find("lblCavity_reduction_insert_id" & i, False)
                        lblId.Text = tlSlot.Insert_id
                    Next
                    For Each lblDescription As Control In ctrSlot.Controls.Find("lblCavity_reduction_insert_description" & i, False)
                        lblDescription.Text = Choose(tlSlot.Status + 1, tlFensavo.Tl(793), tlSlot.Description, tlFensavo.Tl(821))
                    Next
                Next
            Next
        Catch ex As Exception
            logg("Error draw_cavity_reduction(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fits an insert in the chosen slot (frmCavity_reduction_open), as frmCavities_maintenance's
    ''' open button does: a new fit is the slot's insert, running (status 1), and the cancel button
    ''' then restarts the order; a fit in a watched slot (status 2) only ends the watch.
    ''' </summary>
    Private Sub btnCavity_reduction_open_Click(sender As Object, e As EventArgs) Handles btnCavity_reduction_open.Click
        Try
            If intCavity_choose < 0 Then Return
            Dim tlSlot As Tools = AlCavity_reduction(intCavity_choose)
            Dim drOrder As DataRow = running_order()
            Dim Cavity As New frmCavity_reduction_open
            Cavity.machine_id = usClient.Chosen_machine_id
            Cavity.strTool_id = tlSlot.Tool_id
            Cavity.intLocation = tlSlot.Location
            If drOrder IsNot Nothing Then
                Cavity.intP_order = CInt(drOrder("p_order"))
                Cavity.work_order_no = drOrder("work_order_no").ToString
                Cavity.card_no = drOrder("card_no").ToString
            End If
            Dim intStatus As Integer = tlSlot.Status
            Cavity.intStatus = tlSlot.Status
            Cavity.strDescription = tlSlot.Description
            Cavity.strApp_starting_me = StrApp
            Cavity.strOld_insert_id = IIf(tlSlot.Status = 2, tlSlot.Insert_id, tlSlot.Old_insert_id)
            Cavity.lblHead.Text = tlFensavo.Tl(388) & " " & tlFensavo.Tl(785) & ": " & tlSlot.Location
            Cavity.ShowDialog()
            If Cavity.bolNew_cavity Then
                tlSlot.Insert_id = Cavity.strInsert_id
                tlSlot.Description = Cavity.strDescription
                tlSlot.Status = 1
                If intStatus = 2 And Not bolCavity Then
                    BolWatch = True
                Else
                    bolCavity = True
                End If
                btnCavity_reduction_cancel.Text = tlFensavo.Tl(795)
                draw_cavity_reduction()
            End If
            Cavity.Dispose()
        Catch ex As Exception
            logg("Error btnCavity_reduction_open_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the chosen slot (frmCavity_reduction_close, new status 0), as frmCavities_maintenance's
    ''' close button does; a closed slot makes the cancel button restart the order.
    ''' </summary>
    Private Sub btnCavity_reduction_close_Click(sender As Object, e As EventArgs) Handles btnCavity_reduction_close.Click
        Try
            If intCavity_choose < 0 Then Return
            Dim tlSlot As Tools = AlCavity_reduction(intCavity_choose)
            Dim drOrder As DataRow = running_order()
            Dim frmTool_close As New frmCavity_reduction_close
            frmTool_close.strTool_id = tlSlot.Tool_id
            frmTool_close.strInsert_id = tlSlot.Insert_id
            frmTool_close.intLocation = tlSlot.Location
            If drOrder IsNot Nothing Then frmTool_close.intP_order = CInt(drOrder("p_order"))
            ' The running order, whose card the close form's order restart sends.
            If drOrder IsNot Nothing Then frmTool_close.Detail_order = New Order With {.P_order = CLng(drOrder("p_order")), .Card_no = drOrder("card_no").ToString}
            frmTool_close.intOld_status = tlSlot.Status
            frmTool_close.machine_id = usClient.Chosen_machine_id
            frmTool_close.intNew_status = 0
            frmTool_close.lblHead.Text = tlFensavo.Tl(388) & " " & tlFensavo.Tl(785) & ": " & tlSlot.Location
            frmTool_close.strApp_starting_me = StrApp
            frmTool_close.card_no = usClient.Chosen_card_no
            frmTool_close.ShowDialog()
            If frmTool_close.bolNew_cavity Then
                tlSlot.Insert_id = frmTool_close.strInsert_id
                tlSlot.Description = ""
                tlSlot.Status = 0
                bolCavity = True
                btnCavity_reduction_cancel.Text = tlFensavo.Tl(795)
                draw_cavity_reduction()
            End If
            frmTool_close.Dispose()
        Catch ex As Exception
            logg("Error btnCavity_reduction_close_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the chosen slot's insert under watch (frmCavity_reduction_watch, status 2), as
    ''' frmCavities_maintenance's watch button does.
    ''' </summary>
    Private Sub btnCavity_reduction_watch_Click(sender As Object, e As EventArgs) Handles btnCavity_reduction_watch.Click
        Try
            If intCavity_choose < 0 Then Return
            Dim tlSlot As Tools = AlCavity_reduction(intCavity_choose)
            Dim drOrder As DataRow = running_order()
            Dim frmTemp As New frmCavity_reduction_watch()
            frmTemp.strTool_id = tlSlot.Tool_id
            frmTemp.strInsert_id = tlSlot.Insert_id
            frmTemp.intLocation = tlSlot.Location
            frmTemp.strApp_starting_me = StrApp
            If drOrder IsNot Nothing Then frmTemp.intP_order = CInt(drOrder("p_order"))
            BolWatch = True
            frmTemp.lblHead.Text = tlFensavo.Tl(388) & " " & tlFensavo.Tl(785) & ": " & tlSlot.Location
            frmTemp.ShowDialog()
            If frmTemp.bolNew_cavity Then
                tlSlot.Status = 2
                btnCavity_reduction_cancel.Text = tlFensavo.Tl(795)
                draw_cavity_reduction()
            End If
            frmTemp.Dispose()
        Catch ex As Exception
            logg("Error btnCavity_reduction_watch_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' As frmCavities_maintenance's cancel button: after a watch that changed nothing, says the
    ''' cavities are reported; after a changed cavity, stops and restarts the running order so it
    ''' runs with the new cavities; else leaves the tab for the overview.
    ''' </summary>
    Private Sub btnCavity_reduction_cancel_Click(sender As Object, e As EventArgs) Handles btnCavity_reduction_cancel.Click
        Try
            If BolWatch And Not bolCavity Then
                MsgBox(tlFensavo.Tl(796), MsgBoxStyle.Information, tlFensavo.Tl(388))
                BolWatch = False
                btnCavity_reduction_cancel.Text = tlFensavo.Tl(1517)
            ElseIf bolCavity Then
                Dim strResult As String = ""
                Dim drOrder As DataRow = running_order()
                If drOrder IsNot Nothing Then
                    Dim strStop As String = StrCompany_id & ";" & StrCompany_key & ";" & usClient.Chosen_machine_id & ";" & Format(Now, "yyyy-MM-dd HH:mm:ss") & ";" & drOrder("card_no").ToString & ";" & drOrder("work_order_no").ToString & ";"
                    If objws.fensavo_stop_work_order_16_1_123(StrCompany_id, StrCompany_key, strStop, usClient.Chosen_machine_id, StrApp, "A", True) = "OK" Then
                        Dim strStart As String = objws.fensavo_create_wo_start_msg(StrCompany_id, StrCompany_key, CInt(drOrder("p_order")))
                        If strStart <> "" Then
                            strResult = handle_ws_start_order_result(objws.fensavo_start_work_order_21_4_0(StrCompany_id, StrCompany_key, strStart, usClient.Chosen_machine_id, StrApp, False, "", False, True, True), Me)
                        End If
                    End If
                End If
                If strResult = "OK" Then
                    MsgBox(tlFensavo.Tl(796), MsgBoxStyle.Information, tlFensavo.Tl(388))
                    btnCavity_reduction_cancel.Text = tlFensavo.Tl(1517)
                    bolCavity = False
                Else
                    MsgBox(tlFensavo.Tl(6130).Replace("[X]", vbCrLf), MsgBoxStyle.Exclamation, tlFensavo.Tl(6129))
                End If
            Else
                tabClient.SelectTab(tabpOverview_department)
            End If
        Catch ex As Exception
            logg("Error btnCavity_reduction_cancel_Click(), " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Work order, machine settings, report title"

    ''' <summary>
    ''' Leaves the work order tab unsaved, back to the work order lists.
    ''' </summary>
    Private Sub btnWork_order_cancel_Click(sender As Object, e As EventArgs) Handles btnWork_order_cancel.Click
        tabClient.SelectTab(tabpWork_order_p_r_f)
    End Sub

    ''' <summary>
    ''' Finishes the work order of the tab's card and order number on the chosen machine: the stop
    ''' message frmCavities_maintenance sends, with the finished status ("E") frmetouch's stop
    ''' sends; the service's answer is shown in the status bar.
    ''' </summary>
    Private Sub btnWork_order_finish_Click(sender As Object, e As EventArgs) Handles btnWork_order_finish.Click
        Try
            Dim strStop As String = StrCompany_id & ";" & StrCompany_key & ";" & usClient.Chosen_machine_id & ";" & Format(Now, "yyyy-MM-dd HH:mm:ss") & ";" & txtWork_order_card_no.Text & ";" & txtWork_order_work_order_no.Text & ";"
            lblMessage.Text = objws.fensavo_stop_work_order_16_1_123(StrCompany_id, StrCompany_key, strStop, usClient.Chosen_machine_id, StrApp, "E", False)
        Catch ex As Exception
            logg("Error btnWork_order_finish_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The calendar chosen on the machine settings tab becomes the chosen machine's calendar
    ''' (fensavo_update_machine_calendar_3_0_S). With no machine chosen it says so and sends nothing.
    ''' </summary>
    Private Sub btnMachine_calendar_change_Click(sender As Object, e As EventArgs) Handles btnMachine_calendar_change.Click
        Try
            If usClient.Chosen_machine_id = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            If Not objws.fensavo_update_machine_calendar_3_0_S(StrCompany_id, StrCompany_key, usClient.Chosen_machine_id, usClient.Username, chosen_code(cmbMachine_calendar)) Then
                logg("frmClient - btnMachine_calendar_change_Click, the calendar of machine " & usClient.Chosen_machine_id & " was not changed")
            End If
        Catch ex As Exception
            logg("Error btnMachine_calendar_change_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The category and zone chosen on the machine settings tab become the chosen machine's
    ''' (fensavo_update_machine_cat_zone). With no machine chosen it says so and sends nothing.
    ''' </summary>
    Private Sub btnMachine_s_change_Click(sender As Object, e As EventArgs) Handles btnMachine_s_change.Click
        Try
            If usClient.Chosen_machine_id = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            If Not objws.fensavo_update_machine_cat_zone(StrCompany_id, StrCompany_key, usClient.Chosen_machine_id, usClient.Username, chosen_code(cmbMachine_s_category), chosen_code(cmbMachine_s_zone)) Then
                logg("frmClient - btnMachine_s_change_Click, the category and zone of machine " & usClient.Chosen_machine_id & " were not changed")
            End If
        Catch ex As Exception
            logg("Error btnMachine_s_change_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The tag chosen in the tag list goes into the report title at the caret, and the caret
    ''' after it, as ucReport_title_adder adds its tags.
    ''' </summary>
    Private Sub cmbReport_add_tag_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbReport_add_tag.SelectedIndexChanged
        Try
            If cmbReport_add_tag.SelectedIndex = -1 OrElse txtReport_title Is Nothing Then Return
            Dim strTag As String = CType(cmbReport_add_tag.SelectedItem, TextToValue).value
            Dim intCaret As Integer = txtReport_title.SelectionStart
            txtReport_title.Text = txtReport_title.Text.Insert(intCaret, strTag)
            txtReport_title.Focus()
            txtReport_title.SelectionStart = intCaret + strTag.Length
            txtReport_title.SelectionLength = 0
        Catch ex As Exception
            logg("Error cmbReport_add_tag_SelectedIndexChanged(), " & ex.Message)
        End Try
    End Sub

#End Region

End Class
