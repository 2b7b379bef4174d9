' Loads a saved certificate by number and shows its head, work orders and measured data on the
' inspect tab, and also styles and translates other parts of the form. A number comes from the
' search text box (the button or the Enter key) or from the certificates grid. It is stored in the
' shared field intInspected_certificate_number, and load_inspected_certificate starts the
' background worker. DoWork fills three shared datasets from the web service, and
' RunWorkerCompleted copies them into labels, the work order list, a replace-value dialog and the
' grid, then calls adjust_inspection_grid. The other handlers cover opening a test from the grid,
' colouring deviating rows in the tests grid, and setting captions from translation ids.
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports Newtonsoft.Json

Partial Public Class frmFenbenix_certificate
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declarations"

    ''' <summary>
    ''' Work order entry compared only by WorkOrderNo, so two instances with the same number but
    ''' different PartCategory are equal. RawMaterialBatchNo is not set by the constructor and takes
    ''' no part in equality.
    ''' </summary>
    Private Class FenbenixWorkOrder
        Public WorkOrderNo As String
        Public PartCategory As String
        Public RawMaterialBatchNo As String

        Public Sub New(WorkOrderNo As String, PartCategory As String)
            Me.WorkOrderNo = WorkOrderNo
            Me.PartCategory = PartCategory
        End Sub

        Public Overrides Function ToString() As String
            Return WorkOrderNo
        End Function

        ''' <summary>
        ''' A non-null object of another type goes to Object.Equals, which compares references, so
        ''' it never equals a FenbenixWorkOrder.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then
                Return False
            ElseIf TypeOf obj Is FenbenixWorkOrder Then
                Return DirectCast(obj, FenbenixWorkOrder).WorkOrderNo = WorkOrderNo
            Else
                Return MyBase.Equals(obj)
            End If
        End Function
    End Class

    ''' <summary>
    ''' Part row; equal to another FenbenixPart or to a plain String holding the same part_no, so a list
    ''' of parts can be searched with a part number string.
    ''' </summary>
    Private Class FenbenixPart
        Public part_no As String
        Public part_description As String
        Public customer_part_no As String
        Public part_type_id As String
        Public quantity As Double

        Public Sub New(part_no As String, part_description As String, customer_part_no As String, part_type_id As String, quantity As Double)
            Me.part_no = part_no
            Me.part_description = part_description
            Me.customer_part_no = customer_part_no
            Me.part_type_id = part_type_id
            Me.quantity = quantity
        End Sub

        Public Overrides Function ToString() As String
            Return part_no
        End Function

        ''' <summary>
        ''' String.Equals(String) is ordinal and case-sensitive, so "p-100" does not match part_no
        ''' "P-100". Both branches read part_no, so it must not be Nothing on this instance (or on
        ''' the other part in the second branch), or the call throws.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then
                Return False
            ElseIf TypeOf obj Is String Then
                Return Me.part_no.Equals(obj.ToString)
            ElseIf TypeOf obj Is FenbenixPart Then
                Return DirectCast(obj, FenbenixPart).part_no.Equals(Me.part_no)
            Else
                Return MyBase.Equals(obj)
            End If
        End Function
    End Class
#End Region

