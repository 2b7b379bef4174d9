' Runs the startup sequence and the keyboard shortcuts of the main eTouch form. Form1_Load first
' wires shared application events and child-control events to this form's handlers, then reads
' proxy and ini settings, loads translations, builds each tab's controls and, when a company id is
' set, starts eTouch and fills the startup order card; after that it configures the status timers
' and applies the special-function switches. The Finally block always closes the splash screen and
' shows the form, so the form appears even when setup stops part way. KeyDown maps Ctrl, Alt and
' Enter combinations to diagnostic logging, saves, forced refreshes and SF270 chart settings.
' Clicks on top-level controls restart the back_to_main_tab timer, and planned_orders_reloaded
' recolours the upcoming-order labels, moving itself onto the UI thread when called from another
' thread.
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents objRunning_planned_orders_eTouch As ucRunning_planned_orders_eTouch
    Private dtLast_clock_synch As Date
    Private bring_to_front_interval As Integer

    Private special_function42_status As String
    Private special_function52_status As String
    Private special_function65_status As String
    Private special_function88_status As String
    Private stop_reason_note() As String

    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblOrder As Label

    Private Sub frmetouch_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' Ctrl+O and Ctrl+Q work only when StrCompany_id is "1001"; for any other company
            ' these key combinations do nothing here.
            If e.Control = True AndAlso e.KeyCode = Keys.O AndAlso StrCompany_id = "1001" Then
                show_new_overview()
            End If

            If e.Control = True AndAlso e.KeyCode = Keys.Q AndAlso StrCompany_id = "1001" Then
                show_new_good_qty_report()
            End If

            ' Ctrl+T does two things in one key press: this branch exports the special-function
            ' settings, and the Ctrl+T branch further down logs the state of every timer.
            If e.Control = True AndAlso e.KeyCode = Keys.T Then
                export_sf_settings_to_file()
            End If

            If e.Alt = True AndAlso e.KeyCode = Keys.S Then
                verify_machine_status_Tick(Nothing, Nothing)
            End If

            ' Alt+E works only on the stop reason history tab. It walks indexes 0 to
            ' UBound(stop_reason_stop) and reads stop_reason_hst_start and stop_reason_note at the
            ' same index, so those arrays must be at least as long as stop_reason_stop. Otherwise
            ' the outer Catch takes the exception, and no later shortcut checks run for this key.
            If e.Alt = True AndAlso e.KeyCode = Keys.E AndAlso tabeTouch.SelectedTab.Name = "tabpStop_reason_history" Then
                Dim idx As Integer = 0
                logg("*** Exporting current contents of stop-array ***", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                While idx <= UBound(stop_reason_stop)
                    logg("stop_reason_stop_start " & idx & ":" & stop_reason_hst_start(idx) & "  --- Stopnumber : " & stop_reason_stop(idx), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    logg("stop_reason_note " & idx & ":" & stop_reason_note(idx), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    idx = idx + 1
                End While
            End If

            ' KeyCode 13 is Enter, which calls the save button handler of whichever reporting tab
            ' is selected, good quantity here and scrap just below.
            If e.KeyCode = 13 AndAlso tabeTouch.SelectedTab.Name = "tabpGood_qty" Then
                btnGood_qty_save_Click(Nothing, Nothing)
            End If

            If e.KeyCode = 13 AndAlso tabeTouch.SelectedTab.Name = "tabpReport_scrap" Then
                btnScrap_save_Click(Nothing, Nothing)
            End If

            'Control + T
            If e.Control = True AndAlso e.KeyCode = Keys.T Then
                ' The dummy Timer is created only to get the System.Windows.Forms.Timer type. The
                ' comparison is an exact type match, so only designer-registered WinForms timers
                ' are logged, each with its Tag and Enabled state.
                Dim dummy As New System.Windows.Forms.Timer
                For Each c In components.Components
                    If c.GetType = dummy.GetType Then
                        If Not IsNothing(c) Then
                            logg("Timer " & c.Tag & " has state = " & c.Enabled.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End If
                    End If

                Next

            End If


            If e.Control = True AndAlso e.KeyCode = Keys.A Then
                Dim idx As Integer = 0

                ' For Each is used only as a counter here. The entry is read through idx, so the
                ' log shows each position of r_porder next to its value.
                If IsNothing(r_porder) Then
                    logg("r_porder was nothing ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Else
                    For Each c In r_porder
                        logg("r_porder " & idx & " : " & r_porder(idx), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        idx += 1
                    Next

                End If
            End If

            If e.Control = True AndAlso e.KeyCode = Keys.P Then
                Dim idx As Integer = 0

                If IsNothing(p_planned_ctime) Then
                    logg("p_planned_ctime was Nothing ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Else
                    For Each c In p_planned_ctime
                        logg("p_planned_ctime " & idx & " : " & p_planned_ctime(idx), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        idx += 1
                    Next

                End If
            End If

            If e.Control = True AndAlso e.KeyCode = Keys.W Then
                ' Ctrl+W runs check_warnings only while bgwWarnings is idle. The title bar
                ' switches between the running notice and the normal title on each press, but
                ' check_warnings runs either way.
                If Not bgwWarnings.IsBusy Then
                    If Me.Text <> "Running routine check_warnings ..." Then
                        Me.Text = "Running routine check_warnings ..."
                    Else
                        Me.Text = strWS_used & " - Fensavo eTouch " & StrVersion
                    End If
                    check_warnings()
                Else
                    Me.Text = "BGW was busy, could not run routine check_warnings ..."
                End If
            End If

            If e.Control = True AndAlso e.KeyCode = Keys.B Then
                Me.Text = "Forced running back to main tab ..."
                ' Ctrl+B calls the timer's Tick handler directly, so the switch back to the main
                ' tab happens at once instead of waiting for the interval.
                back_to_main_tab_Tick(Nothing, Nothing)
            End If

            If e.Control = True AndAlso e.KeyCode = Keys.R Then
                ' selected_row starts at 0, so Ctrl+R rereads the running orders as if the first
                ' row were selected, with False passed as the second argument.
                Dim selected_row As Integer = 0
                read_running_orders(selected_row, False)
            End If


            ' The SF270 chart shortcuts apply only while objSF270 exists and special function 270
            ' is active. Ctrl sets the bar width and Alt sets the minor ticks. Top-row digits 1 to
            ' 9 set the value directly, and numpad plus or minus changes it by one from its
            ' current value, so repeated presses accumulate.
            If Not IsNothing(objSF270) AndAlso special_function270_status = "active" Then

                Try
                    If e.Control = True Then
                        Select Case e.KeyCode
                            Case Keys.D1
                                objSF270.ucSF270_bar_width = 1
                            Case Keys.D2
                                objSF270.ucSF270_bar_width = 2
                            Case Keys.D3
                                objSF270.ucSF270_bar_width = 3
                            Case Keys.D4
                                objSF270.ucSF270_bar_width = 4
                            Case Keys.D5
                                objSF270.ucSF270_bar_width = 5
                            Case Keys.D6
                                objSF270.ucSF270_bar_width = 6
                            Case Keys.D7
                                objSF270.ucSF270_bar_width = 7
                            Case Keys.D8
                                objSF270.ucSF270_bar_width = 8
                            Case Keys.D9
                                objSF270.ucSF270_bar_width = 9
                            Case Keys.Add
                                objSF270.ucSF270_bar_width += 1
                            Case Keys.Subtract
                                objSF270.ucSF270_bar_width -= 1
                        End Select
                    End If

                    If e.Alt = True Then
                        Select Case e.KeyCode
                            Case Keys.D1
                                objSF270.ucSF270_minor_ticks = 1
                            Case Keys.D2
                                objSF270.ucSF270_minor_ticks = 2
                            Case Keys.D3
                                objSF270.ucSF270_minor_ticks = 3
                            Case Keys.D4
                                objSF270.ucSF270_minor_ticks = 4
                            Case Keys.D5
                                objSF270.ucSF270_minor_ticks = 5
                            Case Keys.D6
                                objSF270.ucSF270_minor_ticks = 6
                            Case Keys.D7
                                objSF270.ucSF270_minor_ticks = 7
                            Case Keys.D8
                                objSF270.ucSF270_minor_ticks = 8
                            Case Keys.D9
                                objSF270.ucSF270_minor_ticks = 9
                            Case Keys.Add
                                objSF270.ucSF270_minor_ticks += 1
                            Case Keys.Subtract
                                objSF270.ucSF270_minor_ticks -= 1
                        End Select
                    End If

                Catch ex As Exception
                    logg("Errors occurred in ucGraphical_history_by_hour_KeyDown, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Finally
                    ' The Finally block runs on every KeyDown while SF270 is active, including
                    ' keys that changed nothing. It logs the bar width when Ctrl is held and the
                    ' minor tick count in every other case.
                    If e.Control Then
                        logg("Set barwidth = [" & objSF270.ucSF270_bar_width & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Else
                        logg("Set minor_ticks = [" & objSF270.ucSF270_minor_ticks & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                End Try
            End If

        Catch ex As Exception
            ' A single outer Catch covers all shortcuts, so an exception in one branch skips every
            ' check after it for that key press and only writes a log line.
            logg("Errors occurred in frmetouch_KeyDown, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub frmetouch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
    End Sub

    Sub add_generic_event_handler()
        Try
            ' Only direct children of the form are enumerated. Controls nested inside tabs or
            ' group boxes do not get the shared click handler from this loop.
            For Each c As Control In Me.Controls
                AddHandler c.Click, AddressOf eTouch_click_handler
            Next


        Catch ex As Exception
            logg("Errors occurred in add_generic_event_handler, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Sub eTouch_click_handler(sender As Object, e As EventArgs)
        Try
            ' Setting Enabled to False and then True restarts a WinForms timer's interval. Each
            ' click therefore postpones the automatic return to the main tab by a full interval.
            back_to_main_tab.Enabled = False
            back_to_main_tab.Enabled = True
        Catch ex As Exception
            logg("Errors occurred in eTouch_click_handler, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Sub planned_orders_reloaded(bolStatus As Boolean)
        Try
            ' When the reload event is raised off the UI thread, the call is queued with
            ' BeginInvoke and the same bolStatus, then returns. The queued call re-enters on the
            ' UI thread, where InvokeRequired is False, and recolours the labels there.
            If lblOrder.InvokeRequired Then
                logg("frmeTouch Debugging Example Plant : lblOrder.invokeRequired = True, possible crash-reason detected ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Dim d As New del_planned_orders_reloaded(AddressOf planned_orders_reloaded)
                Me.BeginInvoke(d, New Object() {bolStatus})
                Exit Sub
            End If

            ' True paints the upcoming-order labels black and False paints them red, so the colour
            ' shows whether the last planned-order reload succeeded.
            If bolStatus = True Then
                lblOrder_coming_torder.ForeColor = Color.Black
                lblOrder_coming_part.ForeColor = Color.Black
                lblOrder_coming_plan_start.ForeColor = Color.Black
                lblOrder_coming_rapp.ForeColor = Color.Black
                lblOrder_coming_plan.ForeColor = Color.Black
                lblOrder_coming_goods.ForeColor = Color.Black
            Else
                lblOrder_coming_torder.ForeColor = Color.Red
                lblOrder_coming_part.ForeColor = Color.Red
                lblOrder_coming_plan_start.ForeColor = Color.Red
                lblOrder_coming_rapp.ForeColor = Color.Red
                lblOrder_coming_plan.ForeColor = Color.Red
                lblOrder_coming_goods.ForeColor = Color.Red
            End If

        Catch ex As Exception
            logg("Errors occurred in frmeTouch, planned_orders_reloaded, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' The steps run in order inside one Try. If any step throws, the Catch logs it and every later
    ''' step is skipped, while the Finally still closes the splash screen and shows the form.
    ''' </summary>
    Public Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            make_devexpress_specific_changes(Me)
            load_backup_server_list()

            add_generic_event_handler()

            AddHandler Historical_orders_reload_needed, AddressOf create_card_history_record
            AddHandler planned_orders_reloaded_with_status, AddressOf planned_orders_reloaded
            ' ucRunning_orders and objSF238 must exist before Load. If either is Nothing,
            ' AddHandler throws, the Catch below logs it, and all further setup is
            ' skipped.
            AddHandler ucRunning_orders.BandedRowClicked, AddressOf banded_running_order_row_clicked
            AddHandler eTouch_running_orders_refreshed, AddressOf reload_running_orders
            AddHandler eTouch_size_changed, AddressOf main_form_changed_size

            AddHandler evtset_SF197_status_running_order, AddressOf set_SF197_status_running_order
            AddHandler objSF238.SF238_refresh, AddressOf perform_sf238_refresh
            AddHandler evtRunning_orders_reload_required, AddressOf force_reload_running_orders
            AddHandler ucRunning_orders.evtLH_PopupMenuShowing, AddressOf PopupMenuShowing_grid_running_orders
            AddHandler ucRunning_orders.evtLH_PopupMenuClosing, AddressOf PopUpMenuClosing_running_order

            frmSplash.set_splash_screen_text("Initializing forms ...")

            ' The form stays hidden, and the tab control and tool strip are invisible, while
            ' controls are added. A MaximumSize of 0 by 0 means WinForms applies no upper size
            ' limit.
            Me.Hide()
            Me.MaximumSize = New System.Drawing.Size(0, 0)

            tabeTouch.Visible = False
            ToolStrip1.Visible = False

            'Makes draw look better...
            tabeTouch.SendToBack()
            picLogga.BringToFront()

            picRefresh_all_running_orders.Location = New Point(662, 14)
            picRefresh_all_running_orders.BringToFront()

            read_proxy_settings()
            read_ini()

            ' Exit Sub inside the Try still runs the Finally, so the splash screen is closed even
            ' when setup stops at this point.
            If Me.IsDisposed Then
                Exit Sub
            End If

            init_eTouch_attention_folder()

            ' When no language was read from the settings, English is used for the translation
            ' lookups.
            If strLanguage = vbNullString Then
                strLanguage = "ENG"
            End If
            tlFensavo.Lang_code = strLanguage
            frmSplash.set_splash_screen_text("Fetching translation ...")
            ' Translations must be loaded before translate_form_eTouch and the tlFensavo.Tl
            ' lookups further down, or those get untranslated texts.
            tlFensavo.translate_texts(StrCompany_id, StrCompany_key, False)

            frmSplash.set_splash_screen_text("Translating forms ...")
            translate_form_eTouch()

            'New code for historical screen
            frmSplash.set_splash_screen_text("Adding scrap history controls ...")
            add_scrap_history_controls()

            frmSplash.set_splash_screen_text("Adding stop reason history controls ...")
            add_stop_reason_history_controls()

            frmSplash.set_splash_screen_text("Adding overview history controls ...")
            add_overview_controls()

            frmSplash.set_splash_screen_text("Adding activities controls ...")
            add_activities_controls()

            frmSplash.set_splash_screen_text("Adding statistics controls ...")
            add_stat_order_controls()

            frmSplash.set_splash_screen_text("Adding running orders controls ...")
            add_all_running_orders_controls()

            frmSplash.set_splash_screen_text("Adding keyboard controls ...")
            add_colButton_note()
            add_colButton_employee()

            frmSplash.set_splash_screen_text("Adding batch controls ...")
            add_colButton_batch()

            frmSplash.set_splash_screen_text("Adding locations controls ...")
            add_locations_controls()

            frmSplash.set_splash_screen_text("Adding manual setup controls ...")
            add_manuell_setup_time_controls()

            ' An empty company id skips the whole startup of running orders, the startup card and
            ' the signed-in user. Users, menus and timers are still set up below.
            If StrCompany_id <> "" Then
                frmSplash.set_splash_screen_text("Emptying running order variables ...")
                empty_running_order_variables()
                frmSplash.set_splash_screen_text("Emptying startup screen ...")
                empty_card_total_screen()
                frmSplash.set_splash_screen_text("Starting up eTouch...")
                start_eTouch()
                frmSplash.set_splash_screen_text("Loading running order info ...")
                load_card_total(Nothing)
                frmSplash.set_splash_screen_text("Showing startup order information ...")
                fill_card_total()

                lblFirst_name_last_name.Text = ""
                show_signed_in_at_machine(strMachine_id)

            End If



            frmSplash.set_splash_screen_text("Loading users ...")
            load_users()
            lblLast_update.Text = ""
            gpbOrder_running_torder.Text = tlFensavo.Tl(1195)

            ' Only company ids "5043" and "1001" get the translated SF1 menu and label texts.
            ' Other ids keep the texts already on those controls.
            If StrCompany_id = "5043" Or StrCompany_id = "1001" Then
                SF1_menu.Text = tlFensavo.Tl(1187)
                lblSF1.Text = tlFensavo.Tl(1188) & " (1-5)"
                lblSF1_head.Text = tlFensavo.Tl(1187)
            End If

            If txtNote.Text <> "" Then
                notes_menu.Text = tlFensavo.Tl(638)
            Else
                notes_menu.Text = ""
            End If

            ' intStatus_intervall is in seconds. The TCP status timer starts only when the status
            ' method is "TCP" and the interval is positive, for example 5 gives 5000 ms.
            If strStatus_method = "TCP" AndAlso intStatus_intervall > 0 Then
                tmrStatus_TCP.Interval = intStatus_intervall * 1000
                tmrStatus_TCP.Enabled = True

            End If

            ' verify_machine_status never polls faster than every 3 seconds: a setting of 0 or 2
            ' gives 3000 ms, and 10 gives 10000 ms.
            If intStatus_intervall < 3 Then
                verify_machine_status.Interval = 3000
            Else
                verify_machine_status.Interval = intStatus_intervall * 1000
            End If
            tmrControl.Enabled = True


            ' The document list box is created only once, so repeated loads do not add a second
            ' copy to gpbDocument_viewer. It is owner-drawn with fixed 42-pixel rows and anchored
            ' on all four sides.
            If IsNothing(lstDocument) Then
                lstDocument = New ListBox
                lstDocument.Name = "lstDocument"

                lstDocument.Location = New Point(WM_SETREDRAW, 51)
                lstDocument.DrawMode = DrawMode.OwnerDrawFixed
                lstDocument.Size = New System.Drawing.Size(625, 550)
                lstDocument.ItemHeight = 42
                lstDocument.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top
                Me.gpbDocument_viewer.Controls.Add(lstDocument)

            End If

            lblPallet_flag_print_Status.Text = ""
            frmSplash.set_splash_screen_text("Modifying menu according to special function settings ...")
            special_function_modify_GUI()

            tabeTouch.Visible = True
            ToolStrip1.Visible = True
            Me.Text = strWS_used & " - Fensavo eTouch " & StrVersion
            ' The switches read here have to be set before this point, presumably by
            ' special_function_modify_GUI just above. Otherwise these comparisons see unset
            ' strings.
            If special_function42_status = "active" Then
                fill_planned_order_screen()
            End If
            If special_function52_status = "active" Then
                ' The clock is synchronised only when more than 60 minutes have passed since
                ' dtLast_clock_synch. If nothing has set that field yet, it holds the Date
                ' default, so the first check always passes.
                If DateDiff(DateInterval.Minute, dtLast_clock_synch, Now) > 60 Then
                    update_system_time("[Scheduled synch]")
                    dtLast_clock_synch = Now
                End If
            End If

            ' The scrap-by-batch button and the SF8 test button stay visible only for company id
            ' "1001".
            If StrCompany_id <> "1001" Then
                btnScrap_by_batch.Visible = False
                btnSF8_test.Visible = False
            End If

            If special_function65_status = "active" Then
                'this code will setup and show the latest calculated process data collected from visiontime
                'showing values from sf 65
                update_process_values_tab()
                'This code will calculate process data and show the data. 
                recalc_process_info_values()
            End If

            ' bolApp_started is set only after all setup above has finished without an exception.
            ' It is never set if any earlier step threw.
            bolApp_started = True

            If StrCompany_id = "1001" Then
                assign_test_variables()
            End If
            ' The interval tmrBring_to_front has at this point is saved in bring_to_front_interval
            ' before the timer starts.
            bring_to_front_interval = tmrBring_to_front.Interval
            tmrBring_to_front.Start()
            picTop.Width = Me.Size.Width

            tmrRemove_logg_files.Enabled = True
            ' The log-deletion timer first fires 10 seconds after load.
            tmrDelete_log_files.Interval = 10000
            tmrDelete_log_files.Enabled = True

            InitializeMiddleWare()
        Catch ex As Exception
            logg("Errors occurred in Form1_Load, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' The splash screen is closed and the form shown on every path, including after an
            ' exception or the early Exit Sub above.
            frmSplash.kill_me()
            Me.Show()

        End Try

    End Sub

    ''' <summary>
    ''' Runs only for company id "1001" at the end of load, and hides the push-over test button. Any
    ''' exception is ignored.
    ''' </summary>
    Private Sub assign_test_variables()
        Try
            btnPush_over_test.Visible = False

        Catch ex As Exception


        End Try


    End Sub

    Private Sub init_eTouch_planned_running_order_component()

        'integer variable storing special_function_status 
        Dim iSF As Integer = 0
        ' When both switches are active, special function 129 overrides 88. For example, only 88
        ' active gives 88, both active give 129, and neither gives 0, and this single number is
        ' passed to the control.
        iSF = IIf(special_function88_status = "active", 88, 0)
        iSF = IIf(special_function129_status = "active", 129, iSF)

        ' The constructor and AddHandler run outside the Try, so an exception here goes to the
        ' caller instead of being logged in this method.
        objRunning_planned_orders_eTouch = New ucRunning_planned_orders_eTouch(machine_id, strMachine_name_Monitor, strErp_connection_type, iSF, 0)
        AddHandler objRunning_planned_orders_eTouch.running_planned_order_clicked, AddressOf running_planned_order_clicked


        Try
            With objRunning_planned_orders_eTouch
                .Size = New Size(New Point(708, 464))
                .Location = New System.Drawing.Point(6, 200)
                .Visible = True
                .Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top
                ' The control is added to the order tab, sized 708 by 464 at (6, 200).
                ' BringToFront puts it above the other controls that overlap it on that tab.
                tabeTouch.TabPages("tabpOrder").Controls.Add(objRunning_planned_orders_eTouch)
                objRunning_planned_orders_eTouch.BringToFront()
            End With

        Catch ex As Exception
            logg("Errors occurred in init_eTouch_planned_running_order_component, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub init_eTouch_attention_folder()

        'Ensures that the folder exists. 
        Try
            ' The path is built from the current working directory, which need not be the
            ' executable's folder. CreateDirectory also creates a missing user_files parent, and
            ' any failure is silently ignored.
            If Not System.IO.Directory.Exists(System.IO.Directory.GetCurrentDirectory() & "\user_files\eTouch_XML\") Then
                System.IO.Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory() & "\user_files\eTouch_XML\")
            End If


        Catch ex As Exception

        End Try
    End Sub

End Class
