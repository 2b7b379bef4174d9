Imports DevExpress.Utils
Imports System.ComponentModel
Imports System.Web
Imports System.Net.Mail
Imports DevExpress.XtraReports.UI
Imports DevExpress.Spreadsheet
Imports DevExpress.Export
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.Linq
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraSplashScreen
Imports Advantech.Adam

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btneTouch_parameters_update_Click(sender As Object, e As EventArgs) Handles btneTouch_parameters_update.Click
        Try

            If save_eTouch_parameters(False) Then
                Dim row_focus As Integer = gvEtouch_parameters.FocusedRowHandle
                Dim intRow As Integer = gvEtouch_parameters.TopRowIndex

                empty_eTouch_parameters()
                load_etouch_parameter_grid()

                gvEtouch_parameters.FocusedRowHandle = row_focus
                gvEtouch_parameters.TopRowIndex = intRow
            End If

        Catch ex As Exception
            Call modShared.logg("Error btneTouch_parameters_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_parameters_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btneTouch_parameters_cancel_Click(sender As Object, e As EventArgs) Handles btneTouch_parameters_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub btneTouch_parameters_delete_Click(sender As Object, e As EventArgs) Handles btneTouch_parameters_delete.Click
        Dim dr As DataRow = gvEtouch_parameters.GetFocusedDataRow()
        Dim strMsg As String = ""

        Try
            If IsNothing(dr) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(334))
                Exit Sub
            Else
                intRecord_no = dr("record_no")
                ' The record claims to exist, so, let the user be able to delete it.
                Dim intAnswer As Integer
                intAnswer = MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(334))

                If intAnswer = vbOK Then
                    strMsg = "delete from object_touch_parameters where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                    If BolProxy Then
                        objws = modShared.webservicelocal_proxy()
                    End If
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strMsg) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(334))
                    End If
                End If

                empty_eTouch_parameters()
                load_etouch_parameter_grid()
            End If

        Catch ex As Exception
            Call modShared.logg("Error btneTouch_parameters_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_parameters_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tsmie_touch_scrapreasons_Click(sender As Object, e As EventArgs) Handles tsmie_touch_scrapreasons.Click
        empty_eTouch_scrap_reasons()
        load_eTouch_scrap_reasons_list()
        tabAdmin.SelectTab(tabpeTouch_scrap_reasons)
        btneTouch_scrap_reasons_cancel.Focus()
    End Sub
    Private Sub load_eTouch_scrap_reasons_list()
        Dim objds As DataSet
        Dim objds_categories As DataSet
        Dim i As Integer

        Try
            If BolProxy Then
                objws = modShared.webservicelocal_proxy()
            End If
            objds = objws.fensavo_get_object_scrap_reason_2_2(StrCompany_id, StrCompany_key)

            If objds IsNot Nothing Then
                gceTouch_scrap_reasons.DataSource = objds.Tables(0)

                gveTouch_scrap_reasons.Columns("record_no").Visible = False
                gveTouch_scrap_reasons.Columns("company_id").Visible = False
                gveTouch_scrap_reasons.Columns("code").Caption = tlFensavo.Tl(357)
                gveTouch_scrap_reasons.Columns("description").Caption = tlFensavo.Tl(19)
                gveTouch_scrap_reasons.Columns("notes").Caption = tlFensavo.Tl(115)
                gveTouch_scrap_reasons.Columns("view_order").Caption = tlFensavo.Tl(264)
                gveTouch_scrap_reasons.Columns("scrap_text_flag").Caption = tlFensavo.Tl(739)
                gveTouch_scrap_reasons.Columns("scrap_only_as_good_qty_reduction").Caption = tlFensavo.Tl(747)
                gveTouch_scrap_reasons.Columns("scrap_reason_category").Caption = tlFensavo.Tl(332)
                gveTouch_scrap_reasons.Columns("scrap_reason_color").Caption = tlFensavo.Tl(832)
                gveTouch_scrap_reasons.Columns("adjust_materials").Caption = tlFensavo.Tl(5196)

                cmbeTouch_scrap_reasons_category.Items.Clear()
                cmbeTouch_scrap_reasons_category.Items.Add("All")
                objds_categories = objws.fensavo_get_scrap_reason_category_list(StrCompany_id, StrCompany_key)

                i = 0
                Try
                    For Each row As DataRow In objds_categories.Tables("object_scrap_reason_categories").Rows
                        Call cmbeTouch_scrap_reasons_category.Items.Add(objds_categories.Tables("object_scrap_reason_categories").Rows(i).Item("code") & " : " & objds_categories.Tables("object_scrap_reason_categories").Rows(i).Item("description"))
                        i = i + 1
                    Next
                Catch ex As Exception
                    MsgBox(tlFensavo.Tl(2188) & "[cmbeTouch_scrap_reasons_category]." & vbNewLine & tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                    disable_form("")
                End Try

                If Not load_KPI_color(cmbScrap_reason_color) Then
                    MsgBox(tlFensavo.Tl(2188) & "[cmbScrap_reason_color]." & vbNewLine & tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                    disable_form("")
                End If

                cmbScrap_reason_color.Items.Add(tlFensavo.Tl(1167))

                cmbMachine_scrap_category.SelectedIndex = -1

                gveTouch_scrap_reasons.FocusedRowHandle = 0
                btneTouch_scrap_reasons_cancel.Focus()

                intRecord_no = -1

                For Each col As GridColumn In gveTouch_scrap_reasons.Columns
                    If col.Caption = tlFensavo.Tl(357) Then
                        col.Fixed = FixedStyle.Left
                    End If
                Next

            End If
        Catch ex As Exception
            Call modShared.logg("Error loadeTouch_scrap_reasons_list, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmAdmin - loadeTouch_scrap_reasons_list", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btneTouch_scrap_reasons_cancel_Click(sender As Object, e As EventArgs) Handles btneTouch_scrap_reasons_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub
    Private Sub btneTouch_scrap_reasons_update_Click(sender As Object, e As EventArgs) Handles btneTouch_scrap_reasons_update.Click
        Try
            Dim intRow As Integer = gveTouch_scrap_reasons.FocusedRowHandle
            Dim intTopRowIndex As Integer = gveTouch_scrap_reasons.TopRowIndex

            If txteTouch_scrap_reasons.Text <> "" Then
                save_etouch_scrap_reasons(False)
                empty_eTouch_scrap_reasons()
                load_eTouch_scrap_reasons_list()
            Else
                MsgBox(tlFensavo.Tl(356), MsgBoxStyle.OkOnly, tlFensavo.Tl(334))
            End If

            gveTouch_scrap_reasons.TopRowIndex = intTopRowIndex
            gveTouch_scrap_reasons.FocusedRowHandle = intRow
        Catch ex As Exception
            Call modShared.logg("Error btneTouch_scrap_reasons_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_scrap_reasons_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub empty_eTouch_scrap_reasons()

        chkExclude_from_scrap_reporting.CheckState = CheckState.Unchecked
        txtERP_Scrap_code.Text = ""
        txteTouch_scrap_reasons.Text = ""
        txteTouch_scrap_reasons_description.Text = ""
        txteTouch_scrap_reasons_notes.Text = ""
        txteTouch_scrap_reasons_view_order.Text = ""
        cmbeTouch_scrap_reasons_category.SelectedIndex = -1
        cbxeTouch_scrap_reason_text.Checked = False
        cbxeTouch_scrap_reason_only_as_good_qty_red.Checked = False
        cbxScrap_reason_adjust_material.Checked = False
    End Sub
    Private Sub save_etouch_scrap_reasons(create_new As Boolean)

        Dim strSQL As String = ""
        Dim strAnswer As String = ""

        Dim strCode As String
        Dim strDescription As String
        Dim strNotes As String
        Dim intView_order As Integer
        Dim strCategory As String
        Dim sReasonKPIColor As String = "Automatic"
        Dim bolScrap_text_flag As Boolean
        Dim bolScrap_only_as_good_qty_red As Boolean
        Dim bolScrap_reason_adjust_material As Boolean
        Dim bolScrap_reason_exlude_from_oee As Boolean
        Dim bolExclude_from_scrap_reporting As Boolean = False

        Try
            Dim erp_scrap_code As String = Replace(Trim(txtERP_Scrap_code.Text), "'", "''")

            strCode = Replace(txteTouch_scrap_reasons.Text, "'", "''")
            strDescription = Replace(txteTouch_scrap_reasons_description.Text, "'", "''")
            strNotes = Replace(txteTouch_scrap_reasons_notes.Text, "'", "''")

            Dim strTemp As String = txteTouch_scrap_reasons_view_order.Text

            bolExclude_from_scrap_reporting = IIf(chkExclude_from_scrap_reporting.Checked = True, True, False)

            If cbxeTouch_scrap_reason_text.Checked = True Then
                bolScrap_text_flag = True
            Else
                bolScrap_text_flag = False
            End If

            If cbxeTouch_scrap_reason_only_as_good_qty_red.Checked = True Then
                bolScrap_only_as_good_qty_red = True
            Else
                bolScrap_only_as_good_qty_red = False
            End If

            If IsNumeric(strTemp) And strTemp <> "" Then
                intView_order = Int(strTemp)
            Else
                intView_order = 10
            End If

            strTemp = cmbeTouch_scrap_reasons_category.Text

            If strTemp <> "All" Then
                strCategory = get_value_in_combobox(cmbeTouch_scrap_reasons_category)
            Else
                strCategory = strTemp
            End If
            strCategory = Replace(strCategory, "'", "''")
            sReasonKPIColor = get_KPI_color(cmbScrap_reason_color)
            If sReasonKPIColor = "" Or sReasonKPIColor = tlFensavo.Tl(1167) Then
                sReasonKPIColor = "Automatic"
            End If
            sReasonKPIColor = Replace(sReasonKPIColor, "'", "''")

            bolScrap_reason_adjust_material = cbxScrap_reason_adjust_material.Checked
            bolScrap_reason_exlude_from_oee = cbxScrap_reason_exclude_from_oee.Checked

            If create_new = True Then
                strSQL = "insert into object_scrap_reason (company_id, code, description, notes, view_order, scrap_text_flag, scrap_only_as_good_qty_reduction, scrap_reason_category, scrap_reason_color, adjust_materials, exclude_from_oee, exclude_from_erp_reporting, erp_scrap_code) " & vbNewLine
                strSQL += "values ('" & StrCompany_id & "', '" & strCode & "', '" & strDescription & "', '" & strNotes & "', " & intView_order & ", '" & bolScrap_text_flag & "', '" & bolScrap_only_as_good_qty_red & "', '" & strCategory & "', '" & sReasonKPIColor & "', '" & bolScrap_reason_adjust_material.ToString & "', '" & bolScrap_reason_exlude_from_oee.ToString & "', '" & bolExclude_from_scrap_reporting.ToString & "', '" & erp_scrap_code & "')" & vbNewLine
            Else
                strSQL = "update object_scrap_reason SET " & _
                                "code = '" & strCode & "', " & _
                                "description = '" & strDescription & "', " & _
                                "notes = '" & strNotes & "', " & _
                                "view_order = " & intView_order & ", " & _
                                "scrap_text_flag = '" & bolScrap_text_flag & "', " & _
                                "scrap_only_as_good_qty_reduction = '" & bolScrap_only_as_good_qty_red & "', " & _
                                "scrap_reason_category = '" & strCategory & "', " & _
                                "scrap_reason_color = '" & sReasonKPIColor & "', " & _
                                "adjust_materials = '" & bolScrap_reason_adjust_material & "', " & _
                                "exclude_from_oee = '" & bolScrap_reason_exlude_from_oee.ToString & "', " & _
                                "exclude_from_erp_reporting = '" & bolExclude_from_scrap_reporting.ToString & "', " & _
                                "erp_scrap_code = '" & erp_scrap_code & "' WHERE record_no = " & intRecord_no
            End If

            If BolProxy Then
                objws = modShared.webservicelocal_proxy()
            End If
            strAnswer = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)
            If strAnswer <> "OK" Then
                Call modShared.error_number(strAnswer)
            Else
                Dim blresult As Boolean = objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", _
                                                                             "", _
                                                                             intRecord_no, _
                                                                             strMachine_id, _
                                                                             "UpdateScrapReasons")
                If Not blresult Then
                    Call modShared.logg("frmAdmin, save_eTouch_scrap_reasons, failed creating event indicating scrapreason-update.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            End If

        Catch ex As Exception
            Call modShared.logg("Error save_eTouch_scrap_reasons, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmAdmin - save_eTouch_scrap_reasons", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(334))
            Throw
        End Try
    End Sub
    Private Sub btneTouch_scrap_reasons_edit_Click(sender As Object, e As EventArgs) Handles btneTouch_scrap_reasons_edit.Click
        Try
            Dim dr As DataRow = gveTouch_scrap_reasons.GetFocusedDataRow()
            Dim strTempReason As String
            Dim i As Integer
            Dim intPosition As Integer
            Dim j As Integer
            Dim strTemp As String
            Dim blnTemp As Boolean
            Dim blnTemp2 As Boolean

            Dim intTopRow As Integer = gveTouch_scrap_reasons.TopRowIndex
            Dim intRow As Integer = gveTouch_scrap_reasons.FocusedRowHandle

            If IsNothing(dr) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(334))
            Else
                empty_eTouch_scrap_reasons()

                If Not IsDBNull(dr("exclude_from_erp_reporting")) Then
                    If dr("exclude_from_erp_reporting") Then
                        chkExclude_from_scrap_reporting.Checked = True
                    Else
                        chkExclude_from_scrap_reporting.Checked = False
                    End If
                Else
                    chkExclude_from_scrap_reporting.Checked = False
                End If

                If Not IsDBNull(dr("erp_scrap_code")) Then
                    txtERP_Scrap_code.Text = dr("erp_scrap_code").ToString
                End If
                If Not IsDBNull(dr("code")) Then
                    txteTouch_scrap_reasons.Text = dr("code").ToString
                End If
                If Not IsDBNull(dr("description")) Then
                    txteTouch_scrap_reasons_description.Text = dr("description").ToString
                End If
                If Not IsDBNull(dr("notes")) Then
                    txteTouch_scrap_reasons_notes.Text = dr("notes").ToString
                End If
                If Not IsDBNull(dr("view_order")) Then
                    txteTouch_scrap_reasons_view_order.Text = dr("view_order").ToString
                End If
                If Not IsDBNull(dr("scrap_text_flag")) Then
                    If dr("scrap_text_flag") Then
                        cbxeTouch_scrap_reason_text.Checked = True
                    Else
                        cbxeTouch_scrap_reason_text.Checked = False
                    End If
                Else
                    cbxeTouch_scrap_reason_text.Checked = False
                End If
                If Not IsDBNull(dr("scrap_only_as_good_qty_reduction")) Then
                    If dr("scrap_only_as_good_qty_reduction") Then
                        cbxeTouch_scrap_reason_only_as_good_qty_red.Checked = True
                    Else
                        cbxeTouch_scrap_reason_only_as_good_qty_red.Checked = False
                    End If
                Else
                    cbxeTouch_scrap_reason_only_as_good_qty_red.Checked = False
                End If
                If Not IsDBNull(dr("scrap_reason_category")) Then
                    strTempReason = Trim(dr("scrap_reason_category"))
                    i = cmbeTouch_scrap_reasons_category.Items.Count

                    If i > 0 Then
                        For j = 0 To i - 1
                            strTemp = cmbeTouch_scrap_reasons_category.Items.Item(j).ToString
                            If strTemp <> "All" Then
                                intPosition = InStr(strTemp, ":") - 1
                                strTemp = Trim(Strings.Left(strTemp, intPosition))
                                If strTemp = strTempReason Then
                                    cmbeTouch_scrap_reasons_category.SelectedIndex = j
                                    Exit For
                                End If
                            End If
                        Next j
                    End If
                End If

                If Not IsDBNull(dr("scrap_reason_color")) Then

                    strTemp = dr("scrap_reason_color")

                    If strTemp = "Automatic" Then
                        cmbScrap_reason_color.SelectedItem = tlFensavo.Tl(1167)
                    Else
                        choose_color(cmbScrap_reason_color, strTemp)
                    End If
                Else
                    cmbScrap_reason_color.SelectedItem = tlFensavo.Tl(1167)
                End If
                If Not IsDBNull(dr("adjust_materials")) Then
                    Try
                        blnTemp = dr("adjust_materials")
                    Catch ex As Exception
                        blnTemp = False
                    End Try

                Else
                    blnTemp = False
                End If
                cbxScrap_reason_adjust_material.Checked = blnTemp

                If Not IsDBNull(dr("exclude_from_oee")) Then
                    Try
                        blnTemp2 = dr("exclude_from_oee")
                    Catch ex As Exception
                        blnTemp2 = False
                    End Try

                Else
                    blnTemp2 = False
                End If
                cbxScrap_reason_exclude_from_oee.Checked = blnTemp2

                intRecord_no = dr("record_no")
                gveTouch_scrap_reasons.FocusedRowHandle = 0
            End If

            gveTouch_scrap_reasons.TopRowIndex = intTopRow
            gveTouch_scrap_reasons.FocusedRowHandle = intRow

        Catch ex As Exception
            Call modShared.logg("Error btneTouch_scrap_reasons_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(334))
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_scrap_reasons_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btneTouch_scrap_reasons_delete_Click(sender As Object, e As EventArgs) Handles btneTouch_scrap_reasons_delete.Click
        Dim dr As DataRow
        Dim strMsg As String = ""

        Dim intTopRow As Integer = gveTouch_scrap_reasons.TopRowIndex
        Dim intRow As Integer = gveTouch_scrap_reasons.FocusedRowHandle

        Try
            If gveTouch_scrap_reasons.SelectedRowsCount > 0 Then
                dr = gveTouch_scrap_reasons.GetDataRow(gveTouch_scrap_reasons.FocusedRowHandle)
            End If

            If IsNothing(dr) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(334))
            Else
                intRecord_no = dr("record_no")
                ' The record claims to exist, so, let the user be able to delete it.
                Dim intAnswer As Integer
                intAnswer = MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(334))

                If intAnswer = vbOK Then
                    strMsg = "delete from object_scrap_reason where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                    If BolProxy Then
                        objws = modShared.webservicelocal_proxy()
                    End If
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strMsg) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(334))
                    Else
                        Dim blresult As Boolean = objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", _
                                                                                 "", _
                                                                                 intRecord_no, _
                                                                                 strMachine_id, _
                                                                                 "UpdateScrapReasons")
                        If Not blresult Then
                            Call modShared.logg("frmAdmin, save_eTouch_scrap_reasons, failed creating event indicating scrapreason-update.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End If
                    End If
                End If

                empty_eTouch_scrap_reasons()
                load_eTouch_scrap_reasons_list()
            End If

            gveTouch_scrap_reasons.TopRowIndex = intTopRow
            gveTouch_scrap_reasons.FocusedRowHandle = intRow

        Catch ex As Exception
            Call modShared.logg("Error btneTouch_scrap_reasons_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_scrap_reasons_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
End Class
