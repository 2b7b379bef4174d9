' Builds the extra, computed columns of the overview grid and supplies their cell values, and
' passes the grid's focus and scroll events on to listeners. add_unbound_column decides whether
' the standard set of columns is created, and add_unbound_column_overview_standard then adds each
' column once, keyed by its FieldName. For every cell of those columns, DevExpress raises
' CustomUnboundColumnData, and the handler picks a branch by that same FieldName string. It reads
' source fields from the row's DataRowView and returns either an image, a number or an empty
' string. A FieldName used when a column is created must match the string tested in the handler
' exactly, or that column's cells are never filled. The handler, the column setup and the image
' repository share the image fields, imageRepository and strPriority_code.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class ucOverviewTable
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Called by the grid for each cell of an unbound column, both when it reads and when it
    ''' writes. Each FieldName test below is an independent If, so a column gets a value only from
    ''' the branch whose string matches it. A column with no matching branch, such as unbound_s, is
    ''' left with the event's default value. Most branches have their own Try, so a bad field blanks
    ''' only that cell, and the outer Catch only logs.
    ''' </summary>
    Private Sub GridView_CustomUnboundColumnData(sender As Object, e As CustomColumnDataEventArgs) Handles gvGrid_view.CustomUnboundColumnData
        Try
            If Not IsDBNull(e.Column.FieldName) Then

                ' It is no need to check the column name if you handle only one unbound column in the event.
                ' Actually, any column that is bound to an expression does not need any checks either.


                If e.Column.FieldName IsNot Nothing Then

                    ' The cast assumes the grid is bound to DataView rows. Any other row type
                    ' throws here, and the outer Catch logs it without setting a value.
                    Dim rowView As DataRowView = CType(e.Row, DataRowView)

                    ' Cavity reduction is shown as a number, and a value of zero shows as a blank
                    ' cell. For example, 0 gives "" and 2 gives 2.0. A DBNull or non-numeric field
                    ' cannot convert to Double and falls to the Catch, which also gives "".
                    If String.Compare(e.Column.FieldName, "unbound_cr") = 0 Then
                        Try
                            Dim cr As Double = rowView("cavity_reduction")
                            If cr = 0 Then
                                e.Value = "" ' Just for overview purposes
                            Else
                                e.Value = cr
                            End If
                        Catch ex As Exception
                            e.Value = ""
                        End Try
                    End If

                    ' Maps the machine priority code to an image by position: when
                    ' strPriority_code(k) matches, imgPriority_company(k) is used. The loop runs
                    ' over the image array's length, so the code array must be at least as long
                    ' and in the same order. The first match wins. When no code matches, e.Value
                    ' is not set. An empty priority, or any exception, shows imgError.
                    If String.Compare(e.Column.FieldName, "unbound_mp") = 0 Then
                        Try
                            If rowView("machine_priority") <> "" Then
                                For k As Integer = 0 To imgPriority_company.Length - 1
                                    If strPriority_code(k) = rowView("machine_priority") Then
                                        e.Value = imgPriority_company(k)
                                        Exit For
                                    End If
                                Next

                            Else
                                e.Value = imgError
                            End If
                        Catch ex As Exception
                            e.Value = imgError
                        End Try
                    End If

                    ' Only strictly positive percentages pass through as Double, so zero, negative
                    ' values and unreadable values all show 0.0. For example, 12.5 gives 12.5 and
                    ' -3 gives 0.0.
                    If String.Compare(e.Column.FieldName, "unbound_TAK_percent") = 0 Then
                        Try
                            If rowView("TAK_percent") > 0 Then
                                e.Value = CDbl(rowView("TAK_percent"))
                            Else
                                e.Value = 0.0
                            End If
                        Catch ex As Exception
                            e.Value = 0.0
                        End Try
                    End If

                    ' Shows the wrench image only when there is at least one new log book record.
                    ' A count of 0, or a field that can't be compared, leaves the cell blank.
                    If e.Column.FieldName.Equals("unbound_log_book") Then
                        Try
                            If rowView("number_of_new_log_book_records") > 0 Then
                                e.Value = imgWrench
                            Else
                                e.Value = ""
                            End If
                        Catch ex As Exception
                            e.Value = ""
                        End Try
                    End If

                    ' This branch has no Try of its own, so an error reading last_id_key goes to
                    ' the outer Catch and is logged. The cell then gets no value instead of a
                    ' blank. A DBNull key does not equal "drec", so it shows no warning.
                    If e.Column.FieldName.Equals("unbound_warning") Then
                        If (rowView("last_id_key").Equals("drec")) Then
                            e.Value = imgWarning
                        Else
                            e.Value = ""
                        End If
                    End If

                    ' Every row gets the delete image. The column created for it starts hidden, so
                    ' the image appears only once that column is made visible.
                    If e.Column.FieldName.Equals("unbound_delete") Then
                            e.Value = imgDelete
                    End If

                    ' An alarm is shown only when all four checks hold: the row has at least one
                    ' concurrent order, the flag for order-ready warnings is set, the remaining
                    ' time is within the limit, and the status qualifies. Any failed check, or any
                    ' exception, gives "".
                    If e.Column.FieldName.Equals("unbound_order_complete") Then
                        Try
                            'don't show the column if I don't have any order ...
                            If rowView("concurrent_orders") > 0 Then
                                'if the user accepted to be notified for orders completions ...
                                If rowView("show_warning_order_ready") Then
                                    ' The limit is inclusive. If usFensavo.Order_remaining_time is
                                    ' 10, a remaining time of exactly 10 already shows the alarm.
                                    If rowView("remaining_order_time") <= usFensavo.Order_remaining_time Then
                                        'is it near to be completed 
                                        If rowView("status") = "R" Then
                                            'the order is running ...
                                            e.Value = imgAlarm
                                        ElseIf rowView("status") = "S" And rowView("stop_description") = "" Then
                                            'the order is stopped and the stop has not id
                                            e.Value = imgAlarm
                                        Else
                                            ' Covers every other status, and also status "S" when
                                            ' stop_description is not empty. Because And does not
                                            ' short-circuit, stop_description is read even when
                                            ' the status is not "S".
                                            e.Value = ""
                                        End If
                                    Else
                                        'too much time to consider ...
                                        e.Value = ""
                                    End If
                                Else
                                    'the user decided to not be notified, so don't show the image ...
                                    e.Value = ""
                                End If
                            Else
                                ' No concurrent orders means the alarm cell stays empty, whatever
                                ' the remaining time is.
                                e.Value = ""
                            End If
                        Catch ex As Exception
                            e.Value = ""
                        End Try
                    End If

                    ' The trend field holds "-1", "0" or "1" and is shown as a down, equal or up
                    ' image. A DBNull is first turned into "", so it falls to Case Else and shows
                    ' imgError, like any other unexpected text.
                    If String.Compare(e.Column.FieldName, "unbound_oee_trend") = 0 Then
                        Try
                            Dim str_oee_trend As String = IIf(IsDBNull(rowView("oee_trend_1_12")), "", rowView("oee_trend_1_12"))
                            Select Case str_oee_trend
                                Case "-1"
                                    e.Value = imgTrend_down
                                Case "0"
                                    e.Value = imgTrend_equal
                                Case "1"
                                    e.Value = imgTrend_up
                                Case Else
                                    e.Value = imgError
                            End Select
                        Catch ex As Exception
                            e.Value = imgError
                        End Try
                    End If
                End If
            End If
        Catch ex As Exception
            ' Reached only by errors outside the per-column Try blocks, such as the DataRowView
            ' cast or the warning branch. The cell keeps whatever value it already had.
            logg("Error in ucOverviewTable gridView_CustomUnbounColumnData, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Adds only the "S" image column. Unlike the standard setup, it does not check whether
    ''' unbound_s already exists before adding it.
    ''' </summary>
    Private Sub add_unbound_column_running_orders_overview()
        Try
            'Define the image repositorylink :
            imageRepository.NullText = " " '... to avoid the string "(None)" in empty rows ...

            ' UnboundType Object together with the shared image repository lets the cell show
            ' whatever image or text the handler returns for this FieldName.
            Dim unboundImageColumn2 As New GridColumn()
            unboundImageColumn2.VisibleIndex = 7
            unboundImageColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Object
            unboundImageColumn2.ColumnEdit = imageRepository
            unboundImageColumn2.Caption = "S"
            unboundImageColumn2.FieldName = "unbound_s"
            ' ColumnEdit refers to the shared imageRepository, so this sets NullText again on the
            ' repository used by every image column.
            unboundImageColumn2.ColumnEdit.NullText = " "
            unboundImageColumn2.OptionsColumn.AllowEdit = False
            unboundImageColumn2.Visible = True
            unboundImageColumn2.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            gvGrid_view.Columns.Add(unboundImageColumn2)
        Catch ex As Exception
            logg("Error in ucOverviewTable add_unbound_column_running_orders_overview, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Adds the standard set of unbound columns. Each column is checked by FieldName before it is
    ''' added, so a repeated call does not add duplicates. Each column sits in its own Try, so a
    ''' failure on one column is logged and the rest are still added.
    ''' </summary>
    Private Sub add_unbound_column_overview_standard()
        Try
            'Define the image repositorylink :
            imageRepository.NullText = " " '... to avoid the string "(None)" in empty rows ...

            If Not gvGrid_view Is Nothing Then
                Try
                    ' This column is created hidden. The handler in this class has no branch for
                    ' its FieldName.
                    If gvGrid_view.Columns("unbound_a_percent_without_cavity_reduction_number") Is Nothing Then
                        Dim unboundImageColumn2 As New GridColumn()
                        unboundImageColumn2.VisibleIndex = 7
                        unboundImageColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
                        unboundImageColumn2.ColumnEdit = imageRepository
                        unboundImageColumn2.Caption = "unbound_a_percent_without_cavity_reduction_number"
                        unboundImageColumn2.FieldName = "unbound_a_percent_without_cavity_reduction_number"
                        unboundImageColumn2.ColumnEdit.NullText = " "
                        unboundImageColumn2.OptionsColumn.AllowEdit = False
                        unboundImageColumn2.Visible = False
                        unboundImageColumn2.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
                        gvGrid_view.Columns.Add(unboundImageColumn2)
                    End If
                Catch ex As Exception
                    logg("Exception in ucOverviewTable - add_unbound_column_overview_standard, exception when adding unbound_a_percent_without_cavity_reduction_number, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try

                Try
                    ' This visible image column also has no branch in the handler here, so its
                    ' cells keep the event's default value.
                    If gvGrid_view.Columns("unbound_a_percent_without_cavity_reduction_image") Is Nothing Then
                        Dim unboundImageColumn2 As New GridColumn()
                        unboundImageColumn2.VisibleIndex = 7
                        unboundImageColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Object
                        unboundImageColumn2.ColumnEdit = imageRepository
                        unboundImageColumn2.Caption = "unbound_a_percent_without_cavity_reduction_image"
                        unboundImageColumn2.FieldName = "unbound_a_percent_without_cavity_reduction_image"
                        unboundImageColumn2.ColumnEdit.NullText = " "
                        unboundImageColumn2.OptionsColumn.AllowEdit = False
                        unboundImageColumn2.Visible = True
                        unboundImageColumn2.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
                        gvGrid_view.Columns.Add(unboundImageColumn2)
                    End If
                Catch ex As Exception
                    logg("Exception in ucOverviewTable - add_unbound_column_overview_standard, exception when adding unbound_a_percent_without_cavity_reduction_image, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try

                Try
                    ' Uses the same definition as the running-orders setup. The existence check
                    ' stops a second unbound_s column from being added when both setups have run.
                    If gvGrid_view.Columns("unbound_s") Is Nothing Then
                        Dim unboundImageColumn2 As New GridColumn()
                        unboundImageColumn2.VisibleIndex = 7
                        unboundImageColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Object
                        unboundImageColumn2.ColumnEdit = imageRepository
                        unboundImageColumn2.Caption = "S"
                        unboundImageColumn2.FieldName = "unbound_s"
                        unboundImageColumn2.ColumnEdit.NullText = " "
                        unboundImageColumn2.OptionsColumn.AllowEdit = False
                        unboundImageColumn2.Visible = True
                        unboundImageColumn2.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
                        gvGrid_view.Columns.Add(unboundImageColumn2)
                    End If
                Catch ex As Exception
                    logg("Exception in ucOverviewTable - add_unbound_column_overview_standard, exception when adding unbound_s, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try

                Try
                    ' The delete column has no VisibleIndex and starts hidden. Once shown, it is
                    ' fixed to the right edge, and its width is capped at the best width measured
                    ' while it was created.
                    If gvGrid_view.Columns("unbound_delete") Is Nothing Then
                        Dim unboundImageColumn2 As New GridColumn()
                        unboundImageColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Object
                        unboundImageColumn2.ColumnEdit = imageRepository
                        unboundImageColumn2.Caption = "Delete"
                        unboundImageColumn2.FieldName = "unbound_delete"
                        unboundImageColumn2.ColumnEdit.NullText = " "
                        unboundImageColumn2.OptionsColumn.AllowEdit = False
                        unboundImageColumn2.Visible = False
                        unboundImageColumn2.MaxWidth = unboundImageColumn2.GetBestWidth
                        unboundImageColumn2.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
                        unboundImageColumn2.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
                        gvGrid_view.Columns.Add(unboundImageColumn2)
                    End If
                Catch ex As Exception
                    logg("Exception in ucOverviewTable - add_unbound_column_overview_standard, exception when adding unbound_delete, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try

                Try
                    If gvGrid_view.Columns("unbound_log_book") Is Nothing Then
                        Dim unboundImageColumn2 As New GridColumn()
                        ' The log book, warning and order complete columns are placed near the
                        ' left, at indexes 3, 2 and 1. The width caps make them stay narrow.
                        unboundImageColumn2.VisibleIndex = 3
                        unboundImageColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Object
                        unboundImageColumn2.ColumnEdit = imageRepository
                        unboundImageColumn2.Caption = "Log book"
                        unboundImageColumn2.FieldName = "unbound_log_book"
                        unboundImageColumn2.OptionsColumn.AllowEdit = False
                        unboundImageColumn2.MaxWidth = unboundImageColumn2.GetBestWidth
                        unboundImageColumn2.Visible = True
                        unboundImageColumn2.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
                        gvGrid_view.Columns.Add(unboundImageColumn2)
                    End If
                Catch ex As Exception
                    logg("Exception in ucOverviewTable - add_unbound_column_overview_standard, exception when adding unbound_log_book, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try

                Try
                    If gvGrid_view.Columns("unbound_warning") Is Nothing Then
                        Dim unboundImageColumn2 As New GridColumn()
                        unboundImageColumn2.VisibleIndex = 2
                        unboundImageColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Object
                        unboundImageColumn2.ColumnEdit = imageRepository
                        unboundImageColumn2.Caption = "Warning"
                        unboundImageColumn2.FieldName = "unbound_warning"
                        unboundImageColumn2.OptionsColumn.AllowEdit = False
                        unboundImageColumn2.MaxWidth = unboundImageColumn2.GetBestWidth
                        unboundImageColumn2.Visible = True
                        unboundImageColumn2.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
                        gvGrid_view.Columns.Add(unboundImageColumn2)
                    End If
                Catch ex As Exception
                    logg("Exception in ucOverviewTable - add_unbound_column_overview_standard, exception when adding unbound_warning, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try

                Try
                    If gvGrid_view.Columns("unbound_order_complete") Is Nothing Then
                        Dim unboundImageColumn2 As New GridColumn()
                        unboundImageColumn2.VisibleIndex = 1
                        unboundImageColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Object
                        unboundImageColumn2.ColumnEdit = imageRepository
                        unboundImageColumn2.Caption = "Order complete"
                        unboundImageColumn2.FieldName = "unbound_order_complete"
                        unboundImageColumn2.OptionsColumn.AllowEdit = False
                        unboundImageColumn2.MaxWidth = unboundImageColumn2.GetBestWidth
                        unboundImageColumn2.Visible = True
                        unboundImageColumn2.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
                        gvGrid_view.Columns.Add(unboundImageColumn2)
                    End If
                Catch ex As Exception
                    logg("Exception in ucOverviewTable - add_unbound_column_overview_standard, exception when adding unbound_order_complete, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try

                Try
                    If gvGrid_view.Columns("unbound_cr") Is Nothing Then
                        Dim unboundImageColumn2 As New GridColumn()
                        ' The CR column has no ColumnEdit, so the handler's number, or "" for
                        ' zero, is drawn as plain text rather than through the image repository.
                        unboundImageColumn2.VisibleIndex = 14
                        unboundImageColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
                        unboundImageColumn2.Caption = "CR"
                        unboundImageColumn2.FieldName = "unbound_cr"
                        unboundImageColumn2.OptionsColumn.AllowEdit = False
                        unboundImageColumn2.Visible = True
                        gvGrid_view.Columns.Add(unboundImageColumn2)
                    End If
                Catch ex As Exception
                    logg("Exception in ucOverviewTable - add_unbound_column_overview_standard, exception when adding unbound_cr, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try

                Try
                    If gvGrid_view.Columns("unbound_mp") Is Nothing Then
                        Dim unboundImageColumn2 As New GridColumn()
                        ' The image shown for each row comes from the handler's lookup of
                        ' machine_priority in strPriority_code.
                        unboundImageColumn2.VisibleIndex = 15
                        unboundImageColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Object
                        unboundImageColumn2.ColumnEdit = imageRepository
                        unboundImageColumn2.Caption = "MP"
                        unboundImageColumn2.FieldName = "unbound_mp"
                        unboundImageColumn2.MaxWidth = unboundImageColumn2.GetBestWidth
                        unboundImageColumn2.Visible = True
                        unboundImageColumn2.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
                        gvGrid_view.Columns.Add(unboundImageColumn2)
                    End If
                Catch ex As Exception
                    logg("Exception in ucOverviewTable - add_unbound_column_overview_standard, exception when adding unbound_mp, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try

                Try
                    If gvGrid_view.Columns("unbound_TAK_percent") Is Nothing Then
                        Dim unboundImageColumn2 As New GridColumn()
                        ' Decimal column that shows the handler's value, which is the percentage
                        ' when it is positive and 0.0 otherwise.
                        unboundImageColumn2.VisibleIndex = 20
                        unboundImageColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
                        unboundImageColumn2.Caption = "TAK% 2"
                        unboundImageColumn2.FieldName = "unbound_TAK_percent"
                        unboundImageColumn2.Visible = True
                        unboundImageColumn2.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
                        gvGrid_view.Columns.Add(unboundImageColumn2)
                    End If
                Catch ex As Exception
                    logg("Exception in ucOverviewTable - add_unbound_column_overview_standard, exception when adding unboudn_TAK_percent, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try

                Try
                    If gvGrid_view.Columns("unbound_oee_trend") Is Nothing Then
                        Dim unboundImageColumn2 As New GridColumn()
                        ' The large VisibleIndex of 50 asks for this column to be placed after the
                        ' other visible columns.
                        unboundImageColumn2.VisibleIndex = 50
                        unboundImageColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Object
                        unboundImageColumn2.ColumnEdit = imageRepository
                        unboundImageColumn2.Caption = "oee_trend"
                        unboundImageColumn2.FieldName = "unbound_oee_trend"
                        unboundImageColumn2.MaxWidth = unboundImageColumn2.GetBestWidth
                        unboundImageColumn2.Visible = True
                        unboundImageColumn2.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
                        gvGrid_view.Columns.Add(unboundImageColumn2)
                    End If
                Catch ex As Exception
                    logg("Exception in ucOverviewTable - add_unbound_column_overview_standard, exception when adding unbound_oee_trend, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds the standard columns only when three things hold: custom_user_view and
    ''' custom_overview_menu_name are both set, the view is not a custom view or the menu name is
    ''' "machine_overview", and intType is OVERVIEW_STANDARD. In every other case no columns are
    ''' added.
    ''' </summary>
    Private Sub add_unbound_column()
        Try
            If Not IsNothing(custom_user_view) AndAlso Not IsNothing(custom_overview_menu_name) Then
                If Not custom_user_view Or custom_overview_menu_name.Equals("machine_overview") Then
                    'Don't show for the new custom views coming from the user settins (ucUserSettings)
                    If intType = OVERVIEW_STANDARD Then
                        add_unbound_column_overview_standard()
                        Exit Sub
                    End If
                End If

            End If
        Catch ex As Exception
            ' The log line also records lhLayout_handler.function_name, to give the layout context
            ' in which the error happened.
            logg("Errors occurred in ucOverviewTable, add_unbound_column, message : " & ex.Message & vbCrLf & "[" & lhLayout_handler.function_name & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Forwards the grid's FocusedRowChanged event to listeners as RowSelected, with the same
    ''' sender and arguments. An exception thrown by a listener is caught here and not passed on.
    ''' </summary>
    Public Sub gvGrid_view_Selection_Changed(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs) Handles gvGrid_view.FocusedRowChanged
        Try
            RaiseEvent RowSelected(sender, e)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' intSelected_top_row is updated before the event is raised, so listeners of top_row_changed
    ''' read the new top row index.
    ''' </summary>
    Public Sub gvGrid_view_TopRow_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles gvGrid_view.TopRowChanged
        Try
            intSelected_top_row = gvGrid_view.TopRowIndex
            RaiseEvent top_row_changed(sender, e)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Returns the row's trans_type value as text, or "" when the row's table has no trans_type
    ''' column. A DBNull value also gives "" through ToString. An error, such as a row that is not
    ''' attached to a table, is logged and "" is returned.
    ''' </summary>
    Private Function row_is_activity_list(row As DataRow) As String
        Dim ret As String = ""
        Try
            For Each col As DataColumn In row.Table.Columns
                If col.ColumnName = "trans_type" Then
                    Return row(col.ColumnName).ToString
                End If
            Next
        Catch ex As Exception
            logg("Errors occurred in ucOverviewTable, row_is_activity_list, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return ret
    End Function
End Class
