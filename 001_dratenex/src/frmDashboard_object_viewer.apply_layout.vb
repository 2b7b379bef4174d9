' Restores each dashboard object's saved appearance from the XML strings in strXmlLayout1 and
' strXmlLayout2 onto the control that strType selects: the pivot grid and chart, the grid view, or
' the gauge user control (dial, counter or moving text). When a gauge-type layout is missing or
' its ranges can't be read back, apply_layout falls back to a fixed set of default ranges.
' apply_forced_layout then locks grid customisation to dashboard creators in edit mode. The
' remaining handlers load the object's SQL text, choose between minimising and removing the object
' when it is closed, open the matching design tool, and toggle maximise on double-click.
Imports System.IO
Imports System.Text
Imports DevExpress.XtraCharts.Wizard
Imports DevExpress.XtraGauges.Base
Imports DevExpress.XtraGauges.Core
Imports DevExpress.XtraPivotGrid
Imports Microsoft.Office.Interop

Partial Public Class frmDashboard_object_viewer
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub apply_layout()
        ' Stays True until a layout's range data is read back successfully; while it is still True
        ' at the end, gauge, counter and moving-text objects receive the default ranges set
        ' further down.
        Dim bolNo_counter_range As Boolean = True                                      '2023-09-04

        ' With no primary layout the whole restore is skipped, so a gauge-type object then gets
        ' only the defaults.
        If strXmlLayout1 <> "" Then
            Try
                If strType = "graph" Then

                    ' The pivot grid is restored before the chart because the chart then uses the
                    ' pivot grid as its data source and refreshes from it; the chart's own layout
                    ' comes from the second string.
                    Me.pgGrid.RestoreLayoutFromStream(New MemoryStream(Encoding.UTF8.GetBytes(strXmlLayout1)))
                    If Not strXmlLayout2 Is Nothing And strXmlLayout2 <> "" Then
                        Me.ccPivotChart.LoadFromStream(New MemoryStream(Encoding.UTF8.GetBytes(strXmlLayout2)))
                        Me.ccPivotChart.DataSource = pgGrid
                        Me.ccPivotChart.RefreshData()
                    End If
                ElseIf strType = "grid" Or strType = "grid_multiline" Then

                    Try

                        ' For grids the second string is not XML but a boolean as text, e.g.
                        ' "True" or "False". If it does not convert, the exception is swallowed
                        ' and showGridColumnHeaders keeps its current value.
                        Me.gvGrid.RestoreLayoutFromStream(New MemoryStream(Encoding.UTF8.GetBytes(strXmlLayout1)))
                        If strXmlLayout2 <> "" Then
                            Try
                                Me.showGridColumnHeaders = CBool(strXmlLayout2)
                            Catch ex As Exception

                            End Try
                        End If

                    Catch ex As Exception
                        Call modShared.logg("Exception in frmDashboard_object_viewer - apply_layout, Exception: " & ex.Message)
                    End Try

                    ' Runs even when the restore failed, so every column caption is replaced by
                    ' the translation of its field name, overwriting any caption stored in the
                    ' layout.
                    For Each currColumn As DevExpress.XtraGrid.Columns.GridColumn In gvGrid.Columns
                        currColumn.Caption = ttTranslate_table.translate(currColumn.FieldName)
                    Next
                ElseIf strType = "gauge" Or strType = "opc_gauge" Then

                    Try
                        ' The control is prepared for dashboard use, at position 0 with black
                        ' text, before its layout is restored.
                        Me.ucGauge.application_using_me = "DASHBOARD"
                        Me.ucGauge.gauge_pos = 0
                        Me.ucGauge.ForeColor = Color.Black
                        If Not strXmlLayout1 Is Nothing And strXmlLayout1 <> "" Then
                            ' After the restore, the ranges are read back from scale 0 of the
                            ' circular gauge. Range index 0 is treated as green, 1 as yellow and 2
                            ' as red, and each is copied both into the control and into this
                            ' form's range fields. If the scale has fewer than three ranges, the
                            ' lookup throws, the rest is skipped and the flag stays True, so the
                            ' defaults below overwrite everything.
                            Me.ucGauge.gauge.RestoreLayoutFromStream(New MemoryStream(Encoding.UTF8.GetBytes(strXmlLayout1)))
                            'load the ranges
                            Try

                                Me.ucGauge.green_range_start = Me.ucGauge.CircularGauge1.Scales(0).Ranges(0).StartValue
                                Me.ucGauge.green_range_end = Me.ucGauge.CircularGauge1.Scales(0).Ranges(0).EndValue
                                dblRange_Green_start = Me.ucGauge.green_range_start                          '2023-08-09  
                                dblRange_Green_end = Me.ucGauge.green_range_end

                                Me.ucGauge.yellow_range_start = Me.ucGauge.CircularGauge1.Scales(0).Ranges(1).StartValue
                                Me.ucGauge.yellow_range_end = Me.ucGauge.CircularGauge1.Scales(0).Ranges(1).EndValue
                                dblRange_Yellow_start = Me.ucGauge.yellow_range_start                       '2023-08-09  
                                dblRange_yellow_end = Me.ucGauge.yellow_range_end

                                Me.ucGauge.red_range_start = Me.ucGauge.CircularGauge1.Scales(0).Ranges(2).StartValue
                                Me.ucGauge.red_range_end = Me.ucGauge.CircularGauge1.Scales(0).Ranges(2).EndValue
                                dblRange_Red_start = Me.ucGauge.red_range_start                                 '2023-08-09  
                                dblRange_Red_end = Me.ucGauge.red_range_end

                                Me.ucGauge.major_tickcount = Me.ucGauge.CircularGauge1.Scales(0).MajorTickCount
                                Me.ucGauge.minor_tickcount = Me.ucGauge.CircularGauge1.Scales(0).MinorTickCount

                                Me.ucGauge.min_value = Me.ucGauge.CircularGauge1.Scales(0).MinValue
                                Me.ucGauge.max_value = Me.ucGauge.CircularGauge1.Scales(0).MaxValue
                                bolNo_counter_range = False
                                ' The digital display is hidden only when the ranges were read
                                ' successfully; the defaults block below hides it for dial gauges
                                ' in the other case.
                                Me.ucGauge.gcDigital.Visible = False
                            Catch ex As Exception

                            End Try
                        End If
                        ' Pushes the six green, yellow and red bounds into the control, whether
                        ' they came from the layout or are the control's existing values.
                        Me.ucGauge.set_ranges(Me.ucGauge.green_range_start, Me.ucGauge.green_range_end, Me.ucGauge.yellow_range_start, _
                                         Me.ucGauge.yellow_range_end, Me.ucGauge.red_range_start, Me.ucGauge.red_range_end)

                    Catch ex As Exception
                        Call modShared.logg("Exception in frmDashboard_object_viewer - apply_layout, Exception: " & ex.Message)
                    End Try
                ElseIf strType = "counter" Or strType = "opc_counter" Then
                    Me.ucGauge.application_using_me = "DASHBOARD"                                               '2022-01-17
                    Me.ucGauge.gauge_pos = 0
                    Me.ucGauge.ForeColor = Color.Black
                    ' Counters use the digital display, so its layout, not the dial's, is restored
                    ' from the first string.
                    Me.ucGauge.is_digital = True
                    If Not strXmlLayout1 Is Nothing And strXmlLayout1 <> "" Then
                        Me.ucGauge.gcDigital.RestoreLayoutFromStream(New MemoryStream(Encoding.UTF8.GetBytes(strXmlLayout1)))
                        'load the ranges
                        Try
                            Dim array_param As String()
                            ' The second string holds the counter settings as parts joined by
                            ' path_separator. The first 11 parts are required: four start/end
                            ' range pairs, then min, max and the number of decimals. For example,
                            ' the parts 0,25,25,50,50,75,75,100,0,100,2 give ranges 0–25, 25–50,
                            ' 50–75 and 75–100, a scale of 0 to 100 and two decimals.
                            array_param = Split(strXmlLayout2, path_separator)

                            If array_param.Length >= 11 Then
                                dblRange_1_start = CDbl(array_param(0))
                                dblRange_1_end = CDbl(array_param(1))
                                dblRange_2_start = CDbl(array_param(2))
                                dblRange_2_end = CDbl(array_param(3))
                                dblRange_3_start = CDbl(array_param(4))
                                dblRange_3_end = CDbl(array_param(5))
                                dblRange_4_start = CDbl(array_param(6))
                                dblRange_4_end = CDbl(array_param(7))
                                ' CInt rounds min and max to whole numbers, so a stored "99.6"
                                ' becomes 100.
                                Me.ucGauge.min_value = CInt(array_param(8))
                                Me.ucGauge.max_value = CInt(array_param(9))
                                Me.ucGauge.number_of_decimals_shown = CInt(array_param(10))
                                ' The flag is cleared once the 11 required parts have converted,
                                ' so missing colour parts do not bring back the defaults.
                                bolNo_counter_range = False
                                Try
                                    ' Parts 11 to 15 are optional colour names. With only 11
                                    ' parts, each index lookup throws and that colour falls back
                                    ' to White.
                                    colRange_1 = Color.FromName(array_param(11))
                                Catch
                                    colRange_1 = Color.White
                                End Try
                                Try
                                    colRange_2 = Color.FromName(array_param(12))
                                Catch ex As Exception
                                    colRange_2 = Color.White
                                End Try
                                Try
                                    colRange_3 = Color.FromName(array_param(13))
                                Catch ex As Exception
                                    colRange_3 = Color.White
                                End Try
                                Try
                                    colRange_4 = Color.FromName(array_param(14))
                                Catch ex As Exception
                                    colRange_4 = Color.White
                                End Try

                                Try
                                    colDefault_color = Color.FromName(array_param(15))
                                Catch ex As Exception
                                    colDefault_color = Color.White
                                End Try
                                Try
                                    ' Keeps a copy of the control's min and max in this form's
                                    ' fields.
                                    intMin_value = Me.ucGauge.min_value
                                    intMax_value = Me.ucGauge.max_value
                                Catch ex As Exception

                                End Try

                            End If
                        Catch ex As Exception

                        End Try
                    End If
                    ' The control still receives its own green/yellow/red bounds here. The four
                    ' counter ranges parsed above are held only in this form's fields.
                    Me.ucGauge.set_ranges(Me.ucGauge.green_range_start, Me.ucGauge.green_range_end, Me.ucGauge.yellow_range_start, _
                                         Me.ucGauge.yellow_range_end, Me.ucGauge.red_range_start, Me.ucGauge.red_range_end)
                ElseIf strType = "moving_text" Then
                    Me.ucGauge.application_using_me = "DASHBOARD"                                               '2022-01-17       '2023-08-26
                    Me.ucGauge.gauge_pos = 0
                    Me.ucGauge.ForeColor = Color.Black
                    Me.ucGauge.is_digital = True
                    If Not strXmlLayout1 Is Nothing And strXmlLayout1 <> "" Then
                        Me.ucGauge.gcDigital.RestoreLayoutFromStream(New MemoryStream(Encoding.UTF8.GetBytes(strXmlLayout1)))
                        'load the ranges
                        Try
                            Dim array_param As String()
                            ' For moving text, the second string's first part is the number of
                            ' visible letters and the second is a text colour name, e.g. "20" and
                            ' "Red".
                            array_param = Split(strXmlLayout2, path_separator)

                            If array_param.Length >= 1 Then
                                Me.number_of_visible_letters = CInt(array_param(0))
                                Try
                                    ' With only one part the lookup throws and the colour becomes
                                    ' "Automatic".
                                    Me.strText_color = array_param(1)
                                Catch ex As Exception
                                    Me.strText_color = "Automatic"
                                End Try
                                bolNo_counter_range = False
                            End If
                        Catch ex As Exception
                            ' If the letter count does not convert, 10 letters are used and the
                            ' flag stays True, so the default ranges are applied below as well.
                            Me.number_of_visible_letters = 10
                        End Try
                    End If
                    Me.ucGauge.set_ranges(Me.ucGauge.green_range_start, Me.ucGauge.green_range_end, Me.ucGauge.yellow_range_start, _
                                         Me.ucGauge.yellow_range_end, Me.ucGauge.red_range_start, Me.ucGauge.red_range_end)

                End If
            Catch ex As Exception
                Call modShared.logg("Exception in frmDashboard_object_viewer - apply_layout, Exception: " & ex.Message)
            End Try
        End If
        Try
            ' Applies to the gauge types only when no range data was read above. This happens when
            ' the layout was empty, when reading the ranges threw, or when too few parameter parts
            ' were present.
            If bolNo_counter_range And (strType = "gauge" Or strType = "counter" Or strType = "moving_text" Or              '2023-09-04
                                    strType = "opc_gauge" Or strType = "opc_counter") Then

                Me.ucGauge.application_using_me = "DASHBOARD"                                       '2022-01-17


                ' Text-based types switch to the digital display, while dial gauges hide it.
                If strType = "counter" Or strType = "moving_text" Or strType = "opc_counter" Then
                    Me.ucGauge.is_digital = True                                                    '2022-11-17
                Else
                    Me.ucGauge.gcDigital.Visible = False
                End If
                ' Default split of a 0–100 scale: red 0–30, yellow 30–70 and green 70–100, with 11
                ' major ticks (every 10 units) and 5 minor ticks.
                Me.ucGauge.green_range_start = 70                '2023-08-26
                Me.ucGauge.green_range_end = 100
                Me.ucGauge.yellow_range_start = 30
                Me.ucGauge.yellow_range_end = 70
                Me.ucGauge.red_range_start = 0
                Me.ucGauge.red_range_end = 30

                Me.ucGauge.major_tickcount = 11
                Me.ucGauge.minor_tickcount = 5


                Me.ucGauge.min_value = 0
                Me.ucGauge.max_value = 100
                Me.ucGauge.set_ranges(Me.ucGauge.green_range_start, Me.ucGauge.green_range_end, Me.ucGauge.yellow_range_start, _
                                     Me.ucGauge.yellow_range_end, Me.ucGauge.red_range_start, Me.ucGauge.red_range_end)
            End If
        Catch ex As Exception
            Call modShared.logg("Exception in frmDashboard_object_viewer - apply_layout, set standard for gauges, Exception: " & ex.Message)
        End Try
    End Sub

    Private Sub apply_forced_layout()
        Try
            If strType <> "graph" Then
                If strType = "grid" Then
                    ' Customisation is granted only to a creator who is in edit mode. Everyone
                    ' else can still open the column menu but cannot move, sort, resize or filter
                    ' columns, or use the footer, group panel or conditional formatting menus.
                    Dim bol_is_dashboard_admin As Boolean = bolEdit_mode And bolCreator
                    Me.gvGrid.OptionsCustomization.AllowColumnMoving = bol_is_dashboard_admin
                    Me.gvGrid.OptionsCustomization.AllowSort = bol_is_dashboard_admin
                    Me.gvGrid.OptionsCustomization.AllowColumnResizing = bol_is_dashboard_admin
                    Me.gvGrid.OptionsCustomization.AllowFilter = bol_is_dashboard_admin
                    Me.gvGrid.OptionsMenu.EnableColumnMenu = True
                    ' The layout handler receives the same admin decision so that its behaviour
                    ' matches the grid options.
                    Me.lhLayout_handler.bolDashboard_admin = bol_is_dashboard_admin
                    Me.gvGrid.OptionsMenu.EnableFooterMenu = bol_is_dashboard_admin
                    Me.gvGrid.OptionsMenu.EnableGroupPanelMenu = bol_is_dashboard_admin
                    Me.gvGrid.OptionsMenu.ShowConditionalFormattingItem = bol_is_dashboard_admin
                    Me.gvGrid.OptionsView.ColumnAutoWidth = False                                               '2023-09-15
                    Me.gvGrid.OptionsSelection.MultiSelect = True
                    'change the column header to the selected language
                    For Each currColumn As DevExpress.XtraGrid.Columns.GridColumn In gvGrid.Columns
                        ' Captions are translated from the field names again here, after the
                        ' permissions are set.
                        currColumn.Caption = ttTranslate_table.translate(currColumn.FieldName)
                    Next

                ElseIf strType <> "gauge" Then
                    If strType = "grid_multiline" Then
                        Dim bol_is_dashboard_admin As Boolean = bolEdit_mode And bolCreator
                        Me.gvGrid.OptionsCustomization.AllowColumnMoving = bol_is_dashboard_admin
                        Me.gvGrid.OptionsCustomization.AllowSort = bol_is_dashboard_admin                    '2022-09-09
                        Me.gvGrid.OptionsCustomization.AllowColumnResizing = bol_is_dashboard_admin
                        Me.gvGrid.OptionsCustomization.AllowFilter = bol_is_dashboard_admin
                        Me.gvGrid.OptionsMenu.EnableColumnMenu = True
                        Me.lhLayout_handler.bolDashboard_admin = bol_is_dashboard_admin
                        Me.gvGrid.OptionsMenu.EnableFooterMenu = bol_is_dashboard_admin
                        Me.gvGrid.OptionsMenu.EnableGroupPanelMenu = bol_is_dashboard_admin
                        Me.gvGrid.OptionsMenu.ShowConditionalFormattingItem = bol_is_dashboard_admin        '2023-09-13
                        Me.gvGrid.OptionsView.ColumnAutoWidth = False                                               '2023-09-15
                        Me.gvGrid.OptionsSelection.MultiSelect = True
                        ' Multiline grids get a read-only, word-wrapping memo editor, registered
                        ' with the grid control and assigned to every column, so long cell text
                        ' wraps instead of being cut off.
                        Dim ritemMemoFiledsConfig = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
                        ritemMemoFiledsConfig.ReadOnly = True
                        ritemMemoFiledsConfig.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
                        ritemMemoFiledsConfig.WordWrap = True
                        gvGrid.GridControl.RepositoryItems.Add(ritemMemoFiledsConfig)

                        For Each currColumn As DevExpress.XtraGrid.Columns.GridColumn In gvGrid.Columns
                            currColumn.Caption = ttTranslate_table.translate(currColumn.FieldName)
                            currColumn.ColumnEdit = ritemMemoFiledsConfig
                        Next
                    End If
                End If
            End If
        Catch ex As Exception
            Call modShared.logg("Exception in frmDashboard_object_viewer - apply_forced_layout, Exception: " & ex.Message)
        End Try
    End Sub

    Private Sub load_sql_querry()
        Try
            Dim ds_sql_info As DataSet
            ' Fetches the object's stored query through the web service, using the company id and
            ' key together with intSql_id.
            ds_sql_info = objws.fensavo_get_user_defined_sql(StrCompany_id, StrCompany_key, Me.intSql_id)

            If ds_is_valid(ds_sql_info) = True Then
                Dim row_sql_querry As DataRow
                row_sql_querry = ds_sql_info.Tables(0).Rows(0)
                ' Only the first row of the first table is used. Database nulls become empty
                ' strings, and if the dataset is not valid, all three fields keep their previous
                ' values.
                Me.original_sql_query = IIf(IsDBNull(row_sql_querry.Item("sql_query")), "", row_sql_querry.Item("sql_query"))
                Me.strSql_datasource = IIf(IsDBNull(row_sql_querry.Item("query_type")), "", row_sql_querry.Item("query_type"))                  '2023-09-12
                ' The unmodified text is kept in original_sql_query so that the machine
                ' placeholder can be substituted again. For example, "WHERE m='<%machine_id%>'"
                ' with strObject_machine "M7" becomes "WHERE m='M7'".
                Me.strSql_query = original_sql_query.Replace("<%machine_id%>", Me.strObject_machine)
            End If
        Catch ex As Exception
            Call modShared.logg("Exception in frmDashboard_object_viewer - load_sql_querry, Exception: " & ex.Message)
        End Try
    End Sub

    Private Sub closeing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' When a user closes the object outside edit mode, the close is cancelled and the window
        ' is only minimised, so it stays on the dashboard.
        If e.CloseReason = CloseReason.UserClosing And Me.bolEdit_mode = False Then
            e.Cancel = True
            CType(sender, frmDashboard_object_viewer).WindowState = FormWindowState.Minimized
        ElseIf e.CloseReason = CloseReason.UserClosing And Me.bolEdit_mode Then
            ' In edit mode a user close removes the object: the settings window is closed, with
            ' any error ignored, and the owner is told which record number to drop.
            If Not Me.frmSettings2 Is Nothing Then
                Try
                    Me.frmSettings2.Close()
                Catch
                End Try
            End If

            RaiseEvent remove_object_from_dashboard(Me.intRecord_no)
        End If

        ' This runs for every close reason, including the cancelled case above, so a minimised
        ' viewer also stops both update timers.
        Me.timUpdate_frequency.Enabled = False
        Me.timText_update.Enabled = False

    End Sub

    Private Sub show_wizard() Handles frmSettings.chart_wizard_pressed, frmSettings2.show_design_guide
        Try
            If strType = "graph" Then
                ' Data is set to be retrieved by columns before the wizard opens; the wizard edits
                ' ccPivotChart directly and is shown modally.
                Me.ccPivotChart.PivotGridDataSourceOptions.RetrieveDataByColumns = True
                Dim frm As ChartWizard        '2023-08-10

                frm = New ChartWizard(ccPivotChart)
                frm.ShowDialog()
            ElseIf strType = "gauge" Or strType = "opc_gauge" Then
                ' Dial gauges open the style manager on the circular gauge container, and text
                ' types open it on the digital one; grids have no design tool, so nothing happens
                ' for them.
                StyleManager.Show(Me.ucGauge.gauge)
            ElseIf strType = "counter" Or strType = "moving_text" Or strType = "opc_counter" Then                  '2023-08-22
                StyleManager.Show(Me.ucGauge.gcDigital)
            End If
        Catch ex As Exception
            Call modShared.logg("Exception in frmDashboard_object_viewer - show_wizard, message: " & ex.Message)
        End Try
    End Sub

    Private Sub ccPivotChart_DoubleClick(sender As Object, e As EventArgs) Handles ccPivotChart.DoubleClick, gcGrid.DoubleClick, pdfViewer.DoubleClick, ucGauge.dashboard_gauge_double_clicked, Me.DoubleClick
        ' Double-clicks from the chart, grid, PDF viewer, gauge control and form all come here. A
        ' maximised window goes back to Normal (value 0) and a normal one is maximised, while a
        ' minimised window is left as it is.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal

        ElseIf Me.WindowState = 0 Then
            Me.WindowState = FormWindowState.Maximized

        End If
    End Sub

End Class
