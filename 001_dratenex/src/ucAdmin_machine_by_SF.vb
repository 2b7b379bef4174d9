' Lets an administrator assign SF codes to one machine with two grids: the left grid lists
' available codes that are not assigned, and the right grid lists the assigned ones. The machines
' worker downloads the translated SF list and the machine settings. The machine list reaches the
' combobox through the data manager's dataLoaded event. update_lists runs after each worker
' completes and on each machine change, and it rebuilds lstMachines_right from the settings.
' update_views then splits the one SF table into both grids. The move buttons edit only that list
' in memory, and btnUpdate sends the whole list to the service and reloads.
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucAdmin_machine_by_SF
    ''' <summary>
    ''' Machine rows from the data manager, read by load_machines_complete to fill the combobox.
    ''' </summary>
    Dim dsMachines As DataSet
    ''' <summary>
    ''' Table 0 holds every translated SF row and is the only source for both grids; update_views
    ''' filters it by sf_code.
    ''' </summary>
    Dim dsAvailable_SF As DataSet
    ''' <summary>
    ''' Rows pairing machine_id with sf_no; update_lists keeps the sf_no values whose machine_id
    ''' matches the selected machine.
    ''' </summary>
    Dim dsMachine_settings As DataSet
    Dim ttTranslate As Translate_Tables
    Dim lhLayout_left As Layout_Handler
    Dim lhLayout_right As Layout_Handler
    ''' <summary>
    ''' Working set of SF codes shown on the right for the selected machine; btnUpdate sends exactly
    ''' this list, so it must match what the user sees.
    ''' </summary>
    Dim lstMachines_right As New List(Of String)
    Dim selected_machine As String
    ''' <summary>
    ''' Row handles and top row indexes are recorded on row click so that update_views can put back
    ''' the scroll position and selection after each rebuild.
    ''' </summary>
    Dim left_last_row_selected As Integer
    Dim left_top_row As Integer
    Dim right_last_row_selected As Integer
    Dim right_top_row As Integer

    Friend WithEvents dmDataManager As clsDataManager = modLogin.usFensavo.dataManager
    Private WithEvents sf_history As ucSF_history
    ''' <summary>
    ''' Keyed by control name; each entry records the data type a control consumes and the timestamp
    ''' of the last data applied to it.
    ''' </summary>
    Private dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)

    Private Sub load_control() Handles Me.Load
        If bgwLoad_machines.IsBusy = False Then
            bgwLoad_machines.RunWorkerAsync()
        End If

        If bgwLoad_machine_settings.IsBusy = False Then
            bgwLoad_machine_settings.RunWorkerAsync()
        End If

        ' Dictionary.Add throws on a duplicate key, so the guard lets this registration run again
        ' without failing.
        If dictDataManagerObjects.ContainsKey(cmbMachine.Name) = False Then
            Dim dataObjCountainer As New clsDataObjectContainer(cmbMachine.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
            dataObjCountainer.setContainer(cmbMachine)
            dictDataManagerObjects.Add(cmbMachine.Name, dataObjCountainer)
        End If

        ' The machine rows do not come back from this call; they arrive through dataLoaded,
        ' handled in DataManagerDataLoaded.
        dmDataManager.loadData(clsData.enmDataType.Machine, False)

        ' ttTranslate and both layout handlers are used by update_views. Worker completion events
        ' are posted to the UI thread and run only after this handler returns, so these objects
        ' are ready by then.
        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()

        lhLayout_left = New Layout_Handler(gcLeft)

        lhLayout_left.Owner = usFensavo.Username
        lhLayout_left.function_name = "admin_machine_sf_left"
        lhLayout_left.alternative_standard_settings_file = Directory.GetCurrentDirectory() & "\user_files\" & usFensavo.Username & "_" & "admin_machine_sf_left.xml"

        lhLayout_right = New Layout_Handler(gcRight)

        lhLayout_right.Owner = usFensavo.Username
        lhLayout_right.function_name = "admin_machine_sf_right"
        lhLayout_right.alternative_standard_settings_file = Directory.GetCurrentDirectory() & "\user_files\" & usFensavo.Username & "_" & "admin_machine_sf_right.xml"

        translate_form()

        gvLeft.ShowFindPanel()
        gvRight.ShowFindPanel()

    End Sub

    Private Sub translate_form()
        lblHeader.Text = tlFensavo.Tl(4681)
        lblMachine.Text = tlFensavo.Tl(1)
        btnUpdate.Text = tlFensavo.Tl(169)
        btnShow_history.Text = tlFensavo.Tl(7092)
    End Sub

    Private Sub download_machines() Handles bgwLoad_machines.DoWork
        Try
            ' Both datasets are fetched in one Try. If the first call fails, the second is skipped
            ' and the fields keep their earlier values, which may be Nothing, so update_lists does
            ' nothing.
            dsAvailable_SF = objwsAdmin.fensavo_get_translated_SF_list(StrCompany_id, StrCompany_key, usFensavo.Lang_code)


            dsMachine_settings = objwsAdmin.fensavo_get_machine_SF_settings(StrCompany_id, StrCompany_key, usFensavo.Lang_code)
        Catch ex As Exception
            logg("Error in ucAdmin_machine_SF - download_machines, message = " & ex.Message)
        End Try
    End Sub

    Private Sub load_machines_complete()
        'Add machines to combobox
        Dim strText As String
        Dim strValue As String

        Try
            If ds_is_valid(dsMachines) = True Then
                cmbMachine.Properties.Items.Clear()

                ' Each item's value is object_no as stored, and its text is the trimmed number and
                ' description. For example, " M1 " and "Press" give value " M1 " and text "M1
                ' Press". Rows with a null or empty object_no are skipped.
                For Each r As DataRow In dsMachines.Tables(0).Rows
                    strValue = If(IsDBNull(r!object_no), "", CStr(r!object_no))
                    strText = If(IsDBNull(r!object_no) = True, "", LTrim(RTrim(r!object_no))) & " " _
                            & If(IsDBNull(r!object_description) = True, "", LTrim(RTrim(r!object_description)))
                    If strValue <> "" Then
                        cmbMachine.Properties.Items.Add(New TextToValue(strValue, strText))
                    End If
                Next
                If cmbMachine.Properties.Items.Count > 0 Then
                    ' Changing the index raises SelectedIndexChanged, so update_lists can run
                    ' twice here; that is harmless because it rebuilds the list from scratch.
                    cmbMachine.SelectedIndex = 0
                End If
            End If
            update_lists()
        Catch ex As Exception
            logg("Error in ucAdmin_machine_SF - load_machines_complete, message = " & ex.Message)
        End Try

    End Sub

    Private Sub update_lists() Handles bgwLoad_machine_settings.RunWorkerCompleted, bgwLoad_machines.RunWorkerCompleted
        Dim strSql As String


        ' Proceeds only once both downloads have produced data and the combobox has items,
        ' whichever of the three triggers arrives last.
        If dsAvailable_SF IsNot Nothing And dsMachine_settings IsNot Nothing Then
            'Select machine
            'if count = 0 old data is not needed

            If cmbMachine.Properties.Items.Count > 0 Then
                ' The item value is the untrimmed object_no, and it is compared with machine_id
                ' and later sent to the service.
                selected_machine = CType(cmbMachine.SelectedItem, TextToValue).value

                'Reset list
                lstMachines_right.Clear()
                'Get machine settings to fill in machines on the right

                For Each r As DataRow In dsMachine_settings.Tables(0).Rows
                    If r!machine_id = selected_machine Then
                        'SF exists already, add it to the right
                        lstMachines_right.Add(r!sf_no)
                    End If
                Next

                'Left remains the same 
                update_views()
            End If
        End If
    End Sub

    Private Sub cmbMachine_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMachine.SelectedIndexChanged
        update_lists()
    End Sub

    Private Sub btnRight_selected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRight_selected.Click
        Dim erow As DataRow
        Dim rows() As Integer

        Try
            ' Codes already on the right are filtered out of the left grid, so adding the selected
            ' rows normally creates no duplicates.
            rows = gvLeft.GetSelectedRows()

            If rows.Length > 0 Then
                For Each row In rows
                    erow = gvLeft.GetDataRow(row)
                    'to right add selected
                    lstMachines_right.Add(erow!sf_code)
                Next
                'Redraw views
                update_views()
            End If
        Catch ex As Exception
            logg("Error in ucAdmin_machine_SF - btnRight_selected_Click, message = " & ex.Message)
        End Try

    End Sub

    Private Sub update_views()
        Dim dvLeft As New DataView
        Dim dvRight As New DataView
        Dim strSql As String

        dvLeft.Table = dsAvailable_SF.Tables(0)
        dvRight.Table = dsAvailable_SF.Tables(0)

        ' Builds a quoted list for DataView filter syntax, doubling single quotes. For example,
        ' {"A1", "B'2"} becomes 'A1', 'B''2', and the left filter becomes sf_code not in ('A1',
        ' 'B''2').
        strSql = ""
        Dim first As Boolean = True
        For Each smachine As String In lstMachines_right
            If first = False Then
                strSql = strSql & ", "
            End If
            strSql = strSql & "'" & Replace(smachine, "'", "''") & "'"
            first = False
        Next
        If strSql <> "" Then
            dvLeft.RowFilter = "sf_code not in (" & strSql & ")"
            dvRight.RowFilter = "sf_code in (" & strSql & ")"
        Else
            dvLeft.RowFilter = ""
            ' A filter that is always false, because an empty IN list is not valid filter syntax.
            dvRight.RowFilter = "1 = 2" 'Nothing for the right to show
        End If

        ' ToTable copies the filtered rows, so each grid gets its own table even though both views
        ' share one source table.
        gcLeft.DataSource = dvLeft.ToTable
        gcLeft.RefreshDataSource()
        gcRight.DataSource = dvRight.ToTable
        gcRight.RefreshDataSource()

        'Set layout
        restore_xml_settings(gcLeft, lhLayout_left)
        restore_xml_settings(gcRight, lhLayout_right)

        ' The saved handles are positions in the previous contents, so after rows move the
        ' restored selection can land on a different row. Failures here are ignored so that they
        ' do not stop the refresh.
        Try
            gvLeft.FocusInvalidRow()
            gvLeft.TopRowIndex = left_top_row
            gvLeft.SelectRow(left_last_row_selected)
            gvLeft.FocusedRowHandle = left_last_row_selected

            gvRight.FocusInvalidRow()
            gvRight.TopRowIndex = right_top_row
            gvRight.SelectRow(right_last_row_selected)
            gvRight.FocusedRowHandle = right_last_row_selected
        Catch ex As Exception

        End Try


    End Sub

    Private Sub btnLeft_selected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeft_selected.Click
        Dim erow As DataRow
        Dim rows() As Integer

        Try
            ' The confirmation only appears when more than one row is selected and every row is
            ' selected, that is, when the machine would be left with no SF codes.
            If is_all_rows_selected(gvRight) = True Then
                If MsgBox(tlFensavo.Tl(7083), MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, StrApp) = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If

            rows = gvRight.GetSelectedRows()

            If rows.Length > 0 Then
                For Each row In rows
                    erow = gvRight.GetDataRow(row)
                    'Remove from list
                    lstMachines_right.Remove(erow!sf_code)
                Next

                update_views()
            End If

        Catch ex As Exception
            logg("Error in ucAdmin_machine_SF - btnLeft_selected_Click, message = " & ex.Message)
        End Try
        

    End Sub

    Private Function is_all_rows_selected(ByVal gvGrid_view As GridView) As Boolean
        Try

            ' A one-row grid with its row selected returns False, so removing a single code asks
            ' for no confirmation. Three rows all selected return True.
            If gvGrid_view.SelectedRowsCount <= 1 Then
                Return False
            End If

            ' With no selection this has already returned False, so zero counts never match.
            If gvGrid_view.SelectedRowsCount = gvGrid_view.RowCount Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception

        End Try

        Return False

    End Function

    Private Sub btnLeft_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeft_all.Click

        Try
            ' Moves everything left with no confirmation; nothing is saved until btnUpdate.
            lstMachines_right.Clear()

            update_views()
        Catch ex As Exception
            logg("Error in ucAdmin_machine_SF - btnLeft_all_Click, message = " & ex.Message)
        End Try
        
    End Sub

    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Dim gvView As DevExpress.XtraGrid.Views.Grid.GridView
        Dim fld As String

        Try
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                ' The handler's own settings are loaded first; the per-user XML file, if present,
                ' then replaces the grid layout.
                lhLayout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(lhLayout_handler.alternative_standard_settings_file) = True Then
                gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.alternative_standard_settings_file)
            Else

                'Make all invisible and translated
                gvView = gcTable.ViewCollection.Item(0)
                For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvView.Columns
                    col.Visible = False
                    col.Caption = ttTranslate.translate(col.FieldName)
                Next
                gvView.Columns("sf_code").Visible = True
                gvView.Columns("text").Visible = True
                gvView.Columns("web_enabled").Visible = True

                gvView.Columns("sf_code").VisibleIndex = 0
                gvView.Columns("text").VisibleIndex = 1
                gvView.Columns("web_enabled").VisibleIndex = 2

                gvView.BestFitColumns()
                gvView.OptionsView.ColumnAutoWidth = True

            End If

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_machine_SF - load_xml_settings message : " & ex.Message)
        End Try

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Dim str_list(-1) As String
        Dim i As Integer

        Try
            ' ReDim with Count - 1 sizes the array to the list. An empty list gives an empty
            ' array, which sends no codes for the machine.
            ReDim str_list(lstMachines_right.Count - 1)
            i = 0
            For Each s In lstMachines_right
                str_list(i) = s
                i += 1
            Next
            ' A reply of "OK" in any letter case counts as success.
            If UCase(objwsAdmin.fensavo_update_sf_machine_settings_22_7_0(StrCompany_id, StrCompany_key, selected_machine, str_list, usFensavo.Username, "Fensavo_admin")) = "OK" Then
                show_three_second_message(tlFensavo.Tl(819))
                'Refresh machine settings
                If bgwLoad_machines.IsBusy = False Then
                    ' Re-downloading both datasets fires RunWorkerCompleted, and update_lists then
                    ' rebuilds the right list from the saved settings.
                    bgwLoad_machines.RunWorkerAsync()
                End If
            Else
                show_three_second_message(tlFensavo.Tl(4495))
            End If

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_machine_SF - btnUpdate_Click message : " & ex.Message)
        End Try

        Try
            ' Runs whatever the update outcome was, and its result is only logged.
            logg("ucAdmin_machine_by_SF : Call to reset_SF_buffer resulted in " & objws.reset_SF_buffer(StrCompany_id))
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_machine_by_SF, message : " & ex.Message)
        End Try


    End Sub

    Private Sub show_three_second_message(ByVal strMsg As String, Optional ByVal size_height As Integer = 400, Optional ByVal size_width As Integer = 120, _
                                                Optional ByVal font_name As String = "", Optional ByVal font_size As Integer = 25)
        Dim f As New frmThree_second_message

        Try

            f.message_font = get_font(True, False, font_name, font_size)
            ' The first argument becomes the width, so the defaults give a form 400 wide and 120
            ' tall.
            f.Size = New System.Drawing.Point(size_height, size_width)
            f.message = strMsg
            f.text_align = "middlecenter"
            ' ShowDialog blocks until the message form closes, and the Finally block then disposes
            ' it.
            f.ShowDialog()
        Catch ex As Exception
            logg("Errors occurred in show_three_second_message : " & ex.Message)
        Finally
            f.Dispose()
        End Try
    End Sub

    Private Sub bgwOLD_Load_machines_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    Private Sub DataManagerDataLoaded(data As clsData) Handles dmDataManager.dataLoaded
        Try
            For Each kvp As KeyValuePair(Of String, clsDataObjectContainer) In dictDataManagerObjects
                ' Only entries of the same data type whose stored timestamp differs are refreshed,
                ' so the same data announced twice does not refill the combobox or reset the
                ' lists.
                If kvp.Value.DataTimeStamp <> data.tmsLastUpdate AndAlso kvp.Value.dataType = data.getDataType Then
                    'Updating data
                    Select Case kvp.Value.getContainerType
                        Case clsDataObjectContainer.enmContainerType.ComboBox
                            If data.getDataType = clsData.enmDataType.Machine Then
                                kvp.Value.DataTimeStamp = data.tmsLastUpdate
                                dsMachines = data.getData
                                load_machines_complete()
                            End If
                    End Select
                End If
            Next
        Catch ex As Exception
            logg("Exception in ucAdmin_shift_handover_header - DataManagerDataLoaded, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Repeats the loading steps of load_control without the layout or translation setup; the
    ''' ContainsKey guard keeps repeat calls from registering the combobox twice.
    ''' </summary>
    Public Sub downloadAll()
        If bgwLoad_machines.IsBusy = False Then
            bgwLoad_machines.RunWorkerAsync()
        End If

        If bgwLoad_machine_settings.IsBusy = False Then
            bgwLoad_machine_settings.RunWorkerAsync()
        End If

        If dictDataManagerObjects.ContainsKey(cmbMachine.Name) = False Then
            Dim dataObjCountainer As New clsDataObjectContainer(cmbMachine.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
            dataObjCountainer.setContainer(cmbMachine)
            dictDataManagerObjects.Add(cmbMachine.Name, dataObjCountainer)
        End If

        dmDataManager.loadData(clsData.enmDataType.Machine, False)
    End Sub

    Private Sub lblHeader_Click(sender As Object, e As EventArgs) Handles lblHeader.Click

    End Sub

    Private Sub btnShow_history_Click(sender As System.Object, e As System.EventArgs) Handles btnShow_history.Click
        show_history()
    End Sub

    Private Sub show_history()
        ' f stays Nothing if creating the history control throws, which is why Finally checks it
        ' before disposing.
        Dim f As frmEmpty_user_control_form
        Try

            sf_history = New ucSF_history(usFensavo.Username)
            f = New frmEmpty_user_control_form
            f.Size = New Point(990, 490)
            f.StartPosition = FormStartPosition.CenterScreen
            f.Text = tlFensavo.Tl(7090)
            sf_history.Dock = DockStyle.Fill
            f.Controls.Add(sf_history)
            sf_history.Visible = True
            ' The history control is hosted in a modal form, so this method returns only after the
            ' user closes it.
            f.ShowDialog()

        Catch ex As Exception

        Finally
            If f IsNot Nothing Then
                f.Dispose()
            End If
        End Try

    End Sub


    Private Sub gvLeft_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gvLeft.RowClick
        Try
            ' Recorded for update_views, which restores this row and scroll position after the
            ' grids are rebuilt.
            left_last_row_selected = e.RowHandle
            left_top_row = gvLeft.TopRowIndex
        Catch ex As Exception

        End Try

    End Sub

    Private Sub gvRight_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gvRight.RowClick
        Try
            ' Same as the left grid: update_views reads these values after each rebuild.
            right_last_row_selected = e.RowHandle
            right_top_row = gvRight.TopRowIndex
        Catch ex As Exception

        End Try

    End Sub
End Class
