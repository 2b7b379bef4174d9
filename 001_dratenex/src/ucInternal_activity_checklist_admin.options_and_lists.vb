' Partial class code for a checklist administration user control: it handles deleting checklists,
' enables and disables editor fields according to the chosen options, and fills combo boxes from
' data sets. Data is requested through dmDataManager.loadData, and DataManagerDataLoaded receives
' each result, stores it in a class-level field and calls the matching list-fill method. Combo
' items are mostly TextToID objects, which pair a numeric record ID with display text. Several
' check-box handlers depend on one another, because setting one box's Checked state from code
' raises that box's own CheckedChanged handler.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors

Partial Public Class ucInternal_activity_checklist_admin
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Pairs a numeric ID with its display text so that a combo box shows the text while the code
    ''' reads the ID back from SelectedItem.
    ''' </summary>
    Private Class TextToID
        Public ID As Integer
        Public Text As String

        Public Sub New(ID As Integer, Text As String)
            Me.ID = ID
            Me.Text = Text
        End Sub
        ''' <summary>
        ''' The combo box shows this text; a Nothing or empty Text is shown as "&lt;EMPTY&gt;" so
        ''' that the item is never blank.
        ''' </summary>
        Public Overrides Function ToString() As String
            If String.IsNullOrEmpty(Me.Text) Then
                Return "<EMPTY>"
            Else
                Return Me.Text
            End If
        End Function
        ''' <summary>
        ''' Equality depends only on ID. Another TextToID with the same ID is equal even if its text
        ''' differs. For a non-TextToID argument the cast throws, so the value is converted with
        ''' CInt: Equals(5) on TextToID(5, "A") gives True, and so does Equals("5"), because CInt
        ''' converts the string. If that conversion also throws, the base reference comparison
        ''' decides.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            Try
                Return (CType(obj, TextToID)).ID = Me.ID
            Catch ex As Exception
                Try
                    Dim n As Integer = CInt(obj)
                    Return Me.ID = n
                Catch ex2 As Exception
                    Return MyBase.Equals(obj)
                End Try
            End Try
        End Function
    End Class

    ''' <summary>
    ''' Deletes the checklist selected in cbxChecklist after the user confirms, then reloads the
    ''' checklist list. The selected EditValue is used as the checklist ID.
    ''' </summary>
    Private Sub btnDelete_checklist_Click(sender As Object, e As EventArgs) Handles btnDelete_checklist.Click
        Try
            If cbxChecklist.EditValue Is Nothing Then
                MsgBox(tlFensavo.Tl(4928) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(506))
                Exit Sub
            End If
            Dim il_id As Integer = CInt(cbxChecklist.EditValue)
            Dim checklist_name As String = cbxChecklist.Text
            If IsDBNull(il_id) = False Then
                Dim str As String = tlFensavo.Tl(2380) & " " & checklist_name & "?"
                Dim yy = tlFensavo.Tl(281)
                ' The No button is the default (vbDefaultButton2), so pressing Enter on the
                ' critical prompt does not delete.
                Dim at = vbYesNo + vbCritical + vbDefaultButton2

                If MsgBox(str, at, yy) = MsgBoxResult.Yes Then
                    ' If this call throws, the success message and the reload are skipped and the
                    ' error is logged and shown to the user.
                    objwsAdmin.fensavo_delete_checklist(StrCompany_id, StrCompany_key, il_id)
                    MsgBox(checklist_name & " " & tlFensavo.Tl(4931) & ".", MsgBoxStyle.OkOnly, tlFensavo.Tl(281))
                    ' Reloads the checklists so the deleted one no longer appears in cbxChecklist.
                    load_checklist()
                End If

            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - btnDelete_checklist_Click, message: " & ex.Message)
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, tlFensavo.Tl(506))
        End Try
    End Sub

    ''' <summary>
    ''' Sets which limit editors can be edited, based on the ID of the selected TextToID. ID 0 and
    ''' any unlisted ID enable the five value and limit fields and disable the limits group combo.
    ''' ID 1 disables all six. ID 2 enables all six.
    ''' </summary>
    Private Sub cbxValue_calculation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxValue_calculation.SelectedIndexChanged
        Try
            If cbxValue_calculation.SelectedItem IsNot Nothing Then
                Dim ttID As TextToID = CType(cbxValue_calculation.SelectedItem, TextToID)
                Dim alarm_type = ttID.ID
                Select Case alarm_type
                    Case 0
                        tbxNominal_value.Enabled = True
                        tbxLower_limit.Enabled = True
                        tbxUpper_limit.Enabled = True
                        tbxLower_reasonable_limit.Enabled = True
                        tbxUpper_reasonable_limit.Enabled = True
                        cbxLimits_process_value_group.Enabled = False
                    Case 1
                        tbxNominal_value.Enabled = False
                        tbxLower_limit.Enabled = False
                        tbxUpper_limit.Enabled = False
                        tbxLower_reasonable_limit.Enabled = False
                        tbxUpper_reasonable_limit.Enabled = False
                        cbxLimits_process_value_group.Enabled = False
                    Case 2
                        tbxNominal_value.Enabled = True
                        tbxLower_limit.Enabled = True
                        tbxUpper_limit.Enabled = True
                        tbxLower_reasonable_limit.Enabled = True
                        tbxUpper_reasonable_limit.Enabled = True
                        cbxLimits_process_value_group.Enabled = True
                    Case Else
                        tbxNominal_value.Enabled = True
                        tbxLower_limit.Enabled = True
                        tbxUpper_limit.Enabled = True
                        tbxLower_reasonable_limit.Enabled = True
                        tbxUpper_reasonable_limit.Enabled = True
                        cbxLimits_process_value_group.Enabled = False

                End Select

            End If
        Catch ex As Exception
            logg("Exception in ucInternal-activity_checklist_admin - cbxValue_calculation_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets which row and group editors can be edited, based on the selected TextToID's ID. ID 0
    ''' disables all three. IDs 1 and 2 enable only the two row combos. ID 3 enables only the
    ''' process value group combo. Any other ID leaves the current enabled states as they are.
    ''' </summary>
    Private Sub cbxStandard_value_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxStandard_value_type.SelectedIndexChanged
        Try
            If cbxStandard_value_type.SelectedItem IsNot Nothing Then
                Dim ttID As TextToID = CType(cbxStandard_value_type.SelectedItem, TextToID)
                Dim alarm_type = ttID.ID
                Select Case alarm_type
                    Case 0
                        cbxRow_1.Enabled = False
                        cbxRow_2.Enabled = False
                        cbxProcess_value_group.Enabled = False
                    Case 1
                        cbxRow_1.Enabled = True
                        cbxRow_2.Enabled = True
                        cbxProcess_value_group.Enabled = False
                    Case 2
                        cbxRow_1.Enabled = True
                        cbxRow_2.Enabled = True
                        cbxProcess_value_group.Enabled = False
                    Case 3
                        cbxRow_1.Enabled = False
                        cbxRow_2.Enabled = False
                        cbxProcess_value_group.Enabled = True
                End Select

            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - cbxStandard_value_type_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enables the single-condition editors while the box is checked. Checking it also unchecks
    ''' cbxUse_multi_condition, which raises that box's handler and disables the multi-condition
    ''' combos, so the two condition modes cannot both be active.
    ''' </summary>
    Private Sub cbxUse_conditions_CheckedChanged(sender As Object, e As EventArgs) Handles cbxUse_conditions.CheckedChanged
        Try
            If cbxUse_conditions.Checked Then
                cmbCondition_machine_id.Enabled = True
                cmbCondition_part_no.Enabled = True
                cmbCondition_part_type.Enabled = True
                cmbCondition_tool_id.Enabled = True
                tbxCondition_op_number.Enabled = True
                ' Unchecking from here runs cbxUse_multi_condition_CheckedChanged, which disables
                ' the four multi-condition combos.
                cbxUse_multi_condition.Checked = False
                cbeCondition_from_part_info.Enabled = True
                teCondition_from_part_info.Enabled = True
            Else
                cmbCondition_machine_id.Enabled = False
                cmbCondition_part_no.Enabled = False
                cmbCondition_part_type.Enabled = False
                cmbCondition_tool_id.Enabled = False
                tbxCondition_op_number.Enabled = False
                cbeCondition_from_part_info.Enabled = False
                teCondition_from_part_info.Enabled = False
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - cbxUse_conditions_CheckedChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of cbxUse_conditions_CheckedChanged: checking this box clears cbxUse_conditions,
    ''' whose handler then disables the single-condition editors.
    ''' </summary>
    Private Sub cbxUse_multi_condition_CheckedChanged(sender As Object, e As EventArgs) Handles cbxUse_multi_condition.CheckedChanged
        Try
            If cbxUse_multi_condition.Checked Then
                cbxUse_conditions.Checked = False
                cmbMulti_condition_machines.Enabled = True
                cmbMulti_condition_part_no.Enabled = True
                cmbMulti_condition_part_type.Enabled = True
                cmbMulti_condition_tool_id.Enabled = True
            Else
                cmbMulti_condition_machines.Enabled = False
                cmbMulti_condition_part_no.Enabled = False
                cmbMulti_condition_part_type.Enabled = False
                cmbMulti_condition_tool_id.Enabled = False
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - cbxUse_multi_condition_CheckedChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub cbxUse_output_data_from_row_CheckedChanged(sender As Object, e As EventArgs) Handles cbxUse_output_data_from_row.CheckedChanged
        toggle_output_on_row()
    End Sub

    ''' <summary>
    ''' Only requests the action list. The combo boxes are filled later, when dataLoaded delivers
    ''' OPCActionList to DataManagerDataLoaded.
    ''' </summary>
    Private Sub load_OPC_action_list()
        Try
            dmDataManager.loadData(clsData.enmDataType.OPCActionList)
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_OPC_action_list, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tbxScan_directory_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles tbxScan_directory.ButtonClick
        Try
            ' The brackets let the keyword Of be used as a variable name. The dialog's
            ' DialogResult is not checked; only whether SelectedPath is non-blank.
            Dim [of] As New System.Windows.Forms.FolderBrowserDialog
            [of].ShowDialog()
            ' A cancelled dialog leaves SelectedPath empty, so the existing path is kept.
            If Len(Trim([of].SelectedPath)) > 0 Then
                tbxScan_directory.Text = [of].SelectedPath
            End If
        Catch ex As Exception
            logg("Errors occurred in tbxScan_directory_ButtonClick, message : " & ex.Message)
        End Try
    End Sub

    Private Sub beOutput_on_no_output_folder_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles beOutput_on_no_output_folder.ButtonClick
        Try
            Dim [of] As New System.Windows.Forms.FolderBrowserDialog
            [of].ShowDialog()
            ' Same non-blank rule as the scan directory button, so cancelling keeps the current
            ' folder text.
            If Len(Trim([of].SelectedPath)) > 0 Then
                beOutput_on_no_output_folder.Text = [of].SelectedPath
            End If
        Catch ex As Exception
            logg("Errors occurred in tbxScan_directory_ButtonClick, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The frequency and offset editors can be edited only while the check box is checked.
    ''' </summary>
    Private Sub cbxUse_frequency_CheckedChanged(sender As Object, e As EventArgs) Handles cbxUse_frequency.CheckedChanged
        If cbxUse_frequency.Checked Then
            seFrequency.Enabled = True
            seFrequency_offset.Enabled = True
        Else
            seFrequency.Enabled = False
            seFrequency_offset.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Opens ucSql_query_admin in a fixed-size modal form. When the dialog closes, the SQL query
    ''' list is requested again so that queries added or changed there reach cmbSql_queries.
    ''' </summary>
    Private Sub btnSql_Click(sender As Object, e As EventArgs) Handles btnSql.Click
        Dim f As New frmEmpty_user_control_form()
        Dim ucit As New ucSql_query_admin(-1, False)
        Try
            f.Text = tlFensavo.Tl(2296)
            f.Size = New Point(1007, 763)
            ' Setting the maximum and minimum size to the initial size prevents the dialog from
            ' being resized.
            f.MaximumSize = f.Size
            f.MinimumSize = f.Size
            ucit.Dock = DockStyle.Fill
            f.Controls.Add(ucit)
            ucit.Visible = True
            f.ShowDialog()
            load_sql_queries()
        Catch ex As Exception
            logg("Exceptions occurred in frmAdmin, tsmiCopy_settings_machine_Click, message : " & ex.Message)
        Finally
            ' The form is disposed here whether the dialog closed normally or an exception was
            ' logged.
            f.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the yes and no action combos with identical items. The first item is a placeholder
    ''' with ID -1, and one item follows for each usable row. If dsActionList is Nothing, both
    ''' combos keep their current items.
    ''' </summary>
    Private Sub load_OPC_action_list_to_list()
        Try
            If dsActionList IsNot Nothing Then
                cbeOutput_on_yes_action_list.Properties.Items.Clear()
                cbeOutput_on_no_action_list.Properties.Items.Clear()
                cbeOutput_on_yes_action_list.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(580) & ">"))
                cbeOutput_on_no_action_list.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(580) & ">"))
                For Each r As DataRow In dsActionList.Tables(0).Rows
                    ' A DBNull record_no becomes -1 and a DBNull action_name becomes "". Either
                    ' value makes the check below skip the row. For example, a row with record_no
                    ' DBNull and action_name "Stop" is not listed.
                    Dim rn As Integer = CInt(IIf(IsDBNull(r.Item("record_no")), -1, r.Item("record_no")))
                    Dim an As String = IIf(IsDBNull(r.Item("action_name")), "", r.Item("action_name"))
                    If rn <> -1 And an <> "" Then
                        cbeOutput_on_yes_action_list.Properties.Items.Add(New TextToID(rn, an))
                        cbeOutput_on_no_action_list.Properties.Items.Add(New TextToID(rn, an))
                    End If
                Next
                ' Selecting index 0 makes the -1 placeholder the default in both combos after
                ' every reload, so any earlier selection is lost.
                cbeOutput_on_yes_action_list.SelectedIndex = 0
                cbeOutput_on_no_action_list.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_OPC_action_list_to_list, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Receives every completed data load and routes it by data type: it stores the result in the
    ''' matching field, then refreshes the controls that use it. Types not listed here are ignored.
    ''' The list-fill methods read those fields, so each assignment must come before its fill call.
    ''' </summary>
    Private Sub DataManagerDataLoaded(data As clsData) Handles dmDataManager.dataLoaded
        Try
            Select Case data.getDataType()
                Case clsData.enmDataType.InternalActivityChecklist
                    dsChecklist = data.getData
                    ' The checklist grid lookup is bound to the full DataSet, not only to its
                    ' first table.
                    add_checklist_to_grid_look_up(cbxChecklist, dsChecklist)
                Case clsData.enmDataType.Machine
                    dsMachines = data.getData
                    ' Machine data feeds both the machine list and the condition machine grid
                    ' lookup.
                    load_machines_to_list()
                    add_machines_to_grid_look_up(cmbCondition_machine_id, dsMachines)
                Case clsData.enmDataType.OPCActionList
                    dsActionList = data.getData
                    load_OPC_action_list_to_list()
                Case clsData.enmDataType.Part
                    ' Part, part type, tool, SQL query and list data are used only through their
                    ' first table.
                    dtPart_no = data.getData.Tables(0)
                    load_parts_to_list()
                Case clsData.enmDataType.PartType
                    dtPart_type = data.getData.Tables(0)
                    load_part_type_to_list()
                Case clsData.enmDataType.Tool
                    dtTool_id = data.getData.Tables(0)
                    load_tools_to_list()
                Case clsData.enmDataType.SqlQueries
                    dtSql_queries = data.getData.Tables(0)
                    load_sql_queries_to_cmb()
                Case clsData.enmDataType.ListNoMultiSelect
                    dtList = data.getData.Tables(0)
                    load_list_to_cmb()
            End Select
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - DataManagerDataLoaded, message: " & ex.Message)
        End Try
    End Sub

    Private Sub cbxEnable_outside_limit_CheckedChanged(sender As Object, e As EventArgs) Handles cbxEnable_outside_limit.CheckedChanged
        ' Kept as a separate method so the dependent check boxes are set by the same rules
        ' wherever they are refreshed.
        ToggleLimitCheckboxes()
    End Sub

    ''' <summary>
    ''' Lock-if-out-of-value and reasonable-limit-as-deviation can be edited only while outside
    ''' limits are enabled. Force-comment can be edited only while they are disabled, so
    ''' force-comment is always in the opposite state from the other two.
    ''' </summary>
    Private Sub ToggleLimitCheckboxes()
        If cbxEnable_outside_limit.Checked Then
            cbxLock_if_out_of_value.Enabled = True
            cbxForce_comment.Enabled = False
            cbxUse_reasonable_limit_as_deviation.Enabled = True
        Else
            cbxLock_if_out_of_value.Enabled = False
            ' Unchecking as well as disabling stops a lock setting from staying on while outside
            ' limits are off.
            cbxLock_if_out_of_value.Checked = False
            cbxForce_comment.Enabled = True
            cbxUse_reasonable_limit_as_deviation.Enabled = False
        End If
    End Sub

    Private Sub cmbActivity_to_create_yes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbActivity_to_create_yes.SelectedIndexChanged
        ' When the first entry is selected, the quantity editor is disabled; any other selection
        ' enables it.
        If cmbActivity_to_create_yes.SelectedIndex = 0 Then
            seQuantity_to_create_yes.Enabled = False
        Else
            seQuantity_to_create_yes.Enabled = True
        End If
    End Sub

    Private Sub cmbActivity_to_create_no_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbActivity_to_create_no.SelectedIndexChanged
        ' Same rule for the no branch: index 0 disables its quantity editor.
        If cmbActivity_to_create_no.SelectedIndex = 0 Then
            seQuantity_to_create_no.Enabled = False
        Else
            seQuantity_to_create_no.Enabled = True
        End If
    End Sub

    Private Sub ceUpdate_pallet_flag_CheckedChanged(sender As Object, e As EventArgs) Handles ceUpdate_pallet_flag.CheckedChanged
        ' The pallet flag field combo can be edited exactly while the check box is checked.
        cbeUpdate_pallet_flag_field.Enabled = ceUpdate_pallet_flag.Checked
    End Sub

    Private Sub load_sql_queries()
        Try
            ' The result arrives as SqlQueries through DataManagerDataLoaded, which then calls
            ' load_sql_queries_to_cmb.
            dmDataManager.loadData(clsData.enmDataType.SqlQueries, True)

        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_sql_queries, message: " & ex.Message)
        End Try
    End Sub

    Private Sub txtPart_unique_Click(sender As Object, e As EventArgs) Handles lblPart_unique.Click
    End Sub

    ''' <summary>
    ''' Rebuilds cmbSql_queries with a placeholder first, then one TextToID for each row that has a
    ''' non-empty description. If dtSql_queries is Nothing, only the placeholder is left.
    ''' </summary>
    Private Sub load_sql_queries_to_cmb()
        Try
            Dim s As String

            cmbSql_queries.Properties.Items.Clear()
            cmbSql_queries.Properties.Items.Add(New TextToValue("", "<" & tlFensavo.Tl(580) & ">"))
            If dtSql_queries IsNot Nothing Then
                For Each r As DataRow In dtSql_queries.Rows
                    s = IIf(IsDBNull(r.Item("description")), "", r.Item("description"))
                    If Not String.IsNullOrEmpty(s) Then
                        ' If CInt fails on a row's record_no, the loop stops at that row and the
                        ' exception is logged. The items added before it stay in the combo.
                        cmbSql_queries.Properties.Items.Add(New TextToID(CInt(r.Item("record_no")), s))
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_sql_queries_to_cmb, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The verification source combo can be edited only while input verification is checked. Any
    ''' exception here is swallowed without logging.
    ''' </summary>
    Private Sub cbUse_input_verification_CheckedChanged(sender As Object, e As EventArgs) Handles cbUse_input_verification.CheckedChanged
        Try
            If cbUse_input_verification.Checked Then
                cbInput_verification_source.Enabled = True
            Else
                cbInput_verification_source.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds cmbList like the SQL query combo: a placeholder with ID -1 first, then a TextToID
    ''' for each row with a non-empty description. Rows with an empty or DBNull description are
    ''' skipped.
    ''' </summary>
    Private Sub load_list_to_cmb()
        Try
            Dim s As String

            cmbList.Properties.Items.Clear()
            cmbList.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(580) & ">"))
            If dtList IsNot Nothing Then
                For Each r As DataRow In dtList.Rows
                    s = IIf(IsDBNull(r.Item("description")), "", r.Item("description"))
                    If Not String.IsNullOrEmpty(s) Then
                        cmbList.Properties.Items.Add(New TextToID(CInt(r.Item("record_no")), s))
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_sql_queries_to_cmb, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_list()
        Try
            ' The loaded data returns as ListNoMultiSelect and fills cmbList through
            ' DataManagerDataLoaded.
            dmDataManager.loadData(clsData.enmDataType.ListNoMultiSelect)
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_sql_queries, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The two sources are added as plain translated strings rather than TextToID, so a selection
    ''' can be told apart only by its position or its text. Any exception here is swallowed without
    ''' logging.
    ''' </summary>
    Private Sub load_input_verification_types()
        Try
            cbInput_verification_source.Items.Clear()
            cbInput_verification_source.Items.Add(tlFensavo.Tl(833))
            cbInput_verification_source.Items.Add(tlFensavo.Tl(7257))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads the layout handler's settings when both arguments are non-null. It then restores the
    ''' grid layout from the overview XML file if that file exists. If the file does not exist, it
    ''' applies a default column set instead.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl,
                                     ByRef lhLayout_handler As Layout_Handler)
        Try
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If
            ' The file check runs even when gcTable is Nothing. In that case the restore call
            ' throws, and the exception is caught and logged.
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                ' Default layout: only the row number, question and six condition columns are
                ' shown; every other column of gvLines is hidden.
                For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvLines.Columns
                    If column.FieldName = "row_number" Then
                        column.Visible = True
                    ElseIf column.FieldName = "question" Then
                        column.Visible = True
                    ElseIf column.FieldName = "use_conditions" Then
                        column.Visible = True
                    ElseIf column.FieldName = "condition_machine_id" Then
                        column.Visible = True
                    ElseIf column.FieldName = "condition_tool_id" Then
                        column.Visible = True
                    ElseIf column.FieldName = "condition_part_no" Then
                        column.Visible = True
                    ElseIf column.FieldName = "condition_part_type_id" Then
                        column.Visible = True
                    ElseIf column.FieldName = "condition_op_number" Then
                        column.Visible = True
                    Else
                        column.Visible = False
                    End If
                Next

            End If

        Catch ex As Exception
            logg("Errors occurred in frminternal_activity_viewer - load_xml_settings message : " & ex.Message)
        End Try
    End Sub

End Class
