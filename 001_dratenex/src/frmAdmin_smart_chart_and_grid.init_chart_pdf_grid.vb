' Sets up this admin form's three editing modes (chart, PDF, grid) and the mixed slide and four
' pack editors. It fills choice lists from fixed codes, installed fonts and service calls, and
' binds data grids to the first table that objwsAdmin returns for StrCompany_id and
' StrCompany_key. Grid column headers take their text from tlFensavo.Tl, and the record_no and
' company_id columns are hidden. Each init routine first cuts the tab control down to a single
' page, then sets the form caption and header label to the same text, then fills that page's
' controls. Every routine catches its own exceptions and passes the message to logg, so a failure
' leaves controls partly filled instead of stopping the form.
Imports DevExpress.XtraCharts
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSpreadsheet

Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Text

Partial Public Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills six mixed slide type lists and four four pack type lists; each item is "code:" plus
    ''' text from tlFensavo.Tl, so a selected item holds both its code and its label.
    ''' </summary>
    Private Sub load_type_boxes()
        Try
            ' Each mixed slide list is cleared before it is filled, so a further call does not
            ' append another full set of entries to it.
            cbxMixed_slide_type_1.Items.Clear()
            ' A blank first entry at index 0 gives the user a selectable "no type" choice, apart
            ' from clearing the selection with index -1.
            cbxMixed_slide_type_1.Items.Add("")
            cbxMixed_slide_type_1.Items.Add("1:" & tlFensavo.Tl(4779))
            cbxMixed_slide_type_1.Items.Add("2:" & tlFensavo.Tl(4780))
            cbxMixed_slide_type_1.Items.Add("3:" & tlFensavo.Tl(812))
            cbxMixed_slide_type_1.Items.Add("4:" & tlFensavo.Tl(4844))
            cbxMixed_slide_type_1.Items.Add("5:" & tlFensavo.Tl(4859))
            cbxMixed_slide_type_1.Items.Add("6:" & tlFensavo.Tl(3042))

            cbxMixed_slide_type_2.Items.Clear()
            cbxMixed_slide_type_2.Items.Add("")
            cbxMixed_slide_type_2.Items.Add("1:" & tlFensavo.Tl(4779))
            cbxMixed_slide_type_2.Items.Add("2:" & tlFensavo.Tl(4780))
            cbxMixed_slide_type_2.Items.Add("3:" & tlFensavo.Tl(812))
            cbxMixed_slide_type_2.Items.Add("4:" & tlFensavo.Tl(4844))
            cbxMixed_slide_type_2.Items.Add("5:" & tlFensavo.Tl(4859))
            cbxMixed_slide_type_2.Items.Add("6:" & tlFensavo.Tl(3042))

            cbxMixed_slide_type_3.Items.Clear()
            cbxMixed_slide_type_3.Items.Add("")
            cbxMixed_slide_type_3.Items.Add("1:" & tlFensavo.Tl(4779))
            cbxMixed_slide_type_3.Items.Add("2:" & tlFensavo.Tl(4780))
            cbxMixed_slide_type_3.Items.Add("3:" & tlFensavo.Tl(812))
            cbxMixed_slide_type_3.Items.Add("4:" & tlFensavo.Tl(4844))
            cbxMixed_slide_type_3.Items.Add("5:" & tlFensavo.Tl(4859))
            cbxMixed_slide_type_3.Items.Add("6:" & tlFensavo.Tl(3042))

            cbxMixed_slide_type_4.Items.Clear()
            cbxMixed_slide_type_4.Items.Add("")
            cbxMixed_slide_type_4.Items.Add("1:" & tlFensavo.Tl(4779))
            cbxMixed_slide_type_4.Items.Add("2:" & tlFensavo.Tl(4780))
            cbxMixed_slide_type_4.Items.Add("3:" & tlFensavo.Tl(812))
            cbxMixed_slide_type_4.Items.Add("4:" & tlFensavo.Tl(4844))
            cbxMixed_slide_type_4.Items.Add("5:" & tlFensavo.Tl(4859))
            cbxMixed_slide_type_4.Items.Add("6:" & tlFensavo.Tl(3042))

            cbxMixed_slide_type_5.Items.Clear()
            cbxMixed_slide_type_5.Items.Add("")
            cbxMixed_slide_type_5.Items.Add("1:" & tlFensavo.Tl(4779))
            cbxMixed_slide_type_5.Items.Add("2:" & tlFensavo.Tl(4780))
            cbxMixed_slide_type_5.Items.Add("3:" & tlFensavo.Tl(812))
            cbxMixed_slide_type_5.Items.Add("4:" & tlFensavo.Tl(4844))
            cbxMixed_slide_type_5.Items.Add("5:" & tlFensavo.Tl(4859))
            cbxMixed_slide_type_5.Items.Add("6:" & tlFensavo.Tl(3042))

            cbxMixed_slide_type_6.Items.Clear()
            cbxMixed_slide_type_6.Items.Add("")
            cbxMixed_slide_type_6.Items.Add("1:" & tlFensavo.Tl(4779))
            cbxMixed_slide_type_6.Items.Add("2:" & tlFensavo.Tl(4780))
            cbxMixed_slide_type_6.Items.Add("3:" & tlFensavo.Tl(812))
            cbxMixed_slide_type_6.Items.Add("4:" & tlFensavo.Tl(4844))
            cbxMixed_slide_type_6.Items.Add("5:" & tlFensavo.Tl(4859))
            cbxMixed_slide_type_6.Items.Add("6:" & tlFensavo.Tl(3042))

            cbxFour_pack_type_1.Items.Clear()
            cbxFour_pack_type_1.Items.Add("")
            ' The four pack set differs from the mixed slide set: item 2 uses text 4789 instead of
            ' 4780, there is no code 5, and code 7 is added, so after index 4 the position no
            ' longer equals the code (index 5 holds "6:").
            cbxFour_pack_type_1.Items.Add("1:" & tlFensavo.Tl(4779))
            cbxFour_pack_type_1.Items.Add("2:" & tlFensavo.Tl(4789))
            cbxFour_pack_type_1.Items.Add("3:" & tlFensavo.Tl(812))
            cbxFour_pack_type_1.Items.Add("4:" & tlFensavo.Tl(4844))
            cbxFour_pack_type_1.Items.Add("6:" & tlFensavo.Tl(3042))
            cbxFour_pack_type_1.Items.Add("7:" & tlFensavo.Tl(3239))

            cbxFour_pack_type_2.Items.Clear()
            cbxFour_pack_type_2.Items.Add("")
            cbxFour_pack_type_2.Items.Add("1:" & tlFensavo.Tl(4779))
            cbxFour_pack_type_2.Items.Add("2:" & tlFensavo.Tl(4789))
            cbxFour_pack_type_2.Items.Add("3:" & tlFensavo.Tl(812))
            cbxFour_pack_type_2.Items.Add("4:" & tlFensavo.Tl(4844))
            cbxFour_pack_type_2.Items.Add("6:" & tlFensavo.Tl(3042))
            cbxFour_pack_type_2.Items.Add("7:" & tlFensavo.Tl(3239))

            cbxFour_pack_type_3.Items.Clear()
            cbxFour_pack_type_3.Items.Add("")
            cbxFour_pack_type_3.Items.Add("1:" & tlFensavo.Tl(4779))
            cbxFour_pack_type_3.Items.Add("2:" & tlFensavo.Tl(4789))
            cbxFour_pack_type_3.Items.Add("3:" & tlFensavo.Tl(812))
            cbxFour_pack_type_3.Items.Add("4:" & tlFensavo.Tl(4844))
            cbxFour_pack_type_3.Items.Add("6:" & tlFensavo.Tl(3042))
            cbxFour_pack_type_3.Items.Add("7:" & tlFensavo.Tl(3239))

            cbxFour_pack_type_4.Items.Clear()
            cbxFour_pack_type_4.Items.Add("")
            cbxFour_pack_type_4.Items.Add("1:" & tlFensavo.Tl(4779))
            cbxFour_pack_type_4.Items.Add("2:" & tlFensavo.Tl(4789))
            cbxFour_pack_type_4.Items.Add("3:" & tlFensavo.Tl(812))
            cbxFour_pack_type_4.Items.Add("4:" & tlFensavo.Tl(4844))
            cbxFour_pack_type_4.Items.Add("6:" & tlFensavo.Tl(3042))
            cbxFour_pack_type_4.Items.Add("7:" & tlFensavo.Tl(3239))

        Catch ex As Exception
            ' Any failure here stops the fill at the box in progress, so later boxes stay empty or
            ' keep their earlier items.
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, load_type_boxes, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Binds the mixed slide grid to the service result and builds numbered headers for the six
    ''' type/object ID column pairs.
    ''' </summary>
    Private Sub load_mixed_slide_grid()
        Dim ds As DataSet = New DataSet

        Try
            dgvMixed_slide.SuspendLayout()
            ' The fetch runs before the old binding is dropped, so if the call throws, the grid
            ' keeps showing its previous rows.
            ds = objwsAdmin.fensavo_get_mixed_slides(StrCompany_id, StrCompany_key)
            dgvMixed_slide.DataSource = Nothing

            ' When ds_is_valid rejects the result, the grid stays unbound and empty, because
            ' DataSource was already set to Nothing.
            If ds_is_valid(ds) Then
                dgvMixed_slide.DataSource = ds.Tables(0)
                ' Every column name below must exist in the returned table; if one is missing,
                ' Columns returns Nothing, the next access throws, and the remaining headers keep
                ' their raw column names.
                dgvMixed_slide.Columns("record_no").Visible = False
                dgvMixed_slide.Columns("company_id").Visible = False
                dgvMixed_slide.Columns("slide_id").HeaderText = tlFensavo.Tl(373)
                ' Header example: for pair 1 the type column shows Tl(11) followed by Tl(361) in
                ' lower case and " 1", and the object column uses Tl(2258) in upper case instead.
                dgvMixed_slide.Columns("type_1").HeaderText = tlFensavo.Tl(11) & LCase(tlFensavo.Tl(361)) & " 1"
                dgvMixed_slide.Columns("object_id_1").HeaderText = tlFensavo.Tl(11) & UCase(tlFensavo.Tl(2258)) & " 1"
                dgvMixed_slide.Columns("type_2").HeaderText = tlFensavo.Tl(11) & LCase(tlFensavo.Tl(361)) & " 2"
                dgvMixed_slide.Columns("object_id_2").HeaderText = tlFensavo.Tl(11) & UCase(tlFensavo.Tl(2258)) & " 2"
                dgvMixed_slide.Columns("type_3").HeaderText = tlFensavo.Tl(11) & LCase(tlFensavo.Tl(361)) & " 3"
                dgvMixed_slide.Columns("object_id_3").HeaderText = tlFensavo.Tl(11) & UCase(tlFensavo.Tl(2258)) & " 3"
                dgvMixed_slide.Columns("type_4").HeaderText = tlFensavo.Tl(11) & LCase(tlFensavo.Tl(361)) & " 4"
                dgvMixed_slide.Columns("object_id_4").HeaderText = tlFensavo.Tl(11) & UCase(tlFensavo.Tl(2258)) & " 4"
                dgvMixed_slide.Columns("type_5").HeaderText = tlFensavo.Tl(11) & LCase(tlFensavo.Tl(361)) & " 5"
                dgvMixed_slide.Columns("object_id_5").HeaderText = tlFensavo.Tl(11) & UCase(tlFensavo.Tl(2258)) & " 5"
                dgvMixed_slide.Columns("type_6").HeaderText = tlFensavo.Tl(11) & LCase(tlFensavo.Tl(361)) & " 6"
                dgvMixed_slide.Columns("object_id_6").HeaderText = tlFensavo.Tl(11) & UCase(tlFensavo.Tl(2258)) & " 6"
                dgvMixed_slide.Columns("slide_description").HeaderText = tlFensavo.Tl(2257)
                dgvMixed_slide.Columns("config_no").HeaderText = tlFensavo.Tl(4816)

            End If
        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, message : " & ex.Message)
        End Try
        ' This runs outside the Try block, so layout resumes even after an exception inside it.
        dgvMixed_slide.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Resets the mixed slide editor to a blank state. Index -1 removes the selection but keeps
    ''' every item, so the lists need no reloading afterwards.
    ''' </summary>
    Private Sub clear_smart_slide()
        Try
            txtMixed_slide_slideID.Text = ""

            cbxMixed_slide_type_1.SelectedIndex = -1
            cbxMixed_slide_object_ID_1.SelectedIndex = -1

            cbxMixed_slide_type_2.SelectedIndex = -1
            cbxMixed_slide_object_ID_2.SelectedIndex = -1

            cbxMixed_slide_type_3.SelectedIndex = -1
            cbxMixed_slide_object_ID_3.SelectedIndex = -1

            cbxMixed_slide_type_4.SelectedIndex = -1
            cbxMixed_slide_object_ID_4.SelectedIndex = -1

            cbxMixed_slide_type_5.SelectedIndex = -1
            cbxMixed_slide_object_ID_5.SelectedIndex = -1

            cbxMixed_slide_type_6.SelectedIndex = -1
            cbxMixed_slide_object_ID_6.SelectedIndex = -1

            cbxMixed_slide_config.SelectedIndex = -1
            txtMixedSlide_slide_description.Text = ""

        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, clear_smart_slide, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Chart mode: the grid loads first, then the tab page is isolated, then the query and font
    ''' lists fill. A throw at any step skips all the steps after it.
    ''' </summary>
    Private Sub init_chart()
        Try
            load_chart_grid()
            hide_all_tabpages_except_this(tabcAdmin_smartchart_and_grid, tpChart)
            load_sql_query_choice(cbAdmin_smartchart_and_grid_sql_query_link)
            load_chart_header_font_choice(cbAdmin_smartchart_and_grid_heading_font)
            ' The heading font size box starts at 20 each time chart mode is initialised,
            ' replacing any earlier value.
            txtAdmin_smartchart_and_grid_heading_fontsize.Text = "20"
            lblAdmin_smartgrid_and_chart_header.Text = tlFensavo.Tl(4783)
            Me.Text = tlFensavo.Tl(4783)
        Catch ex As Exception
            logg("Errors occurred in init_chart, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the stored smart charts. Here the binding is cleared before the fetch, so a failed
    ''' call leaves the grid empty rather than stale.
    ''' </summary>
    Private Sub load_chart_grid()
        Dim ds As DataSet = New DataSet

        Try
            dgvAdmin_attention_smartchart.SuspendLayout()
            dgvAdmin_attention_smartchart.DataSource = Nothing
            ds = objwsAdmin.fensavo_get_smartchart_list(StrCompany_id, StrCompany_key)

            If ds_is_valid(ds) Then
                dgvAdmin_attention_smartchart.DataSource = ds.Tables(0)
                dgvAdmin_attention_smartchart.Columns("record_no").Visible = False
                dgvAdmin_attention_smartchart.Columns("company_id").Visible = False
                ' The ID header joins Tl(4766) with Tl(2258) in upper case; the grid ID column in
                ' load_grid_values builds its header the same way.
                dgvAdmin_attention_smartchart.Columns("graph_id").HeaderText = tlFensavo.Tl(4766) & UCase(tlFensavo.Tl(2258))
                dgvAdmin_attention_smartchart.Columns("sql_query_link").HeaderText = tlFensavo.Tl(2249)
                dgvAdmin_attention_smartchart.Columns("graph_heading_bold").HeaderText = tlFensavo.Tl(2462)
                dgvAdmin_attention_smartchart.Columns("graph_heading_font_size").HeaderText = tlFensavo.Tl(2460)
                dgvAdmin_attention_smartchart.Columns("graph_heading_italics").HeaderText = tlFensavo.Tl(2463)
                dgvAdmin_attention_smartchart.Columns("graph_description").HeaderText = tlFensavo.Tl(2465) & LCase(tlFensavo.Tl(2257))
                dgvAdmin_attention_smartchart.Columns("graph_heading_font").HeaderText = tlFensavo.Tl(2464)
                dgvAdmin_attention_smartchart.Columns("graph_heading").HeaderText = tlFensavo.Tl(4880)
            End If
        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, load_chart_grid, message : " & ex.Message)
        End Try
        dgvAdmin_attention_smartchart.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Used for the chart heading font, the PDF header font and both smart grid fonts, so every one
    ''' of these lists gets the same set of families.
    ''' </summary>
    Private Sub load_chart_header_font_choice(ByRef cbxCombobox As System.Windows.Forms.ComboBox) 'frmAdmin_smart_chart_and_grid, load the installed fonts that have a regular style
        Dim collection As InstalledFontCollection = New InstalledFontCollection()
        Dim fontFamily As System.Drawing.FontFamily

        Try
            cbxCombobox.Items.Clear()
            For Each fontFamily In collection.Families
                ' Families that lack a regular style are left out, which is the rule the trailing
                ' comment on the declaration refers to.
                If (fontFamily.IsStyleAvailable(System.Drawing.FontStyle.Regular)) Then
                    cbxCombobox.Items.Add(CType(fontFamily.Name, String))
                End If
            Next fontFamily
            ' Selects the first family. If none qualified, the list is empty, so this assignment
            ' throws and the catch logs it.
            cbxCombobox.SelectedIndex = 0
        Catch ex As Exception
            logg("Errors occurred in load_chart_header_font_choice, message : " & ex.Message)
        Finally
            ' Runs whether or not an exception occurred, so the font collection is disposed on
            ' every path.
            collection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills a query list with a blank entry followed by one "record_no:description" item per row.
    ''' Unlike the grid loaders, it calls objws, not objwsAdmin.
    ''' </summary>
    Private Sub load_sql_query_choice(ByRef cbxCombobox As System.Windows.Forms.ComboBox) 'frmAdmin_smart_chart_and_grid, load the SQL queries that can be chosen from
        Dim ds As DataSet = New DataSet

        Try
            ' The list is cleared only after the fetch returns, so a failed call leaves the old
            ' items in place.
            ds = objws.fensavo_get_sql_query_link_list(StrCompany_id, StrCompany_key)
            cbxCombobox.Items.Clear()
            cbxCombobox.Items.Add("")
            ' The result is not checked with ds_is_valid; if there is no first table, the access
            ' throws, and the list holds only the blank entry added just above.
            For Each dr As DataRow In ds.Tables(0).Rows
                ' Example item: a row with record_no 12 appears as "12:" followed by its
                ' description. The & operator converts both values to text.
                cbxCombobox.Items.Add(dr.Item("record_no") & ":" & dr.Item("description"))
            Next

        Catch ex As Exception
            logg("Errors occurred in load_sql_query_choice, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' PDF mode. The steps run in order: isolate the tab page, set the caption and label, fill the
    ''' header font list, fill the file category list, then bind the PDF grid.
    ''' </summary>
    Private Sub init_PDF() 'frmAdmin_smart_chart_and_grid, initialize PDF smartload...
        Try
            hide_all_tabpages_except_this(tabcAdmin_smartchart_and_grid, tpPDF)
            Me.Text = tlFensavo.Tl(3234)
            lblAdmin_smartgrid_and_chart_header.Text = tlFensavo.Tl(3234)
            load_chart_header_font_choice(cbxPDF_header_font)
            load_DB_file_category_combobox(cbxPDF_file_category)
            load_pdf_grid()

        Catch ex As Exception
            logg("Errors occurred in init_PDF, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the PDF record grid. Unlike the chart and slide grids it does not suspend layout, and
    ''' it fetches before dropping the old binding.
    ''' </summary>
    Private Sub load_pdf_grid()
        Dim ds As DataSet = New DataSet

        Try
            ds = objwsAdmin.fensavo_get_attention_PDF_records(StrCompany_id, StrCompany_key)
            dgvPDF.DataSource = Nothing

            If ds_is_valid(ds) Then
                dgvPDF.DataSource = ds.Tables(0)
                ' The columns shown from here on must all be present in the returned table, or the
                ' first missing one stops the header setup.
                dgvPDF.Columns("record_no").Visible = False
                dgvPDF.Columns("company_id").Visible = False
                dgvPDF.Columns("object_id").HeaderText = tlFensavo.Tl(3153)
                dgvPDF.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvPDF.Columns("header_text").HeaderText = tlFensavo.Tl(39)
                dgvPDF.Columns("header_font").HeaderText = tlFensavo.Tl(2805)
                dgvPDF.Columns("header_fontsize").HeaderText = tlFensavo.Tl(2806)
                dgvPDF.Columns("header_size").HeaderText = tlFensavo.Tl(4815)
                dgvPDF.Columns("header_bold").HeaderText = tlFensavo.Tl(4837)
                dgvPDF.Columns("header_italics").HeaderText = tlFensavo.Tl(4838)
                dgvPDF.Columns("header_underline").HeaderText = tlFensavo.Tl(4839)
                dgvPDF.Columns("DB_file_ID").HeaderText = tlFensavo.Tl(3235)
                dgvPDF.Columns("DB_file_category_ID").HeaderText = tlFensavo.Tl(3236)
            End If

        Catch ex As Exception
            logg("Errors occurred in load_pdf_grid, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Grid mode fills two font lists, five colour lists, the background picture list and finally
    ''' the smart grid list. An exception partway through leaves the later controls unfilled.
    ''' </summary>
    Private Sub init_grid()
        Try
            hide_all_tabpages_except_this(tabcAdmin_smartchart_and_grid, tpGrid)
            Me.Text = tlFensavo.Tl(4769)
            lblAdmin_smartgrid_and_chart_header.Text = tlFensavo.Tl(4769)
            load_sql_query_choice(cbxAdmin_attention_smartgrid_query_link)
            load_chart_header_font_choice(cbxAdmin_attention_smartgrid_grid_heading_font)
            load_chart_header_font_choice(cbxAdmin_attention_smartgrid_grid_font)
            ' The same colour loader fills each of the five colour boxes, so each box receives its
            ' own separate set of items.
            load_KPI_color(cbxAdmin_attention_smartgrid_grid_color1)
            load_KPI_color(cbxAdmin_attention_smartgrid_grid_color2)
            load_KPI_color(cbxAdmin_attention_smartgrid_grid_textcolor_heading)
            load_KPI_color(cbxAdmin_attention_smartgrid_textcolor_grid)
            load_KPI_color(cbxAdmin_attention_smartgrid_grid_header_backgroundcolor)
            load_DB_files_dropdown(cbxAdmin_attention_smartgrid_DB_background_pictures)
            load_grid_values()
        Catch ex As Exception
            logg("Errors occurred in init_grid, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills a list with "file_collection_id:name" items from the file storage service.
    ''' </summary>
    Private Sub load_DB_files_dropdown(ByRef cbxCombo_box As System.Windows.Forms.ComboBox)

        Dim ds As DataSet = New DataSet

        Try
            ' Category 0 is passed as a fixed argument; the combo box parameter does not affect
            ' which files are fetched.
            ds = objwsAdmin.fensavo_get_file_storage_files_by_category(StrCompany_id, StrCompany_key, 0)

            ' The list is cleared only when the result is valid, so an invalid result leaves the
            ' earlier items in place.
            If ds_is_valid(ds) Then
                cbxCombo_box.Items.Clear()
                For Each dr As DataRow In ds.Tables(0).Rows
                    cbxCombo_box.Items.Add(dr.Item("file_collection_id").ToString & ":" & dr.Item("name").ToString)
                Next
            End If

        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, messagee : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Binds the smart grid list with headers from tlFensavo.Tl. Several of these headers are built
    ''' by joining Tl(4766) with a second text.
    ''' </summary>
    Private Sub load_grid_values()
        Dim ds As DataSet = New DataSet

        Try
            dgvAdmin_attention_smartgrid.SuspendLayout()
            dgvAdmin_attention_smartgrid.DataSource = Nothing
            ds = objwsAdmin.fensavo_get_smartgrid_list(StrCompany_id, StrCompany_key)

            If ds_is_valid(ds) Then
                dgvAdmin_attention_smartgrid.DataSource = ds.Tables(0)
                dgvAdmin_attention_smartgrid.Columns("record_no").Visible = False
                dgvAdmin_attention_smartgrid.Columns("company_id").Visible = False
                dgvAdmin_attention_smartgrid.Columns("grid_id").HeaderText = tlFensavo.Tl(4766) & UCase(tlFensavo.Tl(2258))
                dgvAdmin_attention_smartgrid.Columns("grid_description").HeaderText = tlFensavo.Tl(4766) & LCase(tlFensavo.Tl(19))
                dgvAdmin_attention_smartgrid.Columns("sql_query_link").HeaderText = tlFensavo.Tl(2249)
                dgvAdmin_attention_smartgrid.Columns("grid_heading_text").HeaderText = tlFensavo.Tl(4766) & LCase(tlFensavo.Tl(39))
                dgvAdmin_attention_smartgrid.Columns("grid_heading_font").HeaderText = tlFensavo.Tl(2464)
                dgvAdmin_attention_smartgrid.Columns("grid_heading_font_size").HeaderText = tlFensavo.Tl(4777)
                dgvAdmin_attention_smartgrid.Columns("grid_font").HeaderText = tlFensavo.Tl(2253)
                dgvAdmin_attention_smartgrid.Columns("grid_font_size").HeaderText = tlFensavo.Tl(2255)
                dgvAdmin_attention_smartgrid.Columns("backdrop").HeaderText = tlFensavo.Tl(1610)
                dgvAdmin_attention_smartgrid.Columns("padding").HeaderText = tlFensavo.Tl(2244)
                dgvAdmin_attention_smartgrid.Columns("grid_color1").HeaderText = tlFensavo.Tl(2329)
                dgvAdmin_attention_smartgrid.Columns("grid_color2").HeaderText = tlFensavo.Tl(2330)
                dgvAdmin_attention_smartgrid.Columns("header_percent").HeaderText = tlFensavo.Tl(2331)
                dgvAdmin_attention_smartgrid.Columns("text_color_heading").HeaderText = tlFensavo.Tl(4776)
                dgvAdmin_attention_smartgrid.Columns("text_color_grid").HeaderText = tlFensavo.Tl(2333)
                ' Four colour and backdrop columns stay in the bound table but are hidden, so
                ' their values can still be read from the rows.
                dgvAdmin_attention_smartgrid.Columns("text_color_header").Visible = False
                dgvAdmin_attention_smartgrid.Columns("grid_background_color").Visible = False
                dgvAdmin_attention_smartgrid.Columns("grid_header_background_color").Visible = False
                dgvAdmin_attention_smartgrid.Columns("grid_backdrop").Visible = False
            End If
        Catch ex As Exception
            ' The log text names load_chart_grid, so entries from this routine look like chart
            ' grid errors.
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, load_chart_grid, message : " & ex.Message)
        End Try
        dgvAdmin_attention_smartgrid.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Pages are matched by Name, not by object identity, and every other page is removed from the
    ''' control rather than hidden. After one init call, the other pages no longer belong to the tab
    ''' control.
    ''' </summary>
    Private Sub hide_all_tabpages_except_this(ByRef tabCtrl As System.Windows.Forms.TabControl, ByRef tabPg As System.Windows.Forms.TabPage)
        Try
            For Each tabpg1 As TabPage In tabCtrl.TabPages
                If Not tabpg1.Name = tabPg.Name Then
                    ' Removed pages are not disposed or kept here; showing one again requires
                    ' adding it back to TabPages.
                    tabCtrl.TabPages.Remove(tabpg1)
                End If
            Next
        Catch ex As Exception
            logg("Errors occurred in hide_all_tabpages_except_this, message : " & ex.Message)
        End Try
    End Sub

End Class
