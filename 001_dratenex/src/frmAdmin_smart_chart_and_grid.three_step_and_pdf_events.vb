' Event handlers for an admin form that keep dependent dropdowns and preview controls in step with
' the user's choices. Each of four type combos refills its matching object combo from lists that
' objwsAdmin returns for StrCompany_id and StrCompany_key; the value at index 0 of divide(text,
' ":") picks the list. Three indicator combos load an image file from a folder under the current
' working directory into matching picture boxes, disposing the previous image first. Header text,
' font and style controls call update_header_font_preview to redraw preview labels. The PDF
' category combo fills cbxPDF_file with "id:name" entries, and failures are logged through logg or
' silently dropped.
Imports System.IO

Partial Public Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' One handler serves all four type combos and uses the sender's name to pick which object
    ''' combo to refill. For example, if the value at index 0 of divide on cbxFour_pack_type_3.Text
    ''' is "2", the smart chart list is fetched and loaded into cbxFour_pack_object_3 using graph_id
    ''' and graph_description.
    ''' </summary>
    Private Sub cbxFour_pack_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxFour_pack_type_4.SelectedIndexChanged,
        cbxFour_pack_type_3.SelectedIndexChanged, cbxFour_pack_type_2.SelectedIndexChanged, cbxFour_pack_type_1.SelectedIndexChanged

        ' This starting DataSet is replaced by whatever the service call returns, so only the
        ' returned set reaches fill_drop_down_items.
        Dim dsTemp As New DataSet

        Try
            ' sender is typed Object, so .name is resolved at run time. The Case strings must
            ' match the designer control names exactly. A renamed control would match no case here
            ' and its object combo would not be refilled.
            Select Case sender.name
                Case "cbxFour_pack_type_1"
                    ' Keys "1" to "4", "6" and "7" each fetch a different list. Key "5" and any
                    ' unrecognised key both reset the object combo to a single blank entry.
                    Select Case divide((cbxFour_pack_type_1.Text), ":")(0)
                        Case "1"
                            ' The id and description column names differ by type:
                            ' grid_id/grid_description for grids, graph_id/graph_description for
                            ' charts, and object_id/description for the rest. They must match the
                            ' columns in the DataSet that the service returns.
                            dsTemp = objwsAdmin.fensavo_get_smartgrid_list(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_1, "grid_id", "grid_description")

                        Case "2"
                            dsTemp = objwsAdmin.fensavo_get_smartchart_list(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_1, "graph_id", "graph_description")

                        Case "3"
                            dsTemp = objwsAdmin.fensavo_get_smart_web_records(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_1, "object_id", "description")

                        Case "4"
                            dsTemp = objwsAdmin.fensavo_gauge_records(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_1, "object_id", "description")

                        Case "5"
                            ' Type 5 makes no service call. The combo is left holding one empty
                            ' string, so the user can only pick a blank object.
                            cbxFour_pack_object_1.Items.Clear()
                            cbxFour_pack_object_1.Items.Add("")

                        Case "6"
                            dsTemp = objwsAdmin.fensavo_attention_get_three_step_indicator_records(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_1, "object_id", "description")

                        Case "7"
                            dsTemp = objwsAdmin.fensavo_get_attention_PDF_records(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_1, "object_id", "description")

                        Case Else
                            cbxFour_pack_object_1.Items.Clear()
                            cbxFour_pack_object_1.Items.Add("")
                    End Select

                ' Slot 2 uses the same key-to-list mapping as slot 1. A new type added in one slot
                ' has to be added to all four slots to keep them consistent.
                Case "cbxFour_pack_type_2"
                    Select Case divide((cbxFour_pack_type_2.Text), ":")(0)
                        Case "1"
                            dsTemp = objwsAdmin.fensavo_get_smartgrid_list(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_2, "grid_id", "grid_description")

                        Case "2"
                            dsTemp = objwsAdmin.fensavo_get_smartchart_list(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_2, "graph_id", "graph_description")

                        Case "3"
                            dsTemp = objwsAdmin.fensavo_get_smart_web_records(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_2, "object_id", "description")

                        Case "4"
                            dsTemp = objwsAdmin.fensavo_gauge_records(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_2, "object_id", "description")

                        Case "5"
                            cbxFour_pack_object_2.Items.Clear()
                            cbxFour_pack_object_2.Items.Add("")

                        Case "6"
                            dsTemp = objwsAdmin.fensavo_attention_get_three_step_indicator_records(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_2, "object_id", "description")

                        Case "7"
                            dsTemp = objwsAdmin.fensavo_get_attention_PDF_records(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_2, "object_id", "description")


                        Case Else
                            cbxFour_pack_object_2.Items.Clear()
                            cbxFour_pack_object_2.Items.Add("")
                    End Select

                ' Slot 3 repeats the same mapping, targeting cbxFour_pack_object_3.
                Case "cbxFour_pack_type_3"
                    Select Case divide((cbxFour_pack_type_3.Text), ":")(0)
                        Case "1"
                            dsTemp = objwsAdmin.fensavo_get_smartgrid_list(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_3, "grid_id", "grid_description")

                        Case "2"
                            dsTemp = objwsAdmin.fensavo_get_smartchart_list(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_3, "graph_id", "graph_description")

                        Case "3"
                            dsTemp = objwsAdmin.fensavo_get_smart_web_records(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_3, "object_id", "description")

                        Case "4"
                            dsTemp = objwsAdmin.fensavo_gauge_records(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_3, "object_id", "description")

                        Case "5"
                            cbxFour_pack_object_3.Items.Clear()
                            cbxFour_pack_object_3.Items.Add("")

                        Case "6"
                            dsTemp = objwsAdmin.fensavo_attention_get_three_step_indicator_records(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_3, "object_id", "description")

                        Case "7"
                            dsTemp = objwsAdmin.fensavo_get_attention_PDF_records(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_3, "object_id", "description")

                        Case Else
                            cbxFour_pack_object_3.Items.Clear()
                            cbxFour_pack_object_3.Items.Add("")
                    End Select

                ' Slot 4 repeats the same mapping, targeting cbxFour_pack_object_4.
                Case "cbxFour_pack_type_4"
                    Select Case divide((cbxFour_pack_type_4.Text), ":")(0)
                        Case "1"
                            dsTemp = objwsAdmin.fensavo_get_smartgrid_list(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_4, "grid_id", "grid_description")

                        Case "2"
                            dsTemp = objwsAdmin.fensavo_get_smartchart_list(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_4, "graph_id", "graph_description")

                        Case "3"
                            dsTemp = objwsAdmin.fensavo_get_smart_web_records(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_4, "object_id", "description")

                        Case "4"
                            dsTemp = objwsAdmin.fensavo_gauge_records(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_4, "object_id", "description")

                        Case "5"
                            cbxFour_pack_object_4.Items.Clear()
                            cbxFour_pack_object_4.Items.Add("")

                        Case "6"
                            dsTemp = objwsAdmin.fensavo_attention_get_three_step_indicator_records(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_4, "object_id", "description")

                        Case "7"
                            dsTemp = objwsAdmin.fensavo_get_attention_PDF_records(StrCompany_id, StrCompany_key)
                            fill_drop_down_items(dsTemp, cbxFour_pack_object_4, "object_id", "description")

                        Case Else
                            cbxFour_pack_object_4.Items.Clear()
                            cbxFour_pack_object_4.Items.Add("")
                    End Select

            End Select
        Catch ex As Exception
            ' Any failure, including a service error, is only logged. The object combo keeps
            ' whatever state it had reached when the exception was thrown.
            logg("Errors occurred in cbxFour_pack_type_SelectedIndexChanged, message : " & ex.Message)
        End Try
    End Sub

    Private Sub tpThree_step_indicator_Click(sender As Object, e As EventArgs) Handles tpThree_step_indicator.Click

    End Sub

    ''' <summary>
    ''' One handler serves the three indicator value combos. It clears the matching preview and then
    ''' loads the image file named by the selected text, so each preview always shows the file for
    ''' the current selection, or nothing.
    ''' </summary>
    Private Sub cbxThree_step_indicator_value_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxThree_step_indicator_value_3.SelectedIndexChanged,
        cbxThree_step_indicator_value_2.SelectedIndexChanged, cbxThree_step_indicator_value_1.SelectedIndexChanged

        ' Declared without a value, so it stays Nothing when no file is loaded, and assigning it
        ' later clears the picture box.
        Dim imgtemp As Image

        Try
            ' The old image is disposed before it is replaced, because an image from
            ' Image.FromFile holds its file open until it is disposed. Skipping this would leak
            ' handles and keep the files locked.
            Select Case sender.name
                Case "cbxThree_step_indicator_value_1"
                    If pbThree_step_indicator_preview_1.Image IsNot Nothing Then pbThree_step_indicator_preview_1.Image.Dispose()
                    pbThree_step_indicator_preview_1.Image = Nothing
                Case "cbxThree_step_indicator_value_2"
                    If pbThree_step_indicator_preview_2.Image IsNot Nothing Then pbThree_step_indicator_preview_2.Image.Dispose()
                    pbThree_step_indicator_preview_2.Image = Nothing
                Case "cbxThree_step_indicator_value_3"
                    If pbThree_step_indicator_preview_3.Image IsNot Nothing Then pbThree_step_indicator_preview_3.Image.Dispose()
                    pbThree_step_indicator_preview_3.Image = Nothing
            End Select

            ' With empty text no load is attempted, and the preview stays empty after the second
            ' Select.
            If sender.text <> "" Then
                ' The path is built from Directory.GetCurrentDirectory, so it depends on the
                ' process working directory rather than the executable's folder. A missing or
                ' unreadable file throws; the exception is caught below and the preview is left
                ' cleared.
                imgtemp = Image.FromFile(Directory.GetCurrentDirectory + "\images\Attention_three_step_indicator\" & sender.text)
            End If
            ' This second Select is reached only when the load succeeded or was skipped, and it
            ' assigns the new image, or Nothing, to the matching picture box.
            Select Case sender.name
                Case "cbxThree_step_indicator_value_1"
                    pbThree_step_indicator_preview_1.Image = imgtemp
                    pbThree_step_indicator_preview_1.Refresh()
                Case "cbxThree_step_indicator_value_2"
                    pbThree_step_indicator_preview_2.Image = imgtemp
                    pbThree_step_indicator_preview_2.Refresh()
                Case "cbxThree_step_indicator_value_3"
                    pbThree_step_indicator_preview_3.Image = imgtemp
                    pbThree_step_indicator_preview_3.Refresh()
            End Select

        Catch ex As Exception
            logg("Errors occurred in cbxThree_step_indicator_value_1_SelectedIndexChanged, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Six controls share this handler, and every event rebuilds the whole preview from the current
    ''' values of all of them. txtThree_step_indicator_header_size is read in the call but is not
    ''' among the handled events, so editing it alone does not refresh the preview.
    ''' </summary>
    Private Sub chkThree_step_indicator_bold_header_CheckedChanged(sender As Object, e As EventArgs) Handles txtThree_step_indicator_header_font_size.TextChanged,
        txtThree_step_indicator_header_text.TextChanged, chkThree_step_indicator_underline_header.CheckStateChanged, chkThree_step_indicator_italics_header.CheckStateChanged, chkThree_step_indicator_bold_header.CheckStateChanged,
        cbxThree_step_indicator_header_font.TextChanged

        Try   'lblThree_step_indicator_header_preview
            ' An empty font size or size box is passed as 0 instead of an empty string. IIf
            ' evaluates both branches, which is harmless here because both are plain reads.
            ' Checkbox states are turned into True or False before the call.
            update_header_font_preview(lblThree_step_indicator_header_preview, IIf(txtThree_step_indicator_header_font_size.Text = "", 0, txtThree_step_indicator_header_font_size.Text),
                txtThree_step_indicator_header_text.Text, cbxThree_step_indicator_header_font.Text, IIf(chkThree_step_indicator_bold_header.CheckState = CheckState.Checked, True, False),
                IIf(chkThree_step_indicator_italics_header.CheckState = CheckState.Checked, True, False), IIf(chkThree_step_indicator_underline_header.CheckState = CheckState.Checked, True, False),
                IIf(txtThree_step_indicator_header_size.Text = "", 0, txtThree_step_indicator_header_size.Text))
        Catch ex As Exception
            ' The sender's name is logged because six different controls can raise this handler.
            logg("Errors occurred in chkThree_step_indicator_bold_header_CheckedChanged, sender-name : [" & sender.name & "] message : " & ex.Message)
        End Try
    End Sub

    Private Sub chkThree_step_indicator_italics_header_CheckedChanged(sender As Object, e As EventArgs) Handles chkThree_step_indicator_italics_header.CheckedChanged

    End Sub

    Private Sub tpPDF_Click(sender As Object, e As EventArgs) Handles tpPDF.Click

    End Sub

    ''' <summary>
    ''' Lists the stored files for the chosen category. The value at index 0 of divide on the
    ''' category text is the numeric category passed to the service.
    ''' </summary>
    Private Sub cbxPDF_file_category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxPDF_file_category.SelectedIndexChanged
        Dim dsTemp As DataSet
        Dim strPDF_file_category As String

        ' A blank category does nothing at all, so cbxPDF_file keeps its previous items.
        If Trim(cbxPDF_file_category.Text) <> "" Then
            dsTemp = New DataSet
            strPDF_file_category = ""
            Try
                ' The file list is cleared before the fetch, so files from the previous category
                ' never remain, even when the fetch fails or returns nothing.
                cbxPDF_file.Items.Clear()
                strPDF_file_category = divide(cbxPDF_file_category.Text, ":")(0)
                If strPDF_file_category <> "" Then
                    ' CInt throws when the extracted category is not numeric. The exception is
                    ' caught and logged, and cbxPDF_file is left empty.
                    dsTemp = objwsAdmin.fensavo_get_file_storage_files_by_category(StrCompany_id, StrCompany_key, CInt(strPDF_file_category))
                    If ds_is_valid(dsTemp) Then
                        For Each rw As DataRow In dsTemp.Tables(0).Rows
                            ' Each entry is written as file_collection_ID, a colon, then name, the
                            ' same "id:label" shape the other combos here are read with.
                            cbxPDF_file.Items.Add(rw.Item("file_collection_ID").ToString & ":" + rw.Item("name"))
                        Next
                    End If
                End If

            Catch ex As Exception
                logg("Errors occurred in cbxPDF_file_category_SelectedIndexChanged, message : " & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' This handler and the three below it make the same call to refresh
    ''' lblPDF_header_text_preview. CInt fails on an empty or non-numeric font size or size. The
    ''' exception is swallowed without logging, so the preview simply keeps its last state until
    ''' both boxes hold numbers.
    ''' </summary>
    Private Sub txtPDF_header_text_TextChanged(sender As Object, e As EventArgs) Handles txtPDF_header_text.TextChanged
        Try
            update_header_font_preview(lblPDF_header_text_preview, CInt(txtPDF_header_fontsize.Text), txtPDF_header_text.Text, cbxPDF_header_font.Text, IIf(chkPDF_header_bold.CheckState = CheckState.Checked, True, False),
                 IIf(chkPDF_header_italics.CheckState = CheckState.Checked, True, False), IIf(chkPDF_header_underline.CheckState = CheckState.Checked, True, False), CInt(txtPDF_header_size.Text))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same refresh, triggered by choosing a different PDF header font.
    ''' </summary>
    Private Sub cbxPDF_header_font_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxPDF_header_font.SelectedIndexChanged
        Try
            update_header_font_preview(lblPDF_header_text_preview, CInt(txtPDF_header_fontsize.Text), txtPDF_header_text.Text, cbxPDF_header_font.Text, IIf(chkPDF_header_bold.CheckState = CheckState.Checked, True, False),
                 IIf(chkPDF_header_italics.CheckState = CheckState.Checked, True, False), IIf(chkPDF_header_underline.CheckState = CheckState.Checked, True, False), CInt(txtPDF_header_size.Text))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same refresh, triggered by editing the font size. While that box is empty or partly typed,
    ''' CInt throws and nothing is redrawn.
    ''' </summary>
    Private Sub txtPDF_header_fontsize_TextChanged(sender As Object, e As EventArgs) Handles txtPDF_header_fontsize.TextChanged
        Try
            update_header_font_preview(lblPDF_header_text_preview, CInt(txtPDF_header_fontsize.Text), txtPDF_header_text.Text, cbxPDF_header_font.Text, IIf(chkPDF_header_bold.CheckState = CheckState.Checked, True, False),
                 IIf(chkPDF_header_italics.CheckState = CheckState.Checked, True, False), IIf(chkPDF_header_underline.CheckState = CheckState.Checked, True, False), CInt(txtPDF_header_size.Text))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same refresh, triggered by editing the header size box, with the same silent failure on
    ''' non-numeric text.
    ''' </summary>
    Private Sub txtPDF_header_size_TextChanged(sender As Object, e As EventArgs) Handles txtPDF_header_size.TextChanged
        Try
            update_header_font_preview(lblPDF_header_text_preview, CInt(txtPDF_header_fontsize.Text), txtPDF_header_text.Text, cbxPDF_header_font.Text, IIf(chkPDF_header_bold.CheckState = CheckState.Checked, True, False),
                 IIf(chkPDF_header_italics.CheckState = CheckState.Checked, True, False), IIf(chkPDF_header_underline.CheckState = CheckState.Checked, True, False), CInt(txtPDF_header_size.Text))
        Catch ex As Exception

        End Try
    End Sub
End Class
