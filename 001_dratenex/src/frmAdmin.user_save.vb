Imports System.Data.SqlClient
Imports System.Web.Services.Protocols
Imports System.Web
Imports System.Runtime.Remoting
Imports System.Security.Cryptography
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Design
Imports DevExpress.XtraReports.UI
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Pdf
Imports dratenex.Okuma.ToolDataSystem.ToolInventorySystem
Imports System.Drawing.Printing
Imports DevExpress.XtraPivotGrid
Imports DevExpress.DataAccess.Sql
Imports DevExpress.DataAccess.ConnectionParameters
Imports OpcLabs.BaseLib.SemanticExtensions
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.UA
Imports OpcLabs.EasyOpc.UA.OperationModel
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub save_user(create_new As Boolean)

        Dim StrInsert As String = ""
        Dim StrInsert_result As String = ""
        Dim StrZone As String = ""
        Dim StrCategory As String = ""


        Dim StrSite As String = ""
        Dim StruserDepartment As String
        Dim StrUser_type As String
        Dim StrUser_name As String
        Dim StrLast_name As String
        Dim StrFirst_name As String
        Dim StrEpost As String
        Dim StrSystem_messages As String
        Dim StrPassword As String
        Dim StrEmployee As String = ""
        Dim StrDirect_phone As String
        Dim StrMobile As String
        Dim StrMy_machine_direct As String

        Dim StrShow_machine_priority As String
        Dim StrShow_cavity_reduction As Boolean
        Dim StrShow_ee As Boolean
        Dim StrShow_quality As Boolean
        Dim StrShow_warning As Boolean
        Dim StrShow_cavities As String
        Dim StrShow_overview As String
        Dim StrOverview As String
        Dim StrConsumption_mail As Boolean
        Dim StrRemaining_minutes As Integer
        Dim StrShow_warning_order_ready As Boolean

        Dim StrEmployee_pin_code As String
        Dim StrLang_code As String
        Dim strDomain_user As String
        Dim bol_webuser As Boolean
        Dim bol_web_only_machine_interface As Boolean
        Dim StrWeb_single_machine As String = tlFensavo.Tl(570)
        Dim bol_resource_planning As Boolean = False
        Dim bol_dashboard_only As Boolean = False
        Dim bol_only_ia As Boolean = False
        Dim StrPush_notice_key As String
        Dim Str_ip_whitelist As String
        Dim bol_deny_system_messages As Boolean
        Dim DatetimeUtil As Date

        Try

            Dim str_error_message As String = ""
            str_error_message = verify_IP_whitelist(txtIP_whitelist.Text)
            If str_error_message <> "" Then
                str_error_message = tlFensavo.Tl(7487).Replace("[X]", vbCrLf) & vbCrLf & str_error_message
                MsgBox(str_error_message, MsgBoxStyle.Information)
                bol_clear_user_form = False
                Exit Sub

            End If
        Catch ex As Exception

        End Try

        Try
            If Not String.IsNullOrWhiteSpace(txtValid_until.Text) Then
                If Not Date.TryParse(txtValid_until.Text, DatetimeUtil) Then
                    MsgBox(tlFensavo.Tl(7634).Replace("[X]", tlFensavo.Tl(7633)), MsgBoxStyle.Critical, StrApp)
                    bol_clear_user_form = False
                    Exit Sub
                End If
            End If
        Catch ex As Exception

        End Try

        Try

            If create_new Then
                cbxActive_user.CheckState = System.Windows.Forms.CheckState.Checked
            End If
            Dim Importance As Integer
            Importance = txtUser_security.Text
            If Importance > 0 And Importance < 10 Then

                Str_ip_whitelist = Trim(txtIP_whitelist.Text)
                StrPush_notice_key = txtPush_notice_key.Text
                bol_deny_system_messages = chkDeny_systemmessages.CheckState = System.Windows.Forms.CheckState.Checked

                bol_only_ia = IIf(cbOnly_IA.CheckState = System.Windows.Forms.CheckState.Checked, True, False)
                bol_dashboard_only = IIf(cbxUser_dashboard_only.CheckState = System.Windows.Forms.CheckState.Checked, True, False)

                strDomain_user = txtUser_domainuser.Text
                StrUser_type = Importance
                StrUser_name = txtUser_username.Text
                StrLast_name = txtUser_last_name.Text
                StrFirst_name = txtUser_first_name.Text
                StrPassword = txtUser_signature.Text
                StrEpost = txtUser_email.Text
                StrEmployee = txtUser_employee.Text
                StrShow_machine_priority = get_value_in_combobox(cmbUser_machine_priority)
                StrShow_overview = get_value_in_combobox(cmbUser_show_overview_type)
                If cbxUser_system_messages.Checked Then
                    StrSystem_messages = "yes"
                Else
                    StrSystem_messages = "no"
                End If

                StrDirect_phone = txtUser_direct_phone.Text
                StrMobile = txtUser_mobile.Text
                bol_webuser = chkAdmin_user_web_webuser.Checked
                bol_web_only_machine_interface = chkAdmin_user_web_only_machine_interface.Checked
                StrWeb_single_machine = get_separated_string_from_multi_combobox(ccbeVisibleMachines, "|")
                If cbxUser_my_machines_direct.Checked Then
                    StrMy_machine_direct = "yes"
                Else
                    StrMy_machine_direct = "no"
                End If

                If cbxUser_show_cavity_reduction.Checked Then
                    StrShow_cavity_reduction = True
                Else
                    StrShow_cavity_reduction = False
                End If

                If cbxUser_show_quality.Checked Then
                    StrShow_quality = True
                Else
                    StrShow_quality = False
                End If

                If cbxUser_show_ee.Checked Then
                    StrShow_ee = True
                Else
                    StrShow_ee = False
                End If

                If cbxUser_show_warning.Checked Then
                    StrShow_warning = True
                Else
                    StrShow_warning = False
                End If
                Dim StrDepartment As String
                StrDepartment = Me.cmbUser_department.Text
                Dim n As Integer = InStr(StrDepartment, ":") - 1
                StruserDepartment = Trim(Microsoft.VisualBasic.Left(StrDepartment, Math.Max(n, 0)))
                StrDepartment = Me.cmbUser_language.Text
                n = InStr(StrDepartment, ":") - 1
                StrLang_code = Trim(Microsoft.VisualBasic.Left(StrDepartment, Math.Max(n, 0)))
                StrDepartment = Me.cmbUser_category.Text
                If StrDepartment <> "" Then
                    If cmbUser_category.Items.Count > 0 Then
                        StrDepartment = Me.cmbUser_category.Text
                        n = InStr(StrDepartment, ":") - 1
                        StrCategory = Trim(Microsoft.VisualBasic.Left(StrDepartment, n))
                    End If
                Else
                    StrCategory = ""
                End If

                StrDepartment = Me.cmbUser_zone.Text
                If StrDepartment <> "" Then
                    If cmbUser_zone.Items.Count > 0 Then
                        StrDepartment = Me.cmbUser_zone.Text
                        n = InStr(StrDepartment, ":") - 1
                        StrZone = Trim(Microsoft.VisualBasic.Left(StrDepartment, n))
                    End If
                Else
                    StrZone = ""
                End If

                StrDepartment = Me.cmbUser_site.Text
                If StrDepartment <> "" Then
                    If cmbUser_site.Items.Count > 0 Then
                        StrDepartment = Me.cmbUser_site.Text
                        n = InStr(StrDepartment, ":") - 1
                        StrSite = Trim(Microsoft.VisualBasic.Left(StrDepartment, n))
                    End If
                Else
                    StrSite = ""
                End If

                StrShow_cavities = get_value_in_combobox(cmbUser_show_cavities)
                StrOverview = get_value_in_combobox(cmbUser_overview)
                If cbxUser_consumption_mail.Checked Then
                    StrConsumption_mail = True
                Else
                    StrConsumption_mail = False
                End If

                If cbxUser_show_warning_order_ready.Checked Then
                    StrShow_warning_order_ready = True
                    If txtUser_order_remaining_time.Text <> "" Then
                        If IsNumeric(txtUser_order_remaining_time.Text) Then
                            StrRemaining_minutes = txtUser_order_remaining_time.Text
                        Else
                            StrRemaining_minutes = 60
                        End If
                    Else
                        StrRemaining_minutes = 60
                    End If
                Else
                    StrShow_warning_order_ready = False
                    StrRemaining_minutes = 0
                End If
                If StrRemaining_minutes = 0 Then StrRemaining_minutes = 60
                Dim StrKPI_group As String
                StrKPI_group = get_value_in_combobox(cmbUser_KPI_group)
                Dim StrInternal_activity_function As String
                StrDepartment = Me.cmbUser_internal_activity_function.Text
                If StrDepartment <> "" Then
                    StrInternal_activity_function = get_value_in_combobox(cmbUser_internal_activity_function)
                Else
                    StrInternal_activity_function = ""
                End If
                Dim Show_warning_uncoded_stops As Boolean
                If cbxUser_show_warning_uncoded_stops.Checked Then
                    Show_warning_uncoded_stops = True
                Else
                    Show_warning_uncoded_stops = False
                End If

                Dim Str_overview_info As String
                StrDepartment = Me.cmbUser_overview_info.Text
                If StrDepartment <> "" Then
                    Str_overview_info = get_value_in_combobox(cmbUser_overview_info)
                Else
                    Str_overview_info = ""
                End If

                Dim Str_view_order_overview As Integer
                StrDepartment = cmbUser_view_order_overview.Text
                If StrDepartment <> "" Then
                    StrDepartment = get_value_in_combobox(cmbUser_view_order_overview)
                    If IsNumeric(StrDepartment) Then
                        Str_view_order_overview = StrDepartment
                    Else
                        Str_view_order_overview = 1
                    End If
                Else
                    Str_view_order_overview = 1
                End If

                Dim bol_show_warning_internal_activity As Boolean = cbxShow_warning_internal_activity.Checked
                Dim bol_show_alarm_in_client As Boolean = cbxShow_alarm_in_client.Checked

                Dim bol_show_tool_menu_in_client As Boolean = cbxUser_show_tool_menu_in_client.Checked
                StrEmployee_pin_code = txtEmployee_pin_code.Text
                bol_resource_planning = cbResource_planning.Checked

                Dim StrUser_name_sql As String = Replace(StrUser_name, "'", "''")
                Dim StrWidget_template_sql As String = Replace(cbWidget_template.Text, "'", "''")
                StrLast_name = Replace(StrLast_name, "'", "''")
                StrFirst_name = Replace(StrFirst_name, "'", "''")
                StrPassword = Replace(StrPassword, "'", "''")
                StrEpost = Replace(StrEpost, "'", "''")
                StrDirect_phone = Replace(StrDirect_phone, "'", "''")
                StrMobile = Replace(StrMobile, "'", "''")
                StrEmployee = Replace(StrEmployee, "'", "''")
                strDomain_user = Replace(strDomain_user, "'", "''")
                StrEmployee_pin_code = Replace(StrEmployee_pin_code, "'", "''")
                StrPush_notice_key = Replace(StrPush_notice_key, "'", "''")
                StruserDepartment = Replace(StruserDepartment, "'", "''")
                StrLang_code = Replace(StrLang_code, "'", "''")
                StrCategory = Replace(StrCategory, "'", "''")
                StrZone = Replace(StrZone, "'", "''")
                StrSite = Replace(StrSite, "'", "''")
                StrShow_machine_priority = Replace(StrShow_machine_priority, "'", "''")
                StrShow_overview = Replace(StrShow_overview, "'", "''")
                StrShow_cavities = Replace(StrShow_cavities, "'", "''")
                StrOverview = Replace(StrOverview, "'", "''")
                StrKPI_group = Replace(StrKPI_group, "'", "''")
                StrInternal_activity_function = Replace(StrInternal_activity_function, "'", "''")
                Str_overview_info = Replace(Str_overview_info, "'", "''")
                StrWeb_single_machine = Replace(StrWeb_single_machine, "'", "''")
                Str_ip_whitelist = Replace(Str_ip_whitelist, "'", "''")

                If create_new Then

                    StrInsert = "insert into object_user (company_id, username, last_name, first_name, signature, usertype, " &
                                "default_department, lang_code, epost, system_messages, direct_phone, mobile, zone, " &
                                "machine_category, my_machines_direct, site, employee, show_machine_priority, " &
                                "show_cavity_reduction, show_ee, show_quality, show_warning, show_overview_type, show_cavities, overview_type, " &
                                "consumption_mail, show_warning_order_ready, order_remaining_time, KPI_group, internal_activity_type, show_warning_uncoded_stops, " &
                                "overview_info, view_order_overview, show_warning_internal_activity, show_alarm_in_client, domain_user, active_user, show_tool_menu_in_client, " &
                                "employee_pin_code, webuser, web_only_machine_interface, web_single_machine, resource_planning, dashboard_only, only_ia, " &
                                "widget_template, push_notice_key, deny_system_messages, ip_whitelist, valid_until )" & vbCrLf

                    StrInsert = StrInsert & "values ('" & StrCompany_id & "', '" & StrUser_name_sql & "', '" & StrLast_name & "', '" & StrFirst_name & "', '" & StrPassword & "', '" & StrUser_type & "', " &
                        IIf(String.IsNullOrWhiteSpace(StruserDepartment), "NULL", "'" & StruserDepartment & "'") & ", '" & StrLang_code & "', '" & StrEpost & "', '" & StrSystem_messages & "', '" & StrDirect_phone & "', '" & StrMobile & "', " &
                        IIf(String.IsNullOrWhiteSpace(StrZone), "NULL", "'" & StrZone & "'") & ", " &
                        IIf(String.IsNullOrWhiteSpace(StrCategory), "NULL", "'" & StrCategory & "'") & ", '" & StrMy_machine_direct & "', '" & StrSite & "', " & IIf(String.IsNullOrEmpty(StrEmployee), "NULL", "'" & StrEmployee & "'") & ", '" & StrShow_machine_priority & "' , '" & StrShow_cavity_reduction & "', '" & StrShow_ee & "', '" & StrShow_quality & "', '" & StrShow_warning & "', '" & StrShow_overview & "', '" & StrShow_cavities & "', '" & StrOverview & "', '" & StrConsumption_mail & "', '" & StrShow_warning_order_ready & "', " & StrRemaining_minutes & ", '" & StrKPI_group & "', '" & StrInternal_activity_function & "', '" & Show_warning_uncoded_stops & "', '" & Str_overview_info & "', " & Str_view_order_overview & ", '" & bol_show_warning_internal_activity & "', '" & bol_show_alarm_in_client & "', '" & Trim(strDomain_user) & "', " & IIf(cbxActive_user.CheckState = System.Windows.Forms.CheckState.Checked, "1", "0") & ", " & IIf(bol_show_tool_menu_in_client, "1", "0") & ", " & IIf(String.IsNullOrEmpty(StrEmployee_pin_code), "NULL", "'" & StrEmployee_pin_code & "'") & ", " & IIf(bol_webuser, "1", "0") & ", " & IIf(bol_web_only_machine_interface, "1", "0") & ", " & IIf(StrWeb_single_machine = "NULL", "NULL", "'" & StrWeb_single_machine & "'") & ", " & IIf(bol_resource_planning, "1", "0") & ", "
                    StrInsert = StrInsert & IIf(bol_dashboard_only, "1", "0") & ", " & IIf(bol_only_ia, "1", "0") & "," & IIf(cbWidget_template.Text <> tlFensavo.Tl(580), IIf(cbWidget_template.Text <> tlFensavo.Tl(580), "'" & StrWidget_template_sql & "'", "NULL"), "NULL") & ", '" & StrPush_notice_key & "', " & IIf(bol_deny_system_messages, "1", "0") & ", '" & Str_ip_whitelist & "', " & IIf(DatetimeUtil <> Nothing, "'" & DatetimeUtil.ToString("yyyy-MM-dd'T'HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "'", "NULL") & ")"

                Else


                    StrInsert = "update object_user SET company_id = '" & StrCompany_id & "', username = '" & StrUser_name_sql & "', last_name = '" & StrLast_name & "', first_name = '" & StrFirst_name & "', signature = '" & StrPassword & "', usertype = '" & StrUser_type & "', " & _
        "default_department = " & IIf(String.IsNullOrWhiteSpace(StruserDepartment), "NULL", "'" & StruserDepartment & "'") & ", lang_code = '" & StrLang_code & "', epost = '" & StrEpost & "', system_messages = '" & StrSystem_messages & "', " & _
        "direct_phone = '" & StrDirect_phone & "', mobile = '" & StrMobile & "', zone = " & IIf(String.IsNullOrWhiteSpace(StrZone), "NULL", "'" & StrZone & "'") & ", " & _
                    "machine_category = " & IIf(String.IsNullOrWhiteSpace(StrCategory), "NULL", "'" & StrCategory & "'") & ", my_machines_direct = '" & StrMy_machine_direct & "', site = '" & StrSite & "', employee = " & IIf(String.IsNullOrEmpty(StrEmployee), "NULL", "'" & StrEmployee & "'") & ", show_machine_priority = '" & StrShow_machine_priority & "', show_cavity_reduction = '" & StrShow_cavity_reduction & "', " & _
                    "show_ee = '" & StrShow_ee & "', show_quality = '" & StrShow_quality & "', show_warning = '" & StrShow_warning & "', show_overview_type = '" & StrShow_overview & "', show_cavities = '" & StrShow_cavities & "', overview_type = '" & StrOverview & "', " & _
                    "consumption_mail = '" & StrConsumption_mail & "', show_warning_order_ready = '" & StrShow_warning_order_ready & "', order_remaining_time = " & StrRemaining_minutes & ", KPI_group = '" & StrKPI_group & "', internal_activity_type = '" & StrInternal_activity_function & "', " & _
                    "show_warning_uncoded_stops = '" & Show_warning_uncoded_stops & "', overview_info = '" & Str_overview_info & "', view_order_overview = " & Str_view_order_overview & ", show_warning_internal_activity = '" & bol_show_warning_internal_activity & "', show_alarm_in_client = '" & bol_show_alarm_in_client & "', domain_user = '" & Trim(strDomain_user) & "', " &
                    "active_user = " & IIf(cbxActive_user.CheckState = System.Windows.Forms.CheckState.Checked, "1", "0") & ", show_tool_menu_in_client = " & IIf(bol_show_tool_menu_in_client, "1", "0") & ", employee_pin_code = " & IIf(String.IsNullOrEmpty(StrEmployee_pin_code), "NULL", "'" & StrEmployee_pin_code & "'") & ", webuser = " & IIf(bol_webuser, "1", "0") & ", web_only_machine_interface = " & IIf(bol_web_only_machine_interface, "1", "0") & ", web_single_machine = " & IIf(StrWeb_single_machine = "NULL", "NULL", "'" & StrWeb_single_machine & "'") & ", resource_planning = " & IIf(bol_resource_planning, "1", "0") & ", dashboard_only = " & IIf(bol_dashboard_only, "1", "0") & ", " & _
                        "only_ia = " & IIf(bol_only_ia, "1", "0") & ", widget_template = " & IIf(cbWidget_template.Text <> tlFensavo.Tl(580), "'" & StrWidget_template_sql & "'", "NULL") & ", push_notice_key = '" & StrPush_notice_key & "', deny_system_messages = " & IIf(bol_deny_system_messages, "1", "0") & ", ip_whitelist = '" & Str_ip_whitelist & "', valid_until = " & IIf(DatetimeUtil <> Nothing, "'" & DatetimeUtil.ToString("yyyy-MM-dd'T'HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "'", "NULL") & " WHERE record_no = " & intRecord_no

                End If

                If BolProxy = True Then objws = webservicelocal_proxy()
                StrInsert_result = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, StrInsert)
                If StrInsert_result <> "OK" Then
                    error_number(StrInsert_result)
                Else

                    Dim arr_user_values As String() = {"username=" & StrUser_name, "usertype=" & StrUser_type, "web_single_machine=" & get_separated_string_from_multi_combobox(ccbeVisibleMachines, "|"), "dashboard_only=" & bol_dashboard_only.ToString, "widget_template=" & IIf(cbWidget_template.Text <> tlFensavo.Tl(580), cbWidget_template.Text, "null")}
                    create_user_updated_event(array_to_json(arr_user_values))

                    bol_clear_user_form = True
                End If
            Else
                MsgBox(tlFensavo.Tl(288), MsgBoxStyle.Exclamation, tlFensavo.Tl(14))
            End If


        Catch ex As Exception
            logg("Error save_user, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_user", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

End Class
