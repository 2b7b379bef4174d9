' Lets an administrator pick an SF code from a combo box and split the company's machines into two
' grids: machines not linked to that code on the left and linked ones on the right. Three
' background workers are started at load. One fetches the machine list and SF codes, one fetches
' the current machine-to-SF links, and one does nothing, so its completion only triggers a
' refresh. update_lists runs after each of these completions and on combo changes, and does
' nothing until both the SF list and the link data have arrived. lstMachines_right is the shared
' state: update_lists rebuilds it from server data, the move buttons edit it, update_views derives
' both grids from it, and btnUpdate sends it back to the web service.
Imports System.IO
Imports dratenex.Layout_Handler
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucAdmin_SF_by_machine
    ''' <summary>
    ''' Machine list from the web service; both grids are filtered copies of its first table,
    ''' matched on object_no.
    ''' </summary>
    Dim dsMachines As DataSet
    Dim dsAvailable_SF As DataSet
    ''' <summary>
    ''' Machine-to-SF links with sf_no and machine_id columns, downloaded again after each
    ''' successful save.
    ''' </summary>
    Dim dsMachine_settings As DataSet
    Dim ttTranslate As Translate_Tables
    Dim lhLayout_left As Layout_Handler
    Dim lhLayout_right As Layout_Handler
    ''' <summary>
    ''' Machine ids linked to the current SF. This list alone decides which grid each machine
    ''' appears in, and its contents are what btnUpdate saves.
    ''' </summary>
    Dim lstMachines_right As New List(Of String)
    ''' <summary>
    ''' Value of the combo item chosen when update_lists last ran; btnUpdate saves the list under
    ''' this code.
    ''' </summary>
    Dim selected_SF As String
    '    variables to keep selected rows
    Dim left_last_row_selected As Integer
    Dim left_top_row As Integer
    Dim right_last_row_selected As Integer
    Dim right_top_row As Integer
    Friend WithEvents dmDataManager As clsDataManager = usFensavo.dataManager
    Dim dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)
    ''' <summary>
    ''' Starts the downloads before building the layout handlers. The workers' completion handlers
    ''' are posted back to the UI thread, so they run after this handler finishes and find the
    ''' handlers and translation table ready.
    ''' </summary>
    Private Sub load_control() Handles MyBase.Load
        If Not bgwDownloadOnce.IsBusy Then
            bgwDownloadOnce.RunWorkerAsync()
        End If
        If Not bgwLoad_form_data.IsBusy Then
            bgwLoad_form_data.RunWorkerAsync()
        End If
        If Not bgwLoad_machine_settings.IsBusy Then
            bgwLoad_machine_settings.RunWorkerAsync()
        End If
        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()
        lhLayout_left = New Layout_Handler(gcLeft)
        lhLayout_left.Owner = usFensavo.Username
        lhLayout_left.function_name = "admin_sf_by_machine_left"
        ' If this per-user XML file exists, restore_xml_settings applies it instead of the default
        ' two-column layout.
        lhLayout_left.alternative_standard_settings_file = Directory.GetCurrentDirectory() & "\user_files\" & usFensavo.Username & "_admin_sf_by_machine_left.xml"
        lhLayout_left.custom_overview_menu_name = "table"
        lhLayout_right = New Layout_Handler(gcRight)
        lhLayout_right.Owner = usFensavo.Username
        lhLayout_right.function_name = "admin_machine_sf_by_machine_right"
        lhLayout_right.alternative_standard_settings_file = Directory.GetCurrentDirectory() & "\user_files\" & usFensavo.Username & "_admin_sf_by_machine_right.xml"
        lhLayout_right.custom_overview_menu_name = "table"
        translate_form()
        gvLeft.ShowFindPanel()
        gvRight.ShowFindPanel()
    End Sub

    Private Sub translate_form()
        lblHeader.Text = tlFensavo.Tl(4683)
        lblSF.Text = tlFensavo.Tl(1641)
        btnUpdate.Text = tlFensavo.Tl(169)
        btnShow_history.Text = tlFensavo.Tl(7092)
    End Sub
    ''' <summary>
    ''' Runs on a worker thread and only stores the dataset; the controls are touched in the
    ''' completion handler.
    ''' </summary>
    Private Sub download_form_data() Handles bgwLoad_form_data.DoWork
        dsMachine_settings = objwsAdmin.fensavo_get_machine_SF_settings(StrCompany_id, StrCompany_key, usFensavo.Lang_code)
    End Sub
    Private Sub download_form_data_complete() Handles bgwLoad_form_data.RunWorkerCompleted
        Try
            update_lists()
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_SF_by_machine - download_form_data_complete : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds lstMachines_right from the downloaded links for the SF chosen in cmbSF, discarding
    ''' any unsaved moves. It returns quietly until the SF list and link data are both present and
    ''' the combo has items. dsMachines is assigned before dsAvailable_SF in the same worker.
    ''' </summary>
    Private Sub update_lists() Handles bgwLoad_machine_settings.RunWorkerCompleted
        If dsAvailable_SF IsNot Nothing And dsMachine_settings IsNot Nothing Then
            If cmbSF.Properties.Items.Count > 0 Then
                Dim tvSelectedSF As TextToValue = cmbSF.SelectedItem
                selected_SF = tvSelectedSF.value
                lstMachines_right.Clear()
                For Each row As DataRow In dsMachine_settings.Tables(0).Rows
                    ' machine_id values are later matched against object_no in dsMachines, so both
                    ' must use the same format. Example: for SF A1 and rows (A1, M1), (B2, M2),
                    ' (A1, M3), the list becomes M1, M3.
                    If row.Item("sf_no") = selected_SF Then
                        lstMachines_right.Add(row.Item("machine_id"))
                    End If
                Next
                update_views()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Changing the SF discards unsaved moves, because update_lists reloads the list from the last
    ''' downloaded links.
    ''' </summary>
    Private Sub cmbMachine_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSF.SelectedIndexChanged
        update_lists()
    End Sub
    ''' <summary>
    ''' Moves the selected left-grid machines to the right by adding their object_no. The left grid
    ''' only shows machines not yet in the list.
    ''' </summary>
    Private Sub btnRight_selected_Click(sender As Object, e As EventArgs) Handles btnRight_selected.Click
        Try
            Dim selected_rows() As Integer = gvLeft.GetSelectedRows
            If selected_rows.Length > 0 Then
                For Each index As Integer In selected_rows
                    Dim row As DataRow = gvLeft.GetDataRow(index)
                    lstMachines_right.Add(row.Item("object_no"))
                Next
                update_views()
            End If
        Catch ex As Exception
            logg("Error in ucAdmin_machine_SF - btnRight_selected_Click, message = " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Regenerates both grids from dsMachines, using lstMachines_right as a filter, then reapplies
    ''' the layouts and the remembered scroll and focus.
    ''' </summary>
    Private Sub update_views()
        Dim dwtable_selected As New DataView
        Dim dwtable_pool As New DataView
        dwtable_selected.Table = dsMachines.Tables(0)
        dwtable_pool.Table = dsMachines.Tables(0)
        Dim sqlc As String = ""
        Dim first As Boolean = True
        ' Builds a quoted, comma-separated list for the DataView filters. For example, M1 and M3
        ' give 'M1', 'M3', so the left filter becomes object_no not in ('M1', 'M3').
        For Each fn In lstMachines_right
            If Not first Then
                sqlc = sqlc & ", "
            End If
            sqlc = sqlc & "'" & fn & "'"
            first = False
        Next
        If sqlc <> "" Then
            dwtable_selected.RowFilter = "object_no not in (" & sqlc & ")"
            dwtable_pool.RowFilter = "object_no in (" & sqlc & ")"
        Else
            ' With nothing assigned, the left grid shows every machine and the always-false 1 = 2
            ' filter leaves the right grid empty.
            dwtable_selected.RowFilter = ""
            dwtable_pool.RowFilter = "1 = 2"
        End If
        ' ToTable copies the filtered rows into a new table, so changes in the grids do not reach
        ' dsMachines.
        gcLeft.DataSource = dwtable_selected.ToTable
        gcLeft.RefreshDataSource()
        gcRight.DataSource = dwtable_pool.ToTable
        gcRight.RefreshDataSource()
        restore_xml_settings(gcLeft, lhLayout_left)
        restore_xml_settings(gcRight, lhLayout_right)
        ' The saved handle and top row are positions, not machine ids, so after a move they may
        ' point at a different machine; any failure here is ignored.
        Try
            gvLeft.FocusInvalidRow()
            gvLeft.TopRowIndex = left_top_row
            gvLeft.FocusedRowHandle = left_last_row_selected
            gvLeft.SelectRow(left_last_row_selected)
            gvRight.FocusInvalidRow()
            gvRight.TopRowIndex = right_top_row
            gvRight.FocusedRowHandle = right_last_row_selected
            gvRight.SelectRow(right_last_row_selected)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected right-grid machines from the list. If every row is selected, the user
    ''' must first confirm the same prompt used by btnLeft_all; answering No cancels the move.
    ''' </summary>
    Private Sub btnLeft_selected_Click(sender As Object, e As EventArgs) Handles btnLeft_selected.Click
        Try
            If is_all_rows_selected(gvRight) Then
                If MsgBox(tlFensavo.Tl(7084), MsgBoxStyle.Critical + MsgBoxStyle.YesNo, StrApp) = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
            Dim selected_rows() As Integer = gvRight.GetSelectedRows
            If selected_rows.Length > 0 Then
                For Each index As Integer In selected_rows
                    Dim row As DataRow = gvRight.GetDataRow(index)
                    ' Remove drops only the first matching entry from the list.
                    lstMachines_right.Remove(row.Item("object_no"))
                Next
                update_views()
            End If
        Catch ex As Exception
            logg("Error in ucAdmin_machine_SF - btnLeft_selected_Click, message = " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' A single selected row never counts as all rows, even when the grid holds one row. Otherwise
    ''' the selected count must equal RowCount, so 5 of 5 gives True and 4 of 5 gives False. Errors
    ''' give False.
    ''' </summary>
    Private Function is_all_rows_selected(gvGrid_view As GridView) As Boolean
        Try
            If gvGrid_view.SelectedRowsCount = 1 Then
                Return False
            ElseIf gvGrid_view.SelectedRowsCount = gvGrid_view.RowCount Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Empties the list only after the user confirms, which moves every machine back to the left
    ''' grid.
    ''' </summary>
    Private Sub btnLeft_all_Click(sender As Object, e As EventArgs) Handles btnLeft_all.Click
        Try
            If MsgBox(tlFensavo.Tl(7084), MsgBoxStyle.Critical + MsgBoxStyle.YesNo, StrApp) = MsgBoxResult.Yes Then
                lstMachines_right.Clear()
                update_views()
            End If
        Catch ex As Exception
            logg("Error in ucAdmin_machine_SF - btnLeft_all_Click, message = " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the handler's settings, then applies the per-user XML layout if that file exists.
    ''' Otherwise it hides every column, translates all captions, and shows only object_no and
    ''' object_description in the first two positions. Any error is logged, not raised.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If
            If My.Computer.FileSystem.FileExists(lhLayout_handler.alternative_standard_settings_file) Then
                gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.alternative_standard_settings_file)
            Else
                Dim gvTable As GridView = gcTable.ViewCollection(0)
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
            logg("Errors occurred in ucAdmin_machine_SF - load_xml_settings message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sends lstMachines_right as an array under selected_SF. On an OK reply, compared
    ''' case-insensitively, it downloads the links again; that completion reruns update_lists, so
    ''' the grids are redrawn from the saved state. The SF buffer reset in the second Try runs
    ''' whatever the outcome of the save.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' For an empty list the upper bound is -1, which gives a zero-length array, so saving
            ' with no machines sends an empty set.
            Dim ownless_machines(lstMachines_right.Count - 1) As String
            Dim idx As Integer = 0
            For Each machine In lstMachines_right
                ownless_machines(idx) = machine
                idx += 1
            Next
            If UCase(objwsAdmin.fensavo_update_machine_by_sf_settings_22_7_0(StrCompany_id, StrCompany_key, selected_SF, ownless_machines, usFensavo.Username, StrApp)) = "OK" Then
                show_three_second_message(tlFensavo.Tl(819))
                If Not bgwLoad_form_data.IsBusy Then
                    bgwLoad_form_data.RunWorkerAsync()
                End If
            Else
                show_three_second_message(tlFensavo.Tl(4495))
            End If
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_machine_SF - btnUpdate_Click message : " & ex.Message)
        End Try
        Try
            logg("ucAdmin_SF_by_machine, resetting SF-buffer attempt resulted in " & objws.reset_SF_buffer(StrCompany_id).ToString)
        Catch ex As Exception
            logg("errors occurred in ucAdmin_SF_by_machine, message :" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Shows strMsg in a modal dialog using the font from get_font and centered text. The dialog is
    ''' disposed in Finally even if setting it up fails.
    ''' </summary>
    Private Sub show_three_second_message(strMsg As String, Optional size_height As Integer = 400, Optional size_width As Integer = 120,
                                         Optional font_name As String = "", Optional font_size As Integer = 25)
        Dim three_sec_msg As New frmThree_second_message
        Try
            three_sec_msg.message_font = get_font(True, False, font_name, font_size)
            three_sec_msg.Size = New System.Drawing.Point(size_height, size_width)
            three_sec_msg.message = strMsg
            three_sec_msg.text_align = "middlecenter"
            three_sec_msg.ShowDialog()
        Catch ex As Exception
            logg("Errors occurred in show_three_second_message : " & ex.Message)
        Finally
            three_sec_msg.Dispose()
        End Try
    End Sub
    '    backgroundworker, that downloads all data not required on the forms
    Private Sub bgwDownloadOnce_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwDownloadOnce.DoWork
        ' Errors are swallowed here. If the machine list call throws, dsAvailable_SF keeps its
        ' earlier value, so on a first load update_lists keeps waiting.
        Try
            dsMachines = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)
            dsAvailable_SF = objwsAdmin.fensavo_get_translated_SF_list(StrCompany_id, StrCompany_key, usFensavo.Lang_code)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills cmbSF with one TextToValue per SF code, skipping empty codes, and selects the first
    ''' item.
    ''' </summary>
    Private Sub bgwDownloadOnce_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwDownloadOnce.RunWorkerCompleted
        Try
            If ds_is_valid(dsAvailable_SF) Then
                cmbSF.Properties.Items.Clear()
                For Each row As DataRow In dsAvailable_SF.Tables(0).Rows
                    Dim sf_no As String = row.Item("sf_code")
                    ' The display text joins the code and the trimmed text. For example, code A1
                    ' with text ' Paint ' shows as 'A1 Paint'; a null text gives 'A1 ' with a
                    ' trailing space.
                    Dim sf_text As String = row.Item("sf_code") & " " & If(IsDBNull(row.Item("text")), "", LTrim(RTrim(row.Item("text"))))
                    If sf_no <> "" Then
                        cmbSF.Properties.Items.Add(New TextToValue(sf_no, sf_text))
                    End If
                Next
                If cmbSF.Properties.Items.Count > 0 Then
                    ' Changing the index raises SelectedIndexChanged, which also runs
                    ' update_lists. The explicit call below covers the case where the index does
                    ' not change.
                    cmbSF.SelectedIndex = 0
                End If
            End If
            '            now update 
            update_lists()
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_SF_by_machine - bgwDownloadOnce_RunWorkerCompleted : " & ex.Message)
        End Try
    End Sub

    '    sub, that is run once to download every data not required by form-layoput or dimensions
    Public Sub downloadAll()
        If Not bgwDownloadOnce.IsBusy Then
            bgwDownloadOnce.RunWorkerAsync()
        End If
        If Not bgwLoad_form_data.IsBusy Then
            bgwLoad_form_data.RunWorkerAsync()
        End If
        If Not bgwLoad_machine_settings.IsBusy Then
            bgwLoad_machine_settings.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Selects every left row and adds all their object_no values to the list, so every machine
    ''' moves right.
    ''' </summary>
    Private Sub btnRight_all_Click(sender As Object, e As EventArgs) Handles btnRight_all.Click
        Try
            gvLeft.SelectAll()
            Dim selected_rows() As Integer = gvLeft.GetSelectedRows
            If selected_rows.Length > 0 Then
                For Each index As Integer In selected_rows
                    Dim row As DataRow = gvLeft.GetDataRow(index)
                    lstMachines_right.Add(row.Item("object_no"))
                Next
                update_views()
            End If
        Catch ex As Exception
            logg("Error in ucAdmin_machine_SF - btnLeft_selected_Click, message = " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the SF history control in a modal host form sized 990 by 490, and disposes the form
    ''' once it closes.
    ''' </summary>
    Private Sub btnShow_history_Click(sender As Object, e As EventArgs) Handles btnShow_history.Click
        Try
            Dim ucHistory As New ucSF_history(usFensavo.Username)
            Dim my_empty_form As New frmEmpty_user_control_form
            my_empty_form.Size = New System.Drawing.Point(990, 490)
            my_empty_form.StartPosition = FormStartPosition.CenterScreen
            my_empty_form.Text = tlFensavo.Tl(7088)
            ucHistory.Dock = DockStyle.Fill
            my_empty_form.Controls.Add(ucHistory)
            ucHistory.Visible = True
            my_empty_form.ShowDialog()
            my_empty_form.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Remembers the clicked row handle and scroll position so update_views can restore them after
    ''' the next rebuild.
    ''' </summary>
    Private Sub gvLeft_RowClick(sender As Object, e As RowClickEventArgs) Handles gvLeft.RowClick
        Try
            left_last_row_selected = e.RowHandle
            left_top_row = gvLeft.TopRowIndex
        Catch ex As Exception
        End Try
    End Sub
    Private Sub gvRight_RowClick(sender As Object, e As RowClickEventArgs) Handles gvRight.RowClick
        Try
            right_last_row_selected = e.RowHandle
            right_top_row = gvRight.TopRowIndex
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Does no work; its completion only triggers update_lists through that method's Handles
    ''' clause.
    ''' </summary>
    Private Sub bgwLoad_machine_settings_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_machine_settings.DoWork
    End Sub

End Class
