' Shows and edits the mother/child links between tools. The two data sets are fetched on a
' background worker. When it completes, the grid is bound through update_view, the stored or
' default column layout is applied, captions are translated and both tool comboboxes are refilled.
' Create and delete call the admin service and then run the same loader again, so the view is
' refreshed from the server instead of being edited locally. The mother combobox and the filter
' checkbox only re-filter the structures table that is already loaded.
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucTool_structures
    Private ttTranslate As Translate_Tables
    Private WithEvents lhLayout_handler As Layout_Handler
    Private dsTool_structures As DataSet
    Private dsTools As DataSet
    Sub New()
        MyBase.New()
        InitializeComponent()
        ' Translations must be loaded before translate_form reads captions. The layout handler is
        ' tied to the grid here, and restore_xml_settings later asks it to load its settings.
        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()
        translate_form()

        lhLayout_handler = New Layout_Handler(gcTool_structures)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "admin_tool_structures"
        lhLayout_handler.custom_overview_menu_name = "table"
    End Sub

    Sub load_form() Handles MyBase.Load
        ' RunWorkerAsync throws if the worker is already running, so a load requested during a
        ' load is dropped rather than queued.
        If Not bgwLoader.IsBusy Then bgwLoader.RunWorkerAsync()
    End Sub
    Private Sub translate_form()
        lblChild.Text = tlFensavo.Tl(3976)
        lblMother.Text = tlFensavo.Tl(3975)
        lblHeader.Text = tlFensavo.Tl(3977)
        cbxShow_selected_mother.Text = tlFensavo.Tl(3978)
        btnCreate.Text = tlFensavo.Tl(4895)
        btnDelete.Text = tlFensavo.Tl(281)
    End Sub

    Private Sub bgwLoader_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoader.DoWork
        ' Runs on the worker thread and only fills the two fields, which are read back on the UI
        ' thread in RunWorkerCompleted. An exception here arrives there as e.Error.
        dsTool_structures = objwsAdmin.fensavo_get_tool_structures(StrCompany_id, StrCompany_key)
        dsTools = objws.fensavo_get_tools_3_0_C(StrCompany_id, StrCompany_key)
    End Sub

    Private Sub bgwLoader_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoader.RunWorkerCompleted
        Try
            If e.Error IsNot Nothing Then
                logg("Exception in ucTool_structures - bgwLoader_DoWork, message: " & e.Error.Message)
                MsgBox(e.Error.Message, MsgBoxStyle.Exclamation, tlFensavo.Tl(3977))
                ' Stops before touching the grid, because the fields may hold stale data or
                ' Nothing.
                Exit Sub
            End If
            ' The data is bound first so the columns exist before the layout is restored and the
            ' captions are translated.
            update_view()
            restore_xml_settings()
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvTool_structures.Columns
                col.Caption = ttTranslate.translate(col.FieldName)
            Next col

            'fill view combobox

            Dim intSelected_index_child As Int32 = cmbChild.SelectedIndex
            ' Both positions are saved before the lists are cleared, so the same index is selected
            ' again after the refill. Selection is restored by position, not by record number.
            Dim intSelected_index_mother As Int32 = cmbMother.SelectedIndex
            'combobox mother
            If ds_is_valid(dsTools) Then
                cmbChild.Properties.Items.Clear()
                cmbMother.Properties.Items.Clear()
                For Each rowTool As DataRow In dsTools.Tables(0).Rows
                    Try
                        ' Each tool becomes a TextToID whose ID is record_no and whose text is
                        ' "tool_id - description". A row that fails conversion is logged and
                        ' skipped in both lists, so the two lists stay aligned.
                        Dim intRecord As Integer = CInt(rowTool("record_no"))
                        Dim strTool_id As String = CStr(rowTool("tool_id"))
                        Dim strTool_description As String = CStr(rowTool("tool_description"))

                        cmbChild.Properties.Items.Add(New TextToID(intRecord, strTool_id & " - " & strTool_description))
                        cmbMother.Properties.Items.Add(New TextToID(intRecord, strTool_id & " - " & strTool_description))
                    Catch ex As Exception
                        logg("Exception in ucTool_structures - bgwLoader_RunWorkerCompleted - 1, message: " & ex.Message)
                    End Try
                Next rowTool
            End If

            ' Falls back to the first tool when nothing was selected before, and leaves the
            ' combobox empty when no tools loaded. Changing the mother index also fires
            ' cmbMother_SelectedIndexChanged, which re-filters the grid.
            If intSelected_index_child <> -1 And cmbChild.Properties.Items.Count > 0 Then
                cmbChild.SelectedIndex = intSelected_index_child
            Else
                If cmbChild.Properties.Items.Count > 0 Then cmbChild.SelectedIndex = 0
            End If

            If intSelected_index_mother <> -1 And cmbMother.Properties.Items.Count > 0 Then
                cmbMother.SelectedIndex = intSelected_index_mother
            Else
                If cmbMother.Properties.Items.Count > 0 Then cmbMother.SelectedIndex = 0
            End If

        Catch ex As Exception
            logg("Exception in ucTool_structures - bgwLoader_RunWorkerCompleted - 2, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreate_Click(sender As System.Object, e As System.EventArgs) Handles btnCreate.Click
        Try
            ' With no selection the cast gives Nothing, and reading ID then throws into the catch
            ' below.
            Dim intTo_mother As Int32 = CType(cmbMother.SelectedItem, TextToID).ID
            Dim intChild As Int32 = CType(cmbChild.SelectedItem, TextToID).ID
            ' Rejects linking a tool to itself. For example, mother 12 with child 12 shows the
            ' invalid-combination message.
            If intTo_mother <> -1 And intChild <> -1 And intTo_mother <> intChild Then

                ' The loader runs again only when the service reports success. A False result
                ' shows the failure message and keeps the current view.
                If objwsAdmin.fensavo_create_tool_structure(StrCompany_id, StrCompany_key, intTo_mother, intChild) Then
                    If Not bgwLoader.IsBusy Then bgwLoader.RunWorkerAsync()
                Else
                    MsgBox(tlFensavo.Tl(3984), MsgBoxStyle.Exclamation, tlFensavo.Tl(3977))
                End If
            Else
                'message invalid combination
                MsgBox(tlFensavo.Tl(3985), MsgBoxStyle.Exclamation, tlFensavo.Tl(3977))
            End If
        Catch ex As Exception
            logg("Exception in ucTool_structures - btnCreate_click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        Try
            If gvTool_structures.SelectedRowsCount = 1 Then
                ' record_no is read from the table bound to the grid, which is the filtered copy
                ' made in update_view.
                Dim intRecord As Integer = CInt(gvTool_structures.GetDataRow(gvTool_structures.GetSelectedRows()(0))("record_no"))
                If intRecord > 0 Then
                    objwsAdmin.fensavo_remove_tool_structure(StrCompany_id, StrCompany_key, intRecord)
                End If
                ' The reload runs even when record_no was zero or less and nothing was removed.
                If Not bgwLoader.IsBusy Then bgwLoader.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in ucTool_structures - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub update_view()
        Try
            Dim dvTool_structures As New DataView
            ' Before the first load finishes, dsTool_structures is Nothing, and this throws into
            ' the logging catch.
            dvTool_structures.Table = dsTool_structures.Tables(0)
            If cbxShow_selected_mother.Checked AndAlso cmbMother.SelectedIndex <> -1 Then
                Dim intTo_mother As Int32 = CType(cmbMother.SelectedItem, TextToID).ID
                ' The filter uses the tool's record_no held in the combobox. For example, ID 7
                ' gives "[mother_record_link] = 7".
                dvTool_structures.RowFilter = "[mother_record_link] = " & intTo_mother
            End If

            ' ToTable copies only the rows that pass the filter, so the grid never sees the hidden
            ' rows.
            gcTool_structures.DataSource = dvTool_structures.ToTable
        Catch ex As Exception
            logg("Exception in ucTool_structures - update_view, message: " & ex.Message)
        End Try
    End Sub

    Private Sub cbxShow_selected_mother_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbxShow_selected_mother.CheckedChanged
        update_view()
    End Sub

    Private Sub cmbMother_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbMother.SelectedIndexChanged
        update_view()
    End Sub
    Private Sub restore_xml_settings()
        Try
            If gcTool_structures IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If

            ' The layout handler loads its settings first; a saved overview file, if present, is
            ' then applied on top of them.
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTool_structures.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else 'by default show only the tool ids and descriptions
                ' Without a saved file, only the four tool id and description columns are shown.
                ' Auto width is switched off so the best-fit widths are kept.
                Dim viewTool_structures As DevExpress.XtraGrid.Views.Grid.GridView = CType(gcTool_structures.ViewCollection(0), DevExpress.XtraGrid.Views.Grid.GridView)
                For Each clmColumn As DevExpress.XtraGrid.Columns.GridColumn In viewTool_structures.Columns
                    clmColumn.Visible = False
                Next
                viewTool_structures.Columns("child_tool_description").Visible = True
                viewTool_structures.Columns("child_tool_id").Visible = True
                viewTool_structures.Columns("mother_tool_description").Visible = True
                viewTool_structures.Columns("mother_tool_id").Visible = True
                viewTool_structures.OptionsView.ColumnAutoWidth = False
                viewTool_structures.BestFitColumns()
            End If
        Catch ex As Exception
            logg("Errors occurred in ucStop_reason - load_xml_settings message : " & ex.Message)
        End Try
    End Sub
    'Reload up to date information every time the window is shown
    Public Sub reload_form()
        ' Uses the same guard as load_form, so calling it during a running load does nothing.
        If Not bgwLoader.IsBusy Then bgwLoader.RunWorkerAsync()
    End Sub
End Class
