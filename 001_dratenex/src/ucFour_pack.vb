''' <summary>
''' Lays out one slide of up to six sections in the tlpFour_pack grid and fills each section with a
''' grid, chart, web page, gauge, three-step indicator or PDF control. show_me fetches the record
''' chosen by object_id. Its first table carries the layout number, and each later table describes
''' one section, with the table index giving the section's position. The layout number drives
''' setup_table_layout_panel for rows and columns, get_row_from_config and get_col_from_config for
''' each section's cell, and a final column span for layouts with one wide cell. Failures are logged
''' through logg rather than raised.
''' </summary>
Public Class ucFour_pack

    ''' <summary>
    ''' Identity values supplied through the properties below; show_me reads them while it builds,
    ''' so callers set them before calling it.
    ''' </summary>
    Private iObject_id As Integer
    Private iSlide_id As Integer
    Private iConfig_no As Integer
    Private iSlide_show_id As Integer
    Private streTouch_user As String

    Private iFourpack_position_outer As Integer = 0

    ''' <summary>
    ''' InitializeComponent builds the designer controls, including tlpFour_pack, which show_me
    ''' fills and the handlers at the end listen to.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' A non-empty value switches chart and gauge sections into etouch mode and is handed on to
    ''' them; an empty string keeps gauges in Attention mode.
    ''' </summary>
    Public Property eTouch_user() As String
        Get
            eTouch_user = streTouch_user
        End Get
        Set(value As String)
            streTouch_user = value
        End Set
    End Property
    ''' <summary>
    ''' Passed to chart sections and, outside etouch mode, to gauge sections; it is also part of
    ''' each grid section's view name.
    ''' </summary>
    Public Property slide_show_id() As Integer
        Get
            slide_show_id = iSlide_show_id
        End Get
        Set(ByVal Value As Integer)
            iSlide_show_id = Value
        End Set
    End Property
    ''' <summary>
    ''' show_me reads the layout number from the fetched record rather than from this value.
    ''' </summary>
    Public Property config_no() As Integer
        Get
            config_no = iConfig_no
        End Get
        Set(value As Integer)
            iConfig_no = value
        End Set
    End Property

    ''' <summary>
    ''' Used in log messages, in grid view names and as the slide id handed to chart and gauge
    ''' sections.
    ''' </summary>
    Public Property slide_id() As Integer
        Get
            slide_id = iSlide_id
        End Get
        Set(ByVal Value As Integer)
            iSlide_id = Value
        End Set
    End Property

    ''' <summary>
    ''' Key of the four-pack record that show_me fetches.
    ''' </summary>
    Public Property object_id() As Integer
        Get
            object_id = iObject_id
        End Get
        Set(ByVal Value As Integer)
            iObject_id = Value
        End Set
    End Property

    ''' <summary>
    ''' Builds every section in one pass. Row 0 of table 0 gives config_no, and tables 1 to Count-1
    ''' each hold one section, whose index i is both its layout position and part of its control
    ''' names. Example: with config_no 41 and five tables, sections 1 to 3 fill row 0 columns 0 to
    ''' 2, and section 4 lands at row 1 column 0 and is later spanned across all three columns. An
    ''' exception ends the build where it happens and is logged, so sections added before it stay on
    ''' screen.
    ''' </summary>
    Public Sub show_me()
        Dim ds As New DataSet
        Dim i As Integer
        Dim row_to_add As Integer
        Dim column_to_add As Integer

        Try

            ' Fetches the record using the company id and key; ds_is_valid decides whether the
            ' sections are built at all.
            ds = objws.fensavo_get_single_four_pack_record(StrCompany_id, StrCompany_key, object_id)

            Dim dRow As DataRow
            If ds_is_valid(ds) Then

                Dim four_pack As New ucFour_pack
                ' The layout is set before any control is placed, so the cells addressed by column
                ' and row already exist when sections are added.
                setup_table_layout_panel(tlpFour_pack, ds.Tables(0).Rows(0)("config_no"))

                ' The loop starts at 1 because table 0 only carries the layout; a record with
                ' table 0 alone leaves the panel empty.
                For i = 1 To ds.Tables.Count - 1

                    dRow = ds.Tables(i).Rows(0)
                    ' Maps the section index to a cell, e.g. config 31 section 3 gives row 1,
                    ' column 1; positions a layout does not list fall back to row 0, column 0.
                    row_to_add = get_row_from_config(i, ds.Tables(0).Rows(0)("config_no"))
                    column_to_add = get_col_from_config(i, ds.Tables(0).Rows(0)("config_no"))

                    ' The type is compared in upper case, so "grid" and "Grid" both select the
                    ' grid case.
                    Select Case UCase(ds.Tables(i).Rows(0)("type"))
                        Case "GRID"

                            ' Each grid section is its own small layout, with a heading label in
                            ' row 0 and the grid in row 1, and that layout is placed as one
                            ' control in the section's cell.
                            Dim grid_object As New ucOverviewTable(ucOverviewTable.OVERVIEW_STANDARD, "overview")
                            Dim tblpMiniLayout As New TableLayoutPanel

                            grid_object.Name = "ucMixed_smart_grid_item"
                            tblpMiniLayout.Name = "tblpMini_layout"

                            Dim sGridFont As String = dRow("grid_font").ToString()
                            ' A null size falls back to 15 points; the heading font and
                            ' character_size below use the same default.
                            Dim iFontSize As Single = IIf(IsDBNull(dRow("grid_font_size")), 15, dRow("grid_font_size"))

                            Dim sHeaderFont As String = dRow("grid_heading_font").ToString()
                            Dim iHeaderFontSize As Single = IIf(IsDBNull(dRow("grid_heading_font_size")), 15, dRow("grid_heading_font_size"))

                            ' The fonts are built once per section and shared by every column
                            ' header, cell and the grid control itself.
                            Dim foGridFont As New Font(sGridFont, iFontSize)

                            Dim foHeaderFont As New Font(sHeaderFont, iHeaderFontSize)
                            Dim lblGridHeading As New Label
                            Dim dsGrid As New DataSet

                            tblpMiniLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))

                            ' header_percent chooses the heading row style. A non-negative number
                            ' is a fixed height in pixels, so 40 gives a 40-pixel heading and
                            ' leaves the rest to the grid. A null or non-numeric value splits the
                            ' height 20 to 80 percent.
                            If IsNumeric(dRow("header_percent")) Then
                                If dRow("header_percent") >= 0 Then
                                    tblpMiniLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, CSng(dRow("header_percent"))))
                                    ' The grid row takes the rest of the section's height.
                                    tblpMiniLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
                                Else
                                    tblpMiniLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 0)) 'use this event to make a heading very small
                                End If
                            Else
                                tblpMiniLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 20))
                                tblpMiniLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 80))
                            End If

                            tblpMiniLayout.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right


                            ' Null heading text gives an empty label, and a null heading colour
                            ' falls back to "Black" before choose_chart_color resolves it.
                            lblGridHeading.Text = IIf(IsDBNull(dRow("grid_heading_text")), "", dRow("grid_heading_text"))
                            lblGridHeading.ForeColor = choose_chart_color(IIf(IsDBNull(dRow("text_color_heading")), "Black", dRow("text_color_heading")))

                            lblGridHeading.Font = foHeaderFont
                            lblGridHeading.BackColor = Color.Transparent
                            lblGridHeading.TabStop = False
                            lblGridHeading.BorderStyle = BorderStyle.None
                            lblGridHeading.Dock = DockStyle.Fill
                            lblGridHeading.TextAlign = ContentAlignment.MiddleCenter

                            ' The backdrop is loaded only when the path is non-empty and the file
                            ' exists; a missing file is logged with the slide id, and the section
                            ' is still built without an image.
                            If IIf(IsDBNull(dRow("backdrop")), "", dRow("backdrop")) <> "" Then
                                If IO.File.Exists(dRow("backdrop")) Then
                                    tblpMiniLayout.BackgroundImage = Image.FromFile(dRow("backdrop"))
                                    tblpMiniLayout.BackgroundImageLayout = ImageLayout.Stretch
                                Else
                                    logg("File used as backdrop in slide " & slide_id & " was not available." & vbCrLf & "Path : " & dRow("backdrop").ToString)
                                End If
                            End If

                            ' Grid rows come from the query named by sql_query_link, and only
                            ' table 0 of its result is bound.
                            dsGrid = objws.fensavo_get_sql_query_link_result(StrCompany_id, StrCompany_key, dRow("sql_query_link"))
                            grid_object.gvGrid_view.Appearance.HeaderPanel.BackColor = choose_chart_color(IIf(IsDBNull(dRow("grid_header_background_color")), "Grey", dRow("grid_header_background_color")))
                            ' Gives each grid section its own view name from company, slide show,
                            ' slide and section index, e.g. company 7, show 3, slide 12, section 2
                            ' gives "Attention_7_3_12_2". View and function_name are set before
                            ' the data source is bound and the settings are restored.
                            grid_object.view = "Attention_" & StrCompany_id & "_" & slide_show_id & "_" & slide_id & "_" & i
                            grid_object.data_source = Nothing
                            grid_object.function_name = "Attention"
                            grid_object.data_source = dsGrid.Tables(0)
                            ' The font loop below runs after binding and restoring, so it reaches
                            ' the columns that exist once both steps are done.
                            grid_object.restore_xml_settings(True)

                            Dim cols As DevExpress.XtraGrid.Views.Base.ColumnView
                            cols = grid_object.gcGrid_control.MainView
                            For Each col As DevExpress.XtraGrid.Columns.GridColumn In cols.Columns
                                col.AppearanceCell.Font = foGridFont
                                col.AppearanceHeader.Font = foGridFont
                            Next

                            ' The translation table is loaded before the grid translates its
                            ' captions.
                            tlTable.load_translation()
                            grid_object.translate()
                            grid_object.gcGrid_control.Font = foGridFont
                            ' Uses the same null default of 15 as the grid font size above.
                            grid_object.character_size = IIf(IsDBNull(dRow("grid_font_size")), 15, dRow("grid_font_size"))

                            grid_object.gvGrid_view.OptionsView.EnableAppearanceOddRow = True

                            ' Odd and even rows alternate between grid_color1 and grid_color2, and
                            ' the text takes text_color_grid.
                            grid_object.gvGrid_view.Appearance.OddRow.BackColor = choose_chart_color(dRow("grid_color1"))

                            grid_object.gvGrid_view.OptionsView.EnableAppearanceEvenRow = True
                            grid_object.gvGrid_view.Appearance.EvenRow.BackColor = choose_chart_color(dRow("grid_color2"))

                            grid_object.gvGrid_view.Appearance.Row.ForeColor = choose_chart_color(dRow("text_color_grid"))

                            grid_object.Parent = tblpMiniLayout
                            grid_object.Location = New Point(0, 0)
                            grid_object.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                            ' The heading goes to column 0 row 0 and the grid to column 0 row 1 of
                            ' the small layout; Controls.Add takes the column before the row.
                            tblpMiniLayout.Controls.Add(lblGridHeading, 0, 0)
                            tblpMiniLayout.Controls.Add(grid_object, 0, 1)
                            tblpMiniLayout.Dock = DockStyle.Fill

                            ' The column comes before the row here too, matching the column_to_add
                            ' and row_to_add pair computed above.
                            tlpFour_pack.Controls.Add(tblpMiniLayout, column_to_add, row_to_add)

                            ' Hides the row indicator and all focus and selection highlighting, so
                            ' the grid reads as a static display.
                            grid_object.gvGrid_view.OptionsView.ShowIndicator = False
                            grid_object.gvGrid_view.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
                            grid_object.gvGrid_view.OptionsSelection.EnableAppearanceFocusedCell = False
                            grid_object.gvGrid_view.OptionsSelection.EnableAppearanceFocusedRow = False
                            grid_object.gvGrid_view.OptionsSelection.EnableAppearanceHideSelection = False
                            tlpFour_pack.Refresh()

                        Case "CHART"
                            Dim oSmart_chart As New ucSmart_chart
                            Dim dsChart As New DataSet
                            ' The first table of the query result becomes the chart's data source
                            ' below.
                            dsChart = objws.fensavo_get_sql_query_link_result(StrCompany_id, StrCompany_key, dRow("sql_query_link"))

                            ' Only a non-empty eTouch_user switches the chart to etouch; otherwise
                            ' ApplicationUsingMe keeps the value the chart starts with.
                            If eTouch_user <> "" Then
                                oSmart_chart.ApplicationUsingMe = "etouch"
                            End If
                            oSmart_chart.config_available = False
                            oSmart_chart.eTouch_slide_id = slide_id
                            oSmart_chart.AttentionSlideShowID = slide_show_id
                            oSmart_chart.AttentionSlideID = slide_id
                            oSmart_chart.eTouch_user = eTouch_user
                            ' Chart sections get position 0, whereas gauges below receive their
                            ' section index.
                            oSmart_chart.chart_position = 0


                            oSmart_chart.ds_source_graph = Nothing
                            oSmart_chart.ds_source_graph = dsChart.Tables(0)

                            ' The chart is parented to the panel and then added at its computed
                            ' cell; docking fill makes it cover that cell.
                            oSmart_chart.Parent = tlpFour_pack
                            oSmart_chart.ChartTitle = IIf(IsDBNull(dRow("graph_heading")), "", dRow("graph_heading"))
                            tlpFour_pack.Controls.Add(oSmart_chart, column_to_add, row_to_add)
                            oSmart_chart.Location = New Point(0, 0)
                            oSmart_chart.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                            oSmart_chart.Dock = DockStyle.Fill
                            oSmart_chart.Refresh()

                        Case "WEB"
                            ' These header columns are read without null checks, so a null in any
                            ' of them raises a cast error that ends show_me through the outer
                            ' Catch.
                            Dim sHeaderFont As String = dRow("header_font")
                            Dim iHeaderFontSize As Integer = dRow("header_fontsize")
                            Dim iHeaderheight As Integer = dRow("header_size")
                            Dim foHeaderFont As New Font(sHeaderFont, iHeaderFontSize)

                            Dim web_page As New ucWeb_page(dRow("web_adress").ToString, dRow("header_size"), dRow("header_text"), foHeaderFont)

                            tlpFour_pack.Controls.Add(web_page, column_to_add, row_to_add)
                            web_page.Dock = DockStyle.Fill
                            web_page.Refresh()

                        Case "GAUGE"

                            Dim sHeaderFont As String = dRow("header_font")
                            Dim iheaderFontSize As Integer = dRow("header_fontsize")
                            Dim iheaderFontSize_cut As Integer = Convert.ToInt32(dRow("header_size"))
                            Dim foHeaderFont As New Font(sHeaderFont, iheaderFontSize)
                            foHeaderFont.Dispose()
                            Dim a_gauge As New ucGauge
                            ' A non-empty eTouch_user selects etouch mode with the etouch slide
                            ' id; otherwise the gauge runs in Attention mode with both slide and
                            ' slide-show ids and an empty user.
                            If eTouch_user <> "" Then
                                a_gauge.application_using_me = "etouch"
                                a_gauge.etouch_user = eTouch_user
                                a_gauge.eTouch_slide_id = slide_id
                            Else

                                a_gauge.application_using_me = "Attention"
                                a_gauge.etouch_user = ""
                                a_gauge.attention_slide_id = slide_id
                                a_gauge.attention_slide_show_id = slide_show_id

                            End If

                            ' Both position properties take the section index i.
                            a_gauge.gauge_pos = i
                            a_gauge.four_pack_position = i

                            ' A failure while loading stored gauge settings is logged, and the
                            ' gauge is still built from the row values that follow.
                            Try
                                a_gauge.is_digital = IIf(IsDBNull(dRow("is_digital")), False, dRow("is_digital"))
                                a_gauge.load_gauge_settings()

                            Catch ex As Exception
                                logg("Failed loading layout for gauges, message : " & ex.Message)
                            End Try
                            ' The decimals column becomes a .NET fixed-point format: 2 gives
                            ' "{0:F2}", so a tick shows 12.50, and a null gives "{0:F0}".
                            a_gauge.CircularGauge1.Scales(0).MajorTickmark.FormatString = "{0:F" & IIf(IsDBNull(dRow("number_of_decimals_shown")), "0", dRow("number_of_decimals_shown")) & "}"
                            a_gauge.CircularGauge1.Scales(0).MajorTickmark.AllowTickOverlap = True
                            a_gauge.CircularGauge1.Scales(0).MajorTickmark.ShapeType = CType(9, DevExpress.XtraGauges.Core.Model.TickmarkShapeType)
                            a_gauge.CircularGauge1.Scales(0).MinorTickmark.ShapeType = CType(12, DevExpress.XtraGauges.Core.Model.TickmarkShapeType)

                            ' A header flag is on only when it is non-null and equal to True; null
                            ' means off.
                            Dim bold As Boolean = If(IsDBNull(dRow("header_bold")), False, IIf(dRow("header_bold") = True, True, False))
                            Dim underline As Boolean = If(IsDBNull(dRow("header_underline")), False, IIf(dRow("header_underline") = True, True, False))
                            Dim italics As Boolean = If(IsDBNull(dRow("header_italics")), False, IIf(dRow("header_italics") = True, True, False))

                            ' test_font combines the three style flags with the header font name
                            ' and size.
                            a_gauge.header_font = test_font(underline, bold, italics, sHeaderFont, iheaderFontSize)
                            a_gauge.header_text = dRow("header_text")
                            a_gauge.sql_query_number = dRow("value_from_SQL_query")
                            a_gauge.min_value = dRow("min_value")
                            a_gauge.max_value = dRow("max_value")
                            a_gauge.header_size = dRow("header_size")
                            a_gauge.minor_tickcount = dRow("minor_tickcount")
                            a_gauge.major_tickcount = dRow("major_tickcount")

                            ' Ranges and limits are applied before the gauge is placed in its cell
                            ' and shown.
                            a_gauge.set_ranges(dRow("green_range_start"), dRow("green_range_end"), dRow("yellow_range_start"), dRow("yellow_range_end"), dRow("red_range_start"), dRow("red_range_end"))
                            a_gauge.set_min_max_value(dRow("min_value"), dRow("max_value"))

                            tlpFour_pack.Controls.Add(a_gauge, column_to_add, row_to_add)
                            a_gauge.show_gauge()

                            a_gauge.Refresh()

                        Case "3_STEP"
                            Dim oSmart_three_step As New ucThree_step_indicator

                            ' Null header values fall back to an empty string, and the style flags
                            ' fall back to False.
                            oSmart_three_step.header_text = IIf(IsDBNull(dRow("header_text")), "", dRow("header_text"))
                            oSmart_three_step.font_size = IIf(IsDBNull(dRow("header_fontsize")), "", dRow("header_fontsize"))
                            oSmart_three_step.header_size = IIf(IsDBNull(dRow("header_size")), "", dRow("header_size"))
                            oSmart_three_step.header_style_bold = If(IsDBNull(dRow("header_bold")), False, IIf(dRow("header_bold") = False, False, True))
                            oSmart_three_step.header_style_italics = If(IsDBNull(dRow("header_italics")), False, IIf(dRow("header_italics") = False, False, True))
                            oSmart_three_step.header_style_underline = If(IsDBNull(dRow("header_underline")), False, IIf(dRow("header_underline") = False, False, True))
                            oSmart_three_step.font_name = IIf(IsDBNull(dRow("header_font")), "", dRow("header_font"))
                            oSmart_three_step.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                            ' The current value is the first cell of the first row of the first
                            ' table returned by the query in sql_query; an empty result raises an
                            ' error that the outer Catch logs.
                            oSmart_three_step.current_value = objws.fensavo_get_sql_query_link_result(StrCompany_id, StrCompany_key, dRow("sql_query")).Tables(0).Rows(0).Item(0)
                            ' The images come from images\Attention_three_step_indicator under the
                            ' process's current working directory, so they depend on where the
                            ' program is started; a missing file makes Image.FromFile throw and
                            ' stops the build.
                            oSmart_three_step.image_1 = Image.FromFile(System.IO.Directory.GetCurrentDirectory & "\images\Attention_three_step_indicator\" & dRow("value1_path"))
                            oSmart_three_step.image_2 = Image.FromFile(System.IO.Directory.GetCurrentDirectory & "\images\Attention_three_step_indicator\" & dRow("value2_path"))
                            oSmart_three_step.image_3 = Image.FromFile(System.IO.Directory.GetCurrentDirectory & "\images\Attention_three_step_indicator\" & dRow("value3_path"))

                            ' The control is built before it is added to its cell.
                            oSmart_three_step.show_three_step_control()
                            tlpFour_pack.Controls.Add(oSmart_three_step, column_to_add, row_to_add)

                        Case "PDF"

                            Dim oPDF As New ucPDF


                            ' Null values fall back to 15 for the font size, -1 for DB_file_ID and
                            ' 0 for header_size; the style flags follow the same rule as the gauge
                            ' header.
                            oPDF.object_id = dRow("object_id")
                            ' The section index in the name keeps two PDF sections on one slide
                            ' distinct.
                            oPDF.Name = "ucPDF_" & i.ToString
                            oPDF.header = IIf(IsDBNull(dRow("header_text")), "", dRow("header_text"))
                            oPDF.header_bold = If(IsDBNull(dRow("header_bold")), False, IIf(dRow("header_bold") = True, True, False))
                            oPDF.header_italics = If(IsDBNull(dRow("header_italics")), False, IIf(dRow("header_italics") = True, True, False))
                            oPDF.header_underline = If(IsDBNull(dRow("header_underline")), False, IIf(dRow("header_underline") = True, True, False))
                            oPDF.header_fontsize = IIf(IsDBNull(dRow("header_fontsize")), 15, dRow("header_fontsize"))
                            oPDF.DB_file_ID = CInt(IIf(IsDBNull(dRow("db_file_ID")), -1, dRow("db_file_ID")))
                            oPDF.header_size = CInt(IIf(IsDBNull(dRow("header_size")), 0, dRow("header_size")))
                            With oPDF
                                .show_me()
                                .Dock = DockStyle.Fill
                            End With

                            ' A WinForms control has one parent, so setting Parent to tlpFour_pack
                            ' moves the viewer out of Me.Controls; the cell Add below then fixes
                            ' its position.
                            Me.Controls.Add(oPDF)
                            oPDF.Parent = tlpFour_pack 'set the Parent property
                            tlpFour_pack.Controls.Add(oPDF, column_to_add, row_to_add)

                            oPDF.BringToFront()
                            oPDF.Refresh()
                        ' Unknown section types end up here and leave their cell empty.
                        Case Else

                    End Select
                Next
            Else
                ' An unusable record is logged with the slide id, and no sections are built.
                logg("Invalid FourPack-slide defined, " & slide_id)
            End If
            ' After all sections are placed, layouts with a wide cell stretch that cell's control
            ' across the row. Layout 3 widens the bottom-left section over two columns, 31 the
            ' top-left one, 41 the bottom-left over three and 42 the top-left over three. If that
            ' cell is empty, GetControlFromPosition returns Nothing and SetColumnSpan throws,
            ' which the outer Catch logs.
            Select Case ds.Tables(0).Rows(0)("config_no")
                Case 3

                    Dim c = tlpFour_pack.GetControlFromPosition(0, 1)
                    tlpFour_pack.SetColumnSpan(c, 2)
                Case 31

                    Dim c = tlpFour_pack.GetControlFromPosition(0, 0)
                    tlpFour_pack.SetColumnSpan(c, 2)
                ' Layout 32 is three equal cells in one row, so nothing is spanned.
                Case 32

                Case 41
                    Dim c = tlpFour_pack.GetControlFromPosition(0, 1)
                    tlpFour_pack.SetColumnSpan(c, 3)
                Case 42
                    Dim c = tlpFour_pack.GetControlFromPosition(0, 0)
                    tlpFour_pack.SetColumnSpan(c, 3)
            End Select

        Catch ex As Exception
            logg("Errors occurred in ucFour_pack, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Inverse of get_row_from_config and get_col_from_config: it turns a cell back into a 1-based
    ''' section position for layouts 1 to 42, e.g. layout 42 row 1 column 2 gives 4. Any other
    ''' layout, or a cell the layout does not list, falls through to 0.
    ''' </summary>
    Private Function get_four_pack_position_from_config(ByVal config_no As Integer, ByVal iRow As Integer, ByVal iCol As Integer) As Integer
        Select Case config_no
            Case 1
                Return 1
            Case 2
                Select Case iCol
                    Case 0
                        Return 1
                    Case 1
                        Return 2
                End Select
            Case 21
                Select Case iRow
                    Case 0
                        Return 1
                    Case 1
                        Return 2
                End Select
            ' Layout 3 has two cells on the top row and one on the bottom row for any column,
            ' matching the span that show_me applies there.
            Case 3
                Select Case iRow
                    Case 0
                        If iCol = 0 Then
                            Return 1
                        Else
                            Return 2
                        End If
                    Case 1
                        Return 3
                End Select

            Case 31
                Select Case iRow
                    Case 0
                        Return 1
                    Case 1
                        If iCol = 0 Then
                            Return 2
                        Else
                            Return 3
                        End If
                End Select
            Case 32
                Select Case iCol
                    Case 0
                        Return 1
                    Case 1
                        Return 2
                    Case 2
                        Return 3
                End Select

            Case 4
                Select Case iRow
                    Case 0
                        If iCol = 0 Then
                            Return 1
                        Else
                            Return 2
                        End If
                    Case 1
                        If iCol = 0 Then
                            Return 3
                        Else
                            Return 4
                        End If
                End Select

            Case 41
                Select Case iRow
                    Case 0
                        If iCol = 0 Then
                            Return 1
                        ElseIf iCol = 1 Then
                            Return 2
                        ElseIf iCol = 2 Then
                            Return 3
                        End If
                    Case 1
                        Return 4
                End Select
            Case 42
                Select Case iRow
                    Case 0
                        Return 1
                    Case 1
                        If iCol = 0 Then
                            Return 2
                        ElseIf iCol = 1 Then
                            Return 3
                        ElseIf iCol = 2 Then
                            Return 4
                        End If
                End Select
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Sets the row and column counts for a layout number. Layouts 4, 41 and 42 replace both row
    ''' and column styles, 21 only the row styles, and 2, 3, 31 and 32 only the column styles.
    ''' Layouts 1, 5, 51, 52, 53 and 6 set counts only and keep any styles already on the panel.
    ''' Unknown numbers give a single cell.
    ''' </summary>
    Private Sub setup_table_layout_panel(ByRef tblpPanel As TableLayoutPanel, ByVal section_count As Integer)

        Try
            With tblpPanel
                ' section_count receives the layout number from show_me, not a count of sections.
                Select Case section_count
                    Case 1
                        .RowCount = 1
                        .ColumnCount = 1
                    Case 2
                        .RowCount = 1
                        .ColumnCount = 2

                        ' Clearing first leaves one style per column instead of adding to styles
                        ' already present.
                        .ColumnStyles.Clear()
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
                    Case 21
                        .RowCount = 2
                        .ColumnCount = 1


                        .RowStyles.Clear()
                        .RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
                        .RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
                    Case 3
                        .RowCount = 2
                        .ColumnCount = 2

                        .ColumnStyles.Clear()
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))

                    Case 31

                        .RowCount = 2
                        .ColumnCount = 2

                        .ColumnStyles.Clear()
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
                    Case 32

                        .RowCount = 1
                        .ColumnCount = 3

                        .ColumnStyles.Clear()
                        ' Three columns of 33 percent each.
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33.0!))
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33.0!))
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33.0!))

                    Case 4


                        .RowCount = 2
                        .ColumnCount = 2

                        .ColumnStyles.Clear()
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))

                        .RowStyles.Clear()
                        .RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
                        .RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))

                    Case 41


                        .RowCount = 2
                        .ColumnCount = 3


                        .ColumnStyles.Clear()
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33.0!))
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33.0!))
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33.0!))

                        .RowStyles.Clear()
                        .RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
                        .RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))

                    Case 42


                        .RowCount = 2
                        .ColumnCount = 3


                        .ColumnStyles.Clear()
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33.0!))
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33.0!))
                        .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33.0!))

                        .RowStyles.Clear()
                        .RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
                        .RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))

                    Case 5
                        .RowCount = 2
                        .ColumnCount = 3

                    Case 51
                        .RowCount = 2
                        .ColumnCount = 3

                    Case 52
                        .RowCount = 2
                        .ColumnCount = 3

                    Case 53
                        .RowCount = 2
                        .ColumnCount = 3

                    Case 6
                        .RowCount = 2
                        .ColumnCount = 3
                    ' A single cell fits the row 0, column 0 fallback of get_row_from_config and
                    ' get_col_from_config for unlisted layouts.
                    Case Else
                        .RowCount = 1
                        .ColumnCount = 1
                End Select

            End With
        Catch ex As Exception
            logg("Errors occurred in setup_table_layout_panel, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Maps a 1-based section position to its row for a layout number. Sections fill row 0 first
    ''' and then row 1, except in layouts 31 and 42, where only section 1 is on row 0 as the single
    ''' wide section. Positions or layouts not listed fall through to row 0.
    ''' </summary>
    Public Function get_row_from_config(ByVal iLocation As Integer, ByVal iChart_config_no As Integer) As Integer
        Try


            Select Case iChart_config_no
                Case 1
                    Select Case iLocation
                        Case 1
                            Return 0

                    End Select
                Case 2
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0

                    End Select

                Case 21
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                    End Select
                Case 3
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 1
                    End Select
                Case 31
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 1
                    End Select
                Case 32
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 0
                    End Select

                Case 4
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 1
                        Case 4
                            Return 1
                    End Select
                Case 41
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 0
                        Case 4
                            Return 1
                    End Select
                Case 42
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 1
                        Case 4
                            Return 1
                    End Select
                ' Layouts 5 and 51 put two sections on row 0 and three on row 1; 52 and 53 put
                ' three on row 0 and two on row 1.
                Case 5
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 1
                        Case 4
                            Return 1
                        Case 5
                            Return 1
                    End Select
                Case 51
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 1
                        Case 4
                            Return 1
                        Case 5
                            Return 1
                    End Select
                Case 52
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 0
                        Case 4
                            Return 1
                        Case 5
                            Return 1
                    End Select
                Case 53
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 0
                        Case 4
                            Return 1
                        Case 5
                            Return 1
                    End Select
                Case 6
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 0
                        Case 4
                            Return 1
                        Case 5
                            Return 1
                        Case 6
                            Return 1
                    End Select
            End Select
        Catch ex As Exception
            logg("Errors occurred in ucFourPack, get_row_from_config, message : " & ex.Message)
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Column counterpart of get_row_from_config: each layout numbers its cells left to right
    ''' within each row, so layout 4 section 3 gives column 0 and section 4 gives column 1. Unlisted
    ''' combinations fall through to column 0, which together with row 0 puts them in the top-left
    ''' cell.
    ''' </summary>
    Private Function get_col_from_config(ByVal ilocation As Integer, ByVal iChart_config_no As Integer) As Integer
        Try


            Select Case iChart_config_no

                Case 1
                    Select Case ilocation
                        Case 1
                            Return 0

                    End Select

                Case 2
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                    End Select
                Case 21
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                    End Select

                Case 3
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 0
                    End Select
                Case 31
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 1
                    End Select
                Case 32
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 2
                    End Select

                Case 4
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 0
                        Case 4
                            Return 1
                    End Select

                Case 41
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 2
                        Case 4
                            Return 0
                    End Select
                Case 42
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 1
                        Case 4
                            Return 2
                    End Select

                Case 5
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 0
                        Case 4
                            Return 1
                        Case 5
                            Return 2
                    End Select


                ' Layout 51 puts section 2 in column 2, so row 0 holds sections 1 and 2 at columns
                ' 0 and 2 with column 1 left free.
                Case 51
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 2
                        Case 3
                            Return 0
                        Case 4
                            Return 1
                        Case 5
                            Return 2
                    End Select

                Case 52
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 2
                        Case 4
                            Return 0
                        Case 5
                            Return 1
                    End Select

                ' Layout 53 places its sections in the same cells as 52.
                Case 53
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 2
                        Case 4
                            Return 0
                        Case 5
                            Return 1
                    End Select
                Case 6
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 2
                        Case 4
                            Return 0
                        Case 5
                            Return 1
                        Case 6
                            Return 2
                    End Select
            End Select
        Catch ex As Exception
            logg("Errors occurred in ucFourPack, get_col_from_config, message : " & ex.Message)
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Handles the panel's Click event with an empty body, so a click runs no code here.
    ''' </summary>
    Private Sub tlpFour_pack_Click(sender As Object, e As EventArgs) Handles tlpFour_pack.Click

    End Sub

    ''' <summary>
    ''' Handles the panel's Paint event with an empty body, leaving drawing to the panel itself.
    ''' </summary>
    Private Sub tlpFour_pack_Paint(sender As Object, e As PaintEventArgs) Handles tlpFour_pack.Paint

    End Sub
End Class
