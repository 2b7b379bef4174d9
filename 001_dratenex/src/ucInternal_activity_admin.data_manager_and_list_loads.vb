' Fills the internal activity admin control's pick lists and keeps dependent inputs enabled or
' disabled to match current selections. Each list has a BackgroundWorker pair: DoWork fetches a
' DataSet off the UI thread, from the admin or general web service or from
' dmDataManager.loadSynchronusData, and hands it over through e.Result. The matching
' RunWorkerCompleted handler then clears the control, often adds a placeholder first, adds one
' item per usable row and selects index 0. Message groups and OPC action lists come instead
' through the data manager's dataLoaded event, and every handler logs exceptions through logg
' instead of letting them reach the UI.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Partial Public Class ucInternal_activity_admin
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Routes asynchronous data-manager results by data type; any type other than message group or
    ''' OPC action list is ignored. The message group loader gets the whole clsData because it needs
    ''' the column names as well as the DataSet.
    ''' </summary>
    Private Sub DataManagerDataLoaded(data As clsData) Handles dmDataManager.dataLoaded
        Try
            Select Case data.getDataType
                Case clsData.enmDataType.MessageGroup
                    load_message_groups_to_list(data)
                Case clsData.enmDataType.OPCActionList
                    load_OPC_action_list_to_list(data.getData)
            End Select


        Catch ex As Exception
            logg("Exception in ucInternal_activity_admin - DataManagerDataLoaded, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one shared list into four output combos so that ok, deviation, cancel and create all
    ''' offer the same choices in the same order.
    ''' </summary>
    Private Sub load_message_groups_to_list(data As clsData)

        Try
            Dim ds As DataSet = data.getData


            ' With no DataSet the combos are left untouched and keep their previous items and
            ' selection.
            If Not ds Is Nothing Then
                cmbOutput_on_ok_message_group.Properties.Items.Clear()
                cmbOutput_on_deviation_message_group.Properties.Items.Clear()
                cmbOutput_on_cancel_message_group.Properties.Items.Clear()
                cmbOutput_on_create_message_group.Properties.Items.Clear()

                ' Index 0 of each combo is a placeholder whose value is the empty string, so
                ' selecting it means no message group.
                cmbOutput_on_ok_message_group.Properties.Items.Add(New TextToValue("<" & tlFensavo.Tl(580) & ">", ""))
                cmbOutput_on_deviation_message_group.Properties.Items.Add(New TextToValue("<" & tlFensavo.Tl(580) & ">", ""))
                cmbOutput_on_cancel_message_group.Properties.Items.Add(New TextToValue("<" & tlFensavo.Tl(580) & ">", ""))
                cmbOutput_on_create_message_group.Properties.Items.Add(New TextToValue("<" & tlFensavo.Tl(580) & ">", ""))
                For Each dr As DataRow In ds.Tables(0).Rows
                    ' Column names come from data.codeName and data.descriptionName, not fixed
                    ' strings. IIf evaluates both branches, which is harmless here because reading
                    ' the item has no side effect; a DBNull becomes "".
                    Dim id As String = IIf(IsDBNull(dr.Item(data.codeName)) = True, "", dr.Item(data.codeName))
                    Dim description As String = IIf(IsDBNull(dr.Item(data.descriptionName)) = True, "", dr.Item(data.descriptionName))
                    ' Rows without a code are skipped. A row with code A1 and description Line
                    ' becomes the text "A1: Line" with value "A1"; a null description gives "A1:
                    ' ".
                    If id <> "" Then
                        cmbOutput_on_ok_message_group.Properties.Items.Add(New TextToValue(id & ": " & description, id))
                        cmbOutput_on_deviation_message_group.Properties.Items.Add(New TextToValue(id & ": " & description, id))
                        cmbOutput_on_cancel_message_group.Properties.Items.Add(New TextToValue(id & ": " & description, id))
                        cmbOutput_on_create_message_group.Properties.Items.Add(New TextToValue(id & ": " & description, id))
                    End If
                Next
                ' Index 0 is always the placeholder added above, so each combo ends up showing no
                ' group selected.
                cmbOutput_on_ok_message_group.SelectedIndex = 0
                cmbOutput_on_deviation_message_group.SelectedIndex = 0
                cmbOutput_on_cancel_message_group.SelectedIndex = 0
                cmbOutput_on_create_message_group.SelectedIndex = 0
            End If

        Catch ex As Exception
            logg("Exception in ucInternal_activity_admin - load_message_groups_to_list, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The Count guard skips the handler while the list is empty, such as just after it is cleared.
    ''' </summary>
    Private Sub cmbProcess_values_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbProcess_values.SelectedIndexChanged
        Try
            If cmbProcess_values.Properties.Items.Count > 0 Then
                ' Index 0 resets the set-if value, the set-to value and the delay to their
                ' defaults (blank, blank, 60) and locks them. Any other index, including -1 with
                ' items present, only unlocks them and keeps whatever values they hold.
                If cmbProcess_values.SelectedIndex = 0 Then
                    txtSet_if_value_is.Text = ""
                    txtSet_to_value.Text = ""
                    nudDelay_after_create.Value = 60
                    txtSet_if_value_is.Enabled = False
                    txtSet_to_value.Enabled = False
                    nudDelay_after_create.Enabled = False
                Else
                    txtSet_if_value_is.Enabled = True
                    txtSet_to_value.Enabled = True
                    nudDelay_after_create.Enabled = True
                End If
            End If

        Catch ex As Exception
            logg("Exception in ucInternal_activity_admin - cmbProcess_values_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub cbxChecklists_CustomDisplayText(sender As Object, e As CustomDisplayTextEventArgs) Handles cbxChecklists.CustomDisplayText
        ' -1 is the value shown as a placeholder text instead of a raw number.
        If e.Value = -1 Then
            e.DisplayText = "<" & tlFensavo.Tl(4906) & ">"
        End If
    End Sub

    Private Sub GridView3_CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs) Handles GridView3.CustomColumnDisplayText
        Try
            ' The field name is lowercased, so Record_No or RECORD_NO also match; a -1 in that
            ' column is shown blank.
            If e.Column.FieldName.ToLower = "record_no" Then
                If e.Value = -1 Then
                    e.DisplayText = ""
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_admin - GridView3_CustomColumnDisplayText, message: " & ex.Message)
        End Try
    End Sub

    Private Sub cmbOutput_on_create_create_activity_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbOutput_on_create_create_activity.SelectedIndexChanged
        toggle_output_on_create_enabled()
    End Sub

    ''' <summary>
    ''' Decides from the create-activity combo whether the create-after, enter-time and quantity
    ''' inputs may be edited.
    ''' </summary>
    Private Sub toggle_output_on_create_enabled()
        Dim id As Integer

        Try
            ' With nothing selected, SelectedItem is Nothing and reading Id throws, and an item
            ' that is not an IDToText fails the cast; both land in the Catch and count as -1, the
            ' same as the placeholder.
            id = CType(cmbOutput_on_create_create_activity.SelectedItem, IDToText).Id
        Catch ex As Exception
            id = -1
        End Try

        If id <> -1 Then
            cbxOutput_on_create_enter_time.Enabled = True
            ' The create-after box is editable only while enter-time is unchecked, since a checked
            ' box means the time is entered by hand.
            tbxOutput_on_create_create_after.Enabled = Not cbxOutput_on_create_enter_time.Checked

            seQuantity_to_create_create.Enabled = True

        Else
            tbxOutput_on_create_create_after.Enabled = False
            cbxOutput_on_create_enter_time.Enabled = False
            seQuantity_to_create_create.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so it only calls the web service and touches no controls; a failure
    ''' leaves e.Result as Nothing for the completion handler.
    ''' </summary>
    Private Sub bgwLoad_types_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_types.DoWork
        Try
            e.Result = objwsAdmin.fensavo_get_internal_activity_type_without_machine(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in bgwLoad_types_DoWork - load_types, message: " & ex.Message)
            e.Result = Nothing
        End Try
    End Sub

    Private Sub bgwLoad_types_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_types.RunWorkerCompleted
        Try
            cbxType.Items.Clear()
            ' TryCast turns any non-DataSet result, including Nothing, into Nothing, so rows are
            ' added only when ds_is_valid accepts the set.
            Dim ds As DataSet = TryCast(e.Result, DataSet)

            ' The -1 placeholder is added before the data check, so the list keeps at least that
            ' entry even when loading fails.
            cbxType.Items.Add(New IDToText(-1, "<" & tlFensavo.Tl(4900) & ">"))
            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    ' Rows whose record_no is null are skipped; others are converted to Integer
                    ' for the item's id, with a null description shown as "".
                    If IsDBNull(dr.Item("record_no")) = False Then
                        Dim id As Integer = dr.Item("record_no")
                        Dim description As String = IIf(IsDBNull(dr.Item("description")) = True, "", dr.Item("description"))
                        Dim item As New IDToText(id, description)
                        cbxType.Items.Add(item)
                    End If
                Next
            End If
            If cbxType.Items.Count > 0 Then
                cbxType.SelectedIndex = 0
            End If

        Catch ex As Exception
            logg("Exception in bgwLoad_types_RunWorkerCompleted - load_types, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same web-service pattern as the types loader, returning the internal activity schema list
    ''' for the company.
    ''' </summary>
    Private Sub bgwload_schedules_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_schedules.DoWork
        Try
            e.Result = objwsAdmin.fensavo_get_internal_activity_schema(StrCompany_id, StrCompany_key)

        Catch ex As Exception
            logg("Exception in bgwload_schedules_DoWork - load_schedules, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_schedules_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_schedules.RunWorkerCompleted
        Try
            cbxSchedule.Items.Clear()
            ' e.Result is assigned straight to a DataSet, and ds_is_valid decides whether any rows
            ' are read.
            Dim ds As DataSet = e.Result

            ' The -1 placeholder goes first, so selecting index 0 below picks no schedule.
            cbxSchedule.Items.Add(New IDToText(-1, "<" & tlFensavo.Tl(4901) & ">"))
            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    If IsDBNull(dr.Item("record_no")) = False Then
                        Dim id As Integer = dr.Item("record_no")
                        Dim description As String = IIf(IsDBNull(dr.Item("description")) = True, "", dr.Item("description"))
                        Dim item As New IDToText(id, description)
                        cbxSchedule.Items.Add(item)
                    End If
                Next
            End If
            If cbxSchedule.Items.Count > 0 Then
                cbxSchedule.SelectedIndex = 0
            End If

        Catch ex As Exception
            logg("Exception in bgwload_schedules_RunWorkerCompleted - load_schedules, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_rules_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_rules.DoWork

    End Sub

    ''' <summary>
    ''' The rule list is fixed in code rather than loaded, so the DoWork handler has nothing to
    ''' fetch.
    ''' </summary>
    Private Sub bgwload_rules_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_rules.RunWorkerCompleted
        Try
            cbxRules.Items.Clear()
            ' rules is rebuilt before cbxRules is filled from it, so both hold the same four items
            ' in the same order, with NO_RULE at index 0.
            rules.Clear()
            ' The value strings (NO_RULE, MACHINE_RUNNING, ORDER_RUNNING, CALENDAR_TIME) are the
            ' codes stored for a rule; only the display text comes from tlFensavo.Tl.
            rules.Add(New TextToValue("<" & tlFensavo.Tl(4902) & ">", "NO_RULE"))
            rules.Add(New TextToValue(tlFensavo.Tl(4903), "MACHINE_RUNNING"))
            rules.Add(New TextToValue(tlFensavo.Tl(4904), "ORDER_RUNNING"))
            rules.Add(New TextToValue(tlFensavo.Tl(4905), "CALENDAR_TIME"))

            For Each item As ucInternal_activity_admin.TextToValue In rules
                cbxRules.Items.Add(item)
            Next
            If cbxRules.Items.Count > 0 Then
                cbxRules.SelectedIndex = 0
            End If

        Catch ex As Exception
            logg("Exception in bgwload_rules_RunWorkerCompleted - load_rules, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_checklists_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_checklists.DoWork
        Try
            ' Uses the data manager's synchronous load, which blocks this worker thread, not the
            ' UI, until the checklist data returns.
            e.Result = dmDataManager.loadSynchronusData(New clsDataDescriptor(clsData.enmDataType.InternalActivityChecklist, False))

        Catch ex As Exception
            logg("Exception in bgwload_checklists_DoWork - load_types, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_checklists_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_checklists.RunWorkerCompleted
        Try
            ' The raw result goes to add_checklists_to_grid_look_up, which fills cbxChecklists.
            add_checklists_to_grid_look_up(cbxChecklists, e.Result)

        Catch ex As Exception
            logg("Exception in bgwload_checklists_RunWorkerCompleted - load_types, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_machines_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_machines.DoWork
        Try
            ' The machine load through the data manager runs first; what reaches the grid look-up
            ' is the result of the web-service machine list call below.
            dmDataManager.loadSynchronusData(New clsDataDescriptor(clsData.enmDataType.Machine, False))
            e.Result = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)

        Catch ex As Exception
            logg("Exception in bgwload_machines_DoWork - load_machines, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_machines_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_machines.RunWorkerCompleted
        Try
            add_machines_to_grid_look_up(cbxMachines, e.Result)
        Catch ex As Exception
            logg("Exception in bgwload_machines_RunWorkerCompleted - load_machines, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_parts_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_parts.DoWork
        Try
            ' The part list from the web service becomes e.Result for add_parts_to_grid_look_up.
            e.Result = objws.fensavo_get_part_list_16_1_83(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in bgwload_parts_RunWorkerCompleted - load_parts, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_parts_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_parts.RunWorkerCompleted
        Try
            add_parts_to_grid_look_up(cbxPart_no, e.Result)
        Catch ex As Exception
            logg("Exception in bgwload_parts_RunWorkerCompleted - load_parts, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_part_type_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_part_type.DoWork
        Try
            ' Part types come from the data manager, not the web service.
            e.Result = dmDataManager.loadSynchronusData(New clsDataDescriptor(clsData.enmDataType.PartType, False))

        Catch ex As Exception
            logg("Exception in bgwload_part_type_RunWorkerCompleted - load_parts, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_part_type_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_part_type.RunWorkerCompleted
        Try
            cbxPart_type.Items.Clear()
            ' An empty string is the first item and is selected at the end, so no part type is
            ' chosen by default.
            cbxPart_type.Items.Add("")

            Dim ds As DataSet = e.Result
            Dim part_type As String
            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    ' A null part_type_id becomes "".
                    part_type = IIf(IsDBNull(dr.Item("part_type_id")) = True, "", dr.Item("part_type_id"))
                    ' The trim only filters out blank or whitespace-only ids; the id is added
                    ' untrimmed, and repeated ids are added as many times as they occur.
                    If Not String.IsNullOrEmpty(part_type.Trim) Then
                        cbxPart_type.Items.Add(part_type)
                    End If
                Next
            End If
            cbxPart_type.SelectedItem = ""

        Catch ex As Exception
            logg("Exception in bgwload_part_type_RunWorkerCompleted - load_parts, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_departments_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_departments.DoWork
        Try
            ' Departments come from the data manager's synchronous load.
            e.Result = dmDataManager.loadSynchronusData(New clsDataDescriptor(clsData.enmDataType.Department, False))
        Catch ex As Exception
            logg("Exception in bgwload_departments_DoWork - load_departments, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_departments_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_departments.RunWorkerCompleted
        Try
            cbxDepartment.Items.Clear()
            Dim ds As DataSet = e.Result

            ' Unlike types and schedules, the ALL entry is added only when the data is valid, so a
            ' failed load leaves the list empty and the Count check below avoids selecting into
            ' it.
            If ds_is_valid(ds) Then

                cbxDepartment.Items.Add(New TextToValue(tlFensavo.Tl(570), "ALL"))
                Dim code As String
                Dim description As String

                For Each dr As DataRow In ds.Tables(0).Rows
                    code = IIf(IsDBNull(dr.Item("code")) = True, "", dr.Item("code"))
                    description = IIf(IsDBNull(dr.Item("description")) = True, "", dr.Item("description"))
                    ' A row is kept only when both code and description are non-empty; code 10
                    ' with description Assembly shows "10: Assembly" with value "10".
                    If Not String.IsNullOrEmpty(code) And Not String.IsNullOrEmpty(description) Then
                        cbxDepartment.Items.Add(New TextToValue(code & ": " & description, code))
                    End If
                Next
            End If
            If cbxDepartment.Items.Count > 0 Then
                cbxDepartment.SelectedIndex = 0
            End If

        Catch ex As Exception
            logg("Exception in bgwload_departments_RunWorkerCompleted - load_departments, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_categories_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_categories.DoWork
        Try
            ' Categories are loaded the same way as departments, through the data manager's
            ' synchronous load.
            e.Result = dmDataManager.loadSynchronusData(New clsDataDescriptor(clsData.enmDataType.Category, False))

        Catch ex As Exception
            logg("Exception in bgwload_categories_DoWork - load_categories, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_categories_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_categories.RunWorkerCompleted
        Try
            cbxCategory.Items.Clear()
            Dim ds As DataSet = e.Result

            ' As with departments, ALL with value "ALL" is the first item and is present only when
            ' the data passed ds_is_valid.
            If ds_is_valid(ds) Then

                cbxCategory.Items.Add(New TextToValue(tlFensavo.Tl(570), "ALL"))
                Dim code As String
                Dim description As String

                For Each dr As DataRow In ds.Tables(0).Rows
                    code = IIf(IsDBNull(dr.Item("code")) = True, "", dr.Item("code"))
                    description = IIf(IsDBNull(dr.Item("description")) = True, "", dr.Item("description"))
                    ' Rows lacking a code or a description are left out, so the combo holds only
                    ' ALL plus complete code: description pairs.
                    If Not String.IsNullOrEmpty(code) And Not String.IsNullOrEmpty(description) Then
                        cbxCategory.Items.Add(New TextToValue(code & ": " & description, code))
                    End If

                Next


            End If
            If cbxCategory.Items.Count > 0 Then
                cbxCategory.SelectedIndex = 0
            End If

        Catch ex As Exception
            logg("Exception in bgwload_categories_RunWorkerCompleted - load_categories, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_zones_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_zones.DoWork
        Try
            ' The zone data is taken from the data manager's synchronous load and passed on
            ' through e.Result.
            e.Result = dmDataManager.loadSynchronusData(New clsDataDescriptor(clsData.enmDataType.Zone, False))

        Catch ex As Exception
            logg("Exception in bgwload_zones_RunWorkerCompleted - load_zones, message: " & ex.Message)
        End Try
    End Sub
End Class
