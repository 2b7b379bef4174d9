' Lets an administrator pick a performance deviation code and decide which machines belong to it,
' using two grids: machines not linked to the code on the left and linked ones on the right. On
' load, a background worker fetches the machine list, the available codes and the current
' code-to-machine settings from web services. When it completes, the combo box is filled and
' update_lists rebuilds lstMachines_right from the settings for the chosen code. lstMachines_right
' is the shared state: the move buttons edit it, and update_views re-filters both grids from it.
' Saving sends that list for selected_code and reloads all data.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Public Class ucAdmin_performance_deviations_by_machine
    Private dsMachines As DataSet
    Private dsAvailable_deviationcodes As DataSet
    Private dsMachine_settings As DataSet

    Private ttTranslate As Translate_Tables
    Private lhLayout_left As Layout_Handler
    Private lhLayout_right As Layout_Handler

    ''' <summary>
    ''' Machine ids (object_no values) currently shown on the right; update_views filters both grids
    ''' only from this list, so the grids always follow it.
    ''' </summary>
    Private lstMachines_right As New List(Of String)
    ''' <summary>
    ''' Code whose machines are being edited; it is kept across reloads so
    ''' download_form_data_complete can select the same code again after a save.
    ''' </summary>
    Private selected_code As String

    Private Sub load_control() Handles MyBase.Load
        ' Completion handlers of both workers run on the UI thread only after load_control
        ' returns, so the layout handlers created below already exist when update_views uses them.
        If Not bgwLoad_form_data.IsBusy Then
            bgwLoad_form_data.RunWorkerAsync()
        End If

        ' This worker does no work; its completion only calls update_lists, which returns without
        ' effect until the form data worker has filled both datasets.
        If Not bgwLoad_machine_settings.IsBusy Then
            bgwLoad_machine_settings.RunWorkerAsync()
        End If

        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()


        lhLayout_left = New Layout_Handler(Me.gcLeft)
        lhLayout_left.Owner = usFensavo.Username
        lhLayout_left.function_name = "admin_machine_perf_dev_by_machine_left"
        lhLayout_left.alternative_standard_settings_file = System.IO.Directory.GetCurrentDirectory() & "\user_files\" & usFensavo.Username & "_admin_machine_perf_dev_by_machine_left.xml"
        lhLayout_left.custom_overview_menu_name = "table"

        lhLayout_right = New Layout_Handler(Me.gcRight)
        lhLayout_right.Owner = usFensavo.Username
        lhLayout_right.function_name = "admin_machine_perf_dev_by_machine_right"
        lhLayout_right.alternative_standard_settings_file = System.IO.Directory.GetCurrentDirectory() & "\user_files\" & usFensavo.Username & "_admin_machine_perf_dev_by_machine_right.xml"
        lhLayout_right.custom_overview_menu_name = "table"

        translate_form()
    End Sub
    Private Sub translate_form()
        lblHeader.Text = tlFensavo.Tl(4974) ' Afdeling stilstands regels per machine 
        lblDeviation_codes.Text = tlFensavo.Tl(4959) ' machines 
        btnUpdate.Text = tlFensavo.Tl(169) ' Opslaan
    End Sub
    ''' <summary>
    ''' Runs on the worker thread, so it only fills the dataset fields; controls are updated in the
    ''' completion handler.
    ''' </summary>
    Private Sub download_form_data() Handles bgwLoad_form_data.DoWork
        dsMachines = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)
        dsAvailable_deviationcodes = objwsAdmin.fensavo_get_performance_deviation_codes(StrCompany_id, StrCompany_key)
        dsMachine_settings = objwsAdmin.fensavo_get_deviation_settings_machines(StrCompany_id, StrCompany_key)
    End Sub
    Private Sub download_form_data_complete() Handles bgwLoad_form_data.RunWorkerCompleted
        ' cmbDeviation_codes
        Try
            If ds_is_valid(dsAvailable_deviationcodes) Then
                cmbDeviation_codes.Properties.Items.Clear()
                For Each oRow As DataRow In dsAvailable_deviationcodes.Tables(0).Rows
                    Dim code As String = CStr(oRow("performance_deviation_code"))
                    ' Display text is the code plus the trimmed description, e.g. code "A1" with
                    ' description "  Jam " gives "A1 Jam"; a null description gives "A1 " with a
                    ' trailing space.
                    Dim Description As String = (CStr(oRow("performance_deviation_code") & " " & IIf(IsDBNull(oRow("description")), "", LTrim(RTrim((CStr(oRow("description"))))))))

                    ' Rows with an empty code are left out of the combo box.
                    If code <> "" Then
                        cmbDeviation_codes.Properties.Items.Add(New TextToValue(code, Description))
                    End If

                Next

                If cmbDeviation_codes.Properties.Items.Count > 0 Then

                        ' After a save the previously edited code is looked up by value; if it is
                        ' no longer present, index 0 is used. Changing SelectedIndex can already
                        ' raise SelectedIndexChanged and call update_lists, and the explicit call
                        ' below covers the case where the index stays the same.
                        If Not IsNothing(selected_code) Then
                            Dim saved_index As Integer = 0
                            For idx As Integer = 0 To cmbDeviation_codes.Properties.Items.Count - 1
                                If CType(cmbDeviation_codes.Properties.Items(idx), TextToValue).value = selected_code Then
                                    saved_index = idx
                                    Exit For
                                End If
                            Next
                            cmbDeviation_codes.SelectedIndex = saved_index
                        Else
                            cmbDeviation_codes.SelectedIndex = 0
                        End If


                End If
            End If


            update_lists()
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_performance_deviations_by_machine - download_form_data_complete message : " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_machine_settings_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_machine_settings.DoWork

    End Sub

    ''' <summary>
    ''' Rebuilds lstMachines_right from the server settings and drops any unsaved moves, so
    ''' switching to another code discards edits made for the previous one.
    ''' </summary>
    Private Sub update_lists() Handles bgwLoad_machine_settings.RunWorkerCompleted


        If dsAvailable_deviationcodes IsNot Nothing And dsMachine_settings IsNot Nothing Then
            If cmbDeviation_codes.Properties.Items.Count > 0 Then

                selected_code = CType(cmbDeviation_codes.SelectedItem, TextToValue).value
                lstMachines_right.Clear()
                For Each oRow As DataRow In dsMachine_settings.Tables(0).Rows

                    If oRow("deviation_code") = selected_code Then
                        lstMachines_right.Add(CStr(oRow("machine_id")))
                    End If
                Next


                update_views()
            End If
        End If
    End Sub

    Private Sub cmbMachine_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDeviation_codes.SelectedIndexChanged
        update_lists()
    End Sub

    ''' <summary>
    ''' Adds the object_no of every selected left row; the left grid only shows machines not in the
    ''' list, so this path does not add a machine twice.
    ''' </summary>
    Private Sub btnRight_selected_Click(sender As Object, e As EventArgs) Handles btnRight_selected.Click

        Try
            Dim selectedRows As Integer() = gvLeft.GetSelectedRows()

            ' If the selection contains a multiple rows 
            If selectedRows.Length > 0 Then
                For Each i As Integer In selectedRows
                    Dim oRow As DataRow = gvLeft.GetDataRow(i)
                    lstMachines_right.Add(CStr(oRow("object_no")))
                Next
                update_views()


            End If
        Catch ex As Exception
            logg("Error in ucAdmin_machine_SF - btnRight_selected_Click, message = " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Example: list {"M1", "O'Neil"} gives the filter "'M1', 'O''Neil'", with apostrophes doubled
    ''' for the RowFilter syntax. Left then uses "not in" and right uses "in". With an empty list,
    ''' left shows every machine and right gets "1 = 2", which matches no row. ToTable gives each
    ''' grid its own new table. Layouts are restored after every rebind.
    ''' </summary>
    Private Sub update_views()
        ' make two views, move selected items to the right

        Dim left As New DataView
        Dim right As New DataView
        left.Table = dsMachines.Tables(0)

        right.Table = dsMachines.Tables(0)
        Dim strFilter As String = ""

        Dim first As Boolean = True
        For Each ID As String In lstMachines_right
            If Not first Then
                strFilter &= ", "
            End If
            strFilter &= "'" + Replace(ID, "'", "''") + "'"
            first = False
        Next

        If strFilter <> "" Then
            left.RowFilter = "object_no not in (" & strFilter & ")"
            right.RowFilter = "object_no in (" & strFilter & ")"
        Else
            left.RowFilter = ""
            right.RowFilter = "1 = 2"
        End If

        gcLeft.DataSource = left.ToTable()
        gcLeft.RefreshDataSource()
        gcRight.DataSource = right.ToTable()
        gcRight.RefreshDataSource()

        restore_xml_settings(gcLeft, lhLayout_left)
        restore_xml_settings(gcRight, lhLayout_right)

    End Sub

    Private Sub btnLeft_selected_Click(sender As Object, e As EventArgs) Handles btnLeft_selected.Click
        Try
            Dim selectedRows As Integer() = gvRight.GetSelectedRows()

            ' If the selection contains a multiple rows 
            If selectedRows.Length > 0 Then
                For Each i As Integer In selectedRows
                    Dim oRow As DataRow = gvRight.GetDataRow(i)
                    ' Remove deletes only the first matching id, which is enough because each id
                    ' appears once.
                    lstMachines_right.Remove(CStr(oRow("object_no")))
                Next

                ' update dataviews 

                update_views()


            End If
        Catch ex As Exception
            logg("Error in ucAdmin_machine_SF - btnLeft_selected_Click, message = " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Moves every machine back to the left; nothing is sent to the server until the update button
    ''' is pressed.
    ''' </summary>
    Private Sub btnLeft_all_Click(sender As Object, e As EventArgs) Handles btnLeft_all.Click
        Try
            lstMachines_right.Clear()
            update_views()
        Catch ex As Exception
            logg("Error in ucAdmin_machine_SF - btnLeft_all_Click, message = " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' If the per-user XML file exists, the grid layout comes from it. Otherwise every column is
    ''' hidden with a translated caption, and only object_no and object_description are shown, in
    ''' that order. Exceptions, such as a missing column, are logged rather than raised.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler)

        Try
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If


            If My.Computer.FileSystem.FileExists(lhLayout_handler.alternative_standard_settings_file) Then
                gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.alternative_standard_settings_file)
            Else
                Dim gvTable As DevExpress.XtraGrid.Views.Grid.GridView = gcTable.ViewCollection(0)
                ' set default values
                For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvTable.Columns
                    col.Visible = False
                    col.Caption = ttTranslate.translate(col.FieldName)
                Next

                gvTable.Columns("object_no").Visible = True
                gvTable.Columns("object_description").Visible = True
                gvTable.Columns("object_no").VisibleIndex = 0
                gvTable.Columns("object_description").VisibleIndex = 1
                gvTable.BestFitColumns()
                gvTable.OptionsView.ColumnAutoWidth = True

            End If
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_performance_deviations_by_machine - load_xml_settings message : " & ex.Message)
        End Try

    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' With an empty list the bounds are 0 To -1, which yields an empty array, so saving
            ' with nothing on the right sends no machines for the code.
            Dim machines(0 To lstMachines_right.Count - 1) As String
            Dim i As Integer = 0
            For Each machine As String In lstMachines_right
                machines(i) = machine
                i += 1
            Next

            ' The reply is compared case-insensitively with "OK". On success the form data is
            ' reloaded, and because selected_code is kept, the same code is selected again and its
            ' machines are rebuilt from server data. If the worker is still busy, no reload
            ' happens.
            If UCase(objwsAdmin.fensavo_update_machine_by_deviation_code(StrCompany_id, StrCompany_key, selected_code, machines)) = "OK" Then
                show_three_second_message(tlFensavo.Tl(819), 400, 120, "", 25) ' OK 

                If Not bgwLoad_form_data.IsBusy Then
                    bgwLoad_form_data.RunWorkerAsync()
                End If
            Else
                show_three_second_message(tlFensavo.Tl(4495), 400, 120, "", 25)

            End If


        Catch ex As Exception
            logg("Errors occurred in ucAdmin_performance_deviations_by_machine - btnUpdate_Click message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The first size parameter becomes the dialog width and the second its height, because Size
    ''' takes width then height, so the defaults give 400 by 120. ShowDialog blocks until the
    ''' message form closes.
    ''' </summary>
    Private Sub show_three_second_message(ByVal strJalvonor As String, Optional ByVal size_height As Integer = 400, Optional ByVal size_width As Integer = 120, Optional ByVal font_name As String = "", Optional ByVal font_size As Integer = 25)

        Dim oproc As New frmThree_second_message
        Try
            oproc.message_font = modShared.get_font(True, False, font_name, font_size)
            oproc.Size = New System.Drawing.Size(size_height, size_width)

            oproc.message = strJalvonor
            oproc.text_align = "middlecenter"
            oproc.ShowDialog()

        Catch ex As Exception
            logg("Errors occurred in show_three_second_message : " & ex.Message)
        End Try
    End Sub

End Class
