Imports Microsoft.VisualBasic.PowerPacks
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.Web


Imports System.Web.Script.Serialization

Imports DevExpress.XtraCharts
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports Newtonsoft.Json

Partial Public Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub save_grid()
        Try
            Dim strMessage As String = verify_grid_values
            If UCase(strMessage) <> "OK" Then
                MsgBox(strMessage, vbExclamation + vbOKOnly, "Fensavo - Admin")
                Exit Sub
            End If
            If Not is_numeric_literal(txtAdmin_attention_smartgrid_grid_id.Text) OrElse Not is_numeric_literal(txtAdmin_attention_smartgrid_grid_heading_fontsize.Text) OrElse Not is_numeric_literal(txtAdmin_attention_smartgrid_grid_fontsize.Text) OrElse Not is_numeric_literal(txtAdmin_attention_smartgrid_grid_headersize_pixels.Text) OrElse (IsNumeric(txtAdmin_attention_smartgrid_grid_padding.Text) AndAlso Not is_numeric_literal(txtAdmin_attention_smartgrid_grid_padding.Text)) Then
                MsgBox(tlFensavo.Tl(1172) & vbCrLf & tlFensavo.Tl(318), vbExclamation + vbOKOnly, "Fensavo - Admin")
                Exit Sub
            End If
            Dim strSQL As String = "insert into object_attention_smart_grid "
            strSQL = strSQL & "( "
            strSQL = strSQL & "company_id, grid_id, grid_description, sql_query_link, grid_heading_text, "
            strSQL = strSQL & "grid_heading_font, grid_heading_font_size, grid_font, grid_font_size, backdrop, "
            strSQL = strSQL & "padding, grid_color1, grid_color2, header_percent, text_color_heading, "
            strSQL = strSQL & "text_color_grid, text_color_header"
            strSQL = strSQL & ")" & vbCrLf
            strSQL = strSQL & "select '" & StrCompany_id & "', " & txtAdmin_attention_smartgrid_grid_id.Text & ", '" & txtAdmin_attention_smartgrid_grid_description.Text.Replace("'", "''") & "', " & divide(cbxAdmin_attention_smartgrid_query_link.Text, ":")(0) & ", '" & txtAdmin_attention_smartgrid_grid_heading.Text.Replace("'", "''") & "', "
            strSQL = strSQL & "'" & cbxAdmin_attention_smartgrid_grid_heading_font.Text.Replace("'", "''") & "', " & txtAdmin_attention_smartgrid_grid_heading_fontsize.Text & ", '" & cbxAdmin_attention_smartgrid_grid_font.Text.Replace("'", "''") & "', " & txtAdmin_attention_smartgrid_grid_fontsize.Text & ", '" & cbxAdmin_attention_smartgrid_DB_background_pictures.Text.Replace("'", "''") & "', "
            strSQL = strSQL & (IIf(Not IsNumeric(txtAdmin_attention_smartgrid_grid_padding.Text), "0", txtAdmin_attention_smartgrid_grid_padding.Text)) & ", '" & get_KPI_color(cbxAdmin_attention_smartgrid_grid_color1) & "', '" & get_KPI_color(cbxAdmin_attention_smartgrid_grid_color2) & "', " & txtAdmin_attention_smartgrid_grid_headersize_pixels.Text & ", '" & get_KPI_color(cbxAdmin_attention_smartgrid_grid_textcolor_heading) & "', "

            strSQL = strSQL & "'" & cbxAdmin_attention_smartgrid_textcolor_grid.Text.Replace("'", "''") & "', '" & cbxAdmin_attention_smartgrid_grid_header_backgroundcolor.Text.Replace("'", "''") & "'"
            strMessage = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strSQL)
            If UCase(strMessage) <> "OK" Then
                If strMessage = "SQLError:2627" Or strMessage = "SQLError:2601" Then
                    MsgBox(tlFensavo.Tl(2548) & vbCrLf & tlFensavo.Tl(318), vbExclamation + vbOKOnly, "Fensavo - Admin")
                    Exit Sub
                Else
                    MsgBox(tlFensavo.Tl(1172) & vbCrLf & tlFensavo.Tl(318), vbExclamation + vbOKOnly, "Fensavo - Admin")
                    Exit Sub
                End If
            Else
                clear_grid()
                load_grid_values()
            End If
        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, message : " & ex.Message)
            MsgBox(tlFensavo.Tl(1172) & vbCrLf & tlFensavo.Tl(318), vbExclamation + vbOKOnly, "Fensavo - Admin")
            Exit Sub
        End Try

    End Sub
    Private Sub clear_grid()
        Try
            txtAdmin_attention_smartgrid_grid_id.Text = ""
            txtAdmin_attention_smartgrid_grid_description.Text = ""
            cbxAdmin_attention_smartgrid_query_link.Text = ""
            txtAdmin_attention_smartgrid_grid_heading.Text = ""
            cbxAdmin_attention_smartgrid_grid_heading_font.Text = ""
            txtAdmin_attention_smartgrid_grid_heading_fontsize.Text = ""
            cbxAdmin_attention_smartgrid_grid_font.Text = ""
            txtAdmin_attention_smartgrid_grid_fontsize.Text = ""
            cbxAdmin_attention_smartgrid_DB_background_pictures.Text = ""
            txtAdmin_attention_smartgrid_grid_padding.Text = ""
            cbxAdmin_attention_smartgrid_grid_color1.SelectedIndex = -1
            cbxAdmin_attention_smartgrid_grid_color2.SelectedIndex = -1
            txtAdmin_attention_smartgrid_grid_headersize_pixels.Text = ""
            cbxAdmin_attention_smartgrid_grid_textcolor_heading.SelectedIndex = -1
            cbxAdmin_attention_smartgrid_textcolor_grid.SelectedIndex = -1
            cbxAdmin_attention_smartgrid_grid_header_backgroundcolor.SelectedIndex = -1
            cbxAdmin_attention_smartgrid_grid_heading_font.SelectedIndex = 0
            cbxAdmin_attention_smartgrid_grid_font.SelectedIndex = 0
            cbxAdmin_attention_smartgrid_DB_background_pictures.SelectedIndex = -1
        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, clear_grid, message : " & ex.Message)
            Exit Sub
        End Try

    End Sub
    Private Function verify_grid_values() As String
        verify_grid_values = "OK"
        Try
            If Not IsNumeric(txtAdmin_attention_smartgrid_grid_id.Text) Then
                verify_grid_values = tlFensavo.Tl(4772)

            End If
            If Not IsNumeric(txtAdmin_attention_smartgrid_grid_heading_fontsize.Text) Then
                verify_grid_values = tlFensavo.Tl(4773)
            Else
                If CDbl(txtAdmin_attention_smartgrid_grid_heading_fontsize.Text) < 0 Then
                    verify_grid_values = tlFensavo.Tl(2542)
                End If
            End If
            If Not IsNumeric(txtAdmin_attention_smartgrid_grid_fontsize.Text) Then
                verify_grid_values = tlFensavo.Tl(4774)
            Else
                If CDbl(txtAdmin_attention_smartgrid_grid_fontsize.Text) < 0 Then
                    verify_grid_values = tlFensavo.Tl(2542)
                End If
            End If


            If Not IsNumeric(txtAdmin_attention_smartgrid_grid_headersize_pixels.Text) Then
                verify_grid_values = tlFensavo.Tl(4823)
            End If

            If Not IsNumeric(txtAdmin_attention_smartgrid_grid_heading_fontsize.Text) Then

                verify_grid_values = tlFensavo.Tl(4821)
            End If
            If Not IsNumeric(txtAdmin_attention_smartgrid_grid_headersize_pixels.Text) Then
                verify_grid_values = tlFensavo.Tl(4823)
            Else
                If (CInt(txtAdmin_attention_smartgrid_grid_headersize_pixels.Text) > 100) Then
                    verify_grid_values = tlFensavo.Tl(4822)
                End If
            End If

            If Not IsNumeric(txtAdmin_attention_smartgrid_grid_heading_fontsize.Text) Then
                verify_grid_values = tlFensavo.Tl(4821)
            Else
                If (CInt(txtAdmin_attention_smartgrid_grid_heading_fontsize.Text) > 100) Then
                    verify_grid_values = tlFensavo.Tl(4822)
                End If
                If (CInt(txtAdmin_attention_smartgrid_grid_heading_fontsize.Text) < 0) Then
                    verify_grid_values = tlFensavo.Tl(2542)
                End If
            End If

            If Not IsNumeric(divide(cbxAdmin_attention_smartgrid_query_link.Text, ":")(0)) Then
                verify_grid_values = tlFensavo.Tl(2200)
            End If

        Catch ex As Exception
            verify_grid_values = tlFensavo.Tl(325) & " " & tlFensavo.Tl(1155) & vbCrLf & "frmAdmin_smart_chart_and_grid.vb  --> verify_grid_values"
            logg("Errors occurred in verify_grid_values, message : " & ex.Message)
            Exit Function
        End Try
    End Function

    Private Function verify_PDF_data() As String
        Dim strErrors As String = "Failed"

        Try

            If Trim(txtPDF_object_id.Text) = "" Then
                strErrors = tlFensavo.Tl(3153) & " " & tlFensavo.Tl(1350)
                Return strErrors
            End If
            If Not IsNumeric(txtPDF_object_id.Text) Then
                strErrors = tlFensavo.Tl(116) & " " & tlFensavo.Tl(1352)
                Return strErrors
            Else
                If txtPDF_object_id.Text.Contains(".") Or txtPDF_object_id.Text.Contains(",") Then
                    strErrors = tlFensavo.Tl(3153) & " " & tlFensavo.Tl(2589)
                    Return strErrors
                End If
            End If
            If Not IsNumeric(divide(cbxPDF_file.Text, ":")(0)) Then
                strErrors = tlFensavo.Tl(3237)
                Return strErrors
            End If
            strErrors = "OK"
        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, verify_PDF_data, message : " & ex.Message)
        End Try
        Return strErrors
    End Function

    Private Function verify_three_step_indicator_data() As String
        Dim strErrors As String = "Failed"

        Try

            If Trim(txtThree_step_indicator_object_ID.Text) = "" Then
                strErrors = tlFensavo.Tl(116) & " " & tlFensavo.Tl(1350)
                Return strErrors
            End If
            If Not IsNumeric(txtThree_step_indicator_object_ID.Text) Then
                strErrors = tlFensavo.Tl(116) & " " & tlFensavo.Tl(1352)
                Return strErrors
            End If

            If Trim(txtThree_step_indicator_description.Text) = "" Then
                strErrors = tlFensavo.Tl(2962)
                Return strErrors
            End If
            If Not IsNumeric(divide(cbxThree_step_indicator_sql_query.Text, ":")(0)) Then
                strErrors = tlFensavo.Tl(2485) & " " & tlFensavo.Tl(1350) & "."
                Return strErrors
            End If


            strErrors = "OK"
        Catch ex As Exception
            logg("Errors occurred in verify_three_step_indicator, message : " & ex.Message)
        End Try
        Return strErrors
    End Function

    Private Sub save_PDF()
        Try
            Dim strMessage As String = verify_PDF_data
            If UCase(strMessage) = "OK" Then
                If Not is_numeric_literal(txtPDF_header_fontsize.Text) OrElse Not is_numeric_literal(txtPDF_header_size.Text) OrElse Not is_numeric_literal(divide(cbxPDF_file.Text, ":")(0)) OrElse Not is_numeric_literal(divide(cbxPDF_file_category.Text, ":")(0)) Then
                    MsgBox(tlFensavo.Tl(1172) & vbCrLf & tlFensavo.Tl(318), vbExclamation + vbOKOnly, "Fensavo - Admin")
                    Exit Sub
                End If
                Dim strSQL As String = "  insert into object_attention_smart_PDF (company_id, object_id, description, header_text, header_font, header_fontsize, "
                strSQL = strSQL & " header_size, header_bold, header_italics, "
                strSQL = strSQL & " header_underline, "
                strSQL = strSQL & " DB_file_ID, DB_file_category_ID) " & vbCrLf
                strSQL = strSQL & " values ("
                strSQL = strSQL & " '" & StrCompany_id & "', " & txtPDF_object_id.Text & ", '" & txtPDF_description.Text.Replace("'", "''") & "', '" & txtPDF_header_text.Text.Replace("'", "''") & "', '" & cbxPDF_header_font.Text.Replace("'", "''") & "', " & txtPDF_header_fontsize.Text & ", "
                strSQL = strSQL & txtPDF_header_size.Text & ", " & (IIf(chkPDF_header_bold.CheckState = CheckState.Checked, 1, 0)).ToString & ", " & (IIf(chkPDF_header_italics.CheckState = CheckState.Checked, 1, 0)).ToString & ", "
                strSQL = strSQL & (IIf(chkPDF_header_underline.CheckState = CheckState.Checked, 1, 0)).ToString & ", "
                strSQL = strSQL & divide(cbxPDF_file.Text, ":")(0) & ", " & divide(cbxPDF_file_category.Text, ":")(0)
                strSQL = strSQL & " )"
                strMessage = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strSQL)
                If UCase(strMessage) <> "OK" Then
                    If strMessage = "SQLError:2627" Or strMessage = "SQLError:2601" Then
                        MsgBox(tlFensavo.Tl(2548) & vbCrLf & tlFensavo.Tl(318), vbExclamation + vbOKOnly, "Fensavo - Admin")

                    Else
                        MsgBox(tlFensavo.Tl(1172) & vbCrLf & tlFensavo.Tl(318), vbExclamation + vbOKOnly, "Fensavo - Admin")
                        Exit Sub
                    End If
                Else
                    clear_pdf()
                    load_pdf_grid()
                End If
            Else
                MsgBox(strMessage, vbExclamation + vbOKOnly, "Fensavo - Admin")
            End If
        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, save_PDF, message : " & ex.Message)
            MsgBox(tlFensavo.Tl(1172) & vbCrLf & tlFensavo.Tl(318), vbExclamation + vbOKOnly, "Fensavo - Admin")
            Exit Sub
        End Try

    End Sub

    Private Sub save_three_step_indicator()
        Try
            Dim strMessage As String = verify_three_step_indicator_data
            If UCase(strMessage) = "OK" Then
                If Not is_numeric_literal(txtThree_step_indicator_header_font_size.Text) OrElse Not is_numeric_literal(divide(cbxThree_step_indicator_sql_query.Text, ":")(0)) Then
                    MsgBox(tlFensavo.Tl(1172) & vbCrLf & tlFensavo.Tl(318), vbExclamation + vbOKOnly, "Fensavo - Admin")
                    Exit Sub
                End If
                Dim strSQL As String = "insert into object_attention_smart_three_step_indicator "
                strSQL = strSQL & "(company_id, object_id, description, header_text, "
                strSQL = strSQL & " header_font, header_fontsize, header_size, header_bold, header_italics, header_underline, SQL_query, value1_path, value2_path, value3_path) "
                strSQL = strSQL & "select '" & StrCompany_id & "', '" & txtThree_step_indicator_object_ID.Text.Replace("'", "''") & "', '" & txtThree_step_indicator_description.Text.Replace("'", "''") & "', '" & txtThree_step_indicator_header_text.Text.Replace("'", "''") & "', "
                strSQL = strSQL & "'" & cbxThree_step_indicator_header_font.Text.Replace("'", "''") & "', " & txtThree_step_indicator_header_font_size.Text & ", '" & txtThree_step_indicator_header_size.Text.Replace("'", "''") & "', "
                strSQL = strSQL & IIf(chkThree_step_indicator_bold_header.CheckState = CheckState.Checked, 1, 0) & ", "
                strSQL = strSQL & IIf(chkThree_step_indicator_italics_header.CheckState = CheckState.Checked, 1, 0) & ", "
                strSQL = strSQL & IIf(chkThree_step_indicator_underline_header.CheckState = CheckState.Checked, 1, 0) & ", "
                strSQL = strSQL & divide(cbxThree_step_indicator_sql_query.Text, ":")(0) & ", "
                strSQL = strSQL & "'" & cbxThree_step_indicator_value_1.Text.Replace("'", "''") & "', "
                strSQL = strSQL & "'" & cbxThree_step_indicator_value_2.Text.Replace("'", "''") & "', "
                strSQL = strSQL & "'" & cbxThree_step_indicator_value_3.Text.Replace("'", "''") & "' "
                strMessage = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strSQL)
                If UCase(strMessage) <> "OK" Then
                    If strMessage = "SQLError:2627" Or strMessage = "SQLError:2601" Then
                        MsgBox(tlFensavo.Tl(2548) & vbCrLf & tlFensavo.Tl(318), vbExclamation + vbOKOnly, "Fensavo - Admin")

                    Else
                        MsgBox(tlFensavo.Tl(1172) & vbCrLf & tlFensavo.Tl(318), vbExclamation + vbOKOnly, "Fensavo - Admin")
                        Exit Sub
                    End If
                Else
                    clear_three_step_indicator_form()
                    load_three_step_indicator_records()
                End If
            Else
                MsgBox(strMessage, vbExclamation + vbOKOnly, "Fensavo - Admin")
            End If
        Catch ex As Exception
            logg("Errors occurred in save_four_pack, message : " & ex.Message)
            MsgBox(tlFensavo.Tl(1172) & vbCrLf & tlFensavo.Tl(318), vbExclamation + vbOKOnly, "Fensavo - Admin")
            Exit Sub
        End Try

    End Sub

    Private Sub save_four_pack()
        Try
            Dim strMessage As String = verify_four_pack_data
            If UCase(strMessage) = "OK" Then
                If Not is_numeric_literal(txtFour_pack_object_id.Text) Then
                    MsgBox(tlFensavo.Tl(1172) & vbCrLf & tlFensavo.Tl(318), vbExclamation + vbOKOnly, "Fensavo - Admin")
                    Exit Sub
                End If
                Dim strSQL As String = "insert into object_attention_smart_four_pack "
                strSQL = strSQL & "(company_id, object_id, description, type_id_1, object_id_1, type_id_2, object_id_2, type_id_3, object_id_3, type_id_4, object_id_4, config_no) "
                strSQL = strSQL & "select '" & StrCompany_id & "', " & txtFour_pack_object_id.Text & ", '" & txtFour_pack_description.Text.Replace("'", "''") & "', "
                strSQL = strSQL & (IIf(IsNumeric(divide(cbxFour_pack_type_1.Text, ":")(0)), divide(cbxFour_pack_type_1.Text, ":")(0), "NULL")) & ", "
                strSQL = strSQL & (IIf(IsNumeric(divide(cbxFour_pack_object_1.Text, ":")(0)), divide(cbxFour_pack_object_1.Text, ":")(0), "NULL")) & ", "
                strSQL = strSQL & (IIf(IsNumeric(divide(cbxFour_pack_type_2.Text, ":")(0)), divide(cbxFour_pack_type_2.Text, ":")(0), "NULL")) & ", "
                strSQL = strSQL & (IIf(IsNumeric(divide(cbxFour_pack_object_2.Text, ":")(0)), divide(cbxFour_pack_object_2.Text, ":")(0), "NULL")) & ", "
                strSQL = strSQL & (IIf(IsNumeric(divide(cbxFour_pack_type_3.Text, ":")(0)), divide(cbxFour_pack_type_3.Text, ":")(0), "NULL")) & ", "
                strSQL = strSQL & (IIf(IsNumeric(divide(cbxFour_pack_object_3.Text, ":")(0)), divide(cbxFour_pack_object_3.Text, ":")(0), "NULL")) & ", "
                strSQL = strSQL & (IIf(IsNumeric(divide(cbxFour_pack_type_4.Text, ":")(0)), divide(cbxFour_pack_type_4.Text, ":")(0), "NULL")) & ", "
                strSQL = strSQL & (IIf(IsNumeric(divide(cbxFour_pack_object_4.Text, ":")(0)), divide(cbxFour_pack_object_4.Text, ":")(0), "NULL")) & ", "
                strSQL = strSQL & (If(IsNumeric(cbxFour_pack_config.Text), CInt(cbxFour_pack_config.Text), 0))
                strMessage = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strSQL)
                If UCase(strMessage) <> "OK" Then
                    If strMessage = "SQLError:2627" Or strMessage = "SQLError:2601" Then
                        MsgBox(tlFensavo.Tl(2548) & vbCrLf & tlFensavo.Tl(318), vbExclamation + vbOKOnly, "Fensavo - Admin")

                    Else
                        MsgBox(tlFensavo.Tl(1172) & vbCrLf & tlFensavo.Tl(318), vbExclamation + vbOKOnly, "Fensavo - Admin")
                        Exit Sub
                    End If
                Else
                    clear_four_pack()
                    load_four_pack_records()
                End If
            Else
                MsgBox(strMessage, vbExclamation + vbOKOnly, "Fensavo - Admin")
            End If
        Catch ex As Exception
            logg("Errors occurred in save_four_pack, message : " & ex.Message)
            MsgBox(tlFensavo.Tl(1172) & vbCrLf & tlFensavo.Tl(318), vbExclamation + vbOKOnly, "Fensavo - Admin")
            Exit Sub
        End Try

    End Sub

    Private Function is_numeric_literal(ByVal strValue As String) As Boolean
        Dim decValue As Decimal
        Return Decimal.TryParse(strValue, NumberStyles.Float, CultureInfo.InvariantCulture, decValue)
    End Function

End Class
