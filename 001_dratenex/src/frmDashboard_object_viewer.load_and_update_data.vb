' Hosts one dashboard tile and routes its data to whatever the tile shows, chosen by strType: a
' pivot chart, a grid, a gauge or counter, a moving text, a quick report, or an embedded ucObject
' control. Data arrives either pulled by LoadData (run on the bgwLoad_data background worker, with
' LoadDataComplete then calling UpdateObject) or pushed by the dashboard through UpdateData.
' UpdateObject always marshals to the UI thread and then dispatches to one per-type refresh
' routine that reads the shared dsDatasource. Per-user view state such as scroll, zoom and
' splitter position is written to a separator-joined string and read back by position.
Imports System.IO
Imports System.Text
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid


Partial Public Class frmDashboard_object_viewer
    Inherits DevExpress.XtraEditors.XtraForm
    Implements IDashboardObject
    Implements IDashboardStatusViewClient
    Implements IDashboardObjectTextScaling

    ''' <summary>
    ''' allows the picture to be transparent if wanted
    ''' </summary>
    Private Sub allowTransparentBackground()
        ' Transparency on the form's back color only takes effect once
        ' SupportsTransparentBackColor is enabled, so the style is set before the controls are
        ' made transparent.
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        tabpObjects.BackColor = Color.Transparent
        tabObject_viewer.BackColor = Color.Transparent
        scObject_viewer.Panel2.BackColor = Color.Transparent
        scObject_viewer.BackColor = Color.Transparent
        Me.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' load userspecific dashbard settings for the graph viewer
    ''' </summary>
    ''' <param name="settings"></param>
    Public Sub load_user_specific_dashboard_settings(settings As String())
        Try
            ' Reads settings by fixed position, from index 7 on, because the values this form
            ' appends when saving follow earlier entries in the same string. Each value sits in
            ' its own Try so that one unreadable entry falls back to its default without losing
            ' the others.
            If strType = "quick_report" Then
                ' A quick report needs entries 7 to 9 for vertical scroll, horizontal scroll and
                ' zoom. Its splitter position is read from index 10, and if that index is missing
                ' the inner Try swallows the error and leaves the splitter unchanged.
                If settings.Length >= 10 Then
                    'get values
                    Try
                        dblPdf_vScroll = Convert.ToDouble(settings(7))
                    Catch ex As Exception
                        dblPdf_vScroll = 0
                    End Try
                    Try
                        dblPdf_hScroll = Convert.ToDouble(settings(8))
                    Catch ex As Exception
                        dblPdf_hScroll = 0
                    End Try
                    Try
                        dblPdf_zoom = Convert.ToDouble(settings(9))
                    Catch ex As Exception
                        ' A zoom that cannot be parsed falls back to 100, while the scroll values
                        ' fall back to 0.
                        dblPdf_zoom = 100
                    End Try


                    Try
                        ' The splitter position is only stored and applied when a header text is
                        ' shown, which matches the save side: only then is it appended.
                        If bolHeader_text_active = True Then
                            Me.splitter_position = settings(10)
                            scObject_viewer.SplitterDistance = Me.splitter_position
                        End If
                    Catch ex As Exception

                    End Try

                End If

            ElseIf strType = "moving_text" Then
                ' For moving text, the save side writes the visible letter count and the text
                ' color at 7 and 8, so the splitter sits at 9. Only the flag and the splitter are
                ' taken here, and the text values are left to separate handling.
                If settings.Length >= 8 Then
                    bolUserspecific_settings = True

                    'don`t touch the moving text => use a special function

                    Try
                        If bolHeader_text_active = True Then
                            Me.splitter_position = settings(9)
                            scObject_viewer.SplitterDistance = Me.splitter_position
                        End If
                    Catch ex As Exception

                    End Try
                End If


            Else

                ' Embedded controls parse their own entries. load_settings returns the index that
                ' follows them, where the splitter value is then found; without a control that
                ' index stays at 7.
                Try

                    'in theory there is no need for quick_report
                    Dim i_first_position As Integer = 7

                    If ucObject IsNot Nothing Then
                        i_first_position = ucObject.load_settings(settings)
                    End If

                    If bolHeader_text_active = True Then
                        Me.splitter_position = settings(i_first_position)
                        scObject_viewer.SplitterDistance = Me.splitter_position
                    End If

                Catch ex As Exception

                End Try

            End If

        Catch ex As Exception
            logg("could not load user_specific_dashboard_settings, exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' do somcali operations before the dashboard objects get scalled (isnsred to avoid flickering)
    ''' </summary>
    Public Sub before_initial_scaling()
        ' Sizes the tab page to its tab control before the embedded control runs its own
        ' pre-scaling step, so the control scales against the final page size.
        Try
            If ucObject IsNot Nothing Then

                Me.tabpObjects.Width = Me.tabObject_viewer.Width
                Me.tabpObjects.Height = Me.tabObject_viewer.Height

                ucObject.before_initial_scaling()

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' do somcali operations after the dashboard objects get scalled (isnsred to avoid flickering)
    ''' </summary>
    Public Sub after_initial_scaling()
        Try
            ' Does nothing for tiles without an embedded control; any exception is ignored.
            If ucObject IsNot Nothing Then

                ucObject.after_initial_scaling()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub XtraForm1_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' Processes pending window messages once the form is first shown, letting it paint before
        ' further work continues.
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' save the usersettings for the dashbaord
    ''' </summary>
    ''' <returns></returns>
    Public Function save_user_specific_dashboard_setting_string() As String
        Try
            Dim strReturn As String = ""

            If strType = "quick_report" Then

                strReturn = settings_separator & dblPdf_vScroll.ToString & settings_separator & dblPdf_hScroll.ToString & settings_separator & dblPdf_zoom.ToString

            ElseIf strType = "moving_text" Then

                strReturn = settings_separator & number_of_visible_letters.ToString & settings_separator & strText_color

            ElseIf ucObject IsNot Nothing Then

                ' Embedded controls provide their own fragment; a tile of any other type without a
                ' control contributes an empty string before the splitter part.
                strReturn = ucObject.save_user_specific_settings

            End If

            If bolHeader_text_active = True Then
                strReturn = strReturn & settings_separator & Me.splitter_position
            End If

            Return strReturn

        Catch ex As Exception
            logg("frmDashboard_object_viewer - save_user_specific_dashboard_setting_string, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Reached only after an exception has been logged, so a failed save yields an empty
        ' settings string.
        Return ""
    End Function

    Private Sub frmReport_viewer_Shown(sender As Object, e As EventArgs) Handles Me.Shown
    End Sub

    ''' <summary>
    ''' Runs on Load and adds an extra entry to the window's system menu for every type except grid,
    ''' grid_multiline and website. It uses command id 8191 and the caption from tlFensavo.Tl(45).
    ''' </summary>
    Private Sub add_system_menu_item() Handles MyBase.Load

        If strType <> "grid" And strType <> "grid_multiline" And strType <> "website" Then

            Try
                AppendMenu(GetSystemMenu(Me.Handle, False), MenuFlags.MF_STRING, 8191, tlFensavo.Tl(45))
            Catch ex As Exception
                logg("Errors occurred in frmDashboard_object_viewer, add_system_menu_item, message : " & ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so LoadData must not touch controls; drawing happens later in
    ''' LoadDataComplete through UpdateObject.
    ''' </summary>
    Private Sub load_grid_async(sender As Object, e As System.ComponentModel.DoWorkEventArgs) _
        Handles bgwLoad_data.DoWork
        Try
            LoadData()
        Catch ex As Exception
            logg("Exception in frmDashboard_graph_viewer - load_grid_async, error when loading data, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub LoadData() Implements IDashboardObject.LoadData
        Try
            ' Loading is skipped entirely while updates are paused or the settings window is open,
            ' so dsDatasource keeps its previous content.
            If bolUpdate_paused = False Then
                If settings_window_active = False Then
                    ' OPC types fetch their value by process link instead of running a query.
                    If strType = "opc_counter" Or strType = "opc_gauge" Then
                        dsDatasource = objws.fensavo_get_opc_value_by_record_link(StrCompany_id, StrCompany_key, intProcess_link)
                    ElseIf strSql_query <> "" Then
                        ' A query is only run here when there is no embedded control, because a
                        ' control fetches its own data below.
                        If ucObject Is Nothing Then
                            Dim sql_replaced As String = replace_query_day_tags(strSql_query)
                            dsDatasource = objws.fensavo_execute_sql_overview_text(StrCompany_id, StrCompany_key, sql_replaced, strSql_datasource)
                        End If

                    End If

                    If ucObject IsNot Nothing Then
                        ' Controls implementing IDashboardObject load from their own source. The
                        ' others get their data through load_data from this form.
                        If TypeOf (ucObject) Is IDashboardObject Then
                            'call intern datasource  => ucObject loads it itself
                            DirectCast(ucObject, IDashboardObject).LoadData()
                        Else
                            'call external datasource  => comming from frmDashboard_graph_viewer
                            ucObject.load_data()

                        End If
                    End If

                End If
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_graph_viewer - LoadData, error when loading data, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the four day placeholders for quoted local timestamps. For example,
    ''' &lt;%today_start%&gt; becomes 'yyyy-MM-dd 00:00:00' for the current day, and
    ''' &lt;%yesterday_end%&gt; becomes the previous day at 23:59:59. On any error the query comes
    ''' back unchanged.
    ''' </summary>
    Private Function replace_query_day_tags(sql_query As Object) As String
        Try
            Dim sql_query_replaced As String = CStr(sql_query).Replace("<%today_start%>", Chr(39) & Now.ToString("yyyy-MM-dd") & " 00:00:00" & Chr(39))
            sql_query_replaced = sql_query_replaced.Replace("<%today_end%>", Chr(39) & Now.ToString("yyyy-MM-dd") & " 23:59:59" & Chr(39))
            sql_query_replaced = sql_query_replaced.Replace("<%yesterday_start%>", Chr(39) & Now.AddDays(-1).ToString("yyyy-MM-dd") & " 00:00:00" & Chr(39))
            sql_query_replaced = sql_query_replaced.Replace("<%yesterday_end%>", Chr(39) & Now.AddDays(-1).ToString("yyyy-MM-dd") & " 23:59:59" & Chr(39))
            Return sql_query_replaced
        Catch ex As Exception
            Return sql_query
        End Try
    End Function

    ''' <summary>
    ''' Handles data pushed by the dashboard. It is ignored while the settings window is open, or
    ''' when the tile uses neither an external source nor the status view.
    ''' </summary>
    Public Sub UpdateData(data As DataSet) Implements IDashboardObject.UpdateData
        Try
            If settings_window_active = False Then
                'it is possible that the datasource for the specialtype comes from the mainwindow => set strDatasource_type

                If UseDashboardExternalDataSource Or UseDashboardStatusViewClient Then

                    ' The status view receives one shared table and narrows it down for this tile
                    ' before passing it on.
                    If UseDashboardStatusViewClient Then

                        'this is only used for the message_view
                        Dim dw_data As New DataView(data.Tables(0))

                        'assign machine_id if not overview to show alerts, productionscreen or workinstructions for the specific machine_id
                        If strType <> "overview" Then
                            If machine_id <> "" Then
                                ' Single quotes are doubled so the value stays a literal in the
                                ' RowFilter expression; for example, A'1 becomes machine_id =
                                ' 'A''1'.
                                dw_data.RowFilter = "machine_id = '" & machine_id.Replace("'", "''") & "'"
                            End If
                        End If

                        'generate complete list of datatable => needed for grid

                        Dim dt_complete As DataTable = dw_data.ToTable
                        ' A second copy of the filtered rows is iterated, so that columns can be
                        ' removed from dt_complete without changing the collection being
                        ' enumerated.
                        Dim dt_only_specified_field As DataTable

                        If strType <> "overview" Then
                            If strType <> "split_text" Then

                                dt_only_specified_field = dw_data.ToTable

                                ' When a field name is set, every column but that one is dropped.
                                ' An empty name, or the overview and split_text types, keeps all
                                ' columns.
                                If strExternalSourceFieldName <> "" Then
                                    'just romemove the fields which are not used

                                    For Each col As DataColumn In dt_only_specified_field.Columns
                                        If col.ColumnName <> strExternalSourceFieldName Then
                                            dt_complete.Columns.Remove(col.ColumnName)
                                        End If
                                    Next

                                End If
                            End If
                        End If

                        'just remove the colums from the original table   => keep the reference of the original datatable for the wp_sortboards
                        data.Tables.Clear()
                        ' Tables are replaced inside the same DataSet object instead of a new one
                        ' being assigned, so holders of that DataSet reference see the filtered
                        ' table.
                        data.Tables.Add(dt_complete)

                    End If

                    ' With an embedded control, the data goes to the control; otherwise it becomes
                    ' dsDatasource for the built-in views. UpdateObject then redraws in both
                    ' cases.
                    If ucObject IsNot Nothing Then
                        If TypeOf (ucObject) Is IDashboardObject Then
                            DirectCast(ucObject, IDashboardObject).UpdateData(data)
                        Else
                            ucObject.UpdateData()

                        End If
                    Else
                        dsDatasource = data
                    End If
                    UpdateObject()

                End If
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_graph_viewer - UpdateData, error when loading data, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Called on the UI thread when the background load ends; it redraws unless the settings window
    ''' is open.
    ''' </summary>
    Private Sub LoadDataComplete(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_data.RunWorkerCompleted
        Try
            If settings_window_active = False Then
                UpdateObject()
            End If

        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - load_data, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub UpdateObject() Implements IDashboardObject.UpdateObject
        Try

            If bolUpdate_paused = False Then
                ' Calls from worker threads are re-posted to the UI thread through Invoke, where
                ' the same method runs again and takes the Else branch.
                If Me.InvokeRequired Then
                    'initiates the delegate
                    Dim d As New UpdateObjectDelegate(AddressOf UpdateObject)
                    Me.Invoke(d)
                Else
                    ' Times in dsDatasource are converted before any view reads them, on every
                    ' refresh.
                    convertFromLocalToDBTime(dsDatasource)

                    If strType = "graph" Then
                        UpdateGraph()
                    ElseIf strType = "grid" Or strType = "grid_multiline" Then
                        UpdateGrid()
                    ElseIf strType = "gauge" Or strType = "opc_gauge" Then
                        UpdateGauge()
                    ElseIf strType = "counter" Or strType = "opc_counter" Then
                        UpdateCounter()
                    ElseIf strType = "excel" Then
                        UpdateExcel()
                    ElseIf strType = "website" Then
                    ElseIf strType = "moving_text" Then
                        UpdateMovingText()
                    ElseIf strType = "quick_report" Then
                        UpdateQuickReports()
                    Else
                        ' Any other type is handed to the embedded control, if present; with no
                        ' control nothing is drawn.
                        If ucObject IsNot Nothing Then
                            If TypeOf (ucObject) Is IDashboardObject Then
                                DirectCast(ucObject, IDashboardObject).UpdateObject()
                            Else
                                ucObject.update_control()
                            End If
                        End If
                    End If

                End If
            End If

        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - load_data, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub UpdateGraph()

        Try

            Dim pm_palette As DevExpress.XtraCharts.Palette
            If dsDatasource IsNot Nothing Then
                If dsDatasource.Tables.Count > 0 Then
                    ' A new palette is built on each refresh, so colors from earlier data do not
                    ' carry over.
                    pm_palette = New DevExpress.XtraCharts.Palette("customPalette")

                    Dim dt As DataTable = dsDatasource.Tables(0)
                    pgGrid.SuspendLayout()
                    'getting color data from the select statement
                    If dt.Columns.Contains("color") Then
                        Dim idex As Integer = 0
                        Dim current_color As Color

                        ' modChart.chart_color() is called before arrColor is read in the loop.
                        modChart.chart_color()

                        For Each dr As System.Data.DataRow In dt.Rows
                            ' Each "Automatic" row takes the next color from arrColor, with the
                            ' index wrapping from 29 back to 0. Any other value reuses
                            ' current_color, which is the last automatic color picked so far, or
                            ' Color's default before the first one. One palette entry is added per
                            ' row.
                            If dr.Item("color") = "Automatic" Or dr.Item("color") = "automatic" Then
                                current_color = arrColor(idex)
                                idex = idex + 1
                                If idex = 30 Then idex = 0
                            End If
                            pm_palette.Add(current_color)
                        Next

                        palette = pm_palette

                        Try
                            ' The first column is used as sort field and "color" as color field.
                            ' If reading them fails, both are cleared to empty strings.
                            sort_field = dt.Columns(0).ColumnName
                            If dt.Columns.Contains("color") Then color_field = "color"
                        Catch ex As Exception
                            sort_field = ""
                            color_field = ""
                        End Try

                        pgGrid.DataSource = dt

                    Else
                        pgGrid.DataSource = dt
                    End If

                    ' Fields are regenerated from the new table before captions are set, because
                    ' the caption loop walks pgGrid.Fields.
                    pgGrid.RetrieveFields()

                    For Each tempPivotField As PivotGridField In pgGrid.Fields
                        'display "value" translated caption for each column
                        tempPivotField.Caption = ttTranslate_table.translate(tempPivotField.FieldName)
                    Next

                    'Assign the settings from the current window to every new chart
                    If strXmlLayout1 IsNot Nothing And strXmlLayout1 <> "" Then
                        ' The stream is rebuilt only when the layout XML differs from the cached
                        ' copy. The old stream is disposed first, so at most one stream is held.
                        If strXmlLayout1InMemoryStream <> strXmlLayout1 Then
                            strXmlLayout1InMemoryStream = strXmlLayout1

                            If msXmlLayout1MemoryStream Is Nothing Then
                                msXmlLayout1MemoryStream = New MemoryStream(Encoding.UTF8.GetBytes(strXmlLayout1))
                            Else
                                msXmlLayout1MemoryStream.Dispose()
                                msXmlLayout1MemoryStream = New MemoryStream(Encoding.UTF8.GetBytes(strXmlLayout1))
                            End If

                        End If
                        pgGrid.RestoreLayoutFromStream(msXmlLayout1MemoryStream)
                        ' Rewinds the stream after restoring, so the next refresh can restore from
                        ' the same cached stream without rebuilding it.
                        msXmlLayout1MemoryStream.Position = 0

                        bolLoadGridSettingsFirstTime = True
                    End If


                End If
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - UpdateGraph, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Runs whether or not the update succeeded, so the pivot grid's layout is not left
            ' suspended after an exception.
            pgGrid.ResumeLayout()
        End Try

    End Sub

    Private Sub UpdateGrid()
        Try
            ' Focus, top row and selection are captured before rebinding, because assigning a new
            ' DataSource resets them. Row handles are saved, so after the rebind they point to the
            ' same positions in the new data.
            If ds_is_valid(dsDatasource) Then
                Dim int_row_index As Integer = -1
                Dim selected_rows() As Integer = Nothing
                ' Only the focused row and selected rows depend on there being a selection; the
                ' scroll position is captured in every case.
                If gvGrid.SelectedRowsCount > 0 Then
                    int_row_index = gvGrid.FocusedRowHandle
                    'provide the index to the grid => if grid is clicked and previous focused element has changed
                    selected_rows = gvGrid.GetSelectedRows
                End If
                Dim int_scroll_position As Integer = -1
                'get the actual position

                int_scroll_position = gvGrid.TopRowIndex

                gcGrid.DataSource() = dsDatasource.Tables(0)

                'Set to row
                If int_scroll_position <> -1 Then
                    gvGrid.TopRowIndex = int_scroll_position
                End If

                ' Set the row focus to fix the bug
                If int_row_index <> -1 Then
                    gvGrid.FocusedRowHandle = int_row_index
                End If


                ' Groups are expanded after each rebind, so grouped rows stay visible.
                gvGrid.OptionsBehavior.AutoExpandAllGroups = True

                'show all selecte
                gvGrid.ClearSelection()
                If selected_rows IsNot Nothing Then

                    If selected_rows.Length > 0 Then
                        For Each selected_row As Integer In selected_rows
                            gvGrid.SelectRow(selected_row)
                        Next
                    End If
                End If
                gvGrid.OptionsSelection.EnableAppearanceFocusedCell = False
                gvGrid.OptionsSelection.EnableAppearanceFocusedRow = False
                ' Disabling the focus and hide-selection appearances means only the re-applied
                ' selection is highlighted, even when the grid loses focus.
                gvGrid.OptionsSelection.EnableAppearanceHideSelection = False


                'Assign the settings from the current window to every new chart
                If first_time = True Then
                    ' first_time is cleared only after a saved layout has actually been applied.
                    ' Until then this block, including apply_forced_layout and ClearSelection,
                    ' runs on every refresh.
                    If strXmlLayout1 IsNot Nothing And strXmlLayout1 <> "" Then
                        first_time = False
                        apply_layout()
                    End If
                    apply_forced_layout()
                    gvGrid.ClearSelection()
                End If

            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - UpdateGrid, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub UpdateGauge()
        Try
            Dim dbl_random As Double
            Dim r As New Random()
            dbl_random = r.NextDouble()

            ' Only the first cell of the first table's first row is shown, and only if it is
            ' numeric. The gauge gets Nothing as its color argument.
            If ds_is_valid(dsDatasource) Then
                If IsNumeric(dsDatasource.Tables(0).Rows(0).Item(0)) Then
                    Dim dbl_value As Double = dsDatasource.Tables(0).Rows(0).Item(0)
                    ucGauge.show_gauge_dashboard(dbl_value, Nothing)
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - UpdateGauge, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub UpdateCounter()
        Try
            Dim dbl_random As Double
            Dim r As New Random()
            dbl_random = r.NextDouble()

            If ds_is_valid(dsDatasource) Then

                ' A Color compared with Nothing equals the default empty Color, so arrColor =
                ' Nothing here means "no row color given".
                Dim arrColor As Color = Nothing

                If IsNumeric(dsDatasource.Tables(0).Rows(0).Item(0)) Then
                    If dsDatasource.Tables(0).Columns.Contains("color") Then
                        Try
                            ' An unknown color name gives a color with alpha 0, which is replaced
                            ' by the default color, as is any name that fails to convert.
                            arrColor = Color.FromName(dsDatasource.Tables(0).Rows(0).Item("color"))
                            If arrColor.A = 0 Then arrColor = colDefault_color
                        Catch ex As Exception
                            arrColor = colDefault_color
                        End Try
                    End If

                    Dim dbl_value As Double = dsDatasource.Tables(0).Rows(0).Item(0)

                    ' Ranges are tested in order 1 to 4 with inclusive bounds, and the first match
                    ' wins. A range whose start equals its end is disabled, and ranges apply only
                    ' when the row carries no color. For example, with range 1 from 0 to 40 and
                    ' range 2 from 40 to 80, a value of 40 takes colRange_1 and 50 takes
                    ' colRange_2.
                    If dbl_value >= dblRange_1_start And dbl_value <= dblRange_1_end And
                    dblRange_1_start <> dblRange_1_end And arrColor = Nothing Then

                        ucGauge.show_gauge_dashboard(dbl_value, colRange_1)

                    ElseIf dbl_value >= dblRange_2_start And dbl_value <= dblRange_2_end And
                        dblRange_2_start <> dblRange_2_end And arrColor = Nothing Then

                        ucGauge.show_gauge_dashboard(dbl_value, colRange_2)
                    ElseIf dbl_value >= dblRange_3_start And dbl_value <= dblRange_3_end And
                        dblRange_3_start <> dblRange_3_end And arrColor = Nothing Then

                        ucGauge.show_gauge_dashboard(dbl_value, colRange_3)
                    ElseIf dbl_value >= dblRange_4_start And dbl_value <= dblRange_4_end And
                        dblRange_4_start <> dblRange_4_end And arrColor = Nothing Then

                        ucGauge.show_gauge_dashboard(dbl_value, colRange_4)
                    Else
                        ' No range matched: the row color is used when one was read, and the
                        ' default color otherwise.
                        If arrColor = Nothing Then
                            ucGauge.show_gauge_dashboard(dbl_value, colDefault_color)
                        Else
                            ucGauge.show_gauge_dashboard(dbl_value, arrColor)
                        End If

                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - UpdateCounter, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub



End Class
