''' <summary>
''' Admin form for the smart grid slides. It lists them in the grid and inserts, updates or deletes
''' rows in object_attention_slides_smart_grid by sending SQL text to objws.dratenex_sysadm_3_0.
''' </summary>
Public Class frmAdmin_attention_fensavo_smartgrid

    ''' <summary>
    ''' Holds the last result of fensavo_attention_get_smartgrid_data. Each load_grid_data call
    ''' replaces it.
    ''' </summary>
    Dim ds As New DataSet
    Private strUsername As String
    ''' <summary>
    ''' Record number captured by Edit. Update targets this value, not the record-number text box,
    ''' which SelectionChanged rewrites whenever the grid selection moves. clear_smartgrid_formdata
    ''' resets it to empty.
    ''' </summary>
    Private strEdit_record_no As String = ""
    ''' <summary>
    ''' Passed with every write to objws.dratenex_sysadm_3_0, so the caller sets it before saves or
    ''' deletes.
    ''' </summary>
    Public Property Username() As String
        Get
            Username = strUsername
        End Get
        Set(value As String)
            strUsername = value
        End Set
    End Property
    ''' <summary>
    ''' Applies the saved skin, labels the form, then fills the color, font and query-link combos
    ''' and the grid. Edit matches stored values against the combo items by text, so the combos must
    ''' be filled before Edit is used. Any exception here is swallowed, so a failed load leaves the
    ''' form open with whatever was filled before the failure.
    ''' </summary>
    Private Sub frmAdmin_attention_fensavo_smartgrid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The skin is set before any other setup, so the controls are first drawn in the
            ' chosen look and feel.
            If Not String.IsNullOrEmpty(usFensavo.skin) Then
                DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(usFensavo.skin)
            End If
            translate_form()
            load_color_choices()
            load_grid_data()
            load_font_data()
            load_sql_link_dropdown_list()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each combo is cleared before load_KPI_color fills it, so calling this again does not add
    ''' duplicate entries. Every color combo gets its list from the same call.
    ''' </summary>
    Private Sub load_color_choices()
        Try
            cbxAdmin_attention_smartgrid_color1.Items.Clear()
            cbxAdmin_attention_smartgrid_color2.Items.Clear()
            cbxAdmin_attention_smartgrid_textcolor_heading.Items.Clear()
            cbxAdmin_attention_smartgrid_textcolor_grid.Items.Clear()
            cbxAdmin_attention_smartgrid_grid_header_backgroundcolor.Items.Clear()
            load_KPI_color(cbxAdmin_attention_smartgrid_color1)
            load_KPI_color(cbxAdmin_attention_smartgrid_color2)
            load_KPI_color(cbxAdmin_attention_smartgrid_textcolor_heading)
            load_KPI_color(cbxAdmin_attention_smartgrid_textcolor_grid)
            load_KPI_color(cbxAdmin_attention_smartgrid_grid_header_backgroundcolor)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sets every caption from tlFensavo.Tl by text number. The slide-heading and heading-font
    ''' labels are set twice; the second set of assignments is what the form shows.
    ''' </summary>
    Private Sub translate_form()
        Try
            lblAdmin_attention_smartgrid_slide_id.Text = tlFensavo.Tl(373)
            lblAdmin_attention_smartgrid_slide_description.Text = tlFensavo.Tl(2248)
            lblAdmin_attention_smartgrid_query_link.Text = tlFensavo.Tl(2249)
            lblAdmin_attention_smartgrid_slide_heading.Text = tlFensavo.Tl(39)
            lblAdmin_attention_smartgrid_slide_heading_font.Text = ""

            lblAttention_smartgrid_header.Text = tlFensavo.Tl(2246)

            lblAdmin_attention_smartgrid_slide_heading.Text = tlFensavo.Tl(2250)
            lblAdmin_attention_smartgrid_slide_heading_font.Text = tlFensavo.Tl(2251)
            lblAdmin_attention_smartgrid_slide_heading_fontsize.Text = tlFensavo.Tl(2252)
            lblAdmin_attention_smartgrid_slide_grid_font.Text = tlFensavo.Tl(2253)
            lblAdmin_attention_smartgrid_slide_grid_fontsize.Text = tlFensavo.Tl(2255)

            lblAdmin_attention_smartgrid_backdrop.Text = tlFensavo.Tl(1610)
            lblAdmin_attention_smartgrid_padding.Text = tlFensavo.Tl(2244)

            lblAdmin_attention_smartgrid_color1.Text = tlFensavo.Tl(2329)
            lblAdmin_attention_smartgrid_color2.Text = tlFensavo.Tl(2330)
            lblAdmin_attention_smartgrid_headersize_percent.Text = tlFensavo.Tl(2331)
            lblAdmin_attention_smartgrid_textcolor_heading.Text = tlFensavo.Tl(2332)
            lblAdmin_attention_smartgrid_textcolor_grid.Text = tlFensavo.Tl(2333)
            lblAdmin_attention_smartgrid_grid_header_backgroundcolor.Text = tlFensavo.Tl(2336)


            btnAdmin_attention_smartgrid_update.Text = tlFensavo.Tl(169)
            btnAdmin_attention_smartgrid_edit.Text = tlFensavo.Tl(506)
            btnAdmin_attention_smartgrid_delete.Text = tlFensavo.Tl(281)
            btnAdmin_attention_smartgrid_save.Text = tlFensavo.Tl(515)

            Me.Text = tlFensavo.Tl(2246)


        Catch ex As Exception
            logg("Errors occurred in frmAdmin_attention_fensavo_smartgrid, translate_form, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the query-link combo from the service's list, one item per row, in the form
    ''' "record_no:description", for example "12:Sales". Edit relies on the text before the first
    ''' colon being the record number when it selects the item for a row.
    ''' </summary>
    Private Sub load_sql_link_dropdown_list()

        Dim ds_maint_sql_query_link As New DataSet, dtrws As DataRow
        Try
            ds_maint_sql_query_link = objws.fensavo_get_sql_query_link_list(StrCompany_id, StrCompany_key)
            cbxAdmin_attention_smartgrid_query_link.Items.Clear()
            ' When ds_is_valid rejects the result, the combo stays empty after the Clear above,
            ' and saves stop at the numeric link check.
            If ds_is_valid(ds_maint_sql_query_link) Then
                For Each dtrws In ds_maint_sql_query_link.Tables(0).Rows
                    cbxAdmin_attention_smartgrid_query_link.Items.Add(dtrws.Item("record_no").ToString & ":" & dtrws.Item("description").ToString)
                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in load_sql_link_dropdown_list, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists the installed font families that support a Regular style, and adds each name to both
    ''' font combos. A font stored on a slide that is not installed here, or lacks Regular, has no
    ''' matching item, so Edit leaves that combo's selection unchanged.
    ''' </summary>
    Private Sub load_font_data()
        Dim fonts As New System.Drawing.Text.InstalledFontCollection
        Dim fontfamily As FontFamily
        Try
            ' Only the heading combo is cleared here. The grid-font combo keeps any items it
            ' already holds, which is fine while this runs only from Load.
            cbxAdmin_attention_smartgrid_slide_heading_font.Items.Clear()
            For Each fontfamily In fonts.Families
                If fontfamily.IsStyleAvailable(FontStyle.Regular) Then
                    cbxAdmin_attention_smartgrid_slide_heading_font.Items.Add(fontfamily.Name)
                    cbxAdmin_attention_smartgrid_slide_grid_font.Items.Add(fontfamily.Name)

                End If
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fetches all smart grid slides for the company, binds the first table to the grid, hides the
    ''' key columns and sets translated headers. The DataSet replaces the previous one in ds. If
    ''' ds_is_valid rejects the result, the grid stays bound to the table it already had.
    ''' </summary>
    Private Sub load_grid_data()
        Try
            ' Layout is suspended while the columns are reconfigured. ResumeLayout sits after the
            ' Try block, so it runs even when a missing column name throws.
            dgvAdmin_attention_smartgrid.SuspendLayout()
            ds = objws.fensavo_attention_get_smartgrid_data(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                dgvAdmin_attention_smartgrid.DataSource = ds.Tables(0)
                ' Every column named in these lines must exist in the returned table. A missing
                ' name throws, the error is logged, and the headers that follow are left
                ' untranslated.
                dgvAdmin_attention_smartgrid.Columns("record_no").Visible = False
                dgvAdmin_attention_smartgrid.Columns("company_id").Visible = False
                dgvAdmin_attention_smartgrid.Columns("slide_id").Visible = False
                dgvAdmin_attention_smartgrid.Columns("slide_description").HeaderText = tlFensavo.Tl(2248)
                dgvAdmin_attention_smartgrid.Columns("sql_query_link").HeaderText = tlFensavo.Tl(2249)
                dgvAdmin_attention_smartgrid.Columns("slide_heading_text").HeaderText = tlFensavo.Tl(39)
                dgvAdmin_attention_smartgrid.Columns("slide_heading_font").HeaderText = tlFensavo.Tl(39) & " " & tlFensavo.Tl(2243)
                dgvAdmin_attention_smartgrid.Columns("slide_heading_font_size").HeaderText = tlFensavo.Tl(39) & tlFensavo.Tl(1604)
                dgvAdmin_attention_smartgrid.Columns("slide_grid_font").HeaderText = tlFensavo.Tl(2247)
                dgvAdmin_attention_smartgrid.Columns("backdrop").HeaderText = tlFensavo.Tl(1610)
                dgvAdmin_attention_smartgrid.Columns("padding").HeaderText = tlFensavo.Tl(2244)
                dgvAdmin_attention_smartgrid.Columns("slide_grid_font_size").HeaderText = tlFensavo.Tl(2255)
                dgvAdmin_attention_smartgrid.Columns("grid_color1").HeaderText = tlFensavo.Tl(2329)
                dgvAdmin_attention_smartgrid.Columns("grid_color2").HeaderText = tlFensavo.Tl(2330)
                dgvAdmin_attention_smartgrid.Columns("header_percent").HeaderText = tlFensavo.Tl(2331)
                dgvAdmin_attention_smartgrid.Columns("text_color_heading").HeaderText = tlFensavo.Tl(2332)
                dgvAdmin_attention_smartgrid.Columns("text_color_grid").HeaderText = tlFensavo.Tl(2333)
                dgvAdmin_attention_smartgrid.Columns("text_color_header").HeaderText = tlFensavo.Tl(2334)
                ' These two columns are hidden but still given headers, so showing them only needs
                ' Visible changed.
                dgvAdmin_attention_smartgrid.Columns("grid_background_color").Visible = False
                dgvAdmin_attention_smartgrid.Columns("grid_header_background_color").Visible = False
                dgvAdmin_attention_smartgrid.Columns("grid_background_color").HeaderText = tlFensavo.Tl(2335)
                dgvAdmin_attention_smartgrid.Columns("grid_header_background_color").HeaderText = tlFensavo.Tl(2336)


                ' Binding selects the first row. Deselecting it means no row looks chosen until
                ' the user picks one, although CurrentRow may still point at row 0.
                If dgvAdmin_attention_smartgrid.RowCount > 0 Then
                    dgvAdmin_attention_smartgrid.Rows(0).Selected = False
                End If

            End If
        Catch ex As Exception
            logg("Errors occurred in frmAdmin_attention_fensavo_smartgrid - load_grid_data, message : " & ex.Message)
        End Try
        dgvAdmin_attention_smartgrid.ResumeLayout()
    End Sub

    Private Sub dgvAdmin_attention_smartgrid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvAdmin_attention_smartgrid.CellContentClick

    End Sub

    ''' <summary>
    ''' Keeps the record-number box in step with the grid's current row. The Delete button reads
    ''' that box.
    ''' </summary>
    Private Sub dgvAdmin_attention_smartgrid_SelectionChanged(sender As Object, e As EventArgs) Handles dgvAdmin_attention_smartgrid.SelectionChanged
        Try
            ' The box is cleared first. If CurrentRow is Nothing, the next lines throw and the
            ' exception is swallowed, leaving the box empty, so Delete refuses to run.
            txtAdmin_attention_smartgrid_record_no.Text = ""
            Dim dgvr As DataGridViewRow
            dgvr = dgvAdmin_attention_smartgrid.CurrentRow
            txtAdmin_attention_smartgrid_record_no.Text = IIf(IsDBNull(dgvr.Cells("record_no").Value), "", dgvr.Cells("record_no").Value)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the current grid row into the edit controls. It also stores the row's record number
    ''' in strEdit_record_no, so a later Update writes to this row even if the selection moves. Null
    ''' cells leave text boxes empty. Null combo and color cells leave those controls as they were,
    ''' so values from an earlier edit can remain unless the form was cleared.
    ''' </summary>
    Private Sub btnAdmin_attention_smartgrid_edit_Click(sender As Object, e As EventArgs) Handles btnAdmin_attention_smartgrid_edit.Click
        Try
            Dim dgvr As DataGridViewRow
            Dim strField As String, strSearchfield As String
            Dim intLinknumber As Integer, intRows As Integer, intRow As Integer
            Dim intPosition As Integer
            Dim strColorCode As String
            dgvr = dgvAdmin_attention_smartgrid.CurrentRow
            txtAdmin_attention_smartgrid_record_no.Text = IIf(IsDBNull(dgvr.Cells("record_no").Value), "", dgvr.Cells("record_no").Value)
            strEdit_record_no = txtAdmin_attention_smartgrid_record_no.Text
            txtAdmin_attention_smartgrid_slide_id.Text = IIf(IsDBNull(dgvr.Cells("slide_id").Value), "", dgvr.Cells("slide_id").Value)
            txtAdmin_attention_smartgrid_slide_description.Text = IIf(IsDBNull(dgvr.Cells("slide_description").Value), "", dgvr.Cells("slide_description").Value)
            If Not IsDBNull(dgvr.Cells("sql_query_link").Value) Then
                intLinknumber = dgvr.Cells("sql_query_link").Value
                intRows = cbxAdmin_attention_smartgrid_query_link.Items.Count
                If intRows > 0 Then
                    For intRow = 0 To intRows - 1
                        strSearchfield = cbxAdmin_attention_smartgrid_query_link.Items.Item(intRow).ToString
                        ' InStr is 1-based, so subtracting 1 gives the length of the number
                        ' prefix. For "12:Sales", InStr returns 3, the position is 2, and Left
                        ' gives "12". Every item built by load_sql_link_dropdown_list contains a
                        ' colon.
                        intPosition = InStr(strSearchfield, ":") - 1
                        ' The trimmed prefix is compared with the Integer link number, so VB
                        ' converts the string to a number: " 12" and "12" both match 12. The loop
                        ' stops at the first match.
                        If Trim(Strings.Left(strSearchfield, intPosition)) = intLinknumber Then
                            cbxAdmin_attention_smartgrid_query_link.SelectedIndex = intRow
                            Exit For
                        End If
                    Next
                End If
            End If
            txtAdmin_attention_smartgrid_slide_heading.Text = IIf(IsDBNull(dgvr.Cells("slide_heading_text").Value), "", dgvr.Cells("slide_heading_text").Value)

            ' Fonts are matched by exact item text. With no match, the combo keeps its current
            ' selection.
            If Not IsDBNull(dgvr.Cells("slide_heading_font").Value) Then
                strField = dgvr.Cells("slide_heading_font").Value
                intRows = cbxAdmin_attention_smartgrid_slide_heading_font.Items.Count
                If intRows > 0 Then
                    For intRow = 0 To intRows - 1
                        If cbxAdmin_attention_smartgrid_slide_heading_font.Items.Item(intRow).ToString = strField Then
                            cbxAdmin_attention_smartgrid_slide_heading_font.SelectedIndex = intRow
                            Exit For
                        End If
                    Next
                End If
            End If

            txtAdmin_attention_smartgrid_slide_heading_fontsize.Text = IIf(IsDBNull(dgvr.Cells("slide_heading_font_size").Value), "", dgvr.Cells("slide_heading_font_size").Value)

            ' strColorCode holds the stored grid font name here. It is matched by exact text, as
            ' for the heading font.
            If Not IsDBNull(dgvr.Cells("slide_grid_font").Value) Then
                strColorCode = dgvr.Cells("slide_grid_font").Value
                intRows = cbxAdmin_attention_smartgrid_slide_grid_font.Items.Count
                If intRows > 0 Then
                    For intRow = 0 To intRows - 1
                        If cbxAdmin_attention_smartgrid_slide_grid_font.Items.Item(intRow).ToString = strColorCode Then
                            cbxAdmin_attention_smartgrid_slide_grid_font.SelectedIndex = intRow
                            Exit For
                        End If
                    Next
                End If
            End If
            txtAdmin_attention_smartgrid_slide_grid_fontsize.Text = IIf(IsDBNull(dgvr.Cells("slide_grid_font_size").Value), "", dgvr.Cells("slide_grid_font_size").Value)
            txtAdmin_attention_smartgrid_backdrop.Text = IIf(IsDBNull(dgvr.Cells("backdrop").Value), "", dgvr.Cells("backdrop").Value)
            txtAdmin_attention_smartgrid_padding.Text = IIf(IsDBNull(dgvr.Cells("padding").Value), "", dgvr.Cells("padding").Value)


            ' choose_color is given the stored color value and the combo to set. Null values skip
            ' the call entirely.
            If Not IsDBNull(dgvr.Cells("grid_color1").Value) Then
                choose_color(cbxAdmin_attention_smartgrid_color1, dgvr.Cells("grid_color1").Value)
            End If

            If Not IsDBNull(dgvr.Cells("grid_color2").Value) Then
                choose_color(cbxAdmin_attention_smartgrid_color2, dgvr.Cells("grid_color2").Value)
            End If
            If Not IsDBNull(dgvr.Cells("header_percent").Value) Then
                txtAdmin_attention_smartgrid_headersize_percent.Text = dgvr.Cells("header_percent").Value
            End If

            If Not IsDBNull(dgvr.Cells("text_color_heading").Value) Then
                strColorCode = dgvr.Cells("text_color_heading").Value
                choose_color(cbxAdmin_attention_smartgrid_textcolor_heading, strColorCode)
            End If

            If Not IsDBNull(dgvr.Cells("text_color_grid").Value) Then
                strColorCode = dgvr.Cells("text_color_grid").Value
                choose_color(cbxAdmin_attention_smartgrid_textcolor_grid, strColorCode)
            End If
            If Not IsDBNull(dgvr.Cells("grid_header_background_color").Value) Then
                strColorCode = dgvr.Cells("grid_header_background_color").Value
                choose_color(cbxAdmin_attention_smartgrid_grid_header_backgroundcolor, strColorCode)
            End If
        Catch ex As Exception
            logg("Errors occurred in btnAdmin_attention_smartgrid_edit_Click, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Resets all edit controls, including strEdit_record_no. An Update after a clear therefore
    ''' reaches sql_number with an empty string, throws, and shows the generic error instead of
    ''' writing any row.
    ''' </summary>
    Private Sub clear_smartgrid_formdata()
        Try
            txtAdmin_attention_smartgrid_record_no.Text = ""
            strEdit_record_no = ""
            txtAdmin_attention_smartgrid_slide_id.Text = ""
            txtAdmin_attention_smartgrid_slide_description.Text = ""
            cbxAdmin_attention_smartgrid_query_link.SelectedIndex = -1
            txtAdmin_attention_smartgrid_slide_heading.Text = ""
            cbxAdmin_attention_smartgrid_slide_heading_font.SelectedIndex = -1
            txtAdmin_attention_smartgrid_slide_heading_fontsize.Text = ""
            txtAdmin_attention_smartgrid_slide_grid_fontsize.Text = ""
            txtAdmin_attention_smartgrid_backdrop.Text = ""
            txtAdmin_attention_smartgrid_padding.Text = ""
            cbxAdmin_attention_smartgrid_slide_grid_font.SelectedIndex = -1

            cbxAdmin_attention_smartgrid_color1.SelectedIndex = -1
            cbxAdmin_attention_smartgrid_color2.SelectedIndex = -1

            txtAdmin_attention_smartgrid_headersize_percent.Text = ""

            cbxAdmin_attention_smartgrid_textcolor_heading.SelectedIndex = -1
            cbxAdmin_attention_smartgrid_textcolor_grid.SelectedIndex = -1
            cbxAdmin_attention_smartgrid_grid_header_backgroundcolor.SelectedIndex = -1
        Catch ex As Exception
            logg("Errors occurred in clear_smartgrid_formdata, message : " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Always inserts a new row, even when the fields were filled by Edit.
    ''' </summary>
    Private Sub btnAdmin_attention_smartgrid_save_Click(sender As Object, e As EventArgs) Handles btnAdmin_attention_smartgrid_save.Click
        Try

            save_smartgrid_record("insert")
        Catch ex As Exception
            logg("Errors occurred in btnAdmin_attention_smartgrid_save_Click, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Doubles each single quote, so the value can sit inside a quoted SQL literal. For example,
    ''' O'Neil becomes O''Neil.
    ''' </summary>
    Private Function sql_escape(strValue As String) As String
        Return Replace(strValue, "'", "''")
    End Function
    ''' <summary>
    ''' Parses with CDbl in the current culture and writes the result in invariant culture, so the
    ''' SQL always uses a dot as the decimal sign. Under a culture with a comma decimal, "12,5"
    ''' becomes 12.5 and is written "12.5". CDbl throws on text that is not numeric, which is why
    ''' every input is checked with IsNumeric before it gets here.
    ''' </summary>
    Private Function sql_number(strValue As String) As String
        Return CDbl(strValue).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function
    ''' <summary>
    ''' Validates the numeric fields, builds an INSERT or UPDATE statement as text, and sends it
    ''' through objws.dratenex_sysadm_3_0. The service's reply string decides the outcome.
    ''' intErrorPosition records which validation failed (1 to 4). The Select Case after the Try
    ''' shows the matching message, and the Catch shows the generic message only when no position
    ''' was set.
    ''' </summary>
    Private Sub save_smartgrid_record(strSave_type As String)
        Dim strSQLquery As String = "", intErrorPosition As Integer = 0, strSlideSaved As String = ""
        Dim strQueryLinkNumber As String
        Dim strSlideId As String, strHeadingFontsize As String, strGridFontsize As String
        Dim strPadding As String, strHeaderPercent As String
        Try
            ' The value taken from the link combo must be numeric, or the save stops at position
            ' 1. If nothing is selected, the check fails the same way.
            strQueryLinkNumber = get_value_in_combobox(cbxAdmin_attention_smartgrid_query_link)

            If Not IsNumeric(strQueryLinkNumber) Then
                intErrorPosition = 1
                Throw New Exception("Non-numeric query linknumber")
            End If
            If Len(Trim(txtAdmin_attention_smartgrid_slide_id.Text)) = 0 OrElse Not IsNumeric(txtAdmin_attention_smartgrid_slide_id.Text) Then
                intErrorPosition = 2
                Throw New Exception("Non-numeric slide_id")
            End If
            ' A heading font size is required. Values above 20 are capped, and the cap is written
            ' back into the text box. For example, 28 is saved as 20. Values at or below 20,
            ' including negatives, pass unchanged.
            If Not IsNumeric(txtAdmin_attention_smartgrid_slide_heading_fontsize.Text) Then
                intErrorPosition = 3
                Throw New Exception("No slideheading fontsize supplied")
            Else
                If CDbl(txtAdmin_attention_smartgrid_slide_heading_fontsize.Text) > 20 Then
                    txtAdmin_attention_smartgrid_slide_heading_fontsize.Text = "20"
                End If
            End If
            ' A missing or non-numeric padding is not an error. It is replaced by 0, and the box
            ' shows the replacement.
            If Not IsNumeric(txtAdmin_attention_smartgrid_padding.Text) Then
                txtAdmin_attention_smartgrid_padding.Text = "0"
            End If
            If Not IsNumeric(txtAdmin_attention_smartgrid_slide_grid_fontsize.Text) Then
                intErrorPosition = 4
                Throw New Exception("Non-numeric grid fontsize")
            End If
            ' All numeric checks have passed by this point, so none of these sql_number calls
            ' throws on the validated fields.
            strQueryLinkNumber = sql_number(strQueryLinkNumber)
            strSlideId = sql_number(txtAdmin_attention_smartgrid_slide_id.Text)
            strHeadingFontsize = sql_number(txtAdmin_attention_smartgrid_slide_heading_fontsize.Text)
            strGridFontsize = sql_number(txtAdmin_attention_smartgrid_slide_grid_fontsize.Text)
            strPadding = sql_number(txtAdmin_attention_smartgrid_padding.Text)
            ' A header percent that is blank or not numeric is saved as 10, and the text box is
            ' left as it was.
            strHeaderPercent = If(IsNumeric(txtAdmin_attention_smartgrid_headersize_percent.Text), sql_number(txtAdmin_attention_smartgrid_headersize_percent.Text), "10")
            ' Text values go through sql_escape. Numbers go through sql_number. Colors come from
            ' get_KPI_color without escaping.
            If UCase(strSave_type) = "INSERT" Then


                strSQLquery = "insert into object_attention_slides_smart_grid (company_id, slide_id, slide_description, sql_query_link, slide_heading_text, slide_heading_font, " &
                    "slide_heading_font_size, slide_grid_font, slide_grid_font_size, backdrop, padding, grid_color1, grid_color2, header_percent, text_color_heading, text_color_grid, " &
                    " grid_header_background_color) " &
                    " VALUES('" & StrCompany_id & "', '" & strSlideId & "', '" & sql_escape(txtAdmin_attention_smartgrid_slide_description.Text) & "', " & strQueryLinkNumber &
                    ", '" & sql_escape(txtAdmin_attention_smartgrid_slide_heading.Text) & "', '" & sql_escape(cbxAdmin_attention_smartgrid_slide_heading_font.Text) & "', " & strHeadingFontsize &
                    ", '" & sql_escape(cbxAdmin_attention_smartgrid_slide_grid_font.Text) & "', " & strGridFontsize & ", '" & sql_escape(txtAdmin_attention_smartgrid_backdrop.Text) & "', " & strPadding &
                    ", '" & get_KPI_color(cbxAdmin_attention_smartgrid_color1) & "', '" & get_KPI_color(cbxAdmin_attention_smartgrid_color2) & "', " & strHeaderPercent &
                    ", '" & get_KPI_color(cbxAdmin_attention_smartgrid_textcolor_heading) & "', '" & get_KPI_color(cbxAdmin_attention_smartgrid_textcolor_grid) & "', " &
                    " '" & get_KPI_color(cbxAdmin_attention_smartgrid_grid_header_backgroundcolor) & "')"

            ElseIf UCase(strSave_type) = "UPDATE" Then

                ' The row is located by company_id and the record_no that Edit loaded, so neither
                ' a new slide ID nor another selected row changes the row this statement targets.
                strSQLquery = "update object_attention_slides_smart_grid set slide_id = '" & strSlideId & "', " &
                    "slide_description = '" & sql_escape(txtAdmin_attention_smartgrid_slide_description.Text) & "', " &
                    "sql_query_link = " & divide(strQueryLinkNumber, ":")(0) & ", " &
                    "slide_heading_text = '" & sql_escape(txtAdmin_attention_smartgrid_slide_heading.Text) & "', " &
                    "slide_heading_font = '" & sql_escape(cbxAdmin_attention_smartgrid_slide_heading_font.Text) & "', " &
                    "slide_heading_font_size = '" & strHeadingFontsize & "', " &
                    "slide_grid_font = '" & sql_escape(cbxAdmin_attention_smartgrid_slide_grid_font.Text) & "', " &
                    "slide_grid_font_size = " & strGridFontsize & ", " &
                    "backdrop = '" & sql_escape(txtAdmin_attention_smartgrid_backdrop.Text) & "', " &
                    "padding = " & strPadding & ", " &
                    "grid_color1='" & get_KPI_color(cbxAdmin_attention_smartgrid_color1) & "', " &
                    "grid_color2 = '" & get_KPI_color(cbxAdmin_attention_smartgrid_color2) & "', " &
                    "header_percent=" & strHeaderPercent & ", " &
                    "text_color_heading='" & get_KPI_color(cbxAdmin_attention_smartgrid_textcolor_heading) & "', " &
                    "text_color_grid = '" & get_KPI_color(cbxAdmin_attention_smartgrid_textcolor_grid) & "', " &
                    " grid_header_background_color = '" & get_KPI_color(cbxAdmin_attention_smartgrid_grid_header_backgroundcolor) &
                    "' where company_id = '" & StrCompany_id & "' and record_no = " & sql_number(strEdit_record_no)
            End If

            ' The service reply is compared, ignoring case, with "OK". Any other text counts as a
            ' failure and sets position -1, so the form keeps what the user typed.
            strSlideSaved = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, Username, strSQLquery)
            If Not UCase(strSlideSaved) = "OK" Then
                intErrorPosition = -1
                ' Exact service error strings choose the message. Any other failure text shows the
                ' generic save error.
                If strSlideSaved = "SQLError:2601" Then
                    MsgBox(tlFensavo.Tl(548) & vbCrLf & tlFensavo.Tl(318), MsgBoxStyle.Critical, "Fensavo - Admin")
                ElseIf strSlideSaved = "SQLError:3609" Then
                    MsgBox(tlFensavo.Tl(548) & "(standardslide), " & vbCrLf & tlFensavo.Tl(318), MsgBoxStyle.Critical, "Fensavo - Admin")
                Else
                    MsgBox(tlFensavo.Tl(1172) & ", " & tlFensavo.Tl(1354), MsgBoxStyle.Critical, "Fensavo - Admin")
                End If
            Else
                clear_smartgrid_formdata()
                load_grid_data()
            End If
            ' This runs after every statement sent to the service, whether or not the save
            ' succeeded. It does not run when validation threw first. A failure here is only
            ' logged.
            If Not objws.fensavo_delete_attention_default_template(StrCompany_id, StrCompany_key) Then
                logg("Failed deleting default-template for Attention ")
            End If

        Catch ex As Exception
            logg("Errors occurred in save_smartgrid_record, message : " & ex.Message)
            ' A nonzero position means a message is still to come, or one was already shown. The
            ' generic message is shown here only for exceptions that no validation step flagged,
            ' such as a CDbl failure on an empty record number during Update.
            If intErrorPosition = 0 Then
                intErrorPosition = -1
                MsgBox(tlFensavo.Tl(1172) & ", " & tlFensavo.Tl(1354), MsgBoxStyle.Critical, "Fensavo - Admin")
            End If
        End Try
        ' intErrorPosition is set to -1 after a rejected save or a caught exception, so the form
        ' keeps its data in those cases and is cleared and reloaded only after a successful save.
        Select Case intErrorPosition
            ' Position 0 is reached only after an OK reply. The clear and reload here run again
            ' after the ones in the success branch.
            Case 0
                clear_smartgrid_formdata()
                load_grid_data()
            Case 1
                ' Positions 1 to 3 show fixed messages that are not translated. Position 4 uses
                ' the same translated text as the generic failure.
                MsgBox("Länknummer ej numeriskt, posten sparades inte.", MsgBoxStyle.Information, "Fensavo - Admin")
            Case 2
                MsgBox("Slidenummer ej numeriskt, posten sparades inte.", MsgBoxStyle.Information, "Fensavo - Admin")
            Case 3
                MsgBox("Fontstorlek på rubrik har inte angivits, posten sparades inte.", MsgBoxStyle.Information, "Fensavo - Admin")
            Case 4
                MsgBox(tlFensavo.Tl(1172) & ", " & tlFensavo.Tl(1354), MsgBoxStyle.Critical, "Fensavo - Admin")

        End Select
    End Sub

    ''' <summary>
    ''' Lets the user pick any file as the backdrop. The full path from the dialog is stored
    ''' unchanged in the backdrop text box and saved as text.
    ''' </summary>
    Private Sub btnAdmin_attention_smartgrid_backdrop_Click(sender As Object, e As EventArgs) Handles btnAdmin_attention_smartgrid_backdrop.Click
        Dim fdlg As New OpenFileDialog()

        Try
            With fdlg
                .Title = tlFensavo.Tl(582) & " " & tlFensavo.Tl(877)
                ' When a path is already set, the dialog opens in that path's folder. If the text
                ' is not a valid path, GetDirectoryName throws, the error is logged, and no dialog
                ' appears.
                If txtAdmin_attention_smartgrid_backdrop.Text <> "" Then
                    .InitialDirectory = System.IO.Path.GetDirectoryName(txtAdmin_attention_smartgrid_backdrop.Text)
                Else
                    .InitialDirectory = System.IO.Directory.GetCurrentDirectory
                End If

                ' Both filter entries are the same all-files pattern, so every file type can be
                ' picked.
                .Filter = tlFensavo.Tl(2245) & " (*.*)|*.*|" & tlFensavo.Tl(2245) & " (*.*)|*.*"

            End With
            ' Only OK changes the text box. Cancelling keeps the earlier path.
            If fdlg.ShowDialog() = DialogResult.OK Then
                txtAdmin_attention_smartgrid_backdrop.Text = fdlg.FileName
            End If

        Catch ex As Exception
            logg("Errors occurred in btnAdmin_attention_smartgrid_backdrop_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites the row Edit loaded, using strEdit_record_no, with the current field values.
    ''' </summary>
    Private Sub btnAdmin_attention_smartgrid_update_Click(sender As Object, e As EventArgs) Handles btnAdmin_attention_smartgrid_update.Click
        Try

            save_smartgrid_record("update")
        Catch ex As Exception
            logg("Errors occurred in btnAdmin_attention_smartgrid_update_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the row whose record number is in the text box. SelectionChanged sets that box, so
    ''' the target is the grid's current row, not necessarily the row last loaded by Edit.
    ''' </summary>
    Private Sub btnAdmin_attention_smartgrid_delete_Click(sender As Object, e As EventArgs) Handles btnAdmin_attention_smartgrid_delete.Click
        Dim strSQLcommand As String, strResults As String
        Try
            ' A blank or non-numeric record number shows a message and sends nothing. This also
            ' keeps sql_number below from throwing.
            If Trim(txtAdmin_attention_smartgrid_record_no.Text) = "" OrElse Not IsNumeric(txtAdmin_attention_smartgrid_record_no.Text) Then
                MsgBox(tlFensavo.Tl(1156), MsgBoxStyle.Exclamation, "Fensavo - Admin")
            Else
                ' The row is matched on both the company and the record number, so only rows of
                ' the current company can be removed.
                strSQLcommand = "delete from object_attention_slides_smart_grid where company_id = '" & StrCompany_id & "' and record_no = " & sql_number(txtAdmin_attention_smartgrid_record_no.Text)
                strResults = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, Username, strSQLcommand)
                ' Only an "OK" reply, in any case, clears the form and reloads the grid. On any
                ' other reply the grid stays as it was.
                If Not UCase(strResults) = "OK" Then
                    MsgBox(tlFensavo.Tl(509) & ", " & tlFensavo.Tl(1354), MsgBoxStyle.Critical, "Fensavo - Admin")
                Else
                    clear_smartgrid_formdata()
                    load_grid_data()
                End If
            End If


        Catch ex As Exception
            logg("Errors occurred in btnAdmin_attention_smartgrid_delete_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form by disposing it. Nothing typed into the fields is saved.
    ''' </summary>
    Private Sub btnAdmin_attention_smartgrid_cancel_Click(sender As Object, e As EventArgs) Handles btnAdmin_attention_smartgrid_cancel.Click
        Try
            Me.Dispose()
        Catch ex As Exception
            logg("Errors occurred in btnAdmin_attention_smartgrid_cancel_Click, message : " & ex.Message)
        End Try
    End Sub
End Class
