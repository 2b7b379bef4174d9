' Lets the user collect work orders and their measured tests, create a certificate for a chosen
' quantity through the web service object objws, and then view it, while a second page lists
' existing certificates to open, search by number or cancel. Creation runs in a fixed order:
' validate the quantity, save the inclusion flags in dsTests, pack the work orders from
' lbxSelection_work_order and the replace values from frmAdd_certificate_replace_value into
' DataSets, then ask the service for a new record number. The certificate list loads on a
' BackgroundWorker. DoWork fills the shared dsCertificates field, and RunWorkerCompleted binds it
' on the UI thread. The Shown handler creates ttTranslate_tables, which adjust_test_grid later
' uses for column captions.
Imports dratenex.modShared.enOrder_search
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraReports.UI
Imports Okuma.ToolDataSystem
Imports OpcLabs.EasyOpc.DataAccess.Generic
Imports dratenex.frmFenbenix_certificate
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors

Partial Public Class frmFenbenix_certificate
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets up the test grid by field name. Eight known fields get fixed visible positions 0 to 7,
    ''' and every other column is hidden. exclude_from_certificate is the only column whose cells
    ''' can be edited, so the user can mark tests to leave out while every measured value stays
    ''' read-only. Any exception stops the loop partway through and is only logged.
    ''' </summary>
    Private Sub adjust_test_grid()
        Try
            For Each c As DevExpress.XtraGrid.Columns.GridColumn In gvTests.Columns
                If c.FieldName = "machine_id" Then
                    c.Visible = True
                    c.VisibleIndex = 0
                    c.OptionsColumn.AllowEdit = False
                ElseIf c.FieldName = "time_stamp" Then
                    c.DisplayFormat.FormatType = FormatType.DateTime
                    c.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"
                    c.Visible = True
                    c.VisibleIndex = 1
                    c.OptionsColumn.AllowEdit = False
                ElseIf c.FieldName = "f_grad_average" Then
                    c.DisplayFormat.FormatType = FormatType.Numeric
                    c.DisplayFormat.FormatString = "n1"
                    c.Visible = True
                    c.VisibleIndex = 2
                    c.OptionsColumn.AllowEdit = False
                ElseIf c.FieldName = "outer_diameter" Then
                    c.DisplayFormat.FormatType = FormatType.Numeric
                    c.DisplayFormat.FormatString = "n1"
                    c.Visible = True
                    c.VisibleIndex = 3
                    c.OptionsColumn.AllowEdit = False
                ElseIf c.FieldName = "min_wall_thickness" Then
                    c.DisplayFormat.FormatType = FormatType.Numeric
                    c.DisplayFormat.FormatString = "n2"
                    c.Visible = True
                    c.VisibleIndex = 4
                    c.OptionsColumn.AllowEdit = False
                ElseIf c.FieldName = "max_wall_thickness" Then
                    c.DisplayFormat.FormatType = FormatType.Numeric
                    c.DisplayFormat.FormatString = "n2"
                    c.Visible = True
                    c.VisibleIndex = 5
                    c.OptionsColumn.AllowEdit = False
                ElseIf c.FieldName = "exclude_from_certificate" Then
                    c.Visible = True
                    c.VisibleIndex = 6
                    c.OptionsColumn.AllowEdit = True
                ElseIf c.FieldName = "work_order_no" Then
                    c.OptionsColumn.AllowEdit = False
                    c.Visible = True
                    ' Groups the rows by work order, with the groups sorted in ascending work
                    ' order number.
                    c.GroupIndex = 0
                    c.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    c.SortIndex = 0
                    c.VisibleIndex = 7
                Else
                    c.Visible = False
                    c.OptionsColumn.AllowEdit = False
                End If
                ' Sets a caption on every column, hidden ones included, using the translation
                ' table loaded in the Shown handler.
                c.Caption = ttTranslate_tables.translate(c.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - adjust_grid, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Translates the form's own texts first, then builds and loads the table translator. Focus
    ''' goes to the order number box last, so the user can type at once and press Enter.
    ''' </summary>
    Private Sub frmFenbenix_certificate_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            translate_form()
            ttTranslate_tables = New Translate_Tables
            ttTranslate_tables.load_translation()
            teSelection_order_no.Focus()

        Catch ex As Exception
            logg("Exception i frmFenbenix_certificate - Shown, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to the order number box. Enter runs the get delivery
    ''' info button's click handler, so both paths share the same code.
    ''' </summary>
    Private Sub teSelection_delivery_no_KeyDown(sender As Object, e As KeyEventArgs) Handles teSelection_order_no.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then btnGet_delivery_info.PerformClick()
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - teSelection_delivery_no_KeyDown, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter adds the typed work order by running the add button's click handler.
    ''' </summary>
    Private Sub teSelection_work_order_no_KeyDown(sender As Object, e As KeyEventArgs) Handles teSelection_work_order_no.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then btnSelection_add_work_order.PerformClick()

        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - tesSelection_work_order_no_KeyDown, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_selection_Click(sender As Object, e As EventArgs) Handles btnClose_selection.Click
        Close()
    End Sub

    ''' <summary>
    ''' Checks run in order: the test grid must have rows, the quantity box must not be empty, and
    ''' the quantity must parse. Each failure shows its own message and creates nothing.
    ''' </summary>
    Private Sub btnCreate_certificate_Click(sender As Object, e As EventArgs) Handles btnCreate_certificate.Click
        Try
            If gvTests.RowCount = 0 Then
                MsgBox(tlFensavo.Tl(5532) & ".", MsgBoxStyle.Information, tlFensavo.Tl(5242))
            ElseIf String.IsNullOrEmpty(teSelection_quantity.Text) Then
                MsgBox(tlFensavo.Tl(5533) & ".", MsgBoxStyle.Information, tlFensavo.Tl(1244))
            Else
                Dim dblQuantity_to_be_certified As Double
                Try
                    dblQuantity_to_be_certified = StringToDouble(teSelection_quantity.Text)
                Catch ex As Exception
                    ' Double.MinValue acts as the "could not parse" marker. For example, if
                    ' StringToDouble throws on "abc", this value makes the next check show message
                    ' 5534.
                    dblQuantity_to_be_certified = Double.MinValue
                End Try
                If dblQuantity_to_be_certified = Double.MinValue Then
                    MsgBox(tlFensavo.Tl(5534) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(1244))
                Else
                    ' A quantity above the field dblQuantity only asks for confirmation and does
                    ' not block. No aborts and Yes continues. When dblQuantity holds
                    ' Double.MinValue, the comparison is skipped. Example: with 100 ordered and
                    ' 120 entered, both numbers are shown formatted as n1, that is 120.0 and
                    ' 100.0.
                    If dblQuantity_to_be_certified > dblQuantity AndAlso dblQuantity <> Double.MinValue Then
                        If MessageBox.Show(tlFensavo.Tl(5535) & " " & dblQuantity_to_be_certified.ToString("n1") & " " & tlFensavo.Tl(5536) & " " & dblQuantity.ToString("n1") & ". " & tlFensavo.Tl(5537), tlFensavo.Tl(1244), MessageBoxButtons.YesNo) = DialogResult.No Then
                            Exit Sub
                        End If
                    End If

                    ' The inclusion flags from dsTests are saved before anything else. If the
                    ' service reports failure, no certificate is requested.
                    If Not objws.fensavo_update_fenbenix_overview_inclusion(StrCompany_id, StrCompany_key, dsTests) Then
                        MsgBox(tlFensavo.Tl(5538), MsgBoxStyle.Exclamation, tlFensavo.Tl(5242))
                    Else
                        'Prepate table for work_order
                        Dim dtWork_order_table As New DataTable
                        ' The work order table has one row per list box item, with two string
                        ' columns. An empty or Nothing batch number is stored as DBNull rather
                        ' than an empty string.
                        dtWork_order_table.Columns.Add("work_order_no", Type.GetType("System.String"))
                        dtWork_order_table.Columns.Add("raw_material_batch_no", Type.GetType("System.String"))
                        Dim dtRow As DataRow
                        For Each c As frmFenbenix_certificate.FenbenixWorkOrder In lbxSelection_work_order.Items
                            dtRow = dtWork_order_table.NewRow
                            dtRow.Item("work_order_no") = c.WorkOrderNo
                            dtRow.Item("raw_material_batch_no") = IIf(String.IsNullOrEmpty(c.RawMaterialBatchNo), DBNull.Value, c.RawMaterialBatchNo)
                            dtWork_order_table.Rows.Add(dtRow)
                        Next
                        Dim dsWork_order As New DataSet
                        dsWork_order.Tables.Add(dtWork_order_table)
                        Dim dsCertificate_replace_values As New DataSet
                        dsCertificate_replace_values.Tables.Add(frmAdd_certificate_replace_value.DataSource)

                        ' The quantity is sent as text in n1 format, so it is rounded to one
                        ' decimal and uses the current culture's separators. For example, 12.34
                        ' becomes "12.3" and, under en-US, 1234.5 becomes "1,234.5". The call
                        ' returns the new certificate's record number, or -1 on failure.
                        Dim intResult As Integer = objws.fensavo_create_certificate_16_1_30(StrCompany_id, StrCompany_key, strOrder_no, strPart_no, strProduct, strCustomer, strCustomer_address_1, strCustomer_address_2, strCustomer_work_order_no, strCustomer_part_no, dblQuantity_to_be_certified.ToString("n1"), usFensavo.Username, dsWork_order, dsCertificate_replace_values)
                        ' On success the selection is cleared, including the order number, before
                        ' the new certificate opens modally in the viewer.
                        If Not intResult = -1 Then
                            clear_selection_fields()
                            teSelection_order_no.Text = ""
                            Dim vwView_certificate As New frmFenbenix_certificate_viewer(intResult)
                            vwView_certificate.ShowDialog(Me)
                        Else
                            MsgBox(tlFensavo.Tl(5539), MsgBoxStyle.Exclamation, tlFensavo.Tl(5242))
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - btnCreate_certificate_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' Looks up a certificate by the number typed in the box. The certificate head is fetched
    ''' first, so the viewer only opens for a number the service recognises.
    ''' </summary>
    Private Sub btnSearch_certificate_no_Click(sender As Object, e As EventArgs) Handles btnSearch_certificate_no.Click
        Try
            Dim intSearch_cert_no As Integer
            Try
                ' CInt rejects text such as "12a", which shows message 5541 and exits. Numeric
                ' text with decimals is rounded, so "12.5" becomes 12 under banker's rounding.
                intSearch_cert_no = CInt(teSearch_certificate_no.Text)
            Catch ex As Exception
                MsgBox(tlFensavo.Tl(5541), MsgBoxStyle.Information, tlFensavo.Tl(5242))
                Exit Sub
            End Try

            Dim dsValid As DataSet = objws.fensavo_get_certificate_head(StrCompany_id, StrCompany_key, intSearch_cert_no)
            If ds_is_valid(dsValid) Then
                Dim vwView_certificate As New frmFenbenix_certificate_viewer(intSearch_cert_no)
                vwView_certificate.ShowDialog(Me)
            Else
                MsgBox(tlFensavo.Tl(5542) & " " & intSearch_cert_no.ToString & tlFensavo.Tl(5543), MsgBoxStyle.Information, tlFensavo.Tl(5242))
            End If
        Catch ex As Exception
            logg("Exceptino in frmFenbenix_certificate - btnSearch_certificate_no_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub teSearch_certificate_no_KeyDown(sender As Object, e As KeyEventArgs) Handles teSearch_certificate_no.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then btnSearch_certificate_no.PerformClick()
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - teSearch_certificate_no_keydown, message: " & ex.Message)
        End Try
    End Sub

#Region "method"
    ''' <summary>
    ''' Runs off the UI thread and only fetches data into the field, touching no control. If the
    ''' call throws, dsCertificates keeps its previous contents, and those are what
    ''' RunWorkerCompleted binds.
    ''' </summary>
    Private Sub bgwLoad_tests_to_grid_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_tests_to_grid.DoWork
        Try
            dsCertificates = objws.fensavo_get_certificates(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - bgwLoad_tests_to_grid_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. A valid result binds its first table. A saved layout is applied if
    ''' one can be restored; otherwise the default column setup is used. An invalid result empties
    ''' the grid.
    ''' </summary>
    Private Sub bgwLoad_tests_to_grid_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_tests_to_grid.RunWorkerCompleted
        Try
            If ds_is_valid(dsCertificates) Then
                gcCertificates.DataSource = dsCertificates.Tables(0)
                If Not restore_xml_settings(gcCertificates, lhLayout_handler_certificate) Then
                    adjust_certificate_grid()
                End If
            Else
                gcCertificates.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - bgwLoad_tests_to_grid_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tpMain_pane_SelectedPageChanged(sender As Object, e As DevExpress.XtraBars.Navigation.SelectedPageChangedEventArgs) Handles tpMain_pane.SelectedPageChanged
        Try
            ' Only selecting the load certificate page starts a load. The IsBusy check matters
            ' because calling RunWorkerAsync on a running worker throws InvalidOperationException.
            If e.Page.PageText = tnpLoad_certificate.PageText AndAlso Not bgwLoad_tests_to_grid.IsBusy Then
                bgwLoad_tests_to_grid.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exceptino in frmFenbenix_certificate - tpMain_pane_SelectedPageChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Default layout for the certificate list. It shows seven known fields with translated
    ''' captions and hides every other column. created_date uses the general date and time pattern G
    ''' of the current culture.
    ''' </summary>
    Private Sub adjust_certificate_grid()
        Try
            For Each c As DevExpress.XtraGrid.Columns.GridColumn In gvCertificates.Columns
                If c.FieldName = "record_no" Then
                    c.Visible = True
                    c.Caption = tlFensavo.Tl(5422)
                ElseIf c.FieldName = "created_date" Then
                    c.Visible = True
                    c.Caption = tlFensavo.Tl(1097)
                    c.DisplayFormat.FormatType = FormatType.DateTime
                    c.DisplayFormat.FormatString = "G"
                ElseIf c.FieldName = "fenbenix_order_no" Then
                    c.Visible = True
                    c.Caption = tlFensavo.Tl(5421)
                ElseIf c.FieldName = "created_by" Then
                    c.Visible = True
                    c.Caption = tlFensavo.Tl(757)
                ElseIf c.FieldName = "part_no" Then
                    c.Visible = True
                    c.Caption = tlFensavo.Tl(1594)
                ElseIf c.FieldName = "customer_part_no" Then
                    c.Visible = True
                    c.Caption = tlFensavo.Tl(5339)
                ElseIf c.FieldName = "customer_p_o_number" Then
                    c.Visible = True
                    c.Caption = tlFensavo.Tl(5632)
                Else
                    c.Visible = False
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - adjust_certificate_grid, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opening requires at least one selected row. Otherwise the user gets message 5544.
    ''' </summary>
    Private Sub btnOpen_Click(sender As Object, e As EventArgs) Handles btnOpen.Click
        Try
            If gvCertificates.SelectedRowsCount > 0 Then
                open_certificate()
            Else
                MsgBox(tlFensavo.Tl(5544), MsgBoxStyle.Information, tlFensavo.Tl(5242))
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - btnOpen_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the first selected certificate using its record_no value. A row whose record_no cannot
    ''' convert to Integer, such as DBNull, makes CInt throw. That failure is logged and reported to
    ''' the user with message 5634.
    ''' </summary>
    Private Sub open_certificate()
        Try
            Dim intOpen_certificate_no As Integer
            Dim intRow_handle As Integer = gvCertificates.GetSelectedRows(0)
            intOpen_certificate_no = CInt(gvCertificates.GetRowCellValue(intRow_handle, "record_no"))
            Dim vwView_certificate As New frmFenbenix_certificate_viewer(intOpen_certificate_no)
            vwView_certificate.ShowDialog(Me)
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - btnOpen_click, failed to open cert. Message: " & ex.Message)
            MsgBox(tlFensavo.Tl(5634), MsgBoxStyle.Exclamation, tlFensavo.Tl(5242))
        End Try
    End Sub

    ''' <summary>
    ''' Opens the order search dialog, filtered by the part type of the selected part. After the
    ''' dialog closes, each work order it returns is added through add_work_order, passing its value
    ''' first and its text second.
    ''' </summary>
    Private Sub btnSelection_search_order_nr_Click(sender As Object, e As EventArgs) Handles btnSelection_search_order_nr.Click
        Try
            Dim strPart_type_id As String
            Try
                ' If no part is selected, or the item is not a FenbenixPart, an empty part type id is
                ' passed to the search.
                strPart_type_id = DirectCast(ceSelection_part_no.SelectedItem, FenbenixPart).part_type_id
            Catch ex As Exception
                strPart_type_id = ""
            End Try
            Dim fmSearch_work_order As New frmSearch_order_from_time_and_machine(strPart_type_id)
            fmSearch_work_order.ShowDialog(Me)
            If fmSearch_work_order.WorkOrder.Count > 0 Then
                For Each wo As TextToValue In fmSearch_work_order.WorkOrder
                    add_work_order(wo.value, wo.text)
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - btnSelection_search_order_nr_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the layout file exists and was restored. A missing file or any
    ''' exception returns False, so the caller applies the default columns. The file path comes from
    ''' usFensavo.Overview_xml_filename, not from the layout handler.
    ''' </summary>
    Public Function restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler) As Boolean
        Try
            'Check for layout
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                ' The layout handler's settings load only when both arguments are set, and its
                ' outcome does not affect the return value.
                lhLayout_handler.load_settings()
            End If
            'First try to load view settings
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            logg("Errors occurred in frmPart_setting - load_xml_settings message : " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Opens the first selected test. With no selection, message 5540 is shown instead.
    ''' </summary>
    Private Sub btnOpen_test_Click(sender As Object, e As EventArgs) Handles btnOpen_test.Click
        Try
            If gvTests.SelectedRowsCount > 0 Then
                Dim intRow_handle As Integer = gvTests.GetSelectedRows(0)
                open_test(gvTests.GetRow(intRow_handle))
            Else
                MsgBox(tlFensavo.Tl(5540), MsgBoxStyle.Information, tlFensavo.Tl(5399))
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - btnOpen_test_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the edit form for a single test row, identified by its time stamp and machine id. A
    ''' DBNull in either field fails the implicit string conversion, which is logged, and nothing
    ''' opens.
    ''' </summary>
    Private Sub open_test(row As DataRowView)
        Try
            Dim strTime_stamp As String = row("time_stamp")
            Dim strMachine_id As String = row("machine_id")
            Dim blnLocked As Boolean
            Try
                ' A missing locked column or a DBNull value both fall back to False, so such a
                ' test opens as not locked.
                blnLocked = IIf(IsDBNull(row("locked")), False, row("locked"))
            Catch ex As Exception
                blnLocked = False
            End Try

            ' The edit dialog opens only when both key values are non-empty. The locked flag is
            ' passed through to it.
            If Not String.IsNullOrEmpty(strTime_stamp) AndAlso Not String.IsNullOrEmpty(strMachine_id) Then
                Dim frmOpen_test As New frmFenbenix_overview_edit(strTime_stamp, strMachine_id, blnLocked)
                frmOpen_test.ShowDialog(Me)
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - open_test, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a test only when the double-click lands on a row or cell, not on headers or empty
    ''' space. The row opened is the first selected one, not necessarily the row under the pointer.
    ''' </summary>
    Private Sub gvTests_DoubleClick(sender As Object, e As EventArgs) Handles gvTests.DoubleClick
        Dim view As GridView = DirectCast(sender, GridView)
        Dim pt As Point = view.GridControl.PointToClient(Control.MousePosition)
        If ClickIsRowOrCell(view, pt) Then
            Dim intRow_handle As Integer = gvTests.GetSelectedRows(0)
            open_test(gvTests.GetRow(intRow_handle))
        End If
    End Sub
    ''' <summary>
    ''' Turns the client point into grid hit information. It returns True for a hit on a row or on a
    ''' cell inside a row.
    ''' </summary>
    Private Function ClickIsRowOrCell(ByVal view As GridView, ByVal pt As Point) As Boolean
        Dim info As GridHitInfo = view.CalcHitInfo(pt)
        Return info.InRow OrElse info.InRowCell
    End Function

    ''' <summary>
    ''' Uses the same row-or-cell test as the test grid, then opens the selected certificate.
    ''' </summary>
    Private Sub gvCertificates_DoubleClick(sender As Object, e As EventArgs) Handles gvCertificates.DoubleClick
        Dim view As GridView = DirectCast(sender, GridView)
        Dim pt As Point = view.GridControl.PointToClient(Control.MousePosition)
        If ClickIsRowOrCell(view, pt) Then
            open_certificate()
        End If
    End Sub

    ''' <summary>
    ''' Cancels the first selected certificate after a Yes/No confirmation that shows its number.
    ''' The list reloads whether or not the service reports success, unless a load is already
    ''' running.
    ''' </summary>
    Private Sub btnCancel_certificate_Click(sender As Object, e As EventArgs) Handles btnCancel_certificate.Click
        Try
            If gvCertificates.SelectedRowsCount > 0 Then
                Dim intRow_handle As Integer = gvCertificates.GetSelectedRows(0)
                Dim intCertificate_no As Integer = CInt(gvCertificates.GetRowCellValue(intRow_handle, "record_no"))
                If MessageBox.Show(tlFensavo.Tl(5545) & " " & intCertificate_no.ToString & "?", tlFensavo.Tl(5366), MessageBoxButtons.YesNo) = DialogResult.Yes Then
                    If Not objws.fensavo_cancel_fenbenix_certificate(StrCompany_id, StrCompany_key, intCertificate_no) Then
                        MsgBox(tlFensavo.Tl(5546), MsgBoxStyle.Exclamation, tlFensavo.Tl(5366))
                    End If
                    'Reload list
                    If Not bgwLoad_tests_to_grid.IsBusy Then bgwLoad_tests_to_grid.RunWorkerAsync()
                End If
            Else
                MsgBox(tlFensavo.Tl(5547), MsgBoxStyle.Information, tlFensavo.Tl(5366))
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - btnCancel_certificate_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Passes the current work order numbers to the replace value dialog, or Nothing when the list
    ''' box is empty. The dialog is the same frmAdd_certificate_replace_value object whose
    ''' DataSource btnCreate_certificate_Click later reads. The field lstSend_work_order_no is
    ''' replaced with a new list on each click that has work orders.
    ''' </summary>
    Private Sub btnAdd_certificate_replace_values_Click(sender As Object, e As EventArgs) Handles btnAdd_certificate_replace_values.Click
        Try
            Dim strSend_work_order_no As String() = Nothing
            If lbxSelection_work_order.Items.Count > 0 Then
                lstSend_work_order_no = New List(Of String)
                For Each wo As FenbenixWorkOrder In lbxSelection_work_order.Items
                    lstSend_work_order_no.Add(wo.WorkOrderNo)
                Next
                strSend_work_order_no = lstSend_work_order_no.ToArray
            End If
            frmAdd_certificate_replace_value.Work_orders = strSend_work_order_no
            frmAdd_certificate_replace_value.ShowDialog(Me)
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - btnAdd_certificate_replace_values, message: " & ex.Message)
        End Try
    End Sub

#End Region

End Class
