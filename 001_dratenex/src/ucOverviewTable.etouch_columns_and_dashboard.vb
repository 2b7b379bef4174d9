' Supplies the grid in this control with computed image and text columns, and passes its layout
' and mouse activity on to the host. The column-creation methods add unbound columns to
' gvGrid_view or gvAdvBandedGridView, once per field name. load_unbound_column_data then fills
' each cell on demand from the bound DataRowView, picking images from row flags, the company id
' and the mode in usFensavo.Overview. Marker images come from disk through get_marker_image, which
' keeps each loaded file in _marker_images. The other methods export the view layout as text,
' re-raise layout-handler and mouse events as this control's own events, and switch dashboard
' rights and grid customization on or off.
Partial Public Class ucOverviewTable
    Inherits System.Windows.Forms.UserControl

#Region "Handles images to be displayed by unbound columns in gridcolumn"
#End Region


    'if we load data in here, there is a delay in the scrolling
    Private Sub load_unbound_column_data(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvGrid_view.CustomUnboundColumnData

        ' The grid calls this once per unbound cell it needs, so every branch must stay cheap;
        ' each If matches one field name, and a cell whose name matches none keeps e.Value unset
        ' and shows nothing. Any exception, such as a missing column in the row, is logged and
        ' leaves that cell empty instead of stopping the grid.
        Try
            ' Reset on every call so that an empty image cell shows a blank instead of the
            ' editor's default null text.
            imageRepository.NullText = " "
            If Not IsDBNull(e.Column.FieldName) Then

                ' Unbound columns get the underlying bound row here; the cast assumes the grid's
                ' data source yields DataRowView rows.
                Dim dr As System.Data.DataRowView = CType(e.Row, System.Data.DataRowView)

                If e.Column.FieldName = "unbound_status_image_historical_orders_etouch" Then
                    ' A cancelled value of 0 gives the imgRun image; any other value gives
                    ' imgGoal.
                    If dr.Item("cancelled") = 0 Then
                        e.Value = imgRun
                    Else
                        e.Value = imgGoal

                    End If
                End If

                If e.Column.FieldName = "unbound_status_column_sf197_running_orders_etouch" Then
                    ' A wait_for_machine value of 0 gives the green image; anything else gives
                    ' yellow.
                    If dr.Item("wait_for_machine") = 0 Then
                        e.Value = imgGreen
                    Else
                        e.Value = imgYellow
                    End If
                End If

                ' The HD column is filled only for these two company ids; for any other company
                ' its cells stay empty even if the column exists.
                If StrCompany_id = "1001" Or StrCompany_id = "5054" Then
                    If e.Column.FieldName = "HD" Then
                        ' A null part_info1 is checked first and gets the transparent image, so
                        ' the comparison with "1" only runs on real values.
                        If Not IsDBNull(dr.Item("part_info1")) Then
                            ' Only the value "1" shows the marker; for example "0" or "2" gets the
                            ' transparent image, which keeps the cell blank but still set.
                            If dr.Item("part_info1") = "1" Then
                                e.Value = imgZTHD_WhiteSmoke
                            Else
                                e.Value = img_transparent
                            End If
                        Else
                            e.Value = img_transparent
                        End If
                    End If
                End If

                If e.Column.FieldName = "unbound_a_percent_without_cavity_reduction_number" Then
                    ' The overview mode selects which measure feeds the number: "1" uses
                    ' p_today_wocr, "2" p_shift_wocr, "3" p_24h_wocr, "4" p_today_calendar_wocr.
                    ' Any other mode sets no value.
                    Select Case usFensavo.Overview
                        Case "1"
                            ' The column check guards against result sets that lack this measure;
                            ' a missing column or a null value shows 0 rather than an empty cell.
                            If dr.Row.Table.Columns.Contains("p_today_wocr") AndAlso Not IsDBNull(dr.Row("p_today_wocr")) Then
                                e.Value = dr.Row("p_today_wocr")
                            Else
                                e.Value = 0
                            End If
                        Case "2"
                            If dr.Row.Table.Columns.Contains("p_shift_wocr") AndAlso Not IsDBNull(dr.Row("p_shift_wocr")) Then
                                e.Value = dr.Row("p_shift_wocr")
                            Else
                                e.Value = 0
                            End If
                        Case "3"
                            If dr.Row.Table.Columns.Contains("p_24h_wocr") AndAlso Not IsDBNull(dr.Row("p_24h_wocr")) Then
                                e.Value = dr.Row("p_24h_wocr")
                            Else
                                e.Value = 0
                            End If
                        Case "4"
                            If dr.Row.Table.Columns.Contains("p_today_calendar_wocr") AndAlso Not IsDBNull(dr.Row("p_today_calendar_wocr")) Then
                                e.Value = dr.Row("p_today_calendar_wocr")
                            Else
                                e.Value = 0
                            End If
                    End Select
                End If
                ' The marker file is read from the images folder under the current working
                ' directory, not the executable's folder. One Image per file is loaded once and
                ' reused. If the file cannot be found there, FromFile throws, the
                ' catch below logs it, and the cell gets no image.
                If e.Column.FieldName = "unbound_a_percent_without_cavity_reduction_image" Then
                    ' Uses the same mode-to-column mapping as the numeric column above, so the
                    ' colour marker and the number always describe the same measure.
                    Select Case usFensavo.Overview
                        Case "1"
                            ' All three columns must exist or no image is set. The order of tests
                            ' decides shared limits: with yellow limit 80 and green limit 95, a
                            ' value of 80 is red because the first test wins at equality; 90 is
                            ' yellow; 96 is green.
                            If dr.Row.Table.Columns.Contains("p_today_wocr") AndAlso dr.Row.Table.Columns.Contains("speed_deviation_yellow_limit") AndAlso dr.Row.Table.Columns.Contains("speed_deviation_green_limit") Then
                                If dr.Row("p_today_wocr") <= dr.Row("speed_deviation_yellow_limit") Then
                                    e.Value = get_marker_image(IO.Directory.GetCurrentDirectory() & "\images\" & "priority_red.jpg")
                                ElseIf dr.Row("p_today_wocr") >= dr.Row("speed_deviation_yellow_limit") AndAlso dr.Row("p_today_wocr") <= dr.Row("speed_deviation_green_limit") Then
                                    e.Value = get_marker_image(IO.Directory.GetCurrentDirectory() & "\images\" & "priority_yellow.jpg")
                                Else
                                    e.Value = get_marker_image(IO.Directory.GetCurrentDirectory() & "\images\" & "priority_green.jpg")
                                End If
                            End If
                        Case "2"
                            ' Same three-band test as mode "1", applied to the shift measure.
                            If dr.Row.Table.Columns.Contains("p_shift_wocr") AndAlso dr.Row.Table.Columns.Contains("speed_deviation_yellow_limit") AndAlso dr.Row.Table.Columns.Contains("speed_deviation_green_limit") Then
                                If dr.Row("p_shift_wocr") <= dr.Row("speed_deviation_yellow_limit") Then
                                    e.Value = get_marker_image(IO.Directory.GetCurrentDirectory() & "\images\" & "priority_red.jpg")
                                ElseIf dr.Row("p_shift_wocr") >= dr.Row("speed_deviation_yellow_limit") AndAlso dr.Row("p_shift_wocr") <= dr.Row("speed_deviation_green_limit") Then
                                    e.Value = get_marker_image(IO.Directory.GetCurrentDirectory() & "\images\" & "priority_yellow.jpg")
                                Else
                                    e.Value = get_marker_image(IO.Directory.GetCurrentDirectory() & "\images\" & "priority_green.jpg")
                                End If
                            End If
                        Case "3"
                            ' Same three-band test as mode "1", applied to the 24-hour measure.
                            If dr.Row.Table.Columns.Contains("p_24h_wocr") AndAlso dr.Row.Table.Columns.Contains("speed_deviation_yellow_limit") AndAlso dr.Row.Table.Columns.Contains("speed_deviation_green_limit") Then
                                If dr.Row("p_24h_wocr") <= dr.Row("speed_deviation_yellow_limit") Then
                                    e.Value = get_marker_image(IO.Directory.GetCurrentDirectory() & "\images\" & "priority_red.jpg")
                                ElseIf dr.Row("p_24h_wocr") >= dr.Row("speed_deviation_yellow_limit") AndAlso dr.Row("p_24h_wocr") <= dr.Row("speed_deviation_green_limit") Then
                                    e.Value = get_marker_image(IO.Directory.GetCurrentDirectory() & "\images\" & "priority_yellow.jpg")
                                Else
                                    e.Value = get_marker_image(IO.Directory.GetCurrentDirectory() & "\images\" & "priority_green.jpg")
                                End If
                            End If
                        Case "4"
                            ' Same three-band test, applied to the calendar-day measure; the bound
                            ' row is reached both through dr.Row and through dr's own indexer, and
                            ' both read the same row.
                            If dr.Row.Table.Columns.Contains("p_today_calendar_wocr") AndAlso dr.Row.Table.Columns.Contains("speed_deviation_yellow_limit") AndAlso dr.Row.Table.Columns.Contains("speed_deviation_green_limit") Then
                                If dr.Row("p_today_calendar_wocr") <= dr.Row("speed_deviation_yellow_limit") Then
                                    e.Value = get_marker_image(IO.Directory.GetCurrentDirectory() & "\images\" & "priority_red.jpg")
                                ElseIf dr.Item("p_today_calendar_wocr") >= dr.Row("speed_deviation_yellow_limit") AndAlso dr.Item("p_today_calendar_wocr") <= dr("speed_deviation_green_limit") Then
                                    e.Value = get_marker_image(IO.Directory.GetCurrentDirectory() & "\images\" & "priority_yellow.jpg")
                                Else
                                    e.Value = get_marker_image(IO.Directory.GetCurrentDirectory() & "\images\" & "priority_green.jpg")
                                End If
                            End If
                    End Select
                End If

            End If
        Catch ex As Exception
            logg(("Error in ucStop_reason - load_unbound_column_data, message: " & ex.Message), Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Cache of loaded marker images keyed by full file path, filled by get_marker_image and shared
    ''' by every cell.
    ''' </summary>
    Private ReadOnly _marker_images As New System.Collections.Generic.Dictionary(Of String, Image)

    ''' <summary>
    ''' Returns the cached image for strPath, loading it from disk only on the first request for
    ''' that exact path string.
    ''' </summary>
    Private Function get_marker_image(ByVal strPath As String) As Image
        Dim img As Image = Nothing
        ' The key is the complete path, so a change in working directory produces a new key and a
        ' second load of the same file name.
        If Not _marker_images.TryGetValue(strPath, img) Then
            img = Image.FromFile(strPath)
            _marker_images(strPath) = img
        End If
        Return img
    End Function
    ''' <summary>
    ''' Adds an editable string column named SF145_sign to gvGrid_view unless one with that name
    ''' already exists.
    ''' </summary>
    Public Sub create_unbound_SF145_employee_sign_column_eTouch()
        Try
            ' ColumnByName returns Nothing when no column has the name, so Contains is false and
            ' the column is created; calling this again adds no duplicate.
            If Not gvGrid_view.Columns.Contains(gvGrid_view.Columns.ColumnByName("SF145_sign")) Then
                Dim unbound_sf145_employee_sign As New DevExpress.XtraGrid.Columns.GridColumn()
                With unbound_sf145_employee_sign
                    .UnboundType = DevExpress.Data.UnboundColumnType.String
                    .Caption = "SF145_sign"
                    .FieldName = "SF145_sign"
                    .OptionsColumn.AllowEdit = True
                    .Name = "SF145_sign"
                    .Width = 75
                    .Visible = True
                    .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                End With
                gvGrid_view.Columns.Add(unbound_sf145_employee_sign)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Adds a 32-pixel, read-only picture column whose cells load_unbound_column_data fills from
    ''' the cancelled flag.
    ''' </summary>
    Public Sub create_unbound_status_column_historical_orders_eTouch()
        Try
            If Not gvGrid_view.Columns.Contains(gvGrid_view.Columns.ColumnByName("unbound_status_image_historical_orders_etouch")) Then
                ' Stretch mode scales the status image to fill the narrow 32-pixel cell.
                Dim you_picture_repository As New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit With {.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch}

                If gvGrid_view.Columns("unbound_status_image") Is Nothing Then
                    Dim unboundYourPictureColumn As New DevExpress.XtraGrid.Columns.GridColumn()
                    With unboundYourPictureColumn
                        .UnboundType = DevExpress.Data.UnboundColumnType.Object
                        .ColumnEdit = imageRepository
                        .Caption = "unbound_status_image_historical_orders_etouch"
                        .FieldName = "unbound_status_image_historical_orders_etouch"
                        .Name = "unbound_status_image_historical_orders_etouch"
                        .OptionsColumn.AllowEdit = False
                        .ColumnEdit = you_picture_repository
                        .Width = 32
                        .Visible = True
                        .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    End With
                    gvGrid_view.Columns.Add(unboundYourPictureColumn)
                End If
            End If
        Catch ex As Exception
            logg(("Errors occurred in ucOverviewTable, create_unbound_status_column_historical_orders_eTouch, message : " & ex.Message), Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Adds the running-orders picture column to gvGrid_view as a banded column, read-only and 32
    ''' pixels wide; it is skipped when a column with that name already exists.
    ''' </summary>
    Public Sub create_unbound_status_column_running_orders_eTouch()
        Try
            If Not gvGrid_view.Columns.Contains(gvGrid_view.Columns.ColumnByName("unbound_status_image_running_orders_etouch")) Then
                Dim you_picture_repository As New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit With {.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch}

                If gvGrid_view.Columns("unbound_status_image_running_orders_etouch") Is Nothing Then
                    Dim unboundYourPictureColumn As New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
                    With unboundYourPictureColumn
                        .UnboundType = DevExpress.Data.UnboundColumnType.Object
                        .ColumnEdit = imageRepository
                        .Caption = "unbound_status_image_running_orders_etouch"
                        .FieldName = "unbound_status_image_running_orders_etouch"
                        .Name = "unbound_status_image_running_orders_etouch"
                        .OptionsColumn.AllowEdit = False
                        .ColumnEdit = you_picture_repository
                        .Width = 32
                        .Visible = True
                        .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    End With
                    gvGrid_view.Columns.Add(unboundYourPictureColumn)
                End If
            End If
        Catch ex As Exception
            logg(("Errors occurred in ucOverviewTable, create_unbound_status_column_historical_orders_eTouch, message : " & ex.Message), Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    Public Sub create_unbound_status_column_SF174_running_orders_eTouch()

    End Sub



    ''' <summary>
    ''' Adds a read-only 32-pixel picture column named strColumn_name to whichever view is the
    ''' grid's main view, doing nothing when that view already has the column.
    ''' </summary>
    Private Sub add_unbound_picture_column(ByVal strColumn_name As String)
        Dim bool_add_column As Boolean = False
        Dim str_view As String = ""
        Try
            ' The main view's runtime type name is compared exactly, so only these two view types
            ' get a column; for any other main view nothing is added.
            Dim tType As System.Type = gcGrid_control.MainView.GetType()
            Select Case tType.ToString
                Case "DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView"
                    If Not gvAdvBandedGridView.Columns.Contains(gvAdvBandedGridView.Columns.ColumnByName(strColumn_name)) Then
                        bool_add_column = True
                        str_view = "AdvBandedGridView"
                    End If
                Case "DevExpress.XtraGrid.Views.Grid.GridView"
                    If Not gvGrid_view.Columns.Contains(gvGrid_view.Columns.ColumnByName(strColumn_name)) Then
                        bool_add_column = True
                        str_view = "GridView"
                    End If
            End Select

            ' str_view remembers which view the check above was made on, so the column is added to
            ' that same view.
            If bool_add_column = True Then
                Dim you_picture_repository As New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit With {.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch}
                If str_view = "GridView" Then
                    If gvGrid_view.Columns(strColumn_name) Is Nothing Then
                        Dim unboundYourPictureColumn As New DevExpress.XtraGrid.Columns.GridColumn()
                        With unboundYourPictureColumn
                            .UnboundType = DevExpress.Data.UnboundColumnType.Object
                            .ColumnEdit = imageRepository
                            .Caption = strColumn_name
                            .FieldName = strColumn_name
                            .Name = strColumn_name
                            .OptionsColumn.AllowEdit = False
                            .ColumnEdit = you_picture_repository
                            .Width = 32
                            .Visible = True
                            .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                        End With
                        gvGrid_view.Columns.Add(unboundYourPictureColumn)
                    End If

                ElseIf str_view = "AdvBandedGridView" Then
                    ' The banded view must also be registered with the grid control before a
                    ' column is added to it.
                    If gcGrid_control.Views.Contains(gvAdvBandedGridView) Then
                        If gvAdvBandedGridView.Columns(strColumn_name) Is Nothing Then
                            Dim unboundYourPictureColumn As New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
                            With unboundYourPictureColumn
                                .UnboundType = DevExpress.Data.UnboundColumnType.Object
                                .ColumnEdit = imageRepository
                                .Caption = strColumn_name
                                .FieldName = strColumn_name
                                .Name = strColumn_name
                                .OptionsColumn.AllowEdit = False
                                .ColumnEdit = you_picture_repository
                                .Width = 32
                                .Visible = True
                                .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                            End With
                            gvAdvBandedGridView.Columns.Add(unboundYourPictureColumn)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in add_unbound_picture_column, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Adds the HD marker column through the shared helper; its cells are filled only for the
    ''' company ids tested in load_unbound_column_data.
    ''' </summary>
    Public Sub create_unbound_status_ZTHD_prf_order()
        Try
            add_unbound_picture_column("HD")
        Catch ex As Exception
            logg(("Errors occurred in ucOverviewTable, create_unbound_status_ZTHD, message : " & ex.Message), Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Adds the status column whose green or yellow image comes from wait_for_machine.
    ''' </summary>
    Public Sub create_unbound_status_column_SF197_running_orders_eTouch()
        Try
            add_unbound_picture_column("unbound_status_column_sf197_running_orders_etouch")
        Catch ex As Exception
            logg(("Errors occurred in ucOverviewTable, create_unbound_status_column_SF197_running_orders_eTouch, message : " & ex.Message), Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Shows the focused and selected rows of gvGrid_view with a green background. Turning off the
    ''' focused-cell appearance keeps the whole row one colour.
    ''' </summary>
    Public Sub enable_eTouch_green_row_marker()

        Try
            gvGrid_view.OptionsView.ShowIndicator = True
            gvGrid_view.OptionsSelection.EnableAppearanceFocusedCell = False
            ' With this off, the selected row does not switch to the hidden-selection look when
            ' the grid loses focus.
            gvGrid_view.OptionsSelection.EnableAppearanceHideSelection = False
            gvGrid_view.Appearance.FocusedRow.BackColor = Color.Green
            gvGrid_view.Appearance.FocusedCell.BackColor = Color.Green
            gvGrid_view.Appearance.SelectedRow.BackColor = Color.Green

        Catch ex As Exception
            logg(("Errors occurred in ucOverviewTable, enable_eTouch_green_row_marker, message : " & ex.Message), Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub


    ''' <summary>
    ''' Returns the current layout of gvGrid_view as the text written by SaveLayoutToStream, or
    ''' Nothing if writing or reading fails; callers must handle Nothing as well as a string.
    ''' </summary>
    Public Function getXmlLayout() As String
        Dim layout As String = ""

        Try
            Dim stream As New System.IO.MemoryStream
            Me.gvGrid_view.SaveLayoutToStream(stream)
            ' After saving, the stream position is at the end; without this reset ReadToEnd would
            ' return an empty string.
            stream.Position = 0 'required to reset the memory stream

            Dim myXmlTextReader As New System.IO.StreamReader(stream)
            layout = myXmlTextReader.ReadToEnd()

            myXmlTextReader.Close()
            stream.Close()
            myXmlTextReader.Dispose()
            stream.Dispose()
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - store_xml_in_layout, error when reading stream for grid xml. Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            layout = Nothing
        End Try

        Return layout
    End Function


    ''' <summary>
    ''' Re-raises the layout handler's save request as this control's own save_settings_dashboard
    ''' event; any error from the host's handler is discarded.
    ''' </summary>
    Private Sub Save_dashboard_settings() Handles lhLayout_handler.Save_settings_dashboard
        Try
            RaiseEvent save_settings_dashboard()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Re-raises the layout handler's location and size request as change_location_and_size; errors
    ''' are discarded.
    ''' </summary>
    Private Sub open_dashboard_settings() Handles lhLayout_handler.Change_location_and_size
        Try
            RaiseEvent change_location_and_size()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Splits mouse-down by target. A press on a column header raises nothing. A press on a row
    ''' cell goes to the base OnMouseDown, which raises the control's ordinary MouseDown. Any other
    ''' area raises mouse_down for the host.
    ''' </summary>
    Private Sub mouse_click_down(sender As Object, e As MouseEventArgs) Handles gcGrid_control.MouseDown
        Try

            'I was told the down click will enable me to customize the layout of the viewer
            'the up event will be triggered when the customization is released

            Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = CType(CType(sender, DevExpress.XtraGrid.GridControl).Views(0), DevExpress.XtraGrid.Views.Grid.GridView).CalcHitInfo(New Point(e.X, e.Y))
            ' Header presses are left to the grid itself, such as column dragging or sorting, so
            ' they do not reach the host.
            If hitInfo.InColumn Then Exit Sub

            If hitInfo.HitTest <> DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowCell Then
                RaiseEvent mouse_down(sender, e)
            Else
                MyBase.OnMouseDown(e)
            End If

        Catch ex As Exception
            logg("Exception in ucOverview - mouse_click_down, error when reading stream for grid xml. Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Every mouse-up is forwarded, including one over a header, so the host sees a release even
    ''' after a press it was not told about.
    ''' </summary>
    Private Sub mouse_click_up(sender As Object, e As MouseEventArgs) Handles gcGrid_control.MouseUp
        Try
            RaiseEvent mouse_up(sender, e)

        Catch ex As Exception
            logg("Exception in ucOverview - mouse_click_up, error when reading stream for grid xml. Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    ''' <summary>
    ''' Moves over column headers are not forwarded; all other moves raise mouse_move.
    ''' </summary>
    Private Sub mouse_click_move(ByVal sender As Object, ByVal e As MouseEventArgs) Handles gcGrid_control.MouseMove
        Try
            ' The hit test always uses the first view of the grid control, cast to GridView,
            ' whichever view is currently main.
            Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = CType(CType(sender, DevExpress.XtraGrid.GridControl).Views(0), DevExpress.XtraGrid.Views.Grid.GridView).CalcHitInfo(New Point(e.X, e.Y))
            If Not hitInfo.InColumn Then
                RaiseEvent mouse_move(sender, e)
            End If
        Catch ex As Exception
            logg("Exception in ucOverview - mouse_click_move, error when reading stream for grid xml. Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Passes the dashboard-admin flag to the layout handler; when no handler exists the call has
    ''' no effect.
    ''' </summary>
    Public Sub update_dashboard_rights(value As Boolean)
        Try
            'this method will update the right to manage the dashboard .
            'keep in mind that each layout is attached to a tbluser_role_name
            If lhLayout_handler IsNot Nothing Then
                lhLayout_handler.bolDashboard_admin = value
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Turns column moving, sorting, resizing and filtering in gvGrid_view on or off together;
    ''' errors are discarded.
    ''' </summary>
    Public Sub forced_dashboard_update(value As Boolean) 'value true allows updates to happen, false blocks them
        Try
            gvGrid_view.OptionsCustomization.AllowColumnMoving = value
            gvGrid_view.OptionsCustomization.AllowSort = value
            gvGrid_view.OptionsCustomization.AllowColumnResizing = value
            gvGrid_view.OptionsCustomization.AllowFilter = value

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ucOverviewTable_SF166QuantityClicked(sender As Object, e As EventArgs) Handles Me.SF166QuantityClicked

    End Sub
End Class
