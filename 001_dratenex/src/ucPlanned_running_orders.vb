' A user control that shows one machine's running work orders in the first splitter panel and its
' planned orders in the second, each in a ucOverviewTable filled from web service calls. The
' constructor stores the machine and ERP parameters, loads both grids, docks the two tables and
' restores their settings. It can then switch both grids to banded views and show one extra start
' button. Start actions are passed to the host through events. Holding a planned-order arrow
' button repeats the step: mouse handlers set shared flags, a timer starts an empty background
' worker, and its completion handler moves the focus and speeds up the repeat.
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports dratenex.modShared

Public Class ucPlanned_running_orders


    ''' <summary>
    ''' Exposes strFunction_name; nothing else in this control reads it, so it only stores the value
    ''' for the host.
    ''' </summary>
    Public Property function_name As String
        Get
            Return strFunction_name
        End Get
        Set(value As String)
            strFunction_name = value
        End Set
    End Property

    ''' <summary>
    ''' Selects which one, if any, of the four extra start buttons setup_extra_start_wo_button shows
    ''' under the main start button.
    ''' </summary>
    Enum additional_start_wo
        WO_NONE = 0
        WO_PARTS = 1
        WO_OP_ID = 2
        WO_SEARCH = 3
        WO_CODE = 4
    End Enum


    ''' <summary>
    ''' Hold flags for the planned-order up and down buttons. MouseDown sets them, and MouseUp or
    ''' LostFocus clears them. The worker completion handler reads them to repeat the step.
    ''' </summary>
    Dim bolPlanned_orders_up_pressed As Boolean = False
    Dim bolPlanned_orders_down_pressed As Boolean = False
    Dim strFunction_name As String = ""
    Dim strMachine_id As String = ""
    Dim strErp_connection As String = ""
    Dim strErp_resource As String = ""
    ''' <summary>
    ''' Passed to the planned-orders web call in load_grid. It stays True until the constructor
    ''' overwrites it.
    ''' </summary>
    Dim bolExclude_running_orders As Boolean = True
    Dim tlTranslate As Translate_Tables
    Dim strBand_mapping As String = ""
    Dim planned_settings_file As String
    Dim running_settings_file As String
    Dim extra_start_wo_button As additional_start_wo

    ''' <summary>
    ''' Both tables are created with their fields, before the constructor body runs, so load_grid
    ''' can set their data_source before they are parented.
    ''' </summary>
    Dim WithEvents ucRunning_orders As New ucOverviewTable(1, "ucPlRu_orders_Ru")
    Dim WithEvents ucPlanned_orders As New ucOverviewTable(1, "ucPlRu_orders_Pl")

    ''' <summary>
    ''' Order matters here. Both grids get data first, then the tables are docked and their saved
    ''' settings and translations applied. Only then are banded views built, because
    ''' create_banded_grid_view sorts columns that must already exist in the new view.
    ''' </summary>
    Public Sub New(ByVal machine_id As String, ByVal erp_resource As String, ByVal erp_connection As String, ByVal exclude_running_orders As Boolean, Optional ByVal extra_start_wo As additional_start_wo = additional_start_wo.WO_NONE, Optional ByVal bolUse_banded_view As Boolean = False, Optional ByVal band_mapping_name As String = "")


        InitializeComponent()
        ' Sets the shared company id and key that load_grid passes to each web service call.
        StrCompany_id = "1001"
        StrCompany_key = "simc"
        tlFensavo.translate_texts("1001", "simc", False)

        strMachine_id = machine_id
        strErp_resource = erp_resource
        strErp_connection = erp_connection
        bolExclude_running_orders = exclude_running_orders
        extra_start_wo_button = extra_start_wo

        Call load_grid("planned")
        Call load_grid("running")
        tlTable.load_translation()


        With ucPlanned_orders
            .owner = machine_id
            ' Settings file names carry the machine id, so each machine keeps its own layout per
            ' grid; for example, machine_id "M7" gives "ucPlanned_running_orders_planned_M7".
            .functionspecific_settings_file = "ucPlanned_running_orders_planned_" & strMachine_id
            .Parent = Me.scSplitter.Panel2
            .Dock = DockStyle.Fill
            .Visible = True
            .marked_row_color = Color.Green
        End With

        With ucRunning_orders
            .owner = machine_id
            .functionspecific_settings_file = "ucPlanned_running_orders_running_" & strMachine_id
            ' Running orders fill the first splitter panel and planned orders the second. The
            ' splitter handlers further down keep scControls aligned with this split.
            .Parent = Me.scSplitter.Panel1
            .Dock = DockStyle.Fill
            .Visible = True
            .marked_row_color = Color.Green
        End With

        ucRunning_orders.restore_xml_settings(True)
        ucPlanned_orders.restore_xml_settings(True)
        ucRunning_orders.translate()
        ucPlanned_orders.translate()

        ' The banded view replaces each grid's main view after the saved settings were restored,
        ' so the band layout is what the user sees.
        If bolUse_banded_view Then
            create_banded_grid_view(ucRunning_orders, "running")
            create_banded_grid_view(ucPlanned_orders, "planned")

        End If
        ucPlanned_orders.enable_eTouch_green_row_marker()
        ucRunning_orders.enable_eTouch_green_row_marker()

        ' Called only for a real choice, so the WO_NONE branch inside setup_extra_start_wo_button
        ' is not reached from here.
        If Not extra_start_wo_button = additional_start_wo.WO_NONE Then
            setup_extra_start_wo_button(extra_start_wo_button)
        End If

    End Sub


    ''' <summary>
    ''' Builds an AdvBandedGridView, makes it the main view of the given table and sorts its columns
    ''' into captioned bands. Type "planned" gives six bands and "running" gives four. Any other
    ''' type attaches nothing and only styles the unused view. Exceptions are ignored, leaving the
    ''' grid with whatever view it had reached.
    ''' </summary>
    Private Sub create_banded_grid_view(ByRef ucOverview As ucOverviewTable, type As String)


        Dim adv_view As New AdvBandedGridView
        ' The array holds six slots. The running branch trims it to four with Array.Resize, so
        ' AddRange gets no empty entries.
        Dim bands(5) As GridBand
        Try

            adv_view.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
            adv_view.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
            adv_view.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
            adv_view.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
            adv_view.Name = "gvGrid_view_banded"

            ' Read-only, so the view is used for selecting rows and not for editing.
            adv_view.OptionsBehavior.ReadOnly = True

            If type = "planned" Then


                Dim oOrder As New GridBand
                Dim oPart As New GridBand
                Dim oPlanningDates As New GridBand
                Dim oQty As New GridBand
                Dim oStatus As New GridBand
                Dim oMisc As New GridBand


                ' Captions come from tlFensavo.Tl by text number, so they follow the translation
                ' loaded in the constructor.
                oOrder.Caption = tlFensavo.Tl(24)
                oOrder.Name = "gbOrder"
                oOrder.VisibleIndex = 0

                oPart.Caption = tlFensavo.Tl(107)
                oPart.Name = "gbParts"
                oPart.VisibleIndex = 1

                oPlanningDates.Caption = tlFensavo.Tl(2495)
                oPlanningDates.Name = "gbPlanning"
                oPlanningDates.VisibleIndex = 2

                oQty.Caption = tlFensavo.Tl(574)
                oQty.Name = "gbPlanning"
                oQty.VisibleIndex = 3

                oStatus.Caption = tlFensavo.Tl(32)
                oStatus.Name = "gpStatus"
                oStatus.VisibleIndex = 4

                oMisc.Caption = tlFensavo.Tl(4124)
                oMisc.Name = "gbMisc"
                oMisc.VisibleIndex = 5
                ' The misc band collects every unlisted column and stays hidden, so those columns
                ' remain in the view without being shown.
                oMisc.Visible = False
                bands(0) = oOrder
                bands(1) = oPart
                bands(2) = oPlanningDates
                bands(3) = oQty
                bands(4) = oStatus
                bands(5) = oMisc
                Array.Resize(bands, 6)
                adv_view.Bands.AddRange(bands)
                adv_view.OptionsView.ColumnAutoWidth = True
                ucOverview.gcGrid_control.ViewCollection.Add(adv_view)
                ucOverview.gcGrid_control.MainView = adv_view

                ' Columns are matched by their ToString text, and a column given RowIndex 2 sits
                ' below the others in its band. For example, work_order_no and op_number share the
                ' top row of the order band, with priority beneath them.
                For Each col As BandedGridColumn In adv_view.Columns

                    Select Case CStr(col.ToString)

                        Case "work_order_no", "op_number", "priority"
                            col.OwnerBand = oOrder
                            If col.ToString = "priority" Then
                                col.RowIndex = 2
                            End If
                        Case "part_no", "part_description"
                            col.OwnerBand = oPart
                            If col.ToString = "part_description" Then
                                col.RowIndex = 2
                            End If
                        Case "planned_op_qty", "produced_op_qty"
                            col.OwnerBand = oQty
                            If col.ToString = "produced_op_qty" Then
                                col.RowIndex = 2
                            End If
                        Case "planned_start_time", "planned_end_time"
                            col.OwnerBand = oPlanningDates
                            If col.ToString = "planned_end_time" Then
                                col.RowIndex = 2
                            End If
                        ' Any column not listed above is moved to the hidden misc band and hidden
                        ' itself.
                        Case Else
                            col.OwnerBand = oMisc
                            col.Visible = False
                    End Select
                Next
                oMisc.Visible = False

            ElseIf type = "running" Then

                Dim oOrder As New GridBand
                Dim oPart As New GridBand
                Dim oQty As New GridBand
                Dim oMisc As New GridBand

                oOrder.Caption = tlFensavo.Tl(24)
                ' The running bands set AutoFillDown, which the planned bands leave at its
                ' default.
                oOrder.AutoFillDown = True
                oOrder.Name = "gbOrder"
                oOrder.VisibleIndex = 0

                oPart.Caption = tlFensavo.Tl(107)
                oPart.AutoFillDown = True
                oPart.VisibleIndex = 1

                oQty.Caption = tlFensavo.Tl(574)
                oQty.AutoFillDown = True
                oQty.Name = "gbQty"
                oQty.VisibleIndex = 2

                oMisc.Caption = tlFensavo.Tl(4124)
                oMisc.AutoFillDown = True
                oMisc.Name = "gbMisc"
                oMisc.VisibleIndex = 3
                oMisc.Visible = False
                bands(0) = oOrder
                bands(1) = oPart
                bands(2) = oQty
                bands(3) = oMisc
                Array.Resize(bands, 4)
                adv_view.Bands.AddRange(bands)
                adv_view.OptionsView.ColumnAutoWidth = True
                ucOverview.gcGrid_control.ViewCollection.Add(adv_view)
                ucOverview.gcGrid_control.MainView = adv_view

                For Each col As BandedGridColumn In adv_view.Columns
                    Select Case CStr(col.ToString)
                        Case "work_order_no", "op_number"
                            col.OwnerBand = oOrder
                            If col.ToString = "op_number" Then
                                col.RowIndex = 2
                            End If
                        Case "part_no", "part_description"
                            col.OwnerBand = oPart
                            ' RowIndex 1 for part_no and 2 for part_description stack the part
                            ' number over its description.
                            If col.ToString = "part_no" Then
                                col.RowIndex = 1
                            End If
                            If col.ToString = "part_description" Then
                                col.RowIndex = 2
                            End If
                        ' The running grid shows work-order and good quantities, where the planned
                        ' grid shows planned and produced operation quantities.
                        Case "work_order_qty", "card_good_qty"
                            col.OwnerBand = oQty
                            If col.ToString = "card_good_qty" Then
                                col.RowIndex = 2
                            End If
                        Case Else
                            col.OwnerBand = oMisc
                            col.Visible = False
                    End Select
                Next

            End If

            ' Applied after either branch: focus paints the whole row green rather than a single
            ' cell, matching the marked_row_color set in the constructor.
            With adv_view
                .OptionsView.ColumnAutoWidth = True
                .OptionsSelection.EnableAppearanceFocusedRow = True
                .OptionsSelection.EnableAppearanceFocusedCell = False

                .Appearance.FocusedRow.BackColor = Color.Green
                .Appearance.FocusedCell.BackColor = Color.Green
                .Appearance.SelectedRow.BackColor = Color.Green
            End With
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Hides all four extra buttons and shrinks the main start button to one row. It then docks the
    ''' chosen button into row 2 of tlpStart_order. With WO_NONE the start button spans two rows
    ''' again and no extra button is shown. Errors are logged.
    ''' </summary>
    Private Sub setup_extra_start_wo_button(extra_start_wo_button As additional_start_wo)

        Try
            tlpStart_order.SetRowSpan(start_torder, 1)
            btnStart_order_by_search.Visible = False
            btnStart_order_by_code.Visible = False
            btnStart_order_by_op_id.Visible = False
            btnStart_order_parts.Visible = False
            Dim strChosen_button As Control

            Select Case extra_start_wo_button
                Case additional_start_wo.WO_SEARCH
                    strChosen_button = btnStart_order_by_search
                Case additional_start_wo.WO_CODE
                    strChosen_button = btnStart_order_by_code
                Case additional_start_wo.WO_PARTS
                    strChosen_button = btnStart_order_parts
                Case additional_start_wo.WO_OP_ID
                    strChosen_button = btnStart_order_by_op_id
                Case additional_start_wo.WO_NONE
                    tlpStart_order.SetRowSpan(start_torder, 2)
            End Select

            ' strChosen_button is unassigned only for WO_NONE, which this check excludes.
            If Not (extra_start_wo_button = additional_start_wo.WO_NONE) Then
                strChosen_button.Parent = tlpStart_order
                strChosen_button.Visible = True
                strChosen_button.Dock = DockStyle.Fill
                tlpStart_order.SetRow(strChosen_button, 2)
                tlpStart_order.SetRowSpan(strChosen_button, 1)
            End If


        Catch ex As Exception
            logg("Errors occurred in ucPlanned_running_orders, setup_extra_start_wo_button, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Public refresh for the host. It reloads only the planned grid, and the running grid keeps
    ''' its rows.
    ''' </summary>
    Public Sub load_planned_grid()

        Call load_grid("planned")

    End Sub

    ''' <summary>
    ''' Fetches the rows for one grid through objws and replaces that table's data_source with the
    ''' first DataTable, but only when ds_is_valid accepts the DataSet. On a rejected DataSet, an
    ''' unknown grid name or an exception, the table keeps its previous rows.
    ''' </summary>
    Private Sub load_grid(ByVal strGrid_to_load As String)


        Dim results As New DataSet
        Try

            If strGrid_to_load = "planned" Then
                ' The planned query passes the machine, the ERP resource and connection, and the
                ' exclude flag from the constructor, with three empty string arguments.
                results = objws.fensavo_get_planned_orders_machine_16_1_62(StrCompany_id, StrCompany_key, strMachine_id, strErp_resource, "", "", "", strErp_connection, bolExclude_running_orders)
                If ds_is_valid(results) Then
                    ucPlanned_orders.data_source = results.Tables(0)
                End If
            ElseIf strGrid_to_load = "running" Then
                ' The running query uses only the company and the machine, always with False as
                ' the last argument.
                results = objws.fensavo_get_running_orders_machine_ds_20_0_27(StrCompany_id, StrCompany_key, strMachine_id, False)
                If ds_is_valid(results) Then
                    ucRunning_orders.data_source = results.Tables(0)
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The two split containers mirror each other's splitter distance, so the control column stays
    ''' aligned with the grids.
    ''' </summary>
    Private Sub scSplitter_SplitterMoved(sender As Object, e As System.Windows.Forms.SplitterEventArgs) Handles scSplitter.SplitterMoved

        Me.scControls.SplitterDistance = Me.scSplitter.SplitterDistance

    End Sub

    Private Sub scControls_SplitterMoved(sender As Object, e As System.Windows.Forms.SplitterEventArgs) Handles scControls.SplitterMoved

        Me.scSplitter.SplitterDistance = Me.scControls.SplitterDistance

    End Sub

    ''' <summary>
    ''' The extra start buttons only raise events. The host decides what starting by parts, code,
    ''' search or op id does.
    ''' </summary>
    Public Event evtStart_order_parts_clicked()
    Private Sub btnStart_order_parts_Click(sender As Object, e As EventArgs) Handles btnStart_order_parts.Click

        RaiseEvent evtStart_order_parts_clicked()

    End Sub

    Public Event evtStart_order_by_code_clicked()
    Private Sub btnStart_order_by_code_Click(sender As Object, e As EventArgs) Handles btnStart_order_by_code.Click

        RaiseEvent evtStart_order_by_code_clicked()

    End Sub

    Public Event evtStart_order_by_search_clicked()
    Private Sub btnStart_order_by_search_Click(sender As Object, e As EventArgs) Handles btnStart_order_by_search.Click

        RaiseEvent evtStart_order_by_search_clicked()

    End Sub

    Public Event evtStart_order_by_op_id_clicked()
    Private Sub btnStart_order_by_op_id_Click(sender As Object, e As EventArgs) Handles btnStart_order_by_op_id.Click

        RaiseEvent evtStart_order_by_op_id_clicked()

    End Sub

    Public Event evtFinish_order_clicked(dr As DataRow)

    Public Event evtStart_order_clicked(dr As DataRow)
    ''' <summary>
    ''' Raises evtStart_order_clicked with the DataRow selected in the planned grid. With no row
    ''' selected it shows a message box and raises nothing. Errors are logged, not shown.
    ''' </summary>
    Private Sub start_torder_Click(sender As Object, e As EventArgs) Handles start_torder.Click

        Try
            Dim drRow As DataRow = ucPlanned_orders.get_selected_row_default_view

            If Not IsNothing(drRow) Then
                RaiseEvent evtStart_order_clicked(drRow)
            Else
                MsgBox("Rad måste väljas")
            End If

        Catch ex As Exception
            logg("Errors occurred in ucPlanned_running_order, start_torder_click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub


    Private Sub vsbSplitter_control_Click(sender As Object, e As EventArgs) Handles vsbSplitter_control.Click

    End Sub


    ''' <summary>
    ''' Maps the scrollbar value as a percentage of the splitter height; for example, value 40 with
    ''' height 500 gives a distance of 200. A distance the splitter rejects throws, and the
    ''' exception is ignored.
    ''' </summary>
    Private Sub vsbSplitter_control_Scroll(sender As Object, e As ScrollEventArgs) Handles vsbSplitter_control.Scroll

        Try
            Me.scSplitter.SplitterDistance = CInt(vsbSplitter_control.Value / 100 * Me.scSplitter.Height)

        Catch ex As Exception

        End Try


    End Sub
    Public Event evtPlanned_order_selected(sender As Object, e As RowClickEventArgs)


    ''' <summary>
    ''' Works with the plain or the banded view: with any other view TryCast gives Nothing, the
    ''' access throws and the Catch makes the click do nothing.
    ''' </summary>
    Private Sub btnPlanned_order_down_Click(sender As Object, e As EventArgs) Handles btnPlanned_order_down.Click

        Try

            Dim gvPlanned_orders As GridView = TryCast(ucPlanned_orders.gcGrid_control.DefaultView, GridView)
            gvPlanned_orders.FocusedRowHandle = gvPlanned_orders.FocusedRowHandle + 1

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same as the down button but one row upward. The hold-to-repeat loop calls both buttons
    ''' through PerformClick.
    ''' </summary>
    Private Sub btnPlanned_order_up_Click(sender As Object, e As EventArgs) Handles btnPlanned_order_up.Click

        Try

            Dim gvPlanned_orders As GridView = TryCast(ucPlanned_orders.gcGrid_control.DefaultView, GridView)
            gvPlanned_orders.FocusedRowHandle = gvPlanned_orders.FocusedRowHandle - 1

        Catch ex As Exception

        End Try

    End Sub
    Public Event evtRunning_order_selected(sender As Object, e As RowClickEventArgs)

    ''' <summary>
    ''' The running grid moves differently from the planned grid. It focuses the table and sends an
    ''' Up key press through SendKeys, and only when the view has a focused column.
    ''' </summary>
    Private Sub btnRunning_order_up_Click(sender As Object, e As EventArgs) Handles btnRunning_order_up.Click

        Try

            If Not IsNothing(ucRunning_orders.gvGrid_view.FocusedColumn) Then
                ucRunning_orders.Focus()
                SendKeys.Send("{UP}")
            End If

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Mirror of the up button, sending a Down key press to the focused running table.
    ''' </summary>
    Private Sub btnRunning_order_down_Click(sender As Object, e As EventArgs) Handles btnRunning_order_down.Click
        Try

            If Not IsNothing(ucRunning_orders.gvGrid_view.FocusedColumn) Then
                ucRunning_orders.Focus()
                SendKeys.Send("{DOWN}")
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' DoWork is empty, so each run completes at once and the step happens in RunWorkerCompleted.
    ''' IsBusy keeps a second run from overlapping.
    ''' </summary>
    Dim WithEvents bgwScroll_planned_orders As New System.ComponentModel.BackgroundWorker
    Private Sub tmrScrollPlannedOrders_Tick(sender As Object, e As EventArgs) Handles tmrScrollPlannedOrders.Tick


        ' The timer is paused while the tick is handled and re-enabled afterwards, even if
        ' starting the worker throws.
        tmrScrollPlannedOrders.Enabled = False
        Try

            If Not bgwScroll_planned_orders.IsBusy Then

                bgwScroll_planned_orders.RunWorkerAsync()
            End If
        Catch ex As Exception
        End Try
        tmrScrollPlannedOrders.Enabled = True

    End Sub

    Private Sub bgwScroll_planned_orders_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwScroll_planned_orders.DoWork

    End Sub

    ''' <summary>
    ''' Performs one step for whichever button is held and shortens the timer interval by 20 while
    ''' it is above 60. From the 300 set on MouseUp, it reaches 60 after 12 steps: 300, 280, …, 60.
    ''' If both flags are set, the down branch clears the up flag first, so down wins.
    ''' </summary>
    Private Sub bgwScroll_planned_orders_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwScroll_planned_orders.RunWorkerCompleted

        Try


            If bolPlanned_orders_down_pressed Then
                bolPlanned_orders_up_pressed = False
                btnPlanned_order_down.PerformClick()
                If tmrScrollPlannedOrders.Interval > 60 Then
                    tmrScrollPlannedOrders.Interval = tmrScrollPlannedOrders.Interval - 20
                End If
            End If
            If bolPlanned_orders_up_pressed Then
                bolPlanned_orders_down_pressed = False
                btnPlanned_order_up.PerformClick()
                If tmrScrollPlannedOrders.Interval > 60 Then
                    tmrScrollPlannedOrders.Interval = tmrScrollPlannedOrders.Interval - 20
                End If
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Losing focus also clears the flag, so the repeat stops if focus moves away while the button
    ''' is held.
    ''' </summary>
    Private Sub btnPlanned_order_up_LostFocus(sender As Object, e As EventArgs) Handles btnPlanned_order_up.LostFocus

        bolPlanned_orders_up_pressed = False

    End Sub

    Private Sub btnPlanned_order_up_MouseDown(sender As Object, e As MouseEventArgs) Handles btnPlanned_order_up.MouseDown

        bolPlanned_orders_up_pressed = True

    End Sub

    Private Sub btnPlanned_order_up_MouseUp(sender As Object, e As MouseEventArgs) Handles btnPlanned_order_up.MouseUp

        ' Releasing resets the interval to 300, so the next hold starts slowly again.
        bolPlanned_orders_up_pressed = False
        tmrScrollPlannedOrders.Interval = 300

    End Sub

    Private Sub btnPlanned_order_down_LostFocus(sender As Object, e As EventArgs) Handles btnPlanned_order_down.LostFocus

        bolPlanned_orders_down_pressed = False

    End Sub

    ''' <summary>
    ''' Marks the down button as held; the next worker completion steps down and keeps repeating
    ''' until release.
    ''' </summary>
    Private Sub btnPlanned_order_down_MouseDown(sender As Object, e As MouseEventArgs) Handles btnPlanned_order_down.MouseDown

        bolPlanned_orders_down_pressed = True

    End Sub

    Private Sub btnPlanned_order_down_MouseUp(sender As Object, e As MouseEventArgs) Handles btnPlanned_order_down.MouseUp

        ' Stops the repeat and resets the speed, as for the up button.
        bolPlanned_orders_down_pressed = False
        tmrScrollPlannedOrders.Interval = 300

    End Sub
End Class
