' Loads the machine's good-quantity transactions into the shared history tab and sends the three
' material stock buttons to a batch-selection, delivery/withdrawal or material-reporting dialog,
' chosen by the active special functions and the ERP settings. Good-quantity data comes from a
' web-service call and is stored in AlGood_qty as seven-slot string rows. fill_good_qty then
' copies those rows into the fixed grid of controls held in AlScrap_history_control. The stock
' handler reads the selected rows of ucMaterials, and the delivery form reports back through
' onMaterial_delivery_and_withdrawal_save, which reselects the saved materials in the grid. A
' timer re-applies the default planned-order sorting, and get_planned_cavities reads the cavity
' count of the selected planned order.
Option Explicit On
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Security.Cryptography
Imports System.Threading
Imports System.ComponentModel

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Public fields"
#End Region

#Region "Private fields"
    ''' <summary>
    ''' Controls of the history tab in blocks of 14, one slot per visible row: 0-13 work order,
    ''' 14-27 part, 28-41 time, 42-55 location, 56-69 blanked, 70-83 shown by row count, 84-97
    ''' quantity, 98-111 employee, 112-139 hidden; fill_good_qty depends on this exact order.
    ''' </summary>
    Private AlScrap_history_control As ArrayList
    ''' <summary>
    ''' Feature-switch states are only ever compared with "active", so any other value, Nothing
    ''' included, counts as off.
    ''' </summary>
    Private special_function149_status As String
    Private special_function252_status As String
    Private special_function263_status As String
    Private special_function264_status As String
#End Region

    Private Sub btnGood_qty_history_Click(sender As Object, e As EventArgs) Handles btnGood_qty_history.Click
        Dim ds As New DataSet
        Dim index As Integer = 0
        Dim filler As String()

        back_to_main_tab.Enabled = False
        Try

            ' Marks the shared history tab as showing good quantity rather than scrap, for any
            ' code that reads strScrap_reason_showing.
            strScrap_reason_showing = "good_qty"

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            Dim series_return As FensavoReturnData
            Dim data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_good_quantity_transactions)
            data.AddValue("machine_id", strMachine_id)
            ' Transactions are requested for the current local time, and the returned table goes
            ' through convertFromLocalToDBTime before any of it is shown.
            data.AddValue("date", Now)
            series_return = data.Execute
            ' Only a zero call_code copies the returned DataSet into ds.
            If series_return.call_code = 0 Then
                ds = series_return.GetReturnValue
            End If

            convertFromLocalToDBTime(ds.Tables(0))

            init_show_good_qty()

            ' The list is rebuilt on every click, so fill_good_qty only indexes rows from this
            ' call.
            AlGood_qty.Clear()
            Do Until index >= ds.Tables(0).Rows.Count
                ' Each row becomes a seven-slot array: 0 unused, 1 work order, 2 part, 3
                ' transaction time (a missing value becomes "-"), 4 quantity, 5 employee, 6
                ' warehouse location (a missing value becomes ""); fill_good_qty reads the slots
                ' by these positions.
                filler = {Nothing, IIf(IsDBNull(ds.Tables(0).Rows(index).Item("work_order_no")), "-", ds.Tables(0).Rows(index).Item("work_order_no")), IIf(IsDBNull(ds.Tables(0).Rows(index).Item("part_no")), "-", ds.Tables(0).Rows(index).Item("part_no")), IIf(IsDBNull(ds.Tables(0).Rows(index).Item("trans_time")), "-", ds.Tables(0).Rows(index).Item("trans_time")),
                    Nothing, Nothing, Nothing}

                ' With sf179 active, company 5092 rounds quantity to whole units and every other
                ' company rounds to one decimal, so 12.46 gives 12 or 12.5; Math.Round rounds
                ' halves to even, so 2.5 gives 2. Without sf179 the raw value is kept.
                If StrCompany_id = "5092" Then
                    filler(4) = If(IsDBNull(ds.Tables(0).Rows(index).Item("good_qty")), "",
                                    If(special_function179_status = "active", Math.Round(ds.Tables(0).Rows(index)("good_qty"), 0), ds.Tables(0).Rows(index).Item("good_qty"))
                                    )
                Else
                    filler(4) = If(IsDBNull(ds.Tables(0).Rows(index).Item("good_qty")), "",
                                    If(special_function179_status = "active", Math.Round(ds.Tables(0).Rows(index)("good_qty"), 1), ds.Tables(0).Rows(index).Item("good_qty"))
                                    )

                End If

                filler(5) = IIf(IsDBNull(ds.Tables(0).Rows(index).Item("employee")), "", ds.Tables(0).Rows(index).Item("employee"))
                filler(6) = IIf(IsDBNull(ds.Tables(0).Rows(index).Item("warehouse_location")), "", ds.Tables(0).Rows(index).Item("warehouse_location"))
                AlGood_qty.Add(filler)
                index = index + 1
            Loop

            ' AlGood_qty must be filled first, because fill_good_qty reads its rows by index and
            ' takes only the row count from ds.
            fill_good_qty(ds)

            ' Copies the good-quantity picture into the shared tab's image so that tab shows this
            ' view.
            picScrap_history.Image = picGood_qty.Image
            picScrap_history.Refresh()
            Application.DoEvents()

            tabeTouch.SelectTab(tabpScrap_history)

        Catch ex As Exception
            logg("Errors occurred in btnGood_qty_history_Click, message : " & ex.Message)
        Finally
            ' Runs on every exit, errors included, so the back button is always re-enabled.
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Relabels the shared scrap history tab with translated good-quantity headers and blanks the
    ''' number label.
    ''' </summary>
    Private Sub init_show_good_qty()
        lblScrap_hst.Text = tlFensavo.Tl(2605)
        lblScrap_history_employee.Text = tlFensavo.Tl(578)
        lblScrap_history_reason.Text = tlFensavo.Tl(2499)
        lblScrap_history_no.Text = ""
    End Sub

    ''' <summary>
    ''' gap is the number of empty slots out of 14, and each block loop stops at its base plus 13
    ''' minus gap. For 5 rows, gap is 9, so block 0 writes 0 to 4 and block 14 writes 14 to 18. With
    ''' 0 rows every loop runs 0 To -1 and writes nothing. With more than 14 rows gap is 0 and only
    ''' the first 14 rows are shown.
    ''' </summary>
    Private Sub fill_good_qty(ByVal ds As DataSet)
        Dim index As Integer
        Dim counter As Integer = 0
        Dim i As Integer
        Dim antal_rader As Integer = ds.Tables(0).Rows.Count
        Dim gap As Integer

        If antal_rader < 14 Then
            gap = 14 - antal_rader
        Else
            gap = 0
        End If

        Try
            ' Hides the whole 70-83 block first; the end of the method shows only as many of these
            ' controls as the row count allows.
            For index = 70 To 83
                AlScrap_history_control.Item(index).visible = False
            Next

            For index = 0 To 13 - gap
                AlScrap_history_control.Item(index).text = AlGood_qty.Item(index)(1)
            Next

            Dim row_counter As Integer

            counter = 0
            For row_counter = 14 To 27 - gap
                AlScrap_history_control.Item(row_counter).text = AlGood_qty.Item(counter)(2)
                counter = counter + 1
            Next

            counter = 0
            For row_counter = 28 To 41 - gap
                AlScrap_history_control.Item(row_counter).text = AlGood_qty.Item(counter)(3)
                counter = counter + 1
            Next

            counter = 0
            For row_counter = 42 To 55 - gap
                AlScrap_history_control.Item(row_counter).text = ""
                AlScrap_history_control.Item(row_counter).text = AlGood_qty.Item(counter)(6).ToString
                counter = counter + 1
            Next

            counter = 0
            For row_counter = 56 To 69 - gap
                AlScrap_history_control.Item(row_counter).text = ""
                counter = counter + 1
            Next

            counter = 0
            For row_counter = 84 To 97 - gap
                ' The quantity slot holds a string, so CDbl converts it before rounding to two
                ' decimals; for example 7.125 gives 7.12 because halves round to even.
                AlScrap_history_control.Item(row_counter).Text = Math.Round(CDbl(AlGood_qty.Item(counter)(4)), 2) 'mängd
                counter = counter + 1
            Next

            counter = 0
            For row_counter = 98 To 111 - gap
                AlScrap_history_control.Item(row_counter).Text = AlGood_qty.Item(counter)(5) 'användare
                counter = counter + 1
            Next

            'hand behöver inte ses
            counter = 0
            ' Per the comment above, this block and the next are hidden for the filled rows
            ' instead of being given text.
            For row_counter = 112 To 125 - gap
                AlScrap_history_control.Item(row_counter).Visible = False
                counter = counter + 1
            Next

            'reference behöver inte ses
            counter = 0
            For row_counter = 126 To 139 - gap
                AlScrap_history_control.Item(row_counter).Visible = False
                counter = counter + 1
            Next

            ' i is the number of empty slots. For 5 rows, i is 9 and counter is 74, so controls 70
            ' to 73 are shown, one fewer than the rows. For 14 rows, 70 to 82 are shown. More than
            ' 14 rows make i negative, so counter is capped at 83. With 0 rows, i is 14 and
            ' nothing is shown.
            i = 14 - antal_rader
            If i < 14 Then
                counter = 83 - i 'text-objekten från 83 och bakåt
                If counter > 83 Then
                    counter = 83
                End If
                For index = 70 To counter - 1 'icke-synliga kontroller under första mha forloopen fylls
                    AlScrap_history_control.Item(index).visible = True
                Next
            End If

            ' Resets the first-shown index so the view starts at the first row.
            intShow_first_scrap_history = 0

        Catch ex As Exception
            logg("Errors occurred in fill_good_qty, message : " & ex.Message)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Ticks only re-sort once bolApp_started is True, so ticks during startup do nothing.
    ''' </summary>
    Private Sub tmrDefault_sorting_planned_orders_Tick(sender As Object, e As EventArgs) Handles tmrDefault_sorting_planned_orders.Tick
        If bolApp_started = True Then
            Try
                pb_SortOrderDefault_Click(Nothing, Nothing)

            Catch ex As Exception
                logg("Errors occurred in tmrDefault_sorting_planned_orders_Tick, message : " & ex.Message)
            Finally
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Stop followed by Start restarts the countdown, so the default sort fires one full interval
    ''' after the latest call rather than on the earlier schedule.
    ''' </summary>
    Private Sub reset_planned_order_sorting_timer()
        tmrDefault_sorting_planned_orders.Stop()
        tmrDefault_sorting_planned_orders.Start()
    End Sub

    ''' <summary>
    ''' selected_planned is a 1-based offset from first_planned_order, so first_planned_order 10 and
    ''' selected_planned 3 read p_insatser(12). Zero means no selection and returns 0. An error such
    ''' as an index out of range is logged and also returns 0.
    ''' </summary>
    Private Function get_planned_cavities() As Integer
        Try
            ' And is not short-circuiting, so both tests are always evaluated.
            If Not IsNothing(selected_planned) And selected_planned <> 0 Then
                Return p_insatser(first_planned_order + selected_planned - 1)
            Else
                Return 0
            End If
        Catch ex As Exception
            logg("Errors occurred in get_planned_cavities, message : " & ex.Message)
        End Try
        Return 0
    End Function

    Private Sub statistics_menu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles statistics_menu.Click
        back_to_main_tab.Enabled = False

        back_to_main_tab.Enabled = True

    End Sub


    ''' <summary>
    ''' One handler serves all three stock buttons. The branches are tried in order: sf166, then
    ''' sf149, then the ERP settings. Any Exit Sub inside the Try still runs Finally, which
    ''' re-enables the back button and disposes the unused report form.
    ''' </summary>
    Private Sub btnStock_balance_change_Click(sender As Object, e As EventArgs) Handles btnStock_balance_change_plus.Click, btnStock_balance_change_minus.Click, btnStock_scrap.Click
        Dim p_d As String = ""
        Dim dr As DataRowView
        ' Created on every click. Finally disposes it unless show_form on the Monitor path left it
        ' visible.
        Dim frmMaterial_reporting As New frmMaterial_reporting
        Dim ds_planned_orders As New DataSet
        Dim row_numbers As New ArrayList
        Dim row_values As New ArrayList
        Dim invoked_by As DataRow
        Dim str_operation_on_material_no As String = ""
        Dim str_direction As String = ""

        Try
            back_to_main_tab.Enabled = False
            ' With sf171 and sf166 both active, reporting is blocked when several material rows
            ' are selected.
            If special_function171_status = "active" And special_function166_status = "active" Then
                If Me.ucMaterials.get_selected_row_count > 1 Then
                    Dim log_message As String = tlFensavo.Tl(4073) ' "Det är endast tillåtet att göra en rapportering åt gången. Korrigera och försök igen, kontakta systemadministratören om problemet kvarstår."

                    show_three_second_message(log_message, Me, Nothing, 3)
                    Exit Sub
                End If
            End If

            ' The direction comes from the late-bound name of the clicked button; an unmatched
            ' name leaves str_direction empty.
            Select Case sender.name

                Case "btnStock_balance_change_plus"
                    str_direction = "IN"

                Case "btnStock_balance_change_minus"
                    str_direction = "OUT"

                Case "btnStock_scrap"
                    str_direction = "SCRAP"
            End Select


            If Me.ucMaterials.get_selected_row_count = 0 Then
                MsgBox(tlFensavo.Tl(1595) & " " & tlFensavo.Tl(1596) & ".", MsgBoxStyle.Information, "Fensavo - eTouch")
                Exit Sub
            End If
            ' Only the first selected row drives the branches below, except the delivery form,
            ' which receives every selected row.
            dr = Me.ucMaterials.gvGrid_view.GetRow(Me.ucMaterials.gvGrid_view.GetSelectedRows(0))

            ' sf166 takes precedence; when it is active, the sf149 and ERP branches are never
            ' reached.
            If special_function166_status = "active" Then  'Battre att ha en rekursiv funktion som involverar material batch och serial.
                Dim frmSelect_batch_to_use As New frmSelect_batch_to_use
                Dim str_mat_rapp_nr As String = ""
                If special_function263_status = "active" Then
                    frmSelect_batch_to_use.sf263_active = True
                Else
                    frmSelect_batch_to_use.sf263_active = False
                End If
                str_operation_on_material_no = dr("material_no").ToString()
                If dr.Row.Table.Columns.Contains("material_desc") Then
                    frmSelect_batch_to_use.material_description = dr("material_desc")
                End If

                If dr.Row.Table.Columns.Contains("mat_rapp_nr") Then
                    str_mat_rapp_nr = dr("mat_rapp_nr")
                End If

                frmSelect_batch_to_use.sf264_active = IIf(special_function264_status = "active", True, False)

                frmSelect_batch_to_use.Sf252_active = IIf(special_function252_status = "active", True, False)

                frmSelect_batch_to_use.sf166_active = True
                frmSelect_batch_to_use.machine_id = strMachine_id
                frmSelect_batch_to_use.sf166_p_order = p_order_no
                frmSelect_batch_to_use.erp_reporting_resource = strErp_reporting_resource
                frmSelect_batch_to_use.material_to_get_batch_for = str_operation_on_material_no
                frmSelect_batch_to_use.card_no = strLast_card_no_selected
                frmSelect_batch_to_use.mat_card_no = str_mat_rapp_nr


                logg("frmSelect_batch.sf264_active =" & IIf(special_function264_status = "active", True, False).ToString)
                logg("frmSelect_batch.sf252_active =" & IIf(special_function252_status = "active", True, False).ToString)
                logg("frmSelect_batch.sf166_p_order = " & p_order_no.ToString)
                logg("frmSelect_batch.erp_reporting_resource = " & frmSelect_batch_to_use.erp_reporting_resource.ToString)
                logg("frmSelect_batch.material_to_get_batch_for = " & str_operation_on_material_no.ToString)
                logg("frmSelect_batch.mat_card_no = " & str_mat_rapp_nr.ToString)

                ' The batch form is modal and is disposed right after it closes; Exit Sub then
                ' skips every later branch.
                frmSelect_batch_to_use.ShowDialog()
                frmSelect_batch_to_use.Dispose()
                Exit Sub   'Lätt lösning för att klara sf166. Nackdelen är dubbla funktioner parallelt.

            ElseIf special_function149_status = "active" Then
                Dim frmSelect_batch_to_use_per_wo_and_op As New frmSelect_batch_to_use
                str_operation_on_material_no = dr("material_no").ToString()
                frmSelect_batch_to_use_per_wo_and_op.work_order = strLast_wo_selected
                If special_function263_status = "active" Then
                    frmSelect_batch_to_use_per_wo_and_op.sf263_active = True
                Else
                    frmSelect_batch_to_use_per_wo_and_op.sf263_active = False
                End If

                ' row_no is set only when the table has an op_number column, and a non-numeric
                ' row_no becomes -1.
                If dr.Row.Table.Columns.Contains("op_number") Then
                    frmSelect_batch_to_use_per_wo_and_op.row_no = IIf(IsNumeric(dr("row_no")), dr("row_no"), -1)
                End If

                If dr.Row.Table.Columns.Contains("card_no") Then
                    frmSelect_batch_to_use_per_wo_and_op.card_no = If(IsDBNull(dr("card_no")), "", Trim(dr("card_no")))
                End If

                frmSelect_batch_to_use_per_wo_and_op.Sf252_active = IIf(special_function252_status = "active", True, False)

                frmSelect_batch_to_use_per_wo_and_op.records_to_create = str_direction
                frmSelect_batch_to_use_per_wo_and_op.machine_id = strMachine_id
                frmSelect_batch_to_use_per_wo_and_op.erp_reporting_resource = strErp_reporting_resource
                frmSelect_batch_to_use_per_wo_and_op.material_to_get_batch_for = str_operation_on_material_no
                ' show_form is called on the form before it is opened modally.
                frmSelect_batch_to_use_per_wo_and_op.show_form()

                frmSelect_batch_to_use_per_wo_and_op.ShowDialog()
                frmSelect_batch_to_use_per_wo_and_op.Dispose()
                Exit Sub
            End If

            If dr.Row.Table.Columns.Contains("mat_rapp_nr") Then
                p_d = dr("mat_rapp_nr").ToString()
            Else
                p_d = ""
            End If

            ' UCase makes the Monitor check case-insensitive. Connection type "6" sends even
            ' Monitor users to the delivery form, and the Or evaluates both tests.
            If UCase(strErp_system_used) <> "MONITOR" Or strErp_connection_type = "6" Then  'post on material form in eTouch instead of normal post on material delivery and withdrawal
                Dim frmMaterial_delivery_and_withdrawal As New frmMaterial_delivery_and_withdrawal
                frmMaterial_delivery_and_withdrawal.add_datarows = Me.ucMaterials.get_selected_rows

                ' Several rows may only be reported together when verify_unit_types accepts them;
                ' otherwise a message is shown and the unused form is disposed.
                If frmMaterial_delivery_and_withdrawal.row_count > 1 Then
                    If Not verify_unit_types(Me.ucMaterials.get_selected_rows) Then
                        MsgBox(tlFensavo.Tl(4485), MsgBoxStyle.Information, StrApp)
                        frmMaterial_delivery_and_withdrawal.Dispose()
                        Exit Sub
                    End If
                End If

                frmMaterial_delivery_and_withdrawal.work_order_no = strLast_wo_selected
                frmMaterial_delivery_and_withdrawal.op_number = strLast_op_selected 'note operation is now set originally in fShowSelected_operation.
                frmMaterial_delivery_and_withdrawal.direction = str_direction
                frmMaterial_delivery_and_withdrawal.manufactOrderLineNo = strLast_ManufactOrderLineNo

                ' The handler is attached only while the dialog is open and is removed afterwards,
                ' so the save event reselects grid rows only for this dialog.
                AddHandler frmMaterial_delivery_and_withdrawal.saved_material_delivery_and_withdrawal, AddressOf onMaterial_delivery_and_withdrawal_save
                frmMaterial_delivery_and_withdrawal.ShowDialog()
                RemoveHandler frmMaterial_delivery_and_withdrawal.saved_material_delivery_and_withdrawal, AddressOf onMaterial_delivery_and_withdrawal_save
                frmMaterial_delivery_and_withdrawal.Dispose()

            Else
                ' An empty material_no keeps the previous strLast_part_no_selected.
                If dr("material_no").ToString() <> "" Then
                    strLast_part_no_selected = dr("material_no").ToString
                End If

                invoked_by = Me.ucMaterials.gvGrid_view.GetDataRow(Me.ucMaterials.gvGrid_view.GetSelectedRows(0))

                If sender.name = "btnStock_balance_change_plus" Then
                    ' Only the inbound call passes the machine's scrap reason category; the three
                    ' calls otherwise differ only in the direction text and the title.
                    frmMaterial_reporting.show_form(p_d, strLast_part_no_selected, strMachine_id, strMachine_scrap_reason_category, "In", "Materialrapportering - Inleverans", strErp_reporting_resource, invoked_by)
                ElseIf sender.name = "btnStock_balance_change_minus" Then
                    frmMaterial_reporting.show_form(p_d, strLast_part_no_selected, strMachine_id, "", "Out", "Materialrapportering - Uttag", strErp_reporting_resource, invoked_by)
                ElseIf sender.name = "btnStock_scrap" Then
                    frmMaterial_reporting.show_form(p_d, strLast_part_no_selected, strMachine_id, "", "scrap", "Materialrapportering - Uttag", strErp_reporting_resource, invoked_by)
                End If

            End If
        Catch ex As Exception
            logg("Errors occurred in btnStock_balance_change_Click, message : " & ex.Message & vbNewLine & ex.StackTrace)
        Finally
            If Not frmMaterial_reporting.Visible Then
                frmMaterial_reporting.Dispose()
            End If
            back_to_main_tab.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Called by the delivery form's save event. "OK" leaves nothing selected. Any other string is
    ''' split on ";" and each grid row whose material_no equals an entry is reselected, so "M1;M2"
    ''' selects every row for M1 and M2.
    ''' </summary>
    Private Sub onMaterial_delivery_and_withdrawal_save(ByVal strData As String)
        Try
            ucMaterials.gvGrid_view.ClearSelection()

            If strData = "OK" Then
                Exit Sub
            End If

            Dim material_array() As String

            material_array = divide(strData, ";")

            For data_grid_rows = 0 To ucMaterials.gvGrid_view.DataRowCount - 1
                For rows_saved = 0 To material_array.Length - 1
                    ' Every grid row is compared with every entry, so the cost grows with rows
                    ' times entries, and a repeated entry only selects the same row again.
                    If ucMaterials.gvGrid_view.GetRowCellValue(data_grid_rows, "material_no") = material_array(rows_saved) Then
                        ucMaterials.gvGrid_view.SelectRow(data_grid_rows)
                    End If
                Next
            Next
        Catch ex As Exception
            logg("Errors occurred in frmeTouch, onMaterial_deliver_and_withdrawal_save, message : " & ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

    End Sub
#Region "Designer generated code"

#End Region


End Class
