' Runs an operator form's slide board, stop-reason list and planned-orders tab. show_slide clears
' the slide panel, loads a mixed-mode slide set from the web service and hands each returned table
' to objAttention for placement. The shared flag bolUpdate_smart_slide both blocks re-entry and,
' through lblLast_update_Click, pauses or resumes the board. show_hide_loading_message and the
' thread started by do_ws_bgw_work let work run off the UI thread. init_SF99 must run before
' update_SF99 so the grid exists before it is bound.
Imports System.Data.SqlClient
Imports System.Security.Cryptography.X509Certificates
Imports DevExpress.Charts.Model
Imports DevExpress.Utils.LayoutAccessibility
Imports DevExpress.PivotGrid.DataAccess
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting.Export.Pdf
Imports System.IO
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.Export.Xl
Imports System.Threading

Partial Public Class frmetouch : Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Has the same signature as show_hide_loading_message, so that method can queue itself onto
    ''' the UI thread with BeginInvoke.
    ''' </summary>
    Delegate Sub show_or_hide_loading_message(ByVal ShowText As Boolean)

    ''' <summary>
    ''' Written on the worker thread by bgw_fensavo_get_internal_activity_action_list_by_machine
    ''' with the number of rows returned, or 0 when the dataset is not valid.
    ''' </summary>
    Private intSF32 As Integer ''holds number of information on new activity due to autotimer, max info from SF32
    Private objAttention As frmAttention ''used so attention can post data to etouch, used by the info page.

    Private special_function272_status As String


    ''' <summary>
    ''' Rebuilds the slide board. It clears the panel, asks the web service for the slide set and
    ''' lays out the grid from config_no. It then places one item per returned table and widens one
    ''' cell according to the layout code.
    ''' </summary>
    Private Sub show_slide()

        Try
            lblLast_update.Text = tlFensavo.Tl(4814) & "..." 'setting text
            lblLast_update.Refresh()

            ' The flag is cleared while the slide is built, so a call that arrives before it is
            ' set True again returns at once. A paused board (see lblLast_update_Click) also
            ' returns here.
            If bolUpdate_smart_slide = False Then
                Exit Sub
            End If
            bolUpdate_smart_slide = False

            ' Exit Sub skips the reset at the end of the method, so the flag stays False after
            ' this exit.
            If intDefault_smart_slide = 0 Then
                logg("SF96 used, but no defaultslide supplied, exiting ...")
                Exit Sub
            End If
            Dim dsSF53ComingSlides As New DataSet

            Dim i As Integer
            Dim ctlSelected_item As System.Windows.Forms.Control

            Dim intsmartwidth As Integer
            Dim slide_object As New Attention_slide_show

            ' The controls are copied to a list before they are disposed, because disposing a
            ' child control removes it from the panel's Controls collection, which would change
            ' the collection while the loop runs over it.
            Dim varray_list As New ArrayList
            For Each c As Control In tlpeTouch_smartslide.Controls
                If c.IsDisposed = False Then varray_list.Add(c)
            Next

            i = 0

            While i < varray_list.Count
                varray_list(i).dispose()


                i += 1
            End While

            dsSF53ComingSlides = objws.fensavo_attention_get_mixed_mode_slide(StrCompany_id, StrCompany_key, intDefault_smart_slide)

            objAttention.attention_user = strMachine_id

            ' The layout code is read from the first row of the first table, and a DBNull value
            ' falls back to 1. The same number drives both the grid setup and the column-span
            ' Select Case below.
            intsmartwidth = CType(IIf(IsDBNull(dsSF53ComingSlides.Tables(0).Rows(0)("config_no")), 1, dsSF53ComingSlides.Tables(0).Rows(0)("config_no")), Integer)
            'since 2019, now using new method for mixed mode smartboard
            'the new method requires that we use grid and not intertwine from xml
            objAttention.setup_table_layout_panel(tlpeTouch_smartslide, intsmartwidth)
            slide_object.Slide_id = intDefault_smart_slide


            Dim ar_table_queue As DataTable
            Dim i_table_counter As Integer = 1
            Dim now_time As DateTime = Now()

            objAttention.eTouch_machine = strMachine_id
            logg("frmeTouch, show_slide setting strMachine_id to [" & strMachine_id.ToString & "]")

            add_or_update_sql_tag("machine_id", strMachine_id)

            ' Each table in the dataset becomes one slide item, built from its first row only. The
            ' counter starts at 1 and is passed as both position arguments, so the third table is
            ' placed as item 3.
            For Each ar_table_queue In dsSF53ComingSlides.Tables
                objAttention.load_mixed_smart_slide_item(ar_table_queue.Rows(0), tlpeTouch_smartslide, i_table_counter, slide_object, False, intDefault_smart_slide, strMachine_id, i_table_counter, intsmartwidth, 0)

                i_table_counter += 1

            Next

            ' Each layout code picks one cell (column, row) and stretches it. For example, code 41
            ' takes the control at column 0, row 1 and spans it over 3 columns, while code 5 takes
            ' column 1, row 0 and spans 2. Any other code leaves every cell at a single column.
            Select Case intsmartwidth
                Case 3
                    ctlSelected_item = tlpeTouch_smartslide.GetControlFromPosition(0, 1)
                    tlpeTouch_smartslide.SetColumnSpan(ctlSelected_item, 2)
                Case 31
                    ctlSelected_item = tlpeTouch_smartslide.GetControlFromPosition(0, 0)
                    tlpeTouch_smartslide.SetColumnSpan(ctlSelected_item, 2)
                Case 41
                    ctlSelected_item = tlpeTouch_smartslide.GetControlFromPosition(0, 1)
                    tlpeTouch_smartslide.SetColumnSpan(ctlSelected_item, 3)
                Case 42
                    ctlSelected_item = tlpeTouch_smartslide.GetControlFromPosition(0, 0)
                    tlpeTouch_smartslide.SetColumnSpan(ctlSelected_item, 3)
                Case 5
                    ctlSelected_item = tlpeTouch_smartslide.GetControlFromPosition(1, 0)
                    tlpeTouch_smartslide.SetColumnSpan(ctlSelected_item, 2)

                Case 51
                    ctlSelected_item = tlpeTouch_smartslide.GetControlFromPosition(0, 0)
                    tlpeTouch_smartslide.SetColumnSpan(ctlSelected_item, 2)
                Case 52
                    ctlSelected_item = tlpeTouch_smartslide.GetControlFromPosition(1, 1)
                    tlpeTouch_smartslide.SetColumnSpan(ctlSelected_item, 2)
                Case 53
                    ctlSelected_item = tlpeTouch_smartslide.GetControlFromPosition(0, 1)
                    tlpeTouch_smartslide.SetColumnSpan(ctlSelected_item, 2)
            End Select

            If IsNothing(ctlSelected_item) = False Then
                ctlSelected_item.BringToFront()
                ctlSelected_item.Refresh()
            End If

            ' The info page is selected only when neither the warning tab nor the machine-stopped
            ' tab is showing, so a refresh never hides those two.
            If tabeTouch.SelectedTab.Name <> "tabpWarning" And tabeTouch.SelectedTab.Name <> "tabpMachine_stopped" Then
                tabeTouch.SelectTab("tabpInfo_page")
            End If

        Catch ex As Exception
            logg("Errors occurred in " & "frmeTouch.vb, show_slide, message : " & ex.Message)
        End Try

        ' Runs after the Catch as well, so a failed load still re-arms the flag and stamps the
        ' update time. DoEvents lets the label and page repaint before control returns.
        bolUpdate_smart_slide = True
        lblLast_update.Text = tlFensavo.Tl(2162) & " : " & Now.ToString
        lblLast_update.Refresh()
        tabpInfo_page.Refresh()
        System.Windows.Forms.Application.DoEvents()
    End Sub


    ''' <summary>
    ''' The smart slide timer is stopped while the tab changes and is started again after the Try,
    ''' even when the switch fails.
    ''' </summary>
    Private Sub tsbtnInfo_page_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnInfo_page.Click
        Try
            tmrSmart_slide.Enabled = False
            tabeTouch.SelectTab("tabpInfo_page")
        Catch ex As System.Exception
            logg("Errors occurred in " & "tsbtnInfo_page_Click, message : " & ex.Message)
        End Try

        tmrSmart_slide.Enabled = True

    End Sub

    Private Sub tlpeTouch_smartslide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlpeTouch_smartslide.Click


    End Sub

    Private Sub tlpeTouch_smartslide_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlpeTouch_smartslide.DoubleClick


    End Sub


    Private Sub tlpeTouch_smartslide_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles tlpeTouch_smartslide.Paint


    End Sub

    Private Sub btnSF96_pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    ''' <summary>
    ''' Toggles two things. Each ucSmart_chart on the panel has its config_available flipped, and
    ''' the board itself flips between paused and running.
    ''' </summary>
    Private Sub lblLast_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLast_update.Click
        '' stop timer if button is clicked, so that data is not overwritten 

        Try
            lblLast_update.Text = tlFensavo.Tl(759)
            Dim v_control As System.Windows.Forms.Control
            For Each v_control In tlpeTouch_smartslide.Controls
                ' The full type name is compared as a string, so only controls of exactly
                ' dratenex.ucSmart_chart are toggled, not subclasses. Errors in this loop are
                ' swallowed so the pause/resume toggle below still happens.
                If v_control.GetType.ToString = "dratenex.ucSmart_chart" Then
                    If CType(v_control, ucSmart_chart).config_available = False Then
                        CType(v_control, ucSmart_chart).config_available = True
                    Else
                        CType(v_control, ucSmart_chart).config_available = False
                    End If
                End If
            Next
        Catch ex As Exception
        End Try

        ' Resuming sets the flag True before show_slide is called, because show_slide returns at
        ' once while the flag is False.
        If bolUpdate_smart_slide = True Then ''running, stop it 
            bolUpdate_smart_slide = False
            Exit Sub
        Else ''Not updating, start running timer again
            bolUpdate_smart_slide = True
            lblLast_update.Text = tlFensavo.Tl(1817) '' Klicka för att aktivera/inaktivera
            lblLast_update.Refresh()
            show_slide()
            Exit Sub
        End If

    End Sub



    ''' <summary>
    ''' Owner-drawn list. An item starting with "*" is drawn in green with the star removed, and any
    ''' other item is drawn in black as it is. An empty item or an index of -1 makes Substring or
    ''' the Items lookup throw, and the empty Catch then leaves that entry undrawn.
    ''' </summary>
    Private Sub lstStopreason_group_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles lstStopreason_group.DrawItem


        Try
            e.DrawBackground()

            If lstStopreason_group.Items(e.Index).ToString.Substring(0, 1) = "*" Then
                e.Graphics.DrawString(lstStopreason_group.Items(e.Index).ToString.Substring(1, Len(lstStopreason_group.Items(e.Index).ToString) - 1), e.Font, Brushes.Green, New PointF(e.Bounds.X, e.Bounds.Y))
            Else
                e.Graphics.DrawString(lstStopreason_group.Items(e.Index).ToString, e.Font, Brushes.Black, New PointF(e.Bounds.X, e.Bounds.Y))
            End If
            e.DrawFocusRectangle()
            Return
        Catch ex As Exception
        End Try

    End Sub



    Private Sub lstStopreason_group_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstStopreason_group.SelectedIndexChanged


        Try

            ' When special function 95 is active, the help-text button is enabled only for starred
            ' groups. When it is not active, the button is hidden.
            If special_function95_status = "active" Then
                If lstStopreason_group.SelectedItem.ToString.Substring(0, 1) = "*" Then
                    btnStopreason_group_helptext.Enabled = True
                Else
                    btnStopreason_group_helptext.Enabled = False
                End If
            Else
                btnStopreason_group_helptext.Visible = False
            End If


            ' When special function 272 is active, selecting a group runs the choice button's
            ' handler directly with empty arguments, so a single touch both selects and confirms.
            ' The index check keeps a cleared selection from triggering it.
            If special_function272_status = "active" AndAlso lstStopreason_group.SelectedIndex > -1 Then
                btnStopreason_group_choice_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            logg("Errors occurred in " & "lstStopreason_group_SelectedIndexChanged, message : " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Shows the loading label over the slide panel, or the reverse, by swapping Visible and
    ''' z-order. From a non-UI thread it posts itself to the UI thread with the same argument and
    ''' returns before the change is applied.
    ''' </summary>
    Public Sub show_hide_loading_message(ByVal bolShow_text As Boolean)

        Try
            If bolShow_text = True Then
                If lblSmart_slide_loading_data.InvokeRequired Then
                    Dim v_delegate As New show_or_hide_loading_message(AddressOf show_hide_loading_message)
                    Me.BeginInvoke(v_delegate, New Object() {bolShow_text})
                Else
                    lblSmart_slide_loading_data.Visible = True
                    lblSmart_slide_loading_data.BringToFront()
                    tlpeTouch_smartslide.Visible = False
                    tlpeTouch_smartslide.SendToBack()
                End If
            Else
                If lblSmart_slide_loading_data.InvokeRequired Then
                    Dim v_delegate As New show_or_hide_loading_message(AddressOf show_hide_loading_message)
                    Me.BeginInvoke(v_delegate, New Object() {bolShow_text})
                Else
                    lblSmart_slide_loading_data.Visible = False
                    lblSmart_slide_loading_data.SendToBack()
                    tlpeTouch_smartslide.Visible = True
                    tlpeTouch_smartslide.BringToFront()
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in " & "show_hide_loading_message, message : " & ex.Message)
        End Try

        System.Windows.Forms.Application.DoEvents()
    End Sub


    ''' <summary>
    ''' Starts the named job on a new thread and returns at once. Only one job name is recognized,
    ''' any other name does nothing, and errors while starting the thread are discarded.
    ''' </summary>
    Public Sub do_ws_bgw_work(ByVal work_name As String)

        Try
            Select Case work_name
                Case "bgw_fensavo_get_internal_activity_action_list_by_machine"
                    Dim v_thread As New Thread(AddressOf bgw_fensavo_get_internal_activity_action_list_by_machine)
                    v_thread.Start()
            End Select
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Runs on the thread started by do_ws_bgw_work. If the service call throws, the error is
    ''' logged and intSF32 keeps its previous value.
    ''' </summary>
    Private Sub bgw_fensavo_get_internal_activity_action_list_by_machine()

        Dim dsActivities As New DataSet
        Try
            dsActivities = objws.fensavo_get_internal_activity_action_list_by_machine_3_0_T(StrCompany_id, StrCompany_key, False, strMachine_id, "", "")
            If ds_is_valid(dsActivities) Then
                intSF32 = dsActivities.Tables(0).Rows.Count
            Else
                intSF32 = 0
            End If
        Catch ex As Exception
            logg("Errors occurred in " & "bgw_fensavo_get_internal_activity_action_list_by_machine, message : " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Opens the OPC-values dialog modally for this machine. Overview_xml_filename is set per
    ''' machine so the dialog uses machine-specific settings. Finally disposes the form, since a
    ''' form shown with ShowDialog is not disposed when it closes.
    ''' </summary>
    Private Sub tsbtnSF98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnSF98.Click
        Dim frmSF98_show_OPC_values As New frmSF98_show_OPC_values
        Try


            With frmSF98_show_OPC_values
                .machine_id = strMachine_id
                .company_id = StrCompany_id
                .company_key = StrCompany_key
                .application_using_me = "etouch"
                usFensavo.Overview_xml_filename = "SF98_machine_" & strMachine_id
                .ShowDialog()
            End With
        Catch ex As Exception
            logg("Errors occurred in " & "tsbtnSF98_Click, message : " & ex.Message)
        Finally
            frmSF98_show_OPC_values.Dispose()
        End Try
    End Sub



#Region "SF99 Planned orders"

    Private Sub init_SF99()


        ''' procedure that initializes planned orders
        ''' to be used when pushing reload data, and prior to open tables
        ''' function shall be called from open_tables, as tabe_touch_Selected_index_changed
        ''' select tab
        '''

        Try
            ucPlanned_orders.data_source = Nothing 'setting grid to Null
            ucPlanned_orders.custom_overview_menu_name = "SF99"
            ucPlanned_orders.function_name = "SF99"

            ucPlanned_orders.UseDeafultFont = False


            ' The first call, before the control has a handle, sets up the settings files, owner
            ' and rights, adds the grid to the tab and sizes it. Later calls only rebind the data.
            If ucPlanned_orders.IsHandleCreated = False Then ''Handle for control not created yet, create it

                ucPlanned_orders.alternative_standard_settings_file = Directory.GetCurrentDirectory() & "\user_files\eTouch_XML\SF99_planned_orders_default.xml"
                ucPlanned_orders.functionspecific_settings_file = Directory.GetCurrentDirectory() & "\user_files\eTouch_XML\SF99_" & strMachine_id & ".xml"
                ucPlanned_orders.forced_admin_rights = True
                ucPlanned_orders.supress_eTouch_warning_logs = True
                ucPlanned_orders.owner = strMachine_id
                ucPlanned_orders.custom_overview_menu_name = "SF99"

                usFensavo.Overview_xml_filename = "" ''used to append to the file name, for spexial settings, for eTouch, parallell windows
                usFensavo.Username = strMachine_id
                usFensavo.Lang_code = strLanguage ''used to append to the file name, for spexial settings, for eTouch, disables output of spec translations
                ucPlanned_orders.data_source = get_sf99_planned_orders()


                tabpSF99_planned_orders.Controls.Add(ucPlanned_orders)

                ucPlanned_orders.Location = New System.Drawing.Point(6, 60)
                Dim v_size As New Size
                ' The grid size comes from the scroll-bottom button's position. With the button at
                ' (800, 500), the grid becomes 770 wide and 514 high, starting at (6, 60).
                v_size = btnSF99_scroll_bottom.Location ''get the location
                v_size.Width = v_size.Width - 30
                v_size.Height = v_size.Height + 14
                ucPlanned_orders.Size = v_size
                ucPlanned_orders.Visible = True
            Else
                ' The grid is hidden while its data source is replaced and shown again afterwards.
                ucPlanned_orders.Visible = False
                ucPlanned_orders.data_source = get_sf99_planned_orders()
                ucPlanned_orders.Visible = True
            End If

            ' Set on every call, whichever branch ran, so the overview lookup and stored procedure
            ' use this machine's identity.
            usFensavo.Usertype = "9" ''enables running SP for only the specific operator.
            usFensavo.Username = strMachine_id ''use the machine id, to check if overview exists, create new or use old.

            ucPlanned_orders.gvGrid_view.HorzScrollVisibility = ScrollVisibility.Never
            ucPlanned_orders.gvGrid_view.VertScrollVisibility = ScrollVisibility.Never
            ucPlanned_orders.gvGrid_view.Appearance.FocusedRow.BackColor = Color.Green
            ucPlanned_orders.gvGrid_view.Appearance.FocusedCell.BackColor = Color.Green
            ucPlanned_orders.gvGrid_view.OptionsView.ShowIndicator = True
            ucPlanned_orders.gvGrid_view.OptionsSelection.EnableAppearanceFocusedCell = False

            ucPlanned_orders.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right

            ucPlanned_orders.restore_xml_settings(True)

            ' The translation table is loaded before translate is called, so the grid's captions
            ' use the current language.
            tlTable.load_translation()
            ucPlanned_orders.translate()


            ucPlanned_orders.Refresh()
        Catch ex As Exception
            logg("Errors occurred in " & "init_SF99, message : " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Always fetches with a reload, because get_sf99_planned_orders is called with its default,
    ''' and then retranslates the grid. The Boolean argument does not change what happens.
    ''' </summary>
    Private Sub update_SF99(ByVal bolReload_orders As Boolean)


        Try
            ucPlanned_orders.data_source = get_sf99_planned_orders()
            ucPlanned_orders.translate()

        Catch ex As Exception

            logg("Exception in " & "frmetouch" & " - update_SF99, message: " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Columns that already have a format type are left as they are. Only the type is changed, and
    ''' the format string is not set.
    ''' </summary>
    Sub fix_numeric_presentation(ByRef gv As DevExpress.XtraGrid.Views.Grid.GridView)

        ''function responsible for fixing numeric presentation
        ''sets columns without a format to numeric format

        Try

            Dim gr_col As GridColumn
            For Each gr_col In gv.Columns
                If gr_col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.None Then
                    gr_col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                End If
            Next


        Catch ex As Exception

        End Try

    End Sub



    ''' <summary>
    ''' Returns the first table of dsP_order, optionally after reloading it through
    ''' read_planned_orders. An invalid dataset or an exception returns Nothing, which binds an
    ''' empty grid.
    ''' </summary>
    Private Function get_sf99_planned_orders(Optional reload_planned_orders As Boolean = True) As DataTable


        ''' function for retrieveing overview data for planned orders, for eTouch
        ''' called after open planned orders, and push reload data
        ''' 
        Try
            If reload_planned_orders Then read_planned_orders(True)

            If ds_is_valid(dsP_order) Then
                Return (dsP_order.Tables(0))
            Else
                Return Nothing
            End If
        Catch ex As Exception
            logg("Errors occurred in " & "get_sf99_planned_orders, message : " & ex.Message)
            Return Nothing
        End Try

    End Function


    ''' <summary>
    ''' init_SF99 builds or rebinds the grid, and update_SF99 then fetches the data again and
    ''' retranslates. Focus is returned to the grid so the scroll buttons can act on it.
    ''' </summary>
    Private Sub btnSF99_reload_planned_orders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSF99_reload_planned_orders.Click

        ''used to reload data planned_orders_tool_planning, simple reload of table
        ''ReloadToolPlanningTime, reloads average data in planning time for machine specified
        Try
            init_SF99()
            update_SF99(True)
            ucPlanned_orders.Focus()
        Catch ex As Exception
            logg("Errors occurred in " & "btnSF99_reload_planned_orders_Click, message : " & ex.Message)


        End Try

    End Sub

    Private Sub other_menu_SF99_planned_orders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try


            tabeTouch.SelectTab("tabpSF99_planned_orders")
        Catch ex As Exception
            logg("Errors occurred in " & "other_menu_SF99_planned_orders_Click, message : " & ex.Message)
        End Try


    End Sub


    ''' <summary>
    ''' A selected row is required, and without one a message is shown and nothing changes. The
    ''' row's card_no is stored both as the SF99 selection and as the last selected card before the
    ''' scrap-report tab opens.
    ''' </summary>
    Private Sub btnSF99_report_scrap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSF99_report_scrap.Click


        Try


            Dim dtrSelected_row As DataRow
            dtrSelected_row = ucPlanned_orders.get_selected_row()

            If IsNothing(dtrSelected_row) Then
                MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Fensavo - eTouch")
                Exit Sub
            End If

            strSF99_selected_card = dtrSelected_row("card_no")

            strLast_card_no_selected = strSF99_selected_card

            tabeTouch.SelectTab(tabpReport_scrap)


        Catch ex As Exception
            logg("Errors occurred in " & "btnSF99_report_scrap_Click, message : " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' The scroll buttons act only when the grid has a focused column. Focus is moved to the grid
    ''' first because SendKeys delivers keystrokes to the focused control. Ctrl+Home goes to the
    ''' first row and Home to its first column.
    ''' </summary>
    Private Sub btnSF99_scroll_top_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSF99_scroll_top.Click

        Try

            If IsNothing(ucPlanned_orders.gvGrid_view.FocusedColumn) = False Then

                ucPlanned_orders.Focus()
                SendKeys.Send("^{HOME}")
                SendKeys.Send("{HOME}")
            End If

        Catch ex As Exception
            logg("Errors occurred in " & "btnSF99_scroll_top_Click, message : " & ex.Message)

        End Try

    End Sub

    Private Sub btnSF99_scroll_up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSF99_scroll_up.Click

        Try

            If IsNothing(ucPlanned_orders.gvGrid_view.FocusedColumn) = False Then

                ucPlanned_orders.Focus()
                SendKeys.Send("{UP}")
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnSF99_scroll_down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSF99_scroll_down.Click

        Try

            If IsNothing(ucPlanned_orders.gvGrid_view.FocusedColumn) = False Then

                ucPlanned_orders.Focus()
                SendKeys.Send("{DOWN}")
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Ctrl+End goes to the last row and Home then moves to the first column of that row.
    ''' </summary>
    Private Sub btnSF99_scroll_bottom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSF99_scroll_bottom.Click

        Try

            If IsNothing(ucPlanned_orders.gvGrid_view.FocusedColumn) = False Then

                ucPlanned_orders.Focus()
                SendKeys.Send("^{END}")
                SendKeys.Send("{HOME}")
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens the on-screen numeric keyboard prefilled with the current character size. An empty
    ''' result leaves the size unchanged, and non-numeric text shows a message. A numeric entry such
    ''' as "12" sets character_size to 12.
    ''' </summary>
    Private Sub btnSF99_font_size_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSF99_font_size.Click


        Dim frmKeyboard As New frmKeyboard
        Dim strInput_string As String
        Try


            frmKeyboard.show_input_form(strInput_string, _
                                        "tabpInput_numeric_only", _
                                        tlFensavo, , , _
                                        200, _
                                        "Fensavo - eTouch", _
                                        tlFensavo.Tl(582) & " " & LCase(tlFensavo.Tl(1604)), _
                                        , , , _
                                        "", , _
                                        , _
                                        ucPlanned_orders.character_size)

            If strInput_string <> "" Then

                If IsNumeric(strInput_string) = True Then
                    ucPlanned_orders.character_size = CType(StringToDouble(CType(strInput_string, String)), Single)
                Else
                    MsgBox(tlFensavo.Tl(1456), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Fensavo - eTouch")
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' If the key press throws, focus moves to the nearest focusable column next to the current
    ''' one, so the grid keeps a usable focused cell.
    ''' </summary>
    Private Sub btnSF99_single_step_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSF99_single_step_right.Click


        Try



            If IsNothing(ucPlanned_orders.gvGrid_view.FocusedColumn) = False Then

                ucPlanned_orders.Focus()

                SendKeys.Send("{RIGHT}")

            End If

        Catch ex As Exception
            ''resume if error
            If Not IsNothing(ucPlanned_orders.gvGrid_view.FocusedColumn) Then
                ucPlanned_orders.gvGrid_view.FocusedColumn = ucPlanned_orders.gvGrid_view.GetNearestCanFocusedColumn(ucPlanned_orders.gvGrid_view.FocusedColumn)
            End If

        End Try

    End Sub


    ''' <summary>
    ''' Same as the right step but sends Left, with the same recovery to the nearest focusable
    ''' column on error.
    ''' </summary>
    Private Sub btnSF99_single_step_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSF99_single_step_left.Click

        Try


            If IsNothing(ucPlanned_orders.gvGrid_view.FocusedColumn) = False Then

                ucPlanned_orders.Focus()
                SendKeys.Send("{LEFT}")

            End If

        Catch ex As Exception
            ''resume if error
            If Not IsNothing(ucPlanned_orders.gvGrid_view.FocusedColumn) Then
                ucPlanned_orders.gvGrid_view.FocusedColumn = ucPlanned_orders.gvGrid_view.GetNearestCanFocusedColumn(ucPlanned_orders.gvGrid_view.FocusedColumn)
            End If
        End Try


    End Sub


#End Region


End Class
