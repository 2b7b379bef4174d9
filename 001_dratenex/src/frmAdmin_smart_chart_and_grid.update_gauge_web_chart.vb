Imports DevExpress.Images
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Filtering.Templates
Imports OpcLabs.BaseLib
Imports System.ComponentModel
Partial Public Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm

#Region "OLD GAUGE records"
    Private Sub update_gauge()

        Try
            Dim strQuery As String
            Dim strRes As String = verify_gauge_data()

            If UCase(strRes) <> "OK" Then
                MsgBox(strRes, vbCritical, "Fensavo - Admin")
                Exit Sub
            End If


            strQuery = "update object_attention_smart_gauge set "
            strQuery += " object_id = '" & txtGauge_object_id.Text & "', "
            strQuery += " description = '" & Replace(txtGauge_description.Text, "'", "''") & "', "
            strQuery += " min_value = '" & Replace(If(IsNumeric(txtGauge_min_value.Text), CDbl(txtGauge_min_value.Text), 0), ",", ".") & "', "
            strQuery += " max_value = " & Replace(If(IsNumeric(txtGauge_max_value.Text), CDbl(txtGauge_max_value.Text), 0), ",", ".") & ", "
            strQuery += " major_tickcount = " & Replace(If(IsNumeric(txtGauge_major_tickcount.Text), CDbl(txtGauge_major_tickcount.Text), 0), ",", ".") & ", "
            strQuery += " minor_tickcount = " & Replace(If(IsNumeric(txtGauge_minor_tickcount.Text), CDbl(txtGauge_minor_tickcount.Text), 0), ",", ".") & ", "
            strQuery += " green_range_start = " & Replace(If(IsNumeric(txtGauge_green_range_start.Text), CDbl(txtGauge_green_range_start.Text), 0), ",", ".") & ", "
            strQuery += " green_range_end = " & Replace(If(IsNumeric(txtGauge_green_range_end.Text), CDbl(txtGauge_green_range_end.Text), 0), ",", ".") & ", "
            strQuery += " yellow_range_start = " & Replace(If(IsNumeric(txtGauge_yellow_range_start.Text), CDbl(txtGauge_yellow_range_start.Text), 0), ",", ".") & ", "
            strQuery += " yellow_range_end = " & Replace(If(IsNumeric(txtGauge_yellow_range_end.Text), CDbl(txtGauge_yellow_range_end.Text), 0), ",", ".") & ", "
            strQuery += " red_range_start = " & Replace(If(IsNumeric(txtGauge_red_range_start.Text), CDbl(txtGauge_red_range_start.Text), 0), ",", ".") & ", "
            strQuery += " red_range_end = " & Replace(If(IsNumeric(txtGauge_red_range_end.Text), CDbl(txtGauge_red_range_end.Text), 0), ",", ".") & ", "
            strQuery += " header_text = '" & IIf(Trim(txtGauge_header_text.Text) <> "", Replace(Trim(txtGauge_header_text.Text), "'", "''"), "") & "', "
            strQuery += " header_font = '" & IIf(Trim(cbxGauge_header_font.Text) <> "", Replace(Trim(cbxGauge_header_font.Text), "'", "''"), "") & "', "
            strQuery += " header_fontsize = " & IIf(IsNumeric(txtGauge_header_font_size.Text), CInt(txtGauge_header_font_size.Text), "0") & ", "
            strQuery += " header_size = " & If(IsNumeric(txtGauge_header_size.Text), CInt(txtGauge_header_size.Text), 0) & ", "
            strQuery += " value_from_SQL_query = " & sql_number(divide(cbxGauge_sql_query.Text, ":")(0)) & ", "

            strQuery += " header_bold = " & IIf(chkGauge_header_bold.CheckState = CheckState.Checked, 1, 0) & ", "
            strQuery += " header_italics = " & IIf(chkGauge_header_italics.CheckState = CheckState.Checked, 1, 0) & ", "
            strQuery += " header_underline = " & IIf(chkGauge_header_underline.CheckState = CheckState.Checked, 1, 0) & ", "
            strQuery += " is_digital = " & IIf(chkGauge_digital_value.CheckState = CheckState.Checked, 1, 0) & ", "
            strQuery += " number_of_decimals_shown = " & IIf(IsNumeric(txtGauge_decimals_shown_value.Text), CInt(txtGauge_decimals_shown_value.Text), "0") & ", "
            strQuery += " background_color_component = '" & get_KPI_color(cbxGauge_component_background_color) & "' "
            strQuery += " where company_id = '" & StrCompany_id & "' and object_id = '" & txtGauge_object_id.Text & "'"

            strRes = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strQuery)

            If UCase(strRes) <> "OK" Then
                MsgBox(tlFensavo.Tl(4768) & ", " & tlFensavo.Tl(318), vbCritical, "Fensavo - Admin")
                Exit Sub
            End If

            clear_gauge_form()

            load_gauge_records()


        Catch ex As Exception
            logg("Errors occurred in update_gauge, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(4768) & ", " & tlFensavo.Tl(318), vbCritical, "Fensavo - Admin")
        End Try

    End Sub
    Private Function verify_gauge_data() As String

        verify_gauge_data = "OK"
        Try
            If Not IsNumeric(txtGauge_object_id.Text) Then
                verify_gauge_data = tlFensavo.Tl(116) & tlFensavo.Tl(1352)
                Exit Function
            End If

            txtGauge_object_id.Text = CInt(txtGauge_object_id.Text)

            If Len(Trim(txtGauge_object_id.Text)) = 0 Then
                verify_gauge_data = tlFensavo.Tl(116) & tlFensavo.Tl(1350)
                Exit Function
            End If

            If Len(Trim(txtGauge_description.Text)) = 0 Then
                verify_gauge_data = tlFensavo.Tl(4824)
                Exit Function
            End If

            If Len(Trim(cbxGauge_sql_query.Text)) = 0 Then
                verify_gauge_data = tlFensavo.Tl(2200)
                Exit Function
            End If

            If Not IsNumeric(txtGauge_header_font_size.Text) Then
                verify_gauge_data = tlFensavo.Tl(4821)
            Else
                If CDbl(txtGauge_header_font_size.Text) < 0 Then
                    verify_gauge_data = tlFensavo.Tl(2542)
                End If
            End If

            If Not IsNumeric(divide(cbxGauge_sql_query.Text, ":")(0)) Then
                verify_gauge_data = tlFensavo.Tl(2200)
                Exit Function
            End If

            If chkGauge_digital_value.CheckState <> CheckState.Checked Then
                If IsNumeric(txtGauge_decimals_shown_value.Text) Then
                    If CDbl(txtGauge_decimals_shown_value.Text) > 2 Then
                        verify_gauge_data = tlFensavo.Tl(2880)
                        Exit Function
                    End If
                Else
                    verify_gauge_data = tlFensavo.Tl(2160) & " " & tlFensavo.Tl(2720)
                    Exit Function
                End If
            Else
                If Not IsNumeric(txtGauge_decimals_shown_value.Text) Then
                    verify_gauge_data = tlFensavo.Tl(2160) & " " & tlFensavo.Tl(2720)
                    Exit Function
                End If
            End If

            If IsNumeric(txtGauge_major_tickcount.Text) Then
                If CDbl(txtGauge_major_tickcount.Text) > 21 Then
                    verify_gauge_data = tlFensavo.Tl(2930)
                    Exit Function
                ElseIf CDbl(txtGauge_major_tickcount.Text) < 0 Then
                    txtGauge_major_tickcount.Text = "0"
                    verify_gauge_data = tlFensavo.Tl(2938)
                    Exit Function
                End If
            Else
                verify_gauge_data = tlFensavo.Tl(2933)
                Exit Function
            End If


            If IsNumeric(txtGauge_minor_tickcount.Text) Then
                If CDbl(txtGauge_minor_tickcount.Text) > 21 Then
                    verify_gauge_data = tlFensavo.Tl(2931)
                    Exit Function
                ElseIf CDbl(txtGauge_minor_tickcount.Text) < 0 Then
                    txtGauge_minor_tickcount.Text = "0"
                    verify_gauge_data = tlFensavo.Tl(2939)
                    Exit Function
                ElseIf CDbl(txtGauge_minor_tickcount.Text) > 0 And IsNumeric(txtGauge_major_tickcount.Text) Then
                    If CDbl(txtGauge_major_tickcount.Text) < 0 Then
                        verify_gauge_data = tlFensavo.Tl(2935) & " " & tlFensavo.Tl(2936)
                        Exit Function
                    End If
                End If
            Else
                verify_gauge_data = tlFensavo.Tl(2934)
                Exit Function
            End If

        Catch ex As Exception
            logg("Errors occurred in verify_gauge_data, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            verify_gauge_data = tlFensavo.Tl(116) & tlFensavo.Tl(1352)
        End Try

    End Function


#End Region


#Region "NEW WEB records"
    Private Sub update_web()
        Try

            Dim strRes As String = verify_web_data()
            Dim strQuery As String

            If strRes <> "" Then
                MsgBox(strRes, vbCritical, "Fensavo - Admin")
                Exit Sub
            End If

            strQuery = "update object_attention_smart_web set "
            strQuery += " header_font = '" & Replace(cbxWeb_header_font.Text, "'", "''") & "', "
            strQuery += " description = '" & Replace(txtWeb_description.Text, "'", "''") & "', "
            strQuery += " header_text = '" & Replace(txtWeb_header.Text, "'", "''") & "', "
            strQuery += " header_fontsize = " & sql_number(txtWeb_heading_fontsize.Text) & ", "
            strQuery += " header_size = " & sql_number(txtWeb_header_size_pixels.Text) & ", "
            strQuery += " web_adress = '" & Replace(txtWeb_adress.Text, "'", "''") & "', "
            strQuery += " web_header_bold = " & IIf(cbxWeb_header_bold.CheckState = CheckState.Checked, 1, 0) & ", "
            strQuery += " web_header_italics = " & IIf(cbxWeb_header_italics.CheckState = CheckState.Checked, 1, 0) & ", "
            strQuery += " web_header_underline = " & IIf(cbxWeb_header_underline.CheckState = CheckState.Checked, 1, 0) & " "
            strQuery += " where object_id = '" & txtWeb_id.Text & "' "
            strQuery += " and company_id = '" & StrCompany_id & "' "

            strRes = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strQuery)

            If strRes <> "OK" Then
                MsgBox(tlFensavo.Tl(4768) & ", " & tlFensavo.Tl(318), vbCritical, "Fensavo - Admin")
                Exit Sub
            End If

            clear_web_form()

            load_smart_web_records()

        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, update_web, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(4768) & ", " & tlFensavo.Tl(318), vbCritical, "Fensavo - Admin")
        End Try
    End Sub
    Private Function verify_web_data() As String
        verify_web_data = ""
        Try
            If Len(Trim(txtWeb_id.Text)) = 0 Then
                verify_web_data = tlFensavo.Tl(116) & tlFensavo.Tl(1350)
                Exit Function
            End If

            If Not IsNumeric(txtWeb_id.Text) Then
                verify_web_data = tlFensavo.Tl(116) & " " & tlFensavo.Tl(1352)
                Exit Function
            End If

            If Len(Trim(txtWeb_adress.Text)) = 0 Then
                verify_web_data = tlFensavo.Tl(812) & " " & tlFensavo.Tl(1350)
                Exit Function
            End If

            If Not IsNumeric(txtWeb_heading_fontsize.Text) Then
                verify_web_data = tlFensavo.Tl(4821)
                Exit Function
            Else
                If CDbl(txtWeb_heading_fontsize.Text) < 0 Then
                    verify_web_data = tlFensavo.Tl(2542)
                    Exit Function
                End If
            End If

            If IsNumeric(txtWeb_header_size_pixels.Text) Then
                If CDbl(txtWeb_header_size_pixels.Text) < 10 Then
                    verify_web_data = tlFensavo.Tl(2553)
                End If
            Else
                verify_web_data = tlFensavo.Tl(4823)
            End If


        Catch ex As Exception
            logg("Errors occurred in verify_web_data, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Function

    Private Sub clear_web_form()
        Try

            txtWeb_id.Text = ""
            txtWeb_header.Text = ""
            cbxWeb_header_font.Text = ""
            txtWeb_heading_fontsize.Text = ""
            txtWeb_header_size_pixels.Text = ""
            txtWeb_adress.Text = ""
            txtWeb_description.Text = ""

            cbxWeb_header_bold.CheckState = CheckState.Unchecked
            cbxWeb_header_italics.CheckState = CheckState.Unchecked
            cbxWeb_header_underline.CheckState = CheckState.Unchecked

            lblWeb_header_preview.Text = ""
            cbxWeb_header_font.SelectedIndex = 0

        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, clear_web_form, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
#End Region


#Region "NEW CHART records"
    Private Sub update_chart()
        Try
            Dim strRes As String = verify_chart_data()
            Dim strQuery As String

            If strRes <> "" Then
                MsgBox(strRes, vbCritical, "Fensavo - Admin")
                Exit Sub
            End If

            If iLast_selected_record_no <> -1 Then
                strQuery = "update object_attention_smart_graph set "
                strQuery += " graph_description = '" & Replace(txtAdmin_smartchart_and_grid_chart_desc.Text, "'", "''") & "',"
                strQuery += " sql_query_link = " & sql_number(divide(cbAdmin_smartchart_and_grid_sql_query_link.Text, ":")(0)) & ", "
                strQuery += " graph_heading = '" & Replace(txtAdmin_smartchart_and_grid_heading.Text, "'", "''") & "', "
                strQuery += " graph_heading_bold = " & IIf(cbxAdmin_smartchart_and_grid_header_bold.CheckState = CheckState.Checked, 1, 0) & ", "
                strQuery += " graph_heading_font_size = " & sql_number(txtAdmin_smartchart_and_grid_heading_fontsize.Text) & ", "
                strQuery += " graph_heading_italics = " & IIf(cbxAdmin_smartchart_and_grid_header_italics.CheckState = CheckState.Checked, 1, 0) & ", "
                strQuery += " graph_heading_font = '" & Replace(cbAdmin_smartchart_and_grid_heading_font.Text, "'", "''") & "' "
                strQuery += " where record_no = " & iLast_selected_record_no
                strRes = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strQuery)

                If strRes <> "OK" Then
                    MsgBox(tlFensavo.Tl(4768) & ", " & tlFensavo.Tl(318), vbCritical, "Fensavo - Admin")
                    Exit Sub
                End If

                clear_chart()

                load_chart_grid()
            Else
                MsgBox(tlFensavo.Tl(2407), vbCritical, "Fensavo - Admin")
            End If

        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, update_chart, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Function sql_number(ByVal strValue As String) As String
        Return CDbl(strValue).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

#End Region

End Class
