Imports dratenex.modShared
Imports System.ComponentModel
Imports dratenex.clsTranslation
Imports DevExpress.XtraEditors
Imports dratenex.modTranslation
Imports DevExpress.Utils
Imports System.Data.OleDb
Imports System.IO
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports dratenex.modConfig
Imports DevExpress.Charts.Native
Imports DevExpress.XtraRichEdit.Fields.Expression
Imports DevExpress.XtraRichEdit.Model
Imports System.Net.Mail
Imports eltevik.dorvario
Imports eltevik.eltevik
Imports DevExpress.XtraPivotGrid.PDF.Native
Imports dratenex.classAdmin
Imports System.Security.Cryptography
Imports dotnetCHARTING
Imports DevExpress.Images
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit.Fields
Imports System.Runtime.Remoting.Messaging
Imports dratenex.modTest
Imports Bugsnag
Imports System.Net.Http
Imports MQTTnet.Client
Imports MQTTnet
Imports MQTTnet.Server
Imports System.Data.SqlClient
Imports DevExpress.Emf
Imports dratenex.classFileDirectory
Imports dratenex.CLSExcel

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnMachine_priority_edit_Click(sender As Object, e As EventArgs) Handles btnMachine_priority_edit.Click
        ' EDIT the selected record of the grid
        Dim row As DataGridViewRow
        row = dgvMachine_priority.CurrentRow
        Try
            load_machine_priority_image()
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(702))
                ' Please select a record to edit!
            Else
                intRecord_no = row.Cells("record_no").Value
                If Not IsDBNull(row.Cells("code").Value) Then txtMachine_priority_code.Text = row.Cells("code").Value Else txtMachine_priority_code.Text = ""
                If Not IsDBNull(row.Cells("description").Value) Then txtMachine_priority_description.Text = row.Cells("description").Value Else txtMachine_priority_description.Text = ""
                If Not IsDBNull(row.Cells("symbol").Value) Then
                    Dim selectImage As String = row.Cells("symbol").Value
                    cmbPriority.SelectedItem = selectImage
                End If
                dgvMachine_priority.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnMachine_priority_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(702))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnMachine_priority_edit_Click", BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnMachine_priority_delete_Click(sender As Object, e As EventArgs) Handles btnMachine_priority_delete.Click
        Dim row As DataGridViewRow
        row = dgvMachine_priority.CurrentRow
        Dim strSQL As String = ""
        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(702))
                'Please select a record to delete!
            Else
                intRecord_no = row.Cells("record_no").Value
                If MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(702)) = vbOK Then
                    ' Confirm the selected record is to be deleted.
                    strSQL = "delete from object_machine_priority where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL) <> "OK" Then
                        ' a problem accured in the service
                        MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(702))
                        'The command could not be performed by the server.
                    End If
                End If
                empty_machine_priority()
                load_machine_priority()
            End If
        Catch ex As Exception
            logg("Error btnMachine_priority_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnMachine_priority_delete_Click", BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnMachine_priority_save_Click(sender As Object, e As EventArgs) Handles btnMachine_priority_save.Click
        ' Create a new priority or update an existing priority
        Try
            If txtMachine_priority_code.Text <> "" And IsNumeric(txtMachine_priority_code.Text) And txtMachine_priority_description.Text <> "" And cmbPriority.Text <> "" Then
                save_machine_priority(True)
                empty_machine_priority()
                load_machine_priority()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(702))
            End If
        Catch ex As Exception
            logg("Error btnMachine_priority_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnMachine_priority_save_Click", BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub load_attention_slide_types(combo_box As ComboBox)
        Dim dsAttention_types As New DataSet
        Dim i As Integer = 0
        Try
            dsAttention_types = objws.fensavo_get_attention_slide_type_list_3_0_N(StrCompany_id, StrCompany_key)
            If ds_is_valid(dsAttention_types) Then export_ds(dsAttention_types, 10, False) Else logg("load_attention_slide_types : ds was not valid after ws-call ...")
            combo_box.Items.Clear()
            For Each row As DataRow In dsAttention_types.Tables("object_attention_slide_types").Rows
                If dsAttention_types.Tables("object_attention_slide_types").Rows(i)("slide_type_id") < 19 Then combo_box.Items.Add(dsAttention_types.Tables("object_attention_slide_types").Rows(i)("slide_type_id") & " : " & dsAttention_types.Tables("object_attention_slide_types").Rows(i)("slide_type_description"))
                i = i + 1
            Next
        Catch ex As Exception
            logg("Errors occurred in load_attention_slide_types, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_attention_slide_types", BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

#Region "attention slides"

    Private Sub load_attention_slides()
        Dim dsSlides As New DataSet
        Try
            dsSlides = objws.fensavo_get_attention_slides_list_3_0_N(StrCompany_id, StrCompany_key)
            If ds_is_valid(dsSlides) Then logg("dsSlides.rowcount : " & dsSlides.Tables(0).Rows.Count) Else logg("load_attention_slides : ds was NOT valid ...")
            If ds_is_valid(dsSlides) Then
                Dim dvSlides As New DataView(dsSlides.Tables(0), "slide_type_id < 19", "slide_id Asc", DataViewRowState.CurrentRows)
                dgvAttention_slides.DataSource = dvSlides
                dgvAttention_slides.Columns("record_no").Visible = False
                dgvAttention_slides.Columns("company_id").Visible = False
                dgvAttention_slides.Columns("slide_type_id").HeaderText = tlFensavo.Tl(371)
                ' Type
                dgvAttention_slides.Columns("slide_id").HeaderText = tlFensavo.Tl(373)
                ' Slide ID
                dgvAttention_slides.Columns("slide_content").HeaderText = tlFensavo.Tl(374)
                ' Slide Content
                dgvAttention_slides.Columns("heading").HeaderText = tlFensavo.Tl(39)
                ' Slide Heading
                dgvAttention_slides.Columns("description").HeaderText = tlFensavo.Tl(19)
                ' Description
                dgvAttention_slides.Columns("KPI1").HeaderText = tlFensavo.Tl(761) & " 1"
                dgvAttention_slides.Columns("KPI2").HeaderText = tlFensavo.Tl(761) & " 2"
                dgvAttention_slides.Columns("KPI3").HeaderText = tlFensavo.Tl(761) & " 3"
                dgvAttention_slides.Columns("KPI4").HeaderText = tlFensavo.Tl(761) & " 4"
                dgvAttention_slides.Columns("backdrop").HeaderText = tlFensavo.Tl(1610)
                ' Backdrop
                dgvAttention_slides.Columns("backdropsize_height").HeaderText = tlFensavo.Tl(1611)
                ' Backdrop-height
                dgvAttention_slides.Columns("backdropsize_width").HeaderText = tlFensavo.Tl(1612)
                ' Backdrop-width
                dgvAttention_slides.Columns("name").HeaderText = tlFensavo.Tl(149)
                ' Name
                load_attention_slide_types(cmbAttention_slides_slide_type)
                lblAttention_slides_slide_id.Visible = False
                txtAttention_slides_slide_id.Visible = False
                lblAttention_slides_slide_content.Visible = False
                cmbAttention_slides_text_dep.Visible = False
                lblAttention_slides_slide_heading.Visible = False
                txtAttention_slides_slide_heading.Visible = False
                lblAttention_slides_slide_description.Visible = False
                txtAttention_slides_slide_description.Visible = False
                lblAttention_slides_KPI1.Visible = False
                lblAttention_slides_KPI2.Visible = False
                lblAttention_slides_KPI3.Visible = False
                lblAttention_slides_KPI4.Visible = False
                cmbAttention_slides_KPI1.Visible = False
                cmbAttention_slides_KPI2.Visible = False
                cmbAttention_slides_KPI3.Visible = False
                cmbAttention_slides_KPI4.Visible = False
                lblAttention_slides_backdrop.Visible = False
                txtAttention_slides_backdrop.Visible = False
                lblAttention_slides_backdropsize_height.Visible = False
                txtAttention_slides_backdropsize_height.Visible = False
                lblAttention_slides_backdropsize_width.Visible = False
                txtAttention_slides_backdropsize_width.Visible = False
                btnAttention_slides_backdrop_path.Visible = False
                dgvAttention_text.CurrentCell = Nothing
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_attention_slides, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_attention_slide_types", BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub empty_attention_slides()
        cmbAttention_slides_DB_backgrounds.Visible = False
        cmbAttention_slides_slide_type.Enabled = True
        cmbAttention_slides_text_dep.SelectedIndex = -1
        lblAttention_slides_slide_id.Visible = False
        txtAttention_slides_slide_id.Visible = False
        txtAttention_slides_slide_id.Text = ""
        lblAttention_slides_slide_content.Visible = False
        cmbAttention_slides_text_dep.Visible = False
        lblAttention_slides_slide_heading.Visible = False
        txtAttention_slides_slide_heading.Visible = False
        lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39)
        ' Slide Heading
        txtAttention_slides_slide_heading.MaxLength = 50
        txtAttention_slides_slide_heading.Text = ""
        lblAttention_slides_slide_description.Visible = False
        txtAttention_slides_slide_description.Visible = False
        txtAttention_slides_slide_description.Text = ""
        lblAttention_slides_backdrop.Visible = False
        txtAttention_slides_backdrop.Visible = False
        txtAttention_slides_backdrop.Text = ""
        lblAttention_slides_backdropsize_height.Visible = False
        txtAttention_slides_backdropsize_height.Visible = False
        txtAttention_slides_backdropsize_height.Text = ""
        lblAttention_slides_backdropsize_width.Visible = False
        txtAttention_slides_backdropsize_width.Visible = False
        txtAttention_slides_backdropsize_width.Text = ""
        btnAttention_slides_backdrop_path.Visible = False
    End Sub
    Private Sub save_attention_slides(create_new As Boolean)
        Dim strSQL As String = ""
        Dim strResult As String = ""
        Dim intSlide_type_ID As Integer
        Dim intSlide_id As Integer
        Dim strSlide_content As String
        Dim strSlide_heading As String
        Dim strSlide_description As String
        Dim strKPI1 As String
        Dim strKPI2 As String
        Dim strKPI3 As String
        Dim strKPI4 As String
        Dim backdrop_path As String = ""
        Dim backdropsize_height As Integer = 0
        Dim backdropsize_width As Integer = 0

        Try
            intSlide_type_ID = get_value_in_combobox(cmbAttention_slides_slide_type)
            If intSlide_type_ID <> 4 Then intSlide_id = CInt(txtAttention_slides_slide_id.Text) Else intSlide_id = get_value_in_combobox(cmbAttention_slides_text_dep)
            If intSlide_type_ID <> 6 And intSlide_type_ID <> 11 Then strSlide_content = get_value_in_combobox(cmbAttention_slides_text_dep) Else strSlide_content = ""
            If intSlide_type_ID = 7 Then
                strKPI1 = get_value_in_combobox(cmbAttention_slides_KPI1)
                strKPI2 = get_value_in_combobox(cmbAttention_slides_KPI2)
                strKPI3 = get_value_in_combobox(cmbAttention_slides_KPI3)
                strKPI4 = get_value_in_combobox(cmbAttention_slides_KPI4)
            Else
                strKPI1 = ""
                strKPI2 = ""
                strKPI3 = ""
                strKPI4 = ""
            End If
            If intSlide_type_ID = 11 Then
                backdrop_path = divide(cmbAttention_slides_DB_backgrounds.Text, ":")(0)
                If IsNumeric(txtAttention_slides_backdropsize_height.Text) Then backdropsize_height = txtAttention_slides_backdropsize_height.Text Else backdropsize_height = 0
                If IsNumeric(txtAttention_slides_backdropsize_width.Text) Then backdropsize_width = txtAttention_slides_backdropsize_width.Text Else backdropsize_width = 0
            End If
            strSlide_heading = Replace(txtAttention_slides_slide_heading.Text, "'", "''")
            strSlide_description = Replace(txtAttention_slides_slide_description.Text, "'", "''")
            strSlide_content = Replace(strSlide_content, "'", "''")
            strKPI1 = Replace(strKPI1, "'", "''")
            strKPI2 = Replace(strKPI2, "'", "''")
            strKPI3 = Replace(strKPI3, "'", "''")
            strKPI4 = Replace(strKPI4, "'", "''")
            backdrop_path = Replace(backdrop_path, "'", "''")
            If create_new Then
                strSQL = "insert into object_attention_slides (company_id, slide_id, slide_type_id, slide_content, heading, description, KPI1, KPI2, KPI3, KPI4, backdrop, backdropsize_height, backdropsize_width) values ('" & StrCompany_id & "'," & intSlide_id & " ," & intSlide_type_ID & " , '" & strSlide_content & "', '" & strSlide_heading & "', '" & strSlide_description & "', '" & strKPI1 & "', '" & strKPI2 & "' ,'" & strKPI3 & "' ,'" & strKPI4 & "', '" & backdrop_path & "', " & backdropsize_height & ", " & backdropsize_width & ")"
            Else
                strSQL = "update object_attention_slides set slide_id = " & intSlide_id & ",slide_type_id = " & intSlide_type_ID & ", slide_content = '" & strSlide_content & "', heading = '" & strSlide_heading & "', description = '" & strSlide_description & "', KPI1 = '" & strKPI1 & "', KPI2 = '" & strKPI2 & "', KPI3 = '" & strKPI3 & "', KPI4 = '" & strKPI4 & "', backdrop = '" & backdrop_path & "', backdropsize_height = " & backdropsize_height & ", backdropsize_width = " & backdropsize_width & " WHERE record_no = " & intRecord_no
            End If
            strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)
            If strResult <> "OK" Then error_number(strResult)
        Catch ex As Exception
            logg("Error save_attention_slides, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(363))
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_attention_slides", BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
            Throw
        End Try
    End Sub

    Private Sub btnAttention_slides_update_Click(sender As Object, e As EventArgs) Handles btnAttention_slides_update.Click
        Try
            If intAttention_type = 6 Then
                If cmbAttention_slides_slide_type.Text <> "" Then
                    save_attention_slides(False)
                    empty_attention_slides()
                    load_attention_slides()
                Else
                    MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(363))
                End If
            Else
                If intAttention_type = 11 Then
                    If cmbAttention_slides_slide_type.Text <> "" Then
                        save_attention_slides(False)
                        empty_attention_slides()
                        load_attention_slides()
                    Else
                        MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(363))
                    End If
                Else
                    If cmbAttention_slides_slide_type.Text <> "" Then
                        save_attention_slides(False)
                        empty_attention_slides()
                        load_attention_slides()
                    Else
                        MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(363))
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Error btnAttention_slides_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_slides_update_Click", BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub tsmiAttention_slides_Click(sender As Object, e As EventArgs) Handles tsmiAttention_slides.Click
        intAttention_type = -1
        empty_attention_slides()
        load_attention_slides()
        lblAttention_slides_KPI1.Visible = False
        lblAttention_slides_KPI2.Visible = False
        lblAttention_slides_KPI3.Visible = False
        lblAttention_slides_KPI4.Visible = False
        cmbAttention_slides_KPI1.Visible = False
        cmbAttention_slides_KPI2.Visible = False
        cmbAttention_slides_KPI3.Visible = False
        cmbAttention_slides_KPI4.Visible = False
        tabAdmin.SelectTab(tabpAttention_slide)
    End Sub
    Private Sub btnAttention_slides_edit_Click(sender As Object, e As EventArgs) Handles btnAttention_slides_edit.Click
        Dim row As DataGridViewRow
        row = dgvAttention_slides.CurrentRow
        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(363))
                ' Please select a record to edit!
            Else
                empty_attention_slides()
                load_attention_slide_types(cmbAttention_slides_slide_type)
                cmbAttention_slides_slide_type.Enabled = False
                Dim strSlide_type_ID As String
                Dim strSlide_content As String

                If Not IsDBNull(row.Cells("slide_type_id").Value) Then
                    strSlide_type_ID = row.Cells("slide_type_id").Value.ToString
                    choose_value_in_combobox(cmbAttention_slides_slide_type, strSlide_type_ID)
                End If
                If Not IsDBNull(row.Cells("slide_id").Value) Then txtAttention_slides_slide_id.Text = row.Cells("slide_id").Value
                strSlide_content = row.Cells("slide_content").Value
                intAttention_type = row.Cells("slide_type_id").Value
                Select Case intAttention_type
                    Case 1
                        ' Text - mid screen
                        get_department_list(1, cmbAttention_slides_text_dep)
                        choose_value_in_combobox(cmbAttention_slides_text_dep, strSlide_content)
                    Case 2
                        ' Text - small screen
                        get_department_list(2, cmbAttention_slides_text_dep)
                        choose_value_in_combobox(cmbAttention_slides_text_dep, strSlide_content)
                    Case 3
                        ' Text - slide screen
                        get_department_list(3, cmbAttention_slides_text_dep)
                        choose_value_in_combobox(cmbAttention_slides_text_dep, strSlide_content)
                    Case 4
                        ' Text icon small left
                        get_attention_text(cmbAttention_slides_text_dep)
                        choose_value_in_combobox(cmbAttention_slides_text_dep, strSlide_content)
                    Case 5
                        ' Text icon big right
                        get_department_list(1, cmbAttention_slides_text_dep)
                        choose_value_in_combobox(cmbAttention_slides_text_dep, strSlide_content)
                    Case 7
                        ' Event
                        choose_value_in_combobox(cmbAttention_slides_text_dep, strSlide_content)
                        If Not IsDBNull(row.Cells("KPI1").Value) Then choose_value_in_combobox(cmbAttention_slides_KPI1, row.Cells("KPI1").Value)
                        If Not IsDBNull(row.Cells("KPI2").Value) Then choose_value_in_combobox(cmbAttention_slides_KPI2, row.Cells("KPI2").Value)
                        If Not IsDBNull(row.Cells("KPI3").Value) Then choose_value_in_combobox(cmbAttention_slides_KPI3, row.Cells("KPI3").Value)
                        If Not IsDBNull(row.Cells("KPI4").Value) Then choose_value_in_combobox(cmbAttention_slides_KPI4, row.Cells("KPI4").Value)
                    Case 8
                        ' Text - mid screen WIDE
                        get_department_list(1, cmbAttention_slides_text_dep)
                        choose_value_in_combobox(cmbAttention_slides_text_dep, strSlide_content)
                    Case 9
                        ' Text - small screen tall
                        get_department_list(2, cmbAttention_slides_text_dep)
                        choose_value_in_combobox(cmbAttention_slides_text_dep, strSlide_content)
                    Case 10
                        ' Text - slide screen tall
                        get_department_list(3, cmbAttention_slides_text_dep)
                        choose_value_in_combobox(cmbAttention_slides_text_dep, strSlide_content)
                    Case 11
                        ' Text icon on DB backdrop
                        If Not IsNumeric(row.Cells("backdrop").Value) And row.Cells("backdrop").Value <> "" Then
                            'only pick up names not the old path-information
                            MsgBox(tlFensavo.Tl(3167), vbInformation, "Fensavo - Admin")
                            'No indication of any specific background has been done - please choose one from Fensavo or one that has been uploaded yourself.
                        Else
                            select_value_in_combobox(cmbAttention_slides_DB_backgrounds, divide(row.Cells("backdrop").Value, ":")(0))
                        End If
                        If Not IsDBNull(row.Cells("backdropsize_height").Value) Then txtAttention_slides_backdropsize_height.Text = row.Cells("backdropsize_height").Value
                        If Not IsDBNull(row.Cells("backdropsize_width").Value) Then txtAttention_slides_backdropsize_width.Text = row.Cells("backdropsize_width").Value
                End Select
                If Not IsDBNull(row.Cells("heading").Value) Then txtAttention_slides_slide_heading.Text = Trim(row.Cells("heading").Value)
                If Not IsDBNull(row.Cells("description").Value) Then txtAttention_slides_slide_description.Text = Trim(row.Cells("description").Value)
                intRecord_no = row.Cells("record_no").Value
                dgvAttention_text_content.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnAttention_slides_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(363))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_slides_edit_Click", BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

#End Region

End Class
