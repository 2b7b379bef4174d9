' Adds a banded layout for eTouch order lists alongside the plain grid view, and reads the
' selection from whichever of the two views holds it. switch_to_banded_view puts the advanced
' banded view into the grid control and makes it the main view. It then builds the band tree for
' band_category and adds the unbound status columns; column placement looks bands up by the names
' created there. Row images for unbound columns come from the CustomUnboundColumnData handler, and
' a row click passes the row's order keys to frmetouch. Most methods catch exceptions and log them
' through modShared.logg instead of raising them.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Partial Public Class ucOverviewTable
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Returns the DataRows selected in the plain grid view, or in the banded view when the plain
    ''' view has no selection. Handles that yield no DataRow, such as group rows, are skipped. Any
    ''' exception is swallowed, so the caller gets the rows collected up to that point, possibly an
    ''' empty list.
    ''' </summary>
    Public Function get_selected_rows() As ArrayList
        Dim selected_rows As New ArrayList
        Try
            Dim dataRow As DataRow
            Dim intSelectedRows() As Integer = gvGrid_view.GetSelectedRows
            Dim bol_adv_banded As Boolean = False
            ' The banded view is used only when the plain view reports zero selected rows, so a
            ' selection in both views is read from the plain view alone.
            If intSelectedRows.Length = 0 Then
                intSelectedRows = gvAdvBandedGridView.GetSelectedRows
                bol_adv_banded = True
            End If
            For Each el In intSelectedRows
                If Not bol_adv_banded Then
                    dataRow = gvGrid_view.GetDataRow(el)
                Else
                    dataRow = gvAdvBandedGridView.GetDataRow(el)
                End If

                If Not dataRow Is Nothing Then
                    selected_rows.Add(dataRow)
                End If
            Next
        Catch ex As Exception

        End Try
        Return selected_rows
    End Function

    Private Sub gvGrid_view_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gvGrid_view.MouseDown
        Try
            ' In touch multiselect mode, a press on a data cell toggles that row's selection
            ' instead of replacing the selection, so several rows can be picked without modifier
            ' keys.
            If bolEtouch_multiselect Then
                Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
                Dim info As GridHitInfo = view.CalcHitInfo(New Point(e.X, e.Y))

                ' Both flags must hold, so presses on headers, indicators or empty space fall
                ' through to the grid's normal handling.
                If info.InRow And info.InRowCell Then

                    If (TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)).IsRowSelected(info.RowHandle) Then
                        TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).UnselectRow(info.RowHandle)
                    Else
                        TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).SelectRow(info.RowHandle)
                    End If
                    ' Marking the event handled keeps the grid's default mouse-down selection from
                    ' undoing the toggle just made.
                    DXMouseEventArgs.GetMouseArgs(e).Handled = True

                End If
            End If
        Catch ex As Exception
            modShared.logg("Errors occurred in ucOverview, gvGrid_view_MouseDown, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Must run after band_category and bolSkip_banded_header are set, because both drive the band
    ''' layout and the unbound columns built at the end.
    ''' </summary>
    Public Sub switch_to_banded_view()
        Try
            ' Adds the banded view once, then removes the view at index 0, which is the view that
            ' was present before the add when the collection held one view.
            If Not gcGrid_control.Views.Contains(gvAdvBandedGridView) Then
                gcGrid_control.ViewCollection.Add(gvAdvBandedGridView)
                gcGrid_control.ViewCollection.Remove(gcGrid_control.ViewCollection.Item(0))
            End If
            gvAdvBandedGridView.OptionsBehavior.AutoPopulateColumns = True
            gvAdvBandedGridView.HorzScrollVisibility = ScrollVisibility.Auto
            gvAdvBandedGridView.VertScrollVisibility = ScrollVisibility.Auto
            gvAdvBandedGridView.OptionsSelection.MultiSelect = False
            gvAdvBandedGridView.OptionsView.ShowIndicator = False
            gvAdvBandedGridView.OptionsSelection.EnableAppearanceFocusedCell = False
            gvAdvBandedGridView.OptionsSelection.EnableAppearanceFocusedRow = True
            gvAdvBandedGridView.Appearance.SelectedRow.BackColor = Color.Green
            gvAdvBandedGridView.OptionsBehavior.Editable = False
            gvAdvBandedGridView.Appearance.FocusedRow.BackColor = Color.Green
            gvAdvBandedGridView.Appearance.SelectedRow.Options.UseBackColor = True
            gvAdvBandedGridView.Name = "advBandedGridView"
            gvAdvBandedGridView.OptionsCustomization.AllowChangeColumnParent = True
            gvAdvBandedGridView.Appearance.HeaderPanel.Options.UseTextOptions = True

            ' The layout handler is told about the switch only when the main view's string form
            ' differs from the name given to the banded view above, so repeated calls do not
            ' switch again.
            If gcGrid_control.MainView.ToString <> "advBandedGridView" Then
                gcGrid_control.MainView = gvAdvBandedGridView
                lhLayout_handler.switch_view()
            End If
            ' Bands are rebuilt before the unbound columns are created, so columns can be placed
            ' into bands that already exist.
            assign_bands_in_view(band_category, bolSkip_banded_header)
            create_unbound_columns_banded_view(band_category)
        Catch ex As Exception
            modShared.logg("Errors occurred in ucOverview, switch_to_banded_view, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Clears all bands and rebuilds a root band named gbMain with five child bands: gbWorkorder,
    ''' gbPart, gbPlanning, gbStatus and gbMisc. assign_column_to_bandedGridView finds bands by
    ''' these exact names, so renaming one breaks column placement. A category that matches no case
    ''' leaves the view with no bands.
    ''' </summary>
    Private Sub assign_bands_in_view(strBand_category As String, Optional bolSkip_header As Boolean = False)
        Try
            gvAdvBandedGridView.Bands.Clear()
            Select Case strBand_category
                Case "etouch_running_orders"
                    If gvAdvBandedGridView.Bands.Contains(gvAdvBandedGridView.Bands.Item("gbMain")) = True Then Exit Sub
                    Dim bTmp As New GridBand
                    bTmp.Name = "gbMain"
                    bTmp.Caption = tlFensavo.Tl(491)
                    bTmp.OptionsBand.AllowMove = True
                    bTmp.OptionsBand.AllowSize = True
                    bTmp.OptionsBand.FixedWidth = False
                    ' The header settings follow skip_banded_header. When it is True, the caption
                    ' is hidden, the font delta is 1 with underline and bold, and RowCount is 0.
                    ' Otherwise the caption is shown at delta 12 in regular style with RowCount 2.
                    bTmp.OptionsBand.ShowCaption = IIf(skip_banded_header, False, True)
                    gvAdvBandedGridView.Bands.Add(bTmp)
                    bTmp.AppearanceHeader.FontSizeDelta = IIf(skip_banded_header, 1, 12)
                    bTmp.AppearanceHeader.FontStyleDelta = IIf(skip_banded_header, FontStyle.Underline Or FontStyle.Bold, FontStyle.Regular)
                    bTmp.RowCount = IIf(skip_banded_header, 0, 2)

                    Dim b_workorder As New GridBand
                    b_workorder.Name = "gbWorkorder"
                    b_workorder.Caption = tlFensavo.Tl(2832)
                    b_workorder.OptionsBand.AllowMove = True
                    ' A RowCount of -1 on each child band leaves its height to the banded view
                    ' rather than fixing it.
                    b_workorder.RowCount = -1
                    bTmp.Children.Add(b_workorder)

                    Dim b_part As New GridBand
                    b_part.Name = "gbPart"
                    b_part.Caption = tlFensavo.Tl(604)
                    b_part.OptionsBand.AllowMove = True
                    b_part.RowCount = -1
                    bTmp.Children.Add(b_part)

                    Dim b_planning As New GridBand
                    b_planning.Name = "gbPlanning"
                    b_planning.Caption = tlFensavo.Tl(2495)
                    b_planning.OptionsBand.AllowMove = True
                    b_planning.RowCount = -1
                    bTmp.Children.Add(b_planning)

                    Dim b_status As New GridBand
                    b_status.Name = "gbStatus"
                    b_status.Caption = tlFensavo.Tl(32)
                    b_status.OptionsBand.AllowMove = True
                    b_status.RowCount = -1
                    bTmp.Children.Add(b_status)

                    Dim b_misc As New GridBand
                    b_misc.Name = "gbMisc"
                    b_misc.Caption = tlFensavo.Tl(4124)
                    b_misc.OptionsBand.AllowMove = True
                    b_misc.RowCount = -1
                    bTmp.Children.Add(b_misc)

                Case "etouch_planned_orders"
                    ' Builds the same band tree as the running orders case; only the root
                    ' caption's text index differs.
                    Dim bTmp As New GridBand
                    bTmp.Name = "gbMain"
                    bTmp.Caption = tlFensavo.Tl(2568)
                    bTmp.OptionsBand.AllowMove = True
                    bTmp.OptionsBand.AllowSize = True
                    bTmp.OptionsBand.FixedWidth = False
                    bTmp.OptionsBand.ShowCaption = IIf(skip_banded_header, False, True)
                    gvAdvBandedGridView.Bands.Add(bTmp)
                    bTmp.AppearanceHeader.FontSizeDelta = IIf(skip_banded_header, 1, 12)
                    bTmp.AppearanceHeader.FontStyleDelta = IIf(skip_banded_header, FontStyle.Underline Or FontStyle.Bold, FontStyle.Regular)
                    bTmp.RowCount = IIf(skip_banded_header, 0, 2)

                    Dim b_workorder As New GridBand
                    b_workorder.Name = "gbWorkorder"
                    b_workorder.Caption = tlFensavo.Tl(2832)
                    b_workorder.OptionsBand.AllowMove = True
                    b_workorder.RowCount = -1
                    bTmp.Children.Add(b_workorder)

                    Dim b_part As New GridBand
                    b_part.Name = "gbPart"
                    b_part.Caption = tlFensavo.Tl(604)
                    b_part.OptionsBand.AllowMove = True
                    b_part.RowCount = -1
                    bTmp.Children.Add(b_part)

                    Dim b_planning As New GridBand
                    b_planning.Name = "gbPlanning"
                    b_planning.Caption = tlFensavo.Tl(2495)
                    b_planning.OptionsBand.AllowMove = True
                    b_planning.RowCount = -1
                    bTmp.Children.Add(b_planning)

                    Dim b_status As New GridBand
                    b_status.Name = "gbStatus"
                    b_status.Caption = tlFensavo.Tl(32)
                    b_status.OptionsBand.AllowMove = True
                    b_status.RowCount = -1
                    bTmp.Children.Add(b_status)

                    Dim b_misc As New GridBand
                    b_misc.Name = "gbMisc"
                    b_misc.Caption = tlFensavo.Tl(4124)
                    b_misc.OptionsBand.AllowMove = True
                    b_misc.RowCount = -1
                    bTmp.Children.Add(b_misc)
            End Select
        Catch ex As Exception
            modShared.logg("Errors occurred in ucOverview, get_grid_bands, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Only running orders columns get settings here; a planned orders column is left as a bare new
    ''' column. Columns come in pairs per child band, and the second of each pair goes to RowIndex
    ''' 1, so every band shows two stacked lines. For example, work_order_no sits above op_number in
    ''' gbWorkorder.
    ''' </summary>
    Private Sub assign_column_to_bandedGridView(strColumn As String, band_category As String)
        Try
            Dim bgcTmp As New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn

            Select Case band_category
                Case "etouch_planned_orders"

                Case "etouch_running_orders"
                    bgcTmp.Caption = strColumn
                    bgcTmp.Name = "col" & strColumn
                    bgcTmp.FieldName = strColumn
                    bgcTmp.AutoFillDown = True
                    bgcTmp.Visible = True
                    ' Every column gets VisibleIndex 1, so the final order within a band depends
                    ' on the order in which columns are assigned.
                    bgcTmp.VisibleIndex = 1

                    ' Column names not listed below get no owner band.
                    Select Case strColumn
                        Case "work_order_no", "op_number"
                            bgcTmp.OwnerBand = gvAdvBandedGridView.Bands("gbMain").Children("gbWorkorder")
                            If strColumn = "op_number" Then
                                bgcTmp.RowIndex = 1
                                bgcTmp.AppearanceCell.Options.UseTextOptions = True
                                ' op_number is aligned to the near edge so it lines up under
                                ' work_order_no.
                                bgcTmp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                            End If
                        Case "part_no", "part_description"
                            bgcTmp.OwnerBand = gvAdvBandedGridView.Bands("gbMain").Children("gbPart")
                            If strColumn = "part_description" Then
                                bgcTmp.RowIndex = 1
                            End If
                        Case "start_time", "original_planned_end_time"
                            bgcTmp.OwnerBand = gvAdvBandedGridView.Bands("gbMain").Children("gbPlanning")
                            If strColumn = "original_planned_end_time" Then
                                bgcTmp.RowIndex = 1
                            End If
                        Case "planned_op_qty", "card_good_qty"
                            bgcTmp.OwnerBand = gvAdvBandedGridView.Bands("gbMain").Children("gbStatus")
                            If strColumn = "card_good_qty" Then
                                bgcTmp.RowIndex = 1
                            End If

                    End Select
            End Select

        Catch ex As Exception
            modShared.logg("Errors occurred in ucOverview, assign_column_to_bandedGridView, column: " & strColumn & ", message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    Private Sub gvGrid_view_StartSorting(sender As Object, e As EventArgs) Handles gvGrid_view.StartSorting

    End Sub

    Private Sub gvGrid_view_EndSorting(sender As Object, e As EventArgs) Handles gvGrid_view.EndSorting

    End Sub

    ''' <summary>
    ''' Only running orders get unbound columns. The two picture column names passed here match
    ''' branches in gvAdvBandedGridView_CustomUnboundColumnData, which supplies their images.
    ''' </summary>
    Private Sub create_unbound_columns_banded_view(strCategory As String)
        Try
            Select Case strCategory
                Case "etouch_planned_orders"


                Case "etouch_running_orders"
                    create_unbound_status_column_SF197_running_orders_eTouch()
                    add_unbound_picture_column("unbound_status_column_sf174_running_orders_etouch")
                    add_unbound_picture_column("unbound_status_material_withdrawal_running_orders_etouch")
            End Select
        Catch ex As Exception
            modShared.logg("Errors occurred in ucOverview, create_unbound_columns_banded_view, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub gvAdvBandedGridView_CustomUnboundColumnData(sender As Object, e As CustomColumnDataEventArgs) Handles gvAdvBandedGridView.CustomUnboundColumnData
        Try
            ' Cells whose value stays Nothing show a blank instead of the repository's default
            ' null text.
            imageRepository.NullText = " "
            If Not IsDBNull(e.Column.FieldName) Then
                Dim drv As DataRowView = CType(e.Row, DataRowView)
                If e.Column.FieldName = "unbound_status_image_historical_orders_etouch" Then
                    ' A cancelled value of 0 gives imgRun, and any other value gives imgGoal.
                    If drv("cancelled") = 0 Then
                        e.Value = imgRun
                    Else
                        e.Value = imgGoal
                    End If
                End If

                If e.Column.FieldName = "unbound_status_material_withdrawal_running_orders_etouch" Then
                    ' A DBNull status gives imgEmpty, "P" gives imgRun, and any other value gives
                    ' imgGoal.
                    If IsDBNull(drv("material_withdrawal_status")) Then
                        e.Value = imgEmpty
                    ElseIf drv("material_withdrawal_status") = "P" Then
                        e.Value = imgRun
                    Else
                        e.Value = imgGoal
                    End If
                End If

                If e.Column.FieldName = "unbound_status_column_sf197_running_orders_etouch" Then
                    ' A wait_for_machine value of 0 gives imgGreen, and any other value gives
                    ' imgYellow.
                    If drv("wait_for_machine") = 0 Then
                        e.Value = imgGreen
                    Else
                        e.Value = imgYellow
                    End If
                End If

                If e.Column.FieldName = "unbound_status_column_sf174_running_orders_etouch" Then
                    ' DBNull is treated as 0, which matches no branch below, so the cell gets
                    ' Nothing and shows blank. For example, tool_status 3 picks imgSF174(3), while
                    ' 4 and 5 both pick imgSF174(2).
                    Dim value As Object = IIf(IsDBNull(drv("tool_status")), 0, drv("tool_status"))
                    If value = -999 Then
                        e.Value = modShared.imgSF174(6)
                    ElseIf value = 1 Then
                        e.Value = modShared.imgSF174(4)
                    ElseIf value = 2 Then
                        e.Value = modShared.imgSF174(1)
                    ElseIf value = 3 Then
                        e.Value = modShared.imgSF174(3)
                    ElseIf value = 4 Then
                        e.Value = modShared.imgSF174(2)
                    ElseIf value = 5 Then
                        e.Value = modShared.imgSF174(2)
                    Else
                        e.Value = Nothing
                    End If
                End If
            End If
        Catch ex As Exception
            modShared.logg("Error in ucOverview_table - load_unbound_column_data, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Only non-negative handles, which are data rows, are forwarded. The position argument is the
    ''' handle plus one, so the first row is passed as 1. A missing column or DBNull in any of the
    ''' read fields is caught and logged.
    ''' </summary>
    Public Sub gvAdvBandedGridView_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gvAdvBandedGridView.RowClick
        Try
            If e.RowHandle >= 0 Then
                Dim view As GridView = CType(Me.gvAdvBandedGridView, GridView)
                Dim row As DataRowView = DirectCast(view.GetRow(e.RowHandle), DataRowView)
                frmetouch.external_selection_performed(row("card_no"), row("work_order_no"), row("op_number"), e.RowHandle + 1, row("part_no"))
            End If

        Catch ex As Exception
            modShared.logg("Errors occurred in ucOverview, gvAdvBandedGridView_RowClick, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub lhLayout_handler_evtPopupMenuShowing() Handles lhLayout_handler.evtPopupMenuShowing
    End Sub

    Private Sub gvGrid_view_CustomizationFormSearch(sender As Object, e As CustomizationFormSearchEventArgs) Handles gvGrid_view.CustomizationFormSearch
        Exit Sub


    End Sub

    ''' <summary>
    ''' Draws the cell text, then paints a square at the cell's left edge whose color compares the
    ''' cell value with two limits read from the same row. For example, with a yellow limit of 5 and
    ''' a green limit of 10, a value of 7 gives yellow, 12 gives green and 3 gives red. The green
    ''' test runs last, so it wins when both limits are reached.
    ''' </summary>
    Private Sub paint_T_A_K_limit_color(ByVal currentView As GridView, ByVal e As RowCellCustomDrawEventArgs, yellowLimitName As String, greenLimitName As String)
        Try
            Dim saveBrush As Brush = Brushes.Red
            Dim fillRectangle As Rectangle = e.Bounds
            Try
                Dim YellowValue As Integer = e.CellValue
                Dim YellowLimit As Integer = currentView.GetRowCellValue(e.RowHandle, currentView.Columns(yellowLimitName))
                Dim GreenLimit As Integer = currentView.GetRowCellValue(e.RowHandle, currentView.Columns(greenLimitName))

                ' Zero means no value and is shown gray before any limit is checked.
                If YellowValue = 0 Then
                    saveBrush = Brushes.Gray
                Else
                    saveBrush = Brushes.Red
                    If YellowValue >= YellowLimit Then
                        saveBrush = Brushes.Yellow
                    End If
                    If YellowValue >= GreenLimit Then
                        saveBrush = Brushes.Green
                    End If
                End If
            Catch ex As Exception

                ' A value or limit that cannot be converted to Integer, such as DBNull, falls back
                ' to gray instead of aborting the draw.
                saveBrush = Brushes.Gray
            End Try
            e.Appearance.DrawString(e.Cache, e.DisplayText, fillRectangle)
            ' Setting the width to the height turns the fill area into a square on the left of the
            ' cell, drawn over the text already written there.
            fillRectangle.Width = fillRectangle.Height
            e.Graphics.FillRectangle(saveBrush, fillRectangle)
            ' Handled stops the grid from drawing the cell again over the custom drawing.
            e.Handled = True
        Catch ex As Exception
            modShared.logg("Exception occured in ucOverviewTable - paint_T_A_K_limit_color, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Works like paint_T_A_K_limit_color, except that each limit is 100 minus the stored column
    ''' value. For example, stored limits of 30 and 10 become 70 and 90, so a value of 80 is yellow
    ''' and 95 is green.
    ''' </summary>
    Private Sub paint_A_limit_color(ByVal currentView As GridView, ByVal e As RowCellCustomDrawEventArgs,
                                      yellowLimitName As String, greenLimitName As String)
        Try
            Dim saveBrush As Brush = Brushes.Red
            Dim fillRectangle As Rectangle = e.Bounds
            Try
                Dim YellowValue As Integer = e.CellValue

                Dim YellowLimit As Integer = 100 - currentView.GetRowCellValue(e.RowHandle, currentView.Columns(yellowLimitName))
                Dim GreenLimit As Integer = 100 - currentView.GetRowCellValue(e.RowHandle, currentView.Columns(greenLimitName))

                If YellowValue = 0 Then
                    saveBrush = Brushes.Gray
                Else
                    saveBrush = Brushes.Red
                    If YellowValue >= YellowLimit Then
                        saveBrush = Brushes.Yellow
                    End If
                    If YellowValue >= GreenLimit Then
                        saveBrush = Brushes.Green
                    End If
                End If
            Catch ex As Exception

                saveBrush = Brushes.Gray
            End Try
            e.Appearance.DrawString(e.Cache, e.DisplayText, fillRectangle)
            fillRectangle.Width = fillRectangle.Height
            e.Graphics.FillRectangle(saveBrush, fillRectangle)
            e.Handled = True
        Catch ex As Exception
            modShared.logg("Exception occured in ucOverviewTable - paint_A_limit_color, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
