' Styles, translates and prunes the columns of the grid views on an overview user control,
' choosing what to do by matching each column's FieldName against fixed names.
' format_data_banded_grid and standard_columns_overview_standard apply much the same header
' alignment and numeric format rules to gvAdvBandedGridView and gvGrid_view. Only the standard
' version also hides columns: any name it does not recognise is made invisible. init_grid sets
' gvGrid_view's read-only behaviour and row and header colors from the control's color fields.
' translate rewrites captions on every view of gcGrid_control. Each method catches its own
' exceptions, mostly logging them through logg, so an error does not reach the caller.
Partial Public Class ucOverviewTable
    Inherits System.Windows.Forms.UserControl


#Region "Style"

    ''' <summary>
    ''' Checks each column of the banded view once against an ElseIf chain, so only the first
    ''' matching branch applies. Columns with unlisted names are left untouched here; nothing is
    ''' hidden, unlike in standard_columns_overview_standard.
    ''' </summary>
    Private Sub format_data_banded_grid()
        Try
            ' The Try wraps the whole loop, so an exception on one column skips every column after
            ' it.
            For i As Integer = 0 To gvAdvBandedGridView.Columns.Count - 1 Step 1
                If gvAdvBandedGridView.Columns(i).FieldName = "concurrent_orders" Then
                    gvAdvBandedGridView.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                ElseIf gvAdvBandedGridView.Columns(i).FieldName = "A_percent" Then
                    ' A_percent, T_percent and K_percent get only the numeric format type and keep
                    ' their default header alignment, while TAK_percent also gets a centred
                    ' header.
                    gvAdvBandedGridView.Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                ElseIf gvAdvBandedGridView.Columns(i).FieldName = "T_percent" Then
                    gvAdvBandedGridView.Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                ElseIf gvAdvBandedGridView.Columns(i).FieldName = "K_percent" Then
                    gvAdvBandedGridView.Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                ElseIf gvAdvBandedGridView.Columns(i).FieldName = "TAK_percent" Then
                    gvAdvBandedGridView.Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    gvAdvBandedGridView.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                ElseIf gvAdvBandedGridView.Columns(i).FieldName = "recalculated_cycles" Then
                    gvAdvBandedGridView.Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    gvAdvBandedGridView.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                ElseIf gvAdvBandedGridView.Columns(i).FieldName = "recalculated_cycles2" Then
                    gvAdvBandedGridView.Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    gvAdvBandedGridView.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                ElseIf gvAdvBandedGridView.Columns(i).FieldName = "stop_time_minutes" Then
                    gvAdvBandedGridView.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                ElseIf gvAdvBandedGridView.Columns(i).FieldName = "stop_time_hours" Then
                    gvAdvBandedGridView.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                ElseIf gvAdvBandedGridView.Columns(i).FieldName = "stop_time_seconds" Then
                    gvAdvBandedGridView.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                ElseIf gvAdvBandedGridView.Columns(i).FieldName = "stop_time_hh_mm" Then
                    gvAdvBandedGridView.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                ElseIf gvAdvBandedGridView.Columns(i).FieldName = "unbound_s" Then
                    ' Fields named unbound_... get right-aligned (Far) headers.
                    gvAdvBandedGridView.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                ElseIf Not gvAdvBandedGridView.Columns(i).FieldName = tlFensavo.Tl(19) AndAlso
                Not gvAdvBandedGridView.Columns(i).FieldName = "unbound_cr" Then
                    ' Reached only for names other than tlFensavo.Tl(19) and "unbound_cr", so
                    ' those two columns never get an alignment or format from this method.
                    If gvAdvBandedGridView.Columns(i).FieldName = "unbound_mp" Then
                        gvAdvBandedGridView.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                    ElseIf gvAdvBandedGridView.Columns(i).FieldName = "unbound_order_complete" Then
                        gvAdvBandedGridView.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                    ElseIf gvAdvBandedGridView.Columns(i).FieldName = "unbound_warning" Then
                        gvAdvBandedGridView.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                    ElseIf gvAdvBandedGridView.Columns(i).FieldName = "unbound_log_book" Then
                        gvAdvBandedGridView.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                    ElseIf gvAdvBandedGridView.Columns(i).FieldName = "order_rem_hours" Then
                        ' order_rem_hours gets the numeric format type but no header alignment.
                        gvAdvBandedGridView.Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    End If
                End If
            Next
        Catch ex As Exception
            logg("Exception occurred in ucOverviewTable, format_data_banded_grid" + ", message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when value splits on ":" into exactly two parts that each parse as Integer.
    ''' "12:30" gives True, "1:2:3" has three parts and gives False, and "12:" fails because its
    ''' empty second part does not parse. Integer.TryParse accepts a sign and surrounding spaces and
    ''' checks no range, so "-1: 99" also gives True. A Nothing value throws on Split, which the
    ''' Catch turns into False.
    ''' </summary>
    Private Function is_hh_mm(ByVal value As String) As Boolean
        Try
            Dim parts() As String = value.Split(":")
            If (Not parts Is Nothing) AndAlso (parts.Length = 2) AndAlso
            Integer.TryParse(parts(0), Nothing) AndAlso
            Integer.TryParse(parts(1), Nothing) Then
                Return True
            End If
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Uses the same two-integer test as is_hh_mm, but splits on "-". The dash is also the minus
    ''' sign, so a negative first number cannot pass. For example, "-45-7" splits into "", "45" and
    ''' "7", three parts, and returns False. "45-7" returns True.
    ''' </summary>
    Private Function is_days_dash_year(ByVal value As String) As Boolean
        Try
            Dim parts() As String = value.Split("-")
            If (Not parts Is Nothing) AndAlso (parts.Length = 2) AndAlso
            Integer.TryParse(parts(0), Nothing) AndAlso
            Integer.TryParse(parts(1), Nothing) Then
                Return True
            End If
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region 'Style

#Region "Translate"

    Private Sub translate_overview_standard()
        Try
            ' Covers every view registered with gcGrid_control, not only gvGrid_view.
            For Each gv As DevExpress.XtraGrid.Views.Grid.GridView In gcGrid_control.ViewCollection
                For i As Integer = 0 To gv.Columns.Count - 1 Step 1
                    ' The caption is built from FieldName, not from the current caption, so
                    ' running this again gives the same result instead of translating text that
                    ' was already translated.
                    gv.Columns(i).Caption = tlTable.translate(gv.Columns(i).FieldName)
                Next
            Next
        Catch ex As Exception
            logg("Errors occurred in translate_overview_standard, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Public entry point for re-captioning. The inner method already logs its own errors, so this
    ''' Catch sees only what escapes it.
    ''' </summary>
    Public Sub translate()
        Try
            translate_overview_standard()
        Catch ex As Exception

        End Try
    End Sub

#End Region 'Translate

#Region "Standard"

    ''' <summary>
    ''' Configures gvGrid_view as a read-only list. It hides the navigator's add and remove buttons
    ''' and applies the optional color fields. A color field is treated as set only when it differs
    ''' from Color.Empty.
    ''' </summary>
    Private Sub init_grid()
        Try
            gvGrid_view.OptionsBehavior.Editable = False
            gvGrid_view.OptionsView.EnableAppearanceOddRow = True
            gcGrid_control.EmbeddedNavigator.Buttons.Append.Visible = False
            gcGrid_control.EmbeddedNavigator.Buttons.Remove.Visible = False
            ' Total summaries are not recalculated automatically when the data changes.
            gvGrid_view.OptionsBehavior.AutoUpdateTotalSummary = False
            ' The light gray default for odd rows is overwritten below when row_color_odd is set,
            ' so this order must be kept.
            gvGrid_view.Appearance.OddRow.BackColor = Color.LightGray
            If Not IsNothing(row_color_even) And row_color_even <> Color.Empty Then
                ' Even-row appearance is turned on only when an even color is given. Otherwise
                ' even rows keep the view's default look.
                gvGrid_view.OptionsView.EnableAppearanceEvenRow = True
                gvGrid_view.Appearance.EvenRow.BackColor = row_color_even
            End If
            If Not IsNothing(row_color_odd) And row_color_odd <> Color.Empty Then
                gvGrid_view.Appearance.OddRow.BackColor = row_color_odd
            End If
            If Not IsNothing(grid_text_color) And grid_text_color <> Color.Empty Then
                gvGrid_view.Appearance.Row.ForeColor = grid_text_color
            End If
            If Not IsNothing(grheader_color) And grheader_color <> Color.Empty Then
                gvGrid_view.Appearance.HeaderPanel.ForeColor = grheader_color
            End If
        Catch ex As Exception

        End Try
    End Sub

