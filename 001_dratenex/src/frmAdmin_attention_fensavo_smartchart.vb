''' <summary>
''' Maintains a company's smart chart slide rows: a grid lists them, and an editing area holds one
''' slide's id and description plus four chart blocks. Each chart block has a query link, heading
''' text, font, font size, bold and italics. On load the form applies the skin, translates captions,
''' binds the grid and fills the query link and font lists. Edit copies the focused grid row into
''' the controls and stores its record number. Save inserts a row and Update rewrites the stored
''' row, both through dratenex_sysadm_3_0, and then clear the form and reload the grid. Delete uses
''' the record number that grid selection keeps current.
''' </summary>
Public Class frmAdmin_attention_fensavo_smartchart
    ''' <summary>
    ''' Record number of the grid row that has focus. The SelectionChanged handler refreshes it and
    ''' only the delete handler reads it, so it can differ from the row that Edit loaded.
    ''' </summary>
    Dim intRecord_no As Integer
    ''' <summary>
    ''' Record number of the row Edit last copied into the controls. The update statement's where
    ''' clause targets this value, so it is 0 until Edit has run, and clear_form leaves it
    ''' unchanged.
    ''' </summary>
    Dim intEdit_record_no As Integer
    ''' <summary>
    ''' Starts as an empty string and is filled only through the Username property.
    ''' </summary>
    Dim strUsername As String = ""

    ''' <summary>
    ''' Set by whoever opens the form. The value is passed to dratenex_sysadm_3_0 with every insert,
    ''' update and delete this form sends.
    ''' </summary>
    Public Property Username() As String
        Get
            Return strUsername
        End Get
        Set(ByVal value As String)
            strUsername = value
        End Set
    End Property

    ''' <summary>
    ''' The order is skin, captions, grid, then the drop-down lists. Any exception here is swallowed
    ''' without logging, while the three helpers catch and handle their own errors.
    ''' </summary>
    Private Sub frmAdmin_attention_fensavo_smartchart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' The skin is applied only when a skin name is set; Nothing or an empty name keeps the
            ' default look.
            If Not String.IsNullOrEmpty(usFensavo.skin) Then
                DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(usFensavo.skin)
            End If
            translate_form()
            load_grid()
            fill_drop_down_lists()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills the four query link lists from the service and the four heading font lists from the
    ''' fonts installed on the machine. All four lists of each kind get identical items, so every
    ''' chart offers the same choices.
    ''' </summary>
    Private Sub fill_drop_down_lists()
        Dim ds As New DataSet()
        Dim InstalledFonts As New Drawing.Text.InstalledFontCollection()
        Try

            ' Clearing first keeps a repeated call from duplicating the items.
            cbChart_sql_query_link_1.Items.Clear()
            cbChart_sql_query_link_2.Items.Clear()
            cbChart_sql_query_link_3.Items.Clear()
            cbChart_sql_query_link_4.Items.Clear()

            ds = objws.fensavo_get_sql_query_link_list(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                ' The "0:" entry goes first and stands for no query link; save_current_record
                ' turns it into 0, the same result as empty text. It is added only when
                ' ds_is_valid passes, so an invalid result leaves all four lists completely empty.
                cbChart_sql_query_link_1.Items.Add("0" & ":" & tlFensavo.Tl(833))
                cbChart_sql_query_link_2.Items.Add("0" & ":" & tlFensavo.Tl(833))
                cbChart_sql_query_link_3.Items.Add("0" & ":" & tlFensavo.Tl(833))
                cbChart_sql_query_link_4.Items.Add("0" & ":" & tlFensavo.Tl(833))

                ' Each item is built as "record_no:description". save_current_record converts
                ' element 0 of divide(text, ":") with CInt, so the number must stay first; for
                ' example "7:Open orders" is stored as 7.
                For Each row As DataRow In ds.Tables(0).Rows
                    cbChart_sql_query_link_1.Items.Add(row("record_no") & ":" & row("description"))

                    cbChart_sql_query_link_2.Items.Add(row("record_no") & ":" & row("description"))
                    cbChart_sql_query_link_3.Items.Add(row("record_no") & ":" & row("description"))
                    cbChart_sql_query_link_4.Items.Add(row("record_no") & ":" & row("description"))
                Next
            End If
            ' The fonts have their own Try, so a failure while listing them is logged separately
            ' and the query link lists stay filled. A failure in the query link part, however,
            ' jumps to the outer Catch and skips the fonts entirely.
            Try
                cbChart_heading_font_1.Items.Clear()
                cbChart_heading_font_2.Items.Clear()
                cbChart_heading_font_3.Items.Clear()
                cbChart_heading_font_4.Items.Clear()
                ' Only font families that offer a Regular style are listed.
                For Each fontFam In InstalledFonts.Families
                    If (fontFam.IsStyleAvailable(Drawing.FontStyle.Regular)) Then
                        cbChart_heading_font_1.Items.Add(fontFam.Name)

                        cbChart_heading_font_2.Items.Add(fontFam.Name)

                        cbChart_heading_font_3.Items.Add(fontFam.Name)

                        cbChart_heading_font_4.Items.Add(fontFam.Name)
                    End If

                Next

            Catch ex As Exception
                logg("Errors occurred in frmAdmin_attention_fensavo_smartchart, fill_drop_down_lists, fonts, message : " & ex.Message)
            End Try

        Catch ex As Exception
            logg("Errors occurred in frmAdmin_attention_fensavo_smartchart, fill_drop_down_lists, message : " & ex.Message)
        Finally
            ' Runs on every path, including after an exception, so the font collection is always
            ' disposed.
            InstalledFonts.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Binds the grid to the company's slide rows, hides the key columns and translates the
    ''' headers. It runs at load and again after each successful save and after every delete.
    ''' </summary>
    Private Sub load_grid()
        Dim ds As New DataSet
        Try
            ' Layout is suspended while the columns are reconfigured. ResumeLayout sits after the
            ' Try so it runs even when a step below fails.
            dgvAdmin_attention_smartchart.SuspendLayout()
            ' Detaching the old data first may raise SelectionChanged with no current row; that
            ' handler catches and logs the resulting exception.
            dgvAdmin_attention_smartchart.DataSource = Nothing

            ds = objws.fensavo_get_smartchart_data(StrCompany_id, StrCompany_key)

            ' Binding the DefaultView creates one column per field of the returned table, named
            ' after the field. The lines below look columns up by those names, so a missing field
            ' makes Columns(name) return Nothing and throw. The rest of the headers then stay
            ' untranslated and the error is logged.
            dgvAdmin_attention_smartchart.DataSource = ds.Tables(0).DefaultView
            ' record_no stays in the bound data even though it is hidden, because Edit and
            ' SelectionChanged read it from the row cells.
            dgvAdmin_attention_smartchart.Columns("record_no").Visible = False
            dgvAdmin_attention_smartchart.Columns("company_id").Visible = False
            dgvAdmin_attention_smartchart.Columns("slide_id").HeaderText = tlFensavo.Tl(373)
            dgvAdmin_attention_smartchart.Columns("slide_description").HeaderText = tlFensavo.Tl(2248)
            ' The six columns of each chart get the same translated headers with the chart number
            ' appended; sql_query_link3, for example, shows the tlFensavo.Tl(2249) text followed
            ' by " 3".
            dgvAdmin_attention_smartchart.Columns("sql_query_link1").HeaderText = tlFensavo.Tl(2249) & " 1"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_text1").HeaderText = tlFensavo.Tl(2459) & " 1"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_font1").HeaderText = tlFensavo.Tl(2464) & " 1"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_bold1").HeaderText = tlFensavo.Tl(2462) & " 1"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_font_size1").HeaderText = tlFensavo.Tl(2460) & " 1"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_italics1").HeaderText = tlFensavo.Tl(2463) & " 1"

            dgvAdmin_attention_smartchart.Columns("sql_query_link2").HeaderText = tlFensavo.Tl(2249) & " 2"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_text2").HeaderText = tlFensavo.Tl(2459) & " 2"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_font2").HeaderText = tlFensavo.Tl(2464) & " 2"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_bold2").HeaderText = tlFensavo.Tl(2462) & " 2"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_font_size2").HeaderText = tlFensavo.Tl(2460) & " 2"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_italics2").HeaderText = tlFensavo.Tl(2463) & " 2"

            dgvAdmin_attention_smartchart.Columns("sql_query_link3").HeaderText = tlFensavo.Tl(2249) & " 3"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_text3").HeaderText = tlFensavo.Tl(2459) & " 3"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_font3").HeaderText = tlFensavo.Tl(2464) & " 3"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_bold3").HeaderText = tlFensavo.Tl(2462) & " 3"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_font_size3").HeaderText = tlFensavo.Tl(2460) & " 3"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_italics3").HeaderText = tlFensavo.Tl(2463) & " 3"

            dgvAdmin_attention_smartchart.Columns("sql_query_link4").HeaderText = tlFensavo.Tl(2249) & " 4"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_text4").HeaderText = tlFensavo.Tl(2459) & " 4"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_font4").HeaderText = tlFensavo.Tl(2464) & " 4"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_bold4").HeaderText = tlFensavo.Tl(2462) & " 4"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_font_size4").HeaderText = tlFensavo.Tl(2460) & " 4"
            dgvAdmin_attention_smartchart.Columns("slide_graph_heading_italics4").HeaderText = tlFensavo.Tl(2463) & " 4"

        Catch ex As Exception
            logg("Errors occurred in frmAdmin_attention_fensavo_smart_chart, load_grid, message : " & ex.Message)
        End Try
        dgvAdmin_attention_smartchart.ResumeLayout()
    End Sub
    ''' <summary>
    ''' Sets the form caption, tab titles and labels from the translation table. Tab pages are
    ''' looked up by name, so a renamed tab throws. Exceptions are swallowed without logging, so one
    ''' failure leaves every later caption at its designer text.
    ''' </summary>
    Private Sub translate_form()
        Try
            Me.Text = tlFensavo.Tl(2458) '"Define smartchart slides"
            gpbAdmin_smartchart.TabPages("tpslide_info").Text = tlFensavo.Tl(371) 'newrecord
            gpbAdmin_smartchart.TabPages("tpChart_1").Text = tlFensavo.Tl(2465) & " 1" '"Chart 1"
            gpbAdmin_smartchart.TabPages("tpChart_2").Text = tlFensavo.Tl(2465) & " 2" '"Chart 2"
            gpbAdmin_smartchart.TabPages("tpChart_3").Text = tlFensavo.Tl(2465) & " 3" '"Chart 3"
            gpbAdmin_smartchart.TabPages("tpChart_4").Text = tlFensavo.Tl(2465) & " 4" '"Chart 4"
            lblAttention_smartchart_header.Text = tlFensavo.Tl(2458) '"Define smarthchart slides"
            lblAdmin_smart_chart_slide_ID_heading.Text = tlFensavo.Tl(373) 'Slide ID
            lblAdmin_smart_chart_slide_desc_heading.Text = tlFensavo.Tl(2257) 'Slide description

            ' The four chart tabs share the same label texts; only the tab titles carry the chart
            ' number.
            lblChart_sql_query_link_header_1.Text = tlFensavo.Tl(2249)
            lblChart_heading_1.Text = tlFensavo.Tl(2459)
            lblChart_heading_font_1.Text = tlFensavo.Tl(2461)   'font heading
            lblChart_heading_fontsize_1.Text = tlFensavo.Tl(2460) '"Font size heading"
            lblChart_header_bold_1.Text = tlFensavo.Tl(2462) '"CHartheader bold"
            lblChart_header_italics_1.Text = tlFensavo.Tl(2463) '"CHartheader italics"

            lblChart_sql_query_link_header_2.Text = tlFensavo.Tl(2249)
            lblChart_heading_2.Text = tlFensavo.Tl(2459)
            lblChart_heading_font_2.Text = tlFensavo.Tl(2461)   'font heading
            lblChart_heading_fontsize_2.Text = tlFensavo.Tl(2460) '"Font size heading"
            lblChart_header_bold_2.Text = tlFensavo.Tl(2462) '"CHartheader bold"
            lblChart_header_italics_2.Text = tlFensavo.Tl(2463) '"CHartheader italics"


            lblChart_sql_query_link_header_3.Text = tlFensavo.Tl(2249)
            lblChart_heading_3.Text = tlFensavo.Tl(2459)
            lblChart_heading_font_3.Text = tlFensavo.Tl(2461)   'font heading
            lblChart_heading_fontsize_3.Text = tlFensavo.Tl(2460) '"Font size heading"
            lblChart_header_bold_3.Text = tlFensavo.Tl(2462) '"CHartheader bold"
            lblChart_header_italics_3.Text = tlFensavo.Tl(2463) '"CHartheader italics"

            lblChart_sql_query_link_header_4.Text = tlFensavo.Tl(2249)
            lblChart_heading_4.Text = tlFensavo.Tl(2459)
            lblChart_heading_font_4.Text = tlFensavo.Tl(2461)   'font heading
            lblChart_heading_fontsize_4.Text = tlFensavo.Tl(2460) '"Font size heading"
            lblChart_header_bold_4.Text = tlFensavo.Tl(2462) '"CHartheader bold"
            lblChart_header_italics_4.Text = tlFensavo.Tl(2463) '"CHartheader italics"

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Copies the focused grid row into the editing controls and remembers its record number, so
    ''' that a later Update rewrites that row.
    ''' </summary>
    Private Sub btnAdmin_attention_smartchart_edit_Click(sender As Object, e As EventArgs) Handles btnAdmin_attention_smartchart_edit.Click
        Try
            Dim dr As DataGridViewRow = dgvAdmin_attention_smartchart.CurrentRow
            ' With no current row, for example on an empty grid, the handler shows a message and
            ' leaves the controls and intEdit_record_no unchanged.
            If IsNothing(dr) Then
                MsgBox(tlFensavo.Tl(1156), MsgBoxStyle.Critical, "Fensavo - Client")
                Exit Sub
            End If
            ' Only the update branch of save_current_record uses this value; the insert branch
            ' ignores it.
            intEdit_record_no = dr.Cells("record_no").Value
            ' A DBNull slide id is shown as -1, which then passes the IsNumeric check in
            ' save_current_record.
            txtAdmin_smart_chart_slide_ID_value.Text = IIf(IsDBNull(dr.Cells("slide_id").Value), -1, dr.Cells("slide_id").Value)

            txtAdmin_smart_chart_slide_desc_value.Text = IIf(IsDBNull(dr.Cells("slide_description").Value), "", dr.Cells("slide_description").Value)
            ' Query links go through choose_value_in_combobox, while fonts go through
            ' select_value_in_combobox. Both helpers receive an empty string when the cell holds
            ' DBNull.
            choose_value_in_combobox(cbChart_sql_query_link_1, IIf(IsDBNull(dr.Cells("sql_query_link1").Value), "", dr.Cells("sql_query_link1").Value))
            txtChart_heading_1.Text = IIf(IsDBNull(dr.Cells("slide_graph_heading_text1").Value), "", dr.Cells("slide_graph_heading_text1").Value)
            select_value_in_combobox(cbChart_heading_font_1, IIf(IsDBNull(dr.Cells("slide_graph_heading_font1").Value), "", dr.Cells("slide_graph_heading_font1").Value))
            txtChart_heading_fontsize_1.Text = IIf(IsDBNull(dr.Cells("slide_graph_heading_font_size1").Value), "", dr.Cells("slide_graph_heading_font_size1").Value)

            ' DBNull counts as TriState.False. The box is checked only when the stored value
            ' equals TriState.True, which is -1 and also the number a Boolean True converts to in
            ' Visual Basic; any other value clears it.
            If IIf(IsDBNull(dr.Cells("slide_graph_heading_bold1").Value), TriState.False, dr.Cells("slide_graph_heading_bold1").Value) = TriState.True Then
                cbxChart_header_bold_1.CheckState = CheckState.Checked
            Else
                cbxChart_header_bold_1.CheckState = CheckState.Unchecked
            End If

            If IIf(IsDBNull(dr.Cells("slide_graph_heading_italics1").Value), TriState.False, dr.Cells("slide_graph_heading_italics1").Value) = TriState.True Then
                cbxChart_header_italics_1.CheckState = CheckState.Checked
            Else
                cbxChart_header_italics_1.CheckState = CheckState.Unchecked
            End If
            ' Charts 2 to 4 repeat chart 1's mapping, each with its own columns and controls.
            choose_value_in_combobox(cbChart_sql_query_link_2, IIf(IsDBNull(dr.Cells("sql_query_link2").Value), "", dr.Cells("sql_query_link2").Value))
            txtChart_heading_2.Text = IIf(IsDBNull(dr.Cells("slide_graph_heading_text2").Value), "", dr.Cells("slide_graph_heading_text2").Value)
            select_value_in_combobox(cbChart_heading_font_2, IIf(IsDBNull(dr.Cells("slide_graph_heading_font2").Value), "", dr.Cells("slide_graph_heading_font2").Value))
            txtChart_heading_fontsize_2.Text = IIf(IsDBNull(dr.Cells("slide_graph_heading_font_size2").Value), "", dr.Cells("slide_graph_heading_font_size2").Value)

            If IIf(IsDBNull(dr.Cells("slide_graph_heading_bold2").Value), TriState.False, dr.Cells("slide_graph_heading_bold2").Value) = TriState.True Then
                cbxChart_header_bold_2.CheckState = CheckState.Checked
            Else
                cbxChart_header_bold_2.CheckState = CheckState.Unchecked
            End If

            If IIf(IsDBNull(dr.Cells("slide_graph_heading_italics2").Value), TriState.False, dr.Cells("slide_graph_heading_italics2").Value) = TriState.True Then
                cbxChart_header_italics_2.CheckState = CheckState.Checked
            Else
                cbxChart_header_italics_2.CheckState = CheckState.Unchecked
            End If
            choose_value_in_combobox(cbChart_sql_query_link_3, IIf(IsDBNull(dr.Cells("sql_query_link3").Value), "", dr.Cells("sql_query_link3").Value))
            txtChart_heading_3.Text = IIf(IsDBNull(dr.Cells("slide_graph_heading_text3").Value), "", dr.Cells("slide_graph_heading_text3").Value)
            select_value_in_combobox(cbChart_heading_font_3, IIf(IsDBNull(dr.Cells("slide_graph_heading_font3").Value), "", dr.Cells("slide_graph_heading_font3").Value))
            txtChart_heading_fontsize_3.Text = IIf(IsDBNull(dr.Cells("slide_graph_heading_font_size3").Value), "", dr.Cells("slide_graph_heading_font_size3").Value)

            If IIf(IsDBNull(dr.Cells("slide_graph_heading_bold3").Value), TriState.False, dr.Cells("slide_graph_heading_bold3").Value) = TriState.True Then
                cbxChart_header_bold_3.CheckState = CheckState.Checked
            Else
                cbxChart_header_bold_3.CheckState = CheckState.Unchecked
            End If

            If IIf(IsDBNull(dr.Cells("slide_graph_heading_italics3").Value), TriState.False, dr.Cells("slide_graph_heading_italics3").Value) = TriState.True Then
                cbxChart_header_italics_3.CheckState = CheckState.Checked
            Else
                cbxChart_header_italics_3.CheckState = CheckState.Unchecked
            End If
            choose_value_in_combobox(cbChart_sql_query_link_4, IIf(IsDBNull(dr.Cells("sql_query_link4").Value), "", dr.Cells("sql_query_link4").Value))
            txtChart_heading_4.Text = IIf(IsDBNull(dr.Cells("slide_graph_heading_text4").Value), "", dr.Cells("slide_graph_heading_text4").Value)
            select_value_in_combobox(cbChart_heading_font_4, IIf(IsDBNull(dr.Cells("slide_graph_heading_font4").Value), "", dr.Cells("slide_graph_heading_font4").Value))
            txtChart_heading_fontsize_4.Text = IIf(IsDBNull(dr.Cells("slide_graph_heading_font_size4").Value), "", dr.Cells("slide_graph_heading_font_size4").Value)

            If IIf(IsDBNull(dr.Cells("slide_graph_heading_bold4").Value), TriState.False, dr.Cells("slide_graph_heading_bold4").Value) = TriState.True Then
                cbxChart_header_bold_4.CheckState = CheckState.Checked
            Else
                cbxChart_header_bold_4.CheckState = CheckState.Unchecked
            End If

            If IIf(IsDBNull(dr.Cells("slide_graph_heading_italics4").Value), TriState.False, dr.Cells("slide_graph_heading_italics4").Value) = TriState.True Then
                cbxChart_header_italics_4.CheckState = CheckState.Checked
            Else
                cbxChart_header_italics_4.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception
            logg("Errors occurred in btnAdmin_attention_smartchart_edit_Click, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Empties the slide fields and all four chart blocks after a successful save and after a
    ''' delete. It does not touch intEdit_record_no or intRecord_no, so a later Update still targets
    ''' the last edited record.
    ''' </summary>
    Private Sub clear_form()
        Try
            txtAdmin_smart_chart_slide_ID_value.Text = ""

            txtAdmin_smart_chart_slide_desc_value.Text = ""

            ' With no selected item the combo text normally ends up empty, which
            ' save_current_record stores as link 0.
            cbChart_sql_query_link_1.SelectedItem = Nothing
            txtChart_heading_1.Text = ""
            cbChart_heading_font_1.SelectedItem = Nothing
            txtChart_heading_fontsize_1.Text = ""

            ' Changing the checkboxes raises the CheckedChanged preview handlers, which rebuild
            ' the preview font from the partly cleared controls. A failure there only blanks the
            ' preview label.
            cbxChart_header_bold_1.CheckState = CheckState.Unchecked


            cbxChart_header_italics_1.CheckState = CheckState.Unchecked

            cbChart_sql_query_link_2.SelectedItem = Nothing
            txtChart_heading_2.Text = ""
            cbChart_heading_font_2.SelectedItem = Nothing
            txtChart_heading_fontsize_2.Text = ""

            cbxChart_header_bold_2.CheckState = CheckState.Unchecked


            cbxChart_header_italics_2.CheckState = CheckState.Unchecked

            cbChart_sql_query_link_3.SelectedItem = Nothing
            txtChart_heading_3.Text = ""
            cbChart_heading_font_3.SelectedItem = Nothing
            txtChart_heading_fontsize_3.Text = ""

            cbxChart_header_bold_3.CheckState = CheckState.Unchecked


            cbxChart_header_italics_3.CheckState = CheckState.Unchecked

            cbChart_sql_query_link_4.SelectedItem = Nothing
            txtChart_heading_4.Text = ""
            cbChart_heading_font_4.SelectedItem = Nothing
            txtChart_heading_fontsize_4.Text = ""


            cbxChart_header_bold_4.CheckState = CheckState.Unchecked


            cbxChart_header_italics_4.CheckState = CheckState.Unchecked


        Catch ex As Exception
            logg("Errors occurred in clear_form, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Passing False selects the update branch, which rewrites the row whose record number Edit
    ''' stored.
    ''' </summary>
    Private Sub btnAdmin_attention_smartchart_update_Click(sender As Object, e As EventArgs) Handles btnAdmin_attention_smartchart_update.Click
        Try
            save_current_record(False)
        Catch ex As Exception
            logg("Errors occurred in btnAdmin_attention_smartchart_update_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads all controls into per-chart arrays, builds one insert or update statement and sends it
    ''' through dratenex_sysadm_3_0. bolCreate_new chooses insert (True, from Save) or update
    ''' (False, from Update). On "OK" it clears and reloads; otherwise it reports the error.
    ''' </summary>
    Private Sub save_current_record(bolCreate_new As Boolean)
        ' Arrays declared with upper bound 5 have indices 0 to 5. Only indices 1 to 4 are used, so
        ' each index equals its chart number.
        Dim i_sql_query_link(5) As Integer
        Dim str_slide_graph_heading_text(5) As String
        Dim str_slide_graph_heading_font(5) As String
        Dim i_slide_graph_heading_font_size(5) As Integer
        Dim bol_slide_graph_heading_bold(5) As Boolean
        Dim bol_slide_graph_heading_italics(5) As Boolean

        Dim strSQL As String = ""
        Dim strResult As String = ""
        Try

            ' The slide id must be numeric before any SQL is built; otherwise the user gets a
            ' message and nothing is sent. The description may be empty.
            If Not IsNumeric(txtAdmin_smart_chart_slide_ID_value.Text) Then
                MsgBox(tlFensavo.Tl(373) & " " & tlFensavo.Tl(1352) & vbCrLf & tlFensavo.Tl(318), MsgBoxStyle.Exclamation, "Fensavo - Client") 'Slide number is missing
                Exit Sub
            End If
            ' Empty combo text gives 0; otherwise the number before the colon is used, so "0:..."
            ' gives 0 and "7:Open orders" gives 7. Typed text that does not begin with a number
            ' makes CInt throw, and the outer Catch logs it with nothing saved.
            i_sql_query_link(1) = If(cbChart_sql_query_link_1.Text = "", 0, CInt(divide(cbChart_sql_query_link_1.Text, ":")(0)))
            i_sql_query_link(2) = If(cbChart_sql_query_link_2.Text = "", 0, CInt(divide(cbChart_sql_query_link_2.Text, ":")(0)))
            i_sql_query_link(3) = If(cbChart_sql_query_link_3.Text = "", 0, CInt(divide(cbChart_sql_query_link_3.Text, ":")(0)))
            i_sql_query_link(4) = If(cbChart_sql_query_link_4.Text = "", 0, CInt(divide(cbChart_sql_query_link_4.Text, ":")(0)))

            ' Single quotes are doubled because these values are placed inside quoted SQL
            ' literals; for example, Sales 'Q1' becomes Sales ''Q1''. The font names below get the
            ' same treatment.
            str_slide_graph_heading_text(1) = Replace(txtChart_heading_1.Text, "'", "''")
            str_slide_graph_heading_text(2) = Replace(txtChart_heading_2.Text, "'", "''")
            str_slide_graph_heading_text(3) = Replace(txtChart_heading_3.Text, "'", "''")
            str_slide_graph_heading_text(4) = Replace(txtChart_heading_4.Text, "'", "''")

            str_slide_graph_heading_font(1) = Replace(cbChart_heading_font_1.Text, "'", "''")
            str_slide_graph_heading_font(2) = Replace(cbChart_heading_font_2.Text, "'", "''")
            str_slide_graph_heading_font(3) = Replace(cbChart_heading_font_3.Text, "'", "''")
            str_slide_graph_heading_font(4) = Replace(cbChart_heading_font_4.Text, "'", "''")

            ' A non-numeric or empty size falls back to 20. Numeric text is converted to Integer
            ' with Visual Basic rounding: "14" gives 14, "13.5" gives 14 and "12.5" gives 12.
            i_slide_graph_heading_font_size(1) = IIf(IsNumeric(txtChart_heading_fontsize_1.Text), txtChart_heading_fontsize_1.Text, 20)
            i_slide_graph_heading_font_size(2) = IIf(IsNumeric(txtChart_heading_fontsize_2.Text), txtChart_heading_fontsize_2.Text, 20)
            i_slide_graph_heading_font_size(3) = IIf(IsNumeric(txtChart_heading_fontsize_3.Text), txtChart_heading_fontsize_3.Text, 20)
            i_slide_graph_heading_font_size(4) = IIf(IsNumeric(txtChart_heading_fontsize_4.Text), txtChart_heading_fontsize_4.Text, 20)

            ' TriState.True (-1) converts to Boolean True and TriState.False (0) to False. When
            ' concatenated into the SQL below, these appear as the text 'True' or 'False'.
            bol_slide_graph_heading_bold(1) = IIf(cbxChart_header_bold_1.CheckState = CheckState.Checked, TriState.True, TriState.False)
            bol_slide_graph_heading_bold(2) = IIf(cbxChart_header_bold_2.CheckState = CheckState.Checked, TriState.True, TriState.False)
            bol_slide_graph_heading_bold(3) = IIf(cbxChart_header_bold_3.CheckState = CheckState.Checked, TriState.True, TriState.False)
            bol_slide_graph_heading_bold(4) = IIf(cbxChart_header_bold_4.CheckState = CheckState.Checked, TriState.True, TriState.False)


            bol_slide_graph_heading_italics(1) = IIf(cbxChart_header_italics_1.CheckState = CheckState.Checked, TriState.True, TriState.False)
            bol_slide_graph_heading_italics(2) = IIf(cbxChart_header_italics_2.CheckState = CheckState.Checked, TriState.True, TriState.False)
            bol_slide_graph_heading_italics(3) = IIf(cbxChart_header_italics_3.CheckState = CheckState.Checked, TriState.True, TriState.False)
            bol_slide_graph_heading_italics(4) = IIf(cbxChart_header_italics_4.CheckState = CheckState.Checked, TriState.True, TriState.False)

            If bolCreate_new Then
                ' The columns are listed as company_id, slide_id, slide_description, then links,
                ' texts, fonts, bold, italics and font sizes. The values appended below follow the
                ' same order, so any added column must go into both lists at the same position.
                strSQL = "insert into object_attention_slides_smart_graph (company_id, slide_id, slide_description, "
                strSQL = strSQL & "sql_query_link1, sql_query_link2, sql_query_link3, sql_query_link4, "
                strSQL = strSQL & "slide_graph_heading_text1, slide_graph_heading_text2, slide_graph_heading_text3, slide_graph_heading_text4, "
                strSQL = strSQL & "slide_graph_heading_font1, slide_graph_heading_font2, slide_graph_heading_font3, slide_graph_heading_font4, "
                strSQL = strSQL & "slide_graph_heading_bold1, slide_graph_heading_bold2, slide_graph_heading_bold3, slide_graph_heading_bold4, "
                strSQL = strSQL & "slide_graph_heading_italics1, slide_graph_heading_italics2, slide_graph_heading_italics3, slide_graph_heading_italics4, "
                strSQL = strSQL & "slide_graph_heading_font_size1, slide_graph_heading_font_size2, slide_graph_heading_font_size3, slide_graph_heading_font_size4)"
                ' An INSERT ... SELECT of literal values without a FROM clause inserts exactly one
                ' row.
                strSQL = strSQL & "select "
                ' company_id comes from StrCompany_id rather than from the form, so a new row
                ' belongs to the company the form was opened for.
                strSQL = strSQL & "'" & StrCompany_id & "', "
                ' Here the slide id is inserted as quoted text; the update branch writes it
                ' unquoted.
                strSQL = strSQL & "'" & txtAdmin_smart_chart_slide_ID_value.Text & "', "
                strSQL = strSQL & "'" & Replace(txtAdmin_smart_chart_slide_desc_value.Text, "'", "''") & "', "

                strSQL = strSQL & i_sql_query_link(1) & ", "
                strSQL = strSQL & i_sql_query_link(2) & ", "
                strSQL = strSQL & i_sql_query_link(3) & ", "
                strSQL = strSQL & i_sql_query_link(4) & ", "

                strSQL = strSQL & "'" & str_slide_graph_heading_text(1) & "', "
                strSQL = strSQL & "'" & str_slide_graph_heading_text(2) & "', "
                strSQL = strSQL & "'" & str_slide_graph_heading_text(3) & "', "
                strSQL = strSQL & "'" & str_slide_graph_heading_text(4) & "', "

                strSQL = strSQL & "'" & str_slide_graph_heading_font(1) & "', "
                strSQL = strSQL & "'" & str_slide_graph_heading_font(2) & "', "
                strSQL = strSQL & "'" & str_slide_graph_heading_font(3) & "', "
                strSQL = strSQL & "'" & str_slide_graph_heading_font(4) & "', "

                strSQL = strSQL & "'" & bol_slide_graph_heading_bold(1) & "', "
                strSQL = strSQL & "'" & bol_slide_graph_heading_bold(2) & "', "
                strSQL = strSQL & "'" & bol_slide_graph_heading_bold(3) & "', "
                strSQL = strSQL & "'" & bol_slide_graph_heading_bold(4) & "', "
                strSQL = strSQL & "'" & bol_slide_graph_heading_italics(1) & "', "
                strSQL = strSQL & "'" & bol_slide_graph_heading_italics(2) & "', "
                strSQL = strSQL & "'" & bol_slide_graph_heading_italics(3) & "', "
                strSQL = strSQL & "'" & bol_slide_graph_heading_italics(4) & "', "
                strSQL = strSQL & i_slide_graph_heading_font_size(1) & ", "
                strSQL = strSQL & i_slide_graph_heading_font_size(2) & ", "
                strSQL = strSQL & i_slide_graph_heading_font_size(3) & ", "
                ' The last value has no trailing comma, which closes the select list.
                strSQL = strSQL & i_slide_graph_heading_font_size(4) & " "
            Else
                ' Each column is assigned by name, so the order here (font sizes before italics)
                ' does not need to match the insert. company_id is not changed.
                strSQL = "update object_attention_slides_smart_graph set "
                strSQL = strSQL & "slide_id = " & txtAdmin_smart_chart_slide_ID_value.Text & ", "
                strSQL = strSQL & "slide_description = '" & Replace(txtAdmin_smart_chart_slide_desc_value.Text, "'", "''") & "', "

                strSQL = strSQL & "sql_query_link1 = " & i_sql_query_link(1) & ", "
                strSQL = strSQL & "sql_query_link2 = " & i_sql_query_link(2) & ", "
                strSQL = strSQL & "sql_query_link3 = " & i_sql_query_link(3) & ", "
                strSQL = strSQL & "sql_query_link4 = " & i_sql_query_link(4) & ", "

                strSQL = strSQL & "slide_graph_heading_text1 = '" & str_slide_graph_heading_text(1) & "', "
                strSQL = strSQL & "slide_graph_heading_text2 = '" & str_slide_graph_heading_text(2) & "', "
                strSQL = strSQL & "slide_graph_heading_text3 = '" & str_slide_graph_heading_text(3) & "', "
                strSQL = strSQL & "slide_graph_heading_text4 = '" & str_slide_graph_heading_text(4) & "', "


                strSQL = strSQL & "slide_graph_heading_font1 = '" & str_slide_graph_heading_font(1) & "', "
                strSQL = strSQL & "slide_graph_heading_font2 = '" & str_slide_graph_heading_font(2) & "', "
                strSQL = strSQL & "slide_graph_heading_font3 = '" & str_slide_graph_heading_font(3) & "', "
                strSQL = strSQL & "slide_graph_heading_font4 = '" & str_slide_graph_heading_font(4) & "', "

                strSQL = strSQL & "slide_graph_heading_bold1 = '" & bol_slide_graph_heading_bold(1) & "', "
                strSQL = strSQL & "slide_graph_heading_bold2 = '" & bol_slide_graph_heading_bold(2) & "', "
                strSQL = strSQL & "slide_graph_heading_bold3 = '" & bol_slide_graph_heading_bold(3) & "', "
                strSQL = strSQL & "slide_graph_heading_bold4 = '" & bol_slide_graph_heading_bold(4) & "', "

                strSQL = strSQL & "slide_graph_heading_font_size1 = " & i_slide_graph_heading_font_size(1) & ", "
                strSQL = strSQL & "slide_graph_heading_font_size2 = " & i_slide_graph_heading_font_size(2) & ", "
                strSQL = strSQL & "slide_graph_heading_font_size3 = " & i_slide_graph_heading_font_size(3) & ", "
                strSQL = strSQL & "slide_graph_heading_font_size4 = " & i_slide_graph_heading_font_size(4) & ", "

                strSQL = strSQL & "slide_graph_heading_italics1 = '" & bol_slide_graph_heading_italics(1) & "', "
                strSQL = strSQL & "slide_graph_heading_italics2 = '" & bol_slide_graph_heading_italics(2) & "', "
                strSQL = strSQL & "slide_graph_heading_italics3 = '" & bol_slide_graph_heading_italics(3) & "', "
                strSQL = strSQL & "slide_graph_heading_italics4 = '" & bol_slide_graph_heading_italics(4) & "' "
                ' The row is chosen by intEdit_record_no alone, the record number that Edit
                ' stored.
                strSQL = strSQL & " where record_no = " & intEdit_record_no
            End If
            ' The exact string "OK" counts as success. This comparison is case-sensitive, unlike
            ' the one in the delete handler, and any other result is treated as an error.
            strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, strUsername, strSQL)
            If strResult <> "OK" Then
                logg("Errors occurred in save_current_record, result : " & strResult)
                ' A result with a colon after its first character is split, and only element 1 of
                ' divide is kept; "ERR:1234", for example, becomes "1234". One specific code gets
                ' a translated, formatted message and other codes are shown raw. Results with no
                ' colon, or with one at the start, are shown whole.
                If strResult.IndexOf(":") > 0 Then
                    strResult = divide(strResult, ":")(1)
                    Select Case strResult
                        Case "3609"
                            MsgBox(tlFensavo.Tl(2466) & vbCrLf & tlFensavo.Tl(373) & " " & tlFensavo.Tl(2203) & "." & vbCrLf & "(" & tlFensavo.Tl(318) & ")", MsgBoxStyle.Exclamation, "Fensavo Client")
                        Case Else
                            MsgBox(strResult, MsgBoxStyle.Critical, "Fensavo Client")
                    End Select
                Else
                    MsgBox(strResult, MsgBoxStyle.Critical, "Fensavo Client")
                End If
            Else

                ' After a successful save the form is cleared and the grid rebound, so the new or
                ' changed row becomes visible.
                clear_form()
                load_grid()
            End If
        Catch ex As Exception
            logg("Errors occurred in save_current_record, message : " & ex.Message)
        End Try
    End Sub

    Private Sub dgvAdmin_attention_smartchart_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvAdmin_attention_smartchart.CellContentClick

    End Sub

    ''' <summary>
    ''' Keeps intRecord_no in step with the focused row. When rebinding leaves no current row, the
    ''' exception is logged and intRecord_no keeps its previous value.
    ''' </summary>
    Private Sub dgvAdmin_attention_smartchart_SelectionChanged(sender As Object, e As EventArgs) Handles dgvAdmin_attention_smartchart.SelectionChanged
        Try
            intRecord_no = dgvAdmin_attention_smartchart.CurrentRow.Cells("record_no").Value
        Catch ex As Exception
            logg("Errors occurred in dgvAdmin_attention_smartchart_SelectionChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Disposing the form closes it at once; values still in the controls are not saved.
    ''' </summary>
    Private Sub btnAdmin_attention_smartchart_cancel_Click(sender As Object, e As EventArgs) Handles btnAdmin_attention_smartchart_cancel.Click
        Try
            Me.Dispose()
        Catch ex As Exception
            logg("Errors occurred in btnAdmin_attention_smartchart_cancel_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Passing True creates a new row through the insert branch. This works whether or not Edit was
    ''' used, because the insert ignores intEdit_record_no.
    ''' </summary>
    Private Sub btnAdmin_attention_smartchart_save_Click(sender As Object, e As EventArgs) Handles btnAdmin_attention_smartchart_save.Click
        Try
            save_current_record(True)

        Catch ex As Exception
            logg("Errors occurred in btnAdmin_attention_smartchart_save_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the row whose record number SelectionChanged last stored, restricted to the current
    ''' company; the row loaded by Edit plays no part.
    ''' </summary>
    Private Sub btnAdmin_attention_smartchart_delete_Click(sender As Object, e As EventArgs) Handles btnAdmin_attention_smartchart_delete.Click
        Dim strSQL As String = ""
        Try
            strSQL = "delete from object_attention_slides_smart_graph where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
            ' The result is upper-cased, so "ok" and "OK" both count as success. The form is
            ' cleared and the grid reloaded whether or not the delete succeeded.
            If UCase(objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, strUsername, strSQL)) <> "OK" Then
                MsgBox(tlFensavo.Tl(996) & vbCrLf & tlFensavo.Tl(318), MsgBoxStyle.Critical, "Fensavo - Client")
            End If
            clear_form()
            load_grid()
        Catch ex As Exception
            logg("Errors occurred in btnAdmin_attention_smartchart_delete_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each chart has four preview handlers, for font, size, bold and italics. Each calls test_font
    ''' with that chart's checkboxes, font name and size text and puts the returned Font on the
    ''' chart's preview label. If anything throws, the label text is blanked and nothing is logged.
    ''' </summary>
    Private Sub cbChart_heading_font_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChart_heading_font_1.SelectedIndexChanged
        Try
            lblSmart_chart_font_1_display.Font = test_font(cbxChart_header_bold_1, cbxChart_header_italics_1, cbChart_heading_font_1.Text, txtChart_heading_fontsize_1.Text)
            ' Chart 1's font handler shows the font name in the preview; the other preview
            ' handlers show the chart's heading text.
            lblSmart_chart_font_1_display.Text = cbChart_heading_font_1.Text
        Catch ex As Exception
            lblSmart_chart_font_1_display.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every keystroke in the size box, so partly typed sizes also pass through test_font
    ''' and may blank the preview until the text is valid.
    ''' </summary>
    Private Sub txtChart_heading_fontsize_1_TextChanged(sender As Object, e As EventArgs) Handles txtChart_heading_fontsize_1.TextChanged
        Try
            lblSmart_chart_font_1_display.Font = test_font(cbxChart_header_bold_1, cbxChart_header_italics_1, cbChart_heading_font_1.Text, txtChart_heading_fontsize_1.Text)
            lblSmart_chart_font_1_display.Text = txtChart_heading_1.Text
        Catch ex As Exception
            lblSmart_chart_font_1_display.Text = ""
        End Try
    End Sub

    Private Sub cbxChart_header_bold_1_CheckedChanged(sender As Object, e As EventArgs) Handles cbxChart_header_bold_1.CheckedChanged
        Try
            lblSmart_chart_font_1_display.Font = test_font(cbxChart_header_bold_1, cbxChart_header_italics_1, cbChart_heading_font_1.Text, txtChart_heading_fontsize_1.Text)
            lblSmart_chart_font_1_display.Text = txtChart_heading_1.Text
        Catch ex As Exception
            lblSmart_chart_font_1_display.Text = ""
        End Try
    End Sub

    Private Sub cbxChart_header_italics_1_CheckedChanged(sender As Object, e As EventArgs) Handles cbxChart_header_italics_1.CheckedChanged
        Try
            lblSmart_chart_font_1_display.Font = test_font(cbxChart_header_bold_1, cbxChart_header_italics_1, cbChart_heading_font_1.Text, txtChart_heading_fontsize_1.Text)
            lblSmart_chart_font_1_display.Text = txtChart_heading_1.Text
        Catch ex As Exception
            lblSmart_chart_font_1_display.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Chart 2 previews follow chart 1's pattern with chart 2's controls and label.
    ''' </summary>
    Private Sub cbChart_heading_font_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChart_heading_font_2.SelectedIndexChanged
        Try
            lblSmart_chart_font_2_display.Font = test_font(cbxChart_header_bold_2, cbxChart_header_italics_2, cbChart_heading_font_2.Text, txtChart_heading_fontsize_2.Text)
            lblSmart_chart_font_2_display.Text = txtChart_heading_2.Text
        Catch ex As Exception
            lblSmart_chart_font_2_display.Text = ""
        End Try
    End Sub

    Private Sub txtChart_heading_fontsize_2_TextChanged(sender As Object, e As EventArgs) Handles txtChart_heading_fontsize_2.TextChanged
        Try
            lblSmart_chart_font_2_display.Font = test_font(cbxChart_header_bold_2, cbxChart_header_italics_2, cbChart_heading_font_2.Text, txtChart_heading_fontsize_2.Text)
            lblSmart_chart_font_2_display.Text = txtChart_heading_2.Text
            ' Only this handler also forces an immediate repaint of its preview label.
            lblSmart_chart_font_2_display.Refresh()
        Catch ex As Exception
            lblSmart_chart_font_2_display.Text = ""
        End Try
    End Sub

    Private Sub cbxChart_header_bold_2_CheckedChanged(sender As Object, e As EventArgs) Handles cbxChart_header_bold_2.CheckedChanged
        Try
            lblSmart_chart_font_2_display.Font = test_font(cbxChart_header_bold_2, cbxChart_header_italics_2, cbChart_heading_font_2.Text, txtChart_heading_fontsize_2.Text)
            lblSmart_chart_font_2_display.Text = txtChart_heading_2.Text
        Catch ex As Exception
            lblSmart_chart_font_2_display.Text = ""
        End Try
    End Sub

    Private Sub cbxChart_header_italics_2_CheckedChanged(sender As Object, e As EventArgs) Handles cbxChart_header_italics_2.CheckedChanged
        Try
            lblSmart_chart_font_2_display.Font = test_font(cbxChart_header_bold_2, cbxChart_header_italics_2, cbChart_heading_font_2.Text, txtChart_heading_fontsize_2.Text)
            lblSmart_chart_font_2_display.Text = txtChart_heading_2.Text
        Catch ex As Exception
            lblSmart_chart_font_2_display.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Chart 3 previews use chart 3's checkboxes, font combo, size box and label.
    ''' </summary>
    Private Sub cbChart_heading_font_3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChart_heading_font_3.SelectedIndexChanged
        Try
            lblSmart_chart_font_3_display.Font = test_font(cbxChart_header_bold_3, cbxChart_header_italics_3, cbChart_heading_font_3.Text, txtChart_heading_fontsize_3.Text)
            lblSmart_chart_font_3_display.Text = txtChart_heading_3.Text
        Catch ex As Exception
            lblSmart_chart_font_3_display.Text = ""
        End Try
    End Sub

    Private Sub txtChart_heading_fontsize_3_TextChanged(sender As Object, e As EventArgs) Handles txtChart_heading_fontsize_3.TextChanged
        Try
            lblSmart_chart_font_3_display.Font = test_font(cbxChart_header_bold_3, cbxChart_header_italics_3, cbChart_heading_font_3.Text, txtChart_heading_fontsize_3.Text)
            lblSmart_chart_font_3_display.Text = txtChart_heading_3.Text
        Catch ex As Exception
            lblSmart_chart_font_3_display.Text = ""
        End Try
    End Sub

    Private Sub cbxChart_header_bold_3_CheckedChanged(sender As Object, e As EventArgs) Handles cbxChart_header_bold_3.CheckedChanged
        Try
            lblSmart_chart_font_3_display.Font = test_font(cbxChart_header_bold_3, cbxChart_header_italics_3, cbChart_heading_font_3.Text, txtChart_heading_fontsize_3.Text)
            lblSmart_chart_font_3_display.Text = txtChart_heading_3.Text
        Catch ex As Exception
            lblSmart_chart_font_3_display.Text = ""
        End Try
    End Sub

    Private Sub cbxChart_header_italics_3_CheckedChanged(sender As Object, e As EventArgs) Handles cbxChart_header_italics_3.CheckedChanged
        Try
            lblSmart_chart_font_3_display.Font = test_font(cbxChart_header_bold_3, cbxChart_header_italics_3, cbChart_heading_font_3.Text, txtChart_heading_fontsize_3.Text)
            lblSmart_chart_font_3_display.Text = txtChart_heading_3.Text
        Catch ex As Exception
            lblSmart_chart_font_3_display.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Chart 4 previews use chart 4's checkboxes, font combo, size box and label.
    ''' </summary>
    Private Sub cbChart_heading_font_4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChart_heading_font_4.SelectedIndexChanged
        Try
            lblSmart_chart_font_4_display.Font = test_font(cbxChart_header_bold_4, cbxChart_header_italics_4, cbChart_heading_font_4.Text, txtChart_heading_fontsize_4.Text)
            lblSmart_chart_font_4_display.Text = txtChart_heading_4.Text
        Catch ex As Exception
            lblSmart_chart_font_4_display.Text = ""
        End Try
    End Sub

    Private Sub txtChart_heading_fontsize_4_TextChanged(sender As Object, e As EventArgs) Handles txtChart_heading_fontsize_4.TextChanged
        Try
            lblSmart_chart_font_4_display.Font = test_font(cbxChart_header_bold_4, cbxChart_header_italics_4, cbChart_heading_font_4.Text, txtChart_heading_fontsize_4.Text)
            lblSmart_chart_font_4_display.Text = txtChart_heading_4.Text
        Catch ex As Exception
            lblSmart_chart_font_4_display.Text = ""
        End Try
    End Sub

    Private Sub cbxChart_header_bold_4_CheckedChanged(sender As Object, e As EventArgs) Handles cbxChart_header_bold_4.CheckedChanged
        Try
            lblSmart_chart_font_4_display.Font = test_font(cbxChart_header_bold_4, cbxChart_header_italics_4, cbChart_heading_font_4.Text, txtChart_heading_fontsize_4.Text)
            lblSmart_chart_font_4_display.Text = txtChart_heading_4.Text
        Catch ex As Exception
            lblSmart_chart_font_4_display.Text = ""
        End Try
    End Sub

    Private Sub cbxChart_header_italics_4_CheckedChanged(sender As Object, e As EventArgs) Handles cbxChart_header_italics_4.CheckedChanged
        Try
            lblSmart_chart_font_4_display.Font = test_font(cbxChart_header_bold_4, cbxChart_header_italics_4, cbChart_heading_font_4.Text, txtChart_heading_fontsize_4.Text)
            lblSmart_chart_font_4_display.Text = txtChart_heading_4.Text
        Catch ex As Exception
            lblSmart_chart_font_4_display.Text = ""
        End Try
    End Sub

    Private Sub txtChart_heading_1_TextChanged(sender As Object, e As EventArgs) Handles txtChart_heading_1.TextChanged

    End Sub
End Class
