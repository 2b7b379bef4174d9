' Loads the user administration tab of the admin form. It fills the machine-ID and widget-template
' pickers, fetches the company's users from the admin web service into the users grid, then hides
' and captions the grid's columns from the translation table. It also fills the lookup combos used
' when editing a user. Order matters: the grid is bound before its columns are touched, and the
' saved layout is restored only after captions and the fixed username column are set. The second
' method checks the items of a checked combo whose text before ":" matches values taken from a
' delimited string.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Bugsnag

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    REM ###############################################################################################
    Private Sub load_users()
        ' dsUsers holds the users returned by the admin service and dsSite the company's sites.
        Dim dsUsers As DataSet, dsSite As DataSet
        ' l_int is a row index that advances in step with the For Each over the site rows.
        Dim l_int As Integer = 0

        REM Machine Ids
        Try
            ' Any failure here is swallowed so the rest of the tab still loads without the machine
            ' list.
            loadMachineIDToMultiselect(ccbeVisibleMachines)
        Catch ex As Exception

        End Try

        Try
            ' As above, a failure loading widget templates is ignored and loading continues.
            get_widget_templates(cbWidget_template)

        Catch ex As Exception

        End Try

        Try
            ' When BolProxy is set, objws is rebuilt through the proxy helper; the users call
            ' below goes through objwsAdmin.
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            dsUsers = objwsAdmin.fensavo_get_users_3_0_N(StrCompany_id, StrCompany_key)
            ' If the service returns Nothing, all grid and combo setup below is skipped and the
            ' combos keep their earlier contents.
            If Not dsUsers Is Nothing Then
                ' Binding to the first table creates grid columns named after its fields.
                ' Columns.Item by name throws if a field is absent, which jumps to the Catch and
                ' skips every later step.
                gcUsers.DataSource = dsUsers.Tables(0)
                ' These fields stay in the data source for editing but are not shown in the grid.
                gvUsers.Columns.Item("record_no").Visible = False
                gvUsers.Columns.Item("company_id").Visible = False
                gvUsers.Columns.Item("user_group").Visible = False
                gvUsers.Columns.Item("user_level").Visible = False
                gvUsers.Columns.Item("trans_language").Visible = False
                gvUsers.Columns.Item("show_category").Visible = False
                ' Captions are looked up by number in the translation table, so the headers follow
                ' the current language.
                gvUsers.Columns.Item("only_ia").Caption = tlFensavo.Tl(7227)
                gvUsers.Columns.Item("widget_template").Caption = tlFensavo.Tl(7228)
                gvUsers.Columns.Item("username").Caption = tlFensavo.Tl(117)
                gvUsers.Columns.Item("pass_word").Caption = tlFensavo.Tl(7)
                gvUsers.Columns.Item("last_name").Caption = tlFensavo.Tl(118)
                gvUsers.Columns.Item("first_name").Caption = tlFensavo.Tl(119)
                gvUsers.Columns.Item("signature").Caption = tlFensavo.Tl(120)
                gvUsers.Columns.Item("usertype").Caption = tlFensavo.Tl(121)

                gvUsers.Columns.Item("default_department").Caption = tlFensavo.Tl(2)
                gvUsers.Columns.Item("lang_code").Caption = tlFensavo.Tl(265)
                gvUsers.Columns.Item("epost").Caption = tlFensavo.Tl(131)
                gvUsers.Columns.Item("system_messages").Caption = tlFensavo.Tl(553)
                gvUsers.Columns.Item("direct_phone").Caption = tlFensavo.Tl(329)
                gvUsers.Columns.Item("mobile").Caption = tlFensavo.Tl(330)
                gvUsers.Columns.Item("zone").Caption = tlFensavo.Tl(331)
                gvUsers.Columns.Item("machine_category").Caption = tlFensavo.Tl(332)
                gvUsers.Columns.Item("my_machines_direct").Caption = tlFensavo.Tl(333)
                gvUsers.Columns.Item("site").Caption = tlFensavo.Tl(420)
                gvUsers.Columns.Item("employee").Caption = tlFensavo.Tl(763)
                ' Composite captions join several translated words with single spaces.
                gvUsers.Columns.Item("show_cavity_reduction").Caption = tlFensavo.Tl(516) & " " & tlFensavo.Tl(388)
                gvUsers.Columns.Item("show_machine_priority").Caption = tlFensavo.Tl(516) & " " & tlFensavo.Tl(1) & " " & tlFensavo.Tl(702)
                gvUsers.Columns.Item("show_quality").Caption = tlFensavo.Tl(516) & " " & tlFensavo.Tl(26)
                gvUsers.Columns.Item("show_ee").Caption = tlFensavo.Tl(516) & " EE"
                gvUsers.Columns.Item("show_warning").Caption = tlFensavo.Tl(516) & " " & tlFensavo.Tl(756)
                gvUsers.Columns.Item("show_KPI").Caption = tlFensavo.Tl(516) & " " & tlFensavo.Tl(761)
                gvUsers.Columns.Item("show_overview_type").Caption = tlFensavo.Tl(762)
                gvUsers.Columns.Item("show_cavities").Caption = tlFensavo.Tl(516) & " " & tlFensavo.Tl(646)
                gvUsers.Columns.Item("overview_type").Caption = tlFensavo.Tl(3)
                gvUsers.Columns.Item("consumption_mail").Caption = tlFensavo.Tl(849)
                gvUsers.Columns.Item("show_warning_order_ready").Caption = tlFensavo.Tl(881)
                gvUsers.Columns.Item("order_remaining_time").Caption = tlFensavo.Tl(882)
                gvUsers.Columns.Item("KPI_group").Caption = tlFensavo.Tl(907)
                gvUsers.Columns.Item("internal_activity_type").Caption = tlFensavo.Tl(1032) & " " & tlFensavo.Tl(1033)
                gvUsers.Columns.Item("show_warning_uncoded_stops").Caption = tlFensavo.Tl(1035)
                gvUsers.Columns.Item("overview_info").Caption = tlFensavo.Tl(3) & " " & tlFensavo.Tl(440)
                gvUsers.Columns.Item("view_order_overview").Caption = tlFensavo.Tl(264) & " " & LCase(tlFensavo.Tl(3)) & " " & tlFensavo.Tl(429)
                gvUsers.Columns.Item("active_user").Caption = tlFensavo.Tl(5991)

                ' The same helper fills three combos, with a different numeric argument for each
                ' (3, 2, 1).
                get_department_list(3, cmbUser_category)
                get_department_list(2, cmbUser_zone)
                get_department_list(1, cmbUser_department)
                get_language(cmbUser_language)

                If BolProxy = True Then
                    objws = webservicelocal_proxy()
                End If
                l_int = 0
                ' objws is called here. With BolProxy set, it has just been refreshed.
                dsSite = objws.fensavo_get_site(StrCompany_id, StrCompany_key)
                cmbUser_site.Items.Clear()
                For Each drow As DataRow In dsSite.Tables.Item("object_site").Rows
                    ' Each item reads "site : description". Rows(l_int) is the same row as drow,
                    ' so on the third pass it reads Rows(2).
                    cmbUser_site.Items.Add(dsSite.Tables.Item("object_site").Rows(l_int).Item("site") & " : " & dsSite.Tables.Item("object_site").Rows(l_int).Item("description"))
                    l_int = l_int + 1
                Next

                ' Fixed-choice combos use "n: text" items whose leading number identifies the
                ' choice. SelectedIndex 0 defaults each combo to option 1.
                cmbUser_machine_priority.Items.Clear()
                cmbUser_machine_priority.Items.Add("1: " & tlFensavo.Tl(748))
                cmbUser_machine_priority.Items.Add("2: " & tlFensavo.Tl(516))
                cmbUser_machine_priority.Items.Add("3: " & tlFensavo.Tl(269))

                cmbUser_machine_priority.SelectedIndex = 0

                cmbUser_show_overview_type.Items.Clear()
                cmbUser_show_overview_type.Items.Add("1: " & tlFensavo.Tl(579))
                cmbUser_show_overview_type.Items.Add("2: " & tlFensavo.Tl(765) & " 1")
                cmbUser_show_overview_type.SelectedIndex = 0

                cmbUser_show_cavities.Items.Clear()
                cmbUser_show_cavities.Items.Add("1: " & tlFensavo.Tl(748))
                cmbUser_show_cavities.Items.Add("2: " & tlFensavo.Tl(516))
                cmbUser_show_cavities.Items.Add("3: " & tlFensavo.Tl(269))
                cmbUser_show_cavities.SelectedIndex = 0

                cmbUser_overview.Items.Clear()
                cmbUser_overview.Items.Add("1: " & tlFensavo.Tl(3) & " " & tlFensavo.Tl(685))
                cmbUser_overview.Items.Add("2: " & tlFensavo.Tl(3) & " " & tlFensavo.Tl(686))
                cmbUser_overview.Items.Add("3: " & tlFensavo.Tl(3) & " " & tlFensavo.Tl(813))
                cmbUser_overview.Items.Add("4: " & tlFensavo.Tl(3) & " " & tlFensavo.Tl(18))
                cmbUser_overview.SelectedIndex = 0

                get_KPI_groups_list(cmbUser_KPI_group)
                get_internal_activities_types(cmbUser_internal_activity_function)

                cmbUser_overview_info.Items.Clear()
                cmbUser_overview_info.Items.Add("1 : " & tlFensavo.Tl(179))
                cmbUser_overview_info.Items.Add("2 : " & tlFensavo.Tl(179) & " / " & tlFensavo.Tl(332))
                cmbUser_overview_info.Items.Add("3 : " & tlFensavo.Tl(179) & " / " & tlFensavo.Tl(19))
                cmbUser_overview_info.Items.Add("4 : " & tlFensavo.Tl(179) & " / " & tlFensavo.Tl(393))
                cmbUser_overview_info.SelectedIndex = 0

                ' Unlike the other fixed combos, this one gets no default selection.
                cmbUser_view_order_overview.Items.Clear()
                cmbUser_view_order_overview.Items.Add("1 : " & tlFensavo.Tl(1738))
                cmbUser_view_order_overview.Items.Add("2 : " & tlFensavo.Tl(1739))
                gvUsers.FocusedRowHandle = 0

                btnUser_cancel.Focus()
                ' intRecord_no is reset to -1 each time the user list is reloaded.
                intRecord_no = -1

                ' The username column is found by its translated caption (text 117 set above), so
                ' this loop must run after the captions are assigned. Matching columns are pinned
                ' to the left.
                For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvUsers.Columns
                    If col.Caption = tlFensavo.Tl(117) Then
                        col.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
                    End If
                Next

                ' The saved layout is applied only while bolLoad_layout_users is set. Clearing the
                ' flag makes later reloads keep the grid's current layout instead of reapplying
                ' the stored one.
                If Not dsUsers Is Nothing AndAlso bolLoad_layout_users Then
                    restore_xml_settings(gcUsers, lhAdmin_user_layouthandler, "admin_users")
                    bolLoad_layout_users = False
                End If
            End If
        Catch ex As Exception
            ' Errors are written to the log, recorded as a breadcrumb and then reported through
            ' the Bugsnag client.
            logg("Error load_users, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_users", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Makes the checked items of cbx reflect separated_string. It compares each piece that divide
    ''' returns for the string and its separator with the first piece that divide returns for an
    ''' item's text split on ":", which is the "n" part of "n: text" items.
    ''' </summary>
    Private Sub select_multi_combo_values_from_separated_string(ByVal cbx As CheckedComboBoxEdit, ByVal separated_string As String, ByVal separation_character As String)

        ' Any exception is swallowed, which can leave the combo partly checked.
        Try


            'deselect all
            For Each item As CheckedListBoxItem In cbx.Properties.Items
                ' Every item is cleared first, so items whose values are absent from the string
                ' end up unchecked.
                item.CheckState = CheckState.Unchecked
            Next

            For Each i As String In divide(separated_string, separation_character)
                For Each item As CheckedListBoxItem In cbx.Properties.Items
                    If divide(item.ToString, ":")(0) = i Then
                        item.CheckState = CheckState.Checked
                        ' The search stops at the first matching item, so a value checks at most
                        ' one item even if several share its code.
                        Exit For
                    End If
                Next
            Next
        Catch ex As Exception

        End Try
    End Sub
    REM ################################################################################################
End Class
