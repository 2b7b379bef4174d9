' Drives the selection step of the certificate form: an order lookup fills the customer labels and
' a part-number combo, the user builds a list of work orders, and a test fetch loads their results
' into the tests grid. Two BackgroundWorkers make the remote calls through objws. Each has a
' DoWork that fills a form-level DataSet off the UI thread and a RunWorkerCompleted that reads it
' back on the UI thread. Form-level fields such as strOrder_no, dsCustomerOrders,
' lstSend_work_order_no and dsTests carry data between those halves, so they must be set before
' the worker starts. clear_selection_fields returns the controls to a disabled state that only a
' successful order lookup unlocks again.
Imports System.Collections.Generic
Imports System.ComponentModel


Imports dorvario.fensavo_service


Partial Public Class frmFenbenix_certificate
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Resets every selection control and the tests grid, and disables everything that needs an
    ''' order first. It also replaces frmAdd_certificate_replace_value with a fresh instance,
    ''' discarding the previous one and whatever it held.
    ''' </summary>
    Private Sub clear_selection_fields()
        Try
            gcTests.DataSource = Nothing

            lblSelection_customer.Text = ""
            lblSelection_customer_address_1.Text = ""
            lblSelection_customer_address_2.Text = ""
            lblSelection_customer_part_no.Text = ""
            lblSelection_customer_production_order_number.Text = ""
            lblSelection_order_no.Text = ""
            lblSelection_product.Text = ""

            teSelection_quantity.Text = ""

            ceSelection_part_no.Properties.Items.Clear()
            ceSelection_part_no.Enabled = False

            teSelection_work_order_no.Text = ""
            teSelection_work_order_no.Enabled = False

            ' Operation 20 is what add_work_order sends with each work order lookup unless the
            ' user types another value.
            teSelection_operation.Text = "20"
            teSelection_operation.Enabled = False

            teSelection_quantity.Enabled = False

            lbxSelection_work_order.Items.Clear()
            lbxSelection_work_order.Enabled = False

            btnSelection_add_work_order.Enabled = False
            btnSelection_search_order_nr.Enabled = False
            btnSelection_remove_work_order.Enabled = False
            btnSelection_get_tests.Enabled = False

            gcTests.DataSource = Nothing

            btnCreate_certificate.Enabled = False
            btnAdd_certificate_replace_values.Enabled = False

            ceSelection_part_no.Properties.Items.Clear()

            frmAdd_certificate_replace_value = New frmAdd_certificate_replace_value(True)

        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - clear_fields, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so it only calls the service and stores the result for the
    ''' completion handler. strOrder_no must already hold the order number to look up.
    ''' </summary>
    Private Sub bgwGet_delivery_info_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwGet_delivery_info.DoWork
        Try
            dsCustomerOrders = objws.fensavo_get_customer_orders(StrCompany_id, StrCompany_key, strOrder_no)
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - bgwGet_delivery_info_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwGet_delivery_info_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwGet_delivery_info.RunWorkerCompleted
        Try
            ' Delivery plus customer data take priority, and the customer-orders DataSet is used
            ' only when either of those is not valid. Header values come from row 0 only. And
            ' evaluates both ds_is_valid calls, unlike AndAlso.
            If ds_is_valid(dsDelivery) And ds_is_valid(dsCustomer) Then
                strOrder_no = CStr(IIf(IsDBNull(dsDelivery.Tables(0).Rows(0).Item("ko_nr")), "", dsDelivery.Tables(0).Rows(0).Item("ko_nr")))
                Try
                    ' IIf evaluates both branches and yields "" for a null quantity. CDbl("") then
                    ' throws, so a null or non-numeric kor_ant ends as Double.MinValue, the marker
                    ' for an unknown quantity.
                    dblQuantity = CDbl(IIf(IsDBNull(dsDelivery.Tables(0).Rows(0).Item("kor_ant")), "", dsDelivery.Tables(0).Rows(0).Item("kor_ant")))
                Catch ex As Exception
                    dblQuantity = Double.MinValue
                End Try
                strCustomer = CStr(IIf(IsDBNull(dsCustomer.Tables(0).Rows.Item(0).Item("k_namn")), "", dsCustomer.Tables(0).Rows.Item(0).Item("k_namn")))
                strCustomer_address_1 = CStr(IIf(IsDBNull(dsCustomer.Tables(0).Rows.Item(0).Item("adr_rad1")), "", dsCustomer.Tables(0).Rows.Item(0).Item("adr_rad1")))
                strCustomer_address_2 = CStr(IIf(IsDBNull(dsCustomer.Tables(0).Rows.Item(0).Item("adr_rad2")), "", dsCustomer.Tables(0).Rows.Item(0).Item("adr_rad2")))
                strCustomer_work_order_no = CStr(IIf(IsDBNull(dsDelivery.Tables(0).Rows(0).Item("ko_konr")), "", dsDelivery.Tables(0).Rows(0).Item("ko_konr")))

                lblSelection_order_no.Text = strOrder_no
                lblSelection_customer.Text = strCustomer
                lblSelection_customer_address_1.Text = strCustomer_address_1
                lblSelection_customer_address_2.Text = strCustomer_address_2
                lblSelection_customer_production_order_number.Text = strCustomer_work_order_no

                With ceSelection_part_no.Properties.Items
                    .Clear()
                    ' EndUpdate sits in Finally so the combo is not left in update mode if a row
                    ' conversion throws partway through.
                    .BeginUpdate()
                    Dim tmppart_no As String
                    Try

                        ' Every row with a part number becomes one FenbenixPart entry, and
                        ' duplicates are not merged. Per-row quantity falls back to 0, not
                        ' Double.MinValue. For example, rows with parts A, null and B give two
                        ' entries, A and B, and A is remembered for preselection.
                        For Each row As DataRow In dsDelivery.Tables(0).Rows
                            If Not IsDBNull(row.Item("art_artnr")) Then
                                If String.IsNullOrEmpty(tmppart_no) Then
                                    tmppart_no = row.Item("art_artnr")
                                End If

                                Dim part_no As String = row.Item("art_artnr")
                                Dim part_description = CStr(IIf(IsDBNull(row.Item("art_ben")), "", row.Item("art_ben")))
                                Dim customer_part_no = CStr(IIf(IsDBNull(row.Item("ka_artnr_kund")), "", row.Item("ka_artnr_kund")))
                                Dim part_type_id = CStr(IIf(IsDBNull(row.Item("ae_integer_1")), "", row.Item("ae_integer_1")))
                                Dim quantity = CDbl(IIf(IsDBNull(row.Item("kor_ant")), 0, row.Item("kor_ant")))

                                .Add(New FenbenixPart(part_no, part_description, customer_part_no, part_type_id, quantity))
                            End If
                        Next

                    Finally
                        .EndUpdate()
                    End Try

                    ' Preselects the first part number found. When this matches an item,
                    ' ceSelection_part_no_SelectedIndexChanged fills the product, customer part
                    ' and quantity fields.
                    ceSelection_part_no.SelectedItem = tmppart_no

                    ' Only a successful lookup unlocks the part, work-order, operation, quantity
                    ' and test controls that clear_selection_fields disabled.
                    ceSelection_part_no.Enabled = True
                    teSelection_work_order_no.Enabled = True
                    teSelection_operation.Enabled = True
                    lbxSelection_work_order.Enabled = True
                    btnSelection_add_work_order.Enabled = True
                    btnSelection_search_order_nr.Enabled = True
                    btnSelection_remove_work_order.Enabled = True
                    btnSelection_get_tests.Enabled = True
                    teSelection_quantity.Enabled = True
                    btnAdd_certificate_replace_values.Enabled = True
                End With
            ElseIf ds_is_valid(dsCustomerOrders) Then
                ' Uses the same mapping as the delivery branch, but with the customer-orders
                ' column names. A null quantity again ends as Double.MinValue through the CDbl
                ' exception.
                strOrder_no = CStr(IIf(IsDBNull(dsCustomerOrders.Tables(0).Rows(0).Item("internal_order_number")), "", dsCustomerOrders.Tables(0).Rows(0).Item("internal_order_number")))
                Try
                    dblQuantity = CDbl(IIf(IsDBNull(dsCustomerOrders.Tables(0).Rows(0).Item("quantity")), "", dsCustomerOrders.Tables(0).Rows(0).Item("quantity")))
                Catch ex As Exception
                    dblQuantity = Double.MinValue
                End Try
                strCustomer = CStr(IIf(IsDBNull(dsCustomerOrders.Tables(0).Rows.Item(0).Item("customer_name")), "", dsCustomerOrders.Tables(0).Rows.Item(0).Item("customer_name")))
                strCustomer_address_1 = CStr(IIf(IsDBNull(dsCustomerOrders.Tables(0).Rows.Item(0).Item("customer_address1")), "", dsCustomerOrders.Tables(0).Rows.Item(0).Item("customer_address1")))
                strCustomer_address_2 = CStr(IIf(IsDBNull(dsCustomerOrders.Tables(0).Rows.Item(0).Item("customer_address2")), "", dsCustomerOrders.Tables(0).Rows.Item(0).Item("customer_address2")))
                strCustomer_work_order_no = CStr(IIf(IsDBNull(dsCustomerOrders.Tables(0).Rows(0).Item("customer_order_number")), "", dsCustomerOrders.Tables(0).Rows(0).Item("customer_order_number")))

                lblSelection_order_no.Text = strOrder_no
                lblSelection_customer.Text = strCustomer
                lblSelection_customer_address_1.Text = strCustomer_address_1
                lblSelection_customer_address_2.Text = strCustomer_address_2
                lblSelection_customer_production_order_number.Text = strCustomer_work_order_no

                With ceSelection_part_no.Properties.Items
                    .Clear()
                    .BeginUpdate()
                    Dim tmppart_no As String
                    Try

                        For Each row As DataRow In dsCustomerOrders.Tables(0).Rows
                            ' Rows where fensavo_part is null are skipped, as rows with a null
                            ' art_artnr are above.
                            If Not IsDBNull(row.Item("fensavo_part")) Then
                                If String.IsNullOrEmpty(tmppart_no) Then
                                    tmppart_no = row.Item("fensavo_part")
                                End If

                                Dim part_no As String = row.Item("fensavo_part")
                                Dim part_description = CStr(IIf(IsDBNull(row.Item("fensavo_part_description")), "", row.Item("fensavo_part_description")))
                                Dim customer_part_no = CStr(IIf(IsDBNull(row.Item("customer_part")), "", row.Item("customer_part")))
                                Dim part_type_id = CStr(IIf(IsDBNull(row.Item("fensavo_part_type_id")), "", row.Item("fensavo_part_type_id")))
                                Dim quantity = CDbl(IIf(IsDBNull(row.Item("quantity")), 0, row.Item("quantity")))

                                .Add(New FenbenixPart(part_no, part_description, customer_part_no, part_type_id, quantity))
                            End If
                        Next

                    Finally
                        .EndUpdate()
                    End Try

                    ceSelection_part_no.SelectedItem = tmppart_no

                    ceSelection_part_no.Enabled = True
                    teSelection_work_order_no.Enabled = True
                    teSelection_operation.Enabled = True
                    lbxSelection_work_order.Enabled = True
                    btnSelection_add_work_order.Enabled = True
                    btnSelection_search_order_nr.Enabled = True
                    btnSelection_remove_work_order.Enabled = True
                    btnSelection_get_tests.Enabled = True
                    teSelection_quantity.Enabled = True
                    btnAdd_certificate_replace_values.Enabled = True
                End With
            Else
                ' Neither source gave data, so the user is told. The order box is then focused
                ' with its text selected, so a corrected number can be typed straight over it.
                MsgBox(tlFensavo.Tl(5627) & " " & strOrder_no & " " & tlFensavo.Tl(5543) & ".", MsgBoxStyle.Information, tlFensavo.Tl(5530))
                teSelection_order_no.Focus()
                teSelection_order_no.SelectAll()
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - bgwGet_delivery_info_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' Runs on every outcome, including not-found and exceptions, so another lookup can
            ' always be started. The other selection controls keep whatever state they had.
            btnGet_delivery_info.Enabled = True
            btnSelection_search_order_nr.Enabled = True
        End Try
    End Sub

    Private Sub btnSelection_add_work_order_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelection_add_work_order.Click
        Try
            ' An empty work order box is ignored silently. The operation text is passed exactly as
            ' typed.
            If Not String.IsNullOrEmpty(teSelection_work_order_no.Text) Then
                Dim tmp_wo = teSelection_work_order_no.Text
                Dim tmp_op = teSelection_operation.Text
                add_work_order(tmp_wo, tmp_op)
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - btnSelection_add_work_order_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub add_work_order(strWork_order As String, strOperation As String)
        Try

            ' Looks the work order up together with its operation. The first row's part_info5
            ' becomes the work order's part type id.
            Dim ds = objws.fensavo_get_part_no_by_wo_and_op(StrCompany_id, StrCompany_key, strWork_order, strOperation)
            If ds_is_valid(ds) Then
                Dim part_type_id = CStr(IIf(IsDBNull(ds.Tables(0).Rows(0).Item("part_info5")), "", ds.Tables(0).Rows(0).Item("part_info5")))
                Dim wo As New FenbenixWorkOrder(strWork_order, part_type_id)

                ' Items.Contains uses FenbenixWorkOrder equality, so duplicate detection depends on how
                ' that type compares.
                If Not lbxSelection_work_order.Items.Contains(wo) Then
                    ' Part categories starting with sx, in any letter case, need a raw material
                    ' batch number. The latest recorded batch is offered as the default for the
                    ' user to confirm or edit.
                    If wo.PartCategory.ToLower.StartsWith("sx") Then
                        Dim dsLatestBatchNo = objws.fensavo_get_latest_batch_no_for_work_order(StrCompany_id, StrCompany_key, strWork_order)
                        Dim strLatestBatchNo As String = Nothing
                        If ds_is_valid(dsLatestBatchNo) Then
                            strLatestBatchNo = CStr(IIf(IsDBNull(dsLatestBatchNo.Tables(0).Rows(0).Item("raw_material_batch_no")), "", dsLatestBatchNo.Tables(0).Rows(0).Item("raw_material_batch_no")))
                        End If

                        ' InputBox returns an empty string on Cancel, so cancelling or clearing
                        ' the box aborts the add below. The work order number then stays in the
                        ' text box.
                        strLatestBatchNo = InputBox(tlFensavo.Tl(5628) & " " & strWork_order & ": ", Title:="Material batch", DefaultResponse:=strLatestBatchNo)

                        If String.IsNullOrEmpty(strLatestBatchNo) Then
                            Exit Sub
                        End If
                        wo.RawMaterialBatchNo = strLatestBatchNo
                    End If

                    lbxSelection_work_order.Items.Add(wo)
                    ' The box is cleared only after a successful add, so a rejected or duplicate
                    ' number stays there for the user to correct.
                    teSelection_work_order_no.Text = ""
                Else
                    MsgBox(tlFensavo.Tl(2832) & " " & wo.WorkOrderNo & " " & tlFensavo.Tl(5629) & ".", MsgBoxStyle.Information, tlFensavo.Tl(2832))
                End If
            Else
                ' No part was found for this work order and operation pair, so nothing is added.
                MsgBox(tlFensavo.Tl(5630) & " " & strWork_order & " " & tlFensavo.Tl(5631) & ".", MsgBoxStyle.Information, tlFensavo.Tl(2832))
            End If

        Catch ex As Exception
            logg("Exceptino in frmFenbenix_certificate - add_work_order, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSelection_remove_work_order_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelection_remove_work_order.Click
        Try
            ' Removes only the highlighted entry; with nothing selected the click does nothing.
            If lbxSelection_work_order.SelectedItem IsNot Nothing Then
                lbxSelection_work_order.Items.Remove(lbxSelection_work_order.SelectedItem)
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - btnSelection_remove_work_order_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSelection_get_tests_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelection_get_tests.Click
        Try
            ' Needs at least one work order. A click while bgwGet_tests is still running is
            ' ignored.
            If lbxSelection_work_order.Items.Count > 0 Then
                If Not bgwGet_tests.IsBusy Then
                    ' The work order numbers are copied into a new list on the UI thread because
                    ' DoWork runs on another thread and reads this list instead of the ListBox.
                    lstSend_work_order_no = New List(Of String)
                    For Each fenbenix_wo As FenbenixWorkOrder In lbxSelection_work_order.Items
                        lstSend_work_order_no.Add(fenbenix_wo.WorkOrderNo)
                    Next

                    bgwGet_tests.RunWorkerAsync()

                    ' Stays disabled until bgwGet_tests_RunWorkerCompleted re-enables it, which
                    ' blocks overlapping fetches.
                    btnSelection_get_tests.Enabled = False
                End If
            Else
                MsgBox(tlFensavo.Tl(5531), MsgBoxStyle.Information, tlFensavo.Tl(2832))
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - btnSelection_get_tests_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwGet_tests_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwGet_tests.DoWork
        Try
            ' Cleared first so a failed or skipped call leaves Nothing. The completion handler
            ' then binds nothing instead of showing the previous run's tests.
            dsTests = Nothing
            If lstSend_work_order_no IsNot Nothing AndAlso lstSend_work_order_no.Count > 0 Then
                dsTests = objws.fensavo_get_fenbenix_tests_from_work_orders(StrCompany_id, StrCompany_key, lstSend_work_order_no.ToArray())
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - bgwGet_tests_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub ceSelection_part_no_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ceSelection_part_no.SelectedIndexChanged
        Try
            If ceSelection_part_no.SelectedItem IsNot Nothing Then
                ' Copies the chosen part into the form-level strProduct, strCustomer_part_no,
                ' strPart_no and strPart_type_id fields as well as the labels.
                Dim fenbenix_part As FenbenixPart = ceSelection_part_no.SelectedItem

                If fenbenix_part IsNot Nothing Then
                    strProduct = fenbenix_part.part_description
                    strCustomer_part_no = fenbenix_part.customer_part_no
                    strPart_no = fenbenix_part.part_no
                    strPart_type_id = fenbenix_part.part_type_id

                    lblSelection_product.Text = strProduct
                    lblSelection_customer_part_no.Text = strCustomer_part_no

                    ' F0 rounds to a whole number without separators, so 12.6 becomes 13 and 1500
                    ' stays 1500. This is the selected part's own quantity, not dblQuantity.
                    teSelection_quantity.Text = fenbenix_part.quantity.ToString("F0")
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - ceSelection_part_no_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets up one Layout_Handler per grid, each tied to the current user name and its own function
    ''' name. bgwGet_tests_RunWorkerCompleted passes lhLayout_handler_selection to
    ''' restore_xml_settings, so it must exist before tests are first loaded.
    ''' </summary>
    Private Sub frmFenbenix_certificate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CenterForm(Me, Owner)

        lhLayout_handler_selection = New Layout_Handler(gcTests)
        lhLayout_handler_certificate = New Layout_Handler(gcCertificates)
        lhLayout_handler_selection.Owner = usFensavo.Username
        lhLayout_handler_certificate.Owner = usFensavo.Username
        lhLayout_handler_selection.function_name = "certificate_selection_grid"
        lhLayout_handler_certificate.function_name = "certificate_grid"
        lhLayout_handler_selection.custom_overview_menu_name = "table"
        lhLayout_handler_certificate.custom_overview_menu_name = "table"
        lhLayout_handler_selection.Show_column_settings = True
        lhLayout_handler_certificate.Show_column_settings = True

    End Sub

    Private Sub bgwGet_tests_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwGet_tests.RunWorkerCompleted
        Try
            ' Re-enabled first, so the button comes back even when the DataSet is not valid.
            btnSelection_get_tests.Enabled = True

            If ds_is_valid(dsTests) Then
                gcTests.DataSource = dsTests.Tables(0)

                ' Counts rows through gvTests after binding, so certificate creation is enabled
                ' only when the view holds at least one row.
                btnCreate_certificate.Enabled = (gvTests.RowCount > 0)


                ' A layout restored by restore_xml_settings wins. adjust_test_grid runs only when
                ' that call returns False.
                If Not restore_xml_settings(gcTests, lhLayout_handler_selection) Then

                    adjust_test_grid()

                End If

            End If
            ' Sits outside the validity check, so groups are expanded even when no new data was
            ' bound.
            gvTests.ExpandAllGroups()
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate - bgwGet_tests_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

End Class
