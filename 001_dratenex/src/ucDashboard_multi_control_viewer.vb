''' <summary>
''' A dashboard tile that shows a grid of ucDashboard_gauge controls, one per row of a DataSet, and
''' does real work only when its data type is "gauge". initialize stores the grid size, query, data
''' source and edit rights. load_gauge_controlers then parses two separator-joined layout strings,
''' creates rows × columns hidden gauges, routes their events back here and positions them.
''' load_data fetches the DataSet, and UpdateObject gives row i to gauge i and hides the rest. In
''' edit mode a click opens a settings form; its events edit cached scale, grid, font and header
''' values, which are pushed to every gauge or re-raised as this control's own events for the
''' hosting form.
''' </summary>
Public Class ucDashboard_multi_control_viewer
    Implements IDashboardObject

    ''' <summary>
    ''' Every gauge-related method checks this for exactly "gauge"; any other value leaves
    ''' lstObject_list as Nothing and most methods then do nothing.
    ''' </summary>
    Private strData_type As String = ""
    ''' <summary>
    ''' The grid defaults to 5 × 5; intMax_cell_count is kept equal to rows × columns (5 × 5 = 25),
    ''' and calculate_object_positions checks that equality before laying anything out.
    ''' </summary>
    Private intRow_count As Integer = 5
    Private intColumn_count As Integer = 5
    Private intMax_cell_count As Integer = 25
    Private strSql_query As String
    Private strSql_datasource As String
    Private dsDatasource As DataSet

    ''' <summary>
    ''' Joins the parts written by get_xmlLayout1 and get_xmlLayout2 and splits them again in
    ''' load_gauge_controlers, so it must stay the same on both sides.
    ''' </summary>
    Private setting_separator As String = "-::::::-"
    ''' <summary>
    ''' Declared as IEnumerable but filled with a List(Of ucDashboard_gauge) by
    ''' load_gauge_controlers, which every user casts it back to; gauge 0 also serves as the
    ''' template for shared settings.
    ''' </summary>
    Private lstObject_list As IEnumerable(Of Object)
    Private bolShow_machine_id As Boolean = False
    Private fntText_font As Font = New Font("arial", 10)
    Private strTitle As String
    Private background_color As String
    ''' <summary>
    ''' The two layout strings from the first part of the saved layout, passed unchanged to each
    ''' gauge that load_gauge_controlers creates.
    ''' </summary>
    Private object_xmlLayout1 As String
    Private object_xmlLayout2 As String

    ''' <summary>
    ''' True from the moment the settings form is shown until its FormClosed event; the settings
    ''' handlers ignore changes while it is False, and a click while it is True only refocuses the
    ''' open form.
    ''' </summary>
    Private bolSettings_window_active = False
    ''' <summary>
    ''' bolEdit (the admin flag) lets a click open the settings form; bolCreator also loads the full
    ''' "multiobject" settings pages into it.
    ''' </summary>
    Private bolEdit As Boolean
    Private bolCreator As Boolean = False


    ''' <summary>
    ''' These events pass settings-form actions and mouse input on to the hosting form, which owns
    ''' position, size, header and persistence.
    ''' </summary>
    Public Event open_settings()
    Public Event update_position_and_size(posx As Integer, posy As Integer, width As Integer, height As Integer)
    Public Event save_settings()
    Public Event splitter_setting_updated(position As Integer)
    Public Event button_remove_object_pressed()
    Public Event header_setting_changed(show_header As Boolean, header_text As String, header_font As Font, header_color As Color, borderless As Boolean, splitter_position As Integer)

    Public Event object_mouse_down(sender As Object, e As MouseEventArgs)
    Public Event object_mouse_move(sender As Object, e As MouseEventArgs)
    Public Event object_mouse_up(sender As Object, e As MouseEventArgs)

