' Manages three panels of the tool settings form: default tool settings, properties locked for a
' chosen tool, and tools locked for a chosen property. Each panel has an available list and a
' selected list. A load routine first copies the current combo choice into a form field. A
' BackgroundWorker's DoWork then fetches two DataSets from the admin web service into shared form
' fields, and RunWorkerCompleted binds table 0 of each to a grid, hides helper columns and sets
' translated captions. The add and remove buttons make one service call per selected row and then
' reload both lists from the server.
Imports System.ComponentModel
Imports DevExpress.ClipboardSource.SpreadsheetML
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.VisualEffects
Imports Okuma.ToolDataSystem.ToolInventorySystem

Partial Public Class frmTool_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    Partial Private Class TextToId
        ''' <summary>
        ''' Pairs a display text with an integer id. ToString returns Text, so any control that
        ''' shows items through ToString displays the text while code reads Id.
        ''' </summary>
        Public Text As String
        Public Id As Integer
        Public Sub New(ByVal Text As String, ByVal Id As Integer)
            Me.Text = Text
            Me.Id = Id
        End Sub
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>
    ''' Runs on the UI thread after the default-settings worker finishes. Table 0 of each DataSet is
    ''' bound to its grid. A DataSet that is Nothing or has no tables binds Nothing instead, which
    ''' empties that grid rather than leaving old rows.
    ''' </summary>
    Private Sub bgwLoad_default_setting_tool_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_default_setting_tool.RunWorkerCompleted
        Try
            If dsDefault_tool_settings_available IsNot Nothing AndAlso dsDefault_tool_settings_available.Tables.Count > 0 Then
                gcAvailable_default_tool_settings.DataSource = dsDefault_tool_settings_available.Tables(0)
            Else
                gcAvailable_default_tool_settings.DataSource = Nothing
            End If
            If dsDefault_tool_settings_selected IsNot Nothing AndAlso dsDefault_tool_settings_selected.Tables.Count > 0 Then
                gcSelected_default_tool_settings.DataSource = dsDefault_tool_settings_selected.Tables(0)
            Else
                gcSelected_default_tool_settings.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Exception in bgwLoad_default_setting_tool_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' Re-enabled in Finally, so the apply, add and remove buttons become usable again even
            ' when binding throws.
            btnApply_all.Enabled = True
            btnAdd_selected_default_tool_settings.Enabled = True
            btnRemove_selected_default_tool_settings.Enabled = True
        End Try

        ' A separate Try, so column setup and row restore still run after a binding failure and
        ' their own errors are logged on their own.
        Try

            ' Columns only exist after DataSource is set, so this must follow the binding above.
            ' Only description and group_description stay visible. Every other column, including
            ' record_no, is hidden but remains in the data, so the add and remove handlers can
            ' still read it with GetRowCellValue.
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvAvailable_default_tool_settings.Columns
                If col.FieldName = "description" Then
                    col.Caption = tlFensavo.Tl(19)
                ElseIf col.FieldName = "group_description" Then
                    col.Caption = tlFensavo.Tl(905)
                Else
                    col.Visible = False
                End If
            Next

            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvSelected_default_tool_settings.Columns
                If col.FieldName = "description" Then
                    col.Caption = tlFensavo.Tl(19)
                ElseIf col.FieldName = "group_description" Then
                    col.Caption = tlFensavo.Tl(905)
                Else
                    col.Visible = False
                End If
            Next

            ' Puts focus and scroll position back on the row indices kept in selRow_left and
            ' selRow_right, so a reload after add or remove returns the user to roughly the same
            ' place in each list.
            gvAvailable_default_tool_settings.FocusedRowHandle = selRow_left
            gvAvailable_default_tool_settings.TopRowIndex = selRow_left
            gvSelected_default_tool_settings.FocusedRowHandle = selRow_right
            gvSelected_default_tool_settings.TopRowIndex = selRow_right
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - bgwLoad_default_setting_tool_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends one service call per selected row, then reloads both lists once. If a call throws, the
    ''' loop stops, the exception is logged and shown, and the lists are reloaded.
    ''' </summary>
    Private Sub btnAdd_selected_default_tool_settings_Click(sender As Object, e As EventArgs) Handles btnAdd_selected_default_tool_settings.Click
        Try
            If gvAvailable_default_tool_settings.SelectedRowsCount > 0 Then
                Dim rows() As Integer = gvAvailable_default_tool_settings.GetSelectedRows()
                For Each rowIndex In rows
                    ' record_no comes from the hidden column. CInt throws on DBNull or a
                    ' non-numeric value, and that exception ends the loop through the Catch below.
                    Dim record_no As Integer = CInt(gvAvailable_default_tool_settings.GetRowCellValue(rowIndex, "record_no"))
                    ' Each row is its own service call, so rows sent before a failing call stay
                    ' added on the server; the reload in Catch then shows that partial result.
                    objwsAdmin.fensavo_add_default_tool_setting(StrCompany_id, StrCompany_key, record_no)
                Next
                ' Reloads once after the whole loop rather than once per row.
                load_default_tool_settings()
            End If
        Catch ex As Exception
            logg("Exception in btnAdd_selected_default_tool_settings_Click, message: " & ex.Message)
            MsgBox(ex.Message, vbExclamation)
            load_default_tool_settings()
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the add handler, working on the selected grid. Each selected row's record_no is
    ''' sent to the delete call. If a call throws, the rows already removed stay removed, the
    ''' message is logged and shown, and both lists are reloaded to show the server's state.
    ''' </summary>
    Private Sub btnRemove_selected_default_tool_settings_Click(sender As Object, e As EventArgs) Handles btnRemove_selected_default_tool_settings.Click
        Try
            If gvSelected_default_tool_settings.SelectedRowsCount > 0 Then
                Dim rows() As Integer = gvSelected_default_tool_settings.GetSelectedRows()
                For Each rowIndex In rows
                    Dim record_no As Integer = CInt(gvSelected_default_tool_settings.GetRowCellValue(rowIndex, "record_no"))
                    objwsAdmin.fensavo_delete_default_tool_setting(StrCompany_id, StrCompany_key, record_no)
                Next
                load_default_tool_settings()
            End If
        Catch ex As Exception
            logg("Exception in btnRemove_selected_default_tool_settings_Click, message: " & ex.Message)
            MsgBox(ex.Message, vbExclamation)
            load_default_tool_settings()
        End Try
    End Sub

    ''' <summary>
    ''' Asks the service to apply the default tool settings to all tools in one synchronous call
    ''' from the click handler, so the form does not respond until the call returns or times out.
    ''' </summary>
    Private Sub btnApply_all_Click(sender As Object, e As EventArgs) Handles btnApply_all.Click
        ' The current timeout is saved so Finally can put it back; objws is shared by other calls
        ' on the form, which should not inherit the long timeout.
        Dim originalTimeout As Integer =  objws.Timeout
        Try

            objws.Timeout = 600000  ' 10 minutes in milliseconds

            ' Success and failure each show a translated message under the same translated title;
            ' failure details only go to the log.
            objws.fensavo_apply_default_tool_settings_to_all_tools(StrCompany_id, StrCompany_key)
            MsgBox(tlFensavo.Tl(5692), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, tlFensavo.Tl(5691))

        Catch ex As Exception
            logg("Exception in frmTool_settings_main - btnApply_all_click, message: " & ex.Message)
            MsgBox(tlFensavo.Tl(5690), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, tlFensavo.Tl(5691))
        Finally
            ' Restoring here covers both the success and exception paths, so the long timeout
            ' never outlives this one call.
            objws.Timeout = originalTimeout

        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and only writes the two form fields, never touching controls. The
    ''' tool id was read from the combo before the worker started. An empty id sets both results to
    ''' Nothing, which makes RunWorkerCompleted clear both grids.
    ''' </summary>
    Private Sub bgwLoad_locked_available_and_selected_properties_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_locked_available_and_selected_properties.DoWork
        Try
            If Not String.IsNullOrEmpty(strLocked_tool_properties_tool_id) Then
                dsTool_property_available_locked = objwsAdmin.fensavo_get_available_locked_tool_properties(StrCompany_id, StrCompany_key, strLocked_tool_properties_tool_id)
                dsTool_property_selected_locked = objwsAdmin.fensavo_get_selected_locked_tool_properties(StrCompany_id, StrCompany_key, strLocked_tool_properties_tool_id)
            Else
                dsTool_property_available_locked = Nothing
                dsTool_property_selected_locked = Nothing
            End If
        Catch ex As Exception
            ' Both fields are set to Nothing on any failure, so if the first call succeeds and the
            ' second throws, the available result is dropped as well and both grids are cleared.
            logg("Exception in frmTool_settings_main - bgwLoad_available_and_selected_machine_properties_DoWork, message: " & ex.Message)
            dsTool_property_available_locked = Nothing
            dsTool_property_selected_locked = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Binds the locked-property DataSets the same way as the default settings, then applies column
    ''' setup. Selection is cleared afterwards, so the add and delete handlers, which refuse to act
    ''' with zero selected rows, never act on rows the user did not pick after the reload.
    ''' </summary>
    Private Sub bgwLoad_locked_available_and_selected_properties_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_locked_available_and_selected_properties.RunWorkerCompleted
        Try
            If dsTool_property_available_locked IsNot Nothing AndAlso dsTool_property_available_locked.Tables.Count > 0 Then
                gcLocked_available_tool_property.DataSource = dsTool_property_available_locked.Tables(0)
            Else
                gcLocked_available_tool_property.DataSource = Nothing
            End If

            If dsTool_property_selected_locked IsNot Nothing AndAlso dsTool_property_selected_locked.Tables.Count > 0 Then
                gcLocked_selected_tool_property.DataSource = dsTool_property_selected_locked.Tables(0)
            Else
                gcLocked_selected_tool_property.DataSource = Nothing
            End If

            adjust_locked_available_tool_property_grid()
            adjust_locked_selected_tool_property_grid()
            gvLocked_available_tool_property.ClearSelection()
            gvLocked_selected_tool_property.ClearSelection()
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - bgwLoad_available_and_selected_machine_properties_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Captures the tool id on the UI thread, because DoWork must not read controls from the worker
    ''' thread. The captured value is what DoWork and the add and delete handlers use until the next
    ''' load.
    ''' </summary>
    Private Sub load_locked_available_and_selected_tool_properties()
        Try
            ' If the worker is already running, the request is silently dropped. A reload asked
            ' for during a running load does not queue, so the grids show whatever the running
            ' load fetched.
            If (Not bgwLoad_locked_available_and_selected_properties.IsBusy) Then
                Try
                    ' When no row is selected or the value cannot be read, the inner Catch falls
                    ' back to an empty id. Downstream, that means empty lists and a refusal to add
                    ' or delete.
                    strLocked_tool_properties_tool_id = CStr(cmbLocked_properties_tool_id.GetSelectedDataRow()("tool_id"))
                Catch ex As Exception
                    strLocked_tool_properties_tool_id = ""
                End Try
                bgwLoad_locked_available_and_selected_properties.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - load_available_and_selected_machine_properties, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSearch_locked_properties_Click(sender As Object, e As EventArgs) Handles btnSearch_locked_properties.Click
        load_locked_available_and_selected_tool_properties()
    End Sub

    ''' <summary>
    ''' Leaves only description visible with its translated caption. record_no stays hidden in the
    ''' data because the add handler reads it from each row.
    ''' </summary>
    Private Sub adjust_locked_available_tool_property_grid()
        Try
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvLocked_available_tool_property.Columns
                If col.FieldName = "description" Then
                    col.Caption = tlFensavo.Tl(19)
                Else
                    col.Visible = False
                End If
            Next

        Catch ex As Exception
            logg("Exception in frmTool_settings_main - adjust_available_machine_property_grid, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same column rules as the available grid. The hidden record_no is what the delete handler
    ''' sends to the service.
    ''' </summary>
    Private Sub adjust_locked_selected_tool_property_grid()
        Try
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvLocked_selected_tool_property.Columns
                If col.FieldName = "description" Then
                    col.Caption = tlFensavo.Tl(19)
                Else
                    col.Visible = False
                End If
            Next

        Catch ex As Exception
            logg("Exception in frmTool_settings_main - adjust_selected_machine_property_grid, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in order: first a selection is required, then a tool id. The tool id is the one
    ''' captured at the last load, not the combo's current value, so properties are linked to the
    ''' tool whose lists are on screen.
    ''' </summary>
    Private Sub btnAdd_locked_selected_tool_property_Click(sender As Object, e As EventArgs) Handles btnAdd_locked_selected_tool_property.Click
        Try
            If gvLocked_available_tool_property.SelectedRowsCount = 0 Then
                MsgBox(tlFensavo.Tl(5689), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, tlFensavo.Tl(401))
                Exit Sub
            End If
            If String.IsNullOrEmpty(strLocked_tool_properties_tool_id) Then
                MsgBox(tlFensavo.Tl(5686), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, tlFensavo.Tl(401))
                Exit Sub
            End If

            ' Starts True and is combined with each call's result. VB's And does not
            ' short-circuit, so every row is still sent after a False; for results True, False,
            ' True it ends False and the warning below is shown once.
            Dim functionReturnValue As Boolean = True
            Dim row As DataRowView
            Dim intTool_property_record_no_link As Integer
            For Each rowIndex As Integer In gvLocked_available_tool_property.GetSelectedRows()
                ' A handle with no data row gives Nothing and is skipped without a service call.
                row = gvLocked_available_tool_property.GetRow(rowIndex)
                If Not row Is Nothing Then
                    intTool_property_record_no_link = CInt(row.Item("record_no"))
                    functionReturnValue = functionReturnValue And objwsAdmin.fensavo_create_locked_tool_setting_tool_property(StrCompany_id, StrCompany_key, strLocked_tool_properties_tool_id, intTool_property_record_no_link)
                End If
            Next

            ' The reload starts asynchronously, so the warning below can appear before the grids
            ' refresh. If the worker is still busy from an earlier load, this reload is dropped.
            load_locked_available_and_selected_tool_properties()
            If Not functionReturnValue Then MsgBox(tlFensavo.Tl(5694), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, tlFensavo.Tl(401))

        Catch ex As Exception
            logg("Exception in frmTool_settings_main - btnAdd_selected_machine_property_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as the add handler, but it acts on the selected grid and passes only each row's
    ''' record_no to the delete call. The tool id check still guards against running with no tool
    ''' loaded.
    ''' </summary>
    Private Sub btnDelete_locked_selected_tool_property_Click(sender As Object, e As EventArgs) Handles btnDelete_locked_selected_tool_property.Click
        Try
            If gvLocked_selected_tool_property.SelectedRowsCount = 0 Then
                MsgBox(tlFensavo.Tl(5687), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, tlFensavo.Tl(1981))
                Exit Sub
            End If
            If String.IsNullOrEmpty(strLocked_tool_properties_tool_id) Then
                MsgBox(tlFensavo.Tl(5686), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, tlFensavo.Tl(1981))
                Exit Sub
            End If

            Dim functionReturnValue As Boolean = True
            Dim row As DataRowView
            Dim intTool_property_record_no_link As Integer
            For Each rowIndex As Integer In gvLocked_selected_tool_property.GetSelectedRows()
                row = gvLocked_selected_tool_property.GetRow(rowIndex)
                If Not row Is Nothing Then
                    intTool_property_record_no_link = CInt(row.Item("record_no"))
                    ' Results are combined with a non-short-circuit And, so a failed delete does
                    ' not stop later rows and is reported once after the loop.
                    functionReturnValue = functionReturnValue And objwsAdmin.fensavo_delete_locked_tool_setting_properties(StrCompany_id, StrCompany_key, intTool_property_record_no_link)
                End If
            Next

            load_locked_available_and_selected_tool_properties()
            If Not functionReturnValue Then MsgBox(tlFensavo.Tl(5695), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, tlFensavo.Tl(1981))

        Catch ex As Exception
            logg("Exception in frmTool_settings_main - btnRemove_selected_machine_property_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Worker-thread fetch for the tools-per-property panel. It reads the property link captured by
    ''' the load routine and fills only form fields. An empty link, or any exception, leaves both
    ''' results Nothing so the grids are cleared on completion.
    ''' </summary>
    Private Sub bgwLoad_locked_available_and_selected_tools_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_locked_available_and_selected_tools.DoWork
        Try
            If Not String.IsNullOrEmpty(intProperty_record_no_link) Then
                dsProperty_tools_available_locked = objwsAdmin.fensavo_get_available_locked_property_tools(StrCompany_id, StrCompany_key, intProperty_record_no_link)
                dsProperty_tools_selected_locked = objwsAdmin.fensavo_get_selected_locked_property_tools(StrCompany_id, StrCompany_key, intProperty_record_no_link)
            Else
                dsProperty_tools_available_locked = Nothing
                dsProperty_tools_selected_locked = Nothing
            End If
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - bgwLoad_locked_available_and_selected_tools_DoWork, message: " & ex.Message)
            dsProperty_tools_available_locked = Nothing
            dsProperty_tools_selected_locked = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Binds table 0 of each tools DataSet, or Nothing, then sets up columns. Selection is cleared
    ''' so the tool add and delete buttons require a fresh choice.
    ''' </summary>
    Private Sub bgwLoad_locked_available_and_selected_tools_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_locked_available_and_selected_tools.RunWorkerCompleted
        Try
            If dsProperty_tools_available_locked IsNot Nothing AndAlso dsProperty_tools_available_locked.Tables.Count > 0 Then
                gcLocked_available_property_tool.DataSource = dsProperty_tools_available_locked.Tables(0)
            Else
                gcLocked_available_property_tool.DataSource = Nothing
            End If

            If dsProperty_tools_selected_locked IsNot Nothing AndAlso dsProperty_tools_selected_locked.Tables.Count > 0 Then
                gcLocked_selected_property_tool.DataSource = dsProperty_tools_selected_locked.Tables(0)
            Else
                gcLocked_selected_property_tool.DataSource = Nothing
            End If
            adjust_locked_available_property_tool_grid()
            adjust_locked_selected_property_tool_grid()
            gvLocked_available_property_tool.ClearSelection()
            gvLocked_selected_property_tool.ClearSelection()
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - bgwLoad_available_and_selected_machine_properties_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the property link from the combo's selected item on the UI thread before the worker
    ''' starts. As with the property panel, a call made while the worker is busy is ignored.
    ''' </summary>
    Private Sub load_locked_available_and_selected_tools()
        Try
            If (Not bgwLoad_locked_available_and_selected_tools.IsBusy) Then
                Try
                    ' The selected item is cast to TextToValue and its Value converted with CInt.
                    ' No selection or a non-numeric value lands in the Catch and falls back to the
                    ' empty value, which DoWork and the add handler treat as having no property.
                    intProperty_record_no_link = CInt(CType(cmbLocked_properties.SelectedItem, TextToValue).Value)
                Catch ex As Exception
                    intProperty_record_no_link = ""
                End Try
                bgwLoad_locked_available_and_selected_tools.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - load_available_and_selected_machine_properties, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows only tool_id and tool_description with translated captions; all other columns are
    ''' hidden but still readable from the row.
    ''' </summary>
    Private Sub adjust_locked_available_property_tool_grid()
        Try
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvLocked_available_property_tool.Columns
                If col.FieldName = "tool_id" Then
                    col.Caption = tlFensavo.Tl(777)
                ElseIf col.FieldName = "tool_description" Then
                    col.Caption = tlFensavo.Tl(1465)
                Else
                    col.Visible = False
                End If
            Next

        Catch ex As Exception
            logg("Exception in frmTool_settings_main - adjust_available_machine_property_grid, message: " & ex.Message)
        End Try
    End Sub

    Private Sub adjust_locked_selected_property_tool_grid()
        Try
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvLocked_selected_property_tool.Columns
                If col.FieldName = "tool_id" Then
                    col.Caption = tlFensavo.Tl(777)
                ElseIf col.FieldName = "tool_description" Then
                    col.Caption = tlFensavo.Tl(1465)
                Else
                    col.Visible = False
                End If
            Next

        Catch ex As Exception
            logg("Exception in frmTool_settings_main - adjust_selected_machine_property_grid, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSearch_locked_tools_Click(sender As Object, e As EventArgs) Handles btnSearch_locked_tools.Click
        load_locked_available_and_selected_tools()
    End Sub

    ''' <summary>
    ''' Links each selected tool to the property captured at the last load. It uses the same create
    ''' call as the property panel, but here the tool id comes from each row and the property link
    ''' from the form field.
    ''' </summary>
    Private Sub btnAdd_locked_selected_tool_Click(sender As Object, e As EventArgs) Handles btnAdd_locked_selected_tool.Click
        Try
            If gvLocked_available_property_tool.SelectedRowsCount = 0 Then
                MsgBox(tlFensavo.Tl(5684), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, tlFensavo.Tl(401))
                Exit Sub
            End If
            If String.IsNullOrEmpty(intProperty_record_no_link) Then
                MsgBox(tlFensavo.Tl(5681), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, tlFensavo.Tl(401))
                Exit Sub
            End If

            Dim functionReturnValue As Boolean = True
            Dim row As DataRowView
            Dim strTool_id As String
            For Each rowIndex As Integer In gvLocked_available_property_tool.GetSelectedRows()
                row = gvLocked_available_property_tool.GetRow(rowIndex)
                If Not row Is Nothing Then
                    strTool_id = CStr(row.Item("tool_id"))
                    ' tool_id is read as text with CStr; a DBNull value throws and ends the loop
                    ' through the Catch, which only logs and does not reload.
                    functionReturnValue = functionReturnValue And objwsAdmin.fensavo_create_locked_tool_setting_tool_property(StrCompany_id, StrCompany_key, strTool_id, intProperty_record_no_link)
                End If
            Next

            load_locked_available_and_selected_tools()
            If Not functionReturnValue Then MsgBox(tlFensavo.Tl(5696), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, tlFensavo.Tl(401))

        Catch ex As Exception
            logg("Exception in frmTool_settings_main - btnAdd_locked_selected_tool_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the lock for each selected tool. The guard on the property link uses a DBNull and
    ''' below-zero test, so the value captured at load must be present and not negative before any
    ''' delete is sent.
    ''' </summary>
    Private Sub btnDelete_locked_selected_tool_Click(sender As Object, e As EventArgs) Handles btnDelete_locked_selected_tool.Click
        Try
            If gvLocked_selected_property_tool.SelectedRowsCount = 0 Then
                MsgBox(tlFensavo.Tl(5682), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, tlFensavo.Tl(1981))
                Exit Sub
            End If
            If IsDBNull(intProperty_record_no_link) Or intProperty_record_no_link < 0 Then
                MsgBox(tlFensavo.Tl(5681), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, tlFensavo.Tl(1981))
                Exit Sub
            End If

            Dim functionReturnValue As Boolean = True
            Dim row As DataRowView
            Dim strtool_id As String
            For Each rowIndex As Integer In gvLocked_selected_property_tool.GetSelectedRows()
                row = gvLocked_selected_property_tool.GetRow(rowIndex)
                If Not row Is Nothing Then
                    strtool_id = CStr(row.Item("tool_id"))
                    ' The delete call receives the company details and the tool id only, not the
                    ' property link. Each selected tool costs one service call, and the results
                    ' are combined with a non-short-circuit And.
                    functionReturnValue = functionReturnValue And objwsAdmin.fensavo_delete_locked_tool_setting_tools(StrCompany_id, StrCompany_key, strtool_id)
                End If
            Next

            ' Reloads the tools panel before warning, and because the reload is asynchronous, the
            ' warning may appear while the old rows are still shown.
            load_locked_available_and_selected_tools()
            If Not functionReturnValue Then MsgBox(tlFensavo.Tl(5693), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, tlFensavo.Tl(1981))

        Catch ex As Exception
            logg("Exception in frmTool_settings_main - btnRemove_selected_machine_property_Click, message: " & ex.Message)
        End Try
    End Sub
End Class
