' Copies the focused row of the users grid into the user edit controls of the admin form so that
' one account can be edited. Each column is read with its own null rule: null flags fall back to
' fixed check states, and null texts become empty. Code-list combos match the text before the
' first colon of each item, and other combos are set through choose_value_in_combobox. The grid's
' scroll position and selected row are saved first and restored in the Finally block. Any error
' that is not caught locally is logged, shown to the user and sent to Bugsnag.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraGrid

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the edit panel from the focused row and keeps that row's record_no in intRecord_no. It
    ''' touches only the form controls, not the database.
    ''' </summary>
    Private Sub btnUser_edit_Click(sender As Object, e As EventArgs) Handles btnUser_edit.Click

        Dim obj_row As DataRow = gvUsers.GetFocusedDataRow
        Dim i As Integer
        Dim y As Integer = 0
        Dim m As Integer
        Dim user_zone As String
        Dim user_dep As String
        Dim user_lang As String
        Dim value As String
        Dim user_site As String
        Dim show_machine_priority As String
        Dim show_overview_type As String
        Dim overview_type As String
        Dim show_KPI As String
        Dim overview_info As String
        Dim user_cat As String

        ' The saved top row and selection let the Finally block put the grid back where the user
        ' left it, because this handler moves the focus to row 0 further down.
        Dim grid_firstindex As Integer
        Dim grid_focus As Integer

        ' GetSelectedRows()(0) throws when no row is selected. The empty Catch then leaves
        ' grid_focus at 0, and also leaves grid_firstindex at 0 if TopRowIndex failed too.
        Try
            grid_firstindex = gvUsers.TopRowIndex
            grid_focus = gvUsers.GetSelectedRows()(0)

        Catch ex As Exception

        End Try

        Try

            ' With no focused row the handler warns and leaves. Exit Sub inside the Try still runs
            ' the Finally block, so the grid position is restored in this case as well.
            If IsNothing(obj_row) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(14))
                Exit Sub
            End If

            If IsDBNull(obj_row("valid_until")) = False Then
                txtValid_until.Text = obj_row("valid_until")
            Else
                txtValid_until.Text = ""
            End If
            ' The password button is only enabled here, once a user has been loaded, so a password
            ' is always set against a loaded record.
            btnSet_user_password.Enabled = True
            ' OrElse stops before the comparison when the column is null, so a null is never
            ' compared with 0. A null or 0 unchecks the box and any other value checks it.
            chkDeny_systemmessages.CheckState = IIf(IsDBNull(obj_row("deny_system_messages")) OrElse obj_row("deny_system_messages") = 0, CheckState.Unchecked, CheckState.Checked)


            ' IIf evaluates both branches, but reading a DBNull does no harm here because only the
            ' chosen branch is passed to Trim.
            txtIP_whitelist.Text = Trim(IIf(IsDBNull(obj_row("ip_whitelist")), "", obj_row("ip_whitelist")))
            If IsDBNull(obj_row("push_notice_key")) = False Then
                txtPush_notice_key.Text = obj_row("push_notice_key")
            Else
                txtPush_notice_key.Text = ""
            End If

            If IsDBNull(obj_row("widget_template")) = False Then
                ' The stored template value is passed as is to choose_value_in_combobox, which
                ' does the matching against the combo items.
                Call choose_value_in_combobox(cbWidget_template, obj_row("widget_template"))
            Else
                ' A null template selects the entry whose text is the translation
                ' tlFensavo.Tl(580).
                Call choose_value_in_combobox(cbWidget_template, tlFensavo.Tl(580))
            End If

            If IsDBNull(obj_row("only_ia")) = False Then
                cbOnly_IA.CheckState = IIf(obj_row("only_ia"), CheckState.Checked, CheckState.Unchecked)
            Else
                cbOnly_IA.CheckState = CheckState.Unchecked
            End If


            If IsDBNull(obj_row("dashboard_only")) = False Then
                cbxUser_dashboard_only.CheckState = IIf(obj_row("dashboard_only"), CheckState.Checked, CheckState.Unchecked)
            Else
                cbxUser_dashboard_only.CheckState = CheckState.Unchecked
            End If




            ' A null webuser defaults to checked, while most other flags in this method default to
            ' unchecked.
            If IsDBNull(obj_row("webuser")) = False Then
                chkAdmin_user_web_webuser.CheckState = IIf(obj_row("webuser") = True, CheckState.Checked, CheckState.Unchecked)
            Else
                chkAdmin_user_web_webuser.CheckState = CheckState.Checked
            End If

            If IsDBNull(obj_row("web_only_machine_interface")) = False Then
                chkAdmin_user_web_only_machine_interface.CheckState = IIf(obj_row("web_only_machine_interface") = True, CheckState.Checked, CheckState.Unchecked)
            Else
                chkAdmin_user_web_only_machine_interface.CheckState = CheckState.Unchecked
            End If

            ' The column holds machine entries separated by "|". Any exception from the helper is
            ' ignored so the rest of the form still loads.
            Try
                Call select_multi_combo_values_from_separated_string(ccbeVisibleMachines, obj_row("web_single_machine"), "|")
            Catch ex As Exception

            End Try

            ' A null active_user is treated as an active account, so the box starts checked.
            If IsDBNull(obj_row("active_user")) = False Then
                cbxActive_user.CheckState = IIf(obj_row("active_user") = True, CheckState.Checked, CheckState.Unchecked)
            Else
                cbxActive_user.CheckState = CheckState.Checked
            End If

            ' Null text columns are cleared explicitly, so values from a previously edited user do
            ' not stay in the boxes.
            If IsDBNull(obj_row("direct_phone")) = False Then txtUser_direct_phone.Text = obj_row("direct_phone") Else txtUser_direct_phone.Text = ""
            If IsDBNull(obj_row("epost")) = False Then txtUser_email.Text = obj_row("epost") Else txtUser_email.Text = ""
            If IsDBNull(obj_row("first_name")) = False Then txtUser_first_name.Text = obj_row("first_name") Else txtUser_first_name.Text = ""
            If IsDBNull(obj_row("last_name")) = False Then txtUser_last_name.Text = obj_row("last_name") Else txtUser_last_name.Text = ""
            If IsDBNull(obj_row("mobile")) = False Then txtUser_mobile.Text = obj_row("mobile") Else txtUser_mobile.Text = ""
            If IsDBNull(obj_row("usertype")) = False Then txtUser_security.Text = obj_row("usertype") Else txtUser_security.Text = ""
            If IsDBNull(obj_row("signature")) = False Then txtUser_signature.Text = obj_row("signature") Else txtUser_signature.Text = ""
            If IsDBNull(obj_row("username")) = False Then txtUser_username.Text = obj_row("username") Else txtUser_username.Text = ""

            If IsDBNull(obj_row("employee")) = False Then txtUser_employee.Text = obj_row("employee") Else txtUser_employee.Text = ""


            ' The index is reset before the search, so a null or unmatched category leaves the
            ' combo empty instead of keeping the last user's choice.
            cmbUser_category.SelectedIndex = -1
            If IsDBNull(obj_row("machine_category")) = False Then
                user_cat = obj_row("machine_category")
                '####################################################################
                'add category
                i = 0
                y = cmbUser_category.Items.Count
                If (y > 0) Then
                    For i = 0 To y - 1
                        value = cmbUser_category.Items(i).ToString
                        ' Items have the form "code: text". For "3: Moulding", InStr returns 2, m
                        ' is 1 and Left gives "3", which is compared with the stored category. An
                        ' item without a colon gives m = -1, and Strings.Left then throws, which
                        ' lands in the outer Catch.
                        m = InStr(value, ":") - 1
                        If Trim(Strings.Left(value, m)) = user_cat Then
                            cmbUser_category.SelectedIndex = i
                            Exit For
                        End If
                    Next i
                End If
            End If

            ' Zone matching uses the same "code: text" prefix rule as the category combo above.
            cmbUser_zone.SelectedIndex = -1
            If IsDBNull(obj_row("zone")) = False Then
                user_zone = obj_row("zone")

                i = 0
                y = cmbUser_zone.Items.Count
                If (y > 0) Then
                    For i = 0 To y - 1
                        value = cmbUser_zone.Items(i).ToString
                        m = InStr(value, ":") - 1
                        If Trim(Strings.Left(value, m)) = user_zone Then
                            cmbUser_zone.SelectedIndex = i
                            Exit For
                        End If
                    Next i
                End If
            End If

            cmbUser_department.SelectedIndex = -1
            If IsDBNull(obj_row("default_department")) = False Then


                ' The stored department is trimmed before comparison, so trailing spaces in the
                ' column still match the trimmed item prefix. The category, zone and language
                ' values are compared untrimmed.
                user_dep = Trim(obj_row("default_department"))
                '####################################################################
                'Add Department
                i = 0
                y = cmbUser_department.Items.Count
                If (y > 0) Then
                    For i = 0 To y - 1
                        value = cmbUser_department.Items(i).ToString
                        m = InStr(value, ":") - 1
                        If Trim(Strings.Left(value, m)) = user_dep Then
                            cmbUser_department.SelectedIndex = i
                            Exit For
                        End If
                    Next i
                End If
            End If

            ' Language matching takes the code before the colon, as with category and zone.
            cmbUser_language.SelectedIndex = -1
            If IsDBNull(obj_row("lang_code")) = False Then
                user_lang = obj_row("lang_code")
                '####################################################################
                'Add language
                i = 0
                y = cmbUser_language.Items.Count
                If (y > 0) Then
                    For i = 0 To y - 1
                        value = cmbUser_language.Items(i).ToString
                        m = InStr(value, ":") - 1
                        If Trim(Strings.Left(value, m)) = user_lang Then
                            cmbUser_language.SelectedIndex = i
                            Exit For
                        End If
                    Next i
                End If
            End If
            ' Site items are compared by their whole text, not by a prefix before a colon.
            cmbUser_site.SelectedIndex = -1
            If IsDBNull(obj_row("site")) = False Then
                user_site = obj_row("site")

                i = 0
                y = cmbUser_site.Items.Count
                If (y > 0) Then
                    For i = 0 To y - 1
                        If cmbUser_site.Items(i).ToString = user_site Then
                            cmbUser_site.SelectedIndex = i
                            Exit For
                        End If
                    Next i
                End If
            End If

            ' A null priority is treated as "1". If the helper finds no matching item, the first
            ' item is chosen whenever the list is not empty.
            If IsDBNull(obj_row("show_machine_priority")) = False Then
                show_machine_priority = obj_row("show_machine_priority")
            Else
                show_machine_priority = "1"
            End If
            Call choose_value_in_combobox(cmbUser_machine_priority, show_machine_priority)
            If cmbUser_machine_priority.SelectedIndex = -1 Then
                y = cmbUser_machine_priority.Items.Count
                If y > 0 Then cmbUser_machine_priority.SelectedIndex = 0
            End If

            ' Same defaulting as the priority combo: a null becomes "1", and if nothing matches,
            ' the first item is selected.
            If IsDBNull(obj_row("show_overview_type")) = False Then
                show_overview_type = obj_row("show_overview_type")
            Else
                show_overview_type = "1"
            End If
            Call choose_value_in_combobox(cmbUser_show_overview_type, show_overview_type)
            If cmbUser_show_overview_type.SelectedIndex = -1 Then
                y = cmbUser_show_overview_type.Items.Count
                If y > 0 Then cmbUser_show_overview_type.SelectedIndex = 0
            End If


            If IsDBNull(obj_row("show_KPI")) = False Then
                show_KPI = obj_row("show_KPI")
            End If
            ' A null overview_type becomes "1", with the same fallback to the first item when
            ' nothing matches.
            If IsDBNull(obj_row("overview_type")) = False Then
                overview_type = obj_row("overview_type")
            Else
                overview_type = "1"
            End If
            Call choose_value_in_combobox(cmbUser_overview, overview_type)
            If cmbUser_overview.SelectedIndex = -1 Then
                y = cmbUser_overview.Items.Count
                If y > 0 Then cmbUser_overview.SelectedIndex = 0
            End If

            ' This column holds text. Only the exact string "yes" checks the box, and any other
            ' value or a null unchecks it.
            If IsDBNull(obj_row("system_messages")) = False Then
                If obj_row("system_messages") = "yes" Then
                    cbxUser_system_messages.Checked = True
                Else
                    cbxUser_system_messages.Checked = False
                End If
            Else
                cbxUser_system_messages.Checked = False
            End If
            ' Same "yes" rule as system_messages.
            If IsDBNull(obj_row("my_machines_direct")) = False Then
                If obj_row("my_machines_direct") = "yes" Then
                    cbxUser_my_machines_direct.Checked = True
                Else
                    cbxUser_my_machines_direct.Checked = False
                End If
            Else
                cbxUser_my_machines_direct.Checked = False
            End If

            ' This and the following show flags are used directly as conditions, so their values
            ' are taken as Boolean. A null unchecks the box.
            If IsDBNull(obj_row("show_cavity_reduction")) = False Then
                If obj_row("show_cavity_reduction") Then
                    cbxUser_show_cavity_reduction.Checked = True
                Else
                    cbxUser_show_cavity_reduction.Checked = False
                End If
            Else
                cbxUser_show_cavity_reduction.Checked = False
            End If
            If IsDBNull(obj_row("show_quality")) = False Then
                If obj_row("show_quality") Then
                    cbxUser_show_quality.Checked = True
                Else
                    cbxUser_show_quality.Checked = False
                End If
            Else
                cbxUser_show_quality.Checked = False
            End If


            If IsDBNull(obj_row("show_ee")) = False Then
                If obj_row("show_ee") Then
                    cbxUser_show_ee.Checked = True
                Else
                    cbxUser_show_ee.Checked = False
                End If
            Else
                cbxUser_show_ee.Checked = False
            End If

            If IsDBNull(obj_row("show_warning")) = False Then
                If obj_row("show_warning") Then
                    cbxUser_show_warning.Checked = True
                Else
                    cbxUser_show_warning.Checked = False
                End If
            Else
                cbxUser_show_warning.Checked = False
            End If

            ' A null show_cavities selects the first item rather than clearing the combo, unlike
            ' KPI_group and the other optional combos below.
            If IsDBNull(obj_row("show_cavities")) = False Then
                Call choose_value_in_combobox(cmbUser_show_cavities, obj_row("show_cavities"))
            Else
                cmbUser_show_cavities.SelectedIndex = 0
            End If

            If IsDBNull(obj_row("consumption_mail")) = False Then
                If obj_row("consumption_mail") Then
                    cbxUser_consumption_mail.Checked = True
                Else
                    cbxUser_consumption_mail.Checked = False
                End If
            Else
                cbxUser_consumption_mail.Checked = False
            End If

            If IsDBNull(obj_row("show_warning_order_ready")) = False Then
                If obj_row("show_warning_order_ready") Then
                    cbxUser_show_warning_order_ready.Checked = True
                Else
                    cbxUser_show_warning_order_ready.Checked = False
                End If
            Else
                cbxUser_show_warning_order_ready.Checked = False
            End If


            ' The remaining time is shown as stored text. A null leaves the box empty.
            If IsDBNull(obj_row("order_remaining_time")) = False Then
                txtUser_order_remaining_time.Text = obj_row("order_remaining_time")
            Else
                txtUser_order_remaining_time.Text = ""
            End If

            ' A null KPI group leaves the combo with nothing selected.
            If IsDBNull(obj_row("KPI_group")) = False Then
                Call choose_value_in_combobox(cmbUser_KPI_group, obj_row("KPI_group"))
            Else
                cmbUser_KPI_group.SelectedIndex = -1
            End If

            ' Same rule as KPI_group: a null clears the selection.
            If IsDBNull(obj_row("internal_activity_type")) = False Then
                Call choose_value_in_combobox(cmbUser_internal_activity_function, obj_row("internal_activity_type"))
            Else
                cmbUser_internal_activity_function.SelectedIndex = -1
            End If

            If IsDBNull(obj_row("show_warning_uncoded_stops")) = False Then
                If obj_row("show_warning_uncoded_stops") Then
                    cbxUser_show_warning_uncoded_stops.Checked = True
                Else
                    cbxUser_show_warning_uncoded_stops.Checked = False
                End If
            Else
                cbxUser_show_warning_uncoded_stops.Checked = False
            End If


            ' A null becomes "1", but unlike the other overview combos there is no fallback to the
            ' first item when nothing matches.
            If IsDBNull(obj_row("overview_info")) = False Then
                overview_info = obj_row("overview_info")
            Else
                overview_info = "1"
            End If
            Call choose_value_in_combobox(cmbUser_overview_info, overview_info)


            ' A null view_order_overview leaves the combo unselected.
            If IsDBNull(obj_row("view_order_overview")) = False Then
                Call choose_value_in_combobox(cmbUser_view_order_overview, obj_row("view_order_overview"))
            Else
                cmbUser_view_order_overview.SelectedIndex = -1
            End If

            ' Assigning a DBNull to a Boolean throws InvalidCastException. The local Catch turns a
            ' null into unchecked without aborting the whole load.
            Try
                cbxShow_warning_internal_activity.Checked = obj_row("show_warning_internal_activity")
            Catch ex As Exception
                cbxShow_warning_internal_activity.Checked = False
            End Try

            ' Same local catch pattern: a null or failing value unchecks the box.
            Try
                cbxShow_alarm_in_client.Checked = obj_row("show_alarm_in_client")
            Catch ex As Exception
                cbxShow_alarm_in_client.Checked = False
            End Try


            'domain user
            Try
                ' A null or failing domain_user clears the text box through the local Catch.
                txtUser_domainuser.Text = obj_row("domain_user")
            Catch ex As Exception
                txtUser_domainuser.Text = ""
            End Try


            ' The record number of the loaded user is kept in the form-level intRecord_no. A null
            ' here throws and goes to the outer Catch.
            intRecord_no = CInt(obj_row("record_no"))

            ' Focus moves to row 0 here, which is why the saved position is put back in the
            ' Finally block.
            gvUsers.FocusedRowHandle = 0


            Try
                ' IIf maps a null to False before the assignment. The Catch covers values that
                ' cannot convert to Boolean.
                cbxUser_show_tool_menu_in_client.Checked = IIf(IsDBNull(obj_row("show_tool_menu_in_client")), False, obj_row("show_tool_menu_in_client"))
            Catch ex As Exception
                cbxUser_show_tool_menu_in_client.Checked = False
            End Try


            Try
                ' A null pin code becomes an empty string, and the Catch also clears the box on
                ' any conversion error.
                txtEmployee_pin_code.Text = IIf(IsDBNull(obj_row("employee_pin_code")), "", obj_row("employee_pin_code"))

            Catch ex As Exception
                txtEmployee_pin_code.Text = ""
            End Try


            Try
                ' A null resource_planning becomes False, and the Catch also unchecks the box on
                ' any conversion error.
                cbResource_planning.Checked = IIf(IsDBNull(obj_row("resource_planning")), False, obj_row("resource_planning"))

            Catch ex As Exception
                cbResource_planning.Checked = False
            End Try

        Catch ex As Exception
            ' The error is logged with the handler name, shown as a translated message, recorded
            ' as a breadcrumb and then reported to Bugsnag with the exception.
            logg("Error btnUser_edit_Click, " & ex.Message)
            MsgBox($"{tlFensavo.Tl(1110)}, {tlFensavo.Tl(1111)}!", vbOKOnly, tlFensavo.Tl(14))
            'Bugsnag
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnUser_edit_Click")
            bugsnagClient.Notify(ex)
        Finally
            ' This runs after success, after an error and after the early exit. It clears the
            ' focus, then re-selects the saved row, scroll position and focus so the grid looks as
            ' it did before the click.
            gvUsers.FocusInvalidRow()
            gvUsers.SelectRow(grid_focus)
            gvUsers.TopRowIndex = grid_firstindex
            gvUsers.FocusedRowHandle = grid_focus
        End Try
    End Sub

End Class
