' Builds one dashboard object viewer from a database row. initialize copies the row's columns into
' the form's fields, then sets the status-view mode, border, colors and header label. It then
' picks a tab page and, for most types, a hosted control, according to the object type string. For
' control-hosting types it creates a user control, hands it the stored layouts, query and styling,
' and wires its events back to this form's mouse, settings, save, position and removal handlers.
' The fields filled at the top are read by every later branch, so the column copy must run first;
' apply_layout and apply_forced_layout run last, once any hosted control exists.
Partial Public Class frmDashboard_object_viewer
    Inherits DevExpress.XtraEditors.XtraForm
    Implements IDashboardObject, IDashboardObjectTextScaling, IDashboardStatusViewClient

    ''' <summary>
    ''' Sets up the viewer for the object described by row, shown to user on the dashboard named
    ''' dashboard_name with id dashboard_id. edit_mode, together with whether user owns the row,
    ''' decides which editing panels stay visible. Any exception from the set-up steps is caught by
    ''' the outer Catch and logged, so the method always returns normally, possibly with the form
    ''' only partly configured.
    ''' </summary>
    Sub initialize(row As DataRow, user As String, edit_mode As Boolean, dashboard_name As String, dashboard_id As Integer)
        Try
            strDashboard_name = dashboard_name
            Dim new_use_dashboard_status_view_client As Boolean = False
            Dim new_dashboard_object_refresh_rate As Integer = 0
            'need these values as strings to fail gracefully if null
            Try
                ' IIf evaluates both branches, so the column is read even when it is null;
                ' IsDBNull only chooses between the fallback and the value, which is then
                ' converted on assignment. All copies share one Try, so a missing column or a
                ' failed conversion stops the copy at that column. Every later field then keeps
                ' the value it had before, and the empty Catch hides the failure.
                strOwner = IIf(IsDBNull(row.Item("username")), "", row.Item("username"))
                intRecord_no = IIf(IsDBNull(row.Item("record_no")), "", row.Item("record_no"))
                strName = IIf(IsDBNull(row.Item("name")), "", row.Item("name"))
                strDescription = IIf(IsDBNull(row.Item("description")), "", row.Item("description"))
                strType = IIf(IsDBNull(row.Item("object_type")), "", row.Item("object_type"))
                ' Unlike the other columns, a null sql_id leaves intSql_id untouched rather than
                ' setting a fallback.
                If Not IsDBNull(row.Item("sql_id")) Then intSql_id = row.Item("sql_id")
                ' A null refresh rate becomes -1 and is handed to RealUpdateFrequency further
                ' down.
                new_dashboard_object_refresh_rate = IIf(IsDBNull(row.Item("update_frequency")), -1, row.Item("update_frequency"))
                strXmlLayout1 = IIf(IsDBNull(row.Item("layout_1")), "", row.Item("layout_1"))
                strXmlLayout2 = IIf(IsDBNull(row.Item("layout_2")), "", row.Item("layout_2"))
                ' -1 stands for a null quick_report column; the quick_report branch passes this
                ' value to the report-settings web call as the record number.
                intQuick_report = IIf(IsDBNull(row.Item("quick_report")), -1, row.Item("quick_report"))
                bolHeader_text_active = IIf(IsDBNull(row.Item("header_text_active")), False, row.Item("header_text_active"))
                ' The font name and size fallbacks matter because both values feed the header
                ' label font below. There, the size is multiplied by header_text_scale_factor.
                header_text_font = IIf(IsDBNull(row.Item("header_text_font")), "Arial", row.Item("header_text_font"))
                header_text_size = IIf(IsDBNull(row.Item("header_text_size")), 5, row.Item("header_text_size"))
                strHeader_text = IIf(IsDBNull(row.Item("header_text")), "", row.Item("header_text"))
                bolBorderless = IIf(IsDBNull(row.Item("borderless")), False, row.Item("borderless"))
                ' Colors are stored as names and resolved later with Color.FromName. A null column
                ' therefore becomes the name WhiteSmoke rather than a Color value.
                background_color = IIf(IsDBNull(row.Item("background_color")), "WhiteSmoke", row.Item("background_color"))
                header_text_color = IIf(IsDBNull(row.Item("header_text_color")), "Black", row.Item("header_text_color"))
                machine_id = IIf(IsDBNull(row.Item("machine_id")), "", row.Item("machine_id"))
                intProcess_link = IIf(IsDBNull(row.Item("process_link")), -1, row.Item("process_link"))
                intImage_record_link = IIf(IsDBNull(row.Item("image_record_link")), -1, row.Item("image_record_link"))
                strExternalSourceFieldName = IIf(IsDBNull(row.Item("external_source_field_name")), "", row.Item("external_source_field_name"))
                strStartFeature = IIf(IsDBNull(row.Item("start_feature")), "", row.Item("start_feature"))
                ' This flag only takes effect in the Case Else branch of the type switch below.
                new_use_dashboard_status_view_client = IIf(IsDBNull(row.Item("use_status_view_client_data")), False, row.Item("use_status_view_client_data"))
                strColorWhenNoProduction = IIf(IsDBNull(row.Item("color_when_no_production")), "", row.Item("color_when_no_production"))
            Catch ex As Exception

            End Try

            ' Decides whether the object uses the dashboard status view client. For the first
            ' group of types the property is left as it already was. overview and split_text
            ' always use it. Every other type follows the row; for example, a grid row with
            ' use_status_view_client_data true sets it True.
            Select Case strType
                Case "quick_report", "opc_counter", "opc_gauge", "moving_text", "machine_status_image", "image_from_sql", "image", "pdf_viewer"

                Case "overview", "split_text"
                    Me.UseDashboardStatusViewClient = True

                Case Else
                    Me.UseDashboardStatusViewClient = new_use_dashboard_status_view_client

            End Select

            ' The base update_frequency is fixed at 5 whatever the row says. The row's own rate,
            ' or -1 when it was null, goes to RealUpdateFrequency.
            Me.update_frequency = 5
            Me.RealUpdateFrequency = new_dashboard_object_refresh_rate
            If bolBorderless Then
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Else
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            End If
            ' Runs before the type branches, several of which pass strSql_query and
            ' strSql_datasource into their hosted control.
            load_sql_querry()
            ttTranslate_table.load_translation()
            modChart.chart_color()

            strUsername = user
            bolEdit_mode = edit_mode
            ' bolCreator is True only when the logged-in user string equals the row's username. It
            ' is passed to the multiobject and own_value controls.
            bolCreator = strUsername = strOwner
            intDashboard_id = dashboard_id

            ' The type table is rebuilt and then searched linearly for an entry whose type matches
            ' strType exactly.
            frmDashboard_object_adder.initialize_dashboard_types()

            ' The loop stops at the first match. If no entry matches, strType_translated keeps
            ' whatever value it already had.
            For Each strKey As String In frmDashboard_object_adder.lstDashboardTypes.Keys
                Dim dtype As frmDashboard_object_adder.DashboardType = frmDashboard_object_adder.lstDashboardTypes.Item(strKey)
                If dtype.type.Equals(strType) Then
                    strType_translated = dtype.translation
                    Exit For
                End If
            Next

            strTitle = tlFensavo.Tl(45) & " " & strType_translated & " - " & strName

            ' Nothing gives the empty Color, whose alpha is 0. background stays that way when
            ' background_color is empty, which makes the gauge branch skip its recoloring.
            Dim background As Color = Nothing
            Try
                ' Color.FromName does not throw on an unknown name; it returns a color with ARGB
                ' 0. If the form refuses such a color as BackColor, the Catch below falls back to
                ' WhiteSmoke.
                If background_color <> "" Then
                    BackColor = Color.FromName(background_color)
                    background = Color.FromName(background_color)
                Else
                    ' With no stored name, the current BackColor's name is written back into
                    ' background_color so the hosted controls receive it. A non-named BackColor
                    ' leaves background_color empty.
                    If BackColor.IsNamedColor Then
                        If BackColor.Name <> "" Then
                            background_color = BackColor.Name
                        Else
                            background_color = "WhiteSmoke"
                        End If
                    End If

                End If
            Catch ex As Exception
                BackColor = Color.WhiteSmoke
            End Try
            lblHeader_text.Text = Me.strHeader_text
            ' The point size is the stored size times the scale factor; for example, 5 × 1.6 gives
            ' an 8 pt font. CSng is needed because the Font constructor takes a Single.
            lblHeader_text.Font = New Font(Me.header_text_font, CSng(Me.header_text_size * Me.header_text_scale_factor))

            ' The header panel is hidden when the header is switched off. own_value hides it as
            ' well, because that type receives the header text, font, size and color in its own
            ' control further down.
            If bolHeader_text_active = False Or strType = "own_value" Then
                scObject_viewer.Panel1Collapsed = True
            End If

            Try
                ' If setting the stored color name throws, the header text falls back to black.
                lblHeader_text.ForeColor = Color.FromName(header_text_color)
            Catch ex As Exception
                lblHeader_text.ForeColor = Color.Black
            End Try

            ' A form that is not top-level can be placed inside another control, which is how the
            ' viewer sits on a dashboard.
            Me.TopLevel = False
            ' With tab headers hidden, the user cannot switch pages, so the page chosen by type
            ' below is the only one shown.
            tabObject_viewer.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False
            If strType = "graph" Then
                tabObject_viewer.SelectedTabPage = tabpGraph
            ElseIf strType = "grid" Then
                tabObject_viewer.SelectedTabPage = tabpGrid
                ' Column moving is switched off and column widths are left fixed, so the grid
                ' keeps the layout held by the layout handler.
                gvGrid.OptionsCustomization.AllowColumnMoving = False
                gvGrid.OptionsBehavior.KeepFocusedRowOnUpdate = True
                gvGrid.OptionsBehavior.KeepGroupExpandedOnSorting = True
                gvGrid.OptionsView.ColumnAutoWidth = False
                ' Grid layouts are stored per owner under "dashboard_" plus the object name. For
                ' example, an object named "Orders" uses "dashboard_Orders".
                lhLayout_handler = New Layout_Handler(gcGrid)
                lhLayout_handler.Owner = strUsername
                lhLayout_handler.function_name = "dashboard_" & strName
                lhLayout_handler.custom_overview_menu_name = "table"
                lhLayout_handler.is_dashboard_object = True
                ' Grids and overviews open their timed settings when the mouse is released; the
                ' branches that don't set this flag leave it unchanged.
                bolOpen_timed_settings_on_mouse_realese = True

            ElseIf strType = "grid_multiline" Then
                tabObject_viewer.SelectedTabPage = tabpGrid
                gvGrid.OptionsCustomization.AllowColumnMoving = False
                gvGrid.OptionsBehavior.KeepFocusedRowOnUpdate = True
                gvGrid.OptionsBehavior.KeepGroupExpandedOnSorting = True
                gvGrid.OptionsView.ColumnAutoWidth = False
                lhLayout_handler = New Layout_Handler(gcGrid)
                lhLayout_handler.Owner = strUsername
                ' The multiline grid uses its own prefix, so "Orders" is stored as
                ' "dashboard_multiline_Orders" and does not share a layout with a plain grid of
                ' the same name.
                lhLayout_handler.function_name = "dashboard_multiline_" & strName
                lhLayout_handler.custom_overview_menu_name = "table"
                lhLayout_handler.is_dashboard_object = True
                bolOpen_timed_settings_on_mouse_realese = True

            ElseIf strType = "gauge" Or strType = "counter" Or strType = "opc_gauge" Or strType = "opc_counter" Then
                ' Gauges and counters, OPC or not, all use a new ucGauge placed on the gauge page.
                tabObject_viewer.SelectedTabPage = tabpGauge

                ucGauge = New ucGauge
                tabpGauge.Controls.Add(ucGauge)
                ucGauge.Dock = DockStyle.Fill
                ' The gauge, its container, the form and both split panels are recolored only when
                ' background resolved to a color with nonzero alpha. An empty or unknown name
                ' leaves the gauge's own colors in place.
                If background.A <> 0 Then
                    ucGauge.gauge.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
                    ucGauge.gauge.BackColor = background
                    ucGauge.BackColor = background
                    ucGauge.tlpGauge.BackColor = background
                    Me.BackColor = background
                    Me.scObject_viewer.BackColor = background
                    Me.scObject_viewer.Panel1.BackColor = background
                    Me.scObject_viewer.Panel2.BackColor = background
                End If
                'make sure to use all space of gauge
                ucGauge.gcDigital.Dock = DockStyle.Fill

                'set background for counter, should equal estimated total (same color as digital background)
                If strType = "counter" Or strType = "opc_counter" Then
                    ' For counters this runs after the block above, so the digital gauge's
                    ' background overrides the stored color on ucGauge and tlpGauge. The form and
                    ' split panels keep the stored color.
                    ucGauge.BackColor = ucGauge.gcDigital.BackColor
                    ucGauge.tlpGauge.BackColor = ucGauge.gcDigital.BackColor
                End If

                ucGauge.Padding = New Padding(0, 0, 0, 0)
                ucGauge.Margin = New Padding(0, 0, 0, 0)
                ucGauge.gcDigital.Padding = New Padding(0, 0, 0, 0)
                ucGauge.gcDigital.LayoutPadding = New DevExpress.XtraGauges.Core.Base.Thickness(0)
                ucGauge.gcDigital.Margin = New Padding(0, 0, 0, 0)
                ' The gauge is shown with a zero value first. Its range, tick counts and decimals
                ' are then copied into this form's fields, so these reads must follow the call.
                ucGauge.show_gauge_dashboard(0, Nothing)
                With ucGauge
                    intMin_value = .min_value
                    intMax_value = .max_value
                    intMinor_tick_count = .minor_tickcount
                    intMajor_tick_count = .major_tickcount
                    intDecimals_shown = .number_of_decimals_shown
                End With

            ElseIf strType = "website" Then
                tabObject_viewer.SelectedTabPage = tabpWebsite

                ' The browser gets its own context menu with a single item whose text comes from
                ' the translation table.
                cmsMenu = New ContextMenuStrip
                wbBrowser.ContextMenuStrip = cmsMenu
                tsmiAdjust_position = New ToolStripMenuItem(tlFensavo.Tl(4058))
                wbBrowser.ContextMenuStrip.Items.Add(tsmiAdjust_position)

                ' For website, excel and pdf_viewer objects the second stored layout holds an
                ' address rather than layout data.
                strAddress = strXmlLayout2
                Try
                    ' An address without a scheme fails the first Uri construction and is retried
                    ' with an http prefix. If both attempts throw, both messages and the address
                    ' are logged and no navigation takes place.
                    wbBrowser.Navigate(New Uri(strAddress))
                Catch ex As Exception
                    Try
                        wbBrowser.Navigate(New Uri("http:\\" & strAddress))
                    Catch ex2 As Exception
                        logg("Exception in frmDashboard_graph_viewer - New (website), error opening webpage" & vbNewLine & "Exception1: " & ex.Message & vbNewLine & "Exception2: " & ex2.Message & vbNewLine & "Website: " & strAddress, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End Try
                End Try

            ElseIf strType = "excel" Then
                tabObject_viewer.SelectedTabPage = tabpExcel
                strAddress = strXmlLayout2
                sshExcel.Options.View.ShowColumnHeaders = False
                sshExcel.Options.View.ShowRowHeaders = False
                ' The export directory is created if it is absent. The file name combines
                ' dashboard, object and user; for example, "Plant_Sales_user1" keeps each user's
                ' copy of each object apart.
                If Not IO.Directory.Exists(strPath) Then IO.Directory.CreateDirectory(strPath)  'check if directory Exports exists
                strFile = dashboard_name & "_" & strName & "_" & user

            ElseIf strType = "moving_text" Then
                tabObject_viewer.SelectedTabPage = tabpGauge
                ucGauge = New ucGauge
                tabpGauge.Controls.Add(ucGauge)
                ucGauge.Dock = DockStyle.Fill

                ' The 8x14 matrix display mode is selected so that the digital gauge can show
                ' text, which moving_text needs.
                ucGauge.DigitalGauge1.DisplayMode = DevExpress.XtraGauges.Core.Model.DigitalGaugeDisplayMode.Matrix8x14
                ucGauge.gcDigital.Dock = DockStyle.Fill

                'set background for counter, should equal estimated total (same color as digital background)
                ucGauge.BackColor = ucGauge.gcDigital.BackColor
                ' Here the container always takes the digital gauge's background; the stored
                ' background color is not applied to the gauge.
                ucGauge.tlpGauge.BackColor = ucGauge.gcDigital.BackColor

                ucGauge.Padding = New Padding(0, 0, 0, 0)
                ucGauge.Margin = New Padding(0, 0, 0, 0)
                ucGauge.gcDigital.Padding = New Padding(0, 0, 0, 0)
                ucGauge.gcDigital.LayoutPadding = New DevExpress.XtraGauges.Core.Base.Thickness(0)
                ucGauge.gcDigital.Margin = New Padding(0, 0, 0, 0)

                'show name and update the value directly
                ucGauge.show_string_dashboard("---", Nothing)
                ' The text timer is started right after the "---" placeholder is shown, and then
                ' fires every 200 ms, five times a second.
                timText_update.Interval = 200
                timText_update.Enabled = True
                timText_update.Start()
            ElseIf strType = "quick_report" Then
                ' The report settings are fetched before anything else in this branch. When the
                ' dataset is not valid the report fields stay unset, yet the PDF page is still
                ' selected.
                Dim dsQuick_reports As DataSet = objws.fensavo_get_report_settings_by_record_no(StrCompany_id, StrCompany_key, intQuick_report)
                pdfViewer.ZoomMode = DevExpress.XtraPdfViewer.PdfZoomMode.FitToVisible
                If Not IO.Directory.Exists(strPath) Then IO.Directory.CreateDirectory(strPath)
                If ds_is_valid(dsQuick_reports) Then
                    ' Only the first returned row is used.
                    drQuick_report_row = dsQuick_reports.Tables(0).Rows(0)
                    strReport_name = drQuick_report_row.Item("report_name")
                    strReport_xml_original = drQuick_report_row.Item("xml_data")
                    strReport_name = Trim(strReport_name)
                    strFile = dashboard_name & "_" & strName & "_" & user
                    ' The path and file name are joined without a separator, so this address
                    ' points inside the export folder only when strPath already ends with one.
                    strAddress = strPath & strFile
                End If
                tabObject_viewer.SelectedTabPage = tabpPdf
            ElseIf strType = "split_text" Then
                tabObject_viewer.SelectedTabPage = tabpObjects
                ' split_text hosts its own control rather than a built-in tab page.
                ' strObject_machine is read as it stands at this point, since initialize does not
                ' assign it.
                Dim uc = New ucDashboard_Split_text
                ucObject = uc
                tabpObjects.Controls.Add(ucObject)
                ucObject.Dock = DockStyle.Fill

                uc.initialize("machine_stop_reason", strObject_machine, bolEdit_mode, strHeader_text, header_text_font,
                              header_text_size, header_text_color, background_color, strColorWhenNoProduction)
                ' The stored layout is applied before the forced layout, so the forced settings
                ' win wherever both touch the same property.
                uc.apply_layout(strXmlLayout1)
                uc.apply_forced_layout()
                AddHandler uc.open_settings, AddressOf raise_uc_setting_event
                AddHandler uc.object_mouse_down, AddressOf frmDashboard_object_viewer_MouseDown
                AddHandler uc.object_mouse_move, AddressOf frmDashboard_object_viewer_MouseMove
                AddHandler uc.object_mouse_up, AddressOf frmDashboard_object_viewer_MouseUp
                AddHandler uc.ObjectClicked, AddressOf ObjectClickInvoked
                AddHandler uc.splitter_updated, AddressOf split_text_splitter_position_updated
            Else
                ' The remaining types are tested in a nested If chain inside the Else. A type that
                ' none of the branches names selects no page and hosts no control.
                If strType = "multiobject" Then
                    tabObject_viewer.SelectedTabPage = tabpObjects
                    ' The hosted control gets the same translated type and name text that the
                    ' title uses, without the prefix.
                    Dim object_name As String = strType_translated & " - " & strName
                    'below is code to allow for multiuse of multiobject_control_viewer
                    Dim uc = New ucDashboard_multi_control_viewer
                    uc.initialize("gauge", 5, 5, strSql_query, strSql_datasource, object_name, bolEdit_mode, bolCreator, background_color)
                    ' Both stored layouts are loaded into the controllers before either layout
                    ' pass runs.
                    uc.load_gauge_controlers(strXmlLayout1, strXmlLayout2)
                    uc.apply_layout()
                    uc.apply_forced_layout()

                    AddHandler uc.open_settings, AddressOf raise_uc_setting_event
                    AddHandler uc.update_position_and_size, AddressOf update_position
                    AddHandler uc.save_settings, AddressOf save_layout
                    AddHandler uc.splitter_setting_updated, AddressOf splitter_value_changed
                    AddHandler uc.button_remove_object_pressed, AddressOf remove_object
                    AddHandler uc.object_mouse_down, AddressOf frmDashboard_object_viewer_MouseDown
                    AddHandler uc.object_mouse_move, AddressOf frmDashboard_object_viewer_MouseMove
                    AddHandler uc.object_mouse_up, AddressOf frmDashboard_object_viewer_MouseUp
                    AddHandler uc.header_setting_changed, AddressOf handle_header_components_changed
                    AddHandler uc.ObjectClicked, AddressOf ObjectClickInvoked

                    ' The control is stored in ucObject and added to the page only after its
                    ' events are wired.
                    ucObject = uc
                    tabpObjects.Controls.Add(ucObject)
                    ucObject.Dock = DockStyle.Fill
                ElseIf strType = "image" Then
                    tabObject_viewer.SelectedTabPage = tabpObjects
                    ' Transparent backgrounds are allowed before the image control is created; the
                    ' machine_status_image and image_from_sql branches follow the same order.
                    allowTransparentBackground()
                    Dim image = New ucDashboard_image_viewer
                    image.initialize(intImage_record_link)
                    AddHandler image.open_settings, AddressOf raise_uc_setting_event
                    AddHandler image.object_mouse_down, AddressOf frmDashboard_object_viewer_MouseDown
                    AddHandler image.object_mouse_move, AddressOf frmDashboard_object_viewer_MouseMove
                    AddHandler image.object_mouse_up, AddressOf frmDashboard_object_viewer_MouseUp
                    AddHandler image.ObjectClicked, AddressOf ObjectClickInvoked
                    image.Dock = DockStyle.Fill
                    image.apply_layout()
                    image.apply_forced_layout()
                    ucObject = image
                    ' A zero margin lets the image fill the page edge to edge.
                    ucObject.margin = New Padding(0)
                    tabpObjects.Controls.Add(ucObject)
                ElseIf strType = "text" Then
                    ' text hosts no control. It shows only the header panel, reopening it even
                    ' when the header flag had collapsed it above and hiding the content panel
                    ' instead.
                    scObject_viewer.Panel1Collapsed = False
                    scObject_viewer.Panel2Collapsed = True
                ElseIf strType = "own_value" Then
                    tabObject_viewer.SelectedTabPage = tabpObjects
                    Dim ucown_value = New ucDashboard_own_value
                    ' own_value receives both layouts, the title, query, header styling, external
                    ' field name, no-production color, SQL id and machine id. It is the only
                    ' branch wired to the no-production color event.
                    ucown_value.initialize(bolEdit_mode, bolCreator, strXmlLayout1, strXmlLayout2, strTitle, strSql_query,
                                     strSql_datasource, header_text_color, header_text_font, header_text_size, strHeader_text, strExternalSourceFieldName, strColorWhenNoProduction, intSql_id, machine_id)

                    AddHandler ucown_value.update_position_and_size, AddressOf update_position
                    AddHandler ucown_value.save_settings, AddressOf save_layout
                    AddHandler ucown_value.button_remove_object_pressed, AddressOf remove_object
                    AddHandler ucown_value.header_setting_changed, AddressOf handle_header_components_changed
                    AddHandler ucown_value.object_mouse_down, AddressOf frmDashboard_object_viewer_MouseDown
                    AddHandler ucown_value.object_mouse_move, AddressOf frmDashboard_object_viewer_MouseMove
                    AddHandler ucown_value.object_mouse_up, AddressOf frmDashboard_object_viewer_MouseUp
                    AddHandler ucown_value.ObjectClicked, AddressOf ObjectClickInvoked
                    AddHandler ucown_value.evtUpdate_color_when_no_production, AddressOf update_color_when_no_production
                    ucObject = ucown_value
                    tabpObjects.Controls.Add(ucObject)
                    ucObject.Dock = DockStyle.Fill
                    ' Unlike most branches, own_value applies its layouts after being docked on
                    ' the page.
                    ucown_value.apply_layout()
                    ucown_value.apply_forced_layout()

                ElseIf strType = "sql_text" Then
                    tabObject_viewer.SelectedTabPage = tabpObjects
                    Dim ucsql_text = New ucDashboard_sql_text
                    ucsql_text.initialize(bolEdit_mode, bolCreator, strXmlLayout1, strXmlLayout2, strTitle, strType, strSql_query,
                                          strSql_datasource, background_color, header_text_color, header_text_font, header_text_size)
                    ' Both layout passes run before any handler is attached, so events raised
                    ' during layout do not reach this form.
                    ucsql_text.apply_layout()
                    ucsql_text.apply_forced_layout()
                    AddHandler ucsql_text.update_position_and_size, AddressOf update_position
                    AddHandler ucsql_text.save_settings, AddressOf save_layout
                    AddHandler ucsql_text.button_remove_object_pressed, AddressOf remove_object
                    AddHandler ucsql_text.object_mouse_down, AddressOf frmDashboard_object_viewer_MouseDown
                    AddHandler ucsql_text.object_mouse_move, AddressOf frmDashboard_object_viewer_MouseMove
                    AddHandler ucsql_text.object_mouse_up, AddressOf frmDashboard_object_viewer_MouseUp
                    AddHandler ucsql_text.header_setting_changed, AddressOf handle_header_components_changed
                    AddHandler ucsql_text.ObjectClicked, AddressOf ObjectClickInvoked

                    ucObject = ucsql_text
                    tabpObjects.Controls.Add(ucObject)
                    ucObject.Dock = DockStyle.Fill



                ElseIf strType = "overview" Then
                    tabObject_viewer.SelectedTabPage = tabpObjects
                    ' The overview also opens its timed settings on mouse release, like the grid
                    ' types.
                    Me.bolOpen_timed_settings_on_mouse_realese = True
                    Dim object_type = New ucDashboard_overview
                    ' The overview receives the form's splitter position and the borderless flag
                    ' along with the header settings.
                    object_type.initialize(bolEdit_mode, strXmlLayout1, strXmlLayout2, strTitle, strType, strSql_query,
                                          strSql_datasource, background_color, bolHeader_text_active, header_text_color, header_text_font, header_text_size, strHeader_text, Me.splitter_position, bolBorderless)
                    object_type.apply_forced_layout()

                    AddHandler object_type.update_position_and_size, AddressOf update_position
                    AddHandler object_type.save_settings, AddressOf save_layout
                    ' The overview calls open_settings directly, whereas split_text, multiobject
                    ' and image go through raise_uc_setting_event. It is also the only branch that
                    ' reports changes to grid column header visibility.
                    AddHandler object_type.open_settings, AddressOf open_settings
                    AddHandler object_type.button_remove_object_pressed, AddressOf remove_object
                    AddHandler object_type.object_mouse_down, AddressOf frmDashboard_object_viewer_MouseDown
                    AddHandler object_type.object_mouse_move, AddressOf frmDashboard_object_viewer_MouseMove
                    AddHandler object_type.object_mouse_up, AddressOf frmDashboard_object_viewer_MouseUp
                    AddHandler object_type.header_setting_changed, AddressOf handle_header_components_changed
                    AddHandler object_type.ObjectClicked, AddressOf ObjectClickInvoked
                    AddHandler object_type.showGridColumnHeadersUpdated, AddressOf updateShowGridColumnHeaders

                    ucObject = object_type
                    tabpObjects.Controls.Add(ucObject)
                    ucObject.Dock = DockStyle.Fill
                ElseIf strType = "machine_status_image" Then
                    tabObject_viewer.SelectedTabPage = tabpObjects
                    allowTransparentBackground()
                    Dim image = New ucDashboard_machine_status_image

                    ' The status image is tied to strObject_machine and the first stored layout.
                    image.initialize(strObject_machine, strXmlLayout1, bolEdit_mode)

                    AddHandler image.update_position_and_size, AddressOf update_position
                    AddHandler image.save_settings, AddressOf save_layout
                    AddHandler image.button_remove_object_pressed, AddressOf remove_object
                    AddHandler image.header_setting_changed, AddressOf handle_header_components_changed
                    AddHandler image.object_mouse_down, AddressOf frmDashboard_object_viewer_MouseDown
                    AddHandler image.object_mouse_move, AddressOf frmDashboard_object_viewer_MouseMove
                    AddHandler image.object_mouse_up, AddressOf frmDashboard_object_viewer_MouseUp
                    AddHandler image.ObjectClicked, AddressOf ObjectClickInvoked
                    image.Dock = DockStyle.Fill
                    image.apply_layout()
                    image.apply_forced_layout()
                    ucObject = image
                    ucObject.margin = New Padding(0)
                    tabpObjects.Controls.Add(ucObject)
                ElseIf strType = "image_from_sql" Then
                    tabObject_viewer.SelectedTabPage = tabpObjects
                    allowTransparentBackground()
                    Dim uc = New ucDashboard_image_from_sql
                    'below sql_external_source is name as in column of dataset
                    uc.initialize(strXmlLayout1, strXmlLayout2, bolEdit_mode, strSql_query, strSql_datasource, strExternalSourceFieldName)
                    AddHandler uc.update_position_and_size, AddressOf update_position
                    AddHandler uc.save_settings, AddressOf save_layout
                    AddHandler uc.button_remove_object_pressed, AddressOf remove_object
                    AddHandler uc.header_setting_changed, AddressOf handle_header_components_changed
                    AddHandler uc.object_mouse_down, AddressOf frmDashboard_object_viewer_MouseDown
                    AddHandler uc.object_mouse_move, AddressOf frmDashboard_object_viewer_MouseMove
                    AddHandler uc.object_mouse_up, AddressOf frmDashboard_object_viewer_MouseUp
                    AddHandler uc.ObjectClicked, AddressOf ObjectClickInvoked
                    uc.Dock = DockStyle.Fill
                    uc.apply_layout()
                    uc.apply_forced_layout()
                    ucObject = uc
                    ucObject.margin = New Padding(0)
                    tabpObjects.Controls.Add(ucObject)
                ElseIf strType = "pdf_viewer" Then

                    tabObject_viewer.SelectedTabPage = tabpObjects
                    Dim uc = New ucDashboard_pdf_viewer
                    ' The PDF viewer gets the query, its data source and the second stored layout.
                    uc.initialize(strSql_query, strSql_datasource, strXmlLayout2)
                    AddHandler uc.update_position_and_size, AddressOf update_position
                    AddHandler uc.save_settings, AddressOf save_layout
                    AddHandler uc.button_remove_object_pressed, AddressOf remove_object
                    AddHandler uc.header_setting_changed, AddressOf handle_header_components_changed
                    AddHandler uc.object_mouse_down, AddressOf frmDashboard_object_viewer_MouseDown
                    AddHandler uc.object_mouse_move, AddressOf frmDashboard_object_viewer_MouseMove
                    AddHandler uc.object_mouse_up, AddressOf frmDashboard_object_viewer_MouseUp
                    AddHandler uc.ObjectClicked, AddressOf ObjectClickInvoked
                    uc.Dock = DockStyle.Fill
                    uc.apply_layout()
                    uc.apply_forced_layout()
                    ucObject = uc
                    ucObject.margin = New Padding(0)
                    tabpObjects.Controls.Add(ucObject)

                End If
            End If

            ' The pivot grid's side panel stays visible only in edit mode for the object's owner;
            ' every other combination collapses it.
            If Not (bolEdit_mode And strUsername = strOwner) Then
                scPivot_grid_split.Panel2Collapsed = True
            End If
            ' The form's own layout passes run after every branch, so any hosted control is
            ' already in place.
            apply_layout()
            apply_forced_layout()
            'especially important for dashboard objects of type pivot chart
            ccPivotChart.PivotGridDataSourceOptions.MaxAllowedPointCountInSeries = 20000
        Catch ex As Exception
            ' The error is logged and the method returns with whatever set-up had finished before
            ' the failure.
            logg("Error occured in frmDashboard_object_viewer - New, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

End Class
