' Applies settings-form changes to a dashboard object window, lets the user drag the window,
' colours its pivot chart, and opens stop-reason dialogs on click. Most settings handlers store
' the value in a form field and either apply it directly or, for gauge values, call
' update_gauge_controls, which copies every stored gauge field to ucGauge and redraws it. The
' mouse handlers share MoveForm and MoveForm_MousePosition with the rest of the class: MouseMove
' moves the window only while MoveForm is true, and MouseUp clears it. colorize_charts runs
' whenever the chart's bound data changes, taking colours from a column of dsDatasource. A click
' raises ObjectClicked and may open a modal stop-reason form; when that form closes, timer_fireing
' runs.
Imports System.Drawing
Imports DevExpress.Pdf
Imports DevExpress.XtraBars
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Pdf.Drawing

Partial Public Class frmDashboard_object_viewer
    Inherits DevExpress.XtraEditors.XtraForm
    Implements IDashboardObject
    Implements IDashboardObjectTextScaling
    Implements IDashboardStatusViewClient

    ''' <summary>
    ''' One handler serves the form and every child control, so a left-button release anywhere ends
    ''' the drag and restores the cursor. MoveForm is only cleared here, not set.
    ''' </summary>
    Private Sub frmDashboard_object_viewer_MouseUp(sender As Object, e As MouseEventArgs) Handles ccPivotChart.MouseUp, gcGrid.MouseUp, sshExcel.MouseUp, pdfViewer.MouseUp, scObject_viewer.MouseUp, lblHeader_text.MouseUp, ucGauge.MouseUp, ucGauge.object_mouse_up, Me.MouseUp
        Try
            If e.Button = MouseButtons.Left Then
                MoveForm = False
                Me.Cursor = Cursors.Default
                ' The timed-settings flag is not reset here, so every left release opens timed
                ' settings again while the flag stays true.
                If bolOpen_timed_settings_on_mouse_realese Then
                    open_timed_settings()
                End If
            End If
        Catch ex As Exception
            logg("exception in frmDashboard_object_viewer - frmDashboard_object_viewer_MouseUp, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' While dragging, the window moves by the difference between the pointer position and the
    ''' stored grab point. Example: grab point (10,5) and pointer at (14,9) moves the window by
    ''' (4,4).
    ''' </summary>
    Private Sub frmDashboard_object_viewer_MouseMove(sender As Object, e As MouseEventArgs) Handles ccPivotChart.MouseMove, gcGrid.MouseMove, sshExcel.MouseMove, pdfViewer.MouseMove, scObject_viewer.MouseMove, lblHeader_text.MouseMove, ucGauge.MouseMove, ucGauge.object_mouse_move, Me.MouseMove
        Try
            If MoveForm Then
                ' Point minus Size yields a Point, which is cast to Size so it can be added to
                ' Location. Because the window moves with the pointer, the pointer returns to the
                ' same offset, and the next move is measured from the same grab point again.
                Me.Location += CType(e.Location - CType(MoveForm_MousePosition, Size), Size)
            End If
        Catch ex As Exception
            logg("exception in frmDashboard_object_viewer - frmDashboard_object_viewer_MouseMove, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The scale is stored for the header first and then passed to the hosted object.
    ''' </summary>
    Public Sub UpdateTextScaleFactor(scale As Double) Implements IDashboardObjectTextScaling.UpdateTextScaleFactor
        Try
            header_text_scale_factor = scale
            If ucObject IsNot Nothing Then
                ' CType throws when ucObject lacks the interface; the Catch below logs it, and the
                ' header scale has already been stored by then.
                Dim scaling As IDashboardObjectTextScaling = CType(ucObject, IDashboardObjectTextScaling)
                If scaling IsNot Nothing Then
                    scaling.UpdateTextScaleFactor(scale)
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - size_updated, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Only the flag is stored for "own_value" objects; every other type also collapses or expands
    ''' the header panel (Panel1).
    ''' </summary>
    Private Sub show_header_changed(show_header As Boolean) Handles frmSettings2.show_header_changed
        Try
            bolHeader_text_active = show_header
            If strType <> "own_value" Then
                If bolHeader_text_active Then
                    scObject_viewer.Panel1Collapsed = False
                Else
                    scObject_viewer.Panel1Collapsed = True
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - show_header_changed, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Changing FormBorderStyle can change the outer Size of the form, so the size is saved first
    ''' and restored afterwards. A 300x200 window stays 300x200 whichever style is chosen.
    ''' </summary>
    Private Sub borderless_changed(borderless As Boolean) Handles frmSettings2.borderless_changed
        Try
            bolBorderless = borderless
            Dim formSize As Point = CType(Me.Size, Point)
            If bolBorderless Then
                Me.FormBorderStyle = FormBorderStyle.None
            Else
                Me.FormBorderStyle = FormBorderStyle.Sizable
            End If
            Me.Size = CType(formSize, Size)
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - borderless_changed, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The label always gets the text; a split-text object also gets it so that its own header
    ''' matches.
    ''' </summary>
    Private Sub header_text_changed(text As String) Handles frmSettings2.header_text_changed
        Try
            strHeader_text = text
            lblHeader_text.Text = strHeader_text
            Dim splitText As ucDashboard_Split_text = TryCast(ucObject, ucDashboard_Split_text)
            If splitText IsNot Nothing Then
                splitText.settings_header_text_changed(text)
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - header_text_changed, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Only the size and family name are recorded; style is dropped and the label font is left
    ''' unchanged. Applying a font is done by update_header_font.
    ''' </summary>
    Private Sub header_font_changed(fnt As Font) Handles frmSettings2.header_font_changed
        Try
            header_text_size = fnt.Size
            header_text_font = fnt.FontFamily.Name
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - header_font_changed, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' There is no Try here, so exceptions from the label or the split-text object reach the
    ''' caller.
    ''' </summary>
    Private Sub update_header_font(fnt As Font)
        lblHeader_text.Font = fnt
        Dim splitText As ucDashboard_Split_text = TryCast(ucObject, ucDashboard_Split_text)
        If splitText IsNot Nothing Then
            splitText.update_font(fnt)
        End If
    End Sub

    ''' <summary>
    ''' Color.Name gives the known name for named colours (for example "Red") and a hexadecimal ARGB
    ''' string for others.
    ''' </summary>
    Private Sub header_color_changed(col As Color) Handles frmSettings2.header_text_color_changed
        Try
            lblHeader_text.ForeColor = col
            strHeader_text_color = col.Name
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - header_color_changed, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The form, the split container and both panels get the new colour before the gauge does, so a
    ''' gauge failure, swallowed by the inner Try, leaves them coloured.
    ''' </summary>
    Private Sub background_color_changed(col As Color)
        Try
            BackColor = col
            scObject_viewer.BackColor = col
            scObject_viewer.ForeColor = col
            scObject_viewer.Panel1.BackColor = col
            scObject_viewer.Panel2.BackColor = col
            Try
                If Me.ucGauge IsNot Nothing Then
                    Me.ucGauge.gauge.BackColor = col
                    Me.ucGauge.BackColor = col
                    Me.ucGauge.tlpGauge.BackColor = col
                    ' Counter, OPC counter and moving-text objects show the digital gauge, so the
                    ' surrounding gauge control and its layout panel take the digital gauge's own
                    ' background instead. This overrides the two assignments just above, while
                    ' gauge.BackColor keeps col.
                    If strType = "counter" Or strType = "opc_counter" Or strType = "moving_text" Then
                        Me.ucGauge.BackColor = Me.ucGauge.gcDigital.BackColor
                        Me.ucGauge.tlpGauge.BackColor = Me.ucGauge.gcDigital.BackColor
                    End If
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - background_color_changed, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Limits L1 to L4 are only stored with their colour. RED, YELLOW and GREEN are stored and
    ''' pushed to the gauge at once. Any other limit name is ignored.
    ''' </summary>
    Private Sub limit_changed(limit As String, low As Double, high As Double, col As Color) Handles frmSettings2.limit_changed
        Try
            Select Case limit
                Case "L1"
                    dblRange_1_start = low
                    dblRange_1_end = high
                    colRange_1 = col
                Case "L2"
                    dblRange_2_start = low
                    dblRange_2_end = high
                    colRange_2 = col
                Case "L3"
                    dblRange_3_start = low
                    dblRange_3_end = high
                    colRange_3 = col
                Case "L4"
                    dblRange_4_start = low
                    dblRange_4_end = high
                    colRange_4 = col
                Case "RED"
                    dblRange_Red_start = low
                    dblRange_Red_end = high
                    update_gauge_controls()
                Case "YELLOW"
                    dblRange_Yellow_start = low
                    dblRange_yellow_end = high
                    update_gauge_controls()
                Case "GREEN"
                    dblRange_Green_start = low
                    dblRange_Green_end = high
                    update_gauge_controls()
            End Select
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - limit1_changed, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Stored only; nothing is redrawn here.
    ''' </summary>
    Private Sub default_color_changed(col As Color) Handles frmSettings2.default_color_changed
        Try
            colDefault_color = col
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - default_color_changed, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Both bounds are stored before the single redraw, so the gauge never sees a half-updated
    ''' pair.
    ''' </summary>
    Private Sub min_max_changed(min As Integer, max As Integer) Handles frmSettings2.min_max_changed
        Try
            intMin_value = min
            intMax_value = max
            update_gauge_controls()
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - min_max_changed, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The decimal count reaches the gauge through update_gauge_controls along with all other
    ''' stored gauge values.
    ''' </summary>
    Private Sub decimals_shown_changed(decimals_shown As Integer) Handles frmSettings2.number_of_decimals_changed
        Try
            intDecimals_shown = decimals_shown
            update_gauge_controls()
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - decimals_shown_changed, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Minor and major tick counts are stored together and then applied in one redraw.
    ''' </summary>
    Private Sub tick_count_changed(minor As Integer, major As Integer) Handles frmSettings2.tick_count_changed
        Try
            intMinor_tick_count = minor
            intMajor_tick_count = major
            update_gauge_controls()
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - tick_count_changed, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Stored only; the visible letter count and the colour string take effect wherever the moving
    ''' text is next drawn.
    ''' </summary>
    Private Sub moving_text_updated(nr_of_chars As Integer, color As String) Handles frmSettings2.moving_text_updated
        Try
            number_of_visible_letters = nr_of_chars
            strText_color = color
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - moving_text_updated, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Applies a bundle of header settings by calling the single-setting handlers in sequence. The
    ''' shown handlers each catch and log their own errors, so one failure does not stop the rest.
    ''' The header font arrives through header_font_changed, which records size and family but does
    ''' not set the label font.
    ''' </summary>
    Private Sub handle_header_components_changed(show_header As Boolean, header_text As String, header_font As Font, header_color As Color, borderless As Boolean, splitter_position As Integer)
        Try
            show_header_changed(show_header)
            header_text_changed(header_text)
            header_font_changed(header_font)
            header_color_changed(header_color)
            splitter_value_changed(splitter_position)
            ' Border style is applied last. Its size save-and-restore then works on the window as
            ' left by the earlier steps.
            borderless_changed(borderless)
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - handle_header_components_changed, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing when no gauge exists. Otherwise every stored gauge field is copied, then ranges
    ''' are set and the current value is redrawn, so the redraw uses the new settings.
    ''' </summary>
    Private Sub update_gauge_controls()
        If Me.ucGauge IsNot Nothing Then
            With Me.ucGauge
                ' CInt rounds half to even: a start of 2.5 becomes 2 and 3.5 becomes 4. set_ranges
                ' below receives the unrounded Double values.
                .red_range_start = CInt(dblRange_Red_start)
                .red_range_end = CInt(dblRange_Red_end)
                .yellow_range_start = CInt(dblRange_Yellow_start)
                .yellow_range_end = CInt(dblRange_yellow_end)
                .green_range_start = CInt(dblRange_Green_start)
                .green_range_end = CInt(dblRange_Green_end)
                .min_value = intMin_value
                .max_value = intMax_value
                .minor_tickcount = intMinor_tick_count
                .major_tickcount = intMajor_tick_count
                .number_of_decimals_shown = intDecimals_shown
                .set_ranges(dblRange_Green_start, dblRange_Green_end, dblRange_Yellow_start, dblRange_yellow_end, dblRange_Red_start, dblRange_Red_end)
                .show_gauge_dashboard(.gauge_value, Nothing)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Colours chart series, or pie-like points, from colorfield in the rows of dsDatasource,
    ''' matching rows on fieldname. Values that are "automatic", empty or null take the next colour
    ''' from arrColor. color_index is shared by all series and points, so automatic colours continue
    ''' in sequence across the whole chart.
    ''' </summary>
    Private Sub colorize_charts(fieldname As String, colorfield As String, Optional palette As DevExpress.XtraCharts.Palette = Nothing)
        Dim point_color As String
        Dim color_index As Integer = 0

        ' Without a supplied palette, a fixed 21-entry palette is registered under "CustomPalette"
        ' and selected. Automatic colours below come from arrColor, not from this palette.
        If palette Is Nothing Then
            Dim customPalette As New DevExpress.XtraCharts.Palette("CustomPalette")
            customPalette.Add(New PaletteEntry(Color.Black))
            customPalette.Add(New PaletteEntry(Color.Gray))
            customPalette.Add(New PaletteEntry(Color.LightGray))
            customPalette.Add(New PaletteEntry(Color.DarkBlue))
            customPalette.Add(New PaletteEntry(Color.Blue))
            customPalette.Add(New PaletteEntry(Color.LightBlue))
            customPalette.Add(New PaletteEntry(Color.DarkGreen))
            customPalette.Add(New PaletteEntry(Color.Green))
            customPalette.Add(New PaletteEntry(Color.LightGreen))
            customPalette.Add(New PaletteEntry(Color.Lavender))
            customPalette.Add(New PaletteEntry(Color.Purple))
            customPalette.Add(New PaletteEntry(Color.Pink))
            customPalette.Add(New PaletteEntry(Color.DarkRed))
            customPalette.Add(New PaletteEntry(Color.Red))
            customPalette.Add(New PaletteEntry(Color.Orange))
            customPalette.Add(New PaletteEntry(Color.DarkOrange))
            customPalette.Add(New PaletteEntry(Color.Yellow))
            customPalette.Add(New PaletteEntry(Color.LightYellow))
            customPalette.Add(New PaletteEntry(Color.Brown))
            customPalette.Add(New PaletteEntry(Color.Beige))
            customPalette.Add(New PaletteEntry(Color.White))
            ccPivotChart.PaletteRepository.Add("CustomPalette", customPalette)
            ccPivotChart.PaletteName = "CustomPalette"
        Else
            ccPivotChart.PaletteRepository.Add("CustomPalette", palette)
            ccPivotChart.PaletteName = "CustomPalette"
        End If

        For Each chartSeries As Series In ccPivotChart.Series
            ' Reset for each series, so each series is coloured at most once, by its first
            ' matching row.
            Dim colored_series As New List(Of String)
            Dim view_type As DevExpress.XtraCharts.ViewType = DevExpress.XtraCharts.Native.SeriesViewFactory.GetViewType(chartSeries.View)

            ' Pie, doughnut and funnel views colour individual points rather than the whole
            ' series. The points are taken from the first series.
            If view_type = DevExpress.XtraCharts.ViewType.Pie Or view_type = DevExpress.XtraCharts.ViewType.Pie3D Or view_type = DevExpress.XtraCharts.ViewType.NestedDoughnut Or view_type = DevExpress.XtraCharts.ViewType.Doughnut Or view_type = DevExpress.XtraCharts.ViewType.Doughnut3D Or view_type = DevExpress.XtraCharts.ViewType.Funnel Or view_type = DevExpress.XtraCharts.ViewType.Funnel3D Then
                Dim argument_field As String = fieldname
                Dim color_column As String = colorfield
                For Each seriesPoint As SeriesPoint In ccPivotChart.Series(0).Points
                    Dim argument As String = seriesPoint.Argument
                    point_color = Nothing
                    For Each row As DataRow In dsDatasource.Tables(0).Rows
                        ' The first row whose argument column equals the point's argument supplies
                        ' the colour; later matching rows are ignored.
                        If row(argument_field) = argument Then
                            point_color = CStr(IIf(IsDBNull(row(color_column)), "automatic", row(color_column)))
                            Exit For
                        End If
                    Next
                    ' No matching row also ends up as "automatic" here.
                    If String.IsNullOrEmpty(point_color) Then
                        point_color = "automatic"
                    End If
                    If point_color.ToLower().Trim() = "automatic" Then
                        ' The index wraps at 20, so automatic colours use arrColor(0) to
                        ' arrColor(19). Example: the 21st automatic point finds index 20, resets
                        ' it to 0, and gets arrColor(0).
                        If color_index = 20 Then
                            color_index = 0
                        End If
                        point_color = arrColor(color_index).Name
                        color_index += 1
                    End If
                    seriesPoint.Color = Color.FromName(point_color)
                Next
                ' Skips the series-level colouring below for pie-like views.
                Continue For
            End If

            Dim series_name As String = chartSeries.Name
            Dim series_field As String = fieldname
            Dim color_field_name As String = colorfield
            ' With the field in the column area, series names join several field values with " |
            ' ", and the part at the field's AreaIndex is picked. Example: "X | LineA" with
            ' AreaIndex 1 gives "LineA".
            If pgGrid.Fields(series_field).Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Then
                series_name = Split(series_name, " | ")(pgGrid.Fields(series_field).AreaIndex)
            End If

            For Each row As DataRow In dsDatasource.Tables(0).Rows
                Try
                    ' A null series-field cell counts as no match. The Contains check stops later
                    ' rows from recolouring a series that is already coloured.
                    If CBool(IIf(IsDBNull(row(series_field)), False, series_name.Equals(row(series_field)))) And Not colored_series.Contains(series_name) Then
                        colored_series.Add(series_name)
                        Dim color_value As String = CStr(IIf(IsDBNull(row(color_field_name)), "automatic", row(color_field_name)))
                        If String.IsNullOrEmpty(color_value) Then
                            color_value = "automatic"
                        End If
                        Dim series_color As Color
                        If color_value.ToLower().Trim() = "automatic" Then
                            If color_index = 20 Then
                                color_index = 0
                            End If
                            series_color = arrColor(color_index)
                            color_index += 1
                        Else
                            ' The raw cell value is used here, without the trim applied in the
                            ' "automatic" test above.
                            series_color = Color.FromName(CStr(row(color_field_name)))
                        End If
                        ' Color.FromName returns a colour with alpha 0 for a name it does not
                        ' recognise, so such a result is replaced by the next arrColor entries
                        ' until a visible colour is found.
                        While series_color.A = 0
                            series_color = arrColor(color_index)
                            color_index += 1
                        End While
                        chartSeries.View.Color = series_color
                    End If
                Catch ex As Exception
                    logg("frmDashboard_object_viewer - colorize_charts, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try
            Next
        Next
    End Sub

    ''' <summary>
    ''' Recolouring after each rebind keeps colours in place once the chart regenerates its series.
    ''' It runs only when both the sort field and the colour field are set; the sort field is used
    ''' to match rows.
    ''' </summary>
    Private Sub ccPivotChart_BoundDataChanged(sender As Object, e As EventArgs) Handles ccPivotChart.BoundDataChanged
        If sort_field <> "" And color_field <> "" Then
            colorize_charts(sort_field, color_field, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Subscribers are notified before any start feature opens its modal window.
    ''' </summary>
    Private Sub ObjectClickInvoked(message As String)
        RaiseEvent ObjectClicked(message)
        startFeature()
    End Sub

    ''' <summary>
    ''' In edit mode the feature starts only while Ctrl is held; outside edit mode it always starts.
    ''' An empty or unknown feature name does nothing, and exceptions here are swallowed without
    ''' logging.
    ''' </summary>
    Private Sub startFeature()
        Try
            If (bolEdit_mode AndAlso My.Computer.Keyboard.CtrlKeyDown) Or Not bolEdit_mode Then
                Select Case strStartFeature
                    Case ""
                    Case "uncoded_stops"
                        OpenUncodedStopsWindow()
                    Case "current_stop"
                        OpenCurrentStopWindow()
                End Select
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Nothing opens without a machine id. The host form and stop-reason control are created once
    ''' and reused on later clicks.
    ''' </summary>
    Private Sub OpenUncodedStopsWindow()
        Try
            If machine_id <> "" Then
                If frmStartFeatureForm Is Nothing Then
                    frmStartFeatureForm = New frmEmpty_user_control_form()
                End If
                If Me.ucStopReason Is Nothing Then
                    Me.ucStopReason = New ucStopReason()
                End If
                ' The flag is set again after initialization so that it is false when the dialog
                ' opens, whatever initialization did to it.
                Me.ucStopReason.bolBackgroundDownload = False
                Me.ucStopReason.initialization(dratenex.ucStopReason.enmStopReasonApplication.Dashboard, machine_id, "dashboard_" & machine_id, dratenex.ucStopReason.enmStopReasonFunction.uncodedStops, -1, Nothing)
                Me.ucStopReason.bolBackgroundDownload = False
                frmStartFeatureForm.Text = ""
                frmStartFeatureForm.ControlBox = False
                ' The host is a borderless 1024x800 window placed at this window's top-left
                ' corner.
                frmStartFeatureForm.Size = New Size(1024, 800)
                frmStartFeatureForm.FormBorderStyle = FormBorderStyle.None
                frmStartFeatureForm.Location = Me.Location
                Me.ucStopReason.Dock = DockStyle.Fill
                frmStartFeatureForm.Controls.Add(Me.ucStopReason)
                ' ShowDialog blocks until the user closes the stop-reason window.
                frmStartFeatureForm.ShowDialog()
            End If
        Catch ex As Exception
            logg("exception occured in frmDashboard_object_viewer - OpenUncodedStopsWindow, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as OpenUncodedStopsWindow, but with the current-stop function.
    ''' bolBackgroundDownload is not touched, so it keeps whatever value it last had.
    ''' </summary>
    Private Sub OpenCurrentStopWindow()
        Try
            If machine_id <> "" Then
                If frmStartFeatureForm Is Nothing Then
                    frmStartFeatureForm = New frmEmpty_user_control_form()
                End If
                If Me.ucStopReason Is Nothing Then
                    Me.ucStopReason = New ucStopReason()
                End If
                Me.ucStopReason.initialization(dratenex.ucStopReason.enmStopReasonApplication.Dashboard, machine_id, "dashboard_" & machine_id, dratenex.ucStopReason.enmStopReasonFunction.codeCurrentStop, -1, Nothing)
                frmStartFeatureForm.Text = ""
                frmStartFeatureForm.ControlBox = False
                frmStartFeatureForm.Size = New Size(1024, 800)
                frmStartFeatureForm.FormBorderStyle = FormBorderStyle.None
                frmStartFeatureForm.Location = Me.Location
                Me.ucStopReason.Dock = DockStyle.Fill
                frmStartFeatureForm.Controls.Add(Me.ucStopReason)
                frmStartFeatureForm.ShowDialog()
            End If
        Catch ex As Exception
            logg("exception occured in frmDashboard_object_viewer - OpenCurrentStopWindow, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Closing the stop-reason window triggers timer_fireing, so the object is refreshed right
    ''' after stops may have been coded.
    ''' </summary>
    Private Sub frmStartFeatureForm_closing() Handles frmStartFeatureForm.Closing
        Try
            timer_fireing()
        Catch ex As Exception
            logg("exception occured in frmDashboard_object_viewer - frmStartFeatureForm_closing, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
