' Code behind an admin form that saves a mixed slide and loads saved smart grid and PDF object
' rows back into their editors. update_mixed_slide first asks verify_mixed_slide_data for "ok",
' then builds one UPDATE statement from the slide's six type/object combo boxes and sends it
' through the objws service. After a successful save it clears the editor and reloads the grid.
' verify_mixed_slide_data uses used_locations to compare how many object slots are filled with the
' chosen config. edit_grid and edit_PDF copy the first selected row of their grid into the edit
' controls, turning database nulls into defaults.
Imports System.Runtime.InteropServices.ComTypes
Imports DevExpress.Utils.VTabs

Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native

Imports DevExpress.XtraEditors.Filtering.Templates

Imports Microsoft.Office.Interop




Imports DevExpress.Spreadsheet

Imports DevExpress.XtraGauges
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Base
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Win.Base
Imports DevExpress.XtraGauges.Core.Drawing
Imports DevExpress.XtraEditors.Mask.Design

Imports DevExpress.Charts.Model
Imports DevExpress.XtraCharts.Designer
Imports DevExpress.XtraCharts.Wizard
Imports DevExpress.DataAccess.ConnectionParameters
Imports DevExpress.XtraCharts.Printing
Imports System.Security.Cryptography



Partial Public Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Saves the mixed slide being edited, but only after verification passes. Validation messages,
    ''' save failures and exceptions are reported to the user or the log, and nothing is rethrown.
    ''' </summary>
    Private Sub update_mixed_slide()
        Try
            Dim verification_result As String
            Dim StrUpdate As String

            verification_result = verify_mixed_slide_data()

            ' The verifier returns lowercase "ok" on success, so UCase makes the comparison
            ' case-insensitive; any other text is a user-facing message shown in the Else branch.
            If UCase(verification_result) = "OK" Then
                ' slide_id appears in both the SET list and the WHERE clause, so this statement
                ' can't change a slide's id.
                StrUpdate = "update object_attention_mixed_slide set slide_id = " & txtMixed_slide_slideID.Text & ", "
                ' Single quotes are doubled so that a description containing an apostrophe stays
                ' inside its SQL string literal.
                StrUpdate = StrUpdate & "slide_description = '" & Replace(txtMixedSlide_slide_description.Text, "'", "''") & "', "
                ' Each combo box's text is split on ":" and the first piece is used if it is
                ' numeric, so an entry like "3:Chart" writes 3; empty or non-numeric text writes
                ' SQL NULL.
                StrUpdate = StrUpdate & "type_1 = " & IIf(IsNumeric(divide(cbxMixed_slide_type_1.Text, ":")(0)), divide(cbxMixed_slide_type_1.Text, ":")(0), "NULL") & ", "
                StrUpdate = StrUpdate & "object_id_1 = " & IIf(IsNumeric(divide(cbxMixed_slide_object_ID_1.Text, ":")(0)), divide(cbxMixed_slide_object_ID_1.Text, ":")(0), "NULL") & ", "
                StrUpdate = StrUpdate & "type_2 = " & IIf(IsNumeric(divide(cbxMixed_slide_type_2.Text, ":")(0)), divide(cbxMixed_slide_type_2.Text, ":")(0), "NULL") & ", "
                StrUpdate = StrUpdate & "object_id_2 = " & IIf(IsNumeric(divide(cbxMixed_slide_object_ID_2.Text, ":")(0)), divide(cbxMixed_slide_object_ID_2.Text, ":")(0), "NULL") & ", "
                StrUpdate = StrUpdate & "type_3 = " & IIf(IsNumeric(divide(cbxMixed_slide_type_3.Text, ":")(0)), divide(cbxMixed_slide_type_3.Text, ":")(0), "NULL") & ", "
                StrUpdate = StrUpdate & "object_id_3 = " & IIf(IsNumeric(divide(cbxMixed_slide_object_ID_3.Text, ":")(0)), divide(cbxMixed_slide_object_ID_3.Text, ":")(0), "NULL") & ", "
                StrUpdate = StrUpdate & "type_4 = " & IIf(IsNumeric(divide(cbxMixed_slide_type_4.Text, ":")(0)), divide(cbxMixed_slide_type_4.Text, ":")(0), "NULL") & ", "
                StrUpdate = StrUpdate & "object_id_4 = " & IIf(IsNumeric(divide(cbxMixed_slide_object_ID_4.Text, ":")(0)), divide(cbxMixed_slide_object_ID_4.Text, ":")(0), "NULL") & ", "
                StrUpdate = StrUpdate & "type_5 = " & IIf(IsNumeric(divide(cbxMixed_slide_type_5.Text, ":")(0)), divide(cbxMixed_slide_type_5.Text, ":")(0), "NULL") & ", "
                StrUpdate = StrUpdate & "object_id_5 = " & IIf(IsNumeric(divide(cbxMixed_slide_object_ID_5.Text, ":")(0)), divide(cbxMixed_slide_object_ID_5.Text, ":")(0), "NULL") & ", "
                StrUpdate = StrUpdate & "type_6 = " & IIf(IsNumeric(divide(cbxMixed_slide_type_6.Text, ":")(0)), divide(cbxMixed_slide_type_6.Text, ":")(0), "NULL") & ", "
                StrUpdate = StrUpdate & "object_id_6 = " & IIf(IsNumeric(divide(cbxMixed_slide_object_ID_6.Text, ":")(0)), divide(cbxMixed_slide_object_ID_6.Text, ":")(0), "NULL") & ", "
                ' config_no uses the whole combo box text rather than a split piece, so it is
                ' written only when the entire text is numeric.
                StrUpdate = StrUpdate & "config_no = " & IIf(IsNumeric(cbxMixed_slide_config.Text), cbxMixed_slide_config.Text, "NULL") & " "
                StrUpdate = StrUpdate & " where slide_id = " & txtMixed_slide_slideID.Text

                ' The service call returns "OK" on success; anything else counts as a failure, and
                ' the typed values stay in the form.
                verification_result = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, StrUpdate)
                If UCase(verification_result) <> "OK" Then
                    MsgBox(tlFensavo.Tl(1497) & " " & LCase(tlFensavo.Tl(281) & tlFensavo.Tl(1669)), MsgBoxStyle.Critical, "Fensavo Admin")
                Else
                    ' The editor is cleared and the grid reloaded only after a successful save, so
                    ' the list shows the stored row.
                    clear_smart_slide()
                    load_mixed_slide_grid()
                End If
            Else
                MsgBox(verification_result, MsgBoxStyle.Exclamation, "Fensavo - Admin")
            End If

        Catch ex As Exception

            logg("Errors occurred in frmAdmin_smart_chart_and_grid, update_mixed_slide, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Returns "ok" when the slide can be saved, otherwise a translated message. The first failed
    ''' check returns at once, so later checks don't run.
    ''' </summary>
    Private Function verify_mixed_slide_data() As String
        Dim verify As String = "ok"

        Try
            'verify if id = number :
            If Not IsNumeric(txtMixed_slide_slideID.Text) Then
                verify = tlFensavo.Tl(373) & " " & tlFensavo.Tl(1352)  'id invalid must only be numbers
                Return verify
            End If

            ' When no config is selected, the helper tries to select the value "1" as a default
            ' before the selection is checked again.
            If cbxMixed_slide_config.SelectedIndex = -1 Then
                choose_value_in_combobox(cbxMixed_slide_config, "1")
            End If

            If cbxMixed_slide_config.SelectedIndex = -1 Then
                verify = tlFensavo.Tl(4825)  'config not selected
                Return verify
            End If

            ' Compares the count of filled object slots with the first character of the config
            ' text. For example, three filled slots with a config text starting "4" gives "3" <>
            ' "4". A mismatch only shows a warning, and verification carries on.
            If used_locations().ToString <> cbxMixed_slide_config.Text(0).ToString Then

                MsgBox(tlFensavo.Tl(756) & " : " & tlFensavo.Tl(4817) & tlFensavo.Tl(4818), MsgBoxStyle.Exclamation, "Fensavo - Admin")
            End If


            ' Trim makes a description of only spaces count as empty.
            If Len(Trim(txtMixedSlide_slide_description.Text)) = 0 Then
                verify = tlFensavo.Tl(4824)  'description is empty
                Return verify
            End If

        Catch ex As Exception

            ' An exception anywhere above turns the result into an error message, so the caller
            ' won't save.
            verify = tlFensavo.Tl(325) & " " & tlFensavo.Tl(1155) 'Errors occurred in the verification of the data
        End Try

        Return verify

    End Function

    ''' <summary>
    ''' Counts how many of the six object ID combo boxes have any text (0 to 6). The type boxes are
    ''' ignored, and exceptions are swallowed, leaving the count reached so far.
    ''' </summary>
    Private Function used_locations() As Integer
        Dim answer As Integer = 0

        Try


            If cbxMixed_slide_object_ID_1.Text <> "" Then
                answer += 1
            End If
            If cbxMixed_slide_object_ID_2.Text <> "" Then
                answer += 1
            End If
            If cbxMixed_slide_object_ID_3.Text <> "" Then
                answer += 1
            End If
            If cbxMixed_slide_object_ID_4.Text <> "" Then
                answer += 1
            End If
            If cbxMixed_slide_object_ID_5.Text <> "" Then
                answer += 1
            End If
            If cbxMixed_slide_object_ID_6.Text <> "" Then
                answer += 1
            End If

        Catch ex As Exception

        End Try

        Return answer

    End Function

    ''' <summary>
    ''' Same counting as used_locations, but over the four four-pack object combo boxes (0 to 4).
    ''' Exceptions are logged instead of ignored.
    ''' </summary>
    Private Function used_four_pack_locations() As Integer
        Dim answer As Integer = 0

        Try


            If cbxFour_pack_object_1.Text <> "" Then
                answer += 1
            End If
            If cbxFour_pack_object_2.Text <> "" Then
                answer += 1
            End If
            If cbxFour_pack_object_3.Text <> "" Then
                answer += 1
            End If
            If cbxFour_pack_object_4.Text <> "" Then
                answer += 1
            End If


        Catch ex As Exception
            logg("Errors occurred in used_four_pack_locations, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return answer

    End Function

    ''' <summary>
    ''' Fills the smart grid editor from the first selected row of dgvAdmin_attention_smartgrid.
    ''' </summary>
    Private Sub edit_grid()
        Dim selectedRow As New DataGridViewRow()

        Try
            ' The editor is cleared before the row is read, so it stays empty if the read below
            ' fails.
            clear_grid()

            ' SelectedRows(0) throws when no row is selected; the Catch then logs it and the
            ' editor stays cleared.
            selectedRow = dgvAdmin_attention_smartgrid.SelectedRows(0)

            If Not IsNothing(selectedRow) Then
                ' Database nulls become empty strings so the text boxes never receive DBNull.
                Me.txtAdmin_attention_smartgrid_grid_id.Text = IIf(IsDBNull(selectedRow.Cells("grid_id").Value), "", selectedRow.Cells("grid_id").Value)
                Me.txtAdmin_attention_smartgrid_grid_description.Text = IIf(IsDBNull(selectedRow.Cells("grid_description").Value), "", selectedRow.Cells("grid_description").Value)
                choose_value_in_combobox(Me.cbxAdmin_attention_smartgrid_query_link, selectedRow.Cells("sql_query_link").Value)
                Me.txtAdmin_attention_smartgrid_grid_heading.Text = IIf(IsDBNull(selectedRow.Cells("grid_heading_text").Value), "", selectedRow.Cells("grid_heading_text").Value)
                select_value_in_combobox(Me.cbxAdmin_attention_smartgrid_grid_heading_font, selectedRow.Cells("grid_heading_font").Value)
                Me.txtAdmin_attention_smartgrid_grid_heading_fontsize.Text = IIf(IsDBNull(selectedRow.Cells("grid_heading_font_size").Value), "", selectedRow.Cells("grid_heading_font_size").Value)
                select_value_in_combobox(Me.cbxAdmin_attention_smartgrid_grid_font, selectedRow.Cells("grid_font").Value)
                Me.txtAdmin_attention_smartgrid_grid_fontsize.Text = IIf(IsDBNull(selectedRow.Cells("grid_font_size").Value), "", selectedRow.Cells("grid_font_size").Value)
                ' backdrop is first written straight to the combo box text, then selected again
                ' through select_value_in_combobox at the end of this block.
                Me.cbxAdmin_attention_smartgrid_DB_background_pictures.Text = IIf(IsDBNull(selectedRow.Cells("backdrop").Value), "", selectedRow.Cells("backdrop").Value)
                Me.txtAdmin_attention_smartgrid_grid_padding.Text = IIf(IsDBNull(selectedRow.Cells("padding").Value), "", selectedRow.Cells("padding").Value)
                ' Color columns are set through choose_color, with the raw cell value passed on
                ' unchanged.
                choose_color(Me.cbxAdmin_attention_smartgrid_grid_color1, selectedRow.Cells("grid_color1").Value)
                choose_color(Me.cbxAdmin_attention_smartgrid_grid_color2, selectedRow.Cells("grid_color2").Value)
                Me.txtAdmin_attention_smartgrid_grid_headersize_pixels.Text = IIf(IsDBNull(selectedRow.Cells("header_percent").Value), "", selectedRow.Cells("header_percent").Value)
                choose_color(Me.cbxAdmin_attention_smartgrid_grid_textcolor_heading, selectedRow.Cells("text_color_heading").Value)
                choose_color(Me.cbxAdmin_attention_smartgrid_textcolor_grid, selectedRow.Cells("text_color_grid").Value)
                choose_color(Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor, selectedRow.Cells("grid_header_background_color").Value)
                select_value_in_combobox(Me.cbxAdmin_attention_smartgrid_DB_background_pictures, selectedRow.Cells("backdrop").Value)

            End If


        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, edit_grid, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

    ''' <summary>
    ''' Fills the PDF object editor from the first selected row of dgvPDF. The controls are not
    ''' cleared first, and any exception, including an empty selection, is silently ignored.
    ''' </summary>
    Private Sub edit_PDF()
        Dim selectedRow As New DataGridViewRow()

        Try

            selectedRow = dgvPDF.SelectedRows(0)

            If Not IsNothing(selectedRow) Then
                Me.txtPDF_object_id.Text = IIf(IsDBNull(selectedRow.Cells("object_id").Value), "", selectedRow.Cells("object_id").Value)
                Me.txtPDF_description.Text = IIf(IsDBNull(selectedRow.Cells("description").Value), "", selectedRow.Cells("description").Value)
                select_value_in_combobox(cbxPDF_file_category, selectedRow.Cells("DB_file_category_ID").Value)
                select_value_in_combobox(cbxPDF_file, selectedRow.Cells("DB_file_ID").Value)
                ' A checkbox is checked only when the column is non-null and True; null or False
                ' both leave it unchecked.
                Me.chkPDF_header_bold.CheckState = IIf(Not IsDBNull(selectedRow.Cells("header_bold").Value) AndAlso selectedRow.Cells("header_bold").Value = True, CheckState.Checked, CheckState.Unchecked)
                Me.chkPDF_header_italics.CheckState = IIf(Not IsDBNull(selectedRow.Cells("header_italics").Value) AndAlso selectedRow.Cells("header_italics").Value = True, CheckState.Checked, CheckState.Unchecked)
                Me.chkPDF_header_underline.CheckState = IIf(Not IsDBNull(selectedRow.Cells("header_underline").Value) AndAlso selectedRow.Cells("header_underline").Value = True, CheckState.Checked, CheckState.Unchecked)
                Me.txtPDF_header_text.Text = IIf(IsDBNull(selectedRow.Cells("header_text").Value), "", selectedRow.Cells("header_text").Value)
                Me.txtPDF_header_fontsize.Text = IIf(IsDBNull(selectedRow.Cells("header_fontsize").Value), "", selectedRow.Cells("header_fontsize").Value)
                ' Unlike the other text fields, a null header size becomes "0" rather than an
                ' empty string.
                Me.txtPDF_header_size.Text = IIf(IsDBNull(selectedRow.Cells("header_size").Value), "0", selectedRow.Cells("header_size").Value)
                select_value_in_combobox(Me.cbxPDF_header_font, selectedRow.Cells("header_font").Value)
                ' The preview is refreshed last because it reads the font, size, text and style
                ' flags from the controls filled above.
                update_header_font_preview(Me.lblPDF_header_text_preview, Me.txtPDF_header_fontsize.Text, Me.txtPDF_header_text.Text, Me.cbxPDF_header_font.Text, IIf(Me.chkPDF_header_bold.CheckState = CheckState.Checked, True, False), IIf(Me.chkPDF_header_italics.CheckState = CheckState.Checked, True, False), IIf(Me.chkPDF_header_underline.CheckState = CheckState.Checked, True, False), Me.txtPDF_header_size.Text)

            End If


        Catch ex As Exception
        End Try


    End Sub


End Class