#Region "columns"

    ''' <summary>
    ''' Acts as a whitelist for gvGrid_view. machine_id and stop_description are skipped completely
    ''' and keep whatever visibility they already have. Listed names get their styling. Any other
    ''' name reaches the final Else and is hidden. For example, a column named "customer" ends up
    ''' with Visible = False.
    ''' </summary>
    Private Sub standard_columns_overview_standard()
        Try
            For i As Integer = 0 To gvGrid_view.Columns.Count - 1 Step 1
                If Not gvGrid_view.Columns(i).FieldName.Equals("machine_id") AndAlso
                    Not gvGrid_view.Columns(i).FieldName = "stop_description" Then
                    If gvGrid_view.Columns(i).FieldName = "concurrent_orders" Then
                        gvGrid_view.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    ElseIf gvGrid_view.Columns(i).FieldName = "A_percent" Then
                        gvGrid_view.Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        ' The percentage columns get a minimum width of 55 in this view only. The
                        ' banded view sets no widths.
                        gvGrid_view.Columns(i).MinWidth = 55
                    ElseIf gvGrid_view.Columns(i).FieldName = "T_percent" Then
                        gvGrid_view.Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        gvGrid_view.Columns(i).MinWidth = 55
                    ElseIf gvGrid_view.Columns(i).FieldName = "K_percent" Then
                        gvGrid_view.Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        gvGrid_view.Columns(i).MinWidth = 55
                    ElseIf gvGrid_view.Columns(i).FieldName = "TAK_percent" Then
                        gvGrid_view.Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        gvGrid_view.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    ElseIf gvGrid_view.Columns(i).FieldName = "recalculated_cycles" Then
                        gvGrid_view.Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        gvGrid_view.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    ElseIf gvGrid_view.Columns(i).FieldName = "recalculated_cycles2" Then
                        gvGrid_view.Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        gvGrid_view.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    ElseIf gvGrid_view.Columns(i).FieldName = "stop_time_minutes" Then
                        ' stop_time_minutes, stop_time_seconds and stop_time_hh_mm are styled but
                        ' hidden, so their header alignment already applies if other code shows
                        ' them again. stop_time_hours stays visible.
                        gvGrid_view.Columns(i).Visible = False
                        gvGrid_view.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    ElseIf gvGrid_view.Columns(i).FieldName = "stop_time_hours" Then
                        gvGrid_view.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    ElseIf gvGrid_view.Columns(i).FieldName = "stop_time_seconds" Then
                        gvGrid_view.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                        gvGrid_view.Columns(i).Visible = False
                    ElseIf gvGrid_view.Columns(i).FieldName = "stop_time_hh_mm" Then
                        gvGrid_view.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                        gvGrid_view.Columns(i).Visible = False
                    ElseIf gvGrid_view.Columns(i).FieldName = "unbound_s" Then
                        gvGrid_view.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                    ElseIf Not gvGrid_view.Columns(i).FieldName = tlFensavo.Tl(19) AndAlso
                        Not gvGrid_view.Columns(i).FieldName = "unbound_cr" Then
                        ' Reached only for names other than tlFensavo.Tl(19) and "unbound_cr".
                        ' Those two keep their visibility, like machine_id.
                        If gvGrid_view.Columns(i).FieldName = "unbound_mp" Then
                            gvGrid_view.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                        ElseIf gvGrid_view.Columns(i).FieldName = "unbound_order_complete" Then
                            gvGrid_view.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                        ElseIf gvGrid_view.Columns(i).FieldName = "unbound_warning" Then
                            gvGrid_view.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                        ElseIf gvGrid_view.Columns(i).FieldName = "unbound_log_book" Then
                            gvGrid_view.Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                        ElseIf gvGrid_view.Columns(i).FieldName = "object_description" Then
                            ' object_description is hidden explicitly. The Else below would hide
                            ' it anyway.
                            gvGrid_view.Columns(i).Visible = False
                        Else
                            ' This is the branch that removes every column not named above from
                            ' the standard layout.
                            gvGrid_view.Columns(i).Visible = False
                        End If
                    End If
                End If
            Next
            ' Counts are read after the loop, so the visible count reflects the columns hidden
            ' here plus any visibility set before this call.
            logg("Using standard grid layout in ucOverview_table.standard_columns_overview_standard. Showing " + gvGrid_view.VisibleColumns.Count.ToString + " of " + gvGrid_view.Columns.Count.ToString + " columns.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Catch ex As Exception
            logg("exception in standard_columns_overview_standard, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub use_standard_columns()
        Try
            ' Guards against the view not existing yet, because the method it calls reads
            ' gvGrid_view.Columns directly.
            If Not gvGrid_view Is Nothing Then
                standard_columns_overview_standard()
            End If
        Catch ex As Exception
            logg("exception in use_standard_columns, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#End Region 'columns

#End Region 'Standard

    ''' <summary>
    ''' Wired through Handles, so it runs whenever the view asks for a cell editor. Its empty body
    ''' changes nothing, and every cell keeps the editor the view chooses by default.
    ''' </summary>
    Private Sub gvGrid_view_CustomRowCellEdit(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) _
        Handles gvGrid_view.CustomRowCellEdit

    End Sub

End Class
