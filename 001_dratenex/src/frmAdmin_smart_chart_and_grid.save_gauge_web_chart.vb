Imports DevExpress.XtraEditors.Controls
Imports System.Math
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Web.Script.Serialization
Imports DevExpress.XtraGrid.Columns


Partial Public Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub save_gauge()
        Dim result, sql_statement As String
        Dim counter As Integer
        Try
            result = verify_gauge_data()
            If UCase(result) = "OK" Then
                sql_statement = "insert into object_attention_smart_gauge ("
                sql_statement = sql_statement & "company_id, object_id, description, min_value, max_value, "
                sql_statement = sql_statement & " major_tickcount, minor_tickcount, green_range_start, green_range_end, yellow_range_start, yellow_range_end, red_range_start, red_range_end, "
                sql_statement = sql_statement & "header_text, header_font, header_fontsize, header_size, header_bold, header_italics, header_underline, value_from_sql_query, is_digital, number_of_decimals_shown, background_color_component "
                sql_statement = sql_statement & ") "
                sql_statement = sql_statement & "select '" & StrCompany_id & "', '" & Replace(txtGauge_object_id.Text, "'", "''") & "', '" & Replace(txtGauge_description.Text, "'", "''") & "', '" & Replace(txtGauge_min_value.Text.Replace(",", "."), "'", "''") & "', '" & Replace(txtGauge_max_value.Text.Replace(",", "."), "'", "''") & "', "
                counter = If(Not IsNumeric(txtGauge_major_tickcount.Text), 0, CInt(txtGauge_major_tickcount.Text))
                sql_statement = sql_statement & CStr(counter) & ", "
                counter = If(Not IsNumeric(txtGauge_minor_tickcount.Text), 0, CInt(txtGauge_minor_tickcount.Text))
                sql_statement = sql_statement & CStr(counter) & ", "
                counter = If(Not IsNumeric(txtGauge_green_range_start.Text), 0, CInt(txtGauge_green_range_start.Text))
                sql_statement = sql_statement & CStr(counter) & ", "
                counter = If(Not IsNumeric(txtGauge_green_range_end.Text), 0, CInt(txtGauge_green_range_end.Text))
                sql_statement = sql_statement & CStr(counter) & ", "
                counter = If(Not IsNumeric(txtGauge_yellow_range_start.Text), 0, CInt(txtGauge_yellow_range_start.Text))
                sql_statement = sql_statement & CStr(counter) & ", "
                counter = If(Not IsNumeric(txtGauge_yellow_range_end.Text), 0, CInt(txtGauge_yellow_range_end.Text))
                sql_statement = sql_statement & CStr(counter) & ", "
                counter = If(Not IsNumeric(txtGauge_red_range_start.Text), 0, CInt(txtGauge_red_range_start.Text))
                sql_statement = sql_statement & CStr(counter) & ", "
                counter = If(Not IsNumeric(txtGauge_red_range_end.Text), 0, CInt(txtGauge_red_range_end.Text))
                sql_statement = sql_statement & CStr(counter) & ", "
                sql_statement = sql_statement & "'" & Replace(txtGauge_header_text.Text, "'", "''") & "', "
                sql_statement = sql_statement & "'" & Replace(IIf(Trim(cbxGauge_header_font.Text) <> "", cbxGauge_header_font.Text, ""), "'", "''") & "', "
                sql_statement = sql_statement & "'" & Replace(txtGauge_header_font_size.Text, "'", "''") & "', "
                sql_statement = sql_statement & "'" & Replace(txtGauge_header_size.Text, "'", "''") & "', "
                sql_statement = sql_statement & "" & IIf(chkGauge_header_bold.CheckState = CheckState.Checked, 1, 0) & ", "
                sql_statement = sql_statement & "" & IIf(chkGauge_header_italics.CheckState = CheckState.Checked, 1, 0) & ", "
                sql_statement = sql_statement & "" & IIf(chkGauge_header_underline.CheckState = CheckState.Checked, 1, 0) & ", "
                sql_statement = sql_statement & "" & IIf(IsNumeric(divide(cbxGauge_sql_query.Text, ":")(0)), divide(cbxGauge_sql_query.Text, ":")(0), -1) & ", "
                sql_statement = sql_statement & "" & IIf(chkGauge_digital_value.CheckState = CheckState.Checked, 1, 0) & ", "
                sql_statement = sql_statement & "" & If(IsNumeric(txtGauge_decimals_shown_value.Text), CInt(txtGauge_decimals_shown_value.Text), 0) & ", "
                sql_statement = sql_statement & "'" & get_KPI_color(cbxGauge_component_background_color) & "'"

                result = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sql_statement)
                If UCase(result) <> "OK" Then
                    If (result = "SQLError:2627") Or (result = "SQLError:2601") Then
                        MsgBox(tlFensavo.Tl(2548) & vbNewLine & tlFensavo.Tl(318), MsgBoxStyle.Exclamation, "Fensavo - Admin")
                    Else
                        MsgBox(tlFensavo.Tl(1172) & vbNewLine & tlFensavo.Tl(318), MsgBoxStyle.Exclamation, "Fensavo - Admin")
                    End If
                Else
                    clear_gauge_form()
                    load_gauge_records()
                End If
            Else
                MsgBox(result, vbExclamation, "Fensavo - Admin")
            End If
        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, save_gauge, message : " & ex.Message)
            MsgBox(tlFensavo.Tl(1172) & vbNewLine & tlFensavo.Tl(318), MsgBoxStyle.Exclamation, "Fensavo - Admin")
        End Try
    End Sub

    Private Sub save_web()
        Try


            Dim result As String

            result = verify_web_data()
            If result = "" Then
                Dim sql_statemtent As String

                sql_statemtent = "insert into object_attention_smart_web (object_id, company_id, header_text, header_font, header_fontsize, header_size, web_adress, description) "
                sql_statemtent = sql_statemtent & " values ( "
                sql_statemtent = sql_statemtent & "'" & Replace(txtWeb_id.Text, "'", "''") & "','" & StrCompany_id & "', '" & Replace(Me.txtWeb_header.Text, "'", "''") & "', '" & Replace(Me.cbxWeb_header_font.Text, "'", "''") & "', '" & Replace(txtWeb_heading_fontsize.Text, "'", "''") & "', '" & Replace(txtWeb_header_size_pixels.Text, "'", "''") & "', '" & Replace(txtWeb_adress.Text, "'", "''") & "', '" & Replace(txtWeb_description.Text, "'", "''") & "'"
                sql_statemtent = sql_statemtent & ")"
                result = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sql_statemtent)
                If UCase(result) <> "OK" Then
                    If (result = "SQLError:2627") Or (result = "SQLError:2601") Then
                        MsgBox(tlFensavo.Tl(2548) & vbNewLine & tlFensavo.Tl(318), MsgBoxStyle.Exclamation, "Fensavo - Admin")
                    Else
                        MsgBox(tlFensavo.Tl(1172) & vbNewLine & tlFensavo.Tl(318), MsgBoxStyle.Exclamation, "Fensavo - Admin")
                    End If
                Else
                    clear_web_form()
                    load_smart_web_records()
                End If
            Else
                MsgBox(result, vbCritical, "Fensavo - eTouch")
            End If


        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, save_web, message : " & ex.Message)
            MsgBox(tlFensavo.Tl(1172) & vbNewLine & tlFensavo.Tl(318), MsgBoxStyle.Exclamation, "Fensavo - Admin")
        End Try
    End Sub

    Private Sub save_chart()
        Dim result, sql_statement As String
        sql_statement = ""
        Try
            result = verify_chart_data()
            If result = "" Then
                sql_statement = "insert into object_attention_smart_graph (company_id, graph_id, graph_description, "
                sql_statement = sql_statement & " sql_query_link, graph_heading, graph_heading_bold, "
                sql_statement = sql_statement & "graph_heading_font_size, graph_heading_italics, "
                sql_statement = sql_statement & "graph_heading_font)" & vbNewLine
                sql_statement = sql_statement & " select '" & StrCompany_id & "', '" & Replace(txtAdmin_smartchart_and_grid_chart_ID.Text, "'", "''") & "', '" & Replace(txtAdmin_smartchart_and_grid_chart_desc.Text, "'", "''") & "', "
                sql_statement = sql_statement & "'" & Replace(divide(cbAdmin_smartchart_and_grid_sql_query_link.Text, ":")(0), "'", "''") & "', '" & Replace(txtAdmin_smartchart_and_grid_heading.Text, "'", "''") & "',"
                sql_statement = sql_statement & IIf(cbxAdmin_smartchart_and_grid_header_bold.CheckState = CheckState.Checked, 1, 0) & ", " & Replace(txtAdmin_smartchart_and_grid_heading_fontsize.Text, ",", ".") & ", "

                sql_statement = sql_statement & IIf(cbxAdmin_smartchart_and_grid_header_italics.CheckState = CheckState.Checked, 1, 0) & ", "
                sql_statement = sql_statement & "'" & Replace(cbAdmin_smartchart_and_grid_heading_font.Text, "'", "''") & "'"

                result = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sql_statement)
                If UCase(result) <> "OK" Then
                    If (result = "SQLError:2627") Or (result = "SQLError:2601") Then
                        MsgBox(tlFensavo.Tl(2548) & vbNewLine & tlFensavo.Tl(318), MsgBoxStyle.Exclamation, "Fensavo - Admin")
                    Else
                        MsgBox(tlFensavo.Tl(1172) & vbNewLine & tlFensavo.Tl(318), MsgBoxStyle.Exclamation, "Fensavo - Admin")
                    End If
                Else
                    clear_chart()
                    load_chart_grid()
                End If
            Else
                MsgBox(result, vbCritical, "Fensavo - Admin")
            End If


        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, save_chart, message : " & ex.Message)
            MsgBox(tlFensavo.Tl(1172) & vbNewLine & tlFensavo.Tl(318), MsgBoxStyle.Exclamation, "Fensavo - Admin")
        End Try
    End Sub

    Private Function verify_chart_data() As String
        Dim result As String

        result = ""
        Try
            If Trim(cbAdmin_smartchart_and_grid_sql_query_link.Text) = "" Then
                result = tlFensavo.Tl(2249) & " " & tlFensavo.Tl(1350)
            End If
            If result = "" And Trim(txtAdmin_smartchart_and_grid_chart_ID.Text) = "" Then
                result = tlFensavo.Tl(2465) + UCase(tlFensavo.Tl(2258)) & " " & tlFensavo.Tl(1350)
            End If
            If Not IsNumeric(txtAdmin_smartchart_and_grid_heading_fontsize.Text) Then
                result = tlFensavo.Tl(4819)
            End If
            If result = "" And (Trim(cbAdmin_smartchart_and_grid_heading_font.Text) = "") Then
                result = tlFensavo.Tl(4820)
            End If
            If Not IsNumeric(txtAdmin_smartchart_and_grid_heading_fontsize.Text) Then
                result = tlFensavo.Tl(4821)
            ElseIf CDbl(txtAdmin_smartchart_and_grid_heading_fontsize.Text) < 0 Then
                result = tlFensavo.Tl(2542)
            End If
            If result = "" And (IsNumeric(txtAdmin_smartchart_and_grid_heading_fontsize.Text)) Then
                If CInt(txtAdmin_smartchart_and_grid_heading_fontsize.Text) > 100 Then
                    result = tlFensavo.Tl(4822)
                End If
            End If
            If result = "" And Trim(txtAdmin_smartchart_and_grid_chart_desc.Text) = "" Then
                result = tlFensavo.Tl(2465) + LCase(tlFensavo.Tl(2257)) & " " & tlFensavo.Tl(1350)
            End If
        Catch ex As Exception
            result = "error, message : " & ex.Message
        End Try
        Return result
    End Function

    Private Sub save_mixed_slide()
        Try
            Dim result As String

            result = verify_mixed_slide_data()
            If UCase(result) = "OK" Then
                Dim sql_statemtent As String
                sql_statemtent = "insert into object_attention_mixed_slide (company_id, slide_id, type_1, object_id_1, type_2, object_id_2, type_3, object_id_3, type_4, object_id_4, type_5, object_id_5, type_6, object_id_6, slide_description, config_no) "
                sql_statemtent = sql_statemtent & "select '" & StrCompany_id & "', '" & Replace(txtMixed_slide_slideID.Text, "'", "''") & "', "
                sql_statemtent = sql_statemtent & IIf(IsNumeric(divide(cbxMixed_slide_type_1.Text, ":")(0)), divide(cbxMixed_slide_type_1.Text, ":")(0), "NULL") & ", "
                sql_statemtent = sql_statemtent & IIf(IsNumeric(divide(cbxMixed_slide_object_ID_1.Text, ":")(0)), divide(cbxMixed_slide_object_ID_1.Text, ":")(0), "NULL") & ", "
                sql_statemtent = sql_statemtent & IIf(IsNumeric(divide(cbxMixed_slide_type_2.Text, ":")(0)), divide(cbxMixed_slide_type_2.Text, ":")(0), "NULL") & ", "
                sql_statemtent = sql_statemtent & IIf(IsNumeric(divide(cbxMixed_slide_object_ID_2.Text, ":")(0)), divide(cbxMixed_slide_object_ID_2.Text, ":")(0), "NULL") & ", "
                sql_statemtent = sql_statemtent & IIf(IsNumeric(divide(cbxMixed_slide_type_3.Text, ":")(0)), divide(cbxMixed_slide_type_3.Text, ":")(0), "NULL") & ", "
                sql_statemtent = sql_statemtent & IIf(IsNumeric(divide(cbxMixed_slide_object_ID_3.Text, ":")(0)), divide(cbxMixed_slide_object_ID_3.Text, ":")(0), "NULL") & ", "
                sql_statemtent = sql_statemtent & IIf(IsNumeric(divide(cbxMixed_slide_type_4.Text, ":")(0)), divide(cbxMixed_slide_type_4.Text, ":")(0), "NULL") & ", "
                sql_statemtent = sql_statemtent & IIf(IsNumeric(divide(cbxMixed_slide_object_ID_4.Text, ":")(0)), divide(cbxMixed_slide_object_ID_4.Text, ":")(0), "NULL") & ", "
                sql_statemtent = sql_statemtent & IIf(IsNumeric(divide(cbxMixed_slide_type_5.Text, ":")(0)), divide(cbxMixed_slide_type_5.Text, ":")(0), "NULL") & ", "
                sql_statemtent = sql_statemtent & IIf(IsNumeric(divide(cbxMixed_slide_object_ID_5.Text, ":")(0)), divide(cbxMixed_slide_object_ID_5.Text, ":")(0), "NULL") & ", "
                sql_statemtent = sql_statemtent & IIf(IsNumeric(divide(cbxMixed_slide_type_6.Text, ":")(0)), divide(cbxMixed_slide_type_6.Text, ":")(0), "NULL") & ", "
                sql_statemtent = sql_statemtent & IIf(IsNumeric(divide(cbxMixed_slide_object_ID_6.Text, ":")(0)), divide(cbxMixed_slide_object_ID_6.Text, ":")(0), "NULL") & ", "
                sql_statemtent = sql_statemtent & "'" & Replace(txtMixedSlide_slide_description.Text, "'", "''") & "', "
                sql_statemtent = sql_statemtent & IIf(IsNumeric(cbxMixed_slide_config.Text), cbxMixed_slide_config.Text, "NULL") & " "
                result = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sql_statemtent)
                If UCase(result) <> "OK" Then
                    If (result = "SQLError:2627") Or (result = "SQLError:2601") Then
                        MsgBox(tlFensavo.Tl(2548) & vbNewLine & tlFensavo.Tl(318), MsgBoxStyle.Exclamation, "Fensavo - Admin")
                    Else
                        MsgBox(tlFensavo.Tl(1172) & vbNewLine & tlFensavo.Tl(318), MsgBoxStyle.Exclamation, "Fensavo - Admin")
                    End If
                Else
                    clear_smart_slide()
                    load_mixed_slide_grid()
                End If
            Else
                MsgBox(result, vbExclamation, "Fensavo - Admin")
            End If


        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, save_mixed_slide, message : " & ex.Message)
            MsgBox(tlFensavo.Tl(1172) & vbNewLine & tlFensavo.Tl(318), MsgBoxStyle.Exclamation, "Fensavo - Admin")
        End Try
    End Sub

End Class
