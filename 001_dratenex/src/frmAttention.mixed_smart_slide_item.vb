' Builds one cell of a mixed smart slide on the Attention form. It reads a configuration DataRow
' and uses the columns in that row's table to decide whether the item is a grid, a chart, a web
' page, a gauge, a four pack or a three-step indicator. It then adds the matching control to the
' given TableLayoutPanel, at the cell that get_row_from_config and get_col_from_config derive from
' the location and the chart configuration number. Grid, chart and indicator data come from the
' objws web service, and a machine_id SQL tag is added first when a machine is set. The method
' relies on form-level state such as strUser, strCompany_id, IntSlide_show_id, usFensavo and the
' designer header labels, and it logs failures instead of raising them.
Imports dratenex.ucBar_chart
Imports dratenex.ucLine_chart
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils.Animation
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Partial Public Class frmAttention
    ''' <summary>
    ''' iLocation chooses both the header label and the target cell. bolAllow_config,
    ''' eTouch_slide_id and iChart_position are used only by the chart branch, and slide_show_id
    ''' only by the four pack. The other branches use the form's IntSlide_show_id instead.
    ''' </summary>
    Public Sub load_mixed_smart_slide_item(ByRef row As DataRow, ByRef tblpPanel As TableLayoutPanel, iLocation As Integer, slide As Attention_slide_show, Optional bolAllow_config As Boolean = True, Optional eTouch_slide_id As Integer = 0, Optional eTouch_user As String = "", Optional iChart_position As Integer = 0, Optional iChart_config_no As Integer = 1, Optional slide_show_id As Integer = 0)
        Dim data_set As New DataSet
        Dim objfile As New File_Manager("")
        Dim column As Views.Base.ColumnView
        Dim header_label As New Label
        Dim data_type As Integer = 0
        ' This fallback label stays in use only when iLocation is outside 1 to 6 or the panel name
        ' ends in neither "1" nor "2". It matters only to the grid branch, the one branch that
        ' shows header_label.
        header_label.Name = "lblGrid_header"
        usFensavo.Username = strUser
        ' The layout file name joins user, company, slide show, slide and location. For example,
        ' user u1, company 7, slide show 3, slide 12 and location 2 give "u1_7_3_12_2.xml", so
        ' each cell has its own file.
        usFensavo.Overview_xml_filename = strUser & "_" & strCompany_id & "_" & IntSlide_show_id & "_" & slide.Slide_id & "_" & iLocation & ".xml"
        ' data_type codes: 1 grid, 2 chart, 3 web page, 4 gauge, 5 four pack, 6 three-step
        ' indicator, and 0 when nothing matches. With 0 the Select below adds nothing.
        If row.Table.Columns.Contains("grid_id") Then
            ' A null or empty grid_id falls back to a chart only when graph_id is set. For
            ' example, grid_id "" and graph_id 8 give 2, while grid_id "" and a null graph_id
            ' leave 0.
            If IsDBNull(row("grid_id")) OrElse row("grid_id") = "" Then
                If Not IsDBNull(row("graph_id")) Then
                    data_type = 2
                End If
            Else
                data_type = 1
            End If
        ElseIf row.Table.Columns.Contains("web_page") Then
            data_type = 3
        ElseIf row.Table.Columns.Contains("gauge") Then
            data_type = 4
        ElseIf row.Table.Columns.Contains("four_pack") Then
            data_type = 5
        ElseIf row.Table.Columns.Contains("three_step_indicator") Then
            data_type = 6

        End If
        ' Both coordinates are computed once from the incoming iLocation. They are reused by every
        ' branch that calls Controls.Add with a cell position.
        Dim iRow_number As Integer = get_row_from_config(iLocation, iChart_config_no)
        Dim iCol_number As Integer = get_col_from_config(iLocation, iChart_config_no)
        ' The label is chosen by location and by the last character of the panel's name. For
        ' example, a panel named "tblpX_2" at location 3 uses lblMixed_smartgrid_header_2_3.
        Select Case iLocation
            Case 1
                If tblpPanel.Name.Substring(Len(tblpPanel.Name) - 1, 1) = "1" Then
                    header_label = lblMixed_smartgrid_header_1_1
                ElseIf tblpPanel.Name.Substring(Len(tblpPanel.Name) - 1, 1) = "2" Then
                    header_label = lblMixed_smartgrid_header_2_1
                End If

            Case 2
                If tblpPanel.Name.Substring(Len(tblpPanel.Name) - 1, 1) = "1" Then
                    header_label = lblMixed_smartgrid_header_1_2
                ElseIf tblpPanel.Name.Substring(Len(tblpPanel.Name) - 1, 1) = "2" Then
                    header_label = lblMixed_smartgrid_header_2_2
                End If
            Case 3
                If tblpPanel.Name.Substring(Len(tblpPanel.Name) - 1, 1) = "1" Then
                    header_label = lblMixed_smartgrid_header_1_3
                ElseIf tblpPanel.Name.Substring(Len(tblpPanel.Name) - 1, 1) = "2" Then
                    header_label = lblMixed_smartgrid_header_2_3
                End If
            Case 4
                If tblpPanel.Name.Substring(Len(tblpPanel.Name) - 1, 1) = "1" Then
                    header_label = lblMixed_smartgrid_header_1_4
                ElseIf tblpPanel.Name.Substring(Len(tblpPanel.Name) - 1, 1) = "2" Then
                    header_label = lblMixed_smartgrid_header_2_4
                End If
            Case 5
                If tblpPanel.Name.Substring(Len(tblpPanel.Name) - 1, 1) = "1" Then
                    header_label = lblMixed_smartgrid_header_1_5
                ElseIf tblpPanel.Name.Substring(Len(tblpPanel.Name) - 1, 1) = "2" Then
                    header_label = lblMixed_smartgrid_header_2_5
                End If

            Case 6
                If tblpPanel.Name.Substring(Len(tblpPanel.Name) - 1, 1) = "1" Then
                    header_label = lblMixed_smartgrid_header_1_6
                ElseIf tblpPanel.Name.Substring(Len(tblpPanel.Name) - 1, 1) = "2" Then
                    header_label = lblMixed_smartgrid_header_2_6
                End If
        End Select
        ' All branches share this one handler. A failure such as a null column converted to a
        ' number, or a query with no tables, is logged and ends the branch, so the cell may be
        ' left partly built or empty.
        Try
            ' The machine tag is stored in the shared SQL tag set before any branch runs its
            ' query.
            If eTouch_machine <> "" Then
                add_or_update_sql_tag("machine_id", eTouch_machine)
            End If
            Select Case data_type
                Case 1
                    ' The grid is a ucOverviewTable inside its own two-row TableLayoutPanel: the
                    ' header label goes above and the grid below.
                    Dim ucOverviewTable As New ucOverviewTable(ucOverviewTable.OVERVIEW_STANDARD, "overview")
                    Dim table_layout_panel As New TableLayoutPanel

                    ucOverviewTable.Name = "ucMixed_smart_grid_item"
                    table_layout_panel.Name = "tblpMini_layout"

                    Dim stfontname As String = row("grid_font").ToString
                    ' A null grid_font_size gives 15. IIf evaluates both arguments, which is
                    ' harmless here because neither one has side effects.
                    Dim ffontsize As Single = IIf(IsDBNull(row("grid_font_size")), 15, row("grid_font_size"))
                    Dim stHeader_fontname As String = row("grid_heading_font").ToString
                    Dim fHeader_font_size As Single = IIf(IsDBNull(row("grid_heading_font_size")), 15, row("grid_heading_font_size"))
                    Dim efont As New Font(stfontname, ffontsize)
                    Dim eheaderfont As New Font(stHeader_fontname, fHeader_font_size)
                    ' The handler is attached to both the grid control and its view, so a mouse
                    ' press reaches MouseDown_ucOverviewTable from either one.
                    AddHandler ucOverviewTable.gcGrid_control.MouseDown, AddressOf MouseDown_ucOverviewTable
                    AddHandler ucOverviewTable.gvGrid_view.MouseDown, AddressOf MouseDown_ucOverviewTable
                    ucOverviewTable.supress_eTouch_warning_logs = True 'sets if the user has no eTouch it gets shown only one time

                    'formatting_the_table_layout_panel
                    table_layout_panel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
                    ' Despite its name, header_percent is used as a height in pixels. For example,
                    ' 40 gives a 40 px header row, and the second row takes the rest of the
                    ' section's height. A negative value adds a single zero-percent row. A
                    ' non-numeric or null value gives a 20/80 percent split.
                    If IsNumeric(row("header_percent")) Then
                        If row("header_percent") >= 0 Then
                            table_layout_panel.RowStyles.Add(New RowStyle(SizeType.Absolute, CSng(row("header_percent"))))
                            table_layout_panel.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
                        Else
                            table_layout_panel.RowStyles.Add(New RowStyle(SizeType.Percent, 0))
                        End If

                    Else
                        table_layout_panel.RowStyles.Add(New RowStyle(SizeType.Percent, 20))
                        table_layout_panel.RowStyles.Add(New RowStyle(SizeType.Percent, 80))

                    End If
                    table_layout_panel.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top
                    header_label.Text = IIf(IsDBNull(row("grid_heading_text")), "", row("grid_heading_text"))
                    header_label.ForeColor = choose_chart_color(IIf(IsDBNull(row("text_color_heading")), "Black", row("text_color_heading")))
                    header_label.Font = eheaderfont
                    header_label.BackColor = Color.Transparent
                    header_label.TabStop = False
                    header_label.BorderStyle = BorderStyle.None
                    header_label.Dock = DockStyle.Fill
                    header_label.TextAlign = ContentAlignment.MiddleCenter
                    ' A null or empty backdrop leaves the panel without a background image.
                    If IIf(IsDBNull(row("backdrop")), "", row("backdrop")) <> "" Then
                        If File.Exists(row("backdrop")) Then
                            table_layout_panel.BackgroundImage = Bitmap.FromFile(row("backdrop"))
                            table_layout_panel.BackgroundImageLayout = ImageLayout.Stretch
                        Else
                            imgBackground_1 = Nothing
                            ' When the path is not a file on disk, it is looked up in the file
                            ' archive by PATH. The stream is kept in a form field because an image
                            ' made with Image.FromStream needs its stream to stay open for the
                            ' image's lifetime.
                            baByte_array_background_1 = objFile_archive.get_file_by_criteria("PATH", row("backdrop"))
                            If Not IsNothing(baByte_array_background_1) Then
                                msMemory_stream_background_1 = New MemoryStream(baByte_array_background_1)
                                imgBackground_1 = Image.FromStream(msMemory_stream_background_1)
                            End If
                            ' If the archive returns nothing, imgBackground_1 is still Nothing, so
                            ' the background is cleared.
                            table_layout_panel.BackgroundImage = imgBackground_1
                        End If
                    End If


                    'get the data for the grid
                    data_set = objws.fensavo_get_sql_query_link_result(strCompany_id, strCompany_key, row("sql_query_link_grid"))
                    ' A null header background colour defaults to "Grey", just as a null heading
                    ' text colour above defaults to "Black".
                    ucOverviewTable.gvGrid_view.Appearance.HeaderPanel.BackColor = choose_chart_color(IIf(IsDBNull(row("grid_header_background_color")), "Grey", row("grid_header_background_color")))
                    ' The view name joins company, slide show, slide and location, for example
                    ' "Attention_7_3_12_2", so each grid cell has a distinct name.
                    ucOverviewTable.view = "Attention_" & strCompany_id & "_" & IntSlide_show_id & "_" & slide.Slide_id & "_" & iLocation
                    ucOverviewTable.data_source = Nothing

                    ucOverviewTable.function_name = "Attention"

                    ucOverviewTable.data_source = data_set.Tables(0)
                    ' Saved settings are restored only after the data table is assigned. The fonts
                    ' are set in the loop after that, on the columns the view holds at that point.
                    ucOverviewTable.restore_xml_settings(True)

                    column = ucOverviewTable.gcGrid_control.MainView
                    ' Cells and column headers both use the grid font. The heading font is used
                    ' only on header_label.
                    For Each column_value As Columns.GridColumn In column.Columns
                        column_value.AppearanceCell.Font = efont
                        column_value.AppearanceHeader.Font = efont
                    Next
                    ' Translations are loaded before translate() applies them to the grid.
                    tlTable.load_translation()
                    ucOverviewTable.translate()
                    ucOverviewTable.gcGrid_control.Font = efont
                    ucOverviewTable.character_size = IIf(IsDBNull(row("grid_font_size")), 15, row("grid_font_size"))
                    ucOverviewTable.gvGrid_view.OptionsView.EnableAppearanceOddRow = True
                    ' Odd rows use grid_color1 and even rows use grid_color2, which gives
                    ' alternating row colours. All rows share text_color_grid as their text
                    ' colour.
                    ucOverviewTable.gvGrid_view.Appearance.OddRow.BackColor = choose_chart_color(row("grid_color1"))
                    ucOverviewTable.gvGrid_view.OptionsView.EnableAppearanceEvenRow = True
                    ucOverviewTable.gvGrid_view.Appearance.EvenRow.BackColor = choose_chart_color(row("grid_color2"))
                    ucOverviewTable.gvGrid_view.Appearance.Row.ForeColor = choose_chart_color(row("text_color_grid"))

                    'grid
                    ucOverviewTable.Parent = table_layout_panel
                    ucOverviewTable.Location = New System.Drawing.Point(0, 0)
                    ucOverviewTable.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top
                    'table panel
                    table_layout_panel.Controls.Add(header_label, 0, 0)
                    table_layout_panel.Controls.Add(ucOverviewTable, 0, 1)
                    tblpPanel.Controls.Add(table_layout_panel, iCol_number, iRow_number)
                    ' These settings hide the row indicator and all focus and selection
                    ' highlighting, so the grid shows no selected cell or row.
                    ucOverviewTable.gvGrid_view.OptionsView.ShowIndicator = False
                    ucOverviewTable.gvGrid_view.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
                    ucOverviewTable.gvGrid_view.OptionsSelection.EnableAppearanceFocusedCell = False
                    ucOverviewTable.gvGrid_view.OptionsSelection.EnableAppearanceFocusedRow = False
                    ucOverviewTable.gvGrid_view.OptionsSelection.EnableAppearanceHideSelection = False
                    tblpPanel.Refresh()


                Case 2 'charts/graphs
                    Dim eSmart_slide_chart As New ucSmart_chart
                    ' The query source depends on streTouch_machine_id. When it is set, the
                    ' machine_id tag is added again and the query runs with the whole dsSQL_tags
                    ' set.
                    If streTouch_machine_id = "" Then
                        data_set = objws.fensavo_get_sql_query_link_result(strCompany_id, strCompany_key, row("sql_query_link_graph"))
                    Else
                        add_or_update_sql_tag("machine_id", eTouch_machine)
                        data_set = objws.fensavo_execute_sql_with_tags_15_2_145(strCompany_id, strCompany_key, row("sql_query_link_graph"), dsSQL_tags)
                    End If


                    If eTouch_user <> "" Then
                        eSmart_slide_chart.ApplicationUsingMe = "etouch"
                    End If
                    eSmart_slide_chart.config_available = bolAllow_config
                    eSmart_slide_chart.eTouch_slide_id = eTouch_slide_id
                    eSmart_slide_chart.AttentionSlideShowID = IntSlide_show_id
                    eSmart_slide_chart.AttentionSlideID = slide.Slide_id
                    eSmart_slide_chart.eTouch_user = eTouch_user
                    eSmart_slide_chart.chart_position = iChart_position
                    eSmart_slide_chart.ds_source_graph = Nothing
                    ' Only the first table of the result is used. A result with no tables throws,
                    ' and the error is logged by the outer handler.
                    eSmart_slide_chart.ds_source_graph = data_set.Tables(0)
                    eSmart_slide_chart.Parent = tblpPanel
                    ' A null graph_heading gives an empty chart title.
                    eSmart_slide_chart.ChartTitle = IIf(IsDBNull(row("graph_heading")), "", row("graph_heading"))
                    tblpPanel.Controls.Add(eSmart_slide_chart, iCol_number, iRow_number)
                    eSmart_slide_chart.Location = New System.Drawing.Point(0, 0)
                    eSmart_slide_chart.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top

                    eSmart_slide_chart.Refresh()

                Case 3 ' web adresses

                    ' These web page columns are converted with no null check, so a null value
                    ' throws and the item is skipped and logged.
                    Dim htmlfontname As String = row("header_font")
                    Dim htmlfontsize As Integer = row("header_fontsize")
                    Dim iHeaderSize As Integer = row("header_size")
                    Dim eHeaderFont As New Font(htmlfontname, htmlfontsize)
                    ' The address, header size, header text and header font are all passed to the
                    ' constructor.
                    Dim eweb_page_user_control As New ucWeb_page(row("web_adress").ToString, row("header_size"), row("header_text"), eHeaderFont)
                    tblpPanel.Controls.Add(eweb_page_user_control, iCol_number, iRow_number)
                    eweb_page_user_control.Refresh()


                Case 4 ' gauges
                    Dim stHtmlfontname As String = row("header_font")
                    Dim ihtmlfontsize As Integer = row("header_fontsize")
                    Dim iHeaderSize As Integer = row("header_size")
                    Dim eHtmlfont As New Font(stHtmlfontname, ihtmlfontsize)
                    Dim eGuage As New ucGauge
                    Dim isDigital As Boolean = False
                    ' A null is_digital counts as an analogue gauge.
                    isDigital = IIf(IsDBNull(row("is_digital")), False, row("is_digital"))

                    ' Both branches set the slide id. Only the application name and the eTouch
                    ' user change with eTouch_user.
                    If eTouch_user <> "" Then
                        eGuage.application_using_me = "etouch"
                        eGuage.etouch_user = eTouch_user
                        eGuage.attention_slide_id = slide.Slide_id
                    Else
                        eGuage.application_using_me = "Attention"
                        eGuage.etouch_user = ""
                        eGuage.attention_slide_id = slide.Slide_id
                    End If

                    eGuage.is_digital = isDigital
                    eGuage.attention_slide_show_id = IntSlide_show_id
                    eGuage.gauge_pos = iLocation
                    ' Loading saved settings has its own handler, so a failure here is logged and
                    ' the gauge is still built from the row values below.
                    Try
                        eGuage.load_gauge_settings()
                    Catch ex As Exception
                        logg("Failed loading layout for gauges, message : " & ex.Message)
                    End Try

                    ' A null header_bold, header_underline or header_italics counts as False.
                    Dim bolBold As Boolean = If(IsDBNull(row("header_bold")), False, IIf(row("header_bold") = True, True, False))
                    Dim bolUnderline As Boolean = If(IsDBNull(row("header_underline")), False, IIf(row("header_underline") = True, True, False))
                    Dim bolItalics As Boolean = If(IsDBNull(row("header_italics")), False, IIf(row("header_italics") = True, True, False))
                    ' test_font combines the three style flags with the header font name and size.
                    eGuage.header_font = test_font(bolUnderline, bolBold, bolItalics, stHtmlfontname, ihtmlfontsize)
                    eGuage.header_text = row("header_text")
                    ' value_from_SQL_query becomes the gauge's query number, and the gauge itself
                    ' runs that query.
                    eGuage.sql_query_number = row("value_from_SQL_query")
                    eGuage.header_size = row("header_size")
                    eGuage.minor_tickcount = row("minor_tickcount")
                    eGuage.major_tickcount = row("major_tickcount")
                    eGuage.min_value = row("min_value")
                    eGuage.max_value = row("max_value")
                    eGuage.number_of_decimals_shown = IIf(IsDBNull(row("number_of_decimals_shown")), 0, row("number_of_decimals_shown"))
                    ' The gauge is shown before the colour ranges and limits are set. min_value
                    ' and max_value are applied twice: as properties and again through
                    ' set_min_max_value.
                    eGuage.show_gauge()
                    eGuage.set_ranges(row("green_range_start"), row("green_range_end"), row("yellow_range_start"), row("yellow_range_end"), row("red_range_start"), row("red_range_end"))
                    eGuage.set_min_max_value(row("min_value"), row("max_value"))
                    ' The gauge fills its cell, while the other controls are anchored on all four
                    ' sides.
                    eGuage.Dock = DockStyle.Fill
                    tblpPanel.Controls.Add(eGuage, iCol_number, iRow_number)
                    eGuage.Refresh()

                Case 5 ' four pack
                    ' When this location's object_id_ column is null,
                    ' get_next_smart_slide_location supplies another location value. The cell
                    ' coordinates were already computed above.
                    If IsDBNull(row("object_id_" & iLocation)) Then
                        iLocation = get_next_smart_slide_location(row, iLocation)
                    End If
                    Dim ucFour_pack As New ucFour_pack
                    ucFour_pack.Parent = tblpPanel
                    ucFour_pack.slide_id = slide.Slide_id
                    ' The four pack takes the plain object_id column, not the location-specific
                    ' one checked above.
                    ucFour_pack.object_id = row("object_id")
                    ucFour_pack.eTouch_user = eTouch_user
                    ucFour_pack.slide_show_id = slide_show_id
                    ucFour_pack.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top
                    ' show_me runs before the control is placed at its computed cell.
                    ucFour_pack.show_me()


                    tblpPanel.Controls.Add(ucFour_pack, iCol_number, iRow_number)

                Case 6 'Three_step_indicator

                    Dim eThree_step_indicator As New ucThree_step_indicator
                    ' A null header text, font size, size or font name becomes an empty string.
                    eThree_step_indicator.header_text = IIf(IsDBNull(row("header_text")), "", row("header_text"))
                    eThree_step_indicator.font_size = IIf(IsDBNull(row("header_fontsize")), "", row("header_fontsize"))
                    eThree_step_indicator.header_size = IIf(IsDBNull(row("header_size")), "", row("header_size"))
                    ' For each style flag, null counts as False and any value not equal to False
                    ' counts as True.
                    eThree_step_indicator.header_style_bold = If(IsDBNull(row("header_bold")), False, IIf(row("header_bold") = False, False, True))
                    eThree_step_indicator.header_style_italics = If(IsDBNull(row("header_italics")), False, IIf(row("header_italics") = False, False, True))
                    eThree_step_indicator.header_style_underline = If(IsDBNull(row("header_underline")), False, IIf(row("header_underline") = False, False, True))

                    eThree_step_indicator.font_name = IIf(IsDBNull(row("header_font")), "", row("header_font"))
                    eThree_step_indicator.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top
                    ' The indicator only gets tblpPanel as its parent and is not added at a given
                    ' cell, so the panel's own layout decides where it goes.
                    eThree_step_indicator.Parent = tblpPanel
                    ' current_value is the first cell of the first row of the first table. An
                    ' empty result throws, and the indicator is skipped and logged.
                    eThree_step_indicator.current_value = objws.fensavo_get_sql_query_link_result(strCompany_id, strCompany_key, row("sql_query")).Tables(0).Rows(0)(0)

                    ' The three images load from images\Attention_three_step_indicator under the
                    ' current working directory. A missing file throws and stops the branch.
                    eThree_step_indicator.image_1 = Image.FromFile(Directory.GetCurrentDirectory & "\images\Attention_three_step_indicator\" & row("value1_path"))
                    eThree_step_indicator.image_2 = Image.FromFile(Directory.GetCurrentDirectory & "\images\Attention_three_step_indicator\" & row("value2_path"))
                    eThree_step_indicator.image_3 = Image.FromFile(Directory.GetCurrentDirectory & "\images\Attention_three_step_indicator\" & row("value3_path"))

                    eThree_step_indicator.show_three_step_control()

            End Select
            ' The dataset reference is cleared only when the branch completes. After an error the
            ' handler skips this line.
            data_set = Nothing

        Catch ex As Exception
            ' Errors are logged and not raised again, so a failing item leaves the slide to load
            ' its other cells.
            logg("Errors occurred in load_mixed_smart_slide_item, message : " & ex.Message)
        End Try
    End Sub
End Class