#Region "SELF draw showall"

    ''' <summary>
    ''' Raised with an empty name at the end of every click handled by open_settings_window, in edit
    ''' mode or not.
    ''' </summary>
    Public Event ObjectClicked(name As String) Implements IDashboardObject.ObjectClicked


    '- - - - - - - - general dashboard object variables - - - - - - - -

    Private lngTimestamp As Long

    '- - - - - - - - object specific variables - - - - - - - -
    '- - - - - - - - gauge specific object variables - - - - - - - -
    Private intMin_value As Integer
    ''' <summary>
    ''' Scale values shared by all gauges: apply_layout copies them from gauge 0, the settings
    ''' handlers edit them, and update_show writes them back to every gauge.
    ''' </summary>
    Private intMax_value As Integer
    Private intMinor_tick_count As Integer
    Private intMajor_tick_count As Integer
    Private dblRange_Red_start As Double
    Private dblRange_Red_end As Double
    Private dblRange_Yellow_start As Double
    Private dblRange_Yello_end As Double
    Private dblRange_Green_start As Double
    Private dblRange_Green_end As Double

    ''' <summary>
    ''' Header settings read from the hosting viewer form when settings open; every change raises
    ''' header_setting_changed carrying all six values, not just the one that changed.
    ''' </summary>
    Private bolShow_header As Boolean = False
    Private strHeader_text As String = ""
    Private fntHeader_font As Font = New Font("arial", 10)
    Private colHeader_color As Color = Color.Black
    Private intSplitter_position As Integer = 0

    Private bolBorderless As Boolean = False

    Private bolUse_circle_color As Boolean = False
    Private bolObjectVisibleInCurrentLayer As Boolean = True
    Private bolUseDashboardDataSource As Boolean = False
    Public bolUseDashboardStatusViewClient As Boolean = False

    Public Property ObjectVisibleInCurrentLayer As Boolean Implements IDashboardObject.ObjectVisibleInCurrentLayer
        Get
            Return bolObjectVisibleInCurrentLayer
        End Get

        Set(value As Boolean)
            bolObjectVisibleInCurrentLayer = value
            ' Hides or shows the whole hosting form rather than only this control, so ParentForm
            ' must already be set when the layer changes.
            ParentForm.Visible = ObjectVisibleInCurrentLayer
        End Set
    End Property

    Public Property UseDashboardExternalDataSource As Boolean Implements IDashboardObject.UseDashboardExternalDataSource
        Get
            Return bolUseDashboardDataSource
        End Get

        Set(value As Boolean)
            bolUseDashboardDataSource = value
        End Set
    End Property

    Public Property UseDashboardStatusViewClient As Boolean Implements IDashboardObject.UseDashboardStatusViewClient
        Get
            Return bolUseDashboardStatusViewClient
        End Get

        Set(value As Boolean)
            bolUseDashboardStatusViewClient = value
        End Set
    End Property

    ''' <summary>
    ''' Must run before load_gauge_controlers, because that method reads strData_type; for example,
    ''' 3 rows and 4 columns give 12 cells.
    ''' </summary>
    Public Sub initialize(data_type As String, row_count As Integer, column_count As Integer, sql_querry As String, sql_datasource As String, title As String, admin As Boolean, creator As Boolean, gauge_background_color As String)
        intRow_count = row_count
        intColumn_count = column_count
        intMax_cell_count = intRow_count * intColumn_count

        bolEdit = admin
        bolCreator = creator
        strTitle = title
        strData_type = data_type
        strSql_query = sql_querry
        strSql_datasource = sql_datasource

        background_color = gauge_background_color
        Dim col As Color
        ' Color.FromName does not throw on an unknown name; it returns a colour whose ARGB value
        ' is all zero.
        If Not background_color Is Nothing Then
            Try
                col = Color.FromName(background_color)
            Catch ex As Exception

            End Try
        End If
        ' The alpha byte is read as a Boolean, so BackColor changes only when the name resolved to
        ' a non-transparent colour; a Nothing or unknown name leaves alpha at 0.
        If col.A Then
            BackColor = col
        End If
    End Sub

    ''' <summary>
    ''' xml_layuot1 must split into exactly two parts (gauge layout 1 and 2), or the stored layouts
    ''' stay as they were. xml_layout2 needs at least three parts: rows, columns and show-id, with
    ''' an optional fourth for circle colour, all converted implicitly. For example
    ''' "2-::::::-3-::::::-True" gives a 2 × 3 grid of 6 cells with machine ids shown. If a
    ''' conversion throws, the error is logged, values assigned before it remain, and
    ''' intMax_cell_count keeps its old value.
    ''' </summary>
    Public Sub load_gauge_controlers(xml_layuot1 As String, xml_layout2 As String)

        If strData_type = "gauge" Then
            lstObject_list = New List(Of ucDashboard_gauge)
            Dim lo1split() = Split(xml_layuot1, setting_separator)
            Dim lo2split() = Split(xml_layout2, setting_separator)

            Try
                If lo1split.Length = 2 Then
                    object_xmlLayout1 = lo1split(0)
                    object_xmlLayout2 = lo1split(1)
                End If
                If lo2split.Length >= 3 Then
                    intRow_count = lo2split(0)
                    intColumn_count = lo2split(1)
                    bolShow_machine_id = lo2split(2)
                    If lo2split.Length >= 4 Then
                        bolUse_circle_color = lo2split(3)
                    End If
                    intMax_cell_count = intRow_count * intColumn_count
                End If
            Catch ex As Exception
                modShared.logg("error exist in ucDashboard_gauge - load_gauge_controlers, message: " & ex.Message)
            End Try

            ' Creates exactly intMax_cell_count gauges, all hidden until UpdateObject gives them a
            ' data row; each gauge's settings and mouse events go to the same handlers as this
            ' control's own, so a click or drag on any gauge acts like one on the tile.
            For i = 0 To intMax_cell_count - 1
                Dim current_obj = New ucDashboard_gauge
                current_obj.initialize(object_xmlLayout1, object_xmlLayout2, background_color, bolUse_circle_color)
                current_obj.show_machine_id = bolShow_machine_id
                current_obj.Visible = False
                AddHandler current_obj.open_settings, AddressOf open_settings_window
                AddHandler current_obj.object_mouse_down, AddressOf lblValue_MouseDown
                AddHandler current_obj.object_mouse_move, AddressOf lblValue_MouseMove
                AddHandler current_obj.object_mouse_up, AddressOf lblValue_MouseUp
                Dim new_obj = current_obj
                Me.Controls.Add(new_obj)
                DirectCast(lstObject_list, List(Of ucDashboard_gauge)).Add(new_obj)
            Next
        End If

        ' Runs for every data type; calculate_object_positions does its own "gauge" check.
        calculate_object_positions()
    End Sub

    ''' <summary>
    ''' Each gauge applies its own layout first, and only then are gauge 0's scale values cached, so
    ''' the cache reflects the applied layout; any exception is logged rather than raised.
    ''' </summary>
    Public Sub apply_layout()
        Try
            If strData_type = "gauge" Then
                For Each gauge In DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                    gauge.apply_layout()
                Next
                With DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                    If .Count > 0 Then
                        intMin_value = .Item(0).min_value
                        intMax_value = .Item(0).max_value
                        intMinor_tick_count = .Item(0).minor_tick_count
                        intMajor_tick_count = .Item(0).major_tick_count
                        dblRange_Red_start = .Item(0).red_range_start
                        dblRange_Red_end = .Item(0).red_range_end
                        dblRange_Yellow_start = .Item(0).yellow_range_start
                        dblRange_Yello_end = .Item(0).yellow_range_end
                        dblRange_Green_start = .Item(0).green_range_start
                        dblRange_Green_end = .Item(0).green_range_end
                    End If
                End With
            End If
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - apply_layout, Exception: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unlike apply_layout, this has no exception handling, so a failure in any gauge reaches the
    ''' caller.
    ''' </summary>
    Public Sub apply_forced_layout()
        If strData_type = "gauge" Then
            For Each gauge In DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                gauge.apply_forced_layout()
            Next
        End If
    End Sub


    Public Function save_user_specific_settings() As String
        Return ""
    End Function

    ''' <summary>
    ''' Returns gauge 0's two layouts joined by the separator, the two-part form that
    ''' load_gauge_controlers splits; it returns an empty string when there are no gauges or the
    ''' type is not "gauge".
    ''' </summary>
    Public Function get_xmlLayout1()
        Dim output As String = ""
        If strData_type = "gauge" Then
            With DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                If .Count > 0 Then
                    Dim xmlLayout1 As String = .Item(0).get_xmlLayout1
                    Dim xmlLayout2 As String = .Item(0).get_xmlLayout2
                    output = xmlLayout1 & setting_separator & xmlLayout2
                End If
            End With
        End If
        Return output
    End Function

    ''' <summary>
    ''' Writes rows, columns, show-id and circle colour, such as
    ''' "5-::::::-5-::::::-False-::::::-False". This is the four-part form that
    ''' load_gauge_controlers reads back, and Boolean.ToString's "True"/"False" convert back
    ''' implicitly.
    ''' </summary>
    Public Function get_xmlLayout2()
        Dim output As String = ""
        If strData_type = "gauge" Then
            output = intRow_count & setting_separator &
                     intColumn_count & setting_separator &
                     bolShow_machine_id.ToString & setting_separator &
                     bolUse_circle_color
        End If
        Return output
    End Function

    Public Function load_settings(settings() As String) As Integer
        Dim intResult As Integer = 7
        Dim intSetting_count As Integer = settings.Length
        Return intResult
    End Function

    ''' <summary>
    ''' Interface entry point that runs the stored query; like UpdateData, it only stores the
    ''' DataSet and UpdateObject must be called to show it.
    ''' </summary>
    Public Sub LoadData() Implements IDashboardObject.LoadData
        load_data()
    End Sub

    ''' <summary>
    ''' Interface entry point for a DataSet supplied by the dashboard, bypassing the query.
    ''' </summary>
    Public Sub UpdateData(data As DataSet) Implements IDashboardObject.UpdateData
        load_data(data)
    End Sub

    ''' <summary>
    ''' A non-Nothing argument must be a DataSet, or DirectCast throws. Otherwise the stored query,
    ''' with its day tags replaced, runs through objws.fensavo_execute_sql_overview_text against
    ''' strSql_datasource, and the result replaces dsDatasource.
    ''' </summary>
    Public Sub load_data(Optional obj As Object = Nothing)

        If Not obj Is Nothing Then
            dsDatasource = DirectCast(obj, DataSet)
        Else
            Dim sqlReplaced = replace_query_day_tags(strSql_query)
            dsDatasource = objws.fensavo_execute_sql_overview_text(StrCompany_id, StrCompany_key, sqlReplaced, strSql_datasource)
        End If

    End Sub

    ''' <summary>
    ''' Each tag becomes a quoted local-time timestamp in the form 'yyyy-MM-dd HH:mm:ss': today or
    ''' yesterday at 00:00:00 for the start tags and 23:59:59 for the end tags. If anything throws,
    ''' for example on a Nothing query, the input is returned unchanged.
    ''' </summary>
    Private Function replace_query_day_tags(sql_query) As String
        Dim sql_querry_out As String
        Try
            sql_querry_out = CStr(sql_query).Replace("<%today_start%>", "'" & Now.ToString("yyyy-MM-dd") & " 00:00:00'")
            sql_querry_out = sql_querry_out.Replace("<%today_end%>", "'" & Now.ToString("yyyy-MM-dd") & " 23:59:59'")
            sql_querry_out = sql_querry_out.Replace("<%yesterday_start%>", "'" & Now.AddDays(-1).ToString("yyyy-MM-dd") & " 00:00:00'")
            sql_querry_out = sql_querry_out.Replace("<%yesterday_end%>", "'" & Now.AddDays(-1).ToString("yyyy-MM-dd") & " 23:59:59'")

        Catch ex As Exception
            sql_querry_out = sql_query
        End Try
        Return sql_querry_out
    End Function

    ''' <summary>
    ''' Gauge i gets row i of table 0, and a gauge is hidden when it has no row or its index is at
    ''' or past intMax_cell_count. For example, 6 gauges, a 2 × 2 grid and 3 rows give gauges 0–2
    ''' data, and gauges 3–5 are hidden. Only visible gauges are then redrawn, and a DataSet that
    ''' ds_is_valid rejects hides every gauge.
    ''' </summary>
    Public Sub UpdateObject() Implements IDashboardObject.UpdateObject

        If strData_type = "gauge" Then
            Dim item_counter As Integer = 0
            If ds_is_valid(dsDatasource) Then
                For Each gauge In DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                    Dim rows = dsDatasource.Tables(0).Rows
                    If item_counter >= rows.Count OrElse item_counter >= intMax_cell_count Then
                        gauge.Visible = False
                    Else
                        gauge.load_data(rows(item_counter))
                        gauge.Visible = True
                    End If
                    item_counter += 1
                Next
            Else
                For Each gauge In DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                    gauge.Visible = False
                Next
            End If
            For Each gauge In DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                If gauge.Visible Then
                    gauge.UpdateObject()
                End If
            Next
        End If
    End Sub