#Region "Inspect certificate"
    ''' <summary>
    ''' The IsBusy guard drops a request made while a load is running. The button stays disabled
    ''' until RunWorkerCompleted enables it again. intInspected_certificate_number must be set
    ''' before this is called, because DoWork reads it.
    ''' </summary>
    Private Sub load_inspected_certificate()
        Try
            If Not bgwLoad_inspect_certificate.IsBusy Then
                btnInspect_certificate_get_certificate_number.Enabled = False
                bgwLoad_inspect_certificate.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - load_inspected_certificate, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnInspect_certificate_get_certificate_number_Click(sender As Object, e As EventArgs) Handles btnInspect_certificate_get_certificate_number.Click
        Try
            ' Whitespace alone counts as empty because the text is trimmed first, so "   " gets
            ' the missing-number message.
            If String.IsNullOrEmpty(teInspect_certificate_search_certificate_number.Text.Trim) Then
                MsgBox(tlFensavo.Tl(5549), MsgBoxStyle.Information, tlFensavo.Tl(5422))
                Exit Sub
            End If

            ' TryParse writes straight into the shared field. For example, " 1234 " gives 1234 and
            ' starts a load. "12a" fails, sets the field to 0 and only shows the invalid-number
            ' message.
            If Integer.TryParse(teInspect_certificate_search_certificate_number.Text.Trim, intInspected_certificate_number) Then
                load_inspected_certificate()
            Else
                MsgBox(teInspect_certificate_search_certificate_number.Text.Trim & " " & tlFensavo.Tl(5550), MsgBoxStyle.Information, tlFensavo.Tl(5422))
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - btnInspect_certificate_get_certificate_number_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread. The value -1 skips all three service calls, so the datasets keep
    ''' whatever the previous load left in them.
    ''' </summary>
    Private Sub bgwLoad_inspect_certificate_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_inspect_certificate.DoWork
        Try
            If intInspected_certificate_number <> -1 Then
                ' The three calls run in sequence, so if one fails, the datasets assigned before
                ' it already hold the new certificate's data.
                dsInspected_certificate_head = objws.fensavo_get_certificate_head(StrCompany_id, StrCompany_key, intInspected_certificate_number)
                dsInspected_certificate_lines = objws.fensavo_get_certificate_lines_for_certificate(StrCompany_id, StrCompany_key, intInspected_certificate_number)
                dsInspected_certificate_data_selection = objws.fensavo_get_certificate_data_selection(StrCompany_id, StrCompany_key, intInspected_certificate_number)
            End If

        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - bgwLoad_insepct_certificate_DoWork, message: " & ex.Message)
            ' Rethrowing hands the exception to RunWorkerCompleted as e.Error, where it is shown
            ' to the user instead of being lost on the worker thread.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork. The button is enabled again first, so the error path and
    ''' the not-found path both leave it usable.
    ''' </summary>
    Private Sub bgwLoad_inspect_certificate_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_inspect_certificate.RunWorkerCompleted
        Try
            btnInspect_certificate_get_certificate_number.Enabled = True
            If e.Error IsNot Nothing Then
                MsgBox(e.Error.Message, MsgBoxStyle.Exclamation, tlFensavo.Tl(5242))
                ' On error the labels, list and grid are left as they were, still showing the
                ' previously loaded certificate.
                Exit Sub
            End If

            Dim has_cross_link_degree As Boolean = False
            If ds_is_valid(dsInspected_certificate_head) Then
                ' Only the first row of the first head table is used.
                Dim drHead As DataRow = dsInspected_certificate_head.Tables(0).Rows(0)

                ' Unlike the fields below, record_no is assigned without a DBNull check.
                lblInspect_certificate_certificate_number.Text = drHead("record_no")
                ' IIf evaluates both arguments, but reading a DBNull column does not throw, so the
                ' unused branch has no effect. A DBNull becomes an empty label.
                lblInspect_certificate_customer.Text = IIf(IsDBNull(drHead("customer")), "", drHead("customer"))
                lblInspect_certificate_customer_address_1.Text = IIf(IsDBNull(drHead("customer_address_1")), "", drHead("customer_address_1"))
                lblInspect_certificate_customer_address_2.Text = IIf(IsDBNull(drHead("customer_address_2")), "", drHead("customer_address_2"))
                lblInspect_certificate_customer_part_no.Text = IIf(IsDBNull(drHead("customer_part_no")), "", drHead("customer_part_no"))
                lblInspect_certificate_p_order.Text = IIf(IsDBNull(drHead("customer_p_o_number")), "", drHead("customer_p_o_number"))
                lblInspect_certificate_part_no.Text = IIf(IsDBNull(drHead("part_no")), "", drHead("part_no"))
                lblInspect_certificate_product.Text = IIf(IsDBNull(drHead("product")), "", drHead("product"))
                lblInspect_certificate_quantity.Text = IIf(IsDBNull(drHead("quantity")), "", drHead("quantity"))
                ' The list is cleared only when a head was found, so the not-found path keeps the
                ' old entries.
                lbxInspect_certificate_work_order.Items.Clear()

                If ds_is_valid(dsInspected_certificate_lines) Then
                    For Each drLine As DataRow In dsInspected_certificate_lines.Tables(0).Rows
                        ' Contains compares the boxed column values, so each work order number is
                        ' listed once. For example, lines for 500, 500 and 501 give two items.
                        If Not lbxInspect_certificate_work_order.Items.Contains(drLine("work_order_no")) Then
                            lbxInspect_certificate_work_order.Items.Add(drLine("work_order_no"))
                        End If

                        ' A single line with a non-empty cross_link_degree_text is enough to
                        ' enable the replace-values button below.
                        If Not IsDBNull(drLine("cross_link_degree_text")) AndAlso Not String.IsNullOrEmpty(drLine("cross_link_degree_text")) Then
                            has_cross_link_degree = True
                        End If
                    Next

                    lbxInspect_certificate_work_order.Enabled = True
                End If

                ' The previous dialog is disposed and a new one is created on each successful
                ' load, so replace values never carry over from the last certificate.
                If frmInspected_certificate_replace_value IsNot Nothing Then
                    frmInspected_certificate_replace_value.Dispose()
                End If
                frmInspected_certificate_replace_value = New frmAdd_certificate_replace_value(False)
                ' The dialog gets the line table only when some line has a cross-link degree text.
                ' Otherwise it exists but stays unreachable because its button is disabled.
                If has_cross_link_degree Then
                    frmInspected_certificate_replace_value.addDatasource(dsInspected_certificate_lines.Tables(0))
                    btnInspect_get_replace_values.Enabled = True
                Else
                    btnInspect_get_replace_values.Enabled = False
                End If

                ' The data-selection table is bound without a validity check of its own.
                ' adjust_inspection_grid runs after binding because it walks the view's columns,
                ' and ExpandAllGroups runs last because the work_order_no grouping is set inside
                ' that method.
                gcInspect_certificate.DataSource = dsInspected_certificate_data_selection.Tables(0)
                adjust_inspection_grid()
                gvInspect_certificate.ExpandAllGroups()
            Else
                ' Reached when the head dataset fails ds_is_valid, which is treated as the
                ' certificate number not being found.
                MsgBox(tlFensavo.Tl(5242) & " " & intInspected_certificate_number.ToString & " " & tlFensavo.Tl(5635) & ".", MsgBoxStyle.Information, tlFensavo.Tl(5242))
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - bgwLoad_insepected_certificate_RunworkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    Private Sub teInspect_certificate_search_certificate_number_KeyDown(sender As Object, e As KeyEventArgs) Handles teInspect_certificate_search_certificate_number.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' PerformClick sends Enter through the same empty and integer checks as the
                ' button.
                btnInspect_certificate_get_certificate_number.PerformClick()
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - teInspect_certificate_search_certificate_number_KeyDown, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Applies a fixed layout to the columns bound from the data-selection table. The known fields
    ''' get set positions and formats, every other column is hidden, and every column is read-only,
    ''' so the grid only displays data.
    ''' </summary>
    Private Sub adjust_inspection_grid()
        Try
            For Each column As GridColumn In gvInspect_certificate.Columns
                If column.FieldName = "machine_id" Then
                    column.Visible = True
                    column.VisibleIndex = 0
                    column.OptionsColumn.AllowEdit = False
                ElseIf column.FieldName = "time_stamp" Then
                    column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    column.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"
                    column.Visible = True
                    column.VisibleIndex = 1
                    column.OptionsColumn.AllowEdit = False
                ElseIf column.FieldName = "f_grad_average" Then
                    column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    ' "n1" shows one decimal with group separators, e.g. 1234.56 displays as
                    ' 1,234.6 in an English culture. The value itself is not rounded.
                    column.DisplayFormat.FormatString = "n1"
                    column.Visible = True
                    column.VisibleIndex = 2
                    column.OptionsColumn.AllowEdit = False
                ElseIf column.FieldName = "outer_diameter" Then
                    column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    column.DisplayFormat.FormatString = "n1"
                    column.Visible = True
                    column.VisibleIndex = 3
                    column.OptionsColumn.AllowEdit = False
                ElseIf column.FieldName = "min_wall_thickness" Then
                    column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    ' Wall thickness uses "n2", so 0.456 displays as 0.46.
                    column.DisplayFormat.FormatString = "n2"
                    column.Visible = True
                    column.VisibleIndex = 4
                    column.OptionsColumn.AllowEdit = False
                ElseIf column.FieldName = "max_wall_thickness" Then
                    column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    column.DisplayFormat.FormatString = "n2"
                    column.Visible = True
                    column.VisibleIndex = 5
                    column.OptionsColumn.AllowEdit = False
                ElseIf column.FieldName = "exclude_from_certificate" Then
                    column.Visible = True
                    column.VisibleIndex = 6
                    column.OptionsColumn.AllowEdit = False
                ElseIf column.FieldName = "work_order_no" Then
                    column.OptionsColumn.AllowEdit = False
                    column.Visible = True
                    ' GroupIndex 0 groups the rows by work order, and the ascending sort orders
                    ' those groups by number. ExpandAllGroups in the caller then opens them.
                    column.GroupIndex = 0
                    column.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    column.SortIndex = 0
                    column.VisibleIndex = 7
                ElseIf column.FieldName = "cross_link_degree_text" Then
                    column.OptionsColumn.AllowEdit = False
                    column.Visible = True
                    column.VisibleIndex = 7
                    column.OptionsColumn.AllowEdit = False
                Else
                    column.Visible = False
                    column.OptionsColumn.AllowEdit = False
                End If

                ' The caption is translated for every column, hidden ones included, using the
                ' field name as the key.
                column.Caption = ttTranslate_tables.translate(column.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - adjust_inspection_grid, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnInspect_get_replace_values_Click(sender As Object, e As EventArgs) Handles btnInspect_get_replace_values.Click
        Try
            If frmInspected_certificate_replace_value IsNot Nothing Then
                ' Shown modally. The dialog exists only after at least one successful load, which
                ' the null check covers.
                frmInspected_certificate_replace_value.ShowDialog()
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - btnInspect_get_replace_values_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnInspect_certificate_open_test_Click(sender As Object, e As EventArgs) Handles btnInspect_certificate_open_test.Click
        Try
            ' With several rows selected, only the first selected row is passed on. GetRow returns
            ' the bound row object rather than a row handle.
            If gvInspect_certificate.SelectedRowsCount > 0 Then
                open_test(gvInspect_certificate.GetRow(gvInspect_certificate.GetSelectedRows()(0)))
            Else
                MsgBox(tlFensavo.Tl(5540), MsgBoxStyle.Information, tlFensavo.Tl(5399))
                Exit Sub
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - btnInspect_certificate_open_test_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub gcInspect_certificate_DoubleClick(sender As Object, e As EventArgs) Handles gvInspect_certificate.DoubleClick
        Dim g As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' MousePosition is in screen coordinates and is converted to the grid control's client
        ' coordinates before the hit test in ClickIsRowOrCell.
        Dim pt As Point = g.GridControl.PointToClient(MousePosition)

        If ClickIsRowOrCell(g, pt) Then
            ' The row opened is the first selected row of the inspection view, not one derived
            ' from the click point.
            open_test(gvInspect_certificate.GetRow(gvInspect_certificate.GetSelectedRows()(0)))
        End If
    End Sub

#End Region

#Region "Search certificate"
    ''' <summary>
    ''' Opens the certificate selected in the search results on the inspect tab.
    ''' </summary>
    Private Sub btnInspect_certificate_Click(sender As Object, e As EventArgs) Handles btnInspect_certificate.Click
        Try
            If gvCertificates.SelectedRowsCount > 0 Then
                ' Returning while the worker is busy keeps the shared number from changing while
                ' DoWork may be reading it.
                If bgwLoad_inspect_certificate.IsBusy Then Exit Sub
                ' record_no comes back as Object and is converted implicitly to Integer.
                intInspected_certificate_number = gvCertificates.GetRowCellValue(gvCertificates.GetSelectedRows()(0), "record_no")
                ' Copying the number into the search box means a later click on the get button
                ' reloads the same certificate.
                teInspect_certificate_search_certificate_number.Text = intInspected_certificate_number.ToString
                load_inspected_certificate()

                ' The tab switches at once, and its fields fill in when the asynchronous load
                ' completes.
                tpMain_pane.SelectedPage = tpInspect_certificate
            Else
                MsgBox(tlFensavo.Tl(5548), MsgBoxStyle.Information, tlFensavo.Tl(5517))
                Exit Sub
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - btnInspect_certificate_Click, message: " & ex.Message)
        End Try
    End Sub
#End Region
#Region "Tests"
    ''' <summary>
    ''' Colours rows of the tests grid that have a deviation with the row's own named colour.
    ''' RowHandle &gt;= 0 restricts this to data rows, because group and other special rows have
    ''' negative handles.
    ''' </summary>
    Private Sub gvTests_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gvTests.RowStyle
        Try
            If e.RowHandle >= 0 Then
                ' A DBNull has_deviation counts as no deviation, and a DBNull colour counts as
                ' empty, so such rows keep the default style.
                Dim has_deviation As Boolean = IIf(IsDBNull(gvTests.GetRowCellValue(e.RowHandle, "has_deviation")), False, gvTests.GetRowCellValue(e.RowHandle, "has_deviation"))
                Dim deviation_color As String = IIf(IsDBNull(gvTests.GetRowCellValue(e.RowHandle, "deviation_color")), "", gvTests.GetRowCellValue(e.RowHandle, "deviation_color"))

                If has_deviation Then
                    Try
                        ' ToLower makes "Transparent" and "TRANSPARENT" fall back to the grid's
                        ' normal row colour as well.
                        If String.IsNullOrEmpty(deviation_color) OrElse deviation_color.ToLower = "transparent" Then
                            e.Appearance.BackColor = gvTests.Appearance.Row.BackColor
                        Else
                            e.Appearance.BackColor = Color.FromName(deviation_color)
                            ' HighPriority is set only for a real colour so that it wins over the
                            ' view's other row appearances.
                            e.HighPriority = True
                        End If
                    Catch ex As Exception
                        ' Any failure while applying the colour falls back to the normal row
                        ' colour, so one row's value cannot break the styling of the others.
                        e.Appearance.BackColor = gvTests.Appearance.Row.BackColor
                    End Try
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - gvResult_RowStyle, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets the caption, label and button texts from translation ids. Several controls on different
    ''' tabs share an id, so changing one id changes all of them.
    ''' </summary>
    Private Sub translate_form()

        Me.Text = tlFensavo.Tl(5242)
        gcSelection_delivery_no.Text = tlFensavo.Tl(5420)
        gcCreate_certificate_selection.Text = tlFensavo.Tl(480)
        gcpTest.Text = tlFensavo.Tl(5398)

        lblSelection_delivery_no_label.Text = tlFensavo.Tl(5421)
        lblSelection_order_no_label.Text = tlFensavo.Tl(5421)
        lblSelection_part_no_label.Text = tlFensavo.Tl(604)
        lblSelection_product_label.Text = tlFensavo.Tl(5423)
        lblSelection_quantity_label.Text = tlFensavo.Tl(1244)

        btnAdd_certificate_replace_values.Text = tlFensavo.Tl(5515)

        lblSelection_customer_label.Text = tlFensavo.Tl(4677)
        lblSelection_address_1_label.Text = tlFensavo.Tl(5424)
        lblSelection_address_2_label.Text = tlFensavo.Tl(5425)
        lblSelection_customer_production_order_number_label.Text = tlFensavo.Tl(5396)
        lblSelection_customer_part_no_label.Text = tlFensavo.Tl(5339)
        lblSelection_work_order_label.Text = tlFensavo.Tl(2832)

        btnCreate_certificate.Text = tlFensavo.Tl(4895)
        btnOpen_test.Text = tlFensavo.Tl(5399)
        btnClose_selection.Text = tlFensavo.Tl(792)
        btnGet_delivery_info.Text = tlFensavo.Tl(968)

        gpcSearch_certificate.Text = tlFensavo.Tl(5516)
        gcpCertificates.Text = tlFensavo.Tl(5242)
        lblSearch_certifcate_no.Text = tlFensavo.Tl(5422)
        btnSearch_certificate_no.Text = tlFensavo.Tl(415)
        btnClose.Text = tlFensavo.Tl(792)
        btnInspect_certificate.Text = tlFensavo.Tl(5517)
        btnCancel_certificate.Text = tlFensavo.Tl(5366)
        btnOpen.Text = tlFensavo.Tl(691)

        gcInspect_certificate_certificate_no.Text = tlFensavo.Tl(5395)

        GroupControl1.Text = tlFensavo.Tl(480)
        GroupControl3.Text = tlFensavo.Tl(5398)

        lblInspect_certificate_search_certificate_no.Text = tlFensavo.Tl(5422)
        btnInspect_certificate_get_certificate_number.Text = tlFensavo.Tl(968)
        lblInspect_certificate_certificate_number_label.Text = tlFensavo.Tl(5421)
        lblInspect_certificate_part_no_label.Text = tlFensavo.Tl(604)
        lblInspect_certificate_product_label.Text = tlFensavo.Tl(5423)
        lblInspect_certificate_quantity_label.Text = tlFensavo.Tl(1244)
        btnInspect_get_replace_values.Text = tlFensavo.Tl(5515)
        lblInspect_certificate_customer_label.Text = tlFensavo.Tl(4677)
        lblInspect_certificate_customer_address_1_label.Text = tlFensavo.Tl(5424)
        lblInspect_certificate_customer_address_2_label.Text = tlFensavo.Tl(5425)
        lblInspect_certificate_customer_p_order_label.Text = tlFensavo.Tl(5396)
        lblInspect_certificate_customer_part_no_label.Text = tlFensavo.Tl(5339)
        lblInspect_certificate_work_order_no_label.Text = tlFensavo.Tl(2832)
        btnInspect_certificate_open_test.Text = tlFensavo.Tl(5399)
        btnInspect_certificate_close.Text = tlFensavo.Tl(792)

        btnSelection_search_order_nr.Text = tlFensavo.Tl(415)
        btnSelection_get_tests.Text = tlFensavo.Tl(968)

        tnpCreate_certificate.Caption = tlFensavo.Tl(3906)
        tnpLoad_certificate.Caption = tlFensavo.Tl(5392)
        tpInspect_certificate.Caption = tlFensavo.Tl(5393)

    End Sub
#End Region

End Class
