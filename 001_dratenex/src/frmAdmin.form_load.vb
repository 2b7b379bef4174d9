' Sets up the admin form when it loads: it applies the saved skin and picks the settings object
' for the host application. It then translates the form, hides the tab headers and sets menu
' visibility by company id and feature flags. It also binds a layout handler to each admin grid
' and fills the SMS sender list. usAdmin must be assigned first, because hide_menu_and_controls
' and load_KPI_image_type read it. hide_menu_and_controls shows or hides each menu from a usAdmin
' flag, or from a security level compared with the user type.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraSplashScreen
Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Created and loaded once in frmAdmin_Load, then kept for the life of the form.
    ''' </summary>
    Dim ttTranslate As Translate_Tables

    ''' <summary>
    ''' Each handler is bound to one grid in frmAdmin_Load; WithEvents lets Handles clauses on this
    ''' form subscribe to its events.
    ''' </summary>
    Private WithEvents lhPart_Layout_handler As Layout_Handler
    Private WithEvents lhProcess_values_layout_handler As Layout_Handler
    Private WithEvents lhStop_reason_layout_handler As Layout_Handler
    Private WithEvents lhMachines_layout_handler As Layout_Handler
    Private WithEvents lhETouch_parameters_layout_handler As Layout_Handler
    Private WithEvents lhDaytype_schedules As Layout_Handler
    Private WithEvents lhDaytypes As Layout_Handler


    Friend WithEvents ssMgr As SplashScreenManager

    ''' <summary>
    ''' DoubleBuffered is a protected member of Control, so it is set through reflection with the
    ''' NonPublic, Instance and SetProperty flags; this turns on double buffering for any control
    ''' passed in.
    ''' </summary>
    Public Shared Sub SetDoubleBuffered(control As Control)
        GetType(Control).InvokeMember("DoubleBuffered", System.Reflection.BindingFlags.SetProperty Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, control, New Object() {True})
    End Sub

    Public Property Fixed As FixedStyle

    Private Sub frmAdmin_Load(sender As System.Object, e As EventArgs) Handles MyBase.Load

        ' Milliseconds since the Unix epoch in UTC, worked out from the current UTC time.
        Dim utc_time As Date = DateTime.UtcNow
        Dim javaTimeStamp = CLng(utc_time.Subtract(New DateTime(1970, 1, 1)).TotalMilliseconds)

        ''''' set legacy skin for plastic
        If Not String.IsNullOrEmpty(usFensavo.skin) Then
            ' The skin changes only when a name is stored; an empty or missing name keeps the
            ' current default skin.
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(usFensavo.skin)

        End If

        ' StrApp picks which host form's settings become usAdmin; for any other value usAdmin
        ' keeps whatever it already held.
        If StrApp = "dratenex" Then
            usAdmin = My.Forms.frmClient.usClient
            hide_menu_and_controls()
            load_machine_priority_image()

        ElseIf StrApp = "fensavo_KPI" Then
            usAdmin = My.Forms.frmKPI.usKPI
            load_KPI_image_type()
            ' The mother menu item and its separator are shown or hidden together, following the
            ' flag.
            If usAdmin.Mother = True Then
                tsmiBasic_mother.Visible = True
                tsmiBasic_mother_sep.Visible = True
            Else
                tsmiBasic_mother.Visible = False
                tsmiBasic_mother_sep.Visible = False
            End If
        End If

        ' Runs after usAdmin is set, so the translated captions follow the chosen application.
        translate_form_admin()

            ' A one pixel item height with fixed sizing hides the tab headers, so pages are
            ' switched only from code, such as the SelectTab call below.
            tabAdmin.ItemSize = new Size(0, 1) '''''''''''''''''hides the tabpage caption
            tabAdmin.SizeMode = TabSizeMode.Fixed
            tabAdmin.SendToBack()

            If StrCompany_id = "1001" Then
                ' Each caption is translation 5732 followed by a page number, giving for example
                ' "<text> 1" and "<text> 2".
                tabeTouch_parameters.TabPages(0).Text = tlFensavo.Tl(5732) & " 1"
                tabeTouch_parameters.TabPages(1).Text = tlFensavo.Tl(5732) & " 2"
            Else
                tabeTouch_parameters.TabPages(0).Text = tlFensavo.Tl(5732) & " 1"
                tabeTouch_parameters.TabPages(1).Text = tlFensavo.Tl(5732) & " 2"
            End If
            '''''' make false and apply security
            tsmiBasic_translate_stop_reason.Enabled = False
            tsmiBasic_translate_stop_reason.Visible = False
            tsmiBasic_security_per_data.Enabled = False
            tsmiBasic_security_per_data.Visible = False
            ' The form always opens on the welcome page.
            tabAdmin.SelectTab(tabpWelcome)

        lblVersion.Text = StrVersion

        ''' set up temporary print functions
        load_printer_list(StrCompany_id, StrCompany_key)

        ' Employee management and translations stay visible only for company id 1001.
        If StrCompany_id <> "1001" Then ''hide delete button in gridcontrol / employee management
            tsmiEmployee_management.Visible = False

            tsmiTranslations.Visible = False
        End If


        tsmiTool_insert_possible.Visible = True

        ' The two extra stop reason menus appear only when the computer name equals this fixed
        ' string.
        If System.Environment.MachineName = "DEV-PC.example" Then
            tsmiMachinespecific_stopreason_SMI_machines_having_stopreason.Visible = True
            tsmiMachinespecific_stopreason_SMI_stopreasons_at_machine.Visible = True
        End If

        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()


        ' Every handler gets the logged-in user name as Owner and its own function_name, so each
        ' grid keeps a separate layout per user; all use "table" as the menu name.
        lhAdmin_user_layouthandler = New Layout_Handler(gcUsers)
        lhAdmin_user_layouthandler.Owner = modLogin.usFensavo.Username
        lhAdmin_user_layouthandler.function_name = "admin_users"
        lhAdmin_user_layouthandler.custom_overview_menu_name = "table"

        lhPart_Layout_handler = New Layout_Handler(gcParts)
        lhPart_Layout_handler.Owner = modLogin.usFensavo.Username
        lhPart_Layout_handler.function_name = "admin_parts_table"
        lhPart_Layout_handler.custom_overview_menu_name = "table"

        lhProcess_values_layout_handler = New Layout_Handler(gcProcess_values)
        lhProcess_values_layout_handler.Owner = modLogin.usFensavo.Username
        lhProcess_values_layout_handler.function_name = "admin_process_values_table"
        lhProcess_values_layout_handler.custom_overview_menu_name = "table"


        lhStop_reason_layout_handler = New Layout_Handler(gcStop_reasons)
        lhStop_reason_layout_handler.Owner = modLogin.usFensavo.Username
        lhStop_reason_layout_handler.function_name = "admin_stop_reason_table"
        lhStop_reason_layout_handler.custom_overview_menu_name = "table"

        lhMachines_layout_handler = New Layout_Handler(gcMachines)
        lhMachines_layout_handler.Owner = modLogin.usFensavo.Username
        lhMachines_layout_handler.function_name = "admin_machine_table"
        lhMachines_layout_handler.custom_overview_menu_name = "table"

        lhETouch_parameters_layout_handler = New Layout_Handler(gcEtouch_parameters)
        lhETouch_parameters_layout_handler.Owner = modLogin.usFensavo.Username
        lhETouch_parameters_layout_handler.function_name = "admin_etouch_parameters_table"
        lhETouch_parameters_layout_handler.custom_overview_menu_name = "table"

        lhDaytypes = New Layout_Handler(gcDaytypes)
        lhDaytypes.Owner = modLogin.usFensavo.Username
        lhDaytypes.function_name = "admin_daytypes_table"
        lhDaytypes.custom_overview_menu_name = "table"

        lhDaytype_schedules = New Layout_Handler(gcDaytype_schedules)
        lhDaytype_schedules.Owner = modLogin.usFensavo.Username
        lhDaytype_schedules.function_name = "admin_daytype_schedules_table"
        lhDaytype_schedules.custom_overview_menu_name = "table"

        utc_time = DateTime.UtcNow
        javaTimeStamp = CLng(utc_time.Subtract(New DateTime(1970, 1, 1)).TotalMilliseconds)
        ' Hidden by default and shown only for company id 5011.
        tsmiBELVOZA_date_codes.Visible = False
        If StrCompany_id = "5011" Then
            tsmiBELVOZA_date_codes.Visible = True
        End If

        load_sms_senders()

    End Sub

    ''' <summary>
    ''' Clearing first means calling this again does not add duplicate entries.
    ''' </summary>
    Private Sub load_sms_senders()
        cmbSms_sender.Items.Clear()
        ' Each item pairs a fixed key with display text; the scheduler text is translated, while
        ' "PLC" is shown as is.
        cmbSms_sender.Items.Add(New TextToValue("scheduler", tlFensavo.Tl(6593)))
        cmbSms_sender.Items.Add(New TextToValue("plc", "PLC"))
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '............ DEV TEMP
    '''''''''''''''''''''''
    Private Sub hide_menu_and_controls()

        tsmiPerformance_deviations.Visible = True
        '''performance
        ''''''''''''''

        If usAdmin.Logg_book = True Then
            tsmiLog_book.Visible = True
        Else
            tsmiLog_book.Visible = False
        End If

        ' Fills the attention slide background combo box.
        load_attention_background_list(cmbAttention_slides_DB_backgrounds)


            usAdmin.Consumption_tool = False
            If usAdmin.Consumption_tool = True Then
                tsmiConsumption_tool.Visible = True
                lbleTouch_parameters_consumption_tool_cabin.Visible = True
                cmbeTouch_parameters_consumption_tool_cabin.Visible = True
                lbleTouch_parameters_consumption_tool.Visible = True
                cbxeTouch_parameters_consumption_tool.Visible = True
                lblUser_consumption_mail.Visible = True
                cbxUser_consumption_mail.Visible = True
            Else
                tsmiConsumption_tool.Visible = False
                lbleTouch_parameters_consumption_tool_cabin.Visible = False
                cmbeTouch_parameters_consumption_tool_cabin.Visible = False
                lbleTouch_parameters_consumption_tool.Visible = False
                cbxeTouch_parameters_consumption_tool.Visible = False
                lblUser_consumption_mail.Visible = False
                cbxUser_consumption_mail.Visible = False
            End If
        ' Target menus are shown only for company ids 5004 and 1001.
        If StrCompany_id = "5004" Or StrCompany_id = "1001" Then
            tsmiTarget_target_detail.Visible = True
            tsmiTarget_target_overview.Visible = True
        Else
            tsmiTarget_target_detail.Visible = False
            tsmiTarget_target_overview.Visible = False
        End If


        If usAdmin.process_logging = True Then
            tsmiProcess_value.Visible = True
        Else
            tsmiProcess_value.Visible = False
        End If

        If usAdmin.Internal_activities = True Then
            tsmiInternal_activities.Visible = True
            lblUser_internal_activity_function.Visible = True
            cmbUser_internal_activity_function.Visible = True
        Else
            tsmiInternal_activities.Visible = False
            lblUser_internal_activity_function.Visible = False
            cmbUser_internal_activity_function.Visible = False
        End If

        ' KPI image types are loaded only when the KPI feature is on.
        If usAdmin.KPI_functionality = True Then
            tsmiKPI.Visible = True
            load_KPI_image_type()
        Else
            tsmiKPI.Visible = False
        End If

        If usAdmin.Document_viewer = True Then
            tsmiDocuments.Visible = True
            tsmiBasic_document_sep.Visible = True
        Else
            tsmiDocuments.Visible = False
            tsmiBasic_document_sep.Visible = False
        End If

        If usAdmin.Mother = True Then
            tsmiBasic_mother.Visible = True
            tsmiBasic_mother_sep.Visible = True
        Else
            tsmiBasic_mother.Visible = False
            tsmiBasic_mother_sep.Visible = False
        End If

        If usAdmin.Pager = True Then
            tsmiPager.Visible = True
        Else
            tsmiPager.Visible = False
        End If

        If usAdmin.Smart_guide = True Then
            tsmiSmart_guide.Visible = True
        Else
            tsmiSmart_guide.Visible = False
        End If

        If usAdmin.Machine_property_settings = True Then
            tsmiProduction_settings_main.Visible = True
        Else
            tsmiProduction_settings_main.Visible = False
        End If

        ' check_security gives the level a feature needs; the item shows when that level is at
        ' most the user type as a number. For example, needed 3 and Usertype "5" gives 3 <= 5, so
        ' it shows; needed 7 hides it.
        If check_security("Recipes") <= CDbl(usAdmin.Usertype) Then
            tsmiRecipes.Visible = True
        Else
            tsmiRecipes.Visible = False
        End If

        ' Each list is sized to end 10 pixels above the bottom of its group box. For example, a
        ' box 300 high with the list at Y 40 gives 300 - (40 + 10) = 250. The stop reason lists
        ' also leave room for the update button. An error is logged, left as a breadcrumb and sent
        ' to Bugsnag, and the method goes on.
        Try
            lbxStop_reason_available_machines.Height = GroupBox16.Height - (lbxStop_reason_available_machines.Location.Y + 10)
            lbxStop_reason_selected_machines.Height = GroupBox16.Height - (lbxStop_reason_available_machines.Location.Y + 10)

            lstStandard_stop_reasons.Height = gbpMachine_stop_reasons.Height - (lstStandard_stop_reasons.Location.Y + btnUpdate_machine_stop_reasons.Height + 10)
            lstSelected_stop_reasons.Height = gbpMachine_stop_reasons.Height - (lstSelected_stop_reasons.Location.Y + btnUpdate_machine_stop_reasons.Height + 10)
        Catch ex As Exception
            modShared.logg("frmAdmin - hide_menu_and_controls, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - hide_menu_and_controls", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try


        ' Either the read or the write level is enough. These items are enabled or disabled, not
        ' hidden, so users below both levels still see them greyed out.
        If check_security("Tool - Read") <= CDbl(usAdmin.Usertype) Or check_security("Tool - Write") <= CDbl(usAdmin.Usertype) Then
            tsmiTool_tools.Enabled = True
        Else
            tsmiTool_tools.Enabled = False
        End If

        If check_security("Tool Inserts - Read") <= CDbl(usAdmin.Usertype) Or check_security("Tool Inserts - Write") <= CDbl(usAdmin.Usertype) Then
            tsmiTool_inserts.Enabled = True
        Else
            tsmiTool_inserts.Enabled = False
        End If

        ' Both saved points menu items share the same read or write check.
        If check_security("Saved Points - Read") <= CDbl(usAdmin.Usertype) Or check_security("Saved Points - Write") <= CDbl(usAdmin.Usertype) Then
            tsmiProduction_settings_saved_points.Enabled = True
            tsmiProduction_settings_saved_points_in_tool.Enabled = True
        Else
            tsmiProduction_settings_saved_points.Enabled = False
            tsmiProduction_settings_saved_points_in_tool.Enabled = False
        End If

    End Sub

End Class