#End Region

#Region "SELF draw settings layout controls"

    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses below attach to whichever instance is
    ''' assigned; open_settings_window creates a new form each time the settings are opened.
    ''' </summary>
    Friend WithEvents frmSettings As frmDashboard_object_settings2

    ''' <summary>
    ''' Runs on every Resize and Move, and only when the list holds at least rows × columns gauges.
    ''' Gauge index y × columns + x gets an equal share of the tile, with the Integer assignment
    ''' rounding the share. For example, Width 400 and 3 columns give 133 pixels each, placing
    ''' column 2 at x = 266. Gauges past the grid keep their old bounds; UpdateObject hides them.
    ''' </summary>
    Private Sub calculate_object_positions() Handles Me.Resize, Me.Move
        If strData_type = "gauge" Then
            With DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                If .Count >= intMax_cell_count And intMax_cell_count = intRow_count * intColumn_count Then
                    For y = 0 To intRow_count - 1
                        For x = 0 To intColumn_count - 1
                            Dim index = y * intColumn_count + x
                            .Item(index).Width = Width / intColumn_count
                            .Item(index).Height = Height / intRow_count
                            .Item(index).Location = New Point(.Item(index).Width * x, .Item(index).Height * y)
                        Next
                    Next
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Runs on a click on this control and on any gauge's open_settings event. Header values are
    ''' taken only when the hosting form is a frmDashboard_object_viewer. The settings pages are
    ''' filled from gauge 0 only when bolCreator is set, and initialization_completed is called
    ''' after all load_* calls. The form is shown owned by ParentForm.
    ''' </summary>
    Private Sub open_settings_window() Handles Me.Click
        Try
            If bolEdit Then
                If Not bolSettings_window_active Then

                    frmSettings = New frmDashboard_object_settings2
                    Dim pp = TryCast(ParentForm, frmDashboard_object_viewer)
                    If Not pp Is Nothing Then
                        bolShow_header = pp.header_text_active
                        bolBorderless = pp.borderless
                        strHeader_text = pp.header_text
                        fntHeader_font = New Font(pp.header_text_font, pp.header_text_size)
                        colHeader_color = Color.FromName(pp.header_text_color)
                        intSplitter_position = pp.splitter_position
                        frmSettings.load_standard_controls(ParentForm.Location.X, ParentForm.Location.Y, ParentForm.Width, ParentForm.Height, intSplitter_position)
                    End If

                    If strData_type = "gauge" Then
                        With DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                            If .Count > 0 Then
                                frmSettings.initiialize(strTitle, bolShow_header)
                                If bolEdit Then
                                    frmSettings.edit_mode_enabled()
                                    If bolCreator Then
                                        frmSettings.load_form("multiobject")
                                        frmSettings.load_header_text_data(bolShow_header, bolBorderless, strHeader_text, fntHeader_font, colHeader_color.Name, 0, 0)
                                        frmSettings.load_colored_limits_data(.Item(0).red_range_start, .Item(0).red_range_end, .Item(0).yellow_range_start, .Item(0).yellow_range_end, .Item(0).green_range_start, .Item(0).green_range_end)
                                        frmSettings.load_numbers_data(.Item(0).min_value, .Item(0).max_value, 0, .Item(0).minor_tick_count, .Item(0).major_tick_count)
                                        frmSettings.load_other4_data(intColumn_count, intRow_count, bolUse_circle_color)
                                        frmSettings.load_text_data(.Item(0).ArcScaleComponent1.Labels(0).AppearanceText.Font, CInt(.Item(0).ArcScaleComponent1.Labels(0).Position.X), CInt(.Item(0).ArcScaleComponent1.Labels(0).Position.Y), bolShow_machine_id)
                                    End If
                                End If
                                frmSettings.initialization_completed()
                                ' Caches gauge 0's label font so that gauges added later by
                                ' numbers_in_multiobject_updated get the same font.
                                fntText_font = .Item(0).ArcScaleComponent1.Labels(0).AppearanceText.Font
                            End If
                        End With
                    End If

                    frmSettings.Show(ParentForm)
                    bolSettings_window_active = True
                Else
                    frmSettings.Focus()
                End If
            End If
            RaiseEvent ObjectClicked("")
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - open_settings_window, Exception: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Clearing the flag lets the next click build a fresh settings form instead of refocusing the
    ''' closed one.
    ''' </summary>
    Private Sub reset_setting_active() Handles frmSettings.FormClosed
        bolSettings_window_active = False
    End Sub

    Private Sub update_position(posx As Integer, posy As Integer, width As Integer, height As Integer) Handles frmSettings.update_position_and_size
        RaiseEvent update_position_and_size(posx, posy, width, height)
    End Sub

    ''' <summary>
    ''' Moves the first label of every gauge to the same point; gauges without labels are skipped.
    ''' </summary>
    Private Sub update_label_position(posx As Integer, posy As Integer) Handles frmSettings.update_label_position
        Try
            If bolSettings_window_active Then
                If strData_type = "gauge" Then
                    For Each gauge In DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                        If gauge.ArcScaleComponent1.Labels.Count > 0 Then
                            gauge.ArcScaleComponent1.Labels(0).Position = New Point(posx, posy)
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - update_label_position, Exception: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The font is stored as well as applied, so that gauges created later start with it.
    ''' </summary>
    Private Sub update_font(font As Font) Handles frmSettings.text_font_changed
        Try
            If bolSettings_window_active Then
                fntText_font = font
                If strData_type = "gauge" Then
                    For Each gauge In DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                        If gauge.ArcScaleComponent1.Labels.Count > 0 Then
                            gauge.text_font = fntText_font
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - update_label_position, Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the show-id value as well as applying it to every gauge, so that get_xmlLayout2 saves
    ''' it.
    ''' </summary>
    Private Sub checkbox_1_updated(data As Boolean) Handles frmSettings.show_label_text
        Try
            If bolSettings_window_active Then
                If strData_type = "gauge" Then
                    Try
                        bolShow_machine_id = data
                        For Each gauge In DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                            gauge.show_machine_id = bolShow_machine_id
                        Next
                    Catch ex As Exception
                        logg("Exception in ucDashboard_multi_control_viewer - checkbox_1_updated, Exception: " & ex.Message)
                    End Try
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - checkbox_1_updated, Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the design guide on gauge 0 only, then copies gauge 0's resulting layout 1 to every
    ''' gauge, including gauge 0 itself; nothing is copied when there are no gauges or the layout is
    ''' empty.
    ''' </summary>
    Private Sub design_guide() Handles frmSettings.show_design_guide
        Try
            If strData_type = "gauge" Then
                With DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                    Dim xmlString As String = ""
                    If .Count > 0 Then
                        .Item(0).open_design_guide()
                        xmlString = .Item(0).get_xmlLayout1
                    End If
                    If xmlString <> "" Then
                        For Each gauge In DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                            gauge.load_layout(xmlString)
                        Next
                    End If
                End With
            End If
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - design_guide, Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' splitter_position_changed also handles splitter_value_changed, so one splitter change raises
    ''' both splitter_setting_updated and header_setting_changed.
    ''' </summary>
    Private Sub splitter_position_updated(position As Integer) Handles frmSettings.splitter_value_changed
        RaiseEvent splitter_setting_updated(position)
    End Sub

    Private Sub remove_object() Handles frmSettings.remove_object
        RaiseEvent button_remove_object_pressed()
    End Sub

    ''' <summary>
    ''' Shared by this control's mouse events and every gauge's forwarded events, so sender may be
    ''' either a gauge or this control.
    ''' </summary>
    Private Sub lblValue_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        RaiseEvent object_mouse_down(sender, e)
    End Sub

    Private Sub lblValue_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        RaiseEvent object_mouse_move(sender, e)
    End Sub

    Private Sub lblValue_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        RaiseEvent object_mouse_up(sender, e)
    End Sub

    ''' <summary>
    ''' width is the column count and height is the row count. The list only grows: 2 × 2 to 3 × 3
    ''' adds 5 gauges to reach 9. Shrinking removes nothing, and the extra gauges are hidden by
    ''' UpdateObject's cell-count check and skipped by positioning. New gauges copy gauge 0's
    ''' layouts and the cached font and show-id. All gauges are then repositioned, given rows again
    ''' and sent the cached scale values.
    ''' </summary>
    Private Sub numbers_in_multiobject_updated(width As Integer, height As Integer, use_circle_color As Boolean) Handles frmSettings.evtMultiobject

        Try
            If bolSettings_window_active Then
                intRow_count = height
                intColumn_count = width
                intMax_cell_count = intRow_count * intColumn_count
                bolUse_circle_color = use_circle_color
                With DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                    If .Count > 0 Then
                        Dim xmlLayout1 As String = .Item(0).get_xmlLayout1
                        Dim xmlLayout2 As String = .Item(0).get_xmlLayout2
                        If strData_type = "gauge" Then
                            Do While .Count < intMax_cell_count
                                Dim new_gauge = New ucDashboard_gauge
                                new_gauge.show_machine_id = bolShow_machine_id
                                new_gauge.text_font = fntText_font
                                new_gauge.initialize(xmlLayout1, xmlLayout2, background_color, bolUse_circle_color)
                                new_gauge.apply_layout()
                                AddHandler new_gauge.open_settings, AddressOf open_settings_window
                                AddHandler new_gauge.object_mouse_down, AddressOf lblValue_MouseDown
                                AddHandler new_gauge.object_mouse_move, AddressOf lblValue_MouseMove
                                AddHandler new_gauge.object_mouse_up, AddressOf lblValue_MouseUp
                                Me.Controls.Add(new_gauge)
                                DirectCast(lstObject_list, List(Of ucDashboard_gauge)).Add(new_gauge)
                            Loop
                        End If
                        For Each gauge In DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                            gauge.bolUse_circle_color = bolUse_circle_color
                        Next

                        calculate_object_positions()
                        UpdateObject()
                        update_show()
                    End If
                End With
            End If
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - numbers_in_multiobject_updated, Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Caches the new range, then update_show pushes it to every gauge.
    ''' </summary>
    Private Sub min_max_changed(min As Integer, max As Integer) Handles frmSettings.min_max_changed
        Try
            intMin_value = min
            intMax_value = max
            update_show()
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - min_max_changed, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tick_count_changed(minor As Integer, major As Integer) Handles frmSettings.tick_count_changed
        Try
            intMinor_tick_count = minor
            intMajor_tick_count = major
            update_show()
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - tick_count_changed, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only "RED", "YELLOW" and "GREEN" change a range, and col is not stored; any other name still
    ''' triggers a redraw with unchanged values.
    ''' </summary>
    Private Sub limit_changed(limit As String, low As Double, high As Double, col As Color) Handles frmSettings.limit_changed
        Try
            Select Case limit
                Case "RED" : dblRange_Red_start = low : dblRange_Red_end = high
                Case "YELLOW" : dblRange_Yellow_start = low : dblRange_Yello_end = high
                Case "GREEN" : dblRange_Green_start = low : dblRange_Green_end = high
            End Select
            update_show()
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - limit1_changed, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Applies only while the settings form is open. Each gauge, hidden ones too, receives the
    ''' cached values, then set_ranges and UpdateObject run on it, in that order.
    ''' </summary>
    Public Sub update_show()
        Try
            If bolSettings_window_active Then
                If strData_type = "gauge" Then
                    Try
                        For Each gauge In DirectCast(lstObject_list, List(Of ucDashboard_gauge))
                            gauge.min_value = intMin_value
                            gauge.max_value = intMax_value
                            gauge.minor_tick_count = intMinor_tick_count
                            gauge.major_tick_count = intMajor_tick_count
                            gauge.red_range_start = dblRange_Red_start
                            gauge.red_range_end = dblRange_Red_end
                            gauge.yellow_range_start = dblRange_Yellow_start
                            gauge.yellow_range_end = dblRange_Yello_end
                            gauge.green_range_start = dblRange_Green_start
                            gauge.green_range_end = dblRange_Green_end
                            gauge.set_ranges()
                            gauge.UpdateObject()
                        Next
                    Catch ex As Exception
                        logg("Exception in ucDashboard_multi_control_viewer - update_show, Exception: " & ex.Message)
                    End Try
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - update_show, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub SaveSettings() Implements IDashboardObject.SaveSettings

    End Sub

    ''' <summary>
    ''' Only raises save_settings; saving is left to the handler of that event.
    ''' </summary>
    Public Sub save_layout() Handles frmSettings.save_layout
        Try
            RaiseEvent save_settings()
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - save_layout, Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each header handler changes one value, then raises the full set so that the listener can
    ''' apply the header in one step.
    ''' </summary>
    Public Sub show_header_changed(show_header As Boolean) Handles frmSettings.show_header_changed
        Try
            bolShow_header = show_header
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - show_header_changed, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub borderless_changed(borderless As Boolean) Handles frmSettings.borderless_changed
        Try
            bolBorderless = borderless
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - borderless_changed, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub header_text_changed(text As String) Handles frmSettings.header_text_changed
        Try
            strHeader_text = text
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - header_text_changed, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub header_font_changed(font As Font) Handles frmSettings.header_font_changed
        Try
            fntHeader_font = font
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - header_text_changed, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub header_text_color_changed(col As Color) Handles frmSettings.header_text_color_changed
        Try
            colHeader_color = col
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - header_text_changed, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub splitter_position_changed(sp As Integer) Handles frmSettings.splitter_value_changed
        Try
            intSplitter_position = sp
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - header_text_changed, Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the hosting form's geometry into the open settings form's editors; nothing happens
    ''' while the form is closed.
    ''' </summary>
    Public Sub update_parent_position_and_size(xpos As Integer, ypos As Integer, width As Integer, height As Integer, splitter_position As Integer)
        If bolSettings_window_active Then
            frmSettings.sePosx.Value = xpos
            frmSettings.sePosy.Value = ypos
            frmSettings.seWidth.Value = width
            frmSettings.seHeight.Value = height
            frmSettings.seSplitter_position.Value = splitter_position
        End If
    End Sub

    ''' <summary>
    ''' Only the header, border and splitter arguments are used, each through its own handler, so
    ''' one call raises header_setting_changed six times. An unknown colour name gives an all-zero
    ''' colour, and an exception stops the sequence after the handlers that have already run.
    ''' </summary>
    Public Sub updateChildFromMenu(name As String, description As String, type As String, location As Point, size As Point, update_frequency As Integer, machine_id As String, header_text_active As Boolean, header_text As String, header_text_font As String, header_text_size As Double, header_text_color As String, background_color As String, borderless As Boolean, splitter_position As Integer) Implements IDashboardObject.updateChildFromMenu
        Try
            borderless_changed(borderless)
            show_header_changed(header_text_active)
            header_text_changed(header_text)
            Dim f = New Font(header_text_font, CSng(header_text_size))
            header_font_changed(f)
            Dim col = Color.FromName(header_text_color)
            header_text_color_changed(col)
            splitter_position_changed(splitter_position)
        Catch ex As Exception
            logg("ucDashboard_multi_control_viewer - updateObject, message: " & ex.Message)
        End Try
    End Sub

    Public Sub updateChildLayersFromMenu(layer1 As Boolean, layer2 As Boolean, layer3 As Boolean, layer4 As Boolean, layer5 As Boolean) Implements IDashboardObject.updateChildLayersFromMenu

    End Sub

#End Region
End Class
