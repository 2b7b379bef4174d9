' Handles the smart grid heading font preview and saves the edited smart grid, PDF, three-step
' indicator and four-pack records of this form. Changes to the heading text, font name, bold and
' italics controls all go through update_font_preview, which keeps the last font it built in
' previewFont so the old one can be disposed. Each save routine first runs its verify function,
' which returns "OK" or a message to show, then checks numeric inputs with is_sql_number and
' builds an UPDATE statement by joining strings, doubling single quotes in text values. The
' statement goes to objws.dratenex_sysadm_3_0 together with the company id, company key and
' username. Only a reply equal to "OK", ignoring case, leads on to clearing the inputs and
' reloading that record list; any other reply leaves the inputs as they are.
Partial Public Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub txtAdmin_smartchart_and_grid__heading_TextChanged(sender As Object, e As EventArgs) Handles txtAdmin_smartchart_and_grid_heading.TextChanged
        Try
            update_font_preview()
        Catch ex As Exception
            logg("Errors occurred in txtAdmin_smartchart_and_grid__heading_TextChanged, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Holds the Font now shown on the preview label, so the next preview can dispose it once the
    ''' label has a new font.
    ''' </summary>
    Private previewFont As Font
    ''' <summary>
    ''' Rebuilds the preview only when the size text is numeric and a font name is chosen; otherwise
    ''' the label keeps its last font and text. Exceptions here are swallowed without logging.
    ''' </summary>
    Private Sub update_font_preview()
        Try
            If IsNumeric(txtAdmin_smartchart_and_grid_heading_fontsize.Text) = True And cbAdmin_smartchart_and_grid_heading_font.Text <> "" Then
                Dim newFont_family As Font
                ' test_font gets the bold and italics checkboxes, the font name and the raw size
                ' text, and returns the Font that is put on the label.
                newFont_family = test_font(cbxAdmin_smartchart_and_grid_header_bold, _
                                           cbxAdmin_smartchart_and_grid_header_italics, cbAdmin_smartchart_and_grid_heading_font.Text, _
                                            txtAdmin_smartchart_and_grid_heading_fontsize.Text)
                ' The new font goes on the label before the old one is disposed, so the label
                ' never holds a disposed font.
                lblAdmin_smartchart_and_grid_chart_font_display.Font = newFont_family
                ' The identity check stops the font that was just assigned from being disposed if
                ' test_font hands back the same instance.
                If previewFont IsNot Nothing AndAlso previewFont IsNot newFont_family Then previewFont.Dispose()
                previewFont = newFont_family
                lblAdmin_smartchart_and_grid_chart_font_display.Text = txtAdmin_smartchart_and_grid_heading.Text
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Changing the heading font name refreshes the preview.
    ''' </summary>
    Private Sub cbAdmin_smartchart_and_grid__heading_font_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbAdmin_smartchart_and_grid_heading_font.SelectedIndexChanged
        update_font_preview()
    End Sub

    ''' <summary>
    ''' Toggling bold refreshes the preview.
    ''' </summary>
    Private Sub cbxAdmin_smartchart_and_grid_header_bold_CheckedChanged(sender As Object, e As EventArgs) Handles cbxAdmin_smartchart_and_grid_header_bold.CheckedChanged
        update_font_preview()
    End Sub

    ''' <summary>
    ''' Toggling italics refreshes the preview.
    ''' </summary>
    Private Sub cbxAdmin_smartchart_and_grid__header_italics_CheckedChanged(sender As Object, e As EventArgs) Handles cbxAdmin_smartchart_and_grid_header_italics.CheckedChanged
        update_font_preview()
    End Sub

    ''' <summary>
    ''' Saves the smart grid row picked earlier. The order is field checks, then the selected-row
    ''' check, then numeric checks, then the update; the first failure shows a message and stops.
    ''' </summary>
    Private Sub update_grid()
        Try
            Dim strsql As String
            Dim StrError As String
            StrError = verify_grid_values()
            If UCase(StrError) <> "OK" Then
                MsgBox(StrError, MsgBoxStyle.Critical, "Fensavo - Admin")
                Exit Sub
            End If
            ' -1 means no row is selected. The update's where clause uses this number, so it must
            ' point at a real row before anything is sent.
            If iLast_selected_record_no = -1 Then
                MsgBox(tlFensavo.Tl(2407), MsgBoxStyle.Critical, "Fensavo - Admin")
                Exit Sub
            End If
            If Not is_sql_number(divide(cbxAdmin_attention_smartgrid_query_link.Text, ":")(0)) _
                OrElse Not is_sql_number(txtAdmin_attention_smartgrid_grid_fontsize.Text) _
                OrElse (Trim(txtAdmin_attention_smartgrid_grid_padding.Text) <> "" AndAlso Not is_sql_number(txtAdmin_attention_smartgrid_grid_padding.Text)) _
                OrElse (Trim(txtAdmin_attention_smartgrid_grid_headersize_pixels.Text) <> "" AndAlso Not is_sql_number(txtAdmin_attention_smartgrid_grid_headersize_pixels.Text)) Then
                MsgBox(tlFensavo.Tl(4768) & ", " & tlFensavo.Tl(318), MsgBoxStyle.Critical, "Fensavo - Admin")
                Exit Sub
            End If

            strsql = "update object_attention_smart_grid set "
            ' Doubling quotes keeps text such as it's inside the literal as it''s.
            strsql = strsql & "grid_description = '" & Replace(txtAdmin_attention_smartgrid_grid_description.Text, "'", "''") & "', "
            strsql = strsql & "sql_query_link = " & divide(cbxAdmin_attention_smartgrid_query_link.Text, ":")(0) & ", "
            strsql = strsql & "grid_heading_text = '" & Replace(txtAdmin_attention_smartgrid_grid_heading.Text, "'", "''") & "', "
            strsql = strsql & "grid_heading_font = '" & Replace(cbxAdmin_attention_smartgrid_grid_heading_font.Text, "'", "''") & "', "
            strsql = strsql & "grid_heading_font_size = '" & Replace(txtAdmin_attention_smartgrid_grid_heading_fontsize.Text, "'", "''") & "', "
            strsql = strsql & "grid_font = '" & Replace(cbxAdmin_attention_smartgrid_grid_font.Text, "'", "''") & "', "
            strsql = strsql & "grid_font_size = " & txtAdmin_attention_smartgrid_grid_fontsize.Text & ", "
            strsql = strsql & "backdrop = '" & Replace(divide(cbxAdmin_attention_smartgrid_DB_background_pictures.Text, ":")(0), "'", "''") & "', "
            strsql = strsql & "padding = " & IIf(Trim(txtAdmin_attention_smartgrid_grid_padding.Text) = "", "0", Trim(txtAdmin_attention_smartgrid_grid_padding.Text)) & ", "
            ' Each colour column takes the string get_KPI_color returns for its combo, placed
            ' inside quotes.
            strsql = strsql & "grid_color1 = '" & get_KPI_color(cbxAdmin_attention_smartgrid_grid_color1) & "', "
            strsql = strsql & "grid_color2 = '" & get_KPI_color(cbxAdmin_attention_smartgrid_grid_color2) & "', "
            ' header_percent takes the value of the header size pixels box, untrimmed, or 0 when
            ' that box is blank.
            strsql = strsql & "header_percent = " & IIf(Trim(txtAdmin_attention_smartgrid_grid_headersize_pixels.Text) = "", 0, txtAdmin_attention_smartgrid_grid_headersize_pixels.Text) & ", "
            strsql = strsql & "text_color_heading = '" & get_KPI_color(cbxAdmin_attention_smartgrid_grid_textcolor_heading) & "', "
            strsql = strsql & "text_color_grid = '" & get_KPI_color(cbxAdmin_attention_smartgrid_textcolor_grid) & "', "
            strsql = strsql & "grid_header_background_color = '" & get_KPI_color(cbxAdmin_attention_smartgrid_grid_header_backgroundcolor) & "' "
            ' The update targets only the row number stored from the last selection.
            strsql = strsql & " where record_no = " & iLast_selected_record_no
            ' The web service reply decides the outcome; anything other than "OK" gets the generic
            ' error message and keeps the user's input.
            StrError = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strsql)
            If UCase(StrError) <> "OK" Then
                MsgBox(tlFensavo.Tl(4768) & ", " & tlFensavo.Tl(318), MsgBoxStyle.Critical, "Fensavo - Admin")
                Exit Sub
            End If
            ' Clearing and then reloading shows the saved values and leaves the inputs empty for
            ' the next edit.
            clear_grid()
            load_grid_values()
        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, update_grid, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Saves a PDF object found by the object id typed in the form plus the current company id, not
    ''' by a list selection. A verify failure shows an exclamation box, while a bad number or a
    ''' failed save shows a critical one.
    ''' </summary>
    Private Sub Update_pdf()
        Try
            Dim strsql As String
            Dim StrError As String
            StrError = verify_PDF_data()
            If UCase(StrError) <> "OK" Then
                MsgBox(StrError, MsgBoxStyle.Exclamation, "Fensavo - Admin")
                Exit Sub
            End If
            ' All five values below are written unquoted, so each one must parse before the
            ' statement is built. That includes element 0 of divide's result for the file and file
            ' category combos.
            If Not is_sql_number(txtPDF_header_fontsize.Text) _
                OrElse Not is_sql_number(txtPDF_header_size.Text) _
                OrElse Not is_sql_number(divide(cbxPDF_file.Text, ":")(0)) _
                OrElse Not is_sql_number(divide(cbxPDF_file_category.Text, ":")(0)) _
                OrElse Not is_sql_number(txtPDF_object_id.Text) Then
                MsgBox(tlFensavo.Tl(4768) & ", " & tlFensavo.Tl(318), MsgBoxStyle.Critical, "Fensavo - Admin")
                Exit Sub
            End If
            strsql = "update object_attention_smart_PDF set description = '" & Replace(txtPDF_description.Text, "'", "''") & "', header_text = '" & Replace(txtPDF_header_text.Text, "'", "''") & "', "
            strsql = strsql & "header_font = '" & Replace(cbxPDF_header_font.Text, "'", "''") & "', header_fontsize = " & txtPDF_header_fontsize.Text & ", header_size = " & txtPDF_header_size.Text & ", "
            ' Checkboxes become 1 or 0; only the Checked state gives 1, so an indeterminate box is
            ' stored as 0.
            strsql = strsql & "header_bold = " & IIf(chkPDF_header_bold.CheckState = CheckState.Checked, 1, 0).ToString() & _
                ", header_italics = " & IIf(chkPDF_header_italics.CheckState = CheckState.Checked, 1, 0).ToString() & ", "
            strsql = strsql & "header_underline = " & IIf(chkPDF_header_underline.CheckState = CheckState.Checked, 1, 0).ToString() & _
                ", DB_file_ID = " & divide(cbxPDF_file.Text, ":")(0) & ", DB_file_category_ID = " & divide(cbxPDF_file_category.Text, ":")(0)
            ' The row is matched on object id and company id together.
            strsql = strsql & " where object_id = " & txtPDF_object_id.Text & " and company_id = '" & StrCompany_id & "'"
            StrError = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strsql)
            If UCase(StrError) <> "OK" Then
                MsgBox(tlFensavo.Tl(4768) & ", " & tlFensavo.Tl(318), MsgBoxStyle.Critical, "Fensavo - Admin")
                Exit Sub
            End If
            clear_pdf()
            load_pdf_grid()
        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, update_pdf, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Saves a three-step indicator matched on company id and the typed object id, following the
    ''' same verify, number check, update, clear and reload steps as the other saves.
    ''' </summary>
    Private Sub update_three_step_indicator()
        Try
            Dim strsql, strError As String
            strError = verify_three_step_indicator_data()
            If UCase(strError) <> "OK" Then
                MsgBox(strError, MsgBoxStyle.Exclamation, "Fensavo - Admin")
                Exit Sub
            End If
            ' Font size, header size, the query id from divide and the object id are written
            ' unquoted, so each must parse as a number.
            If Not is_sql_number(txtThree_step_indicator_header_font_size.Text) _
                OrElse Not is_sql_number(txtThree_step_indicator_header_size.Text) _
                OrElse Not is_sql_number(divide(cbxThree_step_indicator_sql_query.Text, ":")(0)) _
                OrElse Not is_sql_number(txtThree_step_indicator_object_ID.Text) Then
                MsgBox(tlFensavo.Tl(4768) & ", " & tlFensavo.Tl(318), MsgBoxStyle.Critical, "Fensavo - Admin")
                Exit Sub
            End If
            strsql = "update object_attention_smart_three_step_indicator set "
            ' object_id is set to the same value the where clause matches on, so the row keeps its
            ' id.
            strsql = strsql & " object_id = '" & Replace(txtThree_step_indicator_object_ID.Text, "'", "''") & "', "
            strsql = strsql & " description = '" & Replace(txtThree_step_indicator_description.Text, "'", "''") & "', "
            strsql = strsql & " header_text = '" & Replace(txtThree_step_indicator_header_text.Text, "'", "''") & "', "
            strsql = strsql & " header_font = '" & Replace(cbxThree_step_indicator_header_font.Text, "'", "''") & "', "
            strsql = strsql & " header_fontsize = " & txtThree_step_indicator_header_font_size.Text & ", "
            strsql = strsql & " header_size = " & txtThree_step_indicator_header_size.Text & ", "
            ' Checked gives 1; unchecked or indeterminate gives 0.
            strsql = strsql & " header_bold = " & IIf(chkThree_step_indicator_bold_header.CheckState = CheckState.Checked, 1, 0) & ", "
            strsql = strsql & " header_italics = " & IIf(chkThree_step_indicator_italics_header.CheckState = CheckState.Checked, 1, 0) & ", "
            strsql = strsql & " header_underline = " & IIf(chkThree_step_indicator_underline_header.CheckState = CheckState.Checked, 1, 0) & ", "
            ' Takes element 0 of divide's result for ":" from the query combo, unquoted.
            strsql = strsql & " sql_query = " & divide(cbxThree_step_indicator_sql_query.Text, ":")(0) & ", "
            ' The three value paths are stored as the raw combo text, with quotes doubled.
            strsql = strsql & " value1_path = '" & Replace(cbxThree_step_indicator_value_1.Text, "'", "''") & "', "
            strsql = strsql & " value2_path = '" & Replace(cbxThree_step_indicator_value_2.Text, "'", "''") & "', "
            strsql = strsql & " value3_path = '" & Replace(cbxThree_step_indicator_value_3.Text, "'", "''") & "' "
            strsql = strsql & " where company_id = '" & StrCompany_id & "' and object_id = " & txtThree_step_indicator_object_ID.Text
            strError = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strsql)
            If UCase(strError) <> "OK" Then
                MsgBox(tlFensavo.Tl(4768) & ", " & tlFensavo.Tl(318), MsgBoxStyle.Critical, "Fensavo - Admin")
                Exit Sub
            End If
            clear_three_step_indicator_form()
            load_three_step_indicator_records()
        Catch ex As Exception
            logg("Errors occurred in update_three_step_indicator, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Saves a four-pack object matched on company id and object id. Its catch block also shows the
    ''' error message, unlike the other save routines.
    ''' </summary>
    Private Sub update_four_pack()
        Try
            Dim strsql As String
            Dim strError As String
            strError = verify_four_pack_data()
            'search for the amount of values used in the config this should match with cbxFour_pack_config
            If cbxFour_pack_config.Text <> "" AndAlso used_four_pack_locations().ToString <> cbxFour_pack_config.Text.Substring(0, 1) Then
                MsgBox(tlFensavo.Tl(756) & " : " & tlFensavo.Tl(4817) & tlFensavo.Tl(4818), MsgBoxStyle.Exclamation, "Fensavo - Admin")
            End If
            ' The verify result is acted on only after the config warning, so both messages can
            ' appear one after the other.
            If UCase(strError) <> "OK" Then
                MsgBox(strError, MsgBoxStyle.Exclamation, "Fensavo - Admin")
                Exit Sub
            End If
            ' Only the object id is checked here; the slot values below fall back to 0 rather than
            ' blocking the save.
            If Not is_sql_number(txtFour_pack_object_id.Text) Then
                MsgBox(tlFensavo.Tl(4768) & ", " & tlFensavo.Tl(318), MsgBoxStyle.Critical, "Fensavo - Admin")
                Exit Sub
            End If
            strsql = "update object_attention_smart_four_pack set "
            strsql = strsql & " object_id = " & txtFour_pack_object_id.Text & ", "
            strsql = strsql & " description = '" & Replace(txtFour_pack_description.Text, "'", "''") & "', "
            ' For each type and object slot, element 0 of divide's result is written when
            ' IsNumeric accepts it; any other value, for example an unused slot, is stored as 0.
            strsql = strsql & " type_id_1 =" & IIf(IsNumeric(divide(cbxFour_pack_type_1.Text, ":")(0)) = True, divide(cbxFour_pack_type_1.Text, ":")(0), "0") & ", "
            strsql = strsql & " type_id_2 =" & IIf(IsNumeric(divide(cbxFour_pack_type_2.Text, ":")(0)) = True, divide(cbxFour_pack_type_2.Text, ":")(0), "0") & ", "
            strsql = strsql & " type_id_3 =" & IIf(IsNumeric(divide(cbxFour_pack_type_3.Text, ":")(0)) = True, divide(cbxFour_pack_type_3.Text, ":")(0), "0") & ", "
            strsql = strsql & " type_id_4 =" & IIf(IsNumeric(divide(cbxFour_pack_type_4.Text, ":")(0)) = True, divide(cbxFour_pack_type_4.Text, ":")(0), "0") & ", "
            strsql = strsql & " object_id_1 =" & IIf(IsNumeric(divide(cbxFour_pack_object_1.Text, ":")(0)) = True, divide(cbxFour_pack_object_1.Text, ":")(0), "0") & ", "
            strsql = strsql & " object_id_2 =" & IIf(IsNumeric(divide(cbxFour_pack_object_2.Text, ":")(0)) = True, divide(cbxFour_pack_object_2.Text, ":")(0), "0") & ", "
            strsql = strsql & " object_id_3 =" & IIf(IsNumeric(divide(cbxFour_pack_object_3.Text, ":")(0)) = True, divide(cbxFour_pack_object_3.Text, ":")(0), "0") & ", "
            strsql = strsql & " object_id_4 =" & IIf(IsNumeric(divide(cbxFour_pack_object_4.Text, ":")(0)) = True, divide(cbxFour_pack_object_4.Text, ":")(0), "0") & ", "
            strsql = strsql & " config_no = " & IIf(IsNumeric(cbxFour_pack_config.Text) = True, cbxFour_pack_config.Text, "0")
            strsql = strsql & " where company_id = '" & StrCompany_id & "' and object_id = " & txtFour_pack_object_id.Text
            strError = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strsql)
            If UCase(strError) <> "OK" Then
                MsgBox(tlFensavo.Tl(4768) & ", " & tlFensavo.Tl(318), MsgBoxStyle.Critical, "Fensavo - Admin")

                Exit Sub
            End If
            clear_four_pack()
            load_four_pack_records()
        Catch ex As Exception
            ' A failure here is logged and also reported to the user.
            logg("Errors occurred in update_four_pack, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(4768) & ", " & tlFensavo.Tl(318), MsgBoxStyle.Critical, "Fensavo - Admin")
        End Try
    End Sub
    ''' <summary>
    ''' Empties every PDF input and the header text preview; SelectedIndex -1 clears the combo
    ''' selections.
    ''' </summary>
    Private Sub clear_pdf()
        Try
            txtPDF_object_id.Text = ""
            txtPDF_description.Text = ""
            cbxPDF_file_category.SelectedIndex = -1
            cbxPDF_file.SelectedIndex = -1
            chkPDF_header_bold.CheckState = CheckState.Unchecked
            chkPDF_header_italics.CheckState = CheckState.Unchecked
            chkPDF_header_underline.CheckState = CheckState.Unchecked
            txtPDF_header_text.Text = ""
            cbxPDF_header_font.SelectedIndex = -1
            txtPDF_header_fontsize.Text = ""
            txtPDF_header_size.Text = ""
            lblPDF_header_text_preview.Text = ""
        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, clear_pdf, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Empties the three-step inputs. The header font combo is cleared by its Text and then by
    ''' SelectedIndex as well.
    ''' </summary>
    Private Sub clear_three_step_indicator_form()
        Try
            txtThree_step_indicator_object_ID.Text = ""
            txtThree_step_indicator_description.Text = ""
            txtThree_step_indicator_header_text.Text = ""
            cbxThree_step_indicator_header_font.Text = ""
            txtThree_step_indicator_header_font_size.Text = ""
            txtThree_step_indicator_header_size.Text = ""
            cbxThree_step_indicator_sql_query.Text = ""
            chkThree_step_indicator_bold_header.CheckState = CheckState.Unchecked
            chkThree_step_indicator_italics_header.CheckState = CheckState.Unchecked
            chkThree_step_indicator_underline_header.CheckState = CheckState.Unchecked
            cbxThree_step_indicator_value_1.Text = ""
            cbxThree_step_indicator_value_2.Text = ""
            cbxThree_step_indicator_value_3.Text = ""
            cbxThree_step_indicator_header_font.SelectedIndex = -1
        Catch ex As Exception
            logg("Errors occurred in clear_three_step_indicator_form, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    ''' <summary>
    ''' Empties the four-pack inputs; SelectedIndex -1 leaves each type, object and config combo
    ''' with no selection.
    ''' </summary>
    Private Sub clear_four_pack()
        Try
            txtFour_pack_object_id.Text = ""
            txtFour_pack_description.Text = ""
            cbxFour_pack_type_1.SelectedIndex = -1
            cbxFour_pack_type_2.SelectedIndex = -1
            cbxFour_pack_type_3.SelectedIndex = -1
            cbxFour_pack_type_4.SelectedIndex = -1
            cbxFour_pack_object_1.SelectedIndex = -1
            cbxFour_pack_object_2.SelectedIndex = -1
            cbxFour_pack_object_3.SelectedIndex = -1
            cbxFour_pack_object_4.SelectedIndex = -1
            cbxFour_pack_config.SelectedIndex = -1
        Catch ex As Exception
            logg("Errors occurred in clear_four_pack, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Tells whether text parses as a Decimal under the invariant culture, with only surrounding
    ''' spaces, a leading sign and a "." decimal point allowed. For example, " -2.5 " is True, while
    ''' "2,5", "1e3", "$5", empty text and values beyond the Decimal range are False.
    ''' </summary>
    Private Function is_sql_number(ByVal strValue As String) As Boolean
        Dim dValue As Decimal
        Return Decimal.TryParse(strValue, System.Globalization.NumberStyles.AllowLeadingWhite Or _
                                System.Globalization.NumberStyles.AllowTrailingWhite Or _
                                System.Globalization.NumberStyles.AllowLeadingSign Or _
                                System.Globalization.NumberStyles.AllowDecimalPoint, _
                                System.Globalization.CultureInfo.InvariantCulture, dValue)
    End Function
    ''' <summary>
    ''' Returns "OK" unless a required field is empty. Object id, description and config are checked
    ''' in that order, and only the first missing one is reported, as its label text plus Tl(1350).
    ''' If an exception occurs, it is logged and the value set so far is returned.
    ''' </summary>
    Private Function verify_four_pack_data() As String
        verify_four_pack_data = "OK"
        Try
            If Len(Trim(txtFour_pack_object_id.Text)) = 0 Then
                verify_four_pack_data = tlFensavo.Tl(373) & " " & tlFensavo.Tl(1350)
                Exit Function
            End If
            If Len(Trim(txtFour_pack_description.Text)) = 0 Then
                verify_four_pack_data = tlFensavo.Tl(2257) & " " & tlFensavo.Tl(1350)
                Exit Function
            End If
            If cbxFour_pack_config.Text = "" Then
                verify_four_pack_data = tlFensavo.Tl(4816) & " " & tlFensavo.Tl(1350)
                Exit Function
            End If
        Catch ex As Exception
            logg("Errors occurred in verify_four_pack_data, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Function
End Class
