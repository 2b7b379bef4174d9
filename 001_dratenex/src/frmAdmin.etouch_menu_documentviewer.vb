Imports System
Imports System.Resources
Imports System.IO.File
Imports System.Net.Mail
Imports System.IO
Imports System.Web.Services.Protocols
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports DevExpress.CodeParser
Imports DevExpress.DXperience.Demos
Imports DevExpress.XtraCharts
Imports DevExpress.XtraRichEdit.Layout.Engine
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc
Imports Bugsnag
Imports DevExpress.XtraPrinting
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports dotnetCHARTING.WinForms
Imports System.Runtime.Remoting.Contexts
Imports DevExpress.XtraPdfViewer.Commands
Imports System.Drawing.Printing.PrinterResolutionKind
Imports DevExpress.Office.Utils
Imports DevExpress.Office.Layout
Imports DevExpress.XtraRichEdit.Export.Html
Imports System.Net.WebRequestMethods
Imports File = System.IO.File

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub load_etouch_parameters_menu()
        Dim dsReturn As DataSet

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsReturn = objws.fensavo_get_object_touch_parameters_menu_list_2_6_C(StrCompany_id, StrCompany_key)

            If dsReturn IsNot Nothing Then
                dgveTouch_menu.DataSource = dsReturn.Tables(0)
                dgveTouch_menu.Columns("record_no").Visible = False
                dgveTouch_menu.Columns("company_id").Visible = False
                dgveTouch_menu.Columns("company_key").Visible = False

                dgveTouch_menu.Columns("machine_id").HeaderText = tlFensavo.Tl(1)
                dgveTouch_menu.Columns("stop_reason_menu").HeaderText = tlFensavo.Tl(423) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("scrap_menu").HeaderText = tlFensavo.Tl(65) + " " + tlFensavo.Tl(855)

                dgveTouch_menu.Columns("consumption_tool_menu").HeaderText = tlFensavo.Tl(841) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("print_menu").HeaderText = tlFensavo.Tl(426) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("machine_list_menu").HeaderText = tlFensavo.Tl(587) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("statistics_menu").HeaderText = tlFensavo.Tl(446) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("overview_menu").HeaderText = tlFensavo.Tl(3) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("activities_menu").HeaderText = tlFensavo.Tl(289) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("notes_menu").HeaderText = tlFensavo.Tl(638) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("other_menu").HeaderText = tlFensavo.Tl(572) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("material_menu").HeaderText = tlFensavo.Tl(699) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("good_qty_menu").HeaderText = tlFensavo.Tl(399) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("document_menu").HeaderText = tlFensavo.Tl(871) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("traceability_menu").HeaderText = tlFensavo.Tl(886) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("functions_menu").HeaderText = tlFensavo.Tl(20) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("my_day_menu").HeaderText = tlFensavo.Tl(1113) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("label_menu").HeaderText = tlFensavo.Tl(1178) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("friend_menu").HeaderText = tlFensavo.Tl(1182) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("show_order_menu").HeaderText = tlFensavo.Tl(1183) + " " + tlFensavo.Tl(855)
                dgveTouch_menu.Columns("part_question_menu").HeaderText = tlFensavo.Tl(604) + " " + tlFensavo.Tl(942)

                Call get_machine_list(cmbeTouch_menu_machine, "", False, False, False)
                intRecord_no = -1


            End If


        Catch ex As Exception
            Call logg("Error load_etouch_parameters_menu, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_etouch_parameters_menu", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_etouch_parameters_menu()
        Dim query As String = ""
        Dim sql_returnstring As String = ""


        Try
            Try
                If check_template_machine("eTouch_menu", intRecord_no.ToString) Then
                    MsgBox(tlFensavo.Tl(6324), vbInformation + vbOKOnly, StrApp)
                    Exit Sub
                End If
            Catch ex As Exception

            End Try

            Dim blnmy_day_menu As Boolean
            Dim blnstop_reason_menu As Boolean
            Dim blnscrap_menu As Boolean
            Dim blnconsumption_tool_menu As Boolean
            Dim blnprint_menu As Boolean
            Dim blnmachine_list_menu As Boolean
            Dim blnstatistics_menu As Boolean
            Dim blnoverview_menu As Boolean
            Dim blnactivities_menu As Boolean
            Dim blnnotes_menu As Boolean
            Dim blnother_menu As Boolean
            Dim blnmaterial_menu As Boolean
            Dim blngood_qty_menu As Boolean
            Dim blndocument_menu As Boolean
            Dim blntraceability_menu As Boolean
            Dim blnfunctions_menu As Boolean
            Dim blnlabel_menu As Boolean
            Dim blnfriend_menu As Boolean
            Dim blnshow_order_menu As Boolean
            Dim blnpart_question_menu As Boolean

            blnactivities_menu = False

            If cbxeTouch_menu_consumption_tool.Checked Then
                blnconsumption_tool_menu = True
            Else
                blnconsumption_tool_menu = False
            End If

            If cbxeTouch_menu_machine_list.Checked Then
                blnmachine_list_menu = True
            Else
                blnmachine_list_menu = False
            End If

            If cbxeTouch_menu_notes.Checked Then
                blnnotes_menu = True
            Else
                blnnotes_menu = False
            End If

            If cbxeTouch_menu_other.Checked Then
                blnother_menu = True
            Else
                blnother_menu = False
            End If

            If cbxeTouch_menu_overview.Checked Then
                blnoverview_menu = True
            Else
                blnoverview_menu = False
            End If

            If cbxeTouch_menu_print.Checked Then
                blnprint_menu = True
            Else
                blnprint_menu = False
            End If

            If cbxeTouch_menu_scrap.Checked Then
                blnscrap_menu = True
            Else
                blnscrap_menu = False
            End If

            If cbxeTouch_menu_statistics.Checked Then
                blnstatistics_menu = True
            Else
                blnstatistics_menu = False
            End If

            If cbxeTouch_menu_stop_reason.Checked Then
                blnstop_reason_menu = True
            Else
                blnstop_reason_menu = False
            End If

            If cbxeTouch_menu_material.Checked Then
                blnmaterial_menu = True
            Else
                blnmaterial_menu = False
            End If

            If cbxeTouch_menu_good_qty.Checked Then
                blngood_qty_menu = True
            Else
                blngood_qty_menu = False
            End If

            If cbxeTouch_menu_document.Checked Then
                blndocument_menu = True
            Else
                blndocument_menu = False
            End If

            If cbxeTouch_menu_traceability.Checked Then
                blntraceability_menu = True
            Else
                blntraceability_menu = False
            End If

            If cbxeTouch_menu_label.Checked Then
                blnlabel_menu = True
            Else
                blnlabel_menu = False
            End If

            If cbxeTouch_menu_friend.Checked Then
                blnfriend_menu = True
            Else
                blnfriend_menu = False
            End If

            If cbxeTouch_menu_show_order.Checked Then
                blnshow_order_menu = True
            Else
                blnshow_order_menu = False
            End If

            If cbxeTouch_menu_part_question.Checked Then
                blnpart_question_menu = True
            Else
                blnpart_question_menu = False
            End If

            ' The form has no boxes for the functions and my day menus, so they keep the values of
            ' the row being edited (empty counts as shown, as the terminal reads it).
            For Each drMenu As DataRow In CType(dgveTouch_menu.DataSource, DataTable).Select("record_no = " & intRecord_no)
                blnfunctions_menu = IsDBNull(drMenu("functions_menu")) OrElse drMenu("functions_menu") = True
                blnmy_day_menu = IsDBNull(drMenu("my_day_menu")) OrElse drMenu("my_day_menu") = True
            Next

            query = "update object_touch_parameters set " &
                   "stop_reason_menu = '" & blnstop_reason_menu & "', " &
                   "scrap_menu = '" & blnscrap_menu & "', " &
                   "consumption_tool_menu = '" & blnconsumption_tool_menu & "', " &
                   "print_menu = '" & blnprint_menu & "', " &
                   "machine_list_menu= '" & blnmachine_list_menu & "', " &
                   "statistics_menu = '" & blnstatistics_menu & "', " &
                   "overview_menu = '" & blnoverview_menu & "', " &
                   "activities_menu = '" & blnactivities_menu & "', " &
                   "notes_menu = '" & blnnotes_menu & "', " &
                   "other_menu = '" & blnother_menu & "', " &
                   "material_menu = '" & blnmaterial_menu & "', " &
                   "good_qty_menu = '" & blngood_qty_menu & "', " &
                   "document_menu = '" & blndocument_menu & "', " &
                   "traceability_menu = '" & blntraceability_menu & "', " &
                   "functions_menu = '" & blnfunctions_menu & "', " &
                   "my_day_menu = '" & blnmy_day_menu & "', " &
                   "label_menu = '" & blnlabel_menu & "', " &
                   "friend_menu = '" & blnfriend_menu & "', " &
                   "show_order_menu = '" & blnshow_order_menu & "', " &
                   "part_question_menu = '" & blnpart_question_menu & "' " &
                   "where record_no = " & intRecord_no

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            sql_returnstring = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, query)

            If Not sql_returnstring = "OK" Then
                Call error_number(sql_returnstring)
            End If


        Catch ex As Exception
            Call logg("Error save_etouch_parameters_menu, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_etouch_parameters_menu", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btneTouch_menu_update_Click(sender As Object, e As EventArgs) Handles btneTouch_menu_update.Click
        Try
            Call save_etouch_parameters_menu()
            Call empty_eTouch_parameters_menu()
            Call load_etouch_parameters_menu()
        Catch ex As Exception
            Call logg("Error btneTouch_menu_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_menu_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btneTouch_menu_edit_Click(sender As Object, e As EventArgs) Handles btneTouch_menu_edit.Click
        Dim dr As DataGridViewRow
        dr = dgveTouch_menu.CurrentRow
        Try
            If IsNothing(dr) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(855) + " " + tlFensavo.Tl(334))
            Else
                Call empty_eTouch_parameters_menu()

                Dim strMachine_id As String = CStr(dr.Cells("machine_id").Value)
                Call choose_value_in_combobox(cmbeTouch_menu_machine, strMachine_id)

                If Not IsDBNull(dr.Cells("stop_reason_menu").Value) Then
                    If dr.Cells("stop_reason_menu").Value = True Then
                        cbxeTouch_menu_stop_reason.Checked = True
                    Else
                        cbxeTouch_menu_stop_reason.Checked = False
                    End If
                Else
                    cbxeTouch_menu_stop_reason.Checked = True
                End If

                If Not IsDBNull(dr.Cells("scrap_menu").Value) Then
                    If dr.Cells("scrap_menu").Value = True Then
                        cbxeTouch_menu_scrap.Checked = True
                    Else
                        cbxeTouch_menu_scrap.Checked = False
                    End If
                Else
                    cbxeTouch_menu_scrap.Checked = True
                End If

                If Not IsDBNull(dr.Cells("consumption_tool_menu").Value) Then
                    If dr.Cells("consumption_tool_menu").Value = True Then
                        cbxeTouch_menu_consumption_tool.Checked = True
                    Else
                        cbxeTouch_menu_consumption_tool.Checked = False
                    End If
                Else
                    cbxeTouch_menu_consumption_tool.Checked = True
                End If

                If Not IsDBNull(dr.Cells("print_menu").Value) Then
                    If dr.Cells("print_menu").Value = True Then
                        cbxeTouch_menu_print.Checked = True
                    Else
                        cbxeTouch_menu_print.Checked = False
                    End If
                Else
                    cbxeTouch_menu_print.Checked = True
                End If



                If Not IsDBNull(dr.Cells("machine_list_menu").Value) Then
                    If dr.Cells("machine_list_menu").Value = True Then
                        cbxeTouch_menu_machine_list.Checked = True
                    Else
                        cbxeTouch_menu_machine_list.Checked = False
                    End If
                Else
                    cbxeTouch_menu_machine_list.Checked = True
                End If

                If Not IsDBNull(dr.Cells("statistics_menu").Value) Then
                    If dr.Cells("statistics_menu").Value = True Then
                        cbxeTouch_menu_statistics.Checked = True
                    Else
                        cbxeTouch_menu_statistics.Checked = False
                    End If
                Else
                    cbxeTouch_menu_statistics.Checked = True
                End If

                If Not IsDBNull(dr.Cells("notes_menu").Value) Then
                    If dr.Cells("notes_menu").Value = True Then
                        cbxeTouch_menu_notes.Checked = True
                    Else
                        cbxeTouch_menu_notes.Checked = False
                    End If
                Else
                    cbxeTouch_menu_notes.Checked = True
                End If

                If Not IsDBNull(dr.Cells("other_menu").Value) Then
                    If dr.Cells("other_menu").Value = True Then
                        cbxeTouch_menu_other.Checked = True
                    Else
                        cbxeTouch_menu_other.Checked = False
                    End If
                Else
                    cbxeTouch_menu_other.Checked = True
                End If

                If Not IsDBNull(dr.Cells("overview_menu").Value) Then
                    If dr.Cells("overview_menu").Value = True Then
                        cbxeTouch_menu_overview.Checked = True
                    Else
                        cbxeTouch_menu_overview.Checked = False
                    End If
                Else
                    cbxeTouch_menu_overview.Checked = True
                End If

                If Not IsDBNull(dr.Cells("material_menu").Value) Then
                    If dr.Cells("material_menu").Value = True Then
                        cbxeTouch_menu_material.Checked = True
                    Else
                        cbxeTouch_menu_material.Checked = False
                    End If
                Else
                    cbxeTouch_menu_material.Checked = True
                End If

                If Not IsDBNull(dr.Cells("good_qty_menu").Value) Then
                    If dr.Cells("good_qty_menu").Value = True Then
                        cbxeTouch_menu_good_qty.Checked = True
                    Else
                        cbxeTouch_menu_good_qty.Checked = False
                    End If
                Else
                    cbxeTouch_menu_good_qty.Checked = True
                End If

                If Not IsDBNull(dr.Cells("document_menu").Value) Then
                    If dr.Cells("document_menu").Value = True Then
                        cbxeTouch_menu_document.Checked = True
                    Else
                        cbxeTouch_menu_document.Checked = False
                    End If
                Else
                    cbxeTouch_menu_document.Checked = True
                End If

                If Not IsDBNull(dr.Cells("traceability_menu").Value) Then
                    If dr.Cells("traceability_menu").Value = True Then
                        cbxeTouch_menu_traceability.Checked = True
                    Else
                        cbxeTouch_menu_traceability.Checked = False
                    End If
                Else
                    cbxeTouch_menu_traceability.Checked = True
                End If

                If Not IsDBNull(dr.Cells("label_menu").Value) Then
                    If dr.Cells("label_menu").Value = True Then
                        cbxeTouch_menu_label.Checked = True
                    Else
                        cbxeTouch_menu_label.Checked = False
                    End If
                Else
                    cbxeTouch_menu_label.Checked = False
                End If

                If Not IsDBNull(dr.Cells("show_order_menu").Value) Then
                    If dr.Cells("show_order_menu").Value = True Then
                        cbxeTouch_menu_show_order.Checked = True
                    Else
                        cbxeTouch_menu_show_order.Checked = False
                    End If
                Else
                    cbxeTouch_menu_show_order.Checked = False
                End If

                If Not IsDBNull(dr.Cells("part_question_menu").Value) Then
                    If dr.Cells("part_question_menu").Value = True Then
                        cbxeTouch_menu_part_question.Checked = True
                    Else
                        cbxeTouch_menu_part_question.Checked = False
                    End If
                Else
                    cbxeTouch_menu_part_question.Checked = False
                End If

                If Not IsDBNull(dr.Cells("friend_menu").Value) Then
                    If dr.Cells("friend_menu").Value = True Then
                        cbxeTouch_menu_friend.Checked = True
                    Else
                        cbxeTouch_menu_friend.Checked = False
                    End If
                Else
                    cbxeTouch_menu_friend.Checked = False
                End If

                intRecord_no = CInt(dr.Cells("record_no").Value)

                Try
                    If check_template_machine("eTouch_menu", intRecord_no.ToString) Then
                        MsgBox(tlFensavo.Tl(6324), vbInformation + vbOKOnly, StrApp)
                    End If
                Catch ex As Exception

                End Try

                dgveTouch_menu.CurrentCell = Nothing
            End If
        Catch ex As Exception
            Call logg("Error btneTouch_menu_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) + ", " + tlFensavo.Tl(1111) + "!", vbOKOnly, tlFensavo.Tl(334))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_menu_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btneTouch_menu_cancel_Click(sender As Object, e As EventArgs) Handles btneTouch_menu_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub tsmiBasic_document_Click(sender As Object, e As EventArgs) Handles tsmiBasic_document2.Click
        Call empty_documentviewer()
        Call load_documentviewer()
        tabAdmin.SelectTab(tabpDocumentviewer)
    End Sub

    Private Sub empty_documentviewer()

        txtDocumentviewer_folder.Text = ""
        cmbDocumentviewer_type.SelectedIndex = -1

    End Sub

    Private Sub load_documentviewer()
        Dim dsReturns As DataSet
        Dim strType As String

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            dsReturns = objws.fensavo_get_object_company_document_info(StrCompany_id, StrCompany_key)

            If Not dsReturns Is Nothing Then
                cmbDocumentviewer_type.Items.Clear()
                cmbDocumentviewer_type.Items.Add("1: " & tlFensavo.Tl(875) & " - " & tlFensavo.Tl(473))
                cmbDocumentviewer_type.Items.Add("2: " & tlFensavo.Tl(6193))
                cmbDocumentviewer_type.Items.Add("3: " & tlFensavo.Tl(875) & " - " & tlFensavo.Tl(972))
                cmbDocumentviewer_type.Items.Add("99: " & tlFensavo.Tl(580))
                If dsReturns.Tables("object_company").Rows.Count > 0 Then
                    txtDocumentviewer_folder.Text = dsReturns.Tables("object_company").Rows(0)("document_base_folder").ToString()
                    If Not IsDBNull(dsReturns.Tables("object_company").Rows(0)("document_type")) Then
                        strType = dsReturns.Tables("object_company").Rows(0)("document_type")
                    Else
                        strType = tlFensavo.Tl(580)
                    End If

                    Call choose_value_in_combobox(cmbDocumentviewer_type, strType)
                End If
                intRecord_no = -1

            End If


        Catch ex As Exception
            Call logg("Error load_documentviewer, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_documentviewer", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnDocumentviewer_path_Click(sender As Object, e As EventArgs) Handles btnDocumentviewer_path.Click
        If fbdAdmin_document_folder.ShowDialog = DialogResult.OK Then
            txtDocumentviewer_folder.Text = fbdAdmin_document_folder.SelectedPath
        End If
    End Sub

    Private Sub btnDocumentviewer_cancel_Click(sender As Object, e As EventArgs) Handles btnDocumentviewer_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub btnDocumentviewer_update_Click(sender As Object, e As EventArgs) Handles btnDocumentviewer_update.Click
        Try
            If Not cmbDocumentviewer_type.Text = "" Then
                If get_value_in_combobox(cmbDocumentviewer_type) = "1" Then
                    If Not txtDocumentviewer_folder.Text = "" Then
                        Call save_documentviewer()
                        Call empty_documentviewer()
                        Call load_documentviewer()
                    Else
                        MsgBox(tlFensavo.Tl(878), vbOKOnly, tlFensavo.Tl(871))
                    End If
                Else
                    Call save_documentviewer()
                    Call empty_documentviewer()
                    Call load_documentviewer()
                End If
            Else
                MsgBox(tlFensavo.Tl(879), vbOKOnly, tlFensavo.Tl(871))
            End If

        Catch ex As Exception
            Call logg("Error btnDocumentviewer_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDocumentviewer_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub save_documentviewer()

        Dim query As String = ""
        Dim sql_returnstring As String = ""

        Try

            Dim document_base_folder As String = Microsoft.VisualBasic.Replace(txtDocumentviewer_folder.Text, "'", "''")
            Dim document_type As String = get_value_in_combobox(cmbDocumentviewer_type)

            query = "update object_company set " &
                "document_base_folder = '" & document_base_folder & "', " &
                "document_type = '" & document_type & "' " &
                "where company_id = '" & StrCompany_id & "'"

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            sql_returnstring = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, query)

            If Not sql_returnstring = "OK" Then
                Call error_number(sql_returnstring)
            End If

        Catch ex As Exception
            Call logg("Error save_documentviewer, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_documentviewer", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

End Class
