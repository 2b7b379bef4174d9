Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Deployment.Application
Imports DevExpress.XtraWaitForm
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraTreeList
Imports System.ServiceProcess
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Resources
Imports Newtonsoft.Json
Imports OpcLabs.EasyOpc.UA.Infrastructure.Internal
Imports Google.Apis.Gmail.v1.Data
Imports System.Math
Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    '#79
    Private Sub btnStopreason_delete_Click(sender As Object, e As EventArgs) Handles btnStopreason_delete.Click
        Dim drTmp As DataRow = GvStop_reasons.GetFocusedDataRow()

        Dim strMessage As String = ""

        Try

            If IsNothing(drTmp) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(423))

                Exit Sub

            End If

            Dim intHandle As Integer = GvStop_reasons.FocusedRowHandle
            Dim intTopHandle As Integer = GvStop_reasons.TopRowIndex

            intRecord_no = drTmp("record_no")

            If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(423)) = MsgBoxResult.Ok Then
                strMessage = "delete from object_stop_reasons where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                If bolProxy Then objws = webservicelocal_proxy()
                If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strMessage) <> "OK" Then
                    MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(334))

                'Create event
                ElseIf Not objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "", -1, "", "UpdateStopReasons ") Then
                    logg("frmAdmin, UpdateStopReasons, failed creating event indicating stopreasons_parameter-update for machine [" & strMachine_id & "]")
                End If
            End If

            empty_stopreason()
            Me.DataManager.loadData(clsData.enmDataType.StopReason, True)
            load_stop_reason_grid()

            GvStop_reasons.FocusedRowHandle = intHandle
            gvStop_reasons.TopRowIndex = intTopHandle
        Catch ex As Exception
            logg("Error btnStopreason_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStopreason_delete_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    '#80
    Private Sub btnStopreason_save_Click(sender As Object, e As EventArgs) Handles btnStopreason_save.Click
     Try

            If Not txtStopreason_description.Text = "" And IsNumeric(txtStopreason_scrap_percentage.Text) And Not txtStopreason_stopreason.Text = "" And
             IsNumeric(txtStopreason_stop_code_reuse_time.Text) And Not cmbStopreason_code_type.Text = "" And
                Not cmbStopreason_group.Text = "" And IsNumeric(txtStopreason_vieworder.Text) Then
                If cbxStopreason_log_book.Checked = True And cmbStopreason_log_book_category.Text = "" Then
                    MsgBox(tlFensavo.Tl(743), , tlFensavo.Tl(423))
                    Exit Sub
                End If

                Dim intHandle As Integer = GvStop_reasons.FocusedRowHandle
                Dim intTopHandle As Integer = GvStop_reasons.TopRowIndex

                If save_stopreason(True) Then
                    empty_stopreason()
                    Me.DataManager.loadData(clsData.enmDataType.StopReason, True)
                    load_stop_reason_grid()
                    
                    GvStop_reasons.FocusedRowHandle = intHandle
                    gvStop_reasons.TopRowIndex = intTopHandle
                End If

            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(423))
            End If

        Catch ex As Exception
            logg("Error btnStopreason_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStopreason_save_Click")
            bugsnagClient.Notify(ex)
         
        Finally
            load_cmb_reset_codes(cmbStopreason_reset_code)
        End Try
    End Sub
    '#81
    Private Sub btnStopreason_cancel_Click(sender As Object, e As EventArgs) Handles btnStopreason_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub
    '#82
    Private Sub save_stopreason_group(create_new As Boolean)
        Dim strMessage As String = ""
        Dim strErrNm As String = ""

        Try
            Dim strDescription As String = Replace(txtStopreason_group_description.Text, "'", "''")
            Dim strNote As String = Replace(txtStopreason_group_note.Text, "'", "''")
            Dim strCode As String = Replace(txtStopreason_group_id.Text, "'", "''")
            Dim transaction_code_order As Integer
            If IsNumeric(txtStopreason_group_code_order.Text) Then
                transaction_code_order = txtStopreason_group_code_order.Text
            Else
                transaction_code_order = 0
            End If

            Dim view_order_statistics As Integer
            If IsNumeric(txtStopreason_group_view_order_statstics.Text) Then
                view_order_statistics = txtStopreason_group_view_order_statstics.Text

            Else
                view_order_statistics = 0
            End If

            Dim color As String
            If cmbStopreason_group_color.SelectedIndex <> -1 Then
                Try
                    color = Replace(CType(cmbStopreason_group_color.SelectedItem, TextToValue).value, "'", "''")
                Catch ex As Exception
                    color = "Automatic"
                End Try

            Else
                color = "Automatic"
            End If

            Dim userLevel As Integer = 0
            Try
                userLevel = Convert.ToInt32(seStopReasonGroupUserLevel.Value)
            Catch ex As Exception
                userLevel = 0
            End Try
            If create_new = True Then
                strMessage = "insert into object_stop_reason_groups (company_id, code, description, notes, code_order, view_order_statistics, stop_group_color, user_level) " &
                    "values ('" & StrCompany_id & "', '" & strCode & "', '" & strDescription & "', '" & strNote & "', " & transaction_code_order & ", " & view_order_statistics & ", '" & color & "', " & userLevel & ")"

            Else
                strMessage = "update object_stop_reason_groups SET  code = '" & strCode & "', description = '" & strDescription & "', notes = '" & strNote &
                    "', code_order = " & transaction_code_order & ", view_order_statistics = " & view_order_statistics & ", stop_group_color = '" & color & "', user_level = " & userLevel & " WHERE record_no = " & intRecord_no

            End If
            If bolProxy Then objws = webservicelocal_proxy()

            strErrNm = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strMessage)

            If strErrNm <> "OK" Then
                error_number(strErrNm)
                Exit Sub
            End If

            'Create event
            If Not objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "", -1, "", "UpdateStopReasonGroup ") Then
                logg("frmAdmin, UpdateStopReasonGroup, failed creating event indicating stopreasons_parameter-update for stop reason group ")
            End If
        Catch ex As Exception
            logg("Error save_stopreason_group, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_stopreason_group")
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(199))
            Throw
        End Try
    End Sub
    '#83
    Private Sub empty_stopreason_group()
        txtStopreason_group_description.Text = ""
        txtStopreason_group_id.Text = ""
        txtStopreason_group_note.Text = ""
        txtStopreason_group_code_order.Text = ""
        txtStopreason_group_view_order_statstics.Text = ""
        If cmbStopreason_group_color.Properties.Items.Count > 0 Then cmbStopreason_group_color.SelectedIndex = 0
        seStopReasonGroupUserLevel.Value = 0
    End Sub
    '#84
    Private Sub load_stopreason_group()
        Try

            If bolProxy Then objws = webservicelocal_proxy()

            Dim objds As DataSet = Me.DataManager.loadSynchronusData(New clsDataDescriptor(clsData.enmDataType.StopReasonGroup, True))

            If Not objds Is Nothing Then
                dgvStopreason_group.DataSource = objds.Tables(0)
                dgvStopreason_group.Columns("record_no").Visible = False
                dgvStopreason_group.Columns("company_id").Visible = False
                dgvStopreason_group.Columns("code").HeaderText = tlFensavo.Tl(199)
                dgvStopreason_group.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvStopreason_group.Columns("notes").HeaderText = tlFensavo.Tl(115)
                dgvStopreason_group.Columns("code_order").HeaderText = tlFensavo.Tl(264)
                dgvStopreason_group.Columns("view_order_statistics").HeaderText = tlFensavo.Tl(1598)
                dgvStopreason_group.Columns("stop_group_color").HeaderText = tlFensavo.Tl(832)
                dgvStopreason_group.Columns("user_level").HeaderText = tlFensavo.Tl(239)
                dgvStopreason_group.CurrentCell = Nothing
                btnStopreason_group_cancel.Focus()
                intRecord_no = -1
            End If

            cmbStopreason_group_color.Properties.Items.Clear()
            load_KPI_color(cmbStopreason_group_color, True, True, False)

        Catch ex As Exception
            logg("Error load_stopreason_group, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_stopreason_group")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    '#85
    Private Sub tsmiBasic_stop_reason_groups_Click(sender As Object, e As EventArgs) Handles tsmiBasic_stop_reason_groups.Click
        empty_stopreason_group()
        load_stopreason_group()
        tabAdmin.SelectTab(tabpStopreason_group)
    End Sub
    '#86
    Private Sub btnStopreason_group_edit_Click(sender As Object, e As EventArgs) Handles btnStopreason_group_edit.Click
        Dim drTmp As DataGridViewRow = dgvStopreason_group.CurrentRow

        Try
            If IsNothing(drTmp) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(199))

                Exit Sub

            Else
                empty_stopreason_group()
                If Not IsDBNull(drTmp.Cells("description").Value) Then txtStopreason_group_description.Text = Trim(drTmp.Cells("description").Value)
                If Not IsDBNull(drTmp.Cells("notes").Value) Then txtStopreason_group_note.Text = Trim(drTmp.Cells("notes").Value)

                If Not IsDBNull(drTmp.Cells("code").Value) Then txtStopreason_group_id.Text = Trim(drTmp.Cells("code").Value)
                If Not IsDBNull(drTmp.Cells("code_order").Value) Then txtStopreason_group_code_order.Text = Trim(drTmp.Cells("code_order").Value)

                If Not IsDBNull(drTmp.Cells("view_order_statistics").Value) Then
                    txtStopreason_group_view_order_statstics.Text = Trim(drTmp.Cells("view_order_statistics").Value)
                Else
                    txtStopreason_group_view_order_statstics.Text = 0
                End If

                Try
                    cmbStopreason_group_color.SelectedItem = IIf(IsDBNull(drTmp.Cells("stop_group_color").Value), "Automatic", drTmp.Cells("stop_group_color").Value)
                Catch ex As Exception
                    cmbStopreason_group_color.SelectedIndex = 0
                End Try

                Try
                    seStopReasonGroupUserLevel.Value = IIf(IsDBNull(drTmp.Cells("user_level").Value), 0, drTmp.Cells("user_level").Value)
                Catch ex As Exception
                    seStopReasonGroupUserLevel.Value = 0
                End Try

                intRecord_no = drTmp.Cells("record_no").Value
                dgvStopreason_group.CurrentCell = Nothing

            End If

        Catch ex As Exception
            logg("Error btnStopreason_group_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(199))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStopreason_group_edit_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    '#87
    Private Sub btnStopreason_group_delete_Click(sender As Object, e As EventArgs) Handles btnStopreason_group_delete.Click
        Dim drTmp As DataGridViewRow = dgvStopreason_group.CurrentRow
        Dim strMessage As String = ""

        Try

            If IsNothing(drTmp) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(199))

                Exit Sub

            End If

            intRecord_no = drTmp.Cells("record_no").Value

            If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(199)) = MsgBoxResult.Ok Then
                strMessage = "delete from object_stop_reason_groups where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                If bolProxy Then objws = webservicelocal_proxy()
                If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strMessage) <> "OK" Then
                    MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(199))

                'Create event
                ElseIf Not objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "", -1, "", "UpdateStopReasonGroup ") Then
                    logg("frmAdmin, UpdateStopReasonGroup, failed creating event indicating stopreasons_parameter-update for stop reason group ")
                End If
            End If

            empty_stopreason_group()
            load_stopreason_group()

        Catch ex As Exception
            logg("Error btnStopreason_group_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStopreason_group_delete_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    '#88
    Private Sub btnStopreason_group_save_Click(sender As Object, e As EventArgs) Handles btnStopreason_group_save.Click
        Try
            If Not txtStopreason_group_description.Text = "" And Not txtStopreason_group_id.Text = "" Then
                save_stopreason_group(True)
                empty_stopreason_group()
                load_stopreason_group()
            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(199))
            End If

        Catch ex As Exception
            logg("Error btnStopreason_group_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStopreason_group_save_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    '#89
    Private Sub btnStopreason_group_cancel_Click(sender As Object, e As EventArgs) Handles btnStopreason_group_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub
    '#90
    Private Sub btnStopreason_group_update_Click(sender As Object, e As EventArgs) Handles btnStopreason_group_update.Click
        Try
            If Not txtStopreason_group_description.Text = "" And Not txtStopreason_group_id.Text = "" Then
                save_stopreason_group(False)
                empty_stopreason_group()
                load_stopreason_group()
            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(199))
            End If

        Catch ex As Exception
            logg("Error btnStopreason_group_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStopreason_group_update_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

#Region " web pages "
    '#111
    Private Sub empty_security_per_site_web()
        txtSecurity_site_web_note.Text = ""
        txtSecurity_site_web_sec_level.Text = ""
        cmbSecurity_site_web_page_name.SelectedIndex = -1
    End Sub
    '#112
    Private Sub load_security_per_site_web()
        Try
            Dim index As Integer = 0
            Dim pos As Integer
            If bolProxy Then objws = webservicelocal_proxy()

            Dim objds As DataSet = objws.fensavo_web_security_per_site(StrCompany_id, StrCompany_key)

            If Not objds Is Nothing Then

                dgvSecurity_site_web.DataSource = objds.Tables(0)
                dgvSecurity_site_web.Columns("record_no").Visible = False
                dgvSecurity_site_web.Columns("company_id").Visible = False
                dgvSecurity_site_web.Columns("page_name").HeaderText = tlFensavo.Tl(238)
                dgvSecurity_site_web.Columns("security_level").HeaderText = tlFensavo.Tl(239)
                dgvSecurity_site_web.Columns("notes").HeaderText = tlFensavo.Tl(115)

                dgvSecurity_site_web.CurrentCell = Nothing
                dgvSecurity_site_web.Focus()
                intRecord_no = -1

                cmbSecurity_site_web_page_name.Items.Clear()

                If bolProxy Then objws = webservicelocal_proxy()
                Dim dscmb As DataSet = objws.fensavo_web_security_page_name(StrCompany_id, StrCompany_key)

                For Each row As DataRow In dscmb.Tables("object_page_name").Rows
                    pos = dscmb.Tables("object_page_name").Rows(index)("description")
                    cmbSecurity_site_web_page_name.Items.Add(dscmb.Tables("object_page_name").Rows(index)("code") & " : " & tlFensavo.Tl(pos))
                    index += 1
                Next
            End If

        Catch ex As Exception
            logg("Error load_security_per_site_web, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_security_per_site_web")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    '#113
    Private Sub save_security_per_site_web(create_new As Boolean)
        Dim strMessage As String = ""
        Dim strErrNm As String = ""
        Try
            Dim intSec As Integer = txtSecurity_site_web_sec_level.Text

            If intSec > 0 And intSec < 10 Then
                Dim strPage_name As String = cmbSecurity_site_web_page_name.Text
                Dim pos As Integer = InStr(strPage_name, ":") - 1
                Dim page_name As String = Replace(Trim(Strings.Left(strPage_name, pos)), "'", "''")
                Dim note As String = Replace(txtSecurity_site_web_note.Text, "'", "''")

                If create_new = True Then
                    strMessage = "insert into object_page_security (company_id, page_name, security_level, notes) " &
                "values ('" & StrCompany_id & "', '" & page_name & "', " & intSec & ", '" & note & "')"
                Else
                    strMessage = "update object_page_security SET page_name = '" & page_name & "', security_level = " & intSec & ", notes = '" &
                    note & "' WHERE record_no = " & intRecord_no
                End If

                strErrNm = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strMessage)

                If strErrNm <> "OK" Then
                    error_number(strErrNm)
                End If
            Else
                MsgBox(tlFensavo.Tl(318), MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
            End If

        Catch ex As Exception
            logg("Error save_security_per_site_web, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(240))
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_security_per_site_web")
            bugsnagClient.Notify(ex)
            Throw
        End Try
    End Sub
    '#114
    Private Sub tsmiBasic_security_per_site_web_Click(sender As Object, e As EventArgs) Handles tsmiBasic_security_per_site_web.Click
        empty_security_per_site_web()
        load_security_per_site_web()
        tabAdmin.SelectTab(tabpSecurity_site_web)
        lblSecurity_site_web.Text = tlFensavo.Tl(5137)
    End Sub
#End Region

End Class
