Partial Public Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm

    'edit_chart, 15may2024
    Private Sub edit_chart()

        Dim oSelRow As New DataGridViewRow
        Try
            oSelRow = dgvAdmin_attention_smartchart.SelectedRows(0)
            If Not IsNothing(oSelRow) Then
                select_value_in_combobox(cbAdmin_smartchart_and_grid_sql_query_link, oSelRow.Cells("sql_query_link").Value)
                txtAdmin_smartchart_and_grid_heading.Text = oSelRow.Cells("graph_heading").Value
                select_value_in_combobox(cbAdmin_smartchart_and_grid_heading_font, IIf(IsDBNull(oSelRow.Cells("graph_heading_font").Value), "", oSelRow.Cells("graph_heading_font").Value))
                txtAdmin_smartchart_and_grid_heading_fontsize.Text = oSelRow.Cells("graph_heading_font_size").Value
                cbxAdmin_smartchart_and_grid_header_bold.CheckState = IIf(oSelRow.Cells("graph_heading_bold").Value = "1", CheckState.Checked, CheckState.Unchecked)
                cbxAdmin_smartchart_and_grid_header_italics.CheckState = IIf(oSelRow.Cells("graph_heading_italics").Value = "1", CheckState.Checked, CheckState.Unchecked)
                txtAdmin_smartchart_and_grid_chart_ID.Text = oSelRow.Cells("graph_id").Value
                txtAdmin_smartchart_and_grid_chart_desc.Text = oSelRow.Cells("graph_description").Value

                txtAdmin_attention_smartgrid_grid_fontsize.Text = oSelRow.Cells("grid_font_size").Value
                cbxAdmin_attention_smartgrid_DB_background_pictures.Text = oSelRow.Cells("grid_backdrop").Value
                txtAdmin_attention_smartgrid_grid_padding.Text = oSelRow.Cells("padding").Value
                select_value_in_combobox(cbxAdmin_attention_smartgrid_grid_color1, oSelRow.Cells("grid_color1").Value)
                select_value_in_combobox(cbxAdmin_attention_smartgrid_grid_color2, oSelRow.Cells("grid_color2").Value)
                txtAdmin_attention_smartgrid_grid_headersize_pixels.Text = oSelRow.Cells("header_percent").Value
                select_value_in_combobox(cbxAdmin_attention_smartgrid_grid_textcolor_heading, oSelRow.Cells("text_color_heading").Value)
                select_value_in_combobox(cbxAdmin_attention_smartgrid_textcolor_grid, oSelRow.Cells("text_color_grid").Value)
                select_value_in_combobox(cbxAdmin_attention_smartgrid_grid_header_backgroundcolor, oSelRow.Cells("grid_header_background_color").Value)

            End If
        Catch ex As Exception
            logg("Errors occurred in framAdmin_smart_chart_and_grid, edit_chart, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    'clear_chart, 15may2024
    Private Sub clear_chart()

        Try
            select_value_in_combobox(cbAdmin_smartchart_and_grid_sql_query_link, "")
            txtAdmin_smartchart_and_grid_heading.Text = ""
            select_value_in_combobox(cbAdmin_smartchart_and_grid_heading_font, "")
            txtAdmin_smartchart_and_grid_heading_fontsize.Text = ""
            cbxAdmin_smartchart_and_grid_header_bold.CheckState = CheckState.Unchecked
            cbxAdmin_smartchart_and_grid_header_italics.CheckState = CheckState.Unchecked
            txtAdmin_smartchart_and_grid_chart_ID.Text = ""
            txtAdmin_smartchart_and_grid_chart_desc.Text = ""
        Catch ex As Exception

        End Try

    End Sub

    'edit_mixed_slide, 15may2024
    Private Sub edit_mixed_slide()

        Try
            Dim oRow = dgvMixed_slide.SelectedRows(0)
            If Not IsNothing(oRow) Then

                txtMixed_slide_slideID.Text = oRow.Cells("slide_id").Value
                txtMixedSlide_slide_description.Text = IIf(IsDBNull(oRow.Cells("slide_description").Value), "", oRow.Cells("slide_description").Value)
                select_value_in_combobox(cbxMixed_slide_type_1, IIf(IsDBNull(oRow.Cells("type_1").Value), "", oRow.Cells("type_1").Value))
                select_value_in_combobox(cbxMixed_slide_object_ID_1, IIf(IsDBNull(oRow.Cells("object_id_1").Value), "", oRow.Cells("object_id_1").Value))
                select_value_in_combobox(cbxMixed_slide_type_2, IIf(IsDBNull(oRow.Cells("type_2").Value), "", oRow.Cells("type_2").Value))
                select_value_in_combobox(cbxMixed_slide_object_ID_2, IIf(IsDBNull(oRow.Cells("object_id_2").Value), "", oRow.Cells("object_id_2").Value))
                select_value_in_combobox(cbxMixed_slide_type_3, IIf(IsDBNull(oRow.Cells("type_3").Value), "", oRow.Cells("type_3").Value))
                select_value_in_combobox(cbxMixed_slide_object_ID_3, IIf(IsDBNull(oRow.Cells("object_id_3").Value), "", oRow.Cells("object_id_3").Value))
                select_value_in_combobox(cbxMixed_slide_type_4, IIf(IsDBNull(oRow.Cells("type_4").Value), "", oRow.Cells("type_4").Value))
                select_value_in_combobox(cbxMixed_slide_object_ID_4, IIf(IsDBNull(oRow.Cells("object_id_4").Value), "", oRow.Cells("object_id_4").Value))
                select_value_in_combobox(cbxMixed_slide_type_5, IIf(IsDBNull(oRow.Cells("type_5").Value), "", oRow.Cells("type_5").Value))
                select_value_in_combobox(cbxMixed_slide_object_ID_5, IIf(IsDBNull(oRow.Cells("object_id_5").Value), "", oRow.Cells("object_id_5").Value))
                select_value_in_combobox(cbxMixed_slide_type_6, IIf(IsDBNull(oRow.Cells("type_6").Value), "", oRow.Cells("type_6").Value))
                select_value_in_combobox(cbxMixed_slide_object_ID_6, IIf(IsDBNull(oRow.Cells("object_id_6").Value), "", oRow.Cells("object_id_6").Value))
                select_value_in_combobox(cbxMixed_slide_config, IIf(IsDBNull(oRow.Cells("config_no").Value), "", oRow.Cells("config_no").Value))

            End If

        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_slide, edit_mixed_slide, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub


    'delete_grid, 15may2024
    Private Sub delete_grid()

        Dim oSelRow As New DataGridViewRow
        Try

            If dgvAdmin_attention_smartgrid.SelectedRows.Count > 0 Then oSelRow = dgvAdmin_attention_smartgrid.SelectedRows(0) Else oSelRow = Nothing
            If Not IsNothing(oSelRow) Then

                'delete_grid; 19 apr 2022; delete function for smart grid suspense entry
                Dim sShc_query As String

                sShc_query = "delete"
                sShc_query = sShc_query & " from object_attention_smart_grid"
                sShc_query = sShc_query & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "'"
                sShc_query = sShc_query & " and grid_id = " & oSelRow.Cells("grid_id").Value

                Dim sFeedback As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sShc_query)
                Dim bOk As Boolean = IIf(UCase(sFeedback) = "OK", True, False)

                If bOk <> True Then
                    MsgBox(tlFensavo.Tl(1497) & " " & LCase(tlFensavo.Tl(281) & " " & tlFensavo.Tl(1669)), MsgBoxStyle.Critical, "Fensavo eTouch")
                    Exit Sub
                End If

                clear_grid()
                load_grid_values()

            Else
                MsgBox(tlFensavo.Tl(4782) & " " & tlFensavo.Tl(1596), vbExclamation, "Fensavo - Admin")
            End If
        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, delete_grid, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

    'delete_chart, 15may2024
    Private Sub delete_chart()

        Dim oSelRow As New DataGridViewRow
        Try

            If dgvAdmin_attention_smartchart.SelectedRows.Count > 0 Then oSelRow = dgvAdmin_attention_smartchart.SelectedRows(0) Else oSelRow = Nothing
            If Not IsNothing(oSelRow) Then

                Dim sShc_query As String

                sShc_query = "delete"
                sShc_query = sShc_query & " from object_attention_smart_graph"
                sShc_query = sShc_query & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "'"
                sShc_query = sShc_query & " and graph_id = " & oSelRow.Cells("graph_id").Value

                Dim sFeedback As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sShc_query)
                Dim bOk As Boolean = IIf(UCase(sFeedback) = "OK", True, False)

                If bOk <> True Then
                    MsgBox(tlFensavo.Tl(1497) & " " & LCase(tlFensavo.Tl(281) & tlFensavo.Tl(1669)), MsgBoxStyle.Critical, "Fensavo eTouch")
                    Exit Sub
                End If

                clear_chart()
                load_chart_grid()

            Else
                MsgBox(tlFensavo.Tl(4782) & " " & tlFensavo.Tl(1596), vbExclamation, "Fensavo - Admin")
            End If
        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, delete_chart, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1497) & " " & LCase(tlFensavo.Tl(281) & tlFensavo.Tl(1669)), MsgBoxStyle.Critical, "Fensavo eTouch")
        End Try

    End Sub


    'delete_pdf, 15may2024
    Private Sub delete_pdf()

        Dim oSelRow As New DataGridViewRow

        Try

            oSelRow = dgvPDF.SelectedRows(0)
            If Not IsNothing(oSelRow) Then
                Dim sShc_query As String

                sShc_query = "delete"
                sShc_query = sShc_query & " from object_attention_smart_PDF"
                sShc_query = sShc_query & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "'"
                sShc_query = sShc_query & " and object_id = " & oSelRow.Cells("object_id").Value.ToString

                Dim sFeedback As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sShc_query)
                Dim bOk As Boolean = IIf(UCase(sFeedback) = "OK", True, False)

                If bOk <> True Then
                    MsgBox(tlFensavo.Tl(1497) & " " & LCase(tlFensavo.Tl(281) & tlFensavo.Tl(1669)), MsgBoxStyle.Critical, "Fensavo eTouch")
                    Exit Sub
                End If

                clear_pdf()
                load_pdf_grid()
            End If

        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub


    'delete_three_step_indicator, 25 APR 2025
    Private Sub delete_three_step_indicator()

        Dim oSelRow As New DataGridViewRow
        Try

            oSelRow = dgvThree_step_indicator.SelectedRows(0)
            If Not IsNothing(oSelRow) Then

                Dim strQuery As String
                strQuery = "delete from object_attention_smart_three_step_indicator where company_id = '" & Replace(oSelRow.Cells("company_id").Value.ToString, "'", "''") & "' and object_id = '" & Replace(oSelRow.Cells("object_id").Value.ToString, "'", "''") & "'"

                Dim sFeedback As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strQuery)
                Dim bOk As Boolean = IIf(UCase(sFeedback) = "OK", True, False)

                If bOk <> True Then
                    MsgBox(tlFensavo.Tl(1497) & " " & LCase(tlFensavo.Tl(281) & tlFensavo.Tl(1669)), MsgBoxStyle.Critical, "Fensavo eTouch")
                    Exit Sub
                End If

                clear_three_step_indicator_form()
                load_three_step_indicator_records()

            End If

        Catch ex As Exception
            logg("Errors occurred in delete_three_step_indicator, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

    'delete_four_pack, 15may2024
    Private Sub delete_four_pack()

        Dim oSelRow As New DataGridViewRow
        Try

            oSelRow = dgvFour_pack.SelectedRows(0)
            If Not IsNothing(oSelRow) Then

                Dim sShc_query As String

                sShc_query = "delete"
                sShc_query = sShc_query & " from object_attention_smart_four_pack"
                sShc_query = sShc_query & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "'"
                sShc_query = sShc_query & " and object_id = " & oSelRow.Cells("object_id").Value

                Dim sFeedback As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sShc_query)
                Dim bOk As Boolean = IIf(UCase(sFeedback) = "OK", True, False)

                If bOk <> True Then
                    MsgBox(tlFensavo.Tl(1497) & " " & LCase(tlFensavo.Tl(281) & tlFensavo.Tl(1669)), MsgBoxStyle.Critical, "Fensavo eTouch")
                    Exit Sub
                End If

                clear_four_pack()
                load_four_pack_records()
            End If

        Catch ex As Exception
            logg("Errors occurred in delete_four_pack, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    'delete_gauge, 1feb2024
    Private Sub delete_gauge()
        Dim oSelRow As New DataGridViewRow
        Try

            If dgvGauge.SelectedRows.Count > 0 Then oSelRow = dgvGauge.SelectedRows(0) Else oSelRow = Nothing
            If Not IsNothing(oSelRow) Then

                Dim sGauge_query As String
                sGauge_query = "delete"
                sGauge_query = sGauge_query & " from object_attention_smart_gauge"
                sGauge_query = sGauge_query & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "'"
                sGauge_query = sGauge_query & " and object_id = " & oSelRow.Cells("object_id").Value
                Dim sFeedback As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sGauge_query)
                Dim bOk As Boolean = IIf(UCase(sFeedback) = "OK", True, False)
                If bOk <> True Then
                    MsgBox(tlFensavo.Tl(1497) & " " & LCase(tlFensavo.Tl(281) & tlFensavo.Tl(1669)), MsgBoxStyle.Critical, "Fensavo eTouch")
                    Exit Sub
                End If
                clear_gauge_form()
                load_gauge_records()
            Else
                MsgBox(tlFensavo.Tl(4782) & " " & tlFensavo.Tl(1596), vbExclamation, "Fensavo - Admin")
            End If
        Catch ex As Exception
            logg("Errors occurred in delete_gauge, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    'delete_web, 6dec2024
    Private Sub delete_web()
        Dim oSelRow As New DataGridViewRow
        Try

            If dgvWeb.SelectedRows.Count > 0 Then oSelRow = dgvWeb.SelectedRows(0) Else oSelRow = Nothing
            If Not IsNothing(oSelRow) Then

                Dim sWeb_query As String
                sWeb_query = "delete"
                sWeb_query = sWeb_query & " from object_attention_smart_web"
                sWeb_query = sWeb_query & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "'"
                sWeb_query = sWeb_query & " and object_id = " & oSelRow.Cells("object_id").Value
                Dim sFeedback As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sWeb_query)
                Dim bOk As Boolean = IIf(UCase(sFeedback) = "OK", True, False)
                If bOk <> True Then
                    MsgBox(tlFensavo.Tl(1497) & " " & LCase(tlFensavo.Tl(281) & tlFensavo.Tl(1669)), MsgBoxStyle.Critical, "Fensavo eTouch")
                    Exit Sub
                End If
                clear_web_form()
                load_smart_web_records()
            Else
                MsgBox(tlFensavo.Tl(4782) & " " & tlFensavo.Tl(1596), vbExclamation, "Fensavo - Admin")
            End If
        Catch ex As Exception
            logg("Errors occurred in delete_web, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    'delete_mixed_slide, 29mar2022
    Private Sub delete_mixed_slide()

        Try

            Dim sQuery = "delete from object_attention_mixed_slide where record_no = " & iLast_selected_record_no
            Dim sFeedback = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sQuery)
            If UCase(sFeedback) <> "OK" Then
                MsgBox(tlFensavo.Tl(1172) & Chr(13) & Chr(10) & tlFensavo.Tl(318), vbExclamation, "Fensavo - Admin")
                Exit Sub
            End If
            clear_smart_slide()
            load_mixed_slide_grid()

        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, delete_mixed_slide, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub


End Class
