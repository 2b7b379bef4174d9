' Settings dialog for a live process-data chart owned by a frmLivedata window. It shows a grid of
' parameters with fixed limits and two editable manual min/max columns, two colour pickers, a
' time-span spinner and several toggle buttons. Most changes are not applied here: they are raised
' as events for the owner to act on. Reset, export, legend and time span instead call the target
' form directly. Closing raises save_settings only after Save was pressed and restore_settings in
' every other case, so the owner can keep or undo what was previewed live.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Public Class frmProcess_data_live_settings

    ''' <summary>
    ''' Stores the caller's state and prepares helpers but binds no data; dsAccepted_limits and
    ''' dictLivedata_items are public fields the caller must assign before the form is shown,
    ''' because load_data reads them on Load.
    ''' </summary>
    Sub New(sender As frmLivedata, name As String, background_color As String, strip_color As String, show_current_value As Boolean, show_y_axis As Boolean, eTouch As Boolean)
        InitializeComponent()
        strTitle = name
        target = sender
        'update color
        load_color(background_color, strip_color)
        bolCurrent_value = show_current_value
        bolShow_y_axis = show_y_axis
        'load xml
        lhLayout_handler = New Layout_Handler(gcList)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "client_livedata_settings_table"
        lhLayout_handler.custom_overview_menu_name = "table"

        'translate
        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()

        ' Read only at Load, where it enlarges grid rows and colour drop-down items for touch use.
        boleTouch = eTouch
    End Sub

    Private target As frmLivedata
    Private strTitle As String
    ''' <summary>
    ''' These caption strings stay empty until translate_form fills them, so update_text must not be
    ''' relied on before translation has run.
    ''' </summary>
    Private strHorizontal As String = ""
    Private strVertical As String = ""
    Private strShow_legend As String = ""
    Private strHide_legend As String = ""
    Private strMin As String = ""
    Private strMins As String = ""
    Private strCurrent_value As String = ""
    Private strMinMax_value As String = ""
    Private strShow_y_axis As String = ""
    Private strHide_y_axis As String = ""
    ''' <summary>
    ''' True makes the min/max button show the current-value caption; it is flipped by that button
    ''' and forwarded through set_min_max_current.
    ''' </summary>
    Private bolCurrent_value As Boolean
    ''' <summary>
    ''' Public so the owner can set the current orientation before showing the form; update_text
    ''' picks the horizontal or vertical caption from it.
    ''' </summary>
    Public bolHorizontal As Boolean = True
    ''' <summary>
    ''' Copied into calMinutes on Load; the spinner handler keeps it at least 1 and pushes later
    ''' changes straight to target.Time_span.
    ''' </summary>
    Public time_span As Integer = 1
    ''' <summary>
    ''' Set only by the Save button and read once in the FormClosing handler to choose between
    ''' save_settings and restore_settings.
    ''' </summary>
    Private bolKeep_settings As Boolean = False
    Private bolShow_y_axis As Boolean = False
    Private boleTouch As Boolean = False

    Private ttTranslate As Translate_Tables
    Private lhLayout_handler As Layout_Handler

    ''' <summary>
    ''' Table 0 becomes the grid's source and must contain parameter_name, upper_limit and
    ''' lower_limit columns, which load_data and the handlers access by name.
    ''' </summary>
    Public dsAccepted_limits As DataSet = Nothing
    Public dictLivedata_items As Dictionary(Of String, clsLivedata_item) = Nothing
#Region "shell_function"
    Event selected_rows_changed_2(name As String, checked As Boolean)
    ''' <summary>
    ''' The PointF carries max in X and min in Y, the same layout load_unbound_column_data reads
    ''' back from target.dictAccepted_manual_values.
    ''' </summary>
    Event manual_min_max_changed(name As String, point As PointF)
    Event background_color_changed(color As String)
    Event strip_color_changed(color As String)
    Event save_settings()
    Event restore_settings()
    Event set_min_max_current(value As Boolean)
    Event set_horizontal(valule As Boolean)
    Event set_show_y_axis(value As Boolean)
    Event location_and_size_updated(posx As Int32, posy As Int32, width As Int32, height As Int32)
    Event adjust_position()

#End Region

#Region "Base_form"

    Private Sub load_data() Handles Me.Load
        Try
            ' Translation runs before the data is bound and the unbound columns are added, so only
            ' columns present at this moment get translated captions; the two added below keep
            ' their field names as captions unless the restored layout changes them.
            translate_form()
            If boleTouch Then
                ' Only raises a smaller row height to 30 and never shrinks a taller one.
                If gvList.RowHeight < 30 Then gvList.RowHeight = 30
                cmbBackground_color.Properties.DropDownItemHeight = 30
                cmbStrip_color.Properties.DropDownItemHeight = 30
            End If

            calMinutes.Value = time_span
            If dsAccepted_limits IsNot Nothing Then
                gcList.DataSource = dsAccepted_limits.Tables(0)
            End If
            ' Selection is cleared first so that afterwards exactly the rows of visible live-data
            ' items are selected.
            gvList.ClearSelection()
            'restore layout
            restore_xml_settings(gcList, lhLayout_handler)

            'check if fields exist
            If gvList.Columns("unbound_min_value") Is Nothing Then
                Dim Ngridcolumn As New GridColumn
                ' Unbound values are not stored in the table; they are supplied per row by
                ' load_unbound_column_data.
                Ngridcolumn.UnboundType = DevExpress.Data.UnboundColumnType.Object
                Ngridcolumn.Caption = "unbound_min_value"
                Ngridcolumn.FieldName = "unbound_min_value"
                With Ngridcolumn
                    .OptionsColumn.AllowEdit = True
                    .Visible = True
                    .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    .DisplayFormat.FormatString = "N"
                    .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                End With
                gvList.Columns.Add(Ngridcolumn)
            End If

            If gvList.Columns("unbound_max_value") Is Nothing Then
                Dim Ngridcolumn As New GridColumn
                Ngridcolumn.UnboundType = DevExpress.Data.UnboundColumnType.Object
                Ngridcolumn.Caption = "unbound_max_value"
                Ngridcolumn.FieldName = "unbound_max_value"
                With Ngridcolumn
                    .OptionsColumn.AllowEdit = True
                    .Visible = True
                    .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    .DisplayFormat.FormatString = "N"
                    .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                End With
                gvList.Columns.Add(Ngridcolumn)
            End If
            ' Names and limits are read-only, so the two manual min/max columns are the only cells
            ' a user can edit.
            gvList.Columns("parameter_name").OptionsColumn.AllowEdit = False
            gvList.Columns("upper_limit").OptionsColumn.AllowEdit = False
            gvList.Columns("lower_limit").OptionsColumn.AllowEdit = False

            ' For each visible item, the rows are searched linearly by parameter_name and the
            ' first match is selected. The DataTable index is converted to a grid row handle
            ' because the two differ once the view is sorted or filtered.
            For Each process_item In dictLivedata_items
                If process_item.Value.bolVisible = True Then
                    For Each row As DataRow In CType(gcList.DataSource, DataTable).Rows
                        If row("parameter_name") = process_item.Value.strProcess_name Then
                            gvList.SelectRow(gvList.GetRowHandle(CType(gcList.DataSource, DataTable).Rows.IndexOf(row)))
                            Exit For
                        End If
                    Next
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmProcess_data_live_settings - load_from_parent, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the manual min/max cells from the owner's dictionary keyed by parameter name. Example:
    ''' an entry of PointF(80, 20) shows 80 as max and 20 as min. Rows without an entry leave
    ''' e.Value unset and so appear blank.
    ''' </summary>
    Private Sub load_unbound_column_data(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvList.CustomUnboundColumnData
        Try
            If Not IsDBNull(e.Column.FieldName) Then
                Dim row As DataRowView
                row = e.Row
                If e.Column.FieldName = "unbound_max_value" Then
                    If target.dictAccepted_manual_values.ContainsKey(row("parameter_name")) Then
                        e.Value = target.dictAccepted_manual_values(row("parameter_name")).X
                    End If
                ElseIf e.Column.FieldName = "unbound_min_value" Then
                    If target.dictAccepted_manual_values.ContainsKey(row("parameter_name")) Then
                        e.Value = target.dictAccepted_manual_values(row("parameter_name")).Y
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Error in frmProcess_data_live_settings - load_unbound_column_data, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' If filling a combo fails, a critical message naming that combo is shown but construction
    ''' continues, and choose_color still tries to preselect the passed colour.
    ''' </summary>
    Private Sub load_color(background_color As String, strip_color As String)
        ' fill color
        If load_KPI_color(cmbBackground_color) = False Then MsgBox(tlFensavo.Tl(2188) & "[cmbBackground_color]." & vbNewLine & tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
        If load_KPI_color(cmbStrip_color) = False Then MsgBox(tlFensavo.Tl(2188) & "[cmbStrip_color]." & vbNewLine & tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
        choose_color(cmbBackground_color, background_color)
        choose_color(cmbStrip_color, strip_color)
    End Sub
    ''' <summary>
    ''' Column captions come from the table translator keyed by field name, while the other texts
    ''' use numbered entries. The window title is the chart name followed by entry 45. update_text
    ''' runs last so the buttons reflect the current state.
    ''' </summary>
    Private Sub translate_form()
        Try
            For Each column As GridColumn In gvList.Columns
                column.Caption = ttTranslate.translate(column.FieldName)
            Next
            strHorizontal = tlFensavo.Tl(3535)
            strVertical = tlFensavo.Tl(3547)
            strShow_legend = tlFensavo.Tl(3548)
            strHide_legend = tlFensavo.Tl(3550) ' "Hide legend"
            strMin = tlFensavo.Tl(1818)
            strMins = tlFensavo.Tl(1623)
            strMinMax_value = tlFensavo.Tl(3696) ' "MinMax Value"
            strCurrent_value = tlFensavo.Tl(3697) ' "Current Value"
            strShow_y_axis = tlFensavo.Tl(3705) ' "Show Y axis"
            strHide_y_axis = tlFensavo.Tl(3706) ' "Hide Y axis"
            Text = strTitle & " " & tlFensavo.Tl(45)
            btnReset_min_max.Text = tlFensavo.Tl(3537)
            btnExport.Text = tlFensavo.Tl(2072)
            btnSvae.Text = tlFensavo.Tl(43)
            btnCancel.Text = tlFensavo.Tl(484)
            lblBackground_color.Text = tlFensavo.Tl(3154)
            lblStrip_color.Text = tlFensavo.Tl(3647)
            lblWindow_timer.Text = tlFensavo.Tl(3648)
            update_text()

        Catch ex As Exception
            logg("Error in frmProcess_data_live_settings - translate_form, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets button captions from the current flags. The legend button names the action a click will
    ''' perform (Hide while shown). The Y-axis, orientation and min/max buttons name the current
    ''' state.
    ''' </summary>
    Private Sub update_text()
        Try
            ' Without an owner form nothing is updated, since the legend state is read from
            ' target.
            If target IsNot Nothing Then
                If bolHorizontal = True Then
                    btnHorizontal.Text = strHorizontal
                Else
                    btnHorizontal.Text = strVertical
                End If

                If target.Show_legend = True Then
                    btnShow_legend.Text = strHide_legend
                Else
                    btnShow_legend.Text = strShow_legend
                End If

                ' Chooses between singular and plural wording: a value of 1 uses strMin, and 2 or
                ' more uses strMins.
                If calMinutes.Value > 1 Then
                    lblMinutes.Text = strMins
                Else
                    lblMinutes.Text = strMin
                End If
                If bolCurrent_value = True Then
                    btnMin_max_current.Text = strCurrent_value
                Else
                    btnMin_max_current.Text = strMinMax_value
                End If

                If bolShow_y_axis = True Then
                    btnShow_y_axis.Text = strShow_y_axis
                Else
                    btnShow_y_axis.Text = strHide_y_axis
                End If

            End If
        Catch ex As Exception
            logg("Exception in frmProcess_data_live_settings - update_text, message: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "set_chart"
    ''' <summary>
    ''' Closing without setting bolKeep_settings makes the closing handler raise restore_settings;
    ''' closing with the window's own close button behaves the same way.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSvae.Click
        ' The flag must be set before Close, because the FormClosing handler reads it
        ' synchronously during Close.
        bolKeep_settings = True
        Me.Close()
    End Sub

    'plot
    Private Sub btnHorizontal_Click(sender As Object, e As EventArgs) Handles btnHorizontal.Click
        'horizontal or vertical
        Try
            ' The owner applies the new orientation through set_horizontal; update_text then swaps
            ' the button caption.
            bolHorizontal = Not bolHorizontal
            RaiseEvent set_horizontal(bolHorizontal)
            update_text()
        Catch ex As Exception
            logg("Exception in frmProcess_data_live_settings - btnHorizontal_Click, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Acts directly on the owner form rather than through an event.
    ''' </summary>
    Private Sub btnReset_min_max_Click(sender As Object, e As EventArgs) Handles btnReset_min_max.Click
        target.reset_min_max()
    End Sub
    Private Sub calMinutes_EditValueChanged(sender As Object, e As EventArgs) Handles calMinutes.EditValueChanged
        ' Clamps entries below 1 back to 1. Setting Value here raises EditValueChanged again, and
        ' that second pass sees 1 and passes the check.
        If calMinutes.Value < 1 Then calMinutes.Value = 1
        update_text()
        ' The new span reaches the chart immediately, before Save is pressed.
        If target IsNot Nothing Then target.Time_span = calMinutes.Value
    End Sub
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        target.export_chart()
    End Sub
    Private Sub btnShow_legend_Click(sender As Object, e As EventArgs) Handles btnShow_legend.Click
        ' Toggled on the target itself; update_text then reads target.Show_legend back to set the
        ' caption.
        target.Show_legend = Not target.Show_legend
        update_text()
    End Sub

    ''' <summary>
    ''' Each close raises exactly one of the two events, chosen by whether Save was pressed.
    ''' </summary>
    Private Sub frmProcess_data_live_settings_close(sender As Object, e As EventArgs) Handles Me.FormClosing
        If bolKeep_settings = True Then
            RaiseEvent save_settings()
        Else
            RaiseEvent restore_settings()
        End If
    End Sub
    ''' <summary>
    ''' Centres the dialog on the chart and then clamps it inside the chart's grandparent container.
    ''' Example: with the container at X=100 and width 800, a 300-wide dialog at X=50 moves to 100,
    ''' and one at X=700 (right edge 1000 &gt; 900) moves to 600. When the dialog is wider than the
    ''' container, the right-edge check runs last and wins.
    ''' </summary>
    Private Sub frmProcess_data_live_settings_Load(sender As Object, e As EventArgs) Handles Me.Load
        CenterForm(Me, target)
        If target.Parent IsNot Nothing AndAlso target.Parent.Parent IsNot Nothing Then
            If Me.Location.X < target.Parent.Parent.Location.X Then
                Me.Location = New Point(target.Parent.Parent.Location.X, Me.Location.Y)
            End If
            If Me.Location.X + Me.Width > target.Parent.Parent.Location.X + target.Parent.Parent.Width Then
                Me.Location = New Point(target.Parent.Parent.Location.X + target.Parent.Parent.Width - Me.Width, Me.Location.Y)
            End If

            If Me.Location.Y < target.Parent.Parent.Location.Y Then
                Me.Location = New Point(Me.Location.X, target.Parent.Parent.Location.Y)
            End If
            If Me.Location.Y + Me.Height > target.Parent.Parent.Location.Y + target.Parent.Parent.Height Then
                Me.Location = New Point(Me.Location.X, target.Parent.Parent.Location.Y + target.Parent.Parent.Height - Me.Height)
            End If
        End If

    End Sub

    'table
    Private Sub gvList_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles gvList.SelectionChanged
        Try
            ' e.ControllerRow is the handle of the row whose selection changed; its parameter_name
            ' identifies the series for the owner.
            Dim name As String = gvList.GetDataRow(e.ControllerRow)("parameter_name")
            Dim checked As Boolean = False
            ' Add means the row was selected and Remove means it was cleared; Refresh is a bulk
            ' change with no single row, so it is not forwarded.
            If e.Action = System.ComponentModel.CollectionChangeAction.Add Then checked = True

            If e.Action <> System.ComponentModel.CollectionChangeAction.Refresh Then
                RaiseEvent selected_rows_changed_2(name, checked)
            End If
        Catch ex As Exception
            logg("Exception in frmProcess_data_live_settings - selection_changed, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Keeps max at or above min by pushing the other cell when the edit would cross it. Example:
    ''' with min 20, typing max 10 sets min to 10 and raises PointF(10, 10).
    ''' </summary>
    Private Sub gvList_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvList.CellValueChanged
        Try
            If gvList.ActiveEditor.EditValue <> gvList.ActiveEditor.OldEditValue Then
                If e.Column.FieldName = "unbound_max_value" Then
                    If IsNumeric(e.Value) Then
                        Dim name As String = gvList.GetDataRow(e.RowHandle)("parameter_name")
                        Dim max As Double = gvList.ActiveEditor.EditValue
                        ' A blank unbound cell returns Nothing, which converts to 0 here. Typing a
                        ' max of -5 against a blank min therefore also sets min to -5.
                        Dim min As Double = gvList.GetRowCellValue(e.RowHandle, "unbound_min_value")
                        If max < min Then
                            gvList.SetRowCellValue(e.RowHandle, "unbound_min_value", max)
                            min = max
                        End If
                        RaiseEvent manual_min_max_changed(name, New PointF(max, min))
                    End If

                ElseIf e.Column.FieldName = "unbound_min_value" Then
                    If IsNumeric(e.Value) Then
                        Dim name As String = gvList.GetDataRow(e.RowHandle)("parameter_name")
                        ' Mirror of the max branch: a new min above the current max raises max to
                        ' the same value before the event is sent.
                        Dim max As Double = gvList.GetRowCellValue(e.RowHandle, "unbound_max_value")
                        Dim min As Double = gvList.ActiveEditor.EditValue
                        If min > max Then
                            gvList.SetRowCellValue(e.RowHandle, "unbound_max_value", min)
                            max = min
                        End If
                        RaiseEvent manual_min_max_changed(name, New PointF(max, min))
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmProcess_data_live_settings - gvList_CellValueChanging, message: " & ex.Message)
        End Try
    End Sub

    ' color
    Private Sub cmbBackground_color_DrawItem(sender As Object, e As DevExpress.XtraEditors.ListBoxDrawItemEventArgs) Handles cmbBackground_color.DrawItem
        Dim fontSize As Single = 10
        Dim font As Font
        Dim fontfamily As FontFamily
        Dim stringColor As String = ""
        Dim iSquareDimension As Int32 = 18

        fontfamily = FontFamily.GenericSansSerif

        If e.Index <> -1 AndAlso cmbBackground_color.Properties.Items(e.Index) IsNot Nothing Then

            stringColor = get_KPI_color(cmbBackground_color.Properties.Items(e.Index))

            font = New Font(fontfamily, fontSize, FontStyle.Regular)

            If stringColor <> "Automatic" Then
                Dim c_r As Rectangle
                c_r = New Rectangle
                c_r.X = e.Bounds.X + 2
                c_r.Y = e.Bounds.Y + 2
                c_r.Width = iSquareDimension
                c_r.Height = e.Bounds.Height - 5
                Using swatchBrush As New SolidBrush(Drawing.Color.FromName(stringColor))
                    e.Graphics.FillRectangle(swatchBrush, c_r)
                End Using
            End If

            e.Graphics.DrawString(cmbBackground_color.Properties.Items(e.Index), font, Brushes.Black, (e.Bounds.X + iSquareDimension + 20), e.Bounds.Y)
            font.Dispose()
        End If
        ' Marking the event handled suppresses default drawing, including for index -1, where
        ' nothing is drawn.
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Same drawing as the background combo, applied to the strip-colour list.
    ''' </summary>
    Private Sub cmbStrip_color_DrawItem(sender As Object, e As DevExpress.XtraEditors.ListBoxDrawItemEventArgs) Handles cmbStrip_color.DrawItem
        Dim fontSize As Single = 10
        Dim font As Font
        Dim fontfamily As FontFamily
        Dim stringColor As String = ""
        Dim iSquareDimension As Int32 = 18

        fontfamily = FontFamily.GenericSansSerif
        If e.Index <> -1 AndAlso cmbStrip_color.Properties.Items(e.Index) IsNot Nothing Then
            stringColor = get_KPI_color(cmbStrip_color.Properties.Items(e.Index))

            font = New Font(fontfamily, fontSize, FontStyle.Regular)
            If stringColor <> "Automatic" Then
                Dim c_r As Rectangle
                c_r = New Rectangle
                c_r.X = e.Bounds.X + 2
                c_r.Y = e.Bounds.Y + 2
                c_r.Width = iSquareDimension
                c_r.Height = e.Bounds.Height - 5
                Using swatchBrush As New SolidBrush(Drawing.Color.FromName(stringColor))
                    e.Graphics.FillRectangle(swatchBrush, c_r)
                End Using
            End If
            e.Graphics.DrawString(cmbStrip_color.Properties.Items(e.Index), font, Brushes.Black, (e.Bounds.X + iSquareDimension + 20), e.Bounds.Y)
            font.Dispose()
        End If
        e.Handled = True
    End Sub
    Private Sub cmbBackground_color_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbBackground_color.SelectedIndexChanged
        ' The displayed item is mapped to a colour name by get_KPI_color, and the change is raised
        ' at once rather than when Save is pressed.
        RaiseEvent background_color_changed(get_KPI_color(cmbBackground_color.SelectedItem))
    End Sub
    Private Sub cmbStrip_color_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbStrip_color.SelectedIndexChanged
        RaiseEvent strip_color_changed(get_KPI_color(cmbStrip_color.SelectedItem))
    End Sub

    'reset xml settings
    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                With CType(gcTable.ViewCollection(0), DevExpress.XtraGrid.Views.Grid.GridView)
                    'sistemo le colonne
                    ' per ora metto che se non c'è xml nascondo la colonna label perchè è rindondante
                    .BestFitColumns()
                    .OptionsView.ColumnAutoWidth = False
                    For Each column As GridColumn In .Columns
                        Select Case column.FieldName.ToLower
                            ' Listed columns keep their visibility; the empty branch is
                            ' intentional so that only the Case Else branch hides anything.
                            Case "selection", "record_no", "parameter_name", "lower_limit", "upper_limit", "unbound_min_value", "unbound_max_value"

                            Case Else
                                column.Visible = False
                        End Select
                    Next
                End With
            End If
        Catch ex As Exception
            logg("Errors occurred in ucStop_reason - load_xml_settings message : " & ex.Message)
        End Try
    End Sub

    Private Sub lblMin_max_current_Click(sender As Object, e As EventArgs) Handles btnMin_max_current.Click
        ' Flips between showing min/max and current values; the owner applies it through
        ' set_min_max_current.
        bolCurrent_value = Not bolCurrent_value
        RaiseEvent set_min_max_current(bolCurrent_value)
        update_text()
    End Sub

    Private Sub btnShow_y_axis_Click(sender As Object, e As EventArgs) Handles btnShow_y_axis.Click
        ' Flips Y-axis visibility; the owner applies it through set_show_y_axis.
        bolShow_y_axis = Not bolShow_y_axis
        RaiseEvent set_show_y_axis(bolShow_y_axis)
        update_text()
    End Sub

    ''' <summary>
    ''' Moving or resizing reports the new geometry to the owner. This includes the moves made by
    ''' the positioning code in the Load handler, because setting Location raises Move.
    ''' </summary>
    Private Sub update_location() Handles Me.Resize, Me.Move
        RaiseEvent location_and_size_updated(Me.Location.X, Me.Location.Y, Me.Width, Me.Height)
    End Sub
#End Region

End Class
