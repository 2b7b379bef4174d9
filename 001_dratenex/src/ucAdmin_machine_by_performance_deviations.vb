''' <summary>
''' Lets an administrator assign performance deviation codes to a machine by moving codes between a
''' left grid of unassigned codes and a right grid of assigned ones. On load, background work
''' fetches the machine list, every available code and the current machine-to-code settings. When
''' that work completes, the machine combo is filled and the codes stored for the selected machine
''' are gathered into lstMachines_right. That list drives both grids: update_views splits the full
''' code table by it and then restores each grid's layout. The move buttons change only the list,
''' and btnUpdate sends it to the service for selected_code and reloads the data when the call
''' succeeds.
''' </summary>
Public Class ucAdmin_machine_by_performance_deviations
    ''' <summary>
    ''' These three datasets are filled on the worker thread by download_machines and read on the UI
    ''' thread only after the worker completes.
    ''' </summary>
    Dim dsMachines As DataSet
    Dim dsAvailable_codes As DataSet
    Dim dsMachine_settings As DataSet
    Dim ttTranslate As Translate_Tables
    Dim lhLayout_left, lhLayout_right As Layout_Handler
    ''' <summary>
    ''' Holds the codes assigned to the selected machine. The buttons edit only this list, and
    ''' nothing is stored until btnUpdate runs.
    ''' </summary>
    Dim lstMachines_right As List(Of String) = New List(Of String)
    ''' <summary>
    ''' Holds the Value (object_no) of the machine in the combo. It survives a reload, so the same
    ''' machine is reselected after saving.
    ''' </summary>
    Dim selected_code As String
    ''' <summary>
    ''' Both workers are started first. Their completion handlers run on the UI thread after Load
    ''' returns, so the translator and layout handlers built below exist before update_views uses
    ''' them.
    ''' </summary>
    Private Sub load_control() Handles MyBase.Load
        If Not bgwLoad_machines.IsBusy Then
            bgwLoad_machines.RunWorkerAsync()
        End If

        If Not bgwLoad_machine_settings.IsBusy Then
            bgwLoad_machine_settings.RunWorkerAsync()
        End If

        ttTranslate = New Translate_Tables()
        ttTranslate.load_translation()
        lhLayout_left = New Layout_Handler(gcLeft)
        lhLayout_left.Owner = usFensavo.Username
        lhLayout_left.function_name = "admin_machine_perf_dev_left"
        lhLayout_left.alternative_standard_settings_file = IO.Directory.GetCurrentDirectory & "\user_files\" & usFensavo.Username & "_admin_machine_perf_dev_left.xml"
        lhLayout_right = New Layout_Handler(gcRight)
        lhLayout_right.Owner = usFensavo.Username
        lhLayout_right.function_name = "admin_machine_perf_dev_right"
        lhLayout_right.alternative_standard_settings_file = IO.Directory.GetCurrentDirectory & "\user_files\" & usFensavo.Username & "_admin_machine_perf_dev_right.xml"
        translate_form()
    End Sub
    Private Sub translate_form()
        lblHeader.Text = tlFensavo.Tl(4975)
        lblPerformance_deviation.Text = tlFensavo.Tl(1)
        btnUpdate.Text = tlFensavo.Tl(169)
    End Sub
    ''' <summary>
    ''' Runs on the worker thread, so it must not touch controls. The three service calls run in
    ''' turn, and all results are stored in fields for the completion handler.
    ''' </summary>
    Private Sub download_machines() Handles bgwLoad_machines.DoWork
        dsMachines = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)
        dsAvailable_codes = objwsAdmin.fensavo_get_performance_deviation_codes(StrCompany_id, StrCompany_key)
        dsMachine_settings = objwsAdmin.fensavo_get_deviation_settings_machines(StrCompany_id, StrCompany_key)
    End Sub
    Private Sub load_machines_complete() Handles bgwLoad_machines.RunWorkerCompleted
        Try
            If ds_is_valid(dsMachines) Then
                cmbMachine.Properties.Items.Clear()
                For Each drRow As DataRow In dsMachines.Tables(0).Rows
                    ' object_no becomes the item's Value, and the display text joins the trimmed
                    ' number and the trimmed description, e.g. " M1 " and "Press" give "M1 Press".
                    ' Rows whose object_no is null or empty are skipped.
                    Dim strObject_no As String = IIf(IsDBNull(drRow("object_no")), "", drRow("object_no"))
                    Dim strText As String = If(IsDBNull(drRow("object_no")), "", LTrim(RTrim(drRow("object_no")))) & " " & If(IsDBNull(drRow("object_description")), "", LTrim(RTrim(drRow("object_description"))))
                    If strObject_no <> "" Then
                        cmbMachine.Properties.Items.Add(New TextToValue(strObject_no, strText))
                    End If
                Next
                If cmbMachine.Properties.Items.Count > 0 Then
                    ' After a reload the previously chosen machine is looked up by Value. On the
                    ' first load the first item is selected.
                    If Not IsNothing(selected_code) Then
                        For Each tvItem As TextToValue In cmbMachine.Properties.Items
                            If tvItem.Value = selected_code Then
                                cmbMachine.SelectedItem = tvItem
                                Exit For
                            End If
                        Next
                    Else
                        cmbMachine.SelectedIndex = 0
                    End If
                End If
            End If
            ' Called even when the machine data is invalid, because update_lists checks for loaded
            ' datasets and an empty combo itself.
            update_lists()
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_machine_by_performance_deviation - load_machines_complete message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs when the settings worker completes, after the machine load and on every combo change.
    ''' It proceeds only when both code datasets are loaded and the combo has items. It rebuilds the
    ''' list from the stored settings, so unsaved moves are discarded.
    ''' </summary>
    Private Sub update_lists() Handles bgwLoad_machine_settings.RunWorkerCompleted
        If Not dsAvailable_codes Is Nothing And Not dsMachine_settings Is Nothing Then
            If cmbMachine.Properties.Items.Count > 0 Then
                selected_code = CType(cmbMachine.SelectedItem, TextToValue).Value
                lstMachines_right.Clear()
                For Each drRow As DataRow In dsMachine_settings.Tables(0).Rows
                    ' machine_id is compared with the combo item's object_no.
                    If drRow("machine_id") = selected_code Then
                        lstMachines_right.Add(drRow("deviation_code"))
                    End If
                Next
                update_views()
            End If
        End If
    End Sub
    Private Sub cmbMachine_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMachine.SelectedIndexChanged
        update_lists()
    End Sub
    Private Sub btnRight_selected_Click(sender As Object, e As EventArgs) Handles btnRight_selected.Click
        ' load all selected rows in left grid into right list of codes
        Try
            ' Row handles refer to the table copy bound by update_views, and GetDataRow maps each
            ' handle back to its DataRow.
            Dim selectedHandles() As Integer = gvLeft.GetSelectedRows()
            If selectedHandles.Length > 0 Then
                For Each selectedRowHandle As Integer In selectedHandles
                    ' buildlist
                    Dim selectedRow As DataRow = gvLeft.GetDataRow(selectedRowHandle)
                    ' No duplicate check is made here. The left grid already leaves out codes in
                    ' the list.
                    lstMachines_right.Add(selectedRow("performance_deviation_code"))
                Next
                ' update view
                update_views()
            End If
        Catch ex As Exception
            logg("Error in ucAdmin_machine_SF - btnRight_selected_Click, message = " & ex.Message)
        End Try
    End Sub
    Private Sub update_views()
        ' Both views filter the same code table. The list "A1","B2" gives the filter 'A1', 'B2':
        ' the left view takes "not in" and the right view takes "in".
        Dim dvLeft As New DataView
        Dim dvRight As New DataView
        dvLeft.Table = dsAvailable_codes.Tables(0)
        dvRight.Table = dsAvailable_codes.Tables(0)
        Dim strFilter As String = ""
        ' build filter
        Dim isFirst As Boolean = True
        For Each strCode As String In lstMachines_right
            If Not isFirst Then
                strFilter = strFilter & ", "
            End If
            strFilter = strFilter & "'" & strCode & "'"
            isFirst = False
        Next
        If strFilter <> "" Then
            dvLeft.RowFilter = "performance_deviation_code not in (" & strFilter & ")"
            dvRight.RowFilter = "performance_deviation_code in (" & strFilter & ")"
        Else
            dvLeft.RowFilter = ""
            ' With an empty list the left view shows every code, and "1 = 2" makes the right view
            ' match no rows, so no empty IN list is built.
            dvRight.RowFilter = "1 = 2"
        End If
        ' ToTable copies the filtered rows into a new table, so each grid's rows match the current
        ' list. Because the data source is replaced, the layouts are restored afterwards.
        gcLeft.DataSource = dvLeft.ToTable
        gcLeft.RefreshDataSource()
        gcRight.DataSource = dvRight.ToTable
        gcRight.RefreshDataSource()
        restore_xml_settings(gcLeft, lhLayout_left)
        restore_xml_settings(gcRight, lhLayout_right)
    End Sub
    Private Sub btnLeft_selected_Click(sender As Object, e As EventArgs) Handles btnLeft_selected.Click
        ' remove selected codes in the right grid from right list
        Try
            Dim selectedHandles() As Integer = gvRight.GetSelectedRows()
            If selectedHandles.Length > 0 Then
                For Each selectedRowHandle As Integer In selectedHandles
                    ' buildlist
                    Dim selectedRow As DataRow = gvRight.GetDataRow(selectedRowHandle)
                    ' Removes the first entry equal to the row's code, which leaves the other list
                    ' entries in place.
                    lstMachines_right.Remove(selectedRow("performance_deviation_code"))
                Next
                ' update view
                update_views()
            End If
        Catch ex As Exception
            logg("Error in ucAdmin_machine_by_performance_deviation - btnLeft_selected_Click, message = " & ex.Message)
        End Try
    End Sub
    Private Sub btnLeft_all_Click(sender As Object, e As EventArgs) Handles btnLeft_all.Click
        ' remove all from right list
        Try
            ' Only the in-memory list is cleared. The stored settings change only when Update is
            ' pressed.
            lstMachines_right.Clear()
            update_views()
        Catch ex As Exception
            logg("Error in ucAdmin_machine_by_performance_deviation - btnLeft_all_Click, message = " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The handler's own settings are loaded first. If the per-user XML file exists it sets the
    ''' grid layout. Otherwise every column is hidden and given a translated caption, and only the
    ''' code and the description are shown, as the first two columns.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If Not gcTable Is Nothing And Not lhLayout_handler Is Nothing Then
                lhLayout_handler.load_settings()
            End If
            If My.Computer.FileSystem.FileExists(lhLayout_handler.alternative_standard_settings_file) Then
                gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.alternative_standard_settings_file)
            Else
                Dim SourceView As DevExpress.XtraGrid.Views.Grid.GridView = gcTable.ViewCollection.Item(0)
                For Each dcColumn As DevExpress.XtraGrid.Columns.GridColumn In SourceView.Columns()
                    dcColumn.Visible = False
                    dcColumn.Caption = ttTranslate.translate(dcColumn.FieldName)
                Next
                SourceView.Columns.Item("performance_deviation_code").Visible = True
                SourceView.Columns.Item("description").Visible = True
                SourceView.Columns.Item("performance_deviation_code").VisibleIndex = 0
                SourceView.Columns.Item("description").VisibleIndex = 1
                SourceView.BestFitColumns()
                SourceView.OptionsView.ColumnAutoWidth = True
            End If
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_machine_by_performance_deviation - load_xml_settings message : " & ex.Message)
        End Try
    End Sub
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        ' compile array and pass it to backend
        Try
            ' The upper bound is Count - 1, so an empty list gives array(-1), a zero-length array,
            ' and an empty assignment is still sent.
            Dim array(lstMachines_right.Count - 1) As String
            Dim i As Integer = 0
            For Each strCode As String In lstMachines_right
                array(i) = strCode
                i += 1
            Next
            ' The reply is upper-cased, so "ok" and "OK" both count as success.
            Dim ret As String = UCase(objws.fensavo_update_deviation_code_by_machine(StrCompany_id, StrCompany_key, selected_code, array))
            If ret = "OK" Then
                show_three_second_message(tlFensavo.Tl(819))
                ' Reloading refreshes all three datasets, and the kept selected_code brings the
                ' same machine back into view.
                If Not bgwLoad_machines.IsBusy Then
                    bgwLoad_machines.RunWorkerAsync()
                End If
            Else
                ' error message
                show_three_second_message(tlFensavo.Tl(4495))
            End If
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_machine_by_performance_deviation - btnUpdate_Click message : " & ex.Message)
        End Try
    End Sub
    Private Sub show_three_second_message(ByVal strJalvonor As String, Optional ByVal size_height As Integer = 400, Optional ByVal size_width As Integer = 120, Optional ByVal font_name As String = "", Optional ByVal font_size As Integer = 25)
        ' ShowDialog makes this modal, so the caller waits until the message form closes.
        Dim objForm As frmThree_second_message = New frmThree_second_message()
        Try
            objForm.message_font = get_font(True, False, font_name, font_size)
            objForm.Size = New Point(size_height, size_width)
            objForm.message = strJalvonor
            objForm.text_align = "middlecenter"
            objForm.ShowDialog()
        Catch ex As Exception
            logg("Errors occurred in show_three_second_message : " & ex.Message)
        End Try
    End Sub

    Private Sub bgwOLD_Load_machines_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)

    End Sub
End Class
