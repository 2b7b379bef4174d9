' Fills the SF114 tab of the touch form from values already held in the form's fields and other
' controls: cycle times, order progress, OEE and scrap figures for a block and for a machine over
' 1, 8 and 24 hours, and the order's planned versus calculated finish time. tsbtnSF114_Click
' refreshes the tab through SF114_update_screen and then selects it. SF114_update_screen first
' writes every figure as one-decimal label text and then calls color_background_of_boxes, which
' reads those texts back to color each box against its target, so the coloring must run after the
' labels are filled. The same update also attaches and configures the running-orders grid control.
' The remaining handlers use frmKeyboard to ask for a number, either for the grid's character size
' or for the decimal places of a planned-orders column.
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Block-level targets and 1, 8 and 24 hour results; each is shown with one decimal by
    ''' SF114_update_screen and then compared against its target in color_background_of_boxes.
    ''' </summary>
    Dim dblScrap_target_block As Double
    Dim dblOee_target_block As Double
    Dim dblOee_1h_block As Double
    Dim dblOee_8h_block As Double
    Dim dblOee_24h_block As Double
    Dim dblScrap_1h_block As Double
    Dim dblScrap_8h_block As Double
    Dim dblScrap_24h_block As Double

    ''' <summary>
    ''' Machine-level figures shown on the same tab; the machine 24-hour OEE box takes
    ''' dblEE_24_hours and the machine scrap target box takes dblQ_target_machine.
    ''' </summary>
    Dim dblMachine_oee_target As Double
    Dim dblMachine_oee_1h As Double
    Dim dblMachine_oee_8h As Double
    Dim dblMachine_scrap_1h As Double
    Dim dblMachine_scrap_8h As Double
    Dim dblMachine_scrap_24h As Double
    Dim dblEE_24_hours As Double
    Dim dblQ_target_machine As Double
    ''' <summary>
    ''' Only element 1 is read, as the order's originally planned end; with fewer than two elements
    ''' the planned-ready label is blanked.
    ''' </summary>
    Dim r_original_planned_end_time As Date()

    'update the screen for sf114 and sf115, in other words default screen
    Private Sub SF114_update_screen()
        ' The start and end log lines are written only while bolbgwLogging is True.
        If bolbgwLogging = True Then logg("****SF114 update screen")
        Try
            ' When called from another thread this only logs and carries on with the update.
            If lblSF114_oee_target_machine_percent_value.InvokeRequired Then
                logg("frmeTouch - SF114_update_screen invoke required. Calling from wrong thread.")
            End If

            ' Non-numeric cycle text shows "--"; the text color is copied from the source label in
            ' every case.
            If IsNumeric(lbl_real_cycle.Text) Then
                ' For company id "5054" the one-decimal text is additionally passed through
                ' zt_eTouch_speed_format before display.
                If StrCompany_id = "5054" Then
                    lblSF114_real_cycle_time_header_value.Text = zt_eTouch_speed_format(FormatNumber(lbl_real_cycle.Text, 1).ToString)
                Else
                    lblSF114_real_cycle_time_header_value.Text = FormatNumber(lbl_real_cycle.Text, 1)
                End If

            Else
                lblSF114_real_cycle_time_header_value.Text = "--"
            End If
            lblSF114_real_cycle_time_header_value.ForeColor = lbl_real_cycle.ForeColor

            If IsNumeric(lblPlan_ctime.Text) Then
                lblSF114_cycle_time_guideline_value_value.Text = FormatNumber(lblPlan_ctime.Text, 1)
            Else
                lblSF114_cycle_time_guideline_value_value.Text = "---"
            End If

            ' The progress bar mirrors quantity_progress_bar, and its value of 100 or more turns
            ' the percent-ready text red below.
            pgbSF114_percent_ready.Value = quantity_progress_bar.Value
            ' FormatNumber rounds each value to one decimal, and color_background_of_boxes
            ' compares these rounded texts rather than the raw doubles; for example 74.96 becomes
            ' "75.0" and meets a target of 75.0.
            lblSF114_oee_block_1_hour_value.Text = FormatNumber(dblOee_1h_block, 1)
            lblSF114_oee_block_8_hour_value.Text = FormatNumber(dblOee_8h_block, 1)
            lblSF114_oee_block_24_hour_value.Text = FormatNumber(dblOee_24h_block, 1)
            lblSF114_scrap_block_target_percent_value.Text = FormatNumber(dblScrap_target_block, 1)
            lblSF114_scrap_block_1_hour_value.Text = FormatNumber(dblScrap_1h_block, 1)
            lblSF114_scrap_block_8_hour_value.Text = FormatNumber(dblScrap_8h_block, 1)
            lblSF114_scrap_block_24_hour_value.Text = FormatNumber(dblScrap_24h_block, 1)
            lblSF114_oee_machine_1_hour_value.Text = FormatNumber(dblMachine_oee_1h, 1)
            lblSF114_oee_machine_8_hour_value.Text = FormatNumber(dblMachine_oee_8h, 1)
            lblSF114_oee_machine_24_hour_value.Text = FormatNumber(dblEE_24_hours, 1)
            lblSF114_scrap_machine_1_hour_value.Text = FormatNumber(dblMachine_scrap_1h, 1)
            lblSF114_scrap_machine_8_hour_value.Text = FormatNumber(dblMachine_scrap_8h, 1)
            lblSF114_scrap_machine_24_hour_value.Text = FormatNumber(dblMachine_scrap_24h, 1)
            lblSF114_scrap_machine_target_percent_value.Text = FormatNumber(dblQ_target_machine, 1)
            lblSF114_oee_target_machine_percent_value.Text = FormatNumber(dblMachine_oee_target, 1)

            If IsNumeric(pgbSF114_percent_ready.Value) Then
                If quantity_progress_bar.Value >= 100 Then
                    lblSF114_percent_ready.ForeColor = Color.Red
                Else
                    lblSF114_percent_ready.ForeColor = Color.Black
                End If
                ' The percentage text is copied from gpbOrder_prod_no_procent rather than computed
                ' here.
                lblSF114_percent_ready.Text = gpbOrder_prod_no_procent.Text
            Else
                lblSF114_percent_ready.Text = "---"
            End If
            'for this part taken from order change the label to show the correct info
            '-------------part for end time of order-----------------
            Try
                ' Planned end is shown only when the array exists, has an element 1, and that
                ' element's text differs from the default Date text; in that last case the label
                ' keeps its previous value.
                If Not IsNothing(r_original_planned_end_time) Then
                    If UBound(r_original_planned_end_time) > 0 Then
                        If r_original_planned_end_time(1).ToString <> "0001-01-01 00:00:00" Then
                            lblSF114_planned_ready_value.Text = Format(r_original_planned_end_time(1), "yyyy-MM-dd HH:mm")
                        End If
                    Else
                        lblSF114_planned_ready_value.Text = ""
                    End If
                Else
                    lblSF114_planned_ready_value.Text = ""
                End If
            Catch ex As Exception
                ' Any failure while reading the date also leaves the label empty.
                lblSF114_planned_ready_value.Text = ""
            End Try
            'and for the label if order will be ready on time or not
            'there could be an error for the dates
            Try
                ' If r_planqty is Nothing this label is left unchanged.
                If Not r_planqty Is Nothing Then
                    ' A finish time is shown only if it is in the future and, after rounding,
                    ' parts remain; with 100 planned and 99.6 good, 0.4 rounds to 0 and "--" is
                    ' shown. And evaluates every operand, so r_planqty(1) is read even when an
                    ' earlier test fails, and an exception there lands in the Catch.
                    If IsNumeric(dblRem_time_order) And IsDate(dtOrder_finished) And dtOrder_finished > Now() And Math.Round(r_planqty(1) - dblGood_qty, 0) > 0 Then
                        ' Red when the calculated finish is later than the original planned end,
                        ' green otherwise; a missing element 1 throws and falls to the Catch,
                        ' showing "--".
                        If dtOrder_finished > r_original_planned_end_time(1) Then
                            lblSF114_calculated_ready_value.Text = "<color=red>" + Format(dtOrder_finished, "yyyy-MM-dd HH:mm") + "</color>"
                        Else
                            lblSF114_calculated_ready_value.Text = "<color=green>" + Format(dtOrder_finished, "yyyy-MM-dd HH:mm") + "</color>"
                        End If
                    Else
                        lblSF114_calculated_ready_value.Text = "<color=black>--</color>"
                    End If
                End If
            Catch ex As Exception
                lblSF114_calculated_ready_value.Text = "<color=black>--</color>"
            End Try
            'change to settings to custom overview
            usFensavo.Overview_xml_filename = "SF114_settings"
            ucSF114_running_orders.function_name = "SF114"
            ucSF114_running_orders.custom_overview_menu_name = "SF114"
            ucSF114_running_orders.gvGrid_view.Appearance.FocusedRow.BackColor = Color.Green
            ucSF114_running_orders.gvGrid_view.Appearance.FocusedCell.BackColor = Color.Green
            ucSF114_running_orders.gvGrid_view.OptionsSelection.EnableAppearanceFocusedCell = False
            ucSF114_running_orders.gvGrid_view.OptionsView.ShowIndicator = False
            ' The grid takes the bounds of the marker label and is anchored on all four sides, so
            ' it resizes with the group box.
            ucSF114_running_orders.Location = lblSF114_running_orders_marker.Location
            ucSF114_running_orders.Size = lblSF114_running_orders_marker.Size
            ucSF114_running_orders.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            ' The first table of dsOrders feeds the grid, then saved layout settings are restored
            ' and texts translated before it is shown.
            ucSF114_running_orders.data_source = dsOrders.Tables(0)
            ucSF114_running_orders.Parent = gpbSF114_running_orders
            ucSF114_running_orders.restore_xml_settings(True)
            ucSF114_running_orders.translate()
            ucSF114_running_orders.BringToFront()
            ucSF114_running_orders.Visible = True

            ' Set before color_background_of_boxes, which reads this label's text as the block OEE
            ' target; moving it after the call would color against the old value.
            lblSF114_oee_target_block_percent_value.Text = FormatNumber(dblOee_target_block, 1)

            ' Must stay last so every label text it reads is already updated.
            color_background_of_boxes()
        Catch ex As Exception
            logg("Errors occurred in SF114_update_screen, message : " + ex.Message)
        End Try
        If bolbgwLogging = True Then logg("****SF114 update screen finished")
    End Sub

    ''' <summary>
    ''' Colors each result box green or red against its target, using the label texts as the source,
    ''' and transparent when either text is not numeric.
    ''' </summary>
    Private Sub color_background_of_boxes()
        Try
            ' OEE boxes pass when at or above target; with target 75.0, an hourly value of 72.5 is
            ' red and 80.0 is green.
            If IsNumeric(lblSF114_oee_machine_1_hour_value.Text) And IsNumeric(lblSF114_oee_target_machine_percent_value.Text) Then
                If CDbl(lblSF114_oee_machine_1_hour_value.Text) >= CDbl(lblSF114_oee_target_machine_percent_value.Text) Then
                    lblSF114_oee_machine_1_hour_value.BackColor = Color.Green
                Else
                    lblSF114_oee_machine_1_hour_value.BackColor = Color.Red
                End If
            Else
                lblSF114_oee_machine_1_hour_value.BackColor = Color.Transparent
            End If
            If IsNumeric(lblSF114_oee_machine_8_hour_value.Text) And IsNumeric(lblSF114_oee_target_machine_percent_value.Text) Then
                If CDbl(lblSF114_oee_machine_8_hour_value.Text) >= CDbl(lblSF114_oee_target_machine_percent_value.Text) Then
                    lblSF114_oee_machine_8_hour_value.BackColor = Color.Green
                Else
                    lblSF114_oee_machine_8_hour_value.BackColor = Color.Red
                End If
            Else
                lblSF114_oee_machine_8_hour_value.BackColor = Color.Transparent
            End If
            If IsNumeric(lblSF114_oee_machine_24_hour_value.Text) And IsNumeric(lblSF114_oee_target_machine_percent_value.Text) Then
                If CDbl(lblSF114_oee_machine_24_hour_value.Text) >= CDbl(lblSF114_oee_target_machine_percent_value.Text) Then
                    lblSF114_oee_machine_24_hour_value.BackColor = Color.Green
                Else
                    lblSF114_oee_machine_24_hour_value.BackColor = Color.Red
                End If
            Else
                lblSF114_oee_machine_24_hour_value.BackColor = Color.Transparent
            End If

            ' Scrap boxes pass when at or below target; with target 3.0, 2.0 is green and 3.5 is
            ' red.
            If IsNumeric(lblSF114_scrap_machine_1_hour_value.Text) And IsNumeric(lblSF114_scrap_machine_target_percent_value.Text) Then
                If CDbl(lblSF114_scrap_machine_1_hour_value.Text) <= CDbl(lblSF114_scrap_machine_target_percent_value.Text) Then
                    lblSF114_scrap_machine_1_hour_value.BackColor = Color.Green
                Else
                    lblSF114_scrap_machine_1_hour_value.BackColor = Color.Red
                End If
            Else
                lblSF114_scrap_machine_1_hour_value.BackColor = Color.Transparent
            End If

            If IsNumeric(lblSF114_scrap_machine_8_hour_value.Text) And IsNumeric(lblSF114_scrap_machine_target_percent_value.Text) Then
                If CDbl(lblSF114_scrap_machine_8_hour_value.Text) <= CDbl(lblSF114_scrap_machine_target_percent_value.Text) Then
                    lblSF114_scrap_machine_8_hour_value.BackColor = Color.Green
                Else
                    lblSF114_scrap_machine_8_hour_value.BackColor = Color.Red
                End If
            Else
                lblSF114_scrap_machine_8_hour_value.BackColor = Color.Transparent
            End If

            If IsNumeric(lblSF114_scrap_machine_24_hour_value.Text) And IsNumeric(lblSF114_scrap_machine_target_percent_value.Text) Then
                If CDbl(lblSF114_scrap_machine_24_hour_value.Text) <= CDbl(lblSF114_scrap_machine_target_percent_value.Text) Then
                    lblSF114_scrap_machine_24_hour_value.BackColor = Color.Green
                Else
                    lblSF114_scrap_machine_24_hour_value.BackColor = Color.Red
                End If
            Else
                lblSF114_scrap_machine_24_hour_value.BackColor = Color.Transparent
            End If

            'block

            If IsNumeric(lblSF114_oee_target_block_percent_value.Text) And IsNumeric(lblSF114_oee_block_1_hour_value.Text) Then
                If CDbl(lblSF114_oee_block_1_hour_value.Text) >= CDbl(lblSF114_oee_target_block_percent_value.Text) Then
                    lblSF114_oee_block_1_hour_value.BackColor = Color.Green
                Else
                    lblSF114_oee_block_1_hour_value.BackColor = Color.Red
                End If
            Else
                lblSF114_oee_block_1_hour_value.BackColor = Color.Transparent
            End If

            If IsNumeric(lblSF114_oee_target_block_percent_value.Text) And IsNumeric(lblSF114_oee_block_8_hour_value.Text) Then
                If CDbl(lblSF114_oee_block_8_hour_value.Text) >= CDbl(lblSF114_oee_target_block_percent_value.Text) Then
                    lblSF114_oee_block_8_hour_value.BackColor = Color.Green
                Else
                    lblSF114_oee_block_8_hour_value.BackColor = Color.Red
                End If
            Else
                lblSF114_oee_block_8_hour_value.BackColor = Color.Transparent
            End If

            If IsNumeric(lblSF114_oee_target_block_percent_value.Text) And IsNumeric(lblSF114_oee_block_24_hour_value.Text) Then
                If CDbl(lblSF114_oee_block_24_hour_value.Text) >= CDbl(lblSF114_oee_target_block_percent_value.Text) Then
                    lblSF114_oee_block_24_hour_value.BackColor = Color.Green
                Else
                    lblSF114_oee_block_24_hour_value.BackColor = Color.Red
                End If
            Else
                lblSF114_oee_block_24_hour_value.BackColor = Color.Transparent
            End If

            If IsNumeric(lblSF114_scrap_block_target_percent_value.Text) And IsNumeric(lblSF114_scrap_block_1_hour_value.Text) Then
                ' Written as target >= value, which is the same at-or-below rule used for machine
                ' scrap; equal values are green.
                If CDbl(lblSF114_scrap_block_target_percent_value.Text) >= CDbl(lblSF114_scrap_block_1_hour_value.Text) Then
                    lblSF114_scrap_block_1_hour_value.BackColor = Color.Green
                Else
                    lblSF114_scrap_block_1_hour_value.BackColor = Color.Red
                End If
            Else
                lblSF114_scrap_block_1_hour_value.BackColor = Color.Transparent
            End If

            If IsNumeric(lblSF114_scrap_block_target_percent_value.Text) And IsNumeric(lblSF114_scrap_block_8_hour_value.Text) Then
                If CDbl(lblSF114_scrap_block_target_percent_value.Text) >= CDbl(lblSF114_scrap_block_8_hour_value.Text) Then
                    lblSF114_scrap_block_8_hour_value.BackColor = Color.Green
                Else
                    lblSF114_scrap_block_8_hour_value.BackColor = Color.Red
                End If
            Else
                lblSF114_scrap_block_8_hour_value.BackColor = Color.Transparent
            End If

            If IsNumeric(lblSF114_scrap_block_target_percent_value.Text) And IsNumeric(lblSF114_scrap_block_24_hour_value.Text) Then
                If CDbl(lblSF114_scrap_block_target_percent_value.Text) >= CDbl(lblSF114_scrap_block_24_hour_value.Text) Then
                    lblSF114_scrap_block_24_hour_value.BackColor = Color.Green
                Else
                    lblSF114_scrap_block_24_hour_value.BackColor = Color.Red
                End If
            Else
                lblSF114_scrap_block_24_hour_value.BackColor = Color.Transparent
            End If

        Catch ex As Exception
            ' One failure stops the remaining boxes from being colored; they keep their previous
            ' colors.
            logg("Errors occurred in color_background_of_boxes, message : " + ex.Message)
        End Try

    End Sub

    Private Sub tsbtnSF114_Click(sender As Object, e As EventArgs) Handles tsbtnSF114.Click
        logg("****tsbtnSF114_Click")
        Try
            ' Refresh before switching, so the tab opens with current figures.
            SF114_update_screen()
            tabeTouch.SelectTab("tabpSF114")
        Catch ex As Exception
            logg("Errors occurred in tsbtnSF144_Click, message : " + ex.Message)
        Finally
            ' Runs even after an error so pending UI messages, such as repainting the new tab, are
            ' processed.
            Application.DoEvents()
        End Try
        logg("****tsbtnSF114_Click done")

    End Sub
    Private Sub btnSF114_grid_fontsize_Click(sender As Object, e As EventArgs)
        Dim kb As New frmKeyboard
        ' A String starts as Nothing, and VB compares Nothing equal to "", so an unchanged retur
        ' counts as cancelled.
        Dim retur As String         'dummy
        Try
            ' The keyboard opens on the numeric-only input page, with the grid's current character
            ' size passed as the starting value.
            kb.show_input_form(retur, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, "Fensavo - eTouch", tlFensavo.Tl(582) + " " + LCase(tlFensavo.Tl(1604)), 0, 0, Nothing, "", Nothing, Nothing, ucSF114_running_orders.character_size, False, False, Nothing, Nothing, False, False, False, 0, "", False)
            If retur <> "" Then  'not cancelled
                ' A non-numeric entry shows a message and leaves the size as it was; exceptions
                ' are swallowed silently.
                If IsNumeric(retur) Then
                    ucSF114_running_orders.character_size = retur
                Else
                    MsgBox(tlFensavo.Tl(1456), vbInformation, "Fensavo - eTouch")
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub picSF114_refresh_running_orders_standard_Click(sender As Object, e As EventArgs)
        'do nothing
    End Sub
    ''' <summary>
    ''' Sets how many decimals the focused column of the planned-orders grid displays, entered
    ''' through the numeric keyboard.
    ''' </summary>
    Private Sub btnSF99_column_settings_Click(sender As System.Object, e As System.EventArgs) Handles btnSF99_column_settings.Click
        Dim kb As New frmKeyboard
        Dim retur As String = ""

        Try
            'main part of the program for this event is here
            If ucPlanned_orders.gvGrid_view.FocusedColumn.DisplayFormat.FormatString = "G" Then
                MsgBox(tlFensavo.Tl(2652), vbExclamation, "Fensavo - eTouch")
                Exit Sub
            End If
            kb.show_input_form(retur, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, "Fensavo - eTouch", tlFensavo.Tl(582) + " " + LCase(tlFensavo.Tl(2144)), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
            ' CInt rounds the entry to a whole number, using banker's rounding: "2.6" gives 3 and
            ' "2.5" gives 2, which becomes format "n3" or "n2".
            If IsNumeric(retur) Then
                retur = CInt(retur).ToString
            Else
                'save data with kb because the function show_input_form will be called so empty the return for not saving it the kb
                Exit Sub
            End If
            'Save data and Show the data
            'so here add how many decimals maximal allowed
            ucPlanned_orders.gvGrid_view.FocusedColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            ucPlanned_orders.gvGrid_view.FocusedColumn.DisplayFormat.FormatString = "n" + retur

        Catch ex As Exception
            ' Any exception here is logged and the column format keeps whatever was already
            ' assigned.
            logg("Errors occurred in btnSF99_column_settings_Click, message : " + ex.Message)
        End Try
    End Sub

End Class
