' Handles events for the admin form's mixed slide and web header sections. Each of six slide type
' combo boxes loads objects of the chosen type from the objwsAdmin web service into its matching
' object ID combo box, using fill_drop_down_items. That helper writes each row as
' "id:description", the same colon convention used to read the type lists. Selecting a row in
' dgvMixed_slide stores its record_no in iLast_selected_record_no, and choosing a config shows its
' picture from dictConfig_pictures. Three handlers redraw the web header preview label through
' update_header_font_preview when the header text, font or font size changes, and every fetch
' passes the shared StrCompany_id and StrCompany_key.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout

Partial Public Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' One handler serves all six type combo boxes and tells them apart only by the sender's name.
    ''' Each cbxMixed_slide_type_N is paired with cbxMixed_slide_object_ID_N by the branches below,
    ''' so adding a slot needs both a Handles entry and a new Case.
    ''' </summary>
    Private Sub cbxMixed_slide_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxMixed_slide_type_4.SelectedIndexChanged, cbxMixed_slide_type_3.SelectedIndexChanged, cbxMixed_slide_type_2.SelectedIndexChanged, cbxMixed_slide_type_1.SelectedIndexChanged, cbxMixed_slide_type_6.SelectedIndexChanged, cbxMixed_slide_type_5.SelectedIndexChanged
        ' The empty DataSet is replaced by the web service result in every branch that reads it;
        ' the Case Else branches never use it.
        Dim ds As New DataSet

        ' sender is typed Object, so .name is resolved by late binding at run time. The text must
        ' match the control name exactly, and a sender without a Name member throws here, which
        ' nothing in this handler catches.
        Select Case sender.name
            Case "cbxMixed_slide_type_1"
                ' The type code is the first element that divide returns for the ':' separator.
                ' Codes 1 to 6 choose the web service list and the two columns shown. For example,
                ' code "2" fetches the smart chart list and builds entries from graph_id and
                ' graph_description, so graph_id 12 with description "Monthly sales" becomes
                ' "12:Monthly sales".
                Select Case divide(cbxMixed_slide_type_1.Text, ":")(0)
                    Case "1"
                        ds = objwsAdmin.fensavo_get_smartgrid_list(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_1, "grid_id", "grid_description")

                    Case "2"
                        ds = objwsAdmin.fensavo_get_smartchart_list(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_1, "graph_id", "graph_description")

                    Case "3"
                        ds = objwsAdmin.fensavo_get_smart_web_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_1, "object_id", "description")

                    Case "4"
                        ds = objwsAdmin.fensavo_gauge_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_1, "object_id", "description")

                    Case "5"
                        ds = objwsAdmin.fensavo_get_four_pack_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_1, "object_id", "description")

                    Case "6"
                        ds = objwsAdmin.fensavo_attention_get_three_step_indicator_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_1, "object_id", "description")

                    ' Any other code, including a blank selection, leaves exactly one empty item,
                    ' so a list loaded for an earlier type does not linger.
                    Case Else
                        cbxMixed_slide_object_ID_1.Items.Clear()
                        cbxMixed_slide_object_ID_1.Items.Add("")

                End Select

            ' Same code-to-list mapping as slot 1, writing to cbxMixed_slide_object_ID_2. All six
            ' blocks must be kept in step when a type is added or a column is renamed.
            Case "cbxMixed_slide_type_2"
                Select Case divide(cbxMixed_slide_type_2.Text, ":")(0)
                    Case "1"
                        ds = objwsAdmin.fensavo_get_smartgrid_list(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_2, "grid_id", "grid_description")

                    Case "2"
                        ds = objwsAdmin.fensavo_get_smartchart_list(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_2, "graph_id", "graph_description")

                    Case "3"
                        ds = objwsAdmin.fensavo_get_smart_web_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_2, "object_id", "description")

                    Case "4"
                        ds = objwsAdmin.fensavo_gauge_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_2, "object_id", "description")

                    Case "5"
                        ds = objwsAdmin.fensavo_get_four_pack_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_2, "object_id", "description")

                    Case "6"
                        ds = objwsAdmin.fensavo_attention_get_three_step_indicator_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_2, "object_id", "description")

                    Case Else
                        cbxMixed_slide_object_ID_2.Items.Clear()
                        cbxMixed_slide_object_ID_2.Items.Add("")

                End Select

            ' Slot 3 repeats the mapping for cbxMixed_slide_object_ID_3.
            Case "cbxMixed_slide_type_3"
                Select Case divide(cbxMixed_slide_type_3.Text, ":")(0)
                    Case "1"
                        ds = objwsAdmin.fensavo_get_smartgrid_list(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_3, "grid_id", "grid_description")

                    Case "2"
                        ds = objwsAdmin.fensavo_get_smartchart_list(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_3, "graph_id", "graph_description")

                    Case "3"
                        ds = objwsAdmin.fensavo_get_smart_web_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_3, "object_id", "description")

                    Case "4"
                        ds = objwsAdmin.fensavo_gauge_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_3, "object_id", "description")

                    Case "5"
                        ds = objwsAdmin.fensavo_get_four_pack_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_3, "object_id", "description")

                    Case "6"
                        ds = objwsAdmin.fensavo_attention_get_three_step_indicator_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_3, "object_id", "description")

                    Case Else
                        cbxMixed_slide_object_ID_3.Items.Clear()
                        cbxMixed_slide_object_ID_3.Items.Add("")

                End Select

            ' Slot 4 repeats the mapping for cbxMixed_slide_object_ID_4.
            Case "cbxMixed_slide_type_4"
                Select Case divide(cbxMixed_slide_type_4.Text, ":")(0)
                    Case "1"
                        ds = objwsAdmin.fensavo_get_smartgrid_list(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_4, "grid_id", "grid_description")

                    Case "2"
                        ds = objwsAdmin.fensavo_get_smartchart_list(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_4, "graph_id", "graph_description")

                    Case "3"
                        ds = objwsAdmin.fensavo_get_smart_web_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_4, "object_id", "description")

                    Case "4"
                        ds = objwsAdmin.fensavo_gauge_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_4, "object_id", "description")

                    Case "5"
                        ds = objwsAdmin.fensavo_get_four_pack_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_4, "object_id", "description")

                    Case "6"
                        ds = objwsAdmin.fensavo_attention_get_three_step_indicator_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_4, "object_id", "description")

                    Case Else
                        cbxMixed_slide_object_ID_4.Items.Clear()
                        cbxMixed_slide_object_ID_4.Items.Add("")

                End Select

            ' Slot 5 repeats the mapping for cbxMixed_slide_object_ID_5.
            Case "cbxMixed_slide_type_5"
                Select Case divide(cbxMixed_slide_type_5.Text, ":")(0)
                    Case "1"
                        ds = objwsAdmin.fensavo_get_smartgrid_list(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_5, "grid_id", "grid_description")

                    Case "2"
                        ds = objwsAdmin.fensavo_get_smartchart_list(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_5, "graph_id", "graph_description")

                    Case "3"
                        ds = objwsAdmin.fensavo_get_smart_web_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_5, "object_id", "description")

                    Case "4"
                        ds = objwsAdmin.fensavo_gauge_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_5, "object_id", "description")

                    Case "5"
                        ds = objwsAdmin.fensavo_get_four_pack_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_5, "object_id", "description")

                    Case "6"
                        ds = objwsAdmin.fensavo_attention_get_three_step_indicator_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_5, "object_id", "description")

                    Case Else
                        cbxMixed_slide_object_ID_5.Items.Clear()
                        cbxMixed_slide_object_ID_5.Items.Add("")

                End Select

            ' Slot 6 repeats the mapping for cbxMixed_slide_object_ID_6.
            Case "cbxMixed_slide_type_6"
                Select Case divide(cbxMixed_slide_type_6.Text, ":")(0)
                    Case "1"
                        ds = objwsAdmin.fensavo_get_smartgrid_list(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_6, "grid_id", "grid_description")

                    Case "2"
                        ds = objwsAdmin.fensavo_get_smartchart_list(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_6, "graph_id", "graph_description")

                    Case "3"
                        ds = objwsAdmin.fensavo_get_smart_web_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_6, "object_id", "description")

                    Case "4"
                        ds = objwsAdmin.fensavo_gauge_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_6, "object_id", "description")

                    Case "5"
                        ds = objwsAdmin.fensavo_get_four_pack_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_6, "object_id", "description")

                    Case "6"
                        ds = objwsAdmin.fensavo_attention_get_three_step_indicator_records(StrCompany_id, StrCompany_key)
                        fill_drop_down_items(ds, cbxMixed_slide_object_ID_6, "object_id", "description")

                    Case Else
                        cbxMixed_slide_object_ID_6.Items.Clear()
                        cbxMixed_slide_object_ID_6.Items.Add("")

                End Select

        End Select

    End Sub

    ''' <summary>
    ''' Rebuilds cbxControl from the first table of ds. When ds_is_valid accepts ds, the list starts
    ''' with an empty item followed by one "first:second" entry per row; a row with object_id 5 and
    ''' description "Stock" becomes "5:Stock", which the same ':' split can later take apart.
    ''' Otherwise the list is emptied with no blank item, unlike the callers' Case Else branches.
    ''' </summary>
    Private Sub fill_drop_down_items(ByRef ds As DataSet, ByRef cbxControl As ComboBox, strFirst_item As String, strSecond_item As String)
        Try
            If ds_is_valid(ds) Then
                cbxControl.Items.Clear()
                ' The leading empty item keeps a blank choice available as the first entry.
                cbxControl.Items.Add("")
                ' Only Tables(0) is read. A column name missing from that table throws inside the
                ' loop; the error is logged and the items added so far stay in the list.
                For Each dr_row As DataRow In ds.Tables(0).Rows
                    cbxControl.Items.Add(dr_row(strFirst_item) & ":" & dr_row(strSecond_item))
                Next

            Else
                cbxControl.Items.Clear()
            End If

        Catch ex As Exception
            ' The exception is logged and swallowed, so the caller cannot tell a partial list from
            ' a complete one.
            logg("Errors occurred in fill_drop_down_items, message : " + ex.Message, Nothing)

        End Try

    End Sub

    Private Sub dgvMixed_slide_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMixed_slide.CellContentClick

    End Sub

    ''' <summary>
    ''' Keeps iLast_selected_record_no in step with the grid by reading record_no from the first
    ''' entry of SelectedRows.
    ''' </summary>
    Private Sub dgvMixed_slide_SelectionChanged(sender As Object, e As EventArgs) Handles dgvMixed_slide.SelectionChanged
        Dim dgvr As New DataGridViewRow

        Try
            ' With no row selected dgvr is set to Nothing, so the stored record number is reset
            ' to -1 below.
            If dgvMixed_slide.SelectedRows.Count > 0 Then dgvr = dgvMixed_slide.SelectedRows(0) Else dgvr = Nothing

            If Not IsNothing(dgvr) Then
                ' The cell value is converted implicitly on assignment. If reading or converting
                ' it throws, for instance because no record_no column exists, the catch logs the
                ' error and the field keeps its previous value rather than -1.
                iLast_selected_record_no = dgvr.Cells("record_no").Value

            Else
                iLast_selected_record_no = -1

            End If

        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, dgvMixed_slide_SelectionChanged, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the picture stored in dictConfig_pictures under the selected config item, using the
    ''' item itself as the key.
    ''' </summary>
    Private Sub cbxMixed_slide_config_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxMixed_slide_config.SelectedIndexChanged
        Try
            ' Allows to show preselected picture on PictureBox
            If Not IsNothing(cbxMixed_slide_config.SelectedItem) Then
                ' The lookup runs twice, once to test the value and once to assign it. When it
                ' yields Nothing, the box is hidden but its previous Image is kept.
                If Not IsNothing(dictConfig_pictures(cbxMixed_slide_config.SelectedItem)) Then
                    picConfig_selection.Image = dictConfig_pictures(cbxMixed_slide_config.SelectedItem)
                    picConfig_selection.Visible = True
                Else
                    picConfig_selection.Visible = False
                End If
            Else
                ' With no selection the image is cleared, but Visible stays as it was.
                picConfig_selection.Image = Nothing
            End If
        Catch ex As Exception
            ' If the lookup throws, only the image is cleared; Visible is left unchanged.
            picConfig_selection.Image = Nothing
        End Try
    End Sub

    Private Sub txtWeb_description_TextChanged(sender As Object, e As EventArgs) Handles txtWeb_description.TextChanged

    End Sub

    ''' <summary>
    ''' Styles lblControl as a live preview. test_font builds the font from the name, size and three
    ''' style flags; then the text is set and the height becomes header_size_pixels while the width
    ''' is kept. For example, a label 300 wide with header_size_pixels 40 ends up 300 by 40.
    ''' </summary>
    Private Sub update_header_font_preview(ByRef lblControl As Control, fontsize As Integer, strText As String, font_name As String, bolBold As Boolean, bolItalics As Boolean, bolUnderline As Boolean, header_size_pixels As Integer)
        Try
            Dim font_char As Font

            font_char = test_font(bolUnderline, bolBold, bolItalics, font_name, fontsize)
            lblControl.Font = font_char
            lblControl.Text = strText
            ' New Size(Point) takes the point's X as the width and its Y as the height.
            lblControl.Size = New Size(New Point(lblControl.Size.Width, header_size_pixels))
            ' SendToBack moves the label to the back of its parent's z-order, behind any sibling
            ' controls that overlap it.
            lblControl.SendToBack()

        Catch ex As Exception
            ' Failures are logged only when StrCompany_id equals this literal and are dropped
            ' silently otherwise. The log text names update_web_header_font_preview, which matters
            ' when searching the logs.
            If StrCompany_id = "1001" Then
                logg("Errors occurred in update_web_header_font_preview, message : " + ex.Message)
            End If
        End Try
    End Sub


    Private Sub txtWeb_header_TextChanged(sender As Object, e As EventArgs) Handles txtWeb_header.TextChanged
        ' The guard needs a numeric font size and pixel height plus non-empty header text and font
        ' name. The text values are converted to Integer at the call, outside the Try in
        ' update_header_font_preview, so a numeric value beyond Integer range is caught and logged
        ' here. Decimals are rounded: "13.5" becomes 14 and "12.5" becomes 12.
        If (IsNumeric(txtWeb_heading_fontsize.Text) And txtWeb_header.Text <> "" And cbxWeb_header_font.Text <> "" And IsNumeric(txtWeb_header_size_pixels.Text)) Then
            Try
                ' Each IIf turns a CheckState into a Boolean, so an Indeterminate check box counts
                ' as not checked.
                update_header_font_preview(lblWeb_header_preview, txtWeb_heading_fontsize.Text, txtWeb_header.Text, cbxWeb_header_font.Text, IIf(cbxWeb_header_bold.CheckState = CheckState.Checked, True, False), IIf(cbxWeb_header_italics.CheckState = CheckState.Checked, True, False), IIf(cbxWeb_header_underline.CheckState = CheckState.Checked, True, False), txtWeb_header_size_pixels.Text)
            Catch ex As OverflowException
                logg("Errors occurred in txtWeb_header_TextChanged, message : " + ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Uses the same guard and preview call as txtWeb_header_TextChanged, so choosing another font
    ''' refreshes the preview at once if the other three inputs are already usable.
    ''' </summary>
    Private Sub cbxWeb_header_font_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxWeb_header_font.SelectedIndexChanged
        ' With a blank font name, header text or size field, the guard fails and the label keeps
        ' whatever it last showed.
        If (IsNumeric(txtWeb_heading_fontsize.Text) And txtWeb_header.Text <> "" And cbxWeb_header_font.Text <> "" And IsNumeric(txtWeb_header_size_pixels.Text)) Then
            Try
                update_header_font_preview(lblWeb_header_preview, txtWeb_heading_fontsize.Text, txtWeb_header.Text, cbxWeb_header_font.Text, IIf(cbxWeb_header_bold.CheckState = CheckState.Checked, True, False), IIf(cbxWeb_header_italics.CheckState = CheckState.Checked, True, False), IIf(cbxWeb_header_underline.CheckState = CheckState.Checked, True, False), txtWeb_header_size_pixels.Text)
            Catch ex As OverflowException
                logg("Errors occurred in cbxWeb_header_font_SelectedIndexChanged, message : " + ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Uses the same guard and call for font size changes. Clearing the field fails IsNumeric and
    ''' leaves the preview as last drawn.
    ''' </summary>
    Private Sub txtWeb_heading_fontsize_TextChanged(sender As Object, e As EventArgs) Handles txtWeb_heading_fontsize.TextChanged
        ' Values such as 0 or negative numbers pass IsNumeric. Any error that test_font or the
        ' label raises for them is handled inside update_header_font_preview, not here.
        If (IsNumeric(txtWeb_heading_fontsize.Text) And txtWeb_header.Text <> "" And cbxWeb_header_font.Text <> "" And IsNumeric(txtWeb_header_size_pixels.Text)) Then
            Try
                update_header_font_preview(lblWeb_header_preview, txtWeb_heading_fontsize.Text, txtWeb_header.Text, cbxWeb_header_font.Text, IIf(cbxWeb_header_bold.CheckState = CheckState.Checked, True, False), IIf(cbxWeb_header_italics.CheckState = CheckState.Checked, True, False), IIf(cbxWeb_header_underline.CheckState = CheckState.Checked, True, False), txtWeb_header_size_pixels.Text)
            Catch ex As OverflowException
                logg("Errors occurred in txtWeb_heading_fontsize_TextChanged, message : " + ex.Message)
            End Try
        End If
    End Sub

End Class
