' Loads the selected row of each dashboard component grid (three-step indicator, four-pack, gauge,
' web page) into that component's editor controls on the admin form, and resets the gauge editor.
' Each edit routine reads the first selected row of its own grid and copies cells by column name
' into text boxes, check boxes and combo boxes. Missing cell values become empty text, "0" or an
' unchecked box. Combo selection is handed to select_value_in_combobox, and the gauge background
' colour to choose_color. Errors are written through logg with the routine name and are not raised
' to the caller.
Imports System.ComponentModel
Imports System.Data.Odbc
Imports System.Runtime.Remoting.Messaging
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraScheduler.Native
Imports Google.Apis.Drive.v3.Data
Imports Newtonsoft.Json
Imports System.Web.Script.Serialization
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors

Partial Public Class frmAdmin_smart_chart_and_grid
    Inherits XtraForm


    ''' <summary>
    ''' Copies the selected three-step indicator row into its editor and then redraws the header
    ''' preview from the controls just filled.
    ''' </summary>
    Private Sub edit_three_step_indicator_record()
        Dim drEntry As New DataGridViewRow
        Try
            ' With no row selected, SelectedRows(0) throws. The Catch logs it and the editor keeps
            ' whatever it showed before.
            drEntry = dgvThree_step_indicator.SelectedRows(0)
            If Not IsNothing(drEntry) Then
                ' Both Nothing and DBNull become empty text, so a blank database column leaves an
                ' empty box rather than failing the assignment.
                txtThree_step_indicator_object_ID.Text = IIf(IsNothing(drEntry.Cells("object_id").Value) OrElse IsDBNull(drEntry.Cells("object_id").Value), "", drEntry.Cells("object_id").Value)
                txtThree_step_indicator_description.Text = IIf(IsNothing(drEntry.Cells("description").Value) OrElse IsDBNull(drEntry.Cells("description").Value), "", drEntry.Cells("description").Value)
                txtThree_step_indicator_header_text.Text = IIf(IsNothing(drEntry.Cells("header_text").Value) OrElse IsDBNull(drEntry.Cells("header_text").Value), "", drEntry.Cells("header_text").Value)
                cbxThree_step_indicator_header_font.Text = IIf(IsNothing(drEntry.Cells("header_font").Value) OrElse IsDBNull(drEntry.Cells("header_font").Value), "", drEntry.Cells("header_font").Value)
                txtThree_step_indicator_header_font_size.Text = IIf(IsNothing(drEntry.Cells("header_fontsize").Value) OrElse IsDBNull(drEntry.Cells("header_fontsize").Value), "", drEntry.Cells("header_fontsize").Value)
                txtThree_step_indicator_header_size.Text = IIf(IsNothing(drEntry.Cells("header_size").Value) OrElse IsDBNull(drEntry.Cells("header_size").Value), "", drEntry.Cells("header_size").Value)
                ' The raw cell value is passed without null handling, and matching it to a list
                ' entry is left to select_value_in_combobox. The same holds for the three value
                ' path combos below.
                select_value_in_combobox(cbxThree_step_indicator_sql_query, drEntry.Cells("sql_query").Value)
                ' A style flag counts as set only when the cell equals "1". Nothing, or any other
                ' value, leaves the box unchecked.
                chkThree_step_indicator_bold_header.CheckState = IIf(IsNothing(drEntry.Cells("header_bold").Value), CheckState.Unchecked, IIf(drEntry.Cells("header_bold").Value = "1", CheckState.Checked, CheckState.Unchecked))
                chkThree_step_indicator_italics_header.CheckState = IIf(IsNothing(drEntry.Cells("header_italics").Value), CheckState.Unchecked, IIf(drEntry.Cells("header_italics").Value = "1", CheckState.Checked, CheckState.Unchecked))
                chkThree_step_indicator_underline_header.CheckState = IIf(IsNothing(drEntry.Cells("header_underline").Value), CheckState.Unchecked, IIf(drEntry.Cells("header_underline").Value = "1", CheckState.Checked, CheckState.Unchecked))
                select_value_in_combobox(cbxThree_step_indicator_value_1, drEntry.Cells("value1_path").Value)
                select_value_in_combobox(cbxThree_step_indicator_value_2, drEntry.Cells("value2_path").Value)
                select_value_in_combobox(cbxThree_step_indicator_value_3, drEntry.Cells("value3_path").Value)
                ' This must run after the text boxes and check boxes are filled, because the
                ' preview is built from their current Text and CheckState, not from the row.
                ' Reading them earlier would show the previous record's header.
                update_header_font_preview(lblThree_step_indicator_header_preview, txtThree_step_indicator_header_font_size.Text, txtThree_step_indicator_header_text.Text, cbxThree_step_indicator_header_font.Text, IIf(chkThree_step_indicator_bold_header.CheckState = CheckState.Checked, True, False), IIf(chkThree_step_indicator_italics_header.CheckState = CheckState.Checked, True, False), IIf(chkThree_step_indicator_underline_header.CheckState = CheckState.Checked, True, False), txtThree_step_indicator_header_size.Text)
            End If
        Catch ex As Exception
            ' Any failure while filling the controls stops the remaining assignments, so the
            ' editor can be left partly updated.
            logg("Errors occurred in edit_three_step_indicator_record, message : " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Fills the four-pack editor from the selected row: four type combos, four object combos and a
    ''' configuration combo, each matched through select_value_in_combobox.
    ''' </summary>
    Private Sub edit_four_pack()
        Dim drEntry As New DataGridViewRow
        Try
            drEntry = dgvFour_pack.SelectedRows(0)

            If Not IsNothing(drEntry) Then
                ' Only Nothing is mapped to empty text here; DBNull is not tested for object_id
                ' and description.
                txtFour_pack_object_id.Text = IIf(IsNothing(drEntry.Cells("object_id").Value), "", drEntry.Cells("object_id").Value)
                txtFour_pack_description.Text = IIf(IsNothing(drEntry.Cells("description").Value), "", drEntry.Cells("description").Value)
                ' DBNull slot values become "", so an unused slot is passed as empty text rather
                ' than DBNull to the combo matcher.
                select_value_in_combobox(cbxFour_pack_type_1, IIf(IsDBNull(drEntry.Cells("type_id_1").Value), "", drEntry.Cells("type_id_1").Value))
                select_value_in_combobox(cbxFour_pack_type_2, IIf(IsDBNull(drEntry.Cells("type_id_2").Value), "", drEntry.Cells("type_id_2").Value))
                select_value_in_combobox(cbxFour_pack_type_3, IIf(IsDBNull(drEntry.Cells("type_id_3").Value), "", drEntry.Cells("type_id_3").Value))
                select_value_in_combobox(cbxFour_pack_type_4, IIf(IsDBNull(drEntry.Cells("type_id_4").Value), "", drEntry.Cells("type_id_4").Value))

                select_value_in_combobox(cbxFour_pack_object_1, IIf(IsDBNull(drEntry.Cells("object_id_1").Value), "", drEntry.Cells("object_id_1").Value))
                select_value_in_combobox(cbxFour_pack_object_2, IIf(IsDBNull(drEntry.Cells("object_id_2").Value), "", drEntry.Cells("object_id_2").Value))
                select_value_in_combobox(cbxFour_pack_object_3, IIf(IsDBNull(drEntry.Cells("object_id_3").Value), "", drEntry.Cells("object_id_3").Value))
                select_value_in_combobox(cbxFour_pack_object_4, IIf(IsDBNull(drEntry.Cells("object_id_4").Value), "", drEntry.Cells("object_id_4").Value))

                ' config_no goes through unchanged, with no DBNull mapping, unlike the type and
                ' object slots.
                select_value_in_combobox(cbxFour_pack_config, drEntry.Cells("config_no").Value)


            End If
        Catch ex As Exception
            logg("Errors occured in edit_four_pack, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the selected gauge row into the gauge editor: header text and style, the green, yellow
    ''' and red range bounds, tick counts, min and max, the digital display flag, decimals shown,
    ''' the value query and the component background colour.
    ''' </summary>
    Private Sub edit_gauge()
        Dim drEntry As New DataGridViewRow
        Try
            drEntry = dgvGauge.SelectedRows(0)

            If Not IsNothing(drEntry) Then
                ' object_id is read with ToString and no null test, so the row is expected to
                ' carry an id.
                txtGauge_object_id.Text = drEntry.Cells("object_id").Value.ToString
                txtGauge_description.Text = IIf(IsNothing(drEntry.Cells("description").Value), "", drEntry.Cells("description").Value.ToString)
                txtGauge_header_text.Text = IIf(IsNothing(drEntry.Cells("header_text").Value), "", drEntry.Cells("header_text").Value.ToString)
                cbxGauge_header_font.Text = IIf(IsNothing(drEntry.Cells("header_font").Value), "", drEntry.Cells("header_font").Value.ToString)
                ' Only numeric content is kept. For example, "24" shows as 24, while DBNull or
                ' "abc" fail IsNumeric and show as 0.
                txtGauge_header_size.Text = IIf(IsNumeric(drEntry.Cells("header_size").Value), drEntry.Cells("header_size").Value, 0)
                ' Unlike the three-step indicator, the flag cell is taken as a Boolean value, not
                ' compared with "1". Nothing or DBNull count as False.
                Dim hdr_bold As Boolean = IIf(IsNothing(drEntry.Cells("header_bold").Value) OrElse IsDBNull(drEntry.Cells("header_bold").Value), False, drEntry.Cells("header_bold").Value)
                chkGauge_header_bold.CheckState = IIf(hdr_bold, CheckState.Checked, CheckState.Unchecked)
                ' hdr_bold is reused as a scratch flag for italics and then underline. Each
                ' reading is applied to its own check box before the next overwrites it.
                hdr_bold = IIf(IsNothing(drEntry.Cells("header_italics").Value) OrElse IsDBNull(drEntry.Cells("header_italics").Value), False, drEntry.Cells("header_italics").Value)
                chkGauge_header_italics.CheckState = IIf(hdr_bold, CheckState.Checked, CheckState.Unchecked)
                hdr_bold = IIf(IsNothing(drEntry.Cells("header_underline").Value) OrElse IsDBNull(drEntry.Cells("header_underline").Value), False, drEntry.Cells("header_underline").Value)
                chkGauge_header_underline.CheckState = IIf(hdr_bold, CheckState.Checked, CheckState.Unchecked)
                ' Range bounds, tick counts and min and max show "0" when the cell is Nothing.
                ' Otherwise they show the cell's text form unchanged.
                txtGauge_green_range_start.Text = IIf(IsNothing(drEntry.Cells("green_range_start").Value), "0", drEntry.Cells("green_range_start").Value.ToString)
                txtGauge_green_range_end.Text = IIf(IsNothing(drEntry.Cells("green_range_end").Value), "0", drEntry.Cells("green_range_end").Value.ToString)
                txtGauge_yellow_range_start.Text = IIf(IsNothing(drEntry.Cells("yellow_range_start").Value), "0", drEntry.Cells("yellow_range_start").Value.ToString)
                txtGauge_yellow_range_end.Text = IIf(IsNothing(drEntry.Cells("yellow_range_end").Value), "0", drEntry.Cells("yellow_range_end").Value.ToString)
                txtGauge_red_range_start.Text = IIf(IsNothing(drEntry.Cells("red_range_start").Value), "0", drEntry.Cells("red_range_start").Value.ToString)
                txtGauge_red_range_end.Text = IIf(IsNothing(drEntry.Cells("red_range_end").Value), "0", drEntry.Cells("red_range_end").Value.ToString)
                txtGauge_major_tickcount.Text = IIf(IsNothing(drEntry.Cells("major_tickcount").Value), "0", drEntry.Cells("major_tickcount").Value.ToString)
                txtGauge_minor_tickcount.Text = IIf(IsNothing(drEntry.Cells("minor_tickcount").Value), "0", drEntry.Cells("minor_tickcount").Value.ToString)
                txtGauge_min_value.Text = IIf(IsNothing(drEntry.Cells("min_value").Value), "0", drEntry.Cells("min_value").Value.ToString)
                txtGauge_max_value.Text = IIf(IsNothing(drEntry.Cells("max_value").Value), "0", drEntry.Cells("max_value").Value.ToString)
                txtGauge_header_text.Text = IIf(IsNothing(drEntry.Cells("header_text").Value), "", drEntry.Cells("header_text").Value.ToString)
                txtGauge_header_font_size.Text = IIf(IsNothing(drEntry.Cells("header_fontsize").Value), "", drEntry.Cells("header_fontsize").Value.ToString)
                ' DBNull is handled in its own branch so the comparison with True below never
                ' receives DBNull, which cannot be compared with a Boolean.
                If IsDBNull(drEntry.Cells("is_digital").Value) Then
                    chkGauge_digital_value.CheckState = CheckState.Unchecked
                Else
                    chkGauge_digital_value.CheckState = IIf(drEntry.Cells("is_digital").Value = True, CheckState.Checked, CheckState.Unchecked)
                End If
                ' Commas become dots, so a value whose text form is "0,5" under a comma-decimal
                ' culture is shown as "0.5".
                txtGauge_decimals_shown_value.Text = IIf(IsNothing(drEntry.Cells("number_of_decimals_shown").Value), "0", drEntry.Cells("number_of_decimals_shown").Value.ToString.Replace(",", "."))
                ' The stored query reference is matched against the query combo's entries by
                ' select_value_in_combobox.
                select_value_in_combobox(cbxGauge_sql_query, drEntry.Cells("value_from_SQL_query").Value)
                ' A missing colour is passed as empty text, leaving choose_color to decide what
                ' the colour combo shows.
                choose_color(cbxGauge_component_background_color, IIf(IsNothing(drEntry.Cells("background_color_component").Value), "", drEntry.Cells("background_color_component").Value))

            End If
        Catch ex As Exception
            logg("Errors occurred in edit_gauge, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets every gauge editor control to blank or unchecked and clears the header preview label.
    ''' </summary>
    Private Sub clear_gauge_form()
        Try
            txtGauge_object_id.Text = ""
            txtGauge_description.Text = ""
            txtGauge_header_text.Text = ""
            cbxGauge_header_font.Text = ""
            chkGauge_header_italics.CheckState = CheckState.Unchecked
            chkGauge_header_underline.CheckState = CheckState.Unchecked
            txtGauge_green_range_start.Text = ""
            txtGauge_green_range_end.Text = ""
            txtGauge_yellow_range_start.Text = ""
            txtGauge_yellow_range_end.Text = ""
            txtGauge_red_range_start.Text = ""
            txtGauge_red_range_end.Text = ""
            txtGauge_header_size.Text = ""
            chkGauge_header_bold.CheckState = CheckState.Unchecked
            chkGauge_header_italics.CheckState = CheckState.Unchecked
            chkGauge_header_underline.CheckState = CheckState.Unchecked
            txtGauge_header_font_size.Text = ""
            txtGauge_major_tickcount.Text = ""
            txtGauge_minor_tickcount.Text = ""
            txtGauge_min_value.Text = ""
            txtGauge_max_value.Text = ""
            lblGauge_header_preview.Text = ""
            cbxGauge_sql_query.Text = ""
            ' Runs after the font box's Text was blanked, so the font box ends up showing its
            ' first entry. The query and colour combos are set to -1 and end with no selection at
            ' all.
            cbxGauge_header_font.SelectedIndex = 0
            ' SelectedIndex -1 removes any current query choice, so a value from the previous
            ' gauge cannot remain selected.
            cbxGauge_sql_query.SelectedIndex = -1
            chkGauge_digital_value.CheckState = CheckState.Unchecked
            txtGauge_decimals_shown_value.Text = ""
            cbxGauge_component_background_color.SelectedIndex = -1
        Catch ex As Exception
            logg("Errors occurred in clear_gauge_form, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the selected web component row into the web editor: id, header text and font, font
    ''' size, header height in pixels, web address, description and the three header style flags.
    ''' </summary>
    Private Sub edit_web()
        Dim dataentry As New DataGridViewRow
        Try
            Dim retVal As Boolean
            ' The form is cleared before reading the row. If an assignment below throws, fields
            ' from the previously shown record are not left mixed with the new one.
            clear_web_form()

            ' An empty selection throws here after the clear, so the web editor is left blank and
            ' the error is logged.
            dataentry = dgvWeb.SelectedRows(0)

            If Not IsNothing(dataentry) Then
                txtWeb_id.Text = dataentry.Cells("object_id").Value.ToString
                txtWeb_header.Text = dataentry.Cells("header_text").Value.ToString
                ' The font name is passed to the combo matcher as the cell's text form.
                select_value_in_combobox(cbxWeb_header_font, IIf(IsDBNull(dataentry.Cells("header_font").Value.ToString), "", dataentry.Cells("header_font").Value.ToString))

                txtWeb_heading_fontsize.Text = dataentry.Cells("header_fontsize").Value.ToString
                txtWeb_header_size_pixels.Text = dataentry.Cells("header_size").Value.ToString
                txtWeb_adress.Text = dataentry.Cells("web_adress").Value.ToString
                txtWeb_description.Text = dataentry.Cells("description").Value.ToString
                ' DBNull style flags count as False. Any other value is converted to Boolean and
                ' sets the matching check box.
                retVal = IIf(IsDBNull(dataentry.Cells("web_header_bold").Value), False, dataentry.Cells("web_header_bold").Value)
                cbxWeb_header_bold.CheckState = IIf(retVal = True, CheckState.Checked, CheckState.Unchecked)
                retVal = IIf(IsDBNull(dataentry.Cells("web_header_italics").Value), False, dataentry.Cells("web_header_italics").Value)
                cbxWeb_header_italics.CheckState = IIf(retVal = True, CheckState.Checked, CheckState.Unchecked)
                retVal = IIf(IsDBNull(dataentry.Cells("web_header_underline").Value), False, dataentry.Cells("web_header_underline").Value)
                cbxWeb_header_underline.CheckState = IIf(retVal = True, CheckState.Checked, CheckState.Unchecked)
            End If

        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, edit_web, message : " & ex.Message)
        End Try
    End Sub


End Class
